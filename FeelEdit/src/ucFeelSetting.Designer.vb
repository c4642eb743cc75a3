<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFeelSetting
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.imp_current_layout = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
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
        Me.cmd_music_path_stop = New System.Windows.Forms.Button()
        Me.cmdClearFeelMaster = New System.Windows.Forms.Button()
        Me.lblWarning = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.cmd_music_path_play = New System.Windows.Forms.Button()
        Me.cmd_sound_fx_cancel_play = New System.Windows.Forms.Button()
        Me.cmd_sound_fx_confirm_play = New System.Windows.Forms.Button()
        Me.cmd_sound_fx_menu_play = New System.Windows.Forms.Button()
        Me.cmd_sound_fx_list_play = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button19
        '
        Me.Button19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button19.Location = New System.Drawing.Point(480, 184)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(24, 25)
        Me.Button19.TabIndex = 111
        Me.Button19.Text = "..."
        Me.Button19.UseVisualStyleBackColor = True
        '
        'imp_current_layout
        '
        Me.imp_current_layout.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imp_current_layout.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.imp_current_layout.FormattingEnabled = True
        Me.imp_current_layout.Location = New System.Drawing.Point(96, 34)
        Me.imp_current_layout.Name = "imp_current_layout"
        Me.imp_current_layout.Size = New System.Drawing.Size(307, 21)
        Me.imp_current_layout.TabIndex = 107
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(17, 37)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 13)
        Me.Label14.TabIndex = 106
        Me.Label14.Text = "Layout"
        '
        'imp_music_path
        '
        Me.imp_music_path.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imp_music_path.FormattingEnabled = True
        Me.imp_music_path.Location = New System.Drawing.Point(220, 186)
        Me.imp_music_path.Name = "imp_music_path"
        Me.imp_music_path.Size = New System.Drawing.Size(214, 21)
        Me.imp_music_path.TabIndex = 105
        '
        'imp_sound_fx_cancel
        '
        Me.imp_sound_fx_cancel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imp_sound_fx_cancel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.imp_sound_fx_cancel.FormattingEnabled = True
        Me.imp_sound_fx_cancel.Location = New System.Drawing.Point(220, 157)
        Me.imp_sound_fx_cancel.Name = "imp_sound_fx_cancel"
        Me.imp_sound_fx_cancel.Size = New System.Drawing.Size(214, 21)
        Me.imp_sound_fx_cancel.TabIndex = 104
        '
        'imp_sound_fx_confirm
        '
        Me.imp_sound_fx_confirm.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imp_sound_fx_confirm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.imp_sound_fx_confirm.FormattingEnabled = True
        Me.imp_sound_fx_confirm.Location = New System.Drawing.Point(220, 104)
        Me.imp_sound_fx_confirm.Name = "imp_sound_fx_confirm"
        Me.imp_sound_fx_confirm.Size = New System.Drawing.Size(214, 21)
        Me.imp_sound_fx_confirm.TabIndex = 103
        '
        'imp_sound_fx_menu
        '
        Me.imp_sound_fx_menu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imp_sound_fx_menu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.imp_sound_fx_menu.FormattingEnabled = True
        Me.imp_sound_fx_menu.Location = New System.Drawing.Point(220, 131)
        Me.imp_sound_fx_menu.Name = "imp_sound_fx_menu"
        Me.imp_sound_fx_menu.Size = New System.Drawing.Size(214, 21)
        Me.imp_sound_fx_menu.TabIndex = 102
        '
        'imp_sound_fx_list
        '
        Me.imp_sound_fx_list.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imp_sound_fx_list.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.imp_sound_fx_list.FormattingEnabled = True
        Me.imp_sound_fx_list.Location = New System.Drawing.Point(220, 77)
        Me.imp_sound_fx_list.Name = "imp_sound_fx_list"
        Me.imp_sound_fx_list.Size = New System.Drawing.Size(214, 21)
        Me.imp_sound_fx_list.TabIndex = 101
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Gray
        Me.Label21.Location = New System.Drawing.Point(148, 190)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(59, 13)
        Me.Label21.TabIndex = 99
        Me.Label21.Text = "File/Path"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Gray
        Me.Label22.Location = New System.Drawing.Point(18, 190)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 13)
        Me.Label22.TabIndex = 97
        Me.Label22.Text = "Volume"
        '
        'imp_music_volume
        '
        Me.imp_music_volume.Location = New System.Drawing.Point(97, 187)
        Me.imp_music_volume.Name = "imp_music_volume"
        Me.imp_music_volume.Size = New System.Drawing.Size(34, 20)
        Me.imp_music_volume.TabIndex = 98
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(7, 170)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 13)
        Me.Label23.TabIndex = 96
        Me.Label23.Text = "Music"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Gray
        Me.Label20.Location = New System.Drawing.Point(147, 160)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(46, 13)
        Me.Label20.TabIndex = 94
        Me.Label20.Text = "Cancel"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Gray
        Me.Label19.Location = New System.Drawing.Point(147, 107)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(49, 13)
        Me.Label19.TabIndex = 92
        Me.Label19.Text = "Confirm"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Gray
        Me.Label18.Location = New System.Drawing.Point(147, 134)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 13)
        Me.Label18.TabIndex = 90
        Me.Label18.Text = "Menu"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Gray
        Me.Label16.Location = New System.Drawing.Point(147, 81)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(27, 13)
        Me.Label16.TabIndex = 88
        Me.Label16.Text = "List"
        '
        'lbl_sound_fx_volume
        '
        Me.lbl_sound_fx_volume.AutoSize = True
        Me.lbl_sound_fx_volume.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_sound_fx_volume.ForeColor = System.Drawing.Color.Gray
        Me.lbl_sound_fx_volume.Location = New System.Drawing.Point(17, 81)
        Me.lbl_sound_fx_volume.Name = "lbl_sound_fx_volume"
        Me.lbl_sound_fx_volume.Size = New System.Drawing.Size(48, 13)
        Me.lbl_sound_fx_volume.TabIndex = 86
        Me.lbl_sound_fx_volume.Text = "Volume"
        '
        'imp_sound_fx_volume
        '
        Me.imp_sound_fx_volume.Location = New System.Drawing.Point(96, 78)
        Me.imp_sound_fx_volume.Name = "imp_sound_fx_volume"
        Me.imp_sound_fx_volume.Size = New System.Drawing.Size(34, 20)
        Me.imp_sound_fx_volume.TabIndex = 87
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(6, 61)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(62, 13)
        Me.Label17.TabIndex = 85
        Me.Label17.Text = "Sound FX"
        '
        'cmd_music_path_stop
        '
        Me.cmd_music_path_stop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd_music_path_stop.Image = My.Resources.Resources._91
        Me.cmd_music_path_stop.Location = New System.Drawing.Point(457, 184)
        Me.cmd_music_path_stop.Name = "cmd_music_path_stop"
        Me.cmd_music_path_stop.Size = New System.Drawing.Size(24, 25)
        Me.cmd_music_path_stop.TabIndex = 112
        Me.cmd_music_path_stop.UseVisualStyleBackColor = True
        '
        'cmdClearFeelMaster
        '
        Me.cmdClearFeelMaster.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClearFeelMaster.Image = My.Resources.Resources._38
        Me.cmdClearFeelMaster.Location = New System.Drawing.Point(560, 1)
        Me.cmdClearFeelMaster.Name = "cmdClearFeelMaster"
        Me.cmdClearFeelMaster.Size = New System.Drawing.Size(71, 24)
        Me.cmdClearFeelMaster.TabIndex = 110
        Me.cmdClearFeelMaster.Text = "Clear all"
        Me.cmdClearFeelMaster.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdClearFeelMaster.UseVisualStyleBackColor = True
        '
        'lblWarning
        '
        Me.lblWarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarning.ForeColor = System.Drawing.Color.Gray
        Me.lblWarning.Image = My.Resources.Resources._25
        Me.lblWarning.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWarning.Location = New System.Drawing.Point(6, 2)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.Size = New System.Drawing.Size(416, 21)
        Me.lblWarning.TabIndex = 109
        Me.lblWarning.Text = "     These settings have higher priority than feel.ini level"
        Me.lblWarning.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.Image = My.Resources.Resources._11
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(404, 32)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(100, 25)
        Me.Button7.TabIndex = 108
        Me.Button7.Text = "Edit"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Visible = False
        '
        'cmd_music_path_play
        '
        Me.cmd_music_path_play.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd_music_path_play.Image = My.Resources.Resources._98
        Me.cmd_music_path_play.Location = New System.Drawing.Point(434, 184)
        Me.cmd_music_path_play.Name = "cmd_music_path_play"
        Me.cmd_music_path_play.Size = New System.Drawing.Size(24, 25)
        Me.cmd_music_path_play.TabIndex = 100
        Me.cmd_music_path_play.UseVisualStyleBackColor = True
        '
        'cmd_sound_fx_cancel_play
        '
        Me.cmd_sound_fx_cancel_play.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd_sound_fx_cancel_play.Image = My.Resources.Resources._98
        Me.cmd_sound_fx_cancel_play.Location = New System.Drawing.Point(434, 155)
        Me.cmd_sound_fx_cancel_play.Name = "cmd_sound_fx_cancel_play"
        Me.cmd_sound_fx_cancel_play.Size = New System.Drawing.Size(24, 25)
        Me.cmd_sound_fx_cancel_play.TabIndex = 95
        Me.cmd_sound_fx_cancel_play.UseVisualStyleBackColor = True
        '
        'cmd_sound_fx_confirm_play
        '
        Me.cmd_sound_fx_confirm_play.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd_sound_fx_confirm_play.Image = My.Resources.Resources._98
        Me.cmd_sound_fx_confirm_play.Location = New System.Drawing.Point(434, 102)
        Me.cmd_sound_fx_confirm_play.Name = "cmd_sound_fx_confirm_play"
        Me.cmd_sound_fx_confirm_play.Size = New System.Drawing.Size(24, 25)
        Me.cmd_sound_fx_confirm_play.TabIndex = 93
        Me.cmd_sound_fx_confirm_play.UseVisualStyleBackColor = True
        '
        'cmd_sound_fx_menu_play
        '
        Me.cmd_sound_fx_menu_play.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd_sound_fx_menu_play.Image = My.Resources.Resources._98
        Me.cmd_sound_fx_menu_play.Location = New System.Drawing.Point(434, 129)
        Me.cmd_sound_fx_menu_play.Name = "cmd_sound_fx_menu_play"
        Me.cmd_sound_fx_menu_play.Size = New System.Drawing.Size(24, 25)
        Me.cmd_sound_fx_menu_play.TabIndex = 91
        Me.cmd_sound_fx_menu_play.UseVisualStyleBackColor = True
        '
        'cmd_sound_fx_list_play
        '
        Me.cmd_sound_fx_list_play.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd_sound_fx_list_play.Image = My.Resources.Resources._98
        Me.cmd_sound_fx_list_play.Location = New System.Drawing.Point(434, 75)
        Me.cmd_sound_fx_list_play.Name = "cmd_sound_fx_list_play"
        Me.cmd_sound_fx_list_play.Size = New System.Drawing.Size(24, 25)
        Me.cmd_sound_fx_list_play.TabIndex = 89
        Me.cmd_sound_fx_list_play.UseVisualStyleBackColor = True
        '
        'ucFeelSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.cmd_music_path_stop)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.imp_current_layout)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.imp_music_path)
        Me.Controls.Add(Me.imp_sound_fx_cancel)
        Me.Controls.Add(Me.imp_sound_fx_confirm)
        Me.Controls.Add(Me.imp_sound_fx_menu)
        Me.Controls.Add(Me.imp_sound_fx_list)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.imp_music_volume)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.lbl_sound_fx_volume)
        Me.Controls.Add(Me.imp_sound_fx_volume)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.cmdClearFeelMaster)
        Me.Controls.Add(Me.lblWarning)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.cmd_music_path_play)
        Me.Controls.Add(Me.cmd_sound_fx_cancel_play)
        Me.Controls.Add(Me.cmd_sound_fx_confirm_play)
        Me.Controls.Add(Me.cmd_sound_fx_menu_play)
        Me.Controls.Add(Me.cmd_sound_fx_list_play)
        Me.Name = "ucFeelSetting"
        Me.Size = New System.Drawing.Size(631, 227)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmd_music_path_stop As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents imp_current_layout As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents imp_music_path As System.Windows.Forms.ComboBox
    Friend WithEvents imp_sound_fx_cancel As System.Windows.Forms.ComboBox
    Friend WithEvents imp_sound_fx_confirm As System.Windows.Forms.ComboBox
    Friend WithEvents imp_sound_fx_menu As System.Windows.Forms.ComboBox
    Friend WithEvents imp_sound_fx_list As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents imp_music_volume As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lbl_sound_fx_volume As System.Windows.Forms.Label
    Friend WithEvents imp_sound_fx_volume As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cmdClearFeelMaster As System.Windows.Forms.Button
    Friend WithEvents lblWarning As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents cmd_music_path_play As System.Windows.Forms.Button
    Friend WithEvents cmd_sound_fx_cancel_play As System.Windows.Forms.Button
    Friend WithEvents cmd_sound_fx_confirm_play As System.Windows.Forms.Button
    Friend WithEvents cmd_sound_fx_menu_play As System.Windows.Forms.Button
    Friend WithEvents cmd_sound_fx_list_play As System.Windows.Forms.Button

End Class
