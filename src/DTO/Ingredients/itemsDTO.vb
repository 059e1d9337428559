Namespace DTO.Ingredients
''' <summary>
''' One product as an item of the chef's costing: the labour cost set for it and what its linked
''' ingredients cost. The item search grid shows these five columns and reads the product ID from
''' cell 0.
''' </summary>
Public Class itemsDTO

    Private t_productID As Integer
    Public Property t_productIDProperty() As Integer
        Get
            Return t_productID
        End Get
        Set(ByVal Value As Integer)
            t_productID = Value
        End Set
    End Property

    Private t_product As String
    Public Property t_productProperty() As String
        Get
            Return t_product
        End Get
        Set(ByVal Value As String)
            t_product = Value
        End Set
    End Property

    Private t_category As String
    Public Property t_categoryProperty() As String
        Get
            Return t_category
        End Get
        Set(ByVal Value As String)
            t_category = Value
        End Set
    End Property

    Private t_labour As Double
    Public Property t_labourProperty() As Double
        Get
            Return t_labour
        End Get
        Set(ByVal Value As Double)
            t_labour = Value
        End Set
    End Property

    Private t_ingredientCost As Double
    Public Property t_ingredientCostProperty() As Double
        Get
            Return t_ingredientCost
        End Get
        Set(ByVal Value As Double)
            t_ingredientCost = Value
        End Set
    End Property

End Class
End Namespace
