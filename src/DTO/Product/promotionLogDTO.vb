' Records one promotion use: an Integer promotion id, an Integer customer id and the item text.
' Both ids default to 0, and all three values are supplied through the setters.
Namespace DTO.Product

Public Class promotionLogDTO

#Region "CONSTRUCTOR"
    Public Sub New()
    End Sub
    Sub New(ByVal ID As Integer)

    End Sub
#End Region

    Private t_promotionID As Integer
    Public Property t_promotionIDProperty() As Integer
        Get
            Return t_promotionID
        End Get
        Set(ByVal Value As Integer)
            t_promotionID = Value
        End Set
    End Property

    Private t_customerID As Integer
    Public Property t_customerIDProperty() As Integer
        Get
            Return t_customerID
        End Get
        Set(ByVal Value As Integer)
            t_customerID = Value
        End Set
    End Property

    ''' <summary>
    ''' Item kept as text, not as a product id, so it is not tied to any product record here.
    ''' </summary>
    Private t_item As String
    Public Property t_itemProperty() As String
        Get
            Return t_item
        End Get
        Set(ByVal Value As String)
            t_item = Value
        End Set
    End Property

End Class

End Namespace
