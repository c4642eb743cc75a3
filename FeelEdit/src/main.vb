Imports System.IO

''' <summary>
''' A form that edits the feel.ini of a chosen Feel folder and hosts one ucEmulator tab per
''' platform. Opening a folder reads feel.ini into txtINI, fills the layout and media lists, fills
''' every tab's controls from that text, and builds the platform tabs from imp_platform_list.
''' Afterwards each imp_ control's change handler passes its key and value through scrivi_valore,
''' which rewrites that key's line in txtINI and raises the feel-level save request. That request,
''' and the platform and system requests the ucEmulator tabs set on the same FeelTool, are settled
''' by cmdSave or by the frmSave prompt on closing. The sound buttons preview the selected media
''' file through a single AudioFile kept in audio.
''' </summary>
Public Class main

    ''' <summary>
    ''' Replaced by a new FeelTool each time a folder opens, and shared with every ucEmulator and
    ''' with frmSave. It carries the base path, the selected platform tab and the three save-request
    ''' flags.
    ''' </summary>
    Dim feel_tool As FeelTool
    ''' <summary>
    ''' False while the controls are filled from feel.ini, so that filling them writes nothing.
    ''' </summary>
    Dim feel_config_loaded As Boolean = False
    ''' <summary>
    ''' Created by the first suona call and reused after that: each later call stops it, closes it
    ''' and points it at the new file.
    ''' </summary>
    Dim audio As AudioFile

#Region "Feel folder"

    ''' <summary>
    ''' The dialog opens at the current path; OK sets txtFeelFolder.Text, and that change is what
    ''' loads the folder.
    ''' </summary>
    Private Sub cmdFeelFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFeelFolder.Click
        FolderBrowserDialog.SelectedPath = txtFeelFolder.Text
        If FolderBrowserDialog.ShowDialog(Me) = DialogResult.OK Then
            txtFeelFolder.Text = FolderBrowserDialog.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Opens the Feel folder named in Feel Path once it holds feel.ini; any other path is ignored.
    ''' </summary>
    Private Sub txtFeelFolder_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFeelFolder.TextChanged
        ' Runs on every keystroke in the path box, so a partly typed path leaves here until it
        ' names a folder that holds feel.ini.
        If Not File.Exists(txtFeelFolder.Text & "\feel.ini") Then
            Exit Sub
        End If

        ' Cleared before any control is filled, because filling raises their change handlers and
        ' scrivi_valore must ignore those calls.
        feel_config_loaded = False
        ' Any state kept for a previously opened folder goes with the old FeelTool.
        feel_tool = New FeelTool
        feel_tool.feel_base_path = txtFeelFolder.Text
        txtINI.Text = File.ReadAllText(feel_tool.feel_base_path & "\feel.ini")

        imp_current_layout.Items.Clear()
        ' Each subfolder of layouts is offered as a layout name. DirectoryInfo throws
        ' DirectoryNotFoundException here, or for media below, when that folder is missing.
        For Each cartella As DirectoryInfo In New DirectoryInfo(feel_tool.feel_base_path & "\layouts\").GetDirectories()
            imp_current_layout.Items.Add(cartella.Name)
        Next
        Dim media As FileInfo() = New DirectoryInfo(feel_tool.feel_base_path & "\media\").GetFiles()
        ' Every sound list and the music path get the same bare file names; suona rebuilds the
        ' full path from the media folder.
        For Each lista As ComboBox In {imp_sound_fx_list, imp_sound_fx_menu, imp_sound_fx_confirm, imp_sound_fx_cancel, imp_music_path}
            lista.Items.Clear()
            For Each file As FileInfo In media
                lista.Items.Add(file.Name)
            Next
        Next

        ' imp_platform_list is read just below, so the platform tabs are built only after this
        ' loop has run over every tab.
        For Each pagina As TabPage In TabControl1.TabPages
            feel_tool.leggi_controlli(pagina, txtINI)
        Next

        Tab_Platform.TabPages.Clear()
        ' Entries are split on commas, trimmed, and blank ones skipped: "arcade, nes,,snes" gives
        ' three tabs, arcade, nes and snes.
        For Each platform As String In imp_platform_list.Text.Split(",")
            If platform.Trim <> "" Then
                Dim pagina As New TabPage(platform.Trim)
                ' The ucEmulator reads its own platform INI in its constructor and shares this
                ' FeelTool.
                Dim emulatore As New ucEmulator(feel_tool, platform.Trim)
                emulatore.Dock = DockStyle.Fill
                pagina.Controls.Add(emulatore)
                Tab_Platform.TabPages.Add(pagina)
            End If
        Next
        ' Holds the first platform tab, or Nothing when there are none;
        ' Tab_Platform_SelectedIndexChanged keeps it current afterwards.
        feel_tool.platform_selected = Tab_Platform.SelectedTab

        ' The Debug button appears only when feel.exe sits in the Feel folder.
        cmdDebug.Visible = File.Exists(feel_tool.feel_base_path & "\feel.exe")
        cmdDebug.Enabled = cmdDebug.Visible
        Button7.Visible = True
        ' What was just read matches the file, so Save stays off until scrivi_valore records a
        ' change.
        cmdSave.Enabled = False
        tabMain.Visible = True
        feel_config_loaded = True
    End Sub

    ''' <summary>
    ''' Writes txtINI exactly as shown and clears only the feel-level request; platform and system
    ''' requests are left to the ucEmulator.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        File.WriteAllText(feel_tool.feel_base_path & "\feel.ini", txtINI.Text)
        cmdSave.Enabled = False
        feel_tool.feel_level_saverequest = False
    End Sub

    Private Sub cmdDebug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDebug.Click
        ' feel.exe starts with the Feel folder as its working directory, not the editor's own.
        Dim avvio As New ProcessStartInfo(feel_tool.feel_base_path & "\feel.exe")
        avvio.WorkingDirectory = feel_tool.feel_base_path
        Process.Start(avvio)
    End Sub

    Private Sub Tab_Platform_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tab_Platform.SelectedIndexChanged
        feel_tool.platform_selected = Tab_Platform.SelectedTab
    End Sub

    ''' <summary>
    ''' With a save request pending, frmSave lists the changed files; Yes saves FEEL.INI and the
    ''' INI files of the selected platform tab.
    ''' </summary>
    Private Sub main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' No folder has been opened yet, so there is nothing to save.
        If feel_tool Is Nothing Then Exit Sub
        If feel_tool.feel_level_saverequest Or feel_tool.platform_level_saverequest Or feel_tool.emu_level_saverequest Then
            Dim salva As New frmSave(feel_tool)
            salva.ShowDialog(Me)
            ' e.Cancel is never set, so the form closes whatever the answer; without a save answer
            ' the pending edits are dropped.
            If salva.returnsave Then
                If feel_tool.feel_level_saverequest Then cmdSave_Click(cmdSave, EventArgs.Empty)
                ' Controls(0) is the ucEmulator docked into the tab when the folder was opened.
                If feel_tool.platform_level_saverequest Then CType(feel_tool.platform_selected.Controls(0), ucEmulator).salva_platform()
                If feel_tool.emu_level_saverequest Then CType(feel_tool.platform_selected.Controls(0), ucEmulator).salva_sistema()
            End If
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If imp_current_layout.SelectedItem <> Nothing Then
            ' The layout editor opens modeless, with the Feel folder and the selected layout name.
            Dim editor As New frmLayoutEdit(feel_tool.feel_base_path, imp_current_layout.SelectedItem)
            editor.Show(Me)
        End If
    End Sub

#End Region

#Region "Feel level settings"

    ''' <summary>
    ''' The single write path for feel-level controls: it does nothing while feel_config_loaded is
    ''' False, otherwise cambia_valore rewrites the key's line in txtINI, and Save plus the
    ''' feel-level request are switched on.
    ''' </summary>
    Private Sub scrivi_valore(ByVal chiave As String, ByVal valore As String)
        If Not feel_config_loaded Then
            Exit Sub
        End If
        feel_tool.cambia_valore(chiave, valore, txtINI)
        cmdSave.Enabled = True
        feel_tool.feel_level_saverequest = True
    End Sub

    Private Sub imp_test_mode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imp_test_mode.CheckedChanged, imp_layout_test_mode.CheckedChanged,
            imp_switch_res.CheckedChanged, imp_rotate_screen.CheckedChanged, imp_service_mode_available.CheckedChanged, imp_smartasd_debug_mode.CheckedChanged,
            imp_show_clock.CheckedChanged, imp_show_search_key.CheckedChanged, imp_update_beta.CheckedChanged,
            imp_exit_to_windows_menu_enabled.CheckedChanged, imp_restart_windows_menu_enabled.CheckedChanged, imp_shut_down_menu_enabled.CheckedChanged,
            imp_standby_menu_enabled.CheckedChanged, imp_hibernate_menu_enabled.CheckedChanged,
            imp_screenshot_stretch_to_fixed_size.CheckedChanged, imp_screen_saver_enabled.CheckedChanged, imp_use_mouse.CheckedChanged, imp_use_joypad.CheckedChanged
        ' The key is the control name without its first four characters, "imp_": checking
        ' imp_show_clock writes show_clock 1, and unchecking it writes show_clock 0. Control names
        ' must therefore match INI keys exactly.
        scrivi_valore(sender.Name.Remove(0, 4), IIf(sender.Checked, "1", "0"))
    End Sub

    Private Sub imp_screenshot_original_size_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imp_screenshot_original_size.TextChanged,
            imp_screenshot_width.TextChanged, imp_screenshot_height.TextChanged, imp_video_delay.TextChanged, imp_video_speed.TextChanged,
            imp_screen_saver_delay.TextChanged, imp_screen_saver_slide_time.TextChanged, imp_sound_fx_volume.TextChanged,
            imp_music_volume.TextChanged, imp_music_path.TextChanged,
            imp_keyboard_scroll_rate.TextChanged, imp_keyboard_min_scroll_rate.TextChanged, imp_mouse_scroll_rate.TextChanged,
            imp_mouse_sensitivity.TextChanged, imp_joypad_dead_zone.TextChanged,
            imp_action_key.TextChanged, imp_menu_key.TextChanged, imp_menu_ok.TextChanged, imp_menu_cancel.TextChanged,
            imp_menu_up.TextChanged, imp_menu_down.TextChanged, imp_menu_left.TextChanged, imp_menu_right.TextChanged,
            imp_previous_game.TextChanged, imp_next_game.TextChanged, imp_previous_page.TextChanged, imp_next_page.TextChanged,
            imp_previous_letter_game.TextChanged, imp_next_letter_game.TextChanged,
            imp_previous_platform.TextChanged, imp_next_platform.TextChanged, imp_select_platform.TextChanged,
            imp_previous_emulator.TextChanged, imp_next_emulator.TextChanged, imp_select_emulator.TextChanged,
            imp_previous_gamelist.TextChanged, imp_next_gamelist.TextChanged, imp_select_gamelist.TextChanged,
            imp_find_game.TextChanged, imp_add_game_to_list.TextChanged, imp_remove_game_from_list.TextChanged,
            imp_show_custom_image.TextChanged, imp_show_game_info.TextChanged, imp_show_exit_menu.TextChanged,
            imp_screensaver_previous_game.TextChanged, imp_screensaver_next_game.TextChanged, imp_next_sort.TextChanged, imp_reload_config.TextChanged
        ' The value is the raw text: typing 70 into imp_music_volume writes music_volume 70.
        ' imp_music_path is written from its text here, so both a typed folder and a chosen file
        ' name reach the INI.
        scrivi_valore(sender.Name.Remove(0, 4), sender.Text)
    End Sub

    ''' <summary>
    ''' A list stores its item text; smartasd_mode, a list of numbered choices, stores SelectedIndex.
    ''' </summary>
    Private Sub imp_current_layout_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imp_current_layout.SelectedIndexChanged,
            imp_sound_fx_cancel.SelectedIndexChanged, imp_sound_fx_confirm.SelectedIndexChanged, imp_sound_fx_list.SelectedIndexChanged,
            imp_sound_fx_menu.SelectedIndexChanged, imp_smartasd_mode.SelectedIndexChanged
        If sender Is imp_smartasd_mode Then
            ' Picking the third choice writes smartasd_mode 2.
            scrivi_valore("smartasd_mode", CStr(imp_smartasd_mode.SelectedIndex))
        Else
            ' A cleared selection gives CStr(Nothing), an empty string, so the key is written with
            ' an empty value.
            scrivi_valore(sender.Name.Remove(0, 4), CStr(sender.SelectedItem))
        End If
    End Sub

    Private Sub imp_current_layout_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles imp_current_layout.KeyDown, imp_sound_fx_cancel.KeyDown, imp_sound_fx_confirm.KeyDown, imp_sound_fx_menu.KeyDown, imp_sound_fx_list.KeyDown, imp_sound_fx_volume.KeyDown
        ' Delete clears a list's selection, which writes an empty value.
        If e.KeyCode = Keys.Delete AndAlso TypeOf sender Is ComboBox Then
            ' Clearing SelectedItem raises SelectedIndexChanged, which writes the empty value. The
            ' TypeOf test lets senders that are not ComboBoxes, such as imp_sound_fx_volume, pass
            ' through unchanged.
            CType(sender, ComboBox).SelectedItem = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking an input field asks frmKeyPress for the key or joypad input to map.
    ''' </summary>
    Private Sub imp_action_key_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imp_action_key.DoubleClick, imp_menu_key.DoubleClick,
            imp_menu_ok.DoubleClick, imp_menu_cancel.DoubleClick, imp_menu_up.DoubleClick, imp_menu_down.DoubleClick, imp_menu_left.DoubleClick, imp_menu_right.DoubleClick,
            imp_previous_game.DoubleClick, imp_next_game.DoubleClick, imp_previous_page.DoubleClick, imp_next_page.DoubleClick,
            imp_previous_letter_game.DoubleClick, imp_next_letter_game.DoubleClick,
            imp_previous_platform.DoubleClick, imp_next_platform.DoubleClick, imp_select_platform.DoubleClick,
            imp_previous_emulator.DoubleClick, imp_next_emulator.DoubleClick, imp_select_emulator.DoubleClick,
            imp_previous_gamelist.DoubleClick, imp_next_gamelist.DoubleClick, imp_select_gamelist.DoubleClick,
            imp_find_game.DoubleClick, imp_add_game_to_list.DoubleClick, imp_remove_game_from_list.DoubleClick,
            imp_show_custom_image.DoubleClick, imp_show_game_info.DoubleClick, imp_show_exit_menu.DoubleClick,
            imp_screensaver_previous_game.DoubleClick, imp_screensaver_next_game.DoubleClick, imp_next_sort.DoubleClick, imp_reload_config.DoubleClick
        ' frmKeyPress is given the key name; an empty result leaves the field as it was. Setting
        ' Text raises TextChanged, so the chosen input reaches txtINI through scrivi_valore.
        Dim tasto As New frmKeyPress(sender.Name.Remove(0, 4))
        tasto.ShowDialog(Me)
        If tasto.ritornatasto <> "" Then
            sender.Text = tasto.ritornatasto
        End If
    End Sub

#End Region

#Region "audio management"

    ''' <summary>
    ''' Plays the media file selected in lista with the one shared AudioFile; nothing selected
    ''' plays nothing.
    ''' </summary>
    Private Sub suona(ByVal lista As ComboBox)
        ' Only a chosen list item plays; a folder typed or browsed into imp_music_path is not
        ' played.
        If lista.SelectedItem <> Nothing Then
            If audio Is Nothing Then
                audio = New AudioFile(feel_tool.feel_base_path & "\media\" & lista.SelectedItem)
            Else
                ' The old sound must stop and its player be disposed before the new name is set,
                ' since AudioFile loads a new Filename only after Close.
                audio.Stop()
                audio.Close()
                audio.Filename = feel_tool.feel_base_path & "\media\" & lista.SelectedItem
            End If
            ' Returns at once while the sound plays; an unplayable file plays nothing.
            audio.Play()
        End If
    End Sub

    ''' <summary>
    ''' Button1 and Buttons 3 to 6 each preview the file chosen in one list.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        suona(imp_sound_fx_list)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        suona(imp_sound_fx_menu)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        suona(imp_sound_fx_confirm)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        suona(imp_sound_fx_cancel)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        suona(imp_music_path)
    End Sub

    Private Sub cmd_music_path_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_music_path.Click
        ' The dialog opens at whatever SelectedPath was last used, possibly the Feel folder. The
        ' folder it returns goes into the text and is written as music_path through TextChanged.
        If FolderBrowserDialog.ShowDialog(Me) = DialogResult.OK Then
            imp_music_path.Text = FolderBrowserDialog.SelectedPath
        End If
    End Sub

#End Region

End Class
