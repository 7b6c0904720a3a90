''' <summary>
''' Runs the real start. Main blocks in Application.Run, so a 50 ms timer, ticking inside that loop,
''' clicks the first three tray menu items and records which forms are open. It then clicks Exit,
''' which ends the loop and lets Main return so the checks can run.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartLoadsSavedSettingsAndItsMenuOpensEachWindowThenExits()
        My.MySettings.Default.HotKeyIs = True
        My.MySettings.Default.HotKeyStr = "F7"
        My.MySettings.Default.Save()
        ' KeyState is cleared first, so only Main's load of the saved settings can make it match
        ' F7.
        KeyState.HotKeyIs = False
        KeyState.HotKeyStr = Nothing
        Dim opened As New List(Of Type)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                Dim items = Program.TrayIcon.ContextMenuStrip.Items
                For i = 0 To 2
                    items(i).PerformClick()
                Next
                For Each form As Form In Application.OpenForms
                    opened.Add(form.GetType())
                Next
                items(3).PerformClick()
            End Sub
        timer.Start()

        Program.Main()

        Assert.True(KeyState.HotKeyIs)
        Assert.Equal("F7", KeyState.HotKeyStr)
        Assert.Equal({GetType(SettingsForm), GetType(ImageViewerForm), GetType(FloatingToolbarForm)}, opened)
        Assert.Empty(Application.OpenForms)
    End Sub
End Class
