''' <summary>
''' Dialog for entering a system name: the constructor sets the title and prompt for the chosen
''' mode, one button stores the typed name and returns OK, and the other closes without storing it.
''' </summary>
Public Class frmSystemEdit
    ''' <summary>
    ''' Stays empty unless Button1 is clicked, so callers should read it only after an OK result.
    ''' </summary>
    Public systemname As String = ""
    Public Sub New(ByVal tipoform As SystemEditType)
        ' La chiamata è richiesta da Progettazione Windows Form.
        InitializeComponent()
        ' Any other SystemEditType value keeps the designer's title and label.
        Select Case tipoform
            Case SystemEditType.Nuovo
                Me.Text = "New System"
                Me.lblInfo.Text = "Enter the new System Name. Use only alphanumeric characters"
            Case SystemEditType.Modifica
                Me.Text = "Edit System name"
                Me.lblInfo.Text = "Enter the new System Name. Use only alphanumeric characters"
        End Select
    End Sub

    ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        systemname = txtSystemName.Text
        ' Setting DialogResult on a modal form also closes it.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
