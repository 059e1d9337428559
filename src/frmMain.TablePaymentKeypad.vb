' Runs the table payment screen of the main form: a numeric keypad, note and coin buttons, and
' payment-method buttons that split a table bill across several tenders. Keys build a typed string
' in YYtheLabel and its value in YYAmountEntered. A method button passes that amount to
' YYpopulatePayment, which adds a paymentDTO to YYallPayments and lowers YYremainingTotal, and the
' balance reaching zero or below leads to doPay. The same screen also applies a customer's loyalty
' discount across the table's orders and adds tips. While barcodeFlag is 1, every click handler
' here passes the press to enterKeyPressed and does nothing else.
Imports System.IO.Ports
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Media
Imports JALRATIX.DTO.Table
Imports JALRATIX.DAO.Table
Imports System.Drawing.Drawing2D

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to 9 by the tips button just before showLogin when nobody is logged in.
    ''' </summary>
    Dim goBackAfterLogin As Integer


    'takeaway
    Dim partialPaidSoFarDTO As List(Of DTO.Order.splitPayDTO)

    'Table- Pay
    Dim XXlblTotal As Double
    ''' <summary>
    ''' Balance still owed on the pay screen. YYpopulatePayment lowers it by each tender, and it
    ''' goes below 0 when more is tendered than is owed.
    ''' </summary>
    Dim YYremainingTotal As Double

    ''' <summary>
    ''' Assigned the YYallPayments list object itself, not a copy, once the balance falls to 0.50 or
    ''' less.
    ''' </summary>
    Dim XXallPayments As List(Of DTO.Order.paymentDTO)
    ''' <summary>
    ''' Reloaded with the table's orders after a loyalty discount has been written to them.
    ''' </summary>
    Dim XXorderDTO As List(Of DTO.Order.paymentRestaurantDTO)
    ''' <summary>
    ''' Overpayment as a positive amount. For example, a balance of -8 stores 8 here.
    ''' </summary>
    Dim XXchangeFromSplit As Double

    'table- Pay -cash
    Dim YYtheLabel As String
    ''' <summary>
    ''' Numeric value of YYtheLabel. A value of 0 means nothing has been typed.
    ''' </summary>
    Dim YYAmountEntered As Double
    ''' <summary>
    ''' Counts presses of the dot key. Only the first press adds a decimal point, until
    ''' YYpopulatePayment resets the count to 0.
    ''' </summary>
    Dim YYDotEntered As Integer
    ''' <summary>
    ''' One paymentDTO per tender, kept in the order entered. YYpopulatePayment trims the last one
    ''' when the payments overshoot the bill.
    ''' </summary>
    Dim YYallPayments As List(Of DTO.Order.paymentDTO)
    ''' <summary>
    ''' Set to 1 by YYEftposAddTo while money is still due after a card tender, and cleared to 0 by
    ''' YYpopulatePayment once the balance is 0.50 or less.
    ''' </summary>
    Dim YYdoNotExit As Integer





#Region "Table-Pay"


    Private Sub btnPayPal_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Records the typed amount, or the whole balance when nothing was typed, under the
            ' PayPal method.
            YYpopulatePayment("PayPal")

            YYremainingTotal -= YYAmountEntered
            txtTotal_2.Text = String.Format("{0:C}", YYremainingTotal)
            ' The balance is read back from its currency text, so the check uses the value
            ' formatted to cents. At zero or below, the sale is completed with doPay.
            If CDbl(txtTotal_2.Text) <= 0 Then
                doPay()
            End If
        End If
    End Sub

    Private Sub btnCharity_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Same flow as the PayPal button, recorded under the Charity method.
            YYpopulatePayment("Charity")

            YYremainingTotal -= YYAmountEntered
            txtTotal_2.Text = String.Format("{0:C}", YYremainingTotal)
            If CDbl(txtTotal_2.Text) <= 0 Then
                doPay()
            End If
        End If
    End Sub

    Private Sub btnSearchCustomersTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchCustomersTable.Click
        'switch to page to select customer

        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' These search-form flags stay set only while the search is shown by hideThenShow(4)
            ' and are cleared as soon as it returns.
            frmSearch.fromHomepage = 1
            ' Cleared before the search, so a value above 0 afterwards is the customer picked
            ' during this search.
            selectCustomer = 0

            frmSearch.isCustomer = 1

            frmSearch.isCustomerMain = 1
            hideThenShow(4)
            frmSearch.isCustomerMain = 0
            frmSearch.fromHomepage = 0

            If selectCustomer > 0 Then
                Dim noDiscountBefore As Integer = 0
                ' noDiscountBefore is 1 only if no customer discount was in force before this customer is
                ' attached. This keeps the discount from being applied a second time.
                If customerDiscount = 0 Then
                    noDiscountBefore = 1
                End If
                populateCustomer("", selectCustomer)

                ' The discount is applied only when populateCustomer has set a discount and none
                ' was in force before it.
                If customerDiscount > 0 And noDiscountBefore = 1 Then

                    Dim discountvalue As Double
                    Dim orderDAO As New DAO.Order.orderDAOImpl
                    Dim listorder As New List(Of DTO.Order.paymentRestaurantDTO)

                    ' Loads every open order on the selected table. The discount is spread across
                    ' them below.
                    listorder = orderDAO.getRestaurantTotalOrder("TABLE: " & getTableName(TableTakeawaySelected), 0)

                    Dim totaldiscount As Double = getTableTotal(TableTakeawaySelected, "")
                    ' Discount is a percentage of the table total. For example, a total of 80 with
                    ' a discount of 10 gives 8.
                    discountvalue = (totaldiscount * customerDiscount / 100)

                    If discountvalue <> 0 Then

                        If listorder.Count >= 1 Then
                            For i As Integer = 0 To listorder.Count - 1
                                ' Each order receives at most its total minus 1, and the rest
                                ' carries to the next order. For example, a discount of 8 over
                                ' orders of 5 and 20 puts 4 on the first order and the remaining 4
                                ' on the second, then stops. Any discount left after the last
                                ' order is not recorded.
                                If listorder(i).orderTotalProperty - 1 > discountvalue Then
                                    orderDAO.addDiscountToOrder(listorder(i).OrderIDProperty, discountvalue)
                                    Exit For
                                Else
                                    orderDAO.addDiscountToOrder(listorder(i).OrderIDProperty, listorder(i).orderTotalProperty - 1)
                                    discountvalue = discountvalue - (listorder(i).orderTotalProperty - 1)
                                End If
                            Next
                        End If

                        Dim discountNote As String
                        ' The loyalty note always goes on the first order. Any error, such as an
                        ' empty order list, is swallowed so the screen still refreshes.
                        Try

                            discountNote = "By: " & theStaffName & ":: **Loyalty - " & btnSearchCustomersTable.Text.Trim & " : " & customerDiscount & "%."
                            orderDAO.addOrderDiscountNote(listorder(0).OrderIDProperty, discountNote) 'inserting a new row
                        Catch ex As Exception
                        End Try

                        ' Refreshes the table options, clears the pay screen, then reloads the
                        ' orders and the total so the labels show the discounted amount.
                        populateTableOptions()
                        doClearTablePay()

                        XXorderDTO = orderDAO.getRestaurantTotalOrder("TABLE: " & getTableName(TableTakeawaySelected), 0)
                        ' Panels are hidden by moving them off screen to (5000, 5000).
                        xPanel_TableOptions.Location = New Point(5000, 5000)
                        XXlblTotal = getTableTotal(TableTakeawaySelected, "")
                        setTableOrderLabels()

                    End If
                End If
            End If
            ' Reset on every path so a later search starts with no customer selected.
            selectCustomer = 0
        End If
    End Sub

    Private Sub btnLoyalty_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoyalty_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            ' Same flow as the PayPal button, recorded under the Loyalty method.
            YYpopulatePayment("Loyalty")

            YYremainingTotal -= YYAmountEntered
            txtTotal_2.Text = String.Format("{0:C}", YYremainingTotal)
            If CDbl(txtTotal_2.Text) <= 0 Then
                doPay()
            End If
        End If
    End Sub

    Private Sub btnClearLast_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearLast_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' YYdoClear enters the stored partial payments again. A stored amount of 0 would record
            ' the whole remaining balance, because YYpopulatePayment treats 0 as "pay all".
            YYdoClear()
        End If
    End Sub

    Private Sub btnTableAddTips_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Without a login, the login screen is shown and the tips step does not run on this
            ' click.
            If Common.Constants.isLoggedIn = 0 Then
                goBackAfterLogin = 9
                showLogin()
            Else
                hideThenShow(14)
                Dim theAmount As Double = 0
                ' The amount is read from frmTips after hideThenShow(14) returns. Zero or less
                ' adds no tip.
                If frmTips.theAmount > 0 Then
                    theAmount = frmTips.theAmount
                End If

                If theAmount > 0 Then
                    Dim orderid As Integer = 0
                    Dim orderDAO As New DAO.Order.orderDAOImpl
                    Dim listorder As New List(Of DTO.Order.paymentRestaurantDTO)
                    listorder = orderDAO.getRestaurantTotalOrder("TABLE: " & getTableName(TableTakeawaySelected), 0)
                    ' The tip is attached to the table's first order. With no orders, orderid
                    ' stays 0 and addTips still receives it.
                    If listorder.Count > 0 Then
                        orderid = listorder(0).OrderIDProperty
                    End If
                    orderDAO.addTips(orderid, theAmount)
                    populateTableOptions()
                End If
            End If
        End If

    End Sub

    Private Sub btnSplit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSplit.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Partial payments are reset before the split-bill view is filled and shown.
            YYdoClear()
            populateSplitBill()
            showSplitBill()
        End If
    End Sub

    Private Sub btnCancelTablePay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelTablePay.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            doClearTablePay()
            selectTableTakeaway()
            ' Hides the pay panel off screen and brings the table options panel back into view at
            ' (15, 20).
            xPanel_PayTable.Location = New Point(5000, 5000)
            xPanel_TableOptions.Location = New Point(15, 20)

        End If
    End Sub

    ''' <summary>
    ''' Records a card tender. Index 0 is Eftpos, 1 is Visa, 2 is MasterCard and 3 is Amex. Any
    ''' other index adds no payment but still refreshes the balance and may call doPay.
    ''' </summary>
    Public Sub YYEftposAddTo(ByVal index As Integer)
        If index = 0 Then
            YYpopulatePayment("Eftpos")

        ElseIf index = 1 Then
            YYpopulatePayment("Visa")
        ElseIf index = 2 Then
            YYpopulatePayment("MasterCard")
        ElseIf index = 3 Then
            YYpopulatePayment("Amex")
        End If
        txtTotal_2.Text = String.Format("{0:C}", YYremainingTotal)
        ' Reads back the formatted balance. Money still due sets YYdoNotExit. Otherwise the sale
        ' is completed with doPay.
        Dim amtDue As Double = txtTotal_2.Text
        If amtDue > 0 Then
            YYdoNotExit = 1
        Else
            doPay()
        End If
    End Sub

    Public Sub YYpopulatePayment(ByVal paymentType As String)
        ' Nothing typed means this method pays the whole remaining balance. That path does not
        ' update lblAlreadyPaid_2 or reset the keypad.
        If YYAmountEntered = 0 Then
            Dim payment1 As New DTO.Order.paymentDTO
            payment1.paidProperty = YYremainingTotal
            payment1.t_paymentMethodProperty = paymentType
            YYallPayments.Add(payment1)
            YYremainingTotal = 0
        Else
            Dim payment As New DTO.Order.paymentDTO
            payment.paidProperty = YYAmountEntered
            payment.t_paymentMethodProperty = paymentType

            YYallPayments.Add(payment)

            YYremainingTotal -= YYAmountEntered
            txtTotal_2.Text = String.Format("{0:C}", YYremainingTotal)

            ' Builds a running list of tenders, for example "Cash: $5.00, Visa: $3.00". An empty
            ' label or "$0.00" starts a new list.
            If lblAlreadyPaid_2.Text = "" Or lblAlreadyPaid_2.Text = "$0.00" Then
                lblAlreadyPaid_2.Text = paymentType & ": " & String.Format("{0:C}", YYAmountEntered)
            Else
                lblAlreadyPaid_2.Text &= ", " & paymentType & ": " & String.Format("{0:C}", YYAmountEntered)
            End If

            ' Clears the keypad so the next amount is typed from scratch.
            YYtheLabel = ""
            YYAmountEntered = 0
            YYDotEntered = 0
            YYmakeDouble()
        End If

        ' A balance of 0.50 or less publishes the payment list and clears YYdoNotExit. A positive
        ' remainder in that range is left as it is.
        If YYremainingTotal <= 0.5 Then
            If YYremainingTotal < 0 Then
                ' On overpayment, the last tender is reduced so the payments add up to the bill,
                ' and the excess becomes change. For example, a balance of 12 paid with 20 leaves
                ' -8, so the 20 becomes 12 and XXchangeFromSplit becomes 8.
                Dim lastone As DTO.Order.paymentDTO = YYallPayments(YYallPayments.Count - 1)
                lastone.paidProperty += YYremainingTotal
                Try
                    XXchangeFromSplit = YYremainingTotal * -1
                Catch ex As Exception
                End Try
            End If
            XXallPayments = YYallPayments
            YYdoNotExit = 0

        End If
    End Sub

    Private Sub YYbtn_Dot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Dot_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            YYDotEntered = YYDotEntered + 1

            ' Later dot presses are ignored, so an amount has at most one decimal point.
            If YYDotEntered = 1 Then
                YYtheLabel = YYtheLabel & "."
                ' A lone "." is not parsed, so YYAmountEntered keeps its previous value until a
                ' digit follows.
                If YYtheLabel <> "." Then
                    YYAmountEntered = CDbl(YYtheLabel)
                End If
            End If
            YYmakeDouble()
        End If
    End Sub

    Private Sub YYbtn_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_0_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Each digit is appended and the whole string is parsed again. For example, 1, 2, dot
            ' and 5 give "12.5" and 12.5.
            YYtheLabel = YYtheLabel & "0"
            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()
        End If
    End Sub

    Private Sub YYbtn_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_1_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            YYtheLabel = YYtheLabel & "1"
            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()
        End If
    End Sub

    Private Sub YYbtn_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_2_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            YYtheLabel = YYtheLabel & "2"
            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()
        End If
    End Sub

    Private Sub YYbtn_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_3_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            YYtheLabel = YYtheLabel & "3"
            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()
        End If
    End Sub

    Private Sub YYbtn_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_4_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            YYtheLabel = YYtheLabel & "4"
            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()
        End If
    End Sub

    Private Sub YYbtn_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_5_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            YYtheLabel = YYtheLabel & "5"
            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()
        End If
    End Sub

    Private Sub YYbtn_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_6_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            YYtheLabel = YYtheLabel & "6"
            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()
        End If
    End Sub

    Private Sub YYbtn_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_7_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            YYtheLabel = YYtheLabel & "7"
            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()
        End If
    End Sub

    Private Sub YYbtn_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_8_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            YYtheLabel = YYtheLabel & "8"
            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()
        End If
    End Sub

    Private Sub YYbtn_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_9_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            YYtheLabel = YYtheLabel & "9"
            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()
        End If
    End Sub

    Private Sub btn5Dollars_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5Dollars_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            ' YYtheLabel is a String, and adding a number to it converts it to a number. For
            ' example, "12" plus the $5 button gives "17".
            If YYtheLabel = "" Then
                YYtheLabel = 5
            Else
                YYtheLabel = YYtheLabel + 5
            End If

            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()

            ' When txtChange_2 shows zero or more, the amount is taken as cash straight away
            ' through YYbtnCash_Click. Otherwise it stays on the keypad so more notes can be
            ' added.
            If txtChange_2.Text >= 0 Then
                YYbtnCash_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub btn10Dollars_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn10Dollars_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            If YYtheLabel = "" Then
                YYtheLabel = 10
            Else
                YYtheLabel = YYtheLabel + 10
            End If

            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()

            ' Same rule as the $5 button: cash is taken only once the change shown is zero or
            ' more.
            If txtChange_2.Text >= 0 Then
                YYbtnCash_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub btn20Dollars_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn20Dollars_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            If YYtheLabel = "" Then
                YYtheLabel = 20
            Else
                YYtheLabel = YYtheLabel + 20
            End If

            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()

            If txtChange_2.Text >= 0 Then
                YYbtnCash_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub btn50Dollars_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn50Dollars_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            If YYtheLabel = "" Then
                YYtheLabel = 50
            Else
                YYtheLabel = YYtheLabel + 50
            End If

            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()

            If txtChange_2.Text >= 0 Then
                YYbtnCash_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub btn100Dollars_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn100Dollars_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            If YYtheLabel = "" Then
                YYtheLabel = 100
            Else
                YYtheLabel = YYtheLabel + 100
            End If

            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()

            If txtChange_2.Text >= 0 Then
                YYbtnCash_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub btn5Cents_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5Cents_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Under the ar-AE culture the four coin buttons add 0.01, 0.05, 0.1 and 0.25.
            ' Otherwise they add 0.05, 0.1, 0.2 and 0.5.
            If Common.Constants.defaultCulture = "ar-AE" Then
                If YYtheLabel = "" Then
                    YYtheLabel = 0.01
                Else
                    YYtheLabel = YYtheLabel + 0.01
                End If
            Else
                If YYtheLabel = "" Then
                    YYtheLabel = 0.05
                Else
                    YYtheLabel = YYtheLabel + 0.05
                End If
            End If

            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()

            ' Same as the note buttons: cash is taken once the change shown is zero or more.
            If txtChange_2.Text >= 0 Then
                YYbtnCash_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub btn10Cents_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn10Cents_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            If Common.Constants.defaultCulture = "ar-AE" Then
                If YYtheLabel = "" Then
                    YYtheLabel = 0.05
                Else
                    YYtheLabel = YYtheLabel + 0.05
                End If
            Else
                If YYtheLabel = "" Then
                    YYtheLabel = 0.1
                Else
                    YYtheLabel = YYtheLabel + 0.1
                End If
            End If

            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()

            If txtChange_2.Text >= 0 Then
                YYbtnCash_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub btn20Cents_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn20Cents_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            If Common.Constants.defaultCulture = "ar-AE" Then
                If YYtheLabel = "" Then
                    YYtheLabel = 0.1
                Else
                    YYtheLabel = YYtheLabel + 0.1
                End If
            Else
                If YYtheLabel = "" Then
                    YYtheLabel = 0.2
                Else
                    YYtheLabel = YYtheLabel + 0.2
                End If
            End If

            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()

            If txtChange_2.Text >= 0 Then
                YYbtnCash_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub btn50Cents_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn50Cents_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            If Common.Constants.defaultCulture = "ar-AE" Then
                If YYtheLabel = "" Then
                    YYtheLabel = 0.25
                Else
                    YYtheLabel = YYtheLabel + 0.25
                End If
            Else
                If YYtheLabel = "" Then
                    YYtheLabel = 0.5
                Else
                    YYtheLabel = YYtheLabel + 0.5
                End If
            End If

            YYAmountEntered = CDbl(YYtheLabel)
            YYmakeDouble()

            If txtChange_2.Text >= 0 Then
                YYbtnCash_Click(sender, e)
            End If
        End If
    End Sub
#End Region


End Class
