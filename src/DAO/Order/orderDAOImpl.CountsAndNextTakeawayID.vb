' Reads and updates restaurant order state in SQL Server. Orders are grouped by the text of
' t_orderNotes, which serves as a table name such as a "TABLE:" or "TAKEAWAY: " label. An order
' counts as open when t_show = 1 and its total, less discount and less every payment not made by
' 'Account', exceeds 0.5. Each method builds its SQL, opens the shared DBConnection, reads or
' executes, logs a coded message through errorDAO.insertError on failure, and closes the
' connection in Finally. Each then returns whatever default or partial value it holds, so an error
' looks like an empty result to the caller.
Imports System.Data.SqlClient
Imports JALRATIX.DTO.Order

Namespace DAO.Order
Partial Public Class orderDAOImpl
    Implements orderDAO

    ''' <summary>
    ''' Counts open tables, based on the earliest open order per table name. YY keeps, for each
    ''' notes text, the lowest order ID that is still open. Joining it to XX restricts the result to
    ''' notes containing "TABLE:" and supplies that order's date. B holds, for each billPrintLog
    ''' table name, the row with the highest ID. B is left-joined only when that print is later than
    ''' the order date, and nothing filters on B afterwards.
    ''' </summary>
    Public Function getOpenTableCount() As Integer Implements orderDAO.getOpenTableCount
        Dim theCount As Integer
        Dim theSQLQuery As String
        theSQLQuery = "Select count(*) as totalCount from " &
                        "(Select XX.t_date, DATEDIFF(minute, XX.t_date ,{fn NOW()}) as timeDifference, YY.tableName from" &
                            "(select t_date, t_orderID from orders where CAST(t_orderNotes as varchar(250)) like '%TABLE:%' and t_show = 1) XX," &
                            "((Select CAST(A.t_orderNotes as varchar(250)) as tableName, min(A.t_orderID) as t_orderID from " &
                            "(SELECT * FROM orders where t_show = 1) A, " &
                            "(Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders) C " &
                            "where A.t_orderID = C.t_orderID and (C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) > 0.5 Group By " &
                            "CAST(A.t_orderNotes as varchar(250)))) YY " &
                            "where XX.t_orderID = YY.t_orderID) A " &
                            "left join (SELECT DISTINCT ID, datePrinted, tableName as isPrinted FROM billPrintLog t1 WHERE ID IN (SELECT TOP 1 ID FROM billPrintLog t2 WHERE t2.tableName = t1.tableName ORDER BY ID DESC)) B on " &
                                        "A.tableName COLLATE DATABASE_DEFAULT = B.isPrinted COLLATE DATABASE_DEFAULT and CAST(A.t_date AS datetime) < " &
                                            "CAST(B.datePrinted AS datetime)"

        Dim cmd As SqlCommand = New SqlCommand(theSQLQuery, DBConnection)
        Dim reader As SqlDataReader

        Try
            ' The connection is shared with the other methods, so it is opened here and closed in
            ' Finally on every path. If the query fails, theCount stays 0.
            cmd.Connection.Open()
            reader = cmd.ExecuteReader()
            ' The aggregate yields exactly one row, so the loop assigns once.
            While reader.Read()
                theCount = reader("totalCount")
            End While
        Catch ex As Exception
            errorDAO.insertError("A71 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return theCount
    End Function

    Public Function getTapNameByTable(tableNumber As Integer) As String Implements orderDAO.getTapNameByTable
        ' Taking the top 1 by descending ID returns the most recently inserted tap record for the
        ' table. The result stays empty when there is none or when the query fails.
        Dim theSQLQuery As String = "select top 1 tapName from tapDetails where tableNumber = " & tableNumber & " order by ID desc"
        Dim cmd As SqlCommand = New SqlCommand(theSQLQuery, DBConnection)
        Dim reader As SqlDataReader
        Dim tapName As String = String.Empty
        Try
            cmd.Connection.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()
                tapName = reader("tapName")
            End While
        Catch ex As Exception
            errorDAO.insertError("A72 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return tapName
    End Function

    ''' <summary>
    ''' Returns the lowest open order ID whose notes exactly equal tableName, or 0 when none
    ''' qualifies or the query fails.
    ''' </summary>
    Public Function getFirstOrderID(tableName As String) As Integer Implements orderDAO.getFirstOrderID
        Dim theSQLQuery As String
        Dim orderID As Integer
        ' The 0.5 threshold works like this. With a total of 20, a discount of 2 and 17.6 paid by
        ' non-Account methods, 0.4 remains and the order is excluded. If only 17 was paid, 1.0
        ' remains and the order is kept.
        theSQLQuery = "Select top 1 A.t_orderID from (SELECT * FROM orders where t_show = 1 and CAST(t_orderNotes as varchar(250)) = @tableName) A, " &
                        "(Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders) C where A.t_orderID = C.t_orderID and " &
                        "(C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) > 0.5 " &
                        "order by A.t_orderID asc"
        Dim cmd As SqlCommand = New SqlCommand(theSQLQuery, DBConnection)
        ' Nothing is mapped to an empty string so the parameter always carries a value. That value
        ' then matches only orders with empty notes.
        cmd.Parameters.AddWithValue("@tableName", If(tableName, String.Empty))
        Dim reader As SqlDataReader

        Try
            cmd.Connection.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()
                orderID = reader("t_orderID")
            End While
        Catch ex As Exception
            errorDAO.insertError("A73 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return orderID
    End Function

    ''' <summary>
    ''' Writes one discount note onto every open order that shares the notes text, and so the table,
    ''' of the given order. It returns the number of rows changed, or 0 on a SqlException.
    ''' </summary>
    Public Function addOrderDiscountNote(t_orderID As Integer, orderNote As String) As Integer Implements orderDAO.addOrderDiscountNote
        Dim addParts As New SqlCommand
        Dim sql As String = String.Empty
        Dim affectedRows As Integer

        ' Single quotes are doubled and CRLF pairs removed before the note is embedded as a
        ' literal. A Nothing note throws here, outside the Try, so the exception reaches the
        ' caller.
        sql = "Update orders set t_discount_note = '" & orderNote.Replace("'", "''").Replace(vbCrLf, "") & "' where t_orderID in ("
        ' The inner lookup fetches the notes text of t_orderID. If that order does not exist, the
        ' comparison is against NULL and no rows are updated.
        sql &= " Select A.t_orderID from (SELECT * FROM orders where t_show = 1 and CAST(t_orderNotes as varchar(250)) = (Select CAST(t_orderNotes as varchar(250)) from orders where t_orderID = '" & t_orderID & "')) A, "
        sql &= " (Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders) C "
        sql &= " where A.t_orderID = C.t_orderID and (C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) > 0.5)"
        addParts.CommandText = sql
        addParts.Connection = DBConnection
        Try
            DBConnection.Open()
            affectedRows = addParts.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("A74 " & ex.Message)
        Finally
            addParts.Connection.Close()
        End Try
        Return affectedRows
    End Function

    ''' <summary>
    ''' Removes bill print log entries for one table and returns the number of rows deleted, or 0 on
    ''' a SqlException.
    ''' </summary>
    Public Function deletePrintLogs(tableName As String, orderID As Integer) As Integer Implements orderDAO.deletePrintLogs
        Dim cmd As New SqlCommand
        Dim affectedRows As Integer
        ' A positive orderID takes precedence: the table name is taken from that order's notes and
        ' tableName is ignored.
        If orderID > 0 Then
            ' LIKE is used here, so any % or _ in the stored notes acts as a wildcard. A missing
            ' order yields NULL and deletes nothing.
            cmd.CommandText = "Delete from billPrintLog where tableName like (Select t_orderNotes from orders where t_orderID = " & orderID & ")"
        Else
            cmd.CommandText = "Delete from billPrintLog where tableName = @tableName"
            cmd.Parameters.AddWithValue("@tableName", If(tableName, String.Empty))
        End If
        cmd.Connection = DBConnection
        Try
            DBConnection.Open()
            affectedRows = cmd.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("A75 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return affectedRows
    End Function

    ''' <summary>
    ''' Returns the order's discount note with everything up to and including the first ":: "
    ''' removed. For example, "Staff:: 10% off" becomes "10% off". A note without that marker is
    ''' returned whole, and a missing order gives an empty string.
    ''' </summary>
    Public Function returnDiscountNote(invoice As Integer) As String Implements orderDAO.returnDiscountNote
        Dim theSQLQuery As String = "Select isnull(t_discount_note, '') as t_discount_note from [orders] where t_orderID = " & invoice
        Dim cmd As SqlCommand = New SqlCommand(theSQLQuery, DBConnection)
        Dim reader As SqlDataReader
        Dim theDiscountNote As String = String.Empty
        Try
            cmd.Connection.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()
                theDiscountNote = reader("t_discount_note")
            End While
        Catch ex As Exception
            errorDAO.insertError("A76 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        ' Any failure while trimming is swallowed, and the note is returned as read.
        Try
            If theDiscountNote.Trim <> "" AndAlso theDiscountNote.IndexOf(":: ") >= 0 Then
                theDiscountNote = theDiscountNote.Substring(theDiscountNote.ToString.IndexOf(":: ") + 3, theDiscountNote.Length - (theDiscountNote.ToString.IndexOf(":: ") + 3))
            End If
        Catch ex As Exception

        End Try
        Return theDiscountNote
    End Function

    Public Function returnJalmedorUnpaidTables() As List(Of String) Implements orderDAO.returnJalmedorUnpaidTables
        ' The date parts come from the client clock, while the 60-second age test uses the server
        ' clock. A table printed several times today appears once per print.
        Dim theSQLQuery As String = "Select tableName from billPrintLog where year(datePrinted) = " & Year(Now) & " and month(datePrinted) = " & Month(Now) & " and day(datePrinted) = " & Now.Day & " and DATEDIFF(ss, datePrinted, {fn now()}) > 60"
        Dim cmd As SqlCommand = New SqlCommand(theSQLQuery, DBConnection)
        Dim reader As SqlDataReader
        Dim tables As List(Of String) = New List(Of String)
        Try
            cmd.Connection.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()
                tables.Add(reader("tableName"))
            End While
        Catch ex As Exception
            errorDAO.insertError("A77 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return tables
    End Function

    ''' <summary>
    ''' Both variants compute the same inner rows. For each open, shown order of the named table,
    ''' orderTotal is the total less the discount, and remaining is orderTotal less the non-Account
    ''' payments. Only rows with remaining above 0.5 are kept. An empty list results when nothing
    ''' qualifies or the query fails.
    ''' </summary>
    Public Function getRestaurantTotalOrderAnyDay(tableName As String, tableOrTakeaway As Integer) As List(Of paymentRestaurantDTO) Implements orderDAO.getRestaurantTotalOrderAnyDay
        Dim theSQLQuery As String = ""
        ' With 0, the rows are grouped per order, giving one DTO per open order. Any other value
        ' sums them under the table name, giving at most one DTO because the name is fixed by the
        ' parameter.
        If tableOrTakeaway = 0 Then
            theSQLQuery = "Select X.t_orderID, sum(X.remaining) as totalRemaining, sum(orderTotal) as totalOrder from " &
                           "(Select A.t_orderID, CAST(A.t_orderNotes as varchar(250)) as tableName, C.t_orderTotal as orderTotal, " &
                                "(C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where " &
                                                        "t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) as remaining" &
                                " from (SELECT * FROM orders where t_show = 1 and CAST(t_orderNotes as varchar(250)) = @tableName) A, " &
                                                " (Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders) C " &
                                                                                "where A.t_orderID = C.t_orderID) " &
                        "X where X.remaining > 0.5 group by X.t_orderID"
        Else
            theSQLQuery = "Select X.tableName, sum(X.remaining) as totalRemaining, sum(orderTotal) as totalOrder from " &
                           "(Select A.t_orderID, CAST(A.t_orderNotes as varchar(250)) as tableName, C.t_orderTotal as orderTotal, " &
                                "(C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where " &
                                                        "t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) as remaining" &
                                " from (SELECT * FROM orders where t_show = 1 and CAST(t_orderNotes as varchar(250)) = @tableName) A, " &
                                                " (Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders) C " &
                                                                                "where A.t_orderID = C.t_orderID) " &
                        "X where X.remaining > 0.5 group by X.tableName"
        End If

        Dim cmd As SqlCommand = New SqlCommand(theSQLQuery, DBConnection)
        cmd.Parameters.AddWithValue("@tableName", If(tableName, String.Empty))
        Dim reader As SqlDataReader
        Dim tables As List(Of paymentRestaurantDTO) = New List(Of paymentRestaurantDTO)
        Try
            cmd.Connection.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()
                Dim restTotal As New paymentRestaurantDTO
                ' Only the field matching the grouping is filled; the other field of the DTO keeps
                ' its default.
                If tableOrTakeaway = 0 Then
                    restTotal.OrderIDProperty = CInt(reader("t_orderID"))
                Else
                    restTotal.TableNameProperty = reader("tableName")
                End If

                restTotal.OrderRemainingProperty = reader("totalRemaining")
                restTotal.orderTotalProperty = reader("totalOrder")
                tables.Add(restTotal)
            End While
        Catch ex As Exception
            errorDAO.insertError("A78 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return tables
    End Function

    Public Function getOpenTableCountString() As String Implements orderDAO.getOpenTableCountString
        ' The subquery reuses the open-table set from getOpenTableCount, but its rows are matched
        ' back to orders by t_date rather than by ID. Any order sharing one of those timestamps is
        ' therefore listed too.
        Dim theSQLQuery As String = "select t_orderID from orders where t_date in (Select t_date from " &
                        "(Select XX.t_date, DATEDIFF(minute, XX.t_date ,{fn NOW()}) as timeDifference, YY.tableName from" &
                            "(select t_date, t_orderID from orders where CAST(t_orderNotes as varchar(250)) like '%TABLE:%' and t_show = 1) XX," &
                            "((Select CAST(A.t_orderNotes as varchar(250)) as tableName, min(A.t_orderID) as t_orderID from " &
                            "(SELECT * FROM orders where t_show = 1) A, " &
                            "(Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders) C " &
                            "where A.t_orderID = C.t_orderID and (C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) > 0.5 Group By " &
                            "CAST(A.t_orderNotes as varchar(250)))) YY " &
                            "where XX.t_orderID = YY.t_orderID) A " &
                            "left join (SELECT DISTINCT ID, datePrinted, tableName as isPrinted FROM billPrintLog t1 WHERE ID IN (SELECT TOP 1 ID FROM billPrintLog t2 WHERE t2.tableName = t1.tableName ORDER BY ID DESC)) B on " &
                                        "A.tableName COLLATE DATABASE_DEFAULT = B.isPrinted COLLATE DATABASE_DEFAULT and CAST(A.t_date AS datetime) < " &
                                            "CAST(B.datePrinted AS datetime)) order by t_orderID ASC"
        Dim cmd As SqlCommand = New SqlCommand(theSQLQuery, DBConnection)
        Dim reader As SqlDataReader
        Dim theOrders As String = String.Empty
        Dim loopCount As Integer = 0
        Try
            cmd.Connection.Open()
            reader = cmd.ExecuteReader()
            ' The first row starts the message and later rows are appended with commas. For
            ' example, IDs 12 and 15 produce "Delete or Pay the following order(s): 12, 15". No
            ' rows leave the result empty.
            While reader.Read()
                If loopCount = 0 Then
                    theOrders = "Delete or Pay the following order(s): " & reader("t_orderID")
                Else
                    theOrders += ", " & reader("t_orderID")
                End If
                loopCount += 1
            End While
        Catch ex As Exception
            errorDAO.insertError("A79 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return theOrders
    End Function

    ''' <summary>
    ''' Chooses the takeaway number to use after theLastID, from the numbers 51 to 100 that no open
    ''' order currently holds. It returns -1 when all are taken, and 0 if the query throws.
    ''' </summary>
    Public Function getNextAvailableTakeawayID(theLastID As Integer) As Integer Implements orderDAO.getNextAvailableTakeawayID
        Dim theNextID As Integer
        Dim theSQLQuery As String = "Select t_orderID, CAST(t_orderNotes as varchar(250)) as tableName from orders " &
                        "A where t_show = 1 and " &
                        "((t_orderTotal-t_discount) - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) > 0.5 " &
                        "order by tableName ASC"
        Dim cmd As SqlCommand = New SqlCommand(theSQLQuery, DBConnection)
        Dim reader As SqlDataReader
        Dim takeawayOrderList As List(Of String) = New List(Of String)()
        Dim theCompleteList As List(Of String) = New List(Of String)()
        Try
            cmd.Connection.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()
                ' Only open, shown orders reach this point, so a number held by a paid order is
                ' free again.
                If reader("tableName").ToString.Contains("TAKEAWAY: ") Then
                    takeawayOrderList.Add(reader("tableName"))
                End If
            End While

            ' A number is free only when no collected name equals "TAKEAWAY: " followed by that
            ' number exactly. The numbers are stored in a string list and converted back when
            ' compared and returned.
            For i As Integer = 51 To 100
                Dim nextAvailableTakeawayNumber As Integer = 0
                For j As Integer = 0 To takeawayOrderList.Count - 1
                    If takeawayOrderList(j) = "TAKEAWAY: " & i Then
                        nextAvailableTakeawayNumber = -1
                        Exit For
                    End If
                Next
                If nextAvailableTakeawayNumber = 0 Then
                    theCompleteList.Add(i)
                End If
            Next

            ' When all 50 numbers are held, a modal error dialog is shown before returning. That
            ' dialog blocks the caller until it is closed.
            If theCompleteList.Count = 0 Then
                My.Forms.frmError.lblError.Text = "We cannot allocate a Takeaway ID. Please ensure that (at least) Takeaway ID 100 is paid!" & vbCrLf & "(Click Pay Order, select ID 100, pay then restart ELRODEX POS)."
                My.Forms.frmError.ShowDialog()
                theNextID = -1
            End If

            ' The first free number greater than theLastID is picked, wrapping to the smallest
            ' free one. For example, with free numbers {52, 58} and a last ID of 57, the result is
            ' 58. With a last ID of 58 the search wraps to 52.
            If theNextID <> -1 Then
                For j As Integer = 0 To theCompleteList.Count - 1
                    If theCompleteList(j) > theLastID Then
                        theNextID = theCompleteList(j)
                        Exit For
                    End If
                Next
                If theNextID = 0 Then
                    theNextID = theCompleteList(0)
                End If
            End If

        Catch ex As Exception
            errorDAO.insertError("A80 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return theNextID
    End Function

    ''' <summary>
    ''' Builds a text summary of the order's partial payments, such as "Cash: $11.50, VISA: $5.00",
    ''' using the current culture's currency format. The string is empty when there are none or the
    ''' query fails.
    ''' </summary>
    Public Function returnPartialPayment(orderID As Integer) As String Implements orderDAO.returnPartialPayment
        ' Each shown partialPay row is joined to its order item. The amount is t_amta plus t_tax
        ' percent of it; for example, 10 with a tax of 15 gives 11.5.
        Dim theSQLQuery As String = "Select isnull((t_amta+((t_tax * t_amta)/100)),0) as totalPaid, B.t_paidBy from (Select ID, t_orderID, t_amta, t_tax from orderItems where t_orderID = " & orderID & ") A, " &
                        "(Select t_orderItemID, t_paidBy from partialPay where t_show = 1) B where A.ID = B.t_orderItemID"
        Dim cmd As SqlCommand = New SqlCommand(theSQLQuery, DBConnection)
        Dim reader As SqlDataReader
        Dim theAmount As String = String.Empty
        Try
            cmd.Connection.Open()
            reader = cmd.ExecuteReader()
            Dim theTypeOfPayment As String = String.Empty
            ' Payment codes 0 to 4 map to labels. Any other code keeps the label of the previous
            ' row, or an empty label on the first row.
            While reader.Read()
                If reader("t_paidBy") = 0 Then
                    theTypeOfPayment = "Cash"
                ElseIf reader("t_paidBy") = 1 Then
                    theTypeOfPayment = "VISA"
                ElseIf reader("t_paidBy") = 2 Then
                    theTypeOfPayment = "MasterCard"
                ElseIf reader("t_paidBy") = 3 Then
                    theTypeOfPayment = "Amex"
                ElseIf reader("t_paidBy") = 4 Then
                    theTypeOfPayment = "Eftpos"
                End If

                ' The first entry has no leading comma, and each later entry is appended after ",
                ' ".
                If theAmount = "" Then
                    theAmount = theTypeOfPayment & ": " & String.Format("{0:C}", CDbl(reader("totalPaid")))
                Else
                    theAmount = theAmount & ", " & theTypeOfPayment & ": " & String.Format("{0:C}", CDbl(reader("totalPaid")))
                End If
            End While
        Catch ex As Exception
            errorDAO.insertError("A81 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return theAmount
    End Function
End Class
End Namespace
