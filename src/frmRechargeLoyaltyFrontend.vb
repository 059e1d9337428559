Imports JALRATIX.Common.Constants
Imports JALRATIX.DAO.Customer
Imports JALRATIX.DAO.Order
Imports JALRATIX.DTO.Customer
Imports JALRATIX.DTO.Order
Imports JALRATIX.DTO.Printing
Imports JALRATIX.Common
Imports JALRATIX.DTO.Product
Imports Tyro.Integ
Imports Tyro.Integ.Domain
Imports System.Net

''' <summary>
''' Keypad form that tops up a customer's loyalty credit. The amount is typed with on-screen buttons
''' or the keyboard, a payment method is picked, and OK either starts a Tyro terminal purchase,
''' hands off to the pcEftpos form, or records the recharge at once. Callers must set the shared
''' customerID and customerName before showing it.
''' </summary>
Public Class frmRechargeLoyaltyFrontend
    ''' <summary>
    ''' Parsed value of theLabel after every key press. Cancel, Escape-free exits and Button6 set it
    ''' to 0 before closing, so a caller reading it afterwards sees zero when nothing was recharged.
    ''' </summary>
    Public theAmount As Double
    ''' <summary>
    ''' Counts decimal-point presses; only the first one adds a point to theLabel, so the typed text
    ''' never holds two points.
    ''' </summary>
    Private DotEntered As Integer = 0
    ''' <summary>
    ''' Raw typed characters. The whole string is re-parsed on each digit rather than building the
    ''' number arithmetically.
    ''' </summary>
    Private theLabel As String = ""
    ''' <summary>
    ''' Payment method code from 0 to 7, translated into a text label in doProcessPayAndClose.
    ''' Defaults to 0, which records the recharge as cash.
    ''' </summary>
    Private payHow As Integer = 0
    ''' <summary>
    ''' Shared across instances and read by the recharge, the statement query and the rewards
    ''' lookup, so it must be set before the form does any of these.
    ''' </summary>
    Public Shared customerID As Integer
    Public Shared customerName As String
    ''' <summary>
    ''' Collects the text of every receipt Tyro returns for the current use of the form; cleared
    ''' when the form closes.
    ''' </summary>
    Public Shared EFTPOSDetails As String = ""
    Private _adapter As TerminalAdapter
    Private _posInfo As POSInformation
    ''' <summary>
    ''' Amount captured at the moment the Tyro purchase starts, so the logged transaction carries
    ''' the value that was actually sent to the terminal.
    ''' </summary>
    Dim EFTPOSOrderTotal As Double

    ''' <summary>
    ''' Builds the adapter on first access only and wires its three events once; later accesses
    ''' return the same instance, so handlers are never attached twice.
    ''' </summary>
    Private ReadOnly Property adapter() As TerminalAdapter
        Get
            If _adapter Is Nothing Then
                _adapter = New TerminalAdapter(New POSInformation("ELRODEX POS", "ELRODEX POS", "12.0.0", ""))
                Try
                    AddHandler _adapter.ReceiptReturned, AddressOf ReceiptReturned
                    AddHandler _adapter.ErrorOccured, AddressOf ErrorOccured
                    AddHandler _adapter.TransactionCompleted, AddressOf TransactionCompleted
                Catch ex As Exception
                    MessageBox.Show("An error has occurred while trying to connect with Tyro, more details: " + ex.Message)
                End Try
            End If
            Return _adapter
        End Get
    End Property

    ''' <summary>
    ''' When the terminal asks for a signature, the receipt text plus a signature line is wrapped in
    ''' a single productDTO so the existing print routine can print the merchant copy. Every
    ''' receipt, signed or not, is then appended to EFTPOSDetails.
    ''' </summary>
    Private Sub ReceiptReturned(ByVal receipt As Tyro.Integ.Domain.Receipt)
        If receipt.IsSignatureRequired() Then
            Dim myproductList As New List(Of productDTO)
            Dim myproduct As New productDTO
            myproduct.t_productProperty = receipt.Text & vbCrLf & vbCrLf & vbCrLf & "Customer Signature: .........................." & vbCrLf & vbCrLf & "** Merchant Copy **"
            myproductList.Add(myproduct)
            doPrint.printTyroSignature(myproductList)
        End If
        EFTPOSDetails = EFTPOSDetails & receipt.Text & vbCrLf
    End Sub

    ''' <summary>
    ''' Every completed transaction is logged before its result is checked, so declined ones are
    ''' stored too. Only a result of exactly "APPROVED" records the recharge and closes the form;
    ''' any other result shows an error and leaves the form open for another try.
    ''' </summary>
    Private Sub TransactionCompleted(ByVal transaction As Tyro.Integ.Domain.Transaction)
        Dim myInsertion As New orderDAOImpl
        Dim myDTO As New tyroDTO
        myDTO.t_amountProperty = EFTPOSOrderTotal
        myDTO.t_statusProperty = transaction.Status
        myDTO.t_resultProperty = transaction.Result
        myDTO.t_auth_codeProperty = transaction.AuthorisationCode
        myDTO.t_trans_refProperty = transaction.ReferenceNumber
        myDTO.t_card_typeProperty = transaction.CardType
        myDTO.t_gen_trans_idProperty = transaction.ID
        myInsertion.insertTyroTransaction(myDTO)
        If transaction.Result <> "APPROVED" Then
            frmError.lblError.Text = "Eftpos transaction result: " & transaction.Result & ", please try again!"
            ' Hides this form while the modal error dialog is up, then brings it back, so the
            ' amount and chosen method survive for a retry.
            Me.Hide()
            frmError.ShowDialog()
            Me.Show()
        Else
            doProcessPayAndClose()
        End If
    End Sub

    ''' <summary>
    ''' Terminal errors only report the message and whether the transaction had started; no recharge
    ''' is recorded and the form stays open.
    ''' </summary>
    Private Sub ErrorOccured(ByVal [error] As Tyro.Integ.Domain.[Error])
        frmError.lblError.Text = "Error while using EFTPOS! Try again!" & vbCrLf & _
                          [String].Format("ERROR: {0} {1}Transaction Started: {2}", [error].ErrorMessage, Environment.NewLine, [error].TransactionStarted)
        Me.Hide()
        frmError.ShowDialog()
        Me.Show()
    End Sub
    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Character 27 is Escape; it closes the form without recording anything.
        If e.KeyChar = Chr(27) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub
    Private Sub frmMaintainClients_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then

        End If
    End Sub

    ''' <summary>
    ''' Clearing the shared receipt text here makes the next opening of the form start with an empty
    ''' EFTPOSDetails.
    ''' </summary>
    Private Sub frmMaintainClients_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        EFTPOSDetails = ""
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Each digit button appends its digit, re-parses the whole string and redisplays it. For
    ''' example pressing 1, 2, dot, 5 gives "12.5", so theAmount becomes 12.5. The other nine digit
    ''' handlers follow the same pattern.
    ''' </summary>
    Private Sub btn_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_1.Click
        theLabel = theLabel & "1"
        theAmount = CDbl(theLabel)
        makeDouble()
    End Sub

    Private Sub btn_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_2.Click
        theLabel = theLabel & "2"
        theAmount = CDbl(theLabel)
        makeDouble()
    End Sub

    Private Sub btn_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_3.Click
        theLabel = theLabel & "3"
        theAmount = CDbl(theLabel)
        makeDouble()
    End Sub

    Private Sub btn_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_4.Click
        theLabel = theLabel & "4"
        theAmount = CDbl(theLabel)
        makeDouble()
    End Sub

    Private Sub btn_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_5.Click
        theLabel = theLabel & "5"
        theAmount = CDbl(theLabel)
        makeDouble()
    End Sub

    Private Sub btn_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_6.Click
        theLabel = theLabel & "6"
        theAmount = CDbl(theLabel)
        makeDouble()
    End Sub

    Private Sub btn_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_7.Click
        theLabel = theLabel & "7"
        theAmount = CDbl(theLabel)
        makeDouble()
    End Sub

    Private Sub btn_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_8.Click
        theLabel = theLabel & "8"
        theAmount = CDbl(theLabel)
        makeDouble()
    End Sub
    Private Sub btn_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_9.Click
        theLabel = theLabel & "9"
        theAmount = CDbl(theLabel)
        makeDouble()
    End Sub
    Private Sub btn_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_0.Click
        theLabel = theLabel & "0"
        theAmount = CDbl(theLabel)
        makeDouble()
    End Sub

    ''' <summary>
    ''' After the first press, further presses only bump the counter and redisplay. A lone "." is
    ''' not parsed because it is not a number, so theAmount keeps its previous value; "12." parses
    ''' to 12.
    ''' </summary>
    Private Sub btn_Dot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Dot.Click
        DotEntered += 1
        If DotEntered = 1 Then
            theLabel = theLabel & "."
            If theLabel <> "." Then
                Try
                    theAmount = CDbl(theLabel)
                Catch ex As Exception
                End Try
            End If
        End If
        makeDouble()
    End Sub
    ''' <summary>
    ''' Swaps the bounds if they arrive reversed. Random.Next excludes its upper bound, so the call
    ''' with (100000000, 1000) yields a value from 1000 to 99999999.
    ''' </summary>
    Function RandomNumber(ByVal MaxNumber As Integer, Optional ByVal MinNumber As Integer = 0) As Integer
        Dim random As New Random(DateTime.Now.Millisecond)
        If (MinNumber > MaxNumber) Then
            Dim t As Integer = MinNumber
            MinNumber = MaxNumber
            MaxNumber = t
        End If
        Return random.[Next](MinNumber, MaxNumber)
    End Function

    ''' <summary>
    ''' Does nothing while the amount is zero. Tyro takes priority when it is enabled and Eftpos is
    ''' chosen, then pcEftpos under the same condition; every other method, or Eftpos with neither
    ''' integration enabled, records the recharge straight away.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If theAmount > 0 Then
            If optionsDTO.isTyroProperty = 1 And payHow = 1 Then
                EFTPOSOrderTotal = theAmount
                ' Tyro receives the amount in cents. 12.5 becomes 1250 by multiplying, converting
                ' to text, parsing back and converting to an integer.
                adapter.Purchase(Convert.ToInt32(Double.Parse(CStr(theAmount * 100))), 0)
            ElseIf optionsDTO.isPCEftposProperty = 1 And payHow = 1 Then
                Try
                    pcEftpos.whereFrom = 6
                    pcEftpos.AxCsdEft1.CutReceipt = False
                    pcEftpos.AxCsdEft1.ReceiptAutoPrint = False
                    ' Transaction reference is a random number from 1000 to 99999999, sent as
                    ' text.
                    pcEftpos.AxCsdEft1.TxnRef = CStr(Me.RandomNumber(100000000, 1000))
                    If theAmount > 0 Then
                        'sale
                        pcEftpos.AxCsdEft1.TxnType = "P"
                    Else
                        pcEftpos.AxCsdEft1.TxnType = "R"
                        'refund
                    End If
                    ' The purchase amount goes through a string into a Decimal, and no cash-out is
                    ' requested.
                    pcEftpos.AxCsdEft1.AmtPurchase = Decimal.Parse(CStr(theAmount))
                    pcEftpos.AxCsdEft1.AmtCash = Decimal.Parse(CStr(0))
                    pcEftpos.AxCsdEft1.DoTransaction()
                Catch ex As Exception
                    frmError.lblError.Text = "PC EFTPOS is not installed on this machine!" & vbCrLf & "Disable this option in 'POS OPTIONS', then try again."
                    Me.Hide()
                    frmError.ShowDialog()
                    Me.Show()
                    Exit Sub
                End Try
            Else
                doProcessPayAndClose()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Public entry point that finishes the recharge the same way the approved Tyro path does.
    ''' </summary>
    Public Sub eftposSuccess()
        doProcessPayAndClose()
    End Sub
    ''' <summary>
    ''' Turns payHow into the label stored with the recharge. A code outside 0 to 7 records nothing
    ''' but the form still closes at the end.
    ''' </summary>
    Sub doProcessPayAndClose()
        Dim myCustomer As New CustomerDAOImpl
        If payHow = 0 Then
            myCustomer.doRecharge(customerID, theAmount, "Cash")
        ElseIf payHow = 1 Then
            myCustomer.doRecharge(customerID, theAmount, "Eftpos")
        ElseIf payHow = 2 Then
            myCustomer.doRecharge(customerID, theAmount, "Payroll")
        ElseIf payHow = 3 Then
            myCustomer.doRecharge(customerID, theAmount, "Valvivia Australia")
        ElseIf payHow = 4 Then
            myCustomer.doRecharge(customerID, theAmount, "Valvivia Centre Sydney")
        ElseIf payHow = 5 Then
            myCustomer.doRecharge(customerID, theAmount, "Finance Green Club")
        ElseIf payHow = 6 Then
            myCustomer.doRecharge(customerID, theAmount, "New Cars Green Club")
        ElseIf payHow = 7 Then
            myCustomer.doRecharge(customerID, theAmount, "Used cars Green Club")
        End If

        'Update Rewards
        If invoiceDTO.t_businessNameProperty.ToUpper.Contains("PELDENOR'S") Then
            Dim membersOnlineList As New List(Of customerDTO)
            membersOnlineList = myCustomer.getCustomer(CStr(customerID), "customer ID", 0, 0)
            If membersOnlineList.Count > 0 Then
                If membersOnlineList(0).t_emailProperty.Trim <> "" Then
                    'create a member in rewards
                    Dim client As New WebClient()
                    ' The email is URL-escaped and the request runs synchronously. If it throws,
                    ' the exception leaves this method after the recharge has been stored but
                    ' before the form closes.
                    client.DownloadString("http://peldenors.example/feed/confirm.php?passp=YOUR_PASSP&passi=YOUR_PASSI&passz=YOUR_PASSZ&email=" & Uri.EscapeDataString(membersOnlineList(0).t_emailProperty.Trim) & "&total_remaining=" & myCustomer.getTotalCreditRemaining(customerID) & "")
                    frmInformation.lblInformation.Text = "Order Up! has also been updated!"
                    Me.Hide()
                    frmInformation.ShowDialog()
                    Me.Show()
                End If
            End If
            ' Sits inside the business-name check, so the cash drawer opens only for that
            ' business, whether or not an email was found.
            Common.mainFunctions.opendrawer()
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' The five extra method buttons appear only when the business name contains this text. Entry
    ''' state is then reset, the display shows zero, and OK gets focus.
    ''' </summary>
    Private Sub enterAmount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If invoiceDTO.t_businessNameProperty.ToUpper.Contains("VALVIVIA") Then
            Button1.Visible = True
            Button2.Visible = True
            Button3.Visible = True
            Button4.Visible = True
            Button5.Visible = True
        End If
        DotEntered = 0
        theLabel = ""
        theAmount = 0
        makeDouble()
        btnOK.Select()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Zeroing the amount before closing tells callers nothing was recharged.
        theAmount = 0
        Close()
    End Sub
    Sub makeDouble()
        ' Formats the amount as currency in defaultCulture, ignoring user overrides because the
        ' second argument is False. For example, 12.5 shows as $12.50 in an en-AU culture.
        lblAmount.Text = theAmount.ToString("c", New System.Globalization.CultureInfo(defaultCulture, False))
    End Sub

    ''' <summary>
    ''' Both the top-row digits and the numeric keypad digits route to the matching button handlers.
    ''' Only the keypad decimal key maps to the dot button.
    ''' </summary>
    Private Sub touchNumbers_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.D1 Or e.KeyCode = Keys.NumPad1 Then
            btn_1_Click(sender, e)
        ElseIf e.KeyCode = Keys.D2 Or e.KeyCode = Keys.NumPad2 Then
            btn_2_Click(sender, e)
        ElseIf e.KeyCode = Keys.D3 Or e.KeyCode = Keys.NumPad3 Then
            btn_3_Click(sender, e)
        ElseIf e.KeyCode = Keys.D4 Or e.KeyCode = Keys.NumPad4 Then
            btn_4_Click(sender, e)
        ElseIf e.KeyCode = Keys.D5 Or e.KeyCode = Keys.NumPad5 Then
            btn_5_Click(sender, e)
        ElseIf e.KeyCode = Keys.D6 Or e.KeyCode = Keys.NumPad6 Then
            btn_6_Click(sender, e)
        ElseIf e.KeyCode = Keys.D7 Or e.KeyCode = Keys.NumPad7 Then
            btn_7_Click(sender, e)
        ElseIf e.KeyCode = Keys.D8 Or e.KeyCode = Keys.NumPad8 Then
            btn_8_Click(sender, e)
        ElseIf e.KeyCode = Keys.D9 Or e.KeyCode = Keys.NumPad9 Then
            btn_9_Click(sender, e)
        ElseIf e.KeyCode = Keys.D0 Or e.KeyCode = Keys.NumPad0 Then
            btn_0_Click(sender, e)
        ElseIf e.KeyCode = Keys.Decimal Then
            btn_Dot_Click(sender, e)
        End If
    End Sub
    

    ''' <summary>
    ''' Each method button stores its code and shows the tick on itself while resetting the other
    ''' four main buttons' images.
    ''' </summary>
    Private Sub btnCash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCash.Click
        payHow = 0
        btnCash.BackgroundImage = My.Resources.tick
        btnEftpos.BackgroundImage = My.Resources.payCash
        btnPayroll.BackgroundImage = My.Resources.payCash
        Button1.BackgroundImage = My.Resources.payCash
        Button2.BackgroundImage = My.Resources.payCash
    End Sub

    Private Sub btnEftpos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEftpos.Click
        payHow = 1
        btnCash.BackgroundImage = My.Resources.payCash
        btnEftpos.BackgroundImage = My.Resources.tick
        btnPayroll.BackgroundImage = My.Resources.payCash
        Button1.BackgroundImage = My.Resources.payCash
        Button2.BackgroundImage = My.Resources.payCash
    End Sub

    Private Sub btnPayroll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayroll.Click
        payHow = 2
        btnCash.BackgroundImage = My.Resources.payCash
        btnEftpos.BackgroundImage = My.Resources.payCash
        btnPayroll.BackgroundImage = My.Resources.tick
        Button1.BackgroundImage = My.Resources.payCash
        Button2.BackgroundImage = My.Resources.payCash
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        payHow = 3
        btnCash.BackgroundImage = My.Resources.payCash
        btnEftpos.BackgroundImage = My.Resources.payCash
        btnPayroll.BackgroundImage = My.Resources.payCash
        Button1.BackgroundImage = My.Resources.tick
        Button2.BackgroundImage = My.Resources.payCash
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        payHow = 4
        btnCash.BackgroundImage = My.Resources.payCash
        btnEftpos.BackgroundImage = My.Resources.payCash
        btnPayroll.BackgroundImage = My.Resources.payCash
        Button1.BackgroundImage = My.Resources.payCash
        Button2.BackgroundImage = My.Resources.tick
    End Sub
    ''' <summary>
    ''' Used only by the statement button to fetch the customer's transactions.
    ''' </summary>
    Dim customerDAO As New CustomerDAOImpl

    ''' <summary>
    ''' Prints a statement when the customer has at least one transaction; otherwise it shows an
    ''' error naming the customer ID.
    ''' </summary>
    Private Sub btnStatement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStatement.Click
        Dim printLoyaltyTransReportDTOList As New List(Of printLoyaltyTransReportDTO)
        printLoyaltyTransReportDTOList = customerDAO.getAllTransactions(customerID, 0)
        If printLoyaltyTransReportDTOList.Count > 0 Then
            printOnReceipt_Category(printLoyaltyTransReportDTOList)
        Else
            frmError.lblError.Text = "No transaction within timeframe for Customer ID: " & customerID
            Me.Hide()
            frmError.ShowDialog()
            Me.Show()
        End If
    End Sub
    ''' <summary>
    ''' Expects a non-empty list, since it reads the creator name and the current balance from the
    ''' first row. The header lines go into listPrint and the whole body is built as one string
    ''' added at the end.
    ''' </summary>
    Public Sub printOnReceipt_Category(ByVal theDTO As List(Of printLoyaltyTransReportDTO))
        Dim myItem As Integer
        Dim innerDetails As String = ""
        Dim listPrint As New List(Of String)
        listPrint.Add("")
        listPrint.Add("")

        listPrint.Add(invoiceDTO.t_businessNameProperty)
        listPrint.Add(theDTO(0).CreatedByProperty + " for: " + customerName)
        listPrint.Add("Transaction Report")
        listPrint.Add("===============")

        innerDetails = ""
        Dim Balance As Double
        Balance = 0
        ' The initial credit line always shows zero, because Balance is never changed.
        innerDetails = innerDetails & "Initial Credit: " & String.Format("{0:C}", Balance) & "\r\n\r\n"
        For myItem = 0 To theDTO.Count - 1
            ' A row counts as an account charge only when its charge rounds to a positive integer.
            ' A charge of 0.4 rounds to 0, so that row is listed as an order or invoice instead.
            If CInt(theDTO(myItem).t_chargeProperty) > 0 Then
                innerDetails = innerDetails & "\r\nAccount Charged (" & theDTO(myItem).t_charge_howProperty & "):\r\n" & theDTO(myItem).t_chargeProperty & ", " & FormatDateTime(theDTO(myItem).t_dateProperty, vbLongDate) & "\r\n\r\n"
            Else
                ' Non-charge rows whose charge text contains "Online Order " print that text as
                ' their heading; all others print their invoice number.
                If theDTO(myItem).t_charge_howProperty.Contains("Online Order ") Then
                    innerDetails = innerDetails & theDTO(myItem).t_charge_howProperty & ":\r\n" & theDTO(myItem).t_totalProperty & ", " & FormatDateTime(theDTO(myItem).t_dateProperty, vbLongDate) & "\r\n"
                Else
                    innerDetails = innerDetails & "Invoice: " & theDTO(myItem).t_invoiceProperty & ":\r\n" & theDTO(myItem).t_totalProperty & ", " & FormatDateTime(theDTO(myItem).t_dateProperty, vbLongDate) & "\r\n"
                End If

            End If
        Next
        ' Remaining credit comes from the first row. A negative value prints a minus sign before
        ' the formatted absolute amount, so -15.5 shows as -$15.50.
        If CDbl(theDTO(0).t_currentProperty) < 0 Then
            innerDetails = innerDetails & "\r\n\r\nRemaining Credit: -" & String.Format("{0:C}", CDbl(theDTO(0).t_currentProperty) * -1) & "\r\n"
        Else
            innerDetails = innerDetails & "\r\n\r\nRemaining Credit: " & String.Format("{0:C}", CDbl(theDTO(0).t_currentProperty)) & "\r\n"
        End If

        innerDetails = innerDetails & "\r\nReport Run: " + Format(Now, "dddd, dd MMM yyyy") & " at " & Now.ToString("HH:mm")


        listPrint.Add("")
        listPrint.Add(innerDetails)
        ' The finished lines are handed to the shared print controller, which is shown modally
        ' with form number 8.
        printController.receiptToPrintTill = listPrint
        printController.formNumber = 8
        printController.ShowDialog()
    End Sub
    ''' <summary>
    ''' Buttons 3 to 5 set codes 5 to 7 and reset the images of the first five method buttons, but
    ''' they do not change their own image.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        payHow = 5
        btnCash.BackgroundImage = My.Resources.payCash
        btnEftpos.BackgroundImage = My.Resources.payCash
        btnPayroll.BackgroundImage = My.Resources.payCash
        Button1.BackgroundImage = My.Resources.payCash
        Button2.BackgroundImage = My.Resources.payCash
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        payHow = 6
        btnCash.BackgroundImage = My.Resources.payCash
        btnEftpos.BackgroundImage = My.Resources.payCash
        btnPayroll.BackgroundImage = My.Resources.payCash
        Button1.BackgroundImage = My.Resources.payCash
        Button2.BackgroundImage = My.Resources.payCash
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        payHow = 7
        btnCash.BackgroundImage = My.Resources.payCash
        btnEftpos.BackgroundImage = My.Resources.payCash
        btnPayroll.BackgroundImage = My.Resources.payCash
        Button1.BackgroundImage = My.Resources.payCash
        Button2.BackgroundImage = My.Resources.payCash
    End Sub

    ''' <summary>
    ''' Sets the main form's showInvoicesNow flag and closes with a zero amount, so no recharge is
    ''' recorded.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        frmMain.showInvoicesNow = 1
        theAmount = 0
        Close()
    End Sub
End Class
