''' <summary>
''' Lists six bracketed path keywords. Double-clicking one stores it in keyword_selected and closes
''' the form, so keyword_selected stays Nothing if the form closes any other way.
''' </summary>
Public Class frmAddKeyword

    Public keyword_selected As String

    Public Sub New()
        InitializeComponent()

        lstKeyword.Items.Add("[rom_path]")
        lstKeyword.Items.Add("[rom_name]")
        lstKeyword.Items.Add("[rom_extension]")
        lstKeyword.Items.Add("[emulator_path]")
        lstKeyword.Items.Add("[full_path]")
        lstKeyword.Items.Add("[full_dos_path]")

    End Sub

    Private Sub lstKeyword_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstKeyword.DoubleClick
        keyword_selected = lstKeyword.SelectedItem
        Me.Close()
    End Sub

End Class
