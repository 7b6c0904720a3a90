''' <summary>
''' Checks KeyState's modifier and Caps Lock readers against real key events sent by the xdotool
''' program to the X display. Xdotool waits for each run to end, and each run ends with a 0.1 second
''' sleep after the keys. WhileHeld presses a key and reads all five modifiers in the order Shift,
''' Ctrl, Alt, left Alt, right Alt. It releases the key in Finally, so a failing read never leaves
''' the key held.
''' </summary>
Public Class KeyStateTests
    Private Shared Sub Xdotool(args As String)
        Using run = Process.Start("xdotool", args & " sleep 0.1")
            run.WaitForExit()
        End Using
    End Sub

    Private Shared Function Modifiers() As Boolean()
        Return {KeyState.IsShiftDown(), KeyState.IsCtrlDown(), KeyState.IsAltDown(), KeyState.IsLeftAltDown(), KeyState.IsRightAltDown()}
    End Function

    Private Shared Function WhileHeld(key As String) As Boolean()
        Xdotool("keydown " & key)
        Try
            Return Modifiers()
        Finally
            Xdotool("keyup " & key)
        End Try
    End Function

    ''' <summary>
    ''' Right Alt goes by its keycode on Xvfb's keymap: xdotool presses left Alt too when given the Alt_R keysym.
    ''' </summary>
    <Fact>
    Public Sub EachModifierReadsDownOnlyWhileHeld()
        Assert.Equal({False, False, False, False, False}, Modifiers())
        Assert.Equal({True, False, False, False, False}, WhileHeld("Shift_L"))
        Assert.Equal({False, True, False, False, False}, WhileHeld("Control_L"))
        Assert.Equal({False, False, True, True, False}, WhileHeld("Alt_L"))
        Assert.Equal({False, False, True, False, True}, WhileHeld("108"))
        Assert.Equal({False, False, False, False, False}, Modifiers())
        ' A single key command presses and releases each key in turn, so afterwards none of them
        ' reads down.
        Xdotool("key Shift_L Control_L Alt_L 108")
        Assert.Equal({False, False, False, False, False}, Modifiers())
    End Sub

    <Fact>
    Public Sub CapsLockReadsOnWhileToggledOn()
        Dim before = KeyState.IsCapsLockOn()
        Xdotool("key Caps_Lock")
        Assert.NotEqual(before, KeyState.IsCapsLockOn())
        Xdotool("key Caps_Lock")
        Assert.Equal(before, KeyState.IsCapsLockOn())
    End Sub
End Class
