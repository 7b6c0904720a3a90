''' <summary>
''' Tests the settings dialog against the stored settings and KeyState. SaveSettings stores a known
''' set of values and then reloads KeyState from it, so each test starts with the dialog's source
''' and KeyState in agreement. The dialog is then made and shown the way the start menu shows it.
''' The tests change controls directly and press Accept or Cancel, then reload the stored settings
''' to check what reached storage.
''' </summary>
Public Class SettingsFormTests
    ''' <summary>
    ''' With hotKeyIs True, this stores HotKeyIs, HotCtrl, HotAlt and BalloonD as True, and
    ''' HotShift, BalloonE and Nasalised as False. False stores the opposite, so every check box
    ''' differs between the two cases.
    ''' </summary>
    Private Shared Sub SaveSettings(hotKeyIs As Boolean, key As String)
        Dim settings = My.MySettings.Default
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
        ' These are the four controls that set the hot key. The tests expect them enabled exactly
        ' when the hot key check box is checked.
        Return {dialog.CtrlCheck.Enabled, dialog.ShiftCheck.Enabled, dialog.AltCheck.Enabled, dialog.KeyCombo.Enabled}
    End Function

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub DialogShowsTheSavedSettings(hotKeyIs As Boolean)
        SaveSettings(hotKeyIs, "F5")
        Using dialog = OpenDialog()
            ' The expected values follow SaveSettings' pattern, in the order hot key, Ctrl, Shift,
            ' Alt, balloon enabled, balloon display, nasalised.
            Assert.Equal({hotKeyIs, hotKeyIs, Not hotKeyIs, hotKeyIs, Not hotKeyIs, hotKeyIs, Not hotKeyIs},
                         {dialog.HotKeyIsCheck.Checked, dialog.CtrlCheck.Checked, dialog.ShiftCheck.Checked, dialog.AltCheck.Checked,
                          dialog.BalloonEnabledCheck.Checked, dialog.BalloonDisplayCheck.Checked, dialog.NasalisedCheck.Checked})
            Assert.Equal("F5", dialog.KeyCombo.SelectedItem)
            Assert.Equal({hotKeyIs, hotKeyIs, hotKeyIs, hotKeyIs}, Editable(dialog))
        End Using
    End Sub

    <Fact>
    Public Sub EnableHotkeyEnablesAndDisablesModifiersAndKey()
        SaveSettings(False, "F5")
        Using dialog = OpenDialog()
            dialog.HotKeyIsCheck.Checked = True
            Assert.Equal({True, True, True, True}, Editable(dialog))
            dialog.HotKeyIsCheck.Checked = False
            Assert.Equal({False, False, False, False}, Editable(dialog))
        End Using
    End Sub

    <Fact>
    Public Sub AcceptWritesTheEightValuesAndReloadsKeyState()
        SaveSettings(False, "F5")
        Using dialog = OpenDialog()
            dialog.HotKeyIsCheck.Checked = True
            dialog.CtrlCheck.Checked = True
            dialog.ShiftCheck.Checked = True
            dialog.AltCheck.Checked = True
            ' F9 differs from the saved F5, so the stored key can only match if it came from the
            ' dialog's choice.
            dialog.KeyCombo.SelectedItem = "F9"
            dialog.BalloonEnabledCheck.Checked = True
            dialog.BalloonDisplayCheck.Checked = True
            dialog.NasalisedCheck.Checked = True
            Assert.Equal("Accept", dialog.SaveButton.Text)
            dialog.SaveButton.PerformClick()
            Assert.True(dialog.IsDisposed)
        End Using

        Dim settings = My.MySettings.Default
        ' Reload rereads storage, so this checks what Accept saved. The KeyState checks below show
        ' that Accept also reloaded KeyState.
        settings.Reload()
        Assert.Equal({True, True, True, True, True, True, True},
                     {settings.HotKeyIs, settings.HotCtrl, settings.HotShift, settings.HotAlt, settings.BalloonE, settings.BalloonD, settings.Nasalised})
        Assert.Equal("F9", settings.HotKeyStr)
        Assert.Equal({True, True, True, True, True, True, True},
                     {KeyState.HotKeyIs, KeyState.HotCtrl, KeyState.HotShift, KeyState.HotAlt, KeyState.BalloonEnabled, KeyState.BalloonDisplay, KeyState.Nasalised})
        Assert.Equal("F9", KeyState.HotKeyStr)
    End Sub

    <Fact>
    Public Sub AcceptWithNoKeyChosenSavesTheOtherValues()
        ' C is saved as the key, yet the key list selects nothing for it, so Accept runs with no
        ' key chosen.
        SaveSettings(False, "C")
        Using dialog = OpenDialog()
            Assert.Null(dialog.KeyCombo.SelectedItem)
            dialog.NasalisedCheck.Checked = False
            dialog.SaveButton.PerformClick()
        End Using

        My.MySettings.Default.Reload()
        Assert.False(My.MySettings.Default.Nasalised)
        Assert.False(KeyState.Nasalised)
    End Sub

    <Fact>
    Public Sub CancelClosesAndWritesNothing()
        SaveSettings(False, "F5")
        Using dialog = OpenDialog()
            dialog.HotKeyIsCheck.Checked = True
            dialog.NasalisedCheck.Checked = False
            Assert.Equal("Cancel", dialog.DismissButton.Text)
            dialog.DismissButton.PerformClick()
            Assert.True(dialog.IsDisposed)
        End Using

        My.MySettings.Default.Reload()
        Assert.False(My.MySettings.Default.HotKeyIs)
        ' Cancel leaves storage as SaveSettings put it: HotKeyIs False and Nasalised True, the
        ' opposite of both edits.
        Assert.True(My.MySettings.Default.Nasalised)
    End Sub
End Class
