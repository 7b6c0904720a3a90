''' <summary>
''' Shows the current hotkey, balloon and nasalised options held by KeyState, lets the user edit
''' them, and on save writes them to My.Settings, persists them and has KeyState reload its hotkey
''' settings. The modifier checkboxes and key combo are enabled only while HotKeyIsCheck is ticked,
''' both when the form loads and whenever that box is toggled. Both buttons end by disposing the
''' form, so closing through DismissButton discards any edits.
''' </summary>
Public NotInheritable Class SettingsForm

    Private Sub CtrlCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtrlCheck.CheckedChanged

    End Sub

    Private Sub SettingsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        load_settings()
    End Sub

    Private Sub DismissButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DismissButton.Click
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Every control is copied into My.Settings before Save and the KeyState reload, so the reload
    ''' runs only after the new values are stored.
    ''' </summary>
    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        My.Settings.HotKeyIs = HotKeyIsCheck.Checked
        My.Settings.HotCtrl = CtrlCheck.Checked
        My.Settings.HotShift = ShiftCheck.Checked
        My.Settings.HotAlt = AltCheck.Checked
        My.Settings.HotKeyStr = CStr(KeyCombo.SelectedItem)
        My.Settings.BalloonE = BalloonEnabledCheck.Checked
        My.Settings.BalloonD = BalloonDisplayCheck.Checked
        My.Settings.Nasalised = NasalisedCheck.Checked
        My.Settings.Save()
        KeyState.LoadHotkeySettings()
        MyBase.Dispose()
    End Sub

    Private Sub load_settings()
        ' The form reads KeyState here, not My.Settings. Setting HotKeyIsCheck.Checked below
        ' raises CheckedChanged only when the value changes, so this block sets the enabled state
        ' even when the value stays the same.
        If KeyState.HotKeyIs = True Then
            CtrlCheck.Enabled = True
            ShiftCheck.Enabled = True
            AltCheck.Enabled = True
            KeyCombo.Enabled = True
        Else
            CtrlCheck.Enabled = False
            ShiftCheck.Enabled = False
            AltCheck.Enabled = False
            KeyCombo.Enabled = False
        End If
        HotKeyIsCheck.Checked = KeyState.HotKeyIs
        CtrlCheck.Checked = KeyState.HotCtrl
        ShiftCheck.Checked = KeyState.HotShift
        AltCheck.Checked = KeyState.HotAlt
        KeyCombo.SelectedItem = KeyState.HotKeyStr
        BalloonEnabledCheck.Checked = KeyState.BalloonEnabled
        BalloonDisplayCheck.Checked = KeyState.BalloonDisplay
        NasalisedCheck.Checked = KeyState.Nasalised
        Console.WriteLine(KeyState.HotKeyIs)
    End Sub

    Private Sub HotKeyIsCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HotKeyIsCheck.CheckedChanged
        ' Keeps the modifier and key controls usable only while the hotkey is switched on.
        If HotKeyIsCheck.Checked = True Then
            CtrlCheck.Enabled = True
            ShiftCheck.Enabled = True
            AltCheck.Enabled = True
            KeyCombo.Enabled = True
        Else
            CtrlCheck.Enabled = False
            ShiftCheck.Enabled = False
            AltCheck.Enabled = False
            KeyCombo.Enabled = False
        End If
    End Sub
End Class
