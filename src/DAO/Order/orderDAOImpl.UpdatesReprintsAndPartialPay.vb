' Reads and writes order data for the point-of-sale screens: running order totals, payments, table
' covers, tab details, reprint records, partial payments, bill-print and deletion logs. Every
' method opens the shared DBConnection, runs one command or batch, and closes the connection in
' Finally, so calls must not overlap on that connection. Failures are written through errorDAO
' with a short code prefix, and the caller gets 0, an empty list or a blank string instead of an
' exception. A reprint is stored as a header row from addRePrintTable whose returned ID is then
' passed to addRePrintInvoices and later to getReprintByID. Three queries share one "open order"
' test: total minus discount minus all non-Account payments must exceed 0.5.
Imports JALRATIX.DTO.Order
Imports JALRATIX.BUS.Security
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports JALRATIX.BUS.KitchenDisplay
Imports System.Data.SqlClient

Namespace DAO.Order
Partial Public Class orderDAOImpl
    Implements orderDAO

#Region "PointOfSaleDAO"

    ''' <summary>
    ''' Adds each value to the order's stored running totals rather than replacing them, so callers
    ''' pass only the change. For example, a stored total of 30 and orderTotal 12.5 leaves 42.5.
    ''' Returns the number of rows updated, which is 0 for an unknown orderID. On a SqlException
    ''' nothing is returned explicitly, so the Integer default of 0 comes back.
    ''' </summary>
    Public Function updateOrder(ByVal orderID As Integer, ByVal gst As Double, ByVal discount As Double, ByVal orderTotal As Double, ByVal given As Double) As Integer Implements orderDAO.updateOrder
        Dim updateCommand As New SqlCommand
        updateCommand.CommandText = "update [orders] set [t_gst] = t_gst + " & gst & ", [t_discount] = t_discount + " & discount & ", [t_orderTotal] = t_orderTotal + " & orderTotal & ", [t_given] = t_given + " & given & " where t_orderID = " & orderID & ""
        updateCommand.Connection = DBConnection
        Try
            DBConnection.Open()
            Return updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("A54 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
    End Function

    Public Function updateOrderGetLastItemID(ByVal orderID As Integer) As Integer Implements orderDAO.updateOrderGetLastItemID
        ' Highest ID in orderItemsTemp for the order. Returns 0 when the order has no temp rows or
        ' the query fails. Taking this value before items are added, then passing it to
        ' getOrderItems_partTwo as startingID, limits that lookup to rows added afterwards.
        Dim theSql As String = "Select top 1 ID from orderItemsTemp where t_orderID = " & orderID & " order by ID desc"
        Dim theCommand As New SqlCommand(theSql, DBConnection)
        Dim theID As Integer = 0
        Try
            theCommand.Connection.Open()
            Dim dr As SqlDataReader = theCommand.ExecuteReader()
            While dr.Read()
                theID = dr("ID")
            End While
        Catch ex As Exception
            errorDAO.insertError("A55 " & ex.Message)
        Finally
            theCommand.Connection.Close()
        End Try
        Return theID
    End Function

    ''' <summary>
    ''' Returns the rows-affected count: 1 if the order has a payments row, 0 if it has none or on a
    ''' SqlException.
    ''' </summary>
    Public Function updateOrderPayment(ByVal orderID As Integer, ByVal paid As Double) As Integer Implements orderDAO.updateOrderPayment
        Dim addItemDisplayError As New SqlCommand
        ' The payment is added to t_paid on one payments row of the order.
        addItemDisplayError.CommandText = "update top (1) [payments] set [t_paid] = t_paid + " & paid & " where t_orderID = " & orderID & ""
        addItemDisplayError.Connection = DBConnection
        Try
            DBConnection.Open()
            Return addItemDisplayError.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("A56 " & ex.Message)
        Finally
            addItemDisplayError.Connection.Close()
        End Try
    End Function

    Public Function updateOrderGetLastItemID_2(ByVal orderID As Integer) As Integer Implements orderDAO.updateOrderGetLastItemID_2
        ' Same lookup as updateOrderGetLastItemID, but against orderItems instead of
        ' orderItemsTemp.
        Dim theSql As String = "Select top 1 ID from orderItems where t_orderID = " & orderID & " order by ID desc"
        Dim theCommand As New SqlCommand(theSql, DBConnection)
        Dim theID As Integer = 0
        Try
            theCommand.Connection.Open()
            Dim dr As SqlDataReader = theCommand.ExecuteReader()
            While dr.Read()
                theID = dr("ID")
            End While
        Catch ex As Exception
            errorDAO.insertError("A57 " & ex.Message)
        Finally
            theCommand.Connection.Close()
        End Try
        Return theID
    End Function

    Public Function getOrderItems_partTwo(ByVal orderID As Integer, ByVal startingID As Integer) As List(Of orderItemsDTO) Implements orderDAO.getOrderItems_partTwo
        ' Returns one DTO per distinct product, not per item row. Three items of the same product
        ' added after startingID give one entry, and quantities are not carried. Products with
        ' t_show other than 1 are dropped. Each null category or printer flag becomes 0 through
        ' isNull, so the DTO assignments never receive DBNull.
        Dim theSql As String = "SELECT t_productID, isNull(t_itemCategory,0) as t_itemCategory, isNull(t_sentToPrinter,0) as t_sentToPrinter, isNull(t_sentToPrinterBar,0) as t_sentToPrinterBar, isNull(t_sentToPrinterPizza,0) as t_sentToPrinterPizza , isNull(t_sentToPrinter_a,0) as t_sentToPrinter_a, isNull(t_sentToPrinter_b,0) as t_sentToPrinter_b, isNull(t_sentToPrinter_c,0) as t_sentToPrinter_c, isNull(t_sentToPrinter_d,0) as t_sentToPrinter_d, isNull(t_sentToPrinter_e,0) as t_sentToPrinter_e FROM [dbo].[products] where t_show = 1 and t_productID in (select distinct t_productID from [orderItemsTemp] where t_orderID = " & orderID & " and ID > " & startingID & ")"
        Dim theCommand As New SqlCommand(theSql, DBConnection)
        Dim tmpDTO As orderItemsDTO
        Dim theList As New List(Of orderItemsDTO)
        Try
            theCommand.Connection.Open()
            Dim dr As SqlDataReader = theCommand.ExecuteReader()
            While dr.Read()
                tmpDTO = New orderItemsDTO
                tmpDTO.t_productIDProperty = dr("t_productID")
                tmpDTO.t_itemCategoryProperty = dr("t_itemCategory")
                tmpDTO.t_sendToPrinterProperty = dr("t_sentToPrinter")
                tmpDTO.T_sentToPrinterBarProperty = dr("t_sentToPrinterBar")
                tmpDTO.T_sentToPrinterPizzaProperty = dr("t_sentToPrinterPizza")
                tmpDTO.t_printerAProperty = dr("t_sentToPrinter_a")
                tmpDTO.t_printerBProperty = dr("t_sentToPrinter_b")
                tmpDTO.t_printerCProperty = dr("t_sentToPrinter_c")
                tmpDTO.t_printerDProperty = dr("t_sentToPrinter_d")
                tmpDTO.t_printerEProperty = dr("t_sentToPrinter_e")
                theList.Add(tmpDTO)
            End While
        Catch ex As Exception
            errorDAO.insertError("A58 " & ex.Message)
        Finally
            theCommand.Connection.Close()
        End Try
        Return theList
    End Function

    Public Function getCoversByTable(ByVal tableName As String) As Integer Implements orderDAO.getCoversByTable
        ' Finds today's oldest open order, the lowest t_orderID, whose notes exactly equal the
        ' table name. "Today" comes from the client clock through Now. The notes are cast to
        ' varchar(250), so only their first 250 characters are compared. Open means total minus
        ' discount minus non-Account payments is above 0.5. For example, 40 - 0 - 39.60 = 0.40 is
        ' closed, while 40 - 0 - 39 = 1 is open.
        Dim theSql As String = "Select top 1 A.numberOfPeople from " & _
                               "(SELECT * FROM orders where t_show = 1 and CAST(t_orderNotes as varchar(250)) = @tableName " & _
                               "and year(t_date) = " & Now.Year & " and month(t_date) = " & Now.Month & " and day(t_date) = " & Now.Day & ") A, " & _
                               "(Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders) C where A.t_orderID = C.t_orderID and (C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) > 0.5 order by A.t_orderID asc"

        Dim theCommand As New SqlCommand(theSql, DBConnection)
        ' The table name is passed as a parameter, and a null name is sent as an empty string.
        theCommand.Parameters.AddWithValue("@tableName", If(tableName, ""))
        Dim covers As Integer = 0
        Try
            theCommand.Connection.Open()
            Dim dr As SqlDataReader = theCommand.ExecuteReader()
            While dr.Read()
                ' With top 1 the loop runs at most once. Covers stay 0 when no open order matches.
                covers = dr("numberOfPeople")
            End While
        Catch ex As Exception
            covers = 0
            errorDAO.insertError("A59 " & ex.Message)
        Finally
            theCommand.Connection.Close()
        End Try
        Return covers
    End Function

    Public Function updateCoversByTable(ByVal tableName As String, ByVal newCovers As Integer) As Integer Implements orderDAO.updateCoversByTable
        Dim updateCover As New SqlCommand
        ' This uses the same open-order rule and today filter as getCoversByTable, so it updates
        ' the order that getCoversByTable reads. It returns 1 if a row changed and 0 if no open
        ' order matched.
        updateCover.CommandText = "update orders set numberOfPeople = " & newCovers & " where t_orderID = " & _
                                   "(Select top 1 A.t_orderID from " & _
                               "(SELECT * FROM orders where t_show = 1 and CAST(t_orderNotes as varchar(250)) = @tableName " & _
                               "and year(t_date) = " & Now.Year & " and month(t_date) = " & Now.Month & " and day(t_date) = " & Now.Day & ") A, " & _
                               "(Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders) C where A.t_orderID = C.t_orderID and (C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) > 0.5 order by A.t_orderID asc)"
        ' The same null-to-empty rule as getCoversByTable, so both methods select against the same
        ' value.
        updateCover.Parameters.AddWithValue("@tableName", If(tableName, ""))
        updateCover.Connection = DBConnection
        Try
            DBConnection.Open()
            Return updateCover.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("A60 " & ex.Message)
        Finally
            updateCover.Connection.Close()
        End Try
    End Function

    Public Function addRePrintTable(ByVal tableName As String, ByVal theCount As Integer) As Integer Implements orderDAO.addRePrintTable
        ' Logs one reprint request with the staff ID and name read from frmMain and the server's
        ' current time. Apostrophes in the staff name and table name are doubled so they stay
        ' inside the SQL string literals. scope_identity in the same batch returns the new row's
        ' ID.
        Dim theSql As String = "insert into reprintTable (t_staff, t_staffName, t_table, t_count, t_date) values (" & _
                                frmMain.theStaffID & ", '" & frmMain.theStaffName.Replace("'", "''") & "','" & tableName.Replace("'", "''") & "'," & theCount & ", {fn now()}); select scope_identity() as ID;"
        Dim theCommand As New SqlCommand(theSql, DBConnection)
        Dim newID As Integer = 0
        Try
            theCommand.Connection.Open()
            Dim dr As SqlDataReader = theCommand.ExecuteReader()
            While dr.Read()
                newID = dr("ID")
            End While
        Catch ex As Exception
            errorDAO.insertError("A61 " & ex.Message)
        Finally
            theCommand.Connection.Close()
        End Try
        ' Returns 0 if the insert or the read failed. That value must not be passed to
        ' addRePrintInvoices as a header ID.
        Return newID
    End Function

    ''' <summary>
    ''' Builds one batch with an insert per invoice number, each linked to the header ID from
    ''' addRePrintTable. ExecuteNonQuery adds up the rows of all statements, so a list of 3 invoices
    ''' returns 3.
    ''' </summary>
    Public Function addRePrintInvoices(ByVal tableID As Integer, ByVal allInvoices As List(Of Integer)) As Integer Implements orderDAO.addRePrintInvoices
        Dim theSql As String = ""
        For i = 0 To allInvoices.Count - 1
            theSql &= " insert into reprintInvoices (tableID, t_invoice) values (" & tableID & ", " & allInvoices(i) & ");"
        Next
        Dim theCommand As New SqlCommand
        theCommand.CommandText = theSql
        theCommand.Connection = DBConnection
        Try
            DBConnection.Open()
            Return theCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("A62 " & ex.Message)
        Finally
            theCommand.Connection.Close()
        End Try
    End Function

    Public Function searchReprint() As List(Of rePrintDTO) Implements orderDAO.searchReprint
        ' Returns only the 200 newest reprint headers, newest first by ID.
        Dim theSql As String = "Select top 200 ID, t_staffName, t_table, t_count, t_date from reprintTable order by ID desc"
        Dim theCommand As New SqlCommand(theSql, DBConnection)
        Dim tmpDTO As rePrintDTO
        Dim theList As New List(Of rePrintDTO)
        Try
            theCommand.Connection.Open()
            Dim dr As SqlDataReader = theCommand.ExecuteReader()
            While dr.Read()
                tmpDTO = New rePrintDTO
                tmpDTO.IDProperty = dr("ID")
                tmpDTO.t_countProperty = dr("t_count")
                ' LongDate formatting keeps the day and drops the time of the reprint.
                tmpDTO.t_dateProperty = FormatDateTime(dr("t_date"), DateFormat.LongDate)
                tmpDTO.t_staffProperty = dr("t_staffName")
                tmpDTO.t_tableProperty = dr("t_table")
                theList.Add(tmpDTO)
            End While
        Catch ex As Exception
            errorDAO.insertError("A63 " & ex.Message)
        Finally
            theCommand.Connection.Close()
        End Try
        Return theList
    End Function

    Public Function getReprintByID(ByVal ID As Integer) As List(Of Integer) Implements orderDAO.getReprintByID
        ' Ordering by ID returns the invoices in the order addRePrintInvoices inserted them.
        Dim theSql As String = "select t_invoice from reprintInvoices where tableID = " & ID & " order by ID asc"
        Dim theCommand As New SqlCommand(theSql, DBConnection)
        Dim theList As New List(Of Integer)
        Try
            theCommand.Connection.Open()
            Dim dr As SqlDataReader = theCommand.ExecuteReader()
            While dr.Read()
                theList.Add(dr("t_invoice"))
            End While
        Catch ex As Exception
            errorDAO.insertError("A64 " & ex.Message)
        Finally
            theCommand.Connection.Close()
        End Try
        Return theList
    End Function

    Public Function addTapDetails(ByVal tableNumber As Integer, ByVal tapName As String, ByVal tapNumber As String) Implements orderDAO.addTapDetails
        Dim addTap As New SqlCommand
        ' The table number is an Integer written into the text. The tab name and number go in as
        ' parameters, with null sent as an empty string. The date is the server's current time.
        addTap.CommandText = " insert into tapDetails (tableNumber, tapName, tapNumber, t_date) values (" & tableNumber & ", @tapName, @tapNumber, {fn now()})"
        addTap.Parameters.AddWithValue("@tapName", If(tapName, ""))
        addTap.Parameters.AddWithValue("@tapNumber", If(tapNumber, ""))
        addTap.Connection = DBConnection
        Try
            DBConnection.Open()
            Return addTap.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("A65 " & ex.Message)
        Finally
            addTap.Connection.Close()
        End Try
        Return 0
    End Function

    Public Function getTapDetails(ByVal tableNumber As Integer, ByVal nameOrNumber As Integer) As String Implements orderDAO.getTapDetails
        ' Only tabs recorded today by the client clock count, and the highest ID wins, so a later
        ' tab for the same table replaces an earlier one.
        Dim theSql As String = "Select top 1 tapName, tapNumber from tapDetails where tableNumber = " & tableNumber & " and year(t_date) = " & Now.Year & " and month(t_date) = " & Now.Month & " and day(t_date) = " & Now.Day & " order by ID desc"

        Dim theCommand As New SqlCommand(theSql, DBConnection)
        Dim theTap As String = ""
        Try
            theCommand.Connection.Open()
            Dim dr As SqlDataReader = theCommand.ExecuteReader()
            While dr.Read()
                ' A value of 1 returns the name alone. Any other value returns name and number
                ' joined by a space, for example "Sam 42".
                If nameOrNumber = 1 Then
                    theTap = dr("tapName")
                Else
                    theTap = dr("tapName") & " " & dr("tapNumber")
                End If
            End While
        Catch ex As Exception
            ' Assigning 0 to the String makes the error result the text "0", while no matching row
            ' leaves "".
            theTap = 0
            errorDAO.insertError("A66 " & ex.Message)
        Finally
            theCommand.Connection.Close()
        End Try
        Return theTap
    End Function

    Public Function isTakeawayPaid(ByVal orderID As Integer) As Integer Implements orderDAO.isTakeawayPaid
        ' Counts payment rows, not amounts. Any non-Account payment, even a partial one, gives a
        ' result above 0. Account payments are left out, as in the open-order test.
        Dim theSql As String = "Select count(*) as totalCount from payments where t_paymentMethod <> 'Account' and t_orderID = " & orderID & ""
        Dim theCommand As New SqlCommand(theSql, DBConnection)
        Dim theCount As Integer = 0
        Try
            theCommand.Connection.Open()
            Dim dr As SqlDataReader = theCommand.ExecuteReader()
            While dr.Read()
                theCount = dr("totalCount")
            End While
        Catch ex As Exception
            theCount = 0
            errorDAO.insertError("A67 " & ex.Message)
        Finally
            theCommand.Connection.Close()
        End Try
        Return theCount
    End Function

    ''' <summary>
    ''' Writes one partialPay row per DTO, pairing the order item ID with its t_paidBy value, the
    ''' current frmMain staff ID and server time, with t_show set to 1. All inserts go as a single
    ''' batch, and the return value is the total number of rows inserted.
    ''' </summary>
    Public Function addPartialPay(ByVal theIDs As List(Of partialPayDTO)) As Integer Implements orderDAO.addPartialPay
        Dim theSql As String = ""
        For i = 0 To theIDs.Count - 1
            theSql &= "insert into partialPay (t_paidBy, t_orderItemID, t_staffID, t_date, t_show) values (" & theIDs(i).t_paidByProperty & ", " & theIDs(i).t_IDProperty & ", " & frmMain.theStaffID & ", {fn now()}, 1); "
        Next
        Dim theCommand As New SqlCommand
        theCommand.CommandText = theSql
        theCommand.Connection = DBConnection
        Try
            DBConnection.Open()
            Return theCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("A68 " & ex.Message)
        Finally
            theCommand.Connection.Close()
        End Try
    End Function

    Public Function isPartialPayIDExist(ByVal theID As Integer) As Integer Implements orderDAO.isPartialPayIDExist
        ' Counts every partialPay row for the order item regardless of t_show. Any value above 0
        ' means a partial payment was recorded for that item.
        Dim theSql As String = "Select count(*) as totalCount from partialPay where t_orderItemID = " & theID
        Dim theCommand As New SqlCommand(theSql, DBConnection)
        Dim cunt As Integer = 0
        Try
            theCommand.Connection.Open()
            Dim dr As SqlDataReader = theCommand.ExecuteReader()
            While dr.Read()
                cunt = dr("totalCount")
            End While
        Catch ex As Exception
            errorDAO.insertError("A69 " & ex.Message)
        Finally
            theCommand.Connection.Close()
        End Try
        Return cunt
    End Function

    ''' <summary>
    ''' Adds one row per bill print, using the table name as a parameter, with null sent as an empty
    ''' string, and the server time.
    ''' </summary>
    Public Function addToPrintLog(ByVal tableName As String) As Integer Implements orderDAO.addToPrintLog
        Dim addTap As New SqlCommand
        addTap.CommandText = " insert into billPrintLog (tableName, datePrinted) values (@tableName, {fn now()})"
        addTap.Parameters.AddWithValue("@tableName", If(tableName, ""))
        addTap.Connection = DBConnection
        Try
            DBConnection.Open()
            Return addTap.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("A65 " & ex.Message)
        Finally
            addTap.Connection.Close()
        End Try
    End Function

    Public Function updateOrderIDforCustomer(ByVal orderID As Integer, ByVal customerID As Integer) As Integer Implements orderDAO.updateOrderIDforCustomer
        Dim updateCover As New SqlCommand
        ' Links the order to a customer by overwriting t_customerID. Returns 1 if the order exists
        ' and 0 otherwise.
        updateCover.CommandText = "update orders set t_customerID = " & customerID & " where t_orderID = " & orderID
        updateCover.Connection = DBConnection
        Try
            DBConnection.Open()
            Return updateCover.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("A66 " & ex.Message)
        Finally
            updateCover.Connection.Close()
        End Try
    End Function

    Public Function recordDeleteLog(ByVal orderID As Integer, ByVal theReason As String) As Integer Implements orderDAO.recordDeleteLog
        Dim addTap As New SqlCommand
        ' Only writes an audit row for the order, with the staff ID and name from frmMain and the
        ' given reason. The order itself is not changed here. Null name or reason is stored as an
        ' empty string.
        addTap.CommandText = "insert into deletedOrders (orderID, t_staff, t_staffName, t_date, t_notes) values (" & orderID & ", " & frmMain.theStaffID & ", @staffName, {fn now()}, @reason)"
        addTap.Parameters.AddWithValue("@staffName", If(frmMain.theStaffName, ""))
        addTap.Parameters.AddWithValue("@reason", If(theReason, ""))
        addTap.Connection = DBConnection
        Try
            DBConnection.Open()
            Return addTap.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("A67 " & ex.Message)
        Finally
            addTap.Connection.Close()
        End Try
    End Function

    Public Function getPartialPaymentType(ByVal theID As Integer) As Integer Implements orderDAO.getPartialPaymentType
        ' There is no ORDER BY, so when an item has several partialPay rows the loop keeps
        ' whichever row the server returns last. A null t_paidBy, a missing row or an error all
        ' give 0.
        Dim theSql As String = "Select isnull(t_paidBy, 0) as t_paidBy from partialPay where t_orderItemID = " & theID
        Dim theCommand As New SqlCommand(theSql, DBConnection)
        Dim paymentType As Integer = 0
        Try
            theCommand.Connection.Open()
            Dim dr As SqlDataReader = theCommand.ExecuteReader()
            While dr.Read()
                paymentType = dr("t_paidBy")
            End While
        Catch ex As Exception
            errorDAO.insertError("A68 " & ex.Message)
        Finally
            theCommand.Connection.Close()
        End Try
        Return paymentType
    End Function

    Public Function getOpenTakeawayCount() As Integer Implements orderDAO.getOpenTakeawayCount
        ' Counts open takeaway orders across all dates, with no today filter here. An order counts
        ' when "TAKEAWAY:" appears in the first 250 characters of its notes and it passes the same
        ' open test as getCoversByTable: total minus discount minus non-Account payments above
        ' 0.5.
        Dim theSql As String = "Select count(*) as totalCount from orders where CAST(t_orderNotes as varchar(250)) like '%TAKEAWAY:%' and t_orderID in " & _
                               "(Select A.t_orderID from " & _
                               "(SELECT * FROM orders where t_show = 1) A, " & _
                               "(Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders) C " & _
                               "where A.t_orderID = C.t_orderID and (C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) > 0.5) "
        Dim theCommand As New SqlCommand(theSql, DBConnection)
        Dim theCount As Integer = 0
        Try
            theCommand.Connection.Open()
            Dim dr As SqlDataReader = theCommand.ExecuteReader()
            While dr.Read()
                theCount = dr("totalCount")
            End While
        Catch ex As Exception
            errorDAO.insertError("A70 " & ex.Message)
        Finally
            theCommand.Connection.Close()
        End Try
        Return theCount
    End Function

#End Region

End Class
End Namespace
