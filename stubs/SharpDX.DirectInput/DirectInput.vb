' Stand-in for SharpDX.DirectInput, the DirectInput device layer that FeelEdit reads the keyboard and
' joypad with (the real package is not served). It holds only the members that mdx9_DI and
' frmKeyPress call. The keyboard is the X display's keyboard, read with XQueryKeymap from libX11.
' No joystick driver exists here: the list of game controllers is empty unless a test attaches a
' joystick state with DirectInput.AttachJoystick.

Imports System.Runtime.InteropServices

Public Enum DeviceClass
    All = 0
    Keyboard = 3
    GameControl = 4
End Enum

Public Enum DeviceEnumerationFlags
    AllDevices = 0
    AttachedOnly = 1
End Enum

<Flags()> Public Enum CooperativeLevel
    Exclusive = 1
    NonExclusive = 2
    Foreground = 4
    Background = 8
End Enum

''' <summary>
''' Keys by their Linux input code, which is the X keycode less 8.
''' </summary>
Public Enum Key
    Escape = 1
    D1 = 2
    D2 = 3
    D3 = 4
    D4 = 5
    D5 = 6
    D6 = 7
    D7 = 8
    D8 = 9
    D9 = 10
    D0 = 11
    Back = 14
    Tab = 15
    Q = 16
    W = 17
    E = 18
    R = 19
    T = 20
    Y = 21
    U = 22
    I = 23
    O = 24
    P = 25
    [Return] = 28
    LeftControl = 29
    A = 30
    S = 31
    D = 32
    F = 33
    G = 34
    H = 35
    J = 36
    K = 37
    L = 38
    LeftShift = 42
    Z = 44
    X = 45
    C = 46
    V = 47
    B = 48
    N = 49
    M = 50
    RightShift = 54
    Multiply = 55
    LeftAlt = 56
    Space = 57
    F1 = 59
    F2 = 60
    F3 = 61
    F4 = 62
    F5 = 63
    F6 = 64
    F7 = 65
    F8 = 66
    F9 = 67
    F10 = 68
    NumberPad7 = 71
    NumberPad8 = 72
    NumberPad9 = 73
    Subtract = 74
    NumberPad4 = 75
    NumberPad5 = 76
    NumberPad6 = 77
    Add = 78
    NumberPad1 = 79
    NumberPad2 = 80
    NumberPad3 = 81
    NumberPad0 = 82
    F11 = 87
    F12 = 88
    RightControl = 97
    Divide = 98
    Home = 102
    UpArrow = 103
    PageUp = 104
    LeftArrow = 105
    RightArrow = 106
    [End] = 107
    DownArrow = 108
    PageDown = 109
    Insert = 110
    Delete = 111
    Pause = 119
    LeftWindowsKey = 125
    RightWindowsKey = 126
End Enum

Public Class DeviceInstance
    Public Property InstanceGuid As Guid
End Class

Public Class DirectInput

    Shared ReadOnly joysticks As New Dictionary(Of Guid, JoystickState)

    ''' <summary>
    ''' Plugs in a game controller whose current state is stato; a test changes stato to move it.
    ''' </summary>
    Public Shared Function AttachJoystick(ByVal stato As JoystickState) As Guid
        Dim id As Guid = Guid.NewGuid()
        joysticks.Add(id, stato)
        Return id
    End Function

    Public Shared Sub DetachJoysticks()
        joysticks.Clear()
    End Sub

    Friend Shared Function StatoJoystick(ByVal id As Guid) As JoystickState
        Return joysticks(id)
    End Function

    Public Function GetDevices(ByVal classe As DeviceClass, ByVal flags As DeviceEnumerationFlags) As IList(Of DeviceInstance)
        Dim dispositivi As New List(Of DeviceInstance)
        If classe = DeviceClass.GameControl OrElse classe = DeviceClass.All Then
            For Each id As Guid In joysticks.Keys
                dispositivi.Add(New DeviceInstance With {.InstanceGuid = id})
            Next
        End If
        Return dispositivi
    End Function

End Class

Public MustInherit Class Device

    Protected acquisito As Boolean

    ''' <summary>
    ''' The X keyboard state and the attached joysticks are shared by every window, so the level is
    ''' accepted and changes nothing.
    ''' </summary>
    Public Sub SetCooperativeLevel(ByVal finestra As IntPtr, ByVal livello As CooperativeLevel)
    End Sub

    Public Sub Acquire()
        acquisito = True
    End Sub

    Public Sub Poll()
        If Not acquisito Then Throw New InvalidOperationException("Device not acquired")
    End Sub

End Class

Public Class Joystick
    Inherits Device

    ReadOnly id As Guid

    Public Sub New(ByVal di As DirectInput, ByVal instanceGuid As Guid)
        id = instanceGuid
    End Sub

    Public Function GetCurrentState() As JoystickState
        Poll()
        Return DirectInput.StatoJoystick(id)
    End Function

End Class

''' <summary>
''' A joystick at rest: axes centred on 32767 in the range 0 to 65535, no button held, hats
''' centred (-1). Hats read hundredths of a degree clockwise from up.
''' </summary>
Public Class JoystickState
    Public X As Integer = 32767
    Public Y As Integer = 32767
    Public ReadOnly Buttons(127) As Boolean
    Public ReadOnly PointOfViewControllers() As Integer = {-1, -1, -1, -1}
End Class

Public Class Keyboard
    Inherits Device

    Shared display As IntPtr

    <DllImport("libX11")> Private Shared Function XOpenDisplay(ByVal nome As IntPtr) As IntPtr
    End Function

    <DllImport("libX11")> Private Shared Function XQueryKeymap(ByVal display As IntPtr, ByVal tasti As Byte()) As Integer
    End Function

    Public Sub New(ByVal di As DirectInput)
        If display = IntPtr.Zero Then display = XOpenDisplay(IntPtr.Zero)
    End Sub

    ''' <summary>
    ''' Reads which keys are down on the X display; with no display no key is down.
    ''' </summary>
    Public Function GetCurrentState() As KeyboardState
        Poll()
        Dim tasti(31) As Byte
        If display <> IntPtr.Zero Then XQueryKeymap(display, tasti)
        Return New KeyboardState(tasti)
    End Function

End Class

Public Class KeyboardState

    ReadOnly tasti() As Byte

    Friend Sub New(ByVal mappa() As Byte)
        tasti = mappa
    End Sub

    ''' <summary>
    ''' Bit n of the X key map is keycode n, and the keycode is the input code plus 8.
    ''' </summary>
    Public Function IsPressed(ByVal tasto As Key) As Boolean
        Dim codice As Integer = tasto + 8
        Return (tasti(codice \ 8) And (1 << (codice Mod 8))) <> 0
    End Function

End Class
