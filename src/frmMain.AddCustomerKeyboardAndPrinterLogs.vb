' Provides an on-screen keyboard that types into whichever customer entry field is in use, and a
' printer-log view that shows up to four kitchen print records with a reprint action for the first
' slot. Each keyboard click appends or deletes a character, then re-runs the matching field's
' GotFocus handler and selects that field again. The log view is shown and hidden by moving
' xPanel_PrinterLogs on or off screen. Each refresh clears the four slots, fetches records from
' the kitchen-display DAO using theIndex_PrinterLogs, and fills the slots in list order. The
' reprint handler relies on slot 1's labels: its order text and printer number are written during
' refresh and read back when sending to doPrint.
Imports JALRATIX.Common
Imports JALRATIX.DTO.Printing
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All on-screen key buttons share this handler, and each key is identified by its caption
    ''' text, so changing a button's Text changes what it types. Letter, digit and symbol captions
    ''' append themselves, "SPACE" appends a space, and "&amp;Backspace" (the ampersand is the
    ''' WinForms mnemonic marker in a caption) deletes one character. Any other caption appends
    ''' nothing.
    ''' </summary>
    Private Sub addNewCustomer_KeyboardClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click, addNewCustomer_Button4.Click, addNewCustomer_Button36.Click, addNewCustomer_Button11.Click, addNewCustomer_Button37.Click, addNewCustomer_Button17.Click, addNewCustomer_Button38.Click, addNewCustomer_Button14.Click, addNewCustomer_Button39.Click, addNewCustomer_Button3.Click, addNewCustomer_Button28.Click, addNewCustomer_Button12.Click, addNewCustomer_Button27.Click, addNewCustomer_Button26.Click, addNewCustomer_Button25.Click, addNewCustomer_Button13.Click, Button30.Click, addNewCustomer_Button43.Click, addNewCustomer_Button44.Click
        Try
            Dim theButtonSender As System.Windows.Forms.Button
            ' If sender is not a Button, this cast throws and the empty Catch below ends the
            ' handler with no change.
            theButtonSender = CType(sender, System.Windows.Forms.Button)
            If theButtonSender.Text = "A" Then
                txtAddCustomer.Text += "A"
            ElseIf theButtonSender.Text = "B" Then
                txtAddCustomer.Text += "B"
            ElseIf theButtonSender.Text = "C" Then
                txtAddCustomer.Text += "C"
            ElseIf theButtonSender.Text = "D" Then
                txtAddCustomer.Text += "D"
            ElseIf theButtonSender.Text = "E" Then
                txtAddCustomer.Text += "E"
            ElseIf theButtonSender.Text = "F" Then
                txtAddCustomer.Text += "F"
            ElseIf theButtonSender.Text = "G" Then
                txtAddCustomer.Text += "G"
            ElseIf theButtonSender.Text = "H" Then
                txtAddCustomer.Text += "H"
            ElseIf theButtonSender.Text = "I" Then
                txtAddCustomer.Text += "I"
            ElseIf theButtonSender.Text = "J" Then
                txtAddCustomer.Text += "J"
            ElseIf theButtonSender.Text = "K" Then
                txtAddCustomer.Text += "K"
            ElseIf theButtonSender.Text = "L" Then
                txtAddCustomer.Text += "L"
            ElseIf theButtonSender.Text = "M" Then
                txtAddCustomer.Text += "M"
            ElseIf theButtonSender.Text = "N" Then
                txtAddCustomer.Text += "N"
            ElseIf theButtonSender.Text = "O" Then
                txtAddCustomer.Text += "O"
            ElseIf theButtonSender.Text = "P" Then
                txtAddCustomer.Text += "P"
            ElseIf theButtonSender.Text = "Q" Then
                txtAddCustomer.Text += "Q"
            ElseIf theButtonSender.Text = "R" Then
                txtAddCustomer.Text += "R"
            ElseIf theButtonSender.Text = "S" Then
                txtAddCustomer.Text += "S"
            ElseIf theButtonSender.Text = "T" Then
                txtAddCustomer.Text += "T"
            ElseIf theButtonSender.Text = "U" Then
                txtAddCustomer.Text += "U"
            ElseIf theButtonSender.Text = "V" Then
                txtAddCustomer.Text += "V"
            ElseIf theButtonSender.Text = "W" Then
                txtAddCustomer.Text += "W"
            ElseIf theButtonSender.Text = "X" Then
                txtAddCustomer.Text += "X"
            ElseIf theButtonSender.Text = "Y" Then
                txtAddCustomer.Text += "Y"
            ElseIf theButtonSender.Text = "Z" Then
                txtAddCustomer.Text += "Z"
            ElseIf theButtonSender.Text = "@" Then
                txtAddCustomer.Text += "@"
            ElseIf theButtonSender.Text = "." Then
                txtAddCustomer.Text += "."
            ElseIf theButtonSender.Text = "0" Then
                txtAddCustomer.Text += "0"
            ElseIf theButtonSender.Text = "1" Then
                txtAddCustomer.Text += "1"
            ElseIf theButtonSender.Text = "2" Then
                txtAddCustomer.Text += "2"
            ElseIf theButtonSender.Text = "3" Then
                txtAddCustomer.Text += "3"
            ElseIf theButtonSender.Text = "4" Then
                txtAddCustomer.Text += "4"
            ElseIf theButtonSender.Text = "5" Then
                txtAddCustomer.Text += "5"
            ElseIf theButtonSender.Text = "6" Then
                txtAddCustomer.Text += "6"
            ElseIf theButtonSender.Text = "7" Then
                txtAddCustomer.Text += "7"
            ElseIf theButtonSender.Text = "8" Then
                txtAddCustomer.Text += "8"
            ElseIf theButtonSender.Text = "9" Then
                txtAddCustomer.Text += "9"
            ElseIf theButtonSender.Text = "-" Then
                txtAddCustomer.Text += "-"
            ElseIf theButtonSender.Text = "/" Then
                txtAddCustomer.Text += "/"
            ElseIf theButtonSender.Text = "SPACE" Then
                txtAddCustomer.Text += " "
            ElseIf theButtonSender.Text = "@" Then
                txtAddCustomer.Text += "@"
            ElseIf theButtonSender.Text = "&Backspace" Then
                ' Backspace on an empty field does nothing, because Substring(0, -1) would throw.
                ' For example, "AB" becomes "A" and "" stays "".
                If txtAddCustomer.Text <> "" Then
                    txtAddCustomer.Text = txtAddCustomer.Text.Substring(0, txtAddCustomer.Text.Length - 1)
                End If
            End If
            ' After the edit, txtAddCustomer's Name is matched against each entry field's Name to
            ' find which field it is. That field's GotFocus handler is re-run and Select() gives
            ' it focus again, since clicking a key button normally takes focus. A name not in this
            ' list gets no focus change.
            If txtAddCustomer.Name = t_postcode.Name Then
                t_postcode_GotFocus(sender, e)
                t_postcode.Select()
            ElseIf txtAddCustomer.Name = t_no.Name Then
                t_no_GotFocus(sender, e)
                t_no.Select()
            ElseIf txtAddCustomer.Name = t_salut.Name Then
                t_salut_GotFocus(sender, e)
                t_salut.Select()
            ElseIf txtAddCustomer.Name = t_nameNewCustomer.Name Then
                t_nameNewCustomer_GotFocus(sender, e)
                t_nameNewCustomer.Select()
            ElseIf txtAddCustomer.Name = t_surname.Name Then
                t_surname_GotFocus(sender, e)
                t_surname.Select()
            ElseIf txtAddCustomer.Name = t_phone.Name Then
                t_phone_GotFocus(sender, e)
                t_phone.Select()
            ElseIf txtAddCustomer.Name = t_mobile.Name Then
                t_mobile_GotFocus(sender, e)
                t_mobile.Select()
            ElseIf txtAddCustomer.Name = t_email.Name Then
                t_email_GotFocus(sender, e)
                t_email.Select()
            ElseIf txtAddCustomer.Name = t_add1_1.Name Then
                t_add1_1_GotFocus(sender, e)
                t_add1_1.Select()
            ElseIf txtAddCustomer.Name = t_city_1.Name Then
                t_city_1_GotFocus(sender, e)
                t_city_1.Select()
            ElseIf txtAddCustomer.Name = t_loyaltyID.Name Then
                t_loyaltyID_GotFocus(sender, e)
                t_loyaltyID.Select()
            ElseIf txtAddCustomer.Name = t_loyaltyDiscount.Name Then
                t_loyaltyDiscount_GotFocus(sender, e)
                t_loyaltyDiscount.Select()
            ElseIf txtAddCustomer.Name = t_company.Name Then
                t_company_GotFocus(sender, e)
                t_company.Select()
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Shows the log panel by moving it on screen, and resets theIndex_PrinterLogs to 0 before the
    ''' first fetch.
    ''' </summary>
    Public Sub doLoadPrinterLogs()
        xPanel_PrinterLogs.Location = New System.Drawing.Point(15, 20)
        theIndex_PrinterLogs = 0
        doRefresh_PrinterLogs()
    End Sub

    ''' <summary>
    ''' Hides the panel by moving it far outside the form rather than changing Visible;
    ''' doLoadPrinterLogs moves it back to (15, 20).
    ''' </summary>
    Public Sub doHidePrinterLogs()
        xPanel_PrinterLogs.Location = New System.Drawing.Point(5000, 5000)
    End Sub

    ''' <summary>
    ''' Rebuilds the four log slots: it clears them, asks getKitchenDisplay for records with
    ''' theIndex_PrinterLogs and an empty second argument, and fills slots 1 to 4 from the first
    ''' four records. Records past the fourth are not shown, and an empty list leaves every slot
    ''' blank with reprint disabled.
    ''' </summary>
    Public Sub doRefresh_PrinterLogs()
        ' HH is the 24-hour hour, so together with tt the label reads, for example, 14:05 followed
        ' by the PM designator.
        lblTimeNow_PrinterLogs.Text = Now.ToString("HH:mm tt")
        resetScreen_PrinterLogs()
        Dim theGetListOfLogs As New JALRATIX.DAO.KitchenDisplay.kitchenDisplayDAOImpl
        Dim theLogs As New List(Of JALRATIX.DTO.KitchenDisplay.kitchenDisplayGetDTO)
        theLogs = theGetListOfLogs.getKitchenDisplay(theIndex_PrinterLogs, "")
        ' ii counts from 1 while the list index starts at 0, hence ii - 1 in every lookup.
        For ii = 1 To theLogs.Count
            If ii = 1 Then
                ' Only the first record updates theIndex_PrinterLogs, setting it to that record's
                ' ID, and a later refresh that skips the reset passes this ID to
                ' getKitchenDisplay. Both callers here reset it to 0 first.
                theIndex_PrinterLogs = CInt(theLogs(ii - 1).IDProperty)
                ' The slot text is the table name, a rule of 21 '=' characters, the order items,
                ' and dateSent. The items arrive with literal backslash-r-backslash-n sequences,
                ' which become real line breaks here and are turned back in the reprint handler.
                lbl_1_PrinterLogs.Text = theLogs(ii - 1).tableNameProperty & vbNewLine & "=====================" & vbNewLine & theLogs(ii - 1).orderItemsProperty.ToString.Replace("\r\n", vbNewLine) & vbNewLine & theLogs(ii - 1).dateSentProperty
                lbl_inv_1_PrinterLogs.Text = "#" & CStr(theLogs(ii - 1).orderIDProperty)
                lbl_time_1_PrinterLogs.Text = theLogs(ii - 1).dateNowProperty.ToString("HH:mm tt")
                lbl_sent_by_1_PrinterLogs.Text = theLogs(ii - 1).staffNameProperty
                ' The printer's display name goes to lbl_printer_1_PrinterLogs. The raw kitchen
                ' number is kept in lbl_printer_id_1_PrinterLogs, which the reprint handler parses
                ' with CInt.
                displayPrinter_PrinterLogs(theLogs(ii - 1).kitchenNumberProperty, 1)
                btnReprint_1_PrinterLogs.Enabled = True
                lbl_printer_id_1_PrinterLogs.Text = CStr(theLogs(ii - 1).kitchenNumberProperty)
                ' Inserts a blank line after the rule unless 14 '=' followed by two line breaks
                ' already appears. The 14-character pattern matches the last 14 of the 21, so
                ' "Table 5", the rule and "2x Soup" on consecutive lines gain an empty line before
                ' "2x Soup". Replace also doubles the line break after any such run inside the
                ' order items.
                If Not lbl_1_PrinterLogs.Text.Contains("==============" & vbNewLine & vbNewLine) Then
                    lbl_1_PrinterLogs.Text = lbl_1_PrinterLogs.Text.Replace("==============" & vbNewLine, "==============" & vbNewLine & vbNewLine)
                End If
            ElseIf ii = 2 Then
                ' Slots 2 to 4 repeat slot 1's layout but leave theIndex_PrinterLogs unchanged.
                lbl_2_PrinterLogs.Text = theLogs(ii - 1).tableNameProperty & vbNewLine & "=====================" & vbNewLine & theLogs(ii - 1).orderItemsProperty.ToString.Replace("\r\n", vbNewLine) & vbNewLine & theLogs(ii - 1).dateSentProperty
                lbl_inv_2_PrinterLogs.Text = "#" & CStr(theLogs(ii - 1).orderIDProperty)
                lbl_time_2_PrinterLogs.Text = theLogs(ii - 1).dateNowProperty.ToString("HH:mm tt")
                lbl_sent_by_2_PrinterLogs.Text = theLogs(ii - 1).staffNameProperty
                displayPrinter_PrinterLogs(theLogs(ii - 1).kitchenNumberProperty, 2)
                btnReprint_2_PrinterLogs.Enabled = True
                lbl_printer_id_2_PrinterLogs.Text = CStr(theLogs(ii - 1).kitchenNumberProperty)
                If Not lbl_2_PrinterLogs.Text.Contains("==============" & vbNewLine & vbNewLine) Then
                    lbl_2_PrinterLogs.Text = lbl_2_PrinterLogs.Text.Replace("==============" & vbNewLine, "==============" & vbNewLine & vbNewLine)
                End If
            ElseIf ii = 3 Then
                lbl_3_PrinterLogs.Text = theLogs(ii - 1).tableNameProperty & vbNewLine & "=====================" & vbNewLine & theLogs(ii - 1).orderItemsProperty.ToString.Replace("\r\n", vbNewLine) & vbNewLine & theLogs(ii - 1).dateSentProperty
                lbl_inv_3_PrinterLogs.Text = "#" & CStr(theLogs(ii - 1).orderIDProperty)
                lbl_time_3_PrinterLogs.Text = theLogs(ii - 1).dateNowProperty.ToString("HH:mm tt")
                lbl_sent_by_3_PrinterLogs.Text = theLogs(ii - 1).staffNameProperty
                displayPrinter_PrinterLogs(theLogs(ii - 1).kitchenNumberProperty, 3)
                btnReprint_3_PrinterLogs.Enabled = True
                lbl_printer_id_3_PrinterLogs.Text = CStr(theLogs(ii - 1).kitchenNumberProperty)
                If Not lbl_3_PrinterLogs.Text.Contains("==============" & vbNewLine & vbNewLine) Then
                    lbl_3_PrinterLogs.Text = lbl_3_PrinterLogs.Text.Replace("==============" & vbNewLine, "==============" & vbNewLine & vbNewLine)
                End If
            ElseIf ii = 4 Then
                lbl_4_PrinterLogs.Text = theLogs(ii - 1).tableNameProperty & vbNewLine & "=====================" & vbNewLine & theLogs(ii - 1).orderItemsProperty.ToString.Replace("\r\n", vbNewLine) & vbNewLine & theLogs(ii - 1).dateSentProperty
                lbl_inv_4_PrinterLogs.Text = "#" & CStr(theLogs(ii - 1).orderIDProperty)
                lbl_time_4_PrinterLogs.Text = theLogs(ii - 1).dateNowProperty.ToString("HH:mm tt")
                lbl_sent_by_4_PrinterLogs.Text = theLogs(ii - 1).staffNameProperty
                displayPrinter_PrinterLogs(theLogs(ii - 1).kitchenNumberProperty, 4)
                btnReprint_4_PrinterLogs.Enabled = True
                lbl_printer_id_4_PrinterLogs.Text = CStr(theLogs(ii - 1).kitchenNumberProperty)
                If Not lbl_4_PrinterLogs.Text.Contains("==============" & vbNewLine & vbNewLine) Then
                    lbl_4_PrinterLogs.Text = lbl_4_PrinterLogs.Text.Replace("==============" & vbNewLine, "==============" & vbNewLine & vbNewLine)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Blanks all four slots and disables their reprint buttons, so a slot with no record cannot be
    ''' reprinted. The printer-id labels are not cleared; here they are read only by the reprint
    ''' handler, whose button stays disabled until a refresh fills the slot again.
    ''' </summary>
    Public Sub resetScreen_PrinterLogs()
        lbl_inv_1_PrinterLogs.Text = ""           'order number
        lbl_1_PrinterLogs.Text = ""          'order contents
        lbl_time_1_PrinterLogs.Text = ""          'time 
        lbl_sent_by_1_PrinterLogs.Text = ""       'sent by
        lbl_printer_1_PrinterLogs.Text = ""       'sent to Printer (#)
        btnReprint_1_PrinterLogs.Enabled = False

        lbl_inv_2_PrinterLogs.Text = ""
        lbl_2_PrinterLogs.Text = ""
        lbl_time_2_PrinterLogs.Text = ""
        lbl_sent_by_2_PrinterLogs.Text = ""
        lbl_printer_2_PrinterLogs.Text = ""
        btnReprint_2_PrinterLogs.Enabled = False

        lbl_inv_3_PrinterLogs.Text = ""
        lbl_3_PrinterLogs.Text = ""
        lbl_time_3_PrinterLogs.Text = ""
        lbl_sent_by_3_PrinterLogs.Text = ""
        lbl_printer_3_PrinterLogs.Text = ""
        btnReprint_3_PrinterLogs.Enabled = False

        lbl_inv_4_PrinterLogs.Text = ""
        lbl_4_PrinterLogs.Text = ""
        lbl_time_4_PrinterLogs.Text = ""
        lbl_sent_by_4_PrinterLogs.Text = ""
        lbl_printer_4_PrinterLogs.Text = ""
        btnReprint_4_PrinterLogs.Enabled = False
    End Sub
    ''' <summary>
    ''' Shows, in slot fromBox's printer label, the printer name configured in
    ''' Common.Constants.optionsDTO for a kitchen number. Numbers 0 to 7 map in order to the eight
    ''' properties below; for example, kitchen number 4 in slot 2 puts t_printerBProperty into
    ''' lbl_printer_2_PrinterLogs. Any other number leaves the label as resetScreen_PrinterLogs left
    ''' it, empty.
    ''' </summary>
    Public Sub displayPrinter_PrinterLogs(ByVal printerID As Integer, ByVal fromBox As Integer)
        ' The default is a new Label that is not on the form, so a fromBox outside 1 to 4 writes
        ' the name where nothing displays it.
        Dim theSelectedLabel As New System.Windows.Forms.Label
        If fromBox = 1 Then
            theSelectedLabel = lbl_printer_1_PrinterLogs
        ElseIf fromBox = 2 Then
            theSelectedLabel = lbl_printer_2_PrinterLogs
        ElseIf fromBox = 3 Then
            theSelectedLabel = lbl_printer_3_PrinterLogs
        ElseIf fromBox = 4 Then
            theSelectedLabel = lbl_printer_4_PrinterLogs
        End If
        Select Case printerID
            Case 0     'T_printerNameProperty
                theSelectedLabel.Text = Common.Constants.optionsDTO.T_printerNameProperty
            Case 1          'T_sentToPrinterBarProperty
                theSelectedLabel.Text = Common.Constants.optionsDTO.T_sentToPrinterBarProperty
            Case 2          'T_sentToPrinterPizzaProperty
                theSelectedLabel.Text = Common.Constants.optionsDTO.T_sentToPrinterPizzaProperty
            Case 3          't_printerAProperty
                theSelectedLabel.Text = Common.Constants.optionsDTO.t_printerAProperty
            Case 4          't_printerBProperty
                theSelectedLabel.Text = Common.Constants.optionsDTO.t_printerBProperty
            Case 5          't_printerCProperty
                theSelectedLabel.Text = Common.Constants.optionsDTO.t_printerCProperty
            Case 6          't_printerDProperty
                theSelectedLabel.Text = Common.Constants.optionsDTO.t_printerDProperty
            Case 7          't_printerEProperty
                theSelectedLabel.Text = Common.Constants.optionsDTO.t_printerEProperty
        End Select
    End Sub
    ''' <summary>
    ''' When barcodeFlag is 1, the click is passed to enterKeyPressed instead and no refresh
    ''' happens.
    ''' </summary>
    Private Sub btnRefresh_PrinterLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh_PrinterLogs.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        ' Resetting to 0 makes the fetch use the same starting value as doLoadPrinterLogs, not the
        ' first record's ID from the last refresh.
        theIndex_PrinterLogs = 0
        doRefresh_PrinterLogs()
    End Sub

    ''' <summary>
    ''' Resends slot 1's order to the printer it was first sent to, after a confirmation dialog; the
    ''' barcodeFlag check works as in the refresh handler.
    ''' </summary>
    Private Sub btnReprint_1_PrinterLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReprint_1_PrinterLogs.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        ' The panel is disabled while frmError is shown modally and re-enabled before the answer
        ' is checked, so it is usable again whether or not the user confirms. A returnClick of 2
        ' cancels.
        xPanel_PrinterLogs.Enabled = False
        frmError.lblError.Text = "You are about to resend this order to the " & lbl_printer_1_PrinterLogs.Text & " Printer." & vbNewLine & "Are you sure?"
        frmError.ShowDialog()
        xPanel_PrinterLogs.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub
        Dim theChosenPrinterLabel As New System.Windows.Forms.Label
        Dim theChosenPrinterID As Integer
        ' The button is enabled only after a refresh fills slot 1, so this label holds the kitchen
        ' number written by CStr, and CInt parses it back.
        theChosenPrinterID = CInt(lbl_printer_id_1_PrinterLogs.Text)
        theChosenPrinterLabel = lbl_1_PrinterLogs
        Dim printReceipt_DTO As New List(Of printOrderSmallDTO)
        Dim pro As New printOrderSmallDTO

        ' One printOrderSmallDTO carries the whole slot text as its line, with the reprinting
        ' staff name and time in place of the server and notes; the date and line gap are left
        ' empty.
        pro.ServerByProperty = "Reprinted by: " & theStaffName & ""
        pro.T_notesProperty = "Reprinted @: " & Now.ToString("HH:mm tt")
        pro.LineGapProperty = ""
        ' Line breaks go back to the literal backslash sequence the DAO supplied, undoing the
        ' conversion in doRefresh_PrinterLogs. The table name, rule, inserted blank line and
        ' dateSent travel as part of this text.
        pro.TheLineProperty = theChosenPrinterLabel.Text.Replace(vbNewLine, "\r\n")
        pro.T_dateProperty = ""
        printReceipt_DTO.Add(pro)
        ' The list is placed on the shared Common.doPrint member before printReceipt_Kitchen is
        ' called; the call's only argument is the printer number.
        Common.doPrint.printReceipt_DTO = printReceipt_DTO
        Common.doPrint.printReceipt_Kitchen(theChosenPrinterID)
    End Sub
End Class
