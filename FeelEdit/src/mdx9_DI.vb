Imports SharpDX.DirectInput

''' <summary>
''' DirectInput devices of FeelEdit: the first game controller (joypad 1) and the keyboard.
''' </summary>
Module mdx9_DI

    Dim di As DirectInput
    Dim joy1 As Joystick
    Dim tastiera As Keyboard
    ''' <summary>
    ''' True when creaJoy1 found and acquired a game controller.
    ''' </summary>
    Public J1Attivo As Boolean

    ''' <summary>
    ''' Acquires the first attached game controller for form, in the background and shared.
    ''' </summary>
    Public Sub creaJoy1(ByVal form As Form)
        If di Is Nothing Then di = New DirectInput()
        J1Attivo = False
        For Each dispositivo As DeviceInstance In di.GetDevices(DeviceClass.GameControl, DeviceEnumerationFlags.AttachedOnly)
            joy1 = New Joystick(di, dispositivo.InstanceGuid)
            joy1.SetCooperativeLevel(form.Handle, CooperativeLevel.Background Or CooperativeLevel.NonExclusive)
            joy1.Acquire()
            J1Attivo = True
            Exit For
        Next
    End Sub

    ''' <summary>
    ''' Acquires the keyboard for form: exclusive while the form is in the foreground, or shared
    ''' in the background.
    ''' </summary>
    Public Sub creaTastiera(ByVal form As Form, ByVal esclusiva As Boolean)
        If di Is Nothing Then di = New DirectInput()
        tastiera = New Keyboard(di)
        If esclusiva Then
            tastiera.SetCooperativeLevel(form.Handle, CooperativeLevel.Foreground Or CooperativeLevel.Exclusive)
        Else
            tastiera.SetCooperativeLevel(form.Handle, CooperativeLevel.Background Or CooperativeLevel.NonExclusive)
        End If
        tastiera.Acquire()
    End Sub

    Public Function Joy1Data() As JoystickState
        joy1.Poll()
        Return joy1.GetCurrentState()
    End Function

    Public Function TastieraData() As KeyboardState
        Return tastiera.GetCurrentState()
    End Function

End Module
