Imports JALRATIX.DTO.Invoice
Imports JALRATIX.DAO.Invoice
Imports JALRATIX.DTO.Customer
Imports JALRATIX.DAO.Customer
Imports JALRATIX.DTO.Staff
Imports JALRATIX.DAO.Staff
Imports JALRATIX.DTO.Product
Imports JALRATIX.DAO.Product
Imports JALRATIX.Common
Imports JALRATIX.Common.Constants
Imports JALRATIX.Common.Utils
Imports System.ServiceModel
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Signed discount amount currently shown. Typed entries and percentage presets store it here,
    ''' and the OK handler reads it. Its sign follows the minus/plus toggle when the amount is
    ''' recalculated.
    ''' </summary>
    Private theAmount_Discount As Double
    ''' <summary>
    ''' Counts how many times the dot key was pressed during this entry. Only the first press adds a
    ''' decimal point, so the typed text holds at most one dot.
    ''' </summary>
    Private DotEntered_Discount As Integer
    ''' <summary>
    ''' Keypad text typed so far. Each digit press appends to it, and the whole string is then
    ''' converted again into the amount.
    ''' </summary>
    Private theLabel_Discount As String
    ''' <summary>
    ''' Base used by the percentage presets: the summed total of cart lines whose products are not
    ''' already discounted. It is not the full order total.
    ''' </summary>
    Private orderTotal_Discount As Double

    ''' <summary>
    ''' Selects the search mode that loadSearch uses to choose column headers. The values 1, 3, 4
    ''' and 5 have their own layouts, and any other value falls back to a generic layout.
    ''' </summary>
    Public isOrder As Integer

#Region "DISCOUNT"

    ''' <summary>
    ''' Shows the discount panel with a fresh entry. The preset base is recomputed, the typed state
    ''' is cleared, minus is preselected, and the main panel is locked until the discount panel is
    ''' hidden.
    ''' </summary>
    Public Sub doLoadDiscount()
        orderTotal_Discount = orderTotal
        ' Overwrites the value just copied from orderTotal, so the presets only work on
        ' undiscounted lines. For example, cart lines of 10 (undiscounted) and 30 (discounted
        ' product) give a base of 10, and the 10% preset then yields 1.
        orderTotal_Discount = getOrderTotalWithoutDiscount_Discount()
        DotEntered_Discount = 0
        theLabel_Discount = ""
        theAmount_Discount = 0
        ' With the amount at zero, this just shows a zero currency value in the label.
        makeDouble_Discount()
        btnOK_Discount.Select()
        ' Minus is the default mode, marked by the red background. makeDouble_Discount reads these
        ' colours to decide the sign, so the colours act as the mode state.
        btnMinus_Discount.BackColor = Color.FromArgb(243, 73, 74)
        btnPlus_Discount.BackColor = Color.DimGray

        ' Only when the business name contains this text are the keypad and preset buttons set
        ' here. Enabling them all and then disabling them again for non-admins leaves them usable
        ' only by admins. For any other business, their enabled state is left as it already was.
        If (invoiceDTO.t_businessNameProperty.ToUpper.Contains("RALMENEX")) Then
            btn_Dot_Discount.Enabled = True
            btn_0_Discount.Enabled = True
            btn_1_Discount.Enabled = True
            btn_2_Discount.Enabled = True
            btn_3_Discount.Enabled = True
            btn_4_Discount.Enabled = True
            btn_5_Discount.Enabled = True
            btn_6_Discount.Enabled = True
            btn_7_Discount.Enabled = True
            btn_8_Discount.Enabled = True
            btn_9_Discount.Enabled = True
            btn10_Discount.Enabled = True
            btn35_Discount.Enabled = True
            btn1_Discount.Enabled = True
            btn25_Discount.Enabled = True
            btn15_Discount.Enabled = True
            btn20_Discount.Enabled = True
            btn30_Discount.Enabled = True
            btn40_Discount.Enabled = True
            btn50_Discount.Enabled = True

            If (isAdmin = 0) Then
                btn_Dot_Discount.Enabled = False
                btn_0_Discount.Enabled = False
                btn_1_Discount.Enabled = False
                btn_2_Discount.Enabled = False
                btn_3_Discount.Enabled = False
                btn_4_Discount.Enabled = False
                btn_5_Discount.Enabled = False
                btn_6_Discount.Enabled = False
                btn_7_Discount.Enabled = False
                btn_8_Discount.Enabled = False
                btn_9_Discount.Enabled = False
                btn10_Discount.Enabled = False
                btn35_Discount.Enabled = False
                btn1_Discount.Enabled = False
                btn25_Discount.Enabled = False
                btn15_Discount.Enabled = False
                btn20_Discount.Enabled = False
                btn30_Discount.Enabled = False
                btn40_Discount.Enabled = False
                btn50_Discount.Enabled = False
            End If
        End If


        ' Disables the main panel while the discount overlay is up, so it cannot take input.
        ' doHideDiscount turns it back on.
        xPanel_Main.Enabled = False
        ' Panels are shown and hidden by moving them on or off screen rather than through Visible.
        xPanel_Discount.Location = New Point(147, 68)

    End Sub

    Public Sub doHideDiscount()
        ' Moves the panel far off screen to hide it, then releases the main panel.
        xPanel_Discount.Location = New Point(5000, 5000)
        xPanel_Main.Enabled = True
    End Sub

    ''' <summary>
    ''' Every handler here first checks barcodeFlag. When it is 1, the click is treated as an Enter
    ''' press for barcode input and the handler does nothing else.
    ''' </summary>
    Private Sub btn_1_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btn_1_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If

        ' Appends the digit and converts the whole string again. For example, typing 1, 2, 5 gives
        ' the text "125" and the amount 125.
        theLabel_Discount += "1"
        ' Implicit conversion from String to Double. makeDouble_Discount then applies the sign, so
        ' the value is rebuilt from the unsigned text on every key press.
        theAmount_Discount = theLabel_Discount
        makeDouble_Discount()
    End Sub

    Private Sub btn_2_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btn_2_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If

        theLabel_Discount += "2"
        theAmount_Discount = theLabel_Discount
        makeDouble_Discount()
    End Sub

    Private Sub btn_3_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btn_3_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If

        theLabel_Discount += "3"
        theAmount_Discount = theLabel_Discount
        makeDouble_Discount()
    End Sub

    Private Sub btn_4_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btn_4_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If

        theLabel_Discount += "4"
        theAmount_Discount = theLabel_Discount
        makeDouble_Discount()
    End Sub

    Private Sub btn_5_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btn_5_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If

        theLabel_Discount += "5"
        theAmount_Discount = theLabel_Discount
        makeDouble_Discount()
    End Sub

    Private Sub btn_6_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btn_6_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If

        theLabel_Discount += "6"
        theAmount_Discount = theLabel_Discount
        makeDouble_Discount()
    End Sub

    Private Sub btn_7_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btn_7_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If

        theLabel_Discount += "7"
        theAmount_Discount = theLabel_Discount
        makeDouble_Discount()
    End Sub

    Private Sub btn_8_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btn_8_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If

        theLabel_Discount += "8"
        theAmount_Discount = theLabel_Discount
        makeDouble_Discount()
    End Sub

    Private Sub btn_9_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btn_9_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If

        theLabel_Discount += "9"
        theAmount_Discount = theLabel_Discount
        makeDouble_Discount()
    End Sub

    Private Sub btn_0_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btn_0_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If

        theLabel_Discount += "0"
        theAmount_Discount = theLabel_Discount
        makeDouble_Discount()
    End Sub

    ''' <summary>
    ''' The dot is only accepted once per entry. Further presses increase the counter but add
    ''' nothing.
    ''' </summary>
    Private Sub btn_Dot_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btn_Dot_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If

        DotEntered_Discount += 1
        If DotEntered_Discount = 1 Then
            theLabel_Discount += "."
            ' A lone "." cannot be converted, so conversion is skipped until a digit exists. Any
            ' conversion error is swallowed and the previous amount is kept.
            If Not (theLabel_Discount = ".") Then
                Try
                    theAmount_Discount = theLabel_Discount
                    makeDouble_Discount()
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each preset replaces any typed amount with that percentage of the base. For example, a base
    ''' of 40 gives 40 × 1.01 − 40 ≈ 0.40. Presets do nothing when the base is zero or less, such as
    ''' an empty cart or a cart of only discounted products.
    ''' </summary>
    Private Sub btn1_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btn1_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        If orderTotal_Discount > 0 Then
            ' The percentage is taken as base × (1 + rate) − base, so floating-point residue can
            ' remain. The OK handler rounds the amount before applying it.
            theAmount_Discount = orderTotal_Discount * 1.01 - orderTotal_Discount
            makeDouble_Discount()
        End If
    End Sub

    Private Sub btn5_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btn5_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        If orderTotal_Discount > 0 Then
            theAmount_Discount = orderTotal_Discount * 1.05 - orderTotal_Discount
            makeDouble_Discount()
        End If
    End Sub

    Private Sub btn3_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btn3_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        If orderTotal_Discount > 0 Then
            theAmount_Discount = orderTotal_Discount * 1.03 - orderTotal_Discount
            makeDouble_Discount()
        End If
    End Sub

    ''' <summary>
    ''' Preset for 10% of the base. For example, a base of 40 gives about 4. The division and
    ''' multiplication by 10 leave the value unchanged.
    ''' </summary>
    Private Sub btn10_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btn10_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        If orderTotal_Discount > 0 Then
            theAmount_Discount = orderTotal_Discount * 1.1 - orderTotal_Discount
            theAmount_Discount = theAmount_Discount / 10
            theAmount_Discount = theAmount_Discount * 10
            makeDouble_Discount()
        End If
    End Sub

    ''' <summary>
    ''' Preset for 15% of the base. For example, a base of 40 gives about 6.
    ''' </summary>
    Private Sub btn15_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btn15_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        If orderTotal_Discount > 0 Then
            theAmount_Discount = orderTotal_Discount * 1.15 - orderTotal_Discount
            makeDouble_Discount()
        End If
    End Sub

    ''' <summary>
    ''' Preset for 20% of the base. For example, a base of 40 gives about 8.
    ''' </summary>
    Private Sub btn20_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btn20_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        If orderTotal_Discount > 0 Then
            theAmount_Discount = orderTotal_Discount * 1.2 - orderTotal_Discount
            makeDouble_Discount()
        End If
    End Sub

    ''' <summary>
    ''' Preset for 25% of the base. For example, a base of 40 gives about 10.
    ''' </summary>
    Private Sub btn25_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btn25_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        If orderTotal_Discount > 0 Then
            theAmount_Discount = orderTotal_Discount * 1.25 - orderTotal_Discount
            makeDouble_Discount()
        End If
    End Sub

    ''' <summary>
    ''' Preset for 30% of the base. For example, a base of 40 gives about 12.
    ''' </summary>
    Private Sub btn30_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btn30_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        If orderTotal_Discount > 0 Then
            theAmount_Discount = orderTotal_Discount * 1.3 - orderTotal_Discount
            makeDouble_Discount()
        End If
    End Sub

    ''' <summary>
    ''' Preset for 35% of the base. For example, a base of 40 gives about 14.
    ''' </summary>
    Private Sub btn35_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btn35_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        If orderTotal_Discount > 0 Then
            theAmount_Discount = orderTotal_Discount * 1.35 - orderTotal_Discount
            makeDouble_Discount()
        End If
    End Sub

    ''' <summary>
    ''' Preset for 40% of the base. For example, a base of 40 gives about 16.
    ''' </summary>
    Private Sub btn40_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btn40_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        If orderTotal_Discount > 0 Then
            theAmount_Discount = orderTotal_Discount * 1.4 - orderTotal_Discount
            makeDouble_Discount()
        End If
    End Sub

    ''' <summary>
    ''' Preset for 50% of the base. For example, a base of 40 gives about 20.
    ''' </summary>
    Private Sub btn50_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btn50_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        If orderTotal_Discount > 0 Then
            theAmount_Discount = orderTotal_Discount * 1.5 - orderTotal_Discount
            makeDouble_Discount()
        End If
    End Sub

    ''' <summary>
    ''' Selects minus mode by recolouring the buttons only. The amount already on display keeps its
    ''' sign until the next digit or preset recalculates it.
    ''' </summary>
    Private Sub btnMinus_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btnMinus_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        btnMinus_Discount.BackColor = Color.FromArgb(243, 73, 74)
        btnPlus_Discount.BackColor = Color.DimGray
    End Sub

    ''' <summary>
    ''' Selects plus mode, which makeDouble_Discount reads as "negate". The negated amount later
    ''' adds to the order instead of reducing it.
    ''' </summary>
    Private Sub btnPlus_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btnPlus_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        btnPlus_Discount.BackColor = Color.FromArgb(243, 73, 74)
        btnMinus_Discount.BackColor = Color.DimGray
    End Sub

    ''' <summary>
    ''' Applies the amount, if it is non-zero, to the order's extra discount, refreshes the grid and
    ''' customer display, and closes the panel. A zero amount just closes it.
    ''' </summary>
    Private Sub btnOK_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btnOK_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        If Not (theAmount_Discount = 0) Then
            ' Rounds to cents, then truncates to a multiple of 0.05. For example, 3.27 becomes
            ' 327, then 327 \ 5 = 65, then 65 / 20 = 3.25.
            theAmount_Discount = (CLng(theAmount_Discount * 100) \ 5) / 20
            ' Rejects a discount equal to or above the full order total and keeps the panel open.
            ' A negative (plus-mode) amount always passes this check.
            If theAmount_Discount >= orderTotal Then
                lblInformation.Text = "Discount given is greater than the actual order total." + vbNewLine + "Please apply a discount less than: " + String.Format("{0:C}", orderTotal)
                doLoadInformation()
                Exit Sub
            End If
            ' Stored with its sign flipped. A minus-mode amount of 8 adds −8, which reduces the
            ' total. A plus-mode amount of −8 adds +8.
            orderDiscountExtra += -1 * theAmount_Discount
            ' Rebuilds the grid so lblTotal reflects the new extra amount before it is copied to
            ' the customer display.
            populateDatagridBG()

            ' The business name decides which customer display form receives the total.
            If (invoiceDTO.t_businessNameProperty.ToUpper.Contains("GARNEREL")) Then
                frmCustomerDisplayTest.lblTotal.Text = lblTotal.Text
            Else
                frmCustomerDisplay.lblTotal.Text = lblTotal.Text
            End If
        End If
        doHideDiscount()
    End Sub

    Private Sub btnCancel_Discount_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel_Discount.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        ' Clears the amount without touching orderDiscountExtra, so cancelling leaves the order
        ' unchanged.
        theAmount_Discount = 0
        doHideDiscount()
    End Sub

    ''' <summary>
    ''' Sums t_totalProperty over cart lines whose product the DAO reports as not discounted (return
    ''' value 0). An empty cart gives 0.
    ''' </summary>
    Public Function getOrderTotalWithoutDiscount_Discount() As Double
        Dim prodDAO As New ProductDAOImpl
        getOrderTotalWithoutDiscount_Discount = 0
        For i = 0 To cartDTO.Count - 1
            ' One lookup per cart line through the product DAO, using the line's product ID
            ' converted to Integer.
            Dim isDiscounted = prodDAO.isProductDiscounted(CInt(cartDTO(i).t_productIDProperty))
            If isDiscounted = 0 Then
                getOrderTotalWithoutDiscount_Discount += cartDTO(i).t_totalProperty
            End If
        Next
    End Function

    ''' <summary>
    ''' Applies the sign from the mode and formats the amount as currency in defaultCulture for the
    ''' label.
    ''' </summary>
    Sub makeDouble_Discount()

        ' A DimGray minus button means plus mode, so the amount is negated. Each caller reassigns
        ' the amount beforehand, so the negation is applied only once per recalculation.
        If btnMinus_Discount.BackColor = Color.DimGray Then
            theAmount_Discount = theAmount_Discount * -1
        End If
        lblAmount_Discount.Text = theAmount_Discount.ToString("c", New Globalization.CultureInfo(defaultCulture, False))
    End Sub

#End Region

#Region "OPENTILL"

    ''' <summary>
    ''' Resets and shows the open-till panel with the reason box focused. The prompt uses the
    ''' current staff name.
    ''' </summary>
    Public Sub doLoadOpenTill()
        t_till_reason.Text = ""
        t_till_reason.Select()
        Label107.Text = theStaffName & ", please enter reason for opening till (optional):"
        ' Unlike the discount panel, this does not disable xPanel_Main.
        xPanel_OpenTill.Location = New Point(15, 20)
    End Sub

    Public Sub doHideOpenTill()
        xPanel_OpenTill.Location = New Point(5000, 5000)
    End Sub

    ''' <summary>
    ''' Highlights the box and selects all of its text, so the next typing or reason button replaces
    ''' the text rather than appending to it.
    ''' </summary>
    Private Sub t_till_reason_GotFocus(sender As Object, e As System.EventArgs) Handles t_till_reason.GotFocus
        t_till_reason.BackColor = Color.FromArgb(0, 173, 238)
        t_till_reason.SelectAll()
    End Sub

    Private Sub t_till_reason_LostFocus(sender As Object, e As System.EventArgs) Handles t_till_reason.LostFocus
        t_till_reason.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Logs the till opening, sends a fixed control string to the default printer, hides the panel,
    ''' and for some businesses sends a background notification.
    ''' </summary>
    Private Sub btnNoSale_Click(sender As System.Object, e As System.EventArgs) Handles btnNoSale.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        ' A blank reason is logged as "--", but only when restType is 0. A non-blank reason is
        ' always logged.
        If (t_till_reason.Text.Trim() = "") Then
            Dim simplyTouchDAO As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
            Dim sDTO As New DTO.SimplyTouchForTakeaway.tillHistoryDTO
            sDTO.staffIDProperty = theStaffID
            sDTO.staffNameProperty = theStaffName
            sDTO.t_reasonProperty = "--"
            If (restType = 0) Then simplyTouchDAO.addTillHistory(sDTO)
        Else
            Dim simplyTouchDAO As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
            Dim sDTO As New DTO.SimplyTouchForTakeaway.tillHistoryDTO
            sDTO.staffIDProperty = theStaffID
            sDTO.staffNameProperty = theStaffName
            If (t_till_reason.Text.Trim() = "") Then
                sDTO.t_reasonProperty = "--"
            Else
                ' Line breaks become ". " so a multi-line reason is stored on one line.
                sDTO.t_reasonProperty = t_till_reason.Text.Replace(vbNewLine, ". ")
            End If
            simplyTouchDAO.addTillHistory(sDTO)
        End If

        ' The printer step runs in its own Try. A missing printer or send failure is ignored, so
        ' the panel still hides and notifications still go out.
        Try
            Dim printToSerialPort As String = ""
            printToSerialPort = Chr(27) & "p" & Chr(0) & Chr(25) & Chr(250)
            Dim Prd1 As New PrintDialog
            Prd1.PrinterSettings = New Printing.PrinterSettings
            ' A new PrinterSettings object names the system default printer, so that is where the
            ' bytes are sent.
            Dim sPrinterName1 As String = Prd1.PrinterSettings.PrinterName
            ' Sends the string raw, bypassing the print driver's formatting.
            RawPrinterHelper.SendStringToPrinter(sPrinterName1, printToSerialPort)
        Catch ex As Exception
        End Try

        doHideOpenTill()

        ' Notification is limited to businesses whose names contain one of two fixed texts. Any
        ' failure while setting up the client is ignored.
        Try
            If (invoiceDTO.t_businessNameProperty.ToUpper.Contains("LORRAVIK")) Then
                Dim n As String = "Staff: " & theStaffName & " has just opened the till using No Sale option."
                Dim wsSas As New renvelixWS.JALRATIX_WSSoapClient
                ' Sets a five-hour operation timeout on the service channel before the call.
                wsSas.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)
                ' The call runs on a thread-pool thread so the till UI does not wait for the web
                ' service. The message is captured by the lambda.
                Threading.ThreadPool.QueueUserWorkItem(Sub(state)
                                                           Try
                                                               wsSas.sendNotification(56685, n, "491570156", 25052, "Alex Morgan")
                                                               wsSas.Close()
                                                           Catch ex As Exception
                                                               ' Abort is used after a failure because Close can
                                                               ' itself throw on a faulted channel.
                                                               wsSas.Abort()
                                                           End Try
                                                       End Sub)
            ElseIf (invoiceDTO.t_businessNameProperty.ToUpper.Contains("SPICE OF LIFE")) Then
                Dim n As String = "Staff: " & theStaffName & " has just opened the till using No Sale option AT SPICE OF LIFE."
                Dim wsSas As New renvelixWS.JALRATIX_WSSoapClient
                wsSas.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)
                Threading.ThreadPool.QueueUserWorkItem(Sub(state)
                                                           Try
                                                               wsSas.sendNotification(56685, n, "491570156", 25052, "Alex Morgan")
                                                               wsSas.Close()
                                                           Catch ex As Exception
                                                               wsSas.Abort()
                                                           End Try
                                                       End Sub)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Hides the panel without logging or sending anything to the printer.
    ''' </summary>
    Private Sub btnCancelOpenTill_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelOpenTill.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        doHideOpenTill()
    End Sub

    ''' <summary>
    ''' Preset reason buttons replace the box text and return focus to it, which selects all the
    ''' text again through GotFocus.
    ''' </summary>
    Private Sub btnReasonTill_1_Click(sender As System.Object, e As System.EventArgs) Handles btnReasonTill_1.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        t_till_reason.Text = "Need Change"
        t_till_reason.Select()
    End Sub

    Private Sub btnReasonTill_2_Click(sender As System.Object, e As System.EventArgs) Handles btnReasonTill_2.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        t_till_reason.Text = "Wrong Total Given"
        t_till_reason.Select()
    End Sub

    Private Sub btnReasonTill_3_Click(sender As System.Object, e As System.EventArgs) Handles btnReasonTill_3.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        t_till_reason.Text = "Refunded Order"
        t_till_reason.Select()
    End Sub

    Private Sub btnReasonTill_4_Click(sender As System.Object, e As System.EventArgs) Handles btnReasonTill_4.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        t_till_reason.Text = "Till Report"
        t_till_reason.Select()
    End Sub

    Private Sub btnReasonTill_5_Click(sender As System.Object, e As System.EventArgs) Handles btnReasonTill_5.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        t_till_reason.Text = "Accidental"
        t_till_reason.Select()
    End Sub

    Private Sub btnReasonTill_6_Click(sender As System.Object, e As System.EventArgs) Handles btnReasonTill_6.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        t_till_reason.Text = "Manager Request"
        t_till_reason.Select()
    End Sub

    Private Sub btnReasonTill_7_Click(sender As System.Object, e As System.EventArgs) Handles btnReasonTill_7.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        t_till_reason.Text = "Expenses"
        t_till_reason.Select()
    End Sub

    Private Sub btnReasonTill_8_Click(sender As System.Object, e As System.EventArgs) Handles btnReasonTill_8.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        t_till_reason.Text = "Change Exchange"
        t_till_reason.Select()
    End Sub

    Private Sub btnReasonTill_9_Click(sender As System.Object, e As System.EventArgs) Handles btnReasonTill_9.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        t_till_reason.Text = "Misc 1"
        t_till_reason.Select()
    End Sub

    Private Sub btnReasonTill_10_Click(sender As System.Object, e As System.EventArgs) Handles btnReasonTill_10.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        t_till_reason.Text = "Misc 2"
        t_till_reason.Select()
    End Sub

    Private Sub btnReasonTill_11_Click(sender As System.Object, e As System.EventArgs) Handles btnReasonTill_11.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        t_till_reason.Text = "Not Sure"
        t_till_reason.Select()
    End Sub

    Private Sub btnReasonTill_12_Click(sender As System.Object, e As System.EventArgs) Handles btnReasonTill_12.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        t_till_reason.Text = "Other"
        t_till_reason.Select()
    End Sub


#End Region

#Region "SEARCH"

    ''' <summary>
    ''' Builds the search headers and results first, then shows the panel.
    ''' </summary>
    Public Sub doLoadSearch()
        loadSearch()
        xPanel_Search.Location = New Point(15, 20)
    End Sub

    Public Sub doHideSearch()
        ' Both statements re-enable xPanel_Main. The second one covers the case where the main
        ' panel is not at x = 15.
        If Not xPanel_Main.Enabled And xPanel_Main.Location.X = 15 Then xPanel_Main.Enabled = True
        xPanel_Search.Location = New Point(5000, 5000)
        If Not xPanel_Main.Enabled Then xPanel_Main.Enabled = True
    End Sub

    ''' <summary>
    ''' Sets the five column headers from isOrder, then runs the search. Any exception is swallowed,
    ''' so the headers can change even if the search fails.
    ''' </summary>
    Public Sub loadSearch()
        btnSelect_Search.Visible = True
        btnPrint_Search.Visible = False
        Try
            ' Modes 1, 3 and 4 share the order layout. Mode 5 adds a Remaining column, and other
            ' values use the generic ID/Staff/Table layout.
            If isOrder = 1 Or isOrder = 3 Or isOrder = 4 Then
                lbl1_customer_Search.Text = "Order ID"
                lbl2_customer_Search.Text = "Staff"
                lbl3_customer_Search.Text = "Table # / Takeaway #"
                lbl4_customer_Search.Text = "Date Processed"
                lbl5_customer_Search.Text = "Order Total"
            ElseIf isOrder = 5 Then
                lbl1_customer_Search.Text = "Order ID"
                lbl2_customer_Search.Text = "Customer"
                lbl3_customer_Search.Text = "Date Processed"
                lbl4_customer_Search.Text = "Order Total"
                lbl5_customer_Search.Text = "Remaining"
            Else
                lbl1_customer_Search.Text = "ID"
                lbl2_customer_Search.Text = "Staff"
                lbl3_customer_Search.Text = "Table"
                lbl4_customer_Search.Text = "Date"
                lbl5_customer_Search.Text = "Invoices"
            End If
            ' Only mode 1 shows the print button. The Select button is always shown.
            If (isOrder = 1) Then btnPrint_Search.Visible = True
            doSearch_Search()
        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class
