' A settings panel that edits layout, sound, music and volume keys either at platform level or at
' emulator level. Assigning feeltool fills the layout list with the subfolder names of layouts and
' the sound and music lists with the file names in media. The play buttons build a full media path
' and play it through one shared AudioFile. Every edit to a combo or text box goes through
' feel_tool.cambia_valore into the INI text of the ucEmulator above this control, then enables
' that level's save button and sets its save flags. feeltool must be assigned before any play or
' edit handler runs, and edits are dropped until that ucEmulator reports system_config_loaded.
Imports System.IO

Public Class ucFeelSetting

#Region "External Properties"


    ''' <summary>
    ''' Only the two change handlers read this. It decides how far up the parent chain to look for
    ''' the ucEmulator, which INI text box is written, and which save button and flags are set.
    ''' </summary>
    Public Property levelsetting As LevelSettingType 'if the settings refers to labeled platform or emulator inheritance
        Get
            Return _levelsetting
        End Get
        Set(ByVal value As LevelSettingType)
            _levelsetting = value
        End Set
    End Property
    Private _levelsetting As LevelSettingType

    Public Property warning_visible As Boolean
        Get
            Return _warning_visible
        End Get
        Set(ByVal value As Boolean)
            _warning_visible = value
            ' The label is shown or hidden as soon as the property is set. The stored flag is only
            ' read back through the getter.
            lblWarning.Visible = value
        End Set
    End Property
    Private _warning_visible As Boolean
    Public Property warning_message As String
        Get
            Return _warning_message
        End Get
        Set(ByVal value As String)
            _warning_message = value
            ' The label text is rebuilt on each assignment. The default message in the field below
            ' reaches the label only after this setter has run.
            lblWarning.Text = "     " + _warning_message
        End Set
    End Property
    Private _warning_message As String = "These settings have higher priority than feel.ini level"

    Public Property feeltool As FeelTool
        Get
            Return feel_tool
        End Get
        Set(value As FeelTool)
            ' Items are added without clearing the lists first, so assigning a second time lists
            ' each name again.
            feel_tool = value
            ' Assigning Nothing keeps the reference but skips the folder scan, so the lists are
            ' left as they were.
            If feel_tool Is Nothing Then Exit Property

            ' GetDirectories throws DirectoryNotFoundException if the layouts folder under
            ' feel_base_path does not exist.
            Dim info_layout As New DirectoryInfo(feel_tool.feel_base_path & "\layouts\")
            Dim info_layout_dir As DirectoryInfo() = info_layout.GetDirectories()
            For Each dir As DirectoryInfo In info_layout_dir
                imp_current_layout.Items.Add(dir.Name)
            Next

            Dim info_media As New DirectoryInfo(feel_tool.feel_base_path & "\media\")
            Dim info_media_file As FileInfo() = info_media.GetFiles
            ' Each file in media goes into all five lists as a bare file name, with no filter on
            ' the extension. The play handlers add the folder back to get the full path.
            For Each file As FileInfo In info_media_file
                imp_sound_fx_cancel.Items.Add(file.Name)
                imp_sound_fx_confirm.Items.Add(file.Name)
                imp_sound_fx_list.Items.Add(file.Name)
                imp_sound_fx_menu.Items.Add(file.Name)
                imp_music_path.Items.Add(file.Name)
            Next


        End Set
    End Property

#End Region

    ''' <summary>
    ''' The play and change handlers use this without checking for Nothing, so the feeltool property
    ''' must be set before the user can click or edit anything.
    ''' </summary>
    Dim feel_tool As FeelTool

    Dim system_config_loaded As Boolean = False

#Region "audio management"

    ''' <summary>
    ''' A single player is shared by every play button, so only one clip plays at a time. It is
    ''' created on the first play and after that reused by changing Filename.
    ''' </summary>
    Dim audio As AudioFile


    Private Sub cmd_sound_fx_list_play_Click(sender As System.Object, e As System.EventArgs) Handles cmd_sound_fx_list_play.Click

        ' Nothing happens when no entry is selected.
        If imp_sound_fx_list.SelectedItem <> Nothing Then

            If audio Is Nothing Then
                audio = New AudioFile(feel_tool.feel_base_path & "\media\" & imp_sound_fx_list.SelectedItem)
            Else
                ' The current clip is stopped and closed before the shared player is pointed at
                ' the new file.
                audio.Stop()
                audio.Close()
                audio.Filename = feel_tool.feel_base_path & "\media\" & imp_sound_fx_list.SelectedItem
            End If
            audio.Play()

        End If

    End Sub

    Private Sub cmd_sound_fx_menu_play_Click(sender As System.Object, e As System.EventArgs) Handles cmd_sound_fx_menu_play.Click

        If imp_sound_fx_menu.SelectedItem <> Nothing Then

            If audio Is Nothing Then
                audio = New AudioFile(feel_tool.feel_base_path & "\media\" & imp_sound_fx_menu.SelectedItem)
            Else
                audio.Stop()
                audio.Close()
                audio.Filename = feel_tool.feel_base_path & "\media\" & imp_sound_fx_menu.SelectedItem
            End If
            audio.Play()

        End If


    End Sub

    Private Sub cmd_sound_fx_confirm_play_Click(sender As System.Object, e As System.EventArgs) Handles cmd_sound_fx_confirm_play.Click

        If imp_sound_fx_confirm.SelectedItem <> Nothing Then
            If audio Is Nothing Then
                audio = New AudioFile(feel_tool.feel_base_path & "\media\" & imp_sound_fx_confirm.SelectedItem)
            Else
                audio.Stop()
                audio.Close()
                audio.Filename = feel_tool.feel_base_path & "\media\" & imp_sound_fx_confirm.SelectedItem
            End If
            audio.Play()
        End If



    End Sub

    Private Sub cmd_sound_fx_cancel_play_Click(sender As System.Object, e As System.EventArgs) Handles cmd_sound_fx_cancel_play.Click

        If imp_sound_fx_cancel.SelectedItem <> Nothing Then
            If audio Is Nothing Then
                audio = New AudioFile(feel_tool.feel_base_path & "\media\" & imp_sound_fx_cancel.SelectedItem)
            Else
                audio.Stop()
                audio.Close()
                audio.Filename = feel_tool.feel_base_path & "\media\" & imp_sound_fx_cancel.SelectedItem
            End If
            audio.Play()
        End If

    End Sub

    Private Sub cmd_music_path_play_Click(sender As System.Object, e As System.EventArgs) Handles cmd_music_path_play.Click

        ' The path is always built under media, so a folder path put into the text by the browse
        ' button is not played here. Only an entry picked from the list is played.
        If imp_music_path.SelectedItem <> Nothing Then
            If audio Is Nothing Then
                audio = New AudioFile(feel_tool.feel_base_path & "\media\" & imp_music_path.SelectedItem)
            Else
                audio.Stop()
                audio.Close()
                audio.Filename = feel_tool.feel_base_path & "\media\" & imp_music_path.SelectedItem
            End If
            audio.Play()
        End If

    End Sub

    ''' <summary>
    ''' Puts the chosen folder into the music path, which writes music_path.
    ''' </summary>
    Private Sub Button19_Click(sender As System.Object, e As System.EventArgs) Handles Button19.Click
        Dim cartella As New FolderBrowserDialog
        If cartella.ShowDialog(Me) = DialogResult.OK Then
            ' The full folder path is stored, unlike the bare file names that the list offers.
            imp_music_path.Text = cartella.SelectedPath
        End If
    End Sub

    Private Sub cmd_music_path_stop_Click(sender As System.Object, e As System.EventArgs) Handles cmd_music_path_stop.Click
        ' This stops whatever the shared player holds, even a sound effect started by another
        ' button.
        If Not audio Is Nothing Then
            audio.Stop()
        End If
    End Sub

#End Region


    ''' <summary>
    ''' Delete clears the selection in any combo listed here. The TypeOf check lets a sender that is
    ''' not a ComboBox pass through without a cast error.
    ''' </summary>
    Private Sub imp_current_layout_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles imp_current_layout.KeyDown, imp_sound_fx_cancel.KeyDown, imp_sound_fx_confirm.KeyDown, imp_sound_fx_menu.KeyDown, imp_sound_fx_list.KeyDown, imp_sound_fx_volume.KeyDown

        If e.KeyCode = Keys.Delete AndAlso TypeOf sender Is ComboBox Then
            CType(sender, ComboBox).SelectedItem = Nothing
        End If
    End Sub

#Region "ClearFields"


    Private Sub cmdClearFeelMaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearFeelMaster.Click
        ' The fields are reset only if the user answers Yes.
        If MsgBox("Are you sure to delete current data to use feel.ini inherited parameters?", MsgBoxStyle.YesNo) = vbYes Then
            platform_reset()
        End If
    End Sub


    ''' <summary>
    ''' Clearing each field raises its change handler. So, once the parent's configuration is
    ''' loaded, each cleared key is written back with an empty value. A combo that already has no
    ''' selection raises no event.
    ''' </summary>
    Private Sub platform_reset()

        imp_sound_fx_cancel.SelectedItem = Nothing
        imp_sound_fx_confirm.SelectedItem = Nothing
        imp_sound_fx_list.SelectedItem = Nothing
        imp_sound_fx_menu.SelectedItem = Nothing
        imp_sound_fx_volume.Text = ""

        imp_current_layout.SelectedItem = Nothing
        imp_music_path.Text = ""
        imp_music_volume.Text = ""

    End Sub

#End Region

    ''' <summary>
    ''' The INI key comes from the control name with its first four characters removed, for example
    ''' "imp_sound_fx_list" gives "sound_fx_list".
    ''' </summary>
    Private Sub imp_current_layout_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles imp_current_layout.SelectedIndexChanged, imp_sound_fx_cancel.SelectedIndexChanged, imp_sound_fx_confirm.SelectedIndexChanged, imp_sound_fx_list.SelectedIndexChanged, imp_sound_fx_menu.SelectedIndexChanged
        Select Case levelsetting
            Case LevelSettingType.Platform
                ' At platform level this control sits in a TabPage of a TabControl whose parent is
                ' the ucEmulator. A different nesting makes the cast fail at run time.
                Dim con As ucEmulator = CType(CType(Me.Parent, TabPage).Parent, TabControl).Parent
                ' Changes that arrive before the parent reports its configuration as loaded are
                ' not written and do not enable saving.
                If Not con.system_config_loaded Then
                    Exit Sub
                End If
                If CType(sender, ComboBox).Name.Remove(0, 4) = "list_type" Then
                    feel_tool.cambia_valore(CType(sender, ComboBox).Name.Remove(0, 4), CStr(CType(sender, ComboBox).SelectedIndex), con.txtPlatformINI)
                Else
                    feel_tool.cambia_valore(CType(sender, ComboBox).Name.Remove(0, 4), CStr(CType(sender, ComboBox).SelectedItem), con.txtPlatformINI)
                End If
                ' Enabling Save and setting the platform save flag and file name tell the rest of
                ' the program that the platform INI text has unsaved changes.
                con.cmdSave.Enabled = True
                feel_tool.platform_level_saverequest = True
                feel_tool.platform_level_savefile = UCase(con._platform & ".INI")

            Case LevelSettingType.Emulator

                ' At emulator level the control is two tab levels deeper: TabPage, TabControl,
                ' TabPage, TabControl, then the ucEmulator.
                Dim con As ucEmulator = CType(CType(CType(CType(Me.Parent, TabPage).Parent, TabControl).Parent, TabPage).Parent, TabControl).Parent
                If Not con.system_config_loaded Then
                    Exit Sub
                End If

                If CType(sender, ComboBox).Name.Remove(0, 4) = "list_type" Then
                    feel_tool.cambia_valore(CType(sender, ComboBox).Name.Remove(0, 4), CStr(CType(sender, ComboBox).SelectedIndex), con.txtINI)
                Else
                    feel_tool.cambia_valore(CType(sender, ComboBox).Name.Remove(0, 4), CStr(CType(sender, ComboBox).SelectedItem), con.txtINI)
                End If
                ' The emulator save button and flags are set here, not the platform ones, so the
                ' two levels are saved separately.
                con.cmdSaveEmulator.Enabled = True
                feel_tool.emu_level_saverequest = True
                ' The file name is the selected system in upper case, e.g. "mame" gives "MAME.INI".
                feel_tool.emu_level_savefile = UCase(con.lstSystem.SelectedItem & ".ini")

        End Select


    End Sub

    ''' <summary>
    ''' TextChanged fires on every keystroke, so the key is rewritten as the user types. For
    ''' example, typing "80" writes "8" and then "80".
    ''' </summary>
    Private Sub imp_music_volume_TextChanged(sender As System.Object, e As System.EventArgs) Handles imp_music_volume.TextChanged, imp_sound_fx_volume.TextChanged, imp_music_path.TextChanged

        Select Case levelsetting
            Case LevelSettingType.Platform
                Dim con As ucEmulator = CType(CType(Me.Parent, TabPage).Parent, TabControl).Parent
                If Not con.system_config_loaded Then
                    Exit Sub
                End If
                ' sender is Object, so Name and Text are resolved at run time. The keys come out
                ' as "music_volume", "sound_fx_volume" and "music_path".
                feel_tool.cambia_valore(sender.Name.Remove(0, 4), sender.Text, con.txtPlatformINI)
                con.cmdSave.Enabled = True
                feel_tool.platform_level_saverequest = True
                ' UCase covers the extension too, so "arcade" gives "ARCADE.INI" here as well.
                feel_tool.platform_level_savefile = UCase(con._platform & ".INI")
            Case LevelSettingType.Emulator
                Dim con As ucEmulator = CType(CType(CType(CType(Me.Parent, TabPage).Parent, TabControl).Parent, TabPage).Parent, TabControl).Parent
                If Not con.system_config_loaded Then
                    Exit Sub
                End If
                ' At emulator level the value goes into txtINI rather than txtPlatformINI.
                feel_tool.cambia_valore(sender.Name.Remove(0, 4), sender.Text, con.txtINI)
                con.cmdSaveEmulator.Enabled = True
                feel_tool.emu_level_saverequest = True
                feel_tool.emu_level_savefile = UCase(con.lstSystem.SelectedItem & ".ini")
        End Select

    End Sub


End Class
