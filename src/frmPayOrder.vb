' Takes payment for one restaurant order, or for several orders at once when isMulti is 1, using
' an on-screen keypad that builds the tendered amount as text. Before showing the form, callers
' fill the shared fields orderTotal, orderRemaining, orderID, listOfOrders and isMulti, and
' closing the form resets some of them. Each payment button checks the amount, sets paymentMethod,
' then either records the payment at once or sends it to a card terminal, whose approval leads
' back into ProcessPayment or ProcessPaymentMulti. Those methods check the amount again, write
' payment rows through the order DAO, print the receipt, show any change and close the form. Split
' payments come back from frmSplitBill in allPayments and are recorded by createOrderSplit_2.
Imports JALRATIX.Common

Partial Public Class frmPayOrder

    ''' <summary>
    ''' Amount the order was opened with. Card payments may not exceed it, and the payment buttons
    ''' fall back to it when nothing has been typed.
    ''' </summary>
    Public Shared orderTotal As Double
    ''' <summary>
    ''' Balance still owed before this form's payment. The load handler adds any tips to it to show
    ''' the total due, and makeDouble measures change against it.
    ''' </summary>
    Public Shared orderRemaining As Double
    ''' <summary>
    ''' Single order being paid when isMulti is not 1; reset to 0 when the form closes.
    ''' </summary>
    Public Shared orderID As Integer = 0
    ''' <summary>
    ''' Orders paid together when isMulti is 1. createorderMuli_2 charges each entry's own total in
    ''' full, and the discount and tips buttons act on entry 0 only.
    ''' </summary>
    Public Shared listOfOrders As List(Of DTO.Order.paymentRestaurantDTO)
    ''' <summary>
    ''' A value of 1 selects the multi-order paths throughout the form; any other value pays orderID
    ''' alone.
    ''' </summary>
    Public Shared isMulti As Integer = 0
    ''' <summary>
    ''' Change owed after a split payment. It is cleared before the split dialog opens and read
    ''' afterwards by createOrderSplit_2, which shows it and, for a single order, stores it with the
    ''' order.
    ''' </summary>
    Public Shared changeFromSplit As Double
    ''' <summary>
    ''' Payments chosen in the split dialog, one entry per method and amount. paySplitOrderOneDTO
    ''' lowers these amounts in place as it shares them out.
    ''' </summary>
    Public Shared allPayments As New List(Of DTO.Order.paymentDTO)
    ''' <summary>
    ''' Reset to 0 on load and set to 1 just before the form closes after a discount or tip is
    ''' saved, so code that reads it after the form closes can tell the order changed.
    ''' </summary>
    Public Shared comeBackHere As Integer = 0

    ''' <summary>
    ''' Helper used here only for the numeric key check in t_pay_KeyPress.
    ''' </summary>
    Dim mainFunctions As New JALRATIX.Common.mainFunctions

    ''' <summary>
    ''' Escape closes the form, which runs FormClosing and its reset of the shared state.
    ''' </summary>
    Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Sends typed digits, from the top row or the number pad, to the same handlers as the
    ''' on-screen keypad, then moves focus back to the cash button. Only Keys.Decimal adds a dot.
    ''' </summary>
    Private Sub frmMaintainClients_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.NumPad0 Or e.KeyCode = Keys.D0 Then
            Call btn_0_Click(sender, e)
            btnCash.Select()
        ElseIf e.KeyCode = Keys.NumPad1 Or e.KeyCode = Keys.D1 Then
            Call btn_1_Click(sender, e)
            btnCash.Select()
        ElseIf e.KeyCode = Keys.NumPad2 Or e.KeyCode = Keys.D2 Then
            Call btn_2_Click(sender, e)
            btnCash.Select()
        ElseIf e.KeyCode = Keys.NumPad3 Or e.KeyCode = Keys.D3 Then
            Call btn_3_Click(sender, e)
            btnCash.Select()
        ElseIf e.KeyCode = Keys.NumPad4 Or e.KeyCode = Keys.D4 Then
            Call btn_4_Click(sender, e)
            btnCash.Select()
        ElseIf e.KeyCode = Keys.NumPad5 Or e.KeyCode = Keys.D5 Then
            Call btn_5_Click(sender, e)
            btnCash.Select()
        ElseIf e.KeyCode = Keys.NumPad6 Or e.KeyCode = Keys.D6 Then
            Call btn_6_Click(sender, e)
            btnCash.Select()
        ElseIf e.KeyCode = Keys.NumPad7 Or e.KeyCode = Keys.D7 Then
            Call btn_7_Click(sender, e)
            btnCash.Select()
        ElseIf e.KeyCode = Keys.NumPad8 Or e.KeyCode = Keys.D8 Then
            Call btn_8_Click(sender, e)
            btnCash.Select()
        ElseIf e.KeyCode = Keys.NumPad9 Or e.KeyCode = Keys.D9 Then
            Call btn_9_Click(sender, e)
            btnCash.Select()
        ElseIf e.KeyCode = Keys.Decimal Then
            btn_Dot_Click(sender, e)
            btnCash.Select()
        End If
    End Sub

    ''' <summary>
    ''' Clears the order selection and any collected terminal receipt text, so the next payment
    ''' starts empty. orderTotal, orderRemaining and allPayments are not touched here.
    ''' </summary>
    Private Sub frmMaintainClients_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        listOfOrders = New List(Of DTO.Order.paymentRestaurantDTO)
        orderID = 0
        isMulti = 0
        EFTPOSDetails = ""
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Terminal adapter, created on first use by YYadapter and kept for the life of the form, so
    ''' its event handlers are attached only once.
    ''' </summary>
    Private YY_adapter As Tyro.Integ.TerminalAdapter
    Private YY_posInfo As Tyro.Integ.Domain.POSInformation

    ''' <summary>
    ''' Builds the adapter lazily with the POS identity strings, then wires the receipt, error and
    ''' completion events. Purchase calls made through it report back through those three handlers
    ''' instead of returning a result. If wiring fails, a message is shown but the adapter is still
    ''' returned.
    ''' </summary>
    Private ReadOnly Property YYadapter() As Tyro.Integ.TerminalAdapter
        Get
            If YY_adapter Is Nothing Then
                YY_adapter = New Tyro.Integ.TerminalAdapter(New Tyro.Integ.Domain.POSInformation("ELRODEX POS", "ELRODEX POS", "12.0.0", ""))
                Try
                    'First, we need to define what kind of information our app needs
                    'in this example we want to know what receipts are being outputed from the terminal
                    AddHandler YY_adapter.ReceiptReturned, AddressOf YYReceiptReturned
                    'Next, we want to do something with errors that might occur
                    AddHandler YY_adapter.ErrorOccured, AddressOf YYErrorOccured
                    'Finally, what happens once you get a transaction response back
                    AddHandler YY_adapter.TransactionCompleted, AddressOf YYTransactionCompleted

                Catch ex As Exception
                    MessageBox.Show("An error has occurred while trying to connect with Tyro, more details: " & ex.Message)
                End Try
            End If
            Return YY_adapter
        End Get
    End Property

    ''' <summary>
    ''' Set to 1 while createOrder_2 prints a completed order, and back to 0 afterwards.
    ''' </summary>
    Private doCreateOrder As Integer = 0
    Dim YYdoCreateOrder As Integer = 0
    ''' <summary>
    ''' Dollar amount sent with the last terminal purchase, kept so YYTransactionCompleted can log
    ''' it next to the terminal's reply.
    ''' </summary>
    Dim YYEFTPOSOrderTotal As Double
    ''' <summary>
    ''' Text gathered from terminal receipts. printOrder prints it in an EFTPOS section and then
    ''' empties it, and closing the form also empties it.
    ''' </summary>
    Public Shared EFTPOSDetails As String = ""

    ''' <summary>
    ''' Called by the terminal adapter for each receipt it produces. When a signature is needed, the
    ''' receipt text plus a signature line prints at once as a merchant copy. It is wrapped in a
    ''' one-item product list because printTyroSignature takes that type.
    ''' </summary>
    Private Sub YYReceiptReturned(ByVal receipt As Tyro.Integ.Domain.Receipt)

        If receipt.IsSignatureRequired Then

            Dim listOfSignaturesTemp As New List(Of DTO.Product.productDTO)
            Dim signatureDTO As New DTO.Product.productDTO
            signatureDTO.t_productProperty = receipt.Text + vbNewLine + vbNewLine + vbNewLine + "Customer Signature: .........................." + vbNewLine + vbNewLine + "** Merchant Copy **"
            listOfSignaturesTemp.Add(signatureDTO)
            Common.doPrint.printTyroSignature(listOfSignaturesTemp)
        End If
        ' Every receipt, signed or not, is added here so the customer's printed receipt can carry
        ' the terminal details.
        EFTPOSDetails = EFTPOSDetails + receipt.Text + vbNewLine

    End Sub

    ''' <summary>
    ''' Logs each completed terminal transaction, approved or not, with its status, result, auth
    ''' code, reference, card type and ID. The amount logged comes from YYEFTPOSOrderTotal, because
    ''' the transaction object is not read for it.
    ''' </summary>
    Private Sub YYTransactionCompleted(ByVal transaction As Tyro.Integ.Domain.Transaction)
        Dim orderDao As New JALRATIX.DAO.Order.orderDAOImpl
        Dim tyroDTO As New JALRATIX.DTO.Order.tyroDTO
        tyroDTO.t_amountProperty = YYEFTPOSOrderTotal
        tyroDTO.t_statusProperty = transaction.Status
        tyroDTO.t_resultProperty = transaction.Result
        tyroDTO.t_auth_codeProperty = transaction.AuthorisationCode
        tyroDTO.t_trans_refProperty = transaction.ReferenceNumber
        tyroDTO.t_card_typeProperty = transaction.CardType
        tyroDTO.t_gen_trans_idProperty = transaction.ID
        orderDao.insertTyroTransaction(tyroDTO)

        ' Only an "APPROVED" result records the payment. It goes through the same single or multi
        ' path as a payment without a terminal, so the amount and method set before Purchase must
        ' still be on the form. Any other result shows an error and leaves the form open for
        ' another try.
        If transaction.Result = "APPROVED" Then
            If isMulti = 1 Then
                Call ProcessPaymentMulti()
            Else
                Call ProcessPayment()
            End If
        Else
            frmError.lblError.Text = "Eftpos transaction result: " + transaction.Result + ", please try again!"
            ' Disabling the form while the dialog is open stops further button presses from
            ' starting another payment.
            Me.Enabled = False
            frmError.ShowDialog()
            Me.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Shows the adapter's error text and whether the transaction had started; no payment is
    ''' recorded here.
    ''' </summary>
    Private Sub YYErrorOccured(ByVal [error] As Tyro.Integ.Domain.[Error])
        frmError.lblError.Text = "Error while using EFTPOS! Try again!" & vbNewLine & String.Format("ERROR: {0} {1}Transaction Started: {2}", [error].ErrorMessage, System.Environment.NewLine, [error].TransactionStarted)
        Me.Enabled = False
        frmError.ShowDialog()
        Me.Enabled = True
    End Sub


    ''' <summary>
    ''' Sizes the form for the configured screen width, then shows the amounts due with any tip
    ''' already in lblTipsTotal included.
    ''' </summary>
    Private Sub frmPayOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Common.Constants.screenSize = 1080 And Screen.PrimaryScreen.Bounds.Height = 720 Then
            Me.Width = 920
            Panel1.Width = 892
        ElseIf Common.Constants.screenSize = 1366 Then
            Me.Width = 920
            Panel1.Width = 892
        ElseIf Common.Constants.screenSize = 1280 Then
            Me.Width = 835
            Panel1.Width = 807
        End If

        btnCash.Select()
        comeBackHere = 0
        ' The label text is converted to a number for this comparison, so it must hold a numeric
        ' value.
        If lblTipsTotal.Text > 0 Then
            ' Change starts negative and equals the full amount due. Example: orderRemaining 40
            ' and tips 5 show a total of $45.00 and change of -$45.00.
            lblChange.Text = ((orderRemaining * -1 + CDbl(lblTipsTotal.Text) * -1).ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False)))
            txtTotal.Text = ((orderRemaining + (CDbl(lblTipsTotal.Text))).ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False)))
        Else
            lblChange.Text = ((orderRemaining * -1).ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False)))
            txtTotal.Text = (orderRemaining.ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False)))
        End If
        lblOrderTotal.Text = txtTotal.Text
        lblRemaining.Text = txtTotal.Text
        ' Shows the total plus 3 percent; for a $45.00 total this is $46.35.
        lbl3Percent.Text = (CDbl(txtTotal.Text) * 1.03).ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False))

        ' Discounts are offered only when the current user is an admin.
        If Common.Constants.isAdmin = 0 Then
            btnDiscount.Enabled = False
        Else
            btnDiscount.Enabled = True
        End If

        ' The banknote shortcut buttons change only for cultures other than en-AU. ar-AE shows
        ' them with local note images, any other culture hides them, and under en-AU they keep
        ' their designer state.
        If Common.Constants.defaultCulture <> "en-AU" Then
            If Common.Constants.defaultCulture = "ar-AE" Then
                btn5Dollars_2.Visible = True
                btn10Dollars_2.Visible = True
                btn20Dollars_2.Visible = True
                btn50Dollars_2.Visible = True
                btn50Dollars_2.BackgroundImage = My.Resources.dhs_50
                btn20Dollars_2.BackgroundImage = My.Resources.dhs_20
                btn10Dollars_2.BackgroundImage = My.Resources.dhs_10
                btn5Dollars_2.BackgroundImage = My.Resources.dhs_5
            Else
                btn5Dollars_2.Visible = False
                btn10Dollars_2.Visible = False
                btn20Dollars_2.Visible = False
                btn50Dollars_2.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Passes key presses to checkIfNumberIsDouble, which filters them for numeric input.
    ''' </summary>
    Private Sub t_pay_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Typed amount as text, built one key at a time; AmountEntered always holds its parsed value.
    ''' </summary>
    Dim theLabel As String = ""
    Private AmountEntered As Double
    ''' <summary>
    ''' Number of dot presses since the last clear; only the first one adds a dot.
    ''' </summary>
    Dim DotEntered As Integer = 0
    ''' <summary>
    ''' Method name stored with the payment and printed on the receipt. Each payment button sets it
    ''' just before processing.
    ''' </summary>
    Dim paymentMethod As String = ""
    ''' <summary>
    ''' Running sum of split payments, reset when the split dialog opens.
    ''' </summary>
    Dim totalAmountPaid As Double = 0

    ''' <summary>
    ''' Adds a decimal point on the first press only. The text is parsed unless it is just ".",
    ''' which CDbl cannot read. "12." parses as 12, so the display does not change until a digit
    ''' follows.
    ''' </summary>
    Private Sub btn_Dot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Dot.Click
        DotEntered = DotEntered + 1
        If DotEntered = 1 Then
            theLabel = theLabel + "."
            If theLabel <> "." Then
                AmountEntered = CDbl(theLabel)
            End If
        End If
        makeDouble()
    End Sub

    Private Sub btn_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_0.Click
        ' Appending and then parsing again keeps AmountEntered in step with the text: "12."
        ' followed by 5 gives "12.5", shown as $12.50.
        theLabel = theLabel + "0"
        AmountEntered = CDbl(theLabel)
        makeDouble()
    End Sub

    Private Sub btn_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_1.Click
        theLabel = theLabel + "1"
        AmountEntered = CDbl(theLabel)
        makeDouble()
    End Sub

    Private Sub btn_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_2.Click
        theLabel = theLabel + "2"
        AmountEntered = CDbl(theLabel)
        makeDouble()
    End Sub

    Private Sub btn_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_3.Click
        theLabel = theLabel + "3"
        AmountEntered = CDbl(theLabel)
        makeDouble()
    End Sub

    Private Sub btn_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_4.Click
        theLabel = theLabel + "4"
        AmountEntered = CDbl(theLabel)
        makeDouble()
    End Sub

    Private Sub btn_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_5.Click
        theLabel = theLabel + "5"
        AmountEntered = CDbl(theLabel)
        makeDouble()
    End Sub

    Private Sub btn_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_6.Click
        theLabel = theLabel + "6"
        AmountEntered = CDbl(theLabel)
        makeDouble()
    End Sub

    Private Sub btn_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_7.Click
        theLabel = theLabel + "7"
        AmountEntered = CDbl(theLabel)
        makeDouble()
    End Sub

    Private Sub btn_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_8.Click
        theLabel = theLabel + "8"
        AmountEntered = CDbl(theLabel)
        makeDouble()
    End Sub

    Private Sub btn_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_9.Click
        theLabel = theLabel + "9"
        AmountEntered = CDbl(theLabel)
        makeDouble()
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        doClear()
    End Sub

    ''' <summary>
    ''' Returns the keypad to empty: amount 0, no dot, and a refreshed display, so change again
    ''' shows the full negative amount due.
    ''' </summary>
    Sub doClear()
        theLabel = ""
        AmountEntered = 0
        DotEntered = 0
        makeDouble()
    End Sub

    ''' <summary>
    ''' Refreshes the three amount displays from AmountEntered. Change is the amount entered minus
    ''' the remaining balance plus tips: 50 entered against 42.50 remaining and 0 tips shows $7.50.
    ''' A negative figure means more is owed.
    ''' </summary>
    Sub makeDouble()
        ' The payment methods read these texts back with CDbl, so this must run after every change
        ' to AmountEntered.
        txtAmountEntered.Text = AmountEntered.ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False))
        lblChange.Text = (AmountEntered - (orderRemaining + CDbl(lblTipsTotal.Text))).ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False))
        txtTotal.Text = ((orderRemaining + CDbl(lblTipsTotal.Text))).ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False))
    End Sub

    ''' <summary>
    ''' Moves a currency amount to the nearest multiple of five cents, using the last character of
    ''' its text as the cent digit. Digits 1, 2, 6 and 7 go down; 3, 4, 8 and 9 go up; 0 and 5 stay.
    ''' Example: 12.38 ends in 8 and becomes 12.40. Negative amounts move the same way in size, so
    ''' -12.38 becomes -12.40. A zero amount returns the text unchanged.
    ''' </summary>
    Function removeDecimalDigit(ByVal theNumberString As String, ByVal theNumber As Double) As String
        Dim theResultString As String = ""
        ' The last character must be a digit, or CInt throws.
        Dim lastDigit As Integer = CInt(theNumberString.Substring(theNumberString.Length - 1))
        Dim tNUMBER As Double
        theResultString = theNumberString
        If theNumber > 0 Then
            If lastDigit = 0 Then

            ElseIf lastDigit = 1 Then
                tNUMBER = theNumber - 0.01
                theResultString = tNUMBER.ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False))
            ElseIf lastDigit = 2 Then
                tNUMBER = theNumber - 0.02
                theResultString = tNUMBER.ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False))
            ElseIf lastDigit = 3 Then
                tNUMBER = theNumber + 0.02
                theResultString = tNUMBER.ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False))
            ElseIf lastDigit = 4 Then
                tNUMBER = theNumber + 0.01
                theResultString = tNUMBER.ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False))
            ElseIf lastDigit = 5 Then

            ElseIf lastDigit = 6 Then
                tNUMBER = theNumber - 0.01
                theResultString = tNUMBER.ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False))
            ElseIf lastDigit = 7 Then
                tNUMBER = theNumber - 0.02
                theResultString = tNUMBER.ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False))
            ElseIf lastDigit = 8 Then
                tNUMBER = theNumber + 0.02
                theResultString = tNUMBER.ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False))
            ElseIf lastDigit = 9 Then
                tNUMBER = theNumber + 0.01
                theResultString = tNUMBER.ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False))
            End If
        ElseIf theNumber < 0 Then
            If lastDigit = 0 Then

            ElseIf lastDigit = 1 Then
                tNUMBER = theNumber + 0.01
                theResultString = tNUMBER.ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False))
            ElseIf lastDigit = 2 Then
                tNUMBER = theNumber + 0.02
                theResultString = tNUMBER.ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False))
            ElseIf lastDigit = 3 Then
                tNUMBER = theNumber - 0.02
                theResultString = tNUMBER.ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False))
            ElseIf lastDigit = 4 Then
                tNUMBER = theNumber - 0.01
                theResultString = tNUMBER.ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False))
            ElseIf lastDigit = 5 Then

            ElseIf lastDigit = 6 Then
                tNUMBER = theNumber + 0.01
                theResultString = tNUMBER.ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False))
            ElseIf lastDigit = 7 Then
                tNUMBER = theNumber + 0.02
                theResultString = tNUMBER.ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False))
            ElseIf lastDigit = 8 Then
                tNUMBER = theNumber - 0.02
                theResultString = tNUMBER.ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False))
            ElseIf lastDigit = 9 Then
                tNUMBER = theNumber - 0.01
                theResultString = tNUMBER.ToString("c", New Globalization.CultureInfo(Common.Constants.defaultCulture, False))
            End If
        End If
        Return theResultString
    End Function

    Private Sub btnCash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub btnEftpos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Opens the split dialog with the order total and the customer to charge, then records the
    ''' payments it returns. For a single order the customer comes from the order record. A label
    ''' containing " ," (several orders) or a lookup that finds no order uses 1000.
    ''' </summary>
    Private Sub btnSplit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSplit.Click
        changeFromSplit = 0
        totalAmountPaid = 0
        Try
            If lblOrderID.Text.Contains(" ,") = False Then
                Dim theOrder As New DTO.Order.orderDTO
                Dim orderDAO As New JALRATIX.DAO.Order.orderDAOImpl
                theOrder = orderDAO.getOrders(CInt(lblOrderID.Text))
                If theOrder.t_orderIDProperty > 0 Then
                    frmSplitBill.YYcustomerID = theOrder.t_customerIDProperty
                Else
                    frmSplitBill.YYcustomerID = 1000
                End If
            Else
                frmSplitBill.YYcustomerID = 1000
            End If
        Catch ex As Exception

        End Try
        frmSplitBill.lblTotal.Text = lblOrderTotal.Text
        ' The remaining and total labels both start at the full order total, and nothing counts as
        ' paid yet.
        frmSplitBill.lblRemaining.Text = String.Format("{0:C}", lblOrderTotal.Text)
        frmSplitBill.lblAlreadyPaid.Text = String.Format("{0:C}", 0)
        frmSplitBill.YYorderTotal = CDbl(lblOrderTotal.Text)
        frmSplitBill.YYremainingTotal = CDbl(lblOrderTotal.Text)
        Try
            Me.Enabled = False
            frmSplitBill.ShowDialog()
            Me.Enabled = True
        Catch ex As Exception

        End Try

        ' A null list means there is nothing to record.
        If allPayments Is Nothing Then

            Exit Sub
        End If

        ' Only card methods are summed, because a card cannot give change. Cash can overpay, and
        ' its surplus comes back in changeFromSplit.
        Dim valueToCheck As Double = 0
        For n As Integer = 0 To allPayments.Count - 1
            If allPayments(n).t_paymentMethodProperty = "Eftpos" Then
                valueToCheck += allPayments(n).paidProperty
            ElseIf allPayments(n).t_paymentMethodProperty = "Visa" Then
                valueToCheck += allPayments(n).paidProperty
            ElseIf allPayments(n).t_paymentMethodProperty = "MasterCard" Then
                valueToCheck += allPayments(n).paidProperty
            ElseIf allPayments(n).t_paymentMethodProperty = "Amex" Then
                valueToCheck += allPayments(n).paidProperty
            End If
        Next
        If valueToCheck > 0 Then
            ' Card payments together above orderTotal are rejected, and the keypad is cleared
            ' without recording anything.
            If valueToCheck > orderTotal Then
                frmError.lblError.Text = "Please enter an amount less than: " & String.Format("{0:C}", orderTotal)
                Me.Enabled = False
                frmError.ShowDialog()
                Me.Enabled = True

                doClear()
                Exit Sub
            End If
            isMultiPay = 2
            createOrderSplit_2()
        Else
            createOrderSplit_2()
        End If

    End Sub

    ''' <summary>
    ''' Walks the split payments in order. Each one is added to totalAmountPaid and to a receipt
    ''' line giving the method, amount, date and time. Methods other than the six named ones are
    ''' skipped. For a single order, one payment row is written per entry here. Several orders
    ''' instead share the payments out in paySplitOrderOneDTO. Change is then stored and shown,
    ''' receipts print, and the form closes.
    ''' </summary>
    Sub createOrderSplit_2()


        Dim extraText As String = ""
        For n As Integer = 0 To allPayments.Count - 1
            If allPayments(n).t_paymentMethodProperty = "Cash" Then
                totalAmountPaid += allPayments(n).paidProperty
                extraText = extraText + vbNewLine + "Cash: " + String.Format("{0:C}", allPayments(n).paidProperty) + "; " + Format(Now(), "dddd, dd MMM yyyy") + " at " + Now.ToString("HH:mm") + ""
                ' For several orders, rows are written later for each order, so writing them here
                ' too would record them twice.
                If isMulti <> 1 Then
                    addPay("Cash", allPayments(n).paidProperty, orderID)
                End If
            ElseIf allPayments(n).t_paymentMethodProperty = "Eftpos" Then
                totalAmountPaid += allPayments(n).paidProperty
                extraText = extraText + vbNewLine + "Eftpos: " + String.Format("{0:C}", allPayments(n).paidProperty) + "; " + Format(Now(), "dddd, dd MMM yyyy") + " at " + Now.ToString("HH:mm") + ""
                If isMulti <> 1 Then
                    addPay("Eftpos", allPayments(n).paidProperty, orderID)
                End If
            ElseIf allPayments(n).t_paymentMethodProperty = "Visa" Then
                totalAmountPaid += allPayments(n).paidProperty
                extraText = extraText + vbNewLine + "Visa: " + String.Format("{0:C}", allPayments(n).paidProperty) + "; " + Format(Now(), "dddd, dd MMM yyyy") + " at " + Now.ToString("HH:mm") + ""
                If isMulti <> 1 Then
                    addPay("Visa", allPayments(n).paidProperty, orderID)
                End If
            ElseIf allPayments(n).t_paymentMethodProperty = "MasterCard" Then
                totalAmountPaid += allPayments(n).paidProperty
                extraText = extraText + vbNewLine + "MasterCard: " + String.Format("{0:C}", allPayments(n).paidProperty) + "; " + Format(Now(), "dddd, dd MMM yyyy") + " at " + Now.ToString("HH:mm") + ""
                If isMulti <> 1 Then
                    addPay("MasterCard", allPayments(n).paidProperty, orderID)
                End If
            ElseIf allPayments(n).t_paymentMethodProperty = "Amex" Then
                totalAmountPaid += allPayments(n).paidProperty
                extraText = extraText + vbNewLine + "Amex: " + String.Format("{0:C}", allPayments(n).paidProperty) + "; " + Format(Now(), "dddd, dd MMM yyyy") + " at " + Now.ToString("HH:mm") + ""
                If isMulti <> 1 Then
                    addPay("Amex", allPayments(n).paidProperty, orderID)
                End If
            ElseIf allPayments(n).t_paymentMethodProperty = "Loyalty" Then
                totalAmountPaid += allPayments(n).paidProperty
                extraText = extraText + vbNewLine + "Loyalty: " + String.Format("{0:C}", allPayments(n).paidProperty) + "; " + Format(Now(), "dddd, dd MMM yyyy") + " at " + Now.ToString("HH:mm") + ""
                If isMulti <> 1 Then
                    addPay("Loyalty", allPayments(n).paidProperty, orderID)
                End If
            End If
        Next

        extraText = extraText + vbNewLine

        If isMulti <> 1 Then
            ' With change, the order stores the paid total plus change: a $45 total with $5 change
            ' stores $50 tendered and $5 change.
            If changeFromSplit = 0 Then
                Call printOrder(CDbl(lblOrderTotal.Text), "", extraText, 0)
            Else
                Dim orderDao As New JALRATIX.DAO.Order.orderDAOImpl
                orderDao.updateOrderChange(orderID, CDbl(lblOrderTotal.Text) + changeFromSplit, changeFromSplit)
                printOrder(CDbl(lblOrderTotal.Text), String.Format("{0:C}", changeFromSplit), extraText, 0)
                frmInformation.lblInformation.Text = "Change Due: " + String.Format("{0:C}", changeFromSplit)
                Me.Enabled = False
                frmInformation.ShowDialog()
                Me.Enabled = True
            End If
        Else
            ' Shares the payments across the orders before printing; this reduces the amounts held
            ' in allPayments.
            paySplitOrderOneDTO(allPayments)

            Dim printReceiptDTO As New List(Of DTO.Printing.printOrderSmallDTO)
            Dim orderDao As New JALRATIX.DAO.Order.orderDAOImpl

            ' The receipt lists every order in the group.
            Dim listOfOrderIDs As New List(Of Integer)
            For n As Integer = 0 To listOfOrders.Count - 1
                listOfOrderIDs.Add(CInt(listOfOrders(n).OrderIDProperty))
            Next

            If changeFromSplit = 0 Then
                printReceiptDTO = Common.mainFunctions.printMultiSmallReceipt(String.Format("{0:C}", 0), listOfOrderIDs, extraText, 0, lblOrderID.Text, 0)
            Else
                printReceiptDTO = Common.mainFunctions.printMultiSmallReceipt(String.Format("{0:C}", 0), listOfOrderIDs, extraText, 0, lblOrderID.Text, 0)
                frmInformation.lblInformation.Text = "Change Due: " + String.Format("{0:C}", changeFromSplit)
                Me.Enabled = False
                frmInformation.ShowDialog()
                Me.Enabled = True
            End If


            Common.doPrint.printReceipt_DTO = printReceiptDTO
            Try
                ' The drawer opens either way; the receipt prints automatically only when the
                ' always-print option is 1. Print errors on this path are ignored.
                If Common.Constants.optionsDTO.alwaysPrintProperty = 1 Then
                    Common.mainFunctions.opendrawer()
                    Common.doPrint.printReceipt()
                Else
                    Common.mainFunctions.opendrawer()
                End If
            Catch ex As Exception

            End Try

            Me.Enabled = True
        End If

        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds and outputs the receipt for orderID. doPrintLong 1 is the print or view request: it
    ''' shows a preview when showOnly is 1 and prints otherwise. doPrintLong 0 is the path after
    ''' payment: the drawer opens and the receipt prints only if always-print is on.
    ''' </summary>
    Sub printOrder(ByVal customerPaid As Double, ByVal changeLeft As String, ByVal printOnCashSection As String, ByVal doPrintLong As Integer)
        Dim printReceiptDTO As New List(Of DTO.Printing.printOrderSmallDTO)
        Dim orderDao As New JALRATIX.DAO.Order.orderDAOImpl

        Dim cashOrEftpos As String = ""
        ' Any terminal receipt text goes first and is then cleared, so a later receipt does not
        ' print it again.
        If EFTPOSDetails <> "" Then
            cashOrEftpos = cashOrEftpos + vbNewLine + "EFTPOS TRANS. DETAILS" + vbNewLine + "********************************" + vbNewLine + EFTPOSDetails + vbNewLine + vbNewLine
            EFTPOSDetails = ""
        End If
        ' The payment methods already stored for the order follow the terminal text.
        cashOrEftpos = cashOrEftpos + orderDao.getPaymentMethod(orderID, 1)

        printReceiptDTO = Common.mainFunctions.printSmallReceipt(orderID, cashOrEftpos, "", 0)

        Try
            Common.doPrint.printReceipt_DTO = printReceiptDTO
            Try
                If doPrintLong = 1 Then
                    If showOnly = 1 Then
                        printController.receiptToPrint = printReceiptDTO
                        printController.formNumber = 1
                        printController.ShowDialog()
                    Else
                        Common.doPrint.printReceipt()
                    End If
                Else
                    Try
                        If Common.Constants.optionsDTO.alwaysPrintProperty = 1 Then
                            Common.mainFunctions.opendrawer()
                            Common.doPrint.printReceipt()
                        Else
                            Common.mainFunctions.opendrawer()
                        End If
                    Catch ex As Exception
                        ' Failures are rethrown up to the outer handler, which shows a single
                        ' print error.
                        Throw
                    End Try

                End If
            Catch ex As Exception
                Throw
            End Try

        Catch ex As Exception
            frmError.btnCancel.Visible = False
            frmError.lblError.Text = "An error has occurred while trying to print your receipt!"
            Me.Enabled = False
            frmError.ShowDialog()
            Me.Enabled = True
        End Try


    End Sub

    ''' <summary>
    ''' Multi-order version of printOrder: one receipt covering listOfInvoices, labelled with the
    ''' order ID text with its line breaks removed. Unlike printOrder, it never opens the drawer; it
    ''' shows a preview when showOnly is 1 and prints otherwise.
    ''' </summary>
    Sub printOrderMulti(ByVal changeLeft As String, ByVal listOfInvoices As List(Of Integer), ByVal cashOrEftpos As String, ByVal payOrView As Integer)
        Dim printReceiptDTO As New List(Of DTO.Printing.printOrderSmallDTO)
        Dim orderDao As New JALRATIX.DAO.Order.orderDAOImpl

        printReceiptDTO = Common.mainFunctions.printMultiSmallReceipt(changeLeft, listOfInvoices, cashOrEftpos, payOrView, lblOrderID.Text.Replace(vbNewLine, ""), 0)

        Try
            If showOnly = 1 Then
                printController.receiptToPrint = printReceiptDTO
                printController.formNumber = 1
                printController.ShowDialog()
            Else
                Common.doPrint.printReceipt_DTO = printReceiptDTO
                Common.doPrint.printReceipt()
            End If
        Catch ex As Exception
            frmError.btnCancel.Visible = False
            frmError.lblError.Text = "An error has occurred while trying to print your receipt!"
            Me.Enabled = False
            frmError.ShowDialog()
            Me.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Set to 1 by the Process methods when the amount covers the balance. The create methods
    ''' finish and print the order only when it is 1.
    ''' </summary>
    Dim orderComplete As Integer = 0
    ''' <summary>
    ''' Amount credited to the order, which is the remaining balance even when more was tendered.
    ''' </summary>
    Dim t_paid As Double
    Dim isMultiPay As Integer = 0

    ''' <summary>
    ''' Single-order check: the tendered amount must be above 0 and at least the remaining balance.
    ''' A short amount shows an error and closes the form without recording anything, pointing the
    ''' user to split billing.
    ''' </summary>
    Sub ProcessPayment()
        orderComplete = 0
        t_paid = 0
        If CDbl(txtAmountEntered.Text) <= 0 Then
            frmError.lblError.Text = "Please enter a number greater than $0.00."
            frmError.btnCancel.Visible = False
            Me.Enabled = False
            frmError.ShowDialog()
            Me.Enabled = True
            Exit Sub
        End If

        ' Both texts were formatted as currency by makeDouble and the load handler; CDbl reads
        ' them back for this comparison.
        If CDbl(txtAmountEntered.Text) >= CDbl(lblRemaining.Text) Then
            t_paid = CDbl(lblRemaining.Text)
            orderComplete = 1
        Else
            frmError.lblError.Text = "Use Split Bill or enter a number greater than: " + String.Format("{0:C}", CDbl(lblRemaining.Text))
            frmError.btnCancel.Visible = False
            Me.Enabled = False
            frmError.ShowDialog()
            Me.Enabled = True
            Me.Close()
            Exit Sub
        End If

        If paymentMethod = "Eftpos" Then
            isMultiPay = 0
            createOrder_2()
        Else
            createOrder_2()
        End If

    End Sub

    ''' <summary>
    ''' Records one payment row for the remaining balance, not the amount tendered, so any
    ''' overpayment becomes change and is not stored as extra payment. It then stores the tendered
    ''' amount and change on the order, prints, and closes the form.
    ''' </summary>
    Sub createOrder_2()
        Dim ordersDAO As New JALRATIX.DAO.Order.orderDAOImpl
        Dim paymentDTO As New DTO.Order.paymentDTO

        paymentDTO.paidProperty = CDbl(lblRemaining.Text)
        paymentDTO.t_datePaidProperty = Now()
        paymentDTO.t_orderIDProperty = orderID
        paymentDTO.t_paymentMethodProperty = paymentMethod

        ordersDAO.addPayment(paymentDTO, "")

        If orderComplete = 1 Then
            doCreateOrder = 1
            Dim orderDao As New JALRATIX.DAO.Order.orderDAOImpl
            ' Example: $50 tendered on a $42.50 balance stores 50 tendered and 7.50 change.
            orderDao.updateOrderChange(orderID, CDbl(txtAmountEntered.Text), CDbl(lblChange.Text))

            Dim extraText As String = paymentMethod + ": " + String.Format("{0:C}", CDbl(txtAmountEntered.Text)) + "; " + Format(Now(), "dddd, dd MMM yyyy") + " at " + Now.ToString("HH:mm") + ""

            ' The change dialog appears only when the remaining balance equals the order total,
            ' meaning nothing was paid earlier. Otherwise the receipt prints without a change
            ' figure.
            If lblRemaining.Text = lblOrderTotal.Text Then
                printOrder(t_paid, lblChange.Text, extraText, 0)
                Try
                    If CDbl(lblChange.Text) > 0 Then

                        frmChangeSimple.orderID = orderID
                        frmChangeSimple.lblChange.Text = String.Format("{0:C}", CDbl(lblChange.Text))
                        Me.Enabled = False
                        frmChangeSimple.ShowDialog()
                        Me.Enabled = True

                    End If
                Catch ex As Exception

                End Try
            Else
                printOrder(t_paid, "", extraText, 0)
            End If
            doCreateOrder = 0
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Multi-order check in three steps: the amount is above 0; the amount is not below
    ''' orderRemaining once both are rounded to one decimal place; the amount is at least the
    ''' remaining label. The first two failures clear the keypad and keep the form open. The third
    ''' shows an error and closes the form.
    ''' </summary>
    Sub ProcessPaymentMulti()
        t_paid = 0
        orderComplete = 0

        If CDbl(txtAmountEntered.Text) <= 0 Then
            frmError.lblError.Text = "Please enter a number greater than $0.00."
            frmError.btnCancel.Visible = False
            Me.Enabled = False
            frmError.ShowDialog()
            Me.Enabled = True
            Call doClear()
            Exit Sub
        End If

        ' Example: 12.26 against 12.31 passes this step, because both round to 12.3, but fails the
        ' next comparison, which closes the form.
        If Math.Round(CDbl(txtAmountEntered.Text), 1) < Math.Round(Math.Round(orderRemaining, 2), 1) Then
            frmError.lblError.Text = "Please enter a number greater than " + String.Format("{0:C}", orderRemaining) + ""
            frmError.btnCancel.Visible = False
            Me.Enabled = False
            frmError.ShowDialog()
            Me.Enabled = True
            Call doClear()
            Exit Sub
        End If

        If CDbl(txtAmountEntered.Text) >= CDbl(lblRemaining.Text) Then
            t_paid = CDbl(lblRemaining.Text)
            orderComplete = 1
        Else
            frmError.lblError.Text = "Use Split Bill or enter a number greater than: " + String.Format("{0:C}", CDbl(lblRemaining.Text))
            frmError.btnCancel.Visible = False
            Me.Enabled = False
            frmError.ShowDialog()
            Me.Enabled = True

            Me.Close()
            Exit Sub
        End If

        If paymentMethod = "Eftpos" Then
            Me.isMultiPay = 1
            createorderMuli_2()
        Else
            createorderMuli_2()
        End If

    End Sub

    ''' <summary>
    ''' Writes one payment per order for that order's whole total with the chosen method, whatever
    ''' amount was tendered. It also collects the order IDs for the shared receipt.
    ''' </summary>
    Sub createorderMuli_2()
        Dim listOfInvoices As New List(Of Integer)
        For n As Integer = 0 To listOfOrders.Count - 1
            Dim ordersDAO As New JALRATIX.DAO.Order.orderDAOImpl
            Dim paymentDTO As New DTO.Order.paymentDTO

            paymentDTO.paidProperty = listOfOrders(n).orderTotalProperty
            paymentDTO.t_datePaidProperty = Now()
            paymentDTO.t_orderIDProperty = CInt(listOfOrders(n).OrderIDProperty)
            paymentDTO.t_paymentMethodProperty = paymentMethod

            ordersDAO.addPayment(paymentDTO, "")
            listOfInvoices.Add(CInt(listOfOrders(n).OrderIDProperty))
        Next

        If orderComplete = 1 Then
            Dim extraText As String = paymentMethod + ": " + String.Format("{0:C}", CDbl(txtAmountEntered.Text)) + "; " + Format(Now(), "dddd, dd MMM yyyy") + " at " + Now.ToString("HH:mm") + ""
            ' The change label is passed as text for the receipt, and the change dialog below gets
            ' no order ID.
            printOrderMulti(lblChange.Text, listOfInvoices, extraText, 0)
            Try
                If CDbl(lblChange.Text) > 0 Then
                    frmChangeSimple.lblChange.Text = String.Format("{0:C}", CDbl(lblChange.Text))
                    Me.Enabled = False
                    frmChangeSimple.ShowDialog()
                    Me.Enabled = True
                End If
            Catch ex As Exception

            End Try
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes one payment row. Zero or negative amounts are skipped, so a split entry that has been
    ''' used up adds nothing.
    ''' </summary>
    Sub addPay(ByVal payType As String, ByVal tTotal As Double, ByVal tOrderID As Integer)
        Dim orderDao As New JALRATIX.DAO.Order.orderDAOImpl
        Dim theReturningDTO As New JALRATIX.DTO.Order.paymentDTO
        theReturningDTO.t_orderIDProperty = tOrderID
        theReturningDTO.t_datePaidProperty = Now
        theReturningDTO.t_paymentMethodProperty = payType
        theReturningDTO.paidProperty = tTotal
        If tTotal > 0 Then
            orderDao.addPayment(theReturningDTO, "")
        End If

    End Sub

    ''' <summary>
    ''' Shares the split payments over the orders in list order, always drawing from the first
    ''' payment that still has money. Example: orders of 30 and 20 with payments Cash 25 and Visa 25
    ''' give order 1 Cash 25 plus Visa 5, and order 2 Visa 20. The amounts are reduced in the list
    ''' passed in.
    ''' </summary>
    Sub paySplitOrderOneDTO(ByVal allPayments As List(Of DTO.Order.paymentDTO))
        Dim remainingTotal As Double = 0

        For n As Integer = 0 To listOfOrders.Count - 1
            remainingTotal = listOfOrders(n).orderTotalProperty
            While remainingTotal > 0

                Dim remainingPayment As Double = 0
                Dim remainingPaymentMethod As String = ""
                Dim paymentRemove As Integer = 0
                For x As Integer = 0 To allPayments.Count - 1
                    If allPayments(x).paidProperty > 0 Then
                        remainingPayment = (allPayments(x).paidProperty)
                        remainingPaymentMethod = (allPayments(x).t_paymentMethodProperty)
                        paymentRemove = x
                        Exit For
                    End If
                Next

                ' remainingPayment stays 0 when no entry has money left. The method then returns
                ' at once, and any later orders get no rows.
                If remainingPayment = 0 Then
                    Exit Sub
                End If

                If remainingPayment >= remainingTotal Then
                    addPay(remainingPaymentMethod, remainingTotal, CInt(listOfOrders(n).OrderIDProperty))
                    ' Only part of this payment was needed, so the rest stays in the entry for the
                    ' next order.
                    allPayments(paymentRemove).paidProperty = allPayments(paymentRemove).paidProperty - remainingTotal
                    remainingTotal = 0
                Else
                    addPay(remainingPaymentMethod, allPayments(paymentRemove).paidProperty, CInt(listOfOrders(n).OrderIDProperty))
                    remainingTotal = remainingTotal - allPayments(paymentRemove).paidProperty
                    allPayments(paymentRemove).paidProperty = 0
                End If

            End While
        Next
    End Sub

    ''' <summary>
    ''' Opens the discount dialog with the order's total and ID; the ID is 0 when the label is not a
    ''' single number.
    ''' </summary>
    Private Sub btnDiscount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDiscount.Click
        Me.Enabled = False
        frmDiscountTable.orderTotal = orderTotal
        Try
            frmDiscountTable.t_orderID = CInt(lblOrderID.Text)
        Catch ex As Exception
            frmDiscountTable.t_orderID = 0
        End Try
        frmDiscountTable.ShowDialog()
        Me.Enabled = True
        Dim discountAmount As Double
        If frmDiscountTable.amountEntered > 0 Then
            discountAmount = frmDiscountTable.amountEntered
            ' A sign toggle of 1 turns the amount negative.
            If frmDiscountTable.btnMinusPlus = 1 Then
                discountAmount = discountAmount * -1
            End If
        End If
        If discountAmount <> 0 Then
            ' A discount must be below the order total. When it is, it is saved on the group's
            ' first order or on orderID, and the form closes with comeBackHere set to 1.
            If discountAmount >= CDbl(lblOrderTotal.Text) Then
                frmInformation.lblInformation.Text = "Please enter a number less than: " + lblOrderTotal.Text
                Me.Enabled = False
                frmInformation.ShowDialog()
                Me.Enabled = True
                Exit Sub
            End If

            Dim t_orderID As Integer
            If isMulti = 1 Then
                t_orderID = CInt(listOfOrders(0).OrderIDProperty)
            Else
                t_orderID = orderID
            End If

            Dim orderDAO As New DAO.Order.orderDAOImpl
            orderDAO.addDiscountToOrder(t_orderID, discountAmount)
            comeBackHere = 1
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Saves a positive tip on the order, or on the group's first order when isMulti is 1. It
    ''' confirms the tip, then closes with comeBackHere set to 1.
    ''' </summary>
    Private Sub btnTips_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTips.Click
        frmTips.ShowDialog()
        Dim tipsAmount As Double = 0
        If frmTips.theAmount > 0 Then
            tipsAmount = frmTips.theAmount
        End If
        If tipsAmount > 0 Then
            Dim t_orderID As Integer = 0
            If isMulti = 1 Then
                t_orderID = CInt(listOfOrders(0).OrderIDProperty)
            Else
                t_orderID = orderID
            End If

            Dim orderDAO As New DAO.Order.orderDAOImpl
            orderDAO.addTips(t_orderID, tipsAmount)
            frmInformation.lblInformation.Text = "A total of: " + String.Format("{0:C}", CDbl(tipsAmount)) + " has been added to your Order." + vbNewLine + "Click OK to Refresh!"
            Me.Enabled = False
            frmInformation.ShowDialog()
            Me.Enabled = True
            lblChange.Text = CDbl(lblChange.Text) + (CDbl(lblChange.Text) + CDbl(lblTipsTotal.Text))
            comeBackHere = 1
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Prints the current receipt with nothing paid. showOnly is 0 here, so the receipt goes to the
    ''' printer instead of a preview.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        If isMulti = 1 Then
            Dim t_orderID As New List(Of Integer)

            For n As Integer = 0 To listOfOrders.Count - 1
                t_orderID.Add(CInt(listOfOrders(n).OrderIDProperty))
            Next
            printOrderMulti(0, t_orderID, "", 1)
        Else
            printOrder(0, "", "", 1)
        End If
    End Sub

    ''' <summary>
    ''' Banknote buttons add their face value to the typed amount. Once the amount reaches the
    ''' remaining balance, a cash payment starts at once: with $32.50 due, pressing 20 twice gives
    ''' 40 and pays with $7.50 change.
    ''' </summary>
    Private Sub btn5Dollars_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5Dollars_2.Click
        ' An empty or dot-only label starts from the note value, because CDbl cannot read those
        ' texts.
        If theLabel = "" Or theLabel = "." Then
            theLabel = 5
        Else
            theLabel = CDbl(theLabel) + 5
        End If
        AmountEntered = CDbl(theLabel)
        makeDouble()

        If CDbl(txtAmountEntered.Text) >= CDbl(lblRemaining.Text) Then
            btnCash_Click_1(sender, e)
        End If
    End Sub

    Private Sub btn10Dollars_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn10Dollars_2.Click
        If theLabel = "" Or theLabel = "." Then
            theLabel = 10
        Else
            theLabel = CDbl(theLabel) + 10
        End If
        AmountEntered = CDbl(theLabel)
        makeDouble()

        If CDbl(txtAmountEntered.Text) >= CDbl(lblRemaining.Text) Then
            btnCash_Click_1(sender, e)
        End If
    End Sub

    Private Sub btn20Dollars_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn20Dollars_2.Click
        If theLabel = "" Or theLabel = "." Then
            theLabel = 20
        Else
            theLabel = CDbl(theLabel) + 20
        End If
        AmountEntered = CDbl(theLabel)
        makeDouble()

        If CDbl(txtAmountEntered.Text) >= CDbl(lblRemaining.Text) Then
            btnCash_Click_1(sender, e)
        End If
    End Sub

    Private Sub btn50Dollars_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn50Dollars_2.Click
        If theLabel = "" Or theLabel = "." Then
            theLabel = 50
        Else
            theLabel = CDbl(theLabel) + 50
        End If
        AmountEntered = CDbl(theLabel)
        makeDouble()

        If CDbl(txtAmountEntered.Text) >= CDbl(lblRemaining.Text) Then
            btnCash_Click_1(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' The card buttons share this shape. With nothing typed, the amount becomes orderTotal;
    ''' otherwise it must cover the remaining label.
    ''' </summary>
    Private Sub btnEftpos_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEftpos.Click
        If AmountEntered = 0 Then
            theLabel = orderTotal
            AmountEntered = CDbl(theLabel)
            makeDouble()
        Else
            If CDbl(txtAmountEntered.Text) < CDbl(lblRemaining.Text) Then
                frmError.lblError.Text = "Use Split Bill or enter a number equal to: " + String.Format("{0:C}", CDbl(lblRemaining.Text))
                frmError.btnCancel.Visible = False
                Me.Enabled = False
                frmError.ShowDialog()
                Me.Enabled = True
                btnClear_Click(sender, e)
                Exit Sub
            End If
        End If

        ' A card payment gives no change, so the amount may not exceed orderTotal.
        If AmountEntered > orderTotal Then
            frmInformation.lblInformation.Text = "Please enter a number equal to: " + String.Format("{0:C}", CDbl(orderTotal)) + vbNewLine + "Tip: click Eftpos to process full amount."
            Me.Enabled = False
            frmInformation.ShowDialog()
            Me.Enabled = True
            doClear()
            Exit Sub
        End If

        paymentMethod = "Eftpos"

        ' With the PC EFTPOS option on, two setups, each found by business name, skip the terminal
        ' and record the payment directly. One also needs the server flag at 0, and the other
        ' needs a matching cash drawer name. Every other setup sends the payment to the terminal
        ' control.
        If Common.Constants.optionsDTO.isPCEftposProperty = 1 Then
            If Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("DORNERIA") = True And Common.Constants.isServer = 0 Then
                If isMulti = 1 Then
                    Call ProcessPaymentMulti()
                Else
                    Call ProcessPayment()
                End If
            ElseIf Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("MARIGOLD") = True And Common.Constants.optionsDTO.T_cashDrawerProperty.ToUpper.Contains("DINE IN ") = True Then
                If isMulti = 1 Then
                    Call ProcessPaymentMulti()
                Else
                    Call ProcessPayment()
                End If
            Else
                Try
                    pcEftpos.whereFrom = 2
                    pcEftpos.AxCsdEft1.CutReceipt = False
                    pcEftpos.AxCsdEft1.ReceiptAutoPrint = False

                    ' Random reference from 1000 to 99,999,999; RandomNumber swaps the bounds,
                    ' which are given in reverse order.
                    pcEftpos.AxCsdEft1.TxnRef = CStr(RandomNumber(100000000, 1000))
                    ' Positive amounts are sent as type "P" and other amounts as type "R".
                    If CDbl(txtAmountEntered.Text) > 0 Then
                        pcEftpos.AxCsdEft1.TxnType = "P"
                    Else
                        pcEftpos.AxCsdEft1.TxnType = "R"
                    End If
                    pcEftpos.AxCsdEft1.AmtPurchase = System.Decimal.Parse(CStr(CDbl(txtAmountEntered.Text)))
                    pcEftpos.AxCsdEft1.AmtCash = System.Decimal.Parse(CStr(0))
                    pcEftpos.AxCsdEft1.DoTransaction()
                Catch ex As Exception
                    ' Any exception from the control is reported as PC EFTPOS not being installed,
                    ' and nothing is recorded.
                    frmError.lblError.Text = "PC EFTPOS is not installed on this machine!" + vbNewLine + "Disable this option in 'POS OPTIONS', then try again."
                    Me.Enabled = False
                    frmError.ShowDialog()
                    Me.Enabled = True
                    Exit Sub
                End Try

            End If
        ElseIf Common.Constants.optionsDTO.isTyroProperty = 1 Then
            ' The amount is kept for logging and sent in cents, so 45.50 becomes 4550. The payment
            ' is recorded later, in YYTransactionCompleted, and only if approved.
            YYEFTPOSOrderTotal = CDbl(txtAmountEntered.Text)
            YYadapter.Purchase(Convert.ToInt32(Double.Parse(CStr(CDbl(txtAmountEntered.Text) * 100))), 0)
        Else
            If isMulti = 1 Then
                Call ProcessPaymentMulti()
            Else
                Call ProcessPayment()
            End If
        End If

    End Sub

    ''' <summary>
    ''' One shared generator means references created in quick succession do not come from the same
    ''' seed.
    ''' </summary>
    Private Shared ReadOnly randomGenerator As New System.Random()

    ''' <summary>
    ''' Returns a value from MinNumber up to, but not including, MaxNumber.
    ''' </summary>
    Public Function RandomNumber(ByVal MaxNumber As Integer, Optional ByVal MinNumber As Integer = 0) As Integer
        ' Use the shared random-number generator.
        Dim generator As System.Random = randomGenerator
        Dim swapValue As Integer

        If MinNumber > MaxNumber Then
            swapValue = MinNumber
            MinNumber = MaxNumber
            MaxNumber = swapValue
        End If

        ' Assign random number.
        Return generator.Next(MinNumber, MaxNumber)
    End Function

    ''' <summary>
    ''' Public entry point that records the payment through the single or multi path, the same
    ''' dispatch that a terminal approval uses.
    ''' </summary>
    Sub eftposSuccess()
        If isMulti = 1 Then
            Call ProcessPaymentMulti()
        Else
            Call ProcessPayment()
        End If
    End Sub

    ''' <summary>
    ''' Cash payment: with nothing typed, the amount becomes orderTotal; otherwise it must reach the
    ''' remaining label. No upper limit is checked, so any surplus becomes change.
    ''' </summary>
    Private Sub btnCash_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCash.Click
        If AmountEntered = 0 Then
            theLabel = orderTotal
            AmountEntered = CDbl(theLabel)
            makeDouble()
        Else
            If CDbl(txtAmountEntered.Text) < CDbl(lblRemaining.Text) Then
                frmError.lblError.Text = "Use Split Bill or enter a number greater than or equal to: " + String.Format("{0:C}", CDbl(lblRemaining.Text))
                frmError.btnCancel.Visible = False
                Me.Enabled = False
                frmError.ShowDialog()
                Me.Enabled = True
                btnClear_Click(sender, e)
                Exit Sub
            End If
        End If

        paymentMethod = "Cash"
        If isMulti = 1 Then
            Call ProcessPaymentMulti()
        Else
            Call ProcessPayment()
        End If

    End Sub

    ''' <summary>
    ''' 1 only while btnView_Click runs, which makes the print methods show a preview instead of
    ''' printing.
    ''' </summary>
    Dim showOnly As Integer
    ''' <summary>
    ''' Shows a preview of the current receipt, then turns preview mode off again.
    ''' </summary>
    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        showOnly = 1
        If isMulti = 1 Then
            Dim t_orderID As New List(Of Integer)
            For n As Integer = 0 To listOfOrders.Count - 1
                t_orderID.Add(CInt(listOfOrders(n).OrderIDProperty))
            Next
            printOrderMulti(0, t_orderID, "", 1)
        Else
            printOrder(0, "", "", 1)
        End If
        showOnly = 0
    End Sub

    ''' <summary>
    ''' Same checks as cash, with no upper limit and no terminal; the payment is recorded directly.
    ''' </summary>
    Private Sub btnPayPal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayPal.Click
        If AmountEntered = 0 Then
            theLabel = orderTotal
            AmountEntered = CDbl(theLabel)
            makeDouble()
        Else
            If CDbl(txtAmountEntered.Text) < CDbl(lblRemaining.Text) Then
                frmError.lblError.Text = "Use Split Bill or enter a number greater than or equal to: " + String.Format("{0:C}", CDbl(lblRemaining.Text))
                frmError.btnCancel.Visible = False
                Me.Enabled = False
                frmError.ShowDialog()
                Me.Enabled = True
                btnClear_Click(sender, e)
                Exit Sub
            End If
        End If

        paymentMethod = "PayPal"

        If isMulti = 1 Then
            Call ProcessPaymentMulti()
        Else
            Call ProcessPayment()
        End If
    End Sub

    ''' <summary>
    ''' Same checks and terminal routing as the eftpos button, with the method stored as "Visa".
    ''' </summary>
    Private Sub btnVisa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVisa.Click
        If AmountEntered = 0 Then
            theLabel = orderTotal
            AmountEntered = CDbl(theLabel)
            makeDouble()
        Else
            If CDbl(txtAmountEntered.Text) < CDbl(lblRemaining.Text) Then
                frmError.lblError.Text = "Use Split Bill or enter a number equal to: " + String.Format("{0:C}", CDbl(lblRemaining.Text))
                frmError.btnCancel.Visible = False
                Me.Enabled = False
                frmError.ShowDialog()
                Me.Enabled = True
                btnClear_Click(sender, e)
                Exit Sub
            End If
        End If
        If AmountEntered > orderTotal Then
            frmInformation.lblInformation.Text = "Please enter a number equal to: " + String.Format("{0:C}", CDbl(orderTotal)) + vbNewLine + "Tip: click Eftpos to process full amount."
            Me.Enabled = False
            frmInformation.ShowDialog()
            Me.Enabled = True
            doClear()
            Exit Sub
        End If

        paymentMethod = "Visa"

        If Common.Constants.optionsDTO.isPCEftposProperty = 1 Then
            If Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("DORNERIA") = True And Common.Constants.isServer = 0 Then
                If isMulti = 1 Then
                    Call ProcessPaymentMulti()
                Else
                    Call ProcessPayment()
                End If
            ElseIf Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("MARIGOLD") = True And Common.Constants.optionsDTO.T_cashDrawerProperty.ToUpper.Contains("DINE IN ") = True Then
                If isMulti = 1 Then
                    Call ProcessPaymentMulti()
                Else
                    Call ProcessPayment()
                End If
            Else
                Try
                    pcEftpos.whereFrom = 2
                    pcEftpos.AxCsdEft1.CutReceipt = False
                    pcEftpos.AxCsdEft1.ReceiptAutoPrint = False

                    pcEftpos.AxCsdEft1.TxnRef = CStr(RandomNumber(100000000, 1000))
                    If CDbl(txtAmountEntered.Text) > 0 Then
                        pcEftpos.AxCsdEft1.TxnType = "P"
                    Else
                        pcEftpos.AxCsdEft1.TxnType = "R"
                    End If
                    pcEftpos.AxCsdEft1.AmtPurchase = System.Decimal.Parse(CStr(CDbl(txtAmountEntered.Text)))
                    pcEftpos.AxCsdEft1.AmtCash = System.Decimal.Parse(CStr(0))
                    pcEftpos.AxCsdEft1.DoTransaction()
                Catch ex As Exception
                    frmError.lblError.Text = "PC EFTPOS is not installed on this machine!" + vbNewLine + "Disable this option in 'POS OPTIONS', then try again."
                    Me.Enabled = False
                    frmError.ShowDialog()
                    Me.Enabled = True
                    Exit Sub
                End Try

            End If
        ElseIf Common.Constants.optionsDTO.isTyroProperty = 1 Then
            YYEFTPOSOrderTotal = CDbl(txtAmountEntered.Text)
            YYadapter.Purchase(Convert.ToInt32(Double.Parse(CStr(CDbl(txtAmountEntered.Text) * 100))), 0)
        Else
            If isMulti = 1 Then
                Call ProcessPaymentMulti()
            Else
                Call ProcessPayment()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same checks and terminal routing as the eftpos button, with the method stored as "Amex".
    ''' </summary>
    Private Sub btnAmex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAmex.Click
        If AmountEntered = 0 Then
            theLabel = orderTotal
            AmountEntered = CDbl(theLabel)
            makeDouble()
        Else
            If CDbl(txtAmountEntered.Text) < CDbl(lblRemaining.Text) Then
                frmError.lblError.Text = "Use Split Bill or enter a number equal to: " + String.Format("{0:C}", CDbl(lblRemaining.Text))
                frmError.btnCancel.Visible = False
                Me.Enabled = False
                frmError.ShowDialog()
                Me.Enabled = True
                btnClear_Click(sender, e)
                Exit Sub
            End If
        End If

        If AmountEntered > orderTotal Then
            frmInformation.lblInformation.Text = "Please enter a number equal to: " + String.Format("{0:C}", CDbl(orderTotal)) + vbNewLine + "Tip: click Eftpos to process full amount."
            Me.Enabled = False
            frmInformation.ShowDialog()
            Me.Enabled = True
            doClear()
            Exit Sub
        End If

        paymentMethod = "Amex"

        If Common.Constants.optionsDTO.isPCEftposProperty = 1 Then
            If Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("DORNERIA") = True And Common.Constants.isServer = 0 Then
                If isMulti = 1 Then
                    Call ProcessPaymentMulti()
                Else
                    Call ProcessPayment()
                End If
            ElseIf Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("MARIGOLD") = True And Common.Constants.optionsDTO.T_cashDrawerProperty.ToUpper.Contains("DINE IN ") = True Then
                If isMulti = 1 Then
                    Call ProcessPaymentMulti()
                Else
                    Call ProcessPayment()
                End If
            Else
                Try
                    pcEftpos.whereFrom = 2
                    pcEftpos.AxCsdEft1.CutReceipt = False
                    pcEftpos.AxCsdEft1.ReceiptAutoPrint = False

                    pcEftpos.AxCsdEft1.TxnRef = CStr(RandomNumber(100000000, 1000))
                    If CDbl(txtAmountEntered.Text) > 0 Then
                        pcEftpos.AxCsdEft1.TxnType = "P"
                    Else
                        pcEftpos.AxCsdEft1.TxnType = "R"
                    End If
                    pcEftpos.AxCsdEft1.AmtPurchase = System.Decimal.Parse(CStr(CDbl(txtAmountEntered.Text)))
                    pcEftpos.AxCsdEft1.AmtCash = System.Decimal.Parse(CStr(0))
                    pcEftpos.AxCsdEft1.DoTransaction()
                Catch ex As Exception
                    frmError.lblError.Text = "PC EFTPOS is not installed on this machine!" + vbNewLine + "Disable this option in 'POS OPTIONS', then try again."
                    Me.Enabled = False
                    frmError.ShowDialog()
                    Me.Enabled = True
                    Exit Sub
                End Try
            End If
        ElseIf Common.Constants.optionsDTO.isTyroProperty = 1 Then
            YYEFTPOSOrderTotal = CDbl(txtAmountEntered.Text)
            YYadapter.Purchase(Convert.ToInt32(Double.Parse(CStr(CDbl(txtAmountEntered.Text) * 100))), 0)
        Else
            If isMulti = 1 Then
                Call ProcessPaymentMulti()
            Else
                Call ProcessPayment()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same checks and terminal routing as the eftpos button. The method is stored as "MasterCard",
    ''' the same spelling the split path checks for.
    ''' </summary>
    Private Sub btnMastercard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMastercard.Click
        If AmountEntered = 0 Then
            theLabel = orderTotal
            AmountEntered = CDbl(theLabel)
            makeDouble()
        Else
            If CDbl(txtAmountEntered.Text) < CDbl(lblRemaining.Text) Then
                frmError.lblError.Text = "Use Split Bill or enter a number equal to: " + String.Format("{0:C}", CDbl(lblRemaining.Text))
                frmError.btnCancel.Visible = False
                Me.Enabled = False
                frmError.ShowDialog()
                Me.Enabled = True
                btnClear_Click(sender, e)
                Exit Sub
            End If
        End If
        If AmountEntered > orderTotal Then
            frmInformation.lblInformation.Text = "Please enter a number equal to: " + String.Format("{0:C}", CDbl(orderTotal)) + vbNewLine + "Tip: click Eftpos to process full amount."
            Me.Enabled = False
            frmInformation.ShowDialog()
            Me.Enabled = True
            doClear()
            Exit Sub
        End If

        paymentMethod = "MasterCard"

        If Common.Constants.optionsDTO.isPCEftposProperty = 1 Then
            If Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("DORNERIA") = True And Common.Constants.isServer = 0 Then
                If isMulti = 1 Then
                    Call ProcessPaymentMulti()
                Else
                    Call ProcessPayment()
                End If
            ElseIf Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("MARIGOLD") = True And Common.Constants.optionsDTO.T_cashDrawerProperty.ToUpper.Contains("DINE IN ") = True Then
                If isMulti = 1 Then
                    Call ProcessPaymentMulti()
                Else
                    Call ProcessPayment()
                End If
            Else
                Try
                    pcEftpos.whereFrom = 2
                    pcEftpos.AxCsdEft1.CutReceipt = False
                    pcEftpos.AxCsdEft1.ReceiptAutoPrint = False

                    pcEftpos.AxCsdEft1.TxnRef = CStr(RandomNumber(100000000, 1000))
                    If CDbl(txtAmountEntered.Text) > 0 Then
                        pcEftpos.AxCsdEft1.TxnType = "P"
                    Else
                        pcEftpos.AxCsdEft1.TxnType = "R"
                    End If
                    pcEftpos.AxCsdEft1.AmtPurchase = System.Decimal.Parse(CStr(CDbl(txtAmountEntered.Text)))
                    pcEftpos.AxCsdEft1.AmtCash = System.Decimal.Parse(CStr(0))
                    pcEftpos.AxCsdEft1.DoTransaction()
                Catch ex As Exception
                    frmError.lblError.Text = "PC EFTPOS is not installed on this machine!" + vbNewLine + "Disable this option in 'POS OPTIONS', then try again."
                    Me.Enabled = False
                    frmError.ShowDialog()
                    Me.Enabled = True
                    Exit Sub
                End Try

            End If
        ElseIf Common.Constants.optionsDTO.isTyroProperty = 1 Then
            YYEFTPOSOrderTotal = CDbl(txtAmountEntered.Text)
            YYadapter.Purchase(Convert.ToInt32(Double.Parse(CStr(CDbl(txtAmountEntered.Text) * 100))), 0)
        Else
            If isMulti = 1 Then
                Call ProcessPaymentMulti()
            Else
                Call ProcessPayment()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same checks as cash, with no upper limit; the payment is recorded directly without a
    ''' terminal.
    ''' </summary>
    Private Sub btnMenulog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenulog.Click
        If AmountEntered = 0 Then
            theLabel = orderTotal
            AmountEntered = CDbl(theLabel)
            makeDouble()
        Else
            If CDbl(txtAmountEntered.Text) < CDbl(lblRemaining.Text) Then
                frmError.lblError.Text = "Use Split Bill or enter a number greater than or equal to: " + String.Format("{0:C}", CDbl(lblRemaining.Text))
                frmError.btnCancel.Visible = False
                Me.Enabled = False
                frmError.ShowDialog()
                Me.Enabled = True
                btnClear_Click(sender, e)
                Exit Sub
            End If
        End If

        paymentMethod = "Menulog"

        If isMulti = 1 Then
            Call ProcessPaymentMulti()
        Else
            Call ProcessPayment()
        End If
    End Sub

End Class
