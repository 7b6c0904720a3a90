''' <summary>
''' The start: loads the saved settings into KeyState, then lives in the notification area, whose
''' menu opens the three windows and ends the program.
''' </summary>
Module Program
    Friend TrayIcon As NotifyIcon

    Sub Main()
        KeyState.LoadHotkeySettings()
        Dim menu As New ContextMenuStrip()
        menu.Items.Add("Settings", Nothing, Sub() My.Forms.SettingsForm.Show())
        menu.Items.Add("Scan Codes", Nothing, Sub() My.Forms.ImageViewerForm.Show())
        menu.Items.Add("About", Nothing, Sub() My.Forms.FloatingToolbarForm.Show())
        menu.Items.Add("Exit", Nothing, Sub() Application.Exit())
        TrayIcon = New NotifyIcon With {.Icon = SystemIcons.Application, .ContextMenuStrip = menu, .Visible = True}
        Application.Run()
        TrayIcon.Dispose()
    End Sub
End Module
