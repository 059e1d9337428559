Imports Microsoft.VisualBasic
Imports System.data
Imports System.data.odbc
Imports System.data.sqlclient


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


#Region "GUI Events"

#End Region


#Region "Check box events"

    ''' <summary>
    ''' One handler serves all 25 topping boxes. It adds or removes the price written in the ticked
    ''' box's caption to or from the running total in lblExtraCharges_CustomPizza, then reformats
    ''' that total as currency. A new box needs both a Handles entry here and its own block below;
    ''' with only one of the two, its price is never counted.
    ''' </summary>
    Private Sub all_condiments_CustomPizza_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_condiments_CustomPizza_25.CheckedChanged, chk_condiments_CustomPizza_24.CheckedChanged, chk_condiments_CustomPizza_23.CheckedChanged, chk_condiments_CustomPizza_22.CheckedChanged, chk_condiments_CustomPizza_21.CheckedChanged, chk_condiments_CustomPizza_20.CheckedChanged, chk_condiments_CustomPizza_19.CheckedChanged, chk_condiments_CustomPizza_18.CheckedChanged, chk_condiments_CustomPizza_17.CheckedChanged, chk_condiments_CustomPizza_16.CheckedChanged, chk_condiments_CustomPizza_15.CheckedChanged, chk_condiments_CustomPizza_14.CheckedChanged, chk_condiments_CustomPizza_13.CheckedChanged, chk_condiments_CustomPizza_12.CheckedChanged, chk_condiments_CustomPizza_11.CheckedChanged, chk_condiments_CustomPizza_10.CheckedChanged, chk_condiments_CustomPizza_9.CheckedChanged, chk_condiments_CustomPizza_8.CheckedChanged, chk_condiments_CustomPizza_7.CheckedChanged, chk_condiments_CustomPizza_6.CheckedChanged, chk_condiments_CustomPizza_5.CheckedChanged, chk_condiments_CustomPizza_4.CheckedChanged, chk_condiments_CustomPizza_3.CheckedChanged, chk_condiments_CustomPizza_2.CheckedChanged, chk_condiments_CustomPizza_1.CheckedChanged
        ' Holds the price cut from the caption. The caption text is converted to Double under the
        ' current culture, so a piece that is not a number raises an exception.
        Dim amount As Double
        ' A scan can change boxes too. Returning here leaves the total and its formatting exactly
        ' as they were before the scan.
        If barcodeFlag = 1 Then
            ' barcodeFlag is form-level state that is read on every event. While it is 1, each box
            ' whose Checked changes, by hand or by code, makes one call to enterKeyPressed.
            ' Ticking three boxes during a scan therefore makes three calls.
            enterKeyPressed()
            ' Leaving here also skips every focus check, so a box the user ticks by hand while the
            ' flag is 1 adds nothing. If that box is unticked after the flag has changed, its
            ' price is subtracted without ever having been added.
            Exit Sub
        Else
            ' CheckedChanged also fires when Checked is set from code. Only the box holding focus
            ' changes the total, so code that resets or ticks boxes never moves it. A box that
            ' changes without focus leaves the total out of step with the ticks. Only one control
            ' can have focus, so at most one block below applies per event.
            If chk_condiments_CustomPizza_1.Focused Then
                ' Captions without both markers count as free toppings and leave the total alone.
                ' Only the first "($" and the first ")." in the caption are used.
                If chk_condiments_CustomPizza_1.Text.Contains("($") And chk_condiments_CustomPizza_1.Text.Contains(").") Then
                    ' The start is just past "($" and the length runs up to ")." so the whole
                    ' price is read. With "Olives ($1.50)." the start is 9 and ")." is at 13, so
                    ' the length is 13 - 9 = 4 and amount is 1.50. If ")." comes before "($"
                    ' ends, the length goes negative and Substring throws.
                    amount = chk_condiments_CustomPizza_1.Text.Substring(chk_condiments_CustomPizza_1.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_1.Text.IndexOf(").") - (chk_condiments_CustomPizza_1.Text.IndexOf("($") + 2))
                    ' By the time CheckedChanged runs, Checked already holds the new state. True
                    ' means the box has just been ticked and its price is added. False means it
                    ' has just been cleared and its price is taken off.
                    If chk_condiments_CustomPizza_1.Checked = True Then
                        ' Because one operand is a String, + and - here convert the label text to
                        ' Double, do the arithmetic, and store the result back as text. The label
                        ' must therefore always hold text that converts to a number. That includes
                        ' the currency text written at the end of the previous event.
                        lblExtraCharges_CustomPizza.Text += amount
                    Else
                        ' Unticking subtracts the same caption price. The total stays right only
                        ' if each box was ticked through this handler before it is unticked.
                        lblExtraCharges_CustomPizza.Text -= amount
                    End If
                End If
            End If
            ' Boxes 2 to 25 repeat the block for box 1 with only the box changed. Keep all 25 the
            ' same when changing the parsing or the arithmetic.
            If chk_condiments_CustomPizza_2.Focused Then
                ' And evaluates both Contains calls even when the first is False. Both only read
                ' the caption, so the result matches a short-circuit test. The markers must match
                ' character for character, so a caption such as "Olives ( $1.50)." has no "($" and
                ' counts as a free topping.
                If chk_condiments_CustomPizza_2.Text.Contains("($") And chk_condiments_CustomPizza_2.Text.Contains(").") Then
                    ' Worked case: "Extra cheese ($2.00)." has "($" at 13, so the start is 15, and
                    ' ")." is at 19, which gives a length of 4 and the text 2.00. "Ham ($1) or
                    ' ($2)." starts at 6, but its first ")." is at 15, so the cut is "1) or ($2".
                    ' That text does not convert, and the line throws.
                    amount = chk_condiments_CustomPizza_2.Text.Substring(chk_condiments_CustomPizza_2.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_2.Text.IndexOf(").") - (chk_condiments_CustomPizza_2.Text.IndexOf("($") + 2))
                    ' The price is read again from the caption at both tick and untick. If a
                    ' caption changes while its box is ticked, the later subtraction differs from
                    ' the earlier addition and the total drifts by the difference.
                    If chk_condiments_CustomPizza_2.Checked = True Then
                        ' With the label at "$2.25" and amount 2.00, the label becomes 4.25 in
                        ' plain number form. The currency form comes back only in the formatting
                        ' step after all 25 blocks.
                        lblExtraCharges_CustomPizza.Text += amount
                    Else
                        ' With the label at "$1.50" and amount 2.00, the result is -0.5. This can
                        ' happen when a box is cleared without an earlier matching addition, such
                        ' as after a scan or a change made by code. The final formatting then
                        ' shows it in the culture's negative currency pattern.
                        lblExtraCharges_CustomPizza.Text -= amount
                    End If
                End If
            End If
            ' Each block is a separate If rather than an ElseIf, so all 25 Focused checks run on
            ' every event. Their order does not change the result because at most one of them can
            ' be true.
            If chk_condiments_CustomPizza_3.Focused Then
                If chk_condiments_CustomPizza_3.Text.Contains("($") And chk_condiments_CustomPizza_3.Text.Contains(").") Then
                    ' amount is local and starts at zero on each call, so it never carries a price
                    ' over from an earlier event. Any block that reaches this line replaces it
                    ' before it is used.
                    amount = chk_condiments_CustomPizza_3.Text.Substring(chk_condiments_CustomPizza_3.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_3.Text.IndexOf(").") - (chk_condiments_CustomPizza_3.Text.IndexOf("($") + 2))
                    If chk_condiments_CustomPizza_3.Checked = True Then
                        lblExtraCharges_CustomPizza.Text += amount
                    Else
                        ' A box whose caption lacks the markers never reaches this line when it is
                        ' cleared. If a caption changes from free to priced while its box is
                        ' ticked, unticking subtracts a price that was never added.
                        lblExtraCharges_CustomPizza.Text -= amount
                    End If
                End If
            End If
            ' Focus is tested, and sender is never read. An event raised by box 4 while another
            ' box holds focus therefore applies that other box's caption and its current Checked
            ' state to the total.
            If chk_condiments_CustomPizza_4.Focused Then
                If chk_condiments_CustomPizza_4.Text.Contains("($") And chk_condiments_CustomPizza_4.Text.Contains(").") Then
                    amount = chk_condiments_CustomPizza_4.Text.Substring(chk_condiments_CustomPizza_4.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_4.Text.IndexOf(").") - (chk_condiments_CustomPizza_4.Text.IndexOf("($") + 2))
                    If chk_condiments_CustomPizza_4.Checked = True Then
                        lblExtraCharges_CustomPizza.Text += amount
                    Else
                        lblExtraCharges_CustomPizza.Text -= amount
                    End If
                End If
            End If
            If chk_condiments_CustomPizza_5.Focused Then
                If chk_condiments_CustomPizza_5.Text.Contains("($") And chk_condiments_CustomPizza_5.Text.Contains(").") Then
                    ' The cut text is converted under the current culture. Under a culture whose
                    ' decimal mark is not a point, a caption written as "($1.50)." may not read as
                    ' one and a half, so captions must follow that culture's number format.
                    amount = chk_condiments_CustomPizza_5.Text.Substring(chk_condiments_CustomPizza_5.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_5.Text.IndexOf(").") - (chk_condiments_CustomPizza_5.Text.IndexOf("($") + 2))
                    If chk_condiments_CustomPizza_5.Checked = True Then
                        lblExtraCharges_CustomPizza.Text += amount
                    Else
                        lblExtraCharges_CustomPizza.Text -= amount
                    End If
                End If
            End If
            If chk_condiments_CustomPizza_6.Focused Then
                If chk_condiments_CustomPizza_6.Text.Contains("($") And chk_condiments_CustomPizza_6.Text.Contains(").") Then
                    amount = chk_condiments_CustomPizza_6.Text.Substring(chk_condiments_CustomPizza_6.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_6.Text.IndexOf(").") - (chk_condiments_CustomPizza_6.Text.IndexOf("($") + 2))
                    If chk_condiments_CustomPizza_6.Checked = True Then
                        lblExtraCharges_CustomPizza.Text += amount
                    Else
                        lblExtraCharges_CustomPizza.Text -= amount
                    End If
                End If
            End If
            If chk_condiments_CustomPizza_7.Focused Then
                If chk_condiments_CustomPizza_7.Text.Contains("($") And chk_condiments_CustomPizza_7.Text.Contains(").") Then
                    ' The end is the first ")." anywhere in the caption, even one before the
                    ' price. For "Mix). ($2)." the start is 8 and ")." is at 3, so the length is
                    ' -5 and Substring throws.
                    amount = chk_condiments_CustomPizza_7.Text.Substring(chk_condiments_CustomPizza_7.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_7.Text.IndexOf(").") - (chk_condiments_CustomPizza_7.Text.IndexOf("($") + 2))
                    If chk_condiments_CustomPizza_7.Checked = True Then
                        lblExtraCharges_CustomPizza.Text += amount
                    Else
                        lblExtraCharges_CustomPizza.Text -= amount
                    End If
                End If
            End If
            If chk_condiments_CustomPizza_8.Focused Then
                If chk_condiments_CustomPizza_8.Text.Contains("($") And chk_condiments_CustomPizza_8.Text.Contains(").") Then
                    amount = chk_condiments_CustomPizza_8.Text.Substring(chk_condiments_CustomPizza_8.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_8.Text.IndexOf(").") - (chk_condiments_CustomPizza_8.Text.IndexOf("($") + 2))
                    If chk_condiments_CustomPizza_8.Checked = True Then
                        lblExtraCharges_CustomPizza.Text += amount
                    Else
                        lblExtraCharges_CustomPizza.Text -= amount
                    End If
                End If
            End If
            If chk_condiments_CustomPizza_9.Focused Then
                If chk_condiments_CustomPizza_9.Text.Contains("($") And chk_condiments_CustomPizza_9.Text.Contains(").") Then
                    ' Only the single cut piece is converted on each event. The work per event
                    ' does not grow with the number of ticked boxes, only with the 25 Focused
                    ' tests.
                    amount = chk_condiments_CustomPizza_9.Text.Substring(chk_condiments_CustomPizza_9.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_9.Text.IndexOf(").") - (chk_condiments_CustomPizza_9.Text.IndexOf("($") + 2))
                    If chk_condiments_CustomPizza_9.Checked = True Then
                        lblExtraCharges_CustomPizza.Text += amount
                    Else
                        lblExtraCharges_CustomPizza.Text -= amount
                    End If
                End If
            End If
            ' An exception from the cut or the conversion leaves the handler before the label is
            ' touched or reformatted. The label keeps its previous text, while the box keeps its
            ' new Checked state, so the ticks and the total disagree from then on.
            If chk_condiments_CustomPizza_10.Focused Then
                If chk_condiments_CustomPizza_10.Text.Contains("($") And chk_condiments_CustomPizza_10.Text.Contains(").") Then
                    amount = chk_condiments_CustomPizza_10.Text.Substring(chk_condiments_CustomPizza_10.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_10.Text.IndexOf(").") - (chk_condiments_CustomPizza_10.Text.IndexOf("($") + 2))
                    If chk_condiments_CustomPizza_10.Checked = True Then
                        lblExtraCharges_CustomPizza.Text += amount
                    Else
                        lblExtraCharges_CustomPizza.Text -= amount
                    End If
                End If
            End If
            If chk_condiments_CustomPizza_11.Focused Then
                If chk_condiments_CustomPizza_11.Text.Contains("($") And chk_condiments_CustomPizza_11.Text.Contains(").") Then
                    ' Only the text strictly between the markers is read, so the dollar sign never
                    ' reaches the conversion. "($12.00)." yields 12.00 and adds twelve.
                    amount = chk_condiments_CustomPizza_11.Text.Substring(chk_condiments_CustomPizza_11.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_11.Text.IndexOf(").") - (chk_condiments_CustomPizza_11.Text.IndexOf("($") + 2))
                    If chk_condiments_CustomPizza_11.Checked = True Then
                        lblExtraCharges_CustomPizza.Text += amount
                    Else
                        lblExtraCharges_CustomPizza.Text -= amount
                    End If
                End If
            End If
            If chk_condiments_CustomPizza_12.Focused Then
                If chk_condiments_CustomPizza_12.Text.Contains("($") And chk_condiments_CustomPizza_12.Text.Contains(").") Then
                    amount = chk_condiments_CustomPizza_12.Text.Substring(chk_condiments_CustomPizza_12.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_12.Text.IndexOf(").") - (chk_condiments_CustomPizza_12.Text.IndexOf("($") + 2))
                    If chk_condiments_CustomPizza_12.Checked = True Then
                        lblExtraCharges_CustomPizza.Text += amount
                    Else
                        lblExtraCharges_CustomPizza.Text -= amount
                    End If
                End If
            End If
            If chk_condiments_CustomPizza_13.Focused Then
                If chk_condiments_CustomPizza_13.Text.Contains("($") And chk_condiments_CustomPizza_13.Text.Contains(").") Then
                    ' A signed price such as "($-1.00)." cuts to -1.00. Ticking that box lowers
                    ' the total and unticking raises it again.
                    amount = chk_condiments_CustomPizza_13.Text.Substring(chk_condiments_CustomPizza_13.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_13.Text.IndexOf(").") - (chk_condiments_CustomPizza_13.Text.IndexOf("($") + 2))
                    If chk_condiments_CustomPizza_13.Checked = True Then
                        lblExtraCharges_CustomPizza.Text += amount
                    Else
                        lblExtraCharges_CustomPizza.Text -= amount
                    End If
                End If
            End If
            If chk_condiments_CustomPizza_14.Focused Then
                If chk_condiments_CustomPizza_14.Text.Contains("($") And chk_condiments_CustomPizza_14.Text.Contains(").") Then
                    amount = chk_condiments_CustomPizza_14.Text.Substring(chk_condiments_CustomPizza_14.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_14.Text.IndexOf(").") - (chk_condiments_CustomPizza_14.Text.IndexOf("($") + 2))
                    If chk_condiments_CustomPizza_14.Checked = True Then
                        lblExtraCharges_CustomPizza.Text += amount
                    Else
                        lblExtraCharges_CustomPizza.Text -= amount
                    End If
                End If
            End If
            If chk_condiments_CustomPizza_15.Focused Then
                If chk_condiments_CustomPizza_15.Text.Contains("($") And chk_condiments_CustomPizza_15.Text.Contains(").") Then
                    amount = chk_condiments_CustomPizza_15.Text.Substring(chk_condiments_CustomPizza_15.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_15.Text.IndexOf(").") - (chk_condiments_CustomPizza_15.Text.IndexOf("($") + 2))
                    If chk_condiments_CustomPizza_15.Checked = True Then
                        lblExtraCharges_CustomPizza.Text += amount
                    Else
                        lblExtraCharges_CustomPizza.Text -= amount
                    End If
                End If
            End If
            If chk_condiments_CustomPizza_16.Focused Then
                ' Text after ")." is ignored. "Side ($0.75). extra" has the start at 7 and ")." at
                ' 11, so the length is 4 and 0.75 is read.
                If chk_condiments_CustomPizza_16.Text.Contains("($") And chk_condiments_CustomPizza_16.Text.Contains(").") Then
                    amount = chk_condiments_CustomPizza_16.Text.Substring(chk_condiments_CustomPizza_16.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_16.Text.IndexOf(").") - (chk_condiments_CustomPizza_16.Text.IndexOf("($") + 2))
                    If chk_condiments_CustomPizza_16.Checked = True Then
                        lblExtraCharges_CustomPizza.Text += amount

                    Else
                        lblExtraCharges_CustomPizza.Text -= amount
                    End If
                End If
            End If
            If chk_condiments_CustomPizza_17.Focused Then
                If chk_condiments_CustomPizza_17.Text.Contains("($") And chk_condiments_CustomPizza_17.Text.Contains(").") Then
                    ' A price with more than two decimals, such as "($0.125).", is added in full.
                    ' Rounding to the currency's decimals happens only afterwards, so the shown
                    ' total can differ from the sum of the shown prices.
                    amount = chk_condiments_CustomPizza_17.Text.Substring(chk_condiments_CustomPizza_17.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_17.Text.IndexOf(").") - (chk_condiments_CustomPizza_17.Text.IndexOf("($") + 2))
                    If chk_condiments_CustomPizza_17.Checked = True Then
                        lblExtraCharges_CustomPizza.Text += amount

                    Else
                        lblExtraCharges_CustomPizza.Text -= amount
                    End If
                End If
            End If
            If chk_condiments_CustomPizza_18.Focused Then
                If chk_condiments_CustomPizza_18.Text.Contains("($") And chk_condiments_CustomPizza_18.Text.Contains(").") Then
                    ' A caption with nothing between the markers, such as "Plain ($).", has its
                    ' start and its ")." both at 8. The length is 0, and the empty piece cannot
                    ' convert to Double, so ticking that box throws.
                    amount = chk_condiments_CustomPizza_18.Text.Substring(chk_condiments_CustomPizza_18.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_18.Text.IndexOf(").") - (chk_condiments_CustomPizza_18.Text.IndexOf("($") + 2))
                    If chk_condiments_CustomPizza_18.Checked = True Then
                        lblExtraCharges_CustomPizza.Text += amount

                    Else
                        lblExtraCharges_CustomPizza.Text -= amount
                    End If
                End If
            End If
            If chk_condiments_CustomPizza_19.Focused Then
                If chk_condiments_CustomPizza_19.Text.Contains("($") And chk_condiments_CustomPizza_19.Text.Contains(").") Then
                    amount = chk_condiments_CustomPizza_19.Text.Substring(chk_condiments_CustomPizza_19.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_19.Text.IndexOf(").") - (chk_condiments_CustomPizza_19.Text.IndexOf("($") + 2))
                    If chk_condiments_CustomPizza_19.Checked = True Then
                        lblExtraCharges_CustomPizza.Text += amount

                    Else
                        lblExtraCharges_CustomPizza.Text -= amount
                    End If
                End If
            End If
            ' When the event comes from a box that has no focus and no other box has focus either,
            ' no block runs. Only the currency step below then rewrites the label.
            If chk_condiments_CustomPizza_20.Focused Then
                If chk_condiments_CustomPizza_20.Text.Contains("($") And chk_condiments_CustomPizza_20.Text.Contains(").") Then
                    amount = chk_condiments_CustomPizza_20.Text.Substring(chk_condiments_CustomPizza_20.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_20.Text.IndexOf(").") - (chk_condiments_CustomPizza_20.Text.IndexOf("($") + 2))
                    If chk_condiments_CustomPizza_20.Checked = True Then
                        lblExtraCharges_CustomPizza.Text += amount

                    Else
                        lblExtraCharges_CustomPizza.Text -= amount
                    End If
                End If
            End If
            If chk_condiments_CustomPizza_21.Focused Then
                If chk_condiments_CustomPizza_21.Text.Contains("($") And chk_condiments_CustomPizza_21.Text.Contains(").") Then
                    amount = chk_condiments_CustomPizza_21.Text.Substring(chk_condiments_CustomPizza_21.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_21.Text.IndexOf(").") - (chk_condiments_CustomPizza_21.Text.IndexOf("($") + 2))
                    If chk_condiments_CustomPizza_21.Checked = True Then
                        ' Within this handler the label is the only place the total is kept. Any
                        ' other code that writes lblExtraCharges_CustomPizza.Text sets the base
                        ' that the next tick adds to.
                        lblExtraCharges_CustomPizza.Text += amount

                    Else
                        lblExtraCharges_CustomPizza.Text -= amount
                    End If
                End If
            End If
            If chk_condiments_CustomPizza_22.Focused Then
                If chk_condiments_CustomPizza_22.Text.Contains("($") And chk_condiments_CustomPizza_22.Text.Contains(").") Then
                    ' Ticks and unticks of one box alternate. As long as every change passes
                    ' through this handler while that box has focus, its price appears in the
                    ' total at most once.
                    amount = chk_condiments_CustomPizza_22.Text.Substring(chk_condiments_CustomPizza_22.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_22.Text.IndexOf(").") - (chk_condiments_CustomPizza_22.Text.IndexOf("($") + 2))
                    If chk_condiments_CustomPizza_22.Checked = True Then
                        lblExtraCharges_CustomPizza.Text += amount

                    Else
                        lblExtraCharges_CustomPizza.Text -= amount
                    End If
                End If
            End If
            If chk_condiments_CustomPizza_23.Focused Then
                If chk_condiments_CustomPizza_23.Text.Contains("($") And chk_condiments_CustomPizza_23.Text.Contains(").") Then
                    amount = chk_condiments_CustomPizza_23.Text.Substring(chk_condiments_CustomPizza_23.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_23.Text.IndexOf(").") - (chk_condiments_CustomPizza_23.Text.IndexOf("($") + 2))
                    If chk_condiments_CustomPizza_23.Checked = True Then
                        lblExtraCharges_CustomPizza.Text += amount

                    Else
                        lblExtraCharges_CustomPizza.Text -= amount
                    End If
                End If
            End If
            If chk_condiments_CustomPizza_24.Focused Then
                If chk_condiments_CustomPizza_24.Text.Contains("($") And chk_condiments_CustomPizza_24.Text.Contains(").") Then
                    ' For "Wings ($6.50)." the start is 8 and ")." is at 12, so the length is 4
                    ' and the price read is 6.50.
                    amount = chk_condiments_CustomPizza_24.Text.Substring(chk_condiments_CustomPizza_24.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_24.Text.IndexOf(").") - (chk_condiments_CustomPizza_24.Text.IndexOf("($") + 2))

                    If chk_condiments_CustomPizza_24.Checked = True Then
                        lblExtraCharges_CustomPizza.Text += amount

                    Else
                        lblExtraCharges_CustomPizza.Text -= amount

                    End If
                End If
            End If
            ' Box 25 is tested last, but because only one box can hold focus, the outcome is the
            ' same as in any other order. Any added box needs its block placed before the currency
            ' step so that its change is formatted too.
            If chk_condiments_CustomPizza_25.Focused Then
                If chk_condiments_CustomPizza_25.Text.Contains("($") And chk_condiments_CustomPizza_25.Text.Contains(").") Then
                    amount = chk_condiments_CustomPizza_25.Text.Substring(chk_condiments_CustomPizza_25.Text.IndexOf("($") + 2, chk_condiments_CustomPizza_25.Text.IndexOf(").") - (chk_condiments_CustomPizza_25.Text.IndexOf("($") + 2))

                    If chk_condiments_CustomPizza_25.Checked = True Then
                        ' If the label text is not a number, for example after other code has
                        ' cleared it, this addition throws before the currency step and the label
                        ' keeps that text.
                        lblExtraCharges_CustomPizza.Text += amount

                    Else
                        ' Subtraction never looks at which boxes remain ticked. Clearing boxes in
                        ' a different order from the one in which they were ticked reaches the
                        ' same total, apart from Double rounding and the currency rounding applied
                        ' after each event.
                        lblExtraCharges_CustomPizza.Text -= amount

                    End If
                End If
            End If

            ' This runs on every event that is not a scan, even when no block above matched, so
            ' the label always ends in currency form. Formatting uses the current culture and
            ' rounds to its currency decimals (two under en-US), which hides Double drift. For
            ' example, 0 + 1.5 + 0.75 gives 2.25, shown as $2.25 under en-US. The stored text is
            ' the rounded form, so the next event adds to the rounded value. CDbl must be able to
            ' read that currency text back under the same culture.
            lblExtraCharges_CustomPizza.Text = String.Format("{0:C}", CDbl(lblExtraCharges_CustomPizza.Text))
        End If
    End Sub

#End Region


End Class
