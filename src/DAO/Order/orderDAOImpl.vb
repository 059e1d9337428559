' Stores and reads orders, order items and payments in SQL Server for the ordering screens. The
' class holds one SqlConnection, and each method opens it, runs its SQL and closes it in a Finally
' block. createOrder returns the new order ID, which callers then put on the items passed to
' createOrderItems and on payments passed to addPayment. searchOrder and searchUnpaidOrders turn
' rows into orderDTO objects whose string properties are already formatted for display. Database
' errors are logged through errorDAO.insertError with a short code prefix, and the method returns
' 0 or the list built so far instead of throwing.
Imports JALRATIX.DTO.Order
Imports System.Data.SqlClient

Namespace DAO.Order
Partial Public Class orderDAOImpl
    Implements orderDAO

    ''' <summary>
    ''' One connection is shared by every method of the instance, and each method opens it on entry,
    ''' so calls on the same instance must not overlap or nest while another call has it open.
    ''' </summary>
    Dim DBConnection As SqlConnection
    ''' <summary>
    ''' Receives the error text from every catch block, prefixed A1 to A7 so the logged message
    ''' shows which method failed.
    ''' </summary>
    Public errorDAO As JALRATIX.DAO.simplyTouchForTakeaway.simplyTouchDAOImpl

    ''' <summary>
    ''' Builds the connection from Common.Constants.dbConnectionString without opening it; each
    ''' method opens it only for the length of its own query.
    ''' </summary>
    Sub New()
        errorDAO = New JALRATIX.DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        DBConnection = New SqlClient.SqlConnection(Common.Constants.dbConnectionString)
    End Sub

    ''' <summary>
    ''' Inserts one payment row and returns the row count from ExecuteNonQuery, which is 1 on
    ''' success and 0 when a SqlException was logged; other exception types still propagate after
    ''' the connection is closed.
    ''' </summary>
    Function addPayment(ByVal payment As paymentDTO, ByVal voucherID As String) As Integer Implements orderDAO.addPayment
        Dim cashDrawerProperty As String = ""
        ' A missing cash drawer setting is stored as an empty string.
        If (Common.Constants.optionsDTO.T_cashDrawerProperty Is Nothing) = True Then
            cashDrawerProperty = ""
        Else
            cashDrawerProperty = Common.Constants.optionsDTO.T_cashDrawerProperty
        End If
        Dim ret As Integer = Nothing
        Dim command As New SqlCommand
        ' The {fn now()} escape takes the payment time from the database server clock, not the
        ' local machine.
        command.CommandText = "insert into [payments] ([t_orderID], [t_paid], [t_datePaid], [t_paymentMethod], cashDrawer, paidBy, t_voucherID) values (@t_orderID, @t_paid, {fn now()}, @t_paymentMethod, @cashDrawer, @paidBy, @voucherID)"
        command.Parameters.AddWithValue("@t_orderID", CInt(payment.t_orderIDProperty))
        command.Parameters.AddWithValue("@t_paid", payment.paidProperty)
        command.Parameters.AddWithValue("@t_paymentMethod", payment.t_paymentMethodProperty)
        ' The recorded payer is the staff member currently held in frmMain.theStaffID, not a value
        ' carried on the payment object.
        command.Parameters.AddWithValue("@paidBy", frmMain.theStaffID)
        command.Parameters.AddWithValue("@cashDrawer", cashDrawerProperty)
        ' A Nothing voucher ID is saved as an empty string.
        command.Parameters.AddWithValue("@voucherID", If(voucherID, ""))
        command.Connection = DBConnection
        Try
            DBConnection.Open()
            ret = command.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("A1 " & ex.Message)
        Finally
            command.Connection.Close()
        End Try
        ' Runs even if the insert failed, and any exception it throws is swallowed, so the return
        ' value reflects only the insert.
        Try
            ' Only payments whose method is not exactly "Account" trigger deletePrintLogs for the
            ' order.
            If Not payment.t_paymentMethodProperty = "Account" Then
                deletePrintLogs("", payment.t_orderIDProperty)
            End If
        Catch ex2 As Exception

        End Try
        Return ret
    End Function

    ''' <summary>
    ''' Returns the payments for one order, oldest first by ID; on any error the list holds whatever
    ''' rows were read before the failure.
    ''' </summary>
    Function getPayments(ByVal t_orderID As Integer) As List(Of paymentDTO) Implements orderDAO.getPayments
        ' The order ID is an Integer, so concatenating it into the SQL text can only produce a
        ' number. isnull supplies defaults for null amount, order ID and method columns, but
        ' t_datePaid has none.
        Dim query As String = "SELECT [ID] as [t_ID], isnull([t_orderID], '0') as [t_orderID],isnull([t_paid], '0') as [t_paid],[t_datePaid],isnull([t_paymentMethod], '') as [t_paymentMethod] FROM [payments] where t_orderID = " & t_orderID & " order by ID ASC"
        Dim command As New SqlCommand(query, DBConnection)
        Dim reader As SqlDataReader
        Dim res As New List(Of paymentDTO)
        Try
            command.Connection.Open()
            reader = command.ExecuteReader
            While reader.Read = True
                Dim paymentObject As New paymentDTO
                paymentObject.paidProperty = reader("t_paid")
                paymentObject.t_datePaidProperty = reader("t_datePaid")
                paymentObject.t_IDProperty = reader("t_ID")
                paymentObject.t_orderIDProperty = reader("t_orderID")
                paymentObject.t_paymentMethodProperty = reader("t_paymentMethod")
                res.Add(paymentObject)
            End While
        Catch ex As Exception
            errorDAO.insertError("A2 " & ex.Message)
        Finally
            command.Connection.Close()
        End Try
        Return res
    End Function

    ''' <summary>
    ''' Creates an order and returns its new identity value, or 0 when an exception was logged.
    ''' </summary>
    Function createOrder(ByVal order As orderDTO) As Integer Implements orderDAO.createOrder
        ' Runs three statements in one batch: clear the bill print log, insert the order, then
        ' select scope_identity. The delete and insert return no result sets, so the reader's
        ' first result set is the identity row.
        Dim query As String = "Delete from billPrintLog where tableName = @tableName; insert into [orders] (t_customer, t_staff, t_staffString, t_soldTo1, t_soldTo2, t_soldTo3, t_deliveredTo1, t_deliveredTo2, t_deliveredTo3, t_orderNotes, t_gst, t_discount, t_orderTotal, t_date, t_given, t_change, t_customerID, numberOfPeople, t_driver, t_show) values (@t_customer, @t_staff, @t_staffString, @t_soldTo1, @t_soldTo2, @t_soldTo3, @t_deliveredTo1, @t_deliveredTo2, @t_deliveredTo3, @t_orderNotes, @t_gst, @t_discount, @t_orderTotal, {fn now()}, @t_given, @t_change, @t_customerID, @numberOfPeople, @t_driver, @t_show); select scope_identity() as t_orderID;"
        Dim command As New SqlCommand(query, DBConnection)
        ' The print log is matched on tableName using the order notes text, so the same notes
        ' value drives both the delete and the stored t_orderNotes.
        command.Parameters.AddWithValue("@tableName", order.t_orderNotesProperty)
        command.Parameters.AddWithValue("@t_customer", order.t_customerProperty)
        command.Parameters.AddWithValue("@t_staff", order.t_staffProperty)
        command.Parameters.AddWithValue("@t_staffString", order.t_staffStringProperty)
        command.Parameters.AddWithValue("@t_soldTo1", order.t_soldTo1Property)
        command.Parameters.AddWithValue("@t_soldTo2", order.t_soldTo2Property)
        command.Parameters.AddWithValue("@t_soldTo3", order.t_soldTo3Property)
        command.Parameters.AddWithValue("@t_deliveredTo1", order.t_deliveredTo1Property)
        command.Parameters.AddWithValue("@t_deliveredTo2", order.t_deliveredTo2Property)
        command.Parameters.AddWithValue("@t_deliveredTo3", order.t_deliveredTo3Property)
        command.Parameters.AddWithValue("@t_orderNotes", order.t_orderNotesProperty)
        command.Parameters.AddWithValue("@t_gst", order.t_gstProperty)
        command.Parameters.AddWithValue("@t_discount", order.t_discountProperty)
        command.Parameters.AddWithValue("@t_orderTotal", order.t_orderTotalProperty)
        command.Parameters.AddWithValue("@t_given", order.t_givenProperty)
        command.Parameters.AddWithValue("@t_change", order.t_changeProperty)
        command.Parameters.AddWithValue("@t_customerID", order.t_customerIDProperty)
        command.Parameters.AddWithValue("@numberOfPeople", order.NumberOfPeopleProperty)
        command.Parameters.AddWithValue("@t_driver", order.t_driverProperty)
        command.Parameters.AddWithValue("@t_show", order.t_showProperty)
        Dim t_orderID As Integer = 0
        Dim sqlReader As SqlDataReader
        Try
            command.Connection.Open()
            sqlReader = command.ExecuteReader
            While sqlReader.Read = True
                ' scope_identity comes back as a decimal and is converted to Integer here; for
                ' example, a new identity of 1542 returns 1542.
                t_orderID = sqlReader("t_orderID")
            End While
        Catch ex As Exception
            errorDAO.insertError("A3 " & ex.Message)
        Finally
            command.Connection.Close()
        End Try
        Return t_orderID
    End Function

    ''' <summary>
    ''' Writes two lists on one open connection. Items in orderItemsNew go to orderItemsTemp with
    ''' their P1 to P20 values, then items in orderItems go to orderItems without them. Returns the
    ''' total rows inserted, so 3 new items plus 5 items gives 8.
    ''' </summary>
    Function createOrderItems(ByVal orderItems As List(Of orderItemsDTO), ByVal orderItemsNew As List(Of orderItemsDTO)) As Integer Implements orderDAO.createOrderItems
        Dim qNE As String = "insert into [orderItemsTemp] (t_orderID, t_productID, t_dsca, t_qana, t_amta, t_copr, t_tax,P1,P2,P3,P4,P5,P6,P7,P8,P9,P10,P11,P12,P13,P14,P15,P16,P17,P18,P19,P20) values (@t_orderID, @t_productID, @t_dsca, @t_qana, @t_amta, @t_copr, @t_tax, @P1, @P2, @P3, @P4, @P5, @P6, @P7, @P8, @P9, @P10, @P11, @P12, @P13, @P14, @P15, @P16, @P17, @P18, @P19, @P20)"
        Dim q As String = "insert into [orderItems] (t_orderID, t_productID, t_dsca, t_qana, t_amta, t_copr, t_tax) values (@t_orderID, @t_productID, @t_dsca, @t_qana, @t_amta, @t_copr, @t_tax)"
        Dim res As Integer
        Try
            ' The connection stays open across every insert in both loops instead of reopening per
            ' row.
            DBConnection.Open()
            ' Each item's t_orderIDProperty must already hold the ID returned by createOrder,
            ' because nothing here sets it.
            For Each item As orderItemsDTO In orderItemsNew
                ' A fresh command per item lets its parameters be added once without clearing the
                ' previous item's values.
                Using command As New SqlCommand(qNE, DBConnection)
                    command.Parameters.AddWithValue("@t_orderID", item.t_orderIDProperty)
                    command.Parameters.AddWithValue("@t_productID", item.t_productIDProperty)
                    command.Parameters.AddWithValue("@t_dsca", item.t_dscaProperty)
                    command.Parameters.AddWithValue("@t_qana", item.t_qanaProperty)
                    command.Parameters.AddWithValue("@t_amta", item.t_amtaProperty)
                    command.Parameters.AddWithValue("@t_copr", item.t_coprProperty)
                    command.Parameters.AddWithValue("@t_tax", item.t_taxProperty)
                    command.Parameters.AddWithValue("@P1", item.P1_Property)
                    command.Parameters.AddWithValue("@P2", item.P2_Property)
                    command.Parameters.AddWithValue("@P3", item.P3_Property)
                    command.Parameters.AddWithValue("@P4", item.P4_Property)
                    command.Parameters.AddWithValue("@P5", item.P5_Property)
                    command.Parameters.AddWithValue("@P6", item.P6_Property)
                    command.Parameters.AddWithValue("@P7", item.P7_Property)
                    command.Parameters.AddWithValue("@P8", item.P8_Property)
                    command.Parameters.AddWithValue("@P9", item.P9_Property)
                    command.Parameters.AddWithValue("@P10", item.P10_Property)
                    command.Parameters.AddWithValue("@P11", item.P11_Property)
                    command.Parameters.AddWithValue("@P12", item.P12_Property)
                    command.Parameters.AddWithValue("@P13", item.P13_Property)
                    command.Parameters.AddWithValue("@P14", item.P14_Property)
                    command.Parameters.AddWithValue("@P15", item.P15_Property)
                    command.Parameters.AddWithValue("@P16", item.P16_Property)
                    command.Parameters.AddWithValue("@P17", item.P17_Property)
                    command.Parameters.AddWithValue("@P18", item.P18_Property)
                    command.Parameters.AddWithValue("@P19", item.P19_Property)
                    command.Parameters.AddWithValue("@P20", item.P20_Property)
                    ' The Try wraps both loops with no transaction, so after a SqlException the
                    ' rows inserted before it stay in the tables and res counts only those.
                    res += command.ExecuteNonQuery()
                End Using
            Next
            For Each item As orderItemsDTO In orderItems
                Using command As New SqlCommand(q, DBConnection)
                    command.Parameters.AddWithValue("@t_orderID", item.t_orderIDProperty)
                    command.Parameters.AddWithValue("@t_productID", item.t_productIDProperty)
                    command.Parameters.AddWithValue("@t_dsca", item.t_dscaProperty)
                    command.Parameters.AddWithValue("@t_qana", item.t_qanaProperty)
                    command.Parameters.AddWithValue("@t_amta", item.t_amtaProperty)
                    command.Parameters.AddWithValue("@t_copr", item.t_coprProperty)
                    command.Parameters.AddWithValue("@t_tax", item.t_taxProperty)
                    res += command.ExecuteNonQuery()
                End Using
            Next
        Catch ex As SqlException
            errorDAO.insertError("A4 " & ex.Message)
        Finally
            DBConnection.Close()
        End Try
        Return res
    End Function

    ''' <summary>
    ''' Finds visible orders (t_show = 1), newest first, with the filter chosen by searchOption, and
    ''' shapes each row into display strings. An option that matches none of the branches leaves the
    ''' query empty, so the failure is logged and an empty list comes back.
    ''' </summary>
    Function searchOrder(ByVal searchQuery As String, ByVal searchOption As String) As List(Of orderDTO) Implements orderDAO.searchOrder
        Dim query As String = ""
        If searchOption = "Order ID" Then
            ' t_orderID is matched with LIKE against the wrapped search text, so searching 12 also
            ' finds 120 and 312.
            query = "SELECT isnull(t_driver, 0) as t_driver, isnull(t_deliveredTo1, '') as t_deliveredTo1, isnull([t_orderNotes], '') as [t_orderNotes], isnull([fromMobile], '0') as [fromMobile],isnull([t_orderID], '0') as [t_orderID],isnull([t_customer], '') as [t_customer],isnull([t_staffString], '') as [t_staffString],isnull(t_orderTotal-t_discount, '0') as [t_orderTotal],[t_date] FROM [orders] where [t_orderID] like @searchQuery and t_show = 1 order by t_orderID desc"
        ElseIf searchOption = "Product Description" Then
            query = "SELECT isnull(t_driver, 0) as t_driver, isnull(t_deliveredTo1, '') as t_deliveredTo1, isnull([t_orderNotes], '') as [t_orderNotes], isnull([fromMobile], '0') as [fromMobile],isnull([t_orderID], '0') as [t_orderID],isnull([t_customer], '') as [t_customer],isnull([t_staffString], '') as [t_staffString],isnull(t_orderTotal-t_discount, '0') as [t_orderTotal],[t_date] FROM [orders] where t_show = 1 and t_orderID in (select t_orderID from orderItems where t_dsca like @searchQuery) order by t_orderID desc"
        ElseIf searchOption = "Order Notes" Then
            ' The explicit case-insensitive collation makes notes searches ignore letter case
            ' whatever the column's own collation is.
            query = "SELECT isnull(t_driver, 0) as t_driver, isnull(t_deliveredTo1, '') as t_deliveredTo1, isnull([t_orderNotes], '') as [t_orderNotes], isnull([fromMobile], '0') as [fromMobile],isnull([t_orderID], '0') as [t_orderID],isnull([t_customer], '') as [t_customer],isnull([t_staffString], '') as [t_staffString],isnull(t_orderTotal-t_discount, '0') as [t_orderTotal],[t_date] FROM [orders] where [t_orderNotes] like @searchQuery COLLATE SQL_Latin1_General_CP1_CI_AS and t_show = 1 order by t_orderID desc"
        ElseIf searchOption = "Customer Name" Then
            query = "SELECT isnull(t_driver, 0) as t_driver, isnull(t_deliveredTo1, '') as t_deliveredTo1, isnull([t_orderNotes], '') as [t_orderNotes], isnull([fromMobile], '0') as [fromMobile],isnull([t_orderID], '0') as [t_orderID],isnull([t_customer], '') as [t_customer],isnull([t_staffString], '') as [t_staffString],isnull(t_orderTotal-t_discount, '0') as [t_orderTotal],[t_date] FROM [orders] where [t_customer] like @searchQuery and t_show = 1 order by t_orderID desc"
        ElseIf searchOption = "Show All" Then
            ' Show All ignores the search text and caps the result at the newest 2500 orders.
            query = "SELECT top 2500 isnull(t_driver, 0) as t_driver, isnull(t_deliveredTo1, '') as t_deliveredTo1, isnull([t_orderNotes], '') as [t_orderNotes], isnull([fromMobile], '0') as [fromMobile], isnull([t_orderID], '0') as [t_orderID],isnull([t_customer], '') as [t_customer],isnull([t_staffString], '') as [t_staffString],isnull(t_orderTotal-t_discount, '0') as [t_orderTotal],[t_date] FROM [orders] where t_show = 1 order by t_orderID desc"
        End If

        Dim command As New SqlCommand(query, DBConnection)
        ' Wrapping the text in % makes every LIKE a substring match; an empty search text matches
        ' every row.
        command.Parameters.AddWithValue("@searchQuery", "%" & searchQuery & "%")
        Dim reader As SqlDataReader
        Dim res As New List(Of orderDTO)
        Try
            command.Connection.Open()
            reader = command.ExecuteReader
            While reader.Read = True
                Dim orderObject As New orderDTO
                orderObject.t_orderIDProperty = reader("t_orderID")
                ' The customer label starts as the order notes and is replaced only for takeaway
                ' orders below.
                orderObject.t_customerProperty = reader("t_orderNotes")
                ' For notes containing "TAKEAWAY: ", the label is taken from t_deliveredTo1 up to
                ' its first "- ", so "Sam - 12 High St" becomes "Sam ".
                If orderObject.t_customerProperty.Contains("TAKEAWAY: ") = True Then
                    If reader("t_deliveredTo1").ToString().Contains("- ") = True Then
                        orderObject.t_customerProperty = reader("t_deliveredTo1").ToString().Substring(0, reader("t_deliveredTo1").ToString().IndexOf("- "))
                    Else
                        orderObject.t_customerProperty = reader("t_deliveredTo1")
                    End If
                    ' If that leaves only blanks, the label falls back to the order notes.
                    If orderObject.t_customerProperty.ToString().Trim() = "" Then
                        orderObject.t_customerProperty = reader("t_orderNotes")
                    End If
                    ' A driver value of 0 marks a takeaway and gets "T/A: "; any other driver gets
                    ' "DEL: ".
                    If reader("t_driver") = 0 Then
                        orderObject.t_customerProperty = "T/A: " & orderObject.t_customerProperty
                    Else
                        orderObject.t_customerProperty = "DEL: " & orderObject.t_customerProperty
                    End If
                End If
                If CInt(reader("fromMobile")) = 1 Then
                    orderObject.t_staffStringProperty = CStr(reader("t_staffString")) & " (mobile)"
                Else
                    orderObject.t_staffStringProperty = reader("t_staffString")
                End If
                ' t_orderTotal here is already total minus discount from the query, formatted as
                ' currency for the current culture.
                orderObject.OrderTotalStringProperty = String.Format("{0:C}", CDbl(reader("t_orderTotal")))
                ' Produces the long date followed by a 12-hour time, such as the long date then "
                ' at: 07:45 PM".
                orderObject.DateStringProperty = FormatDateTime(reader("t_date"), DateFormat.LongDate) & " at: " & CDate(reader("t_date")).ToString("hh:mm tt")
                res.Add(orderObject)
            End While
        Catch ex As Exception
            errorDAO.insertError("A6 " & ex.Message)
        Finally
            command.Connection.Close()
        End Try
        Return res
    End Function

    ''' <summary>
    ''' Lists orders that still have money owed, with remaining computed in SQL. The SELECT returns
    ''' the raw order columns through A.* plus remaining, so the total shown is the order total
    ''' before discount while remaining is net of the discount.
    ''' </summary>
    Function searchUnpaidOrders(ByVal searchQuery As String, ByVal searchOption As String) As List(Of orderDTO) Implements orderDAO.searchUnpaidOrders
        Dim query As String = ""
        If searchOption = "Order Notes" Then
            ' remaining is (total minus discount) minus the sum of payments not made by Account.
            ' For example, a total of 50 with discount 5, a cash payment of 20 and an Account
            ' payment of 10 leaves 25.
            query = "Select A.*, (C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) as remaining from (SELECT * FROM orders where t_show = 1 and t_orderNotes like @searchQuery) A, (Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders) C where A.t_orderID = C.t_orderID order by A.t_orderID desc"
        ElseIf searchOption = "Show All" Then
            ' The top 200 limit applies before the remaining > 0 filter in the loop, so fewer than
            ' 200 rows can come back even when more unpaid orders exist.
            query = "Select top 200 A.*, (C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) as remaining from (SELECT * FROM orders where t_show = 1) A, (Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders) C where A.t_orderID = C.t_orderID order by A.t_orderID desc"
        ElseIf searchOption = "Company Name" Then
            query = "Select top 200 A.*, (C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) as remaining from (SELECT * FROM orders where t_show = 1) A, (Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders) C where A.t_orderID = C.t_orderID and A.t_customer like @searchQuery order by A.t_orderID desc"
        Else
            ' Any other option, including "View All Orders", filters by order ID with a LIKE
            ' substring match.
            query = "Select A.*, (C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) as remaining from (SELECT * FROM orders where t_show = 1 and t_orderID like @searchQuery) A, (Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders) C where A.t_orderID = C.t_orderID order by A.t_orderID desc"
        End If
        Dim command As New SqlCommand(query, DBConnection)
        command.Parameters.AddWithValue("@searchQuery", "%" & searchQuery & "%")
        Dim reader As SqlDataReader
        Dim res As New List(Of orderDTO)
        Try
            command.Connection.Open()
            reader = command.ExecuteReader
            While reader.Read = True
                Dim orderObject As New orderDTO
                orderObject.t_orderIDProperty = reader("t_orderID")
                ' The customer column is carried in t_staffStringProperty, and remaining goes into
                ' both t_givenStringProperty as currency text and t_orderTotalProperty as a
                ' number.
                orderObject.t_staffStringProperty = reader("t_customer")
                orderObject.OrderTotalStringProperty = String.Format("{0:C}", CDbl(reader("t_orderTotal")))
                orderObject.t_givenStringProperty = String.Format("{0:C}", CDbl(reader("remaining")))
                orderObject.DateStringProperty = FormatDateTime(reader("t_date"), DateFormat.LongDate)
                orderObject.t_orderTotalProperty = reader("remaining")
                ' Only "View All Orders" keeps every row; all other options drop orders whose
                ' remaining is zero or negative, so fully paid and overpaid orders are left out.
                If searchOption = "View All Orders" Then
                    res.Add(orderObject)
                Else
                    If CDbl(reader("remaining")) > 0 Then
                        res.Add(orderObject)
                    End If
                End If
            End While
        Catch ex As Exception
            errorDAO.insertError("A7 " & ex.Message)
        Finally
            command.Connection.Close()
        End Try
        Return res
    End Function

End Class
End Namespace
