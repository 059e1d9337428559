' Moves online orders from a remote order database into the local database, prints them as kitchen
' dockets and customer receipts, and keeps customer account links and balances in step between the
' two databases. downloadNewOrders reads confirmed orders for the store Constants.iTakeOut that
' are not yet taken, writes them locally in one transaction and flags them as taken online.
' getThenPrintNewOrders calls it, groups the local items by order and printer, prints each group,
' marks the order printed and prints one receipt per order through printOnlineOrder. Two instance
' connections are shared by the methods: DBConnection for the local database and DBConnection1 for
' the online one. Each is opened and closed inside a single call, so calls on one instance must
' not overlap. Most failures are swallowed and show up only as a zero, empty or partial result.
Imports JALRATIX.Common
Imports System.Data.SqlClient
Imports System.Net
Imports JALRATIX.DTO.OnlineOrdering
Imports JALRATIX.DTO.Printing
Imports JALRATIX.DTO.Product
Imports JALRATIX.DTO.Order
Imports JALRATIX.DAO.Customer

Namespace DAO.OnlineOrdering
    ''' <summary>
    ''' Members without an Implements clause, such as updateOnline, printOnlineOrder,
    ''' checkIfOrderIDinDatabase and syncAccounts, are public helpers outside the onlineOrderingDAO
    ''' interface.
    ''' </summary>
    Public Class onlineOrderingDAOImpl
        Implements onlineOrderingDAO

        ''' <summary>
        ''' Local database connection used by every local read and write in this instance. A
        ''' SqlConnection can be open only once at a time, so nested work is run on a fresh
        ''' onlineOrderingDAOImpl, which carries its own pair of connections. DBConnection1, below,
        ''' plays the same role for the online database named by the iTakeOutConnectionString app
        ''' setting.
        ''' </summary>
        Dim DBConnection As New SqlConnection(Constants.dbConnectionString)

        'Online DB
        Dim DBConnection1 As New SqlConnection(System.Configuration.ConfigurationManager.AppSettings("iTakeOutConnectionString"))

#Region "Notify"

        ''' <summary>
        ''' Returns 1 after a normal pass, whether or not anything was downloaded. It returns 0 when
        ''' the business-name check skips the work or the connectivity check fails, because the
        ''' function then ends without a Return. If any order in the batch is already stored
        ''' locally, the stored ones are flagged online, a message box is shown and none of the
        ''' batch is inserted on this call.
        ''' </summary>
        Public Function downloadNewOrders() As Integer Implements onlineOrderingDAO.downloadNewOrders
            ' Businesses whose name contains this text skip online downloading entirely. The
            ' stored name is upper-cased first, so the match ignores case.
            If (Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("CONCOURSE CAFE")) Then

            Else
                ' Set to 1 once a batch reaches the insert step. It only drives the alert sound at
                ' the end and stays set even if the insert later fails.
                Dim getForEmail As Integer = 0

                Try
                    ' Tests general internet reachability before touching the online database.
                    ' When offline the function leaves at once with 0, and the next call tries
                    ' again.
                    If (CheckForInternetConnection() = False) Then
                        Exit Function
                    Else
                        Dim connString1 As String = System.Configuration.ConfigurationManager.AppSettings("iTakeOutConnectionString")

                        Dim cmd As New SqlCommand

                        Dim getSQL As String = ""
                        ' A holds the items of every order for this store that is confirmed and
                        ' not yet taken, B adds the order header and C adds the product's nine
                        ' printer flags. The left joins keep every item row, and each row repeats
                        ' its order's header, so the loop below must fold the repeats back into
                        ' one order.
                        getSQL += " Select A.*, B.*, C.* from"
                        getSQL += " (Select orderID as orderID1, t_qty, t_productID as t_productID1, t_product, t_productPrice, t_productExtras, t_productExtrasPrice from orderItems where orderID in (select orderID from orders where storeID = " & Constants.iTakeOut & " and t_isProcessedInStore = 0 and t_confirmed = 1)) A left join"
                        getSQL += " (SELECT t_localCustomerID, orderID as orderID2,customerID,t_pickupOrDelivery,t_eta,t_firstname,t_lastname,t_email,t_mobile,t_company,t_line1,t_line2,t_suburb,t_notes,t_paid,t_confirmed,t_subTotal,t_delivery,t_total,t_delivery_year,t_delivery_month,t_delivery_day,t_delivery_hour,t_delivery_minute, t_order_year, t_order_month, t_order_day, t_order_hour, t_order_minute, t_discount FROM orders where storeID = " & Constants.iTakeOut & " and t_isProcessedInStore = 0 and t_confirmed = 1) B"
                        getSQL += " on A.orderID1 = B.orderID2 left join"
                        getSQL += " (select productID as t_productID2, t_printer0, t_printer1, t_printer2, t_printer3, t_printer4, t_printer5, t_printer6, t_printer7, t_printer8 from products) C"
                        ' Sorting by order ID keeps each order's item rows adjacent, which the
                        ' change-of-ID test in the loop depends on.
                        getSQL += " on A.t_productID1 = C.t_productID2 order by orderID1 ASC"

                        ' Uses its own new connection rather than DBConnection1, and that
                        ' connection is closed in the Finally below.
                        cmd = New SqlCommand(getSQL, New SqlConnection(connString1))

                        Dim reader As SqlDataReader
                        Dim mvarCurrentTime As String = String.Empty

                        Dim onlineOrderDTOList As New List(Of onlineOrderDTO)
                        Dim onlineOrderItemsList As New List(Of onlineOrderItems)

                        ' ID of the previous row's order. Starting at 0 means the first row always
                        ' opens a new order, as long as no order uses ID 0.
                        Dim tempOrderID As Integer = 0


                        Try
                            'Open Connection
                            cmd.Connection.Open()

                            ' Read the first record
                            reader = cmd.ExecuteReader()

                            While reader.Read()
                                ' A new header is built only when the order ID changes from the
                                ' previous row. Example: rows for orders 7, 7 and 9 make two
                                ' orders (7 and 9) and three items.
                                If (tempOrderID <> reader("orderID1")) Then

                                    Dim recOrdertmp As New onlineOrderDTO()

                                    ' The order time is rebuilt as text from its parts with no
                                    ' zero padding, so month 3, day 5, hour 9 and minute 7 give a
                                    ' string ending "-3-5 9:7:00.000". It is passed to the insert
                                    ' below as onlineDateProperty.
                                    mvarCurrentTime = "" & reader("t_order_year") & "-" & reader("t_order_month") & "-" & reader("t_order_day") & " " & reader("t_order_hour") & ":" & reader("t_order_minute") & ":00.000"

                                    recOrdertmp.customerIDProperty = reader("customerID")
                                    recOrdertmp.onlineDateProperty = mvarCurrentTime
                                    recOrdertmp.onlineOrderIDProperty = reader("orderID1")
                                    recOrdertmp.t_companyProperty = reader("t_company")
                                    recOrdertmp.t_delivery_dayProperty = reader("t_delivery_day")
                                    recOrdertmp.t_delivery_hourProperty = reader("t_delivery_hour")
                                    recOrdertmp.t_delivery_minuteProperty = reader("t_delivery_minute")
                                    recOrdertmp.t_delivery_monthProperty = reader("t_delivery_month")
                                    recOrdertmp.t_delivery_yearProperty = reader("t_delivery_year")
                                    recOrdertmp.t_deliveryProperty = reader("t_delivery")
                                    recOrdertmp.t_emailProperty = reader("t_email")
                                    recOrdertmp.t_etaProperty = reader("t_eta")
                                    recOrdertmp.t_firstnameProperty = reader("t_firstname")
                                    ' The insert below does not read this property; it writes a
                                    ' literal 0 into the local column.
                                    recOrdertmp.t_isProcessedInStoreProperty = 0
                                    recOrdertmp.t_lastnameProperty = reader("t_lastname")
                                    recOrdertmp.t_line1Property = reader("t_line1")
                                    recOrdertmp.t_line2Property = reader("t_line2")
                                    recOrdertmp.t_mobileProperty = reader("t_mobile")
                                    recOrdertmp.t_notesProperty = reader("t_notes")
                                    recOrdertmp.t_paidProperty = reader("t_paid")
                                    recOrdertmp.t_pickupOrDeliveryProperty = reader("t_pickupOrDelivery")
                                    recOrdertmp.t_subTotalProperty = reader("t_subTotal")
                                    recOrdertmp.t_suburbProperty = reader("t_suburb")
                                    recOrdertmp.t_totalProperty = reader("t_total")
                                    recOrdertmp.t_localCustomerIDProperty = reader("t_localCustomerID")
                                    recOrdertmp.t_discountProperty = reader("t_discount")


                                    onlineOrderDTOList.Add(recOrdertmp)

                                End If

                                ' Every row becomes an item, including the row that opened a new
                                ' order, so items and orders are linked only through
                                ' onlineOrderIDProperty.
                                Dim recOrderItemtmp As New onlineOrderItems()

                                recOrderItemtmp.onlineOrderIDProperty = reader("orderID1")
                                ' Printer flags come from the product row (C).
                                ' getOnlineOrdersKitchenLogs later routes the item to every
                                ' printer whose flag is 1.
                                recOrderItemtmp.t_printer0Property = reader("t_printer0")
                                recOrderItemtmp.t_printer1Property = reader("t_printer1")
                                recOrderItemtmp.t_printer2Property = reader("t_printer2")
                                recOrderItemtmp.t_printer3Property = reader("t_printer3")
                                recOrderItemtmp.t_printer4Property = reader("t_printer4")
                                recOrderItemtmp.t_printer5Property = reader("t_printer5")
                                recOrderItemtmp.t_printer6Property = reader("t_printer6")
                                recOrderItemtmp.t_printer7Property = reader("t_printer7")
                                recOrderItemtmp.t_printer8Property = reader("t_printer8")
                                recOrderItemtmp.t_productExtrasPriceProperty = reader("t_productExtrasPrice")
                                ' Extras lose their price tags through removeDollars, then the
                                ' HTML apostrophe entity is decoded and bold tags are stripped.
                                ' Example: "Extra &#39;hot&#39; $0.50" becomes "Extra 'hot'".
                                recOrderItemtmp.t_productExtrasProperty = removeDollars(reader("t_productExtras")).ToString.Replace("&#39;", "'").Replace("<strong>", "").Replace("</strong>", "")
                                ' The product ID is taken from the products table column, not from
                                ' the item's own t_productID1.
                                recOrderItemtmp.t_productIDProperty = reader("t_productID2")
                                recOrderItemtmp.t_productPriceProperty = reader("t_productPrice")
                                ' The product name gets the same entity and tag clean-up as the
                                ' extras but keeps any dollar text.
                                recOrderItemtmp.t_productProperty = reader("t_product").ToString.Replace("&#39;", "'").Replace("<strong>", "").Replace("</strong>", "")
                                recOrderItemtmp.t_qtyProperty = reader("t_qty")

                                onlineOrderItemsList.Add(recOrderItemtmp)

                                tempOrderID = reader("orderID1")

                            End While

                            reader.Close()


                        Catch ex As Exception
                            ' A failed read drops everything read so far, so no partial order is stored.
                            onlineOrderDTOList.Clear()
                            onlineOrderItemsList.Clear()
                        Finally
                            cmd.Connection.Close()
                        End Try

                        ' Collects the order IDs seen so far to catch one order appearing twice in
                        ' the folded list, which would happen if its rows were not adjacent.
                        ' Example: orders 7, 9, 7 set orderIDinArray to 1, and the whole batch is
                        ' refused with the first message.
                        Dim isOrderProcessed As List(Of Integer) = New List(Of Integer)
                        Dim orderIDinArray As Integer = 0

                        If onlineOrderDTOList.Count > 0 Then
                            For r As Integer = 0 To onlineOrderDTOList.Count - 1
                                For issor As Integer = 0 To isOrderProcessed.Count - 1
                                    If (isOrderProcessed.Item(issor) = onlineOrderDTOList.Item(r).onlineOrderIDProperty) Then
                                        orderIDinArray = 1
                                    End If
                                Next

                                isOrderProcessed.Add(onlineOrderDTOList.Item(r).onlineOrderIDProperty)
                            Next
                        End If

                        ' The batch proceeds only when no order ID repeats. Otherwise the final
                        ' Else shows a message, nothing is written and the orders stay unflagged
                        ' online.
                        If (orderIDinArray = 0) Then
                            Dim orderIDinDatabase As Integer = 0

                            ' Every order in the batch is checked, not just the first, so several
                            ' already-stored orders can be flagged online in one pass.
                            For t As Integer = 0 To onlineOrderDTOList.Count - 1
                                'Check to see if the order has already been added to powerDB
                                If (checkIfOrderIDinDatabase(onlineOrderDTOList.Item(t).onlineOrderIDProperty) > 0) Then
                                    ' One stored order blocks inserting the whole batch on this
                                    ' call. Once it is flagged online it drops out of the next
                                    ' download, and the remaining orders come through then.
                                    orderIDinDatabase = 1
                                    ' Stored locally but still unflagged online, so flag it now.
                                    updateOnline(New List(Of Integer) From {onlineOrderDTOList.Item(t).onlineOrderIDProperty})
                                End If
                            Next

                            If (orderIDinDatabase = 0) Then
                                If (onlineOrderDTOList.Count > 0) Then

                                    getForEmail = 1

                                    '*** Insert into powerDB ****************************
                                    Dim tmpSQL As String = String.Empty
                                    Dim tmpSQL1 As String = String.Empty
                                    Dim tmpSQL2 As String = String.Empty

                                    Dim insertCmd As New SqlCommand

                                    ' Starts at 0 and tracks the previous order's ID. It catches
                                    ' the same order twice in a row as a last guard before any SQL
                                    ' runs.
                                    Dim lastID As Integer

                                    ' Holds the IDs being inserted in this batch. After a
                                    ' successful local insert they are all flagged as taken online
                                    ' in one update.
                                    Dim alreadyInDatabase As List(Of Integer) = New List(Of Integer)

                                    For x As Integer = 0 To onlineOrderDTOList.Count - 1

                                        If (lastID = onlineOrderDTOList.Item(x).onlineOrderIDProperty) Then
                                            orderIDinDatabase = 1
                                        End If

                                        ' Each order gets its own parameter prefix so that all
                                        ' statements can share one command. Example: order index
                                        ' 2, field 13 (t_paid) is @o2_13.
                                        Dim op As String = "@o" & x & "_"

                                        ' Columns and values pair by position. @oN_0 to @oN_21
                                        ' fill onlineOrderID to t_delivery_minute, and
                                        ' t_isProcessedInStore and t_isProcessed are written as 0.
                                        ' onlineDate takes @oN_22, localDate is set by {fn now()},
                                        ' the ODBC escape for the current server time, and @oN_23
                                        ' and @oN_24 fill the local customer ID and the discount.
                                        ' Adding a column means changing this text and the
                                        ' parameter list below at the same position.
                                        tmpSQL = tmpSQL & "Insert into onlineOrders (onlineOrderID,customerID,t_pickupOrDelivery,t_eta,t_firstname,t_lastname,t_email,t_mobile,t_company,t_line1,t_line2,t_suburb,t_notes,t_paid,t_subTotal,t_delivery,t_total,t_delivery_year,t_delivery_month,t_delivery_day,t_delivery_hour,t_delivery_minute,t_isProcessedInStore,onlineDate,localDate,t_isProcessed, t_localCustomerID, t_discount) values (" & op & "0," & op & "1," & op & "2," & op & "3," & op & "4," & op & "5," & op & "6," & op & "7," & op & "8," & op & "9," & op & "10," & op & "11," & op & "12," & op & "13," & op & "14," & op & "15," & op & "16," & op & "17," & op & "18," & op & "19," & op & "20," & op & "21,0," & op & "22,{fn now()},0," & op & "23," & op & "24);"

                                        With onlineOrderDTOList.Item(x)
                                            insertCmd.Parameters.AddWithValue(op & "0", .onlineOrderIDProperty)
                                            insertCmd.Parameters.AddWithValue(op & "1", .customerIDProperty)
                                            insertCmd.Parameters.AddWithValue(op & "2", .t_pickupOrDeliveryProperty)
                                            insertCmd.Parameters.AddWithValue(op & "3", .t_etaProperty)
                                            insertCmd.Parameters.AddWithValue(op & "4", .t_firstnameProperty)
                                            insertCmd.Parameters.AddWithValue(op & "5", .t_lastnameProperty)
                                            insertCmd.Parameters.AddWithValue(op & "6", .t_emailProperty)
                                            insertCmd.Parameters.AddWithValue(op & "7", .t_mobileProperty)
                                            insertCmd.Parameters.AddWithValue(op & "8", .t_companyProperty)
                                            insertCmd.Parameters.AddWithValue(op & "9", .t_line1Property)
                                            insertCmd.Parameters.AddWithValue(op & "10", .t_line2Property)
                                            insertCmd.Parameters.AddWithValue(op & "11", .t_suburbProperty)
                                            insertCmd.Parameters.AddWithValue(op & "12", .t_notesProperty)
                                            insertCmd.Parameters.AddWithValue(op & "13", .t_paidProperty)
                                            insertCmd.Parameters.AddWithValue(op & "14", .t_subTotalProperty)
                                            insertCmd.Parameters.AddWithValue(op & "15", .t_deliveryProperty)
                                            insertCmd.Parameters.AddWithValue(op & "16", .t_totalProperty)
                                            insertCmd.Parameters.AddWithValue(op & "17", .t_delivery_yearProperty)
                                            insertCmd.Parameters.AddWithValue(op & "18", .t_delivery_monthProperty)
                                            insertCmd.Parameters.AddWithValue(op & "19", .t_delivery_dayProperty)
                                            insertCmd.Parameters.AddWithValue(op & "20", .t_delivery_hourProperty)
                                            insertCmd.Parameters.AddWithValue(op & "21", .t_delivery_minuteProperty)
                                            insertCmd.Parameters.AddWithValue(op & "22", .onlineDateProperty)
                                            insertCmd.Parameters.AddWithValue(op & "23", .t_localCustomerIDProperty)
                                            insertCmd.Parameters.AddWithValue(op & "24", .t_discountProperty)
                                        End With

                                        alreadyInDatabase.Add(onlineOrderDTOList.Item(x).onlineOrderIDProperty)

                                        lastID = onlineOrderDTOList.Item(x).onlineOrderIDProperty
                                    Next

                                    ' Still 0 only if no consecutive duplicate was found. A
                                    ' duplicate skips every insert and shows message (3).
                                    If (orderIDinDatabase = 0) Then
                                        ' Items are appended after all the order inserts in the
                                        ' same batch, with prefix @iN_, where N is the item's
                                        ' index across the whole batch, not within its order.
                                        For y As Integer = 0 To onlineOrderItemsList.Count - 1

                                            Dim ip As String = "@i" & y & "_"

                                            ' Sixteen values per item: order ID, quantity, product
                                            ' ID, name, price, extras, extras price and the nine
                                            ' printer flags, in the column order listed.
                                            tmpSQL1 = tmpSQL1 & "Insert into onlineOrderItems (onlineOrderID,t_qty,t_productID,t_product,t_productPrice,t_productExtras,t_productExtrasPrice,t_printer0,t_printer1,t_printer2,t_printer3,t_printer4,t_printer5,t_printer6,t_printer7,t_printer8) values (" & ip & "0," & ip & "1," & ip & "2," & ip & "3," & ip & "4," & ip & "5," & ip & "6," & ip & "7," & ip & "8," & ip & "9," & ip & "10," & ip & "11," & ip & "12," & ip & "13," & ip & "14," & ip & "15) ;"

                                            With onlineOrderItemsList.Item(y)
                                                insertCmd.Parameters.AddWithValue(ip & "0", .onlineOrderIDProperty)
                                                insertCmd.Parameters.AddWithValue(ip & "1", .t_qtyProperty)
                                                insertCmd.Parameters.AddWithValue(ip & "2", .t_productIDProperty)
                                                insertCmd.Parameters.AddWithValue(ip & "3", .t_productProperty)
                                                insertCmd.Parameters.AddWithValue(ip & "4", .t_productPriceProperty)
                                                insertCmd.Parameters.AddWithValue(ip & "5", .t_productExtrasProperty)
                                                insertCmd.Parameters.AddWithValue(ip & "6", .t_productExtrasPriceProperty)
                                                insertCmd.Parameters.AddWithValue(ip & "7", .t_printer0Property)
                                                insertCmd.Parameters.AddWithValue(ip & "8", .t_printer1Property)
                                                insertCmd.Parameters.AddWithValue(ip & "9", .t_printer2Property)
                                                insertCmd.Parameters.AddWithValue(ip & "10", .t_printer3Property)
                                                insertCmd.Parameters.AddWithValue(ip & "11", .t_printer4Property)
                                                insertCmd.Parameters.AddWithValue(ip & "12", .t_printer5Property)
                                                insertCmd.Parameters.AddWithValue(ip & "13", .t_printer6Property)
                                                insertCmd.Parameters.AddWithValue(ip & "14", .t_printer7Property)
                                                insertCmd.Parameters.AddWithValue(ip & "15", .t_printer8Property)
                                            End With

                                        Next

                                        ' Adds a loyalty row for each order linked to a local
                                        ' customer and not paid in cash. The row has charge 0 and
                                        ' a total equal to the order total.
                                        ' getSyncCustomerAccountSQL_1 computes charges minus
                                        ' totals, so the row lowers that customer's balance.
                                        ' Example: charges of 50.00 and an online order of 12.50
                                        ' leave 37.50.
                                        For z As Integer = 0 To onlineOrderDTOList.Count - 1
                                            If (onlineOrderDTOList.Item(z).t_localCustomerIDProperty > 0 And onlineOrderDTOList.Item(z).t_paidProperty <> "Cash") Then
                                                Dim lp As String = "@l" & z & "_"

                                                ' t_user is written as 0 and t_till as an empty
                                                ' string. The description "Online Order N" and
                                                ' invoice N tie the row back to the online order.
                                                tmpSQL2 = tmpSQL2 & "Insert into customerLoyalty (t_customerID, t_charge, t_charge_how, t_invoice, t_total, t_date, t_user, t_till) values (" & lp & "0, 0, " & lp & "1, " & lp & "2, " & lp & "3, {fn now()}, 0, '') ;"

                                                insertCmd.Parameters.AddWithValue(lp & "0", onlineOrderDTOList.Item(z).t_localCustomerIDProperty)
                                                insertCmd.Parameters.AddWithValue(lp & "1", "Online Order " & onlineOrderDTOList.Item(z).onlineOrderIDProperty)
                                                insertCmd.Parameters.AddWithValue(lp & "2", onlineOrderDTOList.Item(z).onlineOrderIDProperty)
                                                insertCmd.Parameters.AddWithValue(lp & "3", onlineOrderDTOList.Item(z).t_totalProperty)
                                            End If
                                        Next


                                        ' A fresh instance runs the batch, so it uses its own
                                        ' local connection rather than this instance's
                                        ' DBConnection.
                                        Dim setAsDownloadedDAOImpl As New onlineOrderingDAOImpl

                                        ' One command text holds every insert, so processCommand
                                        ' stores orders, items and loyalty rows together or none
                                        ' of them. SQL Server accepts at most 2,100 parameters in
                                        ' one request. Each order uses 25, each item 16 and each
                                        ' loyalty row 4. A batch over that limit fails,
                                        ' processCommand returns 0, and every order stays
                                        ' unflagged online.
                                        insertCmd.CommandText = tmpSQL & tmpSQL1 & tmpSQL2

                                        ' Orders are flagged as taken online only after the local
                                        ' insert reports affected rows. If the insert fails, they
                                        ' stay unflagged and are downloaded again on the next
                                        ' call.
                                        If (setAsDownloadedDAOImpl.processCommand(insertCmd) > 0) Then
                                            If (alreadyInDatabase.Count > 0) Then
                                                setAsDownloadedDAOImpl.updateOnline(alreadyInDatabase)
                                            End If
                                        End If
                                    Else
                                        ' Shown when the same order ID appears on two consecutive
                                        ' entries while the inserts are built. The batch is
                                        ' dropped before any SQL runs.
                                        MsgBox("There was an error while downloading your online order (3)!" & vbCrLf & vbCrLf & "ELRODEX attempted to download the new order, but came through twice. We have aborted this query and we will attempt again in 30 seconds. " & vbCrLf & vbCrLf & "If you continue to have this unusual issue, please contact support.", vbCritical, "iTakeOut Online Order")
                                    End If

                                End If

                            Else
                                ' Shown when any order of the batch was already stored locally.
                                ' Those orders have just been flagged online, and the rest are
                                ' left for a later call.
                                MsgBox("There was an error while downloading your online order (2)!" & vbCrLf & vbCrLf & "ELRODEX attempted to download the new order, but came through twice. We have aborted this query and we will attempt again in 30 seconds. " & vbCrLf & vbCrLf & "If you continue to have this unusual issue, please contact support.", vbCritical, "iTakeOut Online Order")
                            End If
                        Else
                            ' Shown when an order ID repeats in the folded list. Nothing is
                            ' written.
                            MsgBox("There was an error while downloading your online order!" & vbCrLf & vbCrLf & "ELRODEX attempted to download the new order, but came through twice. We have aborted this query and we will attempt again in 30 seconds. " & vbCrLf & vbCrLf & "If you continue to have this unusual issue, please contact support.", vbCritical, "iTakeOut Online Order")
                        End If

                    End If

                Catch ex As Exception
                End Try

                ' The alert plays only when a batch reached the insert step. A missing sound file
                ' is skipped, Background mode returns at once, and any playback error is ignored.
                If (getForEmail = 1) Then
                    Try : If IO.File.Exists("C:\JalraTix\beeper.wav") Then My.Computer.Audio.Play("C:\JalraTix\beeper.wav", AudioPlayMode.Background)
                    Catch ex As Exception : End Try
                End If

                'Return something different than -1 to get all orders in printing...
                Return 1
            End If

        End Function

        ''' <summary>
        ''' Runs arbitrary SQL text on the local database and returns the rows affected, or 0 after
        ''' a SqlException. Other exceptions are not caught here, such as opening DBConnection while
        ''' another call on this instance has it open.
        ''' </summary>
        Public Function processSQL(ByVal SQL As String) As Integer
            Dim cmd As New SqlCommand
            Dim output As Integer
            cmd.CommandText = SQL
            cmd.Connection = DBConnection
            Try
                DBConnection.Open()
                output = cmd.ExecuteNonQuery()
            Catch ex As SqlException
                'Continue, no error needed
            Finally
                cmd.Connection.Close()
            End Try
            Return output
        End Function

        ''' <summary>
        ''' Runs a prepared command, with text and parameters already set, on the local database.
        ''' Returns the total rows affected across a multi-statement batch, or 0 after a
        ''' SqlException. The batch runs in one transaction, so it is stored whole or not at all.
        ''' </summary>
        Private Function processCommand(ByVal cmd As SqlCommand) As Integer
            Dim output As Integer
            cmd.Connection = DBConnection
            Try
                DBConnection.Open()
                ' SqlClient requires a command to carry the connection's pending transaction, so
                ' it is assigned before executing. If ExecuteNonQuery throws, Commit is skipped,
                ' and closing the connection in Finally rolls the transaction back.
                cmd.Transaction = DBConnection.BeginTransaction()
                Dim affected As Integer = cmd.ExecuteNonQuery()
                cmd.Transaction.Commit()
                output = affected
            Catch ex As SqlException
                'Continue, no error needed
            Finally
                cmd.Connection.Close()
            End Try
            Return output
        End Function

        ''' <summary>
        ''' Marks online orders of this store as taken (t_isProcessedInStore = 1) on the online
        ''' database. Returns the rows updated, or 0 after a SqlException. Callers in this file
        ''' always pass at least one ID; an empty list leaves the command text empty.
        ''' </summary>
        Public Function updateOnline(ByVal lastID As List(Of Integer)) As Integer

            Dim strQuery As String = ""

            If (lastID.Count = 1) Then
                strQuery = "Update orders set t_isProcessedInStore = 1 where storeID = " & Constants.iTakeOut & " and orderID = " & lastID.Item(0)
            ElseIf (lastID.Count > 1) Then

                ' The ORs are wrapped in parentheses below so that the storeID test applies to
                ' every ID. Example: IDs 5, 7 and 9 give "orderID = 5 or orderID = 7 or orderID =
                ' 9".
                Dim strUpdate As String = "orderID = " & lastID.Item(0) & ""

                For y As Integer = 1 To lastID.Count - 1
                    strUpdate = strUpdate & " or orderID = " & lastID.Item(y) & ""
                Next

                strQuery = "Update orders set t_isProcessedInStore = 1 where storeID = " & Constants.iTakeOut & " and (" & strUpdate & ")"

            Else
                'None to update yet...
            End If


            Dim cmd As New SqlCommand
            Dim output As Integer
            cmd.CommandText = strQuery
            cmd.Connection = DBConnection1
            Try
                DBConnection1.Open()
                output = cmd.ExecuteNonQuery()
            Catch ex As SqlException
                'Continue, no error needed
            Finally
                cmd.Connection.Close()
            End Try
            Return output
        End Function

        ''' <summary>
        ''' Deletes price tags from " $0.25" to " $6.75" in 25-cent steps, each with its leading
        ''' space. Other amounts, such as " $7.00" or " $0.30", stay. Example: "Bacon $1.50, Egg
        ''' $0.75" becomes "Bacon, Egg". If the input is Nothing, ToString throws and the input is
        ''' returned as given.
        ''' </summary>
        Public Function removeDollars(ByVal theString As String) As String
            Dim output As String = ""
            Try
                output = theString.ToString.Replace(" $0.25", "").Replace(" $0.50", "").Replace(" $0.75", "").Replace(" $1.00", "").Replace(" $1.25", "").Replace(" $1.50", "").Replace(" $1.75", "").Replace(" $2.00", "").Replace(" $2.25", "").Replace(" $2.50", "").Replace(" $2.75", "").Replace(" $3.00", "").Replace(" $3.25", "").Replace(" $3.50", "").Replace(" $3.75", "").Replace(" $4.00", "").Replace(" $4.25", "").Replace(" $4.50", "").Replace(" $4.75", "").Replace(" $5.00", "").Replace(" $5.25", "").Replace(" $5.50", "").Replace(" $5.75", "").Replace(" $6.00", "").Replace(" $6.25", "").Replace(" $6.50", "").Replace(" $6.75", "")
            Catch ex As Exception
                output = theString
            End Try

            Return output
        End Function

        ''' <summary>
        ''' Treats the network as up only if a stream to one fixed public web address opens; any
        ''' failure, including name-resolution or proxy errors, returns False. It blocks the caller
        ''' until the request completes or times out. It says nothing about whether the online
        ''' database itself is reachable.
        ''' </summary>
        Public Shared Function CheckForInternetConnection() As Boolean
            Try
                Using client = New WebClient()
                    Using stream = client.OpenRead("http://www.google.com")
                        Return True
                    End Using
                End Using
            Catch
                Return False
            End Try
        End Function

#End Region


#Region "Getting based on PLU"

        ''' <summary>
        ''' Reads every locally stored online order item and splits the items into groups, one per
        ''' order and printer, so an item flagged for several printers appears in each of those
        ''' groups. Example: order 12, with item A on printers 0 and 2 and item B on printer 2,
        ''' gives [A@0] and [A@2, B@2]. Groups come in descending order ID and, within an order, in
        ''' ascending printer index. Items with no printer flag set are left out.
        ''' </summary>
        Public Function getOnlineOrdersKitchenLogs() As List(Of List(Of onlineKitchenLogDTO)) Implements onlineOrderingDAO.getOnlineOrdersKitchenLogs
            Dim getSQL As String = ""
            getSQL += " Select A.*, B.* from"
            ' The right join keeps every item row. The subquery on B limits items to orders that
            ' exist locally, so A's columns are filled for each row.
            getSQL += " (Select t_isProcessed, t_isProcessedInStore, t_delivery_year, t_delivery_month, t_delivery_day, onlineOrderID, t_pickupOrDelivery, t_eta, t_notes, t_firstname, onlineDate from [onlineOrders]) A right join"
            getSQL += " (Select ID, onlineOrderID, t_qty, t_product, t_productExtras, t_printer0, t_printer1, t_printer2, t_printer3, t_printer4, t_printer5, t_printer6, t_printer7, t_printer8 from onlineOrderItems where onlineOrderID in (select onlineOrderID from onlineOrders)) B"
            getSQL += " on A.onlineOrderID = B.onlineOrderID order by B.onlineOrderID DESC"

            Dim cmd As New SqlCommand(getSQL, DBConnection)

            Dim reader As SqlDataReader

            Dim returnList As New List(Of List(Of onlineKitchenLogDTO))

            Dim listPrinter0 As New List(Of onlineKitchenLogDTO)
            Dim listPrinter1 As New List(Of onlineKitchenLogDTO)
            Dim listPrinter2 As New List(Of onlineKitchenLogDTO)
            Dim listPrinter3 As New List(Of onlineKitchenLogDTO)
            Dim listPrinter4 As New List(Of onlineKitchenLogDTO)
            Dim listPrinter5 As New List(Of onlineKitchenLogDTO)
            Dim listPrinter6 As New List(Of onlineKitchenLogDTO)
            Dim listPrinter7 As New List(Of onlineKitchenLogDTO)
            Dim listPrinter8 As New List(Of onlineKitchenLogDTO)

            ' Order ID of the last item routed to a printer. A change flushes the previous order's
            ' per-printer lists.
            Dim tempOrderID As Integer = 0

            Try
                'Open Connection
                cmd.Connection.Open()

                ' Read the first record
                reader = cmd.ExecuteReader()

                While reader.Read()


                    For i As Integer = 0 To 8

                        ' Each printer flag of the row is tested in turn, 0 to 8, so one row can
                        ' add up to nine entries.
                        If (reader("t_printer" & i) = 1) Then

                            ' The flush happens before the first entry of a new order is added,
                            ' and only non-empty lists are appended. All nine lists are then
                            ' replaced with new ones, so groups already in returnList are not
                            ' altered.
                            If (tempOrderID <> reader("onlineOrderID")) Then

                                If (listPrinter0.Count > 0) Then
                                    returnList.Add(listPrinter0)
                                End If

                                If (listPrinter1.Count > 0) Then
                                    returnList.Add(listPrinter1)
                                End If

                                If (listPrinter2.Count > 0) Then
                                    returnList.Add(listPrinter2)
                                End If

                                If (listPrinter3.Count > 0) Then
                                    returnList.Add(listPrinter3)
                                End If

                                If (listPrinter4.Count > 0) Then
                                    returnList.Add(listPrinter4)
                                End If

                                If (listPrinter5.Count > 0) Then
                                    returnList.Add(listPrinter5)
                                End If

                                If (listPrinter6.Count > 0) Then
                                    returnList.Add(listPrinter6)
                                End If

                                If (listPrinter7.Count > 0) Then
                                    returnList.Add(listPrinter7)
                                End If

                                If (listPrinter8.Count > 0) Then
                                    returnList.Add(listPrinter8)
                                End If

                                listPrinter0 = New List(Of onlineKitchenLogDTO)
                                listPrinter1 = New List(Of onlineKitchenLogDTO)
                                listPrinter2 = New List(Of onlineKitchenLogDTO)
                                listPrinter3 = New List(Of onlineKitchenLogDTO)
                                listPrinter4 = New List(Of onlineKitchenLogDTO)
                                listPrinter5 = New List(Of onlineKitchenLogDTO)
                                listPrinter6 = New List(Of onlineKitchenLogDTO)
                                listPrinter7 = New List(Of onlineKitchenLogDTO)
                                listPrinter8 = New List(Of onlineKitchenLogDTO)
                            End If

                            Dim theKitchenLog As New onlineKitchenLogDTO

                            theKitchenLog.onlineOrderIDProperty = reader("onlineOrderID")

                            theKitchenLog.t_firstnameProperty = reader("t_firstname")
                            theKitchenLog.t_notesProperty = reader("t_notes")
                            theKitchenLog.t_pickupOrDeliveryProperty = reader("t_pickupOrDelivery")
                            theKitchenLog.onlineOrderIDProperty = reader("onlineOrderID")
                            ' Each <br> in the extras becomes a line break plus six spaces, so the
                            ' extras print indented under the product on the docket.
                            theKitchenLog.t_productExtrasProperty = reader("t_productExtras").ToString().Replace("<br>", vbCrLf & "      ")
                            theKitchenLog.t_productProperty = reader("t_product")
                            theKitchenLog.t_qtyProperty = reader("t_qty")
                            ' Local t_isProcessedInStore is the printed flag, set by
                            ' setOrderAsPrinted. getThenPrintNewOrders skips groups where it is 1.
                            theKitchenLog.t_isPrintedProperty = reader("t_isProcessedInStore")
                            theKitchenLog.t_isProcessedProperty = reader("t_isProcessed")

                            Dim tmpString As String = ""

                            Try
                                ' Delivery date text is "dd MMM". A year, month or day that
                                ' DateTime rejects, such as month 0, leaves it empty.
                                Dim tmpDate As New DateTime(reader("t_delivery_year"), reader("t_delivery_month"), reader("t_delivery_day"))
                                tmpString = Format(tmpDate, "dd MMM")
                            Catch ex As Exception
                                tmpString = ""
                            End Try

                            ' Order time is shown as "dd MMM, HH:mm".
                            theKitchenLog.t_onlineDateProperty = Format(reader("onlineDate"), "dd MMM") & ", " & Format(reader("onlineDate"), "HH:mm")


                            Try
                                ' The time is taken as the seven characters after the first "at "
                                ' in t_eta, with a missing final M added. Example: "...at 6:30 PM"
                                ' gives "6:30 PM", while "...at 12:30 PM" gives "12:30 P" and then
                                ' "12:30 PM". If the slice fails, the raw t_eta text is used.
                                Dim ETAstring As String = reader("t_eta").ToString()
                                Dim indexofat As Integer = reader("t_eta").IndexOf("at ")
                                Dim newString As String = ETAstring.Substring(indexofat + 3, 7)

                                If (newString.Substring(6, 1) <> "M") Then
                                    newString = newString & "M"
                                End If

                                ' 0 means pick-up and any other value means delivery, here and in
                                ' getOrder.
                                If (reader("t_pickupOrDelivery") = 0) Then
                                    theKitchenLog.t_etaProperty = "PICK UP @ " & tmpString & ", " & newString
                                Else
                                    theKitchenLog.t_etaProperty = "Delivery By " & tmpString & ", " & newString
                                End If

                            Catch ex As Exception
                                theKitchenLog.t_etaProperty = reader("t_eta")
                            End Try

                            ' The printer index is the flag number, 0 to 8. getThenPrintNewOrders
                            ' subtracts 1 from it to get the kitchen number.
                            theKitchenLog.t_printerIDProperty = i

                            If (i = 0) Then
                                listPrinter0.Add(theKitchenLog)
                            ElseIf (i = 1) Then
                                listPrinter1.Add(theKitchenLog)
                            ElseIf (i = 2) Then
                                listPrinter2.Add(theKitchenLog)
                            ElseIf (i = 3) Then
                                listPrinter3.Add(theKitchenLog)
                            ElseIf (i = 4) Then
                                listPrinter4.Add(theKitchenLog)
                            ElseIf (i = 5) Then
                                listPrinter5.Add(theKitchenLog)
                            ElseIf (i = 6) Then
                                listPrinter6.Add(theKitchenLog)
                            ElseIf (i = 7) Then
                                listPrinter7.Add(theKitchenLog)
                            ElseIf (i = 8) Then
                                listPrinter8.Add(theKitchenLog)
                            End If

                            tempOrderID = reader("onlineOrderID")

                        End If
                    Next

                End While

                reader.Close()

                ' After the last row, the final order's lists are still pending, so they are
                ' flushed here. If reading fails, the Catch skips this step and that order's
                ' groups are missing from the result.
                If (listPrinter0.Count > 0) Then
                    returnList.Add(listPrinter0)
                End If

                If (listPrinter1.Count > 0) Then
                    returnList.Add(listPrinter1)
                End If

                If (listPrinter2.Count > 0) Then
                    returnList.Add(listPrinter2)
                End If

                If (listPrinter3.Count > 0) Then
                    returnList.Add(listPrinter3)
                End If

                If (listPrinter4.Count > 0) Then
                    returnList.Add(listPrinter4)
                End If

                If (listPrinter5.Count > 0) Then
                    returnList.Add(listPrinter5)
                End If

                If (listPrinter6.Count > 0) Then
                    returnList.Add(listPrinter6)
                End If

                If (listPrinter7.Count > 0) Then
                    returnList.Add(listPrinter7)
                End If

                If (listPrinter8.Count > 0) Then
                    returnList.Add(listPrinter8)
                End If

            Catch ex As Exception
                'Continue...
            Finally
                cmd.Connection.Close()
            End Try

            Return returnList

        End Function

        ''' <summary>
        ''' Sets the local printed flag for one order and returns the rows updated, or 0 after a
        ''' SqlException. It covers every printer group of that order, but groups already loaded
        ''' keep the value read at load time.
        ''' </summary>
        Public Function setOrderAsPrinted(ByVal orderID As Integer) As Integer Implements onlineOrderingDAO.setOrderAsPrinted
            Dim cmd As New SqlCommand
            Dim output As Integer
            cmd.CommandText = "Update onlineOrders set t_isProcessedInStore = 1 where onlineOrderID = " & orderID
            cmd.Connection = DBConnection
            Try
                DBConnection.Open()
                output = cmd.ExecuteNonQuery()
            Catch ex As SqlException
                'Continue, no error needed
            Finally
                cmd.Connection.Close()
            End Try
            Return output
        End Function

        ''' <summary>
        ''' Downloads new orders, then prints a kitchen docket for each unprinted order-and-printer
        ''' group and marks each order printed. It then prints one customer receipt per order
        ''' printed in this pass. It has no Return, so it always gives 0.
        ''' </summary>
        Public Function getThenPrintNewOrders() As Integer Implements onlineOrderingDAO.getThenPrintNewOrders
            If (Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("CONCOURSE CAFE")) Then

            Else
                'DOWNLOAD ONLINE ORDERS FROM ITAKEOUT
                downloadNewOrders()

                'PRINT ONLINE ORDERS
                Dim theOnlineOrderKitchenLogs As New List(Of List(Of onlineKitchenLogDTO))
                ' A separate instance reads the groups and sets the printed flags, so its local
                ' connection is independent of this instance's.
                Dim OnlineOrderDAOImpl1 As New onlineOrderingDAOImpl
                theOnlineOrderKitchenLogs = OnlineOrderDAOImpl1.getOnlineOrdersKitchenLogs()

                ' Holds each order ID printed in this pass, once, so a receipt prints once per
                ' order even when the order went to several printers. Example: groups for order 12
                ' on printers 0 and 2 leave {12}.
                Dim listOfPrintedOrderIDs As List(Of Integer) = New List(Of Integer)

                Dim TheonlineOrderID As Integer
                Dim kitchenNum As Integer

                ' Each group is one order on one printer; the header values are reset for each
                ' group.
                For priorityOrder As Integer = 0 To theOnlineOrderKitchenLogs.Count - 1
                    Dim pOrderSubString As String = ""
                    Dim thePrintPriority As String = ""
                    Dim oname As String = ""
                    Dim instructionsStr As String = String.Empty
                    ' The inner loop walks the group's items; orderItem is the same group on every
                    ' pass.
                    For pOrder As Integer = 0 To theOnlineOrderKitchenLogs.Item(priorityOrder).Count - 1
                        Dim orderItem As List(Of onlineKitchenLogDTO) = New List(Of onlineKitchenLogDTO)

                        orderItem = theOnlineOrderKitchenLogs.Item(priorityOrder)

                        ' A group whose first item is already printed is skipped, and leaving
                        ' pOrderSubString empty means nothing below prints for it. Later groups of
                        ' an order printed earlier in this same pass still print, since the flag
                        ' was read before printing began.
                        If orderItem.Item(0).t_isPrintedProperty = 1 Then
                            Exit For
                        End If

                        If (pOrder = 0) Then
                            ' The header is the ETA line from getOnlineOrdersKitchenLogs above a
                            ' rule of 21 equals signs.
                            thePrintPriority = orderItem.Item(0).t_etaProperty & vbCrLf & "=====================" & vbCrLf

                            TheonlineOrderID = orderItem.Item(0).onlineOrderIDProperty

                            Try
                                oname = orderItem.Item(0).t_firstnameProperty
                            Catch ex As Exception
                            End Try

                            ' Printer flag numbers are shifted down by one to match
                            ' returnPrinterName. Flag 0 gives -1, named "LOCAL", flag 1 gives
                            ' Constants.printerNames(0), and so on up to flag 8 and
                            ' printerNames(7).
                            kitchenNum = orderItem.Item(pOrder).t_printerIDProperty - 1

                            If (orderItem.Item(0).t_notesProperty <> "") Then
                                instructionsStr = "Notes: " & orderItem.Item(0).t_notesProperty & vbCrLf & vbCrLf
                            End If
                        End If

                        ' Each item adds "qty* product", a line break, six spaces and the extras
                        ' text. Example: 2, "Burger", "No onion" gives "2* Burger" and then "
                        ' No onion".
                        pOrderSubString = pOrderSubString & orderItem.Item(pOrder).t_qtyProperty & "* " & orderItem.Item(pOrder).t_productProperty & vbCrLf & "      " & orderItem.Item(pOrder).t_productExtrasProperty & vbCrLf
                    Next

                    If pOrderSubString <> "" Then

                        ' The final docket text is the ETA header, the items, a blank line, the
                        ' notes if any, then "Order ID#: N (first name)".
                        thePrintPriority = thePrintPriority & pOrderSubString & vbCrLf & instructionsStr & "Order ID#: " & TheonlineOrderID & " (" & oname & ")"

                        'Build print 
                        Dim onlinePrintOrder As New List(Of printOrderSmallDTO)

                        Dim onlinePrintOrderDTO As New printOrderSmallDTO

                        onlinePrintOrderDTO.ServerByProperty = returnPrinterName(kitchenNum)
                        ' HH gives a 24-hour hour while tt still adds AM or PM, so 14:05 prints as
                        ' "14:05 PM".
                        onlinePrintOrderDTO.T_notesProperty = "Printed: " & Now().ToString("HH:mm tt")
                        onlinePrintOrderDTO.LineGapProperty = ""
                        ' The docket carries line breaks as the literal text "\r\n", since VB does
                        ' not interpret escapes. This is the same form the receipt columns use in
                        ' printOnlineOrder. Apostrophes are doubled, as doPrint takes the text
                        ' into a quoted formula.
                        onlinePrintOrderDTO.TheLineProperty = thePrintPriority.Replace(vbCrLf, "\r\n").Replace("'", "''")
                        onlinePrintOrderDTO.T_dateProperty = ""

                        onlinePrintOrder.Add(onlinePrintOrderDTO)

                        Dim printerName As String = ""

                        Try
                            printerName = UCase(returnPrinterName(kitchenNum))
                        Catch ex As Exception
                            'Continue...
                        End Try

                        ' The printer name is compared case-insensitively. A ZEBRA printer gets
                        ' only the item text under the fixed heading "Online Order!". Its print
                        ' errors are ignored, and the order is still marked printed.
                        If printerName.ToUpper = "ZEBRA" Then
                            Try
                                Dim printerOrder As List(Of printOrderSmallDTO) = New List(Of printOrderSmallDTO)
                                Dim tempPrinterDTO As printOrderSmallDTO = New printOrderSmallDTO

                                tempPrinterDTO.T_addressProperty = "Online Order!"
                                tempPrinterDTO.T_businessNameProperty = pOrderSubString
                                printerOrder.Add(tempPrinterDTO)

                                doPrint.printToZebraPrinter(printerOrder, kitchenNum)
                                'End: ZEBRA
                            Catch ex As Exception
                            End Try
                            OnlineOrderDAOImpl1.setOrderAsPrinted(TheonlineOrderID)
                        Else
                            ' Other printers get the full docket. printReceipt_DTO is set on
                            ' doPrint first, since printReceipt_Kitchen receives only the kitchen
                            ' number.
                            doPrint.printReceipt_DTO = onlinePrintOrder
                            doPrint.printReceipt_Kitchen(kitchenNum)
                            OnlineOrderDAOImpl1.setOrderAsPrinted(TheonlineOrderID)
                        End If

                        ' counterBit drops to 0 when this order ID is already listed, so the list
                        ' keeps one entry per order.
                        Dim counterBit As Integer = 1

                        'CHECK TO MAKE SURE ITS NOT PRINTED TWICE! IF WE COME INTO THE PRE-TEST ISSUES.
                        For opi As Integer = 0 To listOfPrintedOrderIDs.Count - 1
                            If (listOfPrintedOrderIDs.Item(opi) = TheonlineOrderID) Then
                                counterBit = 0
                                Exit For
                            End If
                        Next

                        If (counterBit = 1) Then
                            listOfPrintedOrderIDs.Add(TheonlineOrderID)
                        End If

                    End If
                Next

                'BOTH
                For p As Integer = 0 To listOfPrintedOrderIDs.Count - 1
                    ' For each printed order, a fresh instance builds the customer receipt from
                    ' local data, and doPrint.printReceipt prints it. If building fails, an empty
                    ' list comes back.
                    Dim OnlineOrderDAOImpl As New onlineOrderingDAOImpl
                    Dim anOrder As List(Of printOrderSmallDTO) = New List(Of printOrderSmallDTO)

                    anOrder = OnlineOrderDAOImpl.printOnlineOrder(listOfPrintedOrderIDs.Item(p))
                    doPrint.printReceipt_DTO = anOrder
                    doPrint.printReceipt()
                Next
            End If

        End Function

        ''' <summary>
        ''' Maps a kitchen number to a printer name: -1 is "LOCAL", 0 to 7 index
        ''' Constants.printerNames, and any other value gives an empty string. The function is
        ''' declared As Object but always returns a String.
        ''' </summary>
        Public Function returnPrinterName(ByVal printerID As Integer) As Object
            Dim printerName As String = ""

            Select Case (printerID)
                Case -1 : printerName = "LOCAL"
                Case 0 : printerName = Constants.printerNames(0)
                Case 1 : printerName = Constants.printerNames(1)
                Case 2 : printerName = Constants.printerNames(2)
                Case 3 : printerName = Constants.printerNames(3)
                Case 4 : printerName = Constants.printerNames(4)
                Case 5 : printerName = Constants.printerNames(5)
                Case 6 : printerName = Constants.printerNames(6)
                Case 7 : printerName = Constants.printerNames(7)
            End Select

            Return (printerName)
        End Function

#End Region

#Region "SMS Sending"

        ''' <summary>
        ''' Returns [number, message] for an order whose stored mobile has exactly 10 characters
        ''' once spaces are removed; the first character is dropped. Example: "0123 456 789" becomes
        ''' "123456789". Any other length, a missing order or a read error gives an empty list.
        ''' </summary>
        Public Function getOrderSMSandContent(ByVal orderID As Integer) As List(Of String) Implements onlineOrderingDAO.getOrderSMSandContent

            Dim getSQL As String = "Select t_pickupOrDelivery, t_delivery_year, t_delivery_month, t_delivery_day, t_delivery_hour, t_delivery_minute, t_mobile from onlineOrders where onlineOrderID = " & orderID

            Dim cmd As New SqlCommand(getSQL, DBConnection)

            Dim reader As SqlDataReader

            Dim returnList As New List(Of String)

            Dim theString As String = String.Empty
            Dim smsContent As String = String.Empty


            Try
                'Open Connection
                cmd.Connection.Open()

                ' Read the first record
                reader = cmd.ExecuteReader()

                While reader.Read()

                    theString = reader("t_mobile").ToString().Replace(" ", "")

                    If (theString.Length = 10) Then

                        theString = theString.Substring(1, 9)
                        returnList.Add(theString)

                        ' Pick-up is tested against the text "0"; any other value gets the
                        ' delivery message.
                        If (reader("t_pickupOrDelivery") = "0") Then
                            smsContent = "Your order is now ready for pick up!"
                        Else
                            smsContent = "Your order is now complete! Our delivery driver has just picked it up, expect it within 15-20 minutes."
                        End If

                        returnList.Add(smsContent)
                    End If

                End While

                reader.Close()

            Catch ex As Exception
                'Continue...
            Finally
                cmd.Connection.Close()
            End Try

            Return returnList


        End Function

        ''' <summary>
        ''' Sets the local t_isProcessed flag for one order, which the kitchen logs read back as
        ''' t_isProcessedProperty. The row count is discarded and a SqlException is ignored.
        ''' </summary>
        Public Sub setOrderAsSMSSent(ByVal orderID As Integer) Implements onlineOrderingDAO.setOrderAsSMSSent
            Dim cmd As New SqlCommand
            Dim output As Integer
            cmd.CommandText = "Update onlineOrders set t_isProcessed = 1 where onlineOrderID = " & orderID
            cmd.Connection = DBConnection
            Try
                DBConnection.Open()
                output = cmd.ExecuteNonQuery()
            Catch ex As SqlException
                'Continue, no error needed
            Finally
                cmd.Connection.Close()
            End Try
        End Sub

#End Region

#Region "Online Order - Printing"

        ''' <summary>
        ''' Builds a one-element list holding the customer receipt for a locally stored online
        ''' order. The receipt has the store header, the customer line, payment and notes, the ETA
        ''' and address, wrapped item lines with a parallel price column, then delivery, discount,
        ''' total and GST. Any exception yields an empty list, because the receipt is added only at
        ''' the end.
        ''' </summary>
        Public Function printOnlineOrder(ByVal onlineOrderID As Integer) As List(Of printOrderSmallDTO)
            Dim theOrderItems As List(Of orderItemsDTO) = New List(Of orderItemsDTO)
            theOrderItems = getOrderItems(onlineOrderID)

            Dim theOrder As onlineOrderDTO = New onlineOrderDTO
            theOrder = getOrder(onlineOrderID)

            Dim pOrder As List(Of printOrderSmallDTO) = New List(Of printOrderSmallDTO)

            Dim tmpOrder As printOrderSmallDTO = New printOrderSmallDTO

            'Create Cart List
            Dim theCartList As List(Of cartDTO) = New List(Of cartDTO)

            Dim CreditRemaining As Double

            Try

                'STEP 1
                'Repopulate
                For i As Integer = 0 To theOrderItems.Count - 1
                    ' Each cart line carries the full line price, quantity times the unit price
                    ' from getOrderItems. Example: unit 11.00 and quantity 2 give 22.00.
                    ' Apostrophes are doubled for the printing layer, and tax 0 leaves the price
                    ' unchanged in the rounding formula below.
                    Dim tmpCart As cartDTO = New cartDTO

                    tmpCart.t_productProperty = theOrderItems.Item(i).t_dscaProperty.Replace("'", "''")
                    tmpCart.t_qtyProperty = theOrderItems.Item(i).t_qanaProperty
                    tmpCart.t_sellingPriceProperty = tmpCart.t_qtyProperty * theOrderItems.Item(i).t_amtaProperty
                    tmpCart.t_taxProperty = 0
                    theCartList.Add(tmpCart)

                Next

                'STEP 2
                'Print Address
                tmpOrder.T_businessNameProperty = Constants.invoiceDTO.t_businessNameProperty
                ' Store name, address, phone and t_abnProperty come from Constants.invoiceDTO, the
                ' same settings object the business-name checks read.
                tmpOrder.T_addressProperty = Constants.invoiceDTO.t_addressProperty
                tmpOrder.T_phoneProperty = Constants.invoiceDTO.t_phoneProperty
                tmpOrder.T_abnProperty = Constants.invoiceDTO.t_abnProperty

                Dim paymentString1 As String = String.Empty
                Dim paymentString2 As String = String.Empty
                Dim delStr As String = String.Empty

                ' An account payment shows the customer's remaining credit, looked up by local
                ' customer ID through CustomerDAOImpl.
                If (theOrder.t_paidProperty = "Account") Then
                    Dim CustomerDAOImpl As New CustomerDAOImpl
                    CreditRemaining = CustomerDAOImpl.getTotalCreditRemaining(theOrder.t_localCustomerIDProperty)
                End If

                If (theOrder.t_notesProperty.Trim <> "") Then
                    paymentString1 = "Notes: " & theOrder.t_notesProperty & "." & vbCrLf & vbCrLf
                End If

                If (theOrder.t_paidProperty = "Account") Then
                    paymentString2 = "Payment: ACCOUNT (Remaining: " & String.Format("{0:C}", CreditRemaining) & ")"
                Else
                    paymentString2 = "Payment: " & theOrder.t_paidProperty.ToUpper
                End If

                If (theOrder.t_pickupOrDeliveryProperty = 0) Then
                    delStr = ""
                Else
                    delStr = ". " & theOrder.t_line1Property & vbCrLf & theOrder.t_line2Property & ", " & theOrder.t_suburbProperty & ""
                End If

                ' The customer line joins first and last name, the mobile without spaces, the
                ' online customer ID and the order number used as the invoice number.
                tmpOrder.ServerByProperty = theOrder.t_firstnameProperty & " " & theOrder.t_lastnameProperty & " " & theOrder.t_mobileProperty.Replace(" ", "") & " (ID:" & theOrder.customerIDProperty & "), Inv #" & onlineOrderID
                tmpOrder.T_paymentProperty = paymentString1 & paymentString2
                tmpOrder.T_notesProperty = theOrder.t_etaProperty & delStr
                tmpOrder.LineGapProperty = "======================================="

                Dim theString As String = ""
                Dim thePriceString As String = ""
                Dim theTempPrice As String = ""

                Dim tempOrderString As String = String.Empty

                For y As Integer = 0 To theCartList.Count - 1

                    Dim theLineAddToOrder As String = ""

                    ' Each cart entry starts as "qty x" plus the multi-line item text from
                    ' getOrderItems, then is split, re-wrapped and laid out below.
                    theLineAddToOrder = theCartList.Item(y).t_qtyProperty & "x " & theCartList.Item(y).t_productProperty

                    Dim tmpListOfLines As New List(Of String)
                    Dim tmpLineUpdateString As String = ""

                    ' Splits on line feeds. Lines end in CR LF, so each finished segment drops its
                    ' last character, the CR. Example: "2x Burger", CR LF, "No onion" gives "2x
                    ' Burger" and "No onion". The last segment is added when the final character
                    ' is reached; an empty string yields no lines.
                    For w As Integer = 0 To theLineAddToOrder.Length - 1
                        If (theLineAddToOrder.Substring(w, 1) = Chr(10)) Then
                            If (tmpLineUpdateString <> "") Then
                                tmpListOfLines.Add(tmpLineUpdateString.Substring(0, tmpLineUpdateString.Count - 1))
                            End If
                            tmpLineUpdateString = ""
                        Else
                            tmpLineUpdateString = tmpLineUpdateString & theLineAddToOrder.Substring(w, 1)
                        End If

                        If (w = theLineAddToOrder.Length - 1) Then
                            tmpListOfLines.Add(tmpLineUpdateString)
                            Exit For
                        End If

                    Next

                    Dim theNewAddedLineList As New List(Of String)

                    Dim tmp As String = ""

                    For u As Integer = 0 To tmpListOfLines.Count - 1
                        tmpLineUpdateString = ""
                        ' shrinkLabel capitalises words and re-breaks long lines with CR LF, so
                        ' its output is split again in the same way.
                        tmp = shrinkLabel(tmpListOfLines.Item(u).ToString)
                        For p As Integer = 0 To tmp.Count - 1
                            If (tmp.Substring(p, 1) = Chr(10)) Then
                                If (tmpLineUpdateString <> "") Then
                                    theNewAddedLineList.Add(tmpLineUpdateString.Substring(0, tmpLineUpdateString.Count - 1))
                                End If
                                tmpLineUpdateString = ""
                            Else
                                tmpLineUpdateString = tmpLineUpdateString & tmp.Substring(p, 1)
                            End If

                            If (p = tmp.Length - 1) Then
                                theNewAddedLineList.Add(tmpLineUpdateString)
                                Exit For
                            End If
                        Next
                    Next

                    For adiv As Integer = 0 To theNewAddedLineList.Count - 1
                        theLineAddToOrder = theNewAddedLineList.Item(adiv).ToString.Trim

                        ' Lines of up to 36 characters print whole. Only the first line of an item
                        ' carries the price. Later lines are indented five spaces and their price
                        ' cell is a single space, which keeps both columns in step.
                        If (theLineAddToOrder.Length <= 36) Then
                            If (adiv = 0) Then
                                theString = Trim(theLineAddToOrder)
                                ' The price is rounded down to a multiple of 5 cents: cents are
                                ' taken with CLng, integer-divided by 5, then divided by 20.
                                ' Example: 12.37 gives 1237, then 247, then 12.35; 12.40 stays
                                ' 12.40.
                                thePriceString = String.Format("{0:C}", (CLng(((theCartList.Item(y).t_sellingPriceProperty * (1 + theCartList.Item(y).t_taxProperty / 100)) * 100)) \ 5) / 20)
                            Else
                                theString = "     " & Trim(theLineAddToOrder)
                                thePriceString = " "
                            End If
                        Else

                            ' Longer lines are cut into 31-character pieces. The first piece takes
                            ' the price, and each further piece is appended after a literal "\r\n"
                            ' and two spaces. The price text gets one "\r\n" per extra piece, so
                            ' both columns keep the same line count. Example: a 70-character line
                            ' prints as 31, 31 and 8 characters.
                            Dim isLineDone = 0
                            Dim secondLineDone = 0

                            Do While (secondLineDone <> 1)

                                If (isLineDone = 0) Then
                                    If (adiv = 0) Then
                                        theString = Trim(theLineAddToOrder).Substring(0, 31)
                                        theLineAddToOrder = theLineAddToOrder.Substring(31, theLineAddToOrder.Length - 31)
                                        thePriceString = String.Format("{0:C}", (CLng(((theCartList.Item(y).t_sellingPriceProperty * (1 + theCartList.Item(y).t_taxProperty / 100)) * 100)) \ 5) / 20)
                                    Else
                                        theString = "  " & Trim(theLineAddToOrder).Substring(0, 31)
                                        theLineAddToOrder = theLineAddToOrder.Substring(31, theLineAddToOrder.Length - 31)
                                        thePriceString = " "
                                    End If

                                    isLineDone = 1
                                Else
                                    Dim tmplineLeft As String = ""

                                    ' When fewer than 31 characters remain, they form the last
                                    ' piece and the loop ends. Otherwise another 31 characters are
                                    ' cut off and the loop repeats.
                                    If (theLineAddToOrder.Trim.Length < 31) Then

                                        tmplineLeft = Trim(theLineAddToOrder)
                                        theString = theString & "\r\n" & "  " & Trim(tmplineLeft).Substring(0, theLineAddToOrder.Trim.Length)
                                        thePriceString = thePriceString & "\r\n"
                                        secondLineDone = 1

                                    Else
                                        thePriceString = thePriceString & "\r\n"

                                        tmplineLeft = Trim(theLineAddToOrder)
                                        theString = theString & "\r\n" & "  " & Trim(tmplineLeft).Substring(0, 31)
                                        theLineAddToOrder = theLineAddToOrder.Substring(31, theLineAddToOrder.Length - 31)

                                    End If

                                End If

                            Loop
                        End If

                        ' Each laid-out line ends with a literal "\r\n" in both the text and the
                        ' price column.
                        tempOrderString = tempOrderString & theString & "\r\n"
                        theTempPrice = theTempPrice & thePriceString & "\r\n"
                    Next
                Next

                ' Item text and prices go into separate properties and print as two columns,
                ' aligned line by line by the breaks added above.
                tmpOrder.TheLineProperty = tempOrderString
                tmpOrder.TheLinePriceProperty = theTempPrice

                Dim deliveryString As String = String.Empty

                ' The delivery fee shows only for delivery orders (1), and a discount only when it
                ' is above zero. Both lead the GST line.
                If (theOrder.t_pickupOrDeliveryProperty = 1) Then
                    deliveryString = "Delivery: " & String.Format("{0:C}", theOrder.t_deliveryProperty) & ". "
                End If

                If (theOrder.t_discountProperty > 0) Then
                    deliveryString = deliveryString & "Discount: " & String.Format("{0:C}", theOrder.t_discountProperty) & ". "
                End If

                tmpOrder.LineGap1Property = "========================"
                tmpOrder.T_totalProperty = "TOTAL (inc GST): " & String.Format("{0:C}", theOrder.t_totalProperty)
                tmpOrder.LineGap2Property = "========================"
                ' GST is the tax inside a GST-inclusive total at 10%: total minus total / 1.1.
                ' Example: 33.00 gives 33.00 - 30.00 = 3.00.
                tmpOrder.T_gstProperty = deliveryString & "GST: " & String.Format("{0:C}", (theOrder.t_totalProperty - theOrder.t_totalProperty / 1.1))

                ' onlineDateProperty here is the "dd MMM, yyyy at HH:mm" text built by getOrder.
                tmpOrder.T_dateProperty = "Date: " & theOrder.onlineDateProperty

                tmpOrder.T_changeDueProperty = ""
                tmpOrder.DescriptionTotalProperty = ""
                tmpOrder.t_docketInformationProperty = ""
                tmpOrder.T_thanksProperty = ""
                tmpOrder.T_adjustmentProperty = ""

                pOrder.Add(tmpOrder)

            Catch ex As Exception
            End Try

            Return pOrder
        End Function

        ''' <summary>
        ''' Reads one local online order into a new onlineOrderDTO, with onlineDate and the ETA
        ''' reformatted for printing. Fields not selected, such as the order ID, email and company,
        ''' keep the DTO's defaults. So does every field when no row matches or the read fails.
        ''' </summary>
        Public Function getOrder(ByVal onlineOrderID As Integer) As onlineOrderDTO
            Dim getSQL As String = "SELECT customerID, t_localCustomerID, t_pickupOrDelivery,t_eta,t_firstname,t_lastname,t_mobile,t_line1,t_line2,t_suburb,t_notes,t_paid,t_subTotal,t_delivery,t_total,t_delivery_year,t_delivery_month,t_delivery_day,t_delivery_hour,t_delivery_minute,onlineDate, t_discount FROM onlineOrders where onlineOrderID = " & onlineOrderID

            Dim cmd As New SqlCommand(getSQL, DBConnection)

            Dim reader As SqlDataReader

            Dim tmpOrder As New onlineOrderDTO

            Try
                'Open Connection
                cmd.Connection.Open()

                ' Read the first record
                reader = cmd.ExecuteReader()

                While reader.Read()

                    tmpOrder.t_pickupOrDeliveryProperty = reader("t_pickupOrDelivery")
                    tmpOrder.t_firstnameProperty = reader("t_firstname")
                    tmpOrder.t_lastnameProperty = reader("t_lastname")
                    tmpOrder.t_mobileProperty = reader("t_mobile")
                    tmpOrder.t_line1Property = reader("t_line1")
                    tmpOrder.t_line2Property = reader("t_line2")
                    tmpOrder.t_suburbProperty = reader("t_suburb")
                    tmpOrder.t_notesProperty = reader("t_notes")
                    tmpOrder.t_paidProperty = reader("t_paid")
                    tmpOrder.t_subTotalProperty = reader("t_subTotal")
                    tmpOrder.t_deliveryProperty = reader("t_delivery")
                    tmpOrder.t_totalProperty = reader("t_total")
                    tmpOrder.t_localCustomerIDProperty = reader("t_localCustomerID")
                    tmpOrder.customerIDProperty = reader("customerID")
                    tmpOrder.t_discountProperty = reader("t_discount")

                    Dim tmpString As String = ""

                    Try
                        Dim tmpDate As New DateTime(reader("t_delivery_year"), reader("t_delivery_month"), reader("t_delivery_day"))
                        tmpString = Format(tmpDate, "dd MMM")
                    Catch ex As Exception
                        tmpString = ""
                    End Try

                    ' Stored as "dd MMM, yyyy at HH:mm"; the receipt prints this text after "Date:
                    ' ".
                    tmpOrder.onlineDateProperty = Format(reader("onlineDate"), "dd MMM, yyyy") & " at " & Format(reader("onlineDate"), "HH:mm")

                    Try

                        ' Same ETA rewrite as in getOnlineOrdersKitchenLogs. It gives "PICK UP @"
                        ' or "Delivery By" with the date and time, or the raw t_eta if the slice
                        ' fails.
                        Dim ETAstring As String = reader("t_eta").ToString()
                        Dim indexofat As Integer = reader("t_eta").IndexOf("at ")
                        Dim newString As String = ETAstring.Substring(indexofat + 3, 7)

                        If (newString.Substring(6, 1) <> "M") Then
                            newString = newString & "M"
                        End If

                        If (reader("t_pickupOrDelivery") = 0) Then
                            tmpOrder.t_etaProperty = "PICK UP @ " & tmpString & ", " & newString
                        Else
                            tmpOrder.t_etaProperty = "Delivery By " & tmpString & ", " & newString
                        End If

                    Catch ex As Exception
                        tmpOrder.t_etaProperty = reader("t_eta")
                    End Try
                End While

                reader.Close()


            Catch ex As Exception
                'Continue...
            Finally
                cmd.Connection.Close()
            End Try

            Return tmpOrder
        End Function

        ''' <summary>
        ''' One entry per item. The text is the product name, a CRLF, then the extras with each
        ''' "&lt;br&gt;" as a new line.
        ''' </summary>
        Public Function getOrderItems(ByVal onlineOrderID As Integer) As List(Of orderItemsDTO)
            Dim getSQL As String = "Select t_qty, t_product, t_productExtras, t_productPrice, t_productExtrasPrice from onlineOrderItems where onlineOrderID = " & onlineOrderID

            Dim cmd As New SqlCommand(getSQL, DBConnection)

            Dim reader As SqlDataReader
            Dim returnList As New List(Of orderItemsDTO)

            Try
                'Open Connection
                cmd.Connection.Open()

                ' Read the first record
                reader = cmd.ExecuteReader()

                While reader.Read()
                    Dim tmpOrderItem As New orderItemsDTO

                    tmpOrderItem.t_dscaProperty = reader("t_product") & vbCrLf & reader("t_productExtras").ToString().Replace("<br>", vbCrLf)
                    ' The unit price is the product price plus the extras price, which
                    ' printOnlineOrder multiplies by quantity. Example: 9.50 plus 1.50 gives
                    ' 11.00.
                    tmpOrderItem.t_amtaProperty = reader("t_productPrice") + reader("t_productExtrasPrice")
                    tmpOrderItem.t_qanaProperty = reader("t_qty")

                    returnList.Add(tmpOrderItem)
                End While

                reader.Close()

            Catch ex As Exception
                'Continue...
            Finally
                cmd.Connection.Close()
            End Try

            Return returnList
        End Function

        ''' <summary>
        ''' Normalises spacing and capitalises the first letter of each word. Text over 30
        ''' characters is broken into lines by 30-character windows of the source, joined with CR
        ''' LF. Each word keeps a trailing space, runs of spaces collapse, and an empty string
        ''' returns empty. Example: "grilled chicken breast with avocado" becomes "Grilled Chicken
        ''' Breast With " and "Avocado " on two lines.
        ''' </summary>
        Public Shared Function shrinkLabel(ByVal initialText As String) As String

            Dim theReturnString As String = ""

            If (initialText <> "") Then
                If (initialText.Length > 30) Then

                    Dim tmpString As String = ""
                    Dim tmpString1 As String = ""

                    Dim tmpString2 As String = ""
                    Dim tmpString3 As String = ""
                    Dim tmpString4 As String = ""
                    Dim tmpString5 As String = ""
                    Dim tmpString6 As String = ""

                    ' The first window covers characters 0 to 29. A word still open at the
                    ' window's end is not emitted here. Its letters carry in tmpString1 into the
                    ' next window, so a word crossing a boundary lands whole on the next line.
                    For i As Integer = 0 To 29
                        If (initialText.Substring(i, 1) = " ") Then
                            If (Trim(tmpString1) <> "") Then
                                tmpString = tmpString & UCase(tmpString1.Substring(0, 1)) & tmpString1.Substring(1, tmpString1.Length - 1) & " "
                            End If
                            tmpString1 = ""
                        Else
                            tmpString1 = tmpString1 & initialText.Substring(i, 1)
                        End If
                    Next

                    ' Windows of 30 source characters follow, up to characters 180 to 209. Each
                    ' window stops at the end of the text and flushes the last word there.
                    ' Characters from index 210 on are never read, so longer text is cut off.
                    For l As Integer = 30 To 59

                        If l > initialText.Length - 1 Then
                            Exit For
                        End If

                        If (initialText.Substring(l, 1) = " ") Then
                            If (Trim(tmpString1) <> "") Then
                                tmpString2 = tmpString2 & UCase(tmpString1.Substring(0, 1)) & tmpString1.Substring(1, tmpString1.Length - 1) & " "
                            End If
                            tmpString1 = ""
                        Else
                            tmpString1 = tmpString1 & initialText.Substring(l, 1)
                        End If

                        If l = initialText.Length - 1 Then
                            If (Trim(tmpString1) <> "") Then
                                tmpString2 = tmpString2 & UCase(tmpString1.Substring(0, 1)) & tmpString1.Substring(1, tmpString1.Length - 1) & " "
                            End If
                            Exit For
                        End If
                    Next

                    For m As Integer = 60 To 89
                        If m > initialText.Length - 1 Then
                            Exit For
                        End If

                        If (initialText.Substring(m, 1) = " ") Then
                            If (Trim(tmpString1) <> "") Then
                                tmpString3 = tmpString3 & UCase(tmpString1.Substring(0, 1)) & tmpString1.Substring(1, tmpString1.Length - 1) & " "
                            End If
                            tmpString1 = ""
                        Else
                            tmpString1 = tmpString1 & initialText.Substring(m, 1)
                        End If

                        If m = initialText.Length - 1 Then
                            If (Trim(tmpString1) <> "") Then
                                tmpString3 = tmpString3 & UCase(tmpString1.Substring(0, 1)) & tmpString1.Substring(1, tmpString1.Length - 1) & " "
                            End If
                            Exit For
                        End If
                    Next

                    For n As Integer = 90 To 119
                        If n > initialText.Length - 1 Then
                            Exit For
                        End If

                        If (initialText.Substring(n, 1) = " ") Then
                            If (Trim(tmpString1) <> "") Then
                                tmpString4 = tmpString4 & UCase(tmpString1.Substring(0, 1)) & tmpString1.Substring(1, tmpString1.Length - 1) & " "
                            End If
                            tmpString1 = ""
                        Else
                            tmpString1 = tmpString1 & initialText.Substring(n, 1)
                        End If

                        If n = initialText.Length - 1 Then
                            If (Trim(tmpString1) <> "") Then
                                tmpString4 = tmpString4 & UCase(tmpString1.Substring(0, 1)) & tmpString1.Substring(1, tmpString1.Length - 1) & " "
                            End If
                            Exit For
                        End If
                    Next

                    For o As Integer = 120 To 149
                        If o > initialText.Length - 1 Then
                            Exit For
                        End If

                        If (initialText.Substring(o, 1) = " ") Then
                            If (Trim(tmpString1) <> "") Then
                                tmpString5 = tmpString5 & UCase(tmpString1.Substring(0, 1)) & tmpString1.Substring(1, tmpString1.Length - 1) & " "
                            End If
                            tmpString1 = ""
                        Else
                            tmpString1 = tmpString1 & initialText.Substring(o, 1)
                        End If

                        If o = initialText.Length - 1 Then
                            If (Trim(tmpString1) <> "") Then
                                tmpString5 = tmpString5 & UCase(tmpString1.Substring(0, 1)) & tmpString1.Substring(1, tmpString1.Length - 1) & " "
                            End If
                            Exit For
                        End If
                    Next

                    For p As Integer = 150 To 179
                        If p > initialText.Length - 1 Then
                            Exit For
                        End If

                        If (initialText.Substring(p, 1) = " ") Then
                            If (Trim(tmpString1) <> "") Then
                                tmpString6 = tmpString6 & UCase(tmpString1.Substring(0, 1)) & tmpString1.Substring(1, tmpString1.Length - 1) & " "
                            End If
                            tmpString1 = ""
                        Else
                            tmpString1 = tmpString1 & initialText.Substring(p, 1)
                        End If

                        If p = initialText.Length - 1 Then
                            If (Trim(tmpString1) <> "") Then
                                tmpString6 = tmpString6 & UCase(tmpString1.Substring(0, 1)) & tmpString1.Substring(1, tmpString1.Length - 1) & " "
                            End If
                            Exit For
                        End If
                    Next

                    Dim tmpString7 As String = ""

                    For q As Integer = 180 To 209
                        If q > initialText.Length - 1 Then
                            Exit For
                        End If

                        If (initialText.Substring(q, 1) = " ") Then
                            If (Trim(tmpString1) <> "") Then
                                tmpString7 = tmpString7 & UCase(tmpString1.Substring(0, 1)) & tmpString1.Substring(1, tmpString1.Length - 1) & " "
                            End If
                            tmpString1 = ""
                        Else
                            tmpString1 = tmpString1 & initialText.Substring(q, 1)
                        End If

                        If q = initialText.Length - 1 Then
                            If (Trim(tmpString1) <> "") Then
                                tmpString7 = tmpString7 & UCase(tmpString1.Substring(0, 1)) & tmpString1.Substring(1, tmpString1.Length - 1) & " "
                            End If
                            Exit For
                        End If
                    Next

                    ' Non-empty later windows are joined with CR LF; a window made only of spaces
                    ' adds nothing.
                    theReturnString = tmpString
                    If (tmpString2.Length > 0) Then
                        theReturnString = theReturnString & vbCrLf & tmpString2
                    End If

                    If (tmpString3.Length > 0) Then
                        theReturnString = theReturnString & vbCrLf & tmpString3
                    End If

                    If (tmpString4.Length > 0) Then
                        theReturnString = theReturnString & vbCrLf & tmpString4
                    End If

                    If (tmpString5.Length > 0) Then
                        theReturnString = theReturnString & vbCrLf & tmpString5
                    End If

                    If (tmpString6.Length > 0) Then
                        theReturnString = theReturnString & vbCrLf & tmpString6
                    End If
                    If (tmpString7.Length > 0) Then
                        theReturnString = theReturnString & vbCrLf & tmpString7
                    End If
                Else
                    Dim tmpString As String = ""
                    Dim tmpString1 As String = ""

                    ' Short text is read in one pass, with the last word flushed at the final
                    ' character. Example: "  double  cheese" becomes "Double Cheese ".
                    For i As Integer = 0 To initialText.Length - 1
                        If (initialText.Substring(i, 1) = " ") Then
                            If (Trim(tmpString1) <> "") Then
                                tmpString = tmpString & UCase(tmpString1.Substring(0, 1)) & tmpString1.Substring(1, tmpString1.Length - 1) & " "
                            End If
                            tmpString1 = ""
                        Else
                            tmpString1 = tmpString1 & initialText.Substring(i, 1)
                        End If

                        If (i = initialText.Length - 1) Then
                            If (Trim(tmpString1) <> "") Then
                                tmpString = tmpString & UCase(tmpString1.Substring(0, 1)) & tmpString1.Substring(1, tmpString1.Length - 1) & " "
                            End If
                            Exit For
                        End If
                    Next

                    theReturnString = tmpString
                End If
            End If

            Return theReturnString
        End Function

#End Region

#Region "Add to iTakeOut Customer"

        ''' <summary>
        ''' Returns the online customer ID linked to a local customer for this store, among visible
        ''' links (t_show = 1). No link, NULL, offline or a read error all give 0, since Return
        ''' Nothing in an Integer function also yields 0. With several matches, the last row read
        ''' wins.
        ''' </summary>
        Public Function getLink(ByVal customerID As Integer) As Integer Implements onlineOrderingDAO.getLink
            If (CheckForInternetConnection() = False) Then
                Return Nothing
            Else
                Dim returnInt As Integer
                Dim mvarCustomerID As Integer

                Dim connString1 As String = System.Configuration.ConfigurationManager.AppSettings("iTakeOutConnectionString")

                Dim selectSQL As String = "select ISNULL(t_customerID, 0 ) as t_customerID from customerAccounts where t_show = 1 and t_storeID = " & Constants.iTakeOut & " and t_localCustomerID = " & customerID

                Dim cmd As New SqlCommand(selectSQL, New SqlConnection(connString1))

                Dim reader As SqlDataReader

                Try
                    'Open Connection
                    cmd.Connection.Open()

                    ' Read the first record
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        mvarCustomerID = reader("t_customerID")
                    End While

                    reader.Close()
                Catch ex As Exception
                    'Continue...
                Finally
                    cmd.Connection.Close()
                End Try

                returnInt = mvarCustomerID

                Return returnInt
            End If
        End Function

        ''' <summary>
        ''' Creates a visible link on the online database between a website customer and a local
        ''' customer, with a starting account balance. Unlike the other link methods, the store ID
        ''' comes from the itakeOutID argument rather than Constants.iTakeOut. Returns the rows
        ''' inserted, or 0 after a SqlException.
        ''' </summary>
        Public Function AddLink(ByVal websiteCustomerID As Integer, ByVal customerID As Integer, ByVal accountNow As Double, ByVal itakeOutID As Integer) As Integer Implements onlineOrderingDAO.AddLink
            Dim cmd As New SqlCommand
            Dim output As Integer
            cmd.CommandText = "Insert into customerAccounts (t_customerID, t_storeID, t_localCustomerID, t_account, t_show) values (" & websiteCustomerID & ", " & itakeOutID & ", " & customerID & ", " & accountNow & ", 1)"
            cmd.Connection = DBConnection1
            Try
                DBConnection1.Open()
                output = cmd.ExecuteNonQuery()
            Catch ex As SqlException
                'Continue, no error needed
            Finally
                cmd.Connection.Close()
            End Try
            Return output
        End Function

        ''' <summary>
        ''' Hides the link rather than deleting it, by setting t_show = 0. getLink and the balance
        ''' updates from getSyncCustomerAccountSQL_1 act only on rows with t_show = 1, so a hidden
        ''' link stops being read or synced.
        ''' </summary>
        Public Function deleteLink(ByVal customerID As Integer) As Integer Implements onlineOrderingDAO.deleteLink
            Dim cmd As New SqlCommand
            Dim output As Integer
            cmd.CommandText = "Update customerAccounts set t_show = 0 where t_storeID = " & Constants.iTakeOut & " and t_localCustomerID = " & customerID
            cmd.Connection = DBConnection1
            Try
                DBConnection1.Open()
                output = cmd.ExecuteNonQuery()
            Catch ex As SqlException
                'Continue, no error needed
            Finally
                cmd.Connection.Close()
            End Try
            Return output
        End Function

        ''' <summary>
        ''' Counts online orders for this store placed by the given online customer ID. The result
        ''' is 0 when there are none, when offline, or on a read error.
        ''' </summary>
        Public Function checkIfCustomerBelongsToCustomer(ByVal customerID As Integer) As Integer Implements onlineOrderingDAO.checkIfCustomerBelongsToCustomer
            If (CheckForInternetConnection() = False) Then
                Return Nothing
            Else

                Dim returnInt As Integer
                Dim mvarCount As Integer

                Dim connString1 As String = System.Configuration.ConfigurationManager.AppSettings("iTakeOutConnectionString")

                Dim selectSQL As String = "Select count(*) as totalCount from orders where storeID = " & Constants.iTakeOut & " and customerID = " & customerID

                Dim cmd As New SqlCommand(selectSQL, New SqlConnection(connString1))

                Dim reader As SqlDataReader

                Try
                    'Open Connection
                    cmd.Connection.Open()

                    ' Read the first record
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        mvarCount = reader("totalCount")
                    End While

                    reader.Close()
                Catch ex As Exception
                    'Continue...
                Finally
                    cmd.Connection.Close()
                End Try

                returnInt = mvarCount

                Return returnInt

            End If
        End Function

#End Region

#Region "Loyalty Syncing"
        ''' <summary>
        ''' Pushes local account state to the online database: balances from
        ''' getSyncCustomerAccountSQL_1 and hidden customers from getSyncCustomerAccountSQL_2. Both
        ''' are built on a fresh instance's local connection and run as one batch on DBConnection1.
        ''' Returns the rows affected, or 0 when offline or when there is nothing to send. The batch
        ''' has no transaction, so a failure part-way can leave earlier updates applied.
        ''' </summary>
        Public Function syncAccounts() As Integer
            If (CheckForInternetConnection() = False) Then
                Return Nothing
            Else
                Dim syncDAOImpl As New onlineOrderingDAOImpl
                Dim queryString As String = ""
                Dim queryString1 As String = ""

                queryString = syncDAOImpl.getSyncCustomerAccountSQL_1()
                queryString1 = syncDAOImpl.getSyncCustomerAccountSQL_2()

                ' Runs if either part has statements. The two strings are simply concatenated,
                ' since each statement ends with a semicolon.
                If queryString <> "" Or queryString1 <> "" Then
                    Dim cmd As New SqlCommand
                    Dim output As Integer
                    cmd.CommandText = queryString & queryString1
                    cmd.Connection = DBConnection1
                    Try
                        DBConnection1.Open()
                        output = cmd.ExecuteNonQuery()
                    Catch ex As SqlException
                        'Continue, no error needed
                    Finally
                        cmd.Connection.Close()
                    End Try
                    Return output
                Else
                    Return 0
                    'No need to sync this time
                End If
            End If
        End Function

        Public Function getSyncCustomerAccountSQL_1() As String
            ' The balance per local customer is charges minus totals across all their loyalty
            ' rows, with isnull turning an all-NULL sum into 0. Example: charges of 100.00 and
            ' totals of 30.00 and 12.50 give 57.50. Each balance becomes one update on the
            ' customer's visible online link; an empty table returns an empty string.
            Dim getSQL As String = "Select t_customerID, (isnull(sum(t_charge), 0)-isnull(sum(t_total), 0)) as remainingTotal From [customerLoyalty] group by t_customerID"

            Dim cmd As New SqlCommand(getSQL, DBConnection)

            Dim reader As SqlDataReader

            Dim sqlToReturn As String = String.Empty

            Try
                cmd.Connection.Open()

                reader = cmd.ExecuteReader()

                While reader.Read()
                    sqlToReturn += "Update customerAccounts set t_account = " & reader("remainingTotal") & " where t_storeID = " & Constants.iTakeOut & " and t_localCustomerID = " & reader("t_customerID") & " and t_show = 1;"
                End While

                reader.Close()

            Catch ex As Exception
                'Continue...
            Finally
                cmd.Connection.Close()
            End Try

            Return sqlToReturn
        End Function

        Public Function getSyncCustomerAccountSQL_2() As String
            ' Every locally hidden customer (t_show = 0) produces an update that hides their
            ' online link too, matched on t_localCustomerID.
            Dim getSQL As String = "Select t_customerID from customers where t_show = 0"

            Dim cmd As New SqlCommand(getSQL, DBConnection)

            Dim reader As SqlDataReader

            Dim sqlToReturn As String = String.Empty

            Try
                cmd.Connection.Open()

                reader = cmd.ExecuteReader()

                While reader.Read()
                    sqlToReturn += "Update customerAccounts set t_show = 0 where t_storeID = " & Constants.iTakeOut & " and t_localCustomerID = " & reader("t_customerID") & ";"
                End While

                reader.Close()

            Catch ex As Exception
                'Continue...
            Finally
                cmd.Connection.Close()
            End Try

            Return sqlToReturn
        End Function
#End Region

        ''' <summary>
        ''' Counts local onlineOrders rows with the given online order ID. A read error also returns
        ''' 0, which downloadNewOrders treats as not yet stored.
        ''' </summary>
        Public Function checkIfOrderIDinDatabase(ByVal orderID As Integer) As Integer
            Dim orderIDCount As Integer

            Dim getSQL As String = "Select count(*) As theCount from onlineOrders where onlineOrderID = " & orderID

            Dim cmd As New SqlCommand(getSQL, DBConnection)

            Dim reader As SqlDataReader

            Try
                'Open Connection
                cmd.Connection.Open()

                ' Read the first record
                reader = cmd.ExecuteReader()
                While reader.Read()
                    orderIDCount = reader("theCount")
                End While

                reader.Close()
            Catch ex As Exception
                'Continue...
            Finally
                cmd.Connection.Close()
            End Try

            Return orderIDCount
        End Function

        ''' <summary>
        ''' Returns the local total of one online order, or 0 when no row matches or the read fails.
        ''' </summary>
        Public Function getOnlineOrderTotal(ByVal orderID As Integer) As Double Implements onlineOrderingDAO.getOnlineOrderTotal
            Dim orderIDTotal As Double

            Dim getSQL As String = "SELECT t_total FROM [onlineOrders] where onlineOrderID = " & orderID

            Dim cmd As New SqlCommand(getSQL, DBConnection)

            Dim reader As SqlDataReader

            Try
                'Open Connection
                cmd.Connection.Open()

                ' Read the first record
                reader = cmd.ExecuteReader()
                While reader.Read()
                    orderIDTotal = reader("t_total")
                End While

                reader.Close()
            Catch ex As Exception
                'Continue...
            Finally
                cmd.Connection.Close()
            End Try

            Return orderIDTotal
        End Function

    End Class
End Namespace
