' A keypad form that takes an amount to recharge a customer's loyalty credit and records that
' recharge under the chosen payment method. Digit and dot presses, from buttons or keys, build the
' text in theLabel, convert it into theAmount and show it through makeDouble. The payment buttons
' set payHow. btnOK either records the recharge at once or first sends the amount to the Tyro
' adapter or the pcEftpos control. For Tyro, the recharge runs only when TransactionCompleted sees
' an approved result. The shared customerID must be set before OK is pressed, and the shared
' EFTPOSDetails gathers receipt text until the form closes.
Imports System.Globalization
Imports Tyro.Integ
Imports Tyro.Integ.Domain

Partial Public Class frmRechargeLoyalty
    ''' <summary>
    ''' Numeric value of the typed entry, converted from theLabel after each key. While it is zero
    ''' or below, btnOK does nothing.
    ''' </summary>
    Public theAmount As Double
    ''' <summary>
    ''' Counts dot presses so that only the first one adds a decimal point. It is reset only when
    ''' the form loads.
    ''' </summary>
    Private DotEntered As Integer = 0
    ''' <summary>
    ''' Raw characters typed so far, such as "12.5". theAmount is always converted from this text.
    ''' </summary>
    Private theLabel As String = ""
    ''' <summary>
    ''' Payment method code from 0 to 7, chosen by the payment buttons; doProcessPayAndClose maps it
    ''' to a label. It starts at 0, so Cash is used when no button is pressed.
    ''' </summary>
    Private payHow As Integer = 0
    ''' <summary>
    ''' Shared by all instances, so it keeps whatever value was last set until a caller changes it.
    ''' </summary>
    Public Shared customerID As Integer

    ''' <summary>
    ''' Shared, and appended to by ReceiptReturned for every Tyro receipt. FormClosing empties it.
    ''' </summary>
    Public Shared EFTPOSDetails As String = ""
    Private _adapter As TerminalAdapter
    Private _posInfo As POSInformation

    ''' <summary>
    ''' Creates the adapter on first use only, so the three event handlers are attached once per
    ''' adapter. The Try covers only the handler wiring, not the construction.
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
                    MessageBox.Show("An error has occurred while trying to connect with Tyro, more details: " & ex.Message)
                End Try

            End If
            Return _adapter
        End Get
    End Property


    '***************************************************************
    '*                  Receipt returned event handler             *
    '*                                                             *
    '**************************************************************
    Private Sub ReceiptReturned(ByVal receipt As Receipt)

        'if we have a signature we print a merchant copy with a signature line
        If receipt.IsSignatureRequired Then

            ' The whole signature receipt goes to the printer as the text of one product item,
            ' with a signature line and a merchant-copy footer added.
            Dim prods As New List(Of JALRATIX.DTO.Product.productDTO)()
            Dim prod As New JALRATIX.DTO.Product.productDTO()
            prod.t_productProperty = receipt.Text & vbCrLf & vbCrLf & vbCrLf & "Customer Signature: .........................." & vbCrLf & vbCrLf & "** Merchant Copy **"
            prods.Add(prod)

            JALRATIX.Common.doPrint.printTyroSignature(prods)
        End If

        'we keep the receipt text of the transaction
        EFTPOSDetails &= receipt.Text & vbCrLf
    End Sub

    ''' <summary>
    ''' Dollar amount saved by btnOK just before the Tyro purchase, so the logged transaction stores
    ''' dollars rather than the cents sent to the terminal.
    ''' </summary>
    Private EFTPOSOrderTotal As Double
    '***************************************************************
    '*                  Transaction Completed event handler        *
    '*                                                             *
    '**************************************************************
    Private Sub TransactionCompleted(ByVal transaction As Transaction)

        'try to insert the new transaction and order id in the tyro transaction table
        Dim orderDAO As New JALRATIX.DAO.Order.orderDAOImpl
        ' The Tyro result is stored before it is checked, so declined and failed transactions are
        ' logged as well as approved ones.
        Dim dto As New JALRATIX.DTO.Order.tyroDTO
        dto.t_amountProperty = EFTPOSOrderTotal
        dto.t_statusProperty = transaction.Status
        dto.t_resultProperty = transaction.Result
        dto.t_auth_codeProperty = transaction.AuthorisationCode
        dto.t_trans_refProperty = transaction.ReferenceNumber
        dto.t_card_typeProperty = transaction.CardType
        dto.t_gen_trans_idProperty = transaction.ID
        orderDAO.insertTyroTransaction(dto)

        ' Only the exact text "APPROVED" leads to the recharge. Any other result shows an error
        ' and leaves the form open with the amount kept, so OK can be pressed again.
        If Not transaction.Result = "APPROVED" Then
            frmError.lblError.Text = "Eftpos transaction result: " & transaction.Result & ", please try again!"
            frmError.ShowDialog()

            Exit Sub
        End If
        doProcessPayAndClose()

    End Sub

    '**************************************************************
    '*                   Error Occured event handler               *
    '*                                                             *
    '*************************************************************

    Private Sub ErrorOccured(ByVal [error] As [Error])
        ' Shows the terminal's message and whether a transaction had started. No recharge is
        ' recorded, and the form stays open.
        frmError.lblError.Text = "Error while using EFTPOS! Try again!" & vbCrLf & String.Format("ERROR: {0} {1}Transaction Started: {2}", [error].ErrorMessage, Environment.NewLine, [error].TransactionStarted)
        frmError.ShowDialog()

        Exit Sub
    End Sub

    Sub me_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress

        ' Character 27 is Escape. Marking the key handled stops it from being processed further
        ' before the form closes.
        If AscW(e.KeyChar) = 27 Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' F1 is caught here, but the branch does nothing.
    ''' </summary>
    Private Sub frmMaintainClients_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.F1 Then
            'help stuff
        End If

    End Sub

    ''' <summary>
    ''' Form closing statement
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmMaintainClients_FormClosing(ByVal sender As Object, _
                                               ByVal e As FormClosingEventArgs) _
      Handles Me.FormClosing

        ' Empties the shared receipt text so the next recharge starts fresh, then disposes the
        ' form. A closed instance cannot be shown again.
        EFTPOSDetails = ""
        Me.Dispose()


    End Sub

    Private Sub btn_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_1.Click
        ' Each digit handler appends its digit and converts the whole text. For example, "1" then
        ' "2" gives "12" and 12; after a dot and "5", it gives "12.5" and 12.5.
        theLabel = theLabel & "1"
        theAmount = theLabel
        makeDouble()
    End Sub

    Private Sub btn_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_2.Click
        theLabel = theLabel & "2"
        theAmount = theLabel
        makeDouble()
    End Sub

    Private Sub btn_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_3.Click
        theLabel = theLabel & "3"
        theAmount = theLabel
        makeDouble()
    End Sub

    Private Sub btn_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_4.Click
        theLabel = theLabel & "4"
        theAmount = theLabel
        makeDouble()
    End Sub

    Private Sub btn_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_5.Click
        theLabel = theLabel & "5"
        theAmount = theLabel
        makeDouble()
    End Sub

    Private Sub btn_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_6.Click
        theLabel = theLabel & "6"
        theAmount = theLabel
        makeDouble()
    End Sub

    Private Sub btn_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_7.Click
        theLabel = theLabel & "7"
        theAmount = theLabel
        makeDouble()
    End Sub

    Private Sub btn_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_8.Click
        theLabel = theLabel & "8"
        theAmount = theLabel
        makeDouble()
    End Sub

    Private Sub btn_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_9.Click
        theLabel = theLabel & "9"
        theAmount = theLabel
        makeDouble()
    End Sub

    Private Sub btn_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_0.Click
        theLabel = theLabel & "0"
        theAmount = theLabel
        makeDouble()
    End Sub

    ''' <summary>
    ''' Only the first press appends ".". A lone "." is not converted, so theAmount keeps its value.
    ''' A trailing dot, as in "12.", converts to 12. Any conversion failure is ignored.
    ''' </summary>
    Private Sub btn_Dot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Dot.Click
        DotEntered += 1
        If DotEntered = 1 Then
            theLabel = theLabel & "."
            If theLabel <> "." Then
                Try
                    theAmount = theLabel
                Catch ex As Exception
                End Try
            End If
        End If
        makeDouble()
    End Sub
    ''' <summary>
    ''' Swaps the bounds if they are reversed, and the upper bound is exclusive. The seed comes from
    ''' the current millisecond, so only 1000 different sequences are possible. The call in btnOK,
    ''' with (100000000, 1000), yields 1000 to 99999999.
    ''' </summary>
    Function RandomNumber(ByVal MaxNumber As Integer, _
                          Optional ByVal MinNumber As Integer = 0) As Integer

        Dim seed As New Random(Date.Now.Millisecond)

        If MinNumber > MaxNumber Then
            Dim ForSwapOnly As Integer = MinNumber
            MinNumber = MaxNumber
            MaxNumber = ForSwapOnly
        End If
        Return seed.Next(MinNumber, MaxNumber)

    End Function
    ''' <summary>
    ''' With a zero amount, for example after Cancel or when nothing was typed, OK does nothing.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If theAmount > 0 Then
            ' When both integrations are enabled, Tyro is checked first and wins. And evaluates
            ' both sides.
            If Common.Constants.optionsDTO.isTyroProperty = 1 And payHow = 1 Then
                EFTPOSOrderTotal = theAmount
                ' Sends whole cents, so 12.5 becomes 1250. Convert.ToInt32 rounds a fractional
                ' cent value to the nearest integer. The recharge is not recorded here; it waits
                ' for TransactionCompleted.
                adapter.Purchase(Convert.ToInt32(Double.Parse(CStr(theAmount * 100))), 0)
            ElseIf Common.Constants.optionsDTO.isPCEftposProperty = 1 And payHow = 1 Then
                ' Any exception while setting up or starting the pcEftpos transaction is reported
                ' as PC EFTPOS not being installed, and nothing is recorded. The transaction
                ' reference is a random number from RandomNumber.
                Try
                    pcEftpos.whereFrom = 5
                    pcEftpos.AxCsdEft1.CutReceipt = False
                    pcEftpos.AxCsdEft1.ReceiptAutoPrint = False
                    pcEftpos.AxCsdEft1.TxnRef = RandomNumber(100000000, 1000)
                    ' theAmount is already above zero inside the outer check, so this always sets
                    ' "P".
                    If theAmount > 0 Then
                        pcEftpos.AxCsdEft1.TxnType = "P"
                    Else
                        pcEftpos.AxCsdEft1.TxnType = "R"
                    End If
                    pcEftpos.AxCsdEft1.AmtPurchase = Decimal.Parse(theAmount)
                    pcEftpos.AxCsdEft1.AmtCash = Decimal.Parse(0)

                    pcEftpos.AxCsdEft1.DoTransaction()
                Catch ex As Exception
                    frmError.lblError.Text = "PC EFTPOS is not installed on this machine!" & Chr(13) & Chr(10) & "Disable this option in 'POS OPTIONS', then try again."
                    frmError.ShowDialog()
                    Exit Sub
                End Try
            Else
                ' Cash, payroll and the other methods, or EFTPOS with neither integration enabled,
                ' record the recharge and close at once.
                doProcessPayAndClose()
            End If

        End If
    End Sub
    ''' <summary>
    ''' Public entry point that runs the same recharge-and-close step that an approved Tyro
    ''' transaction runs.
    ''' </summary>
    Sub eftposSuccess()
        doProcessPayAndClose()
    End Sub
    ''' <summary>
    ''' Maps payHow to a payment description for doRecharge. A payHow outside 0 to 7 records
    ''' nothing, but the form still closes.
    ''' </summary>
    Sub doProcessPayAndClose()
        Dim CustomerDAO As New DAO.Customer.CustomerDAOImpl
        If payHow = 0 Then
            CustomerDAO.doRecharge(customerID, theAmount, "Cash")
        ElseIf payHow = 1 Then
            CustomerDAO.doRecharge(customerID, theAmount, "Eftpos")
        ElseIf payHow = 2 Then
            CustomerDAO.doRecharge(customerID, theAmount, "Payroll")
        ElseIf payHow = 3 Then
            CustomerDAO.doRecharge(customerID, theAmount, "Valvivia Australia")
        ElseIf payHow = 4 Then
            CustomerDAO.doRecharge(customerID, theAmount, "Valvivia Centre Sydney")
        ElseIf payHow = 5 Then
            CustomerDAO.doRecharge(customerID, theAmount, "Finance Green Club")
        ElseIf payHow = 6 Then
            CustomerDAO.doRecharge(customerID, theAmount, "New Cars Green Club")
        ElseIf payHow = 7 Then
            CustomerDAO.doRecharge(customerID, theAmount, "Used cars Green Club")
        End If

        ' Only when the business name contains this text: look up the customer, and if an email is
        ' on file, send it with the remaining credit, URL-escaped, in a blocking GET request. The
        ' cash drawer opens for this business even when no email is found.
        If Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("PELDENOR'S") Then
            'check if we have an email address first.
            Dim custList As New List(Of JALRATIX.DTO.Customer.customerDTO)
            custList = CustomerDAO.getCustomer(customerID, "customer ID", 0, 0)

            ' Only the first matching customer's email is used. A blank or whitespace-only email
            ' skips the request and the notice.
            If custList.Count > 0 Then
                If custList(0).t_emailProperty.Trim <> "" Then
                    'send an email to the appopriate email address with the loyalty card amount remained.
                    Dim objwebclient As New System.Net.WebClient()
                    objwebclient.DownloadString("http://loyalty-feed.example/feed/confirm.php?passp=PASSP_PLACEHOLDER&passi=PASSI_PLACEHOLDER&passz=PASSZ_PLACEHOLDER&email=" & Uri.EscapeDataString(custList(0).t_emailProperty.Trim) & "&total_remaining=" & Uri.EscapeDataString(CStr(CustomerDAO.getTotalCreditRemaining(customerID))) & "")
                    frmInformation.lblInformation.Text = "Order Up! has also been updated!"
                    frmInformation.ShowDialog()
                End If
            End If
            Call Common.mainFunctions.opendrawer()
        End If

        ' Closing raises FormClosing, which clears EFTPOSDetails and disposes the form.
        Me.Close()
    End Sub
    ''' <summary>
    ''' A failure to set the icon is ignored. The five extra payment buttons are shown only when the
    ''' business name contains "VALVIVIA". The entry state is reset so the form always opens at
    ''' zero.
    ''' </summary>
    Private Sub enterAmount_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim mainFunctionCalls As New Common.mainFunctions
            Me.Icon = mainFunctionCalls.doReturnIconForBackOffice
        Catch ex As Exception
        End Try
        If Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("VALVIVIA") Then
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
        theAmount = 0
        Me.Close()
    End Sub
    Public Sub makeDouble()
        ' Formats the amount as currency for the configured culture, ignoring user overrides to
        ' that culture's settings.
        lblAmount.Text = theAmount.ToString("c", New CultureInfo(Common.Constants.defaultCulture, False))
    End Sub


    ''' <summary>
    ''' Sends top-row and numeric-keypad digits to the same handlers as the on-screen buttons. Only
    ''' the keypad's decimal key reaches the dot handler. This runs alongside the F1 KeyDown
    ''' handler.
    ''' </summary>
    Private Sub touchNumbers_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown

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
    ''' Each payment button sets payHow and shows a tick on the chosen button, resetting the other
    ''' four image buttons. Button3 to Button5 set payHow 5 to 7 but reset all five images, so no
    ''' tick is shown for them.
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
End Class
