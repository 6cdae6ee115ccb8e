Option Strict On
Option Explicit On

Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Public Enum eUnit
            Km = 0
            Mile = 1
        End Enum

        Public Enum eAddInfo
            AveLAP = 0
            BestLAP = 1
            Speed = 2
        End Enum

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Practice")> _
        Public Property TrackName() As String
            Get
                Return CType(Me("TrackName"), String)
            End Get
            Set(value As String)
                Me("TrackName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1000")> _
        Public Property TrackLength() As Double
            Get
                Return CType(Me("TrackLength"), Double)
            End Get
            Set(value As Double)
                Me("TrackLength") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property SpeedUnit() As Integer
            Get
                Return CType(Me("SpeedUnit"), Integer)
            End Get
            Set(value As Integer)
                Me("SpeedUnit") = value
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
         Global.System.Configuration.DefaultSettingValueAttribute("1366")> _
        Public Property FormWidth() As Integer
            Get
                Return CType(Me("FormWidth"), Integer)
            End Get
            Set(value As Integer)
                Me("FormWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("768")> _
        Public Property FormHight() As Integer
            Get
                Return CType(Me("FormHight"), Integer)
            End Get
            Set(value As Integer)
                Me("FormHight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property FormPosX() As Integer
            Get
                Return CType(Me("FormPosX"), Integer)
            End Get
            Set(value As Integer)
                Me("FormPosX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property FormPosY() As Integer
            Get
                Return CType(Me("FormPosY"), Integer)
            End Get
            Set(value As Integer)
                Me("FormPosY") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property MaxScreen() As Boolean
            Get
                Return CType(Me("MaxScreen"), Boolean)
            End Get
            Set(value As Boolean)
                Me("MaxScreen") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.TimingBoardHD.My.MySettings
            Get
                Return Global.TimingBoardHD.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
