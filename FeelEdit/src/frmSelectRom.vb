' Lists the ROM files in a folder and launches an emulator on the one the user picks. The
' constructor fills lstRom with matching file names, without their extensions. Selecting a name
' builds a preview command line in txtCMD, and Save rebuilds the command and arguments separately,
' starts the process and waits for it to exit. Both steps read the emulator command, arguments,
' ROM path, extensions and emulator path from the parent ucEmulator's current text boxes.
Imports System.IO
Public Class frmSelectRom
    Dim _rom_path As String
    Dim _rom_ext As String
    Dim _frmPadre As ucEmulator
    Public Sub New(ByVal frmpadre As ucEmulator, ByVal rom_path As String, ByVal rom_ext As String, ByVal emu_cmd As String, ByVal emu_arguments As String)

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent().
        _frmPadre = frmpadre
        _rom_path = rom_path

        Try
            If My.Computer.FileSystem.DirectoryExists(rom_path) Then
                Dim appDir As New DirectoryInfo(rom_path)
                Dim tempFiles As FileInfo() = appDir.GetFiles
                For Each CurrentFile As FileInfo In tempFiles
                    ' Extension includes the leading dot, which Remove strips, and a file with no
                    ' extension is skipped. The test is a plain substring match on rom_ext, so
                    ' with "zip, 7z" the file game.7z is listed as game.
                    If CurrentFile.Extension.Length > 1 AndAlso rom_ext.Contains(CurrentFile.Extension.Remove(0, 1)) Then
                        lstRom.Items.Add(Path.GetFileNameWithoutExtension(CurrentFile.Name))
                    End If
                Next
            End If
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    Private Sub lstRom_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRom.SelectedIndexChanged
        Dim command_line As String
        ' Preview only: command and arguments are joined with a space before the placeholders are
        ' filled in.
        command_line = _frmPadre.imp_emulator_commandline.Text & " " & _frmPadre.imp_emulator_arguments.Text

        Dim estensione As String
        estensione = _frmPadre.imp_rom_extension.Text
        ' With several comma-separated extensions, each is tried in order, and the first one for
        ' which rom_path\name.ext exists is kept. If none exists, the extension becomes empty. A
        ' single extension is used exactly as typed.
        If estensione.IndexOf(",") > -1 Then
            Dim myext() As String
            myext = Split(_frmPadre.imp_rom_extension.Text, ",")
            estensione = ""
            For Each item In myext
                If File.Exists(_frmPadre.imp_rom_path.Text + IO.Path.DirectorySeparatorChar + _
                            lstRom.SelectedItem + "." + item.Trim) Then
                    estensione = Trim(item)
                    Exit For
                End If
            Next
        End If

        ' Each placeholder is replaced wherever it appears. For example, "[emulator_path]\emu.exe"
        ' with emulator path C:\emu becomes C:\emu\emu.exe.
        command_line = command_line.Replace("[rom_path]", _frmPadre.imp_rom_path.Text)
        command_line = command_line.Replace("[rom_name]", lstRom.SelectedItem)
        command_line = command_line.Replace("[rom_extension]", estensione)
        command_line = command_line.Replace("[emulator_path]", _frmPadre.imp_emulator_path.Text)

        txtCMD.Text = command_line
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' Nothing is launched until a ROM has been selected and a preview built.
        If txtCMD.Text <> "" Then
            Dim command_line As String
            Dim command_arguments As String
            ' Here the command and arguments are kept apart, so the executable path and its
            ' arguments can go into separate ProcessStartInfo fields.
            command_line = _frmPadre.imp_emulator_commandline.Text
            command_arguments = _frmPadre.imp_emulator_arguments.Text

            Dim estensione As String
            estensione = _frmPadre.imp_rom_extension.Text
            If estensione.IndexOf(",") > -1 Then
                Dim myext() As String
                myext = Split(_frmPadre.imp_rom_extension.Text, ",")
                estensione = ""
                For Each item In myext
                    If File.Exists(_frmPadre.imp_rom_path.Text + IO.Path.DirectorySeparatorChar + _
                                lstRom.SelectedItem + "." + item.Trim) Then
                        estensione = Trim(item)
                        Exit For
                    End If
                Next
            End If

            command_line = command_line.Replace("[rom_path]", _frmPadre.imp_rom_path.Text)
            command_line = command_line.Replace("[rom_name]", lstRom.SelectedItem)
            command_line = command_line.Replace("[rom_extension]", estensione)
            command_line = command_line.Replace("[emulator_path]", _frmPadre.imp_emulator_path.Text)
            command_arguments = command_arguments.Replace("[rom_path]", _frmPadre.imp_rom_path.Text)
            command_arguments = command_arguments.Replace("[rom_name]", lstRom.SelectedItem)
            command_arguments = command_arguments.Replace("[rom_extension]", estensione)
            command_arguments = command_arguments.Replace("[emulator_path]", _frmPadre.imp_emulator_path.Text)

            Dim mystart As New ProcessStartInfo
            ' The emulator starts in the folder of its own substituted executable path.
            mystart.WorkingDirectory = Path.GetDirectoryName(command_line)
            mystart.FileName = command_line
            mystart.Arguments = command_arguments
            Try
                Using Prog As Process = Process.Start(mystart)
                    ' WaitForExit blocks this form until the emulator quits. A failed start is
                    ' reported in a message box.
                    Prog.WaitForExit()
                End Using
            Catch ex As Exception
                MessageBox.Show("Error: " & ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Closes the form without launching anything.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
