''' <summary>
''' NUnit tests that drive a live main form on a prepared Feel folder through FeelFixture, whose
''' finestra, feel, Pump, WhenShown, IniLine, Xdotool and radice they use. Before each test, Apri
''' shows the platform tabs and takes the ucEmulator of the first one, the arcade platform. Each
''' test edits fields or clicks buttons as a user would, answers any modal dialog through a handler
''' registered with WhenShown before the click that opens it, and then checks the INI text boxes and
''' the files on disk.
''' </summary>
<TestFixture>
Public Class EmulatorTests
    Inherits FeelFixture

    Dim arcade As ucEmulator

    ''' <summary>
    ''' Opens the stand-in Feel folder and shows the arcade platform tab, as a user would.
    ''' </summary>
    <SetUp>
    Public Sub Apri()
        finestra.tabMain.SelectedTab = finestra.TabPage6
        ' main puts the ucEmulator at Controls(0) of each platform tab.
        arcade = finestra.Tab_Platform.TabPages(0).Controls(0)
        Pump()
    End Sub

    Function Percorso(ParamArray parti() As String) As String
        ' Percorso("mame", "mame.ini") gives feel\config\arcade\mame\mame.ini.
        Return Path.Combine({feel, "config", "arcade"}.Concat(parti).ToArray())
    End Function

    Sub ScegliSistema(ByVal sistema As String)
        ' Systems are chosen on TabPage2; setting SelectedItem loads that system's INI.
        arcade.TabControl1.SelectedTab = arcade.TabPage2
        arcade.lstSystem.SelectedItem = sistema
        Pump()
    End Sub

    <Test>
    Public Sub APlatformChangeReachesThePlatformIniAndIsSaved()
        Assert.That(arcade._platform, [Is].EqualTo("arcade"))
        Assert.That(arcade.ucPlatformSetting.imp_current_layout.SelectedItem, [Is].EqualTo("vertical"))
        Assert.That(arcade.cmdSave.Enabled, [Is].False)
        ' The change must show up as a whole CRLF-ended line in the platform INI.
        arcade.ucPlatformSetting.imp_current_layout.SelectedItem = "default"
        Assert.That(arcade.txtPlatformINI.Text, Does.Contain(IniLine("current_layout", "default") & vbCrLf))
        arcade.cmdSave.PerformClick()
        ' The saved file must equal the box text exactly, and Save must switch off again.
        Assert.That(File.ReadAllText(Percorso("arcade.ini")), [Is].EqualTo(arcade.txtPlatformINI.Text))
        Assert.That(arcade.cmdSave.Enabled, [Is].False)
    End Sub

    <Test>
    Public Sub ClearAllEmptiesThePlatformOverrides()
        ' The handler is registered first, because the confirmation box is modal and blocks the
        ' click until it is answered.
        WhenShown(Of Form)(Sub(domanda) domanda.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "Yes").PerformClick(), "MessageBoxForm")
        arcade.ucPlatformSetting.cmdClearFeelMaster.PerformClick()
        Assert.That(arcade.txtPlatformINI.Text, Does.Contain(IniLine("current_layout", "") & vbCrLf))
        Assert.That(arcade.txtPlatformINI.Text, Does.Contain(IniLine("sound_fx_list", "") & vbCrLf))
        Assert.That(arcade.txtPlatformINI.Text, Does.Contain(IniLine("music_volume", "") & vbCrLf))
    End Sub

    <Test>
    Public Sub SelectingASystemFillsItsFieldsAndAnEditIsSaved()
        ' The prepared arcade folder starts with mame as its only system.
        Assert.That(arcade.lstSystem.Items, [Is].EqualTo({"mame"}))
        ScegliSistema("mame")
        Assert.That(arcade.txtINI.Text, [Is].EqualTo(File.ReadAllText(Percorso("mame", "mame.ini"))))
        Assert.That(arcade.imp_emulator_commandline.Text, [Is].EqualTo("[emulator_path]/emulator"))
        Assert.That(arcade.imp_rom_extension.Text, [Is].EqualTo("zip, 7z"))
        Assert.That(arcade.ucEmulatorSetting.imp_current_layout.SelectedItem, [Is].EqualTo("default"))
        Assert.That(arcade.cmdSaveEmulator.Enabled, [Is].False)

        ' The edit is written into txtINI before Save is clicked.
        arcade.imp_rom_path.Text = "roms"
        Assert.That(arcade.txtINI.Text, Does.Contain(IniLine("rom_path", "roms") & vbCrLf))
        arcade.cmdSaveEmulator.PerformClick()
        Assert.That(File.ReadAllText(Percorso("mame", "mame.ini")), [Is].EqualTo(arcade.txtINI.Text))
    End Sub

    <Test>
    Public Sub NewAndRenameChangeTheSystemFolders()
        arcade.TabControl1.SelectedTab = arcade.TabPage2
        Pump()
        ' Answers the name prompt for the new system with neogeo.
        WhenShown(Of frmSystemEdit)(Sub(nome)
                                        nome.txtSystemName.Text = "neogeo"
                                        nome.Button1.PerformClick()
                                    End Sub)
        arcade.cmdNewSystem.PerformClick()
        Assert.That(File.Exists(Percorso("neogeo", "neogeo.ini")), [Is].True)
        Assert.That(arcade.lstSystem.SelectedItem, [Is].EqualTo("neogeo"))

        WhenShown(Of frmSystemEdit)(Sub(nome)
                                        nome.txtSystemName.Text = "neo"
                                        nome.Button1.PerformClick()
                                    End Sub)
        arcade.cmdRenameSystem.PerformClick()
        ' The rename moves the folder, so the old path must be gone.
        Assert.That(Directory.Exists(Percorso("neogeo")), [Is].False)
        Assert.That(File.Exists(Percorso("neo", "neo.ini")), [Is].True)
        Assert.That(arcade.lstSystem.Items, [Is].EquivalentTo({"mame", "neo"}))

        ' Dismisses the prompt with Button2; the folder count below shows that no system is made.
        WhenShown(Of frmSystemEdit)(Sub(nome) nome.Button2.PerformClick())
        arcade.cmdNewSystem.PerformClick()
        ' Two folders remain, mame and neo.
        Assert.That(Directory.GetDirectories(Percorso()).Length, [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub AKeywordIsInsertedAtTheCaret()
        ScegliSistema("mame")
        arcade.imp_emulator_arguments.Text = "-rom "
        arcade.imp_emulator_arguments.SelectionStart = 5
        WhenShown(Of frmAddKeyword)(Sub(scelta)
                                        ' The pointer goes to item 1 of lstKeyword, 10 pixels in
                                        ' from its left edge and halfway down the row.
                                        Dim riga As Rectangle = scelta.lstKeyword.GetItemRectangle(1)
                                        Dim punto As Point = scelta.lstKeyword.PointToScreen(New Point(riga.X + 10, riga.Y + riga.Height \ 2))
                                        ' A real double click, two clicks 80 ms apart, sent
                                        ' through xdotool.
                                        Xdotool("mousemove " & punto.X & " " & punto.Y & " click --repeat 2 --delay 80 1")
                                    End Sub)
        arcade.cmdKeywordArguments.PerformClick()
        Assert.That(arcade.imp_emulator_arguments.Text, [Is].EqualTo("-rom [rom_name]"))
        Assert.That(arcade.txtINI.Text, Does.Contain(IniLine("emulator_arguments", "-rom [rom_name]")))
    End Sub

    <Test>
    Public Sub TestListsTheRomsAndStartRunsTheEmulator()
        ScegliSistema("mame")
        Dim rom As Object() = Nothing
        Dim comando As String = Nothing
        WhenShown(Of frmSelectRom)(Sub(prova)
                                       ' Read inside the handler, while the dialog is still open.
                                       rom = prova.lstRom.Items.Cast(Of Object).ToArray()
                                       prova.lstRom.SelectedItem = "pacman"
                                       comando = prova.txtCMD.Text
                                       prova.cmdSave.PerformClick()
                                       prova.Button1.PerformClick()
                                   End Sub)
        arcade.cmdTest.PerformClick()
        ' Exactly these three roms, in any order.
        Assert.That(rom, [Is].EquivalentTo({"pacman", "galaga", "dkong"}))
        Assert.That(comando, [Is].EqualTo("stubs/emulator/emulator -rom stubs/feel/roms/pacman.zip"))
        ' The emulator run by the test records its arguments in this file, ending with LF.
        Assert.That(File.ReadAllText(Path.Combine(radice, "stubs", "emulator", "arguments.txt")), [Is].EqualTo("-rom stubs/feel/roms/pacman.zip" & vbLf))
    End Sub

    <Test>
    Public Sub LeavingNamesTheChangedFilesAndYesSavesThem()
        ' A platform edit and then a system edit leave two save requests pending.
        arcade.ucPlatformSetting.imp_music_volume.Text = "70"
        ScegliSistema("mame")
        arcade.ucEmulatorSetting.imp_current_layout.SelectedItem = "vertical"
        Dim elenco As String = Nothing
        WhenShown(Of frmSave)(Sub(domanda)
                                  elenco = domanda.lblMessage.Text
                                  domanda.cmdOk.PerformClick()
                              End Sub)
        ' Closing runs main_FormClosing, which shows frmSave with the list of changed files.
        finestra.Close()
        ' After a blank line the platform file comes first, then the system file, each on its own
        ' line.
        Assert.That(elenco, Does.EndWith(vbCrLf & vbCrLf & "ARCADE.INI" & vbCrLf & "MAME.INI" & vbCrLf))
        Assert.That(File.ReadAllText(Percorso("arcade.ini")), Does.Contain(IniLine("music_volume", "70")))
        Assert.That(File.ReadAllText(Percorso("mame", "mame.ini")), Does.Contain(IniLine("current_layout", "vertical")))
    End Sub

End Class
