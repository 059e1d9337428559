' Filters keystrokes and keeps tax-related price boxes in step on the product maintenance form.
' Each KeyPress handler passes its event to a shared routine, mainFunctions.checkIfNumberIsDouble
' or checkIfNumberIsInteger. The _c, _s, _takeouts and _h groups each have three boxes: a tax rate
' in percent, an amount excluding tax and an amount including it. A TextChanged on any of them
' recomputes a partner box so that included = excluded × (1 + rate/100), shown to two decimals.
' Focus decides which box drives the others, and leaving t_IncTax_s seeds an empty _h group from
' the _s values.
Imports ADODB
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports JALRATIX.Common
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports System.Management
Imports Microsoft.Office.Interop

#Region "One time extra priced for seat,counter,'' and takeouts"
Partial Public Class frmMaintainProduts
    Inherits System.Windows.Forms.Form

#Region "extras"
    ''' <summary>
    ''' Every box in this region hands its KeyPress to mainFunctions.checkIfNumberIsDouble with the
    ''' original sender and event args, so anything that routine does to e applies to this
    ''' keystroke. Nothing loops over the grid of extras, so a new box needs its own handler or an
    ''' added Handles clause.
    ''' </summary>
    Private Sub t_itemExtra_2_10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_2_10.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_2_11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_2_11.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_2_12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_2_12.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_2_13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_2_13.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_2_14_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_2_14.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_2_15_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_2_15.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_2_16_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_2_16.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_3_1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_3_1.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_3_2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_3_2.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_3_3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_3_3.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_3_4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_3_4.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_3_5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_3_5.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_3_6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_3_6.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_3_7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_3_7.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_3_8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_3_8.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_3_9_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_3_9.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_3_10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_3_10.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_3_11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_3_11.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_3_12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_3_12.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_3_13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_3_13.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_3_14_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_3_14.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_3_15_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_3_15.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_3_16_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_3_16.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    ''' <summary>
    ''' The _4_ boxes repeat the same wiring. Unlike the handlers after this region, none of the
    ''' extras handlers is wrapped in Try, so an exception from the check leaves the event handler.
    ''' </summary>
    Private Sub t_itemExtra_4_1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_4_1.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_4_2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_4_2.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_4_3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_4_3.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_4_4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_4_4.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_4_5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_4_5.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_4_6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_4_6.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_4_7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_4_7.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_4_8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_4_8.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_4_9_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_4_9.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_4_10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_4_10.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_4_11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_4_11.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_4_12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_4_12.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_4_13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_4_13.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_4_14_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_4_14.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_4_15_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_4_15.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_itemExtra_4_16_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_4_16.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
#End Region

    Private Sub t_half_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_half.KeyPress
        ' Any exception from the check is caught and dropped, and the key event continues with e
        ' in whatever state the check left it.
        Try
            mainFunctions.checkIfNumberIsDouble(sender, e)
        Catch ex As Exception

        End Try

    End Sub
    Private Sub t_stock_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_stock.KeyPress
        Try
            ' Stock goes through checkIfNumberIsInteger rather than the double check used for
            ' prices and tax boxes. t_notify below uses the same integer routine.
            mainFunctions.checkIfNumberIsInteger(sender, e)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub t_notify_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_notify.KeyPress
        Try
            mainFunctions.checkIfNumberIsInteger(sender, e)
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' These handlers cover the twelve tax boxes, rate, excluding and including for each of _c, _s,
    ''' _takeouts and _h, plus t_IncTax_hh. Keystroke filtering is separate from the TextChanged
    ''' recalculation further down, which still runs on any text that reaches a box by other means.
    ''' </summary>
    Private Sub txtTax_c_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_Tax_c.KeyPress
        Try
            mainFunctions.checkIfNumberIsDouble(sender, e)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtExTax_c_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_ExTax_c.KeyPress
        Try
            mainFunctions.checkIfNumberIsDouble(sender, e)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtIncTax_c_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_IncTax_c.KeyPress
        Try
            mainFunctions.checkIfNumberIsDouble(sender, e)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtTax_s_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_Tax_s.KeyPress
        Try
            mainFunctions.checkIfNumberIsDouble(sender, e)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtExTax_s_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_ExTax_s.KeyPress
        Try
            mainFunctions.checkIfNumberIsDouble(sender, e)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtIncTax_s_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_IncTax_s.KeyPress
        Try
            mainFunctions.checkIfNumberIsDouble(sender, e)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtTax_takeouts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_Tax_takeouts.KeyPress
        Try
            mainFunctions.checkIfNumberIsDouble(sender, e)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtExTax_takeouts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_ExTax_takeouts.KeyPress
        Try
            mainFunctions.checkIfNumberIsDouble(sender, e)
        Catch ex As Exception
        End Try

    End Sub
    Private Sub txtIncTax_takeouts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_IncTax_takeouts.KeyPress
        Try
            mainFunctions.checkIfNumberIsDouble(sender, e)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtTax_h_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_Tax_h.KeyPress
        Try
            mainFunctions.checkIfNumberIsDouble(sender, e)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtExTax_h_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_ExTax_h.KeyPress
        Try
            mainFunctions.checkIfNumberIsDouble(sender, e)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtIncTax_h_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_IncTax_h.KeyPress
        Try
            mainFunctions.checkIfNumberIsDouble(sender, e)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' t_IncTax_hh gets keystroke filtering here but has no TextChanged handler in this file. Its
    ''' value is set from t_IncTax_s in t_IncTax_s_Leave.
    ''' </summary>
    Private Sub txtIncTax_hh_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_IncTax_hh.KeyPress
        Try
            mainFunctions.checkIfNumberIsDouble(sender, e)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' When the user leaves the _s included-tax box, the _s rate, excluding and including values
    ''' are copied into the _h group, and the included value also goes into t_IncTax_hh. This
    ''' happens only if the _h group has no rate yet.
    ''' </summary>
    Private Sub t_IncTax_s_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_IncTax_s.Leave
        ' Focus moves to btnDelete before the copies, so no _h box is the focused control while
        ' they run. Their TextChanged focus guards therefore do not skip the recalculations that
        ' each assignment triggers.
        btnDelete.Select()
        ' Trim makes a whitespace-only rate count as blank. An _h group that already has a rate is
        ' left untouched. The other handlers compare untrimmed text.
        If t_Tax_h.Text.Trim = "" Then
            ' Each assignment raises an _h TextChanged handler. With rate 10, excluding 100.00 and
            ' including 110.00, setting t_ExTax_h makes txtExTax_h_TextChanged write 110.00 into
            ' t_IncTax_h before the explicit copy of the included value.
            t_Tax_h.Text = t_Tax_s.Text
            t_ExTax_h.Text = t_ExTax_s.Text
            t_IncTax_h.Text = t_IncTax_s.Text
            t_IncTax_hh.Text = t_IncTax_s.Text
        End If
    End Sub
    ''' <summary>
    ''' A change to the _c rate recomputes only the included amount from the excluded one. The
    ''' excluded amount is never derived from a rate change.
    ''' </summary>
    Private Sub txtTax_c_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_Tax_c.TextChanged
        ' If the user is typing in a partner box, that box is the source of truth. Writing here
        ' would fire its TextChanged and feed the value back into the box being edited.
        If t_IncTax_c.Focused Or t_ExTax_c.Focused Then
        Else
            ' With no rate, included and excluded are treated as equal, so the excluded text goes
            ' through Format into the included box.
            If t_ExTax_c.Text <> "" And t_Tax_c.Text = "" Then
                t_IncTax_c.Text = Format(t_ExTax_c.Text, "0.00")
            End If
            ' The two Ifs are exclusive, because one needs an empty rate and the other a non-empty
            ' one. A rate such as "." passes neither, and the included box keeps its previous
            ' value. Example: rate 15 and excluded 20 give 20 × 1.15 = 23.00.
            If t_ExTax_c.Text <> "" And t_Tax_c.Text <> "" And IsNumeric(t_Tax_c.Text) Then
                ' The rate is a percentage, so 15 becomes the factor 1.15.
                Dim tax_c As Double = 1 + (CDbl(t_Tax_c.Text) / 100)
                t_IncTax_c.Text = Format(CDbl(t_ExTax_c.Text) * tax_c, "0.00")
            End If
        End If
    End Sub
    ''' <summary>
    ''' The branches are tested in order: focus guard, then cleared amount, then missing rate, then
    ''' a numeric amount. The first match wins.
    ''' </summary>
    Private Sub txtExTax_c_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_ExTax_c.TextChanged
        ' While the rate or included box has focus, the change came from a recalculation. Skipping
        ' it stops a loop between this handler and txtIncTax_c_TextChanged.
        If t_IncTax_c.Focused Or t_Tax_c.Focused Then
        ElseIf t_ExTax_c.Text = "" Then
            ' Clearing the excluded amount clears the included amount, whose own handler then
            ' finds the excluded box already empty.
            t_IncTax_c.Text = ""
        ElseIf t_Tax_c.Text = "" Then
            t_IncTax_c.Text = Format(t_ExTax_c.Text, "0.00")
        ElseIf t_Tax_c.Text <> "" And IsNumeric(t_ExTax_c.Text) Then
            Dim tax_c As Double = 1 + (CDbl(t_Tax_c.Text) / 100)
            t_IncTax_c.Text = Format(CDbl(t_ExTax_c.Text) * tax_c, "0.00")
        End If
    End Sub
    ''' <summary>
    ''' The included _c amount drives the excluded amount by dividing out the tax factor, the
    ''' reverse of the two handlers above.
    ''' </summary>
    Private Sub txtIncTax_c_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_IncTax_c.TextChanged
        Dim intIncTax_c As Double
        Try
            ' Text that cannot be converted falls back to 0. With a rate set, the excluded box
            ' then shows 0.00 instead of being left alone as in the _s, _takeouts and _h versions.
            intIncTax_c = CDbl(t_IncTax_c.Text)
        Catch ex As Exception
            intIncTax_c = 0.0
        End Try

        ' When the excluded or rate box has focus, this change was written by their handlers, so
        ' nothing is pushed back.
        If t_ExTax_c.Focused Or t_Tax_c.Focused Then

        ElseIf t_IncTax_c.Text = "" Then
            t_ExTax_c.Text = ""
        ElseIf t_Tax_c.Text = "" Then
            t_ExTax_c.Text = Format(t_IncTax_c.Text, "0.00")
        ElseIf t_Tax_c.Text <> "" Then
            Dim tax_c As Double = 1 + (CDbl(t_Tax_c.Text) / 100)
            ' Example: included 115 at rate 15 gives 115 / 1.15 = 100.00. A rate of -100 makes the
            ' factor 0, and Double division then yields infinity rather than raising an error.
            t_ExTax_c.Text = Format(intIncTax_c / tax_c, "0.00")
        End If

    End Sub
    ''' <summary>
    ''' The same rate-driven recalculation as the _c group, applied to the _s boxes.
    ''' </summary>
    Private Sub txtTax_s_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_Tax_s.TextChanged
        If t_IncTax_s.Focused Or t_ExTax_s.Focused Then
        Else
            If t_ExTax_s.Text <> "" And t_Tax_s.Text = "" Then
                t_IncTax_s.Text = Format(t_ExTax_s.Text, "0.00")
            End If
            If t_ExTax_s.Text <> "" And t_Tax_s.Text <> "" And IsNumeric(t_Tax_s.Text) Then
                Dim tax_s As Double = 1 + (CDbl(t_Tax_s.Text) / 100)
                t_IncTax_s.Text = Format(CDbl(t_ExTax_s.Text) * tax_s, "0.00")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same branch order as txtExTax_c_TextChanged, for the _s boxes.
    ''' </summary>
    Private Sub txtExTax_s_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_ExTax_s.TextChanged

        If t_IncTax_s.Focused Or t_Tax_s.Focused Then
        ElseIf t_ExTax_s.Text = "" Then
            t_IncTax_s.Text = ""
        ElseIf t_Tax_s.Text = "" Then
            t_IncTax_s.Text = Format(t_ExTax_s.Text, "0.00")
        ElseIf t_Tax_s.Text <> "" And IsNumeric(t_ExTax_s.Text) Then
            Dim tax_s As Double = 1 + (CDbl(t_Tax_s.Text) / 100)
            t_IncTax_s.Text = Format(CDbl(t_ExTax_s.Text) * tax_s, "0.00")
        End If
    End Sub
    ''' <summary>
    ''' Reverse calculation for _s. Here a non-numeric included value matches no branch, so the
    ''' excluded box keeps its previous text.
    ''' </summary>
    Private Sub txtIncTax_s_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_IncTax_s.TextChanged

        If t_ExTax_s.Focused Or t_Tax_s.Focused Then
        ElseIf t_IncTax_s.Text = "" Then
            t_ExTax_s.Text = ""
        ElseIf t_Tax_s.Text = "" Then
            t_ExTax_s.Text = Format(t_IncTax_s.Text, "0.00")
        ElseIf t_Tax_s.Text <> "" And IsNumeric(t_IncTax_s.Text) Then
            Dim tax_s As Double = 1 + (CDbl(t_Tax_s.Text) / 100)
            ' Rounding to two places loses little on the way back. 9.99 at 7.5% shows 10.74, and
            ' 10.74 / 1.075 = 9.9907, which shows 9.99 again.
            t_ExTax_s.Text = Format(CDbl(t_IncTax_s.Text) / tax_s, "0.00")
        End If
    End Sub
    ''' <summary>
    ''' Takeouts group: a rate change recomputes the included amount from the excluded one. The
    ''' logic is unchanged from the _c and _s groups.
    ''' </summary>
    Private Sub txtTax_takeouts_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_Tax_takeouts.TextChanged
        If t_IncTax_takeouts.Focused Or t_ExTax_takeouts.Focused Then
        Else
            If t_ExTax_takeouts.Text <> "" And t_Tax_takeouts.Text = "" Then
                t_IncTax_takeouts.Text = Format(t_ExTax_takeouts.Text, "0.00")
            End If
            If t_ExTax_takeouts.Text <> "" And t_Tax_takeouts.Text <> "" And IsNumeric(t_Tax_takeouts.Text) Then
                Dim tax_takeouts As Double = 1 + (CDbl(t_Tax_takeouts.Text) / 100)
                t_IncTax_takeouts.Text = Format(CDbl(t_ExTax_takeouts.Text) * tax_takeouts, "0.00")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Excluded-to-included recalculation for takeouts. The extra parentheses around the factor do
    ''' not change the result.
    ''' </summary>
    Private Sub txtExTax_takeouts_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_ExTax_takeouts.TextChanged
        If t_IncTax_takeouts.Focused Or t_Tax_takeouts.Focused Then
        ElseIf t_ExTax_takeouts.Text = "" Then
            t_IncTax_takeouts.Text = ""
        ElseIf t_Tax_takeouts.Text = "" Then
            t_IncTax_takeouts.Text = Format(t_ExTax_takeouts.Text, "0.00")
        ElseIf t_Tax_takeouts.Text <> "" And IsNumeric(t_ExTax_takeouts.Text) Then
            Dim tax_takeouts As Double = (1 + (CDbl(t_Tax_takeouts.Text) / 100))
            t_IncTax_takeouts.Text = Format(CDbl(t_ExTax_takeouts.Text) * tax_takeouts, "0.00")
        End If
    End Sub
    ''' <summary>
    ''' Included-to-excluded recalculation for takeouts. It is guarded by focus on the excluded or
    ''' rate box, like the other groups.
    ''' </summary>
    Private Sub txtIncTax_takeouts_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_IncTax_takeouts.TextChanged

        If t_ExTax_takeouts.Focused Or t_Tax_takeouts.Focused Then
        ElseIf t_IncTax_takeouts.Text = "" Then
            t_ExTax_takeouts.Text = ""
        ElseIf t_Tax_takeouts.Text = "" Then
            t_ExTax_takeouts.Text = Format(t_IncTax_takeouts.Text, "0.00")
        ElseIf t_Tax_takeouts.Text <> "" And IsNumeric(t_IncTax_takeouts.Text) Then
            Dim tax_takeouts As Double = 1 + (CDbl(t_Tax_takeouts.Text) / 100)
            ' Example: included 21.40 at rate 7 gives 21.40 / 1.07 = 20.00.
            t_ExTax_takeouts.Text = Format(CDbl(t_IncTax_takeouts.Text) / tax_takeouts, "0.00")
        End If
    End Sub
    ''' <summary>
    ''' _h group rate handler. t_IncTax_s_Leave assigns this box first when seeding the group, so at
    ''' that moment t_ExTax_h may still be empty and neither branch runs.
    ''' </summary>
    Private Sub txtTax_h_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_Tax_h.TextChanged
        If t_IncTax_h.Focused Or t_ExTax_h.Focused Then
        Else
            If t_ExTax_h.Text <> "" And t_Tax_h.Text = "" Then
                t_IncTax_h.Text = Format(t_ExTax_h.Text, "0.00")
            End If
            If t_ExTax_h.Text <> "" And t_Tax_h.Text <> "" And IsNumeric(t_Tax_h.Text) Then
                Dim tax_h As Double = 1 + (CDbl(t_Tax_h.Text) / 100)
                t_IncTax_h.Text = Format(CDbl(t_ExTax_h.Text) * tax_h, "0.00")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Excluded-to-included recalculation for _h. During seeding from _s, this is the handler that
    ''' first fills t_IncTax_h.
    ''' </summary>
    Private Sub txtExTax_h_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_ExTax_h.TextChanged
        If t_IncTax_h.Focused Or t_Tax_h.Focused Then
        ElseIf t_ExTax_h.Text = "" Then
            t_IncTax_h.Text = ""
        ElseIf t_Tax_h.Text = "" Then
            t_IncTax_h.Text = Format(t_ExTax_h.Text, "0.00")
        ElseIf t_Tax_h.Text <> "" And IsNumeric(t_ExTax_h.Text) Then
            Dim tax_h As Double = 1 + (CDbl(t_Tax_h.Text) / 100)
            t_IncTax_h.Text = Format(CDbl(t_ExTax_h.Text) * tax_h, "0.00")
        End If
    End Sub
    ''' <summary>
    ''' Included-to-excluded recalculation for _h. It also runs when t_IncTax_s_Leave copies the
    ''' included value, re-deriving t_ExTax_h from it and the _h rate.
    ''' </summary>
    Private Sub txtIncTax_h_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_IncTax_h.TextChanged
        If t_ExTax_h.Focused Or t_Tax_h.Focused Then
        ElseIf t_IncTax_h.Text = "" Then
            t_ExTax_h.Text = ""
        ElseIf t_Tax_h.Text = "" Then
            t_ExTax_h.Text = Format(t_IncTax_h.Text, "0.00")
        ElseIf t_Tax_h.Text <> "" And IsNumeric(t_IncTax_h.Text) Then
            Dim tax_h As Double = 1 + (CDbl(t_Tax_h.Text) / 100)
            ' Example: included 110.00 at rate 10 gives 110 / 1.1 = 100.00, the same excluded
            ' value that was copied, so the two boxes stay consistent.
            t_ExTax_h.Text = Format(CDbl(t_IncTax_h.Text) / tax_h, "0.00")
        End If
    End Sub

End Class
#End Region
