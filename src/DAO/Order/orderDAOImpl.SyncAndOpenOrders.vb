' Reads and updates the orders, orderItems, payments and billPrintLog tables through the class's
' DBConnection. The data operations cover fetching orders and items newer than a given order ID,
' soft-deleting orders and listing them, summarising payments and discounts, tracking whether
' mobile orders are printed, and listing open table and takeaway orders that still owe more than
' 0.5. Every method builds its SQL, opens DBConnection, reads rows into DTOs or a scalar, passes
' any caught exception to errorDAO.insertError with a coded prefix, and closes the connection in
' Finally. Because all methods open and close that one connection, they must run one at a time. A
' failure returns whatever had been gathered so far, so a caller sees an empty or zero result
' rather than an exception.
Imports System.Data.SqlClient

Namespace DAO.Order
Partial Public Class orderDAOImpl
    Implements orderDAO

    ''' <summary>
    ''' Returns every order whose t_orderID is strictly greater than orderID, in ascending ID order,
    ''' so a caller can pass the highest ID it already holds and receive only newer orders; passing
    ''' 120 yields 121, 122 and so on. There is no t_show filter, so soft-deleted orders are
    ''' included with t_show 0.
    ''' </summary>
    Public Function syncGetOrders(ByVal orderID As Integer) As List(Of JALRATIX.DTO.Order.orderDTO) Implements orderDAO.syncGetOrders
        ' The total is net of discount, and isnull wraps the whole subtraction: if either column
        ' is NULL the difference is NULL and '0' is returned, so a total of 50 with a NULL
        ' discount comes back as 0, not 50.
        Dim SELECTSql As String = "SELECT " & _
        "isnull([t_show], '1') as [t_show]," & _
        "isnull([t_orderID], '0') as [t_orderID]," & _
        "isnull([t_discount], '0') as [t_discount]," & _
        "isnull(t_orderTotal-t_discount, '0') as [t_orderTotal]," & _
        "isnull([t_staffString], '') as [t_staffString]," & _
        "[t_date], " & _
        "isnull([t_gst], '0') as [t_gst] FROM [orders] where t_orderID > " & orderID & " order by t_orderID asc"
        ' The command runs on the class's DBConnection, which is opened here and released in
        ' Finally.
        Dim theSelectCommand As New SqlCommand(SELECTSql, DBConnection)
        Dim theSqlDataReader As SqlDataReader
        Dim fetchedList As List(Of JALRATIX.DTO.Order.orderDTO) = New List(Of JALRATIX.DTO.Order.orderDTO)
        Try
            theSelectCommand.Connection.Open()
            theSqlDataReader = theSelectCommand.ExecuteReader()
            While theSqlDataReader.Read()
                Dim theorderDTO As JALRATIX.DTO.Order.orderDTO = New JALRATIX.DTO.Order.orderDTO

                'For the '[t_show]' column, '1' acts as the default value. If no value is defined, '1' would be applied to this column.
                theorderDTO.t_showProperty = theSqlDataReader("t_show")

                'For the '[t_orderID]' column, '0' acts as the default value. If no value is defined, '0' would be applied to this column.
                theorderDTO.t_orderIDProperty = theSqlDataReader("t_orderID")

                'For the '[t_discount]' column, '0' acts as the default value. If no value is defined, '0' would be applied to this column.
                theorderDTO.t_discountProperty = theSqlDataReader("t_discount")

                'For the '[t_orderTotal]' column, '0' acts as the default value. If no value is defined, '0' would be applied to this column.
                theorderDTO.t_orderTotalProperty = theSqlDataReader("t_orderTotal")

                'For the '[t_staffString]' column, an empty string acts as the default value. If no value is defined, an empty string would be applied to this column.
                theorderDTO.t_staffStringProperty = theSqlDataReader("t_staffString")

                ' No isnull fallback is applied to t_date, so a NULL date reaches the property as
                ' DBNull.
                theorderDTO.t_dateProperty = theSqlDataReader("t_date")

                'For the '[t_gst]' column, '0' acts as the default value. If no value is defined, '0' would be applied to this column.
                theorderDTO.t_gstProperty = theSqlDataReader("t_gst")
                ' Rows are appended as they are read, so if a later row fails, the list still
                ' holds the earlier rows and is returned after the error is logged.
                fetchedList.Add(theorderDTO)
            End While
        Catch ex As Exception
            errorDAO.insertError("A15 " & ex.Message)
        Finally
            ' Closing in Finally releases the connection even after an exception, so the next
            ' method's Open on the same connection can succeed.
            theSelectCommand.Connection.Close()
        End Try
        Return fetchedList
    End Function

    ''' <summary>
    ''' Returns every item line belonging to an order whose ID is greater than orderID, sorted by
    ''' the item's own ID rather than by order. Called with the same orderID as syncGetOrders, it
    ''' supplies the lines for exactly the orders that call returned.
    ''' </summary>
    Public Function syncGetOrderItems(ByVal orderID As Integer) As List(Of JALRATIX.DTO.Order.orderItemsDTO) Implements orderDAO.syncGetOrderItems

        ' A NULL t_tax is replaced with 10, while the other numeric columns fall back to 0 and the
        ' text column to an empty string.
        Dim SELECTSql As String = "SELECT " & _
            "[ID]," & _
            "isnull([t_tax], '10') as [t_tax]," & _
            "isnull([t_orderID], '0') as [t_orderID]," & _
            "isnull([t_productID], '0') as [t_productID]," & _
            "isnull([t_dsca], '') as [t_dsca]," & _
            "isnull([t_qana], '0') as [t_qana]," & _
            "isnull([t_amta], '0') as [t_amta]," & _
            "isnull([t_copr], '0') as [t_copr]" & _
            " FROM [orderItems] where t_orderID > " & orderID & " order by ID asc"
        Dim theSelectCommand As New SqlCommand(SELECTSql, DBConnection)
        Dim theSqlDataReader As SqlDataReader
        Dim fetchedList As List(Of JALRATIX.DTO.Order.orderItemsDTO) = New List(Of JALRATIX.DTO.Order.orderItemsDTO)
        Try
            theSelectCommand.Connection.Open()
            theSqlDataReader = theSelectCommand.ExecuteReader()
            While theSqlDataReader.Read()
                Dim theorderItemsDTO As JALRATIX.DTO.Order.orderItemsDTO = New JALRATIX.DTO.Order.orderItemsDTO

                'For the '[ID]' column, no default value has been defined.

                'For the '[t_tax]' column, '10' acts as the default value. If no value is defined, '10' would be applied to this column.
                theorderItemsDTO.t_taxProperty = theSqlDataReader("t_tax")

                'For the '[t_orderID]' column, '0' acts as the default value. If no value is defined, '0' would be applied to this column.
                theorderItemsDTO.t_orderIDProperty = theSqlDataReader("t_orderID")

                'For the '[t_productID]' column, '0' acts as the default value. If no value is defined, '0' would be applied to this column.
                theorderItemsDTO.t_productIDProperty = theSqlDataReader("t_productID")

                'For the '[t_dsca]' column, an empty string acts as the default value. If no value is defined, an empty string would be applied to this column.
                theorderItemsDTO.t_dscaProperty = theSqlDataReader("t_dsca")

                'For the '[t_qana]' column, '0' acts as the default value. If no value is defined, '0' would be applied to this column.
                theorderItemsDTO.t_qanaProperty = theSqlDataReader("t_qana")

                'For the '[t_amta]' column, '0' acts as the default value. If no value is defined, '0' would be applied to this column.
                theorderItemsDTO.t_amtaProperty = theSqlDataReader("t_amta")

                'For the '[t_copr]' column, '0' acts as the default value. If no value is defined, '0' would be applied to this column.
                theorderItemsDTO.t_coprProperty = theSqlDataReader("t_copr")
                ' On an exception the rows collected so far are kept and returned after logging.
                fetchedList.Add(theorderItemsDTO)
            End While
        Catch ex As Exception
            errorDAO.insertError("A16 " & ex.Message)
        Finally
            theSelectCommand.Connection.Close()
        End Try
        Return fetchedList
    End Function

    ''' <summary>
    ''' Soft-deletes an order by setting t_show to 0; the row stays in the table.
    ''' getAllDeletedOrders reads such rows back, and the queries that filter on t_show = 1 stop
    ''' showing it. The result is the number of rows changed: 1 for an existing order, and 0 if no
    ''' order has that ID or the update failed.
    ''' </summary>
    Public Function deleteOrder(ByVal orderID As Integer) As Integer Implements orderDAO.deleteOrder
        Dim theRowsAffected As Integer
        Dim theSQLUpdateCommand As New SqlCommand
        theSQLUpdateCommand.CommandText = "update orders set t_show = 0 where t_orderID = " & orderID & ""
        theSQLUpdateCommand.Connection = DBConnection
        Try
            DBConnection.Open()
            theRowsAffected = theSQLUpdateCommand.ExecuteNonQuery()
        Catch sqlException As SqlException
            ' Only SqlException is caught and logged here, so any other exception propagates to
            ' the caller after Finally closes the connection.
            errorDAO.insertError("A17 " & sqlException.Message)
        Finally
            theSQLUpdateCommand.Connection.Close()
        End Try
        Return theRowsAffected
    End Function

    ''' <summary>
    ''' Lists the IDs of all soft-deleted orders (t_show = 0) in whatever order the server returns
    ''' them; the list is empty when none exist or the query fails.
    ''' </summary>
    Public Function getAllDeletedOrders() As List(Of Integer) Implements orderDAO.getAllDeletedOrders
        Dim mySelectQuery As String = "select t_orderID from orders where t_show = 0"
        Dim theSelectCommand As New SqlCommand(mySelectQuery, DBConnection)
        Dim theSqlDataReader As SqlDataReader
        Dim fetchedOrderIDs As List(Of Integer) = New List(Of Integer)
        Try
            theSelectCommand.Connection.Open()
            theSqlDataReader = theSelectCommand.ExecuteReader()
            While theSqlDataReader.Read()
                fetchedOrderIDs.Add(theSqlDataReader("t_orderID"))
            End While
        Catch ex As Exception
            errorDAO.insertError("A18 " & ex.Message)
        Finally
            theSelectCommand.Connection.Close()
        End Try
        Return fetchedOrderIDs
    End Function

    ''' <summary>
    ''' Returns the highest ID in payments, or 0 when the table has no rows, because the loop never
    ''' runs and the initial value stays.
    ''' </summary>
    Public Function getLastPaymentID() As Integer Implements orderDAO.getLastPaymentID
        Dim SELECTsql As String = "select top 1 isnull([ID], '0') as [ID] from payments order by ID desc"
        Dim theSelectCommand As New SqlCommand(SELECTsql, DBConnection)
        Dim theSQLDataReader As SqlDataReader
        Dim lastPaymentID = 0
        Try
            theSelectCommand.Connection.Open()
            theSQLDataReader = theSelectCommand.ExecuteReader
            While theSQLDataReader.Read()
                lastPaymentID = theSQLDataReader("ID")
            End While
        Catch ex As Exception
            errorDAO.insertError("A19 " & ex.Message)
        Finally
            theSelectCommand.Connection.Close()
        End Try
        Return lastPaymentID
    End Function

    ''' <summary>
    ''' Builds a readable summary of an order's real payments, skipping rows with no positive amount
    ''' and those whose method is Account. With includeDate 1, each payment gets its own line with
    ''' the day and 24-hour time. With any other value, the payments are joined on one line. For
    ''' example, Cash 20 and Card 15.5 give "Cash: $20.00. Card: $15.50. ", with the symbol
    ''' following the current culture. No qualifying payments gives an empty string.
    ''' </summary>
    Public Function getPaymentMethod(ByVal orderID As Integer, ByVal includeDate As Integer) As String Implements orderDAO.getPaymentMethod
        Dim SELECTsql As String = "Select t_paid, t_paymentMethod, t_datePaid from payments where t_orderID = " & orderID & " and t_paid > 0 and t_paymentMethod <> 'Account'"
        Dim theSelectCommand As New SqlCommand(SELECTsql, DBConnection)
        Dim theSQLDataReader As SqlDataReader
        Dim paymentMethodString As String = ""
        Dim datePaid As DateTime
        Try
            theSelectCommand.Connection.Open()
            theSQLDataReader = theSelectCommand.ExecuteReader
            While theSQLDataReader.Read()
                If includeDate = 1 Then
                    datePaid = theSQLDataReader("t_datePaid")
                    ' A NULL t_datePaid cannot be assigned to the DateTime variable, so such a row
                    ' ends the loop through the catch, leaving the text built so far.
                    paymentMethodString &= CStr(theSQLDataReader("t_paymentMethod")) & ": " & String.Format("{0:C}", CDbl(theSQLDataReader("t_paid"))) & " " & Format(datePaid, "dddd, dd MMM yyyy") & " at " & datePaid.ToString("HH:mm") & vbNewLine
                Else
                    paymentMethodString &= CStr(theSQLDataReader("t_paymentMethod")) & ": " & String.Format("{0:C}", CDbl(theSQLDataReader("t_paid"))) & ". "
                End If
            End While
        Catch ex As Exception
            errorDAO.insertError("A20 " & ex.Message)
        Finally
            theSelectCommand.Connection.Close()
        End Try
        Return paymentMethodString
    End Function

    ''' <summary>
    ''' Sums the discounts of visible orders dated between fromDate and toDate, inclusive. The date
    ''' strings are sent as parameters and converted by SQL Server, and a Nothing argument is sent
    ''' as an empty string. The query returns one subtotal per order, and these are added up here.
    ''' </summary>
    Public Function getTotalDiscount(ByVal fromDate As String, ByVal toDate As String) As Double Implements orderDAO.getTotalDiscount
        Dim SELECTsql As String = "SELECT sum(t_discount) as totalDiscount FROM orders where t_show = 1 and t_date between @fromDate and @toDate group by t_orderID"
        Dim theSelectCommand As New SqlCommand(SELECTsql, DBConnection)
        theSelectCommand.Parameters.AddWithValue("@fromDate", If(fromDate, ""))
        theSelectCommand.Parameters.AddWithValue("@toDate", If(toDate, ""))
        Dim theSQLDataReader As SqlDataReader
        Dim totalDiscount As Double
        Try
            theSelectCommand.Connection.Open()
            theSQLDataReader = theSelectCommand.ExecuteReader()
            While theSQLDataReader.Read()
                totalDiscount += theSQLDataReader("totalDiscount")
            End While
            ' The total is returned as a negative number, so discounts of 5 and 3 give -8. With no
            ' matching orders the result is zero.
            totalDiscount = totalDiscount * -1
        Catch ex As Exception
            errorDAO.insertError("A21 " & ex.Message)
        Finally
            theSelectCommand.Connection.Close()
        End Try
        Return totalDiscount
    End Function

    ''' <summary>
    ''' Counts orders that came from mobile and are not marked printed, treating NULL isPrinted as
    ''' unprinted. It does not filter on t_show, so soft-deleted mobile orders are counted too.
    ''' COUNT(*) always yields exactly one row.
    ''' </summary>
    Public Function getUnprintedMobileOrders() As Integer Implements orderDAO.getUnprintedMobileOrders
        Dim SELECTsql As String = "select count(*) as totalCount from orders where fromMobile = 1 and (isPrinted is null or isPrinted = 0)"
        Dim theSelectCommand As New SqlCommand(SELECTsql, DBConnection)
        Dim theSQLDataReader As SqlDataReader
        Dim myCount As Integer = 0
        Try
            theSelectCommand.Connection.Open()
            theSQLDataReader = theSelectCommand.ExecuteReader()
            While theSQLDataReader.Read()
                myCount = theSQLDataReader("totalCount")
            End While
        Catch ex As Exception
            errorDAO.insertError("A22 " & ex.Message)
        Finally
            theSelectCommand.Connection.Close()
        End Try
        Return myCount
    End Function

    ''' <summary>
    ''' Searches visible, unprinted mobile orders, newest first, and fills each DTO with display
    ''' strings. The searchOption chooses the match: "Order ID" compares the ID as text, so "12"
    ''' matches 12, 112 and 1203. "Product Description" keeps orders that have any item whose t_dsca
    ''' contains the text. "Order Notes" searches t_orderNotes. "Show All" ignores the text and
    ''' returns at most 200 orders. Any other option leaves the SQL empty, so executing it throws,
    ''' is logged, and an empty list is returned.
    ''' </summary>
    Public Function searchUnprintedOrders(ByVal searchQuery As String, ByVal searchOption As String) As List(Of JALRATIX.DTO.Order.orderDTO) Implements orderDAO.searchUnprintedOrders
        Dim SELECTsql As String = ""
        If searchOption = "Order ID" Then
            SELECTsql = "SELECT isnull([t_orderID], '0') as [t_orderID],isnull([t_customer], '') as [t_customer],isnull([t_staffString], '') as [t_staffString],isnull(t_orderTotal-t_discount, '0') as [t_orderTotal],[t_date] FROM [orders] where [t_orderID] like '%' + @searchQuery + '%' and t_show = 1 and (fromMobile = 1 and (isPrinted is null or isPrinted = 0)) order by t_orderID desc"
        ElseIf searchOption = "Product Description" Then
            SELECTsql = "SELECT isnull([t_orderID], '0') as [t_orderID],isnull([t_customer], '') as [t_customer],isnull([t_staffString], '') as [t_staffString],isnull(t_orderTotal-t_discount, '0') as [t_orderTotal],[t_date] FROM [orders] where t_show = 1 and (fromMobile = 1 and (isPrinted is null or isPrinted = 0)) and t_orderID in (select t_orderID from orderItems where t_dsca like '%' + @searchQuery + '%') order by t_orderID desc"
        ElseIf searchOption = "Order Notes" Then
            SELECTsql = "SELECT isnull([t_orderID], '0') as [t_orderID],isnull([t_customer], '') as [t_customer],isnull([t_staffString], '') as [t_staffString],isnull(t_orderTotal-t_discount, '0') as [t_orderTotal],[t_date] FROM [orders] where [t_orderNotes] like '%' + @searchQuery + '%' and t_show = 1 and (fromMobile = 1 and (isPrinted is null or isPrinted = 0)) order by t_orderID desc"
        ElseIf searchOption = "Show All" Then
            SELECTsql = "SELECT top 200 isnull([t_orderID], '0') as [t_orderID],isnull([t_customer], '') as [t_customer],isnull([t_staffString], '') as [t_staffString],isnull(t_orderTotal-t_discount, '0') as [t_orderTotal],[t_date] FROM [orders] where t_show = 1 and (fromMobile = 1 and (isPrinted is null or isPrinted = 0)) order by t_orderID desc"
        End If
        Dim theSelectCommand As New SqlCommand(SELECTsql, DBConnection)
        ' A Nothing query becomes an empty string, which turns the pattern into '%%' and matches
        ' every non-NULL value.
        theSelectCommand.Parameters.AddWithValue("@searchQuery", If(searchQuery, ""))
        Dim theSQLDataReader As SqlDataReader
        Dim fetchedList = New List(Of JALRATIX.DTO.Order.orderDTO)
        Try
            theSelectCommand.Connection.Open()
            theSQLDataReader = theSelectCommand.ExecuteReader
            While theSQLDataReader.Read()
                Dim theDTO As JALRATIX.DTO.Order.orderDTO = New JALRATIX.DTO.Order.orderDTO
                theDTO.t_orderIDProperty = theSQLDataReader("t_orderID")
                theDTO.t_customerProperty = theSQLDataReader("t_customer")
                theDTO.t_staffStringProperty = theSQLDataReader("t_staffString")
                ' The DTO receives formatted strings, not raw values: the net total is shown in
                ' the culture's currency format and the date in its long date format.
                theDTO.OrderTotalStringProperty = String.Format("{0:C}", CDbl(theSQLDataReader("t_orderTotal")))
                theDTO.DateStringProperty = FormatDateTime(theSQLDataReader("t_date"), DateFormat.LongDate)
                fetchedList.Add(theDTO)
            End While
        Catch ex As Exception
            errorDAO.insertError("A23 " & ex.Message)
        Finally
            theSelectCommand.Connection.Close()
        End Try
        Return fetchedList
    End Function

    ''' <summary>
    ''' Marks an order as printed by setting isPrinted to 1. This drops it from the
    ''' getUnprintedMobileOrders count and from searchUnprintedOrders results. It returns the number
    ''' of rows changed, which is 0 when no order has that ID or a SqlException was logged.
    ''' </summary>
    Public Function updateUnprintedOrderStatus(ByVal orderID As Integer) As Integer Implements orderDAO.updateUnprintedOrderStatus
        Dim theRowsAffected As Integer
        Dim theSQLUpdateCommand As New SqlCommand
        theSQLUpdateCommand.CommandText = "update orders set isPrinted = 1 where t_orderID = " & orderID & ""
        theSQLUpdateCommand.Connection = DBConnection
        Try
            DBConnection.Open()
            theRowsAffected = theSQLUpdateCommand.ExecuteNonQuery()
        Catch sqlException As SqlException
            errorDAO.insertError("A24 " & sqlException.Message)
        Finally
            theSQLUpdateCommand.Connection.Close()
        End Try
        Return theRowsAffected
    End Function

    ''' <summary>
    ''' Returns the notes of the highest-ID visible order dated today whose notes contain "TAKEAWAY:
    ''' ", or an empty string if there is none. "Today" comes from the client's clock, with year,
    ''' month and day compared separately against the stored t_date.
    ''' </summary>
    Public Function getLastTakeawayID() As String Implements orderDAO.getLastTakeawayID
        Dim SELECTsql As String = "Select top 1 isnull(t_orderNotes,'') as t_orderNotes from orders where t_show = 1 and t_orderNotes like '%TAKEAWAY: %' and year(t_date) = '" & Year(Now) & "' and month(t_date) = '" & Month(Now) & "' and day(t_date) = '" & Now.Day & "' order by t_orderID DESC"
        Dim theSelectCommand As New SqlCommand(SELECTsql, DBConnection)
        Dim theSQLDataReader As SqlDataReader
        Dim resultString As String = ""
        Try
            theSelectCommand.Connection.Open()
            theSQLDataReader = theSelectCommand.ExecuteReader()
            While theSQLDataReader.Read()
                resultString = theSQLDataReader("t_orderNotes")
            End While
        Catch ex As Exception
            errorDAO.insertError("25 " & ex.Message)
        Finally
            theSelectCommand.Connection.Close()
        End Try
        Return resultString
    End Function

    ''' <summary>
    ''' Lists one open entry per table name, where the table name is the order notes cast to
    ''' varchar(250). It first takes visible orders dated today or yesterday by the client clock and
    ''' keeps those whose net total minus non-Account payments exceeds 0.5. For each table name it
    ''' keeps the lowest order ID, joins back for that order's date, and computes the minutes
    ''' elapsed on the server clock. For example, a 30 total paid 29.60 in cash is not open, while
    ''' one paid 29 is. An order settled only on Account stays open.
    ''' </summary>
    Public Function getOpenRestaurantOrders() As System.Collections.Generic.List(Of JALRATIX.DTO.Order.openOrders) Implements orderDAO.getOpenRestaurantOrders
        Dim SELECTsql As String = ""
        SELECTsql = "Select A.*, isnull(B.isPrinted, '') as isPrinted from ("
        SELECTsql += vbCrLf & "Select XX.t_date, XX.t_orderID, DATEDIFF(minute, XX.t_date ,{fn NOW()}) as timeDifference, YY.tableName from"
        SELECTsql += vbCrLf & "(select t_date, t_orderID from orders where t_show = 1) XX,"
        ' AddDays(0) and AddDays(-1) give today's and yesterday's year, month and day, so an order
        ' started before midnight still appears the next morning.
        SELECTsql += vbCrLf & "((Select CAST(A.t_orderNotes as varchar(250)) as tableName, min(A.t_orderID) as t_orderID from (SELECT * FROM orders where t_show = 1 and ((year(t_date) = " & Now.AddDays(0).Year & " and month(t_date) = " & Now.AddDays(0).Month & " and day(t_date) = " & Now.AddDays(0).Day & ") or (year(t_date) = " & Now.AddDays(-1).Year & " and month(t_date) = " & Now.AddDays(-1).Month & " and day(t_date) = " & Now.AddDays(-1).Day & "))) A, (Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders) C where A.t_orderID = C.t_orderID and (C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) > 0.5 Group By CAST(A.t_orderNotes as varchar(250)))) YY"
        SELECTsql += vbCrLf & "where XX.t_orderID = YY.t_orderID"
        SELECTsql += vbCrLf & ") A left join "
        ' For each table name, B keeps only the billPrintLog row with the highest ID for that name
        ' across the whole log, and only if that print happened today. A table whose latest print
        ' was on an earlier day gets no B row.
        SELECTsql += vbCrLf & "(SELECT DISTINCT ID, datePrinted, tableName as isPrinted FROM billPrintLog t1 WHERE year(datePrinted) = " & Year(Now) & " and month(datePrinted) = " & Month(Now) & " and day(datePrinted) = " & Now.Day & " and ID IN (SELECT TOP 1 ID FROM billPrintLog t2 WHERE t2.tableName = t1.tableName ORDER BY ID DESC)) B"
        ' Both sides use the database default collation so the text comparison works even when the
        ' two columns are collated differently. A print counts only if it happened after the
        ' order's date, so a bill printed for an earlier order on the same table does not mark the
        ' current one.
        SELECTsql += vbCrLf & "on A.tableName COLLATE DATABASE_DEFAULT = B.isPrinted COLLATE DATABASE_DEFAULT and CAST(A.t_date AS datetime) < CAST(B.datePrinted AS datetime)"
        Dim theSelectCommand As New SqlCommand(SELECTsql, DBConnection)
        Dim theSQLDataReader As SqlDataReader
        Dim openOrdersList As List(Of JALRATIX.DTO.Order.openOrders) = New List(Of JALRATIX.DTO.Order.openOrders)
        Try
            theSelectCommand.Connection.Open()
            theSQLDataReader = theSelectCommand.ExecuteReader
            While theSQLDataReader.Read()
                Dim theDTO As JALRATIX.DTO.Order.openOrders = New JALRATIX.DTO.Order.openOrders
                theDTO.TableNameProperty = theSQLDataReader("tableName")
                theDTO.MinuteDifferenceProperty = theSQLDataReader("timeDifference")
                theDTO.OrderIDProperty = CInt(theSQLDataReader("t_orderID"))
                ' An unmatched left join gives an empty isPrinted through the outer isnull, which
                ' maps to 0. Any matching print log name maps to 1.
                If theSQLDataReader("isPrinted") = "" Then
                    theDTO.isPrintedProperty = 0
                Else
                    theDTO.isPrintedProperty = 1
                End If
                openOrdersList.Add(theDTO)
            End While
        Catch ex As Exception
            errorDAO.insertError("A26 " & ex.Message)
        Finally
            theSelectCommand.Connection.Close()
        End Try
        Return openOrdersList
    End Function

    ''' <summary>
    ''' Finds every visible order, from any date, whose net total minus non-Account payments exceeds
    ''' 0.5, then keeps on the client only those whose notes contain "TAKEAWAY:". Each DTO carries
    ''' the notes, the minutes since the order date, the full ID in theOrderIDProperty, and a short
    ''' display ID in OrderIDProperty.
    ''' </summary>
    Public Function getOpenTakeawayOrders() As System.Collections.Generic.List(Of JALRATIX.DTO.Order.openOrders) Implements orderDAO.getOpenTakeawayOrders
        Dim SELECTsql As String = "Select t_orderID, CAST(t_orderNotes as varchar(250)) as tableName, DATEDIFF(minute, t_date ,{fn NOW()}) as timeDifference from orders where t_orderID in (Select A.t_orderID from (SELECT * FROM orders where t_show = 1) A, (Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders) C where A.t_orderID = C.t_orderID and (C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) > 0.5) "
        Dim theSelectCommand As New SqlCommand(SELECTsql, DBConnection)
        Dim theSQLDataReader As SqlDataReader
        Dim openOrdersList As List(Of JALRATIX.DTO.Order.openOrders) = New List(Of JALRATIX.DTO.Order.openOrders)
        Try
            theSelectCommand.Connection.Open()
            theSQLDataReader = theSelectCommand.ExecuteReader
            While theSQLDataReader.Read()
                If theSQLDataReader("tableName").ToString.Contains("TAKEAWAY:") Then
                    Dim theDTO As JALRATIX.DTO.Order.openOrders = New JALRATIX.DTO.Order.openOrders
                    theDTO.TableNameProperty = theSQLDataReader("tableName")
                    ' The short ID is the whole number below 1000, and otherwise three digits
                    ' taken at a fixed offset: 4567 gives "567", 12345 gives "345" and 123456
                    ' gives "456". Because the offset stops at 3, a seven-digit ID such as 1234567
                    ' gives its middle digits "456".
                    If theSQLDataReader("t_orderID") <= 99999 Then
                        If theSQLDataReader("t_orderID") < 1000 Then
                            theDTO.OrderIDProperty = CStr(theSQLDataReader("t_orderID"))
                        ElseIf theSQLDataReader("t_orderID") < 10000 Then
                            theDTO.OrderIDProperty = CStr(theSQLDataReader("t_orderID")).ToString.Substring(1, 3)
                        Else
                            theDTO.OrderIDProperty = CStr(theSQLDataReader("t_orderID")).ToString.Substring(2, 3)
                        End If
                    Else
                        theDTO.OrderIDProperty = CStr(theSQLDataReader("t_orderID")).ToString.Substring(3, 3)
                    End If
                    ' Minutes are computed with the server's current time against t_date, while
                    ' the short and full IDs come from the same column.
                    theDTO.MinuteDifferenceProperty = theSQLDataReader("timeDifference")
                    theDTO.theOrderIDProperty = theSQLDataReader("t_orderID")
                    openOrdersList.Add(theDTO)
                End If
            End While
        Catch ex As Exception
            errorDAO.insertError("A27 " & ex.Message)
        Finally
            theSelectCommand.Connection.Close()
        End Try
        Return openOrdersList
    End Function

End Class
End Namespace
