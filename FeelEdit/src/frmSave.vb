''' <summary>
''' Asks the user to confirm a save, and lists under the message each file the FeelTool has flagged:
''' FEEL.INI first, then the platform file and then the emulator file, one per line. OK and Cancel
''' set returnsave before closing. If the form is closed any other way, returnsave stays False.
''' </summary>
Public Class frmSave
    Private feel_tool As FeelTool
    Public returnsave As Boolean = False
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        returnsave = False
        Me.Close()
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        returnsave = True
        Me.Close()
    End Sub

    Public Sub New(ByVal feeltool As FeelTool)
        InitializeComponent()
        feel_tool = feeltool
        Dim files As String = ""
        If feel_tool.feel_level_saverequest Then files = "FEEL.INI" & vbCrLf
        If feel_tool.platform_level_saverequest Then files = files & feel_tool.platform_level_savefile & vbCrLf
        If feel_tool.emu_level_saverequest Then files = files & feel_tool.emu_level_savefile & vbCrLf
        lblMessage.Text = lblMessage.Text & vbCrLf & vbCrLf & files
    End Sub

End Class
