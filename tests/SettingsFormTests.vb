Public Class SettingsFormTests
    Private Shared Sub SaveSettings(hotKeyIs As Boolean, key As String)
        Dim settings = SettingsAccess.GetSettings()
        settings.HotKeyIs = hotKeyIs
        settings.HotCtrl = hotKeyIs
        settings.HotShift = Not hotKeyIs
        settings.HotAlt = hotKeyIs
        settings.HotKeyStr = key
        settings.BalloonE = Not hotKeyIs
        settings.BalloonD = hotKeyIs
        settings.Nasalised = Not hotKeyIs
        settings.Save()
        KeyState.LoadHotkeySettings()
    End Sub

    ''' <summary>The dialog as the start's menu opens it.</summary>
    Private Shared Function OpenDialog() As SettingsForm
        Dim dialog As New SettingsForm()
        dialog.Show()
        Return dialog
    End Function

    Private Shared Function Editable(dialog As SettingsForm) As Boolean()
        Return {dialog.CtrlCheck.Enabled, dialog.ShiftCheck.Enabled, dialog.AltCheck.Enabled, dialog.KeyCombo.Enabled}
    End Function

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub DialogShowsTheSavedSettings(hotKeyIs As Boolean)
        SaveSettings(hotKeyIs, "F5")
        Using dialog = OpenDialog()
            Assert.Equal({hotKeyIs, hotKeyIs, Not hotKeyIs, hotKeyIs, Not hotKeyIs, hotKeyIs, Not hotKeyIs},
                         {dialog.HotKeyIsCheck.Checked, dialog.CtrlCheck.Checked, dialog.ShiftCheck.Checked, dialog.AltCheck.Checked,
                          dialog.BalloonEnabledCheck.Checked, dialog.BalloonDisplayCheck.Checked, dialog.NasalisedCheck.Checked})
            Assert.Equal("F5", dialog.KeyCombo.SelectedItem)
            Assert.Equal({hotKeyIs, hotKeyIs, hotKeyIs, hotKeyIs}, Editable(dialog))
        End Using
    End Sub
End Class
