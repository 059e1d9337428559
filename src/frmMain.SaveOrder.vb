' Saves the current sale from the form's cart and payment lists to the database in a fixed order:
' the order header, then its item lines, then each payment, then stock updates and monitor
' entries, and finally starts the print threads. Payments, stock, monitors and printing run only
' after the header returned a nonzero ID and the item insert returned a nonzero result; a zero at
' either point shows an error through frmError and stops. The method changes form state shared
' with the rest of frmMain: orderTotal is reduced by the discount, payment amounts in eftposDTO
' may be lowered, the voucher list is replaced, and tapName and tapNumber are cleared. Several
' side steps (takeaway numbering, promotion logging, stock logging, loyalty notices) catch their
' own exceptions, so a failure there does not stop the sale.
Imports System.Threading
Imports JALRATIX.DTO.SimplyTouchTill
Imports JALRATIX.DTO.Product
Imports JALRATIX.DTO.Order
Imports JALRATIX.DTO.Customer
Imports JALRATIX.DTO.Ingredients
Imports JALRATIX.DAO.Order
Imports JALRATIX.DAO.Product
Imports JALRATIX.DAO.Customer
Imports JALRATIX.DAO.Cache
Imports JALRATIX.Common.Constants

Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Set right after the header insert, before its ID is checked, so they hold 0 and the reduced
    ''' total even when that insert fails.
    ''' </summary>
    Private lastProcessedOrderID As Integer
    Private lastProcessedOrderTotal As Double
    ''' <summary>
    ''' Shared values copied into the header on every save: the guest count, the driver and the
    ''' staff name text.
    ''' </summary>
    Public Shared numberOfPeople As Integer
    Public Shared theDriver As Integer
    Public Shared theStaffName As String
    ''' <summary>
    ''' Shared, so one status-printing thread field is seen by every frmMain instance; a new one is
    ''' started only while alreadyThreadStartedForPrinterStatus is 0.
    ''' </summary>
    Public Shared printingThread As Thread
    'class variables:
    Dim alreadyThreadStartedForPrinterStatus As Integer

    ''' <summary>
    ''' Hold the saved order's ID and the summed payment amount once all database steps have run.
    ''' </summary>
    Dim theNewOrderID As Integer
    Dim givenProperty As Double
    Dim nextAvailableID As Integer

    ''' <summary>
    ''' Takeaway name and number; written to the database only for takeaway table numbers above 100
    ''' and cleared after each such order.
    ''' </summary>
    Dim tapName As String
    Dim tapNumber As String

    ''' <summary>
    ''' Needs cartDTO, eftposDTO and the customer and address fields filled before the call; nothing
    ''' checks that the cart has lines, so the header is always created first.
    ''' </summary>
    Public Sub createOrder_2()
        '******************************************************************************************************************************************************
        ' ENTER THE ORDER HEADER 
        '******************************************************************************************************************************************************

        Dim added As Integer
        Dim theOrder As New orderDTO
        Dim ingredientList As New List(Of orderItemsDTO)

        theOrder.t_customerProperty = customerName
        theOrder.t_customerIDProperty = customerID 'CLIENT ID

        theOrder.t_dateProperty = Now 'ORDER DATE
        ' The extra discount is stored negated, e.g. 5 becomes -5, so adding it to the total below
        ' lowers it.
        theOrder.t_discountProperty = orderDiscountExtra * -1 'DISCOUNT
        theOrder.t_gstProperty = orderGST 'GST Total

        If theOrder.t_discountProperty <> 0 Then 'SUBTRACT THE DISCOUNT FROM THE TOTAL BECAUSE THE PAYMENT DOES NOT INCLUDE THE DISCOUNT
            ' Changes the form's orderTotal itself: 50.00 with a discount of -5 becomes 45.00, and
            ' every later step, including the payment cap, uses this reduced value.
            orderTotal = Math.Round(orderTotal + theOrder.t_discountProperty, 2)
        End If
        theOrder.t_orderTotalProperty = orderTotal 'ORDER TOTAL
        theOrder.t_staffProperty = theStaffID 'STAFF MEMBER
        theOrder.t_staffStringProperty = theStaffName
        theOrder.t_driverProperty = theDriver 'DRIVER


        Dim hasTotal As Double = 0

        ' Builds the already-paid label as "Type: amount" pairs joined by commas, e.g. "Cash:
        ' $20.00, Eftpos: $15.00" in the current culture's currency, and sums the amounts into
        ' hasTotal, which becomes the given amount.
        For i As Integer = 0 To eftposDTO.Count - 1
            If i = 0 Then
                lblAlreadyPaid.Text = eftposDTO(i).paymentTypeProperty & ": " & String.Format("{0:C}", eftposDTO(i).paymentTotalProperty)
            Else
                lblAlreadyPaid.Text &= ", " & eftposDTO(i).paymentTypeProperty & ": " & String.Format("{0:C}", eftposDTO(i).paymentTotalProperty)
            End If
            hasTotal += eftposDTO(i).paymentTotalProperty
        Next

        theOrder.t_givenProperty = hasTotal
        theOrder.t_changeProperty = txtChange.Text 'CHANGE
        If customerID = 1000 Or customerID = 1001 Then
            theOrder.t_soldTo1Property = customerName 'SOLD TO 1 - USE THIS BECAUSE ALOT OF PEOPLE USE THEIR NAME AS THEIR COMPANY NAME
        Else
            theOrder.t_soldTo1Property = customerActualName 'SOLD TO 1 - USE THIS BECAUSE ALOT OF PEOPLE USE THEIR NAME AS THEIR COMPANY NAME
        End If
        theOrder.t_soldTo1Property = customerName 'SOLD TO 1 - USE THIS BECAUSE ALOT OF PEOPLE USE THEIR NAME AS THEIR COMPANY NAME
        theOrder.t_soldTo2Property = postalAdd2 'SOLD TO 2
        theOrder.t_soldTo3Property = postalAdd3 'SOLD TO 3
        theOrder.t_deliveredTo1Property = deliveryAdd1 'DELIVERY TO 1
        theOrder.t_deliveredTo2Property = deliveryAdd2 'DELIVERY TO 2
        theOrder.t_deliveredTo3Property = deliveryAdd3 'DELIVERY TO 3
        theOrder.NumberOfPeopleProperty = numberOfPeople
        Dim orderDAOImpl As New orderDAOImpl
        Dim paymentDTO As New paymentDTO
        added = 1
        Dim theID As Integer = 0
        theOrder.t_orderNotesProperty = t_notes
        Try
            ' Case-insensitive match on the notes; when found, the whole note is replaced by
            ' "TAKEAWAY: " and the number left in nextAvailableID after getNextTakeawayID, so any
            ' other note text is dropped. An exception leaves the notes as typed.
            If UCase(t_notes).Contains("TAKEAWAY") Then
                getNextTakeawayID(1)

                theOrder.t_orderNotesProperty = "TAKEAWAY: " & nextAvailableID

            End If
        Catch ex As Exception

        End Try
        theOrder.t_showProperty = 1
        ' A returned ID of 0 means the header was not created; no items, payments, stock or
        ' monitor rows are written then.
        theID = orderDAOImpl.createOrder(theOrder)
        lastProcessedOrderID = theID
        lastProcessedOrderTotal = orderTotal
        If theID = 0 Then
            frmError.lblError.Text = "CRITICAL ERROR. Order was partially entered (1)"
            hideThenShow(0)
        Else
            '******************************************************************************************************************************************************
            ' ENTER THE ORDER ITEMS
            '******************************************************************************************************************************************************
            Try
                ' Table numbers above 100 are handled as takeaways here; tap details are stored
                ' only when a name was entered, and both tap fields are cleared either way.
                If TableTakeawaySelected > 100 Then 'THIS IS A TAKEAWAY. SO IF A NAME IS SELECTED and added to DB
                    If tapName <> "" Then
                        orderDAOImpl.addTapDetails(TableTakeawaySelected, tapName, tapNumber)
                    End If

                    tapName = ""
                    tapNumber = ""
                End If
            Catch ex As Exception

            End Try
            Dim productDAO As New ProductDAOImpl
            Dim cacheDAO As New cacheDAOImpl
            Dim entireOrder As New List(Of orderItemsDTO)
            ' Every cart line, banner lines included, goes to entireOrder, while only lines whose
            ' text matches none of the listed star-banner strings also go to ingredientList, which
            ' later drives the monitor entries.
            For i As Integer = 0 To cartDTO.Count - 1

                Dim theIngredient As New orderItemsDTO
                ' The banner strings must match exactly, including case and number of stars; the
                ' stock loop further down repeats the same list, so both places exclude the same
                ' lines only while they stay identical.
                If cartDTO(i).t_productProperty <> "***************" And cartDTO(i).t_productProperty <> "****** ENTREE ******" And cartDTO(i).t_productProperty <> "******* MAIN *******" And cartDTO(i).t_productProperty <> "****** DESSERTS ******" And cartDTO(i).t_productProperty <> "********* SHARE ********" And cartDTO(i).t_productProperty <> "********* TA ********" And cartDTO(i).t_productProperty <> "******* CONTINUE ******" And cartDTO(i).t_productProperty <> "******* SIDES *******" And cartDTO(i).t_productProperty <> "******* MTF *******" And cartDTO(i).t_productProperty <> "******* HOLD *******" And cartDTO(i).t_productProperty <> "******* TBC *******" And cartDTO(i).t_productProperty <> "**** TBC Coffees ***" And cartDTO(i).t_productProperty <> "**** No Entrees ****" And cartDTO(i).t_productProperty <> "**** Hold Beverages ****" And cartDTO(i).t_productProperty <> "****** Hold Kitchen ******" And cartDTO(i).t_productProperty <> "*** Ignore Beverages ***" And cartDTO(i).t_productProperty <> "**** Ignore Kitchen ****" And cartDTO(i).t_productProperty <> "****** Hurry Please ******" Then
                    theIngredient.t_orderIDProperty = theID
                    theIngredient.t_productIDProperty = cartDTO(i).t_productIDProperty
                    theIngredient.t_dscaProperty = cartDTO(i).t_productProperty
                    ' Lines tagged with the free-promotion text are saved at a zero amount.
                    If theIngredient.t_dscaProperty.Contains("(Promotion: 1 Free!)") Then
                        theIngredient.t_amtaProperty = 0
                    Else
                        ' Stores the line amount without tax: price 11.00, tax 10 and qty 2 give
                        ' 11.00 / 1.10 * 2 = 20.00.
                        theIngredient.t_amtaProperty = cartDTO(i).t_sellingPriceProperty / (1 + cartDTO(i).t_taxProperty / 100) * cartDTO(i).t_qtyProperty
                    End If

                    ' The cost comes from the product cache for that product ID, not from the cart
                    ' line.
                    theIngredient.t_coprProperty = cacheDAO.getProductCostCache(cartDTO(i).t_productIDProperty)
                    theIngredient.t_qanaProperty = cartDTO(i).t_qtyProperty
                    theIngredient.t_taxProperty = cartDTO(i).t_taxProperty
                    ingredientList.Add(theIngredient)
                End If
                ' Same amount, cost, quantity and tax rules as above, plus the P1_Property to
                ' P20_Property values copied unchanged from the cart line.
                Dim theItem As New orderItemsDTO
                theItem.t_orderIDProperty = theID
                theItem.t_productIDProperty = cartDTO(i).t_productIDProperty
                theItem.t_dscaProperty = cartDTO(i).t_productProperty
                If theItem.t_dscaProperty.Contains("(Promotion: 1 Free!)") Then
                    theItem.t_amtaProperty = 0
                Else
                    theItem.t_amtaProperty = cartDTO(i).t_sellingPriceProperty / (1 + cartDTO(i).t_taxProperty / 100) * cartDTO(i).t_qtyProperty
                End If
                theItem.t_coprProperty = cacheDAO.getProductCostCache(cartDTO(i).t_productIDProperty)
                theItem.t_qanaProperty = cartDTO(i).t_qtyProperty
                theItem.t_taxProperty = cartDTO(i).t_taxProperty
                theItem.P1_Property = cartDTO(i).P1_Property
                theItem.P2_Property = cartDTO(i).P2_Property
                theItem.P3_Property = cartDTO(i).P3_Property
                theItem.P4_Property = cartDTO(i).P4_Property
                theItem.P5_Property = cartDTO(i).P5_Property
                theItem.P6_Property = cartDTO(i).P6_Property
                theItem.P7_Property = cartDTO(i).P7_Property
                theItem.P8_Property = cartDTO(i).P8_Property
                theItem.P9_Property = cartDTO(i).P9_Property
                theItem.P10_Property = cartDTO(i).P10_Property
                theItem.P11_Property = cartDTO(i).P11_Property
                theItem.P12_Property = cartDTO(i).P12_Property
                theItem.P13_Property = cartDTO(i).P13_Property
                theItem.P14_Property = cartDTO(i).P14_Property
                theItem.P15_Property = cartDTO(i).P15_Property
                theItem.P16_Property = cartDTO(i).P16_Property
                theItem.P17_Property = cartDTO(i).P17_Property
                theItem.P18_Property = cartDTO(i).P18_Property
                theItem.P19_Property = cartDTO(i).P19_Property
                theItem.P20_Property = cartDTO(i).P20_Property

                entireOrder.Add(theItem)
                'code to add logs of free promotion items
                Try
                    ' For each free-promotion line a log row records the item text with the tag
                    ' removed, the customer and the latest promotion's ID, or 0 when that lookup
                    ' throws; any other failure skips only the log.
                    If theItem.t_dscaProperty.Contains("(Promotion: 1 Free!)") Then
                        Dim thePromoLog As New promotionLogDTO
                        thePromoLog.t_itemProperty = theItem.t_dscaProperty.Replace("(Promotion: 1 Free!)", "")
                        thePromoLog.t_customerIDProperty = customerID
                        Try
                            Dim thePromoDTO As New promotionDTO
                            thePromoDTO = productDAO.getLastPromotion()
                            thePromoLog.t_promotionIDProperty = thePromoDTO.IDProperty
                        Catch ex As Exception
                            thePromoLog.t_promotionIDProperty = 0
                        End Try

                        productDAO.addPromotionLog(thePromoLog)
                    End If
                Catch ex As Exception

                End Try
            Next
            ' Both lists go in one call; a result of 0 stops the save before any payment is
            ' recorded.
            added = orderDAOImpl.createOrderItems(ingredientList, entireOrder)
            If added = 0 Then
                frmError.lblError.Text = "CRITICAL ERROR. Order was partially entered (2)"
                hideThenShow(0)
            Else

                '******************************************************************************************************************************************************
                ' ENTER THE PAYMENT OR PAYMENTS. (IN COMBINATION OF VOUCHER PAYMENTS AND STANDARD PAYMENTS)
                '*****************************************************************************************************************************************************

                Dim amountForThisTransaction As Double = 0
                For i As Integer = 0 To eftposDTO.Count - 1

                    'THIS CODE IS HERE TO LIMIT THE MAXIMUM PAYMENT AMOUNT ON ANY SINGLE PAYMENT TYPE
                    'IF THE EFTPOS PAYMENT AMOUNT ISE $20.12, AND THE TOTAL IS $20, THEN THE EFTPOS PAYMENT MUST BE ADJUSTED TO COVER $20 ONLY

                    amountForThisTransaction += eftposDTO(i).paymentTotalProperty 'ADD UP THE TOTAL OF EACH TRANSACTION
                    ' The running sum is checked against orderTotal minus the stored discount,
                    ' which with a negative discount is the total before it was reduced: with a
                    ' 50.00 limit, payments of 30.00 and 25.00 sum to 55.00, so the second is
                    ' lowered by 5.00 to 20.00 and written back into eftposDTO.
                    If amountForThisTransaction > orderTotal - theOrder.t_discountProperty Then 'CHECK IF TRANSACTION IS MORE THAN THE ORDER TOTAL
                        eftposDTO(i).paymentTotalProperty = eftposDTO(i).paymentTotalProperty - (amountForThisTransaction - (orderTotal - theOrder.t_discountProperty)) 'SUBTRACT THE DIFFERENCE SO THAT ORDER TOTAL IS NOT EXCEEDED
                    End If
                    ' One paymentDTO object is reused for every payment, with its fields
                    ' overwritten before each addPayment call.
                    paymentDTO.t_orderIDProperty = theID
                    paymentDTO.t_datePaidProperty = Now
                        paymentDTO.t_paymentMethodProperty = eftposDTO(i).paymentTypeProperty
                        paymentDTO.paidProperty = eftposDTO(i).paymentTotalProperty


                        ' Each voucher payment takes the first unused voucher and marks it used.
                        ' The voucher list is replaced by a new empty one after the last payment.
                        If paymentDTO.t_paymentMethodProperty = "Voucher" Then 'IF THE ITEM IS VOUCHER, CHECK WHICH VOUCHER CODE IS USED AND ADD TO PAYMENT
                            ' If no unused voucher remains, an empty voucher ID is sent with the
                            ' payment.
                            Dim voucherID As String = ""
                            For x As Integer = 0 To voucherToUse.Count - 1
                                If voucherToUse(x).t_usedProperty = 0 Then
                                    voucherToUse(x).t_usedProperty = 1
                                    voucherID = voucherToUse(x).t_voucherIDProperty
                                    Exit For
                                End If

                            Next
                            added = orderDAOImpl.addPayment(paymentDTO, voucherID)
                        Else
                            added = orderDAOImpl.addPayment(paymentDTO, "")
                        End If

                        ' Loyalty payments are also recorded against the customer and order, using
                        ' the paid amount after any cap.
                        If eftposDTO(i).paymentTypeProperty = "Loyalty" Then
                            Dim customerDAO As New CustomerDAOImpl
                            customerDAO.recordTransaction(customerID, theID, paymentDTO.paidProperty)
                            ' For one business name only, a customer whose email is not blank gets
                            ' a web request carrying the escaped email and the remaining credit,
                            ' followed by a confirmation message on frmInformation.
                            If invoiceDTO.t_businessNameProperty.ToUpper().Contains("PELDENOR'S") Then
                                Dim theCustomerDetails As New List(Of customerDTO)
                                theCustomerDetails = customerDAO.getCustomer(customerID, "customer ID", 0, 0)
                                If theCustomerDetails.Count > 0 Then
                                    If theCustomerDetails(0).t_emailProperty.Trim() <> "" Then
                                        ' A failed request skips only the notice; the order goes
                                        ' on to stock, monitors and printing.
                                        Try
                                            Dim client As New System.Net.WebClient
                                            client.DownloadString("http://orderup.example/feed/confirm.php?passp=PASSP_PLACEHOLDER&passi=PASSI_PLACEHOLDER&passz=PASSZ_PLACEHOLDER&email=" & Uri.EscapeDataString(theCustomerDetails(0).t_emailProperty.Trim()) & "&total_remaining=" & customerDAO.getTotalCreditRemaining(customerID))
                                            frmInformation.lblInformation.Text = "Order Up! has also been updated!"
                                            hideThenShow(1)
                                        Catch ex As Exception

                                        End Try
                                    End If
                                End If
                            End If


                        End If

                Next
                voucherToUse = New List(Of voucherToUseDTO)
                Dim theSql As String = ""
                ' Builds one SQL string of update statements, one per stock-tracked, non-banner
                ' cart line: qty 3 for product 12 gives "update products set t_stock = t_stock-3
                ' where t_productID = 12;", while qty -2 adds 2 back to stock instead.
                For i As Integer = 0 To cartDTO.Count - 1
                    If cartDTO(i).t_ignoreStockProperty = 0 Then
                        If cartDTO(i).t_productProperty <> "***************" And cartDTO(i).t_productProperty <> "****** ENTREE ******" And cartDTO(i).t_productProperty <> "******* MAIN *******" And cartDTO(i).t_productProperty <> "****** DESSERTS ******" And cartDTO(i).t_productProperty <> "********* SHARE ********" And cartDTO(i).t_productProperty <> "********* TA ********" And cartDTO(i).t_productProperty <> "******* CONTINUE ******" And cartDTO(i).t_productProperty <> "******* SIDES *******" And cartDTO(i).t_productProperty <> "******* MTF *******" And cartDTO(i).t_productProperty <> "******* HOLD *******" And cartDTO(i).t_productProperty <> "******* TBC *******" And cartDTO(i).t_productProperty <> "**** TBC Coffees ***" And cartDTO(i).t_productProperty <> "**** No Entrees ****" And cartDTO(i).t_productProperty <> "**** Hold Beverages ****" And cartDTO(i).t_productProperty <> "****** Hold Kitchen ******" And cartDTO(i).t_productProperty <> "*** Ignore Beverages ***" And cartDTO(i).t_productProperty <> "**** Ignore Kitchen ****" And cartDTO(i).t_productProperty <> "****** Hurry Please ******" Then

                            If cartDTO(i).t_qtyProperty < 0 Then
                                theSql = theSql & "update products set t_stock = t_stock+" & cartDTO(i).t_qtyProperty * -1 & " where t_productID = " & CInt(cartDTO(i).t_productIDProperty) & ";"
                            Else
                                theSql = theSql & "update products set t_stock = t_stock-" & cartDTO(i).t_qtyProperty & " where t_productID = " & CInt(cartDTO(i).t_productIDProperty) & ";"
                            End If
                        End If
                    End If
                Next
                ' The statements and the order ID go to createIngredientLog; any exception there
                ' is caught without a message, and the save goes on to the monitors.
                Try
                    Dim ingredientLogDTO As New List(Of ingredientLogDTO)
                    ingredientLogDTO = createIngredientLog(theID, theSql)
                Catch ex As Exception

                End Try

                '******************************************************************************************************************************************************
                ' ENTER THE KITCHEN AND BEVERAGE MONITORS FOR THE INGREDIENTS OF EACH ORDER ITEM
                '******************************************************************************************************************************************************
                For i As Integer = 0 To ingredientList.Count - 1
                    ' The printer cache returns eight 0/1 flags, one per station 0 to 7; each flag
                    ' of 1 adds the item text and its quantity, rounded by CInt (2.5 becomes 2),
                    ' to that station's monitor. A list of any other length adds nothing for that
                    ' item.
                    Dim isKitchen As New List(Of Integer)
                    isKitchen = cacheDAO.getProductPrinterCache(ingredientList(i).t_productIDProperty)
                    If isKitchen.Count = 8 Then
                        If isKitchen(0) = 1 Then orderDAOImpl.addToKitchenMonitor(theID, 0, ingredientList(i).t_dscaProperty, CInt(ingredientList(i).t_qanaProperty))
                        If isKitchen(1) = 1 Then orderDAOImpl.addToKitchenMonitor(theID, 1, ingredientList(i).t_dscaProperty, CInt(ingredientList(i).t_qanaProperty))
                        If isKitchen(2) = 1 Then orderDAOImpl.addToKitchenMonitor(theID, 2, ingredientList(i).t_dscaProperty, CInt(ingredientList(i).t_qanaProperty))
                        If isKitchen(3) = 1 Then orderDAOImpl.addToKitchenMonitor(theID, 3, ingredientList(i).t_dscaProperty, CInt(ingredientList(i).t_qanaProperty))
                        If isKitchen(4) = 1 Then orderDAOImpl.addToKitchenMonitor(theID, 4, ingredientList(i).t_dscaProperty, CInt(ingredientList(i).t_qanaProperty))
                        If isKitchen(5) = 1 Then orderDAOImpl.addToKitchenMonitor(theID, 5, ingredientList(i).t_dscaProperty, CInt(ingredientList(i).t_qanaProperty))
                        If isKitchen(6) = 1 Then orderDAOImpl.addToKitchenMonitor(theID, 6, ingredientList(i).t_dscaProperty, CInt(ingredientList(i).t_qanaProperty))
                        If isKitchen(7) = 1 Then orderDAOImpl.addToKitchenMonitor(theID, 7, ingredientList(i).t_dscaProperty, CInt(ingredientList(i).t_qanaProperty))
                    End If

                Next
                ' Written before either thread is started.
                theNewOrderID = theID
                givenProperty = theOrder.t_givenProperty
                ' A new print-status thread starts on every save, while the status-printing thread
                ' starts only on the first save of this instance, guarded by
                ' alreadyThreadStartedForPrinterStatus.
                doPrintThread = New Thread(AddressOf checkPrintStatus)
                doPrintThread.Start()
                If alreadyThreadStartedForPrinterStatus = 0 Then
                    alreadyThreadStartedForPrinterStatus = 1
                    printingThread = New Thread(AddressOf checkStatus_Printing)
                    printingThread.Start()
                End If


            End If
        End If
    End Sub
End Class
