Namespace My

    'The settings of Settings.settings, all user-scoped, with their defaults.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        'Saves the settings when the application framework shuts down and SaveMySettingsOnExit is set.
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property tanggal() As String
            Get
                Return CType(Me("tanggal"), String)
            End Get
            Set(ByVal value As String)
                Me("tanggal") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property regedit() As Boolean
            Get
                Return CType(Me("regedit"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("regedit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property taskmanager() As Boolean
            Get
                Return CType(Me("taskmanager"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("taskmanager") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property cmd() As Boolean
            Get
                Return CType(Me("cmd"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("cmd") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property folderoption() As Boolean
            Get
                Return CType(Me("folderoption"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("folderoption") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property displayprop() As Boolean
            Get
                Return CType(Me("displayprop"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("displayprop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property controlpanel() As Boolean
            Get
                Return CType(Me("controlpanel"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("controlpanel") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property logoff() As Boolean
            Get
                Return CType(Me("logoff"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("logoff") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property shutdown() As Boolean
            Get
                Return CType(Me("shutdown"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("shutdown") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property run() As Boolean
            Get
                Return CType(Me("run"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("run") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property recentdoc() As Boolean
            Get
                Return CType(Me("recentdoc"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("recentdoc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property desktopitem() As Boolean
            Get
                Return CType(Me("desktopitem"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("desktopitem") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property winkey() As Boolean
            Get
                Return CType(Me("winkey"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("winkey") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property find() As Boolean
            Get
                Return CType(Me("find"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("find") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property hidden() As Boolean
            Get
                Return CType(Me("hidden"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("hidden") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property fileext() As Boolean
            Get
                Return CType(Me("fileext"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("fileext") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property helpandsup() As Boolean
            Get
                Return CType(Me("helpandsup"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("helpandsup") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property taskbarsetting() As Boolean
            Get
                Return CType(Me("taskbarsetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("taskbarsetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property explorerconmenu() As Boolean
            Get
                Return CType(Me("explorerconmenu"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("explorerconmenu") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property taskbarconmenu() As Boolean
            Get
                Return CType(Me("taskbarconmenu"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("taskbarconmenu") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property settinganbyk() As Boolean
            Get
                Return CType(Me("settinganbyk"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("settinganbyk") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property trayitem() As Boolean
            Get
                Return CType(Me("trayitem"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("trayitem") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property startup() As Boolean
            Get
                Return CType(Me("startup"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("startup") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property autoheal() As Boolean
            Get
                Return CType(Me("autoheal"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("autoheal") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.LanvaDor.My.MySettings
            Get
                Return Global.LanvaDor.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
