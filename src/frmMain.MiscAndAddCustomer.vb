' Drives two overlay panels on the main form: a keypad for entering a miscellaneous price, and an
' add-customer form. Keypad presses build a string of cents that fixFullAmount_Misc turns into a
' dollar value and shows as currency. Go copies that value into the shared miscPrice; Cancel sets
' it to zero. The add-customer panel is shown by moving it on screen and disabling the main panel.
' Its address is picked through postcode, then suburb, then street lookups; on submit a customer
' DTO is saved through the customer DAO, the new customer is selected and the customer cache is
' refreshed. Every button and link handler checks barcodeFlag first and, when it is 1, calls
' enterKeyPressed instead of doing its own action.
Imports System.Text.RegularExpressions
Imports JALRATIX.Common
Imports System.Runtime.InteropServices
Imports System.Security.Permissions
Imports System.ServiceModel
Imports Tyro.Integ
Imports ADODB
Imports Microsoft.Win32
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Globalization
Imports System.Net
Imports JALRATIX.DAO
Imports JALRATIX.DAO.Order
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Address-picking controls of the add-customer panel. btnDoAddNewCustomer_Click only folds
    ''' their values into the address and city boxes when a postcode has been entered.
    ''' </summary>
    Friend WithEvents cboSuburb As System.Windows.Forms.ComboBox
    Friend WithEvents cboStreet As System.Windows.Forms.ComboBox
    Friend WithEvents t_no As System.Windows.Forms.TextBox
    Friend WithEvents t_postcode As System.Windows.Forms.TextBox
    Friend WithEvents cboType As System.Windows.Forms.ComboBox

    'miscelaneous
    Public Shared miscPrice As Double
    ''' <summary>
    ''' Keypad digits held as a string of cents with no decimal point, e.g. "125" for $1.25;
    ''' fixFullAmount_Misc reads its length to place the point.
    ''' </summary>
    Dim theFullAmount As String = ""
    ''' <summary>
    ''' Dollar value last computed from theFullAmount; Clear resets it to 0 and Go publishes it into
    ''' miscPrice.
    ''' </summary>
    Dim theFullAmountToReturn As Double

    ''' <summary>
    ''' Each digit button from 1 to 9 appends its digit to the cents string and recomputes the
    ''' displayed amount; the handlers below repeat this pattern.
    ''' </summary>
    Private Sub btn_1_Misc_Click(sender As Object, e As EventArgs) Handles btn_1_Misc.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            theFullAmount = theFullAmount & "1"
            fixFullAmount_Misc()
        End If

    End Sub
    Private Sub btn_2_Misc_Click(sender As Object, e As EventArgs) Handles btn_2_Misc.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            theFullAmount = theFullAmount & "2"
            fixFullAmount_Misc()
        End If

    End Sub

    Private Sub btn_3_Misc_Click(sender As Object, e As EventArgs) Handles btn_3_Misc.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            theFullAmount = theFullAmount & "3"
            fixFullAmount_Misc()
        End If

    End Sub

    Private Sub btn_4_Misc_Click(sender As Object, e As EventArgs) Handles btn_4_Misc.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            theFullAmount = theFullAmount & "4"
            fixFullAmount_Misc()
        End If

    End Sub

    Private Sub btn_5_Misc_Click(sender As Object, e As EventArgs) Handles btn_5_Misc.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            theFullAmount = theFullAmount & "5"
            fixFullAmount_Misc()
        End If

    End Sub

    Private Sub btn_6_Misc_Click(sender As Object, e As EventArgs) Handles btn_6_Misc.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            theFullAmount = theFullAmount & "6"
            fixFullAmount_Misc()
        End If

    End Sub

    Private Sub btn_7_Misc_Click(sender As Object, e As EventArgs) Handles btn_7_Misc.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            theFullAmount = theFullAmount & "7"
            fixFullAmount_Misc()
        End If

    End Sub

    Private Sub btn_8_Misc_Click(sender As Object, e As EventArgs) Handles btn_8_Misc.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            theFullAmount = theFullAmount & "8"
            fixFullAmount_Misc()
        End If

    End Sub

    Private Sub btn_9_Misc_Click(sender As Object, e As EventArgs) Handles btn_9_Misc.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            theFullAmount = theFullAmount & "9"
            fixFullAmount_Misc()
        End If

    End Sub

    Private Sub btn_0_Misc_Click(sender As Object, e As EventArgs) Handles btn_0_Misc.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Zero is ignored while the buffer is empty, so leading zeros never enter the string
            ' and its length equals the number of significant digits; e.g. pressing 0 then 5 gives
            ' "5", shown as $0.05.
            If theFullAmount <> "" Then
                theFullAmount = theFullAmount & "0"

            End If

            fixFullAmount_Misc()
        End If

    End Sub

    Private Sub btn_00_Misc_Click(sender As Object, e As EventArgs) Handles btn_00_Misc.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Appends two digits at once, so a single press can jump the length past 6: "12345"
            ' plus "00" is 7 characters, which triggers the over-limit error below.
            If theFullAmount <> "" Then
                theFullAmount = theFullAmount & "00"

            End If

            fixFullAmount_Misc()
        End If

    End Sub
    ''' <summary>
    ''' Inserts a decimal point two digits from the right, padding short inputs with leading zeros,
    ''' and parses the result with CDbl; lengths 7 and above are rejected.
    ''' </summary>
    Public Sub fixFullAmount_Misc()
        ' With nothing entered, neither the value nor the label is changed.
        If theFullAmount.Trim = "" Then

        Else
            If theFullAmount.ToString.Length = 1 Then
                ' One digit is cents only: "5" becomes "0.05", i.e. 0.05; two digits "25" become
                ' "0.25".
                theFullAmountToReturn = CDbl("0.0" & theFullAmount)
            ElseIf theFullAmount.ToString.Length = 2 Then
                theFullAmountToReturn = CDbl("0." & theFullAmount)
            ElseIf theFullAmount.ToString.Length = 3 Then
                ' Three digits: "125" is split as "1" + "." + "25", giving 1.25.
                theFullAmountToReturn = CDbl(theFullAmount.ToString.Substring(0, 1) & "." & theFullAmount.ToString.Substring(1, 2))
            ElseIf theFullAmount.ToString.Length = 4 Then
                theFullAmountToReturn = CDbl(theFullAmount.ToString.Substring(0, 1) & theFullAmount.ToString.Substring(1, 1) & "." & theFullAmount.ToString.Substring(2, 2))
            ElseIf theFullAmount.ToString.Length = 5 Then
                theFullAmountToReturn = CDbl(theFullAmount.ToString.Substring(0, 1) & theFullAmount.ToString.Substring(1, 1) & theFullAmount.ToString.Substring(2, 1) & "." & theFullAmount.ToString.Substring(3, 2))
            ElseIf theFullAmount.ToString.Length = 6 Then
                ' Six digits is the largest accepted: "999999" becomes "9999.99", matching the
                ' limit in the error text.
                theFullAmountToReturn = CDbl(theFullAmount.ToString.Substring(0, 1) & theFullAmount.ToString.Substring(1, 1) & theFullAmount.ToString.Substring(2, 1) & theFullAmount.ToString.Substring(3, 1) & "." & theFullAmount.ToString.Substring(4, 2))
            Else
                frmError.lblError.Text = "Amount entered is greater than $9999.99. Please try again"
                ' The main form is hidden while the modal error dialog is up and shown again after
                ' it closes; the buffer and value are then reset, so the label shows zero.
                Me.Hide()
                frmError.ShowDialog()
                Me.Show()
                theFullAmountToReturn = 0.0
                theFullAmount = ""
            End If

            ' The culture is built with useUserOverride False, so the currency symbol and format
            ' come from the culture's own settings and not from the Windows user's customizations.
            lblAmount_Misc.Text = theFullAmountToReturn.ToString("c", New System.Globalization.CultureInfo(Constants.defaultCulture, False))
        End If
    End Sub

    Private Sub btnClear_Misc_Click(sender As Object, e As EventArgs) Handles btnClear_Misc.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Clearing resets both the string and its value, so the next digit starts a fresh
            ' amount.
            theFullAmountToReturn = 0.0
            theFullAmount = ""
            lblAmount_Misc.Text = theFullAmountToReturn.ToString("c", New System.Globalization.CultureInfo(Constants.defaultCulture, False))
        End If

    End Sub

    Private Sub btnGo_Misc_Click(sender As Object, e As EventArgs) Handles btnGo_Misc.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            'store it
            miscPrice = theFullAmountToReturn
            ' Only miscPrice is written before the panel is hidden; theFullAmount and the label
            ' are left as they are here.
            doHideMisc()

        End If

    End Sub

    Private Sub btnCancel_Misc_Click(sender As Object, e As EventArgs) Handles btnCancel_Misc.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Cancel records a zero price rather than keeping any amount typed so far.
            miscPrice = 0.0
            doHideMisc()

        End If

    End Sub
    'add customer
    Public Sub doLoadAddCustomer()
        'disable the main panel
        doClearAddCustomerFields()
        ' Fields are cleared before the panel appears, so a previous entry does not carry over;
        ' the main panel stays disabled until doHideAddCustomer re-enables it.
        xPanel_Main.Enabled = False
        'move add customer to the porper place
        xPanel_AddCustomer.Location = New Point(147, 68)
        ' Focus goes to the name box, the one field addNewCustomer insists on.
        t_nameNewCustomer.Select()
    End Sub

    ''' <summary>
    ''' The panel is hidden by moving it far off-screen to (5000, 5000), not by changing Visible;
    ''' doLoadAddCustomer moves it back.
    ''' </summary>
    Public Sub doHideAddCustomer()
        xPanel_Main.Enabled = True
        'move add customer 
        xPanel_AddCustomer.Location = New Point(5000, 5000)
    End Sub
    Public Sub doClearAddCustomerFields()
        t_company.Text = ""
        t_salut.Text = ""
        t_nameNewCustomer.Text = ""
        t_surname.Text = ""
        t_email.Text = ""
        t_phone.Text = ""
        ' Discount resets to "0" rather than empty, so Val in addNewCustomer reads 0.
        t_loyaltyDiscount.Text = "0"
        t_loyaltyID.Text = ""
        t_add1_1.Text = ""

        t_isDeliveryNow.Checked = False
        Try
            ' Pre-fills the mobile number from the customer search box: "412 345 678" loses its
            ' spaces, converts to 412345678 and is shown as "0412345678". Text that is not a
            ' number, or too large for an Integer, throws and leaves the mobile box empty.
            Dim objID As Integer = CInt(t_search_customer.Text.Trim.Replace(" ", ""))
            t_mobile.Text = "0" & CStr(objID)
        Catch ex As Exception
            t_mobile.Text = ""
        End Try

    End Sub
    ''' <summary>
    ''' Looks up the suburbs for the entered postcode and offers them in the suburb combo.
    ''' </summary>
    Private Sub lnkValidate_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkValidate.LinkClicked
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' An empty postcode does nothing; the suburb and street lists keep their current
            ' contents.
            If t_postcode.Text.Trim = "" Then

            Else
                Dim delAddressDAO As New deliveryAddressDAOImpl
                Dim suburbList As New List(Of String)
                suburbList = delAddressDAO.getSuburbNames(t_postcode.Text)
                'add the suburbs
                cboSuburb.DataSource = New List(Of String)
                cboSuburb.DataSource = suburbList

                'empty the streets
                cboStreet.DataSource = New List(Of String)


                ' Focus moves on to the suburb combo only when the postcode matched at least one
                ' suburb.
                If suburbList.Count > 0 Then
                    cboSuburb.Select()
                End If

            End If

        End If

    End Sub

    Private Sub lnkPopulateStreets_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkPopulateStreets.LinkClicked
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Streets can only be looked up once a suburb is chosen or typed.
            If cboSuburb.Text.Trim = "" Then

            Else
                Dim delAddressDAO As New deliveryAddressDAOImpl
                Dim streetList As New List(Of String)

                ' The street lookup is keyed by both the postcode box and the suburb text.
                streetList = delAddressDAO.getStreetNames(t_postcode.Text, cboSuburb.Text)
                'empty the streets
                cboStreet.DataSource = New List(Of String)
                cboStreet.DataSource = streetList
                ' With streets found, focus jumps to the street-number box, since the street
                ' itself is chosen from the combo.
                If streetList.Count > 0 Then
                    t_no.Select()
                End If

            End If

        End If


    End Sub

    ''' <summary>
    ''' Opens the support contact page through mainFunctions.openWebPage.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            'open the contact page
            Common.mainFunctions.openWebPage("https://support.example/contact/")
        End If

    End Sub

    Private Sub btnDoAddNewCustomer_Click(sender As Object, e As EventArgs) Handles btnDoAddNewCustomer.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Without a postcode, whatever was typed directly into the address and city boxes is
            ' kept.
            If Not t_postcode.Text = "" Then
                ' Composes the address as number, street and type: "12", "Main", "St" give "12
                ' Main St"; the city becomes suburb plus postcode, e.g. "Richmond 3121".
                t_add1_1.Text = t_no.Text & " " & cboStreet.Text & " " & cboType.Text
                t_city_1.Text = cboSuburb.Text & " " & t_postcode.Text

                ' Trimming removes spaces left at the ends by empty parts, e.g. no street number
                ' gives " Main St" before the trim. A blank part in the middle still leaves a
                ' double space.
                t_add1_1.Text = t_add1_1.Text.Trim
                t_city_1.Text = t_city_1.Text.Trim

            End If
            ' Saves even when no postcode was given, using the address and city boxes as they
            ' stand.
            addNewCustomer()
        End If
    End Sub
    ''' <summary>
    ''' Validates the name, builds a customer DTO from the panel's boxes, saves it, and on success
    ''' selects the newly added record in the main form and refreshes the customer cache.
    ''' </summary>
    Public Sub addNewCustomer()
        Dim dao As New DAO.Customer.CustomerDAOImpl
        Dim daoST As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        Try

            ' The name is the only required field; the panel is disabled while the modal error
            ' shows, so it cannot be edited behind the dialog.
            If Trim(t_nameNewCustomer.Text) = "" Then
                xPanel_AddCustomer.Enabled = False
                frmError.btnCancel.Visible = False
                frmError.lblError.Text = "Please enter at least a Customer Name!"
                frmError.ShowDialog()
                xPanel_AddCustomer.Enabled = True
                Exit Sub
            End If


            Dim theCustomerDTO As New DTO.Customer.customerDTO
            ' Any failure while filling the DTO is swallowed here, so a partly filled DTO can
            ' still reach addCustomer below.
            Try
                theCustomerDTO.t_companyProperty = t_company.Text.ToString.Trim
                theCustomerDTO.t_salutProperty = t_salut.Text.ToString.Trim
                theCustomerDTO.t_nameProperty = t_nameNewCustomer.Text.ToString.Trim
                theCustomerDTO.t_surnameProperty = t_surname.Text.ToString.Trim
                theCustomerDTO.t_phoneProperty = t_phone.Text.ToString.Trim
                theCustomerDTO.t_mobileProperty = t_mobile.Text.ToString.Trim
                theCustomerDTO.t_emailProperty = t_email.Text.ToString.Trim
                theCustomerDTO.t_add1_1Property = t_add1_1.Text.ToString.Trim
                theCustomerDTO.t_add2_1Property = ""
                theCustomerDTO.t_add3_1Property = ""
                theCustomerDTO.t_city_1Property = t_city_1.Text.ToString.Trim

                ' Postcode, region and country are stored empty; the postcode already sits in the
                ' city text built by btnDoAddNewCustomer_Click.
                theCustomerDTO.t_postcode_1Property = ""
                theCustomerDTO.t_region_1Property = ""
                theCustomerDTO.t_country_1Property = ""
                ' Show and account flags are always saved as 1 for customers added here.
                theCustomerDTO.t_showProperty = 1

                ' No birth date is collected, so every new customer gets 1 January 1940.
                theCustomerDTO.t_dayProperty = 1
                theCustomerDTO.t_monthProperty = 1
                theCustomerDTO.t_yearProperty = 1940

                Try
                    ' An empty loyalty ID means none (0); text that CInt cannot convert also falls
                    ' back to 0 through the catch.
                    If t_loyaltyID.Text = "" Then
                        theCustomerDTO.t_loyaltyIDProperty = 0
                    Else
                        theCustomerDTO.t_loyaltyIDProperty = CInt(t_loyaltyID.Text)
                    End If
                Catch ex As Exception
                    theCustomerDTO.t_loyaltyIDProperty = 0
                End Try

                'check if the t_loyaltyID is unique. If it is not, do not save it.
                If Not theCustomerDTO.t_loyaltyIDProperty = 0 Then
                    ' A non-zero ID is checked through isLoyaltyCardUnique with 0 as the second
                    ' argument; a positive result drops the ID to 0, so the customer is saved
                    ' without it.
                    Dim isUnique As Boolean = dao.isLoyaltyCardUnique(theCustomerDTO.t_loyaltyIDProperty, 0) > 0
                    If isUnique Then theCustomerDTO.t_loyaltyIDProperty = 0
                End If
                ' The box is rewritten to show the ID that will actually be stored, blank when it
                ' was dropped.
                If theCustomerDTO.t_loyaltyIDProperty = 0 Then
                    t_loyaltyID.Text = ""
                Else
                    t_loyaltyID.Text = theCustomerDTO.t_loyaltyIDProperty
                End If

                ' Val reads the leading number and ignores the rest: "15" gives 15, "15abc" gives
                ' 15, and "" gives 0.
                theCustomerDTO.t_loyaltyDiscountProperty = Val(t_loyaltyDiscount.Text)
                theCustomerDTO.t_accountProperty = 1
            Catch ex As Exception

            End Try
            Dim hasBeenAdded As Integer = 0
            ' addCustomer is treated as successful only when it returns exactly 1; any other value
            ' takes the error branch.
            hasBeenAdded = dao.addCustomer(theCustomerDTO, "")


            ' Success path: an optional loyalty sync for businesses whose name contains a specific
            ' string, then selection of the new customer, a cache refresh and hiding the panel.
            If hasBeenAdded = 1 Then
                'we might have updated loyalty card in the system
                If Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("PELDENOR'S") Then
                    'we need to update loyalty card
                    Dim customerList As New List(Of DTO.Customer.customerDTO)
                    ' The customer read is the most recently stored one, the record just added.
                    customerList = dao.getCustomer(dao.getLastCustomer().t_customerIDProperty, "customer ID", 0, 0)
                    ' The sync runs only if the reread record exists and has a non-blank email.
                    If customerList.Count > 0 Then
                        'let's update the loyalty information at the online ordering service
                        If Not customerList(0).t_emailProperty.Trim = "" Then
                            ' The remaining total is always sent as zero, which CStr renders as
                            ' "0".
                            Dim totalToRemaining = 0.0
                            ' Each value is passed through Uri.EscapeDataString, so spaces or
                            ' ampersands in names and addresses do not break the query. The names
                            ' come from the text boxes; the email comes from the reread record.
                            Dim theLink As String = "http://loyalty.example/feed/confirm.php?passp=PASSP_PLACEHOLDER&passi=PASSI_PLACEHOLDER&passz=PASSZ_PLACEHOLDER&email=" & Uri.EscapeDataString(customerList(0).t_emailProperty.Trim) & "&total_remaining=" & Uri.EscapeDataString(CStr(totalToRemaining)) & "&fname=" & Uri.EscapeDataString(t_nameNewCustomer.Text) & "&lname=" & Uri.EscapeDataString(t_surname.Text) & "&suite=&building=&level=&street_no=" & Uri.EscapeDataString(t_add1_1.Text) & "&street_nameNewCustomer=&suburb=" & Uri.EscapeDataString(t_city_1.Text) & "&postcode=&state="
                            Dim Client = New WebClient()
                            ' DownloadString blocks until the request finishes. If it throws, only
                            ' the notice is skipped; the new customer is still selected below.
                            Try
                                Client.DownloadString(theLink)
                                frmInformation.lblInformation.Text = "Order Up! has also been updated!"
                                ' The main form is hidden only while the confirmation dialog is
                                ' open, and only when the request did not throw.
                                Me.Hide()
                                frmInformation.ShowDialog()
                                Me.Show()
                            Catch ex As Exception

                            End Try
                        End If
                    End If
                End If

                Dim theCustomerDTO_new As New DTO.Customer.customerDTO
                ' The last customer is read again rather than reused from the sync branch, which
                ' runs only for one business.
                theCustomerDTO_new = dao.getLastCustomer()
                ' An ID of 0 or less means no record came back, so nothing is selected, although
                ' the panel is still hidden.
                If theCustomerDTO_new.t_customerIDProperty > 0 Then
                    ' Loads the new customer into the main form by ID, with an empty first
                    ' argument.
                    populateCustomer("", theCustomerDTO_new.t_customerIDProperty)
                    'We need to update the cached customer
                    Dim theCache As New DAO.Cache.cacheDAOImpl
                    ' The cache is rebuilt so later customer lookups include the record just
                    ' added.
                    theCache.doCustomers()
                    ' The panel's delivery checkbox carries over to the main form's delivery
                    ' option.
                    If t_isDeliveryNow.Checked Then
                        rd3_delivery.Checked = True
                    End If
                End If

                doHideAddCustomer()
            Else
                ' The panel is disabled during the modal error and then hidden anyway, so the user
                ' is returned to the main panel without the customer.
                xPanel_AddCustomer.Enabled = False
                frmError.btnCancel.Visible = False
                frmError.lblError.Text = "An error has occured. Customer has not been added."
                frmError.ShowDialog()
                xPanel_AddCustomer.Enabled = True
                doHideAddCustomer()
            End If
        Catch ex As Exception
            ' Unexpected exceptions are logged through insertError with a fixed prefix; no dialog
            ' is shown and the panel stays open as it was.
            Dim info = "G3XSSA " & ex.Message
            daoST.insertError(info)
        End Try


    End Sub

    ''' <summary>
    ''' Cancel hides the panel without clearing it; the fields are cleared on the next
    ''' doLoadAddCustomer.
    ''' </summary>
    Private Sub btnCancelAddCustomer_Click(sender As Object, e As EventArgs) Handles btnCancelAddCustomer.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            doHideAddCustomer()
        End If
    End Sub

    ''' <summary>
    ''' Set by each GotFocus handler below to the text box that last received focus on the
    ''' add-customer panel.
    ''' </summary>
    Dim txtAddCustomer As TextBox

    ''' <summary>
    ''' Focus handling pattern: GotFocus colours the box with the highlight colour, selects all its
    ''' text so typing replaces it, and records the box in txtAddCustomer. The matching LostFocus
    ''' handler restores the grey background.
    ''' </summary>
    Private Sub t_postcode_GotFocus(sender As Object, e As EventArgs)

        t_postcode.BackColor = Color.FromArgb(0, 173, 238)
        t_postcode.SelectAll()

        txtAddCustomer = t_postcode
    End Sub

    Private Sub t_postcode_LostFocus(sender As Object, e As EventArgs)
        t_postcode.BackColor = Color.FromArgb(135, 135, 135)

    End Sub

    Private Sub t_no_GotFocus(sender As Object, e As EventArgs)

        t_no.BackColor = Color.FromArgb(0, 173, 238)
        t_no.SelectAll()

        txtAddCustomer = t_no
    End Sub

    Private Sub t_no_LostFocus(sender As Object, e As EventArgs)
        t_no.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub t_salut_GotFocus(sender As Object, e As EventArgs) Handles t_salut.GotFocus

        t_salut.BackColor = Color.FromArgb(0, 173, 238)
        t_salut.SelectAll()

        txtAddCustomer = t_salut
    End Sub

    Private Sub t_salut_LostFocus(sender As Object, e As EventArgs) Handles t_salut.LostFocus
        t_salut.BackColor = Color.FromArgb(135, 135, 135)

    End Sub

    Private Sub t_nameNewCustomer_GotFocus(sender As Object, e As EventArgs) Handles t_nameNewCustomer.GotFocus

        t_nameNewCustomer.BackColor = Color.FromArgb(0, 173, 238)
        t_nameNewCustomer.SelectAll()

        txtAddCustomer = t_nameNewCustomer
    End Sub

    Private Sub t_nameNewCustomerLostFocus(sender As Object, e As EventArgs) Handles t_nameNewCustomer.LostFocus
        t_nameNewCustomer.BackColor = Color.FromArgb(135, 135, 135)

    End Sub

    Private Sub t_surname_GotFocus(sender As Object, e As EventArgs) Handles t_surname.GotFocus

        t_surname.BackColor = Color.FromArgb(0, 173, 238)
        t_surname.SelectAll()

        txtAddCustomer = t_surname
    End Sub

    Private Sub t_surname_LostFocus(sender As Object, e As EventArgs) Handles t_surname.LostFocus
        t_surname.BackColor = Color.FromArgb(135, 135, 135)

    End Sub
    Private Sub t_phone_GotFocus(sender As Object, e As EventArgs) Handles t_phone.GotFocus

        t_phone.BackColor = Color.FromArgb(0, 173, 238)
        t_phone.SelectAll()

        txtAddCustomer = t_phone
    End Sub

    Private Sub t_phone_LostFocus(sender As Object, e As EventArgs) Handles t_phone.LostFocus
        t_phone.BackColor = Color.FromArgb(135, 135, 135)

    End Sub
    Private Sub t_mobile_GotFocus(sender As Object, e As EventArgs) Handles t_mobile.GotFocus

        t_mobile.BackColor = Color.FromArgb(0, 173, 238)
        t_mobile.SelectAll()

        txtAddCustomer = t_mobile
    End Sub

    Private Sub t_mobile_LostFocus(sender As Object, e As EventArgs) Handles t_mobile.LostFocus
        t_mobile.BackColor = Color.FromArgb(135, 135, 135)

    End Sub
    Private Sub t_email_GotFocus(sender As Object, e As EventArgs) Handles t_email.GotFocus

        t_email.BackColor = Color.FromArgb(0, 173, 238)
        t_email.SelectAll()

        txtAddCustomer = t_email
    End Sub

    Private Sub t_email_LostFocus(sender As Object, e As EventArgs) Handles t_email.LostFocus
        t_email.BackColor = Color.FromArgb(135, 135, 135)

    End Sub

    Private Sub t_add1_1_GotFocus(sender As Object, e As EventArgs) Handles t_add1_1.GotFocus

        t_add1_1.BackColor = Color.FromArgb(0, 173, 238)
        t_add1_1.SelectAll()

        txtAddCustomer = t_add1_1
    End Sub

    Private Sub t_add1_1_LostFocus(sender As Object, e As EventArgs) Handles t_add1_1.LostFocus
        t_add1_1.BackColor = Color.FromArgb(135, 135, 135)

    End Sub
    Private Sub t_city_1_GotFocus(sender As Object, e As EventArgs) Handles t_city_1.GotFocus

        t_city_1.BackColor = Color.FromArgb(0, 173, 238)
        t_city_1.SelectAll()

        txtAddCustomer = t_city_1
    End Sub

    Private Sub t_city_1_LostFocus(sender As Object, e As EventArgs) Handles t_city_1.LostFocus
        t_city_1.BackColor = Color.FromArgb(135, 135, 135)

    End Sub
    Private Sub t_loyaltyID_GotFocus(sender As Object, e As EventArgs) Handles t_loyaltyID.GotFocus

        t_loyaltyID.BackColor = Color.FromArgb(0, 173, 238)
        t_loyaltyID.SelectAll()

        txtAddCustomer = t_loyaltyID
    End Sub

    Private Sub t_loyaltyID_LostFocus(sender As Object, e As EventArgs) Handles t_loyaltyID.LostFocus
        t_loyaltyID.BackColor = Color.FromArgb(135, 135, 135)

    End Sub
    Private Sub t_loyaltyDiscount_GotFocus(sender As Object, e As EventArgs) Handles t_loyaltyDiscount.GotFocus

        t_loyaltyDiscount.BackColor = Color.FromArgb(0, 173, 238)
        t_loyaltyDiscount.SelectAll()

        txtAddCustomer = t_loyaltyDiscount
    End Sub

    Private Sub t_loyaltyDiscount_LostFocus(sender As Object, e As EventArgs) Handles t_loyaltyDiscount.LostFocus
        t_loyaltyDiscount.BackColor = Color.FromArgb(135, 135, 135)

    End Sub
    Private Sub t_company_GotFocus(sender As Object, e As EventArgs) Handles t_company.GotFocus

        t_company.BackColor = Color.FromArgb(0, 173, 238)
        t_company.SelectAll()

        txtAddCustomer = t_company
    End Sub

    Private Sub t_company_LostFocus(sender As Object, e As EventArgs) Handles t_company.LostFocus
        t_company.BackColor = Color.FromArgb(135, 135, 135)

    End Sub

    ''' <summary>
    ''' The street combo gets the same highlight and select-all, but it is not recorded in
    ''' txtAddCustomer, which only holds a TextBox.
    ''' </summary>
    Private Sub cboStreet_GotFocus(sender As Object, e As EventArgs)

        cboStreet.BackColor = Color.FromArgb(0, 173, 238)
        cboStreet.SelectAll()

    End Sub


    ''' <summary>
    ''' The discount box accepts keystrokes through the integer check, matching Val's whole-number
    ''' reading in addNewCustomer.
    ''' </summary>
    Private Sub t_loyaltyDiscount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles t_loyaltyDiscount.KeyPress
        mainFunctions.checkIfNumberIsInteger(sender, e)

    End Sub

    ''' <summary>
    ''' The loyalty ID box uses the double check, while addNewCustomer converts it with CInt,
    ''' falling back to 0 if conversion fails.
    ''' </summary>
    Private Sub t_loyaltyID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles t_loyaltyID.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)

    End Sub

    ''' <summary>
    ''' On leaving the street combo, its selection is snapped to the item that exactly matches the
    ''' typed text; any exception is ignored.
    ''' </summary>
    Private Sub cboStreet_Leave(sender As Object, e As EventArgs)
        Try
            AutoCompleteCombo_Leave(cboStreet)

            Dim ee As DataRowView = cboStreet.SelectedItem()
            If ee Is Nothing Then
                Exit Sub
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each key release in the street combo runs the type-ahead completion below.
    ''' </summary>
    Private Sub cboStreet_KeyUp(sender As Object, e As KeyEventArgs)
        Try
            AutoCompleteCombo_KeyUp(cboStreet, e)
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Type-ahead: finds the first item starting with the typed text and fills in the rest as
    ''' selected text, so the next keystroke overwrites the suggestion.
    ''' </summary>
    Public Sub AutoCompleteCombo_KeyUp(ByVal cbo As ComboBox, ByVal e As KeyEventArgs)

        Dim startText As String = ""
        Dim completeText As String = ""
        Dim item As String = "", idx As Integer
        Dim remainderOfString As String
        Dim found As Object

        Try
            'Test if a key is pressed that should be ignored.
            ' Some controls do not need to perform custom auto-complete
            ' functionality, e.g., for ComboBox controls with the DropDownStyle
            ' property set to DropDownList, the AutoCompleteMode and AutoCompleteSource
            ' properties suffice. For certain keys, it only makes sense to
            ' view the list and select an item.
            Select Case e.KeyCode
                ' Deletion and arrow keys are skipped; otherwise Backspace would immediately
                ' re-complete the text it just removed.
                Case Keys.Back, Keys.Delete, Keys.Down, Keys.Left, Keys.Right, Keys.Up
                    Exit Sub
            End Select

            ' Get the text that is already present in the control.
            startText = cbo.Text
            ' Perform case-insensitive search to find an item within the
            'ComboBox that starts with the text already entered. Begin search
            ' with the item that has index 0.
            idx = cbo.FindString(startText)

            ' If an item is found that starts with the text entered, add
            ' the remainder of the item to the text already entered.
            If idx >= 0 Then
                ' FindString is case-insensitive, but only the untyped remainder is taken from the
                ' item, so the user's casing is kept: "ma" against "Main" gives "main".
                found = cbo.Items(idx)
                item = cbo.GetItemText(found)

                remainderOfString = item.Substring(startText.Length)
                cbo.Text = startText & remainderOfString
                ' The completed part is left selected starting after the typed characters; with
                ' "Ma" and "Main", "in" is selected.
                cbo.SelectionStart = startText.Length
                cbo.SelectionLength = remainderOfString.Length
            End If
        Catch ex As Exception

        End Try


    End Sub 'AutoCompleteCombo_KeyUp
    'AutoCompleteCombo_Leave
    Public Sub AutoCompleteCombo_Leave(ByVal cbo As ComboBox)
        ' This line of code ensures the Text property is on an existing
        '  item and not a value not in the list. If the current text
        '  does not match an item in the list exactly, case-insensitive,
        '  then the SelectedIndex is set to -1. < 0 = does not exist.
        Try
            ' FindStringExact returns -1 when no item matches, and setting SelectedIndex to -1
            ' clears the selection.
            Dim idx As Integer = cbo.FindStringExact(cbo.Text)
            cbo.SelectedIndex = idx
        Catch ex As Exception

        End Try


    End Sub
End Class
