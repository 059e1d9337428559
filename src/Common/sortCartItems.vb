''' <summary>
''' Orders cart lines by the cartDTO property named (t_indexProperty, t_itemCategoryProperty,
''' t_productProperty).
''' </summary>
Public Class sortCartItems
    Inherits sortByProperty(Of DTO.Product.cartDTO)

    Public Sub New(ByVal sortProperty As String)
        MyBase.New(sortProperty)
    End Sub
End Class
