' Closes the pizza customisation panel and writes its result back into the cart. doHidePizza reads
' the shared x_returnedCartDTO and the row selected in dgCart. A positive product ID rebuilds that
' row's cartDTO entry with a multi-line description, and -1 deletes the entry. The grid is
' redrawn, and every panel control is then reset for the next pizza. The remaining handlers colour
' the total and notes boxes on focus and filter keystrokes in the total box. Callers must set
' x_returnedCartDTO and have exactly one grid row selected before calling doHidePizza, because
' every branch reads SelectedRows(0).
Imports System.Linq
Imports Tyro.Integ
Imports System.Media

Imports JALRATIX.ResourceFiles
Imports JALRATIX.DTO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Three outcomes depend on the product ID: above zero replaces the selected entry, -1 removes
    ''' it, and any other value leaves the cart unchanged. The panel is hidden and reset in all
    ''' three cases.
    ''' </summary>
    Public Sub doHidePizza()
        ' A positive ID means the returned DTO carries a confirmed pizza. Quantity and unit price
        ' come from the returned DTO, not from the grid row.
        If x_returnedCartDTO.t_productIDProperty > 0 Then
            Dim freeCartDTO As New DTO.Product.cartDTO

            freeCartDTO.t_qtyProperty = x_returnedCartDTO.t_qtyProperty
            ' The line total is recomputed from price times quantity, for example 12.50 × 2 =
            ' 25.00, so any earlier total on the row is discarded.
            freeCartDTO.t_totalProperty = x_returnedCartDTO.t_sellingPriceProperty * x_returnedCartDTO.t_qtyProperty
            freeCartDTO.t_sellingPriceProperty = x_returnedCartDTO.t_sellingPriceProperty

            Try
                ' Only the Regular and Standard combination keeps the plain product name. The
                ' comparison ignores case and surrounding spaces. VB's And evaluates both sides,
                ' so if either property is Nothing its ToString throws and the Catch builds the
                ' decorated name instead.
                If x_returnedCartDTO.t_pizza_sizeProperty.ToString.Trim.ToUpper = "REGULAR" And x_returnedCartDTO.t_pizza_BaseProperty.ToString.Trim.ToUpper = "STANDARD" Then
                    freeCartDTO.t_productProperty = dgCart.SelectedRows(0).Cells(1).Value
                Else
                    ' Any other size or base adds a second line, for example "** Large | Thin",
                    ' under the grid's product name.
                    freeCartDTO.t_productProperty = dgCart.SelectedRows(0).Cells(1).Value & vbNewLine & "** " & x_returnedCartDTO.t_pizza_sizeProperty & " | " & x_returnedCartDTO.t_pizza_BaseProperty
                End If

            Catch ex As Exception

                ' This fallback produces the same decorated form. Concatenating a Nothing value
                ' yields empty text, so a missing size gives a line like "** | Thin".
                freeCartDTO.t_productProperty = dgCart.SelectedRows(0).Cells(1).Value & vbNewLine & "** " & x_returnedCartDTO.t_pizza_sizeProperty & " | " & x_returnedCartDTO.t_pizza_BaseProperty

            End Try


            ' Each removed topping is appended on its own line with a "(-)" marker. An empty list
            ' adds nothing.
            For t As Integer = 0 To x_returnedCartDTO.t_pizza_toppingsProperty.Count - 1
                freeCartDTO.t_productProperty += vbNewLine & "(-) " & x_returnedCartDTO.t_pizza_toppingsProperty(t).ToString
            Next

            ' Added toppings get a "(+)" marker, one per line, after all removed toppings.
            For t As Integer = 0 To x_returnedCartDTO.t_pizza_additional_toppingsProperty.Count - 1
                freeCartDTO.t_productProperty += vbNewLine & "(+) " & x_returnedCartDTO.t_pizza_additional_toppingsProperty(t).ToString
            Next

            ' Condiments use the same "(+)" marker as added toppings, so the two cannot be told
            ' apart in the description text.
            For t As Integer = 0 To x_returnedCartDTO.t_pizza_condimentsProperty.Count - 1
                freeCartDTO.t_productProperty += vbNewLine & "(+) " & x_returnedCartDTO.t_pizza_condimentsProperty(t).ToString
            Next

            ' A notes line is added only when the notes are not empty, and it always comes last in
            ' the description.
            If x_returnedCartDTO.t_pizza_notesProperty <> "" Then
                freeCartDTO.t_productProperty += vbNewLine & "Notes: " & x_returnedCartDTO.t_pizza_notesProperty
            End If

            ' The remaining fields are copied from the selected row by fixed column index. These
            ' indices must stay in step with the grid's column layout, or values will land in the
            ' wrong properties.
            freeCartDTO.t_productIDProperty = dgCart.SelectedRows(0).Cells(10).Value
            freeCartDTO.t_categoryProperty = dgCart.SelectedRows(0).Cells(9).Value
            freeCartDTO.t_line1Property = dgCart.SelectedRows(0).Cells(2).Value
            freeCartDTO.t_line2Property = dgCart.SelectedRows(0).Cells(3).Value
            freeCartDTO.t_barcodeProperty = dgCart.SelectedRows(0).Cells(14).Value
            freeCartDTO.t_pictureProperty = dgCart.SelectedRows(0).Cells(15).Value
            freeCartDTO.t_ignoreStockProperty = dgCart.SelectedRows(0).Cells(16).Value
            freeCartDTO.t_taxProperty = dgCart.SelectedRows(0).Cells(7).Value
            ' Cell 8 holds the entry's one-based position in cartDTO, so subtracting 1 gives the
            ' list index. P1 to P20 are carried over unchanged from the existing entry.
            freeCartDTO.P1_Property = cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P1_Property
            freeCartDTO.P2_Property = cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P2_Property
            freeCartDTO.P3_Property = cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P3_Property
            freeCartDTO.P4_Property = cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P4_Property
            freeCartDTO.P5_Property = cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P5_Property
            freeCartDTO.P6_Property = cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P6_Property
            freeCartDTO.P7_Property = cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P7_Property
            freeCartDTO.P8_Property = cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P8_Property
            freeCartDTO.P9_Property = cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P9_Property
            freeCartDTO.P10_Property = cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P10_Property
            freeCartDTO.P11_Property = cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P11_Property
            freeCartDTO.P12_Property = cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P12_Property
            freeCartDTO.P13_Property = cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P13_Property
            freeCartDTO.P14_Property = cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P14_Property
            freeCartDTO.P15_Property = cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P15_Property
            freeCartDTO.P16_Property = cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P16_Property
            freeCartDTO.P17_Property = cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P17_Property
            freeCartDTO.P18_Property = cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P18_Property
            freeCartDTO.P19_Property = cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P19_Property
            freeCartDTO.P20_Property = cartDTO(dgCart.SelectedRows(0).Cells(8).Value - 1).P20_Property

            ' The old entry is removed and the new one is appended rather than inserted in place.
            ' An edited pizza therefore moves to the end of the cart; for example, item 2 of 4
            ' becomes item 4.
            cartDTO.RemoveAt(dgCart.SelectedRows(0).Cells(8).Value - 1)
            cartDTO.Add(freeCartDTO)

            ' The grid is redrawn so that the rows, and the positions held in cell 8, match the
            ' new list order.
            populateDatagridBG()

        ElseIf x_returnedCartDTO.t_productIDProperty = -1 Then

            ' Removal uses the same one-based position from cell 8, with no replacement entry.
            cartDTO.RemoveAt(dgCart.SelectedRows(0).Cells(8).Value - 1)
            populateDatagridBG()

        End If


        ' The panel is hidden by moving it far off-screen rather than by setting Visible. The main
        ' panel is re-enabled because it stays disabled while the pizza panel is in use.
        xPanel_Pizza.Location = New Point(5000, 5000)
        xPanel_Main.Enabled = True


        ' The ten option controls are hidden; which of them the next pizza shows is decided
        ' outside this method. Their default selections are restored at the very end of the
        ' method.
        rd1_CustomPizza.Visible = False
        rd2_CustomPizza.Visible = False
        rd3_CustomPizza.Visible = False
        rd4_CustomPizza.Visible = False
        ' rd5_CustomPizza is declared as a CheckBox; it is also unticked (its CheckedChanged clears
        ' the half credit), so the next pizza starts whole.
        rd5_CustomPizza.Visible = False
        rd5_CustomPizza.Checked = False
        rd6_CustomPizza.Visible = False
        rd7_CustomPizza.Visible = False
        rd8_CustomPizza.Visible = False
        rd9_CustomPizza.Visible = False
        rd10_CustomPizza.Visible = False

        'topping
        chk_topping_CustomPizza_1.Visible = False
        ' Base toppings default to ticked, while the additional toppings and condiments below
        ' default to unticked. Each box is also hidden until the next pizza shows the ones it
        ' needs.
        chk_topping_CustomPizza_1.Checked = True

        chk_topping_CustomPizza_2.Visible = False
        chk_topping_CustomPizza_2.Checked = True

        chk_topping_CustomPizza_3.Visible = False
        chk_topping_CustomPizza_3.Checked = True

        chk_topping_CustomPizza_4.Visible = False
        chk_topping_CustomPizza_4.Checked = True

        chk_topping_CustomPizza_5.Visible = False
        chk_topping_CustomPizza_5.Checked = True

        chk_topping_CustomPizza_6.Visible = False
        chk_topping_CustomPizza_6.Checked = True

        chk_topping_CustomPizza_7.Visible = False
        chk_topping_CustomPizza_7.Checked = True

        chk_topping_CustomPizza_8.Visible = False
        chk_topping_CustomPizza_8.Checked = True

        chk_topping_CustomPizza_9.Visible = False
        chk_topping_CustomPizza_9.Checked = True

        chk_topping_CustomPizza_10.Visible = False
        chk_topping_CustomPizza_10.Checked = True

        chk_topping_CustomPizza_11.Visible = False
        chk_topping_CustomPizza_11.Checked = True

        chk_topping_CustomPizza_12.Visible = False
        chk_topping_CustomPizza_12.Checked = True

        chk_topping_CustomPizza_13.Visible = False
        chk_topping_CustomPizza_13.Checked = True

        chk_topping_CustomPizza_14.Visible = False
        chk_topping_CustomPizza_14.Checked = True

        chk_topping_CustomPizza_15.Visible = False
        chk_topping_CustomPizza_15.Checked = True

        chk_topping_CustomPizza_16.Visible = False
        chk_topping_CustomPizza_16.Checked = True

        chk_topping_CustomPizza_17.Visible = False
        chk_topping_CustomPizza_17.Checked = True

        chk_topping_CustomPizza_18.Visible = False
        chk_topping_CustomPizza_18.Checked = True

        chk_topping_CustomPizza_19.Visible = False
        chk_topping_CustomPizza_19.Checked = True

        chk_topping_CustomPizza_20.Visible = False
        chk_topping_CustomPizza_20.Checked = True

        chk_topping_CustomPizza_21.Visible = False
        chk_topping_CustomPizza_21.Checked = True

        chk_topping_CustomPizza_22.Visible = False
        chk_topping_CustomPizza_22.Checked = True

        chk_topping_CustomPizza_23.Visible = False
        chk_topping_CustomPizza_23.Checked = True

        chk_topping_CustomPizza_24.Visible = False
        chk_topping_CustomPizza_24.Checked = True

        chk_topping_CustomPizza_25.Visible = False
        chk_topping_CustomPizza_25.Checked = True

        'additional
        chk_additional_CustomPizza_1.Visible = False
        ' Additional toppings reset to unticked, so nothing extra carries over to the next pizza.
        chk_additional_CustomPizza_1.Checked = False

        chk_additional_CustomPizza_2.Visible = False
        chk_additional_CustomPizza_2.Checked = False

        chk_additional_CustomPizza_3.Visible = False
        chk_additional_CustomPizza_3.Checked = False

        chk_additional_CustomPizza_4.Visible = False
        chk_additional_CustomPizza_4.Checked = False

        chk_additional_CustomPizza_5.Visible = False
        chk_additional_CustomPizza_5.Checked = False

        chk_additional_CustomPizza_6.Visible = False
        chk_additional_CustomPizza_6.Checked = False

        chk_additional_CustomPizza_7.Visible = False
        chk_additional_CustomPizza_7.Checked = False

        chk_additional_CustomPizza_8.Visible = False
        chk_additional_CustomPizza_8.Checked = False

        chk_additional_CustomPizza_9.Visible = False
        chk_additional_CustomPizza_9.Checked = False

        chk_additional_CustomPizza_10.Visible = False
        chk_additional_CustomPizza_10.Checked = False

        chk_additional_CustomPizza_11.Visible = False
        chk_additional_CustomPizza_11.Checked = False

        chk_additional_CustomPizza_12.Visible = False
        chk_additional_CustomPizza_12.Checked = False

        chk_additional_CustomPizza_13.Visible = False
        chk_additional_CustomPizza_13.Checked = False

        chk_additional_CustomPizza_14.Visible = False
        chk_additional_CustomPizza_14.Checked = False

        chk_additional_CustomPizza_15.Visible = False
        chk_additional_CustomPizza_15.Checked = False

        chk_additional_CustomPizza_16.Visible = False
        chk_additional_CustomPizza_16.Checked = False

        chk_additional_CustomPizza_17.Visible = False
        chk_additional_CustomPizza_17.Checked = False

        chk_additional_CustomPizza_18.Visible = False
        chk_additional_CustomPizza_18.Checked = False

        chk_additional_CustomPizza_19.Visible = False
        chk_additional_CustomPizza_19.Checked = False

        chk_additional_CustomPizza_20.Visible = False
        chk_additional_CustomPizza_20.Checked = False

        chk_additional_CustomPizza_21.Visible = False
        chk_additional_CustomPizza_21.Checked = False

        chk_additional_CustomPizza_22.Visible = False
        chk_additional_CustomPizza_22.Checked = False

        chk_additional_CustomPizza_23.Visible = False
        chk_additional_CustomPizza_23.Checked = False

        chk_additional_CustomPizza_24.Visible = False
        chk_additional_CustomPizza_24.Checked = False

        chk_additional_CustomPizza_25.Visible = False
        chk_additional_CustomPizza_25.Checked = False

        'condiments
        chk_condiments_CustomPizza_1.Visible = False
        ' Condiments reset to unticked and hidden, in the same way as the additional toppings.
        chk_condiments_CustomPizza_1.Checked = False

        chk_condiments_CustomPizza_2.Visible = False
        chk_condiments_CustomPizza_2.Checked = False

        chk_condiments_CustomPizza_3.Visible = False
        chk_condiments_CustomPizza_3.Checked = False

        chk_condiments_CustomPizza_4.Visible = False
        chk_condiments_CustomPizza_4.Checked = False

        chk_condiments_CustomPizza_5.Visible = False
        chk_condiments_CustomPizza_5.Checked = False

        chk_condiments_CustomPizza_6.Visible = False
        chk_condiments_CustomPizza_6.Checked = False

        chk_condiments_CustomPizza_7.Visible = False
        chk_condiments_CustomPizza_7.Checked = False

        chk_condiments_CustomPizza_8.Visible = False
        chk_condiments_CustomPizza_8.Checked = False

        chk_condiments_CustomPizza_9.Visible = False
        chk_condiments_CustomPizza_9.Checked = False

        chk_condiments_CustomPizza_10.Visible = False
        chk_condiments_CustomPizza_10.Checked = False

        chk_condiments_CustomPizza_11.Visible = False
        chk_condiments_CustomPizza_11.Checked = False

        chk_condiments_CustomPizza_12.Visible = False
        chk_condiments_CustomPizza_12.Checked = False

        chk_condiments_CustomPizza_13.Visible = False
        chk_condiments_CustomPizza_13.Checked = False

        chk_condiments_CustomPizza_14.Visible = False
        chk_condiments_CustomPizza_14.Checked = False

        chk_condiments_CustomPizza_15.Visible = False
        chk_condiments_CustomPizza_15.Checked = False

        chk_condiments_CustomPizza_16.Visible = False
        chk_condiments_CustomPizza_16.Checked = False

        chk_condiments_CustomPizza_17.Visible = False
        chk_condiments_CustomPizza_17.Checked = False

        chk_condiments_CustomPizza_18.Visible = False
        chk_condiments_CustomPizza_18.Checked = False

        chk_condiments_CustomPizza_19.Visible = False
        chk_condiments_CustomPizza_19.Checked = False

        chk_condiments_CustomPizza_20.Visible = False
        chk_condiments_CustomPizza_20.Checked = False

        chk_condiments_CustomPizza_21.Visible = False
        chk_condiments_CustomPizza_21.Checked = False

        chk_condiments_CustomPizza_22.Visible = False
        chk_condiments_CustomPizza_22.Checked = False

        chk_condiments_CustomPizza_23.Visible = False
        chk_condiments_CustomPizza_23.Checked = False

        chk_condiments_CustomPizza_24.Visible = False
        chk_condiments_CustomPizza_24.Checked = False

        chk_condiments_CustomPizza_25.Visible = False
        chk_condiments_CustomPizza_25.Checked = False

        ' rd1 and rd6 are re-selected last, after every other control is reset, to restore the
        ' default choices for the next pizza.
        rd1_CustomPizza.Checked = True
        rd6_CustomPizza.Checked = True

    End Sub

    ''' <summary>
    ''' The focused total box turns blue and its text is selected, so typing replaces the whole
    ''' value instead of inserting into it.
    ''' </summary>
    Private Sub lblTotal_CustomPizza_GotFocus(sender As Object, e As EventArgs) Handles lblTotal_CustomPizza.GotFocus
        lblTotal_CustomPizza.BackColor = System.Drawing.Color.FromArgb(0, 173, 238) 'Blue
        lblTotal_CustomPizza.SelectAll()
    End Sub

    Private Sub lblTotal_CustomPizza_LostFocus(sender As Object, e As EventArgs) Handles lblTotal_CustomPizza.LostFocus
        ' On leaving, the box returns to the grey (135, 135, 135) that all these boxes use when
        ' they are not focused.
        lblTotal_CustomPizza.BackColor = System.Drawing.Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_notes_CustomPizza_GotFocus(sender As Object, e As EventArgs) Handles t_notes_CustomPizza.GotFocus
        ' The notes box turns green on focus, and its text is selected so new typing overwrites
        ' the old notes.
        t_notes_CustomPizza.BackColor = System.Drawing.Color.FromArgb(132, 196, 71)
        t_notes_CustomPizza.SelectAll()
    End Sub

    Private Sub t_notes_CustomPizza_LostFocus(sender As Object, e As EventArgs) Handles t_notes_CustomPizza.LostFocus
        ' The notes box returns to the same grey used when the total box loses focus.
        t_notes_CustomPizza.BackColor = System.Drawing.Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Each keystroke in the total box is passed to mainFunctions.checkIfNumberIsDouble, which
    ''' receives the event args. Any exception it raises is swallowed, so a failed check never
    ''' escapes the key handler.
    ''' </summary>
    Private Sub lblTotal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lblTotal_CustomPizza.KeyPress
        Try
            mainFunctions.checkIfNumberIsDouble(sender, e)
        Catch ex As Exception

        End Try
    End Sub

End Class
