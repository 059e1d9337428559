' Handles the keyboard and focus behaviour of the product maintenance form. Keystrokes reaching
' the form are screened for a barcode scan framed by a "~" start character and an Enter end
' character; the characters in between are gathered in barcodeData and passed on through
' enterKeyPressed. F5 saves the product and F1 runs the search button's handler. Closing the form
' clears ProductID, runs seven cache DAO calls in turn and disposes the form. The remaining
' handlers give each entry field a blue background with its text selected while it has focus, and
' a grey background once focus leaves.
Partial Public Class frmMaintainProduts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared, so one value is held for every instance of this form and outlives any single
    ''' instance being closed; it starts as an empty string.
    ''' </summary>
    Public Shared picture As String = ""
    ''' <summary>
    ''' Works as a small state machine over barcodeFlag: 0 means keys pass through normally, 1 means
    ''' a scan is being captured. While the flag is 1, every key is swallowed and every character
    ''' other than "~" is appended to barcodeData. Enter ends the capture and triggers
    ''' enterKeyPressed.
    ''' </summary>
    Public Sub me_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Escape is checked before any barcode handling, so it closes the form even in the middle
        ' of a scan.
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
        Try
            ' A "~" always starts a fresh capture, so a second "~" in mid-scan discards whatever
            ' had been gathered so far.
            If e.KeyChar = "~" Then
                '//start character
                Me.barcodeData = ""
                ' From here until Enter, the block after the Try swallows each key, so scanned
                ' digits never reach the focused text box.
                Me.barcodeFlag = 1
            ElseIf e.KeyChar = Chr(Keys.Enter) And Me.barcodeFlag = 1 Then
                '//end character
                Me.barcodeFlag = 0
                ' The closing Enter is consumed so it is not also handled as an ordinary Enter
                ' keystroke. An Enter pressed with no scan in progress skips this branch and
                ' passes through untouched.
                e.Handled = True
                ' A scan with nothing between its markers, such as "~" followed straight by Enter,
                ' ends the capture without calling anything.
                If Not Me.barcodeData = "" Then
                    ' The flag is already back to 0 at this point, so if enterKeyPressed throws,
                    ' the message box reports it and the form is still ready for the next scan.
                    enterKeyPressed()
                End If
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

        ' This runs after the Try block for every key. For the starting "~" the flag has just
        ' become 1, so that key is swallowed but not stored. For the closing Enter the flag is
        ' already 0, so it is not appended. Trace: "~", "4", "2", Enter leaves barcodeData as
        ' "42".
        If Me.barcodeFlag = 1 Then

            If Not e.KeyChar.ToString.Equals("~") Then
                Me.barcodeData &= e.KeyChar.ToString
            End If
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Function keys arrive here rather than in KeyPress, which only sees character keys.
    ''' </summary>
    Private Sub frmMaintainClients_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F5 Then
            e.Handled = True
            saveProduct()
        ElseIf e.KeyCode = Keys.F1 Then
            ' The KeyEventArgs is passed on as the click handler's EventArgs. F1 is not marked
            ' handled, unlike F5.
            Me.btnSearch_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Closing is never cancelled here. Every close, whether from Escape, the window or code, runs
    ''' the same reset-and-reload sequence before the form disposes itself.
    ''' </summary>
    Private Sub frmMaintainClients_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Clearing ProductID means the next use of the form does not start on the product that was
        ' last shown.
        ProductID = 0

        '//set focus on prodct id
        t_product.Select()

        ' The cache calls run on every close, whether or not anything was saved, so closing can
        ' take as long as all seven calls together.
        Dim cacheDAO As New DAO.Cache.cacheDAOImpl
        cacheDAO.doPopups()
        cacheDAO.doPopupCategory()
        cacheDAO.doPopupSubCategory()
        cacheDAO.doQuickCategory()
        cacheDAO.doQuickProduct()
        cacheDAO.doProducts()
        cacheDAO.doPizza()

        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Every field below uses the same pair of handlers. GotFocus sets the highlight colour and
    ''' selects the existing text, and LostFocus restores the grey. A new field needs both handlers
    ''' to match the others.
    ''' </summary>
    Private Sub t_product_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_product.GotFocus
        ' RGB 0, 173, 238 is the blue used for the focused field throughout this file.
        t_product.BackColor = Color.FromArgb(0, 173, 238)
        ' Selecting all the text means the first keystroke replaces the old value instead of
        ' inserting into it.
        t_product.SelectAll()
    End Sub
    Private Sub t_product_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_product.LostFocus
        ' RGB 135, 135, 135 is the grey every field returns to when it loses focus.
        t_product.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub t_product_long_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_product_long.GotFocus
        t_product_long.BackColor = Color.FromArgb(0, 173, 238)
        t_product_long.SelectAll()
    End Sub
    Private Sub t_product_long_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_product_long.LostFocus
        t_product_long.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub t_barcode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_barcode.GotFocus
        t_barcode.BackColor = Color.FromArgb(0, 173, 238)
        t_barcode.SelectAll()
    End Sub
    Private Sub t_barcode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_barcode.LostFocus
        t_barcode.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub t_line1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_line1.GotFocus
        t_line1.BackColor = Color.FromArgb(0, 173, 238)
        t_line1.SelectAll()
    End Sub
    Private Sub t_line1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_line1.LostFocus
        t_line1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub t_line2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_line2.GotFocus
        t_line2.BackColor = Color.FromArgb(0, 173, 238)
        t_line2.SelectAll()
    End Sub
    Private Sub t_line2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_line2.LostFocus
        t_line2.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub t_category_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_category.GotFocus
        t_category.BackColor = Color.FromArgb(0, 173, 238)
        t_category.SelectAll()
    End Sub
    Private Sub t_category_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_category.LostFocus
        t_category.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub cboSupplier_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSupplier.GotFocus
        cboSupplier.BackColor = Color.FromArgb(0, 173, 238)
        ' On a ComboBox, SelectAll selects the text in its editable portion, matching the
        ' behaviour of the text boxes.
        cboSupplier.SelectAll()
    End Sub
    Private Sub cboSupplier_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSupplier.LostFocus
        cboSupplier.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub cbopopup_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbopopup.GotFocus
        cbopopup.BackColor = Color.FromArgb(0, 173, 238)
        cbopopup.SelectAll()
    End Sub
    Private Sub cbopopup_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbopopup.LostFocus
        cbopopup.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub t_location_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_location.GotFocus
        t_location.BackColor = Color.FromArgb(0, 173, 238)
        t_location.SelectAll()
    End Sub
    Private Sub t_location_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_location.LostFocus
        t_location.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub t_stock_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_stock.GotFocus
        t_stock.BackColor = Color.FromArgb(0, 173, 238)
        t_stock.SelectAll()
    End Sub
    Private Sub t_stock_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_stock.LostFocus
        t_stock.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub t_notify_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_notify.GotFocus
        t_notify.BackColor = Color.FromArgb(0, 173, 238)
        t_notify.SelectAll()
    End Sub
    Private Sub t_notify_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_notify.LostFocus
        t_notify.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub t_half_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_half.GotFocus
        t_half.BackColor = Color.FromArgb(0, 173, 238)
        t_half.SelectAll()
    End Sub

    Private Sub t_half_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_half.LostFocus
        t_half.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
#Region "Tax"
    ''' <summary>
    ''' Each tax field in this region gets the same blue-on-focus, grey-on-leave treatment. The
    ''' handlers are grouped by suffix, and each group holds a Tax, an ExTax and an IncTax field.
    ''' </summary>
    Private Sub t_Tax_c_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_Tax_c.GotFocus
        t_Tax_c.BackColor = Color.FromArgb(0, 173, 238)
        t_Tax_c.SelectAll()
    End Sub
    Private Sub t_Tax_c_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_Tax_c.LostFocus
        t_Tax_c.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub t_ExTax_c_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_ExTax_c.GotFocus
        t_ExTax_c.BackColor = Color.FromArgb(0, 173, 238)
        t_ExTax_c.SelectAll()
    End Sub
    Private Sub t_ExTax_c_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_ExTax_c.LostFocus
        t_ExTax_c.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub t_IncTax_c_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_IncTax_c.GotFocus
        t_IncTax_c.BackColor = Color.FromArgb(0, 173, 238)
        t_IncTax_c.SelectAll()
    End Sub
    Private Sub t_IncTax_c_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_IncTax_c.LostFocus
        t_IncTax_c.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub t_Tax_s_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_Tax_s.GotFocus
        t_Tax_s.BackColor = Color.FromArgb(0, 173, 238)
        t_Tax_s.SelectAll()
    End Sub
    Private Sub t_Tax_s_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_Tax_s.LostFocus
        t_Tax_s.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub t_ExTax_s_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_ExTax_s.GotFocus
        t_ExTax_s.BackColor = Color.FromArgb(0, 173, 238)
        t_ExTax_s.SelectAll()
    End Sub
    Private Sub t_ExTax_s_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_ExTax_s.LostFocus
        t_ExTax_s.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub t_IncTax_s_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_IncTax_s.GotFocus
        t_IncTax_s.BackColor = Color.FromArgb(0, 173, 238)
        t_IncTax_s.SelectAll()
    End Sub
    Private Sub t_IncTax_s_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_IncTax_s.LostFocus
        t_IncTax_s.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub t_Tax_takeouts_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_Tax_takeouts.GotFocus
        t_Tax_takeouts.BackColor = Color.FromArgb(0, 173, 238)
        t_Tax_takeouts.SelectAll()
    End Sub
    Private Sub t_Tax_takeouts_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_Tax_takeouts.LostFocus
        t_Tax_takeouts.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub t_ExTax_takeouts_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_ExTax_takeouts.GotFocus
        t_ExTax_takeouts.BackColor = Color.FromArgb(0, 173, 238)
        t_ExTax_takeouts.SelectAll()
    End Sub
    Private Sub t_ExTax_takeouts_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_ExTax_takeouts.LostFocus
        t_ExTax_takeouts.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub t_IncTax_takeouts_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_IncTax_takeouts.GotFocus
        t_IncTax_takeouts.BackColor = Color.FromArgb(0, 173, 238)
        t_IncTax_takeouts.SelectAll()
    End Sub
    Private Sub t_IncTax_takeouts_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_IncTax_takeouts.LostFocus
        t_IncTax_takeouts.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub t_Tax_h_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_Tax_h.GotFocus
        t_Tax_h.BackColor = Color.FromArgb(0, 173, 238)
        t_Tax_h.SelectAll()
    End Sub
    Private Sub t_Tax_h_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_Tax_h.LostFocus
        t_Tax_h.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub t_ExTax_h_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_ExTax_h.GotFocus
        t_ExTax_h.BackColor = Color.FromArgb(0, 173, 238)
        t_ExTax_h.SelectAll()
    End Sub
    Private Sub t_ExTax_h_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_ExTax_h.LostFocus
        t_ExTax_h.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub t_IncTax_h_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_IncTax_h.GotFocus
        t_IncTax_h.BackColor = Color.FromArgb(0, 173, 238)
        t_IncTax_h.SelectAll()
    End Sub
    Private Sub t_IncTax_h_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_IncTax_h.LostFocus
        t_IncTax_h.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    ''' <summary>
    ''' t_IncTax_hh follows the same pattern as the other tax fields, although it has no Tax or
    ''' ExTax handlers alongside it.
    ''' </summary>
    Private Sub t_IncTax_hh_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_IncTax_hh.GotFocus
        t_IncTax_hh.BackColor = Color.FromArgb(0, 173, 238)
        t_IncTax_hh.SelectAll()
    End Sub
    Private Sub t_IncTax_hh_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_IncTax_hh.LostFocus
        t_IncTax_hh.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
#End Region
    ''' <summary>
    ''' The size fields follow the same highlight-and-select pattern as the general fields above.
    ''' </summary>
    Private Sub t_size_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_size_1.GotFocus
        t_size_1.BackColor = Color.FromArgb(0, 173, 238)
        t_size_1.SelectAll()
    End Sub
    Private Sub t_size_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_size_1.LostFocus
        t_size_1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    ''' <summary>
    ''' Like the other GotFocus handlers, this one turns the field blue and selects its text for
    ''' overwriting.
    ''' </summary>
    Private Sub t_size_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_size_2.GotFocus
        t_size_2.BackColor = Color.FromArgb(0, 173, 238)
        t_size_2.SelectAll()
    End Sub


End Class
