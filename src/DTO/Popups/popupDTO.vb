' Holds one popup entry: an Integer id, a name, an extra value in two forms, and Integer t_loop
' and t_color values. Each sits behind a read-write property with no logic.
Namespace DTO.Popups

Public Class popupDTO

#Region "CONSTRUCTOR"
    Public Sub New()
    End Sub
    Sub New(ByVal ID As Integer)

    End Sub
#End Region

    Private ID As Integer
    Public Property IDProperty() As Integer
        Get
            Return ID
        End Get
        Set(ByVal Value As Integer)
            ID = Value
        End Set
    End Property

    Private t_name As String
    Public Property t_nameProperty() As String
        Get
            Return t_name
        End Get
        Set(ByVal Value As String)
            t_name = Value
        End Set
    End Property

    ''' <summary>
    ''' t_extra (Double) and t_extraString are independent. Setting 2.5 in one leaves the other
    ''' unchanged, so callers that read both must set both.
    ''' </summary>
    Private t_extra As Double
    Public Property t_extraProperty() As Double
        Get
            Return t_extra
        End Get
        Set(ByVal Value As Double)
            t_extra = Value
        End Set
    End Property

    Private t_extraString As String
    Public Property t_extraStringProperty() As String
        Get
            Return t_extraString
        End Get
        Set(ByVal Value As String)
            t_extraString = Value
        End Set
    End Property

    Private t_loop As Integer
    Public Property t_loopProperty() As Integer
        Get
            Return t_loop
        End Get
        Set(ByVal Value As Integer)
            t_loop = Value
        End Set
    End Property

    ''' <summary>
    ''' Integer, so a colour is stored as a number rather than a name.
    ''' </summary>
    Private t_color As Integer
    Public Property t_colorProperty() As Integer
        Get
            Return t_color
        End Get
        Set(ByVal Value As Integer)
            t_color = Value
        End Set
    End Property

End Class

End Namespace
