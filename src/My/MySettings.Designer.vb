Option Strict On
Option Explicit On

Namespace My
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "14.0.0.0"), _
 Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
Partial Public NotInheritable Class MySettings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region

    Public Shared ReadOnly Property [Default]() As MySettings
        Get

#If _MyType = "WindowsForms" Then
                   If Not addedHandler Then
                        SyncLock addedHandlerLockObject
                            If Not addedHandler Then
                                AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                                addedHandler = True
                            End If
                        End SyncLock
                    End If
#End If
            Return defaultInstance
        End Get
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property HotKeyIs() As Boolean
        Get
            Return CType(Me("HotKeyIs"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("HotKeyIs") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property HotCtrl() As Boolean
        Get
            Return CType(Me("HotCtrl"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("HotCtrl") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property HotAlt() As Boolean
        Get
            Return CType(Me("HotAlt"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("HotAlt") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property HotShift() As Boolean
        Get
            Return CType(Me("HotShift"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("HotShift") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("C")> _
    Public Property HotKeyStr() As String
        Get
            Return CType(Me("HotKeyStr"), String)
        End Get
        Set(ByVal value As String)
            Me("HotKeyStr") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("True")> _
    Public Property StartUp() As Boolean
        Get
            Return CType(Me("StartUp"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("StartUp") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property BalloonE() As Boolean
        Get
            Return CType(Me("BalloonE"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("BalloonE") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property BalloonD() As Boolean
        Get
            Return CType(Me("BalloonD"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("BalloonD") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("True")> _
    Public Property KbOnTop() As Boolean
        Get
            Return CType(Me("KbOnTop"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("KbOnTop") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("True")> _
    Public Property KbTrans() As Boolean
        Get
            Return CType(Me("KbTrans"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("KbTrans") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("True")> _
    Public Property ShowPopup() As Boolean
        Get
            Return CType(Me("ShowPopup"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("ShowPopup") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property Nasalised() As Boolean
        Get
            Return CType(Me("Nasalised"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("Nasalised") = value
        End Set
    End Property
End Class
<Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
Friend Module MySettingsProperty
    Friend ReadOnly Property Settings() As Global.My.MySettings
        Get
            Return Global.My.MySettings.Default
        End Get
    End Property
End Module
End Namespace
