' Manages the order lifecycle on the main till form: starting a fresh order, choosing which cash
' and payment buttons to show, assigning a takeaway number, loading start-up settings and sending
' item tickets to Zebra printers. showNumpad calls startNewOrder, which clears the shared order
' state (cartDTO, totals, customer and delivery fields). startNewOrder then calls
' getNextTakeawayID, which calls setTableOrTakeaway to re-show the buttons that suit the current
' restType and culture. startNewOrder reads optionsDTO, which checkAllOK loads, so the options
' must be loaded before a new order starts. removeDecimalDigit rounds a formatted amount to the
' nearest five cents, except under the ar-AE culture.
Imports System.ComponentModel
Imports System.Globalization
Imports JALRATIX.Common
Imports JALRATIX.DAO.Product
Imports JALRATIX.DTO.Printing
Imports JALRATIX.DAO.Order
Imports JALRATIX.DAO.categories
Imports JALRATIX.simplyTouch.till
Imports JALRATIX.simplyTouchModel
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports JALRATIX.DTO.SimplyTouchTill
Imports JALRATIX.DTO.Product
Imports JALRATIX.DTO.Customer

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends each cart item that is routed to the given printer as its own one-line ticket.
    ''' printerID is used both as an index into the product's printer list and as the target passed
    ''' to the print call.
    ''' </summary>
    Public Sub printToZebra(ByVal printerID As Integer)
        For i = 0 To cartDTO.Count - 1
            Dim productDAO As ProductDAOImpl = New ProductDAOImpl
            Dim thePrintersList As List(Of Integer) = New List(Of Integer)
            ' The list holds one flag per printer, and a 1 at index printerID marks the product
            ' for that printer. If the list has no entry at printerID, Item throws and the loop
            ' stops partway through the cart.
            thePrintersList = productDAO.getPrinterForProduct(cartDTO.Item(i).t_productIDProperty, cartDTO.Item(i).t_productProperty)
            If thePrintersList.Item(printerID) = 1 Then
                Dim theOrdersSmallList As List(Of printOrderSmallDTO) = New List(Of printOrderSmallDTO)
                Dim theOrderSmall As printOrderSmallDTO = New printOrderSmallDTO
                ' The ticket heading is the first delivery address line when one is set. Otherwise
                ' it is the table/takeaway button text, for example "TAKEAWAY: 57", upper-cased.
                If deliveryAdd1.Trim = "" Then
                    theOrderSmall.T_addressProperty = UCase(btnSelectTable.Text)
                Else
                    theOrderSmall.T_addressProperty = (UCase(deliveryAdd1))
                End If
                ' Builds the line as quantity, "* " and product name, for example qty 2 and
                ' "Burger" give "2* Burger". Multi-line product names keep their breaks as bare LF
                ' characters.
                theOrderSmall.T_businessNameProperty = cartDTO.Item(i).t_qtyProperty & "* " & cartDTO.Item(i).t_productProperty.Replace(vbCrLf, vbLf)
                theOrdersSmallList.Add(theOrderSmall)
                ' Called inside the loop with a fresh one-element list, so three matching items
                ' produce three separate print calls.
                doPrint.printToZebraPrinter(theOrdersSmallList, printerID)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Example: 12.75 sets wholePart to 12 and returns 0.75.
    ''' </summary>
    Public Function SplitDecimal( _
    ByVal number As Decimal, _
    ByRef wholePart As Decimal) As Decimal
        ' Split a Decimal value into whole and fractional parts.
        ' Return the fractional part.
        ' Save the whole part in the ref variable wholePart.
        wholePart = Math.Truncate(number)
        ' Truncate rounds toward zero, so -3.25 gives a wholePart of -3 and a returned fraction of
        ' -0.25, with the same sign as the input.
        Return number - wholePart
    End Function
    ''' <summary>
    ''' Returns the form to its login state. It clears the order, forgets the staff member, parks
    ''' every working panel and shows the login panels at their saved coordinates.
    ''' </summary>
    Public Sub showNumpad()
        startNewOrder()
        theStaffID = 0
        theStaffName = ""
        ' Panels are moved far off screen rather than hidden, so their Visible state is left as it
        ' was.
        xPanel_popup.Location = New System.Drawing.Point(5000, 5000)
        xPanel_covers.Location = New System.Drawing.Point(5000, 5000)
        xPanel_Customer.Location = New System.Drawing.Point(5000, 5000)
        xPanel_Customize.Location = New System.Drawing.Point(5000, 5000)
        xPanel_Delivery.Location = New System.Drawing.Point(5000, 5000)
        ' Sizes the cover panel to the floor panel's full width and height.
        panelToHideFloor.Size = New System.Drawing.Point(xPanel_Floor.Width, xPanel_Floor.Height)
        xPanel_Floor.Visible = False
        xPanel_Login.Location = New System.Drawing.Point(5000, 5000)
        xPanel_PayTable.Location = New System.Drawing.Point(5000, 5000)
        xPanel_Split.Location = New System.Drawing.Point(5000, 5000)
        xPanel_TableOptions.Location = New System.Drawing.Point(5000, 5000)
        xPanel_Tap.Location = New System.Drawing.Point(5000, 5000)
        xPanel_Main.Visible = False
        Me.Text = Constants.softwareName
        Panel1_Login_New.Location = New Point(loginNewX, loginNewY)
        xPanel_LoginFirst.Location = New Point(loginFirstX, loginFirstY)
        ' Pins the end button 105 pixels from the right edge of the primary screen and 5 pixels
        ' from the top.
        btnEnd.Location = New Point(Screen.PrimaryScreen.Bounds.Width - 105, 5)

    End Sub
    ''' <summary>
    ''' Start-up check. It sets the restaurant type from the registry, disables payment buttons when
    ''' expired, sets the default customer on the first call only, and reloads options and invoice
    ''' details.
    ''' </summary>
    Sub checkAllOK()
        Dim scDAO As simplyTouchDAOImpl = New simplyTouchDAOImpl
        If isServer = 1 Then
            Me.Text = "ELRODEX POS (client)"
            lblDesc.Text = "Description"
        End If
        Dim theMainFunctions As mainFunctions = New mainFunctions
        'check if is expired - if yes disable some buttons

        Try
            Dim restTypeDB As Object
            Dim restTypeInt As Integer = 0
            ' If the key does not exist, OpenSubKey returns Nothing and GetValue throws. The outer
            ' Catch then sets the type to 0.
            Using readKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\POS Inc.", False)
                restTypeDB = readKey.GetValue("isMobile")
            End Using
            If restTypeDB Is Nothing Then
                restTypeInt = 0
                ' A missing value is written back as "0" so later reads find it. A failure to
                ' write, for example without write access to LocalMachine, is ignored and the type
                ' stays 0.
                Try
                    Dim OurKey As Microsoft.Win32.RegistryKey
                    OurKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\POS Inc.", True)
                    OurKey.SetValue("isMobile", "0")
                    OurKey.Close()
                Catch ex As Exception

                End Try
            Else
                ' Only the strings "0", "1" and "2" are recognised; any other stored value leaves
                ' restTypeInt at 0.
                If restTypeDB = "0" Then
                    restTypeInt = 0
                ElseIf restTypeDB = "1" Then
                    restTypeInt = 1
                ElseIf restTypeDB = "2" Then
                    restTypeInt = 2
                End If
            End If

            If restTypeInt = 1 Then
                theMainFunctions.changeRestType(1)
            ElseIf restTypeInt = 2 Then
                theMainFunctions.changeRestType(2)
            ElseIf restTypeInt = 3 Then
                theMainFunctions.changeRestType(3)
            Else
                theMainFunctions.changeRestType(0)
            End If
        Catch ex As Exception
            theMainFunctions.changeRestType(0)
        End Try

        ' Expired installs keep the order screen but lose the cash, EFTPOS, account and
        ' append-takeaway actions.
        If isExpired = 1 Then
            btnCash.Enabled = False
            btnEftpos.Enabled = False
            btnCash_2.Enabled = False
            btnAppendTakeaway.Enabled = False
            btnEftpos_2.Enabled = False
            btnAccount.Enabled = False
            btnAccount_2.Enabled = False
        End If
        ' firstLoad is incremented here, so the Cash Sale customer (ID 1000) and empty addresses
        ' are set on the first call only.
        If firstLoad = 0 Then

            btnMyCustomer.Text = "Select Customer"
            customerName = "Cash Sale"
            customerID = 1000
            lblCustomersTable.Text = ""
            btnSearchCustomersTable.Text = "Search Customers"
            deliveryAdd1 = ""
            deliveryAdd2 = ""
            deliveryAdd3 = ""
            postalAdd2 = ""
            postalAdd3 = ""
            firstLoad = firstLoad + 1
        End If
        ' Options and invoice details are fetched from the database on every call, not only the
        ' first.
        optionsDTO = scDAO.getOptions()

        invoiceDTO = scDAO.getInvoiceDetails()
    End Sub
    ''' <summary>
    ''' Rounds a formatted currency amount to the nearest five cents using its last printed digit.
    ''' theNumberString must be theNumber already formatted, because the digit comes from the text
    ''' and the arithmetic from the number. Under ar-AE the text is returned untouched.
    ''' </summary>
    Public Function removeDecimalDigit(ByVal theNumberString As String, ByVal theNumber As Double) As String
        If defaultCulture = "ar-AE" Then
            Return theNumberString
        End If
        Dim actualDigit As Integer
        Dim actualNumberString As String = ""
        ' Negative amounts may be formatted in parentheses, as in "($12.43)". Stripping them
        ' leaves a digit at the end. When no change applies, the text is returned as it was
        ' passed in.
        Dim originalNumberString As String = theNumberString
        theNumberString = theNumberString.Replace("(", "").Replace(")", "")

        ' The last character is converted implicitly to Integer. After the parentheses are
        ' removed, the text must end in a digit, or the conversion throws.
        actualDigit = theNumberString.Substring(theNumberString.Length - 1)
        Dim newNumber As Double
        actualNumberString = originalNumberString
        ' For positive amounts, digits 1 and 2 round down to 0, and 3 and 4 round up to 5. Digits
        ' 6 and 7 round down to 5, and 8 and 9 round up to the next 0. For example, 12.43 becomes
        ' 12.45, 12.47 becomes 12.45 and 12.48 becomes 12.50.
        If theNumber > 0 Then
            If actualDigit = 0 Then

            ElseIf actualDigit = 1 Then
                newNumber = theNumber - 0.01
                ' The "c" format in defaultCulture rounds to the culture's currency digits, which
                ' hides binary error such as 12.4499999.
                actualNumberString = newNumber.ToString("c", New CultureInfo(defaultCulture, False))
            ElseIf actualDigit = 2 Then
                newNumber = theNumber - 0.02
                actualNumberString = newNumber.ToString("c", New CultureInfo(defaultCulture, False))
            ElseIf actualDigit = 3 Then
                newNumber = theNumber + 0.02
                actualNumberString = newNumber.ToString("c", New CultureInfo(defaultCulture, False))
            ElseIf actualDigit = 4 Then
                newNumber = theNumber + 0.01
                actualNumberString = newNumber.ToString("c", New CultureInfo(defaultCulture, False))
            ElseIf actualDigit = 5 Then

            ElseIf actualDigit = 6 Then
                newNumber = theNumber - 0.01
                actualNumberString = newNumber.ToString("c", New CultureInfo(defaultCulture, False))
            ElseIf actualDigit = 7 Then
                newNumber = theNumber - 0.02
                actualNumberString = newNumber.ToString("c", New CultureInfo(defaultCulture, False))
            ElseIf actualDigit = 8 Then
                newNumber = theNumber + 0.02
                actualNumberString = newNumber.ToString("c", New CultureInfo(defaultCulture, False))
            ElseIf actualDigit = 9 Then
                newNumber = theNumber + 0.01
                actualNumberString = newNumber.ToString("c", New CultureInfo(defaultCulture, False))
            End If
        ElseIf theNumber < 0 Then
            If actualDigit = 0 Then

            ElseIf actualDigit = 1 Then
                newNumber = theNumber + 0.01
                actualNumberString = newNumber.ToString("c", New CultureInfo(defaultCulture, False))
            ElseIf actualDigit = 2 Then
                newNumber = theNumber + 0.02
                actualNumberString = newNumber.ToString("c", New CultureInfo(defaultCulture, False))
            ElseIf actualDigit = 3 Then
                newNumber = theNumber - 0.02
                actualNumberString = newNumber.ToString("c", New CultureInfo(defaultCulture, False))
            ElseIf actualDigit = 4 Then
                newNumber = theNumber - 0.01
                actualNumberString = newNumber.ToString("c", New CultureInfo(defaultCulture, False))
            ElseIf actualDigit = 5 Then

            ElseIf actualDigit = 6 Then
                newNumber = theNumber + 0.01
                actualNumberString = newNumber.ToString("c", New CultureInfo(defaultCulture, False))
            ElseIf actualDigit = 7 Then
                newNumber = theNumber + 0.02
                actualNumberString = newNumber.ToString("c", New CultureInfo(defaultCulture, False))
            ElseIf actualDigit = 8 Then
                newNumber = theNumber - 0.02
                actualNumberString = newNumber.ToString("c", New CultureInfo(defaultCulture, False))
            ElseIf actualDigit = 9 Then
                newNumber = theNumber - 0.01
                actualNumberString = newNumber.ToString("c", New CultureInfo(defaultCulture, False))
            End If
        End If
        ' For zero, or a last digit of 0 or 5, this is the original text, parentheses included.
        Return actualNumberString
    End Function
    ''' <summary>
    ''' Resets every per-order field and control to a blank cash-sale takeaway, then assigns the
    ''' default takeaway number and refreshes the pay area and customer display.
    ''' </summary>
    Sub startNewOrder()
        ' With the re-logout option on, each new order forces the next user to log in again.
        If optionsDTO.reLogoutProperty = 1 Then
            isLoggedIn = 0
        End If
        EFTPOSDetails = ""
        isUsual = 0
        rd1_delivery.Checked = True
        doNotShowPopupAgain = 0
        TableTakeawaySelected = 0
        btnSelectTable.Text = "Select Table"

        lblAlreadyPaid.Text = ""
        lnkCustomerStatement.Visible = False
        customerDiscount = 0
        btnMyCustomer.Text = "Select Customer"
        customerName = "Cash Sale"
        lblCustomersTable.Text = ""
        btnSearchCustomersTable.Text = "Search Customers"
        customerID = 1000
        deliveryAdd1 = ""
        deliveryAdd2 = ""
        deliveryAdd3 = ""
        postalAdd2 = ""
        postalAdd3 = ""
        t_address1_delivery.Text = ""
        t_address2_delivery.Text = ""
        t_address3_delivery.Text = ""

        btnLoyalty.Enabled = False
        ' String.Format with "C" uses the current thread culture, not defaultCulture, so the
        ' symbol can differ from amounts formatted by removeDecimalDigit.
        btnLoyalty.Text = "Account" & vbCrLf & String.Format("{0:C}", 0)
        btnLoyalty_2.Enabled = False
        btnLoyalty_2.Text = "Account" & vbCrLf & String.Format("{0:C}", 0)
        numberOfPeople = 0
        deliveryAdd1 = ""
        deliveryAdd2 = ""
        deliveryAdd3 = ""

        AmountEntered = 0.0
        theLabel = ""
        DotEntered = 0
        ' The literal "$0.00" is used whatever the culture.
        txtDiscount.Text = "$0.00"
        txtTotal.Text = "$0.00"
        lblTotal.Text = txtTotal.Text
        lblTotal_2.Text = lblTotal.Text
        orderTotal = 0.0
        eftposDTO = New List(Of eftposDTO)
        orderDiscount = 0.0
        orderGST = 0.0

        orderTotalAfterDiscount = 0.0
        orderProfit = 0.0
        orderDiscountExtra = 0.0
        t_notes = ""
        cboType.SelectedIndex = 0
        'clear the lists
        cartDTO.Clear()
        ' The grid is rebound to a new empty list rather than to cartDTO, and setCartColumns then
        ' lays out its columns.
        makeDouble()
        Dim clartDTO As List(Of cartDTO) = New List(Of cartDTO)
        'clear the grid
        dgCart.DataSource = clartDTO
        setCartColumns()
        ' Column index 6 must exist after setCartColumns. The string "70" is converted implicitly
        ' to the integer width.
        dgCart.Columns(6).Width = "70"
        btn_cat_1.Select()
        'set variables
        TableTakeawaySelected = 0
        ' This text is replaced at once by getNextTakeawayID(0) below, which sets "TAKEAWAY".
        btnSelectTable.Text = "PLEASE SELECT"
        btn5Dollars.Visible = False
        btn10Dollars.Visible = False
        btn20Dollars.Visible = False
        btn100Dollars.Visible = False
        btn50Dollars.Visible = False
        btn2Dollars.Visible = False
        btn1Dollar.Visible = False
        btn50_Discount.Visible = False
        btn20_Discount.Visible = False
        btn10Cents.Visible = False
        btn5Cents.Visible = False
        ' The payment buttons hidden here are shown again by setTableOrTakeaway, reached through
        ' getNextTakeawayID(0), according to restType and culture.
        btnCash.Visible = False
        btnEftpos.Visible = False

        btnCash_2.Visible = False
        btnAppendTakeaway.Visible = False
        btnEftpos_2.Visible = False

        btnMastercard.Visible = False
        btnVisa.Visible = False
        btnOnlinePayment.Visible = False
        btnAmex.Visible = False
        btnLoyalty.Visible = False
        btnAccount.Visible = False
        btnAccount_2.Visible = False
        btnDelivery.Visible = False
        btn_cat_1.Select()
        ' Passing 0 skips the database, so every new order starts as takeaway 51 until a real
        ' number is requested with 1.
        getNextTakeawayID(0)
        clearPay()
        populateCustomerDisplay()
        theDriver = 0
        btnVoucher.Text = "Gift Voucher"
        voucherToUse = New List(Of voucherToUseDTO)
        'reset buttons
        btn_show_pay.Enabled = True

        t_address4_delivery.Text = ""
        t_address1_delivery.Text = ""
        t_address2_delivery.Text = ""
        t_address3_delivery.Text = ""
    End Sub
    ''' <summary>
    ''' Chooses the payment buttons for the current order. For restType 1 to 3, only the account and
    ''' append-takeaway actions are shown. Any other restType shows full payment, with cash
    ''' denomination buttons chosen by defaultCulture.
    ''' </summary>
    Public Sub setTableOrTakeaway()

        btnDelivery.Visible = True
        ' These types hide every cash and card button and leave only account and append-takeaway.
        If restType = 1 Or restType = 2 Or restType = 3 Then
            btn5Dollars.Visible = False
            btn10Dollars.Visible = False
            btn20Dollars.Visible = False
            btn100Dollars.Visible = False
            btn50Dollars.Visible = False
            btn2Dollars.Visible = False
            btn1Dollar.Visible = False
            btn50_Discount.Visible = False
            btn20_Discount.Visible = False
            btn10Cents.Visible = False
            btn5Cents.Visible = False
            btnCash.Visible = False
            btnEftpos.Visible = False

            btnCash_2.Visible = False
            btnAppendTakeaway.Visible = True
            btnEftpos_2.Visible = False

            btnMastercard.Visible = False
            btnVisa.Visible = False
            btnOnlinePayment.Visible = False
            btnAmex.Visible = False
            btnLoyalty.Visible = False
            btnAccount.Visible = True
            btnAccount_2.Visible = True

        Else
            ' en-AU shows the denomination buttons with their existing images. The _2 note buttons
            ' are not changed here.
            If defaultCulture = "en-AU" Then
                btn5Dollars.Visible = True
                btn10Dollars.Visible = True
                btn20Dollars.Visible = True
                btn100Dollars.Visible = True
                btn50Dollars.Visible = True
                btn50Cents.Visible = True
                btn20Cents.Visible = True
                btn2Dollars.Visible = True
                btn1Dollar.Visible = True
                btn50_Discount.Visible = True
                btn20_Discount.Visible = True
                btn10Cents.Visible = True
                btn5Cents.Visible = True
                btn2Dollars_2.Visible = True
                btn1Dollars_2.Visible = True
                btn50Cents_2.Visible = True
                btn20Cents_2.Visible = True
                btn10Cents_2.Visible = True
                btn5Cents_2.Visible = True
            ElseIf defaultCulture = "ar-AE" Then
                btn100Dollars.Visible = True
                btn50Dollars.Visible = True
                btn20Dollars.Visible = True
                btn10Dollars.Visible = True
                btn5Dollars.Visible = True
                btn2Dollars.Visible = True
                btn1Dollar.Visible = True
                btn50Cents.Visible = True
                btn20Cents.Visible = True
                btn10Cents.Visible = True
                btn5Cents.Visible = True

                ' The same buttons are reused with dhs_ images one step lower than their names:
                ' btn2Dollars shows dhs_1_dollar, btn1Dollar shows dhs_50_cents, and so on down to
                ' btn5Cents.
                btn100Dollars.BackgroundImage = My.Resources.dhs_100
                btn50Dollars.BackgroundImage = My.Resources.dhs_50
                btn20Dollars.BackgroundImage = My.Resources.dhs_20
                btn10Dollars.BackgroundImage = My.Resources.dhs_10
                btn5Dollars.BackgroundImage = My.Resources.dhs_5
                btn2Dollars.BackgroundImage = My.Resources.dhs_1_dollar
                btn1Dollar.BackgroundImage = My.Resources.dhs_50_cents
                btn50Cents.BackgroundImage = My.Resources.dhs_25_cents
                btn20Cents.BackgroundImage = My.Resources.dhs_10_cents
                btn10Cents.BackgroundImage = My.Resources.dhs_5_cents
                btn5Cents.BackgroundImage = My.Resources.dhs_1_cent

                btn100Dollars_2.Visible = True
                btn50Dollars_2.Visible = True
                btn20Dollars_2.Visible = True
                btn10Dollars_2.Visible = True
                btn5Dollars_2.Visible = True
                btn2Dollars_2.Visible = True
                btn1Dollars_2.Visible = True
                btn50Cents_2.Visible = True
                btn20Cents_2.Visible = True
                btn10Cents_2.Visible = True
                btn5Cents_2.Visible = True

                btn100Dollars_2.BackgroundImage = My.Resources.dhs_100
                btn50Dollars_2.BackgroundImage = My.Resources.dhs_50
                btn20Dollars_2.BackgroundImage = My.Resources.dhs_20
                btn10Dollars_2.BackgroundImage = My.Resources.dhs_10
                btn5Dollars_2.BackgroundImage = My.Resources.dhs_5
                btn2Dollars_2.BackgroundImage = My.Resources.dhs_1_dollar
                btn1Dollars_2.BackgroundImage = My.Resources.dhs_50_cents
                btn50Cents_2.BackgroundImage = My.Resources.dhs_25_cents
                btn20Cents_2.BackgroundImage = My.Resources.dhs_10_cents
                btn10Cents_2.BackgroundImage = My.Resources.dhs_5_cents
                btn5Cents_2.BackgroundImage = My.Resources.dhs_1_cent
            Else
                ' Any other culture hides both sets of denomination buttons and keeps only the
                ' generic payment buttons below.
                btn5Dollars_2.Visible = False
                btn10Dollars_2.Visible = False
                btn20Dollars_2.Visible = False
                btn100Dollars_2.Visible = False
                btn50Dollars_2.Visible = False

                btn50Cents.Visible = False
                btn20Cents.Visible = False

                btn2Dollars.Visible = False
                btn1Dollar.Visible = False
                btn50_Discount.Visible = False
                btn20_Discount.Visible = False
                btn10Cents.Visible = False
                btn5Cents.Visible = False
                btn2Dollars_2.Visible = False
                btn1Dollars_2.Visible = False

                btn50Cents_2.Visible = False
                btn20Cents_2.Visible = False

                btn10Cents_2.Visible = False
                btn5Cents_2.Visible = False
            End If
            ' Reached for every culture outside restType 1 to 3.
            btnCash.Visible = True
            btnEftpos.Visible = True

            btnCash_2.Visible = True
            btnAppendTakeaway.Visible = True
            btnEftpos_2.Visible = True

            btnMastercard.Visible = True
            btnVisa.Visible = True
            btnOnlinePayment.Visible = True
            btnAmex.Visible = True
            btnLoyalty.Visible = True
            btnAccount.Visible = True
            btnAccount_2.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Sets the current takeaway number and updates the title, the description label and the
    ''' payment buttons. With doGetID = 1 the number comes from the database; any other value gives
    ''' the fixed number 51.
    ''' </summary>
    Sub getNextTakeawayID(ByVal doGetID As Integer)
        If doGetID = 1 Then
            Dim orderDAO As orderDAOImpl = New orderDAOImpl
            Dim lastUsedID As String = orderDAO.getLastTakeawayID()
            Dim nextID As Integer = 0

            Try
                If lastUsedID.Trim <> "" Then
                    ' Takes the characters after the first ten as the last number. For example, if
                    ' they are "73", nextID is 73.
                    nextID = lastUsedID.Substring(10, lastUsedID.Length - 10)
                    ' Numbering wraps, so a last number of 100 restarts the search at 50.
                    If nextID = 100 Then
                        nextID = 50
                    End If
                Else
                    nextID = 50
                End If
            Catch ex As Exception
                ' A Nothing result (Trim throws), text of ten characters or fewer, or a
                ' non-numeric tail all fall back to 50.
                nextID = 50
            End Try

            ' The DAO is asked for a free number starting from nextID. It returns -1 when none can
            ' be obtained.
            nextAvailableID = orderDAO.getNextAvailableTakeawayID(nextID)
            If nextAvailableID = -1 Then
                MsgBox("Oops! Error getting an ID, please call support")
                End
            End If
            btnSelectTable.Text = "TAKEAWAY: " & nextAvailableID
        Else
            btnSelectTable.Text = "TAKEAWAY"
            ' No database call is made, so two orders reset this way both show 51.
            nextAvailableID = 51
        End If
        TableTakeawaySelected = nextAvailableID

        ' With a staff member logged in, the title shows the order label and the name in proper
        ' case. Otherwise it shows the product name constant.
        If StrConv(theStaffName, vbProperCase).Length > 0 Then
            Me.Text = btnSelectTable.Text & " | ELRODEX POS | Welcome, " & StrConv(theStaffName, vbProperCase) & "."
        Else
            Me.Text = Constants.softwareName
        End If
        lblDesc.Text = btnSelectTable.Text
        ' Rebuilding the buttons here makes every number change, including the reset path, end
        ' with buttons that suit the current restType.
        setTableOrTakeaway()
        btn_show_pay.Enabled = True

        btnAccount_2.Text = "Pay Later"
        btnSendThenPay.Visible = False
    End Sub


End Class
