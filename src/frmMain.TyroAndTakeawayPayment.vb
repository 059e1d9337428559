' Takes payment for a takeaway order on the main form. Each tender button (cash, loyalty, account,
' gift voucher, EFTPOS) checks the order, works out an amount and appends one eftposDTO record to
' the shared eftposDTO list. It then calls calculatePaymentRemainingEtc to refresh the totals.
' When AmountEntered is zero, the tender covers whatever is still owed, measured against
' orderTotal or txtTotal. EFTPOS goes to the pcEftpos form's control, to a TerminalAdapter built
' on first use, or straight to EftposAddTo. The adapter answers later through three event
' handlers, which route an approved result by processIndex, so that value must be set before a
' purchase starts.
Imports JALRATIX.Common
Imports System.Windows.Forms
Imports JALRATIX.DTO.Product
Imports JALRATIX.DTO.SimplyTouchTill
Imports JALRATIX.DTO.Invoice
Imports JALRATIX.DAO.Product
Imports JALRATIX.DTO.Order
Imports JALRATIX.DAO.Order
Imports JALRATIX.DAO.Invoice
Imports JALRATIX.Biz.Cart
Imports JALRATIX.DTO.Options
Imports JALRATIX.DAO.Options
Imports JALRATIX.DAO.SimplyTouchTill
Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports Tyro.Integ
Imports Tyro.Integ.Domain
Imports JALRATIX.DTO.Splash
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Threading
Imports System.ServiceModel
Imports JALRATIX.DTO.KitchenMonitor
Imports JALRATIX.DTO.Customer
Imports JALRATIX.Common.Common
Imports JALRATIX.DAO.Customer

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Total of the order being paid, shared by every frmMain instance. The tender buttons subtract
    ''' the sum of recorded payments from it to find the remainder.
    ''' </summary>
    Public Shared orderTotal As Double

    ''' <summary>
    ''' Amount typed on the keypad for the next tender. Zero makes a tender take the whole
    ''' outstanding amount instead.
    ''' </summary>
    Dim AmountEntered As Double

    Public Shared doPrintThread As Threading.Thread

    ''' <summary>
    ''' Stays Nothing until the adapter property is first read. After that the same instance is
    ''' reused, so its handlers are attached only once.
    ''' </summary>
    Private _adapter As TerminalAdapter

    Private ReadOnly Property adapter As TerminalAdapter
        Get
            If _adapter Is Nothing Then
                ' The three handlers are attached right after construction and nowhere else. If
                ' attaching fails, a message is shown, but the adapter is still kept and returned.
                _adapter = New TerminalAdapter(New Domain.POSInformation("ELRODEX POS", "ELRODEX POS", "12.0.0", ""))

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
    ''' Called by the adapter with each receipt. When a signature is needed, the receipt text gets a
    ''' signature line and a merchant-copy footer. It is wrapped in a one-item product list, because
    ''' that is the shape the shared print routine takes. Every receipt's text, signed or not, is
    ''' then appended to EFTPOSDetails with a newline.
    ''' </summary>
    Private Sub ReceiptReturned(ByVal receipt As Domain.Receipt)
        If receipt.IsSignatureRequired Then
            Dim listProduct As New List(Of productDTO)
            Dim productDTO As New productDTO
            productDTO.t_productProperty = receipt.Text & vbNewLine & vbNewLine & vbNewLine & "Customer Signature: .........................." & vbNewLine & vbNewLine & "** Merchant Copy **"
            listProduct.Add(productDTO)
            Common.doPrint.printTyroSignature(listProduct)
        End If
        EFTPOSDetails = EFTPOSDetails + receipt.Text & vbNewLine
    End Sub

    ''' <summary>
    ''' Set by btnEftpos_Click just before adapter.Purchase and read back in TransactionCompleted.
    ''' This lets the logged record carry the amount that was requested.
    ''' </summary>
    Private EFTPOSOrderTotal As Double

    ''' <summary>
    ''' Writes every finished transaction to the database first, approved or not. Only a result of
    ''' exactly "APPROVED" counts as payment. processIndex then picks the follow-up: 8 runs the
    ''' split-pay path, 9 opens the drawer and calls payThisOnly, and any other value, such as the 0
    ''' set by btnEftpos_Click, records the payment through EftposAddTo.
    ''' </summary>
    Private Sub TransactionCompleted(ByVal transaction As Domain.Transaction)
        Dim orderDAOImpl As New orderDAOImpl
        Dim tyroDTO As New tyroDTO
        tyroDTO.t_amountProperty = EFTPOSOrderTotal
        tyroDTO.t_statusProperty = transaction.Status
        tyroDTO.t_resultProperty = transaction.Result
        tyroDTO.t_auth_codeProperty = transaction.AuthorisationCode
        tyroDTO.t_trans_refProperty = transaction.ReferenceNumber
        tyroDTO.t_card_typeProperty = transaction.CardType
        tyroDTO.t_gen_trans_idProperty = transaction.ID
        orderDAOImpl.insertTyroTransaction(tyroDTO)

        If transaction.Result = "APPROVED" Then
            If processIndex = 8 Then
                doSplitPayAfterEftpos()
            ElseIf processIndex = 9 Then
                mainFunctions.opendrawer()
                payThisOnly()
            Else
                EftposAddTo(processIndex)
                ' if(eftpos is credit, push money back to wrong pay - buggy), then check if order subtotal - eftpos subtotal < 0, then disable the 'total'
                If txtChange.Text < 0 Then
                    disableAfterEftpos()
                End If
                btnExitEftpos.Visible = False
            End If
        Else
            ' On a declined result, the message is shown through hideThenShow(0) and the keypad
            ' amount is reset. The exit button is made visible only when at least one card payment
            ' on this order has already been processed.
            If HowManyProcessedEftpos() > 0 Then
                frmError.lblError.Text = "Eftpos transaction result: " & transaction.Result & ", please try again!"
                hideThenShow(0)
                clearAmountEntered()
                makeDouble()
                btnExitEftpos.Visible = True
            Else
                frmError.lblError.Text = "Eftpos transaction result: " & transaction.Result & ", please try again!"
                hideThenShow(0)
                clearAmountEntered()
                makeDouble()
                btnExitEftpos.Visible = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Recovers in the same way as a declined transaction, with the same rule for the exit button.
    ''' The message carries the adapter's error text and whether the transaction had started. Unlike
    ''' TransactionCompleted, nothing is written to the database here.
    ''' </summary>
    Private Sub ErrorOccured(ByVal [error] As Domain.Error)
        If HowManyProcessedEftpos() > 0 Then
            frmError.lblError.Text = "Error while using EFTPOS! Try again!" & vbNewLine & String.Format("ERROR: {0} {1}Transaction Started: {2}", [error].ErrorMessage, Environment.NewLine, [error].TransactionStarted)
            hideThenShow(0)
            clearAmountEntered()
            makeDouble()
            btnExitEftpos.Visible = True
        Else
            frmError.lblError.Text = "Error while using EFTPOS! Try again!" & vbNewLine & String.Format("ERROR: {0} {1}Transaction Started: {2}", [error].ErrorMessage, Environment.NewLine, [error].TransactionStarted)
            hideThenShow(0)
            clearAmountEntered()
            makeDouble()
            btnExitEftpos.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Gives buttons rounded corners by clipping each Region to a DrawCurv path with a 5-pixel
    ''' corner radius. Several paths are narrower than their buttons: btnShowFloor is 125 wide but
    ''' its region is 120, so its rightmost 5 pixels are cut off. btnClearSale and btnOnlineOrdering
    ''' share one 100 by 38 path.
    ''' </summary>
    Public Sub doDraw()
        Dim gpButtonNum1 As New Drawing2D.GraphicsPath
        Dim gpButtonNum2 As New Drawing2D.GraphicsPath
        Dim gpButtonNum3 As New Drawing2D.GraphicsPath
        Dim gpButtonNum4 As New Drawing2D.GraphicsPath
        Dim gpButtonNum5 As New Drawing2D.GraphicsPath
        Dim gpButtonNum6 As New Drawing2D.GraphicsPath
        Dim gpButtonNum9 As New Drawing2D.GraphicsPath
        Dim corner As New CornerRadius(5)
        gpButtonNum1 = DrawCurv(New Rectangle(New Point(0, 0), New Size(120, 45)), corner)
        btnShowFloor.Size = New Point(125, 45)
        btnShowFloor.Region = New Region(gpButtonNum1)
        gpButtonNum2 = DrawCurv(New Rectangle(New Point(0, 0), New Size(44, 44)), corner)
        btnPayTake.Size = New Point(45, 45)
        btnPayTake.Region = New Region(gpButtonNum2)
        gpButtonNum3 = DrawCurv(New Rectangle(New Point(0, 0), New Size(100, 38)), corner)
        btnClearSale.Size = New Point(105, 38)
        btnClearSale.Region = New Region(gpButtonNum3)
        btnOnlineOrdering.Size = New Point(105, 34)
        btnOnlineOrdering.Region = New Region(gpButtonNum3)
        gpButtonNum4 = DrawCurv(New Rectangle(New Point(0, 0), New Size(68, 45)), corner)
        btnDelivery.Size = New Point(73, 45)
        btnDelivery.Region = New Region(gpButtonNum4)
        gpButtonNum5 = DrawCurv(New Rectangle(New Point(0, 0), New Size(114, 45)), corner)
        btnMyCustomer.Size = New Point(119, 45)
        btnMyCustomer.Region = New Region(gpButtonNum5)
        gpButtonNum6 = DrawCurv(New Rectangle(New Point(0, 0), New Size(124, 124)), corner)
        btnPayTableOrder.Size = New Point(124, 124)
        btnPayTableOrder.Region = New Region(gpButtonNum6)
        gpButtonNum9 = DrawCurv(New Rectangle(New Point(0, 0), New Size(128, 128)), corner)
        btnPrintBill.Size = New Point(128, 128)
        btnPrintBill.Region = New Region(gpButtonNum9)
        Dim gpButtonNum13 As New Drawing2D.GraphicsPath
        gpButtonNum13 = DrawCurv(New Rectangle(New Point(0, 0), New Size(323, 194)), corner)
        btnAddToTable.Size = New Point(327, 194)
        btnAddToTable.Region = New Region(gpButtonNum13)
    End Sub


    ''' <summary>
    ''' Read by TransactionCompleted to decide what an approved Tyro result does: 8 and 9 have their
    ''' own paths, and any other value goes to EftposAddTo. btnEftpos_Click sets it to 0.
    ''' </summary>
    Dim processIndex As Integer

    ''' <summary>
    ''' Calls keepLooping once a minute and never returns. Running it on the form's thread would
    ''' therefore freeze the form; keepLooping moves its own work onto that thread.
    ''' </summary>
    Public Sub checkAlwaysLoop()
        Do
            keepLooping()
            Thread.Sleep("60000")
        Loop
    End Sub

    Public Sub keepLooping()
        Try
            ' When called from another thread, the method re-invokes itself through Invoke, so the
            ' checks below run on the form's thread.
            If Me.InvokeRequired = True Then
                Me.Invoke(New delkeepLooping(AddressOf keepLooping))
            Else
                ' On Saturday or Sunday, a business whose name matches the fixed text gets
                ' isHoliday turned on if it is off. The registry then records isHolidayBy as "0",
                ' meaning the flag was set automatically. Any registry exception is ignored, but
                ' the in-memory flag has already changed.
                If Now.DayOfWeek = DayOfWeek.Sunday Or Now.DayOfWeek = DayOfWeek.Saturday Then
                    If isHoliday = 0 Then
                        If invoiceDTO.t_businessNameProperty.ToUpper.Contains("CALLAVIA") Then
                            isHoliday = 1
                            Try
                                Dim aa As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\POS Inc.", True)
                                aa.SetValue("isHoliday", "1")
                                aa.SetValue("isHolidayBy", "0") 'auto
                                aa.Close()
                            Catch ex As Exception

                            End Try
                        End If
                    End If
                Else
                    ' On weekdays the flag is cleared only when isHolidayBy is missing or "0". Any
                    ' other stored value leaves the holiday flag on.
                    If isHoliday = 1 Then
                        'only Callavia
                        If invoiceDTO.t_businessNameProperty.ToUpper.Contains("CALLAVIA") Then
                            Dim isHolidayBy As Integer = 0
                            ' If the key cannot be opened, this line raises an exception. The
                            ' outer Catch absorbs it, so isHoliday stays at 1.
                            Dim tempValue = Registry.LocalMachine.OpenSubKey("SOFTWARE\POS Inc.", False).GetValue("isHolidayBy")
                            If tempValue Is Nothing Then
                                isHolidayBy = 1
                            ElseIf tempValue = "0" Then
                                isHolidayBy = 1
                            End If
                            If isHolidayBy = 1 Then
                                Try
                                    isHoliday = 0
                                    Dim aa As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\POS Inc.", True)
                                    aa.SetValue("isHoliday", "0")
                                    aa.SetValue("isHolidayBy", "0")
                                    aa.Close()
                                Catch ex As Exception

                                End Try
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Payments recorded for the current order, one per tender; isProcessedProperty 1 marks a
    ''' finished one. The list must be created before any tender button or HowManyProcessedEftpos
    ''' runs, because they read Count and Sum without a Nothing check.
    ''' </summary>
    Dim eftposDTO As List(Of eftposDTO)

    ''' <summary>
    ''' Counts entries of type Eftpos, Visa, MasterCard or Amex whose isProcessed is 1; Cash,
    ''' Loyalty, Account and Voucher entries are skipped. For example, one Cash entry plus one
    ''' processed Visa entry gives 1.
    ''' </summary>
    Public Function HowManyProcessedEftpos() As Integer
        ' a function to return the number of processed eftpos payments
        Dim isEftposProcessed As Integer = 0

        Dim count As Integer
        For count = 0 To eftposDTO.Count - 1
            If eftposDTO(count).paymentTypeProperty = "Eftpos" Or eftposDTO(count).paymentTypeProperty = "Visa" Or eftposDTO(count).paymentTypeProperty = "MasterCard" Or eftposDTO(count).paymentTypeProperty = "Amex" Then
                If eftposDTO(count).isProcessedProperty = 1 Then
                    isEftposProcessed = isEftposProcessed + 1
                End If
            End If
        Next

        Return isEftposProcessed
    End Function

    ''' <summary>
    ''' While barcodeFlag is 1, the button just calls enterKeyPressed and records no payment. Cash
    ''' is validated by checkPaymentErrorsForCash, while the other tenders use checkPaymentErrors.
    ''' </summary>
    Private Sub btnCash_Click(sender As Object, e As EventArgs) Handles btnCash.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Check the payment
            If checkPaymentErrorsForCash() = 1 Then
                'do nothing, exit!
            Else
                Dim newPayment As New eftposDTO
                ' An AmountEntered of 0 means what remains of orderTotal is paid. A blank change box is
                ' set to 0 first.
                If AmountEntered = 0 Then
                    ' Change
                    If txtChange.Text = "" Then
                        txtChange.Text = 0
                    End If
                    ' Example: with orderTotal 30 and 12 already recorded, the cash entry is 18.
                    newPayment.paymentTotalProperty = orderTotal - eftposDTO.Sum(Function(p) p.paymentTotalProperty)
                Else
                    newPayment.paymentTotalProperty = AmountEntered
                End If

                newPayment.paymentTypeProperty = "Cash"
                newPayment.isProcessedProperty = 1

                'add to a list
                eftposDTO.Add(newPayment)

                ' reset
                calculatePaymentRemainingEtc()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same steps as cash, records the entry as Loyalty, and is validated with
    ''' checkPaymentErrors.
    ''' </summary>
    Private Sub btnLoyalty_Click(sender As Object, e As EventArgs) Handles btnLoyalty.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Check the payment
            If checkPaymentErrors() = 1 Then
                'do nothing, exit!
            Else
                ' For one business name, a loyalty caption containing a minus sign ends the click
                ' without recording or showing anything.
                If invoiceDTO.t_businessNameProperty.ToUpper.Contains("VERANDA ") Then
                    If btnLoyalty.Text.Contains("-") Then
                        Exit Sub
                    End If
                End If

                Dim newPayment As New eftposDTO
                If AmountEntered = 0 Then
                    ' Change
                    If txtChange.Text = "" Then
                        txtChange.Text = 0
                    End If
                    newPayment.paymentTotalProperty = orderTotal - eftposDTO.Sum(Function(p) p.paymentTotalProperty)
                Else
                    newPayment.paymentTotalProperty = AmountEntered
                End If

                newPayment.paymentTypeProperty = "Loyalty"
                newPayment.isProcessedProperty = 1

                'add to a list
                eftposDTO.Add(newPayment)

                ' reset
                calculatePaymentRemainingEtc()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Records the whole order as a Pay Later account payment. There are three gates in turn:
    ''' Takeaway 100 is refused while Takeaway 51 is open, the cart must hold a real product line,
    ''' and the amount must equal orderTotal.
    ''' </summary>
    Private Sub btnAccount_Click(sender As Object, e As EventArgs) Handles btnAccount.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            If btnSelectTable.Text.ToUpper = "TAKEAWAY: 100" Then
                ' if select takeaway 100
                Dim listOpenOrdersTA100 As New List(Of openOrders)
                Dim orderDAO As New orderDAOImpl
                listOpenOrdersTA100 = orderDAO.getOpenTakeawayOrders()
                ' Starts at 1 and drops to 0 at the first open takeaway order named "TAKEAWAY:
                ' 51".
                Dim takeaway51IsOpenFlag As Integer = 1

                Dim count As Integer
                For count = 0 To listOpenOrdersTA100.Count - 1
                    If listOpenOrdersTA100(count).TableNameProperty = "TAKEAWAY: 51" Then
                        takeaway51IsOpenFlag = 0
                        Exit For
                    End If
                Next

                If takeaway51IsOpenFlag = 0 Then
                    'takeaway 51 open, hence disallow this
                    frmInformation.lblInformation.Text = "You cannot click Pay Later for Takeaway 100!" & vbNewLine & "Note: Either click Cash/Eftpos of Pay Off Takeaway 51."
                    hideThenShow(1)
                    Exit Sub
                End If
            End If

            ' Check the cart and is nothing then exit
            Dim exitIF As Integer = 0
            Dim count2 As Integer
            For count2 = 0 To cartDTO.Count - 1
                ' Lines matching these fixed separator and course-marker texts are not products.
                ' The first line that matches none of them sets exitIF to 1, which shows the cart
                ' has something to charge.
                If cartDTO(count2).t_productProperty = "***************" Or cartDTO(count2).t_productProperty = "****** ENTREE ******" Or cartDTO(count2).t_productProperty = "******* MAIN *******" Or cartDTO(count2).t_productProperty = "****** DESSERTS ******" Or cartDTO(count2).t_productProperty = "********* SHARE ********" Or cartDTO(count2).t_productProperty = "********* TA ********" Or cartDTO(count2).t_productProperty = "******* CONTINUE ******" Or cartDTO(count2).t_productProperty = "******* SIDES *******" Or cartDTO(count2).t_productProperty = "******* MTF *******" Or cartDTO(count2).t_productProperty = "******* HOLD *******" Or cartDTO(count2).t_productProperty = "******* TBC *******" Or cartDTO(count2).t_productProperty = "**** TBC Coffees ***" Or cartDTO(count2).t_productProperty = "**** No Entrees ****" Or cartDTO(count2).t_productProperty = "**** Hold Beverages ****" Or cartDTO(count2).t_productProperty = "****** Hold Kitchen ******" Or cartDTO(count2).t_productProperty = "*** Ignore Beverages ***" Or cartDTO(count2).t_productProperty = "**** Ignore Kitchen ****" Or cartDTO(count2).t_productProperty = "****** Hurry Please ******" Then
                    ' skip
                Else
                    exitIF = 1
                    Exit For
                End If
            Next

            If exitIF = 0 Then
                ' there is NO PRODUCT in the cart!!!
                lblInformation.Text = "Your cart is empty!!" & vbNewLine & vbNewLine & "Please add at least 1 item."
                doLoadInformation()
                Exit Sub
            Else
                ' Check the payment
                If checkPaymentErrors() = 1 Then
                    'do nothing, exit!
                Else
                    If eftposDTO.Count > 0 Then
                        ' Means there is already saved a part of a payment, so do NOT allow a partial withdraw on account
                        If TableTakeawaySelected > 50 And TableTakeawaySelected < 101 Then
                            ' if select takeaway
                            frmInformation.lblInformation.Text = "You can't make partial payments when using Pay Later!" & vbNewLine & vbNewLine & "Tip: Click 'Clear Pay' then click 'Pay Later' " & vbNewLine & "to process amount in full."
                            hideThenShow(1)
                            clearAmountEntered()
                            makeDouble()
                            Exit Sub
                        End If

                    End If

                    Dim newPayment As New eftposDTO
                    If AmountEntered = 0 Then
                        ' Change
                        newPayment.paymentTotalProperty = orderTotal
                    Else
                        newPayment.paymentTotalProperty = AmountEntered
                    End If
                    newPayment.paymentTypeProperty = "Account"
                    newPayment.isProcessedProperty = 1

                    'add to a list
                    If newPayment.paymentTotalProperty = orderTotal Then
                        eftposDTO.Add(newPayment)
                    Else
                        frmInformation.lblInformation.Text = "Please 'Clear Pay' before processing an order as 'Pay Later'."
                        hideThenShow(1)
                        Exit Sub
                    End If

                    ' reset
                    calculatePaymentRemainingEtc()

                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Opens the voucher dialog with txtTotal as the remaining amount, and disables the payment
    ''' panel while the dialog is open. Vouchers added during the dialog are the ones past
    ''' countBeforeVoucher in voucherToUse. If none were added, nothing is recorded and the caption
    ''' stays as it was.
    ''' </summary>
    Private Sub btnGiftVoucher2_Click(sender As Object, e As EventArgs) Handles btnGiftVoucher2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            Dim countBeforeVoucher As Integer = voucherToUse.Count
            Dim amountAddedByVoucher As Double

            frmGiftVouchers.orderRemaining = txtTotal.Text
            xPanel_PayTakeaway.Enabled = False
            frmGiftVouchers.ShowDialog()
            xPanel_PayTakeaway.Enabled = True

            If voucherToUse.Count > countBeforeVoucher Then
                ' Display Gift Voucher used in GUI, but make it a list
                btnGiftVoucher2.Text = "Gift Voucher" & vbNewLine

                ' The payment amount is the sum of the vouchers added in this dialog.
                For counter = countBeforeVoucher To voucherToUse.Count - 1
                    ' Example: with 2 vouchers before the dialog and 4 after, items 2 and 3 are
                    ' summed; $10 plus $15 gives one Voucher payment of 25.
                    amountAddedByVoucher = amountAddedByVoucher + voucherToUse(counter).t_voucherAmountProperty
                Next

                ' The caption is rebuilt on each use, so it shows only this dialog's total,
                ' formatted as currency.
                btnGiftVoucher2.Text = btnGiftVoucher2.Text + String.Format("{0:C}", amountAddedByVoucher)

                Dim newPayment As New eftposDTO
                newPayment.paymentTotalProperty = amountAddedByVoucher
                newPayment.paymentTypeProperty = "Voucher"
                newPayment.isProcessedProperty = 1

                eftposDTO.Add(newPayment)

                ' reset
                calculatePaymentRemainingEtc()
            End If
        End If
    End Sub

    Private Shared ReadOnly randomGenerator As New Random()

    Function RandomNumber(MaxNumber As Integer, Optional MinNumber As Integer = 0) As Integer
        ' One shared generator, so the references do not repeat with the millisecond.
        Dim Rnd As Random = randomGenerator

        'By default the MinNumber is 0
        'If MinNumber is higher than MaxNumber, swap them
        If (MinNumber > MaxNumber) Then
            Dim tempMin As Integer
            tempMin = MinNumber
            MinNumber = MaxNumber
            MaxNumber = tempMin
        End If

        ' Random.Next excludes its upper bound, so RandomNumber(100000000, 1000) returns a value
        ' from 1000 to 99999999. Equal bounds return that same value.
        RandomNumber = Rnd.Next(MinNumber, MaxNumber)

    End Function
    ''' <summary>
    ''' Sends a card payment. The amount is AmountEntered, or all of txtTotal when nothing was
    ''' typed, and it must be above zero. The route is the pcEftpos control when that option is on,
    ''' otherwise Tyro when that option is on, otherwise EftposAddTo(0) with no terminal at all.
    ''' </summary>
    Private Sub btnEftpos_Click(sender As Object, e As EventArgs) Handles btnEftpos.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Check the payment
            If checkPaymentErrors() = 1 Then
                'do nothing, exit!
            Else
                If checkEftposPaymentExtra() = 1 Then
                    ' do nothing, exit!
                Else
                    Dim eftposAmount As Double = 0
                    If AmountEntered = 0 Then
                        If txtChange.Text = "" Then
                            txtChange.Text = 0
                        End If
                        eftposAmount = txtTotal.Text
                    Else
                        eftposAmount = AmountEntered
                    End If

                    If eftposAmount <= 0 Then
                        lblInformation.Text = "Please enter an amount greater than $0."
                        doLoadInformation()
                        Exit Sub
                    End If

                    ' With pcEftpos on, two name-matched cases record the payment straight away
                    ' without the terminal: one when this machine is not the server, and one when
                    ' the cash drawer option is a dine-in drawer.
                    If optionsDTO.isPCEftposProperty = 1 Then
                        ' bypass it for dorneria b/c pc eftpos will be done over the phone
                        If invoiceDTO.t_businessNameProperty.ToUpper.Contains("DORNERIA") And isServer = 0 Then
                            EftposAddTo(0)
                            Exit Sub
                        End If

                        ' bypass it for this business b/c there is no pc eftpos machine inside its kitchen
                        ' kitchen is where the cashdrawer (on dine in table) is attached to
                        If invoiceDTO.t_businessNameProperty.ToUpper.Contains("HARBOURVIEW") And optionsDTO.T_cashDrawerProperty.ToUpper.Contains("DINE IN ") Then
                            EftposAddTo(0)
                            Exit Sub
                        End If

                        Try
                            ' processIndex 0 is the default follow-up path. whereFrom is left for
                            ' the pcEftpos form to read.
                            processIndex = 0

                            pcEftpos.whereFrom = 1

                            pcEftpos.AxCsdEft1.CutReceipt = False
                            pcEftpos.AxCsdEft1.ReceiptAutoPrint = False
                            ' Each transaction gets a random reference from 1000 to 99999999.
                            pcEftpos.AxCsdEft1.TxnRef = RandomNumber(100000000, 1000)

                            If eftposAmount > 0 Then
                                pcEftpos.AxCsdEft1.TxnType = "P"
                            Else
                                pcEftpos.AxCsdEft1.TxnType = "R"
                            End If

                            ' The Double is turned into text and parsed as Decimal, so the amount
                            ' stays in dollars; 12.5 is sent as 12.5.
                            pcEftpos.AxCsdEft1.AmtPurchase = Decimal.Parse(eftposAmount)
                            pcEftpos.AxCsdEft1.AmtCash = Decimal.Parse(0)
                            pcEftpos.AxCsdEft1.DoTransaction()
                        Catch ex As Exception
                            ' Any exception from the control is reported as the control not being
                            ' installed. The main form is hidden while the error dialog is open.
                            frmError.lblError.Text = "PC EFTPOS is not installed on this machine!" & vbNewLine & "Disable this option in 'POS OPTIONS', then try again."
                            Me.Hide()
                            frmError.ShowDialog()
                            Me.Show()
                            Exit Sub
                        End Try

                    ElseIf optionsDTO.isTyroProperty = 1 Then

                        processIndex = 0

                        EFTPOSOrderTotal = eftposAmount
                        ' Reading adapter builds the terminal on first use. Purchase takes whole
                        ' cents, so 12.35 is sent as 1235. The outcome arrives later through
                        ' TransactionCompleted or ErrorOccured, not from this call.
                        adapter.Purchase(Convert.ToInt32(Double.Parse(eftposAmount * 100)), 0)

                    Else
                        EftposAddTo(0)
                    End If
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' WithEvents lets Handles clauses in this partial class bind to these controls.
    ''' </summary>
    Friend WithEvents btnMyCustomer As System.Windows.Forms.Button
    Friend WithEvents btnDelivery As System.Windows.Forms.Button
    Friend WithEvents txtChange As System.Windows.Forms.TextBox
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents btnClearSale As System.Windows.Forms.Button
    Friend WithEvents btnSelectTable As System.Windows.Forms.Button
End Class
