Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Applies a money discount to the selected table by spreading it across that table's orders.
    ''' Each order keeps at least 1 of its total, so no order is pushed down to zero.
    ''' </summary>
    Private Sub btnDiscountOrder_Click(sender As Object, e As EventArgs) Handles btnDiscountOrder.Click
        ' While barcodeFlag is 1, the click is handed to enterKeyPressed and no discount is taken.
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        ' Without a login, the handler stores 10 in goBackAfterLogin, opens the login, and stops
        ' without discounting in this call.
        If Common.Constants.isLoggedIn = False Then
            goBackAfterLogin = 10
            showLogin()
            Exit Sub
        End If

        ' For a business name containing this marker, isAdmin values False, 2 and 3 are all
        ' refused. This check runs before the general admin check below.
        If Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("OPERATOR25") Then
            ' The options panel is disabled while the modal message is shown, then re-enabled
            ' before leaving.
            If Common.Constants.isAdmin = False Or Common.Constants.isAdmin = 2 Or Common.Constants.isAdmin = 3 Then
                xPanel_TableOptions.Enabled = False
                frmInformation.lblInformation.Text = "Only Administrators can apply Table Discounts!"
                frmInformation.ShowDialog()
                xPanel_TableOptions.Enabled = True
                Exit Sub
            End If
        End If

        ' For a business name containing this marker the general admin check is skipped, so
        ' non-admins may also discount.
        If Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("FOYS") Then
            'supervisors allowed to discount
        Else
            If Common.Constants.isAdmin = False Then
                xPanel_TableOptions.Enabled = False
                frmInformation.lblInformation.Text = "Only Administrators can apply Table Discounts!"
                frmInformation.ShowDialog()
                xPanel_TableOptions.Enabled = True
                Exit Sub
            End If
        End If

        'get total of fee expected
        Dim orderDAO As New DAO.Order.orderDAOImpl()

        Dim allpaymentRestaurant As New List(Of DTO.Order.paymentRestaurantDTO)
        ' Fetches each order row of this table with its ID and total; the loop below spreads the
        ' discount across these rows in list order.
        allpaymentRestaurant = orderDAO.getRestaurantTotalOrder("TABLE: " & getTableName(TableTakeawaySelected), False)
        Dim orignalTableTotal As Double
        ' The table total is the upper bound: a discount equal to or above it is refused further
        ' down.
        orignalTableTotal = getTableTotal(TableTakeawaySelected, "")
        ' The discount dialog receives the table's first order ID and the table total before it is
        ' shown.
        frmDiscountTable.t_orderID = orderDAO.getFirstOrderID("TABLE: " & getTableName(TableTakeawaySelected))
        frmDiscountTable.orderTotal = orignalTableTotal

        xPanel_TableOptions.Enabled = False
        frmDiscountTable.ShowDialog()
        xPanel_TableOptions.Enabled = True

        Dim discountScenario As Double = 0

        ' Zero or negative entries leave discountScenario at 0, and then nothing is applied.
        If frmDiscountTable.amountEntered > 0 Then
            discountScenario = frmDiscountTable.amountEntered

            ' When the dialog's minus/plus toggle is 1, the amount is negated, so a negative
            ' discount is passed to addDiscountToOrder.
            If frmDiscountTable.btnMinusPlus = 1 Then
                discountScenario = discountScenario * -1
            End If
        End If

        If discountScenario <> 0 Then
            ' A discount of 50 on a table totalling 50 is refused, because it would bring the
            ' table to zero or below.
            If discountScenario >= orignalTableTotal Then
                frmInformation.lblInformation.Text = "Please enter a number less than: " & orignalTableTotal
                hideThenShow(1)
                Exit Sub
            End If

            If allpaymentRestaurant.Count >= 1 Then
                For x As Integer = 0 To allpaymentRestaurant.Count - 1
                    ' Each order can absorb at most its total minus 1. Example: orders of 10 and
                    ' 20 with a discount of 15. The first order takes 9, leaving 6. The second has
                    ' 19 > 6, so it takes 6 and the loop ends.
                    If allpaymentRestaurant(x).orderTotalProperty - 1 > discountScenario Then 'dont push the order total down to zero
                        orderDAO.addDiscountToOrder(allpaymentRestaurant(x).OrderIDProperty, discountScenario)
                        Exit For
                    Else
                        ' The whole absorbable amount goes onto this order, and the remainder
                        ' carries to the next order in the list.
                        orderDAO.addDiscountToOrder(allpaymentRestaurant(x).OrderIDProperty, allpaymentRestaurant(x).orderTotalProperty - 1)
                        discountScenario = discountScenario - (allpaymentRestaurant(x).orderTotalProperty - 1)

                    End If
                Next
            End If

            ' Refreshes only when a discount was attempted; a zero amount leaves the screen
            ' untouched.
            populateTableOptions() 'refresh the table options
        End If

    End Sub

    ''' <summary>
    ''' Double-clicking a cart line changes its quantity. The line's totals are rescaled by a
    ''' per-unit value, the order is updated, and a change notice goes to the kitchen display and
    ''' the line's printer.
    ''' </summary>
    Private Sub dgTableCart_DoubleClick(sender As Object, e As EventArgs) Handles dgTableCart.DoubleClick
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        ' Stores 13 in goBackAfterLogin before the login screen, and the quantity change is not
        ' carried out in this call.
        If Common.Constants.isLoggedIn = False Then
            goBackAfterLogin = 13
            showLogin()
            Exit Sub
        End If

        ' A line whose quantity cell is 0 cannot be edited. This also keeps the per-unit divisions
        ' below from dividing by zero.
        If dgTableCart.SelectedRows.Item(0).Cells(1).Value = 0 Then
            Exit Sub
        End If

        ' For a business name containing this marker, only isAdmin values other than False, 2 and
        ' 3 may change quantities, and no password is offered.
        If Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("BAHBQ") Then

            If Common.Constants.isAdmin = False Or Common.Constants.isAdmin = 2 Or Common.Constants.isAdmin = 3 Then
                frmInformation.lblInformation.Text = "Only managers can adjust quantity!"
                hideThenShow(1)
                Exit Sub
            End If
        Else
            ' Non-admins elsewhere must give the report password in frmAdminPass. A wrong entry
            ' ends the handler. Any exception in this check is swallowed, and the edit then goes
            ' ahead.
            If Common.Constants.isAdmin <> 1 Then
                '54321 is the report password the install sets (frmInstall); while it is kept no password is asked, as in frmReports and frmSearch
                Try
                    If Common.Constants.reportPassword = "54321" Then
                    Else
                        Dim enteredPassword As String = ""
                        frmAdminPass.ShowDialog()
                        enteredPassword = frmAdminPass.thePass
                        If enteredPassword <> Common.Constants.reportPassword Then
                            Exit Sub
                        End If
                    End If
                Catch ex As Exception

                End Try
            End If

        End If

        Try

            ' modifyQuantity is cleared before the modify dialog opens. A negative value left by
            ' the dialog skips the whole update.
            modifyQuantity = 0
            frmModifyLine.currentQty = dgTableCart.SelectedRows.Item(0).Cells(1).Value

            xPanel_TableOptions.Enabled = False
            frmModifyLine.ShowDialog()
            xPanel_TableOptions.Enabled = True

            If modifyQuantity >= 0 Then
                'compare modified quantity with original quantity
                Dim originalQuantity As Integer = 0
                Dim newQty As Integer = 0
                originalQuantity = dgTableCart.SelectedRows.Item(0).Cells(1).Value
                newQty = modifyQuantity

                ' The original price passed to the DAO is the line's old cell 5 total, read before
                ' any rescaling.
                Dim originalPrice As Double = dgTableCart.SelectedRows.Item(0).Cells(5).Value

                'dont update if nothing changed
                If originalQuantity = newQty Then
                    Exit Sub
                End If

                ' Setting the only remaining line to zero is refused, because that would empty the
                ' order.
                If newQty = 0 Then
                    If dgTableCart.RowCount = 1 Then
                        MsgBox("You can't delete this line, try deleting the order instead!")
                        Exit Sub
                    End If
                End If

                Dim origTotalPnt1 As Double = dgTableCart.SelectedRows.Item(0).Cells(5).Value
                Dim origTotalPnt2 As Double = dgTableCart.SelectedRows.Item(0).Cells(6).Value
                Dim origTotalPnt3 As Double = dgTableCart.SelectedRows.Item(0).Cells(7).Value

                Dim orderDiscount As Double = 0
                Dim QTY_PNT1 As Double
                Dim QTY_PNT2 As Double
                Dim QTY_PNT3 As Double

                ' Each of the three totals is rescaled through a per-unit value. Example: quantity
                ' 3 with cell 5 at 12 gives 4 per unit. A new quantity of 1 makes the new total 4.
                QTY_PNT1 = origTotalPnt1 / originalQuantity
                QTY_PNT2 = origTotalPnt2 / originalQuantity
                QTY_PNT3 = origTotalPnt3 / originalQuantity

                origTotalPnt1 = QTY_PNT1 * newQty
                origTotalPnt2 = QTY_PNT2 * newQty
                origTotalPnt3 = QTY_PNT3 * newQty

                ' orderDiscount carries the rescaled cell 5 total (4 in the example) to
                ' updateItemFromOrder, not a difference.
                orderDiscount = origTotalPnt1

                'remove the difference
                origTotalPnt1 = dgTableCart.SelectedRows.Item(0).Cells(5).Value - origTotalPnt1
                origTotalPnt2 = dgTableCart.SelectedRows.Item(0).Cells(6).Value - origTotalPnt2
                origTotalPnt3 = dgTableCart.SelectedRows.Item(0).Cells(7).Value - origTotalPnt3

                'update the lines
                Dim updatedProduct As Integer = 0
                Dim orderDAO As New DAO.Order.orderDAOImpl()

                ' Cells 3 and 4 identify the line to the DAO. The returned count decides whether
                ' notices are sent or an error is shown.
                updatedProduct = orderDAO.updateItemFromOrder(dgTableCart.SelectedRows.Item(0).Cells(3).Value, dgTableCart.SelectedRows.Item(0).Cells(4).Value, _
                                                            origTotalPnt1, origTotalPnt2, origTotalPnt3, newQty, originalPrice, orderDiscount)

                If updatedProduct > 0 Then
                    Try
                        Dim isSaMoved As Integer = 0
                        Dim Printer As Integer = 0

                        ' The first flag cell from 8 to 15 that equals 1 picks printer 1 to 8. If
                        ' none is set, Printer stays 0.
                        If dgTableCart.SelectedRows.Item(0).Cells(8).Value = 1 Then
                            Printer = 1
                        ElseIf dgTableCart.SelectedRows.Item(0).Cells(9).Value = 1 Then
                            Printer = 2
                        ElseIf dgTableCart.SelectedRows.Item(0).Cells(10).Value = 1 Then
                            Printer = 3
                        ElseIf dgTableCart.SelectedRows.Item(0).Cells(11).Value = 1 Then
                            Printer = 4
                        ElseIf dgTableCart.SelectedRows.Item(0).Cells(12).Value = 1 Then
                            Printer = 5
                        ElseIf dgTableCart.SelectedRows.Item(0).Cells(13).Value = 1 Then
                            Printer = 6
                        ElseIf dgTableCart.SelectedRows.Item(0).Cells(14).Value = 1 Then
                            Printer = 7
                        ElseIf dgTableCart.SelectedRows.Item(0).Cells(15).Value = 1 Then
                            Printer = 8

                        End If

                        Try
                            ' For a business name containing this marker, isSaMoved becomes 1. The
                            ' cancellation notice, the kitchen-display update and all printing are
                            ' then skipped.
                            If Common.Constants.invoiceDTO.t_businessNameProperty.ToString.ToUpper.Contains("BAHBQ") Then
                                isSaMoved = 1
                            End If
                        Catch ex As Exception

                        End Try

                        If isSaMoved = 0 Then
                            Dim allprints As New List(Of DTO.Printing.printOrderSmallDTO)
                            ' The notice is built for printer index Printer − 1 with the old and
                            ' new quantities, then stored in printReceipt_DTO for the
                            ' printReceipt_Kitchen calls below.
                            allprints = Common.mainFunctions.printCancelationItemNotice(dgTableCart.SelectedRows.Item(0).Cells(3).Value, Printer - 1, _
                                                                                        dgTableCart.SelectedRows.Item(0).Cells(4).Value, originalQuantity, newQty)
                            Common.doPrint.printReceipt_DTO = allprints

                            Try
                                Dim kitchenDisplayDAO As New DAO.KitchenDisplay.kitchenDisplayDAOImpl()
                                ' VB does not treat "\r\n" as an escape, so these markers stay
                                ' literal backslash text. The description's literal markers and
                                ' real line breaks are flattened to spaces so the note keeps one
                                ' format. Display failures are ignored.
                                kitchenDisplayDAO.updateKitchenDisplay(dgTableCart.SelectedRows.Item(0).Cells(3).Value, "\r\n ** UPDATE BY " & UCase(theStaffName) & " **" & " \r\n" & _
                                                            (dgTableCart.SelectedRows.Item(0).Cells(4).Value.Replace("\r\n", " ")).Replace(vbNewLine, " ") & ".\r\nFrom " & _
                                                            originalQuantity & " to " & newQty & ".\r\n** END OF UPDATE @ " & Now.ToString("t") & " **\r\n")
                            Catch ex As Exception

                            End Try

                            Try
                                ' For a business name containing this marker, kitchen printers 2
                                ' and 4 always receive the notice, in addition to the line's own
                                ' printer.
                                If Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("VOLCANO") Then
                                    Common.doPrint.printReceipt_Kitchen(2)
                                    Common.doPrint.printReceipt_Kitchen(4)
                                End If
                            Catch ex As Exception

                            End Try

                            Try
                                ' Printer n maps to printReceipt_Kitchen(n − 1). When Printer is
                                ' 0, none of these branches prints.
                                If Printer = 1 Then
                                    Common.doPrint.printReceipt_Kitchen(0)

                                    Try
                                        ' For this business marker, a printer-1 line is also
                                        ' printed on kitchen printer index 1.
                                        If Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("TROVATA") Then
                                            Common.doPrint.printReceipt_Kitchen(1)
                                        End If
                                    Catch ex As Exception

                                    End Try

                                ElseIf Printer = 2 Then
                                    Common.doPrint.printReceipt_Kitchen(1)

                                ElseIf Printer = 3 Then
                                    Common.doPrint.printReceipt_Kitchen(2)

                                ElseIf Printer = 4 Then
                                    Common.doPrint.printReceipt_Kitchen(3)

                                ElseIf Printer = 5 Then
                                    Common.doPrint.printReceipt_Kitchen(4)

                                ElseIf Printer = 6 Then
                                    Common.doPrint.printReceipt_Kitchen(5)

                                ElseIf Printer = 7 Then
                                    Common.doPrint.printReceipt_Kitchen(6)

                                ElseIf Printer = 8 Then
                                    Common.doPrint.printReceipt_Kitchen(7)


                                End If
                            Catch ex As Exception
                                ' Rethrowing here hands any print failure to the outer catch,
                                ' which shows the print error and still refreshes the table.
                                Throw
                            End Try
                        End If
                    Catch ex As Exception
                        frmError.lblError.Text = "An error occurred while trying to print to printer(s).."
                        hideThenShow(0)
                    End Try

                    'show the new modified table
                    populateTableOptions()

                Else
                    ' A zero update count means the DAO changed no rows. The error is shown and
                    ' the table is reloaded from storage.
                    frmError.lblError.Text = "UG - Item wasnt updated!!"
                    hideThenShow(0)
                    populateTableOptions() 'refresh the table options

                End If

                ' Reloads the table view whenever at least one row was updated.
                If updatedProduct > 0 Then
                    populateTableOptions()
                End If

            End If
        Catch ex As Exception
            ' Any other failure, such as an empty selection or a non-numeric cell, lands here, and
            ' the view is rebuilt from stored data.
            frmError.lblError.Text = "An error occurred while modifying the line quantity."
            hideThenShow(0)
            populateTableOptions()
        End Try


    End Sub

    ''' <summary>
    ''' Records how many people sit at the table. The count comes from frmNumberOfPeople through the
    ''' numberOfPeople field.
    ''' </summary>
    Private Sub btnCovers_Click(sender As Object, e As EventArgs) Handles btnCovers.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        If Common.Constants.isLoggedIn = False Then
            goBackAfterLogin = 11
            showLogin()
            Exit Sub
        End If

        xPanel_TableOptions.Enabled = False
        frmNumberOfPeople.ShowDialog()
        xPanel_TableOptions.Enabled = True

        ' Zero or fewer people changes nothing, and the button keeps its previous text.
        If numberOfPeople > 0 Then
            Dim orderDAO As New DAO.Order.orderDAOImpl()
            ' Covers are stored against the table by the text in lblTableNumber, so that label
            ' must hold the table's key.
            orderDAO.updateCoversByTable(lblTableNumber.Text, numberOfPeople)

            'display in the button
            btnCovers.Text = "Covers: " & numberOfPeople

        End If
    End Sub
#Region "POPUP"
    ''' <summary>
    ''' Opens the options popup. Loading happens first, so the first category's buttons are ready
    ''' before the main panel is disabled and the popup is moved on screen.
    ''' </summary>
    Public Sub showPopup()
        loadPopup()
        isPopupVisible = 1
        xPanel_Main.Enabled = False
        xPanel_popup.Location = New Point(147, 68)
    End Sub

    ''' <summary>
    ''' Loads the option categories for popupID, shows the product and base price, and then starts
    ''' the step engine. popupID, t_productDescription and t_originalPrice must be set before the
    ''' call.
    ''' </summary>
    Public Sub loadPopup()
        Dim cacheDAO As New DAO.Cache.cacheDAOImpl()

        allpopups = cacheDAO.getpopupCategoriesCache(popupID)

        lblProduct.Text = t_productDescription
        ' doEngine later reads this currency text back with CDbl to work out the running total.
        lblOriginal.Text = String.Format("{0:C}", t_originalPrice)

        doEngine()
    End Sub

    ''' <summary>
    ''' Closes the popup and resets all popup state, so the next product starts with no categories,
    ''' no clicks and an empty cart DTO. Parking the panel at 5000,5000 hides it off screen.
    ''' </summary>
    Public Sub hidePopup()
        Dim isExit As New DTO.Popups.popupDTO

        isExit.t_extraProperty = 0
        isExit.t_nameProperty = ""
        allClicks.Add(isExit)

        t_productDescription = ""
        t_originalPrice = 0
        popupID = 0

        t_productID = 0
        allpopups = New List(Of DTO.Popups.popupDTO)
        allClicks = New List(Of DTO.Popups.popupDTO)
        x_returnedCartDTO = New DTO.Product.cartDTO
        xPanel_Main.Enabled = True
        xPanel_popup.Location = New Point(5000, 5000)

        isPopupVisible = False

    End Sub

    ''' <summary>
    ''' Restarts the current product's options from scratch. The product fields are restored from
    ''' the initial_ copies, and showPopup then reloads the categories.
    ''' </summary>
    Public Sub doRestartPopup()
        allpopups = New List(Of DTO.Popups.popupDTO)
        allClicks = New List(Of DTO.Popups.popupDTO)
        x_returnedCartDTO = New DTO.Product.cartDTO
        t_productDescription = initial_t_productDescription
        t_originalPrice = initial_t_originalPrice
        popupID = initial_popupID
        t_productID = initial_t_productID

        showPopup()
    End Sub

    ''' <summary>
    ''' Drives the option steps. allClicks holds one entry per answered category, so its count is
    ''' the index of the next category. When every category is answered, doEnd runs.
    ''' </summary>
    Public Sub doEngine()
        Dim extraCharges As Double

        Dim totalClicks As Integer = 0
        'have I arrived here b4?
        If allClicks.Count = allpopups.Count Then
            doEnd()
        Else
            Dim outPut As String = ""

            Dim count As Integer = 0
            For points As Integer = count To allClicks.Count - 1

                ' Entries with an empty name only mark a category as answered and add nothing to
                ' the text or charges.
                If allClicks(points).t_nameProperty.Trim <> "" Then
                    ' On holidays each extra is counted at 110% in the total. Example: an extra of
                    ' 2 adds 2.2, but its line still shows the unscaled 2.
                    If Common.Constants.isHoliday = 1 Then
                        extraCharges = extraCharges + (allClicks(points).t_extraProperty * 1.1)
                    Else
                        extraCharges = extraCharges + allClicks(points).t_extraProperty
                    End If

                    If allClicks(points).t_extraProperty > 0 Then
                        outPut = outPut & " -" & allClicks(points).t_nameProperty & " (" & String.Format("{0:C}", allClicks(points).t_extraProperty) & ")" & vbNewLine
                    ElseIf allClicks(points).t_extraProperty < 0 Then
                        ' Negative extras are shown as a minus sign with the positive amount in
                        ' currency format.
                        outPut = outPut & " -" & allClicks(points).t_nameProperty & " (-" & String.Format("{0:C}", allClicks(points).t_extraProperty * -1) & ")" & vbNewLine
                    Else
                        outPut = outPut & " -" & allClicks(points).t_nameProperty & vbNewLine
                    End If

                End If
            Next

            lblExtras.Text = outPut
            lblExtraCharges.Text = String.Format("{0:C}", extraCharges)
            ' The inner total is the base price parsed back from lblOriginal's currency text plus
            ' the summed extras.
            lblInnerTotal.Text = String.Format("{0:C}", CDbl(lblOriginal.Text) + extraCharges)

            ' Index allClicks.Count is the first unanswered category. Its name is shown as the
            ' prompt, and its ID is used to load its buttons.
            lblSelect.Text = allpopups(allClicks.Count).t_nameProperty

            doNext(allpopups(allClicks.Count).IDProperty)
        End If

    End Sub

    ''' <summary>
    ''' Fills the popup's fixed option buttons with the subcategories of one category. When there
    ''' are none, the category is recorded as answered and the engine moves on.
    ''' </summary>
    Public Sub doNext(ByVal t_popupCategory As String)
        Dim count As Integer = 0

        Dim cacheDAO As New DAO.Cache.cacheDAOImpl()
        Dim allps As New List(Of DTO.Popups.popupDTO)
        allps = cacheDAO.getpopupSubCategoriesCache(CInt(t_popupCategory))

        If allps.Count > 0 Then
            ' Item x goes to button x_btn_pro_(x+1). Only 35 such buttons exist.
            For x As Integer = count To allps.Count - 1

                Dim btn As New Button
                If x = 0 Then
                    btn = x_btn_pro_1
                ElseIf x = 1 Then
                    btn = x_btn_pro_2
                ElseIf x = 2 Then
                    btn = x_btn_pro_3
                ElseIf x = 3 Then
                    btn = x_btn_pro_4
                ElseIf x = 4 Then
                    btn = x_btn_pro_5

                ElseIf x = 5 Then
                    btn = x_btn_pro_6
                ElseIf x = 6 Then
                    btn = x_btn_pro_7
                ElseIf x = 7 Then
                    btn = x_btn_pro_8
                ElseIf x = 8 Then
                    btn = x_btn_pro_9
                ElseIf x = 9 Then
                    btn = x_btn_pro_10

                ElseIf x = 10 Then
                    btn = x_btn_pro_11
                ElseIf x = 11 Then
                    btn = x_btn_pro_12
                ElseIf x = 12 Then
                    btn = x_btn_pro_13
                ElseIf x = 13 Then
                    btn = x_btn_pro_14
                ElseIf x = 14 Then
                    btn = x_btn_pro_15

                ElseIf x = 15 Then
                    btn = x_btn_pro_16
                ElseIf x = 16 Then
                    btn = x_btn_pro_17
                ElseIf x = 17 Then
                    btn = x_btn_pro_18
                ElseIf x = 18 Then
                    btn = x_btn_pro_19
                ElseIf x = 19 Then
                    btn = x_btn_pro_20

                ElseIf x = 20 Then
                    btn = x_btn_pro_21
                ElseIf x = 21 Then
                    btn = x_btn_pro_22
                ElseIf x = 22 Then
                    btn = x_btn_pro_23
                ElseIf x = 23 Then
                    btn = x_btn_pro_24
                ElseIf x = 24 Then
                    btn = x_btn_pro_25

                ElseIf x = 25 Then
                    btn = x_btn_pro_26
                ElseIf x = 26 Then
                    btn = x_btn_pro_27
                ElseIf x = 27 Then
                    btn = x_btn_pro_28
                ElseIf x = 28 Then
                    btn = x_btn_pro_29
                ElseIf x = 29 Then
                    btn = x_btn_pro_30

                ElseIf x = 30 Then
                    btn = x_btn_pro_31
                ElseIf x = 31 Then
                    btn = x_btn_pro_32
                ElseIf x = 32 Then
                    btn = x_btn_pro_33
                ElseIf x = 33 Then
                    btn = x_btn_pro_34
                ElseIf x = 34 Then
                    btn = x_btn_pro_35

                End If

                If btn.Visible = False Then btn.Visible = True
                btn.Text = allps(x).t_nameProperty
                If allps(x).t_extraProperty > 0 Then
                    btn.Text = allps(x).t_nameProperty
                Else
                    btn.Text = allps(x).t_nameProperty
                End If

                If Common.Constants.isHoliday = 1 Then
                    ' The button's Name holds the item's extra charge as text, already raised by
                    ' 10% on holidays, not an identifier.
                    btn.Name = allps(x).t_extraProperty * 1.1
                Else
                    btn.Name = allps(x).t_extraProperty
                End If

                ' Colour codes 1 to 5 map to fixed colours, and any other value gives grey. Each
                ' colour is only assigned when it differs from the current one.
                If allps(x).t_colorProperty = 1 Then
                    If btn.BackColor <> Color.FromArgb(243, 73, 74) Then
                        btn.BackColor = Color.FromArgb(243, 73, 74)
                    End If

                ElseIf allps(x).t_colorProperty = 2 Then
                    If btn.BackColor <> Color.FromArgb(0, 173, 238) Then
                        btn.BackColor = Color.FromArgb(0, 173, 238)
                    End If

                ElseIf allps(x).t_colorProperty = 3 Then
                    If btn.BackColor <> Color.FromArgb(132, 196, 71) Then
                        btn.BackColor = Color.FromArgb(132, 196, 71)
                    End If

                ElseIf allps(x).t_colorProperty = 4 Then
                    If btn.BackColor <> Color.FromArgb(238, 178, 64) Then
                        btn.BackColor = Color.FromArgb(238, 178, 64)
                    End If

                ElseIf allps(x).t_colorProperty = 5 Then
                    If btn.BackColor <> Color.Olive Then
                        btn.BackColor = Color.Olive
                    End If
                Else
                    If btn.BackColor <> Color.Gray Then
                        btn.BackColor = Color.Gray
                    End If
                End If

            Next
            ' Passes the number of buttons just filled to resetButtons.
            resetButtons(allps.Count)
        Else
            ' A category with no subcategories gets an empty click entry, so it counts as answered
            ' without adding text or charge. doEngine then moves to the next category, or to doEnd
            ' if this was the last.
            Dim isExit As New DTO.Popups.popupDTO

            isExit.t_extraProperty = 0
            isExit.t_nameProperty = ""
            allClicks.Add(isExit)
            'this is the end
            doEngine()
        End If


    End Sub
#End Region


End Class
