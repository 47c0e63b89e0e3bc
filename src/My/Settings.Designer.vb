Namespace My

    ''' <summary>
    ''' User-scoped settings of Settings.settings. The Default instance saves them when the
    ''' application shuts down while My.Application.SaveMySettingsOnExit is true.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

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

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProgPath1() As String
            Get
                Return CType(Me("ProgPath1"), String)
            End Get
            Set(ByVal value As String)
                Me("ProgPath1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProgPath2() As String
            Get
                Return CType(Me("ProgPath2"), String)
            End Get
            Set(ByVal value As String)
                Me("ProgPath2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProgPath3() As String
            Get
                Return CType(Me("ProgPath3"), String)
            End Get
            Set(ByVal value As String)
                Me("ProgPath3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProgPath4() As String
            Get
                Return CType(Me("ProgPath4"), String)
            End Get
            Set(ByVal value As String)
                Me("ProgPath4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProgPath5() As String
            Get
                Return CType(Me("ProgPath5"), String)
            End Get
            Set(ByVal value As String)
                Me("ProgPath5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Title1() As String
            Get
                Return CType(Me("Title1"), String)
            End Get
            Set(ByVal value As String)
                Me("Title1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Title2() As String
            Get
                Return CType(Me("Title2"), String)
            End Get
            Set(ByVal value As String)
                Me("Title2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Title3() As String
            Get
                Return CType(Me("Title3"), String)
            End Get
            Set(ByVal value As String)
                Me("Title3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Title4() As String
            Get
                Return CType(Me("Title4"), String)
            End Get
            Set(ByVal value As String)
                Me("Title4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Title5() As String
            Get
                Return CType(Me("Title5"), String)
            End Get
            Set(ByVal value As String)
                Me("Title5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Checked")> _
        Public Property Startup() As Global.System.Windows.Forms.CheckState
            Get
                Return CType(Me("Startup"), Global.System.Windows.Forms.CheckState)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.CheckState)
                Me("Startup") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Checked")> _
        Public Property AppStart() As Global.System.Windows.Forms.CheckState
            Get
                Return CType(Me("AppStart"), Global.System.Windows.Forms.CheckState)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.CheckState)
                Me("AppStart") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.MorningCoffee.My.MySettings
            Get
                Return Global.MorningCoffee.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
