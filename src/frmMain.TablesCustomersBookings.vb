Imports System.Threading

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'online logs: the first order shown in box 1, the order and notes shown in each of the four boxes
    Dim theIndex_OnlineLogs As Integer = 0
    Dim idForBox1 As Integer = 0
    Dim idForBox2 As Integer = 0
    Dim idForBox3 As Integer = 0
    Dim idForBox4 As Integer = 0
    Dim note1 As String = ""
    Dim note2 As String = ""
    Dim note3 As String = ""
    Dim note4 As String = ""

    'printer logs: the log ID the page starts from, 0 for the newest
    Dim theIndex_PrinterLogs As Integer = 0

    'kitchen preview: one entry per printer, 0 to 3
    Dim allDTO_PrinterPreview As New List(Of DTO.KitchenDisplay.kitchenDisplayDTO)

    'set by frmAwayLogs: 1 sends the mains away
    Public Shared sendLogs As Integer = 0
    'set by frmRechargeLoyaltyFrontend: 1 shows the customer's invoices
    Public Shared showInvoicesNow As Integer = 0
    'set by checkForNewAppBookings (here and in frmAppBookings): 1 while an app booking waits
    Public Shared areThereNewAppBookings As Integer = 0

#Region "TABLES"

    ''' <summary>
    ''' Tables 1 to 50 take their names from the renamed tables, tabs (over 100) keep their number.
    ''' </summary>
    Public Shared Function getTableName(ByVal tableID As Integer) As String
        If tableID > 100 Then
            Return tableID
        End If
        Try
            Dim theTable As New DTO.SimplyTouchForTakeaway.tableNamesDTO
            theTable = Common.Constants.tableNames(tableID - 1)
            Return theTable.tableNameProperty
        Catch ex As Exception
            Return tableID
        End Try
    End Function

    ''' <summary>
    ''' What the table still owes, tips included. theTableName is the order notes to look for; ""
    ''' means the table's own ("TABLE: " and its name).
    ''' </summary>
    Public Function getTableTotal(ByVal tableID As Integer, ByVal theTableName As String) As Double
        Dim orderDAO As New DAO.Order.orderDAOImpl
        If theTableName = "" Then
            theTableName = "TABLE: " & getTableName(tableID)
        End If
        Dim theOrders As List(Of DTO.Order.paymentRestaurantDTO) = orderDAO.getRestaurantTotalOrder(theTableName, 0)
        Dim theTotal As Double = 0
        For i As Integer = 0 To theOrders.Count - 1
            theTotal = theTotal + theOrders(i).OrderRemainingProperty + orderDAO.getTips(CInt(theOrders(i).OrderIDProperty))
        Next
        Return Math.Round(theTotal, 2)
    End Function

    ''' <summary>
    ''' Tables can be placed over each other on the floor map. The table drawn on top at the middle
    ''' of the pressed button is the one taken; anything else keeps the pressed table's number.
    ''' </summary>
    Public Function returnTopTable(ByVal theTable As Button, ByVal tableNo As Integer) As Integer
        Dim allTables() As Button = {tbl1, tbl2, tbl3, tbl4, tbl5, tbl6, tbl7, tbl8, tbl9, tbl10, tbl11, tbl12, tbl13, tbl14, tbl15, tbl16, tbl17, tbl18, tbl19, tbl20, tbl21, tbl22, tbl23, tbl24, tbl25, _
                                     tbl26, tbl27, tbl28, tbl29, tbl30, tbl31, tbl32, tbl33, tbl34, tbl35, tbl36, tbl37, tbl38, tbl39, tbl40, tbl41, tbl42, tbl43, tbl44, tbl45, tbl46, tbl47, tbl48, tbl49, tbl50}
        Dim theMiddle As New Point(theTable.Left + theTable.Width \ 2, theTable.Top + theTable.Height \ 2)
        Dim theTop As Control = theTable.Parent.GetChildAtPoint(theMiddle, GetChildAtPointSkip.Invisible)
        Dim theIndex As Integer = Array.IndexOf(allTables, theTop)
        If theIndex > -1 Then
            Return theIndex + 1
        End If
        Return tableNo
    End Function

    ''' <summary>
    ''' Opens the selected table (or tab) that already has orders: its items, total and options.
    ''' </summary>
    Public Sub selectTableTakeaway()
        populateTableOptions()
        panelToHideFloor.Size = New Point(xPanel_Floor.Width, xPanel_Floor.Height)
        xPanel_Floor.Visible = False
        xPanel_covers.Location = New Point(5000, 5000)
        xPanel_TableOptions.Location = New Point(15, 20)
    End Sub

    ''' <summary>
    ''' Fills the table options with the open items of the selected table, its covers, tips and
    ''' total. The grid columns follow tableCartDTO: 1 qty, 3 order ID, 4 description, 5 to 7 the
    ''' amounts and 8 to 15 the printers, as dgTableCart_DoubleClick reads them.
    ''' </summary>
    Public Sub populateTableOptions()
        Dim orderDAO As New DAO.Order.orderDAOImpl
        Dim theTableName As String = getTableName(TableTakeawaySelected)
        Dim theItems As List(Of DTO.Order.orderItemsFastDTO) = orderDAO.getOrderItemsByTableFast(theTableName)
        Dim tableCart As New List(Of DTO.Product.tableCartDTO)
        Dim theCovers As Integer = 0
        Dim theTips As Double = 0
        Dim lastOrderID As Integer = 0

        For i As Integer = 0 To theItems.Count - 1
            ' Covers and tips are kept per order and repeated on each of its lines.
            If theItems(i).t_orderIDProperty <> lastOrderID Then
                lastOrderID = theItems(i).t_orderIDProperty
                theTips = theTips + theItems(i).theTips_Property
                If theItems(i).numberOfPeople_Property > theCovers Then
                    theCovers = theItems(i).numberOfPeople_Property
                End If
            End If
            Dim aLine As New DTO.Product.tableCartDTO
            aLine.t_productProperty = theItems(i).t_dscaProperty.Trim
            aLine.t_qanaProperty = theItems(i).t_qanaProperty
            aLine.t_totalProperty = theItems(i).t_amtaIncGst_Property
            aLine.t_orderIDProperty = theItems(i).t_orderIDProperty
            aLine.t_dscaProperty = theItems(i).t_dscaProperty
            aLine.t_amtaProperty = theItems(i).t_amtaProperty
            aLine.t_taxProperty = theItems(i).t_taxProperty
            aLine.t_coprProperty = theItems(i).t_coprProperty
            aLine.t_sendToPrinterProperty = theItems(i).t_sendToPrinterProperty
            aLine.T_sentToPrinterBarProperty = theItems(i).T_sentToPrinterBarProperty
            aLine.T_sentToPrinterPizzaProperty = theItems(i).T_sentToPrinterPizzaProperty
            aLine.t_printerAProperty = theItems(i).t_printerAProperty
            aLine.t_printerBProperty = theItems(i).t_printerBProperty
            aLine.t_printerCProperty = theItems(i).t_printerCProperty
            aLine.t_printerDProperty = theItems(i).t_printerDProperty
            aLine.t_printerEProperty = theItems(i).t_printerEProperty
            aLine.t_amtaIncGSTProperty = theItems(i).t_amtaIncGst_Property
            tableCart.Add(aLine)
        Next

        dgTableCart.DataSource = tableCart
        dgTableCart.Columns(0).DefaultCellStyle.WrapMode = DataGridViewTriState.True
        dgTableCart.Columns(0).Width = "270"
        dgTableCart.Columns(1).Width = "30"
        ' Nine rows of 75 fit; more rows need room for the scroll bar.
        If tableCart.Count > 9 Then
            dgTableCart.Columns(2).Width = "58"
        Else
            dgTableCart.Columns(2).Width = "75"
        End If
        For c As Integer = 3 To dgTableCart.ColumnCount - 1
            dgTableCart.Columns(c).Visible = False
        Next
        dgTableCart.ClearSelection()

        ' The covers update (updateCoversByTable) is keyed on this exact text.
        lblTableNumber.Text = "TABLE: " & theTableName
        If TableTakeawaySelected > 100 Then
            lblTapNumber.Text = orderDAO.getTapDetails(TableTakeawaySelected, 2)
        Else
            lblTapNumber.Text = ""
        End If
        numberOfPeople = theCovers
        btnCovers.Text = "Covers: " & theCovers
        lblTableTotal.Text = String.Format("{0:C}", getTableTotal(TableTakeawaySelected, ""))
        If theTips > 0 Then
            lblTips.Visible = True
            lblTipsTotal.Visible = True
            lblTipsTotal.Text = String.Format("{0:C}", theTips)
        Else
            lblTips.Visible = False
            lblTipsTotal.Visible = False
        End If

        ' The right-hand printer log shows only at screen widths of 1280 or more.
        lblPrinterLogsRightByTable.Text = ""
        If Common.Constants.screenSize >= 1280 Then
            Dim theKitchenDisplayDAO As New DAO.KitchenDisplay.kitchenDisplayDAOImpl
            Dim theLogs As List(Of DTO.KitchenDisplay.kitchenDisplayGetDTO) = theKitchenDisplayDAO.getKitchenDisplay(0, theTableName)
            For i As Integer = 0 To theLogs.Count - 1
                lblPrinterLogsRightByTable.Text = lblPrinterLogsRightByTable.Text & theLogs(i).tableNameProperty & " (" & theLogs(i).dateNowProperty.ToString("HH:mm") & ")" & vbNewLine & "=====================" & vbNewLine & theLogs(i).orderItemsProperty.ToString.Replace("\r\n", vbNewLine) & vbNewLine & vbNewLine
            Next
        End If
    End Sub

    ''' <summary>
    ''' The covers panel sits over the bookings, on the right of the floor.
    ''' </summary>
    Public Sub showCovers()
        numberOfPeople = 0
        lblTableForCovers.Text = "Table " & getTableName(TableTakeawaySelected)
        If Not xPanel_Floor.Visible Then
            xPanel_Floor.Visible = True
            panelToHideFloor.Size = New Point(0, 0)
        End If
        xPanel_covers.Location = New Point(638, -2)
        xPanel_covers.BringToFront()
    End Sub

    ''' <summary>
    ''' A new tab: covers, then the name and number typed on the tab keyboard.
    ''' </summary>
    Public Sub showTap()
        t_name.Text = ""
        t_number.Text = ""
        tapName = ""
        tapNumber = ""
        numberOfPeople = 0
        resetTabBackground()
        xPanel_Tap.Location = New Point(147, 68)
        xPanel_Tap.BringToFront()
        t_name.Select()
    End Sub

    ''' <summary>
    ''' Go on the tab panel: the name and number are kept for the order and the tab is opened.
    ''' </summary>
    Public Sub showTap_Hide()
        xPanel_Tap.Location = New Point(5000, 5000)
        btnAddToTable_Click(btnGo, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Drops whatever was entered or paid on the table's payment screen.
    ''' </summary>
    Public Sub doClearTablePay()
        XXorderDTO = New List(Of DTO.Order.paymentRestaurantDTO)
        XXallPayments = New List(Of DTO.Order.paymentDTO)
        XXchangeFromSplit = 0
        XXlblTotal = 0
        setTableOrderLabels()
    End Sub

    Public Sub showSplitBill()
        xPanel_PayTable.Location = New Point(5000, 5000)
        xPanel_Split.Location = New Point(15, 20)
        pnlHideSplit.Visible = False
    End Sub

    ''' <summary>
    ''' Covers chosen (1 to 20, or "0 Covers"): the table is opened for ordering.
    ''' </summary>
    Private Sub btn_covers_Click(sender As System.Object, e As System.EventArgs) Handles btn_1_covers.Click, btn_2_covers.Click, btn_3_covers.Click, btn_4_covers.Click, btn_5_covers.Click, _
        btn_6_covers.Click, btn_7_covers.Click, btn_8_covers.Click, btn_9_covers.Click, btn_10_covers.Click, btn_11_covers.Click, btn_12_covers.Click, btn_13_covers.Click, btn_14_covers.Click, _
        btn_15_covers.Click, btn_16_covers.Click, btn_17_covers.Click, btn_18_covers.Click, btn_19_covers.Click, btn_20_covers.Click, btnCancel_covers.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        ' The count is the button's caption, so "0 Covers" gives 0.
        numberOfPeople = CInt(Val(CType(sender, Button).Text))
        xPanel_covers.Location = New Point(5000, 5000)
        btnAddToTable_Click(sender, e)
    End Sub

    Private Sub btn_Other_covers_Click(sender As System.Object, e As System.EventArgs) Handles btn_Other_covers.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        xPanel_Floor.Enabled = False
        frmNumberOfPeople.ShowDialog()
        xPanel_Floor.Enabled = True
        If numberOfPeople > 0 Then
            xPanel_covers.Location = New Point(5000, 5000)
            btnAddToTable_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Orders for the selected table: the main panel opens on it, and what is sent goes on the
    ''' table's bill.
    ''' </summary>
    Private Sub btnAddToTable_Click(sender As System.Object, e As System.EventArgs) Handles btnAddToTable.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        If Common.Constants.isLoggedIn = 0 Then
            goBackAfterLogin = 12
            showLogin()
            Exit Sub
        End If

        btnSelectTable.Text = "TABLE: " & getTableName(TableTakeawaySelected)
        lblDesc.Text = btnSelectTable.Text
        Me.Text = btnSelectTable.Text & " | ELRODEX POS | Welcome, " & StrConv(theStaffName, vbProperCase) & "."
        setTableOrTakeaway()
        btnAccount_2.Text = "&Send to" & vbCrLf & "Kitchen!"
        btnSendThenPay.Visible = True

        xPanel_covers.Location = New Point(5000, 5000)
        showMainPanel()
    End Sub

    Private Sub btnCancelTableOptions_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelTableOptions.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        showFloorMap()
    End Sub

    ''' <summary>
    ''' Home: what is in the cart and not sent is dropped and the floor comes back.
    ''' </summary>
    Private Sub btnShowFloor_Click(sender As System.Object, e As System.EventArgs) Handles btnShowFloor.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        startNewOrder()
        showFloorMap()
    End Sub

    ''' <summary>
    ''' Moves every open order of this table to the table picked on the floor plan, and tells the
    ''' kitchen.
    ''' </summary>
    Private Sub btnMerge_Click(sender As System.Object, e As System.EventArgs) Handles btnMerge.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        If Common.Constants.isLoggedIn = 0 Then
            goBackAfterLogin = 14
            showLogin()
            Exit Sub
        End If

        floorPlanTables.tableToMerge = 0
        xPanel_TableOptions.Enabled = False
        floorPlanTables.ShowDialog()
        xPanel_TableOptions.Enabled = True

        If floorPlanTables.tableToMerge > 0 And floorPlanTables.tableToMerge <> TableTakeawaySelected Then
            Dim orderDAO As New DAO.Order.orderDAOImpl
            Dim fromTable As String = "TABLE: " & getTableName(TableTakeawaySelected)
            Dim toTable As String = "TABLE: " & getTableName(floorPlanTables.tableToMerge)
            Dim theOrders As List(Of DTO.Order.paymentRestaurantDTO) = orderDAO.getRestaurantTotalOrder(fromTable, 0)
            Dim theOrderIDs As New List(Of Integer)
            For i As Integer = 0 To theOrders.Count - 1
                theOrderIDs.Add(CInt(theOrders(i).OrderIDProperty))
            Next
            If theOrderIDs.Count > 0 Then
                orderDAO.updateTableNumbers(theOrderIDs, toTable)
                Try
                    Common.doPrint.printReceipt_DTO = Common.mainFunctions.printMergeNotice(fromTable & " >> " & toTable)
                    Common.doPrint.printReceipt_Kitchen(0)
                Catch ex As Exception
                End Try
            End If
            TableTakeawaySelected = floorPlanTables.tableToMerge
            selectTableTakeaway()
        End If
    End Sub

    ''' <summary>
    ''' The takeaway board.
    ''' </summary>
    Private Sub btnSwitch_Click(sender As System.Object, e As System.EventArgs) Handles btnSwitch.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        floorPlanTakeaway.ShowDialog()
        showFloorMap()
    End Sub

    ''' <summary>
    ''' Prints the table's bill (all its open invoices), keeps it for reprinting and marks the table
    ''' as printed on the floor.
    ''' </summary>
    Private Sub btnPrintBill_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintBill.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        Dim orderDAO As New DAO.Order.orderDAOImpl
        Dim theTableName As String = "TABLE: " & getTableName(TableTakeawaySelected)
        Dim theOrders As List(Of DTO.Order.paymentRestaurantDTO) = orderDAO.getRestaurantTotalOrder(theTableName, 0)
        Dim invoiceIDs As New List(Of Integer)
        Dim invoiceText As String = ""
        For i As Integer = 0 To theOrders.Count - 1
            invoiceIDs.Add(CInt(theOrders(i).OrderIDProperty))
            If i = 0 Then
                invoiceText = "Inv#: " & theOrders(i).OrderIDProperty
            Else
                invoiceText = invoiceText & ", " & theOrders(i).OrderIDProperty
            End If
        Next
        If invoiceIDs.Count = 0 Then
            Exit Sub
        End If

        Dim reprintID As Integer = orderDAO.addRePrintTable(theTableName, invoiceIDs.Count)
        If reprintID > 0 Then
            orderDAO.addRePrintInvoices(reprintID, invoiceIDs)
        End If
        Try
            Common.doPrint.printReceipt_DTO = Common.mainFunctions.printMultiSmallReceipt(CStr(0), invoiceIDs, "", 1, invoiceText, 0)
            Common.doPrint.printReceipt()
        Catch ex As Exception
            frmError.lblError.Text = "An error has occurred while trying to print your receipt!"
            hideThenShow(0)
        End Try
        orderDAO.addToPrintLog(theTableName)
    End Sub

    ''' <summary>
    ''' Tells the kitchen the table is ready for its mains, and logs it for the table.
    ''' </summary>
    Private Sub btnAwayLogs_Click(sender As System.Object, e As System.EventArgs) Handles btnAwayLogs.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        frmAwayLogs.TableTakeawaySelected = TableTakeawaySelected
        frmAwayLogs.theMessage = "Send Mains Away!"
        sendLogs = 0
        xPanel_TableOptions.Enabled = False
        frmAwayLogs.ShowDialog()
        xPanel_TableOptions.Enabled = True

        If sendLogs = 1 Then
            Dim orderDAO As New DAO.Order.orderDAOImpl
            Dim theLog As New DTO.Order.awayLogsDTO
            theLog.t_staffProperty = theStaffName
            theLog.t_messageProperty = "Mains Away"
            theLog.t_tableProperty = "TABLE: " & getTableName(TableTakeawaySelected)
            orderDAO.addAwayLog(theLog)
            Try
                Common.doPrint.printReceipt_DTO = Common.mainFunctions.printAwayMessage(2, theLog.t_tableProperty)
                Common.doPrint.printReceipt_Kitchen(0)
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub btn_show_options_Click(sender As System.Object, e As System.EventArgs) Handles btn_show_options.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        doLoadOpenTill()
    End Sub

#End Region

#Region "KITCHEN AND PRINTERS"

    ''' <summary>
    ''' Shows what each of the first four printers would get for the cart, before it is sent.
    ''' </summary>
    Public Sub DoKitchenPreview()
        Dim cacheDAO As New DAO.Cache.cacheDAOImpl
        allDTO_PrinterPreview = New List(Of DTO.KitchenDisplay.kitchenDisplayDTO)
        For printerID As Integer = 0 To 3
            Dim thePreview As New DTO.KitchenDisplay.kitchenDisplayDTO
            thePreview.tableNameProperty = btnSelectTable.Text
            thePreview.staffNameProperty = theStaffName
            thePreview.dateNowProperty = Now
            thePreview.t_monitorProperty = printerID
            thePreview.orderItemsProperty = ""
            For i As Integer = 0 To cartDTO.Count - 1
                ' The printer cache gives 8 flags, one per printer.
                Dim thePrinters As List(Of Integer) = cacheDAO.getProductPrinterCache(cartDTO(i).t_productIDProperty)
                If thePrinters.Count = 8 Then
                    If thePrinters(printerID) = 1 Then
                        thePreview.orderItemsProperty = thePreview.orderItemsProperty & cartDTO(i).t_qtyProperty & " x " & cartDTO(i).t_productProperty & "\r\n"
                    End If
                End If
            Next
            allDTO_PrinterPreview.Add(thePreview)
        Next
        doLoadPrinterPreview()
    End Sub

    ''' <summary>
    ''' The print thread of a new order: the receipt, drawer and kitchen tickets are done by
    ''' openMeLogin on the form's thread.
    ''' </summary>
    Public Sub checkPrintStatus()
        openMeLogin()
    End Sub

    ''' <summary>
    ''' The printer status thread: every 10 seconds the printers and the clock are checked on the
    ''' form's thread, until the form is gone.
    ''' </summary>
    Public Sub checkStatus_Printing()
        Thread.CurrentThread.IsBackground = True
        Do
            Try
                Me.Invoke(New delOpenMeLogin_Printing(AddressOf checkPrinterStatus))
            Catch ex As Exception
            End Try
            Thread.Sleep(10000)
        Loop Until Me.IsDisposed
    End Sub

    ''' <summary>
    ''' The four newest kitchen logs of today, shown on the right of the floor and of the search.
    ''' </summary>
    Public Sub refreshPrinterLogsRight()
        Dim theKitchenDisplayDAO As New DAO.KitchenDisplay.kitchenDisplayDAOImpl
        Dim theLogs As List(Of DTO.KitchenDisplay.kitchenDisplayGetDTO) = theKitchenDisplayDAO.getKitchenDisplay(0, "")
        Dim theText As String = ""
        For i As Integer = 0 To theLogs.Count - 1
            theText = theText & theLogs(i).tableNameProperty & " (" & theLogs(i).dateNowProperty.ToString("HH:mm") & ")" & vbNewLine & "=====================" & vbNewLine & theLogs(i).orderItemsProperty.ToString.Replace("\r\n", vbNewLine) & vbNewLine & vbNewLine
        Next
        lblPrinterLogsRight.Text = theText
        lblPrinterLogsRightSearch.Text = theText
    End Sub

#End Region

#Region "CUSTOMERS"

    ''' <summary>
    ''' Puts the customer on the order: name, discount, account credit and the address a delivery
    ''' goes to. With no ID the search text is taken as a loyalty card number.
    ''' </summary>
    Public Sub populateCustomer(ByVal theSearch As String, ByVal theCustomerID As Integer)
        Dim customerDAO As New DAO.Customer.CustomerDAOImpl
        Dim theCustomers As List(Of DTO.Customer.customerDTO)
        If theCustomerID > 0 Then
            theCustomers = customerDAO.getCustomer(CStr(theCustomerID), "customer ID", 0, 0)
        Else
            theCustomers = customerDAO.getCustomer(theSearch, "Loyalty Card Number", 0, 0)
        End If
        If theCustomers.Count = 0 Then
            Exit Sub
        End If

        Dim theCustomer As DTO.Customer.customerDTO = theCustomers(0)
        customerID = theCustomer.t_customerIDProperty
        customerActualName = (theCustomer.t_nameProperty & " " & theCustomer.t_surnameProperty).Trim
        customerName = (theCustomer.t_salutProperty & " " & theCustomer.t_nameProperty & " " & theCustomer.t_surnameProperty).Trim
        customerDiscount = CInt(theCustomer.t_loyaltyDiscountProperty)

        ' The delivery panel reads "name- phone" and the two address lines.
        Dim thePhone As String = theCustomer.t_mobileProperty
        If thePhone Is Nothing OrElse thePhone.Trim = "" Then
            thePhone = theCustomer.t_phoneProperty
        End If
        If thePhone Is Nothing OrElse thePhone.Trim = "" Then
            deliveryAdd1 = customerActualName
        Else
            deliveryAdd1 = customerActualName & "- " & thePhone.Trim
        End If
        deliveryAdd2 = theCustomer.t_add1_1Property
        deliveryAdd3 = theCustomer.t_city_1Property
        postalAdd2 = theCustomer.t_add1_1Property
        postalAdd3 = theCustomer.t_city_1Property

        btnMyCustomer.Text = customerName
        btnSearchCustomersTable.Text = customerName
        lblCustomersTable.Text = customerName
        lnkCustomerStatement.Visible = True

        Dim theCredit As Double = customerDAO.getTotalCreditRemaining(customerID)
        btnLoyalty.Enabled = (theCredit > 0)
        btnLoyalty.Text = "Account" & vbCrLf & String.Format("{0:C}", theCredit)
        btnLoyalty_2.Enabled = (theCredit > 0)
        btnLoyalty_2.Text = "Account" & vbCrLf & String.Format("{0:C}", theCredit)

        ' The customer's discount applies to what is already in the cart.
        If cartDTO.Count > 0 Then
            populateDatagridBG()
        End If
    End Sub

    Private Sub btnMyCustomer_Click(sender As System.Object, e As System.EventArgs) Handles btnMyCustomer.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        doLoadCustomer()
    End Sub

    Private Sub btnDelivery_Click(sender As System.Object, e As System.EventArgs) Handles btnDelivery.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        doLoadDelivery()
    End Sub

    Private Sub t_search_customer_Click(sender As System.Object, e As System.EventArgs) Handles t_search_customer.Click
        If barcodeFlag = 1 Then Call enterKeyPressed() : Exit Sub
        Call doVisibleCustomer()
    End Sub

    Private Sub customer_KeyboardClick(sender As System.Object, e As System.EventArgs) Handles customer_Button1.Click, customer_Button3.Click, customer_Button4.Click, customer_Button5.Click, _
        customer_Button6.Click, customer_Button7.Click, customer_Button8.Click, customer_Button9.Click, customer_Button10.Click, customer_Button11.Click, customer_Button12.Click, _
        customer_Button13.Click, customer_Button14.Click, customer_Button15.Click, customer_Button16.Click, customer_Button17.Click, customer_Button18.Click, customer_Button19.Click, _
        customer_Button20.Click, customer_Button21.Click, customer_Button22.Click, customer_Button23.Click, customer_Button24.Click, customer_Button25.Click, customer_Button26.Click, _
        customer_Button27.Click, customer_Button28.Click, customer_Button31.Click, customer_Button32.Click, customer_Button33.Click, customer_Button34.Click, customer_Button35.Click, _
        customer_Button36.Click, customer_Button37.Click, customer_Button38.Click, customer_Button39.Click, customer_Button40.Click, customer_Button41.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        ' The key's caption is the character typed into the search box.
        Dim btn As Button = CType(sender, Button)
        If btn.Text = "SPACE" Then
            t_search_customer.Text += " "
        ElseIf btn.Text = "&Backspace" Then
            If t_search_customer.Text <> "" Then
                t_search_customer.Text = t_search_customer.Text.Substring(0, t_search_customer.Text.Length - 1)
            End If
        Else
            t_search_customer.Text += btn.Text
        End If

        t_search_customer_GotFocus(sender, e)
        t_search_customer.Select()
    End Sub

    ''' <summary>
    ''' Save (or a double click) takes the highlighted customer.
    ''' </summary>
    Private Sub dgSearchResults_DoubleClick(sender As System.Object, e As System.EventArgs) Handles dgSearchResults.DoubleClick, btnSave_customer.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        If dgSearchResults.Rows.IndexOf(dgSearchResults.CurrentRow) > -1 Then
            Dim theCustomer As DTO.Customer.customerDTO = CType(dgSearchResults.CurrentRow.DataBoundItem, DTO.Customer.customerDTO)
            populateCustomer("", theCustomer.t_customerIDProperty)
            doHideCustomer()
        End If
    End Sub

    Private Sub btnCancel_customer_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel_customer.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        doHideCustomer()
    End Sub

    Private Sub btnAddNewCustomer_Click(sender As System.Object, e As System.EventArgs) Handles btnAddNewCustomer.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        doHideCustomer()
        doLoadAddCustomer()
    End Sub

    ''' <summary>
    ''' Recharge the customer's account; from there the customer's invoices can be listed.
    ''' </summary>
    Private Sub lnkCustomerStatement_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCustomerStatement.LinkClicked
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmRechargeLoyaltyFrontend.customerID = customerID
        frmRechargeLoyaltyFrontend.customerName = customerName
        showInvoicesNow = 0
        xPanel_Main.Enabled = False
        frmRechargeLoyaltyFrontend.ShowDialog()
        xPanel_Main.Enabled = True

        ' The credit may have changed.
        populateCustomer("", customerID)
        If showInvoicesNow = 1 Then
            showInvoicesNow = 0
            isOrder = 5
            doLoadSearch()
        End If
    End Sub

    Private Sub t_name_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_name.Enter
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' From here on, key presses append to t_name.
            nameOrNumberSelected = 1
        End If
    End Sub

#End Region

#Region "BOOKINGS"

    ''' <summary>
    ''' Today's bookings in the panel beside the floor, with the covers per meal, and the link that
    ''' shows while an app booking waits.
    ''' </summary>
    Public Sub doReservationColorsAndLists()
        lnkOnlineBooking.Visible = (areThereNewAppBookings = 1)

        If Not dgReservations.Visible Or veryHeavyAllReservations Is Nothing Then
            Exit Sub
        End If

        ' The list is bound again on every refresh, so the scroll position is put back.
        Dim firstRow As Integer = 0
        If dgReservations.RowCount > 0 Then
            firstRow = dgReservations.FirstDisplayedScrollingRowIndex
        End If

        ' Columns follow reservationPanelHomepageDTO: table, time, covers, name, notes, then hidden
        ' end, starting, due, booking ID and arrived.
        dgReservations.DataSource = veryHeavyAllReservations
        dgReservations.Columns(0).Width = "47"
        dgReservations.Columns(1).Width = "49"
        dgReservations.Columns(2).Width = "22"
        dgReservations.Columns(3).Width = "80"
        dgReservations.Columns(4).Width = "152"
        dgReservations.Columns(5).Visible = False
        dgReservations.Columns(6).Visible = False
        dgReservations.Columns(7).Visible = False
        dgReservations.Columns(8).Visible = False
        dgReservations.Columns(9).Visible = False

        ' Covers per meal: starts up to 1130 are breakfast, up to 1600 lunch, later dinner. A start
        ' of 0 (no time) counts in none.
        Dim breakfast As Integer = 0, lunch As Integer = 0, dinner As Integer = 0
        For i As Integer = 0 To veryHeavyAllReservations.Count - 1
            If veryHeavyAllReservations(i).t_startingProperty = 0 Then

            ElseIf veryHeavyAllReservations(i).t_startingProperty <= 1130 Then
                breakfast += CInt(Val(veryHeavyAllReservations(i).t_coversProperty))
            ElseIf veryHeavyAllReservations(i).t_startingProperty <= 1600 Then
                lunch += CInt(Val(veryHeavyAllReservations(i).t_coversProperty))
            Else
                dinner += CInt(Val(veryHeavyAllReservations(i).t_coversProperty))
            End If
        Next
        lblReservation1.Text = breakfast
        lblReservation2.Text = lunch
        lblReservation3.Text = dinner

        ' Due now ("Anytime Now") in pink, the others ("Later") in cyan.
        For Each row As DataGridViewRow In dgReservations.Rows
            If row.Cells(7).Value = 1 Then
                row.DefaultCellStyle.ForeColor = Color.FromArgb(255, 128, 128)
            Else
                row.DefaultCellStyle.ForeColor = Color.Cyan
            End If
        Next

        If firstRow > 0 And firstRow < dgReservations.RowCount Then
            dgReservations.FirstDisplayedScrollingRowIndex = firstRow
        End If
        dgReservations.ClearSelection()
    End Sub

    ''' <summary>
    ''' Asks the app whether a booking waits to be accepted. Runs on the background worker.
    ''' </summary>
    Public Sub checkForNewAppBookings()
        If Common.Constants.iTakeOut = 0 Then
            Exit Sub
        End If
        Try
            Dim client As New iTakeOutWS.iTakeOutSoapClient()
            Dim bookings As iTakeOutWS.ArrayOfBookings = client.getBookings("YOUR_SHOP_ID", Common.Constants.iTakeOut)
            client.Close()
            Dim isWaiting As Integer = 0
            For count As Integer = 0 To bookings.Count - 1
                ' Status 0 is pending.
                If bookings(count).t_statusProperty = 0 Then
                    isWaiting = 1
                    Exit For
                End If
            Next
            areThereNewAppBookings = isWaiting
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnFloorMapDGVisible_Click(sender As System.Object, e As System.EventArgs) Handles btnFloorMapDGVisible.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        btnFloorMapDGVisible.Visible = False
        dgReservations.Visible = True
        btnReservationUp.Visible = True
        btnReservationDown.Visible = True
        Dim reservationDAOImpl As New DAO.Reservations.reservationDAOImpl
        veryHeavyAllReservations = reservationDAOImpl.getReservationsHomepage(Now.Year, Now.Month, Now.Day)
        doReservationColorsAndLists()
    End Sub

    Private Sub btnReservationUp_Click(sender As System.Object, e As System.EventArgs) Handles btnReservationUp.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        If dgReservations.RowCount > 0 Then
            dgReservations.FirstDisplayedScrollingRowIndex = Math.Max(dgReservations.FirstDisplayedScrollingRowIndex - dgReservations.DisplayedRowCount(False), 0)
        End If
    End Sub

    Private Sub btnReservationDown_Click(sender As System.Object, e As System.EventArgs) Handles btnReservationDown.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        If dgReservations.RowCount > 0 Then
            dgReservations.FirstDisplayedScrollingRowIndex = Math.Min(dgReservations.FirstDisplayedScrollingRowIndex + dgReservations.DisplayedRowCount(False), dgReservations.RowCount - 1)
        End If
    End Sub

    ''' <summary>
    ''' Opens the booking for change; column 8 is the booking ID and column 0 the table.
    ''' </summary>
    Private Sub dgReservations_CellMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgReservations.CellMouseClick
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        If dgReservations.Rows.IndexOf(dgReservations.CurrentRow) > -1 Then
            ' The placeholder row of an empty day has no booking.
            If dgReservations.CurrentRow.Cells(8).Value = 0 Then
                Exit Sub
            End If
            frmUpdateReservation.bookingID = dgReservations.CurrentRow.Cells(8).Value
            frmUpdateReservation.tableName = dgReservations.CurrentRow.Cells(0).Value
            frmUpdateReservation.startingTime = ""
            frmUpdateReservation.theYear = Now.Year
            frmUpdateReservation.theMonth = Now.Month
            frmUpdateReservation.theDay = Now.Day
            frmUpdateReservation.ShowDialog()
            btnFloorMapDGVisible_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' The bookings over the floor plan, where bookings are added.
    ''' </summary>
    Private Sub btnBirdEye_Click(sender As System.Object, e As System.EventArgs) Handles btnBirdEye.Click, lnkAddReservation.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmFloorReservation.ShowDialog()
        If dgReservations.Visible Then
            btnFloorMapDGVisible_Click(sender, e)
        End If
    End Sub

    Private Sub lnkSearchBookings_Click(sender As System.Object, e As System.EventArgs) Handles lnkSearchBookings.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmSearchReservation.isReservation = 1
        frmSearchReservation.ShowDialog()
        If dgReservations.Visible Then
            btnFloorMapDGVisible_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' A booking made in the app waits: accept or decline it.
    ''' </summary>
    Private Sub lnkOnlineBooking_Click(sender As System.Object, e As System.EventArgs) Handles lnkOnlineBooking.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmAppBookings.ShowDialog()
        lnkOnlineBooking.Visible = (areThereNewAppBookings = 1)
        If dgReservations.Visible Then
            btnFloorMapDGVisible_Click(sender, e)
        End If
    End Sub

#End Region

End Class
