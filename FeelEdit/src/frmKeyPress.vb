' Captures one joystick or keyboard input and reports its name to the caller. After the input
' devices are set up on load, a timer polls them on every tick, shows the current input in
' LabelPAD, and remembers the first non-empty input name in tasto_precedente. When a later tick
' finds nothing pressed, that remembered name is copied into ritornatasto and the form closes. The
' caller reads ritornatasto afterwards; Cancel closes the form without setting it.
Option Explicit On
Imports SharpDX
Public Class frmKeyPress
    ''' <summary>
    ''' Name of the captured input; it stays Nothing if the form is closed with Cancel before any
    ''' input is released.
    ''' </summary>
    Public ritornatasto As String
    ''' <summary>
    ''' First non-empty input seen. It starts as Nothing, which VB string comparison treats as equal
    ''' to "", so the release checks work before anything is stored.
    ''' </summary>
    Public tasto_precedente As String

    ''' <summary>
    ''' Adds the caller's title to the caption the designer set, separated by a space.
    ''' </summary>
    Public Sub New(ByVal titolo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call, 
        Text = Text + " " + titolo
    End Sub

    ''' <summary>
    ''' Joystick 1 and the keyboard are created here, before the timer reads them through Joy1Data
    ''' and TastieraData.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call mdx9_DI.creaJoy1(Me)
        Call mdx9_DI.creaTastiera(Me, False)
    End Sub

    ''' <summary>
    ''' Closes without touching ritornatasto, so the caller sees no captured input.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds the current input name in tasto from the joystick and then the keyboard. Both parts
    ''' share one tasto, so a joystick value carries into the keyboard checks unless a pressed key
    ''' overwrites it.
    ''' </summary>
    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        Dim js As SharpDX.DirectInput.JoystickState
        Dim kb As SharpDX.DirectInput.KeyboardState
        Dim tasto As String = ""

        '####################Lettura joystick
        Dim npov As Integer
        ' The whole joystick part, including its own release check, runs only while the joystick
        ' is active.
        If J1Attivo Then
            js = Joy1Data()
            ' The first fifteen buttons are joined in button order with " + ", so holding buttons
            ' 1 and 3 gives "JoyB1 + JoyB3".
            If js.Buttons(0) Then
                If tasto.Length > 0 Then tasto = tasto + " + JoyB1" Else tasto = tasto + "JoyB1"
            End If
            If js.Buttons(1) Then
                If tasto.Length > 0 Then tasto = tasto + " + JoyB2" Else tasto = tasto + "JoyB2"
            End If
            If js.Buttons(2) Then
                If tasto.Length > 0 Then tasto = tasto + " + JoyB3" Else tasto = tasto + "JoyB3"
            End If
            If js.Buttons(3) Then
                If tasto.Length > 0 Then tasto = tasto + " + JoyB4" Else tasto = tasto + "JoyB4"
            End If
            If js.Buttons(4) Then
                If tasto.Length > 0 Then tasto = tasto + " + JoyB5" Else tasto = tasto + "JoyB5"
            End If
            If js.Buttons(5) Then
                If tasto.Length > 0 Then tasto = tasto + " + JoyB6" Else tasto = tasto + "JoyB6"
            End If
            If js.Buttons(6) Then
                If tasto.Length > 0 Then tasto = tasto + " + JoyB7" Else tasto = tasto + "JoyB7"
            End If
            If js.Buttons(7) Then
                If tasto.Length > 0 Then tasto = tasto + " + JoyB8" Else tasto = tasto + "JoyB8"
            End If
            If js.Buttons(8) Then
                If tasto.Length > 0 Then tasto = tasto + " + JoyB9" Else tasto = tasto + "JoyB9"
            End If
            If js.Buttons(9) Then
                If tasto.Length > 0 Then tasto = tasto + " + JoyB10" Else tasto = tasto + "JoyB10"
            End If
            If js.Buttons(10) Then
                If tasto.Length > 0 Then tasto = tasto + " + JoyB11" Else tasto = tasto + "JoyB11"
            End If
            If js.Buttons(11) Then
                If tasto.Length > 0 Then tasto = tasto + " + JoyB12" Else tasto = tasto + "JoyB12"
            End If
            If js.Buttons(12) Then
                If tasto.Length > 0 Then tasto = tasto + " + JoyB13" Else tasto = tasto + "JoyB13"
            End If
            If js.Buttons(13) Then
                If tasto.Length > 0 Then tasto = tasto + " + JoyB14" Else tasto = tasto + "JoyB14"
            End If
            If js.Buttons(14) Then
                If tasto.Length > 0 Then tasto = tasto + " + JoyB15" Else tasto = tasto + "JoyB15"
            End If

            ' These are plain assignments, so any stick deflection replaces the button text
            ' instead of adding to it. X is tested first, so a diagonal reports only Right or
            ' Left. Readings from 28767 to 36767 inclusive count as centred on each axis.
            If js.X > 36767 Then
                tasto = "JoyRight"
            ElseIf js.X < 28767 Then
                tasto = "JoyLeft"
            ElseIf js.Y > 36767 Then
                tasto = "JoyDown"
            ElseIf js.Y < 28767 Then
                tasto = "JoyUp"
            End If

            ' Only the first point-of-view hat is read; -1 means it is centred.
            npov = js.PointOfViewControllers(0)

            If npov <> -1 Then
                ' The four tests run one after another and later ones overwrite earlier ones.
                ' Tracing them: 0 gives Up, 9000 Right, 18000 Down, 27000 Left. For diagonals,
                ' 4500 ends as Right, 13500 as Down, 22500 as Left and 31500 as Left.
                If npov > 27000 Or npov < 9000 Then
                    tasto = "JoyUp"
                End If
                If 0 < npov And npov < 18000 Then
                    tasto = "JoyRight"
                End If
                If 9000 < npov And npov < 27000 Then
                    tasto = "JoyDown"
                End If
                If 18000 < npov Then
                    tasto = "JoyLeft"
                End If
            End If

            If tasto = "" Then
                LabelPAD.Text = "KEY PRESSED: None"
            Else
                LabelPAD.Text = "KEY PRESSED: " + tasto
            End If
            ' Drops the state object; it is read again on the next tick.
            js = Nothing

            ' Release detection: input seen earlier and none now means the remembered name is
            ' returned. Only the first input is stored, so pressing A, then adding B and releasing
            ' both returns "A".
            If tasto = "" And (tasto_precedente <> "") Then
                ritornatasto = tasto_precedente
                Me.Close()
            ElseIf (tasto <> "") And (tasto_precedente = "") Then
                tasto_precedente = tasto
            End If
        End If
        '*******************************Tastiera
        kb = TastieraData()
        If kb.IsPressed(DirectInput.Key.A) Then tasto = "A"
        If kb.IsPressed(DirectInput.Key.B) Then tasto = "B"
        If kb.IsPressed(DirectInput.Key.C) Then tasto = "C"
        If kb.IsPressed(DirectInput.Key.D) Then tasto = "D"
        If kb.IsPressed(DirectInput.Key.E) Then tasto = "E"
        If kb.IsPressed(DirectInput.Key.F) Then tasto = "F"
        If kb.IsPressed(DirectInput.Key.G) Then tasto = "G"
        If kb.IsPressed(DirectInput.Key.H) Then tasto = "H"
        If kb.IsPressed(DirectInput.Key.I) Then tasto = "I"
        If kb.IsPressed(DirectInput.Key.J) Then tasto = "J"
        If kb.IsPressed(DirectInput.Key.K) Then tasto = "K"
        If kb.IsPressed(DirectInput.Key.L) Then tasto = "L"
        If kb.IsPressed(DirectInput.Key.M) Then tasto = "M"
        If kb.IsPressed(DirectInput.Key.N) Then tasto = "N"
        If kb.IsPressed(DirectInput.Key.O) Then tasto = "O"
        If kb.IsPressed(DirectInput.Key.P) Then tasto = "P"
        If kb.IsPressed(DirectInput.Key.Q) Then tasto = "Q"
        If kb.IsPressed(DirectInput.Key.R) Then tasto = "R"
        If kb.IsPressed(DirectInput.Key.S) Then tasto = "S"
        If kb.IsPressed(DirectInput.Key.T) Then tasto = "T"
        If kb.IsPressed(DirectInput.Key.U) Then tasto = "U"
        If kb.IsPressed(DirectInput.Key.V) Then tasto = "V"
        If kb.IsPressed(DirectInput.Key.W) Then tasto = "W"
        If kb.IsPressed(DirectInput.Key.X) Then tasto = "X"
        If kb.IsPressed(DirectInput.Key.Y) Then tasto = "Y"
        If kb.IsPressed(DirectInput.Key.Z) Then tasto = "Z"
        If kb.IsPressed(DirectInput.Key.D0) Then tasto = "0"
        If kb.IsPressed(DirectInput.Key.D1) Then tasto = "1"
        If kb.IsPressed(DirectInput.Key.D2) Then tasto = "2"
        If kb.IsPressed(DirectInput.Key.D3) Then tasto = "3"
        If kb.IsPressed(DirectInput.Key.D4) Then tasto = "4"
        If kb.IsPressed(DirectInput.Key.D5) Then tasto = "5"
        If kb.IsPressed(DirectInput.Key.D6) Then tasto = "6"
        If kb.IsPressed(DirectInput.Key.D7) Then tasto = "7"
        If kb.IsPressed(DirectInput.Key.D8) Then tasto = "8"
        If kb.IsPressed(DirectInput.Key.D9) Then tasto = "9"
        If kb.IsPressed(DirectInput.Key.LeftAlt) Then tasto = "LAlt"
        If kb.IsPressed(DirectInput.Key.LeftControl) Then tasto = "LCtrl"
        If kb.IsPressed(DirectInput.Key.RightControl) Then tasto = "RCtrl"
        If kb.IsPressed(DirectInput.Key.LeftWindowsKey) Then tasto = "LWin"
        If kb.IsPressed(DirectInput.Key.RightWindowsKey) Then tasto = "RWin"
        If kb.IsPressed(DirectInput.Key.LeftShift) Then tasto = "LShift"
        If kb.IsPressed(DirectInput.Key.RightShift) Then tasto = "RShift"
        If kb.IsPressed(DirectInput.Key.Tab) Then tasto = "Tab"
        If kb.IsPressed(DirectInput.Key.Space) Then tasto = "Space"
        If kb.IsPressed(DirectInput.Key.Back) Then tasto = "Backspace"
        If kb.IsPressed(DirectInput.Key.UpArrow) Then tasto = "Up"
        If kb.IsPressed(DirectInput.Key.DownArrow) Then tasto = "Down"
        If kb.IsPressed(DirectInput.Key.LeftArrow) Then tasto = "Left"
        If kb.IsPressed(DirectInput.Key.RightArrow) Then tasto = "Right"
        If kb.IsPressed(DirectInput.Key.Return) Then tasto = "Enter"
        If kb.IsPressed(DirectInput.Key.Pause) Then tasto = "Pause"
        If kb.IsPressed(DirectInput.Key.Escape) Then tasto = "Esc"
        If kb.IsPressed(DirectInput.Key.PageUp) Then tasto = "PageUp"
        If kb.IsPressed(DirectInput.Key.PageDown) Then tasto = "PageDown"
        If kb.IsPressed(DirectInput.Key.End) Then tasto = "End"
        If kb.IsPressed(DirectInput.Key.Home) Then tasto = "Home"
        If kb.IsPressed(DirectInput.Key.Insert) Then tasto = "Insert"
        If kb.IsPressed(DirectInput.Key.Delete) Then tasto = "Delete"
        If kb.IsPressed(DirectInput.Key.NumberPad0) Then tasto = "NumberPad0"
        If kb.IsPressed(DirectInput.Key.NumberPad1) Then tasto = "NumberPad1"
        If kb.IsPressed(DirectInput.Key.NumberPad2) Then tasto = "NumberPad2"
        If kb.IsPressed(DirectInput.Key.NumberPad3) Then tasto = "NumberPad3"
        If kb.IsPressed(DirectInput.Key.NumberPad4) Then tasto = "NumberPad4"
        If kb.IsPressed(DirectInput.Key.NumberPad5) Then tasto = "NumberPad5"
        If kb.IsPressed(DirectInput.Key.NumberPad6) Then tasto = "NumberPad6"
        If kb.IsPressed(DirectInput.Key.NumberPad7) Then tasto = "NumberPad7"
        If kb.IsPressed(DirectInput.Key.NumberPad8) Then tasto = "NumberPad8"
        If kb.IsPressed(DirectInput.Key.NumberPad9) Then tasto = "NumberPad9"
        If kb.IsPressed(DirectInput.Key.Multiply) Then tasto = "*"
        If kb.IsPressed(DirectInput.Key.Add) Then tasto = "+"
        If kb.IsPressed(DirectInput.Key.Subtract) Then tasto = "-"
        If kb.IsPressed(DirectInput.Key.Divide) Then tasto = "/"
        If kb.IsPressed(DirectInput.Key.F1) Then tasto = "F1"
        If kb.IsPressed(DirectInput.Key.F2) Then tasto = "F2"
        If kb.IsPressed(DirectInput.Key.F3) Then tasto = "F3"
        If kb.IsPressed(DirectInput.Key.F4) Then tasto = "F4"
        If kb.IsPressed(DirectInput.Key.F5) Then tasto = "F5"
        If kb.IsPressed(DirectInput.Key.F6) Then tasto = "F6"
        If kb.IsPressed(DirectInput.Key.F7) Then tasto = "F7"
        If kb.IsPressed(DirectInput.Key.F8) Then tasto = "F8"
        If kb.IsPressed(DirectInput.Key.F9) Then tasto = "F9"
        If kb.IsPressed(DirectInput.Key.F10) Then tasto = "F10"
        If kb.IsPressed(DirectInput.Key.F11) Then tasto = "F11"
        If kb.IsPressed(DirectInput.Key.F12) Then tasto = "F12"

        ' Overwrites the joystick label text, which now shows the joystick value unless a listed
        ' key is held.
        If tasto = "" Then
            LabelPAD.Text = "KEY PRESSED: None"
        Else
            LabelPAD.Text = "KEY PRESSED: " & tasto
        End If

        ' Same release rule as the joystick part, applied to the combined value.
        If (tasto = "") And (tasto_precedente <> "") Then
            ritornatasto = tasto_precedente
            Me.Close()
        ElseIf (tasto <> "") And (tasto_precedente = "") Then
            tasto_precedente = tasto
        End If

    End Sub
    
End Class
