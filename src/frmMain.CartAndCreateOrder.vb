' Builds and prices the cart, redraws it, and checks it before an order is handed on. updateCart
' takes a product from the cache and picks its price (holiday, happy hour, takeout, plus extra
' charges). It may then stop to show a popup, or check stock before adding one cartDTO line. After
' each change populateDatagridBG rebuilds the grid from the shared cartDTO list and works out
' orderTotal, the discount and the GST from scratch. beforeCreatingOrderCheckDiscount may ask for
' a discount note; otherwise it calls createOrder, which checks the cart and payments before
' calling createOrder_2.
Imports JALRATIX.BOL
Imports JALRATIX.Common
Imports JALRATIX.DAO
Imports JALRATIX.DAO.Product
Imports JALRATIX.DTO
Imports JALRATIX.DTO.Product
Imports JALRATIX.DTO.Sale
Imports System.Globalization
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows orderDiscountExtra as currency; beforeCreatingOrderCheckDiscount reads this text back
    ''' to decide whether a discount exists.
    ''' </summary>
    Friend WithEvents txtDiscount As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Shared; promotions and the loyalty-credit check only run when this is greater than 1001.
    ''' </summary>
    Public Shared customerID As Integer
    ''' <summary>
    ''' Reset and rebuilt by each populateDatagridBG call as the sum of (selling price minus cached
    ''' price) times quantity over every line whose category is not RESERVEDSYSPOSID.
    ''' </summary>
    Private orderDiscount As Double
    ''' <summary>
    ''' Tax backed out of the tax-inclusive line prices, then lowered for the extra order discount.
    ''' </summary>
    Private orderGST As Double
    ''' <summary>
    ''' Set equal to the running orderTotal after each line, so it holds the total before
    ''' orderDiscountExtra is added.
    ''' </summary>
    Private orderTotalAfterDiscount As Double
    ''' <summary>
    ''' Shared order-level adjustment kept as a negative amount and added to orderTotal; cleared
    ''' when the total is zero and replaced from customerDiscount when no table is selected.
    ''' </summary>
    Public Shared orderDiscountExtra As Double
    ''' <summary>
    ''' Shared flag: 0 lets updateCart open a product popup, 1 suppresses it; updateCart sets it to
    ''' 1 before showing the popup and createOrder resets it to 0.
    ''' </summary>
    Public Shared doNotShowPopupAgain As Integer

    ''' <summary>
    ''' Set by updateCart just before showPopup, so the popup handling knows which product, price
    ''' and description it is building a line for.
    ''' </summary>
    Private t_productDescription As String
    Private t_originalPrice As Double
    Private popupID As Integer
    Private t_productID As Integer

    'Used to remember the original value, even if product separation is done. If the user goes back to the first product, we can show the original popup again
    Private initial_t_productDescription As String
    Private initial_t_originalPrice As Double
    Private initial_popupID As Integer
    Private initial_t_productID As Integer


    'Variables

    Sub updateCart(ByVal productID As Integer, ByVal popupInformation As String, ByVal extraCharges As Double)

        ' Used here only to ask whether happy hour is active.
        Dim simplyTouchDAO As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl

        lblAlreadyPaid.Text = ""
        makeDouble()

        Dim cacheDAO As New DAO.Cache.cacheDAOImpl
        Dim DTO_cartDTO = New cartDTO
        Dim productCacheList As New List(Of productDTO)
        Dim productDAO As New ProductDAOImpl

        ' Only the first element of the returned list is used; an empty list means the ID is
        ' unknown and falls through to the error branch.
        productCacheList = cacheDAO.getProductCache(productID)

        If productCacheList.Count > 0 Then ' product id exists

            DTO_cartDTO.t_barcodeProperty = productCacheList(0).t_barcodeProperty
            DTO_cartDTO.t_productIDProperty = productCacheList(0).t_productIDProperty
            DTO_cartDTO.t_qtyProperty = 1

            ' The holiday price wins over everything else, and happy hour is only checked on
            ' non-holidays. Either choice overwrites t_IncTax_sProperty on the returned product
            ' object, so the code below reads the chosen price from that one property.
            If isHoliday = 1 Then
                productCacheList(0).t_IncTax_sProperty = productCacheList(0).t_IncTax_hProperty
            Else
                If simplyTouchDAO.isHappyHourNow() = 1 Then
                    productCacheList(0).t_IncTax_sProperty = productCacheList(0).t_IncTax_hhProperty
                End If
            End If

            'TAKEOUT PRICE
            If otherSettings.t_page_4Property.ToUpper = "TAKEOUT" Then
                ' The takeout price applies only when page 4 is set up as TAKEOUT and its button
                ' is shown DimGray; a takeout price of 0 or less keeps the price chosen above.
                If btn_left_cat_4.BackColor = Color.DimGray Then
                    If productCacheList(0).t_IncTax_takeoutsProperty > 0 Then
                        productCacheList(0).t_IncTax_sProperty = productCacheList(0).t_IncTax_takeoutsProperty
                    End If
                End If
            End If


            DTO_cartDTO.t_sellingPriceProperty = productCacheList(0).t_IncTax_sProperty

            ' The line starts at quantity 1, so the total equals the unit price: a base of 12.50
            ' with 1.50 extra gives 14.00 for both.
            If extraCharges <> 0 Then
                DTO_cartDTO.t_sellingPriceProperty += extraCharges
            End If


            DTO_cartDTO.t_categoryProperty = productCacheList(0).t_categoryProperty

            ' The name is compared case-insensitively; a match forces a tax rate of 0, so the line
            ' adds no GST in populateDatagridBG.
            If UCase(productCacheList(0).t_productProperty) = "MISC. GST FREE" Then
                DTO_cartDTO.t_taxProperty = "0"
            Else
                DTO_cartDTO.t_taxProperty = productCacheList(0).t_Tax_sProperty
            End If

            DTO_cartDTO.t_totalProperty = DTO_cartDTO.t_sellingPriceProperty


            DTO_cartDTO.t_line1Property = productCacheList(0).t_line1Property
            DTO_cartDTO.t_line2Property = productCacheList(0).t_stockProperty
            DTO_cartDTO.t_pictureProperty = productCacheList(0).t_pictureProperty
            DTO_cartDTO.t_ignoreStockProperty = productCacheList(0).t_ignoreStockProperty

            DTO_cartDTO.t_itemCategoryProperty = productCacheList(0).t_itemCategoryProperty

            ' Only products with a non-empty line1 get the bracketed suffix, and only they can
            ' open a popup.
            If Trim(productCacheList(0).t_line1Property) <> "" Then
                DTO_cartDTO.t_productProperty = productCacheList(0).t_productProperty & " (" & productCacheList(0).t_line1Property & ")"


                ' This local hides the field of the same name, which is why the field is set
                ' through Me.popupID below.
                Dim popupID As Integer = 0
                popupID = cacheDAO.getProductpopupIDCache(productID)

                ' The flag is set before showPopup, so a later updateCart call does not open the
                ' popup again. Exit Sub means no line is added on this call, and the stock check
                ' and promotion are skipped. If anything in the Try throws, the error is swallowed
                ' and the line is added normally below.
                If popupID > 0 Then
                    If doNotShowPopupAgain = 0 Then
                        Try
                            doNotShowPopupAgain = 1
                            t_originalPrice = DTO_cartDTO.t_totalProperty
                            t_productDescription = DTO_cartDTO.t_productProperty

                            Me.popupID = popupID
                            t_productID = productID


                            ' Holds the same values a second time so the first product's popup can
                            ' be restored later, as the field comments above describe.
                            initial_t_originalPrice = DTO_cartDTO.t_totalProperty
                            initial_t_productDescription = DTO_cartDTO.t_productProperty

                            initial_popupID = popupID
                            initial_t_productID = productID


                            showPopup()
                            Exit Sub
                        Catch ex As Exception
                        End Try
                    End If
                End If
            Else
                DTO_cartDTO.t_productProperty = productCacheList(0).t_productProperty
            End If


            ' A popup description replaces the whole name, so the line1 suffix is dropped: the
            ' product name plus popupInformation.
            If popupInformation <> "" Then
                DTO_cartDTO.t_productProperty = productCacheList(0).t_productProperty & popupInformation
            End If

            ' pCountToAdd is this unit plus every quantity of the same product already in the
            ' cart. Example: stock 3, and cart lines for the product with quantities 2 and 1, give
            ' 4, which is over stock and triggers the prompt.
            If productCacheList(0).t_ignoreStockProperty = 0 Then
                Dim pCountToAdd As Double = 1
                For i = 0 To cartDTO.Count - 1
                    If cartDTO(i).t_productIDProperty = DTO_cartDTO.t_productIDProperty Then
                        pCountToAdd += cartDTO(i).t_qtyProperty
                    End If
                Next

                If productCacheList(0).t_stockProperty < pCountToAdd Then
                    ' The main panel is disabled while the modal dialog is open; returnClick 2
                    ' abandons the add, so no line is appended.
                    If optionsDTO.outOfStockReminderProperty = 1 Then
                        xPanel_Main.Enabled = False
                        frmError.lblError.Text = "You are about to add: " & pCountToAdd & " (" & DTO_cartDTO.t_productProperty & ")." & vbCrLf & " We only have " & productCacheList(0).t_stockProperty & " in Stock! " & vbCrLf & vbCrLf & "Would you like to continue anyway?"
                        frmError.ShowDialog()
                        xPanel_Main.Enabled = True
                        If frmError.returnClick = 2 Then
                            Exit Sub
                        End If
                    End If
                End If
                'Show the reminder when the stock falls to the notify level or below
                If productCacheList(0).t_stockProperty - pCountToAdd <= productCacheList(0).t_notifyProperty Then
                    If pCountToAdd > 0 Then
                        If Common.Constants.optionsDTO.stockReminderProperty = 1 Then
                            lblInformation.Text = "REMINDER: You are running out of stock for" & vbCrLf & "Product: '" & DTO_cartDTO.t_productProperty & "'."
                            doLoadInformation()
                        End If
                    End If
                End If
            End If

            ' The line is appended first so the rebuild below includes it in the grid and the
            ' totals.
            cartDTO.Add(DTO_cartDTO)
            populateDatagridBG()


        Else 'When ID is not found
            ' Cancel is hidden, so the only choice is to close the message; nothing is added to
            ' the cart.
            frmError.lblError.Text = "The Product ID you have entered (" & productID & ")" & vbCrLf & " doesn't exist in the database!"
            frmError.btnCancel.Visible = False
            frmError.ShowDialog()
        End If
        'looks for a promotion

        If cartDTO.Count > 0 And customerID > 1001 Then
            doPromotion()
        End If

    End Sub

    ''' <summary>
    ''' Recomputes every total from cartDTO on each call and binds a fresh display list, so it must
    ''' run after any change to the cart.
    ''' </summary>
    Sub populateDatagridBG()

        Dim tempcartDTO As New List(Of cartDTO)
        Dim productDAO As New ProductDAOImpl
        Dim cacheDAO As New DAO.Cache.cacheDAOImpl
        ' The totals are zeroed so repeated calls do not add the same lines twice.
        orderDiscount = 0
        orderTotal = 0
        orderGST = 0
        orderTotalAfterDiscount = 0

        For a As Integer = 0 To cartDTO.Count - 1

            ' Positive IDs are products and use the cached price as the discount baseline. Other
            ' lines use a baseline of 0, so their full selling price times quantity goes into
            ' orderDiscount unless their category is RESERVEDSYSPOSID.
            If cartDTO(a).t_productIDProperty > 0 Then 'Product
                Try
                    Dim tempcartDTO_single As New cartDTO
                    Dim originalPrice As Double
                    originalPrice = cacheDAO.getProductPriceCache(cartDTO(a).t_productIDProperty)
                    ' The 1-based position in cartDTO, which the sort below uses to keep the
                    ' display in cart order.
                    tempcartDTO_single.t_indexProperty = a + 1
                    tempcartDTO_single.t_barcodeProperty = cartDTO(a).t_barcodeProperty
                    tempcartDTO_single.t_line1Property = cartDTO(a).t_line1Property
                    tempcartDTO_single.t_categoryProperty = cartDTO(a).t_categoryProperty
                    tempcartDTO_single.t_line2Property = cartDTO(a).t_line2Property
                    tempcartDTO_single.t_productIDProperty = cartDTO(a).t_productIDProperty
                    tempcartDTO_single.t_productProperty = cartDTO(a).t_productProperty
                    tempcartDTO_single.t_pictureProperty = cartDTO(a).t_pictureProperty

                    tempcartDTO_single.t_qtyStringProperty = cartDTO(a).t_qtyProperty
                    tempcartDTO_single.t_sellingPriceStringProperty = String.Format("{0:C}", CDbl(cartDTO(a).t_sellingPriceProperty))
                    tempcartDTO_single.t_taxProperty = CDbl(cartDTO(a).t_taxProperty) & " %"
                    tempcartDTO_single.t_totalStringProperty = String.Format("{0:C}", CDbl(cartDTO(a).t_totalProperty))

                    tempcartDTO_single.t_ignoreStockProperty = cartDTO(a).t_ignoreStockProperty
                    tempcartDTO_single.t_taxProperty = cartDTO(a).t_taxProperty
                    tempcartDTO_single.t_itemCategoryProperty = cartDTO(a).t_itemCategoryProperty

                    tempcartDTO.Add(tempcartDTO_single)
                    'Calculate Discount, Total and GST
                    orderTotal += cartDTO(a).t_totalProperty
                    'Round orderTotal to 2
                    orderTotal = Math.Round(orderTotal, 2)

                    orderTotalAfterDiscount = orderTotal


                    'This is a MISC. SYSPOS item
                    If tempcartDTO_single.t_categoryProperty <> "RESERVEDSYSPOSID" Then
                        ' Example: cached price 10.00, selling price 8.00, quantity 2 gives (8 -
                        ' 10) * 2 = -4.00.
                        orderDiscount += (cartDTO(a).t_sellingPriceProperty - originalPrice) * cartDTO(a).t_qtyProperty
                    End If
                    ' Extracts tax from a tax-inclusive price: 11.00 at 10 % gives 11 - 11 / 1.1 =
                    ' 1.00 per unit, then multiplied by quantity.
                    Dim GSTtoAdd As Double = (cartDTO(a).t_sellingPriceProperty - cartDTO(a).t_sellingPriceProperty / (1 + CDbl(cartDTO(a).t_taxProperty) / 100))
                    orderGST += GSTtoAdd * cartDTO(a).t_qtyProperty


                Catch ex As Exception
                    ' A failing line is reported and left out of both the grid and the totals; the
                    ' loop carries on with the next line.
                    MsgBox("An error while adding to cart" & vbNewLine & "Message: " & ex.Message)
                End Try
            Else 'Monetary items

                Dim tempcartDTO_single As New cartDTO
                Dim originalPrice As Double = 0
                tempcartDTO_single.t_indexProperty = a + 1
                tempcartDTO_single.t_barcodeProperty = cartDTO(a).t_barcodeProperty
                tempcartDTO_single.t_line1Property = cartDTO(a).t_line1Property
                tempcartDTO_single.t_categoryProperty = cartDTO(a).t_categoryProperty
                tempcartDTO_single.t_line2Property = cartDTO(a).t_line2Property
                tempcartDTO_single.t_productIDProperty = cartDTO(a).t_productIDProperty
                tempcartDTO_single.t_productProperty = cartDTO(a).t_productProperty
                tempcartDTO_single.t_pictureProperty = cartDTO(a).t_pictureProperty

                tempcartDTO_single.t_qtyStringProperty = cartDTO(a).t_qtyProperty
                tempcartDTO_single.t_sellingPriceStringProperty = String.Format("{0:C}", CDbl(cartDTO(a).t_sellingPriceProperty))
                tempcartDTO_single.t_taxProperty = CDbl(cartDTO(a).t_taxProperty) & " %"
                tempcartDTO_single.t_totalStringProperty = String.Format("{0:C}", CDbl(cartDTO(a).t_totalProperty))


                tempcartDTO_single.t_ignoreStockProperty = cartDTO(a).t_ignoreStockProperty
                tempcartDTO_single.t_taxProperty = cartDTO(a).t_taxProperty
                tempcartDTO_single.t_itemCategoryProperty = cartDTO(a).t_itemCategoryProperty

                tempcartDTO.Add(tempcartDTO_single)
                'Calculate Discount, Total and GST     
                orderTotal += cartDTO(a).t_totalProperty
                'Round orderTotal to 2
                orderTotal = Math.Round(orderTotal, 2)

                orderTotalAfterDiscount = orderTotal

                If tempcartDTO_single.t_categoryProperty <> "RESERVEDSYSPOSID" Then
                    orderDiscount += (cartDTO(a).t_sellingPriceProperty - originalPrice) * cartDTO(a).t_qtyProperty
                End If
                Dim GSTtoAdd As Double = (cartDTO(a).t_sellingPriceProperty - cartDTO(a).t_sellingPriceProperty / (1 + CDbl(cartDTO(a).t_taxProperty) / 100))
                orderGST += GSTtoAdd * cartDTO(a).t_qtyProperty

            End If

        Next

        'Calculate discount amount to be removed from gst
        Dim tempD As Double = orderDiscountExtra * -1
        ' Uses the orderDiscountExtra value from before the customer-discount step below. Example:
        ' -5.50 gives tempD 5.50, and GST drops by 5.50 - 5.50 / 1.1 = 0.50.
        orderGST -= tempD - (tempD / 1.1)

        ' An empty or zero-value cart drops any leftover order discount.
        If orderTotal = 0 Then
            orderDiscountExtra = 0
        End If

        ' The customer discount applies only when the table button text lacks "TABLE" and the rate
        ' is strictly between 0 and 100. Example: total 50 at 10 % gives (55 - 50) * -1 = -5.
        If btnSelectTable.Text.ToUpper.Contains("TABLE") = False Then
            If customerDiscount > 0 And customerDiscount < 100 Then
                If orderTotal > 0 Then
                    orderDiscountExtra = ((orderTotal * (1 + customerDiscount / 100)) - (orderTotal)) * -1
                Else
                    orderDiscountExtra = 0
                End If
            End If
        End If

        ' The negative adjustment lowers the total, e.g. 50 + (-5) = 45, rounded again to two
        ' decimals.
        If orderDiscountExtra <> 0 Then
            orderTotal += orderDiscountExtra
            'Round orderTotal to 2
            orderTotal = Math.Round(orderTotal, 2)
        End If

        ' Both amounts are formatted with defaultCulture's currency format, not the thread's
        ' current culture.
        txtDiscount.Text = (orderDiscountExtra).ToString("c", New CultureInfo(defaultCulture, False))

        txtTotal.Text = orderTotal.ToString("c", New CultureInfo(defaultCulture, False))
        lblTotal.Text = txtTotal.Text
        lblTotal_2.Text = lblTotal.Text
        makeDouble()

        'Sort by the index property
        tempcartDTO.Sort(New sortCartItems("t_indexProperty"))

        ' An empty cart binds a new empty list, so the grid shows no rows.
        If cartDTO.Count > 0 Then
            dgCart.DataSource = tempcartDTO
        Else
            Dim tempEmptycartDTO As New List(Of cartDTO)
            dgCart.DataSource = tempEmptycartDTO
        End If
        ' Columns are set up after binding, because a new DataSource rebuilds them.
        setCartColumns()

        'Make the column smaller when there are too many items and a scrollbar exists
        If cartHeight = 80 Then
            If cartDTO.Count > 6 Then
                dgCart.Columns(6).Width = "53"
            Else
                dgCart.Columns(6).Width = "70"
            End If
        Else
            If cartDTO.Count > 12 Then
                dgCart.Columns(6).Width = "53"
            Else
                dgCart.Columns(6).Width = "70"
            End If
        End If


        If cartDTO.Count > 0 Then
            ' Scrolls to and selects the last row so the newest line stays in view.
            dgCart.FirstDisplayedScrollingRowIndex = cartDTO.Count - 1
            dgCart.ClearSelection()
            dgCart.Rows(cartDTO.Count - 1).Selected = True
        End If

        ' The customer display is refreshed last, from the cart as it now stands.
        populateCustomerDisplay()

    End Sub



    ''' <summary>
    ''' Returns at once when the customer display option is off. Only when the business name
    ''' contains one particular marker does it fill frmCustomerDisplayTest; for other businesses it
    ''' changes nothing.
    ''' </summary>
    Sub populateCustomerDisplay()

        If optionsDTO.customerDisplayProperty = 0 Then
            Return
        End If

        If invoiceDTO.t_businessNameProperty.ToUpper.Contains("GARNEREL") Then
            frmCustomerDisplayTest.lblTotal.ForeColor = Color.White
        Else

        End If

        Dim tempString As String

        If cartDTO.Count = 0 Then
            If invoiceDTO.t_businessNameProperty.ToUpper.Contains("GARNEREL") Then
                frmCustomerDisplayTest.lblHi.Text = ""
                frmCustomerDisplayTest.lblTotal.Text = "$0.00"
                frmCustomerDisplayTest.lblProduct.Text = "--"
            Else

            End If
        Else

            If invoiceDTO.t_businessNameProperty.ToUpper.Contains("GARNEREL") Then
                tempString = ""
                Dim tempTotal As Double
                ' The total here is the plain sum of line totals and does not include
                ' orderDiscountExtra; each product gets a "-" prefix and a blank line after it.
                For i = 0 To cartDTO.Count - 1
                    tempTotal += cartDTO(i).t_totalProperty
                    tempString = tempString & "-" & cartDTO(i).t_productProperty & vbNewLine & vbNewLine
                Next
                frmCustomerDisplayTest.lblTotal.Text = String.Format("{0:C}", CDbl(tempTotal))
                ' A single "&" in a Label text marks a keyboard mnemonic, so it is doubled to show
                ' literally; three newlines in a row are cut back to two.
                frmCustomerDisplayTest.lblProduct.Text = tempString.Replace("&", "&&").Replace(vbNewLine & vbNewLine & vbNewLine, vbNewLine & vbNewLine)
            Else

            End If
        End If

    End Sub


    ''' <summary>
    ''' With the staff-discount-note option on and a negative discount, it clears discountNote and
    ''' opens the note dialog instead of calling createOrder, unless the cart holds a " per/Kg."
    ''' line.
    ''' </summary>
    Public Sub beforeCreatingOrderCheckDiscount()

        Dim withoutNote As Integer = 1

        If optionsDTO.staffDiscountNoteProperty = 1 Then
            If txtDiscount.Text < 0 Then 'Discount Exists, need to enter note!

                Dim thereIsDeliOrBuffetItem As Integer = 0

                For po = 0 To cartDTO.Count - 1
                    ' Finding one per-kilogram line is enough to skip the note for the whole
                    ' order.
                    If cartDTO(po).t_productProperty.Contains(" per/Kg.") Then
                        thereIsDeliOrBuffetItem = 1
                        Exit For
                    End If
                Next

                If thereIsDeliOrBuffetItem = 0 Then
                    withoutNote = 0
                    discountNote = ""
                    doLoadDiscountNote()
                End If

            End If
        End If

        If withoutNote = 1 Then
            createOrder()
        End If

    End Sub

    Public Sub createOrder()

        If orderTotal <= 0 Then
            Dim finish As Integer = 1
            For g = 0 To eftposDTO.Count - 1
                If eftposDTO(g).paymentTypeProperty <> "Account" Then
                    finish = 0
                    Exit For
                End If
            Next
        End If

        enableAfterEftpos()

        ' Cleared so the first popup product of the next order can show its popup again.
        doNotShowPopupAgain = 0

        Try
            ' Numbers 51 to 100 count as takeaway numbers and are written as "TAKEAWAY: n"; any
            ' other number is written with its table name.
            If TableTakeawaySelected > 50 And TableTakeawaySelected < 101 Then
                t_notes = "TAKEAWAY: " & TableTakeawaySelected
            Else
                t_notes = "TABLE: " & getTableName(TableTakeawaySelected)
            End If

            'Check if there is at least one item that is not a kitchen marker
            Dim THISISFORTHEKITCHENANDNOTFORTHECUSTOMER As Integer = 0
            For i = 0 To cartDTO.Count - 1
                If Not (cartDTO(i).t_productProperty = "***************" Or
                        cartDTO(i).t_productProperty = "****** ENTREE ******" Or
                        cartDTO(i).t_productProperty = "******* MAIN *******" Or
                        cartDTO(i).t_productProperty = "****** DESSERTS ******" Or
                        cartDTO(i).t_productProperty = "********* SHARE ********" Or
                        cartDTO(i).t_productProperty = "********* TA ********" Or
                        cartDTO(i).t_productProperty = "******* CONTINUE ******" Or
                        cartDTO(i).t_productProperty = "******* SIDES *******" Or
                        cartDTO(i).t_productProperty = "******* MTF *******" Or
                        cartDTO(i).t_productProperty = "******* HOLD *******" Or
                        cartDTO(i).t_productProperty = "******* TBC *******" Or
                        cartDTO(i).t_productProperty = "**** TBC Coffees ***" Or
                        cartDTO(i).t_productProperty = "**** No Entrees ****" Or
                        cartDTO(i).t_productProperty = "**** Hold Beverages ****" Or
                        cartDTO(i).t_productProperty = "****** Hold Kitchen ******" Or
                        cartDTO(i).t_productProperty = "*** Ignore Beverages ***" Or
                        cartDTO(i).t_productProperty = "**** Ignore Kitchen ****" Or
                        cartDTO(i).t_productProperty = "****** Hurry Please ******") Then
                    THISISFORTHEKITCHENANDNOTFORTHECUSTOMER = 1
                    Exit For
                End If
            Next

            'Check identify if there are halves on pizza
            'Display information if there is an odd number
            Dim countHalf As Integer = 0
            ' Each "Half/Half" line is one half, so an odd count means a pizza is unfinished.
            ' Example: 3 halves give 3 Mod 2 = 1, and the order is blocked.
            For i = 0 To cartDTO.Count - 1
                If cartDTO(i).t_productProperty <> "" Then
                    If cartDTO(i).t_productProperty.Contains("Half/Half") Then
                        countHalf += 1
                    End If
                End If
            Next


            If countHalf Mod 2 <> 0 Then
                frmError.btnCancel.Visible = False
                frmError.lblError.Text = "Please complete your Half & Half Pizzas before processing!"

                ' Before leaving, the keypad entry state is reset and the total is shown again, so
                ' the screen matches the cart.
                hideThenShow(0)
                theLabel = ""
                AmountEntered = 0
                DotEntered = 0

                makeDouble()

                txtTotal.Text = orderTotal.ToString("c", New CultureInfo(defaultCulture, False))
                lblTotal.Text = txtTotal.Text
                lblTotal_2.Text = lblTotal.Text

                lblAlreadyPaid.Text = ""
                Exit Sub

            End If

            ' For one business-name marker, any line that is not a marker and has a price of 0
            ' stops the order and clears the payment.
            If invoiceDTO.t_businessNameProperty.ToUpper.Contains("HARBOURSIDE") Then

                For i = 0 To cartDTO.Count - 1
                    If Not (cartDTO(i).t_productProperty = "***************" Or
                            cartDTO(i).t_productProperty = "****** ENTREE ******" Or
                            cartDTO(i).t_productProperty = "******* MAIN *******" Or
                            cartDTO(i).t_productProperty = "****** DESSERTS ******" Or
                            cartDTO(i).t_productProperty = "********* SHARE ********" Or
                            cartDTO(i).t_productProperty = "********* TA ********" Or
                            cartDTO(i).t_productProperty = "******* CONTINUE ******" Or
                            cartDTO(i).t_productProperty = "******* SIDES *******" Or
                            cartDTO(i).t_productProperty = "******* MTF *******" Or
                            cartDTO(i).t_productProperty = "******* HOLD *******" Or
                            cartDTO(i).t_productProperty = "******* TBC *******" Or
                            cartDTO(i).t_productProperty = "**** TBC Coffees ***" Or
                            cartDTO(i).t_productProperty = "**** No Entrees ****" Or
                            cartDTO(i).t_productProperty = "**** Hold Beverages ****" Or
                            cartDTO(i).t_productProperty = "****** Hold Kitchen ******" Or
                            cartDTO(i).t_productProperty = "*** Ignore Beverages ***" Or
                            cartDTO(i).t_productProperty = "**** Ignore Kitchen ****" Or
                            cartDTO(i).t_productProperty = "****** Hurry Please ******") Then

                        If cartDTO(i).t_sellingPriceProperty = 0 Then
                            lblInformation.Text = "There are items with $0 in cart. This is not possible at Harbourside." & vbNewLine & "Please remove these items and try again."
                            doLoadInformation()
                            clearPay()
                            Exit Sub

                        End If

                    End If
                Next

            End If


            If THISISFORTHEKITCHENANDNOTFORTHECUSTOMER = 0 Then
                lblInformation.Text = "Please make sure that you have added at least" & vbNewLine & " 1 item to your Cart"
                doLoadInformation()
                Exit Sub
            End If


            ' Adds up every payment line of type "Loyalty"; a credit check follows only when this
            ' sum is positive.
            Dim loyaltyPay As Double = 0
            For e = 0 To eftposDTO.Count - 1
                If eftposDTO(e).paymentTypeProperty = "Loyalty" Then
                    loyaltyPay += eftposDTO(e).paymentTotalProperty
                End If
            Next

            'Do check to make sure customer has enough credit on account here.

            If customerID > 1001 And loyaltyPay > 0 Then
                Dim customerDAO As New DAO.Customer.CustomerDAOImpl
                Dim customerCredit As Double = customerDAO.getTotalCreditRemaining(customerID)

                ' Paying more than the remaining credit stops the order for one business-name
                ' marker; for all others it only shows a notice and goes on to createOrder_2.
                If loyaltyPay > customerCredit Then

                    If invoiceDTO.t_businessNameProperty.ToUpper.Contains("PELDENOR'S") Then
                        ' The credit is multiplied by -1 before it is formatted for display.
                        frmInformation.lblInformation.Text = "Not enough Loyalty Credit!" & vbNewLine & "Account: " & String.Format("{0:C}", CDbl(customerCredit * -1)) & ", choose another payment method."
                        hideThenShow(1)
                        Exit Sub
                    Else
                        lblInformation.Text = "Not enough Loyalty Credit! (Current: -" & String.Format("{0:C}", CDbl(customerCredit * -1)) & ")" & vbNewLine & "ELRODEX POS will continue anyway."
                        doLoadInformation()
                    End If

                End If

            End If


            ' Reached only after every check above has passed.
            createOrder_2()

        Catch ex As Exception
            ' Any exception shows an error, is logged with the "XXY:: " prefix, and re-enables the
            ' form, so the screen can still be used afterwards.
            frmError.lblError.Text = "A critical error has occurred while trying " & vbCrLf & "to create your order!"
            hideThenShow(0)
            Dim simplyTouchDAO As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
            simplyTouchDAO.insertError("XXY:: " & ex.Message)

            Me.Enabled = True

        End Try

    End Sub

End Class
