Option Strict On
Option Explicit On

Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property trackName() As String
            Get
                Return CType(Me("trackName"), String)
            End Get
            Set(value As String)
                Me("trackName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property decoderIPAdd() As String
            Get
                Return CType(Me("decoderIPAdd"), String)
            End Get
            Set(value As String)
                Me("decoderIPAdd") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property configPasswd() As String
            Get
                Return CType(Me("configPasswd"), String)
            End Get
            Set(value As String)
                Me("configPasswd") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property lapMin() As Integer
            Get
                Return CType(Me("lapMin"), Integer)
            End Get
            Set(value As Integer)
                Me("lapMin") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("300")> _
        Public Property lapMax() As Integer
            Get
                Return CType(Me("lapMax"), Integer)
            End Get
            Set(value As Integer)
                Me("lapMax") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property displayData() As Integer
            Get
                Return CType(Me("displayData"), Integer)
            End Get
            Set(value As Integer)
                Me("displayData") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property timeReadLang() As Integer
            Get
                Return CType(Me("timeReadLang"), Integer)
            End Get
            Set(value As Integer)
                Me("timeReadLang") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property comPortID() As Integer
            Get
                Return CType(Me("comPortID"), Integer)
            End Get
            Set(value As Integer)
                Me("comPortID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property AddInfo() As Integer
            Get
                Return CType(Me("AddInfo"), Integer)
            End Get
            Set(value As Integer)
                Me("AddInfo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property autoDeleteMonth() As Integer
            Get
                Return CType(Me("autoDeleteMonth"), Integer)
            End Get
            Set(value As Integer)
                Me("autoDeleteMonth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property lapMail() As Boolean
            Get
                Return CType(Me("lapMail"), Boolean)
            End Get
            Set(value As Boolean)
                Me("lapMail") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property timeRead() As Boolean
            Get
                Return CType(Me("timeRead"), Boolean)
            End Get
            Set(value As Boolean)
                Me("timeRead") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property expectedTime3() As Boolean
            Get
                Return CType(Me("expectedTime3"), Boolean)
            End Get
            Set(value As Boolean)
                Me("expectedTime3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property expectedTime5() As Boolean
            Get
                Return CType(Me("expectedTime5"), Boolean)
            End Get
            Set(value As Boolean)
                Me("expectedTime5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property expectedTime8() As Boolean
            Get
                Return CType(Me("expectedTime8"), Boolean)
            End Get
            Set(value As Boolean)
                Me("expectedTime8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property expectedTime10() As Boolean
            Get
                Return CType(Me("expectedTime10"), Boolean)
            End Get
            Set(value As Boolean)
                Me("expectedTime10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property lapMailClassResult() As Boolean
            Get
                Return CType(Me("lapMailClassResult"), Boolean)
            End Get
            Set(value As Boolean)
                Me("lapMailClassResult") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property enableLapD() As Boolean
            Get
                Return CType(Me("enableLapD"), Boolean)
            End Get
            Set(value As Boolean)
                Me("enableLapD") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property rc2Mode() As Boolean
            Get
                Return CType(Me("rc2Mode"), Boolean)
            End Get
            Set(value As Boolean)
                Me("rc2Mode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property iLapMode() As Boolean
            Get
                Return CType(Me("iLapMode"), Boolean)
            End Get
            Set(value As Boolean)
                Me("iLapMode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property secretMode() As Boolean
            Get
                Return CType(Me("secretMode"), Boolean)
            End Get
            Set(value As Boolean)
                Me("secretMode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property shutdownPasswd() As Boolean
            Get
                Return CType(Me("shutdownPasswd"), Boolean)
            End Get
            Set(value As Boolean)
                Me("shutdownPasswd") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property registNamePasswd() As Boolean
            Get
                Return CType(Me("registNamePasswd"), Boolean)
            End Get
            Set(value As Boolean)
                Me("registNamePasswd") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Practice2.My.MySettings
            Get
                Return Global.Practice2.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
