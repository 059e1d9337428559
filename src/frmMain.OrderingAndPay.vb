Imports JALRATIX.Common
Imports JALRATIX.DTO.Product
Imports JALRATIX.DTO.Ingredients
Imports JALRATIX.DAO.Ingredients

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "ORDERING"

    'which category page (left buttons 1-4), category button (1-6), product page and product button are selected
    Dim catPage As Integer = 1
    Dim categoryClicked As Integer = 1
    Dim productPage As Integer = 1
    Dim productClicked As Integer = 0

    'option popups: the popup categories of the product and the option picked for each
    Dim allpopups As New List(Of DTO.Popups.popupDTO)
    Dim allClicks As New List(Of DTO.Popups.popupDTO)
    Dim isPopupVisible As Integer = 0

    'modifiers: 0 plain, 1 EX, 2 NO, 3 ALG, 4 ONLY, 5 ON SIDE; page 1 or 2; the price they add
    Dim isSelectedAppend As Integer = 0
    Dim levelSelectedAppend As Integer = 1
    Dim appendCost As Double = 0
    'first order item to print when items are appended to an order already sent
    Dim appendOrderItemsLastID As Integer = 0
    Dim appendOrderItemsLastID_2 As Integer = 0

    'custom pizza being edited
    Dim picture_CustomPizza As String = ""
    Dim t_productID_CustomPizza As Integer = 0
    Dim t_qty_CustomPizza As Integer = 0
    Dim t_sellingPrice_CustomPizza As Double = 0
    Dim comingFromMain_CustomPizza As Integer = 0

    'cart line being edited
    Dim customize_doDelete As Integer = 0
    Dim customize_qty As Double = 0
    Dim customize_saveButtonClicked As Integer = 0
    Dim customize_sellingPrice As Double = 0
    Dim customize_t_productID As Integer = 0

    'new quantity from frmModifyLine, -1 when it is cancelled
    Public Shared modifyQuantity As Integer = 0

    Dim theBarcodeProduct As Integer = 0
    Dim miscProductID As Integer = 0
    Dim orderProfit As Double = 0
    Dim comingFromTillExpenses As Integer = 0
    Dim sendOrderThenPay As Integer = 0

    'scanner input: "~" starts a scan and Enter ends it
    Dim barcodeData As String = ""

    ''' <summary>
    ''' Row height of the cart: 80 fits 6 rows, the designer's 40 fits 12.
    ''' </summary>
    Private ReadOnly Property cartHeight() As Integer
        Get
            Return dgCart.RowTemplate.Height
        End Get
    End Property

    ''' <summary>
    ''' The cart reads its cells by the column numbers of the .NET grid, which makes an image column
    ''' for cartDTO's first property (BarcodeByteProperty, a Byte()); Mono's grid makes none for it,
    ''' so that column is put back where .NET has it.
    ''' </summary>
    Private Sub dgCart_DataBindingComplete(ByVal sender As Object, ByVal e As DataGridViewBindingCompleteEventArgs) Handles dgCart.DataBindingComplete
        If dgCart.ColumnCount > 0 AndAlso dgCart.Columns(0).DataPropertyName <> "BarcodeByteProperty" Then
            Dim barcodeColumn As New DataGridViewImageColumn
            barcodeColumn.DataPropertyName = "BarcodeByteProperty"
            barcodeColumn.Visible = False
            dgCart.Columns.Insert(0, barcodeColumn)
        End If
    End Sub

    Private Sub frmMain_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Try
            If e.KeyChar.ToString = "~" Then
                barcodeData = ""
                barcodeFlag = 1
            ElseIf e.KeyChar = ChrW(13) And barcodeFlag = 1 Then
                barcodeFlag = 0
                e.Handled = True
                If barcodeData <> "" Then
                    enterKeyPressed()
                End If
            End If
        Catch ex As Exception

        End Try

        'while a scan comes in, its characters are kept here and never reach the focused control
        If barcodeFlag = 1 Then
            If Not e.KeyChar.ToString.Equals("~") Then
                barcodeData &= e.KeyChar.ToString
            End If
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Ends a scan. With the barcode search open the scan becomes its search text; on the till it
    ''' adds the product with that barcode, or opens the barcode search when none matches exactly.
    ''' </summary>
    Public Sub enterKeyPressed()
        barcodeFlag = 0
        If barcodeData = "" Then
            Exit Sub
        End If

        Dim theScan As String = barcodeData
        barcodeData = ""

        If xPanel_BarcodeSearch.Location.X < 1000 Then
            t_barcode_BarcodeSearch.Text = theScan
        ElseIf xPanel_Main.Visible And xPanel_Main.Enabled Then
            Dim productDAO As New DAO.Product.ProductDAOImpl
            Dim theProducts As List(Of productBarcodeSearch) = productDAO.searchByBarcode(theScan, 0)
            For i As Integer = 0 To theProducts.Count - 1
                If theProducts(i).t_barcodeProperty = theScan Then
                    updateCart(theProducts(i).IDProperty, "", 0)
                    Exit Sub
                End If
            Next
            doLoadBarcodeSearch()
            t_barcode_BarcodeSearch.Text = theScan
        End If
    End Sub

    ''' <summary>
    ''' Position of the pressed product button over all pages: page 1 gives n, page 2 n + 35,
    ''' page 3 n + 70 and page 4 n + 105.
    ''' </summary>
    Function returnID() As Integer
        If productClicked < 1 Or productClicked > 35 Then
            Return 1
        End If
        If productPage = 1 Then
            Return productClicked
        ElseIf productPage = 3 Then
            Return productClicked + 70
        ElseIf productPage = 4 Then
            Return productClicked + 105
        Else
            Return productClicked + 35
        End If
    End Function

    Function returnColor(ByVal color As String) As System.Drawing.Color
        Dim t_Color As New System.Drawing.Color

        If color = "red" Then
            t_Color = System.Drawing.Color.FromArgb(243, 73, 74)
        ElseIf color = "orange" Then
            t_Color = System.Drawing.Color.FromArgb(238, 178, 64)
        ElseIf color = "blue" Then
            t_Color = System.Drawing.Color.FromArgb(0, 173, 238)
        ElseIf color = "olive" Then
            t_Color = System.Drawing.Color.Olive
        ElseIf color = "green" Then
            t_Color = System.Drawing.Color.FromArgb(132, 196, 71)
        Else
            t_Color = System.Drawing.Color.Gray
        End If

        Return t_Color
    End Function

    Private Sub btn_cat_4_Click(sender As System.Object, e As System.EventArgs) Handles btn_cat_4.Click, btn_cat_5.Click, btn_cat_6.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            If sender Is btn_cat_4 Then
                categoryClicked = 4
            ElseIf sender Is btn_cat_5 Then
                categoryClicked = 5
            Else
                categoryClicked = 6
            End If
            productPage = 1

            populateAllProducts()
            showFirstNextPageButtons(0)

            btn_cat_1.BackColor = Color.FromArgb(64, 64, 64)
            btn_cat_2.BackColor = Color.FromArgb(64, 64, 64)
            btn_cat_3.BackColor = Color.FromArgb(64, 64, 64)
            btn_cat_4.BackColor = Color.FromArgb(64, 64, 64)
            btn_cat_5.BackColor = Color.FromArgb(64, 64, 64)
            btn_cat_6.BackColor = Color.FromArgb(64, 64, 64)
            CType(sender, Button).BackColor = Color.DimGray
        End If
    End Sub

    ''' <summary>
    ''' Scale items: the weight is taken through frmGetWeight.
    ''' </summary>
    Public Function getWeight(ByVal productID As Integer, ByVal productName As String, ByVal productTotal As Double) As productWeightDTO
        Return mainFunctions.getWeight(productID, productName, productTotal)
    End Function

    ''' <summary>
    ''' Opens the selected cart line: a pizza in the pizza panel, anything else in the line editor.
    ''' A product button passes itself as sender right after adding a pizza, and then the pizza
    ''' panel offers no delete.
    ''' </summary>
    Private Sub dgCart_Click(ByVal sender As Object, ByVal e As EventArgs) Handles dgCart.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        Dim theLine As cartDTO
        Try
            theLine = cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1)
        Catch ex As Exception
            Exit Sub
        End Try

        Dim cacheDAO As New DAO.Cache.cacheDAOImpl
        If cacheDAO.isProductPizzaCache(theLine.t_productIDProperty) > 0 Then
            t_productID_CustomPizza = theLine.t_productIDProperty
            t_qty_CustomPizza = theLine.t_qtyProperty
            t_sellingPrice_CustomPizza = theLine.t_sellingPriceProperty
            picture_CustomPizza = theLine.t_pictureProperty
            t_product_CustomPizza.Text = theLine.t_productProperty
            If sender Is dgCart Then
                comingFromMain_CustomPizza = 0
                btnDelete_CustomPizza.Visible = True
            Else
                comingFromMain_CustomPizza = 1
            End If
            x_returnedCartDTO = New cartDTO
            doLoadPizza()
        Else
            customize_t_productID = theLine.t_productIDProperty
            t_old_description.Text = theLine.t_productProperty
            customize_t_product.Text = ""
            customize_t_sellingPrice.Text = theLine.t_sellingPriceProperty
            t_qty.Text = theLine.t_qtyProperty
            doLoadCustomize()
        End If
    End Sub

    ''' <summary>
    ''' Writes the edited description, quantity, price and course back to the selected cart line.
    ''' </summary>
    Public Sub addFromUpdateCart(ByVal t_product As String, ByVal t_qty As Double, ByVal t_sellingPrice As Double, ByVal t_itemCategory As Integer)
        Dim theIndex As Integer = cartDTO.Count - 1
        Try
            theIndex = dgCart.SelectedRows(0).Cells(8).Value - 1
        Catch ex As Exception
        End Try
        If theIndex < 0 Then
            Exit Sub
        End If

        cartDTO(theIndex).t_productProperty = t_product
        cartDTO(theIndex).t_qtyProperty = t_qty
        cartDTO(theIndex).t_sellingPriceProperty = t_sellingPrice
        cartDTO(theIndex).t_totalProperty = t_sellingPrice * t_qty
        cartDTO(theIndex).t_itemCategoryProperty = t_itemCategory
        populateDatagridBG()

        'keep the edited line selected
        For i As Integer = 0 To dgCart.RowCount - 1
            dgCart.Rows(i).Selected = (dgCart.Rows(i).Cells(8).Value = theIndex + 1)
        Next
    End Sub

    ''' <summary>
    ''' The latest promotion gives every t_every-th item of its category free, counted for this
    ''' customer since their last free item (or since the promotion started). One free item per order.
    ''' </summary>
    Public Sub doPromotion()
        Dim productDAO As New DAO.Product.ProductDAOImpl
        Dim thePromo As promotionDTO = productDAO.getLastPromotion()
        If thePromo.t_everyProperty <= 0 Or thePromo.t_showProperty <> 1 Then
            Exit Sub
        End If

        Dim lastLine As Integer = -1
        Dim itemsInCart As Double = 0
        For i As Integer = 0 To cartDTO.Count - 1
            If cartDTO(i).t_productProperty.Contains("(Promotion: 1 Free!)") Then
                Exit Sub
            End If
            If cartDTO(i).t_categoryProperty = thePromo.t_categoryProperty Then
                itemsInCart += cartDTO(i).t_qtyProperty
                lastLine = i
            End If
        Next
        If lastLine = -1 Then
            Exit Sub
        End If

        Dim startingDate As Date = thePromo.t_dateProperty
        Dim lastFree As Date = productDAO.getLastPromotionForCustomer(customerID, thePromo.IDProperty, startingDate.Month & "/" & startingDate.Day & "/" & startingDate.Year & " " & startingDate.ToString("HH:mm:ss"))
        If lastFree > startingDate Then
            startingDate = lastFree
        End If
        Dim itemsBought As Double = productDAO.getCustomerItemsForPromo(customerID, startingDate.Month & "/" & startingDate.Day & "/" & startingDate.Year & " " & startingDate.ToString("HH:mm:ss"), thePromo.t_categoryProperty)

        If itemsBought + itemsInCart >= thePromo.t_everyProperty Then
            'one unit of the last line of the category becomes a free line of its own
            Dim freeLine As cartDTO = cartDTO(lastLine)
            If freeLine.t_qtyProperty > 1 Then
                freeLine.t_qtyProperty -= 1
                freeLine.t_totalProperty = freeLine.t_sellingPriceProperty * freeLine.t_qtyProperty
                freeLine = New cartDTO
                freeLine.t_productIDProperty = cartDTO(lastLine).t_productIDProperty
                freeLine.t_productProperty = cartDTO(lastLine).t_productProperty
                freeLine.t_categoryProperty = cartDTO(lastLine).t_categoryProperty
                freeLine.t_taxProperty = cartDTO(lastLine).t_taxProperty
                freeLine.t_barcodeProperty = cartDTO(lastLine).t_barcodeProperty
                freeLine.t_line1Property = cartDTO(lastLine).t_line1Property
                freeLine.t_line2Property = cartDTO(lastLine).t_line2Property
                freeLine.t_pictureProperty = cartDTO(lastLine).t_pictureProperty
                freeLine.t_ignoreStockProperty = cartDTO(lastLine).t_ignoreStockProperty
                freeLine.t_itemCategoryProperty = cartDTO(lastLine).t_itemCategoryProperty
                freeLine.t_qtyProperty = 1
                cartDTO.Add(freeLine)
            End If
            freeLine.t_productProperty = freeLine.t_productProperty & " (Promotion: 1 Free!)"
            freeLine.t_sellingPriceProperty = 0
            freeLine.t_totalProperty = 0
            populateDatagridBG()
        End If
    End Sub

    ''' <summary>
    ''' Logs what each sold line uses of its ingredients and has the stock updates run with the log.
    ''' </summary>
    Public Function createIngredientLog(ByVal orderID As Integer, ByVal updateStockSQL As String) As List(Of ingredientLogDTO)
        Dim cacheDAO As New DAO.Cache.cacheDAOImpl
        Dim theLogs As New List(Of ingredientLogDTO)
        For i As Integer = 0 To cartDTO.Count - 1
            If cartDTO(i).t_productIDProperty > 0 Then
                Dim usages As List(Of ingredientUsuageDTO) = cacheDAO.getIngredientForProductCache(cartDTO(i).t_productIDProperty)
                For u As Integer = 0 To usages.Count - 1
                    Dim theLog As New ingredientLogDTO
                    theLog.t_orderIDProperty = orderID
                    theLog.t_productIDProperty = cartDTO(i).t_productIDProperty
                    theLog.ingIDProperty = usages(u).ingIDProperty
                    theLog.t_usageProperty = usages(u).t_usageProperty * cartDTO(i).t_qtyProperty
                    theLogs.Add(theLog)
                Next
            End If
        Next
        Dim ingredientDAO As New ingredientDAOImpl
        ingredientDAO.saveLog(theLogs, updateStockSQL)
        Return theLogs
    End Function

    Private Sub checkIfNumberIsDouble(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        Dim theMainFunctions As New mainFunctions
        theMainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub checkIfNumberIsIntegerMinus(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        Dim theMainFunctions As New mainFunctions
        theMainFunctions.checkIfNumberIsIntegerMinus(sender, e)
    End Sub

    Private Sub btnAppend_Click(sender As System.Object, e As System.EventArgs) Handles btnAppend.Click, btnAppendTakeaway.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            'modifiers picked in the panel go on the last cart line when it closes
            appendItem = ""
            appendCost = 0
            doLoadAppend()
        End If
    End Sub

    Private Sub btnBarcodeSearch_Click(sender As System.Object, e As System.EventArgs) Handles btnBarcodeSearch.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            doLoadBarcodeSearch()
        End If
    End Sub

    Private Sub btnAddDiscount_Click(sender As System.Object, e As System.EventArgs) Handles btnAddDiscount.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            doLoadDiscount()
        End If
    End Sub

#End Region

#Region "TAKEAWAY PAY"

    Private Sub btn_show_pay_Click(sender As System.Object, e As System.EventArgs) Handles btn_show_pay.Click, btnPayTake.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            clearAmountEntered()
            makeDouble()
            xPanel_Main.Enabled = False
            xPanel_PayTakeaway.Location = New Point(147, 68)
            btnCash.Select()
        End If
    End Sub

    Public Sub doHidePayTakeaway()
        xPanel_PayTakeaway.Location = New Point(5000, 5000)
        xPanel_Main.Enabled = True
    End Sub

    Private Sub btnCancelPayTakeaway_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelPayTakeaway.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            doHidePayTakeaway()
        End If
    End Sub

    ''' <summary>
    ''' While a card payment covers part of the order, nothing may drop it: cancel, clear pay and
    ''' clear sale wait until the order is finished or the payment is given up with btnExitEftpos.
    ''' </summary>
    Public Sub disableAfterEftpos()
        btnCancelPayTakeaway.Enabled = False
        btnClearLast.Enabled = False
        btnClearSale.Enabled = False
    End Sub

    Public Sub enableAfterEftpos()
        btnCancelPayTakeaway.Enabled = True
        btnClearLast.Enabled = True
        btnClearSale.Enabled = True
    End Sub

    ''' <summary>
    ''' Notes and coins add to the amount entered; cash is taken once they cover what is owed. Under
    ''' ar-AE the coin buttons are the dirham coins set in setTableOrTakeaway.
    ''' </summary>
    Private Sub btnCashNotes_Click(sender As System.Object, e As System.EventArgs) Handles btn100Dollars.Click, btn50Dollars.Click, btn20Dollars.Click, btn10Dollars.Click, btn5Dollars.Click, btn2Dollars.Click, btn1Dollar.Click, btn50Cents.Click, btn20Cents.Click, btn10Cents.Click, btn5Cents.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        Dim theValue As Double = 0
        Dim isAED As Boolean = (defaultCulture = "ar-AE")
        If sender Is btn100Dollars Then
            theValue = 100
        ElseIf sender Is btn50Dollars Then
            theValue = 50
        ElseIf sender Is btn20Dollars Then
            theValue = 20
        ElseIf sender Is btn10Dollars Then
            theValue = 10
        ElseIf sender Is btn5Dollars Then
            theValue = 5
        ElseIf sender Is btn2Dollars Then
            theValue = If(isAED, 1, 2)
        ElseIf sender Is btn1Dollar Then
            theValue = If(isAED, 0.5, 1)
        ElseIf sender Is btn50Cents Then
            theValue = If(isAED, 0.25, 0.5)
        ElseIf sender Is btn20Cents Then
            theValue = If(isAED, 0.1, 0.2)
        ElseIf sender Is btn10Cents Then
            theValue = If(isAED, 0.05, 0.1)
        ElseIf sender Is btn5Cents Then
            theValue = If(isAED, 0.01, 0.05)
        End If

        If theLabel = "" Or theLabel = "." Then
            theLabel = theValue
        Else
            theLabel = CDbl(theLabel) + theValue
        End If
        AmountEntered = CDbl(theLabel)
        makeDouble()

        If txtChange.Text >= 0 Then
            btnCash_Click(sender, e)
        End If
    End Sub

    Private Sub btnCash_2_Click(sender As System.Object, e As System.EventArgs) Handles btnCash_2.Click
        btnCash_Click(sender, e)
    End Sub

    Private Sub btnEftpos_2_Click(sender As System.Object, e As System.EventArgs) Handles btnEftpos_2.Click
        btnEftpos_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Send to Kitchen / Pay Later, and Print Only: the order goes to the kitchen as an Account
    ''' (unpaid) order, with no receipt or drawer.
    ''' </summary>
    Private Sub btnAccount_2_Click(sender As System.Object, e As System.EventArgs) Handles btnAccount_2.Click, btn_print_half_way.Click
        btnAccount_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Sends the table's order, then openMeLogin reopens the table and its payment.
    ''' </summary>
    Private Sub btnSendThenPay_Click(sender As System.Object, e As System.EventArgs) Handles btnSendThenPay.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        Dim paymentsBefore As Integer = eftposDTO.Count
        sendOrderThenPay = 1
        btnAccount_Click(sender, e)
        'nothing was sent (empty cart, no table...), so nothing is to be paid afterwards
        If eftposDTO.Count = paymentsBefore Then
            sendOrderThenPay = 0
        End If
    End Sub

#End Region

#Region "TABLE PAY"

    Dim YY_adapter As Tyro.Integ.TerminalAdapter
    Dim YYpaymentMethod As String = ""
    Dim YYEFTPOSOrderTotal As Double = 0
    'set once doPay has settled the table, so a second call does not pay it again
    Dim YYdoCreateOrder As Integer = 0

    ''' <summary>
    ''' Shows the amount entered and the change against what the table still owes.
    ''' </summary>
    Public Sub YYmakeDouble()
        txtAmountEntered_2.Text = String.Format("{0:C}", YYAmountEntered)
        txtChange_2.Text = String.Format("{0:C}", YYAmountEntered - YYremainingTotal)
        If YYAmountEntered - YYremainingTotal < 0 Then
            txtChange_2.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
        Else
            txtChange_2.BackColor = System.Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' Drops the amount entered and every payment taken on this screen. The partial payments stored
    ''' for the table's items stay paid: they are entered again, each by the tender it was paid by,
    ''' and once only, as nothing is left in partialPaidSoFarDTO for showPayTableOrder to enter.
    ''' </summary>
    Public Sub YYdoClear()
        YYtheLabel = ""
        YYAmountEntered = 0
        YYDotEntered = 0
        YYallPayments = New List(Of DTO.Order.paymentDTO)
        XXallPayments = New List(Of DTO.Order.paymentDTO)
        XXchangeFromSplit = 0
        YYdoNotExit = 0
        YYremainingTotal = XXlblTotal
        lblAlreadyPaid_2.Text = ""
        txtTotal_2.Text = String.Format("{0:C}", XXlblTotal)

        partialPaidSoFarDTO = New List(Of DTO.Order.splitPayDTO)
        For Each paidItem As DTO.Order.splitPayDTO In getStoredPartialPayments()
            YYAmountEntered = paidItem.t_amountProperty
            YYpopulatePayment(returnPaidType(paidItem.t_paidByProperty))
        Next
    End Sub

    Public Sub printTyroSignature(ByVal theText As List(Of productDTO))
        Common.doPrint.printTyroSignature(theText)
    End Sub

    Private Sub btnPayTableOrder_Click(sender As System.Object, e As System.EventArgs) Handles btnPayTableOrder.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        Dim orderDAO As New DAO.Order.orderDAOImpl
        XXorderDTO = orderDAO.getRestaurantTotalOrder("TABLE: " & getTableName(TableTakeawaySelected), 0)
        XXlblTotal = getTableTotal(TableTakeawaySelected, "")
        XXallPayments = New List(Of DTO.Order.paymentDTO)
        XXchangeFromSplit = 0

        'items already paid by a partial payment are entered again by showPayTableOrder
        partialPaidSoFarDTO = getStoredPartialPayments()

        setTableOrderLabels()
        showPayTableOrder()
    End Sub

    ''' <summary>
    ''' The partial payments stored for the selected table's items: each item's amount and the tender it was paid by.
    ''' </summary>
    Private Function getStoredPartialPayments() As List(Of DTO.Order.splitPayDTO)
        Dim orderDAO As New DAO.Order.orderDAOImpl
        Dim paid As New List(Of DTO.Order.splitPayDTO)
        Dim tableItems As List(Of DTO.Order.orderItemsDTO) = orderDAO.getOrderItemsByTable(getTableName(TableTakeawaySelected))
        For i As Integer = 0 To tableItems.Count - 1
            If orderDAO.isPartialPayIDExist(tableItems(i).P1_Property) > 0 Then
                Dim paidItem As New DTO.Order.splitPayDTO
                paidItem.t_amountProperty = tableItems(i).t_amtaIncGst_Property
                paidItem.t_paidByProperty = orderDAO.getPartialPaymentType(tableItems(i).P1_Property)
                paid.Add(paidItem)
            End If
        Next
        Return paid
    End Function

    ''' <summary>
    ''' Settles the table once the payments cover it: they are spread over the table's orders, the
    ''' receipt is printed and the drawer opened, the change is shown and the floor comes back.
    ''' </summary>
    Public Sub doPay()
        If YYdoCreateOrder = 1 Then
            Exit Sub
        End If
        YYdoCreateOrder = 1

        Dim orderDAO As New DAO.Order.orderDAOImpl
        Dim payText As String = ""
        For i As Integer = 0 To XXallPayments.Count - 1
            payText = payText & vbNewLine & XXallPayments(i).t_paymentMethodProperty & ": " & String.Format("{0:C}", XXallPayments(i).paidProperty)
        Next
        If EFTPOSDetails <> "" Then
            payText = payText & vbNewLine & vbNewLine & "EFTPOS TRANS. DETAILS" & vbNewLine & "********************************" & vbNewLine & EFTPOSDetails & vbNewLine
            EFTPOSDetails = ""
        End If

        Dim listOfOrderIDs As New List(Of Integer)
        Dim allInvoices As String = ""
        For i As Integer = 0 To XXorderDTO.Count - 1
            listOfOrderIDs.Add(XXorderDTO(i).OrderIDProperty)
            allInvoices = allInvoices & If(i = 0, "", " ,") & XXorderDTO(i).OrderIDProperty
        Next

        paySplitOrderOneDTO(XXallPayments)

        If XXchangeFromSplit > 0 And listOfOrderIDs.Count > 0 Then
            orderDAO.updateOrderChange(listOfOrderIDs(0), XXlblTotal + XXchangeFromSplit, XXchangeFromSplit)
        End If

        Try
            Common.doPrint.printReceipt_DTO = mainFunctions.printMultiSmallReceipt(String.Format("{0:C}", XXchangeFromSplit), listOfOrderIDs, payText, 0, allInvoices, 0)
            If optionsDTO.alwaysPrintProperty = 1 Then
                mainFunctions.opendrawer()
                Common.doPrint.printReceipt()
            Else
                mainFunctions.opendrawer()
            End If
        Catch ex As Exception

        End Try

        If XXchangeFromSplit > 0 Then
            lblChange.Text = String.Format("{0:C}", XXchangeFromSplit)
            frmInformation.lblInformation.Text = "Change Due: " & String.Format("{0:C}", XXchangeFromSplit)
            hideThenShow(1)
        End If

        doClearTablePay()
        showFloorMap()
    End Sub

    Private Sub btnTableCash_Click(sender As System.Object, e As System.EventArgs) Handles btn2Dollars_2.Click, btn1Dollars_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        'under ar-AE these are the 1 dirham and 50 fils coins
        Dim theValue As Double = If(sender Is btn2Dollars_2, 2, 1)
        If defaultCulture = "ar-AE" Then
            theValue = theValue / 2
        End If

        If YYtheLabel = "" Then
            YYtheLabel = theValue
        Else
            YYtheLabel = CDbl(YYtheLabel) + theValue
        End If
        YYAmountEntered = CDbl(YYtheLabel)
        YYmakeDouble()

        If txtChange_2.Text >= 0 Then
            YYbtnCash_Click(sender, e)
        End If
    End Sub

    Private Sub btnAddTips_Click(sender As System.Object, e As System.EventArgs) Handles btnAddTips.Click
        btnTableAddTips_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The order items grid sits under this cover; pressing it shows them.
    ''' </summary>
    Private Sub btnDisplayOrderItems_Click(sender As System.Object, e As System.EventArgs) Handles btnDisplayOrderItems.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            btnDisplayOrderItems.Visible = False
        End If
    End Sub

#End Region

#Region "FLOOR"

    ''' <summary>
    ''' Level buttons: 1-4 show the tables placed on that level, 5 shows the tabs (tables 101-150).
    ''' </summary>
    Private Sub btnLevel_Click(sender As System.Object, e As System.EventArgs) Handles btn1.Click, btn2.Click, btn3.Click, btn4.Click, btn5.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        If sender Is btn1 Then
            levelSelected = 1
        ElseIf sender Is btn2 Then
            levelSelected = 2
        ElseIf sender Is btn3 Then
            levelSelected = 3
        ElseIf sender Is btn4 Then
            levelSelected = 4
        Else
            levelSelected = 5
        End If
        btn1.BackColor = Color.FromArgb(0, 173, 238)
        btn2.BackColor = Color.FromArgb(0, 173, 238)
        btn3.BackColor = Color.FromArgb(0, 173, 238)
        btn4.BackColor = Color.FromArgb(0, 173, 238)
        btn5.BackColor = Color.FromArgb(0, 173, 238)
        CType(sender, Button).BackColor = Color.FromArgb(243, 73, 74)

        ' The buttons are taken by field, not by name: populateTap renames a tab that has orders.
        Dim allTables() As Button = {tbl1, tbl2, tbl3, tbl4, tbl5, tbl6, tbl7, tbl8, tbl9, tbl10, tbl11, tbl12, tbl13, tbl14, tbl15, tbl16, tbl17, tbl18, tbl19, tbl20, tbl21, tbl22, tbl23, tbl24, tbl25, _
                                     tbl26, tbl27, tbl28, tbl29, tbl30, tbl31, tbl32, tbl33, tbl34, tbl35, tbl36, tbl37, tbl38, tbl39, tbl40, tbl41, tbl42, tbl43, tbl44, tbl45, tbl46, tbl47, tbl48, tbl49, tbl50}
        Dim allTabs() As Button = {tbl101, tbl102, tbl103, tbl104, tbl105, tbl106, tbl107, tbl108, tbl109, tbl110, tbl111, tbl112, tbl113, tbl114, tbl115, tbl116, tbl117, tbl118, tbl119, tbl120, tbl121, tbl122, tbl123, tbl124, tbl125, _
                                   tbl126, tbl127, tbl128, tbl129, tbl130, tbl131, tbl132, tbl133, tbl134, tbl135, tbl136, tbl137, tbl138, tbl139, tbl140, tbl141, tbl142, tbl143, tbl144, tbl145, tbl146, tbl147, tbl148, tbl149, tbl150}
        For Each theTab As Button In allTabs
            theTab.Visible = (levelSelected = 5)
        Next

        If levelSelected = 5 Then
            populateTap()
        Else
            Dim cacheDAOImpl As New DAO.Cache.cacheDAOImpl
            Dim floorMapDTO As List(Of DTO.SimplyTouchForTakeaway.floorMapDTO) = cacheDAOImpl.getFloorMapCache()
            For i As Integer = 1 To Math.Min(floorMapDTO.Count, 50)
                'the spot at (612, 602) stays hidden, as when the floor is first drawn
                allTables(i - 1).Visible = (floorMapDTO(i - 1).t_levelProperty = levelSelected) And Not (floorMapDTO(i - 1).theXProperty = 612 And floorMapDTO(i - 1).theYProperty = 602)
            Next
        End If
    End Sub

    ''' <summary>
    ''' The gift button on the floor sells a gift voucher.
    ''' </summary>
    Private Sub Button42_Click(sender As System.Object, e As System.EventArgs) Handles Button42.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            Me.Enabled = False
            frmMaintainGiftVouchers.ShowDialog()
            Me.Enabled = True
        End If
    End Sub

    Private Sub btnClear_Click(sender As System.Object, e As System.EventArgs) Handles btnClear.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            lblNumberEntered.Text = ""
            lblWrongPass.Visible = False
        End If
    End Sub

#End Region

End Class
