' Windows form for issuing a new gift voucher or viewing and deleting an existing one, with
' on-screen keypad entry of the value, a choice of payment type, and optional card payment through
' a PC EFTPOS control or a Tyro terminal. The shared voucherID sets the mode: 0 means a new
' voucher is being entered, and any other value loads that voucher through customerDAO and leaves
' Save disabled. Saving goes from btnSave_Click to saveVoucher, which validates the fields and
' then either starts a terminal payment or calls doProcessVoucher directly. doProcessVoucher
' writes the row and then printVoucher prints it. On the Tyro path the save happens later, from
' YYTransactionCompleted, and only when the result is APPROVED. Keystrokes between a '%' and Enter
' are captured as scanned barcode text and placed in the voucher number field.
Imports JALRATIX.DTO.Customer
Imports JALRATIX.BO.Customer
Imports JALRATIX.DAO.Customer
Imports JALRATIX.DTO.Staff
Imports JALRATIX.BO.Staff
Imports JALRATIX.DAO.Staff
Imports JALRATIX.DTO.Order
Imports JALRATIX.BO.Order

Imports JALRATIX.DTO.Product
Imports JALRATIX.BO.Product
Imports JALRATIX.DAO.Product

Imports System.Media

Imports Tyro.Integ
Imports Tyro.Integ.Domain
Imports JALRATIX.Common


Public Class frmMaintainGiftVouchers

    ''' <summary>
    ''' Data access for voucher search, add and delete, created once per form instance.
    ''' </summary>
    Dim customerDAO As New CustomerDAOImpl
    ''' <summary>
    ''' Shared across all instances. 0 means a new voucher; any other value is the database ID of
    ''' the voucher on screen. It is reset to 0 when the form closes and after a delete, and it is
    ''' read after the search dialog returns to tell whether a voucher was chosen.
    ''' </summary>
    Public Shared voucherID As Integer
    Private mainFunctions As New mainFunctions

    ''' <summary>
    ''' Receipt text from the Tyro terminal. Each returned receipt is appended with a trailing line
    ''' break, and nothing in this form clears it.
    ''' </summary>
    Public Shared EFTPOSDetails As String = ""

    ''' <summary>
    ''' Characters captured while a scan is open, without the leading '%' or the closing Enter.
    ''' </summary>
    Private barcodeData As String
    ''' <summary>
    ''' 1 while a '%'-started scan is being captured, 0 otherwise. The buttons check it so that a
    ''' click during a capture only commits the scan.
    ''' </summary>
    Private barcodeFlag = 0

    ''' <summary>
    ''' Created lazily by YYadapter, so the event handlers are attached once per form.
    ''' </summary>
    Private YY_adapter As TerminalAdapter
    Private YY_posInfo As POSInformation

    ''' <summary>
    ''' Amount in dollars sent to the Tyro terminal, kept so the completed-transaction record stores
    ''' the amount that was requested.
    ''' </summary>
    Private YYEFTPOSOrderTotal As Double
    Dim YYdoCreateOrder As Integer = 0

    ''' <summary>
    ''' Escape closes the form. A '%' opens a scan capture; every later key until Enter is appended
    ''' to barcodeData and marked handled, and Enter ends the capture and passes a non-empty result
    ''' to enterKeyPressed. Example: the keys %, 1, 2, 3, Enter put "123" into the voucher number
    ''' field.
    ''' </summary>
    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        If e.KeyChar = Chr(27) Then
            e.Handled = True
            Me.Close()
        End If

        Try

            ' The '%' key itself is not stored, because the append block below skips it and only
            ' marks it handled.
            If e.KeyChar.ToString() = "%" Then
                Me.barcodeData = ""
                Me.barcodeFlag = 1
            ElseIf e.KeyChar = Chr(13) And Me.barcodeFlag = 1 Then
                ' The flag is cleared before the append block below, so the Enter character is
                ' never added to barcodeData.
                Me.barcodeFlag = 0
                e.Handled = True
                If Me.barcodeData <> "" Then
                    Call Me.enterKeyPressed()
                End If
            End If
        Catch ex As Exception
        End Try

        ' Runs for every key while a capture is open, including keys the Try block above did not
        ' touch.
        If Me.barcodeFlag = 1 Then
            If Not e.KeyChar.ToString().Equals("%") Then
                Me.barcodeData += e.KeyChar.ToString()
            End If
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' F5 acts as Save and F1 as Search, passing the key event straight to the click handlers.
    ''' </summary>
    Private Sub frmMaintainClients_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F5 Then
            e.Handled = True
            Call Me.btnSave_Click(sender, e)
        ElseIf e.KeyCode = Keys.F1 Then
            Call Me.btnSearch_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Clears the shared voucherID so the next opening of this form starts as a new voucher, and
    ''' blanks the deposit text that saving and printing read.
    ''' </summary>
    Private Sub frmMaintainClients_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        lbl_deposit.Text = ""
        voucherID = 0
        Me.t_voucherID.Select()
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Restricts the characters typed into the value box through the shared numeric check.
    ''' </summary>
    Private Sub t_value_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_value.KeyPress
        Me.mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    ''' <summary>
    ''' Builds the terminal adapter on first access with fixed POS details and hooks the receipt,
    ''' error and completion events; later accesses return the same adapter. An error while
    ''' attaching the handlers is reported, but the adapter is still returned.
    ''' </summary>
    Private ReadOnly Property YYadapter() As TerminalAdapter
        Get
            If YY_adapter Is Nothing Then
                YY_adapter = New TerminalAdapter(New POSInformation("ELRODEX POS", "ELRODEX POS", "12.0.0", ""))
                Try
                    AddHandler YY_adapter.ReceiptReturned, AddressOf Me.YYReceiptReturned
                    AddHandler YY_adapter.ErrorOccured, AddressOf Me.YYErrorOccured
                    AddHandler YY_adapter.TransactionCompleted, AddressOf Me.YYTransactionCompleted
                Catch ex As Exception
                    MessageBox.Show("An error has occurred while trying to connect with Tyro, more details: " & ex.Message)
                End Try
            End If
            Return YY_adapter
        End Get
    End Property

    ''' <summary>
    ''' Called by the Tyro adapter with each receipt. When a signature is needed, the receipt text
    ''' plus a signature line and a merchant-copy label is wrapped in a single productDTO so the
    ''' existing print routine can print it. Every receipt is also appended to EFTPOSDetails.
    ''' </summary>
    Private Sub YYReceiptReturned(ByVal receipt As Receipt)
        If receipt.IsSignatureRequired() Then
            Dim allProducts As New List(Of productDTO)
            Dim oneProduct = New productDTO
            oneProduct.t_productProperty = receipt.Text & vbCrLf & vbCrLf _
                        & vbCrLf & "Customer Signature: .........................." & vbCrLf & vbCrLf _
                        & "** Merchant Copy **"
            allProducts.Add(oneProduct)
            Call doPrint.printTyroSignature(allProducts)
        End If
        EFTPOSDetails = EFTPOSDetails & receipt.Text & vbCrLf
    End Sub

    ''' <summary>
    ''' Runs when a Tyro purchase finishes, approved or not. A tyroDTO built from YYEFTPOSOrderTotal
    ''' and the transaction's status, result, auth code, reference, card type and ID is inserted
    ''' first, so declined attempts also leave a record. Only the exact result text "APPROVED" leads
    ''' to the voucher being saved and printed.
    ''' </summary>
    Private Sub YYTransactionCompleted(ByVal transaction As Transaction)
        Dim oneOrderDAO As New DAO.Order.orderDAOImpl()
        Dim tyroTransaction As New DTO.Order.tyroDTO

        tyroTransaction.t_amountProperty = YYEFTPOSOrderTotal
        tyroTransaction.t_statusProperty = transaction.Status
        tyroTransaction.t_resultProperty = transaction.Result
        tyroTransaction.t_auth_codeProperty = transaction.AuthorisationCode
        tyroTransaction.t_trans_refProperty = transaction.ReferenceNumber
        tyroTransaction.t_card_typeProperty = transaction.CardType
        tyroTransaction.t_gen_trans_idProperty = transaction.ID

        oneOrderDAO.insertTyroTransaction(tyroTransaction)

        If transaction.Result = "APPROVED" Then
            Call Me.doProcessVoucher()
        Else
            frmError.lblError.Text = "Eftpos transaction result: " & transaction.Result & ", please try again!"
            frmError.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Shows the terminal's error message and whether the transaction had started; no voucher is
    ''' saved on this path.
    ''' </summary>
    Private Sub YYErrorOccured(ByVal [error] As [Error])
        frmError.lblError.Text = "Error while using EFTPOS! Try again!" & vbNewLine & _
                String.Format("ERROR: {0} {1}Transaction Started: {2}", [error].ErrorMessage, _
                System.Environment.NewLine, [error].TransactionStarted)
        frmError.ShowDialog()
    End Sub

    ''' <summary>
    ''' Public entry that runs the save from the current field values, so code outside this form can
    ''' finish the voucher.
    ''' </summary>
    Public Sub eftposSuccess()
        Me.doProcessVoucher()
    End Sub

    ''' <summary>
    ''' The GotFocus and LostFocus pairs below turn the focused text box blue and return it to grey.
    ''' They also select all its text, so typing replaces it.
    ''' </summary>
    Private Sub t_name_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_name.GotFocus
        Me.t_name.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_name.SelectAll()
    End Sub

    Private Sub t_name_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_name.LostFocus
        Me.t_name.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_pass_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_voucherID.GotFocus
        Me.t_voucherID.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_voucherID.SelectAll()
    End Sub

    Private Sub t_pass_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_voucherID.LostFocus
        Me.t_voucherID.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_value_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_value.GotFocus
        Me.t_value.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_value.SelectAll()
    End Sub

    Private Sub t_value_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_value.LostFocus
        Me.t_value.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_from_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_from.GotFocus
        Me.t_from.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_from.SelectAll()
    End Sub

    Private Sub t_from_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_from.LostFocus
        Me.t_from.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_phone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_phone.GotFocus
        Me.t_phone.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_phone.SelectAll()
    End Sub

    Private Sub t_phone_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_phone.LostFocus
        Me.t_phone.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' An icon failure is ignored. With voucherID 0 the form is cleared and Save is enabled;
    ''' otherwise the voucher is fetched by ID and shown with Save left disabled.
    ''' </summary>
    Private Sub frmMaintainVoucher_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim mainFunctions As New mainFunctions
            Me.Icon = mainFunctions.doReturnIconForBackOffice()
        Catch ex As Exception

        End Try

        Me.lblRemaining.Text = ""
        Me.btnSave.Enabled = False

        If voucherID = 0 Then
            Call Me.freshLoad()
            Me.btnSave.Enabled = True
        Else
            '1. Get the voucher details as DTO
            Dim allVouchers As New List(Of giftVoucherDTO)
            Dim oneVoucher As New giftVoucherDTO
            ' searchVoucher is called with 0 and the ID, and only the first match is used. If
            ' nothing comes back, an empty giftVoucherDTO is passed on to populateFields.
            allVouchers = customerDAO.searchVoucher(0, voucherID)
            If allVouchers.Count > 0 Then
                oneVoucher = allVouchers.Item(0)
            End If

            '2. use the DTO to auto-populate the form
            Call Me.populateFields(oneVoucher)
            Me.btnSave.Enabled = False
        End If

        ' Focus starts in the voucher number field, ready for a scan or a typed number.
        Me.t_voucherID.Select()
    End Sub

    ''' <summary>
    ''' Checks run in order. An open scan is committed instead of saving, and a blank or
    ''' non-positive value stops silently. Then a payment type must be chosen and the POS must not
    ''' be order-only. Only a new voucher (voucherID 0) can be saved.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        If Me.barcodeFlag = 1 Then
            Me.enterKeyPressed()
            Exit Sub
        End If

        If Me.t_value.Text.Trim() = "" Then
            Exit Sub
        End If
        ' CInt rounds, so a value such as "0.4" becomes 0 and the click does nothing.
        If CInt(Me.t_value.Text) <= 0 Then
            Exit Sub
        End If

        ' payingBy stays 0 until one of the payment buttons sets it.
        If payingBy = 0 Then
            frmError.lblError.Text = "Please select a payment type!"
            frmError.ShowDialog()
        Else
            ' Any restType other than 0 blocks saving.
            If Constants.restType <> 0 Then
                frmError.lblError.Text = "This is an Order Only POS. This action requires a Cash Drawer!"
                frmError.ShowDialog()
            Else
                If voucherID = 0 Then
                    Call Me.saveVoucher()
                Else
                    frmInformation.lblInformation.Text = "Gift Vouchers cannot be modified in ELRODEX POS!"
                    frmInformation.ShowDialog()
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' isAdmin values 0, 2 and 3 are refused. Any other value clears the form and opens the search
    ''' dialog in voucher mode. If voucherID is above 0 afterwards, that voucher is loaded with Save
    ''' disabled.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        If Me.barcodeFlag = 1 Then
            Me.enterKeyPressed()
            Exit Sub
        End If

        If Constants.isAdmin = 0 Or Constants.isAdmin = 2 Or Constants.isAdmin = 3 Then
            frmInformation.lblInformation.Text = "Only managers can modify gift vouchers!"
            frmInformation.ShowDialog()
        Else
            Call Me.freshLoad()
            frmSearch.isVoucher = 1
            frmSearch.ShowDialog()
            If voucherID > 0 Then
                '1. Get the voucher details as DTO
                Dim allVouchers As New List(Of giftVoucherDTO)
                Dim oneVoucher As New giftVoucherDTO
                allVouchers = customerDAO.searchVoucher(0, voucherID)
                If allVouchers.Count > 0 Then
                    oneVoucher = allVouchers.Item(0)
                End If

                '2. use the DTO to auto-populate the form
                Call Me.populateFields(oneVoucher)
                Me.t_name.SelectAll()

                Me.lblStatus.Visible = False
                Me.btnSave.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies a voucher into the form and sets the shared voucherID to its database ID. Expiry days
    ''' map to combo indexes 0 to 10 (1, 7, 14, 30, 60, 90, 180, 364, 728, 1092 and 3640 days); any
    ''' other day count leaves the current selection. The delete button is shown because a stored
    ''' voucher is now on screen.
    ''' </summary>
    Function populateFields(ByVal oneVoucher As giftVoucherDTO) As Integer
        voucherID = oneVoucher.IDProperty
        Me.t_theID.Text = oneVoucher.t_voucherIDProperty

        Me.t_voucherID.Text = oneVoucher.t_voucherIDProperty
        Me.t_name.Text = oneVoucher.t_nameProperty
        Me.t_value.Text = oneVoucher.t_valueProperty
        ' The remaining balance is shown as currency; CDbl requires the stored value to convert to
        ' a number.
        Me.lblRemaining.Text = "Remaining: " & String.Format("{0:C}", CDbl(oneVoucher.t_remainingProperty))
        Me.t_from.Text = oneVoucher.t_fromProperty
        Me.t_phone.Text = oneVoucher.t_phoneProperty
        Me.lbl_deposit.Text = oneVoucher.t_deposit
        If oneVoucher.expiresInProperty = 1 Then
            Me.cboExpiresIn.SelectedIndex = 0
        ElseIf oneVoucher.expiresInProperty = 7 Then
            Me.cboExpiresIn.SelectedIndex = 1
        ElseIf oneVoucher.expiresInProperty = 14 Then
            Me.cboExpiresIn.SelectedIndex = 2
        ElseIf oneVoucher.expiresInProperty = 30 Then
            Me.cboExpiresIn.SelectedIndex = 3
        ElseIf oneVoucher.expiresInProperty = 60 Then
            Me.cboExpiresIn.SelectedIndex = 4
        ElseIf oneVoucher.expiresInProperty = 90 Then
            Me.cboExpiresIn.SelectedIndex = 5
        ElseIf oneVoucher.expiresInProperty = 180 Then
            Me.cboExpiresIn.SelectedIndex = 6
        ElseIf oneVoucher.expiresInProperty = 364 Then
            Me.cboExpiresIn.SelectedIndex = 7
        ElseIf oneVoucher.expiresInProperty = 728 Then
            Me.cboExpiresIn.SelectedIndex = 8
        ElseIf oneVoucher.expiresInProperty = 1092 Then
            Me.cboExpiresIn.SelectedIndex = 9
        ElseIf oneVoucher.expiresInProperty = 3640 Then
            Me.cboExpiresIn.SelectedIndex = 10
        End If
        Me.lblCreated.Text = "Created on: " & FormatDateTime(oneVoucher.t_dateProperty, DateFormat.LongDate)
        Me.btnDelete.Visible = True

    End Function

    ''' <summary>
    ''' Resets the form for a new voucher: blank name and number, "NEW" as the ID, expiry index 7
    ''' (364 days in the mapping above) and delete hidden. The value, from, phone and payment type
    ''' are left as they were.
    ''' </summary>
    Sub freshLoad()
        Me.lblStatus.Visible = False
        Me.t_name.Text = ""
        Me.t_voucherID.Text = ""
        Me.t_theID.Text = "NEW"
        Me.cboExpiresIn.SelectedIndex = 7
        Me.btnDelete.Visible = False
    End Sub

    ''' <summary>
    ''' Validates the number, name and value in that order and shows the first one missing. Payment
    ''' types 1 to 4 (card and EFTPOS) go through a terminal when one is configured. Types 5 and
    ''' above (cash, PayPal, charity) save straight away.
    ''' </summary>
    Sub saveVoucher()
        Me.lblStatus.Visible = False
        If Trim(Me.t_voucherID.Text) = "" Then
            frmError.btnCancel.Visible = False
            frmError.lblError.Text = "Please enter a voucher number!"
            frmError.ShowDialog()
            Me.lblStatus.Visible = False
        ElseIf Trim(Me.t_name.Text) = "" Then
            frmError.btnCancel.Visible = False
            frmError.lblError.Text = "Please enter the Person's name!"
            frmError.ShowDialog()
            Me.lblStatus.Visible = False
        ElseIf Trim(Me.t_value.Text) = "" Or Trim(Me.t_value.Text) = "0" Then
            frmError.btnCancel.Visible = False
            frmError.lblError.Text = "Please enter the voucher value!"
            frmError.ShowDialog()
            Me.lblStatus.Visible = False
        Else
            If payingBy < 5 Then

                If Constants.optionsDTO.isPCEftposProperty = 1 Then

                    ' The terminal is skipped and the voucher saved directly in two cases: the
                    ' business name contains one marker and isServer is 0, or it contains another
                    ' marker and the cash drawer name contains "DINE IN ".
                    If Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("DORNERIA") = True And Constants.isServer = 0 Then
                        Call doProcessVoucher()
                    ElseIf Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("CASSANDRA") = True And Constants.optionsDTO.T_cashDrawerProperty.ToUpper.Contains("DINE IN ") = True Then
                        Call doProcessVoucher()
                    Else

                        ' Drives the PC EFTPOS control with no auto cut or print, a random
                        ' transaction reference and no cash-out. A positive value is sent as a
                        ' purchase and anything else as a refund. Any exception is reported as the
                        ' control being missing and stops the save. Nothing in this branch calls
                        ' doProcessVoucher.
                        Try
                            pcEftpos.whereFrom = 4
                            pcEftpos.AxCsdEft1.CutReceipt = False
                            pcEftpos.AxCsdEft1.ReceiptAutoPrint = False
                            ' The arguments are swapped inside RandomNumber, so the reference
                            ' falls between 1000 and 99,999,999.
                            pcEftpos.AxCsdEft1.TxnRef = RandomNumber(100000000, 1000)

                            If Me.t_value.Text > 0 Then
                                pcEftpos.AxCsdEft1.TxnType = "P"
                            Else
                                pcEftpos.AxCsdEft1.TxnType = "R"
                            End If
                            pcEftpos.AxCsdEft1.AmtPurchase = Decimal.Parse(CDbl(Me.t_value.Text))
                            pcEftpos.AxCsdEft1.AmtCash = Decimal.Parse(0)

                            pcEftpos.AxCsdEft1.DoTransaction()
                        Catch ex As Exception
                            frmError.lblError.Text = "PC EFTPOS is not installed on this machine!" & vbNewLine & "Disable this option in 'POS OPTIONS', then try again."
                            frmError.ShowDialog()
                            Exit Sub
                        End Try
                    End If
                ElseIf Constants.optionsDTO.isTyroProperty = 1 Then
                    ' The total is stored before Purchase so YYTransactionCompleted can record it.
                    ' Purchase takes whole cents, so 25.50 becomes 2550. The save waits for the
                    ' completion event.
                    YYEFTPOSOrderTotal = CDbl(Me.t_value.Text)
                    YYadapter.Purchase(Convert.ToInt32(Double.Parse(Me.t_value.Text * 100)), 0)
                Else
                    Call doProcessVoucher()
                End If

            Else
                Call doProcessVoucher()
            End If
        End If
    End Sub

    Private Shared ReadOnly randomGenerator As New Random()

    ''' <summary>
    ''' Returns an integer from MinNumber up to, but not including, MaxNumber, swapping the bounds
    ''' if they are given in reverse. RandomNumber(100000000, 1000) returns 1000 to 99,999,999, and
    ''' equal bounds return that value.
    ''' </summary>
    Function RandomNumber(ByVal MaxNumber As Integer, Optional ByVal MinNumber As Integer = 0) As Integer

        ' One shared generator, so the references do not repeat with the millisecond.
        Dim r As Random = randomGenerator
        If MinNumber > MaxNumber Then
            Dim t As Integer = MinNumber
            MinNumber = MaxNumber
            MaxNumber = t
        End If
        Return r.Next(MinNumber, MaxNumber)

    End Function

    ''' <summary>
    ''' Builds a giftVoucherDTO from the form and converts the expiry text to days. The voucher is
    ''' inserted only when voucherID is 0, with a payment label taken from payingBy. A result of 1
    ''' prints the voucher and closes the form. Anything else, including a voucherID other than 0,
    ''' shows the error message and the ERROR status.
    ''' </summary>
    Sub doProcessVoucher()
        '1. Add a new Gift Voucher
        Dim newVoucher As New giftVoucherDTO
        newVoucher.t_nameProperty = Me.t_name.Text
        ' The staff ID comes from the main form.
        newVoucher.t_staffIDProperty = frmMain.theStaffID
        newVoucher.t_valueProperty = Me.t_value.Text
        newVoucher.t_voucherIDProperty = Me.t_voucherID.Text

        newVoucher.t_fromProperty = Me.t_from.Text
        newVoucher.t_phoneProperty = Me.t_phone.Text
        newVoucher.t_deposit = Me.lbl_deposit.Text

        ' Uses the same day counts as populateFields. Combo text not in this list leaves
        ' expiresInProperty at its default.
        If Me.cboExpiresIn.Text = "1 Day" Then
            newVoucher.expiresInProperty = 1
        ElseIf Me.cboExpiresIn.Text = "1 Week" Then
            newVoucher.expiresInProperty = 7
        ElseIf Me.cboExpiresIn.Text = "2 Weeks" Then
            newVoucher.expiresInProperty = 14
        ElseIf Me.cboExpiresIn.Text = "1 Month" Then
            newVoucher.expiresInProperty = 30
        ElseIf Me.cboExpiresIn.Text = "2 Months" Then
            newVoucher.expiresInProperty = 60
        ElseIf Me.cboExpiresIn.Text = "3 Months" Then
            newVoucher.expiresInProperty = 90
        ElseIf Me.cboExpiresIn.Text = "6 Months" Then
            newVoucher.expiresInProperty = 180
        ElseIf Me.cboExpiresIn.Text = "1 Year" Then
            newVoucher.expiresInProperty = 364
        ElseIf Me.cboExpiresIn.Text = "2 Years" Then
            newVoucher.expiresInProperty = 728
        ElseIf Me.cboExpiresIn.Text = "3 Years" Then
            newVoucher.expiresInProperty = 1092
        ElseIf Me.cboExpiresIn.Text = "10 Years" Then
            newVoucher.expiresInProperty = 3640
        End If

        Dim ok As Integer = 0

        If voucherID = 0 Then
            ' payingBy 5, and any code not listed below, is recorded as "Cash".
            Dim payment As String = "Cash"
            If payingBy = 1 Then
                payment = "MasterCard"
            ElseIf payingBy = 2 Then
                payment = "Visa"
            ElseIf payingBy = 3 Then
                payment = "Amex"
            ElseIf payingBy = 4 Then
                payment = "Eftpos"
            ElseIf payingBy = 6 Then
                payment = "PayPal"
            ElseIf payingBy = 7 Then
                payment = "Charity"
            End If
            ' A return of 1 is treated as success by the check below.
            ok = customerDAO.addVoucher(newVoucher, payment)
        End If

        If ok = 1 Then
            'print the voucher
            Call Me.printVoucher()
            Me.Close()
        Else
            MsgBox("An error has occurred while trying to save your gift voucher!!")
            Me.lblStatus.Text = "ERROR!!"
            Me.lblStatus.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Builds the printable voucher. It starts with the shop name, address, phone and abn fields
    ''' from invoiceDTO and the voucher number. Then comes one text block with the value, the
    ''' deposit text or staff name, expiry, recipient, sender, payment type and print time. The list
    ''' goes to printController as form 8.
    ''' </summary>
    Sub printVoucher()
        Try
            Dim theMessage As String
            Dim notes As New List(Of String)
            notes.Add(Constants.invoiceDTO.t_businessNameProperty)
            notes.Add(Constants.invoiceDTO.t_addressProperty)
            notes.Add(Constants.invoiceDTO.t_phoneProperty)
            notes.Add(Constants.invoiceDTO.t_abnProperty)

            notes.Add("")
            notes.Add("GIFT VOUCHER #: " & Me.t_voucherID.Text)
            notes.Add("")

            theMessage = String.Empty

            theMessage = "==================================="

            theMessage += "\r\n\r\nVoucher Value: *** " & Me.t_value.Text & " ***"
            ' When a deposit text is present, it replaces the "Processed by" line.
            If Me.lbl_deposit.Text = "" Then
                theMessage += "\r\n\r\nProcessed by: " & frmMain.theStaffName

            Else
                theMessage += "\r\n\r\n" & Me.lbl_deposit.Text
            End If

            ' Expiry is counted from the time of printing, not read back from the saved row. If
            ' the combo text matches none of the options, the default Date prints as 01 Jan, 0001.
            Dim thedate As Date = New Date
            If Me.cboExpiresIn.Text = "1 Day" Then
                thedate = Now.AddDays(1)
            ElseIf Me.cboExpiresIn.Text = "1 Week" Then
                thedate = Now.AddDays(7)
            ElseIf Me.cboExpiresIn.Text = "2 Weeks" Then
                thedate = Now.AddDays(14)
            ElseIf Me.cboExpiresIn.Text = "1 Month" Then
                thedate = Now.AddDays(30)
            ElseIf Me.cboExpiresIn.Text = "2 Months" Then
                thedate = Now.AddDays(60)
            ElseIf Me.cboExpiresIn.Text = "3 Months" Then
                thedate = Now.AddDays(90)
            ElseIf Me.cboExpiresIn.Text = "6 Months" Then
                thedate = Now.AddDays(180)
            ElseIf Me.cboExpiresIn.Text = "1 Year" Then
                thedate = Now.AddDays(364)
            ElseIf Me.cboExpiresIn.Text = "2 Years" Then
                thedate = Now.AddDays(728)
            ElseIf Me.cboExpiresIn.Text = "3 Years" Then
                thedate = Now.AddDays(1092)
            ElseIf Me.cboExpiresIn.Text = "10 Years" Then
                thedate = Now.AddDays(3640)
            End If
            theMessage += "\r\nExpiry Date: " & Format(thedate, "dd MMM, yyyy")
            theMessage += "\r\n"
            ' The recipient is printed in upper case; the From line appears only when that field
            ' is not blank.
            theMessage += "\r\nTo: " & Me.t_name.Text.ToUpper
            If Me.t_from.Text.Trim <> "" Then
                theMessage += "\r\nFrom: " & Me.t_from.Text
            End If
            theMessage += "\r\n"
            theMessage += "\r\n********"
            ' Unlike doProcessVoucher, this names cash explicitly (5). payingBy 0 prints no
            ' payment line.
            If payingBy = 1 Then
                theMessage += "\r\nPaid by: MASTERCARD"
            ElseIf payingBy = 2 Then
                theMessage += "\r\nPaid by: VISA"
            ElseIf payingBy = 3 Then
                theMessage += "\r\nPaid by: AMEX"
            ElseIf payingBy = 4 Then
                theMessage += "\r\nPaid by: EFTPOS"
            ElseIf payingBy = 5 Then
                theMessage += "\r\nPaid by: CASH"
            ElseIf payingBy = 6 Then
                theMessage += "\r\nPaid by: PayPal"
            ElseIf payingBy = 7 Then
                theMessage += "\r\nPaid by: CHARITY"
            End If

            theMessage += "\r\n"

            theMessage += "\r\nPrinting Date: " & Format(Now, "dd MMM, yyyy") & " at " & Now.ToString("HH:mm") & ""
            notes.Add(theMessage)

            printController.receiptToPrintTill = notes
            printController.formNumber = 8

            ' Any exception here ends printing with a message. The voucher row has already been
            ' added by this point.
            printController.ShowDialog()
        Catch ex As Exception
            MsgBox("An error has occurred while trying to print your gift voucher: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the loaded voucher after a Yes confirmation, then resets voucherID and the form and
    ''' closes. With no voucher loaded it only closes the form.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If Me.barcodeFlag = 1 Then
            Me.enterKeyPressed()
            Exit Sub
        End If
        Dim answer As MsgBoxResult
        If voucherID > 0 Then
            answer = MsgBox("You are about to delete Voucher " & Me.t_voucherID.Text & ". Are you sure?", MsgBoxStyle.YesNo)
            If answer = MsgBoxResult.Yes Then
                customerDAO.deleteVoucher(voucherID)
                voucherID = 0
                Me.freshLoad()
                Me.Close()
            End If
        Else
            MsgBox("No ID was sent, form will close now!")
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If Me.barcodeFlag = 1 Then
            Me.enterKeyPressed()
            Exit Sub
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Ends a scan capture and copies any captured text into the voucher number field, replacing
    ''' what was there. An empty capture leaves the field alone.
    ''' </summary>
    Public Sub enterKeyPressed()
        Me.barcodeFlag = 0
        If Me.barcodeData <> "" Then
            Me.t_voucherID.Text = Me.barcodeData
        End If
    End Sub


    ''' <summary>
    ''' Keypad state: theLabel is the typed text, AmountEntered is its numeric value, and DotEntered
    ''' counts decimal-point presses.
    ''' </summary>
    Private AmountEntered As Double
    Private DotEntered As Integer = 0
    Private theLabel As String = ""

    ''' <summary>
    ''' Only the first press adds a point; later presses are counted but ignored. A lone "." keeps
    ''' the previous amount.
    ''' </summary>
    Private Sub btn_Dot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Dot.Click
        DotEntered += 1
        If DotEntered = 1 Then
            theLabel = theLabel & "."
            If theLabel <> "." Then
                AmountEntered = CDbl(theLabel)
            End If
        End If
        Call makeDouble()
    End Sub

    ''' <summary>
    ''' Each digit button appends to theLabel and re-parses it. Pressing 1, 2, point, 5 gives
    ''' "12.5", so AmountEntered is 12.5 and the box shows it as currency.
    ''' </summary>
    Private Sub btn_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_0.Click
        theLabel = theLabel & "0"
        AmountEntered = CDbl(theLabel)
        Call makeDouble()
    End Sub

    Private Sub btn_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_1.Click
        theLabel = theLabel & "1"
        AmountEntered = CDbl(theLabel)
        Call makeDouble()
    End Sub

    Private Sub btn_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_2.Click
        theLabel = theLabel & "2"
        AmountEntered = CDbl(theLabel)
        Call makeDouble()
    End Sub

    Private Sub btn_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_3.Click
        theLabel = theLabel & "3"
        AmountEntered = CDbl(theLabel)
        Call makeDouble()
    End Sub

    Private Sub btn_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_4.Click
        theLabel = theLabel & "4"
        AmountEntered = CDbl(theLabel)
        Call makeDouble()
    End Sub

    Private Sub btn_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_5.Click
        theLabel = theLabel & "5"
        AmountEntered = CDbl(theLabel)
        Call makeDouble()
    End Sub

    Private Sub btn_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_6.Click
        theLabel = theLabel & "6"
        AmountEntered = CDbl(theLabel)
        Call makeDouble()
    End Sub

    Private Sub btn_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_7.Click
        theLabel = theLabel & "7"
        AmountEntered = CDbl(theLabel)
        Call makeDouble()
    End Sub

    Private Sub btn_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_8.Click
        theLabel = theLabel & "8"
        AmountEntered = CDbl(theLabel)
        Call makeDouble()
    End Sub

    Private Sub btn_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_9.Click
        theLabel = theLabel & "9"
        AmountEntered = CDbl(theLabel)
        Call makeDouble()
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Call doClear()
    End Sub

    ''' <summary>
    ''' Resets the keypad to an empty entry, zero and no decimal point, then shows zero.
    ''' </summary>
    Sub doClear()
        theLabel = ""
        AmountEntered = CDbl(0)
        DotEntered = 0
        Call makeDouble()
    End Sub

    ''' <summary>
    ''' Writes AmountEntered into the value box as currency. It uses Constants.defaultCulture with
    ''' user overrides turned off, not the machine's settings.
    ''' </summary>
    Sub makeDouble()
        Me.t_value.Text = AmountEntered.ToString("c", New Globalization.CultureInfo(Constants.defaultCulture, False))
    End Sub

    ''' <summary>
    ''' Moves a currency amount to the nearest multiple of five cents, judged from the last
    ''' character of its string. For positive amounts, a final 1 or 6 subtracts 0.01, 2 or 7
    ''' subtracts 0.02, 3 or 8 adds 0.02, 4 or 9 adds 0.01, and 0 or 5 leaves it unchanged. Negative
    ''' amounts move the opposite way. Example: "$12.37" with 12.37 gives 12.35. Zero returns the
    ''' string unchanged, and the last character must be a digit.
    ''' </summary>
    Function removeDecimalDigit(ByVal theNumberString As String, ByVal theNumber As Double) As String
        Dim theNewString As String = ""
        Dim x As Integer = CInt(theNumberString.Substring(theNumberString.Length - 1))
        theNewString = theNumberString
        If theNumber > 0 Then
            If x = 0 Then
            ElseIf x = 1 Then
                theNewString = CDbl(theNumber - 0.01).ToString("c", New Globalization.CultureInfo(Constants.defaultCulture, False))
            ElseIf x = 2 Then
                theNewString = CDbl(theNumber - 0.02).ToString("c", New Globalization.CultureInfo(Constants.defaultCulture, False))
            ElseIf x = 3 Then
                theNewString = CDbl(theNumber + 0.02).ToString("c", New Globalization.CultureInfo(Constants.defaultCulture, False))
            ElseIf x = 4 Then
                theNewString = CDbl(theNumber + 0.01).ToString("c", New Globalization.CultureInfo(Constants.defaultCulture, False))
            ElseIf x = 5 Then
            ElseIf x = 6 Then
                theNewString = CDbl(theNumber - 0.01).ToString("c", New Globalization.CultureInfo(Constants.defaultCulture, False))
            ElseIf x = 7 Then
                theNewString = CDbl(theNumber - 0.02).ToString("c", New Globalization.CultureInfo(Constants.defaultCulture, False))
            ElseIf x = 8 Then
                theNewString = CDbl(theNumber + 0.02).ToString("c", New Globalization.CultureInfo(Constants.defaultCulture, False))
            ElseIf x = 9 Then
                theNewString = CDbl(theNumber + 0.01).ToString("c", New Globalization.CultureInfo(Constants.defaultCulture, False))
            End If
        ElseIf theNumber < 0 Then
            If x = 0 Then
            ElseIf x = 1 Then
                theNewString = CDbl(theNumber + 0.01).ToString("c", New Globalization.CultureInfo(Constants.defaultCulture, False))
            ElseIf x = 2 Then
                theNewString = CDbl(theNumber + 0.02).ToString("c", New Globalization.CultureInfo(Constants.defaultCulture, False))
            ElseIf x = 3 Then
                theNewString = CDbl(theNumber - 0.02).ToString("c", New Globalization.CultureInfo(Constants.defaultCulture, False))
            ElseIf x = 4 Then
                theNewString = CDbl(theNumber - 0.01).ToString("c", New Globalization.CultureInfo(Constants.defaultCulture, False))
            ElseIf x = 5 Then
            ElseIf x = 6 Then
                theNewString = CDbl(theNumber + 0.01).ToString("c", New Globalization.CultureInfo(Constants.defaultCulture, False))
            ElseIf x = 7 Then
                theNewString = CDbl(theNumber + 0.02).ToString("c", New Globalization.CultureInfo(Constants.defaultCulture, False))
            ElseIf x = 8 Then
                theNewString = CDbl(theNumber - 0.02).ToString("c", New Globalization.CultureInfo(Constants.defaultCulture, False))
            ElseIf x = 9 Then
                theNewString = CDbl(theNumber - 0.01).ToString("c", New Globalization.CultureInfo(Constants.defaultCulture, False))
            End If
        End If
        Return theNewString
    End Function

    ''' <summary>
    ''' Quick-add buttons. From an empty or "." entry the amount becomes the button's value;
    ''' otherwise the value is added, so "12" plus 5 leaves "17". theLabel holds the new number as
    ''' text.
    ''' </summary>
    Private Sub btn5Dollars_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5Dollars_2.Click
        If theLabel = "" Or theLabel = "." Then
            theLabel = 5
        Else
            theLabel = CDbl(theLabel) + 5
        End If
        AmountEntered = CDbl(theLabel)
        Call makeDouble()
    End Sub
    Private Sub btn10Dollars_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn10Dollars_2.Click
        If theLabel = "" Or theLabel = "." Then
            theLabel = 10
        Else
            theLabel = CDbl(theLabel) + 10
        End If
        AmountEntered = CDbl(theLabel)
        Call makeDouble()
    End Sub
    Private Sub btn20Dollars_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn20Dollars_2.Click
        If theLabel = "" Or theLabel = "." Then
            theLabel = 20
        Else
            theLabel = CDbl(theLabel) + 20
        End If
        AmountEntered = CDbl(theLabel)
        Call makeDouble()
    End Sub
    Private Sub btn50Dollars_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn50Dollars_2.Click
        If theLabel = "" Or theLabel = "." Then
            theLabel = 50
        Else
            theLabel = CDbl(theLabel) + 50
        End If
        AmountEntered = CDbl(theLabel)
        Call makeDouble()
    End Sub

    ''' <summary>
    ''' Payment type code: 0 none, 1 MasterCard, 2 Visa, 3 Amex, 4 EFTPOS, 5 cash, 6 PayPal, 7
    ''' charity. saveVoucher, doProcessVoucher and printVoucher all branch on it.
    ''' </summary>
    Dim payingBy As Integer

    ''' <summary>
    ''' Each payment button shows its choice and sets payingBy; it does not start a payment.
    ''' </summary>
    Private Sub btnMastercard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMastercard.Click
        Me.lblPayHow.Text = "Paying: MASTERCARD"
        payingBy = 1
    End Sub

    Private Sub btnVisa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVisa.Click
        Me.lblPayHow.Text = "Paying: VISA"
        payingBy = 2
    End Sub

    Private Sub btnAmex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAmex.Click
        Me.lblPayHow.Text = "Paying: AMEX"
        payingBy = 3
    End Sub

    Private Sub btnEftpos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEftpos.Click
        Me.lblPayHow.Text = "Paying: EFTPOS"
        payingBy = 4
    End Sub

    Private Sub btnCash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCash.Click
        Me.lblPayHow.Text = "Paying: CASH"
        payingBy = 5
    End Sub

    Private Sub btnPayPal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayPal.Click
        Me.lblPayHow.Text = "Paying: PayPal"
        payingBy = 6
    End Sub
    Private Sub btnCharity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCharity.Click
        Me.lblPayHow.Text = "Paying: CHARITY"
        payingBy = 7
    End Sub
End Class
