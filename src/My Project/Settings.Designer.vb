Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

#Region "My.Settings Auto-Save Functionality"
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End Region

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
        Public Property UserName() As String
            Get
                Return CType(Me("UserName"), String)
            End Get
            Set(value As String)
                Me("UserName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property NickName() As String
            Get
                Return CType(Me("NickName"), String)
            End Get
            Set(value As String)
                Me("NickName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ProfilePic() As String
            Get
                Return CType(Me("ProfilePic"), String)
            End Get
            Set(value As String)
                Me("ProfilePic") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property LastTransaction() As String
            Get
                Return CType(Me("LastTransaction"), String)
            End Get
            Set(value As String)
                Me("LastTransaction") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property GoalReason() As String
            Get
                Return CType(Me("GoalReason"), String)
            End Get
            Set(value As String)
                Me("GoalReason") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Password() As String
            Get
                Return CType(Me("Password"), String)
            End Get
            Set(value As String)
                Me("Password") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Default")> _
        Public Property Theme() As String
            Get
                Return CType(Me("Theme"), String)
            End Get
            Set(value As String)
                Me("Theme") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Not yet available")> _
        Public Property BackupDate() As String
            Get
                Return CType(Me("BackupDate"), String)
            End Get
            Set(value As String)
                Me("BackupDate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Not yet available")> _
        Public Property RestoreDate() As String
            Get
                Return CType(Me("RestoreDate"), String)
            End Get
            Set(value As String)
                Me("RestoreDate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Cash() As Decimal
            Get
                Return CType(Me("Cash"), Decimal)
            End Get
            Set(value As Decimal)
                Me("Cash") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property InitialCash() As Decimal
            Get
                Return CType(Me("InitialCash"), Decimal)
            End Get
            Set(value As Decimal)
                Me("InitialCash") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Goal() As Decimal
            Get
                Return CType(Me("Goal"), Decimal)
            End Get
            Set(value As Decimal)
                Me("Goal") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property InitialGoal() As Decimal
            Get
                Return CType(Me("InitialGoal"), Decimal)
            End Get
            Set(value As Decimal)
                Me("InitialGoal") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.Advanced_Savings_Management.My.MySettings
            Get
                Return Global.Advanced_Savings_Management.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
