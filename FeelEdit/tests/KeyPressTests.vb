Imports SharpDX.DirectInput

<TestFixture>
Public Class KeyPressTests
    Inherits FeelFixture

    <SetUp>
    Public Sub Apri()
        ' The key fields are on TabPage5, and they must be shown on screen before DoubleClick can
        ' turn their position into screen coordinates for the X mouse.
        finestra.TabControl1.SelectedTab = finestra.TabPage5
        Pump()
    End Sub

    <TearDown>
    Public Sub Chiudi()
        DirectInput.DetachJoysticks()
    End Sub

    ''' <summary>
    ''' Double-clicks the middle of an input field with the X mouse.
    ''' </summary>
    Sub DoubleClick(ByVal campo As TextBox)
        ' The centre in client coordinates, for example (60, 10) for a 120 by 20 field, is turned
        ' into a point on the X display.
        Dim centro As Point = campo.PointToScreen(New Point(campo.Width \ 2, campo.Height \ 2))
        Xdotool("mousemove " & centro.X & " " & centro.Y & " click --repeat 2 --delay 80 1")
    End Sub

    <Test>
    Public Sub AKeyPressedAndReleasedIsMappedToTheField()
        ' The handler is set up before the double-click because the dialog is modal, so the answer
        ' has to come from a timer inside its loop; the key stays down for 400 ms so that the
        ' dialog reads it while it is held.
        WhenShown(Of frmKeyPress)(Sub(domanda)
                                      Xdotool("keydown a")
                                      Pump(400)
                                      Xdotool("keyup a")
                                  End Sub)
        DoubleClick(finestra.imp_action_key)
        Assert.That(PumpUntil(Function() finestra.imp_action_key.Text = "A"), [Is].True)
        ' IniLine pads "action_key", which is 10 characters, with 30 spaces, so the value starts
        ' at column 41.
        Assert.That(finestra.txtINI.Text, Does.Contain(IniLine("action_key", "A") & vbCrLf))
        Assert.That(finestra.cmdSave.Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub CancelLeavesTheFieldUnchanged()
        Dim titolo As String = Nothing
        WhenShown(Of frmKeyPress)(Sub(domanda)
                                      titolo = domanda.Text
                                      domanda.cmdCancel.PerformClick()
                                  End Sub)
        DoubleClick(finestra.imp_menu_key)
        ' The handler runs only once the dialog is visible, so the test waits for it; the extra
        ' 300 ms let the closed dialog return before the field is checked.
        Assert.That(PumpUntil(Function() titolo IsNot Nothing), [Is].True)
        Pump(300)
        Assert.That(titolo, [Is].EqualTo("Press a KEY for menu_key"))
        Assert.That(finestra.imp_menu_key.Text, [Is].EqualTo("Esc"))
        Assert.That(finestra.cmdSave.Enabled, [Is].False)
    End Sub

    ''' <summary>
    ''' Opens frmKeyPress, takes each step a few timer ticks apart and returns what it gave back.
    ''' </summary>
    Function Rileva(ByVal ParamArray passi() As Action) As String
        ' Show is used here instead of a modal call, so the test thread can run each step between
        ' pumps; the dialog is expected to hide itself, and ritornatasto is read before Dispose.
        Dim domanda As New frmKeyPress("test")
        domanda.Show()
        Pump()
        For Each passo As Action In passi
            passo()
            Pump(350)
        Next
        PumpUntil(Function() Not domanda.Visible, 2000)
        Dim tasto As String = domanda.ritornatasto
        domanda.Dispose()
        Return tasto
    End Function

    <Test>
    Public Sub ReleaseReturnsTheFirstReadingOfAHeldCombination()
        ' When A and then B are held and released together, the result is "A", the first reading
        ' and not the combination; Return comes back as "Enter".
        Assert.That(Rileva(Sub() Xdotool("keydown a"), Sub() Xdotool("keydown b"), Sub() Xdotool("keyup a keyup b")), [Is].EqualTo("A"))
        Assert.That(Rileva(Sub() Xdotool("keydown Return"), Sub() Xdotool("keyup Return")), [Is].EqualTo("Enter"))

        Dim joy As New JoystickState
        DirectInput.AttachJoystick(joy)
        Assert.That(Rileva(Sub() joy.Buttons(0) = True, Sub() joy.Buttons(1) = True,
                           Sub()
                               joy.Buttons(0) = False
                               joy.Buttons(1) = False
                           End Sub), [Is].EqualTo("JoyB1"))
    End Sub

    <Test>
    Public Sub AnAxisCountsPastItsThresholdAndAHatDiagonalResolvesToOneSide()
        Dim joy As New JoystickState
        DirectInput.AttachJoystick(joy)
        ' Y at 36000 is only 3233 past the centre of 32767 and is not counted, while X at 20000 is
        ' 12767 towards 0, and that is read as JoyLeft.
        Assert.That(Rileva(Sub() joy.Y = 36000, Sub() joy.X = 20000,
                           Sub()
                               joy.X = 32767
                               joy.Y = 32767
                           End Sub), [Is].EqualTo("JoyLeft"))
        ' A hat reading of 4500 (45°, up and right) resolves to JoyRight, and 22500 (225°, down
        ' and left) resolves to JoyLeft; -1 centres the hat again, which acts as the release.
        Assert.That(Rileva(Sub() joy.PointOfViewControllers(0) = 4500, Sub() joy.PointOfViewControllers(0) = -1), [Is].EqualTo("JoyRight"))
        Assert.That(Rileva(Sub() joy.PointOfViewControllers(0) = 22500, Sub() joy.PointOfViewControllers(0) = -1), [Is].EqualTo("JoyLeft"))
    End Sub

End Class
