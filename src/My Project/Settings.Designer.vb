Option Strict On
Option Explicit On

Namespace My

    ' Generated from Settings.settings: the user-scoped settings that the form binds to.
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property TestSequenceFile() As String
            Get
                Return CType(Me("TestSequenceFile"), String)
            End Get
            Set(ByVal value As String)
                Me("TestSequenceFile") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ResultsFormatFile() As String
            Get
                Return CType(Me("ResultsFormatFile"), String)
            End Get
            Set(ByVal value As String)
                Me("ResultsFormatFile") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UserListFileName() As String
            Get
                Return CType(Me("UserListFileName"), String)
            End Get
            Set(ByVal value As String)
                Me("UserListFileName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property SysConfigFileName() As String
            Get
                Return CType(Me("SysConfigFileName"), String)
            End Get
            Set(ByVal value As String)
                Me("SysConfigFileName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property DisableToolTipsChecked() As Boolean
            Get
                Return CType(Me("DisableToolTipsChecked"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DisableToolTipsChecked") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("100")> _
        Public Property SysConfigRS232Delay() As Decimal
            Get
                Return CType(Me("SysConfigRS232Delay"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("SysConfigRS232Delay") = value
            End Set
        End Property

    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.JalneTix.My.MySettings
            Get
                Return Global.JalneTix.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
