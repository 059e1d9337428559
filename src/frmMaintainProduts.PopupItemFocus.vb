Imports JALRATIX.Main
Imports System.Data.OleDb

Partial Public Class frmMaintainProduts
    Inherits System.Windows.Forms.Form

#Region "metodos de momento"
    ''' <summary>
    ''' Each handler here is bound through Handles to a control field of exactly this name, so
    ''' renaming or deleting the box in the designer needs the same change here or the form will not
    ''' compile.
    ''' </summary>
    Private Sub t_item_3_7_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_3_7.LostFocus
        ' The box resets to a fixed grey, not to a saved value, so any BackColor it had before
        ' taking focus is not restored. Every LostFocus handler uses the same RGB so all boxes
        ' look alike when idle.
        t_item_3_7.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Blue (0, 173, 238) marks the box that holds the cursor. Each GotFocus has a LostFocus
    ''' partner that undoes it, so a new box needs both handlers or it stays blue after the cursor
    ''' moves on.
    ''' </summary>
    Private Sub t_item_3_8_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_3_8.GotFocus
        ' The three-argument FromArgb gives an opaque colour (alpha 255). The RGB values are
        ' repeated in every handler, so changing the scheme means editing every pair alike.
        t_item_3_8.BackColor = Color.FromArgb(0, 173, 238)
        ' Selecting the whole text lets the first keystroke replace the current value instead of
        ' adding to it. On an empty box this selects nothing. Switching to another window also
        ' takes focus away, so on return this runs again and reselects everything.
        t_item_3_8.SelectAll()
    End Sub

    ''' <summary>
    ''' These handlers belong to the same partial frmMaintainProduts class as the designer code,
    ''' which is why each box field can be named directly here with no form reference in front of
    ''' it.
    ''' </summary>
    Private Sub t_item_3_8_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_3_8.LostFocus
        ' Color is a structure, so each FromArgb call builds a fresh value with nothing to
        ' dispose. Packed as ARGB this grey is &HFF878787: alpha 255, then 135 = &H87 in each of
        ' red, green and blue.
        t_item_3_8.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Handles binds to the WithEvents field rather than to one control object. If the field is
    ''' assigned another control at run time, the handler moves to the new control and stops firing
    ''' for the old one.
    ''' </summary>
    Private Sub t_item_3_9_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_3_9.GotFocus
        ' FromArgb checks each component against the range 0 to 255 only when it runs. A value
        ' such as 256 still compiles, but it throws ArgumentException the first time the box takes
        ' focus.
        t_item_3_9.BackColor = Color.FromArgb(0, 173, 238)
        ' When focus arrives by Tab, the box keeps this full selection. When a mouse click gives
        ' focus, the click is handled after GotFocus and may place the caret at the pointer, so
        ' the selection may not survive.
        t_item_3_9.SelectAll()
    End Sub

    ''' <summary>
    ''' LostFocus does not say where focus went, and this handler does not ask. The box turns grey
    ''' whether focus moved to a sibling box, to a button or out of the form.
    ''' </summary>
    Private Sub t_item_3_9_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_3_9.LostFocus
        ' All three channels are equal, so this is a neutral grey with no tint. 135 out of 255 is
        ' about 53 percent of full brightness.
        t_item_3_9.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' No condition guards these two statements, so any box that can take focus turns blue and
    ''' selects its text the same way, whether it is editable or not.
    ''' </summary>
    Private Sub t_item_3_10_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_3_10.GotFocus
        ' GotFocus is raised whether focus comes from the user or from a Focus call in code.
        ' Focusing this box from code therefore also recolours it and selects its text.
        t_item_3_10.BackColor = Color.FromArgb(0, 173, 238)
        ' The selection is made only at entry. If code replaces the text while the box already has
        ' focus, the new text is not selected, and typing goes in at the caret.
        t_item_3_10.SelectAll()
    End Sub

    ''' <summary>
    ''' The body names t_item_3_10 instead of using sender. A handler copied for a new box needs the
    ''' control name changed in both the Handles clause and the body; changing only the Handles
    ''' clause makes it recolour the box it was copied from.
    ''' </summary>
    Private Sub t_item_3_10_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_3_10.LostFocus
        ' Focus events are raised on the thread that owns the control, so BackColor can be set
        ' directly here with no Invoke.
        t_item_3_10.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Worked example: with "12.50" in t_item_3_11, pressing Tab in the box before it runs this
    ''' handler. It turns the box blue and selects all five characters, so typing 9 leaves "9".
    ''' </summary>
    Private Sub t_item_3_11_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_3_11.GotFocus
        ' The blue has red 0, green 173 and blue 238. As an ARGB integer with the implied alpha of
        ' 255 it is &HFF00ADEE, since 173 = &HAD and 238 = &HEE.
        t_item_3_11.BackColor = Color.FromArgb(0, 173, 238)
        t_item_3_11.SelectAll()
    End Sub

    ''' <summary>
    ''' Code that needs to know which box is active should compare ToArgb() values, not Color
    ''' values. A Color built by FromArgb is not equal to a named colour even when the ARGB numbers
    ''' match.
    ''' </summary>
    Private Sub t_item_3_11_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_3_11.LostFocus
        t_item_3_11.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Pressing End or an arrow key after entry collapses the selection. That is how a user adds to
    ''' the value instead of replacing it.
    ''' </summary>
    Private Sub t_item_3_12_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_3_12.GotFocus
        t_item_3_12.BackColor = Color.FromArgb(0, 173, 238)
        t_item_3_12.SelectAll()
    End Sub

    ''' <summary>
    ''' Grey is set unconditionally on exit. A box that other code coloured differently while it had
    ''' focus also ends up grey.
    ''' </summary>
    Private Sub t_item_3_12_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_3_12.LostFocus
        t_item_3_12.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Entering and leaving without typing changes only the colour. Neither handler touches the
    ''' text, so tabbing through the boxes never alters the data they hold.
    ''' </summary>
    Private Sub t_item_3_13_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_3_13.GotFocus
        t_item_3_13.BackColor = Color.FromArgb(0, 173, 238)
        t_item_3_13.SelectAll()
    End Sub

    Private Sub t_item_3_13_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_3_13.LostFocus
        t_item_3_13.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' The compiler treats method names as free text; only the Handles clause decides which control
    ''' triggers a method. A misnamed method still works, while a wrong Handles clause silently
    ''' wires the wrong box.
    ''' </summary>
    Private Sub t_item_3_14_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_3_14.GotFocus
        t_item_3_14.BackColor = Color.FromArgb(0, 173, 238)
        t_item_3_14.SelectAll()
    End Sub

    Private Sub t_item_3_14_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_3_14.LostFocus
        t_item_3_14.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' If the same control appeared in the Handles clauses of two GotFocus methods, both would run
    ''' on each entry. Each box here appears in exactly one GotFocus clause and one LostFocus
    ''' clause.
    ''' </summary>
    Private Sub t_item_3_15_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_3_15.GotFocus
        t_item_3_15.BackColor = Color.FromArgb(0, 173, 238)
        t_item_3_15.SelectAll()
    End Sub

    Private Sub t_item_3_15_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_3_15.LostFocus
        ' The value switches between blue and grey on every entry and exit, so BackColorChanged is
        ' raised each time. A handler added on that event would run on every focus move.
        t_item_3_15.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_3_16_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_3_16.GotFocus
        ' Changing BackColor invalidates the box, so the blue is already visible once this handler
        ' returns, before any key is typed.
        t_item_3_16.BackColor = Color.FromArgb(0, 173, 238)
        t_item_3_16.SelectAll()
    End Sub

    Private Sub t_item_3_16_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_3_16.LostFocus
        t_item_3_16.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' The extras in this group only change colour and selection on focus. Key filtering is
    ''' attached further down by control name, so a box gets it only if it has its own KeyPress
    ''' handler there.
    ''' </summary>
    Private Sub t_itemExtra_3_1_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_1.GotFocus
        ' t_itemExtra_3_1 is a different control from t_itemExtra_3, whose KeyPress handler
        ' appears further down. The two names differ only by the trailing _1, so a rename must
        ' check which of the two is meant.
        t_itemExtra_3_1.BackColor = Color.FromArgb(0, 173, 238)
        ' Neither handler parses or checks the text. A value that is not a valid number stays in
        ' the box after it turns grey.
        t_itemExtra_3_1.SelectAll()
    End Sub

    Private Sub t_itemExtra_3_1_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_1.LostFocus
        t_itemExtra_3_1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_3_2_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_2.GotFocus
        t_itemExtra_3_2.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_3_2.SelectAll()
    End Sub

    Private Sub t_itemExtra_3_2_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_2.LostFocus
        t_itemExtra_3_2.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_3_3_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_3.GotFocus
        t_itemExtra_3_3.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_3_3.SelectAll()
    End Sub

    Private Sub t_itemExtra_3_3_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_3.LostFocus
        t_itemExtra_3_3.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_3_4_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_4.GotFocus
        t_itemExtra_3_4.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_3_4.SelectAll()
    End Sub

    Private Sub t_itemExtra_3_4_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_4.LostFocus
        t_itemExtra_3_4.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' The order in which Tab visits these boxes comes from the TabIndex values set in the
    ''' designer, not from the order of these methods in the class.
    ''' </summary>
    Private Sub t_itemExtra_3_5_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_5.GotFocus
        t_itemExtra_3_5.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_3_5.SelectAll()
    End Sub

    Private Sub t_itemExtra_3_5_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_5.LostFocus
        t_itemExtra_3_5.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_3_6_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_6.GotFocus
        t_itemExtra_3_6.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_3_6.SelectAll()
    End Sub

    Private Sub t_itemExtra_3_6_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_6.LostFocus
        t_itemExtra_3_6.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_3_7_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_7.GotFocus
        t_itemExtra_3_7.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_3_7.SelectAll()
    End Sub

    Private Sub t_itemExtra_3_7_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_7.LostFocus
        t_itemExtra_3_7.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_3_8_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_8.GotFocus
        t_itemExtra_3_8.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_3_8.SelectAll()
    End Sub

    Private Sub t_itemExtra_3_8_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_8.LostFocus
        t_itemExtra_3_8.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_3_9_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_9.GotFocus
        t_itemExtra_3_9.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_3_9.SelectAll()
    End Sub

    Private Sub t_itemExtra_3_9_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_9.LostFocus
        t_itemExtra_3_9.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Focus events pass a plain EventArgs that carries no data. The only input these handlers use
    ''' is the control itself.
    ''' </summary>
    Private Sub t_itemExtra_3_10_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_10.GotFocus
        t_itemExtra_3_10.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_3_10.SelectAll()
    End Sub

    Private Sub t_itemExtra_3_10_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_10.LostFocus
        t_itemExtra_3_10.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_3_11_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_11.GotFocus
        t_itemExtra_3_11.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_3_11.SelectAll()
    End Sub

    Private Sub t_itemExtra_3_11_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_11.LostFocus
        t_itemExtra_3_11.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Only BackColor changes and ForeColor stays as set in the designer, so the text must remain
    ''' readable on both the blue and the grey.
    ''' </summary>
    Private Sub t_itemExtra_3_12_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_12.GotFocus
        t_itemExtra_3_12.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_3_12.SelectAll()
    End Sub

    Private Sub t_itemExtra_3_12_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_12.LostFocus
        t_itemExtra_3_12.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_3_13_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_13.GotFocus
        t_itemExtra_3_13.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_3_13.SelectAll()
    End Sub

    Private Sub t_itemExtra_3_13_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_13.LostFocus
        t_itemExtra_3_13.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' GotFocus is raised once per entry, not once per keystroke. The selection is reapplied only
    ''' when focus comes back, never while the user is typing.
    ''' </summary>
    Private Sub t_itemExtra_3_14_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_14.GotFocus
        t_itemExtra_3_14.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_3_14.SelectAll()
    End Sub

    Private Sub t_itemExtra_3_14_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_14.LostFocus
        t_itemExtra_3_14.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_3_15_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_15.GotFocus
        t_itemExtra_3_15.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_3_15.SelectAll()
    End Sub

    Private Sub t_itemExtra_3_15_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_15.LostFocus
        t_itemExtra_3_15.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_3_16_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_16.GotFocus
        t_itemExtra_3_16.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_3_16.SelectAll()
    End Sub

    Private Sub t_itemExtra_3_16_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_3_16.LostFocus
        t_itemExtra_3_16.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' The fourth group of items follows the same pairing: blue and select-all on entry, grey on
    ''' exit, with the same colour values as the groups above.
    ''' </summary>
    Private Sub t_item_4_1_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_4_1.GotFocus
        ' Group four holds sixteen boxes, 4_1 to 4_16, each with one GotFocus and one LostFocus
        ' method, so this series alone accounts for thirty-two methods.
        t_item_4_1.BackColor = Color.FromArgb(0, 173, 238)
        t_item_4_1.SelectAll()
    End Sub

    Private Sub t_item_4_1_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_4_1.LostFocus
        t_item_4_1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Worked example: Tab from t_item_4_1 runs the LostFocus of 4_1 and this GotFocus of 4_2. That
    ''' leaves 4_1 grey at &amp;HFF878787 and 4_2 blue at &amp;HFF00ADEE with its text selected, and
    ''' no other box changes.
    ''' </summary>
    Private Sub t_item_4_2_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_4_2.GotFocus
        t_item_4_2.BackColor = Color.FromArgb(0, 173, 238)
        t_item_4_2.SelectAll()
    End Sub

    Private Sub t_item_4_2_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_4_2.LostFocus
        t_item_4_2.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_4_3_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_4_3.GotFocus
        t_item_4_3.BackColor = Color.FromArgb(0, 173, 238)
        t_item_4_3.SelectAll()
    End Sub

    Private Sub t_item_4_3_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_4_3.LostFocus
        t_item_4_3.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' An access key on a label, such as Alt plus its underlined letter, also moves focus to the
    ''' next box and raises GotFocus. The text is selected in that case too.
    ''' </summary>
    Private Sub t_item_4_4_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_4_4.GotFocus
        t_item_4_4.BackColor = Color.FromArgb(0, 173, 238)
        t_item_4_4.SelectAll()
    End Sub

    Private Sub t_item_4_4_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_4_4.LostFocus
        t_item_4_4.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_4_5_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_4_5.GotFocus
        t_item_4_5.BackColor = Color.FromArgb(0, 173, 238)
        t_item_4_5.SelectAll()
    End Sub

    Private Sub t_item_4_5_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_4_5.LostFocus
        t_item_4_5.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_4_6_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_4_6.GotFocus
        t_item_4_6.BackColor = Color.FromArgb(0, 173, 238)
        t_item_4_6.SelectAll()
    End Sub

    Private Sub t_item_4_6_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_4_6.LostFocus
        t_item_4_6.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_4_7_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_4_7.GotFocus
        t_item_4_7.BackColor = Color.FromArgb(0, 173, 238)
        t_item_4_7.SelectAll()
    End Sub

    Private Sub t_item_4_7_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_4_7.LostFocus
        t_item_4_7.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_4_8_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_4_8.GotFocus
        t_item_4_8.BackColor = Color.FromArgb(0, 173, 238)
        t_item_4_8.SelectAll()
    End Sub

    ''' <summary>
    ''' A disabled box cannot take focus, so these handlers never run for it while it stays
    ''' disabled.
    ''' </summary>
    Private Sub t_item_4_8_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_4_8.LostFocus
        t_item_4_8.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_4_9_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_4_9.GotFocus
        t_item_4_9.BackColor = Color.FromArgb(0, 173, 238)
        t_item_4_9.SelectAll()
    End Sub

    Private Sub t_item_4_9_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_4_9.LostFocus
        t_item_4_9.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_4_10_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_4_10.GotFocus
        t_item_4_10.BackColor = Color.FromArgb(0, 173, 238)
        t_item_4_10.SelectAll()
    End Sub

    Private Sub t_item_4_10_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_4_10.LostFocus
        t_item_4_10.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_4_11_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_4_11.GotFocus
        t_item_4_11.BackColor = Color.FromArgb(0, 173, 238)
        t_item_4_11.SelectAll()
    End Sub

    Private Sub t_item_4_11_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_4_11.LostFocus
        t_item_4_11.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_4_12_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_4_12.GotFocus
        t_item_4_12.BackColor = Color.FromArgb(0, 173, 238)
        t_item_4_12.SelectAll()
    End Sub

    Private Sub t_item_4_12_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_4_12.LostFocus
        t_item_4_12.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_4_13_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_4_13.GotFocus
        t_item_4_13.BackColor = Color.FromArgb(0, 173, 238)
        t_item_4_13.SelectAll()
    End Sub

    Private Sub t_item_4_13_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_4_13.LostFocus
        t_item_4_13.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_4_14_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_4_14.GotFocus
        t_item_4_14.BackColor = Color.FromArgb(0, 173, 238)
        t_item_4_14.SelectAll()
    End Sub

    Private Sub t_item_4_14_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_4_14.LostFocus
        t_item_4_14.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_4_15_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_4_15.GotFocus
        t_item_4_15.BackColor = Color.FromArgb(0, 173, 238)
        t_item_4_15.SelectAll()
    End Sub

    Private Sub t_item_4_15_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_4_15.LostFocus
        t_item_4_15.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_4_16_GotFocus(sender As Object, e As System.EventArgs) Handles t_item_4_16.GotFocus
        t_item_4_16.BackColor = Color.FromArgb(0, 173, 238)
        t_item_4_16.SelectAll()
    End Sub

    Private Sub t_item_4_16_LostFocus(sender As Object, e As System.EventArgs) Handles t_item_4_16.LostFocus
        t_item_4_16.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' The fourth group of extras repeats the pattern. As in the third group, these handlers filter
    ''' no keys.
    ''' </summary>
    Private Sub t_itemExtra_4_1_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_1.GotFocus
        ' t_itemExtra_4_1 and the rest of this series are separate controls from t_itemExtra_4,
        ' which is filtered by its own KeyPress handler further down. The shared prefix does not
        ' link them.
        t_itemExtra_4_1.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_4_1.SelectAll()
    End Sub

    Private Sub t_itemExtra_4_1_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_1.LostFocus
        t_itemExtra_4_1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_4_2_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_2.GotFocus
        t_itemExtra_4_2.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_4_2.SelectAll()
    End Sub

    Private Sub t_itemExtra_4_2_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_2.LostFocus
        t_itemExtra_4_2.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_4_3_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_3.GotFocus
        t_itemExtra_4_3.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_4_3.SelectAll()
    End Sub

    Private Sub t_itemExtra_4_3_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_3.LostFocus
        t_itemExtra_4_3.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_4_4_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_4.GotFocus
        ' The colour is set before SelectAll, but either order gives the same result, because
        ' neither statement reads what the other changes.
        t_itemExtra_4_4.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_4_4.SelectAll()
    End Sub

    Private Sub t_itemExtra_4_4_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_4.LostFocus
        t_itemExtra_4_4.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_4_5_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_5.GotFocus
        ' These handlers never read Text, so they behave the same whatever the box holds.
        ' SelectAll selects very long text in full, like any other.
        t_itemExtra_4_5.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_4_5.SelectAll()
    End Sub

    Private Sub t_itemExtra_4_5_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_5.LostFocus
        t_itemExtra_4_5.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_4_6_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_6.GotFocus
        t_itemExtra_4_6.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_4_6.SelectAll()
    End Sub

    Private Sub t_itemExtra_4_6_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_6.LostFocus
        t_itemExtra_4_6.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_4_7_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_7.GotFocus
        t_itemExtra_4_7.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_4_7.SelectAll()
    End Sub

    Private Sub t_itemExtra_4_7_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_7.LostFocus
        t_itemExtra_4_7.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_4_8_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_8.GotFocus
        t_itemExtra_4_8.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_4_8.SelectAll()
    End Sub

    Private Sub t_itemExtra_4_8_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_8.LostFocus
        t_itemExtra_4_8.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_4_9_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_9.GotFocus
        t_itemExtra_4_9.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_4_9.SelectAll()
    End Sub

    Private Sub t_itemExtra_4_9_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_9.LostFocus
        t_itemExtra_4_9.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_4_10_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_10.GotFocus
        t_itemExtra_4_10.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_4_10.SelectAll()
    End Sub

    Private Sub t_itemExtra_4_10_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_10.LostFocus
        t_itemExtra_4_10.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_4_11_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_11.GotFocus
        ' GotFocus and LostFocus are the lower-level focus events. Enter and Leave are raised as
        ' well, so a handler added for those would run alongside these rather than instead of
        ' them.
        t_itemExtra_4_11.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_4_11.SelectAll()
    End Sub

    Private Sub t_itemExtra_4_11_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_11.LostFocus
        t_itemExtra_4_11.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_4_12_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_12.GotFocus
        t_itemExtra_4_12.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_4_12.SelectAll()
    End Sub

    Private Sub t_itemExtra_4_12_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_12.LostFocus
        t_itemExtra_4_12.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_4_13_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_13.GotFocus
        t_itemExtra_4_13.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_4_13.SelectAll()
    End Sub

    Private Sub t_itemExtra_4_13_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_13.LostFocus
        t_itemExtra_4_13.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_4_14_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_14.GotFocus
        t_itemExtra_4_14.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_4_14.SelectAll()
    End Sub

    Private Sub t_itemExtra_4_14_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_14.LostFocus
        t_itemExtra_4_14.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_4_15_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_15.GotFocus
        t_itemExtra_4_15.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_4_15.SelectAll()
    End Sub

    Private Sub t_itemExtra_4_15_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_15.LostFocus
        t_itemExtra_4_15.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_itemExtra_4_16_GotFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_16.GotFocus
        t_itemExtra_4_16.BackColor = Color.FromArgb(0, 173, 238)
        t_itemExtra_4_16.SelectAll()
    End Sub

    Private Sub t_itemExtra_4_16_LostFocus(sender As Object, e As System.EventArgs) Handles t_itemExtra_4_16.LostFocus
        t_itemExtra_4_16.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Type descriptions are restyled like the item boxes but have no KeyPress handler here, so any
    ''' text can be typed into them.
    ''' </summary>
    Private Sub t_typeDescription_1_GotFocus(sender As Object, e As System.EventArgs) Handles t_typeDescription_1.GotFocus
        ' Worked example: with "Red wine" in the box, entering selects all eight characters, so a
        ' single keystroke such as B replaces the whole description with "B".
        t_typeDescription_1.BackColor = Color.FromArgb(0, 173, 238)
        t_typeDescription_1.SelectAll()
    End Sub

    Private Sub t_typeDescription_1_LostFocus(sender As Object, e As System.EventArgs) Handles t_typeDescription_1.LostFocus
        t_typeDescription_1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_typeDescription_2_GotFocus(sender As Object, e As System.EventArgs) Handles t_typeDescription_2.GotFocus
        ' Pressing Backspace or Delete right after entry clears the whole description, since both
        ' act on the selection.
        t_typeDescription_2.BackColor = Color.FromArgb(0, 173, 238)
        t_typeDescription_2.SelectAll()
    End Sub

    Private Sub t_typeDescription_2_LostFocus(sender As Object, e As System.EventArgs) Handles t_typeDescription_2.LostFocus
        t_typeDescription_2.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_typeDescription_3_GotFocus(sender As Object, e As System.EventArgs) Handles t_typeDescription_3.GotFocus
        t_typeDescription_3.BackColor = Color.FromArgb(0, 173, 238)
        t_typeDescription_3.SelectAll()
    End Sub

    Private Sub t_typeDescription_3_LostFocus(sender As Object, e As System.EventArgs) Handles t_typeDescription_3.LostFocus
        ' The descriptions use the same two colours as the item boxes, so a description box and an
        ' item box look alike both when idle and when active.
        t_typeDescription_3.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_typeDescription_4_GotFocus(sender As Object, e As System.EventArgs) Handles t_typeDescription_4.GotFocus
        t_typeDescription_4.BackColor = Color.FromArgb(0, 173, 238)
        t_typeDescription_4.SelectAll()
    End Sub

    Private Sub t_typeDescription_4_LostFocus(sender As Object, e As System.EventArgs) Handles t_typeDescription_4.LostFocus
        ' Leaving a description box does not touch its text: no trimming and no length check
        ' happen on exit.
        t_typeDescription_4.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' KeyPress is raised before the character reaches the box. The shared routine therefore gets
    ''' this keystroke while the text still holds its earlier value, and anything it sets on e takes
    ''' effect when this handler returns.
    ''' </summary>
    Private Sub t_price_1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_price_1.KeyPress
        ' Passing sender instead of naming t_price_1 lets one routine serve all thirty numeric
        ' boxes on this form, so the accepted number format is decided there alone. Text pasted
        ' from the context menu or set in code raises no KeyPress and does not pass through here.
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    ''' <summary>
    ''' Worked example: with "12" in the box, pressing 3 calls the routine with KeyChar "3" while
    ''' Text is still "12". If e.Handled is left False the box then shows "123"; if it is set True
    ''' the box stays "12".
    ''' </summary>
    Private Sub t_price_2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_price_2.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    ''' <summary>
    ''' Only keys that produce a character raise KeyPress. Delete, the arrows, Home and End raise
    ''' none, so those keys act on the box whatever the shared routine decides.
    ''' </summary>
    Private Sub t_price_3_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_price_3.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    ''' <summary>
    ''' Backspace does raise KeyPress, as Chr(8). Whether it can erase digits here therefore depends
    ''' on the shared routine letting that character through.
    ''' </summary>
    Private Sub t_price_4_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_price_4.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    ''' <summary>
    ''' A held key raises one KeyPress per repeated character. Each repeat is checked on its own
    ''' against the text as it stands after the one before.
    ''' </summary>
    Private Sub t_price_5_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_price_5.KeyPress
        ' The shared routine receives the box only through sender, typed as Object. Here that is
        ' the t_price_5 control that raised the event.
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    ''' <summary>
    ''' Extras 1 to 16 use the same shared keystroke check as the prices, so they follow the same
    ''' number rules.
    ''' </summary>
    Private Sub t_itemExtra_1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_1.KeyPress
        ' Ctrl combinations that yield control characters also reach KeyPress, for example Ctrl+C
        ' as Chr(3) and Ctrl+V as Chr(22). The shared routine sees them like any typed character.
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_itemExtra_2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_2.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_itemExtra_3_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_3.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_itemExtra_4_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_4.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_itemExtra_5_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_5.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_itemExtra_6_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_6.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_itemExtra_7_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_7.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_itemExtra_8_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_8.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_itemExtra_9_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_9.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_itemExtra_10_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_10.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_itemExtra_11_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_11.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_itemExtra_12_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_12.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_itemExtra_13_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_13.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_itemExtra_14_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_14.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_itemExtra_15_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_15.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_itemExtra_16_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_16.KeyPress
        ' This is the sixteenth and last handler for the single-suffix extras. t_itemExtra_2 in
        ' this list and the t_itemExtra_2_N series below are distinct controls, and each has its
        ' own handler.
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    ''' <summary>
    ''' The t_itemExtra_2_ boxes, 1 to 9, also go through the shared check. A new box in this series
    ''' needs its own handler like these to be filtered.
    ''' </summary>
    Private Sub t_itemExtra_2_1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_2_1.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_itemExtra_2_2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_2_2.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_itemExtra_2_3_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_2_3.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_itemExtra_2_4_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_2_4.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_itemExtra_2_5_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_2_5.KeyPress
        ' If text is selected when the routine accepts a key, the character replaces the selection
        ' rather than being inserted at the caret.
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_itemExtra_2_6_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_2_6.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_itemExtra_2_7_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_2_7.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_itemExtra_2_8_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_2_8.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_itemExtra_2_9_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_itemExtra_2_9.KeyPress
        ' Worked example: with "3.5" in t_itemExtra_2_9 and all of it selected by a click-drag,
        ' pressing 7 is checked while Text still reads "3.5", even though an accepted keystroke
        ' would replace that text.
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

#End Region

End Class
