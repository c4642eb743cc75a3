Partial Class main
    Inherits System.Windows.Forms.Form

    Friend WithEvents imp_screensaver_next_game As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents imp_screensaver_previous_game As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents imp_show_exit_menu As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents imp_show_game_info As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents imp_show_custom_image As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents imp_remove_game_from_list As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents imp_add_game_to_list As System.Windows.Forms.TextBox
    Friend WithEvents imp_reload_config As System.Windows.Forms.TextBox
    Friend WithEvents imp_next_sort As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents txtINI As System.Windows.Forms.TextBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents imp_sound_fx_menu As System.Windows.Forms.ComboBox
    Friend WithEvents imp_sound_fx_list As System.Windows.Forms.ComboBox
    Friend WithEvents imp_sound_fx_cancel As System.Windows.Forms.ComboBox
    Friend WithEvents imp_sound_fx_confirm As System.Windows.Forms.ComboBox
    Friend WithEvents imp_music_path As System.Windows.Forms.ComboBox
    Friend WithEvents Tab_Platform As System.Windows.Forms.TabControl
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Public WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmd_music_path As System.Windows.Forms.Button
    Friend WithEvents imp_keyboard_min_scroll_rate As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents imp_previous_gamelist As System.Windows.Forms.TextBox
    Friend WithEvents imp_previous_emulator As System.Windows.Forms.TextBox
    Friend WithEvents imp_previous_platform As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents imp_menu_down As System.Windows.Forms.TextBox
    Friend WithEvents imp_menu_right As System.Windows.Forms.TextBox
    Friend WithEvents imp_menu_left As System.Windows.Forms.TextBox
    Friend WithEvents imp_menu_up As System.Windows.Forms.TextBox
    Friend WithEvents imp_rotate_screen As System.Windows.Forms.CheckBox
    Friend WithEvents imp_switch_res As System.Windows.Forms.CheckBox
    Friend WithEvents Label39 As System.Windows.Forms.Label

End Class
