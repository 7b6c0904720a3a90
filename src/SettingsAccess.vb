''' <summary>
''' The saved user settings under a second name: the same object as My.Settings, so the settings
''' dialog and the about window's pin see each other's values.
''' </summary>
Module SettingsAccess
    Public Function GetSettings() As My.MySettings
        Return My.Settings
    End Function
End Module
