''' <summary>
''' Takes one order's total in several parts, each by its own method. frmPayOrder sets the totals
''' and YYcustomerID, shows this dialog, then records frmPayOrder.allPayments; a split that is not
''' finished hands back Nothing, so nothing is recorded. Cash may go over what is left and the
''' excess becomes frmPayOrder.changeFromSplit; card parts may not.
''' </summary>
Public Class frmSplitBill

    Public YYcustomerID As Integer = 1000
    Public YYorderTotal As Double = 0
    Public YYremainingTotal As Double = 0

    Dim mainFunctions As New JALRATIX.Common.mainFunctions
    Dim payments As New List(Of DTO.Order.paymentDTO)
    Dim isFinished As Integer = 0
    Private Shared ReadOnly randomGenerator As New System.Random()
    ''' <summary>
    ''' The amount sent to the terminal, booked as Eftpos once the terminal approves it.
    ''' </summary>
    Dim YYEFTPOSAmount As Double = 0

    Private YY_adapter As Tyro.Integ.TerminalAdapter

    ''' <summary>
    ''' Created on first use, with its handlers attached once, as on the pay order screen.
    ''' </summary>
    Private ReadOnly Property YYadapter() As Tyro.Integ.TerminalAdapter
        Get
            If YY_adapter Is Nothing Then
                YY_adapter = New Tyro.Integ.TerminalAdapter(New Tyro.Integ.Domain.POSInformation("ELRODEX POS", "ELRODEX POS", "12.0.0", ""))
                Try
                    AddHandler YY_adapter.ReceiptReturned, AddressOf YYReceiptReturned
                    AddHandler YY_adapter.ErrorOccured, AddressOf YYErrorOccured
                    AddHandler YY_adapter.TransactionCompleted, AddressOf YYTransactionCompleted
                Catch ex As Exception
                    MessageBox.Show("An error has occurred while trying to connect with Tyro, more details: " & ex.Message)
                End Try
            End If
            Return YY_adapter
        End Get
    End Property

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmSplitBill_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgPayments.Columns.Add("Method", "Payment")
        dgPayments.Columns.Add("Amount", "Amount")
        dgPayments.Columns(0).Width = 300
        dgPayments.Columns(1).Width = 230
        ' 1000 and 1001 are the walk-in customers, who have no loyalty credit.
        btnLoyalty.Enabled = YYcustomerID > 1001
        t_amount.Text = Format(YYremainingTotal, "0.00")
        t_amount.Select()
        t_amount.SelectAll()
    End Sub

    Private Sub frmSplitBill_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If isFinished = 0 Then
            frmPayOrder.allPayments = Nothing
            frmPayOrder.changeFromSplit = 0
        End If
        Me.Dispose()
    End Sub

    Private Sub t_amount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_amount.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    ''' <summary>
    ''' The amount typed, or 0 when the box holds no number.
    ''' </summary>
    Function amountEntered() As Double
        Try
            Return Math.Round(CDbl(t_amount.Text), 2)
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Checks the amount for a card or loyalty part: above 0 and no more than what is left.
    ''' </summary>
    Function isCardAmountValid(ByVal theAmount As Double) As Boolean
        If theAmount <= 0 Or Math.Round(theAmount, 2) > Math.Round(YYremainingTotal, 2) Then
            frmInformation.lblInformation.Text = "Please enter an amount greater than $0.00 and no more than: " & String.Format("{0:C}", YYremainingTotal)
            frmInformation.ShowDialog()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Records one part. Only what is still owed is booked; a cash excess becomes the change and
    ''' ends the split.
    ''' </summary>
    Sub addPayment(ByVal paymentMethod As String, ByVal theAmount As Double)
        Dim paid As Double = theAmount
        Dim change As Double = 0
        If Math.Round(theAmount, 2) > Math.Round(YYremainingTotal, 2) Then
            paid = YYremainingTotal
            change = Math.Round(theAmount - YYremainingTotal, 2)
        End If

        Dim payment As New DTO.Order.paymentDTO
        payment.t_paymentMethodProperty = paymentMethod
        payment.paidProperty = Math.Round(paid, 2)
        payment.t_datePaidProperty = Now
        payments.Add(payment)
        dgPayments.Rows.Add(paymentMethod, String.Format("{0:C}", paid))

        YYremainingTotal = Math.Round(YYremainingTotal - paid, 2)
        lblAlreadyPaid.Text = String.Format("{0:C}", YYorderTotal - YYremainingTotal)
        lblRemaining.Text = String.Format("{0:C}", YYremainingTotal)
        t_amount.Text = Format(YYremainingTotal, "0.00")

        If YYremainingTotal <= 0 Then
            ' Loyalty parts come off the customer's credit, as a loyalty payment at the till does.
            Dim customerDAO As New DAO.Customer.CustomerDAOImpl
            For Each part As DTO.Order.paymentDTO In payments
                If part.t_paymentMethodProperty = "Loyalty" Then customerDAO.recordTransaction(YYcustomerID, frmPayOrder.orderID, part.paidProperty)
            Next
            frmPayOrder.allPayments = payments
            frmPayOrder.changeFromSplit = change
            isFinished = 1
            Me.Close()
        End If
    End Sub

    Private Sub btnCash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCash.Click
        Dim theAmount As Double = amountEntered()
        If theAmount <= 0 Then
            frmInformation.lblInformation.Text = "Please enter an amount greater than $0.00."
            frmInformation.ShowDialog()
            Exit Sub
        End If
        addPayment("Cash", theAmount)
    End Sub

    Private Sub btnVisa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVisa.Click
        If isCardAmountValid(amountEntered()) Then addPayment("Visa", amountEntered())
    End Sub

    Private Sub btnMasterCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMasterCard.Click
        If isCardAmountValid(amountEntered()) Then addPayment("MasterCard", amountEntered())
    End Sub

    Private Sub btnAmex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAmex.Click
        If isCardAmountValid(amountEntered()) Then addPayment("Amex", amountEntered())
    End Sub

    ''' <summary>
    ''' As at the till, too little credit only warns and the part is still taken.
    ''' </summary>
    Private Sub btnLoyalty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoyalty.Click
        Dim theAmount As Double = amountEntered()
        If Not isCardAmountValid(theAmount) Then Exit Sub

        Dim loyaltyPay As Double = theAmount
        For Each payment As DTO.Order.paymentDTO In payments
            If payment.t_paymentMethodProperty = "Loyalty" Then loyaltyPay += payment.paidProperty
        Next
        Dim customerDAO As New DAO.Customer.CustomerDAOImpl
        Dim customerCredit As Double = customerDAO.getTotalCreditRemaining(YYcustomerID)
        If loyaltyPay > customerCredit Then
            frmInformation.lblInformation.Text = "Not enough Loyalty Credit! (Current: " & String.Format("{0:C}", customerCredit) & ")" & vbNewLine & "ELRODEX POS will continue anyway."
            frmInformation.ShowDialog()
        End If
        addPayment("Loyalty", theAmount)
    End Sub

    ''' <summary>
    ''' With PC-EFTPOS or Tyro set in the options the part goes to the terminal and is booked only
    ''' when approved; without a terminal it is booked at once.
    ''' </summary>
    Private Sub btnEftpos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEftpos.Click
        Dim theAmount As Double = amountEntered()
        If Not isCardAmountValid(theAmount) Then Exit Sub
        YYEFTPOSAmount = theAmount

        If Common.Constants.optionsDTO.isPCEftposProperty = 1 Then
            Try
                pcEftpos.whereFrom = 3
                pcEftpos.AxCsdEft1.CutReceipt = False
                pcEftpos.AxCsdEft1.ReceiptAutoPrint = False
                pcEftpos.AxCsdEft1.TxnRef = CStr(randomGenerator.Next(1000, 100000000))
                pcEftpos.AxCsdEft1.TxnType = "P"
                pcEftpos.AxCsdEft1.AmtPurchase = System.Decimal.Parse(CStr(theAmount))
                pcEftpos.AxCsdEft1.AmtCash = System.Decimal.Parse(CStr(0))
                pcEftpos.AxCsdEft1.DoTransaction()
            Catch ex As Exception
                frmError.lblError.Text = "PC EFTPOS is not installed on this machine!" + vbNewLine + "Disable this option in 'POS OPTIONS', then try again."
                frmError.ShowDialog()
            End Try
        ElseIf Common.Constants.optionsDTO.isTyroProperty = 1 Then
            YYadapter.Purchase(Convert.ToInt32(theAmount * 100), 0)
        Else
            eftposSuccess()
        End If
    End Sub

    ''' <summary>
    ''' Called by pcEftpos (whereFrom 3) when the terminal approves, and directly when no terminal
    ''' is used.
    ''' </summary>
    Public Sub eftposSuccess()
        If YYEFTPOSAmount > 0 Then
            Dim theAmount As Double = YYEFTPOSAmount
            YYEFTPOSAmount = 0
            addPayment("Eftpos", theAmount)
        End If
    End Sub

    Private Sub YYReceiptReturned(ByVal receipt As Tyro.Integ.Domain.Receipt)
        If receipt.IsSignatureRequired Then
            Dim listOfSignaturesTemp As New List(Of DTO.Product.productDTO)
            Dim signatureDTO As New DTO.Product.productDTO
            signatureDTO.t_productProperty = receipt.Text + vbNewLine + vbNewLine + vbNewLine + "Customer Signature: .........................." + vbNewLine + vbNewLine + "** Merchant Copy **"
            listOfSignaturesTemp.Add(signatureDTO)
            Common.doPrint.printTyroSignature(listOfSignaturesTemp)
        End If
        frmPayOrder.EFTPOSDetails = frmPayOrder.EFTPOSDetails + receipt.Text + vbNewLine
    End Sub

    Private Sub YYTransactionCompleted(ByVal transaction As Tyro.Integ.Domain.Transaction)
        Dim orderDao As New JALRATIX.DAO.Order.orderDAOImpl
        Dim tyroDTO As New JALRATIX.DTO.Order.tyroDTO
        tyroDTO.t_amountProperty = YYEFTPOSAmount
        tyroDTO.t_statusProperty = transaction.Status
        tyroDTO.t_resultProperty = transaction.Result
        tyroDTO.t_auth_codeProperty = transaction.AuthorisationCode
        tyroDTO.t_trans_refProperty = transaction.ReferenceNumber
        tyroDTO.t_card_typeProperty = transaction.CardType
        tyroDTO.t_gen_trans_idProperty = transaction.ID
        orderDao.insertTyroTransaction(tyroDTO)

        If transaction.Result = "APPROVED" Then
            eftposSuccess()
        Else
            YYEFTPOSAmount = 0
            frmError.lblError.Text = "Eftpos transaction result: " + transaction.Result + ", please try again!"
            frmError.ShowDialog()
        End If
    End Sub

    Private Sub YYErrorOccured(ByVal [error] As Tyro.Integ.Domain.[Error])
        YYEFTPOSAmount = 0
        frmError.lblError.Text = "Error while using EFTPOS! Try again!" & vbNewLine & String.Format("ERROR: {0} {1}Transaction Started: {2}", [error].ErrorMessage, System.Environment.NewLine, [error].TransactionStarted)
        frmError.ShowDialog()
    End Sub

    ''' <summary>
    ''' Parts already taken are dropped when the split is cancelled, so a cancel after a payment
    ''' asks first.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If payments.Count > 0 Then
            frmQuestion.returnClick = 2
            frmQuestion.lblQuestion.Text = "The payments entered on this split will not be recorded." & vbNewLine & vbNewLine & "Cancel the split bill anyway?"
            frmQuestion.ShowDialog()
            If frmQuestion.returnClick <> 1 Then
                Exit Sub
            End If
        End If
        Me.Close()
    End Sub
End Class
