Imports JALRATIX.Common
Imports JALRATIX.DAO.Customer
Imports JALRATIX.DAO.Invoicing
Imports System.IO

Partial Public Class frmMaintainCustomers
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This function populates the form with the given customer. If the iTakeOut system is present, the option to actually takeout is shown as well.
    ''' This function is always called when the customer is populated.
    ''' </summary>
    ''' <remarks></remarks>
    Function populateFields(ByVal onecustomer As DTO.Customer.customerDTO) As Integer
        ' customerID still holds the previous customer here. It is replaced from onecustomer only
        ' further down, so the iTakeOut, points and duplicate checks above that point use the old
        ' ID. The iTakeOut button is shown when the marker file exists or iTakeOut > 0, but only
        ' for a nonzero ID.
        If File.Exists("C:\JalraTix\iTakeOut\itakeout.txt") = True Or iTakeOut > 0 Then
            If customerID <> 0 Then btniTakeOut.Visible = True
        End If

        GroupBox1.Enabled = True
        GroupBox2.Enabled = True
        GroupBox3.Enabled = True

        'Populate the points from the loyaltyPoints
        If customerID = 1000 Or customerID = 1001 Then
            lnkDuplicate.Visible = False
            lblPoints.Text = 0
            btnPoints.Enabled = False
            lnkPointReport.Enabled = False
        Else
            lnkDuplicate.Visible = True
            ' The label shows getPoints × 10, so a stored 7 displays as 70. The points buttons are
            ' enabled only when this is above 0. Nothing in this branch disables them again, so
            ' otherwise they keep their previous state.
            lblPoints.Text = customerDAO.getPoints(customerID) * 10
            If lblPoints.Text > 0 Then
                btnPoints.Enabled = True
                lnkPointReport.Enabled = True
            End If

        End If

        ' Each field is copied trimmed. Because ToString is called on every property, each one
        ' must be non-Nothing or the call throws.
        t_company.Text = onecustomer.t_companyProperty.ToString.Trim
        lblCustomer.Text = onecustomer.t_salutProperty & " " & onecustomer.t_nameProperty & " " & onecustomer.t_surnameProperty
        customerID = onecustomer.t_customerIDProperty
        t_customerID.Text = onecustomer.t_customerIDProperty.ToString.Trim
        t_salut.Text = onecustomer.t_salutProperty.ToString.Trim
        t_name.Text = onecustomer.t_nameProperty.ToString.Trim
        t_surname.Text = onecustomer.t_surnameProperty.ToString.Trim
        t_phone.Text = onecustomer.t_phoneProperty.ToString.Trim
        t_mobile.Text = onecustomer.t_mobileProperty.ToString.Trim
        t_email.Text = onecustomer.t_emailProperty.ToString.Trim
        t_add1_1.Text = onecustomer.t_add1_1Property.ToString.Trim
        t_add2_1.Text = onecustomer.t_add2_1Property.ToString.Trim
        t_add3_1.Text = onecustomer.t_add3_1Property.ToString.Trim
        t_city_1.Text = onecustomer.t_city_1Property.ToString.Trim
        t_postcode_1.Text = onecustomer.t_postcode_1Property.ToString.Trim
        t_region_1.Text = onecustomer.t_region_1Property.ToString.Trim
        t_country_1.Text = onecustomer.t_country_1Property.ToString.Trim
        t_loyaltyDiscount.Text = onecustomer.t_loyaltyDiscountProperty
        ' The combo indexes are offset from the stored values: day and month by 1, year by 1940.
        ' For example, year 1985 selects index 45. savecustomer applies the reverse offsets.
        t_day.SelectedIndex = onecustomer.t_dayProperty - 1
        t_month.SelectedIndex = onecustomer.t_monthProperty - 1
        t_year.SelectedIndex = onecustomer.t_yearProperty - 1940
        ' A loyalty ID of 0 is shown as an empty box. On save, an empty box is turned back into 0.
        If onecustomer.t_loyaltyIDProperty = 0 Then
            t_loyaltyID.Text = ""
        Else
            t_loyaltyID.Text = onecustomer.t_loyaltyIDProperty
        End If
        If onecustomer.t_accountProperty = 1 Then
            t_account.Checked = True
        Else
            t_account.Checked = False
        End If
        btnDelete.Visible = True

        'get the favorites by customer ID. etc.
        Try
            ' The favourite buttons are relabelled only when a favourites row with a positive
            ' customerID comes back. Otherwise they keep their current text, such as the defaults
            ' from freshLoad. Errors here are ignored.
            Dim favoritesDTO As New DTO.Customer.favoritesDTO
            favoritesDTO = customerDAO.returnAllFavorites(onecustomer.t_customerIDProperty)

            If favoritesDTO.customerID > 0 Then
                btn_fav_1.Text = favoritesDTO.productDescription1
                btn_fav_2.Text = favoritesDTO.productDescription2
                btn_fav_3.Text = favoritesDTO.productDescription3
                btn_fav_4.Text = favoritesDTO.productDescription4
                btn_fav_5.Text = favoritesDTO.productDescription5
                btn_fav_6.Text = favoritesDTO.productDescription6
                btn_fav_7.Text = favoritesDTO.productDescription7
                btn_fav_8.Text = favoritesDTO.productDescription8
                btn_fav_9.Text = favoritesDTO.productDescription9
            End If
        Catch ex As Exception

        End Try

        ' The company export link is offered only when there is a company name and the ID is above
        ' 1001.
        If t_company.Text.Trim <> "" And customerID > 1001 Then
            lnkExportCompany.Visible = True
            lnkExportCompany.Text = "Export Owings for Company: " & t_company.Text & "."
        Else
            lnkExportCompany.Visible = False
        End If

        ' The loyalty link is hidden first, so it stays hidden for IDs 1000 and 1001 and whenever
        ' the credit is 0.
        lnkLastOrderLoyalty.Text = ""
        lnkLastOrderLoyalty.Visible = False

        If customerID = 1000 Or customerID = 1001 Then
            btnDelete.Enabled = False
            btnSave.Enabled = False
        Else
            ' Negative credit is formatted as "-" followed by the positive currency value. For
            ' example, -12.5 shows as "-$12.50", with the symbol taken from the culture.
            ' lnkRecharge repeats the same steps.
            Dim creditRemaining As Double = customerDAO.getTotalCreditRemaining(customerID)
            If creditRemaining < 0 Then
                lblRemaining.Text = "-" + String.Format("{0:C}", creditRemaining * -1)
            Else
                lblRemaining.Text = String.Format("{0:C}", creditRemaining)
            End If
            If creditRemaining <> 0 Then
                lnkLastOrderLoyalty.Text = customerDAO.getLastOrderIDLoyalty(customerID)
                lnkLastOrderLoyalty.Visible = True
            End If
            btnDelete.Enabled = True
            btnSave.Enabled = True
        End If

    End Function

    ''' <summary>
    ''' This function clears all the fields on the form.
    ''' </summary>
    ''' <remarks></remarks>
    Sub freshLoad()
        ' Clears the screen for a new entry, showing "NEW" as the ID. customerID itself is not
        ' changed here. savecustomer chooses between add and update from customerID alone, so it
        ' must already be 0 for a new record.
        lblStatus.Visible = False
        t_customerID.Text = "NEW"
        t_salut.Text = ""
        t_company.Text = ""
        t_name.Text = ""
        t_surname.Text = ""
        t_phone.Text = ""
        t_mobile.Text = ""
        t_email.Text = ""
        t_add1_1.Text = ""
        t_add2_1.Text = ""
        t_add3_1.Text = ""
        t_city_1.Text = ""
        t_postcode_1.Text = ""
        t_region_1.Text = ""
        t_country_1.Text = ""
        t_loyaltyID.Text = ""
        t_loyaltyDiscount.Text = 0
        t_day.SelectedIndex = 0
        t_month.SelectedIndex = 0
        t_year.SelectedIndex = 0
        t_account.Checked = False
        btnDelete.Visible = False

        btn_fav_1.Text = "Favorite #1"
        btn_fav_2.Text = "Favorite #2"
        btn_fav_3.Text = "Favorite #3"
        btn_fav_4.Text = "Favorite #4"
        btn_fav_5.Text = "Favorite #5"
        btn_fav_6.Text = "Favorite #6"
        btn_fav_7.Text = "Favorite #7"
        btn_fav_8.Text = "Favorite #8"
        btn_fav_9.Text = "Favorite #9"
    End Sub

    ''' <summary>
    ''' This function is 1 of 2 places where we handcraft the data transfer object, for us client-side, to add and update databases.
    ''' </summary>
    ''' <remarks></remarks>
    Sub savecustomer()
        ' IDs 1000 and 1001 are never saved. A blank name stops the save with a message. Otherwise
        ' the DTO is filled from the screen, the loyalty card is checked, and addCustomer or
        ' updateCustomer runs depending on customerID. The outer catch logs errors with the prefix
        ' "G3 ".
        If customerID = 1000 Or customerID = 1001 Then Exit Sub
        Dim simplyTouchDAO As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        Try
            lblStatus.Visible = False
            If Trim(t_name.Text) = "" Then
                frmError.btnCancel.Visible = False
                frmError.lblError.Text = "Please enter at least a Customer Name!"
                frmError.ShowDialog()
                lblStatus.Visible = True
                Exit Sub
            End If

            Dim theUpdatedCustomerDTO As New DTO.Customer.customerDTO
            ' Any exception while filling the DTO is swallowed, and the save goes ahead with
            ' whatever fields were set up to that point.
            Try
                theUpdatedCustomerDTO.t_companyProperty = t_company.Text.ToString.Trim
                theUpdatedCustomerDTO.t_salutProperty = t_salut.Text.ToString.Trim
                theUpdatedCustomerDTO.t_nameProperty = t_name.Text.ToString.Trim
                theUpdatedCustomerDTO.t_surnameProperty = t_surname.Text.ToString.Trim
                theUpdatedCustomerDTO.t_phoneProperty = t_phone.Text.ToString.Trim
                theUpdatedCustomerDTO.t_mobileProperty = t_mobile.Text.ToString.Trim
                theUpdatedCustomerDTO.t_emailProperty = t_email.Text.ToString.Trim
                theUpdatedCustomerDTO.t_add1_1Property = t_add1_1.Text.ToString.Trim
                theUpdatedCustomerDTO.t_add2_1Property = t_add2_1.Text.ToString.Trim
                theUpdatedCustomerDTO.t_add3_1Property = t_add3_1.Text.ToString.Trim
                theUpdatedCustomerDTO.t_city_1Property = t_city_1.Text.ToString.Trim
                theUpdatedCustomerDTO.t_postcode_1Property = t_postcode_1.Text.ToString.Trim
                theUpdatedCustomerDTO.t_region_1Property = t_region_1.Text.ToString.Trim
                theUpdatedCustomerDTO.t_country_1Property = t_country_1.Text.ToString.Trim
                theUpdatedCustomerDTO.t_showProperty = 1
                theUpdatedCustomerDTO.t_dayProperty = t_day.SelectedIndex + 1
                theUpdatedCustomerDTO.t_monthProperty = t_month.SelectedIndex + 1
                ' Reverses the offsets used in populateFields. For example, year index 45 saves as
                ' 1985.
                theUpdatedCustomerDTO.t_yearProperty = t_year.SelectedIndex + 1940
                Try
                    If t_loyaltyID.Text = "" Then
                        theUpdatedCustomerDTO.t_loyaltyIDProperty = 0
                    Else
                        ' The text is converted to the property's numeric type. Text that won't
                        ' convert, for example a number too long for the type, lands in the catch,
                        ' which warns and stores 0.
                        theUpdatedCustomerDTO.t_loyaltyIDProperty = t_loyaltyID.Text
                    End If
                Catch ex As Exception
                    frmError.lblError.Text = "The barcode you are using is too long. Try a different barcode?"
                    frmError.ShowDialog()
                    theUpdatedCustomerDTO.t_loyaltyIDProperty = 0
                End Try

                If theUpdatedCustomerDTO.t_loyaltyIDProperty <> 0 Then
                    'check if TOP 1 customerID in barcode table for the current loyaltyID, is higher than 0. If so - Exit. Error: Card already used.
                    If customerID = 0 Then
                        ' The uniqueness check excludes ID 0 for a new customer and the current ID
                        ' for an existing one, so a customer's own card doesn't count against it.
                        ' A result above 0 means another customer holds the card, and the ID is
                        ' cleared to 0.
                        If customerDAO.isLoyaltyCardUnique(theUpdatedCustomerDTO.t_loyaltyIDProperty, 0) > 0 Then
                            frmError.lblError.Text = "This Loyalty Card is already used for another customer!"
                            frmError.ShowDialog()
                            theUpdatedCustomerDTO.t_loyaltyIDProperty = 0
                        End If
                    Else
                        If customerDAO.isLoyaltyCardUnique(theUpdatedCustomerDTO.t_loyaltyIDProperty, customerID) > 0 Then
                            frmError.lblError.Text = "This Loyalty Card is already used for another customer!"
                            frmError.ShowDialog()
                            theUpdatedCustomerDTO.t_loyaltyIDProperty = 0
                        End If
                    End If
                    'if the value is 0, then card is not taken and we're good to go.
                End If

                ' Writes the final loyalty ID back to the box, so a card rejected above shows as
                ' empty.
                If theUpdatedCustomerDTO.t_loyaltyIDProperty = 0 Then
                    t_loyaltyID.Text = ""
                Else
                    t_loyaltyID.Text = theUpdatedCustomerDTO.t_loyaltyIDProperty
                End If
                ' Val reads only the leading number. For example, "12abc" gives 12 and "" gives 0.
                theUpdatedCustomerDTO.t_loyaltyDiscountProperty = Val(t_loyaltyDiscount.Text)
                If t_account.Checked = True Then
                    theUpdatedCustomerDTO.t_accountProperty = 1
                Else
                    theUpdatedCustomerDTO.t_accountProperty = 0
                End If
            Catch ex As Exception

            End Try

            Dim done As Integer = 0
            If customerID = 0 Then
                done = customerDAO.addCustomer(theUpdatedCustomerDTO, "")
            Else
                theUpdatedCustomerDTO.t_customerIDProperty = customerID
                done = customerDAO.updateCustomer(theUpdatedCustomerDTO)
            End If
            ' Only a result of exactly 1 counts as success. Any other value takes the error branch
            ' further down.
            If done = 1 Then
                If customerID = 0 Then
                    lblStatus.Text = "Added!"
                Else
                    ' When the edited customer is the one selected in frmMain, its name button and
                    ' account button are refreshed there too.
                    If customerID = frmMain.customerID Then
                        frmMain.customerName = lblCustomer.Text
                        frmMain.btnMyCustomer.Text = lblCustomer.Text
                        If t_account.Checked = True Then
                            frmMain.btnAccount.Visible = True
                        Else
                            frmMain.btnAccount.Visible = False
                        End If

                    End If
                    lblStatus.Text = "Updated!"
                End If
                lblStatus.Visible = True

                ' After an add, customerID is still 0 here. populateFields with getLastCustomer
                ' loads the newest row and sets customerID, so the sync below looks up that new
                ' ID.
                If customerID = 0 Then
                    Dim onecustomerDTO As New DTO.Customer.customerDTO
                    onecustomerDTO = customerDAO.getLastCustomer()
                    populateFields(onecustomerDTO)
                End If

                'Sync online orders customer data to Orderup
                'Begin
                If Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("PELDENOR'S") Then

                    Dim foundCustomers As New List(Of DTO.Customer.customerDTO)
                    foundCustomers = customerDAO.getCustomer(customerID, "customer ID", 0, 0)

                    If foundCustomers.Count > 0 Then
                        If foundCustomers(0).t_emailProperty.Trim <> "" Then 'Only syncs with orderup if there's customer email

                            Dim CurrentCredit As Double
                            Try
                                ' Converts the display text of lblRemaining back to a number. If
                                ' the formatted text can't be converted, 0 is sent.
                                CurrentCredit = lblRemaining.Text
                            Catch ex As Exception
                                CurrentCredit = 0
                            End Try


                            Dim request As String = "http://orderfeed.example/feed/confirm.php?passp=YOUR_PASSP&passi=YOUR_PASSI&passz=YOUR_PASSZ" & _
                            "&email=" & Uri.EscapeDataString(foundCustomers(0).t_emailProperty.Trim) & "&total_remaining=" & Uri.EscapeDataString(CurrentCredit.ToString()) & "&fname=" & Uri.EscapeDataString(t_name.Text) & _
                            "&lname=" & Uri.EscapeDataString(t_surname.Text) & "&suite=&building=&level=" & _
                            "&street_no=" & Uri.EscapeDataString(t_add1_1.Text) & "&street_name=" & Uri.EscapeDataString(t_add2_1.Text & " " & t_add3_1.Text) & "&suburb=" & _
                            Uri.EscapeDataString(t_city_1.Text) & "&postcode=" & Uri.EscapeDataString(t_postcode_1.Text) & "&state=" & Uri.EscapeDataString(t_region_1.Text) & ""

                            Dim requestx As New System.Net.WebClient
                            ' A synchronous GET whose response is ignored. If it fails, control
                            ' jumps to the outer catch, but the local save has already been made.
                            requestx.DownloadString(request)

                            frmInformation.lblInformation.Text = "Order Up! has also been updated!"
                            frmInformation.ShowDialog()

                        End If 'Only syncs with orderup if there's customer email
                    End If


                End If
                'End

            Else
                ' A failed add or update shows the error dialog without Cancel and sets the status
                ' to "ERROR!!".
                frmError.btnCancel.Visible = False
                frmError.lblError.Text = "An error has occurred while trying to save your customer"
                frmError.ShowDialog()
                lblStatus.Text = "ERROR!!"
                lblStatus.Visible = True
            End If


        Catch ex As Exception
            simplyTouchDAO.insertError("G3 " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This function allows you to 'move forward or backward' through the database. Direction is 1 when going forwards and 2 when going backwards.
    ''' </summary>
    ''' <remarks></remarks>
    Sub nextPrevious(ByVal direction As Integer)

        ' This local DAO hides the form's customerDAO field here. getCustomer is given the current
        ' ID and direction and returns the neighbouring record. When nothing comes back, the call
        ' is repeated with direction 4.
        Dim customerDAO As New DAO.Customer.CustomerDAOImpl
        Dim onecustomer As New List(Of DTO.Customer.customerDTO)
        Dim onecustomerDetailsDTO As New DTO.Customer.customerDTO

        onecustomer = customerDAO.getCustomer(customerID, "", customerID, direction)
        If onecustomer.Count > 0 Then
            customerID = onecustomer(0).t_customerIDProperty
            onecustomerDetailsDTO = onecustomer(0)

            populateFields(onecustomerDetailsDTO)
            t_salut.SelectAll()

            lblStatus.Visible = False
        Else

            nextPrevious(4)

        End If
    End Sub

    ''' <summary>
    ''' Ends scanner mode and copies any scanned text into the loyalty ID box. The guarded handlers
    ''' call this in place of their own action, so a click during a scan just finishes the scan.
    ''' </summary>
    Sub enterKeyPressed()
        barcodeFlag = 0
        If barcodeData <> "" Then
            t_loyaltyID.Text = barcodeData
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        'Delete the current customerID
        If isAdmin = 0 Or isAdmin = 2 Or isAdmin = 3 Then
            frmInformation.lblInformation.Text = "Only Administrators can delete customers!"
            frmInformation.ShowDialog()
            Exit Sub
        End If

        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        If customerID > 0 Then
            frmError.btnCancel.Visible = True
            frmError.lblError.Text = "You are about to delete customer ID '" & customerID & "'. Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = 1 Then
                customerDAO.deleteCustomer(customerID)
                ' The old ID is kept because nextPrevious(3) replaces customerID. It is then used
                ' to check whether frmMain had the deleted customer selected, and if so frmMain is
                ' reset to the 1000 "Cash Sale" customer.
                Dim oldCustomerID As Integer = customerID

                'go to the next customer
                nextPrevious(3)

                If frmMain.customerID = oldCustomerID Then
                    frmMain.customerID = 1000
                    frmMain.customerName = "Cash Sale"
                    frmMain.btnMyCustomer.Text = "Select Customer"
                    frmMain.btnAccount.Visible = False
                    frmMain.deliveryAdd1 = ""
                    frmMain.deliveryAdd2 = ""
                    frmMain.deliveryAdd3 = ""
                End If

            End If
        Else
            ' With no positive ID there is nothing to delete, so the form closes.
            MsgBox("No ID was sent, form will close now!")
            Me.Close()
        End If

    End Sub

    Private Sub btnTransactions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransactions.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        If customerID > 0 Then
            'print invoices - related to loyalty card. + payments ever received

            Dim transactions As New List(Of DTO.Printing.printLoyaltyTransReportDTO)
            ' The t_since text picks mode 0 for "Since Beginning" and 1 otherwise.
            ' printOnReceipt_Category tests the same text to choose the starting credit.
            If t_since.Text = "Since Beginning" Then
                transactions = customerDAO.getAllTransactions(t_customerID.Text, 0)
            Else
                transactions = customerDAO.getAllTransactions(t_customerID.Text, 1)
            End If

            ' An empty result shows a message instead of printing, which keeps
            ' printOnReceipt_Category from reading theDTO(0) on an empty list.
            If transactions.Count > 0 Then
                printOnReceipt_Category(transactions)
            Else
                frmError.lblError.Text = "No transaction within timeframe for: " & lblCustomer.Text
                frmError.ShowDialog()
            End If

        End If

    End Sub

    Private Sub lnkRecharge_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRecharge.LinkClicked
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        ' Any restType other than 0 blocks recharging.
        If restType <> 0 Then
            frmError.lblError.Text = "This is an Order Only POS. This action requires a Cash Drawer!"
            frmError.ShowDialog()
        Else
            If customerID > 0 Then
                frmRechargeLoyalty.customerID = customerID
                frmRechargeLoyalty.ShowDialog()

                'reload the remaining credit.
                Dim creditRemaining As Double = customerDAO.getTotalCreditRemaining(customerID)
                If creditRemaining < 0 Then
                    lblRemaining.Text = "-" + String.Format("{0:C}", creditRemaining * -1)

                Else
                    lblRemaining.Text = String.Format("{0:C}", creditRemaining)

                End If

                If creditRemaining <> 0 Then
                    lnkLastOrderLoyalty.Text = customerDAO.getLastOrderIDLoyalty(customerID)
                    lnkLastOrderLoyalty.Visible = True
                End If

            End If
        End If

    End Sub


    ''' <summary>
    ''' Receipt printing credit movements.
    ''' </summary>
    ''' <param name="theDTO"></param>
    ''' <remarks></remarks>
    Sub printOnReceipt_Category(ByVal theDTO As List(Of DTO.Printing.printLoyaltyTransReportDTO))
        ' Expects at least one row, since the header and the remaining credit both come from
        ' theDTO(0). Visual Basic does not expand "\r\n" inside string literals, so these are four
        ' literal characters handed to printController as they are.
        Dim writeToPrinter As New List(Of String)
        writeToPrinter.Add("")
        writeToPrinter.Add("")
        writeToPrinter.Add(invoiceDTO.t_businessNameProperty)

        writeToPrinter.Add(theDTO(0).CreatedByProperty & " for: " & lblCustomer.Text)
        writeToPrinter.Add("Transaction Report")
        writeToPrinter.Add("===============")

        Dim theReceipt As String = ""

        Dim CreditUnitsToBeAdded As Double
        ' The starting credit is 0 for "Since Beginning". Otherwise it comes from
        ' getInitialCredit.
        If t_since.Text = "Since Beginning" Then
            CreditUnitsToBeAdded = 0
        Else
            CreditUnitsToBeAdded = customerDAO.getInitialCredit(t_customerID.Text)
        End If

        theReceipt += "Initial Credit: " & String.Format("{0:C}", CreditUnitsToBeAdded) & "\r\n\r\n"

        For i As Integer = 0 To theDTO.Count - 1
            ' CInt rounds before the test. For example, a charge of 0.4 becomes 0 and falls
            ' through to the order or invoice branches.
            If CInt(theDTO(i).t_chargeProperty) > 0 Then
                theReceipt += "\r\nAccount Charged (" & theDTO(i).t_charge_howProperty & "):\r\n" & theDTO(i).t_chargeProperty & ", " & FormatDateTime(theDTO(i).t_dateProperty, DateFormat.LongDate) & "\r\n\r\n"
            ElseIf theDTO(i).t_charge_howProperty.Contains("Online Order ") Then
                theReceipt += theDTO(i).t_charge_howProperty & ":\r\n" & theDTO(i).t_totalProperty & ", " & FormatDateTime(theDTO(i).t_dateProperty, DateFormat.LongDate) & "\r\n"
            Else
                theReceipt += "Invoice: " & theDTO(i).t_invoiceProperty & ":\r\n" & theDTO(i).t_totalProperty & ", " & FormatDateTime(theDTO(i).t_dateProperty, DateFormat.LongDate) & "\r\n"
            End If
        Next

        ' The remaining credit is taken from the first row's t_current. Negative values get a
        ' manual "-" prefix.
        If theDTO(0).t_currentProperty < 0 Then
            theReceipt += "\r\n\r\nRemaining Credit: " & "-" & String.Format("{0:C}", theDTO(0).t_currentProperty * -1) & "\r\n"
        Else
            theReceipt += "\r\n\r\nRemaining Credit: " & String.Format("{0:C}", CDbl(theDTO(0).t_currentProperty)) & "\r\n"
        End If
        theReceipt += "\r\nReport Run: " & Format(Now(), "dddd, dd MMM yyyy") & " at " & Now.ToString("HH:mm")

        writeToPrinter.Add("")
        writeToPrinter.Add(theReceipt)
        printController.receiptToPrintTill = writeToPrinter
        ' Form number 8 tells printController to print the till receipt lines set just above.
        printController.formNumber = 8
        printController.ShowDialog()

    End Sub

    Private Sub btnOrganizeUsuals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrganizeUsuals.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        ' Usual items are organised only for a saved customer with a positive ID.
        If customerID > 0 Then
            frmOrganizeUsuals.customerID = customerID
            frmOrganizeUsuals.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all nine favourite buttons. The slot is chosen by whichever button has
    ''' focus, which is normally the one just clicked. It needs a saved customer and a non-empty
    ''' frmMain cart.
    ''' </summary>
    Private Sub btn_fav_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_fav_1.Click, btn_fav_2.Click, btn_fav_3.Click, btn_fav_6.Click, btn_fav_5.Click, btn_fav_4.Click, btn_fav_9.Click, btn_fav_8.Click, btn_fav_7.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        If customerID <= 0 Then
            frmInformation.lblInformation.Text = "Please save your customer before allocating a favorite."
            frmInformation.ShowDialog()
            Exit Sub
        End If

        If frmMain.cartDTO.Count = 0 Then
            frmInformation.lblInformation.Text = "Your cart is empty, please add at least 1 item!"
            frmInformation.ShowDialog()
            Exit Sub
        End If


        'Go to the cart, see what's there
        returnItem = ""
        ' These shared return values are reset before frmSelectFromCart opens. If no item is
        ' picked, returnProductNumber stays 0 and nothing is saved.
        returnItemPrice = 0
        returnProductNumber = 0
        frmSelectFromCart.ShowDialog()
        If returnProductNumber > 0 Then
            'Add the favorite and populate the field.
            If customerDAO.checkIfCustomerExistInFavorite(customerID) = 0 Then
                customerDAO.addDefaultCustomerFavorite(customerID) 'adds a row with customerID but does not populate any product info.
            End If
            If btn_fav_1.Focused Then
                customerDAO.setFavorite(customerID, 1, returnProductNumber, returnItem, returnItemPrice)
                btn_fav_1.Text = returnItem
            ElseIf btn_fav_2.Focused Then
                customerDAO.setFavorite(customerID, 2, returnProductNumber, returnItem, returnItemPrice)
                btn_fav_2.Text = returnItem
            ElseIf btn_fav_3.Focused Then
                customerDAO.setFavorite(customerID, 3, returnProductNumber, returnItem, returnItemPrice)
                btn_fav_3.Text = returnItem
            ElseIf btn_fav_4.Focused Then
                customerDAO.setFavorite(customerID, 4, returnProductNumber, returnItem, returnItemPrice)
                btn_fav_4.Text = returnItem
            ElseIf btn_fav_5.Focused Then
                customerDAO.setFavorite(customerID, 5, returnProductNumber, returnItem, returnItemPrice)
                btn_fav_5.Text = returnItem
            ElseIf btn_fav_6.Focused Then
                customerDAO.setFavorite(customerID, 6, returnProductNumber, returnItem, returnItemPrice)
                btn_fav_6.Text = returnItem
            ElseIf btn_fav_7.Focused Then
                customerDAO.setFavorite(customerID, 7, returnProductNumber, returnItem, returnItemPrice)
                btn_fav_7.Text = returnItem
            ElseIf btn_fav_8.Focused Then
                customerDAO.setFavorite(customerID, 8, returnProductNumber, returnItem, returnItemPrice)
                btn_fav_8.Text = returnItem
            ElseIf btn_fav_9.Focused Then
                customerDAO.setFavorite(customerID, 9, returnProductNumber, returnItem, returnItemPrice)
                btn_fav_9.Text = returnItem
            End If
        End If
    End Sub


End Class
