' Handles the payment stage of a table order: it shows the pay panel, takes amounts by cash, gift
' voucher or card, and records payments against orders. The card buttons check the entered amount
' against the remaining total. They then record the payment directly, start a PC EFTPOS
' transaction, or start a Tyro terminal purchase whose result comes back later through the
' adapter's event handlers. Form-level YY fields (amount entered, remaining total, payment list,
' process index, EFTPOS total) carry state between the buttons, the helpers and those callbacks,
' and setTableOrderLabels resets them before a new payment. addPay writes one payment row, and
' paySplitOrderOneDTO uses it to spread a list of payments across the orders in XXorderDTO.
Imports JALRATIX.BLL.Order
Imports JALRATIX.DAO.Order
Imports JALRATIX.DTO.Order
Imports JALRATIX.DTO.Customer
Imports JALRATIX.BLL.Printer
Imports JALRATIX.BLL.Product
Imports JALRATIX.BLL.Customer
Imports JALRATIX.BLL.Option
Imports JALRATIX.Common
Imports JALRATIX.DAO.Customer
Imports JALRATIX.DTO.Options
Imports JALRATIX.DAO.Product
Imports JALRATIX.DTO.Product
Imports JALRATIX.BLL
Imports JALRATIX.DAO.ExtendedType
Imports JALRATIX.DTO.ExtendedType
Imports Tyro.Integ
Imports JALRATIX.DAO.Printer
Imports JALRATIX.DTO.Printer
Imports System.Globalization
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a payment stamped with the current time and stores it with the given voucher ID. Zero
    ''' or negative totals are silently not stored, so callers may pass leftover amounts without
    ''' checking them first.
    ''' </summary>
    Public Sub addPay(ByVal payType As String, ByVal tTotal As Double, ByVal tOrderID As Integer, ByVal voucherID As String)
        Dim xorderObj As New orderDAOImpl
        Dim objPayment As New paymentDTO
        objPayment.t_orderIDProperty = tOrderID
        objPayment.t_datePaidProperty = Now
        objPayment.t_paymentMethodProperty = payType
        objPayment.paidProperty = tTotal
        If tTotal > 0 Then
            xorderObj.addPayment(objPayment, voucherID)
        End If
    End Sub
    ''' <summary>
    ''' Pays each order in XXorderDTO from the payment list greedily. Each order draws from the
    ''' first payment that still has a positive balance, and moves on to the next payment when that
    ''' one runs out. Balances are reduced in place, so the caller's list ends holding what was left
    ''' over. Example: orders of 30 and 20 with payments Cash 40 and Visa 10. Order one takes 30
    ''' cash, leaving 10. Order two takes the last 10 cash, then 10 Visa.
    ''' </summary>
    Public Sub paySplitOrderOneDTO(ByVal XXallPayments As List(Of paymentDTO))
        Dim xAmount As Double = 0
        Dim i As Integer = 0
        For i = 0 To XXorderDTO.Count - 1
            xAmount = XXorderDTO(i).orderTotalProperty
            ' Repeats until this order is fully covered; each pass records exactly one payment
            ' row.
            While xAmount > 0
                Dim theAmount As Double = 0
                Dim PaymentType As String = ""
                Dim iIndex As Integer = 0
                Dim j As Integer
                ' Picks the earliest payment with money left, so payments are used up in list
                ' order.
                For j = 0 To XXallPayments.Count - 1
                    If XXallPayments(j).paidProperty > 0 Then
                        theAmount = XXallPayments(j).paidProperty
                        PaymentType = XXallPayments(j).t_paymentMethodProperty
                        iIndex = j
                        Exit For
                    End If
                Next
                ' No payment has money left, so the whole routine stops and any later orders get
                ' no payment rows.
                If theAmount = 0 Then
                    Exit Sub
                End If
                ' The payment covers what this order still owes. Only that much is recorded, and
                ' the rest of the payment is kept for the next order.
                If theAmount >= xAmount Then
                    addPay(PaymentType, xAmount, XXorderDTO(i).OrderIDProperty, "")
                    XXallPayments(iIndex).paidProperty = XXallPayments(iIndex).paidProperty - xAmount
                    xAmount = 0
                Else
                    ' The payment is smaller than what is owed. All of it is recorded, the order's
                    ' outstanding amount drops by that much, and the payment is zeroed so the
                    ' search skips it on the next pass.
                    addPay(PaymentType, XXallPayments(iIndex).paidProperty, XXorderDTO(i).OrderIDProperty, "")
                    xAmount = xAmount - XXallPayments(iIndex).paidProperty
                    XXallPayments(iIndex).paidProperty = 0
                End If
            End While
        Next
    End Sub
    ''' <summary>
    ''' Brings the pay panel into view by moving the other panels far off screen rather than hiding
    ''' them. It clears any vouchers chosen earlier and enables splitting only when the cart grid
    ''' has more than one row.
    ''' </summary>
    Public Sub showPayTableOrder()
        xPanel_TableOptions.Location = New Point(5000, 5000)
        lblPrinterLogsRightByTablePay.Text = lblPrinterLogsRightByTable.Text

        xPanel_PayTable.Location = New Point(15, 20)

        xPanel_Split.Location = New Point(5000, 5000)
        xPanel_Login.Location = New Point(5000, 5000)

        pnlHideSplit.Visible = True
        voucherToUse = New List(Of voucherToUseDTO)
        btnGiftVoucher2.Text = "Gift Voucher" & vbNewLine
        btnSplit.Enabled = False
        If dgTableCart.RowCount > 1 Then
            btnSplit.Enabled = True
        End If
        ' Replays earlier partial payments through the same steps the buttons use. Each amount
        ' becomes the entered amount, is normalised by YYmakeDouble and is added under the type
        ' returned by returnPaidType. It is then taken off the remaining total shown.
        If partialPaidSoFarDTO.Count > 0 Then
            Dim I As Integer
            For I = 0 To partialPaidSoFarDTO.Count - 1
                YYtheLabel = partialPaidSoFarDTO(I).t_amountProperty
                YYAmountEntered = CDbl(YYtheLabel)
                YYmakeDouble()
                YYpopulatePayment(returnPaidType(partialPaidSoFarDTO(I).t_paidByProperty))
                YYremainingTotal = YYremainingTotal - YYAmountEntered
                txtTotal_2.Text = String.Format("{0:C}", CDbl(YYremainingTotal))
            Next
        End If
    End Sub
    ''' <summary>
    ''' Maps a stored payment index to a method name: 0 Cash, 1 VISA, 2 MasterCard, 3 Amex, 4
    ''' Eftpos. Any other value, including negatives, falls back to Cash.
    ''' </summary>
    Public Function returnPaidType(ByVal theIndex As Integer) As String
        Dim theType As String = "Cash"
        If theIndex = 0 Then
            theType = "Cash"
        ElseIf theIndex = 1 Then
            theType = "VISA"
        ElseIf theIndex = 2 Then
            theType = "MasterCard"
        ElseIf theIndex = 3 Then
            theType = "Amex"
        ElseIf theIndex = 4 Then
            theType = "Eftpos"
        Else
            theType = "Cash"
        End If
        Return theType
    End Function
    ''' <summary>
    ''' Returns to the main view by moving the pay panel off screen and shrinking the covering panel
    ''' to zero size.
    ''' </summary>
    Public Sub showMainPanel_2()

        xPanel_PayTable.Location = New Point(5000, 5000)

        xPanel_Main.Visible = True

        panelToHideMainForm.Size = New Point(0, 0)

    End Sub
    ''' <summary>
    ''' Resets every YY payment field and the labels to the start of a new payment. The remaining
    ''' total starts from XXlblTotal, so that value must already be set before this is called.
    ''' </summary>
    Public Sub setTableOrderLabels()
        EFTPOSDetails = ""
        YYtheLabel = ""
        YYAmountEntered = 0
        YYDotEntered = 0
        YYpaymentMethod = ""
        YYallPayments = New List(Of paymentDTO)
        YYEFTPOSOrderTotal = 0
        YYdoCreateOrder = 0
        YYdoNotExit = 0
        YYprocessIndex = 0
        lblAlreadyPaid_2.Text = ""
        YYremainingTotal = XXlblTotal

        lblTotal_2_2.Text = String.Format("{0:C}", XXlblTotal)
        txtTotal_2.Text = String.Format("{0:C}", XXlblTotal)
        txtAmountEntered_2.Text = String.Format("{0:C}", 0)
        txtChange_2.Text = String.Format("{0:C}", 0)
        YYmakeDouble()
    End Sub
    ''' <summary>
    ''' Creates the Tyro terminal adapter on first use and attaches its receipt, error and
    ''' completion handlers only in that branch. Later reads return the same instance without adding
    ''' handlers again. If attaching a handler throws, only a message is shown and the adapter is
    ''' still returned.
    ''' </summary>
    Private ReadOnly Property YYadapter() As TerminalAdapter

        Get
            If Me.YY_adapter Is Nothing Then
                Me.YY_adapter = New TerminalAdapter(New Tyro.Integ.Domain.POSInformation("ELRODEX POS", "ELRODEX POS", "12.0.0", ""))
                Try
                    AddHandler Me.YY_adapter.ReceiptReturned, AddressOf YYReceiptReturned
                    AddHandler Me.YY_adapter.ErrorOccured, AddressOf YYErrorOccured
                    AddHandler Me.YY_adapter.TransactionCompleted, AddressOf YYTransactionCompleted

                Catch ex As Exception
                    MessageBox.Show("An error has occurred while trying to connect with Tyro, more details: " + ex.Message)
                End Try
            End If
            Return Me.YY_adapter
        End Get

    End Property

    ''' <summary>
    ''' When the terminal asks for a signature, the receipt text is printed with a signature line
    ''' and marked as the merchant copy. The text of every receipt is also appended to
    ''' EFTPOSDetails, one per line.
    ''' </summary>
    Private Sub YYReceiptReturned(ByVal receipt As Tyro.Integ.Domain.Receipt)
        ' Include a signature line on the merchant copy
        If receipt.IsSignatureRequired Then
            Dim aaa As New List(Of productDTO)
            Dim p1 As New productDTO
            p1.t_productProperty = receipt.Text & vbNewLine & vbNewLine & vbNewLine & "Customer Signature: .........................." & vbNewLine & vbNewLine & "** Merchant Copy **"
            aaa.Add(p1)
            printTyroSignature(aaa)
        End If
        EFTPOSDetails = EFTPOSDetails & receipt.Text & vbNewLine
    End Sub

    ' Notifies the merchant that a transaction has completed
    Private Sub YYTransactionCompleted(ByVal transaction As Tyro.Integ.Domain.Transaction)
        'log the transaction details
        Dim xorderObj As New orderDAOImpl
        ' Logs the terminal outcome before acting on it. The amount comes from YYEFTPOSOrderTotal,
        ' which the button set when it started the purchase, not from the transaction itself.
        Dim xtyroDTO As New tyroDTO

        xtyroDTO.t_amountProperty = YYEFTPOSOrderTotal
        xtyroDTO.t_statusProperty = transaction.Status
        xtyroDTO.t_resultProperty = transaction.Result
        xtyroDTO.t_auth_codeProperty = transaction.AuthorisationCode
        xtyroDTO.t_trans_refProperty = transaction.ReferenceNumber
        xtyroDTO.t_card_typeProperty = transaction.CardType
        xtyroDTO.t_gen_trans_idProperty = transaction.ID

        xorderObj.insertTyroTransaction(xtyroDTO)

        'If the transaction is successful
        If transaction.Result = "APPROVED" Then
            ' An approved result records the payment using YYprocessIndex, saved by the button
            ' that started the purchase. Any other result shows the result text and clears the
            ' entered amount, so nothing is recorded.
            YYEftposAddTo(YYprocessIndex)
        Else
            frmError.lblError.Text = "Eftpos transaction result: " & transaction.Result & ", please try again!"
            hideThenShow(0)
            YYdoClear()
            YYmakeDouble()
        End If
    End Sub

    ' Notifies the merchant that an error has occured in the transaction, and provides additional details.
    Private Sub YYErrorOccured(ByVal [error] As Tyro.Integ.Domain.[Error])
        ' A terminal error shows the message and whether the transaction had started, then clears
        ' the entered amount, so no payment is recorded.
        frmError.lblError.Text = "Error while using EFTPOS! Try again!" & vbNewLine & String.Format("ERROR: {0} {1}Transaction Started: {2}", [error].ErrorMessage, System.Environment.NewLine, [error].TransactionStarted)
        hideThenShow(0)
        YYdoClear()
        YYmakeDouble()
    End Sub
    ''' <summary>
    ''' Cash needs no device. The entered amount is added as a cash payment and taken off the
    ''' remaining total, and doPay is called once the shown remaining total is zero or below.
    ''' </summary>
    Private Sub YYbtnCash_Click(ByVal sender As System.Object,
    ByVal e As System.EventArgs) Handles btnCash_2_2.Click
        ' When barcodeFlag is 1, the click is passed to enterKeyPressed instead and no payment is
        ' taken; the other payment buttons check this the same way.
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        YYpopulatePayment("Cash")
        YYremainingTotal = YYremainingTotal - YYAmountEntered
        txtTotal_2.Text = String.Format("{0:C}", CDbl(YYremainingTotal))
        If txtTotal_2.Text <= 0 Then
            doPay()
        End If
    End Sub

    ''' <summary>
    ''' Card payment without a card type (index 0 for direct recording and Tyro). The Visa,
    ''' MasterCard and Amex handlers below follow the same steps with indexes 1, 2 and 3.
    ''' </summary>
    Private Sub YYbtnEftpos_Click(ByVal sender As System.Object,
    ByVal e As System.EventArgs) Handles btnEftpos_2_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        Dim theTotal As Double = YYAmountEntered
        ' With nothing typed, the whole remaining total is charged. Example: 45.50 remaining and
        ' no entry gives a 45.50 charge. An empty label is first set to 0 so the conversion does
        ' not fail.
        If YYAmountEntered = 0 Then
            If txtTotal_2.Text = "" Then
                txtTotal_2.Text = "0"
            End If
            theTotal = CDbl(txtTotal_2.Text)
            YYtheLabel = theTotal
            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()
        End If
        ' Rejects amounts above the remaining total. Example: 60 typed against 45.50 remaining
        ' shows 45.50 as the limit and clears the entry.
        If theTotal > CDbl(txtTotal_2.Text) Then
            frmInformation.lblInformation.Text = "Please enter an amount: " & vbNewLine & _
                "- less than the remaining or equal to: " & CDbl(txtTotal_2.Text).ToString("c", New CultureInfo(defaultCulture, False))
            hideThenShow(1)
            YYdoClear()
            YYmakeDouble()
        Else
            ' Three routes, checked in order: PC EFTPOS when enabled, then Tyro, otherwise record
            ' the payment directly with no device.
            If optionsDTO.isPCEftposProperty = 1 Then
                ' Under either of two business-specific conditions, PC EFTPOS is skipped and the
                ' payment is recorded directly.
                If (invoiceDTO.t_businessNameProperty.ToUpper.Contains("DORNERIA") And isServer = 0) Then
                    YYEftposAddTo(0)
                ElseIf (invoiceDTO.t_businessNameProperty.ToUpper.Contains("CASSANDRA") And optionsDTO.T_cashDrawerProperty.ToUpper.Contains("DINE IN ")) Then
                    YYEftposAddTo(0)
                Else
                    Try
                        ' Both indexes are set before the transaction is configured. The control
                        ' is told not to cut or auto-print receipts, and gets a random transaction
                        ' reference.
                        YYprocessIndex = 0
                        processIndex = 4
                        pcEftpos.whereFrom = 1
                        pcEftpos.AxCsdEft1.CutReceipt = False
                        pcEftpos.AxCsdEft1.ReceiptAutoPrint = False
                        pcEftpos.AxCsdEft1.TxnRef = CStr(RandomNumber(100000000, 1000))
                        ' A positive total is sent as transaction type P; zero or a negative total
                        ' is sent as type R.
                        If theTotal > 0 Then
                            pcEftpos.AxCsdEft1.TxnType = "P"
                        Else
                            pcEftpos.AxCsdEft1.TxnType = "R"
                        End If
                        pcEftpos.AxCsdEft1.AmtPurchase = Decimal.Parse(theTotal)
                        pcEftpos.AxCsdEft1.AmtCash = Decimal.Parse(0)
                        pcEftpos.AxCsdEft1.DoTransaction()
                    Catch ex As Exception
                        ' Any exception while configuring or starting the control is reported as
                        ' PC EFTPOS not being installed. The click then ends without recording a
                        ' payment.
                        frmError.lblError.Text = "PC EFTPOS is not installed on this machine!" & vbNewLine & _
                                                    "Disable this option in 'POS OPTIONS', then try again."
                        Me.Hide()
                        frmError.ShowDialog()
                        Me.Show()
                        Return
                    End Try
                End If


            ElseIf optionsDTO.isTyroProperty = 1 Then
                ' The Tyro amount is sent in cents; for example, 45.50 becomes 4550. The result
                ' comes back through YYTransactionCompleted, which reads the YYprocessIndex and
                ' YYEFTPOSOrderTotal set here.
                YYprocessIndex = 0
                YYEFTPOSOrderTotal = theTotal
                YYadapter.Purchase(Convert.ToInt32(Double.Parse((theTotal * 100).ToString)), 0)
            Else
                ' With no integrated terminal enabled, the card payment is recorded straight away.
                YYEftposAddTo(0)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Opens the gift voucher dialog, passing the remaining total. Nothing is recorded unless the
    ''' dialog added a voucher to voucherToUse.
    ''' </summary>
    Private Sub btnVoucher_Click(ByVal sender As System.Object,
        ByVal e As System.EventArgs) Handles btnVoucher.Click
        Dim totalVoucher As Double

        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        ' The voucher count before the dialog; a larger count afterwards means a new voucher was
        ' chosen.
        Dim oldvar As Integer = voucherToUse.Count
        frmGiftVouchers.orderRemaining = CDbl(txtTotal_2.Text)
        hideThenShow(13)
        If voucherToUse.Count > oldvar Then
            ' The button caption shows the total of all chosen vouchers. Only the newest voucher's
            ' amount is entered and recorded as a payment, so earlier vouchers are not added
            ' twice.
            btnVoucher.Text = "Gift Voucher" & vbNewLine
            Dim I As Integer
            For I = 0 To voucherToUse.Count - 1
                totalVoucher = totalVoucher + voucherToUse(I).t_voucherAmountProperty
            Next
            btnVoucher.Text = btnVoucher.Text & String.Format("{0:C}", CDbl(totalVoucher))
            YYtheLabel = voucherToUse(voucherToUse.Count - 1).t_voucherAmountProperty
            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()
            YYpopulatePayment("Voucher")
            txtTotal_2.Text = String.Format("{0:C}", CDbl(YYremainingTotal))
            ' The order is finished once the shown remaining total is zero or below.
            If txtTotal_2.Text <= 0 Then
                doPay()
            End If
        End If


    End Sub

    ''' <summary>
    ''' Visa follows the same flow as the Eftpos button, using index 1 for direct recording and
    ''' Tyro, and 5 for processIndex.
    ''' </summary>
    Private Sub YYbtnVisa_Click(ByVal sender As System.Object,
    ByVal e As System.EventArgs) Handles btnVisa_2.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        Dim theTotal As Double = YYAmountEntered
        If YYAmountEntered = 0 Then
            If txtTotal_2.Text = "" Then
                txtTotal_2.Text = "0"
            End If
            theTotal = CDbl(txtTotal_2.Text)
            YYtheLabel = theTotal
            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()
        End If
        If theTotal > CDbl(txtTotal_2.Text) Then
            frmInformation.lblInformation.Text = "Please enter an amount: " & vbNewLine & _
                "- less than the remaining or equal to: " & CDbl(txtTotal_2.Text).ToString("c", New CultureInfo(defaultCulture, False))
            hideThenShow(1)
            YYdoClear()
            YYmakeDouble()
        Else
            If optionsDTO.isPCEftposProperty = 1 Then
                If (invoiceDTO.t_businessNameProperty.ToUpper.Contains("DORNERIA") And isServer = 0) Then
                    YYEftposAddTo(1)
                ElseIf (invoiceDTO.t_businessNameProperty.ToUpper.Contains("CASSANDRA") And optionsDTO.T_cashDrawerProperty.ToUpper.Contains("DINE IN ")) Then
                    YYEftposAddTo(1)
                Else
                    Try
                        YYprocessIndex = 1
                        processIndex = 5
                        pcEftpos.whereFrom = 1
                        pcEftpos.AxCsdEft1.CutReceipt = False
                        pcEftpos.AxCsdEft1.ReceiptAutoPrint = False
                        pcEftpos.AxCsdEft1.TxnRef = CStr(RandomNumber(100000000, 1000))
                        If theTotal > 0 Then
                            pcEftpos.AxCsdEft1.TxnType = "P"
                        Else
                            pcEftpos.AxCsdEft1.TxnType = "R"
                        End If
                        pcEftpos.AxCsdEft1.AmtPurchase = Decimal.Parse(theTotal)
                        pcEftpos.AxCsdEft1.AmtCash = Decimal.Parse(0)
                        pcEftpos.AxCsdEft1.DoTransaction()
                    Catch ex As Exception
                        frmError.lblError.Text = "PC EFTPOS is not installed on this machine!" & vbNewLine & _
                                                    "Disable this option in 'POS OPTIONS', then try again."
                        Me.Hide()
                        frmError.ShowDialog()
                        Me.Show()
                        Return
                    End Try
                End If

            ElseIf optionsDTO.isTyroProperty = 1 Then
                YYprocessIndex = 1
                YYEFTPOSOrderTotal = theTotal
                YYadapter.Purchase(Convert.ToInt32(Double.Parse((theTotal * 100).ToString)), 0)
            Else
                YYEftposAddTo(1)
            End If
        End If

    End Sub

    ''' <summary>
    ''' MasterCard follows the same flow, using index 2 for direct recording and Tyro, and 6 for
    ''' processIndex.
    ''' </summary>
    Private Sub YYbtnMastercard_Click(ByVal sender As System.Object,
    ByVal e As System.EventArgs) Handles btnMastercard_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        Dim theTotal As Double = YYAmountEntered
        If YYAmountEntered = 0 Then
            If txtTotal_2.Text = "" Then
                txtTotal_2.Text = "0"
            End If
            theTotal = CDbl(txtTotal_2.Text)
            YYtheLabel = theTotal
            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()
        End If
        If theTotal > CDbl(txtTotal_2.Text) Then
            frmInformation.lblInformation.Text = "Please enter an amount: " & vbNewLine & _
                "- less than the remaining or equal to: " & CDbl(txtTotal_2.Text).ToString("c", New CultureInfo(defaultCulture, False))
            hideThenShow(1)
            YYdoClear()
            YYmakeDouble()
        Else
            If optionsDTO.isPCEftposProperty = 1 Then
                If (invoiceDTO.t_businessNameProperty.ToUpper.Contains("DORNERIA") And isServer = 0) Then
                    YYEftposAddTo(2)
                ElseIf (invoiceDTO.t_businessNameProperty.ToUpper.Contains("CASSANDRA") And optionsDTO.T_cashDrawerProperty.ToUpper.Contains("DINE IN ")) Then
                    YYEftposAddTo(2)
                Else
                    Try
                        YYprocessIndex = 2
                        processIndex = 6
                        pcEftpos.whereFrom = 1
                        pcEftpos.AxCsdEft1.CutReceipt = False
                        pcEftpos.AxCsdEft1.ReceiptAutoPrint = False
                        pcEftpos.AxCsdEft1.TxnRef = CStr(RandomNumber(100000000, 1000))
                        If theTotal > 0 Then
                            pcEftpos.AxCsdEft1.TxnType = "P"
                        Else
                            pcEftpos.AxCsdEft1.TxnType = "R"
                        End If
                        pcEftpos.AxCsdEft1.AmtPurchase = Decimal.Parse(theTotal)
                        pcEftpos.AxCsdEft1.AmtCash = Decimal.Parse(0)
                        pcEftpos.AxCsdEft1.DoTransaction()
                    Catch ex As Exception
                        frmError.lblError.Text = "PC EFTPOS is not installed on this machine!" & vbNewLine & _
                                                    "Disable this option in 'POS OPTIONS', then try again."
                        Me.Hide()
                        frmError.ShowDialog()
                        Me.Show()
                        Return
                    End Try
                End If

            ElseIf optionsDTO.isTyroProperty = 1 Then
                YYprocessIndex = 2
                YYEFTPOSOrderTotal = theTotal
                YYadapter.Purchase(Convert.ToInt32(Double.Parse((theTotal * 100).ToString)), 0)
            Else
                YYEftposAddTo(2)
            End If
        End If

    End Sub


    ''' <summary>
    ''' Amex follows the same flow, using index 3 for direct recording and Tyro, and 7 for
    ''' processIndex.
    ''' </summary>
    Private Sub YYbtnAmex_Click(ByVal sender As System.Object,
    ByVal e As System.EventArgs) Handles btnAmex_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        Dim theTotal As Double = YYAmountEntered
        If YYAmountEntered = 0 Then
            If txtTotal_2.Text = "" Then
                txtTotal_2.Text = "0"
            End If
            theTotal = CDbl(txtTotal_2.Text)
            YYtheLabel = theTotal
            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()
        End If
        If theTotal > CDbl(txtTotal_2.Text) Then
            frmInformation.lblInformation.Text = "Please enter an amount: " & vbNewLine & _
                "- less than the remaining or equal to: " & CDbl(txtTotal_2.Text).ToString("c", New CultureInfo(defaultCulture, False))
            hideThenShow(1)
            YYdoClear()
            YYmakeDouble()
        Else
            If optionsDTO.isPCEftposProperty = 1 Then
                If (invoiceDTO.t_businessNameProperty.ToUpper.Contains("DORNERIA") And isServer = 0) Then
                    YYEftposAddTo(3)
                ElseIf (invoiceDTO.t_businessNameProperty.ToUpper.Contains("CASSANDRA") And optionsDTO.T_cashDrawerProperty.ToUpper.Contains("DINE IN ")) Then
                    YYEftposAddTo(3)
                Else
                    Try
                        YYprocessIndex = 3
                        processIndex = 7
                        pcEftpos.whereFrom = 1
                        pcEftpos.AxCsdEft1.CutReceipt = False
                        pcEftpos.AxCsdEft1.ReceiptAutoPrint = False
                        pcEftpos.AxCsdEft1.TxnRef = CStr(RandomNumber(100000000, 1000))
                        If theTotal > 0 Then
                            pcEftpos.AxCsdEft1.TxnType = "P"
                        Else
                            pcEftpos.AxCsdEft1.TxnType = "R"
                        End If
                        pcEftpos.AxCsdEft1.AmtPurchase = Decimal.Parse(theTotal)
                        pcEftpos.AxCsdEft1.AmtCash = Decimal.Parse(0)
                        pcEftpos.AxCsdEft1.DoTransaction()
                    Catch ex As Exception
                        frmError.lblError.Text = "PC EFTPOS is not installed on this machine!" & vbNewLine & _
                                                    "Disable this option in 'POS OPTIONS', then try again."
                        Me.Hide()
                        frmError.ShowDialog()
                        Me.Show()
                        Return
                    End Try
                End If

            ElseIf optionsDTO.isTyroProperty = 1 Then
                YYprocessIndex = 3
                YYEFTPOSOrderTotal = theTotal
                ' As with the other cards, the Tyro purchase only starts here; the payment is
                ' recorded later, when YYTransactionCompleted receives an approved result.
                YYadapter.Purchase(Convert.ToInt32(Double.Parse((theTotal * 100).ToString)), 0)
            Else
                YYEftposAddTo(3)
            End If
        End If

    End Sub
End Class
