<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucLayoutItem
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.item_fondo = New System.Windows.Forms.Label
        Me.item_testo_evidenziato = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'item_fondo
        '
        Me.item_fondo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.item_fondo.BackColor = System.Drawing.Color.Black
        Me.item_fondo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.item_fondo.ForeColor = System.Drawing.Color.White
        Me.item_fondo.Location = New System.Drawing.Point(2, 2)
        Me.item_fondo.Margin = New System.Windows.Forms.Padding(0)
        Me.item_fondo.Name = "item_fondo"
        Me.item_fondo.Size = New System.Drawing.Size(146, 246)
        Me.item_fondo.TabIndex = 0
        Me.item_fondo.Text = "Layout Item"
        '
        'item_testo_evidenziato
        '
        Me.item_testo_evidenziato.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.item_testo_evidenziato.BackColor = System.Drawing.Color.Red
        Me.item_testo_evidenziato.Location = New System.Drawing.Point(3, 3)
        Me.item_testo_evidenziato.Name = "item_testo_evidenziato"
        Me.item_testo_evidenziato.Size = New System.Drawing.Size(144, 14)
        Me.item_testo_evidenziato.TabIndex = 1
        Me.item_testo_evidenziato.Text = "Selected Item"
        '
        'ucLayoutItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.Controls.Add(Me.item_testo_evidenziato)
        Me.Controls.Add(Me.item_fondo)
        Me.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "ucLayoutItem"
        Me.Size = New System.Drawing.Size(150, 250)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents item_fondo As System.Windows.Forms.Label
    Private WithEvents item_testo_evidenziato As System.Windows.Forms.Label

End Class
