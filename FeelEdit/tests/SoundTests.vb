Imports System.Threading

''' <summary>
''' Sound reaches ALSA's default device, which these tests point at a FIFO through ALSA_CONFIG_PATH;
''' the test reads the FIFO at a steady pace, so what was played is counted and takes time, as on a
''' sound card.
''' </summary>
<TestFixture>
Public Class SoundTests
    Inherits FeelFixture

    ''' <summary>
    ''' 1764000 bytes is 10 seconds at the 176400 bytes per second written in the header below.
    ''' </summary>
    Const LUNGO As Integer = 1764000
    Dim cattura As String
    ''' <summary>
    ''' letti is the count of bytes read from the FIFO; the reader thread adds to it through
    ''' Interlocked, and the tests read it the same way.
    ''' </summary>
    Dim letti As Long
    Dim aperto As Boolean

    ''' <summary>
    ''' This runs before the window opens the folder, so long.wav is already in media when the sound
    ''' lists are filled.
    ''' </summary>
    Protected Overrides Sub Prepara()
        Using wav As New BinaryWriter(File.Create(Path.Combine(feel, "media", "long.wav")))
            ' The RIFF size is the data length plus the 36 header bytes that follow this field.
            wav.Write("RIFF".ToCharArray()) : wav.Write(36 + LUNGO) : wav.Write("WAVEfmt ".ToCharArray())
            ' The fmt chunk declares 16 bytes of PCM, 2 channels, 44100 Hz, 176400 bytes per
            ' second (44100 times a block of 4) and 16 bits per sample.
            wav.Write(16) : wav.Write(CShort(1)) : wav.Write(CShort(2)) : wav.Write(44100) : wav.Write(176400) : wav.Write(CShort(4)) : wav.Write(CShort(16))
            ' The samples are all zero; only the length matters, since it sets how long playback
            ' lasts.
            wav.Write("data".ToCharArray()) : wav.Write(LUNGO) : wav.Write(New Byte(LUNGO - 1) {})
        End Using
        cattura = Path.Combine(feel, "capture")
        Process.Start("mkfifo", cattura).WaitForExit()
        ' The default ALSA device writes raw samples into the FIFO and sends its output to a null
        ' device.
        File.WriteAllText(Path.Combine(feel, "asound.conf"), "pcm.!default {" & vbLf & " type file" & vbLf & " slave.pcm { type null }" & vbLf & " file """ & cattura & """" & vbLf & " format ""raw""" & vbLf & "}" & vbLf)
        Environment.SetEnvironmentVariable("ALSA_CONFIG_PATH", Path.Combine(feel, "asound.conf"))
        letti = 0
        aperto = False
        ' A background thread does not keep the test process alive while it is blocked opening the
        ' FIFO.
        Dim lettore As New Thread(AddressOf Leggi) With {.IsBackground = True}
        lettore.Start()
    End Sub

    <SetUp>
    Public Sub Apri()
        finestra.TabControl1.SelectedTab = finestra.TabPage4
        Pump()
    End Sub

    Sub Leggi()
        ' Opening a FIFO for reading blocks until a writer opens it, so aperto becomes true only
        ' once something plays.
        Using fifo As New FileStream(cattura, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            aperto = True
            Dim dati(8191) As Byte
            Dim n As Integer = fifo.Read(dati, 0, dati.Length)
            While n > 0
                Interlocked.Add(letti, n)
                ' Reading at most 8192 bytes every 20 ms caps the rate at about 409600 bytes per
                ' second, so the pipe fills up and a player has to wait.
                Thread.Sleep(20)
                n = fifo.Read(dati, 0, dati.Length)
            End While
        End Using
    End Sub

    <TearDown>
    Public Sub Chiudi()
        ' A reader still waiting for a player is let go by opening the FIFO from this side.
        If Not aperto Then File.Open(cattura, FileMode.Open, FileAccess.Write, FileShare.ReadWrite).Dispose()
    End Sub

    <Test>
    Public Sub APlayButtonPlaysTheSelectedSound()
        finestra.imp_sound_fx_list.SelectedItem = "list.wav"
        finestra.Button1.PerformClick()
        Assert.That(PumpUntil(Function() Interlocked.Read(letti) > 0), [Is].True)
    End Sub

    <Test>
    Public Sub NothingSelectedOrAFolderPlaysNothing()
        finestra.imp_sound_fx_menu.SelectedItem = Nothing
        finestra.Button3.PerformClick()
        Call New AudioFile(Path.Combine(feel, "media")).Play()
        Pump(1000)
        ' aperto staying false means that nothing opened the FIFO to play, neither the button with
        ' no selection nor the folder.
        Assert.That(aperto, [Is].False)
    End Sub

    <Test>
    Public Sub StopStopsThePlatformMusic()
        finestra.tabMain.SelectedTab = finestra.TabPage6
        ' The emulator control is the first control on the first platform tab.
        Dim emulatore As ucEmulator = finestra.Tab_Platform.TabPages(0).Controls(0)
        emulatore.ucPlatformSetting.imp_music_path.SelectedItem = "long.wav"
        Pump()
        emulatore.ucPlatformSetting.cmd_music_path_play.PerformClick()
        Assert.That(PumpUntil(Function() Interlocked.Read(letti) > 0), [Is].True)
        Pump(300)
        emulatore.ucPlatformSetting.cmd_music_path_stop.PerformClick()
        Pump(2500)
        ' 882000 bytes is half the file, or 5 seconds of audio.
        Assert.That(Interlocked.Read(letti), [Is].LessThan(LUNGO \ 2))
    End Sub

    <Test>
    Public Sub AMusicPathTypedAtPlatformLevelReachesThePlatformIni()
        Dim emulatore As ucEmulator = finestra.Tab_Platform.TabPages(0).Controls(0)
        ' Typing a name, rather than picking it from the list, must also write music_path into the
        ' platform's INI.
        emulatore.ucPlatformSetting.imp_music_path.Text = "music.wav"
        Assert.That(emulatore.txtPlatformINI.Text, Does.Contain(IniLine("music_path", "music.wav") & vbCrLf))
        Assert.That(emulatore.cmdSave.Enabled, [Is].True)
    End Sub

End Class
