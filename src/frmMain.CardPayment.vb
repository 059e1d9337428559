' Takes card and online payments at the till. Each handler first checks the cart, table and total,
' then uses either the typed amount or the balance still owing. It then either drives an EFTPOS
' terminal (the ActiveX control in the isPCEftposProperty branch or the Tyro adapter) or records
' the payment directly. Recorded payments go into the shared eftposDTO list, and
' calculatePaymentRemainingEtc re-sums that list, refreshes the paid, change and total fields, and
' starts order creation once the order is fully paid. processIndex is set before a terminal call
' so that eftposSuccess can record the right card type afterwards.
Imports System.ServiceModel
Imports JALRATIX.DomainServices
Imports JALRATIX.DTO
Imports JALRATIX.DTO.Product
Imports JALRATIX.Common
Imports JALRATIX.Reporting
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Printing
Imports JALRATIX.DTO.SimplyTouchTill
Imports JALRATIX.DTO.Customer
Imports System.Globalization
Imports Tyro.Integ
Imports JALRATIX.DTO.Sales
Partial Public Class frmMain

    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Keypad entry state. It is cleared together with AmountEntered and DotEntered by
    ''' clearAmountEntered and clearPay.
    ''' </summary>
    Dim theLabel As String
    Dim DotEntered As Integer
    ''' <summary>
    ''' Set to 1 only while beforeCreatingOrderCheckDiscount runs from calculatePaymentRemainingEtc,
    ''' then reset to 0.
    ''' </summary>
    Dim doCreateOrder As Integer
    ''' <summary>
    ''' Passed to YYEftposAddTo when eftposSuccess gets a processIndex that is not 0–3, 8 or 9.
    ''' </summary>
    Dim YYprocessIndex As Integer
    Dim returnClick As Integer

    ''' <summary>
    ''' Shows the total already paid after a payment is recorded, and the amount being typed while
    ''' makeDouble is refreshing the display.
    ''' </summary>
    Friend WithEvents txtAmountEntered As System.Windows.Forms.TextBox


    ''' <summary>
    ''' Visa payment: index 1 is used both for processIndex and for the payment type in EftposAddTo.
    ''' </summary>
    Private Sub btnVisa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVisa.Click

        'clocked out product/customer search
        If barcodeFlag = 1 Then
            ' While a barcode/search entry is active, the click acts as the Enter key instead of a
            ' payment.
            enterKeyPressed()
            Exit Sub
        End If

        ' Both checks return 1 after they have already shown their own message, so the handler
        ' only needs to stop.
        Dim paymentError As Integer = checkPaymentErrors()
        If paymentError = 1 Then Exit Sub
        Dim paymentExtraError As Integer = checkEftposPaymentExtra()
        If paymentExtraError = 1 Then Exit Sub

        Dim amount As Double = 0
        ' With nothing typed, the full remaining balance shown in txtTotal is charged.
        If AmountEntered = 0 Then
            If txtChange.Text = "" Then
                txtChange.Text = "0"
            End If
            amount = txtTotal.Text 'paying 50 cents meant that nothing was paid and so amount was $0.00, which caused a problem
        Else
            amount = AmountEntered
        End If
        If amount <= 0 Then
            lblInformation.Text = "Please enter an amount greater than $0."
            doLoadInformation()
            Exit Sub
        End If

        ' Some business-name and cash-drawer combinations skip the terminal and record the payment
        ' as if approved.
        If optionsDTO.isPCEftposProperty = 1 Then
            If invoiceDTO.t_businessNameProperty.ToUpper.Contains("DORNERIA") And isServer = 0 Then
                EftposAddTo(1)
                Exit Sub
            End If
            If invoiceDTO.t_businessNameProperty.ToUpper.Contains("SEASIDE") And optionsDTO.T_cashDrawerProperty.ToUpper.Contains("DINE IN ") Then
                EftposAddTo(1)
                Exit Sub
            End If

            Try
                ' processIndex must be set before DoTransaction so that eftposSuccess knows which
                ' card type to record.
                processIndex = 1
                pcEftpos.whereFrom = 1
                pcEftpos.AxCsdEft1.CutReceipt = False
                pcEftpos.AxCsdEft1.ReceiptAutoPrint = False
                ' A fresh random transaction reference is used for each terminal call.
                pcEftpos.AxCsdEft1.TxnRef = RandomNumber(100000000, 1000)
                If amount > 0 Then
                    pcEftpos.AxCsdEft1.TxnType = "P" 'key being "P" purchase, refund "R" , Not Completion "N"
                Else
                    pcEftpos.AxCsdEft1.TxnType = "R" 'key being "P" purchase, refund "R" , Not Completion "N"
                End If
                pcEftpos.AxCsdEft1.AmtPurchase = Decimal.Parse(amount)
                pcEftpos.AxCsdEft1.AmtCash = Decimal.Parse(0)
                pcEftpos.AxCsdEft1.DoTransaction()
            Catch ex As Exception
                frmError.lblError.Text = "PC EFTPOS is not installed on this machine!" & vbNewLine & "Disable this option in 'POS OPTIONS', then try again."
                Me.Hide()
                frmError.ShowDialog()
                Me.Show()
                Exit Sub
            End Try

        ElseIf optionsDTO.isTyroProperty = 1 Then
            ' The Tyro adapter takes whole cents: for example, 12.50 is sent as 1250, with 0 cash
            ' out. EFTPOSOrderTotal keeps the dollar amount for later use.
            processIndex = 1
            EFTPOSOrderTotal = amount
            adapter.Purchase(Convert.ToInt32(Double.Parse(amount * 100)), 0)
        Else
            ' With no terminal option enabled, the payment is recorded straight away.
            EftposAddTo(1)
        End If

    End Sub

    ''' <summary>
    ''' Records an online payment with no terminal call. It uses the cash checks, so a negative
    ''' order total and overpaying are not checked here.
    ''' </summary>
    Private Sub btnOnlinePayment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOnlinePayment.Click

        'clocked out product/customer search
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If


        Dim paymentError As Integer = checkPaymentErrorsForCash()
        If paymentError = 1 Then Exit Sub

        Dim newEftposDTO As New eftposDTO
        If AmountEntered = 0 Then
            If txtChange.Text = "" Then
                txtChange.Text = "0"
            End If
            ' Remaining balance, e.g. order 30.00 with 10.00 already paid gives 20.00.
            newEftposDTO.paymentTotalProperty = orderTotal - eftposDTO.Sum(Function(p) p.paymentTotalProperty) 'remaining amount, not the full order total
        Else
            newEftposDTO.paymentTotalProperty = AmountEntered
        End If
        newEftposDTO.paymentTypeProperty = "Online"
        newEftposDTO.isProcessedProperty = 1
        eftposDTO.Add(newEftposDTO)
        calculatePaymentRemainingEtc()

    End Sub

    ''' <summary>
    ''' Same flow as the Visa button, with index 2 recorded as "MasterCard".
    ''' </summary>
    Private Sub btnMastercard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMastercard.Click

        'clocked out product/customer search
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        Dim paymentError As Integer = checkPaymentErrors()
        If paymentError = 1 Then Exit Sub
        Dim paymentExtraError As Integer = checkEftposPaymentExtra()
        If paymentExtraError = 1 Then Exit Sub

        Dim amount As Double = 0
        If AmountEntered = 0 Then
            If txtChange.Text = "" Then
                txtChange.Text = "0"
            End If
            amount = txtTotal.Text 'paying 50 cents meant that nothing was paid and so amount was $0.00, which caused a problem
        Else
            amount = AmountEntered
        End If
        If amount <= 0 Then
            lblInformation.Text = "Please enter an amount greater than $0."
            doLoadInformation()
            Exit Sub
        End If

        If optionsDTO.isPCEftposProperty = 1 Then

            If invoiceDTO.t_businessNameProperty.ToUpper.Contains("DORNERIA") And isServer = 0 Then
                EftposAddTo(2)
                Exit Sub
            End If
            If invoiceDTO.t_businessNameProperty.ToUpper.Contains("SEASIDE") And optionsDTO.T_cashDrawerProperty.ToUpper.Contains("DINE IN ") Then
                EftposAddTo(2)
                Exit Sub
            End If

            Try
                ' Read by eftposSuccess once the terminal reports success.
                processIndex = 2
                pcEftpos.whereFrom = 1
                pcEftpos.AxCsdEft1.CutReceipt = False
                pcEftpos.AxCsdEft1.ReceiptAutoPrint = False
                pcEftpos.AxCsdEft1.TxnRef = RandomNumber(100000000, 1000)
                If amount > 0 Then
                    pcEftpos.AxCsdEft1.TxnType = "P" 'key being "P" purchase, refund "R" , Not Completion "N"
                Else
                    pcEftpos.AxCsdEft1.TxnType = "R" 'key being "P" purchase, refund "R" , Not Completion "N"
                End If
                pcEftpos.AxCsdEft1.AmtPurchase = Decimal.Parse(amount)
                pcEftpos.AxCsdEft1.AmtCash = Decimal.Parse(0)
                pcEftpos.AxCsdEft1.DoTransaction()
            Catch ex As Exception
                frmError.lblError.Text = "PC EFTPOS is not installed on this machine!" & vbNewLine & "Disable this option in 'POS OPTIONS', then try again."
                Me.Hide()
                frmError.ShowDialog()
                Me.Show()
                Exit Sub
            End Try

        ElseIf optionsDTO.isTyroProperty = 1 Then
            processIndex = 2
            EFTPOSOrderTotal = amount
            ' Amount is converted to cents for the Tyro adapter, e.g. 8.40 becomes 840.
            adapter.Purchase(Convert.ToInt32(Double.Parse(amount * 100)), 0)
        Else
            EftposAddTo(2)
        End If


    End Sub

    ''' <summary>
    ''' Same flow as the Visa button, with index 3 recorded as "Amex".
    ''' </summary>
    Private Sub btnAmex_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAmex.Click

        'clocked out product/customer search
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        Dim paymentError As Integer = checkPaymentErrors()
        If paymentError = 1 Then Exit Sub
        Dim paymentExtraError As Integer = checkEftposPaymentExtra()
        If paymentExtraError = 1 Then Exit Sub

        Dim amount As Double = 0
        If AmountEntered = 0 Then
            If txtChange.Text = "" Then
                txtChange.Text = "0"
            End If
            amount = txtTotal.Text 'paying 50 cents meant that nothing was paid and so amount was $0.00, which caused a problem
        Else
            amount = AmountEntered
        End If
        If amount <= 0 Then
            lblInformation.Text = "Please enter an amount greater than $0."
            doLoadInformation()
            Exit Sub
        End If

        If optionsDTO.isPCEftposProperty = 1 Then
            If invoiceDTO.t_businessNameProperty.ToUpper.Contains("DORNERIA") And isServer = 0 Then
                EftposAddTo(3)
                Exit Sub
            End If
            If invoiceDTO.t_businessNameProperty.ToUpper.Contains("SEASIDE") And optionsDTO.T_cashDrawerProperty.ToUpper.Contains("DINE IN ") Then
                EftposAddTo(3)
                Exit Sub
            End If

            Try
                ' Read by eftposSuccess once the terminal reports success.
                processIndex = 3
                pcEftpos.whereFrom = 1
                pcEftpos.AxCsdEft1.CutReceipt = False
                pcEftpos.AxCsdEft1.ReceiptAutoPrint = False
                pcEftpos.AxCsdEft1.TxnRef = RandomNumber(100000000, 1000)
                If amount > 0 Then
                    pcEftpos.AxCsdEft1.TxnType = "P" 'key being "P" purchase, refund "R" , Not Completion "N"
                Else
                    pcEftpos.AxCsdEft1.TxnType = "R" 'key being "P" purchase, refund "R" , Not Completion "N"
                End If
                pcEftpos.AxCsdEft1.AmtPurchase = Decimal.Parse(amount)
                pcEftpos.AxCsdEft1.AmtCash = Decimal.Parse(0)
                pcEftpos.AxCsdEft1.DoTransaction()
            Catch ex As Exception
                frmError.lblError.Text = "PC EFTPOS is not installed on this machine!" & vbNewLine & "Disable this option in 'POS OPTIONS', then try again."
                Me.Hide()
                frmError.ShowDialog()
                Me.Show()
                Exit Sub
            End Try

        ElseIf optionsDTO.isTyroProperty = 1 Then
            processIndex = 3
            EFTPOSOrderTotal = amount
            ' Amount is converted to cents for the Tyro adapter, e.g. 45.00 becomes 4500.
            adapter.Purchase(Convert.ToInt32(Double.Parse(amount * 100)), 0)
        Else
            EftposAddTo(3)
        End If

    End Sub

    ''' <summary>
    ''' Acts on the processIndex set before the terminal call. Values 0–3 record a card payment, 8
    ''' continues a split payment, 9 opens the drawer and pays only the selected part, and any other
    ''' value goes through YYEftposAddTo.
    ''' </summary>
    Public Sub eftposSuccess()
        If processIndex < 4 Then
            EftposAddTo(processIndex)
            ' A negative change value means money is still owed, so further payment controls are
            ' changed by disableAfterEftpos.
            If txtChange.Text < 0 Then
                disableAfterEftpos()
            End If
            btnExitEftpos.Visible = False
        ElseIf processIndex = 8 Then
            doSplitPayAfterEftpos()
        ElseIf processIndex = 9 Then
            Common.mainFunctions.opendrawer()
            payThisOnly()
        Else
            YYEftposAddTo(YYprocessIndex)
        End If
    End Sub

    ''' <summary>
    ''' Returns 1 if the payment must not go ahead, otherwise 0. Only the first problem found is
    ''' shown, because each later check runs only while errorExists is still 0.
    ''' </summary>
    Public Function checkPaymentErrors() As Integer
        Dim errorExists As Integer = 0
        If cartDTO.Count <= 0 Then
            lblInformation.Text = "Please make sure that you have:" & vbNewLine & "- Added at least 1 item to your Cart."
            doLoadInformation()
            errorExists = 1
        End If
        If TableTakeawaySelected = 0 Then
            If errorExists = 0 Then
                lblInformation.Text = "Please Select a Table/Takeaway!"
                doLoadInformation()
                errorExists = 1
            End If
        End If
        ' A negative total (e.g. from refunds) is refused for card payments. Cash payments use
        ' checkPaymentErrorsForCash, which has no such check.
        If orderTotal < 0 Then
            If errorExists = 0 Then
                lblInformation.Text = "Order total is less than $0, please check the" & vbNewLine & "order or use Cash payment."
                doLoadInformation()
                errorExists = 1
            End If
        End If
        Return errorExists
    End Function
    Public Function checkPaymentErrorsForCash() As Integer
        Dim errorExists As Integer = 0
        If cartDTO.Count <= 0 Then
            lblInformation.Text = "Please make sure that you have:" & vbNewLine & "- Added at least 1 item to your Cart."
            doLoadInformation()
            errorExists = 1
        End If
        If TableTakeawaySelected = 0 Then
            If errorExists = 0 Then
                lblInformation.Text = "Please Select a Table/Takeaway!"
                doLoadInformation()
                errorExists = 1
            End If
        End If
        Return errorExists
    End Function
    ''' <summary>
    ''' Stops a payment that would take the running total above orderTotal. On failure it shows the
    ''' most that can still be paid, clears the typed amount and redraws the display with
    ''' makeDouble.
    ''' </summary>
    Public Function checkEftposPaymentExtra() As Integer
        Dim errorExists As Integer = 0
        Dim thisPayment As Double = 0
        If AmountEntered = 0 Then
            If txtChange.Text = "" Then
                txtChange.Text = "0"
            End If
            thisPayment = orderTotal * -1
        Else
            thisPayment = AmountEntered
        End If
        Dim total As Double = 0
        For a As Integer = 0 To eftposDTO.Count - 1
            total = total + eftposDTO(a).paymentTotalProperty
        Next
        ' Example: order 50.00, already paid 30.00, typed 25.00 gives 55.00 > 50.00, so the
        ' message shows 20.00 as the maximum.
        If total + thisPayment > orderTotal Then
            lblInformation.Text = "Please enter an amount less than the remaining, or equal to:" & vbNewLine & (orderTotal - total).ToString("c", New CultureInfo(defaultCulture, False))
            doLoadInformation()
            clearAmountEntered()
            makeDouble()
            errorExists = 1
        End If

        Return errorExists
    End Function
    ''' <summary>
    ''' Adds one processed payment to eftposDTO and recalculates the totals. Index 0–3 sets the type
    ''' to Eftpos, Visa, MasterCard or Amex; any other index leaves the type unset.
    ''' </summary>
    Public Sub EftposAddTo(ByVal index As Integer)

        Dim newEftposDTO As New eftposDTO
        If AmountEntered = 0 Then
            If txtChange.Text = "" Then
                txtChange.Text = "0"
            End If
            ' txtTotal holds the remaining balance as currency text, which is converted to a
            ' number here.
            newEftposDTO.paymentTotalProperty = txtTotal.Text 'paying 50 cents meant that nothing was paid and so amount was $0.00, which caused a problem
        Else
            newEftposDTO.paymentTotalProperty = AmountEntered
        End If
        If index = 0 Then
            newEftposDTO.paymentTypeProperty = "Eftpos"
        ElseIf index = 1 Then
            newEftposDTO.paymentTypeProperty = "Visa"
        ElseIf index = 2 Then
            newEftposDTO.paymentTypeProperty = "MasterCard"
        ElseIf index = 3 Then
            newEftposDTO.paymentTypeProperty = "Amex"
        End If
        newEftposDTO.isProcessedProperty = 1
        eftposDTO.Add(newEftposDTO)
        calculatePaymentRemainingEtc()
    End Sub
    ''' <summary>
    ''' Rebuilds the "already paid" label from every entry in eftposDTO, e.g. "Visa: $10.00, Amex:
    ''' $5.00". It sets change as paid minus orderTotal and the remaining total as the negated
    ''' change.
    ''' </summary>
    Public Sub calculatePaymentRemainingEtc()
        Dim alreadyPaid As Double = 0
        For a As Integer = 0 To eftposDTO.Count - 1
            If a = 0 Then
                lblAlreadyPaid.Text = eftposDTO(a).paymentTypeProperty & ": " & String.Format("{0:C}", eftposDTO(a).paymentTotalProperty)
            Else
                lblAlreadyPaid.Text = lblAlreadyPaid.Text & ", " & eftposDTO(a).paymentTypeProperty & ": " & String.Format("{0:C}", eftposDTO(a).paymentTotalProperty)
            End If
            alreadyPaid = alreadyPaid + eftposDTO(a).paymentTotalProperty
        Next
        txtAmountEntered.Text = alreadyPaid.ToString("c", New CultureInfo(defaultCulture, False))
        ' Example: order 30.00 with 10.00 paid gives change -20.00 (shown red) and txtTotal 20.00.
        txtChange.Text = (alreadyPaid - orderTotal).ToString("c", New CultureInfo(defaultCulture, False))
        txtTotal.Text = (txtChange.Text * -1).ToString("c", New CultureInfo(defaultCulture, False))
        If txtChange.Text < 0 Then
            txtChange.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
        Else
            txtChange.BackColor = System.Drawing.Color.White
        End If

        ' Once the payments reach orderTotal, the payment area is hidden and order creation begins
        ' through beforeCreatingOrderCheckDiscount, with doCreateOrder set only during that call.
        If alreadyPaid >= orderTotal Then
            doHidePayTakeaway()
            doCreateOrder = 1
            beforeCreatingOrderCheckDiscount()
            doCreateOrder = 0
            ' Any exception while clearing the delivery address fields is ignored, so it cannot
            ' stop the payment flow.
            Try
                t_address1_delivery.Text = ""
                t_address2_delivery.Text = ""
                t_address3_delivery.Text = ""
                t_address4_delivery.Text = ""
            Catch ex As Exception

            End Try
        End If
        ' The typed amount is always cleared, so the next payment starts from zero.
        clearAmountEntered()
    End Sub

    ''' <summary>
    ''' Refreshes the display while an amount is being typed, without recording anything. Change is
    ''' the typed amount minus what is still owed.
    ''' </summary>
    Public Sub makeDouble()
        Dim alreadyPaid As Double = 0
        For a As Integer = 0 To eftposDTO.Count - 1
            If a = 0 Then
                lblAlreadyPaid.Text = eftposDTO(a).paymentTypeProperty & ": " & String.Format("{0:C}", eftposDTO(a).paymentTotalProperty)
            Else
                lblAlreadyPaid.Text = lblAlreadyPaid.Text & ", " & eftposDTO(a).paymentTypeProperty & ": " & String.Format("{0:C}", eftposDTO(a).paymentTotalProperty)
            End If
            alreadyPaid = alreadyPaid + eftposDTO(a).paymentTotalProperty
        Next
        ' Example: order 30.00, paid 10.00, typed 5.00 gives finalPrice 20.00, change -15.00 and
        ' txtTotal 15.00.
        Dim finalPrice As Double = orderTotal - alreadyPaid

        txtAmountEntered.Text = AmountEntered.ToString("c", New CultureInfo(defaultCulture, False))
        txtChange.Text = removeDecimalDigit((AmountEntered - finalPrice).ToString("c", New CultureInfo(defaultCulture, False)), AmountEntered - finalPrice)
        txtTotal.Text = (txtChange.Text * -1).ToString("c", New CultureInfo(defaultCulture, False))
        lblTotal.Text = orderTotal.ToString("c", New CultureInfo(defaultCulture, False))
        lblTotal_2.Text = lblTotal.Text
        If txtChange.Text < 0 Then
            txtChange.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
        Else
            txtChange.BackColor = System.Drawing.Color.White
        End If
    End Sub
    Public Sub clearAmountEntered()
        theLabel = ""
        AmountEntered = 0
        DotEntered = 0
    End Sub
    ''' <summary>
    ''' Discards every recorded payment and voucher and resets the entry state. makeDouble runs
    ''' first, and then txtTotal and both total labels are set again to the full orderTotal.
    ''' </summary>
    Public Sub clearPay()
        eftposDTO = New List(Of eftposDTO)
        theLabel = ""
        AmountEntered = 0
        DotEntered = 0
        makeDouble()
        txtTotal.Text = orderTotal.ToString("c", New CultureInfo(defaultCulture, False))
        lblTotal.Text = txtTotal.Text
        lblTotal_2.Text = lblTotal.Text
        lblAlreadyPaid.Text = ""
        btnGiftVoucher2.Text = "Gift Voucher" & vbNewLine
        voucherToUse = New List(Of voucherToUseDTO)

    End Sub

    ''' <summary>
    ''' Cancels part-way through card payments after the user confirms. The warning shows the sum of
    ''' processed Eftpos, Visa, MasterCard and Amex entries only; online payments are not included.
    ''' </summary>
    Private Sub btnExitEftpos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExitEftpos.Click
        'clocked out product/customer search
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        Dim total As Double = 0
        For a As Integer = 0 To eftposDTO.Count - 1
            If eftposDTO(a).paymentTypeProperty = "Eftpos" Or eftposDTO(a).paymentTypeProperty = "Visa" Or
                eftposDTO(a).paymentTypeProperty = "MasterCard" Or eftposDTO(a).paymentTypeProperty = "Amex" Then
                If eftposDTO(a).isProcessedProperty = 1 Then
                    total = total + eftposDTO(a).paymentTotalProperty
                End If
            End If
        Next
        ' Reset before the dialog so that a value left from an earlier dialog is not read as a
        ' confirmation. A value of 1 afterwards means the user confirmed.
        frmError.returnClick = 0
        frmError.lblError.Text = "You are in the middle of an Eftpos Transaction." & vbNewLine & "If you cancel now, you will need to manually refund " & _
            "Eftpos total of: " & total.ToString("c", New CultureInfo(defaultCulture, False)) & vbNewLine & vbNewLine & "Are you really sure?"
        hideThenShow(0)
        If frmError.returnClick = 1 Then
            clearPay()
            enableAfterEftpos()
            btnExitEftpos.Visible = False
        End If
    End Sub


End Class
