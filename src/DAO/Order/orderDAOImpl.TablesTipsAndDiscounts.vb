' Stores and reads per-order details for table service: the table assignment (kept in the order's
' notes column, usually as 'TABLE: ' plus the table name), headcount, discounts and their notes,
' tips, change given, away-log entries, kitchen monitor rows and transaction records. Each method
' builds one SQL command on the shared DBConnection, opens it, runs it, logs a failure through
' errorDAO.insertError with its own code prefix, and closes the connection in Finally, so the
' connection is expected to be closed on entry. Numeric table IDs are turned into names with
' frmMain.getTableName before notes are matched. Several queries treat an order as open while its
' total minus discount exceeds the sum of its non-'Account' payments.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports JALRATIX.Common

Namespace DAO.Order
Partial Public Class orderDAOImpl
    Implements orderDAO

    ''' <summary>
    ''' Writes newTable into each order's notes exactly as given, with no 'TABLE: ' prefix added,
    ''' and marks the matching kitchenDisplay rows with newTable plus ' [ MERGED ]'. For a batch,
    ''' ExecuteNonQuery returns the rows changed by all the statements together: two IDs that each
    ''' match one order and one kitchen row give 4. An empty list leaves the query empty, so nothing
    ''' runs and 0 is returned.
    ''' </summary>
    Public Function updateTableNumbers(ByVal listOfOrderIDs As List(Of Integer), ByVal newTable As String) As Integer Implements orderDAO.updateTableNumbers
        Dim returnValue As Integer
        Dim query = ""
        Dim cmd As SqlCommand = New SqlCommand()
        For i As Integer = 0 To listOfOrderIDs.Count - 1
            ' Every statement in the batch reuses the single @newTable parameter added below, so
            ' one value serves all the orders.
            query += vbNewLine & "update orders set t_orderNotes = @newTable where t_orderID = " & listOfOrderIDs(i) & "; "
            query += vbNewLine & "update kitchenDisplay set tableName = @newTable + ' [ MERGED ]' where orderID = " & listOfOrderIDs(i) & "; "
        Next
        cmd.CommandText = query
        ' Nothing becomes an empty string, so the parameter always carries a value.
        cmd.Parameters.AddWithValue("@newTable", If(newTable, ""))
        cmd.Connection = DBConnection
        Try
            DBConnection.Open()
            If query <> "" Then returnValue = cmd.ExecuteNonQuery
        Catch ex As SqlException
            ' Only SqlException is caught here, so other exceptions reach the caller once Finally
            ' has closed the connection. After a SQL failure the method returns 0.
            errorDAO.insertError("A36 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Overwrites the stored headcount. The return value is the number of rows changed, which is 0
    ''' when no order has that ID or the SQL fails.
    ''' </summary>
    Public Function updateNumberOfPeople(ByVal orderID As Integer, ByVal newCount As Integer) As Integer Implements orderDAO.updateNumberOfPeople
        Dim returnValue As Integer

        Dim cmd As SqlCommand = New SqlCommand()
        cmd.CommandText = "update orders set [numberOfPeople] = " & newCount & " where t_orderID = " & orderID & ""
        cmd.Connection = DBConnection
        Try
            DBConnection.Open()
            returnValue = cmd.ExecuteNonQuery
        Catch ex As SqlException
            errorDAO.insertError("A37 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Returns a flat list read as pairs: [headcount, orderID]. XXX takes one visible order, with
    ''' no ordering, whose notes equal exactly 'TABLE: ' plus the name. Because YYY, which holds the
    ''' orders that still owe money, is attached by a left join, the XXX row comes back whether or
    ''' not a balance remains. A null headcount or ID comes back as 0. An empty list means no
    ''' visible order has that exact note.
    ''' </summary>
    Public Function getNumberOfPeopleForTable(ByVal tableID As Integer) As List(Of Integer) Implements orderDAO.getNumberOfPeopleForTable
        Dim Query As String = "Select XXX.* From"
        Query += "(SELECT top 1 isnull(numberOfPeople, '0') as numberOfPeople, isnull(t_orderID, '0') as t_orderID FROM orders where t_show = 1 and CAST(t_orderNotes as varchar(250)) = 'TABLE: ' + @tableName ) XXX"
        Query += " left join (Select A.t_orderID from (SELECT * FROM orders where t_show = 1) A, (Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders where CAST(t_orderNotes as varchar(250)) like '%TABLE: ' + @tableName + '%' and t_show = 1) C"
        Query += " where A.t_orderID = C.t_orderID and (C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) > 0) YYY"
        Query += " on XXX.t_orderID = YYY.t_orderID order by numberOfPeople desc"
        Dim Cmd As SqlCommand = New SqlCommand(Query, DBConnection)
        ' An ID with no name becomes an empty string, and the query then matches the bare 'TABLE:
        ' ' note.
        Cmd.Parameters.AddWithValue("@tableName", If(frmMain.getTableName(tableID), ""))
        Dim myReader As SqlDataReader
        Dim returnList = New List(Of Integer)
        Try
            Cmd.Connection.Open()
            myReader = Cmd.ExecuteReader()
            While myReader.Read()
                ' Item returns Object, and here it is converted implicitly to Integer. Headcount
                ' is always added first, then the order ID.
                returnList.Add(myReader.Item("numberOfPeople"))
                returnList.Add(myReader.Item("t_orderID"))
            End While
        Catch ex As Exception
            errorDAO.insertError("A38 " & ex.Message)
        Finally
            Cmd.Connection.Close()
        End Try
        Return returnList
    End Function

    ''' <summary>
    ''' Unlike updateTableNumbers, this resolves the name from a numeric table ID, adds the 'TABLE:
    ''' ' prefix and leaves kitchenDisplay untouched. The query is a non-empty literal, so the guard
    ''' below always passes.
    ''' </summary>
    Public Function updateTableNumber(ByVal orderID As Integer, ByVal newTable As Integer) As Integer Implements orderDAO.updateTableNumber
        Dim returnValue As Integer
        Dim Query As String
        Query = "update orders set t_orderNotes = 'TABLE: ' + @tableName where t_orderID = " & orderID & ""
        Dim cmd As SqlCommand = New SqlCommand()
        cmd.CommandText = Query
        cmd.Parameters.AddWithValue("@tableName", If(frmMain.getTableName(newTable), ""))
        cmd.Connection = DBConnection
        Try
            DBConnection.Open()
            If Query <> "" Then returnValue = cmd.ExecuteNonQuery
        Catch ex As SqlException
            errorDAO.insertError("A39 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Each log row takes its timestamp from the database server through {fn now()}, not from this
    ''' machine's clock. Null DTO fields are stored as empty strings.
    ''' </summary>
    Public Function addAwayLog(ByVal awayLogs As DTO.Order.awayLogsDTO) As Integer Implements orderDAO.addAwayLog
        Dim returnValue As Integer
        Dim cmd As SqlCommand = New SqlCommand()
        cmd.CommandText = "insert into [awayLogs] ([t_staff], [t_message], [t_table], [t_date]) values (@staff, @message, @table, {fn now()})"
        cmd.Parameters.AddWithValue("@staff", If(awayLogs.t_staffProperty, ""))
        cmd.Parameters.AddWithValue("@message", If(awayLogs.t_messageProperty, ""))
        cmd.Parameters.AddWithValue("@table", If(awayLogs.t_tableProperty, ""))
        cmd.Connection = DBConnection
        Try
            DBConnection.Open()
            returnValue = cmd.ExecuteNonQuery
        Catch ex As SqlException
            errorDAO.insertError("A40 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Returns the date of the visible order with the lowest ID whose notes equal exactly the
    ''' table's 'TABLE: ' text and whose unpaid amount is still above 0.5. Example: total 50,
    ''' discount 5 and non-Account payments of 44.6 leave 0.4, so that order is skipped. When no
    ''' order qualifies, the Date default (Nothing) is returned.
    ''' </summary>
    Public Function getFirstOrder(ByVal tableName As String) As Date Implements orderDAO.getFirstOrder
        Dim Query = "Select top 1 A.t_date from (SELECT * FROM orders where t_show = 1 and CAST(t_orderNotes as varchar(250)) = 'TABLE: ' + @tableName) A, (Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders) C where A.t_orderID = C.t_orderID and (C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) > 0.5 order by A.t_orderID asc"
        Dim Cmd As SqlCommand = New SqlCommand(Query, DBConnection)
        ' tableName must hold a numeric table ID. CInt runs before the Try, so a non-numeric value
        ' raises an exception to the caller.
        Cmd.Parameters.AddWithValue("@tableName", If(frmMain.getTableName(CInt(tableName)), ""))
        Dim myReader As SqlDataReader
        Dim returnValue As Date = Nothing
        Try
            Cmd.Connection.Open()
            myReader = Cmd.ExecuteReader()
            While myReader.Read()
                returnValue = myReader.Item("t_date")
            End While
        Catch ex As Exception
            errorDAO.insertError("A41 " & ex.Message)
        Finally
            Cmd.Connection.Close()
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Selects away-log rows for the table text on the same calendar day as t_date, at or after its
    ''' hour and minute. Seconds are ignored. Example: with t_date at 14:30, rows at 14:30 and 15:05
    ''' are returned, but 14:29 and anything on the next day are not. The query sets no ordering.
    ''' </summary>
    Public Function printAwayLogs(ByVal tableNumber As String, ByVal t_date As Date) As List(Of DTO.Order.awayLogsDTO) Implements orderDAO.printAwayLogs
        Dim Query = "SELECT isnull([t_staff],'') as [t_staff],isnull([t_message],'') as [t_message],[t_date] FROM [awayLogs] where [t_table] = @tableNumber and year(t_date) = " & t_date.Year & " and month(t_date) = " & t_date.Month & " and day(t_date) = " & t_date.Day & " and (DATEPART(HOUR, t_date) > " & t_date.Hour & " or (DATEPART(HOUR, t_date) = " & t_date.Hour & " and DATEPART(MINUTE, t_date) >= " & t_date.Minute & "))"
        Dim Cmd As SqlCommand = New SqlCommand(Query, DBConnection)
        Cmd.Parameters.AddWithValue("@tableNumber", If(tableNumber, ""))
        Dim myReader As SqlDataReader
        Dim returnList = New List(Of DTO.Order.awayLogsDTO)
        Dim returnValue As DTO.Order.awayLogsDTO
        Try
            Cmd.Connection.Open()
            myReader = Cmd.ExecuteReader()
            While myReader.Read()
                returnValue = New DTO.Order.awayLogsDTO()
                returnValue.t_dateProperty = myReader.Item("t_date")
                returnValue.t_staffProperty = myReader.Item("t_staff")
                returnValue.t_messageProperty = myReader.Item("t_message")
                returnList.Add(returnValue)
            End While
        Catch ex As Exception
            errorDAO.insertError("A42 " & ex.Message)
        Finally
            Cmd.Connection.Close()
        End Try
        Return returnList
    End Function

    ''' <summary>
    ''' Adds to the discount already stored rather than replacing it, and lowers t_gst by the
    ''' discount's GST-inclusive share at 10%, that is theDiscount/11. Example: a discount of 11
    ''' gives 11 - 11/1.1 = 1, so t_gst drops by 1 and t_discount rises by 11.
    ''' </summary>
    Public Function addDiscountToOrder(ByVal orderID As Integer, ByVal theDiscount As Double) As Integer Implements orderDAO.addDiscountToOrder
        Dim returnValue As Integer
        Dim cmd As SqlCommand = New SqlCommand()
        cmd.CommandText = "update orders set t_discount = t_discount + " & theDiscount & ", t_gst = t_gst - " & (theDiscount - (theDiscount / 1.1)) & " where t_orderID = " & orderID & ""
        cmd.Connection = DBConnection
        Try
            DBConnection.Open()
            returnValue = cmd.ExecuteNonQuery
        Catch ex As SqlException
            errorDAO.insertError("A43 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Adds one display row per call for the given monitor. Single quotes in t_text are doubled so
    ''' they are stored literally: "Chef's" is sent as 'Chef''s'. Replace runs before the Try, so
    ''' t_text must not be Nothing.
    ''' </summary>
    Public Function addToKitchenMonitor(ByVal t_orderID As Integer, ByVal t_monitor As Integer, ByVal t_text As String, ByVal t_qty As Integer) As Integer Implements orderDAO.addToKitchenMonitor
        Dim returnValue As Integer
        Dim cmd As SqlCommand = New SqlCommand()
        cmd.CommandText = "insert into [orderItemsDisplay] (t_orderID, t_monitor, t_item, t_qty) values (" & t_orderID & ", " & t_monitor & ", '" & t_text.Replace("'", "''") & "', " & t_qty & ")"
        cmd.Connection = DBConnection
        Try
            DBConnection.Open()
            returnValue = cmd.ExecuteNonQuery
        Catch ex As SqlException
            errorDAO.insertError("A44 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Replaces rather than adds: any earlier tip rows for the order are deleted before the new one
    ''' is inserted, so each call leaves one tip row. The return value counts both steps together,
    ''' for example 2 when one old tip is replaced and 1 for a first tip.
    ''' </summary>
    Public Function addTips(ByVal orderID As Integer, ByVal t_amount As Double) As Integer Implements orderDAO.addTips
        Dim returnValue As Integer
        Dim drawer As String = ""
        Try
            ' If the option is Nothing, or reading it throws (the Catch is empty), the tip is
            ' recorded with an empty drawer.
            If JALRATIX.Common.Constants.optionsDTO.T_cashDrawerProperty Is Nothing Then
                drawer = ""
            Else
                drawer = JALRATIX.Common.Constants.optionsDTO.T_cashDrawerProperty
            End If
        Catch ex As Exception

        End Try
        Dim cmd As SqlCommand = New SqlCommand()
        cmd.CommandText = "delete from tips where t_orderID = " & orderID & ";insert into [tips] (t_orderID, t_tip, t_cash_drawer) values (" & orderID & ", " & t_amount & ", @drawer)"
        cmd.Parameters.AddWithValue("@drawer", drawer)
        cmd.Connection = DBConnection
        Try
            DBConnection.Open()
            returnValue = cmd.ExecuteNonQuery
        Catch ex As SqlException
            errorDAO.insertError("A45 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Reads the tip with the highest ID for the order. If the order has no tip or the read fails,
    ''' it returns 0.
    ''' </summary>
    Public Function getTips(ByVal orderID As Integer) As Double Implements orderDAO.getTips
        Dim Query As String = "SELECT top 1 isnull([t_tip],'0') as [t_tip] FROM [tips] where [t_orderID] = " & orderID & " order by ID desc"
        Dim Cmd As SqlCommand = New SqlCommand(Query, DBConnection)
        Dim myReader As SqlDataReader
        Dim returnValue As Double = 0
        Try
            Cmd.Connection.Open()
            myReader = Cmd.ExecuteReader()
            While myReader.Read()
                returnValue = myReader.Item("t_tip")
            End While
        Catch ex As Exception
            errorDAO.insertError("A46 " & ex.Message)
        Finally
            Cmd.Connection.Close()
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Reads the total discount held on the order row, which addDiscountToOrder builds up. If no
    ''' order matches, it returns 0.
    ''' </summary>
    Public Function getDiscount(ByVal orderID As Integer) As Double Implements orderDAO.getDiscount
        Dim Query As String = "SELECT top 1 isnull([t_discount],'0') as [t_discount] FROM [orders] where [t_orderID] = " & orderID & ""
        Dim Cmd As SqlCommand = New SqlCommand(Query, DBConnection)
        Dim myReader As SqlDataReader
        Dim returnValue As Double = 0
        Try
            Cmd.Connection.Open()
            myReader = Cmd.ExecuteReader()
            While myReader.Read()
                returnValue = myReader.Item("t_discount")
            End While
        Catch ex As Exception
            errorDAO.insertError("A47 " & ex.Message)
        Finally
            Cmd.Connection.Close()
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Records a transaction with its amount and text fields, stamped with the server's current
    ''' time. Each text field has its single quotes doubled before concatenation, and that runs
    ''' before the Try, so a Nothing text property raises an exception to the caller. The count of
    ''' inserted rows is returned as a Double.
    ''' </summary>
    Public Function insertTyroTransaction(ByVal tyro As DTO.Order.tyroDTO) As Double Implements orderDAO.insertTyroTransaction
        Dim returnValue As Integer
        Dim cmd As SqlCommand = New SqlCommand()
        cmd.CommandText = "INSERT INTO [tyroTransactions]([t_amount],[t_status],[t_result],[t_auth_code],[t_trans_ref],[t_card_type],[t_gen_trans_id],[t_date_processed])VALUES ( " & tyro.t_amountProperty & ", '" & tyro.t_statusProperty.Replace("'", "''") & "', '" & tyro.t_resultProperty.Replace("'", "''") & "', '" & tyro.t_auth_codeProperty.Replace("'", "''") & "', '" & tyro.t_trans_refProperty.Replace("'", "''") & "', '" & tyro.t_card_typeProperty.Replace("'", "''") & "', '" & tyro.t_gen_trans_idProperty.Replace("'", "''") & "', {fn now()})"
        cmd.Connection = DBConnection
        Try
            DBConnection.Open()
            returnValue = cmd.ExecuteNonQuery
        Catch ex As SqlException
            errorDAO.insertError("A48 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Overwrites both the amount given and the change stored on the order.
    ''' </summary>
    Public Function updateOrderChange(ByVal orderID As Integer, ByVal t_given As Double, ByVal t_change As Double) As Integer Implements orderDAO.updateOrderChange
        Dim returnValue As Integer
        Dim cmd As SqlCommand = New SqlCommand()
        cmd.CommandText = "update orders set t_given = " & t_given & ", t_change = " & t_change & " where t_orderID = " & orderID & ""
        cmd.Connection = DBConnection
        Try
            DBConnection.Open()
            returnValue = cmd.ExecuteNonQuery
        Catch ex As SqlException
            errorDAO.insertError("A49 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return returnValue
    End Function

    Public Function getOrderNotes(ByVal orderID As Integer) As String Implements orderDAO.getOrderNotes
        ' Only the order with exactly this ID is read.
        Dim Query As String = "Select top 1 isnull(t_deliveredTo1, '') as t_deliveredTo1 from orders where t_orderID = " & orderID & " order by t_orderID desc"
        Dim Cmd As SqlCommand = New SqlCommand(Query, DBConnection)
        Dim myReader As SqlDataReader
        Dim returnValue As String = ""
        Try
            Cmd.Connection.Open()
            myReader = Cmd.ExecuteReader()
            While myReader.Read()
                ' Reads the t_deliveredTo1 column, not t_orderNotes, with leading and trailing
                ' spaces removed. If there is no row it returns an empty string.
                returnValue = myReader.Item("t_deliveredTo1").ToString.Trim()
            End While
        Catch ex As Exception
            errorDAO.insertError("A50 " & ex.Message)
        Finally
            Cmd.Connection.Close()
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' tableOrTA 0 selects today's visible orders whose notes contain 'TABLE: '; any other value
    ''' selects 'TAKEAWAY: ' orders. These are joined to the 75 newest non-'Account' payments. An
    ''' order with several such payments appears once for each payment. Pages of 32 rows are cut on
    ''' the client side while the reader is read.
    ''' </summary>
    Public Function getLastPaidTables(ByVal startingFrom As Integer, ByVal tableOrTA As Integer) As List(Of DTO.Order.reCallTableDTO) Implements orderDAO.getLastPaidTables
        Dim Query = ""
        If (tableOrTA = 0) Then
            Query += "Select A.t_orderID, A.t_orderNotes, B.t_paymentMethod from"
            ' "Today" comes from this machine's clock, and it is compared with the stored t_date
            ' by year, month and day.
            Query += vbNewLine & " (Select t_orderID, t_orderNotes from orders where t_show = 1 and year(t_date) = " & Year(Now()) & " and month(t_date) = " & Month(Now()) & " and day(t_date) = " & Microsoft.VisualBasic.DateAndTime.Day(Now()) & " and t_orderNotes like '%TABLE: %') A,"
            Query += vbNewLine & " (Select top 75 t_orderID, t_datePaid, t_paymentMethod FROM [payments] where t_paymentMethod <> 'Account' order by t_orderID desc) B"
            Query += vbNewLine & " where A.t_orderID = B.t_orderID order by A.t_orderID desc"
        Else
            Query += "Select A.t_orderID, A.t_orderNotes, B.t_paymentMethod from"
            Query += vbNewLine & " (Select t_orderID, t_orderNotes from orders where t_show = 1 and year(t_date) = " & Year(Now()) & " and month(t_date) = " & Month(Now()) & " and day(t_date) = " & Microsoft.VisualBasic.DateAndTime.Day(Now()) & " and t_orderNotes like '%TAKEAWAY: %') A,"
            Query += vbNewLine & " (Select top 75 t_orderID, t_datePaid, t_paymentMethod FROM [payments] where t_paymentMethod <> 'Account' order by t_orderID desc) B"
            Query += vbNewLine & " where A.t_orderID = B.t_orderID order by A.t_orderID desc"
        End If


        Dim Cmd As SqlCommand = New SqlCommand(Query, DBConnection)
        Dim myReader As SqlDataReader
        Dim returnValue = New List(Of DTO.Order.reCallTableDTO)
        Dim theDTO As DTO.Order.reCallTableDTO
        Try
            Cmd.Connection.Open()
            myReader = Cmd.ExecuteReader()
            Dim startAt As Integer = 0
            Dim goTo1 As Integer = 0
            Dim count1 As Integer = 0
            If startingFrom = 0 Then
                startAt = 0
            Else
                startAt = 32 * startingFrom
            End If
            ' Page n covers rows 32*n up to but not including 32*(n+1). Example: startingFrom 2
            ' keeps rows 64 to 95, and earlier rows are read and skipped.
            goTo1 = 32 * (startingFrom + 1)
            While myReader.Read()
                If (count1 >= startAt And count1 < goTo1) Then
                    theDTO = New DTO.Order.reCallTableDTO()
                    theDTO.OrderID = myReader.Item("t_orderID")
                    theDTO.Table = myReader.Item("t_orderNotes")
                    theDTO.Paid_How = myReader.Item("t_paymentMethod")
                    returnValue.Add(theDTO)
                End If
                count1 += 1
            End While
        Catch ex As Exception
            errorDAO.insertError("A51 " & ex.Message)
        Finally
            Cmd.Connection.Close()
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Reopens a paid order. It removes loyalty entries for the invoice and the non-'Account'
    ''' payments, then resets given to the order total and change to 0. Account payments stay, and
    ''' the open-balance checks in this class subtract only non-Account payments, so the order
    ''' counts as owing again. The return value is the total of rows changed by the three
    ''' statements.
    ''' </summary>
    Public Function reOpenInvoice(ByVal orderID As Integer) As Integer Implements orderDAO.reOpenInvoice
        Dim returnValue As Integer
        Dim cmd As SqlCommand = New SqlCommand()
        cmd.CommandText = "delete from customerLoyalty where t_invoice = " & orderID & "; delete from payments where t_orderID = " & orderID & " and t_paymentMethod <> 'Account'; update orders set t_given = t_orderTotal, t_change = 0 where t_orderID = " & orderID & ""
        cmd.Connection = DBConnection
        Try
            DBConnection.Open()
            returnValue = cmd.ExecuteNonQuery
        Catch ex As SqlException
            errorDAO.insertError("A52 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Replaces any existing discount note instead of appending to it, unlike addDiscountToOrder,
    ''' which adds to the amount. A Nothing note is stored as an empty string.
    ''' </summary>
    Public Function addDiscountNotesToOrder(ByVal orderID As Integer, ByVal theNote As String) As Integer Implements orderDAO.addDiscountNotesToOrder
        Dim returnValue As Integer
        Dim cmd As SqlCommand = New SqlCommand()
        cmd.CommandText = "update orders set t_discount_note = @theNote where t_orderID = " & orderID & ""
        cmd.Parameters.AddWithValue("@theNote", If(theNote, ""))
        cmd.Connection = DBConnection
        Try
            DBConnection.Open()
            returnValue = cmd.ExecuteNonQuery
        Catch ex As SqlException
            errorDAO.insertError("A53 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return returnValue
    End Function

End Class
End Namespace
