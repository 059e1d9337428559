Imports ADODB
Partial Public Class frmRenameTables
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closes the screen on Escape. A form only receives key presses typed into its child boxes
    ''' when KeyPreview is True. Otherwise this runs only while the form itself has focus. With
    ''' KeyPreview on, the form sees each key before the box handlers do.
    ''' </summary>
    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Chr(27) is the Escape character. KeyPress carries characters, not key codes, so keys
        ' that produce no character never arrive here.
        If e.KeyChar = Chr(27) Then
            ' Handled is set before closing so the Escape character is not passed on to the
            ' focused box and its text check while the form shuts.
            e.Handled = True : Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Every box follows the same focus pattern: blue with all text selected on entry, grey on
    ''' exit. Both colours are written out in every handler, so a change must be made in all fifty
    ''' pairs or the boxes will disagree.
    ''' </summary>
    Private Sub tab_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_1.GotFocus
        ' TextBox gets focus
        tab_1.BackColor = Color.FromArgb(0, 173, 238)
        ' Selecting the whole text means the first typed character replaces the old table name
        ' instead of being inserted into it.
        tab_1.SelectAll()
    End Sub
    ''' <summary>
    ''' Without this reset a box would stay blue after focus moves on, and several boxes could look
    ''' active at once.
    ''' </summary>
    Private Sub tab_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_1.LostFocus
        ' This grey is the colour a box keeps once it has been visited, whatever it showed before
        ' its first focus.
        tab_1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    ''' <summary>
    ''' The tab_2 handlers name their own box instead of casting sender. A copied pair for a new box
    ''' needs its Handles clause and every tab_ reference changed together, or a different box gets
    ''' recoloured.
    ''' </summary>
    Private Sub tab_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_2.GotFocus
        ' TextBox gets focus
        tab_2.BackColor = Color.FromArgb(0, 173, 238)
        ' On an empty box SelectAll selects zero characters and leaves the caret at the start. No
        ' error results, and the next character that reaches the box becomes the whole text.
        tab_2.SelectAll()
    End Sub
    ''' <summary>
    ''' The Handles clause requires tab_2 to be a WithEvents field of this form. Renaming the box
    ''' without also changing this clause and the shared KeyPress list stops the project compiling.
    ''' </summary>
    Private Sub tab_2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_2.LostFocus
        ' The three-argument Color.FromArgb sets alpha to 255, so the grey is fully opaque. Each
        ' component must lie between 0 and 255, or FromArgb throws ArgumentException.
        tab_2.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    ''' <summary>
    ''' Each handler writes only its own box. The result is therefore the same whether the old box's
    ''' LostFocus or the new box's GotFocus runs first when focus moves.
    ''' </summary>
    Private Sub tab_3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_3.GotFocus
        ' TextBox gets focus
        tab_3.BackColor = Color.FromArgb(0, 173, 238)
        ' GotFocus runs on every return to the box, not only the first. A half-typed name left
        ' earlier is selected again in full and is replaced by the next accepted character.
        tab_3.SelectAll()
    End Sub
    Private Sub tab_3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_3.LostFocus
        ' The arguments are red, green and blue. Three equal values of 135 give a neutral mid
        ' grey, while the focus colour has no red, green 173 and blue 238.
        tab_3.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    ''' <summary>
    ''' Clicking into the box raises GotFocus just as tabbing into it does, so entering with the
    ''' mouse also turns it blue and selects its text.
    ''' </summary>
    Private Sub tab_4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_4.GotFocus
        ' TextBox gets focus
        tab_4.BackColor = Color.FromArgb(0, 173, 238)
        ' Worked example: if the box holds "Orders", SelectAll sets SelectionStart to 0 and
        ' SelectionLength to 6. Typing C, if the shared KeyPress check lets it through, then
        ' leaves the text "C".
        tab_4.SelectAll()
    End Sub
    Private Sub tab_4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_4.LostFocus
        ' Only BackColor changes here and ForeColor is never touched, so the text colour has to
        ' stay readable on both the blue and the grey background.
        tab_4.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    ''' <summary>
    ''' A disabled box cannot take focus. Neither handler runs for it, and it keeps the background
    ''' it had before.
    ''' </summary>
    Private Sub tab_5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_5.GotFocus
        ' TextBox gets focus
        tab_5.BackColor = Color.FromArgb(0, 173, 238)
        ' A ReadOnly box still takes focus, turns blue and has its text selected, but typing
        ' cannot replace the selected name.
        tab_5.SelectAll()
    End Sub
    Private Sub tab_5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_5.LostFocus
        ' Assigning the same grey on every exit is harmless because the property is simply
        ' overwritten. No count or flag tracks how often a box was visited.
        tab_5.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    ''' <summary>
    ''' Which box receives focus next is set by each box's TabIndex, not by the order of these
    ''' handler pairs in the class. Reordering them here changes nothing on screen.
    ''' </summary>
    Private Sub tab_6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_6.GotFocus
        ' TextBox gets focus
        tab_6.BackColor = Color.FromArgb(0, 173, 238)
        ' SelectAll alters only the selection, not Text. It raises no KeyPress and does not run
        ' the shared character check.
        tab_6.SelectAll()
    End Sub
    Private Sub tab_6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_6.LostFocus
        ' Color is a structure, so each FromArgb call builds a fresh value that is copied into
        ' BackColor. There is no shared colour object that could be changed in one place.
        tab_6.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Worked trace: tabbing from tab_6 to tab_7 paints tab_6 grey and tab_7 blue with its whole
    ''' name selected, leaving exactly one blue box.
    ''' </summary>
    Private Sub tab_7_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_7.GotFocus
        ' TextBox gets focus
        tab_7.BackColor = Color.FromArgb(0, 173, 238)
        tab_7.SelectAll()
    End Sub
    ''' <summary>
    ''' Calling one of these handlers directly would only repaint the box and would not move focus.
    ''' The colours could then disagree with the box that really has focus.
    ''' </summary>
    Private Sub tab_7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_7.LostFocus
        tab_7.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_8_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_8.GotFocus
        ' TextBox gets focus
        tab_8.BackColor = Color.FromArgb(0, 173, 238)
        ' The Delete key produces no character, so it never reaches the shared KeyPress check.
        ' With the whole name selected by this call, Delete empties the box in one press.
        tab_8.SelectAll()
    End Sub
    Private Sub tab_8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_8.LostFocus
        ' LostFocus also runs when focus moves to a button or any other control, not only to
        ' another box, so the box stays grey while that control is used.
        tab_8.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    ''' <summary>
    ''' None of the focus handlers use sender or e. Only the box named in the body is changed.
    ''' </summary>
    Private Sub tab_9_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_9.GotFocus
        ' TextBox gets focus
        tab_9.BackColor = Color.FromArgb(0, 173, 238)
        tab_9.SelectAll()
    End Sub
    ''' <summary>
    ''' The colours are fixed numbers rather than system colours, so they stay the same under any
    ''' Windows colour scheme, including high contrast.
    ''' </summary>
    Private Sub tab_9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_9.LostFocus
        tab_9.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    ''' <summary>
    ''' Removing a box from the form means deleting its handler pair and its entry in the shared
    ''' KeyPress Handles list together, or the project no longer compiles.
    ''' </summary>
    Private Sub tab_10_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_10.GotFocus
        ' TextBox gets focus
        tab_10.BackColor = Color.FromArgb(0, 173, 238)
        tab_10.SelectAll()
    End Sub
    Private Sub tab_10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_10.LostFocus
        tab_10.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Adding a box such as tab_51 takes three edits: a GotFocus handler, a LostFocus handler and
    ''' its name in the shared KeyPress Handles list.
    ''' </summary>
    Private Sub tab_11_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_11.GotFocus
        ' TextBox gets focus
        tab_11.BackColor = Color.FromArgb(0, 173, 238)
        tab_11.SelectAll()
    End Sub
    Private Sub tab_11_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_11.LostFocus
        tab_11.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_12_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_12.GotFocus
        ' TextBox gets focus
        tab_12.BackColor = Color.FromArgb(0, 173, 238)
        ' SelectAll covers the whole Text, including any part scrolled out of view in a narrow
        ' box. A long table name is therefore replaced in full, not just its visible part.
        tab_12.SelectAll()
    End Sub
    Private Sub tab_12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_12.LostFocus
        tab_12.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_13_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_13.GotFocus
        ' TextBox gets focus
        tab_13.BackColor = Color.FromArgb(0, 173, 238)
        tab_13.SelectAll()
    End Sub
    Private Sub tab_13_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_13.LostFocus
        ' LostFocus leaves the selection as it was. The next GotFocus calls SelectAll again, so
        ' whatever was selected on leaving is discarded on return.
        tab_13.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_14_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_14.GotFocus
        ' TextBox gets focus
        tab_14.BackColor = Color.FromArgb(0, 173, 238)
        tab_14.SelectAll()
    End Sub
    Private Sub tab_14_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_14.LostFocus
        tab_14.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_15_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_15.GotFocus
        ' TextBox gets focus
        tab_15.BackColor = Color.FromArgb(0, 173, 238)
        ' Focus set from code with Focus or Select raises GotFocus the same way. A programmatic
        ' jump to this box also paints it blue and selects its text.
        tab_15.SelectAll()
    End Sub
    Private Sub tab_15_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_15.LostFocus
        tab_15.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_16_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_16.GotFocus
        ' TextBox gets focus
        tab_16.BackColor = Color.FromArgb(0, 173, 238)
        tab_16.SelectAll()
    End Sub
    Private Sub tab_16_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_16.LostFocus
        tab_16.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_17_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_17.GotFocus
        ' TextBox gets focus
        tab_17.BackColor = Color.FromArgb(0, 173, 238)
        tab_17.SelectAll()
    End Sub
    Private Sub tab_17_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_17.LostFocus
        ' The grey marks a box as left, not as edited. A box whose name was never changed looks
        ' the same after exit as one that was retyped.
        tab_17.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' The colour line and SelectAll are independent and neither reads the other, so their order
    ''' inside GotFocus makes no visible difference.
    ''' </summary>
    Private Sub tab_18_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_18.GotFocus
        ' TextBox gets focus
        tab_18.BackColor = Color.FromArgb(0, 173, 238)
        tab_18.SelectAll()
    End Sub
    Private Sub tab_18_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_18.LostFocus
        tab_18.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_19_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_19.GotFocus
        ' TextBox gets focus
        tab_19.BackColor = Color.FromArgb(0, 173, 238)
        tab_19.SelectAll()
    End Sub
    Private Sub tab_19_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_19.LostFocus
        tab_19.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_20_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_20.GotFocus
        ' TextBox gets focus
        tab_20.BackColor = Color.FromArgb(0, 173, 238)
        tab_20.SelectAll()
    End Sub
    Private Sub tab_20_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_20.LostFocus
        tab_20.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_21_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_21.GotFocus
        ' TextBox gets focus
        tab_21.BackColor = Color.FromArgb(0, 173, 238)
        tab_21.SelectAll()
    End Sub
    Private Sub tab_21_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_21.LostFocus
        ' The blue and grey swap is the only cue on screen of which box has focus. Nothing else on
        ' the box changes between the two states.
        tab_21.BackColor = Color.FromArgb(135, 135, 135)
    End Sub


    Private Sub tab_22_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_22.GotFocus
        ' TextBox gets focus
        tab_22.BackColor = Color.FromArgb(0, 173, 238)
        tab_22.SelectAll()
    End Sub
    Private Sub tab_22_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_22.LostFocus
        tab_22.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_23_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_23.GotFocus
        ' TextBox gets focus
        tab_23.BackColor = Color.FromArgb(0, 173, 238)
        tab_23.SelectAll()
    End Sub
    Private Sub tab_23_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_23.LostFocus
        tab_23.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_24_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_24.GotFocus
        ' TextBox gets focus
        tab_24.BackColor = Color.FromArgb(0, 173, 238)
        tab_24.SelectAll()
    End Sub
    Private Sub tab_24_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_24.LostFocus
        tab_24.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_25_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_25.GotFocus
        ' TextBox gets focus
        tab_25.BackColor = Color.FromArgb(0, 173, 238)
        tab_25.SelectAll()
    End Sub
    Private Sub tab_25_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_25.LostFocus
        tab_25.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_26_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_26.GotFocus
        ' TextBox gets focus
        tab_26.BackColor = Color.FromArgb(0, 173, 238)
        tab_26.SelectAll()
    End Sub
    Private Sub tab_26_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_26.LostFocus
        tab_26.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_27_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_27.GotFocus
        ' TextBox gets focus
        tab_27.BackColor = Color.FromArgb(0, 173, 238)
        tab_27.SelectAll()
    End Sub
    Private Sub tab_27_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_27.LostFocus
        tab_27.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub tab_28_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_28.GotFocus
        ' TextBox gets focus
        tab_28.BackColor = Color.FromArgb(0, 173, 238)
        tab_28.SelectAll()
    End Sub
    Private Sub tab_28_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_28.LostFocus
        tab_28.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_29_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_29.GotFocus
        ' TextBox gets focus
        tab_29.BackColor = Color.FromArgb(0, 173, 238)
        tab_29.SelectAll()
    End Sub
    Private Sub tab_29_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_29.LostFocus
        tab_29.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_30_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_30.GotFocus
        ' TextBox gets focus
        tab_30.BackColor = Color.FromArgb(0, 173, 238)
        tab_30.SelectAll()
    End Sub
    Private Sub tab_30_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_30.LostFocus
        tab_30.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub tab_31_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_31.GotFocus
        ' TextBox gets focus
        tab_31.BackColor = Color.FromArgb(0, 173, 238)
        tab_31.SelectAll()
    End Sub
    Private Sub tab_31_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_31.LostFocus
        ' Each line uses only constants and its own box, so no user input can make these handlers
        ' fail or behave differently from one box to the next.
        tab_31.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_32_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_32.GotFocus
        ' TextBox gets focus
        tab_32.BackColor = Color.FromArgb(0, 173, 238)
        tab_32.SelectAll()
    End Sub
    Private Sub tab_32_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_32.LostFocus
        tab_32.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_33_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_33.GotFocus
        ' TextBox gets focus
        tab_33.BackColor = Color.FromArgb(0, 173, 238)
        tab_33.SelectAll()
    End Sub
    Private Sub tab_33_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_33.LostFocus
        tab_33.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_34_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_34.GotFocus
        ' TextBox gets focus
        tab_34.BackColor = Color.FromArgb(0, 173, 238)
        tab_34.SelectAll()
    End Sub
    Private Sub tab_34_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_34.LostFocus
        tab_34.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_35_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_35.GotFocus
        ' TextBox gets focus
        tab_35.BackColor = Color.FromArgb(0, 173, 238)
        tab_35.SelectAll()
    End Sub
    Private Sub tab_35_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_35.LostFocus
        tab_35.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_36_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_36.GotFocus
        ' TextBox gets focus
        tab_36.BackColor = Color.FromArgb(0, 173, 238)
        tab_36.SelectAll()
    End Sub
    Private Sub tab_36_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_36.LostFocus
        tab_36.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub tab_37_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_37.GotFocus
        ' TextBox gets focus
        tab_37.BackColor = Color.FromArgb(0, 173, 238)
        tab_37.SelectAll()
    End Sub
    Private Sub tab_37_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_37.LostFocus
        tab_37.BackColor = Color.FromArgb(135, 135, 135)
    End Sub


    Private Sub tab_38_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_38.GotFocus
        ' TextBox gets focus
        tab_38.BackColor = Color.FromArgb(0, 173, 238)
        ' SelectAll only selects and copies nothing to the clipboard, so entering a box leaves the
        ' clipboard as it was.
        tab_38.SelectAll()
    End Sub
    Private Sub tab_38_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_38.LostFocus
        tab_38.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_39_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_39.GotFocus
        ' TextBox gets focus
        tab_39.BackColor = Color.FromArgb(0, 173, 238)
        tab_39.SelectAll()
    End Sub
    Private Sub tab_39_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_39.LostFocus
        tab_39.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_40_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_40.GotFocus
        ' TextBox gets focus
        tab_40.BackColor = Color.FromArgb(0, 173, 238)
        tab_40.SelectAll()
    End Sub
    Private Sub tab_40_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_40.LostFocus
        tab_40.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_41_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_41.GotFocus
        ' TextBox gets focus
        tab_41.BackColor = Color.FromArgb(0, 173, 238)
        tab_41.SelectAll()
    End Sub
    Private Sub tab_41_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_41.LostFocus
        tab_41.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub tab_42_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_42.GotFocus
        ' TextBox gets focus
        tab_42.BackColor = Color.FromArgb(0, 173, 238)
        tab_42.SelectAll()
    End Sub
    Private Sub tab_42_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_42.LostFocus
        tab_42.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_43_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_43.GotFocus
        ' TextBox gets focus
        tab_43.BackColor = Color.FromArgb(0, 173, 238)
        tab_43.SelectAll()
    End Sub
    Private Sub tab_43_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_43.LostFocus
        tab_43.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_44_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_44.GotFocus
        ' TextBox gets focus
        tab_44.BackColor = Color.FromArgb(0, 173, 238)
        tab_44.SelectAll()
    End Sub
    Private Sub tab_44_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_44.LostFocus
        tab_44.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub tab_45_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_45.GotFocus
        ' TextBox gets focus
        tab_45.BackColor = Color.FromArgb(0, 173, 238)
        tab_45.SelectAll()
    End Sub
    Private Sub tab_45_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_45.LostFocus
        tab_45.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_46_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_46.GotFocus
        ' TextBox gets focus
        tab_46.BackColor = Color.FromArgb(0, 173, 238)
        tab_46.SelectAll()
    End Sub
    Private Sub tab_46_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_46.LostFocus
        tab_46.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_47_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_47.GotFocus
        ' TextBox gets focus
        tab_47.BackColor = Color.FromArgb(0, 173, 238)
        tab_47.SelectAll()
    End Sub
    Private Sub tab_47_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_47.LostFocus
        tab_47.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_48_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_48.GotFocus
        ' TextBox gets focus
        tab_48.BackColor = Color.FromArgb(0, 173, 238)
        tab_48.SelectAll()
    End Sub
    Private Sub tab_48_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_48.LostFocus
        tab_48.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub tab_49_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_49.GotFocus
        ' TextBox gets focus
        tab_49.BackColor = Color.FromArgb(0, 173, 238)
        tab_49.SelectAll()
    End Sub
    Private Sub tab_49_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_49.LostFocus
        tab_49.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub tab_50_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_50.GotFocus
        ' TextBox gets focus
        tab_50.BackColor = Color.FromArgb(0, 173, 238)
        tab_50.SelectAll()
    End Sub
    Private Sub tab_50_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab_50.LostFocus
        ' Leaving does no check of the contents. An empty or duplicate table name stays in the box
        ' as typed, and only the colour changes.
        tab_50.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' One handler serves all fifty boxes. Despite the method name, sender is whichever box raised
    ''' the key, not always tab_1. A box left out of this list gets no filtering of typed
    ''' characters.
    ''' </summary>
    Private Sub tab_1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tab_1.KeyPress, tab_2.KeyPress, tab_3.KeyPress, tab_4.KeyPress, tab_5.KeyPress, tab_6.KeyPress, tab_7.KeyPress, tab_8.KeyPress, tab_9.KeyPress, tab_10.KeyPress, tab_11.KeyPress, tab_12.KeyPress, tab_13.KeyPress, tab_14.KeyPress, tab_15.KeyPress, tab_16.KeyPress, tab_17.KeyPress, tab_18.KeyPress, tab_19.KeyPress, tab_20.KeyPress, tab_21.KeyPress, tab_22.KeyPress, tab_23.KeyPress, tab_24.KeyPress, tab_25.KeyPress, tab_26.KeyPress, tab_27.KeyPress, tab_28.KeyPress, tab_29.KeyPress, tab_30.KeyPress, tab_31.KeyPress, tab_32.KeyPress, tab_33.KeyPress, tab_34.KeyPress, tab_35.KeyPress, tab_36.KeyPress, tab_37.KeyPress, tab_38.KeyPress, tab_39.KeyPress, tab_40.KeyPress, tab_41.KeyPress, tab_42.KeyPress, tab_43.KeyPress, tab_44.KeyPress, tab_45.KeyPress, tab_46.KeyPress, tab_47.KeyPress, tab_48.KeyPress, tab_49.KeyPress, tab_50.KeyPress
        ' The event arguments are passed on so the shared check can decide whether the character
        ' reaches the box. This handler adds no rule of its own.
        mainFunctions.checkIfNormalText(sender, e)
    End Sub

End Class
