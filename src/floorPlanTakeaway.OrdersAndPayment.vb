' Runs the takeaway floor map of slot buttons tbl51 to tbl100: it colours and labels each slot
' from the open orders, handles picking a slot, and pays or prints that slot's orders.
' populateTables resets every slot, then calls fixBtnTakeaway for each slot that holds an open
' order. fixBtnTakeaway writes "Min." and "TAKEAWAY" into the button's Name, and openOrders and
' doPay later test for exactly those markers. A slot click calls openOrders, which restores the
' previous slot's colour, shows the Pay and View buttons and stores the slot number in
' FllorMapTableSelected, which doPay and btnViewOrder_Click use for their queries. lastClickedBtn,
' FllorMapTableSelected and slotColours are shared across these methods, and doPay keeps reopening
' frmPayOrder until the dialog stops asking to come back.
Partial Public Class floorPlanTakeaway
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the colour that fixBtnTakeaway gave each occupied slot, after any green override, so
    ''' openOrders can put it back when the slot stops being the clicked one; it is only read when
    ''' the button's Name still shows an order.
    ''' </summary>
    Private slotColours As New Dictionary(Of Button, Color)

    ''' <summary>
    ''' Rebuilds the whole takeaway map from openOrderDTO: first every slot goes back to the empty
    ''' state, then each matching open order overwrites its slot, so a slot with no order ends up
    ''' grey.
    ''' </summary>
    Public Sub populateTables()
        Dim tempTblName As New Button
        tempTblName = New Button
        ' Maps each slot number to its designer button through the If chain, so slot 57 affects
        ' tbl57 and no other button.
        For i As Integer = 51 To 100
            If i = 51 Then
                tempTblName = tbl51
            ElseIf i = 52 Then
                tempTblName = tbl52
            ElseIf i = 53 Then
                tempTblName = tbl53
            ElseIf i = 54 Then
                tempTblName = tbl54
            ElseIf i = 55 Then
                tempTblName = tbl55
            ElseIf i = 56 Then
                tempTblName = tbl56
            ElseIf i = 57 Then
                tempTblName = tbl57
            ElseIf i = 58 Then
                tempTblName = tbl58
            ElseIf i = 59 Then
                tempTblName = tbl59
            ElseIf i = 60 Then
                tempTblName = tbl60
            ElseIf i = 61 Then
                tempTblName = tbl61
            ElseIf i = 62 Then
                tempTblName = tbl62
            ElseIf i = 63 Then
                tempTblName = tbl63
            ElseIf i = 64 Then
                tempTblName = tbl64
            ElseIf i = 65 Then
                tempTblName = tbl65
            ElseIf i = 66 Then
                tempTblName = tbl66
            ElseIf i = 67 Then
                tempTblName = tbl67
            ElseIf i = 68 Then
                tempTblName = tbl68
            ElseIf i = 69 Then
                tempTblName = tbl69
            ElseIf i = 70 Then
                tempTblName = tbl70
            ElseIf i = 71 Then
                tempTblName = tbl71
            ElseIf i = 72 Then
                tempTblName = tbl72
            ElseIf i = 73 Then
                tempTblName = tbl73
            ElseIf i = 74 Then
                tempTblName = tbl74
            ElseIf i = 75 Then
                tempTblName = tbl75
            ElseIf i = 76 Then
                tempTblName = tbl76
            ElseIf i = 77 Then
                tempTblName = tbl77
            ElseIf i = 78 Then
                tempTblName = tbl78
            ElseIf i = 79 Then
                tempTblName = tbl79
            ElseIf i = 80 Then
                tempTblName = tbl80
            ElseIf i = 81 Then
                tempTblName = tbl81
            ElseIf i = 82 Then
                tempTblName = tbl82
            ElseIf i = 83 Then
                tempTblName = tbl83
            ElseIf i = 84 Then
                tempTblName = tbl84
            ElseIf i = 85 Then
                tempTblName = tbl85
            ElseIf i = 86 Then
                tempTblName = tbl86
            ElseIf i = 87 Then
                tempTblName = tbl87
            ElseIf i = 88 Then
                tempTblName = tbl88
            ElseIf i = 89 Then
                tempTblName = tbl89
            ElseIf i = 90 Then
                tempTblName = tbl90
            ElseIf i = 91 Then
                tempTblName = tbl91
            ElseIf i = 92 Then
                tempTblName = tbl92
            ElseIf i = 93 Then
                tempTblName = tbl93
            ElseIf i = 94 Then
                tempTblName = tbl94
            ElseIf i = 95 Then
                tempTblName = tbl95
            ElseIf i = 96 Then
                tempTblName = tbl96
            ElseIf i = 97 Then
                tempTblName = tbl97
            ElseIf i = 98 Then
                tempTblName = tbl98
            ElseIf i = 99 Then
                tempTblName = tbl99
            ElseIf i = 100 Then
                tempTblName = tbl100
            End If
            ' This grey is the same one openOrders uses for an empty slot, so a freshly reset slot
            ' and a deselected empty slot look alike.
            tempTblName.BackColor = Color.FromArgb(64, 64, 64)
            ' The name "Take Away n" contains neither "Min." nor "Table", and its spelling differs
            ' in case from "TAKEAWAY", so openOrders and doPay both treat the slot as empty until
            ' fixBtnTakeaway renames it.
            tempTblName.Name = "Take Away " & i
            tempTblName.Text = i
        Next
        ' For each open order the loop scans all fifty slots for the one whose number matches the
        ' order's table name, which is 50 comparisons per order.
        For i As Integer = 0 To openOrderDTO.Count - 1
            For j As Integer = 51 To 100
                If j = 51 Then
                    tempTblName = tbl51
                ElseIf j = 52 Then
                    tempTblName = tbl52
                ElseIf j = 53 Then
                    tempTblName = tbl53
                ElseIf j = 54 Then
                    tempTblName = tbl54
                ElseIf j = 55 Then
                    tempTblName = tbl55
                ElseIf j = 56 Then
                    tempTblName = tbl56
                ElseIf j = 57 Then
                    tempTblName = tbl57
                ElseIf j = 58 Then
                    tempTblName = tbl58
                ElseIf j = 59 Then
                    tempTblName = tbl59
                ElseIf j = 60 Then
                    tempTblName = tbl60
                ElseIf j = 61 Then
                    tempTblName = tbl61
                ElseIf j = 62 Then
                    tempTblName = tbl62
                ElseIf j = 63 Then
                    tempTblName = tbl63
                ElseIf j = 64 Then
                    tempTblName = tbl64
                ElseIf j = 65 Then
                    tempTblName = tbl65
                ElseIf j = 66 Then
                    tempTblName = tbl66
                ElseIf j = 67 Then
                    tempTblName = tbl67
                ElseIf j = 68 Then
                    tempTblName = tbl68
                ElseIf j = 69 Then
                    tempTblName = tbl69
                ElseIf j = 70 Then
                    tempTblName = tbl70
                ElseIf j = 71 Then
                    tempTblName = tbl71
                ElseIf j = 72 Then
                    tempTblName = tbl72
                ElseIf j = 73 Then
                    tempTblName = tbl73
                ElseIf j = 74 Then
                    tempTblName = tbl74
                ElseIf j = 75 Then
                    tempTblName = tbl75
                ElseIf j = 76 Then
                    tempTblName = tbl76
                ElseIf j = 77 Then
                    tempTblName = tbl77
                ElseIf j = 78 Then
                    tempTblName = tbl78
                ElseIf j = 79 Then
                    tempTblName = tbl79
                ElseIf j = 80 Then
                    tempTblName = tbl80
                ElseIf j = 81 Then
                    tempTblName = tbl81
                ElseIf j = 82 Then
                    tempTblName = tbl82
                ElseIf j = 83 Then
                    tempTblName = tbl83
                ElseIf j = 84 Then
                    tempTblName = tbl84
                ElseIf j = 85 Then
                    tempTblName = tbl85
                ElseIf j = 86 Then
                    tempTblName = tbl86
                ElseIf j = 87 Then
                    tempTblName = tbl87
                ElseIf j = 88 Then
                    tempTblName = tbl88
                ElseIf j = 89 Then
                    tempTblName = tbl89
                ElseIf j = 90 Then
                    tempTblName = tbl90
                ElseIf j = 91 Then
                    tempTblName = tbl91
                ElseIf j = 92 Then
                    tempTblName = tbl92
                ElseIf j = 93 Then
                    tempTblName = tbl93
                ElseIf j = 94 Then
                    tempTblName = tbl94
                ElseIf j = 95 Then
                    tempTblName = tbl95
                ElseIf j = 96 Then
                    tempTblName = tbl96
                ElseIf j = 97 Then
                    tempTblName = tbl97
                ElseIf j = 98 Then
                    tempTblName = tbl98
                ElseIf j = 99 Then
                    tempTblName = tbl99
                ElseIf j = 100 Then
                    tempTblName = tbl100
                End If
                ' The match is on the exact text, so "TAKEAWAY: 57" selects tbl57, and orders with
                ' a table name or a number outside 51 to 100 change no slot. When two orders name
                ' the same slot, the later one in openOrderDTO sets the final colour and text.
                If openOrderDTO(i).TableNameProperty = "TAKEAWAY: " & j Then
                    fixBtnTakeaway(tempTblName, openOrderDTO(i).MinuteDifferenceProperty, openOrderDTO(i).OrderIDProperty, j)
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Turns an empty slot into an occupied one: diff is the minute count shown on the button, and
    ''' the note, if any, takes the place of the order ID in the label.
    ''' </summary>
    Public Sub fixBtnTakeaway(ByVal theBtn As Button, ByVal diff As Integer, ByVal orderID As String, ByVal takeawayID As Integer)
        Dim minText As String = ""
        ' Blue is the default colour for an occupied slot; the test on checkIfOrderTAorDelivery
        ' below can change it to green.
        theBtn.BackColor = Color.FromArgb(0, 173, 238)
        minText = " Min."
        Dim orderDao As DAO.Order.orderDAOImpl = New DAO.Order.orderDAOImpl
        Dim theOrderNote As String = ""
        theOrderNote = orderDao.getOrderNotes(orderID)
        Dim tempNote As String
        ' Any positive result from checkIfOrderTAorDelivery marks the slot green instead of blue.
        If orderDao.checkIfOrderTAorDelivery(orderID) > 0 Then
            theBtn.BackColor = Color.FromArgb(132, 196, 71)
        End If
        ' The colour is recorded only after the possible green override, so openOrders restores
        ' the slot's final colour.
        slotColours(theBtn) = theBtn.BackColor
        ' Both labels carry " Min." and "TAKEAWAY", and openOrders and doPay depend on these
        ' markers. Here the Name starts with the order ID, while the Text starts with the slot
        ' number.
        If theOrderNote = "" Then
            theBtn.Name = "ID: " & orderID & vbNewLine & diff & minText & vbNewLine & "TAKEAWAY"
            theBtn.Text = takeawayID & vbNewLine & diff & minText & vbNewLine & "TAKEAWAY"
        Else
            tempNote = "-- unknown --"
            If theOrderNote.Length > 0 Then
                ' Notes up to 13 characters are shown whole. A longer note such as "Extra spicy
                ' please" (18 characters) keeps its first 12, "Extra spicy ", plus a full stop,
                ' which again makes 13.
                If theOrderNote.Length <= 13 Then
                    tempNote = theOrderNote
                Else
                    tempNote = theOrderNote.Substring(0, 12) & "."
                End If
            End If
            ' In this branch the Name loses the order ID; the order is later found again from the
            ' slot number, not from this label.
            theBtn.Name = tempNote & vbNewLine & diff & minText & vbNewLine & "TAKEAWAY"
            theBtn.Text = tempNote & vbNewLine & diff & minText & vbNewLine & "TAKEAWAY"
        End If
    End Sub

    ''' <summary>
    ''' Handles the selection of a slot. theBtn is the newly picked button, and lastClickedBtn must
    ''' already refer to a button, because its Name is read first. The caller sets lastClickedBtn
    ''' only after this method returns.
    ''' </summary>
    Public Sub openOrders(ByVal theBtn As Button, ByVal tableNo As Integer)
        ' Buttons whose Name contains "Table" keep their colour. Others go back to their order
        ' colour if their Name shows an order, and otherwise to grey.
        If lastClickedBtn.Name.Contains("Table") = False Then
            If lastClickedBtn.Name.Contains("Min.") = True Then
                ' Slots coloured before fixBtnTakeaway recorded anything fall back to its default
                ' blue.
                If slotColours.ContainsKey(lastClickedBtn) Then
                    lastClickedBtn.BackColor = slotColours(lastClickedBtn)
                Else
                    lastClickedBtn.BackColor = Color.FromArgb(0, 173, 238)
                End If
            Else
                lastClickedBtn.BackColor = Color.FromArgb(64, 64, 64)
            End If
        End If
        Dim tableChosen As String = ""

        ' Only a button whose Name carries the "Min." marker has an order behind it; for any other
        ' button both action buttons are hidden.
        If theBtn.Name.Contains("Min.") = True Then
            btnPay.Visible = True
            btnViewOrder.Visible = True
            If Common.Constants.restType = 0 Then
                btnViewOrder.Visible = True
            Else
                btnViewOrder.Visible = False
            End If
            btnViewOrder.Visible = True
            ' The prefix built here, "TAKEAWAY: n" or "TABLE: name", has the same form as the
            ' table names stored on orders, and it is used for the database query below.
            If theBtn.Name.Contains("TAKEAWAY") = True Then
                btnViewOrder.Text = "Open TAKEAWAY " & tableNo
                tableChosen = "TAKEAWAY: " & tableNo
            Else
                btnViewOrder.Text = "Open TABLE " & frmMain.getTableName(tableNo)
                tableChosen = "TABLE: " & frmMain.getTableName(tableNo)
                Dim orderDAO As DAO.Order.orderDAOImpl = New DAO.Order.orderDAOImpl
                Dim orderDetailList As New List(Of Integer)

                frmMain.numberOfPeople = 0
            End If
            ' The amount on the Pay button is only looked up when restType is 0. For other types
            ' the button stays visible with whatever text it already had.
            If Common.Constants.restType = 0 Then
                Try
                    Dim orderDao As DAO.Order.orderDAOImpl = New DAO.Order.orderDAOImpl
                    Dim resPay As New List(Of DTO.Order.paymentRestaurantDTO)
                    resPay = orderDao.getRestaurantTotalOrder(tableChosen, 1)
                    ' The first row's remaining amount is formatted with the current culture's
                    ' currency format, so 12.5 shows as "Pay: $12.50" under an en-US culture.
                    btnPay.Text = "Pay: " & String.Format("{0:C}", resPay(0).OrderRemainingProperty)
                    btnPay.Visible = True
                Catch ex As Exception
                    ' Any failure of the lookup, including an empty result where row 0 does not
                    ' exist, hides the Pay button, so a slot with no payable order cannot trigger
                    ' doPay.
                    btnPay.Visible = False
                End Try
            End If
        Else
            btnPay.Visible = False
            btnViewOrder.Visible = False
            btnViewOrder.Visible = False
            btnPay.Visible = False
        End If
        ' Both doPay and btnViewOrder_Click read this slot number, so it has to be set before
        ' either of them runs.
        FllorMapTableSelected = tableNo
    End Sub

    Private Sub btnPay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPay.Click
        ' While a barcode entry is in progress, the click is passed on as an Enter key press and
        ' no payment starts.
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        ' Payment from this form is only allowed when restType is 0; types 1 to 3 stop here
        ' without a message.
        If Common.Constants.restType = 1 Or Common.Constants.restType = 2 Or Common.Constants.restType = 3 Then
            Exit Sub
        End If
        doPay()
    End Sub

    ''' <summary>
    ''' Loads the totals for the selected slot, fills frmPayOrder, and shows it as a modal dialog.
    ''' It repeats this until the dialog stops setting comeBackHere to 1, then resets the map
    ''' buttons.
    ''' </summary>
    Public Sub doPay()
        Dim orderDao As DAO.Order.orderDAOImpl = New DAO.Order.orderDAOImpl
        '    ''main case - takeaway
ReopenPayForm:
        ' ReopenPayForm sits above this test. When frmPayOrder sets comeBackHere to 1, the whole block
        ' runs again, reloading totals and tips from the database and reopening the dialog, so
        ' each pass shows what is left after the last part payment.
        If lastClickedBtn.Name.Contains("TAKEAWAY") Then
            Dim resPayTA As New List(Of DTO.Order.paymentRestaurantDTO)
            ' This lookup takes orders from any day, while the table branch uses
            ' getRestaurantTotalOrder. Only the first row is used, so a takeaway slot is paid as a
            ' single order.
            resPayTA = orderDao.getRestaurantTotalOrderAnyDay("TAKEAWAY: " & FllorMapTableSelected, 0)
            frmPayOrder.lblOrderID.Text = resPayTA(0).OrderIDProperty


            ' The tips go into orderTotal but not into orderRemaining, here and in the table
            ' branches below, because frmPayOrder adds the tips label to what is left.
            frmPayOrder.orderRemaining = resPayTA(0).OrderRemainingProperty
            frmPayOrder.orderID = resPayTA(0).OrderIDProperty

            '---for tips
            Dim tipsAmount As Double = orderDao.getTips(resPayTA(0).OrderIDProperty)
            ' Tips only show on the dialog when there are any; otherwise the label reads "0" and
            ' is hidden, so a pass without tips does not show the figure from the previous pass.
            If tipsAmount > 0 Then
                frmPayOrder.lblTips.Visible = True
                frmPayOrder.lblTipsTotal.Visible = True
                ' Currency text follows Common.Constants.defaultCulture, and passing False makes
                ' it ignore the user's overrides of Windows regional settings.
                frmPayOrder.lblTipsTotal.Text = tipsAmount.ToString("c", New System.Globalization.CultureInfo(Common.Constants.defaultCulture, False))
                frmPayOrder.orderTotal = resPayTA(0).orderTotalProperty + tipsAmount
            Else
                frmPayOrder.lblTipsTotal.Text = "0"
                frmPayOrder.lblTips.Visible = False
                frmPayOrder.lblTipsTotal.Visible = False
                frmPayOrder.orderTotal = resPayTA(0).orderTotalProperty
            End If

            '-- added for eftpos
            frmPayOrder.EFTPOSDetails = ""
            ' The dialog is always placed at the same fixed screen position before it is shown
            ' modally, and this method waits until it closes.
            frmPayOrder.Location = New Point(147, 68)
            frmPayOrder.ShowDialog()
            ' A value of 1 means the dialog wants the totals reloaded, for example after a part
            ' payment, so control jumps back to the label above.
            If frmPayOrder.comeBackHere = 1 Then
                GoTo ReopenPayForm
            End If
        Else
            Dim totalBill As Double = 0
            Dim listOrdersString As String = ""
            Dim amountRemaining As Double = 0
            Dim resPay As New List(Of DTO.Order.paymentRestaurantDTO)
            ' Table orders are found by the table's display name from frmMain, not by its number;
            ' a single row is paid directly, and any other count goes to the combined branch.
            resPay = orderDao.getRestaurantTotalOrder("TABLE: " & frmMain.getTableName(FllorMapTableSelected), 0)
            If resPay.Count = 1 Then
                Dim tipsAmount As Double = orderDao.getTips(resPay(0).OrderIDProperty)
                If tipsAmount > 0 Then
                    frmPayOrder.lblTips.Visible = True
                    frmPayOrder.lblTipsTotal.Visible = True
                    frmPayOrder.lblTipsTotal.Text = tipsAmount.ToString("c", New System.Globalization.CultureInfo(Common.Constants.defaultCulture, False))
                    frmPayOrder.orderTotal = resPay(0).orderTotalProperty + tipsAmount
                Else
                    frmPayOrder.lblTipsTotal.Text = "0"
                    frmPayOrder.lblTips.Visible = False
                    frmPayOrder.lblTipsTotal.Visible = False
                    frmPayOrder.orderTotal = resPay(0).orderTotalProperty
                End If
                frmPayOrder.lblOrderID.Text = resPay(0).OrderIDProperty
                frmPayOrder.orderRemaining = resPay(0).OrderRemainingProperty
                frmPayOrder.orderID = resPay(0).OrderIDProperty
                frmPayOrder.Location = New Point(147, 68)
                frmPayOrder.ShowDialog()
                If frmPayOrder.comeBackHere = 1 Then
                    GoTo ReopenPayForm
                End If
            Else
                ' Several invoices on one table are paid together. Example: totals of 20 and 30,
                ' with 5 and 30 still owing and tips of 2, give orderTotal 52 and orderRemaining
                ' 35; as for takeaway, frmPayOrder adds the 2 in the tips label to what is left.
                ' With no rows the loop does not run, and the dialog opens with zero totals and an
                ' empty invoice label.
                Dim listtoscreen As New List(Of DTO.Order.paymentRestaurantDTO)
                Dim totaltips As Double = 0
                ' The invoice list shows "Inv#: " and the first ID, then ", ID" for each following
                ' one. Before the seventh ID (i = 6) one line break is inserted, so IDs 1 to 7
                ' give "Inv#: 1, 2, 3, 4, 5, 6" and ", 7" on a second line.
                For i As Integer = 0 To resPay.Count - 1
                    Dim paymentResult As New DTO.Order.paymentRestaurantDTO
                    If i = 0 Then
                        listOrdersString = "Inv#: " & resPay(i).OrderIDProperty
                    ElseIf i = 6 Then
                        listOrdersString = listOrdersString & vbNewLine
                        listOrdersString = listOrdersString & ", " & resPay(i).OrderIDProperty
                    Else
                        listOrdersString = listOrdersString & ", " & resPay(i).OrderIDProperty
                    End If

                    totalBill = totalBill + resPay(i).orderTotalProperty
                    amountRemaining = amountRemaining + resPay(i).OrderRemainingProperty
                    paymentResult.OrderIDProperty = resPay(i).OrderIDProperty
                    paymentResult.orderTotalProperty = resPay(i).orderTotalProperty
                    paymentResult.OrderRemainingProperty = resPay(i).OrderRemainingProperty
                    ' Tips are looked up for each invoice separately and added together, so one
                    ' query runs per order on the table.
                    totaltips = totaltips + orderDao.getTips(resPay(i).OrderIDProperty)
                    listtoscreen.Add(paymentResult)
                Next
                '-- tips
                If totaltips > 0 Then
                    frmPayOrder.lblTips.Visible = True
                    frmPayOrder.lblTipsTotal.Visible = True
                    frmPayOrder.lblTipsTotal.Text = totaltips.ToString("c", New System.Globalization.CultureInfo(Common.Constants.defaultCulture, False))
                    frmPayOrder.orderTotal = totalBill + totaltips
                Else
                    frmPayOrder.lblTipsTotal.Text = "0"
                    frmPayOrder.lblTips.Visible = False
                    frmPayOrder.lblTipsTotal.Visible = False
                    frmPayOrder.orderTotal = totalBill
                End If
                ' isMulti and listOfOrders tell frmPayOrder to settle the invoices in
                ' listtoscreen, which holds one copy of each row's ID, total and remaining amount.
                frmPayOrder.isMulti = 1
                frmPayOrder.listOfOrders = listtoscreen
                frmPayOrder.lblOrderID.Text = listOrdersString
                frmPayOrder.orderRemaining = amountRemaining
                frmPayOrder.Location = New Point(147, 68)
                frmPayOrder.ShowDialog()

                If frmPayOrder.comeBackHere = 1 Then
                    GoTo ReopenPayForm
                End If
            End If
        End If

        ' After the last dialog closes, the slot no longer counts as selected for paying, so both
        ' action buttons are hidden until another slot is clicked.
        btnPay.Visible = False
        btnViewOrder.Visible = False

        ' The IsBusy test keeps a second run of _worker from starting while one is still in
        ' progress.
        If _worker.IsBusy <> True Then
            _worker.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Prints the orders on the selected slot. The query always uses the "TAKEAWAY: " prefix with
    ''' FllorMapTableSelected, whatever kind of button was picked.
    ''' </summary>
    Private Sub btnViewOrder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnViewOrder.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        Dim orderDao As DAO.Order.orderDAOImpl = New DAO.Order.orderDAOImpl
        '    ''main case - takeaway

        Dim resPayTA As New List(Of DTO.Order.paymentRestaurantDTO)
        resPayTA = orderDao.getRestaurantTotalOrder("TAKEAWAY: " & FllorMapTableSelected, 0)
        ' A single order prints as a single receipt; any other count, zero included, goes to the
        ' combined receipt.
        If resPayTA.Count = 1 Then
            printOrder(resPayTA(0).OrderIDProperty)
            Exit Sub
        End If
        Dim listOfInvoices As New List(Of Integer)
        Dim listOrdersString As String = ""
        ' The same "Inv#: " list as in doPay, with no line break here; with zero rows both the
        ' list and the text stay empty.
        For i As Integer = 0 To resPayTA.Count - 1
            listOfInvoices.Add(resPayTA(i).OrderIDProperty)
            If i = 0 Then
                listOrdersString = "Inv#: " & resPayTA(i).OrderIDProperty
            Else
                listOrdersString = listOrdersString & ", " & resPayTA(i).OrderIDProperty
            End If
        Next
        ' Passes 0 as changeLeft, which becomes "0" because the parameter is a String, an empty
        ' cashOrEftpos, and 1 as payOrView for the viewing case.
        printOrderMulti(0, listOfInvoices, "", 1, listOrdersString)
    End Sub

    ''' <summary>
    ''' Builds the item list for one order's small receipt and shows it through printController as
    ''' form 1.
    ''' </summary>
    Public Sub printOrder(ByVal orderID As Integer)
        Dim itemsList As New List(Of DTO.Printing.printOrderSmallDTO)
        ' The receipt is built outside the Try, so only failures from handing the items to
        ' printController or showing it reach the error dialog.
        itemsList = Common.mainFunctions.printSmallReceipt(orderID, "", "", 0)
        Try
            printController.receiptToPrint = itemsList
            printController.formNumber = 1
            printController.ShowDialog()
        Catch ex As Exception
            frmError.btnCancel.Visible = False
            frmError.lblError.Text = "An error has occurred while trying to print your receipt!"
            ' This form is hidden while the error dialog is up and shown again once it closes, and
            ' the error's Cancel button is hidden.
            Me.Hide()
            frmError.ShowDialog()
            Me.Show()
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as printOrder, but for several invoices: the arguments go unchanged to
    ''' printMultiSmallReceipt, which builds the combined receipt.
    ''' </summary>
    Public Sub printOrderMulti(ByVal changeLeft As String, ByVal listOfInvoices As List(Of Integer), ByVal cashOrEftpos As String, ByVal payOrView As Integer, ByVal listOrdersString As String)
        Dim itemsList As New List(Of DTO.Printing.printOrderSmallDTO)
        Dim orderDao As DAO.Order.orderDAOImpl = New DAO.Order.orderDAOImpl
        itemsList = Common.mainFunctions.printMultiSmallReceipt(changeLeft, listOfInvoices, cashOrEftpos, payOrView, listOrdersString, 0)
        Try
            printController.receiptToPrint = itemsList
            printController.formNumber = 1
            printController.ShowDialog()
        Catch ex As Exception
            frmError.btnCancel.Visible = False
            frmError.lblError.Text = "An error has occurred while trying to print your receipt!"
            Me.Hide()
            frmError.ShowDialog()
            Me.Show()
        End Try
    End Sub

    ''' <summary>
    ''' Each slot button runs this same sequence: on a click, its number is passed to openOrders.
    ''' </summary>
    Private Sub tbl51_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbl51.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        ' openOrders has to run before lastClickedBtn changes, because it restores the colour of
        ' the slot that was selected before.
        openOrders(tbl51, 51)
        lastClickedBtn = tbl51
        ' Red marks the current selection; the next openOrders call turns it back into its saved
        ' or grey colour.
        tbl51.BackColor = Color.FromArgb(243, 73, 74)
        ' If openOrders made Pay visible, the click goes straight to payment. For restType 0 this
        ' means the slot has an order and its amount lookup succeeded; for types 1 to 3,
        ' btnPay_Click stops straight away.
        If btnPay.Visible = True Then
            btnPay_Click(sender, e)
        End If
    End Sub
End Class
