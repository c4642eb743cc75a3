<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucEmulator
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.ucPlatformSetting = New FeelEdit.ucFeelSetting()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.cmdRenameSystem = New System.Windows.Forms.Button()
        Me.cmdNewSystem = New System.Windows.Forms.Button()
        Me.lstSystem = New System.Windows.Forms.ListBox()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.cmdTest = New System.Windows.Forms.Button()
        Me.cmdSaveEmulator = New System.Windows.Forms.Button()
        Me.cmdKeywordArguments = New System.Windows.Forms.Button()
        Me.cmdKeywordCommandline = New System.Windows.Forms.Button()
        Me.imp_rom_extension = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.imp_rom_path = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.imp_emulator_arguments = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.imp_emulator_commandline = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.imp_emulator_path = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.ucEmulatorSetting = New FeelEdit.ucFeelSetting()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.txtINI = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.txtPlatformINI = New System.Windows.Forms.TextBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(645, 322)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.cmdSave)
        Me.TabPage1.Controls.Add(Me.ucPlatformSetting)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(637, 296)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Platform Setting"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.Enabled = False
        Me.cmdSave.Location = New System.Drawing.Point(511, 265)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(120, 25)
        Me.cmdSave.TabIndex = 1
        Me.cmdSave.Text = "Save Platform INI"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'ucPlatformSetting
        '
        Me.ucPlatformSetting.BackColor = System.Drawing.Color.Transparent
        Me.ucPlatformSetting.levelsetting = FeelEdit.LevelSettingType.Platform
        Me.ucPlatformSetting.Location = New System.Drawing.Point(3, 3)
        Me.ucPlatformSetting.Name = "ucPlatformSetting"
        Me.ucPlatformSetting.Size = New System.Drawing.Size(631, 227)
        Me.ucPlatformSetting.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.cmdRenameSystem)
        Me.TabPage2.Controls.Add(Me.cmdNewSystem)
        Me.TabPage2.Controls.Add(Me.lstSystem)
        Me.TabPage2.Controls.Add(Me.TabControl2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(637, 296)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Emulators"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'cmdRenameSystem
        '
        Me.cmdRenameSystem.Location = New System.Drawing.Point(66, 265)
        Me.cmdRenameSystem.Name = "cmdRenameSystem"
        Me.cmdRenameSystem.Size = New System.Drawing.Size(60, 25)
        Me.cmdRenameSystem.TabIndex = 2
        Me.cmdRenameSystem.Text = "Rename"
        Me.cmdRenameSystem.UseVisualStyleBackColor = True
        '
        'cmdNewSystem
        '
        Me.cmdNewSystem.Location = New System.Drawing.Point(6, 265)
        Me.cmdNewSystem.Name = "cmdNewSystem"
        Me.cmdNewSystem.Size = New System.Drawing.Size(60, 25)
        Me.cmdNewSystem.TabIndex = 1
        Me.cmdNewSystem.Text = "New"
        Me.cmdNewSystem.UseVisualStyleBackColor = True
        '
        'lstSystem
        '
        Me.lstSystem.FormattingEnabled = True
        Me.lstSystem.Location = New System.Drawing.Point(6, 6)
        Me.lstSystem.Name = "lstSystem"
        Me.lstSystem.Size = New System.Drawing.Size(120, 251)
        Me.lstSystem.TabIndex = 0
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Enabled = False
        Me.TabControl2.Location = New System.Drawing.Point(132, 3)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(502, 290)
        Me.TabControl2.TabIndex = 3
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.cmdTest)
        Me.TabPage4.Controls.Add(Me.cmdSaveEmulator)
        Me.TabPage4.Controls.Add(Me.cmdKeywordArguments)
        Me.TabPage4.Controls.Add(Me.cmdKeywordCommandline)
        Me.TabPage4.Controls.Add(Me.imp_rom_extension)
        Me.TabPage4.Controls.Add(Me.Label5)
        Me.TabPage4.Controls.Add(Me.imp_rom_path)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Controls.Add(Me.imp_emulator_arguments)
        Me.TabPage4.Controls.Add(Me.Label3)
        Me.TabPage4.Controls.Add(Me.imp_emulator_commandline)
        Me.TabPage4.Controls.Add(Me.Label2)
        Me.TabPage4.Controls.Add(Me.imp_emulator_path)
        Me.TabPage4.Controls.Add(Me.Label1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(494, 264)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "Emulator"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'cmdTest
        '
        Me.cmdTest.Location = New System.Drawing.Point(110, 150)
        Me.cmdTest.Name = "cmdTest"
        Me.cmdTest.Size = New System.Drawing.Size(75, 25)
        Me.cmdTest.TabIndex = 12
        Me.cmdTest.Text = "Test"
        Me.cmdTest.UseVisualStyleBackColor = True
        '
        'cmdSaveEmulator
        '
        Me.cmdSaveEmulator.Enabled = False
        Me.cmdSaveEmulator.Location = New System.Drawing.Point(348, 233)
        Me.cmdSaveEmulator.Name = "cmdSaveEmulator"
        Me.cmdSaveEmulator.Size = New System.Drawing.Size(140, 25)
        Me.cmdSaveEmulator.TabIndex = 13
        Me.cmdSaveEmulator.Text = "Save System INI"
        Me.cmdSaveEmulator.UseVisualStyleBackColor = True
        '
        'cmdKeywordArguments
        '
        Me.cmdKeywordArguments.Location = New System.Drawing.Point(464, 58)
        Me.cmdKeywordArguments.Name = "cmdKeywordArguments"
        Me.cmdKeywordArguments.Size = New System.Drawing.Size(24, 22)
        Me.cmdKeywordArguments.TabIndex = 7
        Me.cmdKeywordArguments.Text = "+"
        Me.cmdKeywordArguments.UseVisualStyleBackColor = True
        '
        'cmdKeywordCommandline
        '
        Me.cmdKeywordCommandline.Location = New System.Drawing.Point(464, 32)
        Me.cmdKeywordCommandline.Name = "cmdKeywordCommandline"
        Me.cmdKeywordCommandline.Size = New System.Drawing.Size(24, 22)
        Me.cmdKeywordCommandline.TabIndex = 4
        Me.cmdKeywordCommandline.Text = "+"
        Me.cmdKeywordCommandline.UseVisualStyleBackColor = True
        '
        'imp_rom_extension
        '
        Me.imp_rom_extension.Location = New System.Drawing.Point(110, 111)
        Me.imp_rom_extension.Name = "imp_rom_extension"
        Me.imp_rom_extension.Size = New System.Drawing.Size(348, 20)
        Me.imp_rom_extension.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 114)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Rom Extension"
        '
        'imp_rom_path
        '
        Me.imp_rom_path.Location = New System.Drawing.Point(110, 85)
        Me.imp_rom_path.Name = "imp_rom_path"
        Me.imp_rom_path.Size = New System.Drawing.Size(348, 20)
        Me.imp_rom_path.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Rom Path"
        '
        'imp_emulator_arguments
        '
        Me.imp_emulator_arguments.Location = New System.Drawing.Point(110, 59)
        Me.imp_emulator_arguments.Name = "imp_emulator_arguments"
        Me.imp_emulator_arguments.Size = New System.Drawing.Size(348, 20)
        Me.imp_emulator_arguments.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Arguments"
        '
        'imp_emulator_commandline
        '
        Me.imp_emulator_commandline.Location = New System.Drawing.Point(110, 33)
        Me.imp_emulator_commandline.Name = "imp_emulator_commandline"
        Me.imp_emulator_commandline.Size = New System.Drawing.Size(348, 20)
        Me.imp_emulator_commandline.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Command Line"
        '
        'imp_emulator_path
        '
        Me.imp_emulator_path.Location = New System.Drawing.Point(110, 7)
        Me.imp_emulator_path.Name = "imp_emulator_path"
        Me.imp_emulator_path.Size = New System.Drawing.Size(348, 20)
        Me.imp_emulator_path.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Emulator Path"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.ucEmulatorSetting)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(494, 264)
        Me.TabPage5.TabIndex = 1
        Me.TabPage5.Text = "Emulator Setting"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'ucEmulatorSetting
        '
        Me.ucEmulatorSetting.BackColor = System.Drawing.Color.Transparent
        Me.ucEmulatorSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucEmulatorSetting.levelsetting = FeelEdit.LevelSettingType.Emulator
        Me.ucEmulatorSetting.Location = New System.Drawing.Point(3, 3)
        Me.ucEmulatorSetting.Name = "ucEmulatorSetting"
        Me.ucEmulatorSetting.Size = New System.Drawing.Size(488, 258)
        Me.ucEmulatorSetting.TabIndex = 0
        Me.ucEmulatorSetting.warning_message = "These settings have higher priority than platform level"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.txtINI)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(494, 264)
        Me.TabPage6.TabIndex = 2
        Me.TabPage6.Text = "System INI"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'txtINI
        '
        Me.txtINI.BackColor = System.Drawing.Color.White
        Me.txtINI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtINI.Location = New System.Drawing.Point(3, 3)
        Me.txtINI.Multiline = True
        Me.txtINI.Name = "txtINI"
        Me.txtINI.ReadOnly = True
        Me.txtINI.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtINI.Size = New System.Drawing.Size(488, 258)
        Me.txtINI.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.txtPlatformINI)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(637, 296)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Platform INI"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'txtPlatformINI
        '
        Me.txtPlatformINI.BackColor = System.Drawing.Color.White
        Me.txtPlatformINI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPlatformINI.Location = New System.Drawing.Point(3, 3)
        Me.txtPlatformINI.Multiline = True
        Me.txtPlatformINI.Name = "txtPlatformINI"
        Me.txtPlatformINI.ReadOnly = True
        Me.txtPlatformINI.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPlatformINI.Size = New System.Drawing.Size(631, 290)
        Me.txtPlatformINI.TabIndex = 0
        '
        'ucEmulator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ucEmulator"
        Me.Size = New System.Drawing.Size(645, 322)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents ucPlatformSetting As FeelEdit.ucFeelSetting
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents cmdRenameSystem As System.Windows.Forms.Button
    Friend WithEvents cmdNewSystem As System.Windows.Forms.Button
    Friend WithEvents lstSystem As System.Windows.Forms.ListBox
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents cmdTest As System.Windows.Forms.Button
    Friend WithEvents cmdSaveEmulator As System.Windows.Forms.Button
    Friend WithEvents cmdKeywordArguments As System.Windows.Forms.Button
    Friend WithEvents cmdKeywordCommandline As System.Windows.Forms.Button
    Friend WithEvents imp_rom_extension As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents imp_rom_path As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents imp_emulator_arguments As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents imp_emulator_commandline As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents imp_emulator_path As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents ucEmulatorSetting As FeelEdit.ucFeelSetting
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents txtINI As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents txtPlatformINI As System.Windows.Forms.TextBox

End Class
