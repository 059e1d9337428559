Namespace DTO.Ingredients
''' <summary>
''' One use of an ingredient by an order line, written to the ingredient log when the order is
''' saved.
''' </summary>
Public Class ingredientLogDTO

    Private ingID As Integer
    Public Property ingIDProperty() As Integer
        Get
            Return ingID
        End Get
        Set(ByVal Value As Integer)
            ingID = Value
        End Set
    End Property

    Private t_orderID As Integer
    Public Property t_orderIDProperty() As Integer
        Get
            Return t_orderID
        End Get
        Set(ByVal Value As Integer)
            t_orderID = Value
        End Set
    End Property

    Private t_productID As Integer
    Public Property t_productIDProperty() As Integer
        Get
            Return t_productID
        End Get
        Set(ByVal Value As Integer)
            t_productID = Value
        End Set
    End Property

    Private t_usage As Double
    Public Property t_usageProperty() As Double
        Get
            Return t_usage
        End Get
        Set(ByVal Value As Double)
            t_usage = Value
        End Set
    End Property

End Class
End Namespace
