' This part of frmMain handles eleven toggle buttons that set or clear a flag on the selected cart
' line, a button that adds the item at no charge, a link that shows a product's long text, and the
' delivery panel with its address boxes and staff list. Each toggle uses the cart row's column 8
' as a one-based index into cartDTO and keeps the button colour in step with the flag (White is 0,
' Gray is 1). All the click and link handlers first check barcodeFlag, and when it is 1 they call
' enterKeyPressed and do nothing else. doLoadDelivery fills and opens the delivery panel and
' disables xPanel_Main. doHideDelivery reverses both. The address boxes' focus handlers highlight
' the active box and store it in the shared txt field.
Imports JALRATIX.DAO.Cache
Imports JALRATIX.DTO.Product
Imports JALRATIX.DTO.Staff
Imports JALRATIX.Common.Constants

Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Toggles P10 on the selected cart line. The button's own colour decides the direction: White
    ''' means the flag is off, so a click writes 1 and turns the button Gray; any other colour
    ''' writes 0 and turns it White. The flag value itself is never read.
    ''' </summary>
    Private Sub btn_P10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_P10.Click
        ' While barcodeFlag is 1, a click is treated as the end of a barcode entry and is sent to
        ' enterKeyPressed, so no flag changes.
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If

        Try

            ' The If body is empty. Reading SelectedRows(0) throws when no row is selected, and
            ' that exception sends control to the Catch, which leaves before the indexing below.
            If dgCart.SelectedRows(0) Is Nothing = True Then
            End If

        Catch ex As Exception
            Exit Sub
        End Try

        ' IndexOf returns -1 when the row is not in the grid's Rows collection, and then nothing
        ' is changed.
        If dgCart.Rows.IndexOf(dgCart.SelectedRows(0)) > -1 Then

            If btn_P10.BackColor = Color.White Then
                ' Column 8 holds a one-based line number and cartDTO is zero-based, so a cell
                ' value of 3 updates cartDTO(2). The Value is late-bound, and a non-numeric cell
                ' would throw here.
                cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P10_Property = 1
                btn_P10.BackColor = Color.Gray
            Else
                cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P10_Property = 0
                btn_P10.BackColor = Color.White
            End If

        End If

    End Sub

    ''' <summary>
    ''' Same toggle as btn_P10_Click, for the P11 flag of the same cart line.
    ''' </summary>
    Private Sub btn_P11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_P11.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If


        Try
            ' Throws when no row is selected, and the Catch then ends the handler.
            If dgCart.SelectedRows(0) Is Nothing = True Then
            End If

        Catch ex As Exception
            Exit Sub
        End Try

        If dgCart.Rows.IndexOf(dgCart.SelectedRows(0)) > -1 Then

            If btn_P11.BackColor = Color.White Then
                ' Same one-based to zero-based mapping through column 8: a cell value of 1 sets
                ' cartDTO(0).
                cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P11_Property = 1
                btn_P11.BackColor = Color.Gray
            Else
                cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P11_Property = 0
                btn_P11.BackColor = Color.White
            End If

        End If

    End Sub

    ''' <summary>
    ''' Same toggle for the P12 flag: White sets 1 and Gray, anything else sets 0 and White.
    ''' </summary>
    Private Sub btn_P12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_P12.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If

        Try
            If dgCart.SelectedRows(0) Is Nothing = True Then
            End If

        Catch ex As Exception
            Exit Sub
        End Try

        If dgCart.Rows.IndexOf(dgCart.SelectedRows(0)) > -1 Then

            If btn_P12.BackColor = Color.White Then
                ' Column 8 value minus 1 selects the cartDTO entry for this grid row.
                cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P12_Property = 1
                btn_P12.BackColor = Color.Gray
            Else
                cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P12_Property = 0
                btn_P12.BackColor = Color.White
            End If

        End If

    End Sub

    ''' <summary>
    ''' Same toggle for the P13 flag of the selected cart line.
    ''' </summary>
    Private Sub btn_P13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_P13.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If

        Try
            If dgCart.SelectedRows(0) Is Nothing = True Then
            End If

        Catch ex As Exception
            Exit Sub
        End Try

        If dgCart.Rows.IndexOf(dgCart.SelectedRows(0)) > -1 Then

            If btn_P13.BackColor = Color.White Then
                ' Writes P13 for the cart entry whose zero-based index is the row's column 8 value
                ' minus 1.
                cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P13_Property = 1
                btn_P13.BackColor = Color.Gray
            Else
                cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P13_Property = 0
                btn_P13.BackColor = Color.White
            End If

        End If

    End Sub

    ''' <summary>
    ''' Same toggle for the P14 flag.
    ''' </summary>
    Private Sub btn_P14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_P14.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If

        Try
            If dgCart.SelectedRows(0) Is Nothing = True Then
            End If

        Catch ex As Exception
            Exit Sub
        End Try

        If dgCart.Rows.IndexOf(dgCart.SelectedRows(0)) > -1 Then

            If btn_P14.BackColor = Color.White Then
                ' A column 8 value of 5 writes to cartDTO(4).
                cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P14_Property = 1
                btn_P14.BackColor = Color.Gray
            Else
                cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P14_Property = 0
                btn_P14.BackColor = Color.White
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the P15 flag.
    ''' </summary>
    Private Sub btn_P15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_P15.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If

        Try
            If dgCart.SelectedRows(0) Is Nothing = True Then
            End If

        Catch ex As Exception
            Exit Sub
        End Try

        If dgCart.Rows.IndexOf(dgCart.SelectedRows(0)) > -1 Then

            ' Comparing against White means any other colour, such as one set elsewhere, counts as
            ' on and is cleared by the click.
            If btn_P15.BackColor = Color.White Then
                cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P15_Property = 1
                btn_P15.BackColor = Color.Gray
            Else
                cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P15_Property = 0
                btn_P15.BackColor = Color.White
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the P16 flag.
    ''' </summary>
    Private Sub btn_P16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_P16.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If

        Try
            If dgCart.SelectedRows(0) Is Nothing = True Then
            End If

        Catch ex As Exception
            Exit Sub
        End Try

        If dgCart.Rows.IndexOf(dgCart.SelectedRows(0)) > -1 Then

            If btn_P16.BackColor = Color.White Then
                ' Column 8 value minus 1 gives the cartDTO index.
                cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P16_Property = 1
                btn_P16.BackColor = Color.Gray
            Else
                cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P16_Property = 0
                btn_P16.BackColor = Color.White
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the P17 flag.
    ''' </summary>
    Private Sub btn_P17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_P17.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If

        Try
            If dgCart.SelectedRows(0) Is Nothing = True Then
            End If

        Catch ex As Exception
            Exit Sub
        End Try

        If dgCart.Rows.IndexOf(dgCart.SelectedRows(0)) > -1 Then

            If btn_P17.BackColor = Color.White Then
                ' Column 8 value minus 1 gives the cartDTO index.
                cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P17_Property = 1
                btn_P17.BackColor = Color.Gray
            Else
                cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P17_Property = 0
                btn_P17.BackColor = Color.White
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the P18 flag.
    ''' </summary>
    Private Sub btn_P18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_P18.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If

        Try
            If dgCart.SelectedRows(0) Is Nothing = True Then
            End If

        Catch ex As Exception
            Exit Sub
        End Try

        If dgCart.Rows.IndexOf(dgCart.SelectedRows(0)) > -1 Then

            If btn_P18.BackColor = Color.White Then
                ' Column 8 value minus 1 gives the cartDTO index.
                cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P18_Property = 1
                btn_P18.BackColor = Color.Gray
            Else
                cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P18_Property = 0
                btn_P18.BackColor = Color.White
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the P19 flag.
    ''' </summary>
    Private Sub btn_P19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_P19.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If

        Try
            If dgCart.SelectedRows(0) Is Nothing = True Then
            End If

        Catch ex As Exception
            Exit Sub
        End Try

        If dgCart.Rows.IndexOf(dgCart.SelectedRows(0)) > -1 Then

            If btn_P19.BackColor = Color.White Then
                ' Column 8 value minus 1 gives the cartDTO index.
                cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P19_Property = 1
                btn_P19.BackColor = Color.Gray
            Else
                cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P19_Property = 0
                btn_P19.BackColor = Color.White
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the P20 flag.
    ''' </summary>
    Private Sub btn_P20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_P20.Click
        ' In a single-line If, every statement after Then belongs to the condition, so Exit Sub
        ' runs only when barcodeFlag is 1.
        If barcodeFlag = 1 Then Call enterKeyPressed() : Exit Sub

        Try
            If dgCart.SelectedRows(0) Is Nothing = True Then
            End If

        Catch ex As Exception
            Exit Sub
        End Try

        If dgCart.Rows.IndexOf(dgCart.SelectedRows(0)) > -1 Then

            If btn_P20.BackColor = Color.White Then
                ' Column 8 value minus 1 gives the cartDTO index.
                cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P20_Property = 1
                btn_P20.BackColor = Color.Gray
            Else
                cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P20_Property = 0
                btn_P20.BackColor = Color.White
            End If

        End If
    End Sub

    ''' <summary>
    ''' Adds the customised item at no charge by running the normal OK handler with the price set to
    ''' zero.
    ''' </summary>
    Private Sub btnFree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customize_btnFree.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If

        ' The price must be set before the OK handler is called, because that handler reads the
        ' value in this box.
        customize_t_sellingPrice.Text = "0"
        Call customize_btnOK_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Looks up the product in the cache by customize_t_productID and shows its long text in
    ''' frmInformation. Only the first match is used. When no product matches, nothing is shown.
    ''' </summary>
    Private Sub lnkLong_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles customize_lnkLong.LinkClicked
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If

        Dim listProduct As New List(Of productDTO)
        Dim cacheDAO As New cacheDAOImpl
        listProduct = cacheDAO.getProductCache(customize_t_productID)

        If listProduct.Count > 0 Then
            frmInformation.lblInformation.Text = listProduct(0).t_product_longProperty
            hideThenShow(1)
        End If
    End Sub

    ''' <summary>
    ''' Opens the delivery panel. It fills the address boxes from deliveryAdd1 to deliveryAdd3,
    ''' rebuilds the driver list with the current staff member last and selected, applies the car
    ''' wash labels, may preselect rd4_delivery, then disables the main panel and moves the delivery
    ''' panel on screen.
    ''' </summary>
    Public Sub doLoadDelivery()
        Try
            ' deliveryAdd1 is split at the first "- ". For example, "12 High St- Unit 4" gives
            ' address1 "12 High St" (IndexOf is 10) and address4 "Unit 4" (Substring from index
            ' 12, length 18-12=6). A later "- " stays in address4. When there is no "- ", address4
            ' keeps its previous text.
            If (deliveryAdd1.Contains("- ")) Then
                t_address1_delivery.Text = deliveryAdd1.Substring(0, deliveryAdd1.IndexOf("- "))
                t_address4_delivery.Text =
                    deliveryAdd1.Substring(deliveryAdd1.IndexOf("- ") + 2, deliveryAdd1.Length - (deliveryAdd1.IndexOf("- ") + 2))
            Else
                t_address1_delivery.Text = deliveryAdd1
            End If
        Catch ex1 As Exception

        End Try
        t_address2_delivery.Text = deliveryAdd2
        t_address3_delivery.Text = deliveryAdd3

        t_address1_delivery.Select()

        ' Clearing first stops repeated openings from adding the staff names again.
        Call cboStaff_delivery.Items.Clear()

        Dim cacheDAO As New cacheDAOImpl
        Dim listStaff As New List(Of staffDTO)

        listStaff = cacheDAO.getStaffCache()

        For i As Integer = 0 To listStaff.Count - 1
            ' Compares names without regard to case and leaves out the current staff member, who
            ' is added once after the loop.
            If UCase(listStaff(i).t_nameProperty) <> theStaffName.ToUpper Then
                cboStaff_delivery.Items.Add(listStaff(i).t_nameProperty)
            End If
        Next

        ' In car wash mode the labels are reused for make/model and registration, and the driver
        ' picker is hidden, but the list is still filled.
        If isCarWash = 1 Then
            rd3_delivery.Text = "Car Wash"
            Label2_delivery.Text = "Make/M:"
            Label3_delivery.Text = "Rego:"
            lblDriver_delivery.Visible = False
            cboStaff_delivery.Visible = False
        End If

        ' Added after the loop so that it is the last item, which the SelectedIndex step below
        ' relies on.
        cboStaff_delivery.Items.Add(theStaffName)

        Try
            ' Selects the current staff member, which is always the last item whether that name
            ' occurs in the staff cache once, more than once or not at all.
            cboStaff_delivery.SelectedIndex = cboStaff_delivery.Items.Count - 1
        Catch ex As Exception
            cboStaff_delivery.SelectedIndex = 0
        End Try

        ' For business names containing either of two fixed strings, rd4_delivery is always
        ' checked. For other businesses it is checked only when t_orderOrTakeawayProperty is 1. Or
        ' evaluates both Contains calls.
        If invoiceDTO.t_businessNameProperty.ToUpper.Contains("SAMPLE BISTRO") Or invoiceDTO.t_businessNameProperty.ToUpper.Contains("SAMPLE NOODLE HOUSE") Then
            rd4_delivery.Checked = True
            t_address1_delivery.Select()
        Else
            If otherSettings.t_orderOrTakeawayProperty = 1 Then rd4_delivery.Checked = True : t_address1_delivery.Select()
        End If
        ' Makes the delivery buttons visible, unless they already are.
        Call doVisbleDelivery()

        ' Disabling the main panel leaves only the delivery panel usable. The panel is shown by
        ' moving it to a fixed on-screen point, not by setting Visible.
        xPanel_Main.Enabled = False
        xPanel_Delivery.Location = New Point(147, 68)

        ' Focus is set last, after the visibility changes, so address1 gets the GotFocus highlight
        ' and becomes the txt target.
        t_address1_delivery.Select()
    End Sub

    ''' <summary>
    ''' Hides the delivery buttons, enables the main panel again and moves the delivery panel to
    ''' 5000,5000, off the visible area, to hide it.
    ''' </summary>
    Public Sub doHideDelivery()
        doInvisbleDelivery()

        xPanel_Main.Enabled = True
        xPanel_Delivery.Location = New Point(5000, 5000)
    End Sub

    ''' <summary>
    ''' Hides the same set of delivery buttons that doVisbleDelivery shows. Buttons 2, 29, 30 and 42
    ''' are not in either list, so any change to one list must be copied to the other.
    ''' </summary>
    Public Sub doInvisbleDelivery()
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
        delivery_Button43.Visible = False
    End Sub

    Public Sub doVisbleDelivery()
        ' delivery_Button1 stands for the whole set. If it is already visible, the rest are
        ' assumed visible and nothing is changed.
        If delivery_Button1.Visible = True Then Exit Sub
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
        delivery_Button43.Visible = True
    End Sub

    ''' <summary>
    ''' Clicking any address box shows the delivery buttons again after doInvisbleDelivery has
    ''' hidden them.
    ''' </summary>
    Private Sub t_address4_delivery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_address4_delivery.Click
        If barcodeFlag = 1 Then Call enterKeyPressed() : Exit Sub
        Call doVisbleDelivery()
    End Sub

    Private Sub t_address1_delivery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_address1_delivery.Click
        If barcodeFlag = 1 Then Call enterKeyPressed() : Exit Sub
        Call doVisbleDelivery()
    End Sub

    Private Sub t_address2_delivery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_address2_delivery.Click
        If barcodeFlag = 1 Then Call enterKeyPressed() : Exit Sub
        Call doVisbleDelivery()
    End Sub

    Private Sub t_address3_delivery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_address3_delivery.Click
        If barcodeFlag = 1 Then Call enterKeyPressed() : Exit Sub
        Call doVisbleDelivery()
    End Sub

    ''' <summary>
    ''' Highlights the focused box in blue and greys the other three. SelectAll lets new input
    ''' replace the whole entry.
    ''' </summary>
    Private Sub t_address1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_address1_delivery.GotFocus
        t_address1_delivery.BackColor = Color.FromArgb(0, 173, 238)
        t_address1_delivery.SelectAll()
        t_address2_delivery.BackColor = Color.FromArgb(135, 135, 135)
        t_address3_delivery.BackColor = Color.FromArgb(135, 135, 135)
        t_address4_delivery.BackColor = Color.FromArgb(135, 135, 135)

        ' txt records the address box that last got focus, so shared input code writes to the box
        ' the user picked.
        txt = t_address1_delivery
    End Sub

    ''' <summary>
    ''' Only this box is greyed. The next box's GotFocus sets its own blue colour.
    ''' </summary>
    Private Sub t_address1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_address1_delivery.LostFocus
        t_address1_delivery.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_address2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_address2_delivery.GotFocus
        t_address2_delivery.BackColor = Color.FromArgb(0, 173, 238)
        t_address2_delivery.SelectAll()
        t_address1_delivery.BackColor = Color.FromArgb(135, 135, 135)
        t_address3_delivery.BackColor = Color.FromArgb(135, 135, 135)
        t_address4_delivery.BackColor = Color.FromArgb(135, 135, 135)

        txt = t_address2_delivery
    End Sub

    Private Sub t_address2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_address2_delivery.LostFocus
        t_address2_delivery.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_address3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_address3_delivery.GotFocus
        t_address3_delivery.BackColor = Color.FromArgb(0, 173, 238)
        t_address3_delivery.SelectAll()
        t_address1_delivery.BackColor = Color.FromArgb(135, 135, 135)
        t_address2_delivery.BackColor = Color.FromArgb(135, 135, 135)
        t_address4_delivery.BackColor = Color.FromArgb(135, 135, 135)

        txt = t_address3_delivery
    End Sub

    Private Sub t_address3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_address3_delivery.LostFocus
        t_address3_delivery.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_address4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_address4_delivery.GotFocus
        t_address4_delivery.BackColor = Color.FromArgb(0, 173, 238)
        t_address4_delivery.SelectAll()
        t_address1_delivery.BackColor = Color.FromArgb(135, 135, 135)
        t_address2_delivery.BackColor = Color.FromArgb(135, 135, 135)
        t_address3_delivery.BackColor = Color.FromArgb(135, 135, 135)

        txt = t_address4_delivery
    End Sub

    ''' <summary>
    ''' Restores the grey used for boxes that are not active.
    ''' </summary>
    Private Sub t_address4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_address4_delivery.LostFocus
        t_address4_delivery.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
End Class
