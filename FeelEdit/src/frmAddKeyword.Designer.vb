<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddKeyword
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
        Me.lstKeyword = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'lstKeyword
        '
        Me.lstKeyword.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstKeyword.FormattingEnabled = True
        Me.lstKeyword.Location = New System.Drawing.Point(0, 0)
        Me.lstKeyword.Name = "lstKeyword"
        Me.lstKeyword.Size = New System.Drawing.Size(214, 233)
        Me.lstKeyword.TabIndex = 0
        '
        'frmAddKeyword
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(214, 233)
        Me.Controls.Add(Me.lstKeyword)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmAddKeyword"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select Keyword"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstKeyword As System.Windows.Forms.ListBox

End Class
