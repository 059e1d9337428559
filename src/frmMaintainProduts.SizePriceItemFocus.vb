' Gives each named field on this form a focus cue: when a field gains focus, its background turns
' to the blue RGB(0, 173, 238) and its whole text is selected, and when it loses focus the
' background goes back to the grey RGB(135, 135, 135). Each handler is bound to one control by its
' Handles clause, so Windows Forms calls it straight from that control's focus event, and no
' handler calls another. The handlers share no state other than each control's own BackColor and
' selection. The only order they depend on is the one Windows gives: the field losing focus is
' told before the field gaining it.
Imports ADODB
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Management
Imports System.Drawing.Text

Partial Public Class frmMaintainProduts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The grey is written without checking the current colour. So whatever BackColor the designer
    ''' gave this field, it shows RGB(135, 135, 135) after the field first loses focus. A starting
    ''' colour other than this grey is seen only until then.
    ''' </summary>
    Private Sub t_size_2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_size_2.LostFocus
        ' Three-argument FromArgb sets alpha to 255, so this is the opaque value 0xFF878787,
        ' because 135 is 0x87 in each channel. Equal red, green and blue values give a neutral
        ' grey.
        Me.t_size_2.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    ''' <summary>
    ''' Runs every time the field receives focus: by Tab, by a mouse click, by a call to Focus(),
    ''' and again when the form is reactivated after another window had focus. Each time, the
    ''' highlight and the full selection are applied again, so any caret position left inside the
    ''' text is discarded.
    ''' </summary>
    Private Sub t_size_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_size_3.GotFocus
        ' The result is opaque: red 0, green 173 (0xAD), blue 238 (0xEE), alpha 255, so ToArgb
        ' gives 0xFF00ADEE. Alpha 255 matters because standard Windows Forms text controls reject
        ' a transparent BackColor.
        Me.t_size_3.BackColor = Color.FromArgb(0, 173, 238)
        ' With everything selected, the first keystroke replaces the whole value instead of
        ' inserting into it. On an empty field this selects nothing and has no effect.
        Me.t_size_3.SelectAll()
    End Sub
    ''' <summary>
    ''' LostFocus also fires when the whole form is deactivated. Switching to another application
    ''' therefore greys this field, even though it will be the focused field again on return, and
    ''' its GotFocus will then run again.
    ''' </summary>
    Private Sub t_size_3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_size_3.LostFocus
        ' Any colour set on this field by other code, for example to flag a bad value, is
        ' overwritten here as soon as the field loses focus.
        Me.t_size_3.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    ''' <summary>
    ''' Colouring and selecting are independent. Neither step reads anything the other writes, so
    ''' swapping their order would not change the result.
    ''' </summary>
    Private Sub t_size_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_size_4.GotFocus
        Me.t_size_4.BackColor = Color.FromArgb(0, 173, 238)
        ' SelectAll works on the Text the control holds at the moment of focus. A value loaded
        ' before focus is therefore wholly selected: a Text of "12.50" gives SelectionStart 0 and
        ' SelectionLength 5.
        Me.t_size_4.SelectAll()
    End Sub
    ''' <summary>
    ''' The two colours stay consistent only because the same literals are repeated in every
    ''' handler. Changing the highlight or the resting colour means editing the matching FromArgb
    ''' arguments in every GotFocus or every LostFocus handler here; otherwise fields will disagree.
    ''' </summary>
    Private Sub t_size_4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_size_4.LostFocus
        Me.t_size_4.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    ''' <summary>
    ''' A Handles clause requires t_size_5 to be a WithEvents field of this form. If the control is
    ''' renamed and this clause is not updated, the code no longer compiles.
    ''' </summary>
    Private Sub t_size_5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_size_5.GotFocus
        Me.t_size_5.BackColor = Color.FromArgb(0, 173, 238)
        ' The sender argument is ignored and the field is named directly. If another control were
        ' added to this Handles list, it would still recolour and select t_size_5, not the control
        ' that raised the event.
        Me.t_size_5.SelectAll()
    End Sub
    Private Sub t_size_5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_size_5.LostFocus
        ' Only the colour changes on leaving. The selection made on entry is left in place, and it
        ' is rebuilt on the next entry anyway.
        Me.t_size_5.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' The five price fields follow the same pair pattern. Because the whole number is selected on
    ''' entry, typing a digit at once replaces the old price. Changing one digit needs a click or an
    ''' arrow key after focus arrives, which collapses the selection.
    ''' </summary>
    Private Sub t_price_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_price_1.GotFocus
        Me.t_price_1.BackColor = Color.FromArgb(0, 173, 238)
        ' Trace of Tab from t_price_1 to t_price_2: Windows tells the losing control before the
        ' gaining one. So t_price_1_LostFocus greys price 1 first, then this handler's counterpart
        ' for price 2 turns it blue and selects its text.
        Me.t_price_1.SelectAll()
    End Sub
    ''' <summary>
    ''' If a validation handler shows a message box, the box takes focus and this handler greys the
    ''' field. When the box closes, focus comes back, GotFocus runs again and the whole text is
    ''' reselected.
    ''' </summary>
    Private Sub t_price_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_price_1.LostFocus
        Me.t_price_1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    ''' <summary>
    ''' The handler does no input or output and holds no references. It runs on the UI thread inside
    ''' focus-message processing and returns at once, so it adds no noticeable delay when moving
    ''' between fields.
    ''' </summary>
    Private Sub t_price_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_price_2.GotFocus
        Me.t_price_2.BackColor = Color.FromArgb(0, 173, 238)
        ' Text set in code while the field already has focus is not reselected by this handler.
        ' The selection is taken only when focus arrives.
        Me.t_price_2.SelectAll()
    End Sub
    ''' <summary>
    ''' A field that cannot take focus, such as a disabled or hidden one, never raises these events.
    ''' It keeps whatever BackColor was last set on it.
    ''' </summary>
    Private Sub t_price_2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_price_2.LostFocus
        Me.t_price_2.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    ''' <summary>
    ''' The blue is created as a new Color value on each entry rather than stored in a shared field.
    ''' No handler depends on another having run first.
    ''' </summary>
    Private Sub t_price_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_price_3.GotFocus
        Me.t_price_3.BackColor = Color.FromArgb(0, 173, 238)
        ' Selection indices count characters of the current Text. A five-character price such as
        ' "99.99" is selected as start 0, length 5, and a longer one has its length grow to match.
        Me.t_price_3.SelectAll()
    End Sub
    ''' <summary>
    ''' Returning to grey is unconditional. Even if the user left the value unchanged, or the value
    ''' was rejected elsewhere, the field shows the resting colour once focus moves on.
    ''' </summary>
    Private Sub t_price_3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_price_3.LostFocus
        Me.t_price_3.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    ''' <summary>
    ''' Clicking into this field raises the same GotFocus as tabbing into it, so the same highlight
    ''' and full selection follow both kinds of entry.
    ''' </summary>
    Private Sub t_price_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_price_4.GotFocus
        Me.t_price_4.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_price_4.SelectAll()
    End Sub
    ''' <summary>
    ''' Because this sets a fixed colour, the field's rest appearance after the first visit does not
    ''' depend on any theme or designer setting.
    ''' </summary>
    Private Sub t_price_4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_price_4.LostFocus
        Me.t_price_4.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    ''' <summary>
    ''' Setting BackColor causes the control to repaint, so the blue is visible as soon as focus
    ''' arrives without any explicit Refresh call.
    ''' </summary>
    Private Sub t_price_5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_price_5.GotFocus
        Me.t_price_5.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_price_5.SelectAll()
    End Sub
    ''' <summary>
    ''' Closing the form while this field has focus can raise LostFocus during teardown. The handler
    ''' only assigns a colour, so this step writes nothing else.
    ''' </summary>
    Private Sub t_price_5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_price_5.LostFocus
        Me.t_price_5.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' t_item_1 through t_item_16 each have their own pair, identical apart from the field named.
    ''' Adding another field of this kind needs a new GotFocus and LostFocus pair with its own
    ''' Handles clause.
    ''' </summary>
    Private Sub t_item_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_1.GotFocus
        Me.t_item_1.BackColor = Color.FromArgb(0, 173, 238)
        ' When the field is entered by Shift+Tab going backwards, the same full selection applies.
        ' Entry direction makes no difference to these handlers.
        Me.t_item_1.SelectAll()
    End Sub
    Private Sub t_item_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_1.LostFocus
        ' After the grey is applied, nothing here records that the field was visited. Any
        ' "touched" tracking would have to come from other events.
        Me.t_item_1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Each handler reads and writes only its own control. Running them in any interleaving leaves
    ''' every field in a consistent colour for its latest focus event.
    ''' </summary>
    Private Sub t_item_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2.GotFocus
        Me.t_item_2.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_2.SelectAll()
    End Sub
    Private Sub t_item_2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2.LostFocus
        ' Greying happens before any later Leave or Validated-style logic elsewhere sees the field
        ' only if that logic runs after LostFocus. These handlers do not coordinate with such
        ' logic.
        Me.t_item_2.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' The highlight tracks keyboard focus, not the mouse pointer. Hovering over the field changes
    ''' nothing until it is actually focused.
    ''' </summary>
    Private Sub t_item_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_3.GotFocus
        Me.t_item_3.BackColor = Color.FromArgb(0, 173, 238)
        ' If the field's Text is replaced by code while it has focus, the new text is not
        ' selected. Only entry triggers SelectAll.
        Me.t_item_3.SelectAll()
    End Sub
    Private Sub t_item_3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_3.LostFocus
        Me.t_item_3.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Entering the field again when it already holds a selection simply selects the whole text
    ''' again. Repeated entries have the same effect as one.
    ''' </summary>
    Private Sub t_item_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_4.GotFocus
        Me.t_item_4.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_4.SelectAll()
    End Sub
    Private Sub t_item_4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_4.LostFocus
        ' The grey value is the same for every field, so after several fields have been visited
        ' they all look alike. Only the focused one stands out in blue.
        Me.t_item_4.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' The sixteen t_item fields are numbered 1 to 16 in their Handles clauses. A gap in that
    ''' numbering would leave one field without the cue, and the compiler would not report it.
    ''' </summary>
    Private Sub t_item_5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_5.GotFocus
        Me.t_item_5.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_5.SelectAll()
    End Sub
    Private Sub t_item_5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_5.LostFocus
        Me.t_item_5.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Pressing Enter does not move focus by itself, so on its own it raises neither this nor the
    ''' LostFocus handler.
    ''' </summary>
    Private Sub t_item_6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_6.GotFocus
        Me.t_item_6.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_6.SelectAll()
    End Sub
    Private Sub t_item_6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_6.LostFocus
        Me.t_item_6.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' The focus order among these fields comes from their TabIndex values, not from the order of
    ''' the handlers here. Reordering this code does not change which field is highlighted next.
    ''' </summary>
    Private Sub t_item_7_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_7.GotFocus
        Me.t_item_7.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_7.SelectAll()
    End Sub
    Private Sub t_item_7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_7.LostFocus
        Me.t_item_7.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_8_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_8.GotFocus
        Me.t_item_8.BackColor = Color.FromArgb(0, 173, 238)
        ' With the whole value selected, pressing Delete or Backspace first clears the field
        ' entirely. An empty field then selects nothing on its next entry.
        Me.t_item_8.SelectAll()
    End Sub
    Private Sub t_item_8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_8.LostFocus
        Me.t_item_8.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_9_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_9.GotFocus
        Me.t_item_9.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_9.SelectAll()
    End Sub
    Private Sub t_item_9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_9.LostFocus
        Me.t_item_9.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Two-digit suffixes such as 10 to 16 are separate controls with their own handlers. They are
    ''' not derived from the single-digit ones.
    ''' </summary>
    Private Sub t_item_10_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_10.GotFocus
        Me.t_item_10.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_10.SelectAll()
    End Sub
    Private Sub t_item_10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_10.LostFocus
        Me.t_item_10.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_11_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_11.GotFocus
        Me.t_item_11.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_11.SelectAll()
    End Sub
    Private Sub t_item_11_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_11.LostFocus
        Me.t_item_11.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' The blue here is the same 0xFF00ADEE as in every other GotFocus handler in this class. Any
    ''' field showing a different colour has been recoloured by other code.
    ''' </summary>
    Private Sub t_item_12_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_12.GotFocus
        Me.t_item_12.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_12.SelectAll()
    End Sub
    Private Sub t_item_12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_12.LostFocus
        Me.t_item_12.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_13_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_13.GotFocus
        Me.t_item_13.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_13.SelectAll()
    End Sub
    Private Sub t_item_13_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_13.LostFocus
        Me.t_item_13.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Focus moving to a control outside these groups, such as a button, still runs this field's
    ''' LostFocus and greys it. The button itself is not recoloured by anything here.
    ''' </summary>
    Private Sub t_item_14_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_14.GotFocus
        Me.t_item_14.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_14.SelectAll()
    End Sub
    Private Sub t_item_14_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_14.LostFocus
        Me.t_item_14.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_15_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_15.GotFocus
        Me.t_item_15.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_15.SelectAll()
    End Sub
    Private Sub t_item_15_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_15.LostFocus
        Me.t_item_15.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Sixteenth and last of the t_item fields. Tab order may still move on to the t_itemExtra
    ''' fields, whose handlers apply the same colours.
    ''' </summary>
    Private Sub t_item_16_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_16.GotFocus
        Me.t_item_16.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_16.SelectAll()
    End Sub
    Private Sub t_item_16_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_16.LostFocus
        Me.t_item_16.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' t_itemExtra_1 to t_itemExtra_16 repeat the item pattern with the same two colours. Entering
    ''' one of them selects its whole text just as the t_item fields do.
    ''' </summary>
    Private Sub t_itemExtra_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_1.GotFocus
        Me.t_itemExtra_1.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_1.SelectAll()
    End Sub
    Private Sub t_itemExtra_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_1.LostFocus
        ' Leaving an extra-item field restores exactly the grey of the item fields, so the two
        ' groups cannot be told apart by colour while unfocused.
        Me.t_itemExtra_1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2.GotFocus
        Me.t_itemExtra_2.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_2.SelectAll()
    End Sub
    Private Sub t_itemExtra_2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2.LostFocus
        Me.t_itemExtra_2.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Selecting on entry lets a replacement value be typed straight over the old one. Pasting with
    ''' Ctrl+V likewise replaces the whole content.
    ''' </summary>
    Private Sub t_itemExtra_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_3.GotFocus
        Me.t_itemExtra_3.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_3.SelectAll()
    End Sub
    Private Sub t_itemExtra_3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_3.LostFocus
        Me.t_itemExtra_3.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_4.GotFocus
        Me.t_itemExtra_4.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_4.SelectAll()
    End Sub
    Private Sub t_itemExtra_4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_4.LostFocus
        Me.t_itemExtra_4.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' The handler takes no lock and keeps no flag. If focus arrives again before any other event
    ''' runs, it simply repeats both steps.
    ''' </summary>
    Private Sub t_itemExtra_5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_5.GotFocus
        Me.t_itemExtra_5.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_5.SelectAll()
    End Sub
    Private Sub t_itemExtra_5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_5.LostFocus
        Me.t_itemExtra_5.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_6.GotFocus
        Me.t_itemExtra_6.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_6.SelectAll()
    End Sub
    Private Sub t_itemExtra_6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_6.LostFocus
        Me.t_itemExtra_6.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Ctrl+A after entry selects the same range this handler already selected, so the user's
    ''' action and the handler agree.
    ''' </summary>
    Private Sub t_itemExtra_7_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_7.GotFocus
        Me.t_itemExtra_7.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_7.SelectAll()
    End Sub
    Private Sub t_itemExtra_7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_7.LostFocus
        Me.t_itemExtra_7.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_8_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_8.GotFocus
        Me.t_itemExtra_8.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_8.SelectAll()
    End Sub
    Private Sub t_itemExtra_8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_8.LostFocus
        Me.t_itemExtra_8.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' When focus returns to the form by Alt+Tab, the last focused field is re-entered. This runs
    ''' again and selects the whole text, even if the user had placed the caret mid-value before
    ''' leaving.
    ''' </summary>
    Private Sub t_itemExtra_9_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_9.GotFocus
        Me.t_itemExtra_9.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_9.SelectAll()
    End Sub
    Private Sub t_itemExtra_9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_9.LostFocus
        Me.t_itemExtra_9.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_10_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_10.GotFocus
        Me.t_itemExtra_10.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_10.SelectAll()
    End Sub
    Private Sub t_itemExtra_10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_10.LostFocus
        Me.t_itemExtra_10.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' A read-only text control can still take focus, so it would also be highlighted and have its
    ''' text selected here.
    ''' </summary>
    Private Sub t_itemExtra_11_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_11.GotFocus
        Me.t_itemExtra_11.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_11.SelectAll()
    End Sub
    Private Sub t_itemExtra_11_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_11.LostFocus
        Me.t_itemExtra_11.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_12_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_12.GotFocus
        Me.t_itemExtra_12.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_12.SelectAll()
    End Sub
    Private Sub t_itemExtra_12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_12.LostFocus
        Me.t_itemExtra_12.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Each of these sixteen pairs differs only in the control name. A copy-paste that names the
    ''' wrong control in the body would recolour that other field while this field stayed unchanged.
    ''' </summary>
    Private Sub t_itemExtra_13_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_13.GotFocus
        Me.t_itemExtra_13.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_13.SelectAll()
    End Sub
    Private Sub t_itemExtra_13_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_13.LostFocus
        Me.t_itemExtra_13.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_14_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_14.GotFocus
        Me.t_itemExtra_14.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_14.SelectAll()
    End Sub
    Private Sub t_itemExtra_14_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_14.LostFocus
        Me.t_itemExtra_14.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_15_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_15.GotFocus
        Me.t_itemExtra_15.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_15.SelectAll()
    End Sub
    Private Sub t_itemExtra_15_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_15.LostFocus
        Me.t_itemExtra_15.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Last of the t_itemExtra handlers. The t_item_2 fields that follow start a new run of sixteen
    ''' with the same behaviour.
    ''' </summary>
    Private Sub t_itemExtra_16_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_16.GotFocus
        Me.t_itemExtra_16.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_16.SelectAll()
    End Sub
    Private Sub t_itemExtra_16_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_16.LostFocus
        Me.t_itemExtra_16.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' t_item_2_1 to t_item_2_16 form a second set of item fields with their own handler pairs.
    ''' Entering any of them gives the same blue and the same full selection as the first set.
    ''' </summary>
    Private Sub t_item_2_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_1.GotFocus
        Me.t_item_2_1.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_2_1.SelectAll()
    End Sub
    Private Sub t_item_2_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_1.LostFocus
        ' Greying here is independent of the first item set. Leaving t_item_2_1 has no effect on
        ' t_item_1, even though both show the same colours.
        Me.t_item_2_1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_2_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_2.GotFocus
        Me.t_item_2_2.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_2_2.SelectAll()
    End Sub
    Private Sub t_item_2_2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_2.LostFocus
        Me.t_item_2_2.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Arrow keys pressed right after entry collapse the full selection to one end, so the user can
    ''' edit part of the value without retyping it.
    ''' </summary>
    Private Sub t_item_2_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_3.GotFocus
        Me.t_item_2_3.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_2_3.SelectAll()
    End Sub
    Private Sub t_item_2_3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_3.LostFocus
        Me.t_item_2_3.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_2_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_4.GotFocus
        Me.t_item_2_4.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_2_4.SelectAll()
    End Sub
    Private Sub t_item_2_4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_4.LostFocus
        Me.t_item_2_4.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' The handler runs for every gain of focus, including one caused by the form's own startup
    ''' when it gives the first focusable control its focus.
    ''' </summary>
    Private Sub t_item_2_5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_5.GotFocus
        Me.t_item_2_5.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_2_5.SelectAll()
    End Sub
    Private Sub t_item_2_5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_5.LostFocus
        Me.t_item_2_5.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_2_6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_6.GotFocus
        Me.t_item_2_6.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_2_6.SelectAll()
    End Sub
    Private Sub t_item_2_6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_6.LostFocus
        Me.t_item_2_6.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Both steps act on the live control, so a handler that runs after the control is disposed
    ''' would fail. In normal use, focus events stop before disposal.
    ''' </summary>
    Private Sub t_item_2_7_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_7.GotFocus
        Me.t_item_2_7.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_2_7.SelectAll()
    End Sub
    Private Sub t_item_2_7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_7.LostFocus
        Me.t_item_2_7.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_2_8_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_8.GotFocus
        Me.t_item_2_8.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_2_8.SelectAll()
    End Sub
    Private Sub t_item_2_8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_8.LostFocus
        Me.t_item_2_8.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Colour values are byte components from 0 to 255. All of those used here are inside that
    ''' range, so FromArgb accepts them without raising an error.
    ''' </summary>
    Private Sub t_item_2_9_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_9.GotFocus
        Me.t_item_2_9.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_2_9.SelectAll()
    End Sub
    Private Sub t_item_2_9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_9.LostFocus
        Me.t_item_2_9.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_2_10_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_10.GotFocus
        Me.t_item_2_10.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_2_10.SelectAll()
    End Sub
    Private Sub t_item_2_10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_10.LostFocus
        Me.t_item_2_10.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Grey on leaving, blue on entering: a field's visible state always reflects the last of these
    ''' two events it received.
    ''' </summary>
    Private Sub t_item_2_11_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_11.GotFocus
        Me.t_item_2_11.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_2_11.SelectAll()
    End Sub
    Private Sub t_item_2_11_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_11.LostFocus
        Me.t_item_2_11.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_2_12_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_12.GotFocus
        Me.t_item_2_12.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_2_12.SelectAll()
    End Sub
    Private Sub t_item_2_12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_12.LostFocus
        Me.t_item_2_12.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Clicking a label does not move focus to this field unless the label forwards it, so this
    ''' handler runs only when the field itself becomes focused.
    ''' </summary>
    Private Sub t_item_2_13_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_13.GotFocus
        Me.t_item_2_13.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_2_13.SelectAll()
    End Sub
    Private Sub t_item_2_13_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_13.LostFocus
        Me.t_item_2_13.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_2_14_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_14.GotFocus
        Me.t_item_2_14.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_2_14.SelectAll()
    End Sub
    Private Sub t_item_2_14_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_14.LostFocus
        Me.t_item_2_14.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_2_15_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_15.GotFocus
        Me.t_item_2_15.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_2_15.SelectAll()
    End Sub
    Private Sub t_item_2_15_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_15.LostFocus
        Me.t_item_2_15.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Sixteenth of the second item set. Its behaviour matches t_item_16 exactly.
    ''' </summary>
    Private Sub t_item_2_16_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_16.GotFocus
        Me.t_item_2_16.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_2_16.SelectAll()
    End Sub
    Private Sub t_item_2_16_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_2_16.LostFocus
        Me.t_item_2_16.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' t_itemExtra_2_1 to t_itemExtra_2_16 give the second set of extra-item fields the same cue as
    ''' their first-set counterparts.
    ''' </summary>
    Private Sub t_itemExtra_2_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_1.GotFocus
        Me.t_itemExtra_2_1.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_2_1.SelectAll()
    End Sub
    Private Sub t_itemExtra_2_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_1.LostFocus
        ' Leaving restores the shared grey, so after editing, fields of both extra sets look the
        ' same as all other unfocused fields in this class.
        Me.t_itemExtra_2_1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_2_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_2.GotFocus
        Me.t_itemExtra_2_2.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_2_2.SelectAll()
    End Sub
    Private Sub t_itemExtra_2_2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_2.LostFocus
        Me.t_itemExtra_2_2.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Focus moved by code from another field's handler also lands here, and the text is selected
    ''' even though the user did not choose this field directly.
    ''' </summary>
    Private Sub t_itemExtra_2_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_3.GotFocus
        Me.t_itemExtra_2_3.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_2_3.SelectAll()
    End Sub
    Private Sub t_itemExtra_2_3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_3.LostFocus
        Me.t_itemExtra_2_3.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_2_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_4.GotFocus
        Me.t_itemExtra_2_4.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_2_4.SelectAll()
    End Sub
    Private Sub t_itemExtra_2_4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_4.LostFocus
        Me.t_itemExtra_2_4.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' The selection covers the whole Text whatever its length. A multi-line value would also be
    ''' selected in full.
    ''' </summary>
    Private Sub t_itemExtra_2_5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_5.GotFocus
        Me.t_itemExtra_2_5.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_2_5.SelectAll()
    End Sub
    Private Sub t_itemExtra_2_5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_5.LostFocus
        Me.t_itemExtra_2_5.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_2_6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_6.GotFocus
        Me.t_itemExtra_2_6.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_2_6.SelectAll()
    End Sub
    Private Sub t_itemExtra_2_6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_6.LostFocus
        Me.t_itemExtra_2_6.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' A mouse click on a field that already has focus raises no new GotFocus, so the user's click
    ''' position is kept and nothing is reselected.
    ''' </summary>
    Private Sub t_itemExtra_2_7_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_7.GotFocus
        Me.t_itemExtra_2_7.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_2_7.SelectAll()
    End Sub
    Private Sub t_itemExtra_2_7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_7.LostFocus
        Me.t_itemExtra_2_7.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_2_8_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_8.GotFocus
        Me.t_itemExtra_2_8.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_2_8.SelectAll()
    End Sub
    Private Sub t_itemExtra_2_8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_8.LostFocus
        Me.t_itemExtra_2_8.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' If this field is the first one focused when the form opens, it is shown in blue from the
    ''' start, and the others remain in their designer colours until visited.
    ''' </summary>
    Private Sub t_itemExtra_2_9_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_9.GotFocus
        Me.t_itemExtra_2_9.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_2_9.SelectAll()
    End Sub
    Private Sub t_itemExtra_2_9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_9.LostFocus
        Me.t_itemExtra_2_9.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_2_10_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_10.GotFocus
        Me.t_itemExtra_2_10.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_2_10.SelectAll()
    End Sub
    Private Sub t_itemExtra_2_10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_10.LostFocus
        Me.t_itemExtra_2_10.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_2_11_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_11.GotFocus
        Me.t_itemExtra_2_11.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_2_11.SelectAll()
    End Sub
    Private Sub t_itemExtra_2_11_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_11.LostFocus
        Me.t_itemExtra_2_11.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' As in the other sets, the handler body names only t_itemExtra_2_12. The event arguments
    ''' carry nothing it uses.
    ''' </summary>
    Private Sub t_itemExtra_2_12_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_12.GotFocus
        Me.t_itemExtra_2_12.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_2_12.SelectAll()
    End Sub
    Private Sub t_itemExtra_2_12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_12.LostFocus
        Me.t_itemExtra_2_12.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_2_13_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_13.GotFocus
        Me.t_itemExtra_2_13.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_2_13.SelectAll()
    End Sub
    Private Sub t_itemExtra_2_13_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_13.LostFocus
        Me.t_itemExtra_2_13.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_2_14_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_14.GotFocus
        Me.t_itemExtra_2_14.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_2_14.SelectAll()
    End Sub
    Private Sub t_itemExtra_2_14_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_14.LostFocus
        Me.t_itemExtra_2_14.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_2_15_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_15.GotFocus
        Me.t_itemExtra_2_15.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_2_15.SelectAll()
    End Sub
    Private Sub t_itemExtra_2_15_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_15.LostFocus
        Me.t_itemExtra_2_15.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Last of the second extra set. Any new field added after it needs its own pair to get the
    ''' same colours.
    ''' </summary>
    Private Sub t_itemExtra_2_16_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_16.GotFocus
        Me.t_itemExtra_2_16.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_itemExtra_2_16.SelectAll()
    End Sub
    Private Sub t_itemExtra_2_16_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemExtra_2_16.LostFocus
        Me.t_itemExtra_2_16.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' t_item_3_1 to t_item_3_7 begin a third item set with the same pairing of blue on entry and
    ''' grey on leaving.
    ''' </summary>
    Private Sub t_item_3_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_3_1.GotFocus
        Me.t_item_3_1.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_3_1.SelectAll()
    End Sub
    Private Sub t_item_3_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_3_1.LostFocus
        ' Leaving the field greys it whether or not its value changed. Only the colour is reset,
        ' not the text or the selection.
        Me.t_item_3_1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_3_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_3_2.GotFocus
        Me.t_item_3_2.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_3_2.SelectAll()
    End Sub
    Private Sub t_item_3_2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_3_2.LostFocus
        Me.t_item_3_2.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Entering the field by a mnemonic key on a preceding label also raises GotFocus, so the value
    ''' is selected then as well.
    ''' </summary>
    Private Sub t_item_3_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_3_3.GotFocus
        Me.t_item_3_3.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_3_3.SelectAll()
    End Sub
    Private Sub t_item_3_3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_3_3.LostFocus
        Me.t_item_3_3.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_3_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_3_4.GotFocus
        Me.t_item_3_4.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_3_4.SelectAll()
    End Sub
    Private Sub t_item_3_4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_3_4.LostFocus
        Me.t_item_3_4.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' The blue and grey come from the same literals as in every earlier set. Keeping the third set
    ''' in step with the others means editing these literals together with theirs.
    ''' </summary>
    Private Sub t_item_3_5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_3_5.GotFocus
        Me.t_item_3_5.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_3_5.SelectAll()
    End Sub
    Private Sub t_item_3_5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_3_5.LostFocus
        Me.t_item_3_5.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_3_6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_3_6.GotFocus
        Me.t_item_3_6.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_3_6.SelectAll()
    End Sub
    Private Sub t_item_3_6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_3_6.LostFocus
        Me.t_item_3_6.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' The last handler in this class gives t_item_3_7 the blue background and full selection on
    ''' entry, just as each earlier GotFocus handler does for its own field.
    ''' </summary>
    Private Sub t_item_3_7_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item_3_7.GotFocus
        Me.t_item_3_7.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_item_3_7.SelectAll()
    End Sub
End Class
