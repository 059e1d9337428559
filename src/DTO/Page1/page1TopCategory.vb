Namespace DTO.Page1
''' <summary>
''' One category of the dashboard's top categories: name, sales and quantity sold (the columns of its grid).
''' </summary>
Public Class page1TopCategory

    Private t_category As String
    Public Property t_categoryProperty() As String
        Get
            Return t_category
        End Get
        Set(ByVal Value As String)
            t_category = Value
        End Set
    End Property

    Private t_total As String
    Public Property t_totalProperty() As String
        Get
            Return t_total
        End Get
        Set(ByVal Value As String)
            t_total = Value
        End Set
    End Property

    Private t_qty As Double
    Public Property t_qtyProperty() As Double
        Get
            Return t_qty
        End Get
        Set(ByVal Value As Double)
            t_qty = Value
        End Set
    End Property

End Class
End Namespace
