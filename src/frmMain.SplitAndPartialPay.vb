' Takes payment for a table's order in pieces from the split-bill screen, through two flows. In
' the split flow, doSplitPay sends each split bill either to a card terminal or straight to
' doSplitPayAfterEftpos. That method marks the bill's button PAID and queues its amount and method
' in splitPay. Once every visible bill button reads PAID, it applies all queued amounts to the
' remaining total and settles the order. In the partial flow, the Cash, VISA, MasterCard, Amex and
' Eftpos buttons store the method in payThisOnlyString, and payThisOnly saves each item of the
' selected split grid as paid and deducts that bill's amount. Both flows read the amount from
' lblSplitSelectedBill and the bill number from splitLevelSelected, so both must be set before any
' of these calls.
Imports JALRATIX.DTO.Order
Imports JALRATIX.DTO.Product
Imports System.Drawing.Printing
Imports JALRATIX.Common.Constants
Imports JALRATIX.Common
Imports JALRATIX.DAO.Order
Imports JALRATIX.DAO.Option
Imports JALRATIX.DAO.Table
Imports JALRATIX.DAO.Till
Imports JALRATIX.DTO.Table
Imports System.Windows.Forms
Imports JALRATIX.DTO.Product.productDTO

Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing
Imports System.Data.SqlClient
Imports System.IO.Ports
Imports System.Net.WebRequestMethods
Imports Microsoft.Win32
Imports System.ServiceModel
Imports JALRATIX.DAO.Product
Imports JALRATIX.DTO.Company
Imports JALRATIX.DAO.Company
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports JALRATIX.DAO.CashLogging
Imports JALRATIX.DTO.CashLogging
Imports JALRATIX.DTO.Company.salesDTO
Imports JALRATIX.dtoAccessory
Imports System.Drawing.Drawing2D
Imports Microsoft.SqlServer.Management.Common
Imports Microsoft.SqlServer.Management.Smo
Imports System.Data.SqlTypes
Imports Tyro.Integ
Imports System.Management

Imports System.Windows.Forms.Design
Imports System.Data.OleDb

Imports Microsoft.Office.Interop
Imports System.Drawing.Imaging
Imports System.Net.Mail
Imports System.Xml.Serialization
Imports JALRATIX.Common.mainFunctions
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' One entry per split bill paid so far, holding its amount and method. Entries are only
    ''' applied to the remaining total once all visible bills are paid.
    ''' </summary>
    Dim splitPay As List(Of splitPayDTO)

    ''' <summary>
    ''' Written by doSplitPay and read later by doSplitPayAfterEftpos. A terminal round trip in
    ''' between still keeps the method chosen for this bill.
    ''' </summary>
    Dim splitBillPaidBy As String

    ''' <summary>
    ''' Payment method text for the partial flow, set by each partial-pay button before payThisOnly
    ''' runs. payThisOnly turns it into a 0–4 code and also passes it on to YYpopulatePayment.
    ''' </summary>
    Dim payThisOnlyString As String

    ''' <summary>
    ''' Entry point for paying the currently selected split bill. paidBy is "Cash" or a card method
    ''' name, and any value other than "Cash" is treated as a card.
    ''' </summary>
    Public Sub doSplitPay(paidBy As String)

        splitBillPaidBy = paidBy

        ' Cash skips every terminal and goes straight to recording the split. A card uses the
        ' pcEftpos control if that option is on, otherwise the adapter if that option is on, and
        ' otherwise is recorded directly as with cash.
        If paidBy <> "Cash" Then
            'CARD hence eftpos
            If optionsDTO.isPCEftposProperty = 1 Then
                ' Two business-name checks bypass the pcEftpos control even when it is enabled.
                ' One also needs isServer = 0 and the other needs a cash drawer setting containing
                ' "DINE IN ", and in both cases the split is recorded at once.
                If (invoiceDTO.t_businessNameProperty.ToUpper.Contains("DORNERIA") And isServer = 0) Then
                    doSplitPayAfterEftpos()
                ElseIf (invoiceDTO.t_businessNameProperty.ToUpper.Contains("MERIDIAN") And optionsDTO.T_cashDrawerProperty.ToUpper.Contains("DINE IN ")) Then
                    doSplitPayAfterEftpos()
                Else
                    'Do credit card sale
                    Try


                        'Do credit card sale
                        processIndex = 8

                        ' These settings prepare the control for an unattended purchase: no
                        ' receipt cut and no auto-print. processIndex is 8 here, while the
                        ' partial-pay buttons use 9, so the two flows can be told apart once the
                        ' transaction ends.
                        pcEftpos.whereFrom = 1

                        pcEftpos.AxCsdEft1.CutReceipt = False
                        pcEftpos.AxCsdEft1.ReceiptAutoPrint = False

                        ' Each transaction gets a fresh reference from RandomNumber, so repeated
                        ' splits on one order don't share a reference.
                        pcEftpos.AxCsdEft1.TxnRef = RandomNumber(100000000, 1000)

                        ' The label text is converted to a number for this test. A positive amount
                        ' such as "12.50" gives a purchase "P", while zero or a negative amount
                        ' such as "-5.00" gives a refund "R".
                        If Me.lblSplitSelectedBill.Text > 0 Then
                            pcEftpos.AxCsdEft1.TxnType = "P"
                        Else
                            pcEftpos.AxCsdEft1.TxnType = "R"
                        End If

                        ' The amount goes to the control in dollars, unlike the adapter path
                        ' below, which takes cents.
                        pcEftpos.AxCsdEft1.AmtPurchase = Decimal.Parse(CDbl(Me.lblSplitSelectedBill.Text))
                        pcEftpos.AxCsdEft1.AmtCash = Decimal.Parse(0)

                        'Show eftpos form to do CSCF
                        pcEftpos.AxCsdEft1.DoTransaction()

                    Catch ex As Exception
                        ' Any exception while setting up or starting the control lands here,
                        ' whatever its cause. The main form is hidden while the modal error form
                        ' is open, then shown again. The routine returns before the bill is marked
                        ' paid, so the split stays unpaid.
                        frmError.lblError.Text = "PC EFTPOS is not installed on this machine!" & vbCrLf & "Disable this option in 'POS OPTIONS', then try again."
                        Me.Hide()

                        frmError.ShowDialog()

                        Me.Show()

                        Exit Sub
                    End Try
                End If
            ElseIf optionsDTO.isTyroProperty = 1 Then
                'Do Tyro transaction


                'Do credit card sale
                processIndex = 8



                ' In this branch the bill is not marked paid; the purchase is only started on the
                ' adapter, with the amount kept in EFTPOSOrderTotal.
                EFTPOSOrderTotal = CDbl(Me.lblSplitSelectedBill.Text)
                ' The amount is converted to whole cents. For example, "12.35" * 100 gives
                ' 1234.9999999999998, which Convert.ToInt32 rounds to the nearest integer, 1235.
                adapter.Purchase(Convert.ToInt32(Double.Parse(Me.lblSplitSelectedBill.Text * 100)), 0)
            Else
                doSplitPayAfterEftpos()
            End If

        Else
            doSplitPayAfterEftpos()
        End If




    End Sub

    ''' <summary>
    ''' Records the selected split bill as paid and settles the whole order once nothing is left
    ''' unpaid. Only bills 1–4 have buttons; any other splitLevelSelected changes no button.
    ''' </summary>
    Public Sub doSplitPayAfterEftpos()

        'Set the button to be paid
        If splitLevelSelected = 1 Then
            ' The PAID text is what the completion check below tests, so the text, not the colour,
            ' marks a bill as settled.
            If Not btnBill_1.Text = "PAID" Then
                btnBill_1.BackColor = Color.FromArgb(132, 196, 71)

                btnBill_1.Text = "PAID"
            End If
        ElseIf (splitLevelSelected = 2) Then
            If Not btnBill_2.Text = "PAID" Then
                btnBill_2.BackColor = Color.FromArgb(132, 196, 71)

                btnBill_2.Text = "PAID"
            End If
        ElseIf (splitLevelSelected = 3) Then
            If Not btnBill_3.Text = "PAID" Then
                btnBill_3.BackColor = Color.FromArgb(132, 196, 71)

                btnBill_3.Text = "PAID"
            End If
        ElseIf (splitLevelSelected = 4) Then
            If Not btnBill_4.Text = "PAID" Then
                btnBill_4.BackColor = Color.FromArgb(132, 196, 71)

                btnBill_4.Text = "PAID"
            End If
        End If

        ' A splitPayDTO is queued on every call, even if the button already read PAID.
        Dim content As New DTO.Order.splitPayDTO

        content.t_amountProperty = Me.lblSplitSelectedBill.Text
        content.t_paidByProperty = splitBillPaidBy

        ' A bill counts as finished when its button reads PAID or is hidden. So with two bills in
        ' use, only buttons 1 and 2 need to be paid before the queued payments are applied.
        splitPay.Add(content)

        'Check if finished with all splits
        If (btnBill_1.Text = "PAID" Or Not btnBill_1.Visible) Then
            If (btnBill_2.Text = "PAID" Or Not btnBill_2.Visible) Then
                If (btnBill_3.Text = "PAID" Or Not btnBill_3.Visible) Then
                    If (btnBill_4.Text = "PAID" Or Not btnBill_4.Visible) Then

                        'Credit the Card or Cash here
                        'What you dragged in  -  what is paid

                        For i = 0 To splitPay.Count - 1

                            ' Each queued split goes through the same YY payment steps that
                            ' payThisOnly uses: set the label and entered amount, normalise them,
                            ' post the payment, then subtract it. Example: remaining 30.00 with
                            ' queued 10.00 and 20.00 gives 20.00, then 0.00.
                            YYtheLabel = splitPay(i).t_amountProperty
                            YYAmountEntered = splitPay(i).t_amountProperty
                            YYmakeDouble()
                            YYpopulatePayment(splitPay(i).t_paidByProperty)
                            YYremainingTotal = YYremainingTotal - YYAmountEntered
                            txtTotal_2.Text = String.Format("{0:C}", YYremainingTotal)
                        Next

                        ' The currency text is converted back to a number here. A zero or negative
                        ' remainder shows the pay table and completes the order through doPay,
                        ' while a positive one leaves the order open.
                        If txtTotal_2.Text <= 0 Then
                            showPayTableOrder()
                            doPay()
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Cash partial payment for the selected split bill. The drawer opens before the payment is
    ''' recorded.
    ''' </summary>
    Private Sub btnPartialPay_Click(sender As System.Object, e As System.EventArgs) Handles btnPartialPay.Click

        ' While barcodeFlag is 1, this click is handled as an Enter press from the scanner input
        ' instead of a payment. The same guard heads every button handler in this file.
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            mainFunctions.opendrawer()

            payThisOnlyString = "Cash"

            payThisOnly()

        End If

    End Sub

    ''' <summary>
    ''' VISA partial payment, routed the same way as doSplitPay's card path. Only the no-terminal
    ''' branches and the two business-name branches open the drawer and call payThisOnly directly
    ''' here.
    ''' </summary>
    Private Sub btnPartialPayVisa_Click(sender As System.Object, e As System.EventArgs) Handles btnPartialPayVisa.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            payThisOnlyString = "VISA"


            If optionsDTO.isPCEftposProperty = 1 Then


                If (invoiceDTO.t_businessNameProperty.ToUpper.Contains("DORNERIA") And isServer = 0) Then
                    mainFunctions.opendrawer()

                    payThisOnly()
                ElseIf (invoiceDTO.t_businessNameProperty.ToUpper.Contains("MERIDIAN") And optionsDTO.T_cashDrawerProperty.ToUpper.Contains("DINE IN ")) Then
                    mainFunctions.opendrawer()

                    payThisOnly()
                Else

                    'Do credit card sale

                    Try
                        'Do eftpos credit card
                        processIndex = 9

                        pcEftpos.whereFrom = 1

                        pcEftpos.AxCsdEft1.CutReceipt = False
                        pcEftpos.AxCsdEft1.ReceiptAutoPrint = False

                        pcEftpos.AxCsdEft1.TxnRef = RandomNumber(100000000, 1000)

                        ' Same purchase/refund choice as in doSplitPay. The amount is compared
                        ' after conversion, so "0.00" starts a refund.
                        If Me.lblSplitSelectedBill.Text > 0 Then
                            pcEftpos.AxCsdEft1.TxnType = "P"
                        Else
                            pcEftpos.AxCsdEft1.TxnType = "R"
                        End If

                        pcEftpos.AxCsdEft1.AmtPurchase = Decimal.Parse(CDbl(Me.lblSplitSelectedBill.Text))
                        pcEftpos.AxCsdEft1.AmtCash = Decimal.Parse(0)

                        'Show eftpos form to do CSCF
                        pcEftpos.AxCsdEft1.DoTransaction()

                    Catch ex As Exception
                        frmError.lblError.Text = "PC EFTPOS is not installed on this machine!" & vbCrLf & "Disable this option in 'POS OPTIONS', then try again."
                        Me.Hide()

                        frmError.ShowDialog()

                        Me.Show()

                        Exit Sub
                    End Try
                End If
            ElseIf optionsDTO.isTyroProperty = 1 Then

                processIndex = 9
                EFTPOSOrderTotal = CDbl(Me.lblSplitSelectedBill.Text)
                ' Same cents conversion as in doSplitPay, with processIndex 9 marking a partial
                ' payment.
                adapter.Purchase(Convert.ToInt32(Double.Parse(Me.lblSplitSelectedBill.Text * 100)), 0)
            Else
                mainFunctions.opendrawer()

                payThisOnly()
            End If


        End If


    End Sub

    ''' <summary>
    ''' MasterCard partial payment. The routing matches the VISA handler, and only payThisOnlyString
    ''' differs.
    ''' </summary>
    Private Sub btnPartialPayMastercard_Click(sender As System.Object, e As System.EventArgs) Handles btnPartialPayMastercard.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            payThisOnlyString = "MasterCard"


            If optionsDTO.isPCEftposProperty = 1 Then


                If (invoiceDTO.t_businessNameProperty.ToUpper.Contains("DORNERIA") And isServer = 0) Then
                    mainFunctions.opendrawer()

                    payThisOnly()
                ElseIf (invoiceDTO.t_businessNameProperty.ToUpper.Contains("MERIDIAN") And optionsDTO.T_cashDrawerProperty.ToUpper.Contains("DINE IN ")) Then
                    mainFunctions.opendrawer()

                    payThisOnly()
                Else

                    'Do credit card sale

                    Try
                        'Do eftpos credit card
                        processIndex = 9

                        pcEftpos.whereFrom = 1

                        pcEftpos.AxCsdEft1.CutReceipt = False
                        pcEftpos.AxCsdEft1.ReceiptAutoPrint = False

                        pcEftpos.AxCsdEft1.TxnRef = RandomNumber(100000000, 1000)

                        If Me.lblSplitSelectedBill.Text > 0 Then
                            pcEftpos.AxCsdEft1.TxnType = "P"
                        Else
                            pcEftpos.AxCsdEft1.TxnType = "R"
                        End If

                        pcEftpos.AxCsdEft1.AmtPurchase = Decimal.Parse(CDbl(Me.lblSplitSelectedBill.Text))
                        pcEftpos.AxCsdEft1.AmtCash = Decimal.Parse(0)

                        'Show eftpos form to do CSCF
                        pcEftpos.AxCsdEft1.DoTransaction()

                    Catch ex As Exception
                        frmError.lblError.Text = "PC EFTPOS is not installed on this machine!" & vbCrLf & "Disable this option in 'POS OPTIONS', then try again."
                        Me.Hide()

                        frmError.ShowDialog()

                        Me.Show()

                        Exit Sub
                    End Try
                End If
            ElseIf optionsDTO.isTyroProperty = 1 Then

                processIndex = 9
                EFTPOSOrderTotal = CDbl(Me.lblSplitSelectedBill.Text)
                adapter.Purchase(Convert.ToInt32(Double.Parse(Me.lblSplitSelectedBill.Text * 100)), 0)
            Else
                mainFunctions.opendrawer()

                payThisOnly()
            End If

        End If


    End Sub

    ''' <summary>
    ''' Amex partial payment. The routing matches the VISA handler, and only payThisOnlyString
    ''' differs.
    ''' </summary>
    Private Sub btnPartialPayAmex_Click(sender As System.Object, e As System.EventArgs) Handles btnPartialPayAmex.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            payThisOnlyString = "Amex"


            If optionsDTO.isPCEftposProperty = 1 Then


                If (invoiceDTO.t_businessNameProperty.ToUpper.Contains("DORNERIA") And isServer = 0) Then
                    mainFunctions.opendrawer()

                    payThisOnly()
                ElseIf (invoiceDTO.t_businessNameProperty.ToUpper.Contains("MERIDIAN") And optionsDTO.T_cashDrawerProperty.ToUpper.Contains("DINE IN ")) Then
                    mainFunctions.opendrawer()

                    payThisOnly()
                Else

                    'Do credit card sale

                    Try
                        'Do eftpos credit card
                        processIndex = 9

                        pcEftpos.whereFrom = 1

                        pcEftpos.AxCsdEft1.CutReceipt = False
                        pcEftpos.AxCsdEft1.ReceiptAutoPrint = False

                        pcEftpos.AxCsdEft1.TxnRef = RandomNumber(100000000, 1000)

                        If Me.lblSplitSelectedBill.Text > 0 Then
                            pcEftpos.AxCsdEft1.TxnType = "P"
                        Else
                            pcEftpos.AxCsdEft1.TxnType = "R"
                        End If

                        pcEftpos.AxCsdEft1.AmtPurchase = Decimal.Parse(CDbl(Me.lblSplitSelectedBill.Text))
                        pcEftpos.AxCsdEft1.AmtCash = Decimal.Parse(0)

                        'Show eftpos form to do CSCF
                        pcEftpos.AxCsdEft1.DoTransaction()

                    Catch ex As Exception
                        frmError.lblError.Text = "PC EFTPOS is not installed on this machine!" & vbCrLf & "Disable this option in 'POS OPTIONS', then try again."
                        Me.Hide()

                        frmError.ShowDialog()

                        Me.Show()

                        Exit Sub
                    End Try
                End If
            ElseIf optionsDTO.isTyroProperty = 1 Then

                processIndex = 9
                EFTPOSOrderTotal = CDbl(Me.lblSplitSelectedBill.Text)
                adapter.Purchase(Convert.ToInt32(Double.Parse(Me.lblSplitSelectedBill.Text * 100)), 0)
            Else
                mainFunctions.opendrawer()

                payThisOnly()
            End If

        End If


    End Sub

    ''' <summary>
    ''' Eftpos partial payment. The routing matches the VISA handler, and only payThisOnlyString
    ''' differs.
    ''' </summary>
    Private Sub btnPartialPayEftpos_Click(sender As System.Object, e As System.EventArgs) Handles btnPartialPayEftpos.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            payThisOnlyString = "Eftpos"


            If optionsDTO.isPCEftposProperty = 1 Then


                If (invoiceDTO.t_businessNameProperty.ToUpper.Contains("DORNERIA") And isServer = 0) Then
                    mainFunctions.opendrawer()

                    payThisOnly()
                ElseIf (invoiceDTO.t_businessNameProperty.ToUpper.Contains("MERIDIAN") And optionsDTO.T_cashDrawerProperty.ToUpper.Contains("DINE IN ")) Then
                    mainFunctions.opendrawer()

                    payThisOnly()
                Else

                    'Do credit card sale

                    Try
                        'Do eftpos credit card
                        processIndex = 9

                        pcEftpos.whereFrom = 1

                        pcEftpos.AxCsdEft1.CutReceipt = False
                        pcEftpos.AxCsdEft1.ReceiptAutoPrint = False

                        pcEftpos.AxCsdEft1.TxnRef = RandomNumber(100000000, 1000)

                        If Me.lblSplitSelectedBill.Text > 0 Then
                            pcEftpos.AxCsdEft1.TxnType = "P"
                        Else
                            pcEftpos.AxCsdEft1.TxnType = "R"
                        End If

                        pcEftpos.AxCsdEft1.AmtPurchase = Decimal.Parse(CDbl(Me.lblSplitSelectedBill.Text))
                        pcEftpos.AxCsdEft1.AmtCash = Decimal.Parse(0)

                        'Show eftpos form to do CSCF
                        pcEftpos.AxCsdEft1.DoTransaction()

                    Catch ex As Exception
                        frmError.lblError.Text = "PC EFTPOS is not installed on this machine!" & vbCrLf & "Disable this option in 'POS OPTIONS', then try again."
                        Me.Hide()

                        frmError.ShowDialog()

                        Me.Show()

                        Exit Sub
                    End Try
                End If
            ElseIf optionsDTO.isTyroProperty = 1 Then

                processIndex = 9
                EFTPOSOrderTotal = CDbl(Me.lblSplitSelectedBill.Text)
                adapter.Purchase(Convert.ToInt32(Double.Parse(Me.lblSplitSelectedBill.Text * 100)), 0)
            Else
                mainFunctions.opendrawer()

                payThisOnly()
            End If


        End If
    End Sub

    ''' <summary>
    ''' Saves the items of the selected split grid as paid with one method and deducts the selected
    ''' bill's amount from the remaining total. It refuses when that bill equals the whole order.
    ''' </summary>
    Public Sub payThisOnly()

        Dim splitPayCart As List(Of JALRATIX.DTO.Order.partialPayDTO) = New List(Of JALRATIX.DTO.Order.partialPayDTO) _
            ()

        ' The method maps to Cash 0, VISA 1, MasterCard 2, Amex 3 and Eftpos 4. Any other text
        ' keeps the value 0.
        Dim paidByInt = 0

        If payThisOnlyString = "Cash" Then
            paidByInt = 0
        ElseIf payThisOnlyString = "VISA" Then
            paidByInt = 1
        ElseIf payThisOnlyString = "MasterCard" Then
            paidByInt = 2
        ElseIf payThisOnlyString = "Amex" Then
            paidByInt = 3
        ElseIf payThisOnlyString = "Eftpos" Then
            paidByInt = 4
        End If

        ' An empty grid for the selected bill ends the call with no message and nothing saved.
        If splitLevelSelected = 1 Then
            If theMainDG1.Count = 0 Then
                Exit Sub
            End If
        ElseIf splitLevelSelected = 2 Then
            If theMainDG2.Count = 0 Then
                Exit Sub
            End If
        ElseIf splitLevelSelected = 3 Then
            If theMainDG3.Count = 0 Then
                Exit Sub
            End If
        ElseIf splitLevelSelected = 4 Then
            If theMainDG4.Count = 0 Then
                Exit Sub
            End If
        End If

        'ERROR check if amount equal to total then show 'please choose vbPAYNOW'
        If CDbl(lblSplitSelectedBill.Text) = CDbl(lblSplitOrderTotal.Text) Then


            ' A selected bill equal to the order total, such as 40.00 of 40.00, is refused with
            ' this message. Paying the whole order is left to the full payment path. An empty main
            ' grid gives the same message.
            frmInformation.lblInformation.Text = "Only partial payments are allowed."
            hideThenShow(1)

        ElseIf CDbl(lblSplitSelectedBill.Text) = CDbl(lblSplitOrderTotal.Text) Or theMainDG.Count = 0 Then
            'ERROR not enough items in split bill selected

            frmInformation.lblInformation.Text = "Only partial payments are allowed."
            hideThenShow(1)


        Else

            ' One partialPayDTO is built per order item in the selected grid, carrying its order
            ' item ID and the method code. The amount is not stored per item.
            Dim singlePartialPay As DTO.Order.partialPayDTO

            'What you dragged in  -  what is paid

            'Insert the bill paid with the individual split bill id

            If splitLevelSelected = 1 Then
                Dim i As Integer
                For i = 0 To theMainDG1.Count - 1

                    singlePartialPay = New JALRATIX.DTO.Order.partialPayDTO

                    singlePartialPay.t_IDProperty = theMainDG1(i).t_orderItemIDProperty
                    singlePartialPay.t_paidByProperty = paidByInt


                    splitPayCart.Add(singlePartialPay)

                Next
            ElseIf splitLevelSelected = 2 Then

                Dim i As Integer
                For i = 0 To theMainDG2.Count - 1

                    singlePartialPay = New JALRATIX.DTO.Order.partialPayDTO

                    singlePartialPay.t_IDProperty = theMainDG2(i).t_orderItemIDProperty
                    singlePartialPay.t_paidByProperty = paidByInt


                    splitPayCart.Add(singlePartialPay)

                Next
            ElseIf splitLevelSelected = 3 Then
                Dim i As Integer
                For i = 0 To theMainDG3.Count - 1

                    singlePartialPay = New JALRATIX.DTO.Order.partialPayDTO

                    singlePartialPay.t_IDProperty = theMainDG3(i).t_orderItemIDProperty
                    singlePartialPay.t_paidByProperty = paidByInt


                    splitPayCart.Add(singlePartialPay)

                Next
            ElseIf splitLevelSelected = 4 Then
                Dim i As Integer
                For i = 0 To theMainDG4.Count - 1

                    singlePartialPay = New JALRATIX.DTO.Order.partialPayDTO

                    singlePartialPay.t_IDProperty = theMainDG4(i).t_orderItemIDProperty
                    singlePartialPay.t_paidByProperty = paidByInt


                    splitPayCart.Add(singlePartialPay)

                Next

            End If

            ' If splitLevelSelected is outside 1–4, the cart stays empty, so nothing is saved or
            ' deducted.
            If splitPayCart.Count > 0 Then
                ' The items are saved as paid before the payment is posted. If addPartialPay
                ' throws, the remaining total is left untouched.
                Dim orderDAO As New orderDAOImpl

                'Add partial pay items to add
                orderDAO.addPartialPay(splitPayCart)

                'Add payment for these
                'Add payment to total paid and remove from totalToBePaid here
                YYtheLabel = CDbl(Me.lblSplitSelectedBill.Text)

                ' The whole selected bill is applied as one payment. For example, 12.50 taken from
                ' 40.00 leaves 27.50 shown in txtTotal_2.
                YYAmountEntered = YYtheLabel

                YYmakeDouble()

                YYpopulatePayment(payThisOnlyString)
                YYremainingTotal = YYremainingTotal - YYAmountEntered

                txtTotal_2.Text = String.Format("{0:C}", YYremainingTotal)

                ' Unlike doSplitPayAfterEftpos, this never calls doPay, even when the remainder
                ' reaches zero.
                showPayTableOrder()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Starts the system calculator as a separate process.
    ''' </summary>
    Private Sub btnCalculator_Click(sender As System.Object, e As System.EventArgs) Handles btnCalculator.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            System.Diagnostics.Process.Start("calc")
        End If
    End Sub

    ''' <summary>
    ''' Hands the order total to frmCalculator before showing it through hideThenShow(18).
    ''' </summary>
    Private Sub btnCalculatorEqual_Click(sender As System.Object, e As System.EventArgs) Handles btnCalculatorEqual.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' The label text is assigned as it stands. frmCalculator receives whatever the label
            ' shows.
            frmCalculator.orderTotal = Me.lblSplitOrderTotal.Text
            hideThenShow(18)
        End If

    End Sub
End Class
