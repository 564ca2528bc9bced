Option Strict On
Option Explicit On


Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

#Region "My.Settings 自動保存機能"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If
#End Region

        ''' <summary>
        ''' Mono's save writes each setting not assigned in this session as an empty value, which the
        ''' next start cannot read, so each setting is first given its own value.
        ''' </summary>
        Public Overrides Sub Save()
            For Each p As Global.System.Configuration.SettingsProperty In Me.Properties
                Me(p.Name) = Me(p.Name)
            Next
            MyBase.Save()
        End Sub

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
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Setting2() As Boolean
            Get
                Return CType(Me("Setting2"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Setting2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Setting3() As Boolean
            Get
                Return CType(Me("Setting3"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Setting3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Setting4() As Boolean
            Get
                Return CType(Me("Setting4"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Setting4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Setting5() As Boolean
            Get
                Return CType(Me("Setting5"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Setting5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("20")> _
        Public Property Setting6() As String
            Get
                Return CType(Me("Setting6"), String)
            End Get
            Set(ByVal value As String)
                Me("Setting6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property Setting7() As String
            Get
                Return CType(Me("Setting7"), String)
            End Get
            Set(ByVal value As String)
                Me("Setting7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("100")> _
        Public Property Setting8() As String
            Get
                Return CType(Me("Setting8"), String)
            End Get
            Set(ByVal value As String)
                Me("Setting8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("2000-01-01")> _
        Public Property Setting9() As Date
            Get
                Return CType(Me("Setting9"), Date)
            End Get
            Set(ByVal value As Date)
                Me("Setting9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Setting10() As Boolean
            Get
                Return CType(Me("Setting10"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Setting10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Setting11() As Boolean
            Get
                Return CType(Me("Setting11"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Setting11") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Setting12() As Boolean
            Get
                Return CType(Me("Setting12"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Setting12") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Setting13() As Boolean
            Get
                Return CType(Me("Setting13"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Setting13") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Setting14() As Boolean
            Get
                Return CType(Me("Setting14"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Setting14") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Setting15() As Integer
            Get
                Return CType(Me("Setting15"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Setting15") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Setting16() As Boolean
            Get
                Return CType(Me("Setting16"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Setting16") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Setting17() As Integer
            Get
                Return CType(Me("Setting17"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Setting17") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Setting18() As Boolean
            Get
                Return CType(Me("Setting18"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Setting18") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Setting19() As Integer
            Get
                Return CType(Me("Setting19"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Setting19") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("14")> _
        Public Property Setting20() As Integer
            Get
                Return CType(Me("Setting20"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Setting20") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Setting21() As Boolean
            Get
                Return CType(Me("Setting21"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Setting21") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property defvotetype() As Integer
            Get
                Return CType(Me("defvotetype"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("defvotetype") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://lisence-server.example/cgi/Lisence/exelisence.cgi")> _
        Public ReadOnly Property LisenceServerUrl() As String
            Get
                Return CType(Me("LisenceServerUrl"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:18089/numbers4/results")> _
        Public ReadOnly Property ResultsServerUrl() As String
            Get
                Return CType(Me("ResultsServerUrl"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.FENVEVO.My.MySettings
            Get
                Return Global.FENVEVO.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
