<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.tabMain = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.imp_show_search_key = New System.Windows.Forms.CheckBox()
        Me.imp_show_clock = New System.Windows.Forms.CheckBox()
        Me.imp_update_beta = New System.Windows.Forms.CheckBox()
        Me.imp_smartasd_mode = New System.Windows.Forms.ComboBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.imp_smartasd_debug_mode = New System.Windows.Forms.CheckBox()
        Me.imp_service_mode_available = New System.Windows.Forms.CheckBox()
        Me.imp_rotate_screen = New System.Windows.Forms.CheckBox()
        Me.imp_switch_res = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.imp_hibernate_menu_enabled = New System.Windows.Forms.CheckBox()
        Me.imp_standby_menu_enabled = New System.Windows.Forms.CheckBox()
        Me.imp_shut_down_menu_enabled = New System.Windows.Forms.CheckBox()
        Me.imp_restart_windows_menu_enabled = New System.Windows.Forms.CheckBox()
        Me.imp_exit_to_windows_menu_enabled = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.imp_current_layout = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.imp_current_platform = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.imp_platform_list = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.imp_layout_test_mode = New System.Windows.Forms.CheckBox()
        Me.imp_test_mode = New System.Windows.Forms.CheckBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.cmd_music_path = New System.Windows.Forms.Button()
        Me.imp_music_path = New System.Windows.Forms.ComboBox()
        Me.imp_sound_fx_cancel = New System.Windows.Forms.ComboBox()
        Me.imp_sound_fx_confirm = New System.Windows.Forms.ComboBox()
        Me.imp_sound_fx_menu = New System.Windows.Forms.ComboBox()
        Me.imp_sound_fx_list = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.imp_music_volume = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lbl_sound_fx_volume = New System.Windows.Forms.Label()
        Me.imp_sound_fx_volume = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.imp_screen_saver_slide_time = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.imp_screen_saver_delay = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.imp_screen_saver_enabled = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.imp_video_speed = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.imp_video_delay = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.imp_screenshot_height = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.imp_screenshot_width = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.imp_screenshot_original_size = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.imp_screenshot_stretch_to_fixed_size = New System.Windows.Forms.CheckBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.imp_menu_down = New System.Windows.Forms.TextBox()
        Me.imp_menu_right = New System.Windows.Forms.TextBox()
        Me.imp_menu_left = New System.Windows.Forms.TextBox()
        Me.imp_menu_up = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.imp_previous_gamelist = New System.Windows.Forms.TextBox()
        Me.imp_previous_emulator = New System.Windows.Forms.TextBox()
        Me.imp_previous_platform = New System.Windows.Forms.TextBox()
        Me.imp_keyboard_min_scroll_rate = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.imp_reload_config = New System.Windows.Forms.TextBox()
        Me.imp_next_sort = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.imp_screensaver_next_game = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.imp_screensaver_previous_game = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.imp_show_exit_menu = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.imp_show_game_info = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.imp_show_custom_image = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.imp_remove_game_from_list = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.imp_add_game_to_list = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.imp_find_game = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.imp_next_gamelist = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.imp_next_emulator = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.imp_next_platform = New System.Windows.Forms.TextBox()
        Me.imp_select_gamelist = New System.Windows.Forms.TextBox()
        Me.imp_select_emulator = New System.Windows.Forms.TextBox()
        Me.imp_select_platform = New System.Windows.Forms.TextBox()
        Me.imp_next_letter_game = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.imp_previous_letter_game = New System.Windows.Forms.TextBox()
        Me.imp_next_page = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.imp_previous_page = New System.Windows.Forms.TextBox()
        Me.imp_next_game = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.imp_previous_game = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.imp_menu_cancel = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.imp_menu_ok = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.imp_menu_key = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.imp_action_key = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.imp_joypad_dead_zone = New System.Windows.Forms.TextBox()
        Me.imp_use_joypad = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.imp_mouse_sensitivity = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.imp_mouse_scroll_rate = New System.Windows.Forms.TextBox()
        Me.imp_use_mouse = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.imp_keyboard_scroll_rate = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtINI = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Tab_Platform = New System.Windows.Forms.TabControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.cmdDebug = New System.Windows.Forms.Button()
        Me.cmdFeelFolder = New System.Windows.Forms.Button()
        Me.txtFeelFolder = New System.Windows.Forms.TextBox()
        Me.lblFeelFolder = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.tabMain.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.TabPage1)
        Me.tabMain.Controls.Add(Me.TabPage6)
        Me.tabMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabMain.Location = New System.Drawing.Point(0, 31)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(667, 380)
        Me.tabMain.TabIndex = 0
        Me.tabMain.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TabControl1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(659, 354)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Feel Level Setting"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(653, 348)
        Me.TabControl1.TabIndex = 6
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.imp_show_search_key)
        Me.TabPage3.Controls.Add(Me.imp_show_clock)
        Me.TabPage3.Controls.Add(Me.imp_update_beta)
        Me.TabPage3.Controls.Add(Me.imp_smartasd_mode)
        Me.TabPage3.Controls.Add(Me.Label40)
        Me.TabPage3.Controls.Add(Me.imp_smartasd_debug_mode)
        Me.TabPage3.Controls.Add(Me.imp_service_mode_available)
        Me.TabPage3.Controls.Add(Me.imp_rotate_screen)
        Me.TabPage3.Controls.Add(Me.imp_switch_res)
        Me.TabPage3.Controls.Add(Me.Label39)
        Me.TabPage3.Controls.Add(Me.Button7)
        Me.TabPage3.Controls.Add(Me.imp_hibernate_menu_enabled)
        Me.TabPage3.Controls.Add(Me.imp_standby_menu_enabled)
        Me.TabPage3.Controls.Add(Me.imp_shut_down_menu_enabled)
        Me.TabPage3.Controls.Add(Me.imp_restart_windows_menu_enabled)
        Me.TabPage3.Controls.Add(Me.imp_exit_to_windows_menu_enabled)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.imp_current_layout)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.imp_current_platform)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.imp_platform_list)
        Me.TabPage3.Controls.Add(Me.Button2)
        Me.TabPage3.Controls.Add(Me.imp_layout_test_mode)
        Me.TabPage3.Controls.Add(Me.imp_test_mode)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(645, 322)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "General"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'imp_show_search_key
        '
        Me.imp_show_search_key.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.imp_show_search_key.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.imp_show_search_key.ForeColor = System.Drawing.Color.Gray
        Me.imp_show_search_key.Location = New System.Drawing.Point(212, 209)
        Me.imp_show_search_key.Name = "imp_show_search_key"
        Me.imp_show_search_key.Size = New System.Drawing.Size(147, 24)
        Me.imp_show_search_key.TabIndex = 33
        Me.imp_show_search_key.Text = "Show search key"
        Me.ToolTip1.SetToolTip(Me.imp_show_search_key, "show_search_key # 1 = yes | 0 = no" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enable to show search key hints during list scroll")
        Me.imp_show_search_key.UseVisualStyleBackColor = True
        '
        'imp_show_clock
        '
        Me.imp_show_clock.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.imp_show_clock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.imp_show_clock.ForeColor = System.Drawing.Color.Gray
        Me.imp_show_clock.Location = New System.Drawing.Point(9, 209)
        Me.imp_show_clock.Name = "imp_show_clock"
        Me.imp_show_clock.Size = New System.Drawing.Size(147, 24)
        Me.imp_show_clock.TabIndex = 32
        Me.imp_show_clock.Text = "Show clock"
        Me.ToolTip1.SetToolTip(Me.imp_show_clock, "show_clock # 1 = yes | 0 = no" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enable to show clock on menus")
        Me.imp_show_clock.UseVisualStyleBackColor = True
        '
        'imp_update_beta
        '
        Me.imp_update_beta.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.imp_update_beta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.imp_update_beta.ForeColor = System.Drawing.Color.Gray
        Me.imp_update_beta.Location = New System.Drawing.Point(414, 204)
        Me.imp_update_beta.Name = "imp_update_beta"
        Me.imp_update_beta.Size = New System.Drawing.Size(147, 35)
        Me.imp_update_beta.TabIndex = 31
        Me.imp_update_beta.Text = "Update beta versions"
        Me.ToolTip1.SetToolTip(Me.imp_update_beta, resources.GetString("imp_update_beta.ToolTip"))
        Me.imp_update_beta.UseVisualStyleBackColor = True
        '
        'imp_smartasd_mode
        '
        Me.imp_smartasd_mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.imp_smartasd_mode.FormattingEnabled = True
        Me.imp_smartasd_mode.Items.AddRange(New Object() {"0 - none", "1 - shared mode", "2 - full mode", "3 - full mode (6 butt.)"})
        Me.imp_smartasd_mode.Location = New System.Drawing.Point(101, 186)
        Me.imp_smartasd_mode.Name = "imp_smartasd_mode"
        Me.imp_smartasd_mode.Size = New System.Drawing.Size(98, 21)
        Me.imp_smartasd_mode.TabIndex = 30
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Gray
        Me.Label40.Image = My.Resources.Resources._65
        Me.Label40.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label40.Location = New System.Drawing.Point(10, 176)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(90, 37)
        Me.Label40.TabIndex = 29
        Me.Label40.Text = "SmartASD mode"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label40, resources.GetString("Label40.ToolTip"))
        '
        'imp_smartasd_debug_mode
        '
        Me.imp_smartasd_debug_mode.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.imp_smartasd_debug_mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.imp_smartasd_debug_mode.ForeColor = System.Drawing.Color.Gray
        Me.imp_smartasd_debug_mode.Location = New System.Drawing.Point(212, 178)
        Me.imp_smartasd_debug_mode.Name = "imp_smartasd_debug_mode"
        Me.imp_smartasd_debug_mode.Size = New System.Drawing.Size(147, 35)
        Me.imp_smartasd_debug_mode.TabIndex = 21
        Me.imp_smartasd_debug_mode.Text = "SmartASD debug mode"
        Me.ToolTip1.SetToolTip(Me.imp_smartasd_debug_mode, "switch_res # 1 = yes | 0 = no" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enable to change screen resolution according to layo" & _
        "ut")
        Me.imp_smartasd_debug_mode.UseVisualStyleBackColor = True
        '
        'imp_service_mode_available
        '
        Me.imp_service_mode_available.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.imp_service_mode_available.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.imp_service_mode_available.ForeColor = System.Drawing.Color.Gray
        Me.imp_service_mode_available.Location = New System.Drawing.Point(414, 173)
        Me.imp_service_mode_available.Name = "imp_service_mode_available"
        Me.imp_service_mode_available.Size = New System.Drawing.Size(147, 35)
        Me.imp_service_mode_available.TabIndex = 20
        Me.imp_service_mode_available.Text = "Service mode available"
        Me.ToolTip1.SetToolTip(Me.imp_service_mode_available, "service_mode_available # 1 = yes | 0 = no" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enable to show service mode menus")
        Me.imp_service_mode_available.UseVisualStyleBackColor = True
        '
        'imp_rotate_screen
        '
        Me.imp_rotate_screen.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.imp_rotate_screen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.imp_rotate_screen.ForeColor = System.Drawing.Color.Gray
        Me.imp_rotate_screen.Location = New System.Drawing.Point(414, 123)
        Me.imp_rotate_screen.Name = "imp_rotate_screen"
        Me.imp_rotate_screen.Size = New System.Drawing.Size(147, 24)
        Me.imp_rotate_screen.TabIndex = 19
        Me.imp_rotate_screen.Text = "Rotate screen"
        Me.ToolTip1.SetToolTip(Me.imp_rotate_screen, "rotate screen # 1 = rotate 90° | 0 = no rotation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enable for vertical screens")
        Me.imp_rotate_screen.UseVisualStyleBackColor = True
        '
        'imp_switch_res
        '
        Me.imp_switch_res.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.imp_switch_res.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.imp_switch_res.ForeColor = System.Drawing.Color.Gray
        Me.imp_switch_res.Location = New System.Drawing.Point(212, 123)
        Me.imp_switch_res.Name = "imp_switch_res"
        Me.imp_switch_res.Size = New System.Drawing.Size(147, 24)
        Me.imp_switch_res.TabIndex = 18
        Me.imp_switch_res.Text = "Switch screen res"
        Me.ToolTip1.SetToolTip(Me.imp_switch_res, "switch_res # 1 = yes | 0 = no" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enable to change screen resolution according to layout")
        Me.imp_switch_res.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(0, 161)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(86, 13)
        Me.Label39.TabIndex = 17
        Me.Label39.Text = "Other settings"
        '
        'Button7
        '
        Me.Button7.Image = My.Resources.Resources._11
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(338, 96)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(100, 25)
        Me.Button7.TabIndex = 16
        Me.Button7.Text = "Edit"
        Me.ToolTip1.SetToolTip(Me.Button7, "Start Layout Editor")
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Visible = False
        '
        'imp_hibernate_menu_enabled
        '
        Me.imp_hibernate_menu_enabled.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.imp_hibernate_menu_enabled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.imp_hibernate_menu_enabled.ForeColor = System.Drawing.Color.Gray
        Me.imp_hibernate_menu_enabled.Location = New System.Drawing.Point(414, 262)
        Me.imp_hibernate_menu_enabled.Name = "imp_hibernate_menu_enabled"
        Me.imp_hibernate_menu_enabled.Size = New System.Drawing.Size(147, 24)
        Me.imp_hibernate_menu_enabled.TabIndex = 15
        Me.imp_hibernate_menu_enabled.Text = "Hibernate"
        Me.ToolTip1.SetToolTip(Me.imp_hibernate_menu_enabled, "hibernate_menu_enabled # 1 = yes | 0 = no")
        Me.imp_hibernate_menu_enabled.UseVisualStyleBackColor = True
        '
        'imp_standby_menu_enabled
        '
        Me.imp_standby_menu_enabled.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.imp_standby_menu_enabled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.imp_standby_menu_enabled.ForeColor = System.Drawing.Color.Gray
        Me.imp_standby_menu_enabled.Location = New System.Drawing.Point(212, 292)
        Me.imp_standby_menu_enabled.Name = "imp_standby_menu_enabled"
        Me.imp_standby_menu_enabled.Size = New System.Drawing.Size(147, 24)
        Me.imp_standby_menu_enabled.TabIndex = 14
        Me.imp_standby_menu_enabled.Text = "Standby"
        Me.ToolTip1.SetToolTip(Me.imp_standby_menu_enabled, "standby_menu_enabled # 1 = yes | 0 = no")
        Me.imp_standby_menu_enabled.UseVisualStyleBackColor = True
        '
        'imp_shut_down_menu_enabled
        '
        Me.imp_shut_down_menu_enabled.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.imp_shut_down_menu_enabled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.imp_shut_down_menu_enabled.ForeColor = System.Drawing.Color.Gray
        Me.imp_shut_down_menu_enabled.Location = New System.Drawing.Point(212, 262)
        Me.imp_shut_down_menu_enabled.Name = "imp_shut_down_menu_enabled"
        Me.imp_shut_down_menu_enabled.Size = New System.Drawing.Size(147, 24)
        Me.imp_shut_down_menu_enabled.TabIndex = 13
        Me.imp_shut_down_menu_enabled.Text = "Shut Down"
        Me.ToolTip1.SetToolTip(Me.imp_shut_down_menu_enabled, "shut_down_menu_enabled # 1 = yes | 0 = no")
        Me.imp_shut_down_menu_enabled.UseVisualStyleBackColor = True
        '
        'imp_restart_windows_menu_enabled
        '
        Me.imp_restart_windows_menu_enabled.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.imp_restart_windows_menu_enabled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.imp_restart_windows_menu_enabled.ForeColor = System.Drawing.Color.Gray
        Me.imp_restart_windows_menu_enabled.Location = New System.Drawing.Point(9, 292)
        Me.imp_restart_windows_menu_enabled.Name = "imp_restart_windows_menu_enabled"
        Me.imp_restart_windows_menu_enabled.Size = New System.Drawing.Size(147, 24)
        Me.imp_restart_windows_menu_enabled.TabIndex = 12
        Me.imp_restart_windows_menu_enabled.Text = "Restart Windows"
        Me.ToolTip1.SetToolTip(Me.imp_restart_windows_menu_enabled, "restart_windows_menu_enabled # 1 = yes | 0 = no")
        Me.imp_restart_windows_menu_enabled.UseVisualStyleBackColor = True
        '
        'imp_exit_to_windows_menu_enabled
        '
        Me.imp_exit_to_windows_menu_enabled.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.imp_exit_to_windows_menu_enabled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.imp_exit_to_windows_menu_enabled.ForeColor = System.Drawing.Color.Gray
        Me.imp_exit_to_windows_menu_enabled.Location = New System.Drawing.Point(9, 262)
        Me.imp_exit_to_windows_menu_enabled.Name = "imp_exit_to_windows_menu_enabled"
        Me.imp_exit_to_windows_menu_enabled.Size = New System.Drawing.Size(147, 24)
        Me.imp_exit_to_windows_menu_enabled.TabIndex = 11
        Me.imp_exit_to_windows_menu_enabled.Text = "Exit to Windows"
        Me.ToolTip1.SetToolTip(Me.imp_exit_to_windows_menu_enabled, "exit_to_windows_menu_enabled # 1 = yes | 0 = no")
        Me.imp_exit_to_windows_menu_enabled.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(0, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Basic Settings"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(0, 246)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(147, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Enabled Exit Menu Items"
        '
        'imp_current_layout
        '
        Me.imp_current_layout.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.imp_current_layout.FormattingEnabled = True
        Me.imp_current_layout.Location = New System.Drawing.Point(142, 98)
        Me.imp_current_layout.Name = "imp_current_layout"
        Me.imp_current_layout.Size = New System.Drawing.Size(196, 21)
        Me.imp_current_layout.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(10, 101)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Layout"
        '
        'imp_current_platform
        '
        Me.imp_current_platform.Location = New System.Drawing.Point(142, 72)
        Me.imp_current_platform.Name = "imp_current_platform"
        Me.imp_current_platform.ReadOnly = True
        Me.imp_current_platform.Size = New System.Drawing.Size(352, 20)
        Me.imp_current_platform.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(10, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Platform List"
        Me.ToolTip1.SetToolTip(Me.Label2, "platform_list # arcade, console, computer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Elenca le piattaforme disponibili in Feel" & "")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(10, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Current Platform"
        '
        'imp_platform_list
        '
        Me.imp_platform_list.Location = New System.Drawing.Point(142, 46)
        Me.imp_platform_list.Name = "imp_platform_list"
        Me.imp_platform_list.ReadOnly = True
        Me.imp_platform_list.Size = New System.Drawing.Size(352, 20)
        Me.imp_platform_list.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources._95
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(494, 44)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(124, 24)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Add Platform"
        Me.ToolTip1.SetToolTip(Me.Button2, "Add New Platform")
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'imp_layout_test_mode
        '
        Me.imp_layout_test_mode.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.imp_layout_test_mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.imp_layout_test_mode.ForeColor = System.Drawing.Color.Gray
        Me.imp_layout_test_mode.Location = New System.Drawing.Point(9, 123)
        Me.imp_layout_test_mode.Name = "imp_layout_test_mode"
        Me.imp_layout_test_mode.Size = New System.Drawing.Size(147, 24)
        Me.imp_layout_test_mode.TabIndex = 8
        Me.imp_layout_test_mode.Text = "Layout Test Mode"
        Me.ToolTip1.SetToolTip(Me.imp_layout_test_mode, "layout_test_mode # 1 = yes | 0 = no")
        Me.imp_layout_test_mode.UseVisualStyleBackColor = True
        '
        'imp_test_mode
        '
        Me.imp_test_mode.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.imp_test_mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.imp_test_mode.ForeColor = System.Drawing.Color.Gray
        Me.imp_test_mode.Location = New System.Drawing.Point(9, 19)
        Me.imp_test_mode.Name = "imp_test_mode"
        Me.imp_test_mode.Size = New System.Drawing.Size(147, 24)
        Me.imp_test_mode.TabIndex = 0
        Me.imp_test_mode.Text = "Test Mode"
        Me.ToolTip1.SetToolTip(Me.imp_test_mode, "test_mode # 1 = yes | 0 = no" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enable for windowed FEEL execution")
        Me.imp_test_mode.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.cmd_music_path)
        Me.TabPage4.Controls.Add(Me.imp_music_path)
        Me.TabPage4.Controls.Add(Me.imp_sound_fx_cancel)
        Me.TabPage4.Controls.Add(Me.imp_sound_fx_confirm)
        Me.TabPage4.Controls.Add(Me.imp_sound_fx_menu)
        Me.TabPage4.Controls.Add(Me.imp_sound_fx_list)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.imp_music_volume)
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Controls.Add(Me.Label18)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.lbl_sound_fx_volume)
        Me.TabPage4.Controls.Add(Me.imp_sound_fx_volume)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.imp_screen_saver_slide_time)
        Me.TabPage4.Controls.Add(Me.Label14)
        Me.TabPage4.Controls.Add(Me.imp_screen_saver_delay)
        Me.TabPage4.Controls.Add(Me.Label13)
        Me.TabPage4.Controls.Add(Me.imp_screen_saver_enabled)
        Me.TabPage4.Controls.Add(Me.Label12)
        Me.TabPage4.Controls.Add(Me.imp_video_speed)
        Me.TabPage4.Controls.Add(Me.Label10)
        Me.TabPage4.Controls.Add(Me.imp_video_delay)
        Me.TabPage4.Controls.Add(Me.Label11)
        Me.TabPage4.Controls.Add(Me.Label9)
        Me.TabPage4.Controls.Add(Me.imp_screenshot_height)
        Me.TabPage4.Controls.Add(Me.Label8)
        Me.TabPage4.Controls.Add(Me.imp_screenshot_width)
        Me.TabPage4.Controls.Add(Me.Label7)
        Me.TabPage4.Controls.Add(Me.imp_screenshot_original_size)
        Me.TabPage4.Controls.Add(Me.Label6)
        Me.TabPage4.Controls.Add(Me.imp_screenshot_stretch_to_fixed_size)
        Me.TabPage4.Controls.Add(Me.Button6)
        Me.TabPage4.Controls.Add(Me.Button5)
        Me.TabPage4.Controls.Add(Me.Button4)
        Me.TabPage4.Controls.Add(Me.Button3)
        Me.TabPage4.Controls.Add(Me.Button1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(645, 322)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Video and Sound"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'cmd_music_path
        '
        Me.cmd_music_path.Location = New System.Drawing.Point(604, 246)
        Me.cmd_music_path.Name = "cmd_music_path"
        Me.cmd_music_path.Size = New System.Drawing.Size(24, 25)
        Me.cmd_music_path.TabIndex = 57
        Me.cmd_music_path.Text = "..."
        Me.cmd_music_path.UseVisualStyleBackColor = True
        '
        'imp_music_path
        '
        Me.imp_music_path.FormattingEnabled = True
        Me.imp_music_path.Location = New System.Drawing.Point(267, 248)
        Me.imp_music_path.Name = "imp_music_path"
        Me.imp_music_path.Size = New System.Drawing.Size(313, 21)
        Me.imp_music_path.TabIndex = 56
        '
        'imp_sound_fx_cancel
        '
        Me.imp_sound_fx_cancel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.imp_sound_fx_cancel.FormattingEnabled = True
        Me.imp_sound_fx_cancel.Location = New System.Drawing.Point(488, 208)
        Me.imp_sound_fx_cancel.Name = "imp_sound_fx_cancel"
        Me.imp_sound_fx_cancel.Size = New System.Drawing.Size(116, 21)
        Me.imp_sound_fx_cancel.TabIndex = 55
        '
        'imp_sound_fx_confirm
        '
        Me.imp_sound_fx_confirm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.imp_sound_fx_confirm.FormattingEnabled = True
        Me.imp_sound_fx_confirm.Location = New System.Drawing.Point(267, 208)
        Me.imp_sound_fx_confirm.Name = "imp_sound_fx_confirm"
        Me.imp_sound_fx_confirm.Size = New System.Drawing.Size(117, 21)
        Me.imp_sound_fx_confirm.TabIndex = 54
        '
        'imp_sound_fx_menu
        '
        Me.imp_sound_fx_menu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.imp_sound_fx_menu.FormattingEnabled = True
        Me.imp_sound_fx_menu.Location = New System.Drawing.Point(488, 182)
        Me.imp_sound_fx_menu.Name = "imp_sound_fx_menu"
        Me.imp_sound_fx_menu.Size = New System.Drawing.Size(116, 21)
        Me.imp_sound_fx_menu.TabIndex = 53
        '
        'imp_sound_fx_list
        '
        Me.imp_sound_fx_list.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.imp_sound_fx_list.FormattingEnabled = True
        Me.imp_sound_fx_list.Location = New System.Drawing.Point(267, 181)
        Me.imp_sound_fx_list.Name = "imp_sound_fx_list"
        Me.imp_sound_fx_list.Size = New System.Drawing.Size(117, 21)
        Me.imp_sound_fx_list.TabIndex = 52
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Gray
        Me.Label21.Location = New System.Drawing.Point(195, 252)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(59, 13)
        Me.Label21.TabIndex = 49
        Me.Label21.Text = "File/Path"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Gray
        Me.Label22.Location = New System.Drawing.Point(12, 252)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 13)
        Me.Label22.TabIndex = 47
        Me.Label22.Text = "Volume"
        '
        'imp_music_volume
        '
        Me.imp_music_volume.Location = New System.Drawing.Point(144, 249)
        Me.imp_music_volume.Name = "imp_music_volume"
        Me.imp_music_volume.Size = New System.Drawing.Size(34, 20)
        Me.imp_music_volume.TabIndex = 48
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(1, 232)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 13)
        Me.Label23.TabIndex = 46
        Me.Label23.Text = "Music"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Gray
        Me.Label20.Location = New System.Drawing.Point(415, 211)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(46, 13)
        Me.Label20.TabIndex = 43
        Me.Label20.Text = "Cancel"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Gray
        Me.Label19.Location = New System.Drawing.Point(194, 211)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(49, 13)
        Me.Label19.TabIndex = 40
        Me.Label19.Text = "Confirm"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Gray
        Me.Label18.Location = New System.Drawing.Point(415, 185)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 13)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "Menu"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Gray
        Me.Label16.Location = New System.Drawing.Point(194, 185)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(27, 13)
        Me.Label16.TabIndex = 34
        Me.Label16.Text = "List"
        '
        'lbl_sound_fx_volume
        '
        Me.lbl_sound_fx_volume.AutoSize = True
        Me.lbl_sound_fx_volume.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_sound_fx_volume.ForeColor = System.Drawing.Color.Gray
        Me.lbl_sound_fx_volume.Location = New System.Drawing.Point(11, 185)
        Me.lbl_sound_fx_volume.Name = "lbl_sound_fx_volume"
        Me.lbl_sound_fx_volume.Size = New System.Drawing.Size(48, 13)
        Me.lbl_sound_fx_volume.TabIndex = 32
        Me.lbl_sound_fx_volume.Text = "Volume"
        '
        'imp_sound_fx_volume
        '
        Me.imp_sound_fx_volume.Location = New System.Drawing.Point(143, 182)
        Me.imp_sound_fx_volume.Name = "imp_sound_fx_volume"
        Me.imp_sound_fx_volume.Size = New System.Drawing.Size(34, 20)
        Me.imp_sound_fx_volume.TabIndex = 33
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(0, 165)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(62, 13)
        Me.Label17.TabIndex = 31
        Me.Label17.Text = "Sound FX"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Gray
        Me.Label15.Location = New System.Drawing.Point(415, 143)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 13)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Slide Time"
        '
        'imp_screen_saver_slide_time
        '
        Me.imp_screen_saver_slide_time.Location = New System.Drawing.Point(488, 140)
        Me.imp_screen_saver_slide_time.Name = "imp_screen_saver_slide_time"
        Me.imp_screen_saver_slide_time.Size = New System.Drawing.Size(143, 20)
        Me.imp_screen_saver_slide_time.TabIndex = 30
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(194, 143)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(39, 13)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Delay"
        '
        'imp_screen_saver_delay
        '
        Me.imp_screen_saver_delay.Location = New System.Drawing.Point(267, 140)
        Me.imp_screen_saver_delay.Name = "imp_screen_saver_delay"
        Me.imp_screen_saver_delay.Size = New System.Drawing.Size(142, 20)
        Me.imp_screen_saver_delay.TabIndex = 28
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(0, 122)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(84, 13)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Screen Saver"
        '
        'imp_screen_saver_enabled
        '
        Me.imp_screen_saver_enabled.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.imp_screen_saver_enabled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.imp_screen_saver_enabled.ForeColor = System.Drawing.Color.Gray
        Me.imp_screen_saver_enabled.Location = New System.Drawing.Point(9, 138)
        Me.imp_screen_saver_enabled.Name = "imp_screen_saver_enabled"
        Me.imp_screen_saver_enabled.Size = New System.Drawing.Size(147, 24)
        Me.imp_screen_saver_enabled.TabIndex = 25
        Me.imp_screen_saver_enabled.Text = "Enabled"
        Me.imp_screen_saver_enabled.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(356, 49)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(79, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Video Speed"
        '
        'imp_video_speed
        '
        Me.imp_video_speed.Location = New System.Drawing.Point(488, 46)
        Me.imp_video_speed.Name = "imp_video_speed"
        Me.imp_video_speed.Size = New System.Drawing.Size(141, 20)
        Me.imp_video_speed.TabIndex = 24
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(356, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 13)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Video Delay"
        '
        'imp_video_delay
        '
        Me.imp_video_delay.Location = New System.Drawing.Point(488, 20)
        Me.imp_video_delay.Name = "imp_video_delay"
        Me.imp_video_delay.Size = New System.Drawing.Size(141, 20)
        Me.imp_video_delay.TabIndex = 22
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(345, 3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "VideoSnap"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(11, 75)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Height"
        '
        'imp_screenshot_height
        '
        Me.imp_screenshot_height.Location = New System.Drawing.Point(143, 72)
        Me.imp_screenshot_height.Name = "imp_screenshot_height"
        Me.imp_screenshot_height.Size = New System.Drawing.Size(141, 20)
        Me.imp_screenshot_height.TabIndex = 18
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Gray
        Me.Label8.Location = New System.Drawing.Point(11, 49)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Width"
        '
        'imp_screenshot_width
        '
        Me.imp_screenshot_width.Location = New System.Drawing.Point(143, 46)
        Me.imp_screenshot_width.Name = "imp_screenshot_width"
        Me.imp_screenshot_width.Size = New System.Drawing.Size(141, 20)
        Me.imp_screenshot_width.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(11, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Original Size"
        '
        'imp_screenshot_original_size
        '
        Me.imp_screenshot_original_size.Location = New System.Drawing.Point(143, 20)
        Me.imp_screenshot_original_size.Name = "imp_screenshot_original_size"
        Me.imp_screenshot_original_size.Size = New System.Drawing.Size(141, 20)
        Me.imp_screenshot_original_size.TabIndex = 14
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(0, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "ScreenShot"
        '
        'imp_screenshot_stretch_to_fixed_size
        '
        Me.imp_screenshot_stretch_to_fixed_size.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.imp_screenshot_stretch_to_fixed_size.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.imp_screenshot_stretch_to_fixed_size.ForeColor = System.Drawing.Color.Gray
        Me.imp_screenshot_stretch_to_fixed_size.Location = New System.Drawing.Point(10, 95)
        Me.imp_screenshot_stretch_to_fixed_size.Name = "imp_screenshot_stretch_to_fixed_size"
        Me.imp_screenshot_stretch_to_fixed_size.Size = New System.Drawing.Size(147, 24)
        Me.imp_screenshot_stretch_to_fixed_size.TabIndex = 19
        Me.imp_screenshot_stretch_to_fixed_size.Text = "Stretch to fixed size"
        Me.imp_screenshot_stretch_to_fixed_size.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Image = My.Resources.Resources._98
        Me.Button6.Location = New System.Drawing.Point(581, 246)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(24, 25)
        Me.Button6.TabIndex = 51
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources._98
        Me.Button5.Location = New System.Drawing.Point(605, 206)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(24, 25)
        Me.Button5.TabIndex = 45
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Image = My.Resources.Resources._98
        Me.Button4.Location = New System.Drawing.Point(385, 206)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(24, 25)
        Me.Button4.TabIndex = 42
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources._98
        Me.Button3.Location = New System.Drawing.Point(605, 180)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(24, 25)
        Me.Button3.TabIndex = 39
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources._98
        Me.Button1.Location = New System.Drawing.Point(385, 179)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(24, 25)
        Me.Button1.TabIndex = 36
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.imp_menu_down)
        Me.TabPage5.Controls.Add(Me.imp_menu_right)
        Me.TabPage5.Controls.Add(Me.imp_menu_left)
        Me.TabPage5.Controls.Add(Me.imp_menu_up)
        Me.TabPage5.Controls.Add(Me.Label37)
        Me.TabPage5.Controls.Add(Me.imp_previous_gamelist)
        Me.TabPage5.Controls.Add(Me.imp_previous_emulator)
        Me.TabPage5.Controls.Add(Me.imp_previous_platform)
        Me.TabPage5.Controls.Add(Me.imp_keyboard_min_scroll_rate)
        Me.TabPage5.Controls.Add(Me.Label58)
        Me.TabPage5.Controls.Add(Me.imp_reload_config)
        Me.TabPage5.Controls.Add(Me.imp_next_sort)
        Me.TabPage5.Controls.Add(Me.Label57)
        Me.TabPage5.Controls.Add(Me.Label56)
        Me.TabPage5.Controls.Add(Me.imp_screensaver_next_game)
        Me.TabPage5.Controls.Add(Me.Label54)
        Me.TabPage5.Controls.Add(Me.imp_screensaver_previous_game)
        Me.TabPage5.Controls.Add(Me.Label53)
        Me.TabPage5.Controls.Add(Me.imp_show_exit_menu)
        Me.TabPage5.Controls.Add(Me.Label52)
        Me.TabPage5.Controls.Add(Me.imp_show_game_info)
        Me.TabPage5.Controls.Add(Me.Label51)
        Me.TabPage5.Controls.Add(Me.imp_show_custom_image)
        Me.TabPage5.Controls.Add(Me.Label50)
        Me.TabPage5.Controls.Add(Me.imp_remove_game_from_list)
        Me.TabPage5.Controls.Add(Me.Label49)
        Me.TabPage5.Controls.Add(Me.imp_add_game_to_list)
        Me.TabPage5.Controls.Add(Me.Label48)
        Me.TabPage5.Controls.Add(Me.imp_find_game)
        Me.TabPage5.Controls.Add(Me.Label47)
        Me.TabPage5.Controls.Add(Me.imp_next_gamelist)
        Me.TabPage5.Controls.Add(Me.Label46)
        Me.TabPage5.Controls.Add(Me.imp_next_emulator)
        Me.TabPage5.Controls.Add(Me.Label45)
        Me.TabPage5.Controls.Add(Me.imp_next_platform)
        Me.TabPage5.Controls.Add(Me.imp_select_gamelist)
        Me.TabPage5.Controls.Add(Me.imp_select_emulator)
        Me.TabPage5.Controls.Add(Me.imp_select_platform)
        Me.TabPage5.Controls.Add(Me.imp_next_letter_game)
        Me.TabPage5.Controls.Add(Me.Label41)
        Me.TabPage5.Controls.Add(Me.imp_previous_letter_game)
        Me.TabPage5.Controls.Add(Me.imp_next_page)
        Me.TabPage5.Controls.Add(Me.Label38)
        Me.TabPage5.Controls.Add(Me.imp_previous_page)
        Me.TabPage5.Controls.Add(Me.imp_next_game)
        Me.TabPage5.Controls.Add(Me.Label36)
        Me.TabPage5.Controls.Add(Me.imp_previous_game)
        Me.TabPage5.Controls.Add(Me.Label34)
        Me.TabPage5.Controls.Add(Me.imp_menu_cancel)
        Me.TabPage5.Controls.Add(Me.Label35)
        Me.TabPage5.Controls.Add(Me.imp_menu_ok)
        Me.TabPage5.Controls.Add(Me.Label33)
        Me.TabPage5.Controls.Add(Me.imp_menu_key)
        Me.TabPage5.Controls.Add(Me.Label30)
        Me.TabPage5.Controls.Add(Me.imp_action_key)
        Me.TabPage5.Controls.Add(Me.Label29)
        Me.TabPage5.Controls.Add(Me.Label28)
        Me.TabPage5.Controls.Add(Me.imp_joypad_dead_zone)
        Me.TabPage5.Controls.Add(Me.imp_use_joypad)
        Me.TabPage5.Controls.Add(Me.Label27)
        Me.TabPage5.Controls.Add(Me.imp_mouse_sensitivity)
        Me.TabPage5.Controls.Add(Me.Label26)
        Me.TabPage5.Controls.Add(Me.imp_mouse_scroll_rate)
        Me.TabPage5.Controls.Add(Me.imp_use_mouse)
        Me.TabPage5.Controls.Add(Me.Label24)
        Me.TabPage5.Controls.Add(Me.imp_keyboard_scroll_rate)
        Me.TabPage5.Controls.Add(Me.Label25)
        Me.TabPage5.Controls.Add(Me.Label32)
        Me.TabPage5.Controls.Add(Me.Label31)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(645, 322)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "Controls"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'imp_menu_down
        '
        Me.imp_menu_down.Location = New System.Drawing.Point(322, 188)
        Me.imp_menu_down.Name = "imp_menu_down"
        Me.imp_menu_down.ReadOnly = True
        Me.imp_menu_down.Size = New System.Drawing.Size(36, 20)
        Me.imp_menu_down.TabIndex = 91
        Me.imp_menu_down.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'imp_menu_right
        '
        Me.imp_menu_right.Location = New System.Drawing.Point(362, 177)
        Me.imp_menu_right.Name = "imp_menu_right"
        Me.imp_menu_right.ReadOnly = True
        Me.imp_menu_right.Size = New System.Drawing.Size(36, 20)
        Me.imp_menu_right.TabIndex = 90
        Me.imp_menu_right.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'imp_menu_left
        '
        Me.imp_menu_left.Location = New System.Drawing.Point(281, 177)
        Me.imp_menu_left.Name = "imp_menu_left"
        Me.imp_menu_left.ReadOnly = True
        Me.imp_menu_left.Size = New System.Drawing.Size(36, 20)
        Me.imp_menu_left.TabIndex = 89
        Me.imp_menu_left.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'imp_menu_up
        '
        Me.imp_menu_up.Location = New System.Drawing.Point(322, 167)
        Me.imp_menu_up.Name = "imp_menu_up"
        Me.imp_menu_up.ReadOnly = True
        Me.imp_menu_up.Size = New System.Drawing.Size(36, 20)
        Me.imp_menu_up.TabIndex = 88
        Me.imp_menu_up.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Gray
        Me.Label37.Location = New System.Drawing.Point(194, 177)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(94, 13)
        Me.Label37.TabIndex = 87
        Me.Label37.Text = "Menu L/R/U/D"
        '
        'imp_previous_gamelist
        '
        Me.imp_previous_gamelist.Location = New System.Drawing.Point(261, 291)
        Me.imp_previous_gamelist.Name = "imp_previous_gamelist"
        Me.imp_previous_gamelist.ReadOnly = True
        Me.imp_previous_gamelist.Size = New System.Drawing.Size(36, 20)
        Me.imp_previous_gamelist.TabIndex = 86
        Me.imp_previous_gamelist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'imp_previous_emulator
        '
        Me.imp_previous_emulator.Location = New System.Drawing.Point(261, 266)
        Me.imp_previous_emulator.Name = "imp_previous_emulator"
        Me.imp_previous_emulator.ReadOnly = True
        Me.imp_previous_emulator.Size = New System.Drawing.Size(36, 20)
        Me.imp_previous_emulator.TabIndex = 85
        Me.imp_previous_emulator.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'imp_previous_platform
        '
        Me.imp_previous_platform.Location = New System.Drawing.Point(261, 240)
        Me.imp_previous_platform.Name = "imp_previous_platform"
        Me.imp_previous_platform.ReadOnly = True
        Me.imp_previous_platform.Size = New System.Drawing.Size(36, 20)
        Me.imp_previous_platform.TabIndex = 84
        Me.imp_previous_platform.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'imp_keyboard_min_scroll_rate
        '
        Me.imp_keyboard_min_scroll_rate.Location = New System.Drawing.Point(162, 45)
        Me.imp_keyboard_min_scroll_rate.Name = "imp_keyboard_min_scroll_rate"
        Me.imp_keyboard_min_scroll_rate.Size = New System.Drawing.Size(56, 20)
        Me.imp_keyboard_min_scroll_rate.TabIndex = 18
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Gray
        Me.Label58.Location = New System.Drawing.Point(11, 49)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(154, 13)
        Me.Label58.TabIndex = 83
        Me.Label58.Text = "Keyboard min. Scroll Rate"
        '
        'imp_reload_config
        '
        Me.imp_reload_config.Location = New System.Drawing.Point(98, 176)
        Me.imp_reload_config.Name = "imp_reload_config"
        Me.imp_reload_config.ReadOnly = True
        Me.imp_reload_config.Size = New System.Drawing.Size(56, 20)
        Me.imp_reload_config.TabIndex = 82
        Me.imp_reload_config.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'imp_next_sort
        '
        Me.imp_next_sort.Location = New System.Drawing.Point(574, 297)
        Me.imp_next_sort.Name = "imp_next_sort"
        Me.imp_next_sort.ReadOnly = True
        Me.imp_next_sort.Size = New System.Drawing.Size(56, 20)
        Me.imp_next_sort.TabIndex = 81
        Me.imp_next_sort.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Gray
        Me.Label57.Location = New System.Drawing.Point(11, 177)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(87, 13)
        Me.Label57.TabIndex = 80
        Me.Label57.Text = "Reload Config"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Gray
        Me.Label56.Location = New System.Drawing.Point(428, 296)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(60, 13)
        Me.Label56.TabIndex = 79
        Me.Label56.Text = "Next Sort"
        '
        'imp_screensaver_next_game
        '
        Me.imp_screensaver_next_game.Location = New System.Drawing.Point(594, 270)
        Me.imp_screensaver_next_game.Name = "imp_screensaver_next_game"
        Me.imp_screensaver_next_game.ReadOnly = True
        Me.imp_screensaver_next_game.Size = New System.Drawing.Size(36, 20)
        Me.imp_screensaver_next_game.TabIndex = 78
        Me.imp_screensaver_next_game.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Gray
        Me.Label54.Location = New System.Drawing.Point(428, 271)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(103, 13)
        Me.Label54.TabIndex = 75
        Me.Label54.Text = "Screensaver  -/+"
        '
        'imp_screensaver_previous_game
        '
        Me.imp_screensaver_previous_game.Location = New System.Drawing.Point(554, 270)
        Me.imp_screensaver_previous_game.Name = "imp_screensaver_previous_game"
        Me.imp_screensaver_previous_game.ReadOnly = True
        Me.imp_screensaver_previous_game.Size = New System.Drawing.Size(36, 20)
        Me.imp_screensaver_previous_game.TabIndex = 76
        Me.imp_screensaver_previous_game.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Gray
        Me.Label53.Location = New System.Drawing.Point(428, 245)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(96, 13)
        Me.Label53.TabIndex = 73
        Me.Label53.Text = "Show exit menu"
        '
        'imp_show_exit_menu
        '
        Me.imp_show_exit_menu.Location = New System.Drawing.Point(574, 242)
        Me.imp_show_exit_menu.Name = "imp_show_exit_menu"
        Me.imp_show_exit_menu.ReadOnly = True
        Me.imp_show_exit_menu.Size = New System.Drawing.Size(56, 20)
        Me.imp_show_exit_menu.TabIndex = 74
        Me.imp_show_exit_menu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Gray
        Me.Label52.Location = New System.Drawing.Point(428, 219)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(97, 13)
        Me.Label52.TabIndex = 71
        Me.Label52.Text = "Show game info"
        '
        'imp_show_game_info
        '
        Me.imp_show_game_info.Location = New System.Drawing.Point(574, 216)
        Me.imp_show_game_info.Name = "imp_show_game_info"
        Me.imp_show_game_info.ReadOnly = True
        Me.imp_show_game_info.Size = New System.Drawing.Size(56, 20)
        Me.imp_show_game_info.TabIndex = 72
        Me.imp_show_game_info.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Gray
        Me.Label51.Location = New System.Drawing.Point(428, 193)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(119, 13)
        Me.Label51.TabIndex = 69
        Me.Label51.Text = "Show custom image"
        '
        'imp_show_custom_image
        '
        Me.imp_show_custom_image.Location = New System.Drawing.Point(574, 190)
        Me.imp_show_custom_image.Name = "imp_show_custom_image"
        Me.imp_show_custom_image.ReadOnly = True
        Me.imp_show_custom_image.Size = New System.Drawing.Size(56, 20)
        Me.imp_show_custom_image.TabIndex = 70
        Me.imp_show_custom_image.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Gray
        Me.Label50.Location = New System.Drawing.Point(428, 167)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(139, 13)
        Me.Label50.TabIndex = 67
        Me.Label50.Text = "Remove game from List"
        '
        'imp_remove_game_from_list
        '
        Me.imp_remove_game_from_list.Location = New System.Drawing.Point(574, 164)
        Me.imp_remove_game_from_list.Name = "imp_remove_game_from_list"
        Me.imp_remove_game_from_list.ReadOnly = True
        Me.imp_remove_game_from_list.Size = New System.Drawing.Size(56, 20)
        Me.imp_remove_game_from_list.TabIndex = 68
        Me.imp_remove_game_from_list.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Gray
        Me.Label49.Location = New System.Drawing.Point(428, 141)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(102, 13)
        Me.Label49.TabIndex = 65
        Me.Label49.Text = "Add game to List"
        '
        'imp_add_game_to_list
        '
        Me.imp_add_game_to_list.Location = New System.Drawing.Point(574, 138)
        Me.imp_add_game_to_list.Name = "imp_add_game_to_list"
        Me.imp_add_game_to_list.ReadOnly = True
        Me.imp_add_game_to_list.Size = New System.Drawing.Size(56, 20)
        Me.imp_add_game_to_list.TabIndex = 66
        Me.imp_add_game_to_list.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Gray
        Me.Label48.Location = New System.Drawing.Point(428, 115)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(67, 13)
        Me.Label48.TabIndex = 63
        Me.Label48.Text = "Find Game"
        '
        'imp_find_game
        '
        Me.imp_find_game.Location = New System.Drawing.Point(574, 112)
        Me.imp_find_game.Name = "imp_find_game"
        Me.imp_find_game.ReadOnly = True
        Me.imp_find_game.Size = New System.Drawing.Size(56, 20)
        Me.imp_find_game.TabIndex = 64
        Me.imp_find_game.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Gray
        Me.Label47.Location = New System.Drawing.Point(166, 292)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(102, 13)
        Me.Label47.TabIndex = 61
        Me.Label47.Text = "GameList -/+/sel"
        '
        'imp_next_gamelist
        '
        Me.imp_next_gamelist.Location = New System.Drawing.Point(302, 291)
        Me.imp_next_gamelist.Name = "imp_next_gamelist"
        Me.imp_next_gamelist.ReadOnly = True
        Me.imp_next_gamelist.Size = New System.Drawing.Size(36, 20)
        Me.imp_next_gamelist.TabIndex = 62
        Me.imp_next_gamelist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Gray
        Me.Label46.Location = New System.Drawing.Point(166, 268)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(99, 13)
        Me.Label46.TabIndex = 59
        Me.Label46.Text = "Emulator -/+/sel"
        '
        'imp_next_emulator
        '
        Me.imp_next_emulator.Location = New System.Drawing.Point(302, 266)
        Me.imp_next_emulator.Name = "imp_next_emulator"
        Me.imp_next_emulator.ReadOnly = True
        Me.imp_next_emulator.Size = New System.Drawing.Size(36, 20)
        Me.imp_next_emulator.TabIndex = 60
        Me.imp_next_emulator.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Gray
        Me.Label45.Location = New System.Drawing.Point(166, 242)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(100, 13)
        Me.Label45.TabIndex = 57
        Me.Label45.Text = "Platform  -/+/sel"
        '
        'imp_next_platform
        '
        Me.imp_next_platform.Location = New System.Drawing.Point(302, 240)
        Me.imp_next_platform.Name = "imp_next_platform"
        Me.imp_next_platform.ReadOnly = True
        Me.imp_next_platform.Size = New System.Drawing.Size(36, 20)
        Me.imp_next_platform.TabIndex = 58
        Me.imp_next_platform.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'imp_select_gamelist
        '
        Me.imp_select_gamelist.Location = New System.Drawing.Point(342, 291)
        Me.imp_select_gamelist.Name = "imp_select_gamelist"
        Me.imp_select_gamelist.ReadOnly = True
        Me.imp_select_gamelist.Size = New System.Drawing.Size(36, 20)
        Me.imp_select_gamelist.TabIndex = 56
        Me.imp_select_gamelist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'imp_select_emulator
        '
        Me.imp_select_emulator.Location = New System.Drawing.Point(342, 266)
        Me.imp_select_emulator.Name = "imp_select_emulator"
        Me.imp_select_emulator.ReadOnly = True
        Me.imp_select_emulator.Size = New System.Drawing.Size(36, 20)
        Me.imp_select_emulator.TabIndex = 54
        Me.imp_select_emulator.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'imp_select_platform
        '
        Me.imp_select_platform.Location = New System.Drawing.Point(342, 240)
        Me.imp_select_platform.Name = "imp_select_platform"
        Me.imp_select_platform.ReadOnly = True
        Me.imp_select_platform.Size = New System.Drawing.Size(36, 20)
        Me.imp_select_platform.TabIndex = 52
        Me.imp_select_platform.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'imp_next_letter_game
        '
        Me.imp_next_letter_game.Location = New System.Drawing.Point(118, 292)
        Me.imp_next_letter_game.Name = "imp_next_letter_game"
        Me.imp_next_letter_game.ReadOnly = True
        Me.imp_next_letter_game.Size = New System.Drawing.Size(36, 20)
        Me.imp_next_letter_game.TabIndex = 50
        Me.imp_next_letter_game.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Gray
        Me.Label41.Location = New System.Drawing.Point(11, 294)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(65, 13)
        Me.Label41.TabIndex = 47
        Me.Label41.Text = "Letter  -/+"
        '
        'imp_previous_letter_game
        '
        Me.imp_previous_letter_game.Location = New System.Drawing.Point(78, 292)
        Me.imp_previous_letter_game.Name = "imp_previous_letter_game"
        Me.imp_previous_letter_game.ReadOnly = True
        Me.imp_previous_letter_game.Size = New System.Drawing.Size(36, 20)
        Me.imp_previous_letter_game.TabIndex = 48
        Me.imp_previous_letter_game.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'imp_next_page
        '
        Me.imp_next_page.Location = New System.Drawing.Point(118, 269)
        Me.imp_next_page.Name = "imp_next_page"
        Me.imp_next_page.ReadOnly = True
        Me.imp_next_page.Size = New System.Drawing.Size(36, 20)
        Me.imp_next_page.TabIndex = 46
        Me.imp_next_page.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Gray
        Me.Label38.Location = New System.Drawing.Point(11, 269)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(61, 13)
        Me.Label38.TabIndex = 43
        Me.Label38.Text = "Page  -/+"
        '
        'imp_previous_page
        '
        Me.imp_previous_page.Location = New System.Drawing.Point(78, 269)
        Me.imp_previous_page.Name = "imp_previous_page"
        Me.imp_previous_page.ReadOnly = True
        Me.imp_previous_page.Size = New System.Drawing.Size(36, 20)
        Me.imp_previous_page.TabIndex = 44
        Me.imp_previous_page.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'imp_next_game
        '
        Me.imp_next_game.Location = New System.Drawing.Point(118, 240)
        Me.imp_next_game.Name = "imp_next_game"
        Me.imp_next_game.ReadOnly = True
        Me.imp_next_game.Size = New System.Drawing.Size(36, 20)
        Me.imp_next_game.TabIndex = 42
        Me.imp_next_game.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Gray
        Me.Label36.Location = New System.Drawing.Point(11, 242)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(60, 13)
        Me.Label36.TabIndex = 39
        Me.Label36.Text = "Game -/+"
        '
        'imp_previous_game
        '
        Me.imp_previous_game.Location = New System.Drawing.Point(78, 240)
        Me.imp_previous_game.Name = "imp_previous_game"
        Me.imp_previous_game.ReadOnly = True
        Me.imp_previous_game.Size = New System.Drawing.Size(36, 20)
        Me.imp_previous_game.TabIndex = 40
        Me.imp_previous_game.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Gray
        Me.Label34.Location = New System.Drawing.Point(194, 140)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(81, 13)
        Me.Label34.TabIndex = 37
        Me.Label34.Text = "Menu Cancel"
        '
        'imp_menu_cancel
        '
        Me.imp_menu_cancel.Location = New System.Drawing.Point(302, 138)
        Me.imp_menu_cancel.Name = "imp_menu_cancel"
        Me.imp_menu_cancel.ReadOnly = True
        Me.imp_menu_cancel.Size = New System.Drawing.Size(56, 20)
        Me.imp_menu_cancel.TabIndex = 38
        Me.imp_menu_cancel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Gray
        Me.Label35.Location = New System.Drawing.Point(194, 114)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(58, 13)
        Me.Label35.TabIndex = 35
        Me.Label35.Text = "Menu Ok"
        '
        'imp_menu_ok
        '
        Me.imp_menu_ok.Location = New System.Drawing.Point(302, 112)
        Me.imp_menu_ok.Name = "imp_menu_ok"
        Me.imp_menu_ok.ReadOnly = True
        Me.imp_menu_ok.Size = New System.Drawing.Size(56, 20)
        Me.imp_menu_ok.TabIndex = 36
        Me.imp_menu_ok.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Gray
        Me.Label33.Location = New System.Drawing.Point(11, 141)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(63, 13)
        Me.Label33.TabIndex = 33
        Me.Label33.Text = "Menu Key"
        '
        'imp_menu_key
        '
        Me.imp_menu_key.Location = New System.Drawing.Point(98, 138)
        Me.imp_menu_key.Name = "imp_menu_key"
        Me.imp_menu_key.ReadOnly = True
        Me.imp_menu_key.Size = New System.Drawing.Size(56, 20)
        Me.imp_menu_key.TabIndex = 34
        Me.imp_menu_key.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Gray
        Me.Label30.Location = New System.Drawing.Point(11, 115)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(68, 13)
        Me.Label30.TabIndex = 29
        Me.Label30.Text = "Action Key"
        '
        'imp_action_key
        '
        Me.imp_action_key.Location = New System.Drawing.Point(98, 112)
        Me.imp_action_key.Name = "imp_action_key"
        Me.imp_action_key.ReadOnly = True
        Me.imp_action_key.Size = New System.Drawing.Size(56, 20)
        Me.imp_action_key.TabIndex = 30
        Me.imp_action_key.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(0, 91)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(88, 13)
        Me.Label29.TabIndex = 28
        Me.Label29.Text = "Input Mapping"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Gray
        Me.Label28.Location = New System.Drawing.Point(442, 48)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(114, 13)
        Me.Label28.TabIndex = 26
        Me.Label28.Text = "Joypad Dead Zone"
        '
        'imp_joypad_dead_zone
        '
        Me.imp_joypad_dead_zone.Location = New System.Drawing.Point(574, 45)
        Me.imp_joypad_dead_zone.Name = "imp_joypad_dead_zone"
        Me.imp_joypad_dead_zone.Size = New System.Drawing.Size(56, 20)
        Me.imp_joypad_dead_zone.TabIndex = 23
        '
        'imp_use_joypad
        '
        Me.imp_use_joypad.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.imp_use_joypad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.imp_use_joypad.ForeColor = System.Drawing.Color.Gray
        Me.imp_use_joypad.Location = New System.Drawing.Point(441, 18)
        Me.imp_use_joypad.Name = "imp_use_joypad"
        Me.imp_use_joypad.Size = New System.Drawing.Size(147, 24)
        Me.imp_use_joypad.TabIndex = 22
        Me.imp_use_joypad.Text = "Use Joypad"
        Me.imp_use_joypad.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Gray
        Me.Label27.Location = New System.Drawing.Point(224, 74)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(106, 13)
        Me.Label27.TabIndex = 23
        Me.Label27.Text = "Mouse Sensitivity"
        '
        'imp_mouse_sensitivity
        '
        Me.imp_mouse_sensitivity.Location = New System.Drawing.Point(356, 71)
        Me.imp_mouse_sensitivity.Name = "imp_mouse_sensitivity"
        Me.imp_mouse_sensitivity.Size = New System.Drawing.Size(56, 20)
        Me.imp_mouse_sensitivity.TabIndex = 21
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Gray
        Me.Label26.Location = New System.Drawing.Point(224, 48)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(111, 13)
        Me.Label26.TabIndex = 21
        Me.Label26.Text = "Mouse Scroll Rate"
        '
        'imp_mouse_scroll_rate
        '
        Me.imp_mouse_scroll_rate.Location = New System.Drawing.Point(356, 45)
        Me.imp_mouse_scroll_rate.Name = "imp_mouse_scroll_rate"
        Me.imp_mouse_scroll_rate.Size = New System.Drawing.Size(56, 20)
        Me.imp_mouse_scroll_rate.TabIndex = 20
        '
        'imp_use_mouse
        '
        Me.imp_use_mouse.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.imp_use_mouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.imp_use_mouse.ForeColor = System.Drawing.Color.Gray
        Me.imp_use_mouse.Location = New System.Drawing.Point(223, 18)
        Me.imp_use_mouse.Name = "imp_use_mouse"
        Me.imp_use_mouse.Size = New System.Drawing.Size(147, 24)
        Me.imp_use_mouse.TabIndex = 19
        Me.imp_use_mouse.Text = "Use Mouse"
        Me.imp_use_mouse.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Gray
        Me.Label24.Location = New System.Drawing.Point(11, 23)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(127, 13)
        Me.Label24.TabIndex = 16
        Me.Label24.Text = "Keyboard Scroll Rate"
        '
        'imp_keyboard_scroll_rate
        '
        Me.imp_keyboard_scroll_rate.Location = New System.Drawing.Point(162, 20)
        Me.imp_keyboard_scroll_rate.Name = "imp_keyboard_scroll_rate"
        Me.imp_keyboard_scroll_rate.Size = New System.Drawing.Size(56, 20)
        Me.imp_keyboard_scroll_rate.TabIndex = 17
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(0, 3)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(47, 13)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "Device"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Green
        Me.Label32.Image = My.Resources.Resources._65
        Me.Label32.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.Location = New System.Drawing.Point(178, 91)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(64, 16)
        Me.Label32.TabIndex = 32
        Me.Label32.Text = "Joypad"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label32, resources.GetString("Label32.ToolTip"))
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Green
        Me.Label31.Image = My.Resources.Resources._65
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Location = New System.Drawing.Point(94, 91)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(78, 16)
        Me.Label31.TabIndex = 31
        Me.Label31.Text = "Keyboard"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label31, resources.GetString("Label31.ToolTip"))
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtINI)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(645, 322)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = "FEEL.INI"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtINI
        '
        Me.txtINI.BackColor = System.Drawing.Color.White
        Me.txtINI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtINI.Font = New System.Drawing.Font("Consolas", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtINI.Location = New System.Drawing.Point(3, 3)
        Me.txtINI.Multiline = True
        Me.txtINI.Name = "txtINI"
        Me.txtINI.ReadOnly = True
        Me.txtINI.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtINI.Size = New System.Drawing.Size(639, 316)
        Me.txtINI.TabIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Tab_Platform)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(659, 354)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "Platform Level Setting"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Tab_Platform
        '
        Me.Tab_Platform.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tab_Platform.Location = New System.Drawing.Point(3, 3)
        Me.Tab_Platform.Name = "Tab_Platform"
        Me.Tab_Platform.SelectedIndex = 0
        Me.Tab_Platform.Size = New System.Drawing.Size(653, 348)
        Me.Tab_Platform.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cmdSave)
        Me.Panel1.Controls.Add(Me.cmdDebug)
        Me.Panel1.Controls.Add(Me.cmdFeelFolder)
        Me.Panel1.Controls.Add(Me.txtFeelFolder)
        Me.Panel1.Controls.Add(Me.lblFeelFolder)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(667, 31)
        Me.Panel1.TabIndex = 1
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSave.ImageKey = "007.ico"
        Me.cmdSave.ImageList = Me.ImageList
        Me.cmdSave.Location = New System.Drawing.Point(561, 3)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(102, 23)
        Me.cmdSave.TabIndex = 82
        Me.cmdSave.Text = "Save FEEL.INI"
        Me.cmdSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "065.ico")
        Me.ImageList.Images.SetKeyName(1, "021.ico")
        Me.ImageList.Images.SetKeyName(2, "025.ico")
        Me.ImageList.Images.SetKeyName(3, "011.ico")
        Me.ImageList.Images.SetKeyName(4, "003.ico")
        Me.ImageList.Images.SetKeyName(5, "007.ico")
        Me.ImageList.Images.SetKeyName(6, "130.ico")
        '
        'cmdDebug
        '
        Me.cmdDebug.Enabled = False
        Me.cmdDebug.ImageIndex = 6
        Me.cmdDebug.ImageList = Me.ImageList
        Me.cmdDebug.Location = New System.Drawing.Point(484, 3)
        Me.cmdDebug.Name = "cmdDebug"
        Me.cmdDebug.Size = New System.Drawing.Size(71, 23)
        Me.cmdDebug.TabIndex = 3
        Me.cmdDebug.Text = "Debug"
        Me.cmdDebug.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.cmdDebug, "Lancia Feel in Debug")
        Me.cmdDebug.UseVisualStyleBackColor = True
        Me.cmdDebug.Visible = False
        '
        'cmdFeelFolder
        '
        Me.cmdFeelFolder.Location = New System.Drawing.Point(446, 3)
        Me.cmdFeelFolder.Name = "cmdFeelFolder"
        Me.cmdFeelFolder.Size = New System.Drawing.Size(24, 24)
        Me.cmdFeelFolder.TabIndex = 2
        Me.cmdFeelFolder.Text = "..."
        Me.cmdFeelFolder.UseVisualStyleBackColor = True
        '
        'txtFeelFolder
        '
        Me.txtFeelFolder.Location = New System.Drawing.Point(94, 5)
        Me.txtFeelFolder.Name = "txtFeelFolder"
        Me.txtFeelFolder.Size = New System.Drawing.Size(352, 20)
        Me.txtFeelFolder.TabIndex = 1
        '
        'lblFeelFolder
        '
        Me.lblFeelFolder.AutoSize = True
        Me.lblFeelFolder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFeelFolder.Location = New System.Drawing.Point(3, 9)
        Me.lblFeelFolder.Name = "lblFeelFolder"
        Me.lblFeelFolder.Size = New System.Drawing.Size(61, 13)
        Me.lblFeelFolder.TabIndex = 0
        Me.lblFeelFolder.Text = "Feel Path"
        '
        'ToolTip1
        '
        Me.ToolTip1.ShowAlways = True
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(667, 411)
        Me.Controls.Add(Me.tabMain)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FeelEdit 1.9.2.8"
        Me.tabMain.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents imp_show_search_key As System.Windows.Forms.CheckBox
    Friend WithEvents imp_show_clock As System.Windows.Forms.CheckBox
    Friend WithEvents imp_update_beta As System.Windows.Forms.CheckBox
    Friend WithEvents imp_smartasd_mode As System.Windows.Forms.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents imp_smartasd_debug_mode As System.Windows.Forms.CheckBox
    Friend WithEvents imp_service_mode_available As System.Windows.Forms.CheckBox
End Class
