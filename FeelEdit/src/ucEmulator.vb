Imports System.IO

''' <summary>
''' Settings of one platform: its platform-level ucFeelSetting and INI, and its systems (emulators),
''' each with its own INI under config\platform\system.
''' </summary>
Public Class ucEmulator

    ''' <summary>
    ''' The platform name from the tab, used both as the folder name under config and as the
    ''' platform INI's file name.
    ''' </summary>
    Public _platform As String
    ''' <summary>
    ''' False while the fields are filled from an INI, so that filling them writes nothing.
    ''' </summary>
    Public system_config_loaded As Boolean = False

    ''' <summary>
    ''' The same FeelTool as main's, so the save flags set here are the ones main_FormClosing
    ''' checks.
    ''' </summary>
    Dim feel_tool As FeelTool

    Public Sub New(ByVal feeltool As FeelTool, ByVal platform As String)
        InitializeComponent()

        feel_tool = feeltool
        _platform = platform
        ' Both setting controls write through this same FeelTool.
        ucPlatformSetting.feeltool = feel_tool
        ucEmulatorSetting.feeltool = feel_tool

        ' Without a platform INI the box keeps its starting text, and the controls are filled from
        ' that.
        If File.Exists(percorso_platform() & _platform & ".ini") Then
            txtPlatformINI.Text = File.ReadAllText(percorso_platform() & _platform & ".ini")
        End If
        feel_tool.leggi_controlli(ucPlatformSetting, txtPlatformINI)

        If Directory.Exists(percorso_platform()) Then
            ' Each subfolder of the platform folder is one system; files there are not listed, and
            ' a missing folder lists none.
            For Each cartella As String In Directory.GetDirectories(percorso_platform())
                lstSystem.Items.Add(Path.GetFileName(cartella))
            Next
        End If
        ' Set only after the platform fields are filled, so filling them writes nothing.
        system_config_loaded = True
    End Sub

    ''' <summary>
    ''' The platform folder, config\platform\ of the Feel folder.
    ''' </summary>
    Private Function percorso_platform() As String
        ' With base path D:\Feel and platform arcade this returns D:\Feel\config\arcade\.
        Return feel_tool.feel_base_path & "\config\" & _platform & "\"
    End Function

    Private Function file_sistema(ByVal sistema As String) As String
        ' System mame gives D:\Feel\config\arcade\mame\mame.ini in the same example.
        Return percorso_platform() & sistema & "\" & sistema & ".ini"
    End Function

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        salva_platform()
    End Sub

    Public Sub salva_platform()
        ' Clears the platform-level request that main_FormClosing checks.
        File.WriteAllText(percorso_platform() & _platform & ".ini", txtPlatformINI.Text)
        cmdSave.Enabled = False
        feel_tool.platform_level_saverequest = False
    End Sub

    Private Sub cmdSaveEmulator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveEmulator.Click
        salva_sistema()
    End Sub

    ''' <summary>
    ''' Writes the selected system's INI; with no system selected there is nothing to write.
    ''' </summary>
    Public Sub salva_sistema()
        If lstSystem.SelectedItem Is Nothing Then Exit Sub
        File.WriteAllText(file_sistema(lstSystem.SelectedItem), txtINI.Text)
        cmdSaveEmulator.Enabled = False
        feel_tool.emu_level_saverequest = False
    End Sub

    Private Sub lstSystem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSystem.SelectedIndexChanged
        ' Clearing the selection leaves the last system's fields as they are.
        If lstSystem.SelectedItem Is Nothing Then Exit Sub

        ' Filling the fields raises their TextChanged handlers, which must not count as edits.
        system_config_loaded = False
        ' Emptied first, so a system without an INI shows empty fields rather than the previous
        ' system's values.
        txtINI.Text = ""
        If File.Exists(file_sistema(lstSystem.SelectedItem)) Then
            txtINI.Text = File.ReadAllText(file_sistema(lstSystem.SelectedItem))
        End If
        ' The general fields and the ucEmulatorSetting controls are both filled from this one
        ' system INI.
        feel_tool.leggi_controlli(TabPage4, txtINI)
        feel_tool.leggi_controlli(ucEmulatorSetting, txtINI)
        cmdSaveEmulator.Enabled = False
        ' The system tabs stay disabled until a system has been chosen.
        TabControl2.Enabled = True
        system_config_loaded = True
    End Sub

    Private Sub imp_emulator_path_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imp_emulator_path.TextChanged, imp_emulator_commandline.TextChanged, imp_emulator_arguments.TextChanged, imp_rom_path.TextChanged, imp_rom_extension.TextChanged
        If Not system_config_loaded Then
            Exit Sub
        End If
        ' The key is the control name without "imp_": typing roms into imp_rom_path writes
        ' rom_path roms.
        feel_tool.cambia_valore(sender.Name.Remove(0, 4), sender.Text, txtINI)
        cmdSaveEmulator.Enabled = True
        feel_tool.emu_level_saverequest = True
        ' The upper-cased name, such as MAME.INI for mame, is the one frmSave lists.
        feel_tool.emu_level_savefile = UCase(lstSystem.SelectedItem & ".ini")
    End Sub

    ''' <summary>
    ''' A new system gets its folder and an empty INI, and is selected.
    ''' </summary>
    Private Sub cmdNewSystem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNewSystem.Click
        Dim nuovo As New frmSystemEdit(SystemEditType.Nuovo)
        ' A cancelled dialog or an empty name creates nothing.
        If nuovo.ShowDialog(Me) = DialogResult.OK AndAlso nuovo.systemname <> "" Then
            Directory.CreateDirectory(percorso_platform() & nuovo.systemname)
            File.WriteAllText(file_sistema(nuovo.systemname), "")
            ' Items.Add returns the new index; selecting it runs lstSystem_SelectedIndexChanged,
            ' which loads the empty INI.
            lstSystem.SelectedIndex = lstSystem.Items.Add(nuovo.systemname)
        End If
    End Sub

    ''' <summary>
    ''' Renames the selected system's folder and then its INI.
    ''' </summary>
    Private Sub cmdRenameSystem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRenameSystem.Click
        If lstSystem.SelectedItem Is Nothing Then Exit Sub
        Dim vecchio As String = lstSystem.SelectedItem
        Dim modifica As New frmSystemEdit(SystemEditType.Modifica)
        If modifica.ShowDialog(Me) = DialogResult.OK AndAlso modifica.systemname <> "" Then
            ' The folder moves first, so the INI still carrying the old name is looked for inside
            ' the new folder: renaming neogeo to neo moves neogeo\ to neo\, then neo\neogeo.ini to
            ' neo\neo.ini.
            Directory.Move(percorso_platform() & vecchio, percorso_platform() & modifica.systemname)
            If File.Exists(percorso_platform() & modifica.systemname & "\" & vecchio & ".ini") Then
                File.Move(percorso_platform() & modifica.systemname & "\" & vecchio & ".ini", file_sistema(modifica.systemname))
            End If
            ' The entry is renamed in place and keeps its position in the list.
            lstSystem.Items(lstSystem.SelectedIndex) = modifica.systemname
        End If
    End Sub

    ''' <summary>
    ''' Inserts the keyword chosen in frmAddKeyword at the caret of the command line or arguments.
    ''' </summary>
    Private Sub cmdKeywordCommandline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeywordCommandline.Click, cmdKeywordArguments.Click
        ' Arguments by default; the command line only when its own button sent the click.
        Dim campo As TextBox = imp_emulator_arguments
        If sender Is cmdKeywordCommandline Then campo = imp_emulator_commandline
        Dim keyword As New frmAddKeyword
        keyword.ShowDialog(Me)
        If keyword.keyword_selected <> "" Then
            ' Any selected text is kept, not replaced: "-rom " with the caret at 5 plus [rom_name]
            ' gives "-rom [rom_name]". The change reaches txtINI through TextChanged.
            campo.Text = campo.Text.Insert(campo.SelectionStart, keyword.keyword_selected)
        End If
    End Sub

    Private Sub cmdTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTest.Click
        ' The dialog gets the values currently in the fields, so edits not yet saved are what gets
        ' tried.
        Dim prova As New frmSelectRom(Me, imp_rom_path.Text, imp_rom_extension.Text, imp_emulator_commandline.Text, imp_emulator_arguments.Text)
        prova.ShowDialog(Me)
    End Sub

End Class
