<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLayoutEdit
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.imp_path = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btn_size_up_plus = New System.Windows.Forms.Button()
        Me.btn_size_up_minus = New System.Windows.Forms.Button()
        Me.btn_size_right_minus = New System.Windows.Forms.Button()
        Me.btn_size_right_plus = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.imp_selecteditem = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.imp_selected_top = New System.Windows.Forms.TextBox()
        Me.imp_selected_left = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.imp_selected_width = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.imp_selected_height = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Current Layout"
        '
        'imp_path
        '
        Me.imp_path.Location = New System.Drawing.Point(12, 25)
        Me.imp_path.Name = "imp_path"
        Me.imp_path.ReadOnly = True
        Me.imp_path.Size = New System.Drawing.Size(236, 20)
        Me.imp_path.TabIndex = 15
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 69)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(98, 23)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "Add Rom List"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(12, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Layout Items"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(116, 69)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(98, 23)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "Add Rom Count"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 98)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(98, 23)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "Add Cabinet"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(116, 98)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(98, 23)
        Me.Button4.TabIndex = 20
        Me.Button4.Text = "Add Marquee"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(150, 181)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Edit Item Size"
        '
        'btn_size_up_plus
        '
        Me.btn_size_up_plus.Location = New System.Drawing.Point(183, 197)
        Me.btn_size_up_plus.Name = "btn_size_up_plus"
        Me.btn_size_up_plus.Size = New System.Drawing.Size(20, 22)
        Me.btn_size_up_plus.TabIndex = 22
        Me.btn_size_up_plus.Text = "+"
        Me.btn_size_up_plus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_size_up_plus.UseVisualStyleBackColor = True
        '
        'btn_size_up_minus
        '
        Me.btn_size_up_minus.Location = New System.Drawing.Point(183, 218)
        Me.btn_size_up_minus.Name = "btn_size_up_minus"
        Me.btn_size_up_minus.Size = New System.Drawing.Size(20, 22)
        Me.btn_size_up_minus.TabIndex = 23
        Me.btn_size_up_minus.Text = "-"
        Me.btn_size_up_minus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_size_up_minus.UseVisualStyleBackColor = True
        '
        'btn_size_right_minus
        '
        Me.btn_size_right_minus.Location = New System.Drawing.Point(209, 246)
        Me.btn_size_right_minus.Name = "btn_size_right_minus"
        Me.btn_size_right_minus.Size = New System.Drawing.Size(20, 22)
        Me.btn_size_right_minus.TabIndex = 25
        Me.btn_size_right_minus.Text = "-"
        Me.btn_size_right_minus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_size_right_minus.UseVisualStyleBackColor = True
        '
        'btn_size_right_plus
        '
        Me.btn_size_right_plus.Location = New System.Drawing.Point(228, 246)
        Me.btn_size_right_plus.Name = "btn_size_right_plus"
        Me.btn_size_right_plus.Size = New System.Drawing.Size(20, 22)
        Me.btn_size_right_plus.TabIndex = 24
        Me.btn_size_right_plus.Text = "+"
        Me.btn_size_right_plus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_size_right_plus.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(183, 274)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(20, 22)
        Me.Button9.TabIndex = 27
        Me.Button9.Text = "-"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(183, 295)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(20, 22)
        Me.Button10.TabIndex = 26
        Me.Button10.Text = "+"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(157, 246)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(20, 22)
        Me.Button11.TabIndex = 29
        Me.Button11.Text = "-"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(138, 246)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(20, 22)
        Me.Button12.TabIndex = 28
        Me.Button12.Text = "+"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(12, 129)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 13)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "Selected Items "
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(183, 246)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(20, 22)
        Me.Button13.TabIndex = 31
        Me.Button13.Text = "D"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button13.UseVisualStyleBackColor = True
        '
        'imp_selecteditem
        '
        Me.imp_selecteditem.Location = New System.Drawing.Point(12, 145)
        Me.imp_selecteditem.Name = "imp_selecteditem"
        Me.imp_selecteditem.ReadOnly = True
        Me.imp_selecteditem.Size = New System.Drawing.Size(236, 20)
        Me.imp_selecteditem.TabIndex = 32
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(12, 197)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 13)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "Top"
        '
        'imp_selected_top
        '
        Me.imp_selected_top.Location = New System.Drawing.Point(62, 194)
        Me.imp_selected_top.Name = "imp_selected_top"
        Me.imp_selected_top.ReadOnly = True
        Me.imp_selected_top.Size = New System.Drawing.Size(58, 20)
        Me.imp_selected_top.TabIndex = 34
        '
        'imp_selected_left
        '
        Me.imp_selected_left.Location = New System.Drawing.Point(62, 220)
        Me.imp_selected_left.Name = "imp_selected_left"
        Me.imp_selected_left.ReadOnly = True
        Me.imp_selected_left.Size = New System.Drawing.Size(58, 20)
        Me.imp_selected_left.TabIndex = 36
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(12, 223)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 13)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "Left"
        '
        'imp_selected_width
        '
        Me.imp_selected_width.Location = New System.Drawing.Point(62, 246)
        Me.imp_selected_width.Name = "imp_selected_width"
        Me.imp_selected_width.ReadOnly = True
        Me.imp_selected_width.Size = New System.Drawing.Size(58, 20)
        Me.imp_selected_width.TabIndex = 38
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(12, 249)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 37
        Me.Label7.Text = "Width"
        '
        'imp_selected_height
        '
        Me.imp_selected_height.Location = New System.Drawing.Point(62, 272)
        Me.imp_selected_height.Name = "imp_selected_height"
        Me.imp_selected_height.ReadOnly = True
        Me.imp_selected_height.Size = New System.Drawing.Size(58, 20)
        Me.imp_selected_height.TabIndex = 40
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Gray
        Me.Label8.Location = New System.Drawing.Point(12, 275)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 13)
        Me.Label8.TabIndex = 39
        Me.Label8.Text = "Height"
        '
        'frmLayouEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(260, 497)
        Me.Controls.Add(Me.imp_selected_height)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.imp_selected_width)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.imp_selected_left)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.imp_selected_top)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.imp_selecteditem)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.btn_size_up_plus)
        Me.Controls.Add(Me.btn_size_right_minus)
        Me.Controls.Add(Me.btn_size_right_plus)
        Me.Controls.Add(Me.btn_size_up_minus)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.imp_path)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmLayouEdit"
        Me.Text = "Feel Layout Editor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents imp_path As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btn_size_up_plus As System.Windows.Forms.Button
    Friend WithEvents btn_size_up_minus As System.Windows.Forms.Button
    Friend WithEvents btn_size_right_minus As System.Windows.Forms.Button
    Friend WithEvents btn_size_right_plus As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents imp_selecteditem As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents imp_selected_top As System.Windows.Forms.TextBox
    Friend WithEvents imp_selected_left As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents imp_selected_width As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents imp_selected_height As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
