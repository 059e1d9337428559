' Handles the buttons and the notes box of the custom pizza panel on the main form. The panel's
' controls are copied into the shared x_returnedCartDTO, and then the panel is closed with
' doHidePizza. OK fills in size, base, notes, extra charges, three option lists, quantity and a
' unit price, and sets product ID 1. Cancel sets the ID to 0 and Delete sets it to -1, so each
' outcome leaves its own ID in the DTO. Every handler first checks barcodeFlag and, when it is 1,
' calls enterKeyPressed instead of doing its own work. Option labels are expected to carry their
' price after a "($" marker, which is cut off before storing.
Imports Tyro.Integ
Imports System.IO.Ports
Imports System.Data.SqlClient
Imports System.Management
Imports System.Drawing.Printing
Imports System.ServiceModel


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the panel's selections into x_returnedCartDTO one field at a time, in a fixed order:
    ''' size, the half/half tag, base, notes, extra charges, the three option lists, quantity,
    ''' product ID, then unit price. Any exception along the way goes to the single Catch. Fields
    ''' already set before the failure keep their new values, while the product ID is forced to 0.
    ''' doHidePizza runs after both the success path and the failure path, so the panel always
    ''' closes once the flag check is passed.
    ''' </summary>
    Private Sub btnOK_CustomPizza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK_CustomPizza.Click

        ' When barcodeFlag is 1 the click leaves the panel and the DTO alone and only calls
        ' enterKeyPressed. Every handler in this file opens with the same guard, so no panel
        ' action runs while the flag is 1.
        If barcodeFlag = 1 Then

            enterKeyPressed()

        Else

            ' One Try covers the whole save. An exception from any Substring or CDbl below stops
            ' the copy at that point and skips the rest, including the product ID and the price.
            Try

                ' The size comes from the first checked button among rd1 to rd4, tested in that
                ' order. If none is checked, the size property is not assigned and the DTO keeps
                ' whatever size it already held.
                If rd1_CustomPizza.Checked Then


                    ' Only rd1 here, and rd6 for the base, has an empty-text guard. Without it,
                    ' IndexOf on an empty string returns -1, Substring(0, -1) throws
                    ' ArgumentOutOfRangeException, and the whole save falls into the Catch.
                    If rd1_CustomPizza.Text = "" Then
                        Me.x_returnedCartDTO.t_pizza_sizeProperty = ""
                    Else
                        ' Keeps the label text up to the "($" marker, so the space before it
                        ' stays. For example, "Large ($15.00)" finds the marker at index 6 and
                        ' stores "Large " with a trailing space. A non-empty label without the
                        ' marker makes IndexOf return -1, Substring throws, and the save is
                        ' aborted through the Catch.
                        Me.x_returnedCartDTO.t_pizza_sizeProperty = rd1_CustomPizza.Text.Substring(0, rd1_CustomPizza.Text.IndexOf("($"))
                    End If


                ElseIf rd2_CustomPizza.Checked Then
                    Me.x_returnedCartDTO.t_pizza_sizeProperty = rd2_CustomPizza.Text.Substring(0, rd2_CustomPizza.Text.IndexOf("($"))
                ElseIf rd3_CustomPizza.Checked Then
                    Me.x_returnedCartDTO.t_pizza_sizeProperty = rd3_CustomPizza.Text.Substring(0, rd3_CustomPizza.Text.IndexOf("($"))
                ElseIf rd4_CustomPizza.Checked Then
                    Me.x_returnedCartDTO.t_pizza_sizeProperty = rd4_CustomPizza.Text.Substring(0, rd4_CustomPizza.Text.IndexOf("($"))
                End If

                ' Half/half is tested separately from the size buttons and appends its tag to the
                ' size just stored, so "Large " becomes "Large (Half/Half)". If no size button was
                ' checked, the tag is added to the size the DTO held before this click.
                If rd5_CustomPizza.Checked Then
                    Me.x_returnedCartDTO.t_pizza_sizeProperty = Me.x_returnedCartDTO.t_pizza_sizeProperty + "(Half/Half)"
                End If

                ' The base follows the same pattern as the size, over rd6 to rd10. The first
                ' checked button wins, its label is cut at "($", and with none checked the earlier
                ' base value stays in the DTO.
                If rd6_CustomPizza.Checked Then

                    If rd6_CustomPizza.Text = "" Then
                        Me.x_returnedCartDTO.t_pizza_BaseProperty = ""
                    Else
                        Me.x_returnedCartDTO.t_pizza_BaseProperty = rd6_CustomPizza.Text.Substring(0, rd6_CustomPizza.Text.IndexOf("($"))
                    End If

                ElseIf rd7_CustomPizza.Checked Then
                    Me.x_returnedCartDTO.t_pizza_BaseProperty = rd7_CustomPizza.Text.Substring(0, rd7_CustomPizza.Text.IndexOf("($"))
                ElseIf rd8_CustomPizza.Checked Then
                    Me.x_returnedCartDTO.t_pizza_BaseProperty = rd8_CustomPizza.Text.Substring(0, rd8_CustomPizza.Text.IndexOf("($"))
                ElseIf rd9_CustomPizza.Checked Then
                    Me.x_returnedCartDTO.t_pizza_BaseProperty = rd9_CustomPizza.Text.Substring(0, rd9_CustomPizza.Text.IndexOf("($"))
                ElseIf rd10_CustomPizza.Checked Then
                    Me.x_returnedCartDTO.t_pizza_BaseProperty = rd10_CustomPizza.Text.Substring(0, rd10_CustomPizza.Text.IndexOf("($"))
                End If

                ' Notes are copied as typed, with no trimming, so an empty box stores an empty
                ' string.
                Me.x_returnedCartDTO.t_pizza_notesProperty = t_notes_CustomPizza.Text
                ' CDbl reads the label using the current culture. Empty or non-numeric text throws
                ' InvalidCastException, and the save ends in the Catch before the topping lists
                ' are built.
                Me.x_returnedCartDTO.t_pizza_extra_chargesProperty = CDbl(lblExtraCharges_CustomPizza.Text)

                ' Unlike the other two lists, this one collects the full text of each topping box
                ' that is NOT checked, and it does not cut at a "($" marker. With all 25 boxes
                ' checked the list is empty. With all of them cleared it holds 25 entries in box
                ' order from 1 to 25.
                Dim theToppings As List(Of String) = New List(Of String)

                If chk_topping_CustomPizza_1.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_1.Text)
                End If

                If chk_topping_CustomPizza_2.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_2.Text)
                End If

                If chk_topping_CustomPizza_3.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_3.Text)
                End If

                If chk_topping_CustomPizza_4.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_4.Text)
                End If

                If chk_topping_CustomPizza_5.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_5.Text)
                End If

                If chk_topping_CustomPizza_6.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_6.Text)
                End If

                If chk_topping_CustomPizza_7.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_7.Text)
                End If

                If chk_topping_CustomPizza_8.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_8.Text)
                End If

                If chk_topping_CustomPizza_9.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_9.Text)
                End If

                If chk_topping_CustomPizza_10.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_10.Text)
                End If

                If chk_topping_CustomPizza_11.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_11.Text)
                End If

                If chk_topping_CustomPizza_12.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_12.Text)
                End If

                If chk_topping_CustomPizza_13.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_13.Text)
                End If

                If chk_topping_CustomPizza_14.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_14.Text)
                End If

                If chk_topping_CustomPizza_15.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_15.Text)
                End If

                If chk_topping_CustomPizza_16.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_16.Text)
                End If

                If chk_topping_CustomPizza_17.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_17.Text)
                End If

                If chk_topping_CustomPizza_18.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_18.Text)
                End If

                If chk_topping_CustomPizza_19.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_19.Text)
                End If

                If chk_topping_CustomPizza_20.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_20.Text)
                End If

                If chk_topping_CustomPizza_21.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_21.Text)
                End If

                If chk_topping_CustomPizza_22.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_22.Text)
                End If

                If chk_topping_CustomPizza_23.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_23.Text)
                End If

                If chk_topping_CustomPizza_24.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_24.Text)
                End If

                If chk_topping_CustomPizza_25.Checked = False Then
                    theToppings.Add(chk_topping_CustomPizza_25.Text)
                End If

                ' Each list is a new instance built on this click and assigned to the DTO. Entries
                ' from an earlier save are replaced, not merged.
                Me.x_returnedCartDTO.t_pizza_toppingsProperty = theToppings

                ' Additional toppings keep only the checked boxes, in order from 1 to 25. Each is
                ' cut at its "($" marker like the size labels, so "Olives ($1.50)" is stored as
                ' "Olives ". A checked box whose text lacks the marker throws and aborts the save.
                Dim theAddToppings As List(Of String) = New List(Of String)

                If chk_additional_CustomPizza_1.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_1.Text.Substring(0, chk_additional_CustomPizza_1.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_2.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_2.Text.Substring(0, chk_additional_CustomPizza_2.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_3.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_3.Text.Substring(0, chk_additional_CustomPizza_3.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_4.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_4.Text.Substring(0, chk_additional_CustomPizza_4.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_5.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_5.Text.Substring(0, chk_additional_CustomPizza_5.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_6.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_6.Text.Substring(0, chk_additional_CustomPizza_6.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_7.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_7.Text.Substring(0, chk_additional_CustomPizza_7.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_8.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_8.Text.Substring(0, chk_additional_CustomPizza_8.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_9.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_9.Text.Substring(0, chk_additional_CustomPizza_9.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_10.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_10.Text.Substring(0, chk_additional_CustomPizza_10.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_11.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_11.Text.Substring(0, chk_additional_CustomPizza_11.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_12.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_12.Text.Substring(0, chk_additional_CustomPizza_12.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_13.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_13.Text.Substring(0, chk_additional_CustomPizza_13.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_14.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_14.Text.Substring(0, chk_additional_CustomPizza_14.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_15.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_15.Text.Substring(0, chk_additional_CustomPizza_15.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_16.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_16.Text.Substring(0, chk_additional_CustomPizza_16.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_17.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_17.Text.Substring(0, chk_additional_CustomPizza_17.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_18.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_18.Text.Substring(0, chk_additional_CustomPizza_18.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_19.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_19.Text.Substring(0, chk_additional_CustomPizza_19.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_20.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_20.Text.Substring(0, chk_additional_CustomPizza_20.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_21.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_21.Text.Substring(0, chk_additional_CustomPizza_21.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_22.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_22.Text.Substring(0, chk_additional_CustomPizza_22.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_23.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_23.Text.Substring(0, chk_additional_CustomPizza_23.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_24.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_24.Text.Substring(0, chk_additional_CustomPizza_24.Text.IndexOf("($")))
                End If

                If chk_additional_CustomPizza_25.Checked Then
                    theAddToppings.Add(chk_additional_CustomPizza_25.Text.Substring(0, chk_additional_CustomPizza_25.Text.IndexOf("($")))
                End If

                Me.x_returnedCartDTO.t_pizza_additional_toppingsProperty = theAddToppings


                ' Condiments follow the same rule as additional toppings. Only checked boxes are
                ' kept, each label is cut before "($", and the order runs from box 1 to 25.
                Dim theCondiments As List(Of String) = New List(Of String)

                If chk_condiments_CustomPizza_1.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_1.Text.Substring(0, chk_condiments_CustomPizza_1.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_2.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_2.Text.Substring(0, chk_condiments_CustomPizza_2.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_3.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_3.Text.Substring(0, chk_condiments_CustomPizza_3.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_4.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_4.Text.Substring(0, chk_condiments_CustomPizza_4.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_5.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_5.Text.Substring(0, chk_condiments_CustomPizza_5.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_6.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_6.Text.Substring(0, chk_condiments_CustomPizza_6.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_7.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_7.Text.Substring(0, chk_condiments_CustomPizza_7.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_8.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_8.Text.Substring(0, chk_condiments_CustomPizza_8.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_9.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_9.Text.Substring(0, chk_condiments_CustomPizza_9.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_10.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_10.Text.Substring(0, chk_condiments_CustomPizza_10.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_11.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_11.Text.Substring(0, chk_condiments_CustomPizza_11.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_12.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_12.Text.Substring(0, chk_condiments_CustomPizza_12.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_13.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_13.Text.Substring(0, chk_condiments_CustomPizza_13.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_14.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_14.Text.Substring(0, chk_condiments_CustomPizza_14.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_15.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_15.Text.Substring(0, chk_condiments_CustomPizza_15.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_16.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_16.Text.Substring(0, chk_condiments_CustomPizza_16.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_17.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_17.Text.Substring(0, chk_condiments_CustomPizza_17.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_18.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_18.Text.Substring(0, chk_condiments_CustomPizza_18.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_19.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_19.Text.Substring(0, chk_condiments_CustomPizza_19.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_20.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_20.Text.Substring(0, chk_condiments_CustomPizza_20.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_21.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_21.Text.Substring(0, chk_condiments_CustomPizza_21.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_22.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_22.Text.Substring(0, chk_condiments_CustomPizza_22.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_23.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_23.Text.Substring(0, chk_condiments_CustomPizza_23.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_24.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_24.Text.Substring(0, chk_condiments_CustomPizza_24.Text.IndexOf("($")))
                End If

                If chk_condiments_CustomPizza_25.Checked Then
                    theCondiments.Add(chk_condiments_CustomPizza_25.Text.Substring(0, chk_condiments_CustomPizza_25.Text.IndexOf("($")))
                End If

                Me.x_returnedCartDTO.t_pizza_condimentsProperty = theCondiments
                ' The quantity is stored as the combo box text, as typed or picked. It is parsed
                ' as a number only in the price calculation below, so a bad quantity fails there,
                ' after this assignment has already happened.
                Me.x_returnedCartDTO.t_qtyProperty = cboQty_CustomPizza.Text
                ' Marks the DTO as a completed pizza. This ID is set before the price line, so the
                ' ID of 1 survives only if that last step also succeeds. Otherwise the Catch
                ' replaces it.
                Me.x_returnedCartDTO.t_productIDProperty = 1
                ' The unit price is the shown total divided by the quantity. For example, a total
                ' of 31.00 with quantity 2 gives 15.50. Floating-point division by a quantity of 0
                ' gives Infinity rather than throwing. Non-numeric text throws, and the Catch
                ' below tells the user and leaves product ID 0, so nothing is added.
                Me.x_returnedCartDTO.t_sellingPriceProperty = CDbl(lblTotal_CustomPizza.Text) / CDbl(cboQty_CustomPizza.Text)


            Catch ex As Exception
                ' Resets the ID however far the Try got. Size, base, lists or quantity may already
                ' hold this click's values even though the save failed.
                Me.x_returnedCartDTO.t_productIDProperty = 0
                ' The user sees the exception's own message text, for example the cast error for a
                ' non-numeric label.
                System.Windows.Forms.MessageBox.Show("The pizza could not be added: " & ex.Message)
            End Try

            ' Runs on both the success path and the failure path. The panel closes either way, and
            ' the outcome is carried only by the product ID left in the DTO.
            doHidePizza()

        End If

    End Sub

    ''' <summary>
    ''' Cancel changes only the product ID and leaves every other DTO field as it was. It sets 0,
    ''' the same value a failed save leaves.
    ''' </summary>
    Private Sub btnCancel_CustomPizza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel_CustomPizza.Click

        If barcodeFlag = 1 Then

            enterKeyPressed()

        Else

            ' Setting the ID before doHidePizza means the DTO already shows the cancel outcome by
            ' the time the panel closes.
            x_returnedCartDTO.t_productIDProperty = 0
            doHidePizza()

        End If

    End Sub

    ''' <summary>
    ''' A click on the notes box opens the on-screen keyboard instead of relying on direct typing,
    ''' unless barcodeFlag routes it to enterKeyPressed.
    ''' </summary>
    Private Sub t_notes_CustomPizza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_notes_CustomPizza.Click

        If barcodeFlag = 1 Then

            enterKeyPressed()

        Else

            ' ShowDialog blocks this handler until the keyboard form closes, so theForm has to be
            ' assigned first. The value 2 is what this panel passes, and it uses frmKeyboard's
            ' default form instance.
            frmKeyboard.theForm = 2
            frmKeyboard.ShowDialog()

        End If


    End Sub

    ''' <summary>
    ''' Delete also changes only the product ID before closing the panel. The other DTO fields keep
    ''' their earlier values.
    ''' </summary>
    Private Sub btnDelete_CustomPizza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_CustomPizza.Click

        If barcodeFlag = 1 Then

            enterKeyPressed()

        Else

            ' Uses -1, which differs from the 0 left by Cancel or a failed save and from the 1
            ' left by a successful save, so the three outcomes can be told apart in the DTO.
            x_returnedCartDTO.t_productIDProperty = -1
            doHidePizza()

        End If

    End Sub

End Class
