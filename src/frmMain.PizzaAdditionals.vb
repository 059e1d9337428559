' Keeps a running total of extra charges for a custom pizza as up to 25 add-on checkboxes are
' ticked and unticked. One shared CheckedChanged handler first checks the form-level barcodeFlag;
' when it is 1, the change is handed to enterKeyPressed and no total is touched. Otherwise the
' handler finds the box that holds input focus, reads the price from that box's caption, and adds
' it to or subtracts it from lblExtraCharges_CustomPizza. The label's text is the only store of
' the running total, and the label is rewritten in currency format after each change. The total
' stays right only if every check or uncheck passes through this handler exactly once, with the
' caption unchanged between the two.
Imports ADODB
Imports JALRATIX.OBJECT_DEFINITION
Imports JALRATIX.FUNCTIONS_IN_STOCK
Imports System.Management

Partial Public Class frmMain
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' The sender argument is never read, so the changed box is found by testing each one's Focused
  ''' property. Because only one control in a form can hold input focus at a time, at most one of
  ''' the 25 blocks below does any work per call. A state change made in code while the box lacks
  ''' focus does not move the total.
  ''' </summary>
  Private Sub all_additional_CustomPizza_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_additional_CustomPizza_25.CheckedChanged, chk_additional_CustomPizza_24.CheckedChanged, chk_additional_CustomPizza_23.CheckedChanged, chk_additional_CustomPizza_22.CheckedChanged, chk_additional_CustomPizza_21.CheckedChanged, chk_additional_CustomPizza_20.CheckedChanged, chk_additional_CustomPizza_19.CheckedChanged, chk_additional_CustomPizza_18.CheckedChanged, chk_additional_CustomPizza_17.CheckedChanged, chk_additional_CustomPizza_16.CheckedChanged, chk_additional_CustomPizza_15.CheckedChanged, chk_additional_CustomPizza_14.CheckedChanged, chk_additional_CustomPizza_13.CheckedChanged, chk_additional_CustomPizza_12.CheckedChanged, chk_additional_CustomPizza_11.CheckedChanged, chk_additional_CustomPizza_10.CheckedChanged, chk_additional_CustomPizza_9.CheckedChanged, chk_additional_CustomPizza_8.CheckedChanged, chk_additional_CustomPizza_7.CheckedChanged, chk_additional_CustomPizza_6.CheckedChanged, chk_additional_CustomPizza_5.CheckedChanged, chk_additional_CustomPizza_4.CheckedChanged, chk_additional_CustomPizza_3.CheckedChanged, chk_additional_CustomPizza_2.CheckedChanged, chk_additional_CustomPizza_1.CheckedChanged

    ' When barcodeFlag is 1, the whole price update is skipped, including the currency reformat at
    ' the end, and control goes to enterKeyPressed instead. The label therefore stays as it was
    ' for that change.
    If barcodeFlag = 1 Then
      enterKeyPressed()
    Else

      ' LocChange is set fresh inside whichever block matches before it is read, so no value
      ' carries over between blocks or calls.
      Dim LocChange As Double
      ' The order of these blocks does not matter, since a single focused box selects a single
      ' block. A new add-on checkbox needs both an entry in the Handles clause above and a block
      ' of its own here, or its price never reaches the total.
      If chk_additional_CustomPizza_1.Focused Then
        If chk_additional_CustomPizza_1.Text.Contains("($") And chk_additional_CustomPizza_1.Text.Contains(").") Then
          ' The amount starts two characters after "($", just past the dollar sign. It ends just
          ' before the ")." marker, because the length runs up to the marker's
          ' position. CDbl uses the current culture and throws if the extracted text is not a
          ' number, and that exception leaves this handler.
          LocChange = CDbl(chk_additional_CustomPizza_1.Text.Substring(chk_additional_CustomPizza_1.Text.IndexOf("($") + 2, chk_additional_CustomPizza_1.Text.IndexOf(").") - (chk_additional_CustomPizza_1.Text.IndexOf("($") + 2)))
          ' Inside CheckedChanged, Checked already holds the new state. True means the box has
          ' just been ticked and its price is added; False means it has just been cleared and the
          ' same price is taken back off.
          If chk_additional_CustomPizza_1.Checked Then
            ' The label's Text is a String and LocChange is a Double, so Visual Basic's + converts
            ' the text to a number, adds numerically, and stores the sum back as text. The result
            ' is not concatenation. This depends on the label's current text converting to a
            ' number.
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            ' Subtraction converts the text in the same way. Ticking and then unticking the same
            ' box with an unchanged caption returns the total to its earlier value, apart from any
            ' rounding applied by the reformat at the end.
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      ' Same steps as the first block, for box 2. The blocks differ only in the checkbox they
      ' read.
      If chk_additional_CustomPizza_2.Focused Then
        ' And, not AndAlso, is used here, so both Contains calls always run. A caption that lacks
        ' either marker skips the block quietly and leaves the total unchanged.
        If chk_additional_CustomPizza_2.Text.Contains("($") And chk_additional_CustomPizza_2.Text.Contains(").") Then
          ' Worked example: for the caption "Extra cheese ($1.50).", "($" is at index 13, so the
          ' amount starts at 15. The ")." marker is at 19, so the length is 19 - 15 = 4. That
          ' gives "1.50", and CDbl turns it into 1.5.
          LocChange = CDbl(chk_additional_CustomPizza_2.Text.Substring(chk_additional_CustomPizza_2.Text.IndexOf("($") + 2, chk_additional_CustomPizza_2.Text.IndexOf(").") - (chk_additional_CustomPizza_2.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_2.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      If chk_additional_CustomPizza_3.Focused Then
        ' Both markers are located with IndexOf, which returns the first occurrence. If a caption
        ' holds two prices, only the first "($" and the first ")." are used.
        If chk_additional_CustomPizza_3.Text.Contains("($") And chk_additional_CustomPizza_3.Text.Contains(").") Then
          LocChange = CDbl(chk_additional_CustomPizza_3.Text.Substring(chk_additional_CustomPizza_3.Text.IndexOf("($") + 2, chk_additional_CustomPizza_3.Text.IndexOf(").") - (chk_additional_CustomPizza_3.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_3.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      If chk_additional_CustomPizza_4.Focused Then
        If chk_additional_CustomPizza_4.Text.Contains("($") And chk_additional_CustomPizza_4.Text.Contains(").") Then
          ' If the first ")." comes before the first "($" in a caption, the computed length is
          ' negative and Substring throws. The exception leaves the handler with the total
          ' untouched.
          LocChange = CDbl(chk_additional_CustomPizza_4.Text.Substring(chk_additional_CustomPizza_4.Text.IndexOf("($") + 2, chk_additional_CustomPizza_4.Text.IndexOf(").") - (chk_additional_CustomPizza_4.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_4.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      If chk_additional_CustomPizza_5.Focused Then
        If chk_additional_CustomPizza_5.Text.Contains("($") And chk_additional_CustomPizza_5.Text.Contains(").") Then
          ' A price of zero, as in "($0.00).", passes the checks. It adds nothing to the total,
          ' but the label is still reformatted at the end.
          LocChange = CDbl(chk_additional_CustomPizza_5.Text.Substring(chk_additional_CustomPizza_5.Text.IndexOf("($") + 2, chk_additional_CustomPizza_5.Text.IndexOf(").") - (chk_additional_CustomPizza_5.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_5.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      If chk_additional_CustomPizza_6.Focused Then
        If chk_additional_CustomPizza_6.Text.Contains("($") And chk_additional_CustomPizza_6.Text.Contains(").") Then
          ' A signed amount such as "($-1.00)." converts to -1. Ticking that box lowers the total
          ' and unticking it raises the total again.
          LocChange = CDbl(chk_additional_CustomPizza_6.Text.Substring(chk_additional_CustomPizza_6.Text.IndexOf("($") + 2, chk_additional_CustomPizza_6.Text.IndexOf(").") - (chk_additional_CustomPizza_6.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_6.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      If chk_additional_CustomPizza_7.Focused Then
        If chk_additional_CustomPizza_7.Text.Contains("($") And chk_additional_CustomPizza_7.Text.Contains(").") Then
          ' The caption is read at the moment of each change. If the caption is edited while the
          ' box stays ticked, the later untick subtracts the new amount, not the one that was
          ' added.
          LocChange = CDbl(chk_additional_CustomPizza_7.Text.Substring(chk_additional_CustomPizza_7.Text.IndexOf("($") + 2, chk_additional_CustomPizza_7.Text.IndexOf(").") - (chk_additional_CustomPizza_7.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_7.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      If chk_additional_CustomPizza_8.Focused Then
        If chk_additional_CustomPizza_8.Text.Contains("($") And chk_additional_CustomPizza_8.Text.Contains(").") Then
          ' The amount is parsed under the current culture, just like the total in the label.
          ' Captions and label text must therefore use that culture's decimal separator to give
          ' the intended number.
          LocChange = CDbl(chk_additional_CustomPizza_8.Text.Substring(chk_additional_CustomPizza_8.Text.IndexOf("($") + 2, chk_additional_CustomPizza_8.Text.IndexOf(").") - (chk_additional_CustomPizza_8.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_8.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      If chk_additional_CustomPizza_9.Focused Then
        If chk_additional_CustomPizza_9.Text.Contains("($") And chk_additional_CustomPizza_9.Text.Contains(").") Then
          LocChange = CDbl(chk_additional_CustomPizza_9.Text.Substring(chk_additional_CustomPizza_9.Text.IndexOf("($") + 2, chk_additional_CustomPizza_9.Text.IndexOf(").") - (chk_additional_CustomPizza_9.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_9.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      If chk_additional_CustomPizza_10.Focused Then
        If chk_additional_CustomPizza_10.Text.Contains("($") And chk_additional_CustomPizza_10.Text.Contains(").") Then
          ' Box 10 follows the same search, parse, and add-or-subtract sequence as every other
          ' block. Only the control named changes.
          LocChange = CDbl(chk_additional_CustomPizza_10.Text.Substring(chk_additional_CustomPizza_10.Text.IndexOf("($") + 2, chk_additional_CustomPizza_10.Text.IndexOf(").") - (chk_additional_CustomPizza_10.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_10.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      If chk_additional_CustomPizza_11.Focused Then
        If chk_additional_CustomPizza_11.Text.Contains("($") And chk_additional_CustomPizza_11.Text.Contains(").") Then
          LocChange = CDbl(chk_additional_CustomPizza_11.Text.Substring(chk_additional_CustomPizza_11.Text.IndexOf("($") + 2, chk_additional_CustomPizza_11.Text.IndexOf(").") - (chk_additional_CustomPizza_11.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_11.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      If chk_additional_CustomPizza_12.Focused Then
        If chk_additional_CustomPizza_12.Text.Contains("($") And chk_additional_CustomPizza_12.Text.Contains(").") Then
          ' Whether the block runs depends on focus, not on which box raised the event. If box 12
          ' holds focus while a different box's state is changed in code, this block runs and
          ' applies box 12's own price and Checked state.
          LocChange = CDbl(chk_additional_CustomPizza_12.Text.Substring(chk_additional_CustomPizza_12.Text.IndexOf("($") + 2, chk_additional_CustomPizza_12.Text.IndexOf(").") - (chk_additional_CustomPizza_12.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_12.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      If chk_additional_CustomPizza_13.Focused Then
        If chk_additional_CustomPizza_13.Text.Contains("($") And chk_additional_CustomPizza_13.Text.Contains(").") Then
          ' When a box's caption has no marker pair, the box can still be ticked and unticked, and
          ' the handler still runs the final reformat. The label then shows the same total in
          ' currency form.
          LocChange = CDbl(chk_additional_CustomPizza_13.Text.Substring(chk_additional_CustomPizza_13.Text.IndexOf("($") + 2, chk_additional_CustomPizza_13.Text.IndexOf(").") - (chk_additional_CustomPizza_13.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_13.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      If chk_additional_CustomPizza_14.Focused Then
        If chk_additional_CustomPizza_14.Text.Contains("($") And chk_additional_CustomPizza_14.Text.Contains(").") Then
          LocChange = CDbl(chk_additional_CustomPizza_14.Text.Substring(chk_additional_CustomPizza_14.Text.IndexOf("($") + 2, chk_additional_CustomPizza_14.Text.IndexOf(").") - (chk_additional_CustomPizza_14.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_14.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      If chk_additional_CustomPizza_15.Focused Then
        If chk_additional_CustomPizza_15.Text.Contains("($") And chk_additional_CustomPizza_15.Text.Contains(").") Then
          LocChange = CDbl(chk_additional_CustomPizza_15.Text.Substring(chk_additional_CustomPizza_15.Text.IndexOf("($") + 2, chk_additional_CustomPizza_15.Text.IndexOf(").") - (chk_additional_CustomPizza_15.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_15.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      If chk_additional_CustomPizza_16.Focused Then
        If chk_additional_CustomPizza_16.Text.Contains("($") And chk_additional_CustomPizza_16.Text.Contains(").") Then
          ' Each block reads Text several times instead of keeping it in a local. The caption must
          ' not change between these reads for the start and length to agree.
          LocChange = CDbl(chk_additional_CustomPizza_16.Text.Substring(chk_additional_CustomPizza_16.Text.IndexOf("($") + 2, chk_additional_CustomPizza_16.Text.IndexOf(").") - (chk_additional_CustomPizza_16.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_16.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      If chk_additional_CustomPizza_17.Focused Then
        If chk_additional_CustomPizza_17.Text.Contains("($") And chk_additional_CustomPizza_17.Text.Contains(").") Then
          LocChange = CDbl(chk_additional_CustomPizza_17.Text.Substring(chk_additional_CustomPizza_17.Text.IndexOf("($") + 2, chk_additional_CustomPizza_17.Text.IndexOf(").") - (chk_additional_CustomPizza_17.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_17.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      If chk_additional_CustomPizza_18.Focused Then
        If chk_additional_CustomPizza_18.Text.Contains("($") And chk_additional_CustomPizza_18.Text.Contains(").") Then
          LocChange = CDbl(chk_additional_CustomPizza_18.Text.Substring(chk_additional_CustomPizza_18.Text.IndexOf("($") + 2, chk_additional_CustomPizza_18.Text.IndexOf(").") - (chk_additional_CustomPizza_18.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_18.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      If chk_additional_CustomPizza_19.Focused Then
        If chk_additional_CustomPizza_19.Text.Contains("($") And chk_additional_CustomPizza_19.Text.Contains(").") Then
          ' Each addition and subtraction runs in Double arithmetic. The sum is written to the
          ' label as plain number text and then reformatted before the handler returns.
          LocChange = CDbl(chk_additional_CustomPizza_19.Text.Substring(chk_additional_CustomPizza_19.Text.IndexOf("($") + 2, chk_additional_CustomPizza_19.Text.IndexOf(").") - (chk_additional_CustomPizza_19.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_19.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      If chk_additional_CustomPizza_20.Focused Then
        If chk_additional_CustomPizza_20.Text.Contains("($") And chk_additional_CustomPizza_20.Text.Contains(").") Then
          LocChange = CDbl(chk_additional_CustomPizza_20.Text.Substring(chk_additional_CustomPizza_20.Text.IndexOf("($") + 2, chk_additional_CustomPizza_20.Text.IndexOf(").") - (chk_additional_CustomPizza_20.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_20.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      If chk_additional_CustomPizza_21.Focused Then
        If chk_additional_CustomPizza_21.Text.Contains("($") And chk_additional_CustomPizza_21.Text.Contains(").") Then
          LocChange = CDbl(chk_additional_CustomPizza_21.Text.Substring(chk_additional_CustomPizza_21.Text.IndexOf("($") + 2, chk_additional_CustomPizza_21.Text.IndexOf(").") - (chk_additional_CustomPizza_21.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_21.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      If chk_additional_CustomPizza_22.Focused Then
        If chk_additional_CustomPizza_22.Text.Contains("($") And chk_additional_CustomPizza_22.Text.Contains(").") Then
          ' The amount written to the label here is not rounded. The only rounding is the currency
          ' format applied after the last block.
          LocChange = CDbl(chk_additional_CustomPizza_22.Text.Substring(chk_additional_CustomPizza_22.Text.IndexOf("($") + 2, chk_additional_CustomPizza_22.Text.IndexOf(").") - (chk_additional_CustomPizza_22.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_22.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      If chk_additional_CustomPizza_23.Focused Then
        If chk_additional_CustomPizza_23.Text.Contains("($") And chk_additional_CustomPizza_23.Text.Contains(").") Then
          LocChange = CDbl(chk_additional_CustomPizza_23.Text.Substring(chk_additional_CustomPizza_23.Text.IndexOf("($") + 2, chk_additional_CustomPizza_23.Text.IndexOf(").") - (chk_additional_CustomPizza_23.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_23.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      If chk_additional_CustomPizza_24.Focused Then
        If chk_additional_CustomPizza_24.Text.Contains("($") And chk_additional_CustomPizza_24.Text.Contains(").") Then
          ' As with the other boxes, an exception from Substring or CDbl in this block skips the
          ' currency reformat, so the label keeps whatever text it held before the call.
          LocChange = CDbl(chk_additional_CustomPizza_24.Text.Substring(chk_additional_CustomPizza_24.Text.IndexOf("($") + 2, chk_additional_CustomPizza_24.Text.IndexOf(").") - (chk_additional_CustomPizza_24.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_24.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      ' Box 25 is the last entry in the Handles list. Its block closes the chain of checks before
      ' the total is formatted.
      If chk_additional_CustomPizza_25.Focused Then
        If chk_additional_CustomPizza_25.Text.Contains("($") And chk_additional_CustomPizza_25.Text.Contains(").") Then
          LocChange = CDbl(chk_additional_CustomPizza_25.Text.Substring(chk_additional_CustomPizza_25.Text.IndexOf("($") + 2, chk_additional_CustomPizza_25.Text.IndexOf(").") - (chk_additional_CustomPizza_25.Text.IndexOf("($") + 2)))
          If chk_additional_CustomPizza_25.Checked Then
            lblExtraCharges_CustomPizza.Text += LocChange
          Else
            lblExtraCharges_CustomPizza.Text -= LocChange
          End If
        End If
      End If

      ' Runs on every call that takes the non-barcode path, even when no block matched. The label
      ' must therefore hold text that CDbl can convert here, or this line throws. The "{0:C}"
      ' format writes the total with the current culture's currency symbol and decimal places.
      ' Only those decimal places are kept in the label until the next change, so an amount such
      ' as 0.125 is stored rounded to the currency format's precision.
      lblExtraCharges_CustomPizza.Text = String.Format("{0:C}", CDbl(lblExtraCharges_CustomPizza.Text))
    End If
  End Sub

End Class
