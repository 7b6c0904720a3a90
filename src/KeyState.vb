Module KeyState
    Public HotKeyText As String
    Public HotKeyCode As Integer
    Public HotKeyIs As Boolean
    Public HotAlt As Boolean
    Public HotCtrl As Boolean
    Public HotShift As Boolean
    Public HotKeyStr As String
    Public BalloonEnabled As Boolean
    Public BalloonDisplay As Boolean
    Public StartUp As Boolean
    Public KeyboardOnTop As Boolean
    Public KeyboardTransparent As Boolean
    Public Nasalised As Boolean

    ''' <summary>
    ''' GetAsyncKeyState reads the key at the moment of the call, not from this thread's message
    ''' queue. Its high bit means down and its low bit means pressed since an earlier query.
    ''' </summary>
    Private Declare Function GetAsyncKeyState Lib "user32" Alias "GetAsyncKeyState" (ByVal vKey As Integer) As Short
    Private Declare Function GetKeyState Lib "user32" Alias "GetKeyState" (ByVal nVirtKey As Integer) As Short

    Public Function IsCapsLockOn() As Boolean
        ' Low bit set when Caps Lock is toggled on
        Return (GetKeyState(Keys.CapsLock) And 1) <> 0
    End Function

    Public Function IsShiftDown() As Boolean
        ' ShiftKey is Shift on either side. Only the high bit counts as down here and in the checks
        ' below.
        Return (GetAsyncKeyState(Keys.ShiftKey) And &H8000) <> 0
    End Function

    Public Function IsLeftAltDown() As Boolean
        ' LMenu and RMenu are left and right Alt; Menu matches either.
        Return (GetAsyncKeyState(Keys.LMenu) And &H8000) <> 0
    End Function

    Public Function IsRightAltDown() As Boolean
        Return (GetAsyncKeyState(Keys.RMenu) And &H8000) <> 0
    End Function

    Public Function IsAltDown() As Boolean
        Return (GetAsyncKeyState(Keys.Menu) And &H8000) <> 0
    End Function

    Public Function IsCtrlDown() As Boolean
        ' ControlKey is Ctrl on either side.
        Return (GetAsyncKeyState(Keys.ControlKey) And &H8000) <> 0
    End Function

    ''' <summary>
    ''' The fields are copied from saved settings only here, so they stay as loaded until this runs
    ''' again.
    ''' </summary>
    Public Sub LoadHotkeySettings()
        HotKeyIs = My.Settings.HotKeyIs
        HotAlt = My.Settings.HotAlt
        HotCtrl = My.Settings.HotCtrl
        HotShift = My.Settings.HotShift
        HotKeyStr = My.Settings.HotKeyStr
        BalloonEnabled = My.Settings.BalloonE
        BalloonDisplay = My.Settings.BalloonD
        StartUp = My.Settings.StartUp
        KeyboardOnTop = My.Settings.KbOnTop
        KeyboardTransparent = My.Settings.KbTrans
        Nasalised = My.Settings.Nasalised
    End Sub
End Module
