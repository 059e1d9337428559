' Declares quick layout maintenance. It covers categories by ID, products placed by ID and column,
' location checks and deletes by product and category names, and clearing a category's items and
' re-adding them as quickProductsDTO entries.
Imports JALRATIX.DTO.Product

Public Interface quickDAO
    Function getAllCategories() As List(Of String)
    Function updateCategory(ByVal category As String, ByVal ID As Integer) As Integer

    Function getAllProductForCategory(ByVal category As String) As List(Of productDTO)
    ''' <summary>
    ''' Takes ID, Column, productID and the product name, a different signature from
    ''' productDAO.updateProduct, which takes a productDTO and a supplier.
    ''' </summary>
    Function updateProduct(ByVal ID As Integer, ByVal Column As Integer, ByVal productID As Integer, ByVal Product As String) As Integer
    Function doesLocationExist(ByVal product As String) As Integer
    Function deleteLocation(ByVal product As String, ByVal category As String) As Integer

    Function getListByCategoryID(ByVal catID As Integer) As List(Of quickProductsDTO)
    Function DeleteAllItemsOnCategory(ByVal catID As Integer) As Integer
    Function reAddProductsByCategory(ByVal product As quickProductsDTO, ByVal cateID As Integer, ByVal ID As Integer) As Integer

End Interface
