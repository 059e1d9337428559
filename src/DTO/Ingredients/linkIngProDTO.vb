Namespace DTO.Ingredients
''' <summary>
''' One ingredient linked to a product, with how much of it one product uses.
''' </summary>
Public Class linkIngProDTO

    ''' <summary>
    ''' Key of the link itself, apart from productID and ingID. Nothing here stops one product from
    ''' holding the same ingredient in two rows.
    ''' </summary>
    Private ID As Integer
    Public Property IDProperty() As Integer
        Get
            Return ID
        End Get
        Set(ByVal Value As Integer)
            ID = Value
        End Set
    End Property

    Private productID As Integer
    Public Property productIDProperty() As Integer
        Get
            Return productID
        End Get
        Set(ByVal Value As Integer)
            productID = Value
        End Set
    End Property

    Private ingID As Integer
    Public Property ingIDProperty() As Integer
        Get
            Return ingID
        End Get
        Set(ByVal Value As Integer)
            ingID = Value
        End Set
    End Property

    ''' <summary>
    ''' Name and unit are carried on the link object, so changing them here changes no
    ''' ingredientsDTO instance.
    ''' </summary>
    Private t_name As String
    Public Property t_nameProperty() As String
        Get
            Return t_name
        End Get
        Set(ByVal Value As String)
            t_name = Value
        End Set
    End Property

    Private t_unit As String
    Public Property t_unitProperty() As String
        Get
            Return t_unit
        End Get
        Set(ByVal Value As String)
            t_unit = Value
        End Set
    End Property

    ''' <summary>
    ''' Usage per product is a Double. It has the same shape as ingredientUsuageDTO.t_usage, while
    ''' this class adds the link ID and the unit.
    ''' </summary>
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
