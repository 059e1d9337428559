Public Class frmGiftVouchers

    ' Referencing variables.
    Dim mainFunctions As New Common.mainFunctions
    ''' <summary>
    ''' This holds the characters received since the last "~".
    ''' </summary>
    Dim barcodeData As String
    ''' <summary>
    ''' This is 1 between a "~" and the Enter that ends a scan, otherwise 0.
    ''' </summary>
    Dim barcodeFlag = 0

    ' [Week 1, Worksheet 2]
    ' Declared this variable so that it is accessible anywhere in this class.
    Public Shared orderRemaining As Double

    ''' <summary>
    ''' This is the remaining balance of the voucher last found. Save refuses any larger amount.
    ''' </summary>
    Private maximumValue As Double

    ' Current selected voucher.
    Private currentVoucher As String

    ' This way whenever any of the numeric buttons is clicked
    ' that value will automatically be passed on to the text box
    ' that last received the focus.
    Dim txt As TextBox = t_search

    Private Sub frmGiftVouchers_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The instance is disposed on close, so it cannot be shown again after closing.
        Me.Dispose()
    End Sub

    ' Key event arguments.
    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        If e.KeyChar = ChrW(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        ElseIf e.KeyChar = ChrW(Keys.Enter) Then
            If t_search.Focused Then
                Me.btnSearch_Click(sender, e)
            End If
        End If


        If e.KeyChar = ChrW(13) Then
            ' Only an Enter pressed while t_search already has the focus runs a search.
            If t_search.Focused Then
                Me.btnSearch_Click(sender, e)
            End If
        End If

        Try
            ' "~" starts a scan. Every key after it is buffered until Enter, and the "~" itself is
            ' not stored.
            If e.KeyChar.ToString = "~" Then
                barcodeData = ""
                barcodeFlag = 1
            ElseIf e.KeyChar = ChrW(13) And barcodeFlag = 1 Then
                barcodeFlag = 0
                e.Handled = True
                If barcodeData <> "" Then
                    enterKeyPressed()
                End If
            End If
        Catch ex As Exception

        End Try

        ' While a scan is being collected, each key is swallowed so it never reaches the focused
        ' text box.
        If barcodeFlag = 1 Then
            If Not e.KeyChar.ToString.Equals("~") Then
                barcodeData = barcodeData & e.KeyChar.ToString
            End If
            e.Handled = True
        End If

    End Sub

    ' This piece of code will handle the scanning of special cards.
    Public Sub enterKeyPressed()

        barcodeFlag = 0

        ' A "~" followed at once by Enter leaves the search text unchanged.
        If barcodeData <> "" Then
            ' Set the data from the scanner to a textbox.
            t_search.Text = barcodeData
        End If

    End Sub

    ' Change the color of the text box.
    Private Sub t_search_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_search.GotFocus
        Me.t_search.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.t_search.SelectAll()
        ' Only this handler assigns txt, so the number pad always types into the search box, never
        ' into t_value.
        txt = t_search
    End Sub

    ' Change the color of the text box.
    Private Sub t_search_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_search.LostFocus
        Me.t_search.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
    End Sub

    ' Change the color of the text box.
    Private Sub t_value_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_value.GotFocus
        Me.t_value.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.t_value.SelectAll()
    End Sub

    ' Change the color of the text box.
    Private Sub t_value_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_value.LostFocus
        Me.t_value.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
    End Sub

    Private Sub t_value_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_value.KeyPress

        ' Check if the number entered is a Double
        mainFunctions.checkIfNumberIsDouble(sender, e)

    End Sub

    Private Sub frmAwayLogs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Initially hide the panel.
        pnl_search.Visible = False

        ' Only show the text for the customers current vouchers IF there are
        ' any vouchers.
        If frmMain.voucherToUse.Count > 0 Then

            ' This lists the vouchers already applied to the order, with amounts in the current
            ' culture's currency format.
            lblPreviousVouchers.Text = "Current Gift Voucher for this order:" + ChrW(13) + ChrW(10)

            For I = 0 To frmMain.voucherToUse.Count - 1
                lblPreviousVouchers.Text += "Voucher#: " + frmMain.voucherToUse.Item(I).t_voucherIDProperty + ", amount: " + String.Format("{0:C}", frmMain.voucherToUse.Item(I).t_voucherAmountProperty) + ChrW(13) + ChrW(10)
            Next

        Else
            lblPreviousVouchers.Text = "There are no Gift Vouchers" + ChrW(13) + ChrW(10) + "used for this order yet!"
        End If

        ' The form starts with the cursor in the search box, so typing or scanning lands there.
        t_search.Select()

    End Sub

    ''' <summary>
    ''' Each keystroke runs a lookup. Errors are swallowed so typing is not interrupted, and the
    ''' panel stays hidden after a failed lookup.
    ''' </summary>
    Private Sub t_search_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_search.TextChanged

        ' Search for the giftCard.
        Try
            doSearch()
        Catch ex As Exception

        End Try

    End Sub


    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        ' Do the search.
        doSearch()

    End Sub

    Public Sub doSearch()

        ' If the vendor scanned a card instead of typing in 
        ' the gift voucher number, handle it as such.
        If barcodeFlag = 1 Then

            ' A scan is still being collected, so this only copies the buffered barcode into
            ' t_search. That text change raises TextChanged, which calls doSearch again with the
            ' flag cleared and runs the real lookup.
            enterKeyPressed()

        Else

            ' Hide the pnl initially.
            pnl_search.Visible = False

            ' First make sure the textbox is not empty.
            If Not t_search.Text.Trim = "" Then

                ' Call the method in the DAO to check if the data exists.
                Dim searchResults As New List(Of DTO.Customer.giftVoucherDTO)
                Dim searchDAO As New DAO.Customer.CustomerDAOImpl

                ' Get the data.
                searchResults = searchDAO.searchVoucherToUse(t_search.Text)

                ' With no match the panel stays hidden, and Save reads a hidden panel as no
                ' voucher found.
                If searchResults.Count > 0 Then

                    ' Only the first match is used, even when lblCount reports several.
                    currentVoucher = searchResults.Item(0).t_voucherIDProperty

                    ' Show the panel.
                    pnl_search.Visible = True
                    ' Set the value from the DB to the text box.
                    lblID.Text = searchResults.Item(0).t_voucherIDProperty

                    ' If the vendor name has
                    If Not searchResults.Item(0).t_fromProperty.Trim = "" Then
                        lbl_name.Text = searchResults.Item(0).t_nameProperty + " (from: " + searchResults.Item(0).t_fromProperty + ")"
                    Else
                        lbl_name.Text = searchResults.Item(0).t_nameProperty
                    End If

                    ' The date is formatted in the current culture's long date style.
                    lbl_expiry.Text = "Expires: " + FormatDateTime(searchResults.Item(0).t_dateProperty, DateFormat.LongDate)

                    ' VoucherAmount
                    t_value.Text = searchResults.Item(0).t_remainingProperty
                    lbl_voucher_value.Text = "Voucher Value: " + String.Format("{0:C}", CDbl(searchResults.Item(0).t_valueProperty))

                    ' If the number is bigger than the
                    ' maximum amount, set it back to the
                    ' maximium amount.
                    maximumValue = searchResults.Item(0).t_remainingProperty

                    lblCount.Text = "** " & searchResults.Count & " record(s) found ** "

                End If

            End If

        End If

    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click

        ' While a scan is in progress, Save only finishes the scan and does not apply a voucher.
        If barcodeFlag = 1 Then

            enterKeyPressed()

        Else

            ' If the search panel was visible
            ' that means that it was able to find
            ' the record.
            If pnl_search.Visible Then

                ' Make sure the value is not nothing.
                If Not t_value.Text = "" Then

                    ' First check if there is a value in the
                    ' giftCard.
                    If t_value.Text > 0 Then

                        ' First make sure if the voucher is being used twice, display error message.
                        Dim search As Integer = 0
                        Dim I As Integer = 0
                        Dim count = frmMain.voucherToUse.Count - 1

                        ' A voucher ID already on the order is rejected, so one voucher cannot be
                        ' applied twice to the same order.
                        Do While I <= count
                            If frmMain.voucherToUse.Item(I).t_voucherIDProperty = currentVoucher Then
                                search = 1
                                Exit Do
                            End If
                            I += 1
                        Loop

                        If search = 1 Then

                            frmError.lblError.Text = "Voucher " & currentVoucher & " is already in use!"
                            ' This form is hidden while the message shows modally, then shown
                            ' again so the cashier can correct the entry.
                            Me.Hide()
                            frmError.ShowDialog()
                            Me.Show()
                            Exit Sub

                        Else

                            ' Extra check.
                            If t_value.Text > maximumValue Then
                                frmInformation.lblInformation.Text = "This voucher value is " & String.Format("{0:C}", maximumValue) & ". Please enter a different amount."
                                Me.Hide()
                                frmInformation.ShowDialog()
                                Me.Show()
                                Exit Sub
                            End If

                            ' If the entered amount is bigger than the orderRemaining, set it to the 
                            ' orderRemaining.
                            If t_value.Text > orderRemaining Then
                                ' Example: the balance is 50, the amount due is 30 and the cashier
                                ' enters 40. The 50 cap passes, then the amount is cut to 30.
                                t_value.Text = orderRemaining
                            End If

                            ' Create a new gift voucher instance.
                            Dim newGiftVoucher As New DTO.Customer.voucherToUseDTO

                            ' Add it to the collection.
                            newGiftVoucher.t_voucherIDProperty = currentVoucher
                            newGiftVoucher.t_voucherAmountProperty = t_value.Text

                            ' Add to the global array.
                            frmMain.voucherToUse.Add(newGiftVoucher)

                            ' And now close the form.
                            Me.Close()

                        End If

                    End If

                End If

            End If

            ' Every path that did not exit early reaches this line. Save with no voucher found, or
            ' with an empty or zero amount, closes without adding anything.
            Me.Close()

        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' While a scan is in progress, Cancel only finishes the scan and leaves the form open.
        If barcodeFlag = 1 Then

            enterKeyPressed()

        Else

            Me.Close()

        End If

    End Sub

    Private Sub delivery_KeyboardClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delivery_Button1.Click, delivery_Button31.Click, delivery_Button32.Click, delivery_Button33.Click, delivery_Button34.Click, delivery_Button35.Click, delivery_Button36.Click, delivery_Button37.Click, delivery_Button38.Click, delivery_Button39.Click, delivery_Button28.Click

        Dim sendingButton As Button = CType(sender, Button)

        If sendingButton.Text = "A" Then
            txt.Text += "A"
        ElseIf sendingButton.Text = "B" Then
            txt.Text += "B"
        ElseIf sendingButton.Text = "C" Then
            txt.Text += "C"
        ElseIf sendingButton.Text = "D" Then
            txt.Text += "D"
        ElseIf sendingButton.Text = "E" Then
            txt.Text += "E"
        ElseIf sendingButton.Text = "F" Then
            txt.Text += "F"
        ElseIf sendingButton.Text = "G" Then
            txt.Text += "G"
        ElseIf sendingButton.Text = "H" Then
            txt.Text += "H"
        ElseIf sendingButton.Text = "I" Then
            txt.Text += "I"
        ElseIf sendingButton.Text = "J" Then
            txt.Text += "J"
        ElseIf sendingButton.Text = "K" Then
            txt.Text += "K"
        ElseIf sendingButton.Text = "L" Then
            txt.Text += "L"
        ElseIf sendingButton.Text = "M" Then
            txt.Text += "M"
        ElseIf sendingButton.Text = "N" Then
            txt.Text += "N"
        ElseIf sendingButton.Text = "O" Then
            txt.Text += "O"
        ElseIf sendingButton.Text = "P" Then
            txt.Text += "P"
        ElseIf sendingButton.Text = "Q" Then
            txt.Text += "Q"
        ElseIf sendingButton.Text = "R" Then
            txt.Text += "R"
        ElseIf sendingButton.Text = "S" Then
            txt.Text += "S"
        ElseIf sendingButton.Text = "T" Then
            txt.Text += "T"
        ElseIf sendingButton.Text = "U" Then
            txt.Text += "U"
        ElseIf sendingButton.Text = "V" Then
            txt.Text += "V"
        ElseIf sendingButton.Text = "W" Then
            txt.Text += "W"
        ElseIf sendingButton.Text = "X" Then
            txt.Text += "X"
        ElseIf sendingButton.Text = "Y" Then
            txt.Text += "Y"
        ElseIf sendingButton.Text = "Z" Then
            txt.Text += "Z"
        ElseIf sendingButton.Text = "@" Then
            txt.Text += "@"
        ElseIf sendingButton.Text = "." Then
            txt.Text += "."
        ElseIf sendingButton.Text = "0" Then
            txt.Text += "0"
        ElseIf sendingButton.Text = "1" Then
            txt.Text += "1"
        ElseIf sendingButton.Text = "2" Then
            txt.Text += "2"
        ElseIf sendingButton.Text = "3" Then
            txt.Text += "3"
        ElseIf sendingButton.Text = "4" Then
            txt.Text += "4"
        ElseIf sendingButton.Text = "5" Then
            txt.Text += "5"
        ElseIf sendingButton.Text = "6" Then
            txt.Text += "6"
        ElseIf sendingButton.Text = "7" Then
            txt.Text += "7"
        ElseIf sendingButton.Text = "8" Then
            txt.Text += "8"
        ElseIf sendingButton.Text = "9" Then
            txt.Text += "9"
        ElseIf sendingButton.Text = "SPACE" Then
            txt.Text += " "
        ElseIf sendingButton.Text = "&Backspace" Then 'the ampersand (&) allows us to underline the next letter in the text.
            ' Backspace on an empty box does nothing.
            If Not txt.Text = "" Then
                txt.Text = txt.Text.Substring(0, txt.Text.Length - 1)
            End If
        End If

        ' Clicking a pad button takes the focus. Handing it back to t_search keeps keyboard and
        ' scanner input going there.
        If txt.Name = t_search.Name Then
            t_search_GotFocus(sender, e)
            t_search.Select()
        End If

    End Sub
    
End Class
