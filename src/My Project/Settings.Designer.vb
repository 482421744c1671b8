Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' The user's saved login details and the back end's address. User-scoped values are saved by
    ''' Save and read again on the next start.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property lastCmy() As String
            Get
                Return CType(Me("lastCmy"), String)
            End Get
            Set(ByVal value As String)
                Me("lastCmy") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property lastUser() As String
            Get
                Return CType(Me("lastUser"), String)
            End Get
            Set(ByVal value As String)
                Me("lastUser") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property lastUserPassword() As String
            Get
                Return CType(Me("lastUserPassword"), String)
            End Get
            Set(ByVal value As String)
                Me("lastUserPassword") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property lastCmyPassword() As String
            Get
                Return CType(Me("lastCmyPassword"), String)
            End Get
            Set(ByVal value As String)
                Me("lastCmyPassword") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property saveCmyPassword() As Boolean
            Get
                Return CType(Me("saveCmyPassword"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("saveCmyPassword") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property saveUserPassword() As Boolean
            Get
                Return CType(Me("saveUserPassword"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("saveUserPassword") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8085/Service1.asmx")> _
        Public ReadOnly Property TermGrps_wsSOLVARA_Service1() As String
            Get
                Return CType(Me("TermGrps_wsSOLVARA_Service1"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.TermGrps.My.MySettings
            Get
                Return Global.TermGrps.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
