Imports JALRATIX.DAO
Imports JALRATIX.DTO
Imports JALRATIX.Common
Imports JALRATIX.DAO.Staff
Imports JALRATIX.DAO.Customer
Imports JALRATIX.DAO.Cache

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'START: MODE 6 DELIVERY....

    'mode 6
    Private Sub Button105_Click(sender As System.Object, e As System.EventArgs) Handles Button105.Click

        ' While barcodeFlag is 1, every handler here treats a click as Enter and skips its own
        ' action.
        If barcodeFlag = 1 Then
            enterKeyPressed()
            ' Returning here skips the validation, saving and hiding below, so the delivery panel
            ' stays open with its fields as they were.
            Exit Sub
        End If

        If t_address1_delivery.Text.Trim = "" And (t_address2_delivery.Text.Trim <> "" Or t_address3_delivery.Text.Trim <> "") Then
            lblInformation.Text = "First line must be entered in order to continue." & vbNewLine & "Otherwise, please delete line 2 and 3."
            ' lblInformation is set before doLoadInformation is called. The Exit Sub that follows
            ' leaves every address field as typed, so it can be corrected.
            doLoadInformation()
            Exit Sub
        End If

        'add workaround
        If rd1_delivery.Checked = True Then
            t_address2_delivery.Text = ""
            t_address3_delivery.Text = ""
        ElseIf rd2_delivery.Checked = True Then
            t_address2_delivery.Text = ""
            t_address3_delivery.Text = "PICK UP"
        ElseIf rd4_delivery.Checked = True Then
            t_address2_delivery.Text = ""
            t_address3_delivery.Text = "TAKEAWAY"
        End If

        ' Trimmed once here so the emptiness checks below and the saved address carry no padding.
        t_address1_delivery.Text = t_address1_delivery.Text.Trim
        t_address2_delivery.Text = t_address2_delivery.Text.Trim
        t_address3_delivery.Text = t_address3_delivery.Text.Trim
        t_address4_delivery.Text = t_address4_delivery.Text.Trim


        If rd3_delivery.Checked = True Then

            'get new or update address to database here
            If customerID > 1001 Then

                'Insert if address does not exists in that customer
                If t_address2_delivery.Text <> "" And t_address3_delivery.Text <> "" Then
                    Dim customerDAO As CustomerDAOImpl
                    customerDAO = New CustomerDAOImpl
                    customerDAO.updateCustomerAddress(customerID, t_address2_delivery.Text, t_address3_delivery.Text)
                End If


            End If

        End If


        ' Any exception in this block is discarded, and deliveryAdd1 may keep its earlier value.
        Try
            If t_address4_delivery.Text.Trim <> "" Then
                If t_address1_delivery.Text.Trim = "" Then
                    deliveryAdd1 = mainFunctions.removeSpecialCharacters(t_address4_delivery.Text)
                Else

                    deliveryAdd1 = mainFunctions.removeSpecialCharacters(t_address1_delivery.Text) & "- " & mainFunctions.removeSpecialCharacters(t_address4_delivery.Text)

                End If


            Else

                deliveryAdd1 = mainFunctions.removeSpecialCharacters(t_address1_delivery.Text)
                If lblDesc.Text.Contains("TAKEAWAY") Then
                    lblDesc.Text = "T/A: " & deliveryAdd1
                End If
            End If

        Catch ex As Exception

        End Try


        ' These are read after the overrides above, so for rd2 and rd4 deliveryAdd3 holds the
        ' marker text.
        deliveryAdd2 = mainFunctions.removeSpecialCharacters(t_address2_delivery.Text)
        deliveryAdd3 = mainFunctions.removeSpecialCharacters(t_address3_delivery.Text)

        t_address1_delivery.Text = ""
        t_address2_delivery.Text = ""
        t_address3_delivery.Text = ""

        'OK Button
        If rd3_delivery.Checked = True Then

            'set driver
            Dim staffDAO As staffDAOImpl
            staffDAO = New staffDAOImpl

            ' The driver is looked up by the name shown in the combo box, and only for rd3.
            ' Otherwise theDriver keeps its earlier value.
            theDriver = staffDAO.getStaffID(cboStaff_delivery.Text)

        End If

        ' The panel is hidden only after deliveryAdd1 to deliveryAdd3 and, for rd3, theDriver have
        ' been assigned, so they already hold this entry's values when it closes.
        doHideDelivery()


    End Sub

    'mode 6
    Private Sub Button104_Click(sender As System.Object, e As System.EventArgs) Handles Button104.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        ' Unlike the OK handler, this hides the panel without assigning deliveryAdd1 to
        ' deliveryAdd3 or theDriver and without clearing any address line.
        doHideDelivery()

    End Sub

    'mode 6
    Private Sub rd3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rd3_delivery.CheckedChanged

        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        If rd3_delivery.Checked = True Then
            Label1_delivery.Visible = True
            Label2_delivery.Visible = True
            Label3_delivery.Visible = True
            t_address2_delivery.Visible = True
            t_address3_delivery.Visible = True
            t_address4_delivery.Visible = True
            cboStaff_delivery.Visible = True
            lblDriver_delivery.Visible = True
            t_address4_delivery.Select()
        Else
            ' Unchecking rd3 hides only the driver controls. The address fields keep their
            ' visibility until another option's handler sets them.
            cboStaff_delivery.Visible = False
            lblDriver_delivery.Visible = False

        End If

    End Sub

    'mode 6
    Private Sub rd1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rd1_delivery.CheckedChanged

        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        If rd1_delivery.Checked = True Then

            lbl1_delivery.Text = "Customer Name:"
            Label1_delivery.Visible = False
            Label2_delivery.Visible = False
            Label3_delivery.Visible = False
            t_address2_delivery.Visible = False
            t_address3_delivery.Visible = False
            t_address4_delivery.Visible = False
            t_address1_delivery.Select()
        End If
    End Sub

    'mode 6
    Private Sub rd2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rd2_delivery.CheckedChanged


        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        If rd2_delivery.Checked = True Then

            lbl1_delivery.Text = "Customer Name:"
            Label1_delivery.Visible = True
            Label2_delivery.Visible = False
            Label3_delivery.Visible = False
            t_address2_delivery.Visible = False
            t_address3_delivery.Visible = False
            t_address4_delivery.Visible = True
            t_address4_delivery.Select()

        End If

    End Sub

    'mode 6
    Private Sub rd4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rd4_delivery.CheckedChanged

        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        ' Same layout as rd2. The two options differ only in the marker, "PICK UP" or "TAKEAWAY",
        ' written on OK.
        If rd4_delivery.Checked = True Then

            lbl1_delivery.Text = "Customer Name:"
            Label1_delivery.Visible = True
            Label2_delivery.Visible = False
            Label3_delivery.Visible = False
            t_address2_delivery.Visible = False
            t_address3_delivery.Visible = False
            t_address4_delivery.Visible = True
            t_address4_delivery.Select()

        End If

    End Sub

    'mode 6
    Private Sub delivery_KeyboardClick(sender As System.Object, e As System.EventArgs) Handles delivery_Button1.Click, delivery_Button31.Click, delivery_Button32.Click, delivery_Button33.Click, delivery_Button34.Click, delivery_Button35.Click, delivery_Button36.Click, delivery_Button37.Click, delivery_Button38.Click, delivery_Button39.Click, delivery_Button28.Click, delivery_Button27.Click, delivery_Button25.Click, delivery_Button13.Click, delivery_Button26.Click, delivery_Button12.Click, delivery_Button3.Click, delivery_Button14.Click, delivery_Button17.Click, delivery_Button11.Click, delivery_Button4.Click, delivery_Button15.Click, delivery_Button18.Click, delivery_Button10.Click, delivery_Button5.Click, delivery_Button16.Click, delivery_Button19.Click, delivery_Button9.Click, delivery_Button6.Click, delivery_Button24.Click, delivery_Button20.Click, delivery_Button8.Click, delivery_Button7.Click, delivery_Button23.Click, delivery_Button21.Click, delivery_Button22.Click, delivery_Button40.Click, delivery_Button41.Click, delivery_Button43.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        Dim btn As Button

        btn = CType(sender, Button)

        ' txt is the field the keyboard types into, and the key's caption is the character added.
        If btn.Text = "A" Then
            ' Captions are tested in order and the first match wins. A caption with no branch
            ' appends nothing but still reaches the refocus step below.
            txt.Text += "A"
        ElseIf btn.Text = "B" Then
            txt.Text += "B"
        ElseIf btn.Text = "C" Then
            txt.Text += "C"
        ElseIf btn.Text = "D" Then
            txt.Text += "D"
        ElseIf btn.Text = "E" Then
            txt.Text += "E"
        ElseIf btn.Text = "F" Then
            txt.Text += "F"
        ElseIf btn.Text = "G" Then
            txt.Text += "G"
        ElseIf btn.Text = "H" Then
            txt.Text += "H"
        ElseIf btn.Text = "I" Then
            txt.Text += "I"
        ElseIf btn.Text = "J" Then
            txt.Text += "J"
        ElseIf btn.Text = "K" Then
            txt.Text += "K"
        ElseIf btn.Text = "L" Then
            txt.Text += "L"
        ElseIf btn.Text = "M" Then
            txt.Text += "M"
        ElseIf btn.Text = "N" Then
            txt.Text += "N"
        ElseIf btn.Text = "O" Then
            txt.Text += "O"
        ElseIf btn.Text = "P" Then
            txt.Text += "P"
        ElseIf btn.Text = "Q" Then
            txt.Text += "Q"
        ElseIf btn.Text = "R" Then
            txt.Text += "R"
        ElseIf btn.Text = "S" Then
            txt.Text += "S"
        ElseIf btn.Text = "T" Then
            txt.Text += "T"
        ElseIf btn.Text = "U" Then
            txt.Text += "U"
        ElseIf btn.Text = "V" Then
            txt.Text += "V"
        ElseIf btn.Text = "W" Then
            txt.Text += "W"
        ElseIf btn.Text = "X" Then
            txt.Text += "X"
        ElseIf btn.Text = "Y" Then
            txt.Text += "Y"
        ElseIf btn.Text = "Z" Then
            txt.Text += "Z"
        ElseIf btn.Text = "0" Then
            txt.Text += "0"
        ElseIf btn.Text = "1" Then
            txt.Text += "1"
        ElseIf btn.Text = "2" Then
            txt.Text += "2"
        ElseIf btn.Text = "3" Then
            txt.Text += "3"
        ElseIf btn.Text = "4" Then
            txt.Text += "4"
        ElseIf btn.Text = "5" Then
            txt.Text += "5"
        ElseIf btn.Text = "6" Then
            txt.Text += "6"
        ElseIf btn.Text = "7" Then
            txt.Text += "7"
        ElseIf btn.Text = "8" Then
            txt.Text += "8"
        ElseIf btn.Text = "9" Then
            txt.Text += "9"
        ElseIf btn.Text = "-" Then
            txt.Text += "-"
        ElseIf btn.Text = "SPACE" Then
            txt.Text += " "
        ElseIf btn.Text = "&Backspace" Then
            ' The empty check keeps Substring from receiving a length of -1, so "AB" becomes "A"
            ' and "" stays "".
            If txt.Text <> "" Then
                txt.Text = txt.Text.Substring(0, txt.Text.Length - 1)
            End If
        End If

        ' Clicking a key moves focus to the key, so focus and the field's GotFocus handling are
        ' put back on the target field.
        If txt.Name = t_address1_delivery.Name Then
            ' Fields are matched by Name, not by reference. When txt is none of the four address
            ' lines, no field is refocused and focus stays on the pressed key. Each branch calls
            ' the field's GotFocus handler directly, with the key as sender, before selecting the
            ' field.
            t_address1_GotFocus(sender, e)
            t_address1_delivery.Select()
        ElseIf txt.Name = t_address2_delivery.Name Then
            t_address2_GotFocus(sender, e)
            t_address2_delivery.Select()
        ElseIf txt.Name = t_address3_delivery.Name Then
            t_address3_GotFocus(sender, e)
            t_address3_delivery.Select()
        ElseIf txt.Name = t_address4_delivery.Name Then
            t_address4_GotFocus(sender, e)
            t_address4_delivery.Select()
        End If

    End Sub

    'END: MODE 6 DELIVERY....

    'START: CUSTOMER
    Sub doLoadCustomer()

        ' If the box held text, clearing it raises TextChanged, which runs
        ' btnSearch_customer_Click with the option selected at that moment. The cache load below
        ' then replaces whatever that search bound.
        t_search_customer.Text = ""
        btnSave_customer.Visible = False

        'setting cboSearchOption
        cboSearchOption_customer.SelectedIndex = 0

        ' anyRecords becomes 1 only for more than 10 customers, and clearSearchDG uses it to pick
        ' the width of column 15.
        Dim anyRecords As Integer = 0

        Dim myCustomers As New List(Of DTO.Customer.customerDTO)

        Dim cacheDAO As New cacheDAOImpl
        myCustomers = cacheDAO.getCustomerCache


        ' With an empty cache, an empty customerDTO list is bound and the save button stays
        ' hidden.
        If myCustomers.Count > 0 Then
            btnSave_customer.Visible = True
            dgSearchResults.DataSource = myCustomers

            ' More than 10 results switch column 15 to its narrower width in clearSearchDG.
            If myCustomers.Count > 10 Then
                ' For example, 11 cached customers set anyRecords to 1 and column 15 becomes 82
                ' pixels. Exactly 10 leave it at 0 and 99 pixels.
                anyRecords = 1
            End If
        Else
            dgSearchResults.DataSource = New List(Of DTO.Customer.customerDTO)
        End If

        ' Called after DataSource is set, so the columns it sizes and hides are those generated
        ' for the list just bound.
        clearSearchDG(anyRecords)

        btnSave_customer.Select()

        xPanel_Main.Enabled = False
        ' The panel is shown by moving it into view and hidden by moving it to (5000, 5000).
        ' xPanel_Main stays disabled until doHideCustomer runs.
        xPanel_Customer.Location = New System.Drawing.Point(147, 68)
        ' Focus ends in the search box, after the save button was selected.
        t_search_customer.Focus()

    End Sub

    Sub doHideCustomer()
        doInvisibleCustomer()
        ' The keyboard keys are hidden before the panel is moved out of view.
        xPanel_Customer.Location = New System.Drawing.Point(5000, 5000)
        ' Pairs with the disable in doLoadCustomer. If this step is skipped, the main panel stays
        ' unusable after the customer panel closes.
        xPanel_Main.Enabled = True
    End Sub

    Sub doInvisibleCustomer()
        ' doInvisibleCustomer and doVisibleCustomer toggle the same 38 keys: customer_Button1, 3
        ' to 28 and 31 to 41. A key added to one list must be added to the other, or it will stay
        ' shown or hidden on its own.
        customer_Button1.Visible = False
        customer_Button3.Visible = False
        customer_Button4.Visible = False
        customer_Button5.Visible = False
        customer_Button6.Visible = False
        customer_Button7.Visible = False
        customer_Button8.Visible = False
        customer_Button9.Visible = False
        customer_Button10.Visible = False
        customer_Button11.Visible = False
        customer_Button12.Visible = False
        customer_Button13.Visible = False
        customer_Button14.Visible = False
        customer_Button15.Visible = False
        customer_Button16.Visible = False
        customer_Button17.Visible = False
        customer_Button18.Visible = False
        customer_Button19.Visible = False
        customer_Button20.Visible = False
        customer_Button21.Visible = False
        customer_Button22.Visible = False
        customer_Button23.Visible = False
        customer_Button24.Visible = False
        customer_Button25.Visible = False
        customer_Button26.Visible = False
        customer_Button27.Visible = False
        customer_Button28.Visible = False
        customer_Button31.Visible = False
        customer_Button32.Visible = False
        customer_Button33.Visible = False
        customer_Button34.Visible = False
        customer_Button35.Visible = False
        customer_Button36.Visible = False
        customer_Button37.Visible = False
        customer_Button38.Visible = False
        customer_Button39.Visible = False
        customer_Button40.Visible = False
        customer_Button41.Visible = False
    End Sub

    Sub doVisibleCustomer()
        ' Reverses doInvisibleCustomer over the same 38 keys.
        customer_Button1.Visible = True
        customer_Button3.Visible = True
        customer_Button4.Visible = True
        customer_Button5.Visible = True
        customer_Button6.Visible = True
        customer_Button7.Visible = True
        customer_Button8.Visible = True
        customer_Button9.Visible = True
        customer_Button10.Visible = True
        customer_Button11.Visible = True
        customer_Button12.Visible = True
        customer_Button13.Visible = True
        customer_Button14.Visible = True
        customer_Button15.Visible = True
        customer_Button16.Visible = True
        customer_Button17.Visible = True
        customer_Button18.Visible = True
        customer_Button19.Visible = True
        customer_Button20.Visible = True
        customer_Button21.Visible = True
        customer_Button22.Visible = True
        customer_Button23.Visible = True
        customer_Button24.Visible = True
        customer_Button25.Visible = True
        customer_Button26.Visible = True
        customer_Button27.Visible = True
        customer_Button28.Visible = True
        customer_Button31.Visible = True
        customer_Button32.Visible = True
        customer_Button33.Visible = True
        customer_Button34.Visible = True
        customer_Button35.Visible = True
        customer_Button36.Visible = True
        customer_Button37.Visible = True
        customer_Button38.Visible = True
        customer_Button39.Visible = True
        customer_Button40.Visible = True
        customer_Button41.Visible = True
    End Sub

    Private Sub t_search_customer_GotFocus(sender As System.Object, e As System.EventArgs) Handles t_search_customer.GotFocus
        ' The same focus color, (0, 173, 238), that the customize fields use.
        t_search_customer.BackColor = Color.FromArgb(0, 173, 238)
        ' SelectAll lets the first key typed replace the previous search.
        t_search_customer.SelectAll()
    End Sub

    Private Sub t_search_customer_LostFocus(sender As System.Object, e As System.EventArgs) Handles t_search_customer.LostFocus
        ' Returns to (135, 135, 135), the unfocused color used by the customize name and quantity
        ' fields.
        t_search_customer.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Expects the grid to be bound to customerDTO rows, with columns in the order the DTO
    ''' properties generate them. Only columns 0, 1, 2, 14 and 15 stay visible, so reordering the
    ''' DTO properties changes which fields show.
    ''' </summary>
    Sub clearSearchDG(ByVal anyRecords As Integer)

        ' Widths are written as string literals and converted to Integer by VB's implicit
        ' conversion, so "99" sets 99 pixels. The visible columns total 99 + 150 + 200 + 200 + 99
        ' = 748 pixels, or 731 when column 15 is 82.
        dgSearchResults.Columns(0).Width = ("99")
        dgSearchResults.Columns(1).Width = ("150")
        dgSearchResults.Columns(2).Width = ("200")
        dgSearchResults.Columns(14).Width = ("200")

        ' With more than 10 rows, column 15 is 82 pixels wide instead of 99, which is 17 pixels
        ' narrower.
        If anyRecords = 1 Then
            dgSearchResults.Columns(15).Width = ("82")
        Else
            dgSearchResults.Columns(15).Width = ("99")
        End If


        ' Columns up to index 23 are addressed, so the bound list must generate at least 24
        ' columns or the column collection's indexer throws ArgumentOutOfRangeException.
        dgSearchResults.Columns(3).Visible = False
        dgSearchResults.Columns(4).Visible = False
        dgSearchResults.Columns(5).Visible = False
        dgSearchResults.Columns(6).Visible = False
        dgSearchResults.Columns(7).Visible = False
        dgSearchResults.Columns(8).Visible = False
        dgSearchResults.Columns(9).Visible = False
        dgSearchResults.Columns(10).Visible = False
        dgSearchResults.Columns(11).Visible = False
        dgSearchResults.Columns(12).Visible = False
        dgSearchResults.Columns(13).Visible = False

        dgSearchResults.Columns(16).Visible = False
        dgSearchResults.Columns(17).Visible = False
        dgSearchResults.Columns(18).Visible = False
        dgSearchResults.Columns(19).Visible = False
        dgSearchResults.Columns(20).Visible = False
        dgSearchResults.Columns(21).Visible = False
        dgSearchResults.Columns(22).Visible = False
        dgSearchResults.Columns(23).Visible = False
    End Sub

    ''' <summary>
    ''' Handling TextChanged as well as Click reruns the search on every change to the search box,
    ''' including the clear done in doLoadCustomer.
    ''' </summary>
    Private Sub btnSearch_customer_Click(sender As System.Object, e As System.EventArgs) Handles btnSearch_customer.Click, t_search_customer.TextChanged

        ' In barcode mode each text change in the search box also reaches enterKeyPressed, and no
        ' search runs.
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If


        Dim myCustomers As New List(Of DTO.Customer.customerDTO)
        Dim anyRecords As Integer = 0

        ' Routing compares the option's display text, so renaming an item in
        ' cboSearchOption_customer changes where it searches. Any other option queries the
        ' database and passes the option text along.
        If cboSearchOption_customer.Text = "Show All" Then
            'load all records from cache
            Dim cacheDAO As New cacheDAOImpl
            ' "Show All" ignores the search text and rebinds the whole cache on every text change.
            myCustomers = cacheDAO.getCustomerCache

        ElseIf cboSearchOption_customer.Text = "Name / Phone Number" Then

            Dim cacheDAO As New cacheDAOImpl
            ' The cache search receives the raw, untrimmed text.
            myCustomers = cacheDAO.getCustomerSearchCache(t_search_customer.Text)

        Else
            'Load from DB
            Dim customerDAO As New CustomerDAOImpl
            ' Under this option, every change to the box makes a separate database call, with the
            ' option text passed as a parameter.
            myCustomers = customerDAO.getCustomer(t_search_customer.Text, cboSearchOption_customer.Text, 0, 0)
        End If


        ' Unlike doLoadCustomer, this never changes btnSave_customer's visibility, so it keeps the
        ' state set when the panel opened.
        If myCustomers.Count > 0 Then
            dgSearchResults.DataSource = myCustomers

            If myCustomers.Count > 10 Then
                ' Same threshold as doLoadCustomer: more than 10 rows narrow column 15 to 82
                ' pixels.
                anyRecords = 1
            End If

        Else
            ' An empty customerDTO list is bound rather than leaving the old source, so the grid
            ' drops the old rows but keeps the typed columns that clearSearchDG indexes.
            dgSearchResults.DataSource = New List(Of DTO.Customer.customerDTO)
        End If

        clearSearchDG(anyRecords)

    End Sub

    'END: CUSTOMER

End Class
