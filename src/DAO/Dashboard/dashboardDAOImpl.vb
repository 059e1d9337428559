Imports System.Data.SqlClient
Imports JALRATIX.DTO.Page1
Namespace DAO
''' <summary>
''' The figures of the dashboard's first page for one day: sales, profit and GST, the discount
''' given, the takings by payment type and the best-selling products and categories. storeIP ""
''' reads this till's database; otherwise the store's server (address or "address,port") is read
''' with the same database and login.
''' </summary>
Public Class dashboardDAOImpl
    Implements dashboardDAO

    ''' <summary>
    ''' A null or blank storeIP gives the local connection string as it is; otherwise only the data
    ''' source is swapped, so the database name and login carry over.
    ''' </summary>
    Private Function connectionFor(ByVal storeIP As String) As String
        If If(storeIP, "").Trim = "" Then Return Common.Constants.dbConnectionString
        Dim builder As New SqlConnectionStringBuilder(Common.Constants.dbConnectionString)
        ' storeIP cannot be null here because the blank case returned above; a value such as
        ' "host,1433" becomes the server and port.
        builder.DataSource = storeIP.Trim
        Return builder.ConnectionString
    End Function

    Private Const onTheDay As String = " year(O.t_date) = @p0 and month(O.t_date) = @p1 and day(O.t_date) = @p2 "

    ''' <summary>Three figures in this order: sales, profit (what the lines sold for less their
    ''' cost) and GST.</summary>
    Public Function getPage1SalesTop(ByVal storeIP As String, ByVal day As Integer, ByVal month As Integer, ByVal year As Integer) As List(Of mainIntegerDTO) Implements dashboardDAO.getPage1SalesTop
        Dim figures As New List(Of mainIntegerDTO)
        ' A and B each yield one row, so their cross join gives exactly one. Profit per line is
        ' t_amta less t_copr times t_qana: a line sold for 30 with unit cost 8 and quantity 2
        ' gives 14. isnull makes a day without orders give 0s instead of nulls.
        daoCommand.readFrom(connectionFor(storeIP), "DA1", "select A.sales, A.gst, B.profit from (select isnull(sum(O.t_orderTotal), 0) as sales, isnull(sum(O.t_gst), 0) as gst from orders O where O.t_show = 1 and" & onTheDay & ") A, " & _
            "(select isnull(sum(I.t_amta - I.t_copr * I.t_qana), 0) as profit from orderItems I, orders O where I.t_orderID = O.t_orderID and O.t_show = 1 and" & onTheDay & ") B", _
            Sub(r)
                ' Columns are read by name, so this array, not the select list, sets the order:
                ' index 0 is sales, 1 is profit and 2 is gst.
                For Each column As String In New String() {"sales", "profit", "gst"}
                    Dim figure As New mainIntegerDTO
                    figure.t_nameProperty = CDbl(r(column))
                    figures.Add(figure)
                Next
            End Sub, year, month, day)
        Return figures
    End Function

    ''' <summary>The discount given on the day (discounts are stored as negative amounts).</summary>
    Public Function getTotalDiscount(ByVal storeIP As String, ByVal day As Integer, ByVal month As Integer, ByVal year As Integer) As Double Implements dashboardDAO.getTotalDiscount
        Dim discount As Double = 0
        ' Math.Abs turns the stored negative sum into a positive figure: discounts of -5 and -3
        ' give 8. If no row is read, the result stays 0.
        daoCommand.readFrom(connectionFor(storeIP), "DA2", "select isnull(sum(O.t_discount), 0) from orders O where O.t_show = 1 and" & onTheDay, Sub(r) discount = Math.Abs(CDbl(r(0))), year, month, day)
        Return discount
    End Function

    Public Function getPage1TypeSalesByType(ByVal storeIP As String, ByVal day As Integer, ByVal month As Integer, ByVal year As Integer) As List(Of TopSalesByType) Implements dashboardDAO.getPage1TypeSalesByType
        Dim types As New List(Of TopSalesByType)
        ' Payments without a method are grouped together under an empty name, and groups come back
        ' with the largest takings first.
        daoCommand.readFrom(connectionFor(storeIP), "DA3", "select isnull(P.t_paymentMethod, '') as t_paymentMethod, sum(P.t_paid) as t_paid from payments P, orders O where P.t_orderID = O.t_orderID and O.t_show = 1 and" & onTheDay & "group by P.t_paymentMethod order by sum(P.t_paid) desc", _
            Sub(r)
                Dim type As New TopSalesByType
                type.t_typeProperty = CStr(r("t_paymentMethod"))
                type.t_salesProperty = CDbl(r("t_paid"))
                types.Add(type)
            End Sub, year, month, day)
        Return types
    End Function

    ''' <summary>The day's products, best sellers first.</summary>
    Public Function getPage1TypeSalesByProduct(ByVal storeIP As String, ByVal day As Integer, ByVal month As Integer, ByVal year As Integer) As List(Of page1TopProduct) Implements dashboardDAO.getPage1TypeSalesByProduct
        Dim top As New List(Of page1TopProduct)
        ' The total adds each line's tax percentage to t_amta. Lines are grouped by description,
        ' so different products with the same t_dsca merge into one entry.
        daoCommand.readFrom(connectionFor(storeIP), "DA4", "select I.t_dsca, sum(I.t_qana) as t_qana, sum(I.t_amta * (1 + I.t_tax / 100)) as total from orderItems I, orders O where I.t_orderID = O.t_orderID and O.t_show = 1 and" & onTheDay & "group by I.t_dsca order by sum(I.t_amta * (1 + I.t_tax / 100)) desc", _
            Sub(r)
                Dim product As New page1TopProduct
                product.t_productProperty = CStr(r("t_dsca"))
                product.t_qtyProperty = CDbl(r("t_qana"))
                ' Sorting was done in SQL, so turning the total into a culture-formatted currency
                ' string here does not disturb the order.
                product.t_totalProperty = String.Format("{0:C}", CDbl(r("total")))
                top.Add(product)
            End Sub, year, month, day)
        Return top
    End Function

    ''' <summary>The day's categories, best sellers first.</summary>
    Public Function getPage1TypeSalesByCategory(ByVal storeIP As String, ByVal day As Integer, ByVal month As Integer, ByVal year As Integer) As List(Of page1TopCategory) Implements dashboardDAO.getPage1TypeSalesByCategory
        Dim top As New List(Of page1TopCategory)
        ' The inner join to products drops lines whose t_productID has no product row. Products
        ' without a category share the '' group.
        daoCommand.readFrom(connectionFor(storeIP), "DA5", "select isnull(P.t_category, '') as t_category, sum(I.t_qana) as t_qana, sum(I.t_amta * (1 + I.t_tax / 100)) as total from orderItems I, orders O, products P where I.t_orderID = O.t_orderID and I.t_productID = P.t_productID and O.t_show = 1 and" & onTheDay & _
            "group by P.t_category order by sum(I.t_amta * (1 + I.t_tax / 100)) desc", _
            Sub(r)
                Dim category As New page1TopCategory
                category.t_categoryProperty = CStr(r("t_category"))
                category.t_qtyProperty = CDbl(r("t_qana"))
                category.t_totalProperty = String.Format("{0:C}", CDbl(r("total")))
                top.Add(category)
            End Sub, year, month, day)
        Return top
    End Function
End Class
End Namespace
