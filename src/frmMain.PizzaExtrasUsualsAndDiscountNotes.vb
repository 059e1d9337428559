' Drives the custom pizza price labels and four overlay panels on the main form: saving an order
' as a customer's usual, entering a discount reason, loading a stored usual into the cart, and
' placing the recall panel. Pizza prices are kept as currency text in labels, and the half-option
' and quantity handlers both lead into the extra-charges TextChanged handler, which rebuilds the
' total from those labels. Each overlay is shown by disabling xPanel_Main and moving the panel to
' a visible point, and hidden by moving it to (5000, 5000) and re-enabling the main panel. Every
' click handler here first checks barcodeFlag and, when it is 1, passes the event to
' enterKeyPressed instead of acting. The usual-related fields carry customer and order IDs from
' the panels' load routines to their buttons.
Imports JALRATIX.Common
Imports System.Data.SqlClient
Imports JALRATIX.DAO.Order
Imports JALRATIX.DAO.Menu
Imports JALRATIX.DAO.Customer


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to 1 once a stored usual has been loaded into the cart by btnSkip_SelectUsual_Click;
    ''' nothing here resets it.
    ''' </summary>
    Dim isUsual As Integer
    ''' <summary>
    ''' Order ID of the chosen usual, taken from grid column 2. Being Shared, it keeps its value
    ''' between selections.
    ''' </summary>
    Public Shared usualID As Integer
    ''' <summary>
    ''' Customer and order that btnSave_Usuals_Click passes to saveUsual; the name two lines below
    ''' fills the question text in doLoadUsuals.
    ''' </summary>
    Dim customerID_Usuals As Integer
    Dim orderID_Usuals As Integer
    Dim customerName_Usuals As String
    ''' <summary>
    ''' Customer whose usuals doLoadSelectUsual lists.
    ''' </summary>
    Dim customerID_SelectUsual As Integer
    ''' <summary>
    ''' Zero places the recall panel near the top centre and makes doHideRecall do nothing; any
    ''' other value puts it at (15, 20) and lets doHideRecall move it off screen.
    ''' </summary>
    Dim comingFromRecall As Integer
    Dim recallLevel As Integer

    ''' <summary>
    ''' Rebuilds the custom pizza total from the original, extra-charge and half labels, times the
    ''' quantity. It runs on every change to the extra-charges text, including the changes made by
    ''' the half-option handler, and on every quantity change. Any parse failure, such as a
    ''' non-numeric quantity, ends in the Catch and blanks the total.
    ''' </summary>
    Private Sub lblExtraCharges_CustomPizza_change(sender As System.Object, e As System.EventArgs) Handles lblExtraCharges_CustomPizza.TextChanged
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        Try
            Dim theQty As Integer = 1
            ' Blank labels become "0" so CDbl can read them; setting the extra-charges label here
            ' raises this same handler again, which then finds "0" and runs through.
            If lblOriginal_CustomPizza.Text = "" Then lblOriginal_CustomPizza.Text = "0"
            If lblExtraCharges_CustomPizza.Text = "" Then lblExtraCharges_CustomPizza.Text = "0"
            If lblHalf_CustomPizza.Text = "" Then lblHalf_CustomPizza.Text = "0"

            If cboQty_CustomPizza.Text = "" Then
                theQty = 1
            Else
                ' Implicit conversion of the quantity text; text that is not a whole number throws
                ' into the Catch.
                theQty = cboQty_CustomPizza.Text
            End If

            If rd5_CustomPizza.Checked Then
                ' The surcharge is read from the checkbox caption, so the caption must keep "($"
                ' before the amount and ")." after it. Unlike the CheckedChanged handler, nothing
                ' checks for the markers here, so a caption without them throws and the Catch
                ' clears the total.
                Dim halfAmount As Double = rd5_CustomPizza.Text.Substring(rd5_CustomPizza.Text.IndexOf("($") + 2, rd5_CustomPizza.Text.IndexOf(").") - (rd5_CustomPizza.Text.IndexOf("($") + 2))
                ' Half discount: the negative of half the original plus half of the extras other
                ' than the surcharge, so the surcharge stays in full. With original 20 and extras
                ' 6, of which the surcharge is 2: -(20/2 + (6 - 2)/2) = -12, and the total below
                ' is 20 + 6 - 12 = 14.
                lblHalf_CustomPizza.Text = String.Format("{0:C}", (((CDbl(lblOriginal_CustomPizza.Text) / 2) + (CDbl(lblExtraCharges_CustomPizza.Text) - halfAmount) / 2) * -1))
            End If

            ' The labels hold currency-formatted text, which CDbl reads back as numbers. The sum
            ' is stored, read back and multiplied by the quantity, so quantity 2 in the example
            ' above gives 28.
            lblTotal_CustomPizza.Text = CDbl(lblOriginal_CustomPizza.Text) + CDbl(lblExtraCharges_CustomPizza.Text) + CDbl(lblHalf_CustomPizza.Text)
            lblTotal_CustomPizza.Text = String.Format("{0:C}", CDbl(CDbl(lblTotal_CustomPizza.Text) * theQty))
        Catch ex As Exception
            lblTotal_CustomPizza.Text = ""
        End Try

    End Sub

    ''' <summary>
    ''' Handles the quantity box's TextChanged, so typed and selected quantities both recompute
    ''' through the extra-charges handler.
    ''' </summary>
    Private Sub cboQty_CustomPizza_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboQty_CustomPizza.TextChanged
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        lblExtraCharges_CustomPizza_change(sender, e)
    End Sub

    ''' <summary>
    ''' Toggling the half option first forces quantity 1, and selecting index 0 changes the quantity
    ''' text, which already triggers a recompute. It then adds or removes the surcharge named in the
    ''' checkbox caption.
    ''' </summary>
    Private Sub rd5_CustomPizza_CheckedChanged_1(sender As System.Object, e As System.EventArgs) Handles rd5_CustomPizza.CheckedChanged
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        If cboQty_CustomPizza.Text <> "1" Then
            cboQty_CustomPizza.SelectedIndex = 0
        End If
        ' The surcharge lies between "($" and ")." in the caption. For a caption ending "($2.50)."
        ' the Substring starts just past "($" and runs up to ")." giving 2.5. Without both markers
        ' no amount is moved and the extras are only reformatted.
        If rd5_CustomPizza.Text.Contains("($") And rd5_CustomPizza.Text.Contains(").") Then
            Dim halfAmount As Double = rd5_CustomPizza.Text.Substring(rd5_CustomPizza.Text.IndexOf("($") + 2, rd5_CustomPizza.Text.IndexOf(").") - (rd5_CustomPizza.Text.IndexOf("($") + 2))

            If rd5_CustomPizza.Checked Then
                ' String + Double in VB adds numerically, so "6" + 2.5 stores "8.5". This
                ' assignment and the reformat below each raise the extra-charges TextChanged
                ' handler.
                lblExtraCharges_CustomPizza.Text += halfAmount
            Else
                lblExtraCharges_CustomPizza.Text -= halfAmount
            End If
        End If
        lblExtraCharges_CustomPizza.Text = String.Format("{0:C}", CDbl(lblExtraCharges_CustomPizza.Text))
        ' When unchecked, the TextChanged runs above still used the old negative half amount,
        ' because that handler only recomputes the half while the box is checked. So the half is
        ' zeroed and the total rebuilt here.
        If rd5_CustomPizza.Checked = False Then
            Dim theQty As Integer = 1
            If cboQty_CustomPizza.Text = "" Then
                theQty = 1
            Else
                theQty = cboQty_CustomPizza.Text
            End If
            lblHalf_CustomPizza.Text = String.Format("{0:C}", 0)
            lblTotal_CustomPizza.Text = CDbl(lblOriginal_CustomPizza.Text) + CDbl(lblExtraCharges_CustomPizza.Text) + CDbl(lblHalf_CustomPizza.Text)
            lblTotal_CustomPizza.Text = String.Format("{0:C}", CDbl(CDbl(lblTotal_CustomPizza.Text) * theQty))
        End If
    End Sub

    ''' <summary>
    ''' Zeroes the total and then runs the normal OK handler, so the pizza goes through the same
    ''' path with a total of 0.
    ''' </summary>
    Private Sub btnFree_CustomPizza_Click(sender As System.Object, e As System.EventArgs) Handles btnFree_CustomPizza.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        lblTotal_CustomPizza.Text = "0"
        Call btnOK_CustomPizza_Click(sender, e)
    End Sub


    ''' <summary>
    ''' Shows the save-as-usual panel over a disabled main panel and focuses the name box, whose
    ''' GotFocus handler selects its text.
    ''' </summary>
    Sub doLoadUsuals()
        xPanel_Main.Enabled = False
        xPanel_Usuals.Location = New Point(147, 68)
        lblInformation_Usuals.Text = "By the way, did you want to add this order to " + customerName_Usuals + "'s usual orders?"
        t_name_Usuals.Select()
    End Sub

    ''' <summary>
    ''' (5000, 5000) puts the panel outside the visible area; every overlay here is hidden with the
    ''' same point.
    ''' </summary>
    Sub doHideUsuals()
        xPanel_Usuals.Location = New Point(5000, 5000)
        xPanel_Main.Enabled = True
    End Sub

    ''' <summary>
    ''' Highlights the box and selects its text so the next keystroke replaces it.
    ''' </summary>
    Private Sub t_name_Usuals_GotFocus(sender As System.Object, e As System.EventArgs) Handles t_name_Usuals.GotFocus
        t_name_Usuals.BackColor = Color.FromArgb(0, 173, 238)
        t_name_Usuals.SelectAll()
    End Sub

    Private Sub t_name_Usuals_LostFocus(sender As System.Object, e As System.EventArgs) Handles t_name_Usuals.LostFocus
        t_name_Usuals.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub btnSave_Usuals_Click(sender As System.Object, e As System.EventArgs) Handles btnSave_Usuals.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        ' A blank or whitespace-only name is refused with a message, and the panel stays open.
        If t_name_Usuals.Text.Trim = "" Then
            lblInformation.Text = "Please enter a Friendly Name."
            doLoadInformation()
            Exit Sub
        End If
        Dim customerDao As New DAO.Customer.CustomerDAOImpl
        ' Apostrophes are doubled the same way for the lookup and the save, so the duplicate check
        ' compares the text that would be stored. A result of 0 lets the save go ahead; any other
        ' result keeps the panel open with a message.
        If customerDao.checkUsualName(customerID_Usuals, t_name_Usuals.Text.Replace("'", "''")) = 0 Then
            customerDao.saveUsual(customerID_Usuals, orderID_Usuals, t_name_Usuals.Text.Replace("'", "''"))
            doHideUsuals()
        Else
            lblInformation.Text = "Friendly name already exists, please enter a different name."
            doLoadInformation()
        End If
    End Sub

    ''' <summary>
    ''' Closes the panel without saving a usual.
    ''' </summary>
    Private Sub btnCancel_Usuals_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel_Usuals.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        doHideUsuals()
    End Sub

    ''' <summary>
    ''' Opens the discount-reason panel. The box is filled only when there is a loyalty discount;
    ''' otherwise it keeps whatever text it last held. With customerDiscount 10 the text is
    ''' "**Loyalty - ", then the customer button's caption, then " : 10%.".
    ''' </summary>
    Sub doLoadDiscountNote()
        xPanel_Main.Enabled = False
        xPanel_DiscoutNote.Location = New Point(147, 68)
        If customerDiscount > 0 Then
            t_name_DiscountNote.Text = "**Loyalty - " & btnMyCustomer.Text.Trim & " : " & customerDiscount & "%."
        End If
        lblInformation_DiscountNote.Text = theStaffName + ", please enter a discount reason, or select a preset favorite."
        t_name_DiscountNote.Select()
    End Sub

    ''' <summary>
    ''' Hiding this panel always calls createOrder, so closing it this way is what places the order.
    ''' btnCancelDiscountForTA_Click repeats the hide steps without that call.
    ''' </summary>
    Sub doHideDiscountNote()
        xPanel_DiscoutNote.Location = New Point(5000, 5000)
        xPanel_Main.Enabled = True
        Call createOrder()
    End Sub

    Private Sub t_name_DiscountNote_GotFocus(sender As System.Object, e As System.EventArgs) Handles t_name_DiscountNote.GotFocus
        t_name_DiscountNote.BackColor = Color.FromArgb(0, 173, 238)
        t_name_DiscountNote.SelectAll()
    End Sub

    Private Sub t_name_DiscountNote_LostFocus(sender As System.Object, e As System.EventArgs) Handles t_name_DiscountNote.LostFocus
        t_name_DiscountNote.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub btnPrintReport_DiscountNote_Click(sender As System.Object, e As System.EventArgs) Handles btnApply_DiscountNote.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If

        ' Line breaks are removed; addDiscountNotesToOrder passes the note as a parameter. An empty
        ' note is stored as "** no note **", so the order always gets some note.
        discountNote = t_name_DiscountNote.Text.Replace(vbNewLine, "")
        If discountNote = "" Then
            discountNote = "** no note **"
        End If

        ' doHideDiscountNote creates the order, which sets theNewOrderID; the note goes on that order.
        doHideDiscountNote()

        Dim orderDao As New DAO.Order.orderDAOImpl()
        orderDao.addDiscountNotesToOrder(theNewOrderID, discountNote)
    End Sub

    ''' <summary>
    ''' Closes the discount panel without creating the order or storing a note.
    ''' </summary>
    Private Sub btnCancelDiscountForTA_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelDiscountForTA.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If

        xPanel_DiscoutNote.Location = New Point(5000, 5000)
        xPanel_Main.Enabled = True
    End Sub

    ''' <summary>
    ''' Each preset button puts a fixed reason in the note box and focuses it. The GotFocus handler
    ''' selects that text, so the user can apply it or type over it.
    ''' </summary>
    Private Sub presetDiscount12_Click(sender As System.Object, e As System.EventArgs) Handles presetDiscount12.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        t_name_DiscountNote.Text = "Other"
        t_name_DiscountNote.Select()
    End Sub

    Private Sub presetDiscount11_Click(sender As System.Object, e As System.EventArgs) Handles presetDiscount11.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        t_name_DiscountNote.Text = "Friends"
        t_name_DiscountNote.Select()
    End Sub

    Private Sub presetDiscount10_Click(sender As System.Object, e As System.EventArgs) Handles presetDiscount10.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        t_name_DiscountNote.Text = "Misc2"
        t_name_DiscountNote.Select()
    End Sub

    Private Sub presetDiscount9_Click(sender As System.Object, e As System.EventArgs) Handles presetDiscount9.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        t_name_DiscountNote.Text = "Misc1"
        t_name_DiscountNote.Select()
    End Sub

    Private Sub presetDiscount8_Click(sender As System.Object, e As System.EventArgs) Handles presetDiscount8.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        t_name_DiscountNote.Text = "Loyalty"
        t_name_DiscountNote.Select()
    End Sub

    Private Sub presetDiscount7_Click(sender As System.Object, e As System.EventArgs) Handles presetDiscount7.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        t_name_DiscountNote.Text = "Owner Discount"
        t_name_DiscountNote.Select()
    End Sub

    Private Sub presetDiscount6_Click(sender As System.Object, e As System.EventArgs) Handles presetDiscount6.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        t_name_DiscountNote.Text = "Business Partner"
        t_name_DiscountNote.Select()
    End Sub

    Private Sub presetDiscount5_Click(sender As System.Object, e As System.EventArgs) Handles presetDiscount5.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        t_name_DiscountNote.Text = "Promotion"
        t_name_DiscountNote.Select()
    End Sub

    Private Sub presetDiscount4_Click(sender As System.Object, e As System.EventArgs) Handles presetDiscount4.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        t_name_DiscountNote.Text = "Family Discount"
        t_name_DiscountNote.Select()
    End Sub

    Private Sub presetDiscount3_Click(sender As System.Object, e As System.EventArgs) Handles presetDiscount3.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        t_name_DiscountNote.Text = "Note sure, was accidental"
        t_name_DiscountNote.Select()
    End Sub

    Private Sub presetDiscount2_Click(sender As System.Object, e As System.EventArgs) Handles presetDiscount2.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        t_name_DiscountNote.Text = "Weekly Specials"
        t_name_DiscountNote.Select()
    End Sub

    Private Sub presetDiscount1_Click(sender As System.Object, e As System.EventArgs) Handles presetDiscount1.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        t_name_DiscountNote.Text = "Staff Discount"
        t_name_DiscountNote.Select()
    End Sub

    ''' <summary>
    ''' Lists the customer's stored usuals in the grid, then gives focus to the Skip button.
    ''' </summary>
    Sub doLoadSelectUsual()
        xPanel_Main.Enabled = False
        xPanel_SelectUsual.Location = New Point(147, 68)


        Dim theList As New List(Of DTO.Customer.usualDTO)
        Dim customerDao As New DAO.Customer.CustomerDAOImpl
        theList = customerDao.getAllUsuals(customerID_SelectUsual)

        ' An empty list leaves the grid's previous DataSource in place. Columns 0, 1 and 4 are
        ' hidden; column 2, 100 wide, holds the order ID that the click handlers read.
        If theList.Count > 0 Then
            dgAll_SelectUsual.DataSource = theList
            dgAll_SelectUsual.ClearSelection()
            dgAll_SelectUsual.Columns(0).Visible = False
            dgAll_SelectUsual.Columns(1).Visible = False
            dgAll_SelectUsual.Columns(2).Width = "100"
            dgAll_SelectUsual.Columns(4).Visible = False
            dgAll_SelectUsual.Columns(3).Width = "268"
        End If

        btnSkip_SelectUsual.Select()

    End Sub

    Sub doHideSelectUsual()
        xPanel_SelectUsual.Location = New Point(5000, 5000)
        xPanel_Main.Enabled = True
    End Sub

    ''' <summary>
    ''' Previews the clicked usual: each item appears as "qty * description" on its own line, and
    ''' the total adds 10% to each amount, so amounts 10 and 5 show 16.5.
    ''' </summary>
    Private Sub dgAll_SelectUsual_CellMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgAll_SelectUsual.CellMouseClick
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If

        lblSelect_SelectUsual.Text = ""
        lblProduct_SelectUsual.Text = ""
        lblTotal_SelectUsual.Text = ""

        If dgAll_SelectUsual.Rows.IndexOf(dgAll_SelectUsual.CurrentRow) > -1 Then
            btnSkip_SelectUsual.Enabled = True
            ' Reads the order ID from column 2 of the first selected row.
            Dim orderID As Integer = dgAll_SelectUsual.SelectedRows(0).Cells(2).Value

            Dim orderDao As New DAO.Order.orderDAOImpl()
            Dim orderItems As New List(Of DTO.Order.orderItemsDTO)
            orderItems = orderDao.getOrderItems(orderID, 0)

            Dim total As Double = 0
            For i As Integer = 0 To orderItems.Count - 1
                lblProduct_SelectUsual.Text += orderItems(i).t_qanaProperty & " * " & orderItems(i).t_dscaProperty & vbNewLine
                ' The preview uses a flat 1.1 factor, while btnSkip_SelectUsual_Click applies each
                ' item's own tax rate, so the two figures can differ.
                total += orderItems(i).t_amtaProperty * 1.1
            Next
            lblTotal_SelectUsual.Text = String.Format("{0:C}", total)
        End If
    End Sub

    ''' <summary>
    ''' Loads the selected usual into the cart and closes the panel; when usualID is not above 0 it
    ''' only closes.
    ''' </summary>
    Private Sub btnSkip_SelectUsual_Click(sender As System.Object, e As System.EventArgs) Handles btnSkip_SelectUsual.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If

        ' usualID changes only when a row is current; otherwise the Shared value from an earlier
        ' selection stays.
        If dgAll_SelectUsual.Rows.IndexOf(dgAll_SelectUsual.CurrentRow) > -1 Then
            usualID = dgAll_SelectUsual.SelectedRows(0).Cells(2).Value
        End If
        If usualID > 0 Then
            isUsual = 1

            Dim orderDao As New DAO.Order.orderDAOImpl()
            Dim orderItems As New List(Of DTO.Order.orderItemsDTO)
            orderItems = orderDao.getOrderItems(usualID, 0)

            For i As Integer = 0 To orderItems.Count - 1
                updateCart(orderItems(i).t_productIDProperty, "", 0)
                ' Unit price including tax: amount 20, tax 10 and quantity 2 give 20 * 1.1 / 2 =
                ' 11. updateCart is called first for the product with empty text and 0, then
                ' addFromUpdateCart adds the description, quantity and this unit price.
                Dim theAmount As Double = (orderItems(i).t_amtaProperty * (1 + orderItems(i).t_taxProperty / 100)) / orderItems(i).t_qanaProperty
                addFromUpdateCart(orderItems(i).t_dscaProperty, orderItems(i).t_qanaProperty, theAmount, 0)
            Next
        End If

        doHideSelectUsual()
    End Sub

    ''' <summary>
    ''' Double-clicking a row runs the same path as Skip.
    ''' </summary>
    Private Sub dgAll_SelectUsual_CellMouseDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgAll_SelectUsual.CellMouseDoubleClick
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        btnSkip_SelectUsual_Click(sender, e)
    End Sub

    Private Sub btnCancelSelectUsual_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelSelectUsual.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        doHideSelectUsual()
    End Sub

    ''' <summary>
    ''' Places the recall panel, resets recallLevel to 0 and refreshes the panel. With
    ''' comingFromRecall 0, x is half of Constants.screenSize minus 408, so 1366 gives 683 - 408 =
    ''' 275.
    ''' </summary>
    Sub doLoadRecall()
        If comingFromRecall = 0 Then
            xPanel_Recall.Location = New Size((Constants.screenSize / 2) - 408, 63)
        Else
            xPanel_Recall.Location = New Point(15, 20)
        End If
        recallLevel = 0
        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Moves the panel off screen only when comingFromRecall is nonzero; with 0 the panel stays
    ''' where doLoadRecall put it.
    ''' </summary>
    Sub doHideRecall()
        If comingFromRecall = 0 Then
            Exit Sub
        End If
        xPanel_Recall.Location = New Point(5000, 5000)
    End Sub

End Class
