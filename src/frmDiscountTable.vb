' Lets staff pick a discount for one order, either as a percentage of the order total or as an
' amount typed on an on-screen keypad, and attach a reason note. The order total and order ID come
' in through shared fields. The chosen amount goes out through the shared amountEntered when the
' form closes. The percent buttons and the keypad both write the amount into lblAmount. Apply
' stores the note and then reads amountEntered back from that label, so the label is the single
' place that holds the current discount.
Imports JALRATIX.Common
Imports JALRATIX.DAO.Order
Imports System.Globalization

Public Class frmDiscountTable
    Private mainFunctions As New mainFunctions()

    ''' <summary>
    ''' The order total that percentage discounts are taken from; it is also shown in the window
    ''' title.
    ''' </summary>
    Public Shared orderTotal As Double
    ''' <summary>
    ''' Direction flag: 0 when "-" is selected and 1 when "+" is selected; Load resets it to 0.
    ''' </summary>
    Public Shared btnMinusPlus As Integer

    ''' <summary>
    ''' The percentage picked by a quick button, for example 15 for 15%; typing a non-zero amount on
    ''' the keypad resets it to 0.
    ''' </summary>
    Dim btnDiscount As Integer
    ''' <summary>
    ''' The result handed out by the form: Cancel sets it to 0, and Apply sets it to the numeric
    ''' value of lblAmount.
    ''' </summary>
    Public Shared amountEntered As Double
    Public Shared t_orderID As Int32

    Private orderDAO As New orderDAOImpl()

    ''' <summary>
    ''' The keypad value as a Double, converted from theLabel after each key press.
    ''' </summary>
    Public theAmount As Double
    ''' <summary>
    ''' Counts presses of the dot key so that only the first one adds a decimal point.
    ''' </summary>
    Dim DotEntered As Integer = 0
    ''' <summary>
    ''' The raw string typed on the keypad, for example "12.5".
    ''' </summary>
    Dim theLabel As String = ""

    Sub me_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        ' Chr(27) is the Escape key; marking the key as handled stops it going further before the
        ' form closes.
        If e.KeyChar = Chr(27) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub
    Private Sub frmMaintainClients_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub t_discount_note_GotFocus(sender As Object, e As EventArgs) Handles t_discount_note.GotFocus
        ' Highlights the note box while it has focus, and selects its text so that typing replaces
        ' it.
        t_discount_note.BackColor = Color.FromArgb(0, 173, 238)
        t_discount_note.SelectAll()
    End Sub

    Private Sub t_discount_note_LostFocus(sender As Object, e As EventArgs) Handles t_discount_note.LostFocus
        t_discount_note.BackColor = Color.White
    End Sub

    Private Sub frmDiscountOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Location = New Point(635, 22)
        ' Clears the shared results left over from an earlier use of the form before anything is
        ' chosen.
        btnMinusPlus = 0
        btnDiscount = 0
        amountEntered = 0

        ' Makes "-" the default direction and sets its button colors, the same as if the user had
        ' clicked it.
        btnMinus_Click(sender, e)
        Me.Text = "Order Total: " & String.Format("{0:C}", orderTotal) & " | ELRODEX POS"
        Label6.Text = frmMain.theStaffName & ", select then click Apply!"



        'TEMPORARY SO THAT ONLY ONE BRANCH CAN USE THIS AND NO ONE ELSE!!!!
        If (Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("RALMENEX")) Then
            ' Every percent and keypad button is enabled only for a business whose name matches,
            ' and then disabled again below when Constants.isAdmin is 0.
            btn_1_per.Enabled = True
            btn_2_per.Enabled = True
            btn_3_per.Enabled = True

            btn_10.Enabled = True
            btn_15.Enabled = True
            btn_20.Enabled = True
            btn_25.Enabled = True
            btn_50.Enabled = True

            btn_Dot.Enabled = True
            btn_0.Enabled = True
            btn_1.Enabled = True
            btn_2.Enabled = True
            btn_3.Enabled = True
            btn_4.Enabled = True
            btn_5.Enabled = True
            btn_6.Enabled = True
            btn_7.Enabled = True
            btn_8.Enabled = True
            btn_9.Enabled = True

            If Constants.isAdmin = 0 Then
                btn_1_per.Enabled = False
                btn_2_per.Enabled = False
                btn_3_per.Enabled = False

                btn_10.Enabled = False
                btn_15.Enabled = False
                btn_20.Enabled = False
                btn_25.Enabled = False
                btn_50.Enabled = False

                btn_Dot.Enabled = False
                btn_0.Enabled = False
                btn_1.Enabled = False
                btn_2.Enabled = False
                btn_3.Enabled = False
                btn_4.Enabled = False
                btn_5.Enabled = False
                btn_6.Enabled = False
                btn_7.Enabled = False
                btn_8.Enabled = False
                btn_9.Enabled = False
            End If
        End If

        ' Puts the starting focus on Cancel.
        btnCancel.Select()
    End Sub

    Private Sub t_discount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub btnMinus_Click(sender As Object, e As EventArgs) Handles btnMinus.Click
        ' The selected button is marked by its caption suffix and by the blue color; the other
        ' button goes back to green.
        btnMinus.Text = "- (selected)"
        btnPlus.Text = "+"

        btnMinus.BackColor = Color.FromArgb(0, 173, 238)
        btnPlus.BackColor = Color.FromArgb(132, 196, 71)

        btnMinusPlus = 0
    End Sub

    Private Sub btnPlus_Click(sender As Object, e As EventArgs) Handles btnPlus.Click
        btnMinus.Text = "-"
        btnPlus.Text = "+ (selected)"

        btnMinus.BackColor = Color.FromArgb(132, 196, 71)
        btnPlus.BackColor = Color.FromArgb(0, 173, 238)

        btnMinusPlus = 1
    End Sub

    ''' <summary>
    ''' Shows a percentage discount. It first clears the keypad entry to "0" so that typed digits
    ''' and a percentage are never mixed. Because theAmount is then 0, makeDouble keeps btnDiscount.
    ''' Example: orderTotal 80 with btnDiscount 15 gives 80 * 15 / 100 = 12, shown as currency.
    ''' </summary>
    Sub formatTotalDiscountHeader()
        theLabel = "0"
        DotEntered = 0
        ' Implicit conversion of the string "0" to the Double 0.
        theAmount = theLabel

        makeDouble()

        Dim discountAmount As Double
        discountAmount = orderTotal * btnDiscount / 100
        ' Overwrites the 0 that makeDouble just wrote, using the culture named in
        ' Constants.defaultCulture.
        lblAmount.Text = discountAmount.ToString("c", New CultureInfo(Constants.defaultCulture, False))

        t_discount_note.Select()
    End Sub

    'QUICK DISCOUNT BUTTONS
    '-----------------------
    Private Sub btn_1_per_Click(sender As Object, e As EventArgs) Handles btn_1_per.Click
        ' Each quick button only sets the percentage and hands the rest to
        ' formatTotalDiscountHeader.
        btnDiscount = 1
        formatTotalDiscountHeader()
    End Sub

    Private Sub btn_2_per_Click(sender As Object, e As EventArgs) Handles btn_2_per.Click
        btnDiscount = 2
        formatTotalDiscountHeader()
    End Sub

    Private Sub btn_50_Click(sender As Object, e As EventArgs) Handles btn_50.Click
        btnDiscount = 50
        formatTotalDiscountHeader()
    End Sub

    Private Sub btn_25_Click(sender As Object, e As EventArgs) Handles btn_25.Click
        btnDiscount = 25
        formatTotalDiscountHeader()
    End Sub

    Private Sub btn_20_Click(sender As Object, e As EventArgs) Handles btn_20.Click
        btnDiscount = 20
        formatTotalDiscountHeader()
    End Sub

    Private Sub btn_5_per_Click(sender As Object, e As EventArgs) Handles btn_5_per.Click
        btnDiscount = 5
        formatTotalDiscountHeader()
    End Sub

    Private Sub btn_10_Click(sender As Object, e As EventArgs) Handles btn_10.Click
        btnDiscount = 10
        formatTotalDiscountHeader()
    End Sub

    Private Sub btn_15_Click(sender As Object, e As EventArgs) Handles btn_15.Click
        btnDiscount = 15
        formatTotalDiscountHeader()
    End Sub

    Private Sub btn_3_per_Click(sender As Object, e As EventArgs) Handles btn_3_per.Click
        btnDiscount = 3
        formatTotalDiscountHeader()
    End Sub

    'QUICK DISCOUNT BUTTONS
    '-----------------------
    
    
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' A cancelled form reports no discount.
        amountEntered = 0
        Me.Close()
    End Sub

    Private Sub btnApply_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        Try
            ' The note always names the staff member; the reason part is added only when the note
            ' box holds more than spaces.
            Dim theReason As String = "By: " & frmMain.theStaffName & ":: "
            If t_discount_note.Text.Trim <> "" Then
                theReason = theReason & "Reason- " & t_discount_note.Text.Trim
            End If

            ' The note is saved before the amount is read, and any failure is swallowed, so the
            ' amount is still taken even if saving the note fails.
            orderDAO.addOrderDiscountNote(t_orderID, theReason)
        Catch ex As Exception
            'ignore
        End Try


        Try
            ' Converts the currency-formatted label text back to a Double; if the conversion
            ' throws, the amount falls back to 0.
            amountEntered = lblAmount.Text
        Catch ex As Exception
            amountEntered = 0
        End Try

        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows the typed amount as currency. A non-zero typed amount drops any percentage that was
    ''' picked, so the last input wins.
    ''' </summary>
    Sub makeDouble()
        lblAmount.Text = theAmount.ToString("c", New CultureInfo(Constants.defaultCulture, False))

        If theAmount <> 0 Then
            btnDiscount = 0
        End If

        t_discount_note.Select()
    End Sub

    'calculator code
    Private Sub btn_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_1.Click
        ' Each digit key appends to the raw string and converts it. Example: 1, 2, dot, 5 gives
        ' "12.5", which becomes 12.5. After a percent button the string starts as "0", so pressing
        ' 5 gives "05", which becomes 5.
        theLabel = theLabel + "1"
        theAmount = theLabel
        makeDouble()
    End Sub

    Private Sub btn_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_2.Click
        theLabel = theLabel + "2"
        theAmount = theLabel
        makeDouble()
    End Sub

    Private Sub btn_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_3.Click
        theLabel = theLabel + "3"
        theAmount = theLabel
        makeDouble()
    End Sub

    Private Sub btn_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_4.Click
        theLabel = theLabel + "4"
        theAmount = theLabel
        makeDouble()
    End Sub

    Private Sub btn_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_5.Click
        theLabel = theLabel + "5"
        theAmount = theLabel
        makeDouble()
    End Sub

    Private Sub btn_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_6.Click
        theLabel = theLabel + "6"
        theAmount = theLabel
        makeDouble()
    End Sub

    Private Sub btn_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_7.Click
        theLabel = theLabel + "7"
        theAmount = theLabel
        makeDouble()
    End Sub

    Private Sub btn_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_8.Click
        theLabel = theLabel + "8"
        theAmount = theLabel
        makeDouble()
    End Sub

    Private Sub btn_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_9.Click
        theLabel = theLabel + "9"
        theAmount = theLabel
        makeDouble()
    End Sub

    Private Sub btn_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_0.Click
        theLabel = theLabel + "0"
        theAmount = theLabel
        makeDouble()
    End Sub

    Private Sub btn_Dot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Dot.Click
        ' DotEntered is reset only by formatTotalDiscountHeader, so within one entry a second dot
        ' adds nothing.
        DotEntered = DotEntered + 1
        If DotEntered = 1 Then
            theLabel = theLabel + "."
            ' A lone "." is not converted because it is not a number. "12." converts to 12, and a
            ' conversion error leaves the previous amount in place.
            If theLabel <> "." Then
                Try
                    theAmount = theLabel
                Catch ex As Exception
                    'just ignore
                End Try
            End If
        End If
        makeDouble()
    End Sub

    Private Sub t_discount_note_Click(sender As Object, e As EventArgs) Handles t_discount_note.Click
        ' Clicking the note box opens the reason picker as a modal dialog.
        frmDiscountReason.ShowDialog()
    End Sub

    Private Sub presetDiscount12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles presetDiscount12.Click
        ' Each preset button writes a fixed reason into the note and puts focus back on the note
        ' box, where it is highlighted and selected.
        t_discount_note.Text = "Other"
        t_discount_note.Select()
    End Sub

    Private Sub presetDiscount11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles presetDiscount11.Click
        t_discount_note.Text = "Friends"
        t_discount_note.Select()
    End Sub

    Private Sub presetDiscount10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles presetDiscount10.Click
        t_discount_note.Text = "Misc2"
        t_discount_note.Select()
    End Sub

    Private Sub presetDiscount9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles presetDiscount9.Click
        t_discount_note.Text = "Misc1"
        t_discount_note.Select()
    End Sub

    Private Sub presetDiscount8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles presetDiscount8.Click
        t_discount_note.Text = "Loyalty"
        t_discount_note.Select()
    End Sub

    Private Sub presetDiscount7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles presetDiscount7.Click
        t_discount_note.Text = "Owner Discount"
        t_discount_note.Select()
    End Sub

    Private Sub presetDiscount6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles presetDiscount6.Click
        t_discount_note.Text = "Business Partner"
        t_discount_note.Select()
    End Sub

    Private Sub presetDiscount5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles presetDiscount5.Click
        t_discount_note.Text = "Promotion"
        t_discount_note.Select()
    End Sub

    Private Sub presetDiscount4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles presetDiscount4.Click
        t_discount_note.Text = "Family Discount"
        t_discount_note.Select()
    End Sub

    Private Sub presetDiscount2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles presetDiscount2.Click
        t_discount_note.Text = "Weekly Specials"
        t_discount_note.Select()
    End Sub

    Private Sub presetDiscount1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles presetDiscount1.Click
        t_discount_note.Text = "Staff Discount"
        t_discount_note.Select()
    End Sub

    Private Sub presetDiscount3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles presetDiscount3.Click
        t_discount_note.Text = "Not sure, was accidental"
        t_discount_note.Select()
    End Sub

End Class
