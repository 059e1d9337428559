' Reads and adjusts restaurant orders, their items and payments in SQL Server through the shared
' DBConnection. Each method that runs a command opens the connection itself and closes it in a
' Finally block, so calls must not overlap on it. An order counts as open when it is shown (t_show
' = 1) and its total minus discount still exceeds the sum of its payments whose method is not
' 'Account'; several queries repeat this test, and some also limit to orders dated today or
' yesterday. Caught failures are logged through errorDAO with a short code prefix, and the method
' returns what it had gathered (an empty or partial list, or zero). updateItemFromOrder changes
' one order line and then has reconfigureOrderTotal take the given amounts off the order and one
' of its payments.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports JALRATIX.DTO.Order
Imports JALRATIX.DTO.Product
Namespace DAO.Order
Partial Public Class orderDAOImpl
    Implements orderDAO

    ''' <summary>
    ''' Returns every shown order whose t_orderNotes equals the table name exactly and that still
    ''' has money owing, with no date limit.
    ''' </summary>
    Public Function getOpenRestaurantOrdersForTable(ByVal tableName As String) As List(Of orderDTO) Implements orderDAO.getOpenRestaurantOrdersForTable
        Dim sql As String

        ' C is a second pass over orders giving total minus discount, and the correlated subquery
        ' sums non-Account payments, with isnull making an unpaid order count as 0 paid. For
        ' example, a total of 50 with discount 5 and 45 paid leaves 0 and is left out, while 40
        ' paid leaves 5 and is returned. timeDifference is the number of minutes from t_date to
        ' now.
        sql = "Select A.*, DATEDIFF(minute, t_date,{fn NOW()}) as timeDifference  from (SELECT * FROM orders where t_show = 1 and CAST(t_orderNotes as varchar(250)) = @tableName) A, (Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders) C where A.t_orderID = C.t_orderID and (C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) > 0"

        Dim command As New SqlCommand(sql, DBConnection)
        ' A null table name is sent as an empty string, so it matches only orders with empty
        ' notes.
        command.Parameters.AddWithValue("@tableName", If(tableName, ""))

        Dim reader As SqlDataReader

        Dim allOrders As New List(Of orderDTO)

        Try

            command.Connection.Open()

            reader = command.ExecuteReader()

            While reader.Read()

                Dim x As New orderDTO

                x.t_orderIDProperty = reader("t_orderID")
                ' The table text held in t_orderNotes is what ends up in the customer property.
                x.t_customerProperty = reader("t_orderNotes")
                x.t_staffStringProperty = reader("t_staffString")
                ' Only A.* is selected, so this is the stored t_orderTotal, before the discount
                ' that C applies; it is formatted as currency for the current culture.
                x.OrderTotalStringProperty = String.Format("{0:C}", CDbl(reader("t_orderTotal")))
                ' This inner Try keeps one bad row, such as a null t_date making timeDifference
                ' DBNull, from ending the whole read; that row shows "ERROR!" instead.
                Try
                    If CInt(reader("timeDifference")) = 0 Then
                        x.DateStringProperty = "Just now!"
                    Else
                        Dim main As New JALRATIX.Common.mainFunctions

                        x.DateStringProperty = main.returnCompleteTime(CInt(CStr(reader("timeDifference"))))
                    End If
                Catch ex As Exception
                    x.DateStringProperty = "ERROR!"
                End Try

                allOrders.Add(x)

            End While

        Catch ex As Exception
            ' Rows read before the failure are still returned.
            errorDAO.insertError("A28 " & ex.Message)

        Finally
            command.Connection.Close()
        End Try

        Return allOrders

    End Function

    ''' <summary>
    ''' Sums the amount owing and the order total over open orders for the table dated today or
    ''' yesterday. A tableOrTakeaway of 0 gives one row per order ID, and any other value gives one
    ''' row per table name.
    ''' </summary>
    Public Function getRestaurantTotalOrder(ByVal tableName As String, ByVal tableOrTakeaway As Integer) As List(Of paymentRestaurantDTO) Implements orderDAO.getRestaurantTotalOrder
        Dim sql As String = ""

        If (tableOrTakeaway = 0) Then
            ' The two dates come from Now when the query is built, and AddDays(-1) crosses month
            ' and year boundaries, so on 1 March the other day matched is the last day of
            ' February. Only orders with more than 0.5 owing are kept, so 0.40 left unpaid drops
            ' out.
            sql = "Select X.t_orderID, sum(X.remaining) as totalRemaining, sum(orderTotal) as totalOrder from (Select A.t_orderID, CAST(A.t_orderNotes as varchar(250)) as tableName, C.t_orderTotal as orderTotal, (C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) as remaining from (SELECT * FROM orders where t_show = 1 and CAST(t_orderNotes as varchar(250)) = @tableName and ((year(t_date) = " & Now.AddDays(0).Year & " and month(t_date) = " & Now.AddDays(0).Month & " and day(t_date) = " & Now.AddDays(0).Day & ") or (year(t_date) = " & Now.AddDays(-1).Year & " and month(t_date) = " & Now.AddDays(-1).Month & " and day(t_date) = " & Now.AddDays(-1).Day & "))) A, (Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders) C where A.t_orderID = C.t_orderID) X where X.remaining > 0.5 group by X.t_orderID"
        Else
            ' The inner query already keeps one table name, so grouping by tableName yields at
            ' most one row, summing all that table's open orders.
            sql = "Select X.tableName, sum(X.remaining) as totalRemaining, sum(orderTotal) as totalOrder from (Select A.t_orderID, CAST(A.t_orderNotes as varchar(250)) as tableName, C.t_orderTotal as orderTotal, (C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) as remaining from (SELECT * FROM orders where t_show = 1 and CAST(t_orderNotes as varchar(250)) = @tableName and ((year(t_date) = " & Now.AddDays(0).Year & " and month(t_date) = " & Now.AddDays(0).Month & " and day(t_date) = " & Now.AddDays(0).Day & ") or (year(t_date) = " & Now.AddDays(-1).Year & " and month(t_date) = " & Now.AddDays(-1).Month & " and day(t_date) = " & Now.AddDays(-1).Day & "))) A, (Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders) C where A.t_orderID = C.t_orderID) X where X.remaining > 0.5 group by X.tableName"
        End If

        Dim reader As SqlDataReader

        Dim command As New SqlCommand(sql, DBConnection)
        command.Parameters.AddWithValue("@tableName", If(tableName, ""))
        Dim tableOpen As New List(Of paymentRestaurantDTO)

        Try

            command.Connection.Open()

            reader = command.ExecuteReader()

            While reader.Read()

                Dim x As New paymentRestaurantDTO

                ' Only the column the query grouped on is read; the other identifier keeps its
                ' default.
                If (tableOrTakeaway = 0) Then
                    x.OrderIDProperty = CInt(reader("t_orderID"))
                Else
                    x.TableNameProperty = reader("tableName")
                End If
                x.OrderRemainingProperty = reader("totalRemaining")
                x.orderTotalProperty = reader("totalOrder")
                tableOpen.Add(x)

            End While

        Catch ex As Exception
            errorDAO.insertError("A29 " & ex.Message)

        Finally
            command.Connection.Close()
        End Try

        Return tableOpen

    End Function

    ''' <summary>
    ''' Returns 1 if the order is shown and still has more than zero owing, otherwise 0, and also 0
    ''' after a logged error.
    ''' </summary>
    Function isOrderActive(ByVal orderID As Integer) As Integer Implements orderDAO.isOrderActive
        Dim sql As String = ""

        ' The order ID is an Integer, so only a number can be joined into the text.
        sql = "Select top 1 A.t_orderID from (SELECT * FROM orders where t_show = 1 and t_orderID = " & orderID & ") A, (Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders) C where A.t_orderID = C.t_orderID and (C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) > 0"

        Dim reader As SqlDataReader

        Dim command As New SqlCommand(sql, DBConnection)
        Dim isActive As Integer = 0

        Try

            command.Connection.Open()

            reader = command.ExecuteReader()

            While reader.Read()
                ' Any row at all marks the order active; top 1 means at most one is read.
                isActive = 1
            End While

        Catch ex As Exception
            errorDAO.insertError("A30 " & ex.Message)

        Finally
            command.Connection.Close()
        End Try

        Return isActive

    End Function

    ''' <summary>
    ''' Returns three flags in the order kitchen, bar, pizza, each 1 if any item of the order has
    ''' that printer flag set to 1. For example, one kitchen item plus one pizza item gives [1, 0,
    ''' 1], and an order with no items gives [0, 0, 0].
    ''' </summary>
    Public Function listOfPrintersAffected(ByVal orderID As Integer) As List(Of Integer) Implements orderDAO.listOfPrintersAffected
        Dim allPrintersAffected As New List(Of Integer)
        Dim o As New orderDAOImpl
        Dim allitemsOfTheOrder As New List(Of orderItemsDTO)
        ' The items come from getOrderItems on a new orderDAOImpl instance, with 0 as its second
        ' argument.
        allitemsOfTheOrder = o.getOrderItems(orderID, 0)
        Dim kitchen, bar, pizza As Integer

        kitchen = 0
        bar = 0
        pizza = 0

        For i = 0 To allitemsOfTheOrder.Count - 1
            Dim c As New JALRATIX.DTO.Product.cartDTO
            c.t_productIDProperty = i
            c.t_productProperty = allitemsOfTheOrder(i).t_dscaProperty.Replace("'", "''")
            c.t_qtyProperty = allitemsOfTheOrder(i).t_qanaProperty
            c.t_sellingPriceProperty = 0
            c.t_taxProperty = allitemsOfTheOrder(i).t_taxProperty
            ' A flag only ever goes from 0 to 1, so later items can't clear a flag set by an
            ' earlier one.
            If (allitemsOfTheOrder(i).t_sendToPrinterProperty = 1) Then
                kitchen = 1
            End If
            If (allitemsOfTheOrder(i).T_sentToPrinterBarProperty = 1) Then
                bar = 1
            End If
            If (allitemsOfTheOrder(i).T_sentToPrinterPizzaProperty = 1) Then
                pizza = 1
            End If
        Next

        allPrintersAffected.Add(kitchen)
        allPrintersAffected.Add(bar)
        allPrintersAffected.Add(pizza)
        Return allPrintersAffected
    End Function

    ''' <summary>
    ''' Sums item amounts including tax over the chosen orders. A kitchenOrBar of 1 counts products
    ''' routed to the kitchen or pizza printer, and any other value counts bar-printer products.
    ''' </summary>
    Public Function getOrderTotalSummary(ByVal listOfOrders As List(Of Integer), ByVal kitchenOrBar As Integer, ByVal startingFromOrder As Integer) As Double Implements orderDAO.getOrderTotalSummary
        Dim sql As String = ""
        Dim whereClause As String = ""


        ' With exactly one order, startingFromOrder 0 matches that order alone and 1 matches every
        ' order with a higher ID. With several orders startingFromOrder is ignored and the IDs are
        ' joined with OR; for example, [5, 9] gives "(t_orderID = 5 or t_orderID = 9)".
        If (listOfOrders.Count = 1 And startingFromOrder = 0) Then
            whereClause = "t_orderID = " & listOfOrders(0).ToString
        ElseIf (listOfOrders.Count = 1 And startingFromOrder = 1) Then
            whereClause = "t_orderID > " & listOfOrders(0).ToString
        Else
            whereClause = "("
            For i = 0 To listOfOrders.Count - 1
                If (i = 0) Then
                    whereClause += "t_orderID = " & listOfOrders(i)
                Else
                    whereClause += " or t_orderID = " & listOfOrders(i)
                End If
            Next
            whereClause += ")"
        End If


        If (kitchenOrBar = 1) Then
            ' t_tax is a percentage of t_amta, so an amount of 20 at 10 adds 2 and counts as 22. A
            ' null tax counts as 10, null printer flags as 0, and only shown products on shown
            ' orders are included. isnull around SUM gives 0 when nothing matches.
            sql = "Select isnull(SUM(t_amta+((t_tax * t_amta)/100)),0) as totalOrder from (SELECT t_productID, isNull(t_sentToPrinter,0) as t_sentToPrinter, isNull(t_sentToPrinterBar,0) as t_sentToPrinterBar, isNull(t_sentToPrinterPizza,0) as t_sentToPrinterPizza FROM [dbo].[products] where t_show = 1) A, (SELECT [ID],isnull([t_tax], '10') as [t_tax],isnull([t_orderID], '0') as [t_orderID],isnull([t_productID], '0') as [t_productID],isnull([t_dsca], '') as [t_dsca],isnull([t_qana], '0') as [t_qana],isnull([t_amta], '0') as [t_amta],isnull([t_copr], '0') as [t_copr] FROM [orderItems] where " & whereClause & " and t_orderID in (select t_orderID from orders where t_show = 1)) B where A.t_productID = B.t_productID and (A.t_sentToPrinter = 1 or A.t_sentToPrinterPizza = 1)"
        Else
            sql = "Select isnull(SUM(t_amta+((t_tax * t_amta)/100)),0) as totalOrder from (SELECT t_productID, isNull(t_sentToPrinter,0) as t_sentToPrinter, isNull(t_sentToPrinterBar,0) as t_sentToPrinterBar, isNull(t_sentToPrinterPizza,0) as t_sentToPrinterPizza FROM [dbo].[products] where t_show = 1) A, (SELECT [ID],isnull([t_tax], '10') as [t_tax],isnull([t_orderID], '0') as [t_orderID],isnull([t_productID], '0') as [t_productID],isnull([t_dsca], '') as [t_dsca],isnull([t_qana], '0') as [t_qana],isnull([t_amta], '0') as [t_amta],isnull([t_copr], '0') as [t_copr] FROM [orderItems] where " & whereClause & " and t_orderID in (select t_orderID from orders where t_show = 1)) B where A.t_productID = B.t_productID and A.t_sentToPrinterBar = 1"
        End If

        Dim reader As SqlDataReader

        Dim command As New SqlCommand(sql, DBConnection)
        Dim totalOrders As Double
        Try

            command.Connection.Open()

            reader = command.ExecuteReader()

            While reader.Read()
                ' The aggregate yields a single row, so this assignment runs once.
                totalOrders = reader("totalOrder")
            End While

        Catch ex As Exception
            errorDAO.insertError("A31 " & ex.Message)

        Finally
            command.Connection.Close()
        End Try

        Return totalOrders
    End Function

    ''' <summary>
    ''' Lists the items of open orders dated today or yesterday whose notes end with "TABLE: "
    ''' followed by the table name. Each item also carries its product's printer flags.
    ''' </summary>
    Public Function getOrderItemsByTable(ByVal tableName As String) As List(Of JALRATIX.DTO.Order.orderItemsDTO) Implements orderDAO.getOrderItemsByTable

        Dim sql As String = ""
        sql = sql & vbCrLf & " Select C.*, X.* from "
        ' The threshold here is 0.06, so an order with 0.05 or less owing is treated as paid and
        ' its items are not listed.
        sql = sql & vbCrLf & " (Select A.t_orderID from (Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders where t_show = 1 and ((year(t_date) = " & Now.AddDays(0).Year & " and month(t_date) = " & Now.AddDays(0).Month & " and day(t_date) = " & Now.AddDays(0).Day & ") or (year(t_date) = " & Now.AddDays(-1).Year & " and month(t_date) = " & Now.AddDays(-1).Month & " and day(t_date) = " & Now.AddDays(-1).Day & ")) and CAST(t_orderNotes as varchar(250)) like '%TABLE: ' + @tableName) A where (A.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) > 0.06) Y"
        sql = sql & vbCrLf & " left join "
        sql = sql & vbCrLf & " (Select ID as t_orderItemID, t_orderID, ((t_tax * t_amta)/100) as totalGST, [t_productID], [t_dsca], [t_qana], t_amta+((t_tax * t_amta)/100) as t_amtaIncGst, t_amta, t_tax from [orderItems]) C"
        sql = sql & vbCrLf & " on Y.t_orderID = C.t_orderID"
        sql = sql & vbCrLf & " left join"
        sql = sql & vbCrLf & " (SELECT [t_productID], isnull([t_sentToPrinter], '') as t_sentToPrinter,"
        sql = sql & "isnull(t_sentToPrinterBar, '') as t_sentToPrinterBar,"
        sql = sql & "isnull(t_sentToPrinterPizza, '') as t_sentToPrinterPizza,"
        sql = sql & "isnull(t_sentToPrinter_a, '') as t_sentToPrinter_a,"
        sql = sql & "isnull(t_sentToPrinter_b, '') as t_sentToPrinter_b,"
        sql = sql & "isnull(t_sentToPrinter_c, '') as t_sentToPrinter_c,"
        sql = sql & "isnull(t_sentToPrinter_d, '') as t_sentToPrinter_d,"
        sql = sql & "isnull(t_sentToPrinter_e, '') as t_sentToPrinter_e"
        sql = sql & " FROM [dbo].[products]) X"
        ' Y is left-joined to the items, so an open order with no items gives a row of nulls,
        ' which this filter drops.
        sql = sql & vbCrLf & " on C.t_productID = X.t_productID where C.t_orderID is not null"

        Dim reader As SqlDataReader
        Dim command As New SqlCommand(sql, DBConnection)
        command.Parameters.AddWithValue("@tableName", If(tableName, ""))

        Dim items As New List(Of orderItemsDTO)

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()

            While reader.Read()
                Dim x As New orderItemsDTO

                Try
                    x.t_amtaProperty = CDbl(reader("t_amta"))

                Catch ex As Exception
                    x.t_amtaProperty = 0
                End Try

                x.t_dscaProperty = reader("t_dsca")
                x.t_orderIDProperty = reader("t_orderID")
                x.t_productIDProperty = reader("t_productID")
                x.t_qanaProperty = reader("t_qana")
                ' totalGST is the tax amount, not the rate, so t_taxProperty here holds money;
                ' t_coprProperty then holds the amount including tax.
                x.t_taxProperty = reader("totalGST")

                x.t_coprProperty = reader("t_amtaIncGst")
                ' The \ operator first rounds the cent value to a whole number and then divides as
                ' integers, so the amount is cut down to a multiple of 0.05. For example, 12.37
                ' gives 1237 \ 5 = 247, and 247 / 20 = 12.35.
                x.t_amtaIncGst_Property = String.Format("{0:C}", CDbl(reader("t_amtaIncGst") * 100 \ 5) / 20)
                x.t_sendToPrinterProperty = reader("t_sentToPrinter")
                x.T_sentToPrinterBarProperty = reader("t_sentToPrinterBar")
                x.T_sentToPrinterPizzaProperty = reader("t_sentToPrinterPizza")

                x.t_printerAProperty = reader("t_sentToPrinter_a")
                x.t_printerBProperty = reader("t_sentToPrinter_b")
                x.t_printerCProperty = reader("t_sentToPrinter_c")
                x.t_printerDProperty = reader("t_sentToPrinter_d")
                x.t_printerEProperty = reader("t_sentToPrinter_e")
                ' P1 holds the orderItems row ID.
                x.P1_Property = reader("t_orderItemID")
                items.Add(x)
            End While

        Catch ex As Exception
            errorDAO.insertError("A32 " & ex.Message)

        Finally
            command.Connection.Close()
        End Try

        Return items
    End Function

    ''' <summary>
    ''' Sets a new quantity and amount on one line, found by order, description and old amount. Only
    ''' when a row changed does it pass t_amta, t_tax and t_amtaIncGst to reconfigureOrderTotal as
    ''' the amounts to subtract. Only SqlException is caught here; after one, rowsAffected stays 0
    ''' and nothing else is changed.
    ''' </summary>
    Function updateItemFromOrder(ByVal orderID As Integer, ByVal t_dsca As String, ByVal t_amta As Double, ByVal t_tax As Double, ByVal t_amtaIncGst As Double, ByVal t_qty As Integer, ByVal t_oldAmount As Double, ByVal t_amtaNEW As Double) As Integer Implements orderDAO.updateItemFromOrder
        Dim rowsAffected As Integer

        Dim command As New SqlCommand()

        ' TOP (1) changes at most one of the rows matching order, description and amount, so of
        ' two equal lines either may change. The old amount is the line's t_amta as read, so it
        ' is matched exactly. Quotes in the description are doubled so it stays inside the N''
        ' literal.
        command.CommandText = "update top (1) orderItems set t_qana = " & t_qty & ", t_amta = " & t_amtaNEW & " where t_orderID = " & orderID & " and t_dsca = N'" & t_dsca.Replace("'", "''") & "' and t_amta = @oldAmount"
        command.Parameters.AddWithValue("@oldAmount", t_oldAmount)
        command.Connection = DBConnection

        Try
            DBConnection.Open()
            rowsAffected = command.ExecuteNonQuery()


        Catch ex As System.Data.SqlClient.SqlException
            errorDAO.insertError("A33 " & ex.Message)

        Finally
            command.Connection.Close()
        End Try


        ' This runs after the Finally has closed DBConnection, which reconfigureOrderTotal opens
        ' again.
        If rowsAffected > 0 Then
            reconfigureOrderTotal(orderID, t_amta, t_tax, t_amtaIncGst)
        End If
        Return rowsAffected

    End Function

    ''' <summary>
    ''' Lowers the order's GST by t_tax, and lowers its total, t_given and one payment's t_paid by
    ''' t_amtaIncGst. For example, taking off an item of 10 plus 1 GST turns a total, given and
    ''' payment of 50 into 39, and GST of 5 into 4.
    ''' </summary>
    Function reconfigureOrderTotal(ByVal orderID As Integer, ByVal t_amta As String, ByVal t_tax As Double, t_amtaIncGst As Double) As Integer
        Dim rowsAffected As Integer

        Dim command As New SqlCommand()

        ' Both statements run as one batch, so the returned count covers both. The same amount
        ' comes off the order total, t_given and one payment row of the order.
        command.CommandText = "update orders set [t_gst] = [t_gst] - " & t_tax & ", [t_orderTotal] = [t_orderTotal] - " & t_amtaIncGst & ", [t_given] = [t_given] - " & t_amtaIncGst & " where [t_orderID] = " & orderID & ""
        command.CommandText += vbCrLf & "update top (1) payments set [t_paid] = [t_paid] - " & t_amtaIncGst & " where [t_orderID] = " & orderID & ""
        command.Connection = DBConnection

        Try
            DBConnection.Open()
            rowsAffected = command.ExecuteNonQuery()


        Catch ex As System.Data.SqlClient.SqlException
            errorDAO.insertError("A34 " & ex.Message)

        Finally
            command.Connection.Close()
        End Try

        Return rowsAffected

    End Function

    ''' <summary>
    ''' Returns the total of numberOfPeople over shown orders with an ID greater than fromOrderID.
    ''' For example, from 100, with order 101 seating 4 and order 102 seating 2, it returns 6. It
    ''' gives 0 when no orders match or after a logged error.
    ''' </summary>
    Public Function getNumberOfPeople(ByVal fromOrderID As Integer) As Integer Implements orderDAO.getNumberOfPeople
        Dim sql As String
        Dim reader As SqlDataReader
        sql = "SELECT isnull(sum([numberOfPeople]), '0') as numberOfPeople  FROM [dbo].[orders] where t_orderID > " & fromOrderID & " and t_show = 1"

        Dim command As New SqlCommand(sql, DBConnection)
        Dim numberOfPeople As Integer = 0
        Try

            command.Connection.Open()

            reader = command.ExecuteReader()

            While reader.Read()
                numberOfPeople = CInt(reader("numberOfPeople"))
            End While

        Catch ex As Exception
            errorDAO.insertError("A35 " & ex.Message)
        Finally
            command.Connection.Close()
        End Try
        Return numberOfPeople
    End Function

End Class
End Namespace
