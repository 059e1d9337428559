Namespace DTO.Ingredients
''' <summary>
''' One product's sales in a report period with the ingredient and labour cost of what was sold.
''' </summary>
Public Class reportByProductDTO

    Private t_product As String
    Public Property t_productProperty() As String
        Get
            Return t_product
        End Get
        Set(ByVal Value As String)
            t_product = Value
        End Set
    End Property

    ''' <summary>
    ''' The quantity sold is a Double, so part quantities can be stored.
    ''' </summary>
    Private t_qty As Double
    Public Property t_qtyProperty() As Double
        Get
            Return t_qty
        End Get
        Set(ByVal Value As Double)
            t_qty = Value
        End Set
    End Property

    ''' <summary>
    ''' Sales and cost are stored as given, and this class does not derive one from the other. A
    ''' margin such as 120 less 45, giving 75, must be computed by the caller.
    ''' </summary>
    Private t_sales As Double
    Public Property t_salesProperty() As Double
        Get
            Return t_sales
        End Get
        Set(ByVal Value As Double)
            t_sales = Value
        End Set
    End Property

    ''' <summary>
    ''' This is a single cost field, so any split between ingredient and labour cost is not kept in
    ''' this class.
    ''' </summary>
    Private t_cost As Double
    Public Property t_costProperty() As Double
        Get
            Return t_cost
        End Get
        Set(ByVal Value As Double)
            t_cost = Value
        End Set
    End Property

End Class
End Namespace
