' Declares dashboard queries that each take a store IP string and a day, month and year as
' separate integers. They return either a Double discount total or lists of top sales grouped by
' type, product or category.
Imports JALRATIX.DTO
Imports JALRATIX.DTO.Page1

Public Interface dashboardDAO
    Function getPage1SalesTop(ByVal storeIP As String, ByVal day As Integer, ByVal month As Integer, ByVal year As Integer) As List(Of mainIntegerDTO)
    ''' <summary>
    ''' Unlike orderDAO.getTotalDiscount, which takes from and to date strings, this one selects a
    ''' single day by its parts.
    ''' </summary>
    Function getTotalDiscount(ByVal storeIP As String, ByVal day As Integer, ByVal month As Integer, ByVal year As Integer) As Double
    Function getPage1TypeSalesByType(ByVal storeIP As String, ByVal day As Integer, ByVal month As Integer, ByVal year As Integer) As List(Of TopSalesByType)
    Function getPage1TypeSalesByProduct(ByVal storeIP As String, ByVal day As Integer, ByVal month As Integer, ByVal year As Integer) As List(Of page1TopProduct)
    Function getPage1TypeSalesByCategory(ByVal storeIP As String, ByVal day As Integer, ByVal month As Integer, ByVal year As Integer) As List(Of page1TopCategory)
End Interface
