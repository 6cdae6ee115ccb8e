Option Strict On
Option Explicit On


Namespace My.Resources

    '''<summary>
    '''  A strongly typed resource class for looking up localized strings.
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Practice2.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property ConfigString1() As String
            Get
                Return ResourceManager.GetString("ConfigString1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ConfigString3() As String
            Get
                Return ResourceManager.GetString("ConfigString3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ConfigString6() As String
            Get
                Return ResourceManager.GetString("ConfigString6", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LapDeleteString1() As String
            Get
                Return ResourceManager.GetString("LapDeleteString1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LapDeleteString2() As String
            Get
                Return ResourceManager.GetString("LapDeleteString2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TPString1() As String
            Get
                Return ResourceManager.GetString("TPString1", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
