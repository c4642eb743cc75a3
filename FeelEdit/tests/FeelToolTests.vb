''' <summary>
''' Unit tests of FeelTool.cambia_valore on a multiline TextBox, built by Cambia. They check that
''' only the line whose key matches exactly changes and keeps its trailing comment, that a
''' commented-out key is restored, that a last line without CRLF is rewritten without gaining one,
''' and that a missing key is appended after a CRLF.
''' </summary>
<TestFixture>
Public Class FeelToolTests

    Function Cambia(ByVal testo As String, ByVal chiave As String, ByVal valore As String) As String
        Dim ini As New TextBox With {.Multiline = True, .Text = testo}
        Call New FeelTool().cambia_valore(chiave, valore, ini)
        Return ini.Text
    End Function

    <Test>
    Public Sub ChangesTheLineOfItsOwnKeyKeepingTheComment()
        ' The first two lines contain test_mode without being its line, so only the third changes,
        ' and its "# 1 = yes" is kept.
        Dim testo As String = "layout_test_mode 0" & vbCrLf & "title  the test_mode one" & vbCrLf & "test_mode   1 # 1 = yes" & vbCrLf & "next 2" & vbCrLf
        Assert.That(Cambia(testo, "test_mode", "0"),
                    [Is].EqualTo("layout_test_mode 0" & vbCrLf & "title  the test_mode one" & vbCrLf & IniLine("test_mode", "0 # 1 = yes") & vbCrLf & "next 2" & vbCrLf))
    End Sub

    <Test>
    Public Sub UncommentsACommentedKey()
        Assert.That(Cambia("a 1" & vbCrLf & "#test_mode 1" & vbCrLf, "test_mode", "0"),
                    [Is].EqualTo("a 1" & vbCrLf & IniLine("test_mode", "0") & vbCrLf))
    End Sub

    <Test>
    Public Sub RewritesALastLineWithoutCrLf()
        Assert.That(Cambia("test_mode 0" & vbCrLf & "use_joypad 1", "use_joypad", "0"),
                    [Is].EqualTo("test_mode 0" & vbCrLf & IniLine("use_joypad", "0")))
    End Sub

    <Test>
    Public Sub AppendsAMissingKey()
        Assert.That(Cambia("layout_test_mode 1", "test_mode", "0"),
                    [Is].EqualTo("layout_test_mode 1" & vbCrLf & IniLine("test_mode", "0") & vbCrLf))
    End Sub

End Class
