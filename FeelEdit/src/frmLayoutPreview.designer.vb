<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLayoutPreview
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.item_RomList = New FeelEdit.ucLayoutItem
        Me.item_romcount = New FeelEdit.ucLayoutItem
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(628, 468)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(12, 12)
        Me.Label1.TabIndex = 0
        '
        'item_RomList
        '
        Me.item_RomList.BackColor = System.Drawing.Color.LightGray
        Me.item_RomList.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.item_RomList.Location = New System.Drawing.Point(59, 45)
        Me.item_RomList.Margin = New System.Windows.Forms.Padding(0)
        Me.item_RomList.Name = "item_RomList"
        Me.item_RomList.Size = New System.Drawing.Size(150, 250)
        Me.item_RomList.TabIndex = 1
        Me.item_RomList.tipo = FeelEdit._tipo.romlist
        '
        'item_romcount
        '
        Me.item_romcount.BackColor = System.Drawing.Color.LightGray
        Me.item_romcount.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.item_romcount.Location = New System.Drawing.Point(59, 301)
        Me.item_romcount.Margin = New System.Windows.Forms.Padding(0)
        Me.item_romcount.Name = "item_romcount"
        Me.item_romcount.Size = New System.Drawing.Size(150, 18)
        Me.item_romcount.TabIndex = 2
        Me.item_romcount.tipo = FeelEdit._tipo.romcount
        '
        'frmLayoutPreview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.item_RomList)
        Me.Controls.Add(Me.item_romcount)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmLayoutPreview"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents item_RomList As FeelEdit.ucLayoutItem
    Friend WithEvents item_romcount As FeelEdit.ucLayoutItem
End Class
