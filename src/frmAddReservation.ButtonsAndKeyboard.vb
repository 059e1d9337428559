' Handles the touch input of the reservation form: a table picker filled from the floor map, a
' customer lookup dialog, quick-pick buttons that set the covers count, and an on-screen keyboard
' that types into whichever field txt holds. Clicking name, contact, email, notes or kitchen notes
' shows the keyboard through doVisbleDelivery, and clicking covers hides it through
' doInvisbleDelivery. Customer details pass from the search dialog through the shared
' t_customer_search value into CustomerDAOImpl and back into the name, contact and email boxes.
' Extra tables for a booking go into three labels, filled in order, and the deposit button gives
' the voucher form a description of the table and time.
Imports JALRATIX.DAO.Customer
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports JALRATIX.DTO.Customer
Imports JALRATIX.DTO.SimplyTouchForTakeaway

Partial Public Class frmAddReservation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills cboTableList with every floor map table except the unallocated one, and preselects the
    ''' first entry when there is one.
    ''' </summary>
    Sub doTableList()
        Dim dao As New simplyTouchDAOImpl
        Dim dto As New List(Of floorMapDTO)
        ' The new list made on the line above is replaced at once by the DAO result, so the loop
        ' below walks the floor map records.
        dto = dao.getFloorMap()

        Dim tables As New List(Of String)
        Dim table_ As String = ""
        For i = 0 To dto.Count - 1
            ' getTableName is called with the loop index, so the names keep the order of the floor
            ' map records. A record is dropped if either its name is "Unallocated" or its
            ' coordinates match the pair below.
            table_ = getTableName(i)
            If table_ <> "Unallocated" Then
                ' And evaluates both comparisons. A record is skipped only when both the X and the
                ' Y value match, so a table sharing just one coordinate is still listed.
                If Not (dto(i).theXProperty = "612" And dto(i).theYProperty = "452") Then ' X & Y keys for unallocated record
                    tables.Add(table_)
                End If
            End If
        Next

        ' Binding replaces any earlier list, so calling this again rebuilds the choices rather
        ' than adding to them.
        cboTableList.DataSource = tables
        ' Setting SelectedIndex on an empty list would throw, so a floor map with no listed tables
        ' leaves the combo with no selection.
        If tables.Count > 0 Then
            cboTableList.SelectedIndex = 0
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub lnkSelectCustomer_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSelectCustomer.LinkClicked
        ' A positive value after the dialog closes is taken as the chosen customer ID. Resetting
        ' it first stops an earlier pick from being loaded when the dialog is closed without a
        ' choice.
        t_customer_search = 0 ' important: clear this numerical value when you search again instantly.

        frmSearchReservation.isCustomerReservation = 1

        ' The "Walk-In" placeholder is not sent to the search box as a search term.
        If Not t_name.Text = "Walk-In" Then
            frmSearchReservation.t_search_customer.Text = t_name.Text
        End If

        ' The form is disabled while the modal search dialog is open, and enabled again once
        ' ShowDialog returns.
        Me.Enabled = False
        frmSearchReservation.ShowDialog()
        Me.Enabled = True

        If t_customer_search > 0 Then
            chAddToCustomers.Visible = False

            Dim custList As New List(Of customerDTO)
            Dim custDao As New CustomerDAOImpl

            ' Looks up the picked customer by ID. Only the first record returned is used, and an
            ' empty result leaves the fields unchanged.
            custList = custDao.getCustomer(t_customer_search, "customer ID", 0, 0)

            If custList.Count > 0 Then
                ' For example, name "Smith" with company "Acme" gives "Smith (Acme)". With no
                ' company the name stands alone.
                t_name.Text = custList(0).t_customer_nameProperty

                If Not custList(0).t_companyProperty = "" Then
                    t_name.Text &= " (" & custList(0).t_companyProperty & ")"
                End If

                ' The mobile number is preferred. The landline is used only when the mobile field
                ' is an empty string.
                If Not custList(0).t_mobileProperty = "" Then
                    t_contact.Text = custList(0).t_mobileProperty
                Else
                    t_contact.Text = custList(0).t_phoneProperty
                End If

                t_email.Text = custList(0).t_emailProperty
                ' Moves the cursor to the covers box, the next field to fill once the customer
                ' details are set.
                t_covers.Select()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs on a click of the name box, not on a text change. It clears the "Walk-In" placeholder
    ''' so typing starts from an empty field.
    ''' </summary>
    Private Sub t_name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_name.Click
        If t_name.Text = "Walk-In" Then
            t_name.Text = ""
        End If

    End Sub
    Private Sub btn_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_1.Click
        ' The whole number is turned into the string "1" when assigned to Text. Each quick-pick
        ' button replaces the covers value rather than adding to it.
        t_covers.Text = 1
    End Sub
    Private Sub btn_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_2.Click
        t_covers.Text = 2
    End Sub
    Private Sub btn_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_3.Click
        t_covers.Text = 3
    End Sub
    Private Sub btn_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_4.Click
        t_covers.Text = 4
    End Sub
    Private Sub btn_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_5.Click
        t_covers.Text = 5
    End Sub
    Private Sub btn_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_6.Click
        t_covers.Text = 6
    End Sub
    Private Sub btn_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_7.Click
        t_covers.Text = 7
    End Sub
    Private Sub btn_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_8.Click
        t_covers.Text = 8
    End Sub
    Private Sub btn_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_9.Click
        t_covers.Text = 9
    End Sub
    Private Sub btn_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_10.Click
        t_covers.Text = 10
    End Sub
    Private Sub btn_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_11.Click
        t_covers.Text = 11
    End Sub
    Private Sub btn_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_12.Click
        t_covers.Text = 12
    End Sub
    Private Sub lnkAddToBooking_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkAddToBooking.LinkClicked
        ' A tableID of zero matches the case the message calls "allocate later", so no extra
        ' tables can be added then.
        If tableID = 0 Then
            frmInformation.lblInformation.Text = "Option disabled for 'allocate later' selection!"

            ' The form is hidden while the modal message shows and shown again once it is closed.
            Me.Hide()
            frmInformation.ShowDialog()
            Me.Show()

        ElseIf lbl_tbl2.Text = "-- none selected --" Then
            lbl_tbl2.Text = cboTableList.Text
        ElseIf lbl_tbl3.Text = "-- none selected --" Then
            lbl_tbl3.Text = cboTableList.Text
        ElseIf lbl_tbl4.Text = "-- none selected --" Then
            lbl_tbl4.Text = cboTableList.Text
        Else
            frmInformation.lblInformation.Text = "The list is now full"

            Me.Hide()
            frmInformation.ShowDialog()
            Me.Show()
        End If

    End Sub
    Private Sub btn_deposit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_deposit.Click
        ' Builds the booking date from the form's t_year, t_month and t_day values. A combination
        ' that is not a real date makes this constructor throw.
        Dim theCheck As Date = New Date(t_year, t_month, t_day)

        ' The description shows the table name, the long form of the date, and the text of
        ' lblStarting after "@".
        frmMaintainGiftVouchers.lbl_deposit.Text = "Table " & lblTableName.Text & " on " & FormatDateTime(theCheck, DateFormat.LongDate) & " @ " & lblStarting.Text

        ' The voucher form opens over this form, which stays open behind it.
        frmMaintainGiftVouchers.ShowDialog()

    End Sub

    ''' <summary>
    ''' Hides every on-screen keyboard key, including Button1 and Button2, which also share the
    ''' keyboard click handler below.
    ''' </summary>
    Sub doInvisbleDelivery()
        delivery_Button1.Visible = False
        delivery_Button3.Visible = False
        delivery_Button4.Visible = False
        delivery_Button5.Visible = False
        delivery_Button6.Visible = False
        delivery_Button7.Visible = False
        delivery_Button8.Visible = False
        delivery_Button9.Visible = False
        delivery_Button10.Visible = False
        delivery_Button11.Visible = False
        delivery_Button12.Visible = False
        delivery_Button13.Visible = False
        delivery_Button14.Visible = False
        delivery_Button15.Visible = False
        delivery_Button16.Visible = False
        delivery_Button17.Visible = False
        delivery_Button18.Visible = False
        delivery_Button19.Visible = False
        delivery_Button20.Visible = False
        delivery_Button21.Visible = False
        delivery_Button22.Visible = False
        delivery_Button23.Visible = False
        delivery_Button24.Visible = False
        delivery_Button25.Visible = False
        delivery_Button26.Visible = False
        delivery_Button27.Visible = False
        delivery_Button28.Visible = False
        delivery_Button31.Visible = False
        delivery_Button32.Visible = False
        delivery_Button33.Visible = False
        delivery_Button34.Visible = False
        delivery_Button35.Visible = False
        delivery_Button36.Visible = False
        delivery_Button37.Visible = False
        delivery_Button38.Visible = False
        delivery_Button39.Visible = False
        delivery_Button40.Visible = False
        delivery_Button41.Visible = False

        Button1.Visible = False
        Button2.Visible = False
    End Sub

    Sub doVisbleDelivery()
        ' delivery_Button1 stands for the whole keyboard: if it is visible, all the keys are taken
        ' to be shown already and nothing is changed.
        If delivery_Button1.Visible Then
            Exit Sub
        End If

        delivery_Button1.Visible = True
        delivery_Button3.Visible = True
        delivery_Button4.Visible = True
        delivery_Button5.Visible = True
        delivery_Button6.Visible = True
        delivery_Button7.Visible = True
        delivery_Button8.Visible = True
        delivery_Button9.Visible = True
        delivery_Button10.Visible = True
        delivery_Button11.Visible = True
        delivery_Button12.Visible = True
        delivery_Button13.Visible = True
        delivery_Button14.Visible = True
        delivery_Button15.Visible = True
        delivery_Button16.Visible = True
        delivery_Button17.Visible = True
        delivery_Button18.Visible = True
        delivery_Button19.Visible = True
        delivery_Button20.Visible = True
        delivery_Button21.Visible = True
        delivery_Button22.Visible = True
        delivery_Button23.Visible = True
        delivery_Button24.Visible = True
        delivery_Button25.Visible = True
        delivery_Button26.Visible = True
        delivery_Button27.Visible = True
        delivery_Button28.Visible = True

        delivery_Button31.Visible = True
        delivery_Button32.Visible = True
        delivery_Button33.Visible = True
        delivery_Button34.Visible = True
        delivery_Button35.Visible = True
        delivery_Button36.Visible = True
        delivery_Button37.Visible = True
        delivery_Button38.Visible = True
        delivery_Button39.Visible = True
        delivery_Button40.Visible = True
        delivery_Button41.Visible = True

        Button1.Visible = True
        Button2.Visible = True
    End Sub

    ''' <summary>
    ''' One of three handlers on the name box's Click event. Each one runs on the same click.
    ''' </summary>
    Private Sub t_name_delivery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_name.Click
        doVisbleDelivery()
    End Sub

    ''' <summary>
    ''' One handler serves every keyboard key. It reads the clicked button's caption and edits the
    ''' text box held in txt.
    ''' </summary>
    Private Sub delivery_KeyboardClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delivery_Button40.Click, delivery_Button41.Click, delivery_Button39.Click, delivery_Button38.Click, delivery_Button37.Click, delivery_Button36.Click, delivery_Button35.Click, delivery_Button34.Click, delivery_Button33.Click, delivery_Button31.Click, delivery_Button32.Click, delivery_Button28.Click, delivery_Button27.Click, delivery_Button26.Click, delivery_Button25.Click, delivery_Button24.Click, delivery_Button23.Click, delivery_Button22.Click, delivery_Button21.Click, delivery_Button20.Click, delivery_Button19.Click, delivery_Button18.Click, delivery_Button17.Click, delivery_Button16.Click, delivery_Button15.Click, delivery_Button14.Click, delivery_Button13.Click, delivery_Button9.Click, delivery_Button8.Click, delivery_Button7.Click, delivery_Button6.Click, delivery_Button5.Click, delivery_Button4.Click, delivery_Button3.Click, delivery_Button1.Click, Button2.Click, Button1.Click, delivery_Button12.Click, delivery_Button11.Click, delivery_Button10.Click
        Try
            ' DirectCast throws if the sender is not a Button. The Catch below then ends the
            ' handler without showing any message.
            Dim btn As Button = DirectCast(sender, Button)

            ' Typing into a field that still holds the "Walk-In" placeholder replaces it instead
            ' of adding to it.
            If txt.Text = "Walk-In" Then
                txt.Text = ""
            End If

            ' Letters, digits, "@" and "." are added exactly as captioned, so typed text is upper
            ' case. "SPACE" adds a space, and a caption matching no branch adds nothing.
            If btn.Text = "A" Then : txt.Text += "A"
            ElseIf btn.Text = "B" Then : txt.Text += "B"
            ElseIf btn.Text = "C" Then : txt.Text += "C"
            ElseIf btn.Text = "D" Then : txt.Text += "D"
            ElseIf btn.Text = "E" Then : txt.Text += "E"
            ElseIf btn.Text = "F" Then : txt.Text += "F"
            ElseIf btn.Text = "G" Then : txt.Text += "G"
            ElseIf btn.Text = "H" Then : txt.Text += "H"
            ElseIf btn.Text = "I" Then : txt.Text += "I"
            ElseIf btn.Text = "J" Then : txt.Text += "J"
            ElseIf btn.Text = "K" Then : txt.Text += "K"
            ElseIf btn.Text = "L" Then : txt.Text += "L"
            ElseIf btn.Text = "M" Then : txt.Text += "M"
            ElseIf btn.Text = "N" Then : txt.Text += "N"
            ElseIf btn.Text = "O" Then : txt.Text += "O"
            ElseIf btn.Text = "P" Then : txt.Text += "P"
            ElseIf btn.Text = "Q" Then : txt.Text += "Q"
            ElseIf btn.Text = "R" Then : txt.Text += "R"
            ElseIf btn.Text = "S" Then : txt.Text += "S"
            ElseIf btn.Text = "T" Then : txt.Text += "T"
            ElseIf btn.Text = "U" Then : txt.Text += "U"
            ElseIf btn.Text = "V" Then : txt.Text += "V"
            ElseIf btn.Text = "W" Then : txt.Text += "W"
            ElseIf btn.Text = "X" Then : txt.Text += "X"
            ElseIf btn.Text = "Y" Then : txt.Text += "Y"
            ElseIf btn.Text = "Z" Then : txt.Text += "Z"
            ElseIf btn.Text = "@" Then : txt.Text += "@"
            ElseIf btn.Text = "." Then : txt.Text += "."

            ElseIf btn.Text = "0" Then : txt.Text += "0"
            ElseIf btn.Text = "1" Then : txt.Text += "1"
            ElseIf btn.Text = "2" Then : txt.Text += "2"
            ElseIf btn.Text = "3" Then : txt.Text += "3"
            ElseIf btn.Text = "4" Then : txt.Text += "4"
            ElseIf btn.Text = "5" Then : txt.Text += "5"
            ElseIf btn.Text = "6" Then : txt.Text += "6"
            ElseIf btn.Text = "7" Then : txt.Text += "7"
            ElseIf btn.Text = "8" Then : txt.Text += "8"
            ElseIf btn.Text = "9" Then : txt.Text += "9"

            ElseIf btn.Text = "SPACE" Then : txt.Text += " "
            ElseIf btn.Text = "&Backspace" Then
                ' Backspace on an empty field does nothing, which avoids Substring with a length
                ' of -1. The "&Backspace" caption includes the ampersand used for a mnemonic.
                If Not txt.Text = "" Then
                    txt.Text = txt.Text.Substring(0, txt.Text.Length - 1)
                End If
            End If

            ' Fields are matched by Name. The matching field's GotFocus handler is run again with
            ' the button as sender, and Select returns focus to the field after the button click.
            If txt.Name = t_name.Name Then
                t_name_GotFocus(sender, e)
                t_name.Select()

            ElseIf txt.Name = t_contact.Name Then
                t_contact_GotFocus(sender, e)
                t_contact.Select()

            ElseIf txt.Name = t_email.Name Then
                t_email_GotFocus(sender, e)
                t_email.Select()

            ElseIf txt.Name = t_notes.Name Then
                t_notes_GotFocus(sender, e)
                t_notes.Select()

            ElseIf txt.Name = t_kitchenNotes.Name Then
                t_kitchenNotes_GotFocus(sender, e)
                t_kitchenNotes.Select()
            End If
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' A second handler on the name box's click that shows the keyboard. The other clickable text
    ''' fields below do the same.
    ''' </summary>
    Private Sub t_name_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_name.Click
        doVisbleDelivery()
    End Sub

    Private Sub t_contact_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_contact.Click
        doVisbleDelivery()
    End Sub

    Private Sub t_email_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_email.Click
        doVisbleDelivery()
    End Sub

    Private Sub t_notes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_notes.Click
        doVisbleDelivery()
    End Sub

    Private Sub t_kitchenNotes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_kitchenNotes.Click
        doVisbleDelivery()
    End Sub

    ''' <summary>
    ''' Clicking the covers box hides the keyboard, since covers are set with the number buttons
    ''' instead.
    ''' </summary>
    Private Sub t_covers_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_covers.Click
        doInvisbleDelivery()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' The button names do not follow the values. Button12 to Button14 give 13 to 15, Button9
        ' to Button11 give 16 to 18, Button6 to Button8 give 19 to 21, and Button3 to Button5 give
        ' 22 to 24.
        t_covers.Text = 13
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        t_covers.Text = 14
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        t_covers.Text = 15
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        t_covers.Text = 16
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        t_covers.Text = 17
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        t_covers.Text = 18
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        t_covers.Text = 19
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        t_covers.Text = 20
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        t_covers.Text = 21
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        t_covers.Text = 22
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        t_covers.Text = 23
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        t_covers.Text = 24
    End Sub

    ''' <summary>
    ''' Looks up a customer name from the contact text. The name box is overwritten only when the
    ''' lookup returns a non-empty name, so a miss keeps what was typed.
    ''' </summary>
    Sub checkIfCustomerExist()
        Dim dao As New CustomerDAOImpl
        Dim name As String = String.Empty
        name = dao.returnCustomerDetailsFromBooking(t_contact.Text)

        If Not name = "" Then
            t_name.text = name
        End If
    End Sub

End Class
