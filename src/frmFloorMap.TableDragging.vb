Imports JALRATIX.DAO.simplyTouchForTakeaway

Partial Public Class frmFloorMap
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each table from tbl4 to tbl50 has one of these handlers as well as the shared drag handler,
    ''' so a press on it runs both. tbl1 to tbl3 appear only in the shared handler's list.
    ''' </summary>
    Private Sub tbl4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl4.MouseDown
        ' Clicks is 2 only on the second press of a double-click; a single press falls through
        ' here and only starts a drag in the shared handler.
        If e.Clicks = 2 Then
            ' The table number is assigned before ShowDialog, which blocks until the dialog
            ' closes; doLoad then reloads the plan after any change made there.
            frmTableLevel.currentTable = 4
            ' frmTableLevel is named by its class, so in Visual Basic this is the form's default
            ' instance. That is the same object that just received currentTable, so the dialog
            ' shown is the one holding table 4.
            frmTableLevel.ShowDialog()
            ' The dialog's result is never checked, so the plan is reloaded after every
            ' double-click, whether or not anything was changed. The same press is also handled by
            ' nodebtn1_MouseDown, so drag state is set for this button as well.
            doLoad()
        End If
    End Sub

    ''' <summary>
    ''' The handlers for tbl5 to tbl50 repeat the tbl4 handler exactly; only the button they handle
    ''' and the literal table number differ. That literal must match the button, or the level dialog
    ''' opens for another table. A new table needs its own handler of this shape plus entries in the
    ''' three shared Handles lists below.
    ''' </summary>
    Private Sub tbl5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl5.MouseDown
        If e.Clicks = 2 Then
            ' For example, a double-click on tbl5 sets currentTable to 5 before the dialog
            ' appears, while a press with Clicks of 1 skips all three steps.
            frmTableLevel.currentTable = 5
            ' ShowDialog makes frmTableLevel modal, so this form takes no input, drags included,
            ' until the dialog closes.
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl6.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 6
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl7.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 7
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl8_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl8.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 8
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl9_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl9.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 9
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl10_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl10.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 10
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl11.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 11
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl12_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl12.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 12
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl13_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl13.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 13
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl14_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl14.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 14
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl15_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl15.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 15
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl16_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl16.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 16
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl17_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl17.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 17
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl18_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl18.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 18
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl19_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl19.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 19
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl20_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl20.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 20
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl21_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl21.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 21
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl22_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl22.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 22
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl23_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl23.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 23
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl24_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl24.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 24
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl25_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl25.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 25
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl26_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl26.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 26
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl27_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl27.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 27
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl28_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl28.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 28
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl29_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl29.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 29
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl30_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl30.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 30
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl31_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl31.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 31
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl32_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl32.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 32
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl33_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl33.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 33
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl34_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl34.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 34
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl35_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl35.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 35
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl36_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl36.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 36
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl37_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl37.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 37
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl38_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl38.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 38
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl39_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl39.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 39
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl40_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl40.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 40
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl41_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl41.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 41
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl42_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl42.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 42
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl43_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl43.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 43
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl44_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl44.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 44
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl45_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl45.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 45
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl46_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl46.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 46
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl47_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl47.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 47
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl48_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl48.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 48
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    Private Sub tbl49_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl49.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 49
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    ''' <summary>
    ''' tbl50 is the last table with a double-click handler. tbl1, tbl2 and tbl3 have none, so
    ''' double-clicking them opens no level dialog and only runs the shared drag handler.
    ''' </summary>
    Private Sub tbl50_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl50.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 50
            ' doLoad is the same reload the level buttons and the reset use, so a change made in
            ' the dialog reaches the screen the same way theirs do.
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub

    ''' <summary>
    ''' Shared by all 50 table buttons; it starts the drag, while the per-table handlers above deal
    ''' only with double-clicks.
    ''' </summary>
    Private Sub nodebtn1_MouseDown(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.MouseEventArgs) _
    Handles tbl4.MouseDown, tbl6.MouseDown, tbl5.MouseDown, tbl7.MouseDown, tbl8.MouseDown, _
    tbl9.MouseDown, tbl10.MouseDown, tbl11.MouseDown, tbl12.MouseDown, tbl13.MouseDown, _
    tbl14.MouseDown, tbl15.MouseDown, tbl16.MouseDown, tbl17.MouseDown, tbl18.MouseDown, _
    tbl19.MouseDown, tbl20.MouseDown, tbl21.MouseDown, tbl22.MouseDown, tbl23.MouseDown, _
    tbl24.MouseDown, tbl25.MouseDown, tbl26.MouseDown, tbl27.MouseDown, tbl28.MouseDown, _
    tbl29.MouseDown, tbl30.MouseDown, tbl31.MouseDown, tbl32.MouseDown, tbl33.MouseDown, _
    tbl34.MouseDown, tbl35.MouseDown, tbl36.MouseDown, tbl37.MouseDown, tbl38.MouseDown, _
    tbl39.MouseDown, tbl40.MouseDown, tbl41.MouseDown, tbl42.MouseDown, tbl43.MouseDown, _
    tbl44.MouseDown, tbl45.MouseDown, tbl46.MouseDown, tbl47.MouseDown, tbl48.MouseDown, _
    tbl49.MouseDown, tbl50.MouseDown, tbl3.MouseDown, tbl2.MouseDown, tbl1.MouseDown
        ' Only the left button starts a drag; any other button exits before drag1 is set, so later
        ' mouse moves leave the table where it is.
        If e.Button <> System.Windows.Forms.MouseButtons.Left Then Exit Sub

        ' Only one control can hold focus at a time, so at most one branch of this chain matches,
        ' tested from tbl1 upward. If none of the tables is focused, theButton keeps whatever
        ' value it had before this press.
        If tbl1.Focused Then
            theButton = tbl1
        ElseIf tbl2.Focused Then
            theButton = tbl2
        ElseIf tbl3.Focused Then
            theButton = tbl3
        ElseIf tbl4.Focused Then
            theButton = tbl4
        ElseIf tbl5.Focused Then
            theButton = tbl5
        ElseIf tbl6.Focused Then
            theButton = tbl6
        ElseIf tbl7.Focused Then
            theButton = tbl7
        ElseIf tbl8.Focused Then
            theButton = tbl8
        ElseIf tbl9.Focused Then
            theButton = tbl9
        ElseIf tbl10.Focused Then
            theButton = tbl10
        ElseIf tbl11.Focused Then
            theButton = tbl11
        ElseIf tbl12.Focused Then
            theButton = tbl12
        ElseIf tbl13.Focused Then
            theButton = tbl13
        ElseIf tbl14.Focused Then
            theButton = tbl14
        ElseIf tbl15.Focused Then
            theButton = tbl15
        ElseIf tbl16.Focused Then
            theButton = tbl16
        ElseIf tbl17.Focused Then
            theButton = tbl17
        ElseIf tbl18.Focused Then
            theButton = tbl18
        ElseIf tbl19.Focused Then
            theButton = tbl19
        ElseIf tbl20.Focused Then
            theButton = tbl20
        ElseIf tbl21.Focused Then
            theButton = tbl21
        ElseIf tbl22.Focused Then
            theButton = tbl22
        ElseIf tbl23.Focused Then
            theButton = tbl23
        ElseIf tbl24.Focused Then
            theButton = tbl24
        ElseIf tbl25.Focused Then
            theButton = tbl25
        ElseIf tbl26.Focused Then
            theButton = tbl26
        ElseIf tbl27.Focused Then
            theButton = tbl27
        ElseIf tbl28.Focused Then
            theButton = tbl28
        ElseIf tbl29.Focused Then
            theButton = tbl29
        ElseIf tbl30.Focused Then
            theButton = tbl30
        ElseIf tbl31.Focused Then
            theButton = tbl31
        ElseIf tbl32.Focused Then
            theButton = tbl32
        ElseIf tbl33.Focused Then
            theButton = tbl33
        ElseIf tbl34.Focused Then
            theButton = tbl34
        ElseIf tbl35.Focused Then
            theButton = tbl35
        ElseIf tbl36.Focused Then
            theButton = tbl36
        ElseIf tbl37.Focused Then
            theButton = tbl37
        ElseIf tbl38.Focused Then
            theButton = tbl38
        ElseIf tbl39.Focused Then
            theButton = tbl39
        ElseIf tbl40.Focused Then
            theButton = tbl40
        ElseIf tbl41.Focused Then
            theButton = tbl41
        ElseIf tbl42.Focused Then
            theButton = tbl42
        ElseIf tbl43.Focused Then
            theButton = tbl43
        ElseIf tbl44.Focused Then
            theButton = tbl44
        ElseIf tbl45.Focused Then
            theButton = tbl45
        ElseIf tbl46.Focused Then
            theButton = tbl46
        ElseIf tbl47.Focused Then
            theButton = tbl47
        ElseIf tbl48.Focused Then
            theButton = tbl48
        ElseIf tbl49.Focused Then
            theButton = tbl49
        ElseIf tbl50.Focused Then
            theButton = tbl50
        End If
        ' Event handlers run one at a time on the form's thread, so no MouseMove can see drag1 as
        ' true before theButton and the grab point below have been assigned in this same call.
        drag1 = True
        ' theButton ends up as the sender, the button that was actually pressed; MouseMove and
        ' MouseUp move and save that button.
        theButton = CType(sender, Button)
        ' e.X and e.Y are relative to the button, so this is the grab point inside it, for example
        ' 10,5 when pressed 10 pixels in from its left edge and 5 down from its top.
        ptX1 = e.X
        ' The grab point is stored once per press and never updated while moving. The button is
        ' shifted by exactly the cursor's offset from this point, so the cursor stays at the same
        ' spot inside the button for the whole drag.
        ptY1 = e.Y
    End Sub

    ''' <summary>
    ''' Every table's MouseMove comes here, but the handler moves theButton, not the sender. In
    ''' Windows Forms a button pressed with the mouse captures it, so during a drag the move events
    ''' keep coming from that same button even if the cursor briefly outruns it.
    ''' </summary>
    Private Sub nodebtn1_MouseMove(ByVal sender As Object, ByVal e _
    As System.Windows.Forms.MouseEventArgs) Handles _
    tbl4.MouseMove, tbl6.MouseMove, tbl5.MouseMove, tbl7.MouseMove, tbl8.MouseMove, _
    tbl9.MouseMove, tbl10.MouseMove, tbl11.MouseMove, tbl12.MouseMove, tbl13.MouseMove, _
    tbl14.MouseMove, tbl15.MouseMove, tbl16.MouseMove, tbl17.MouseMove, tbl18.MouseMove, _
    tbl19.MouseMove, tbl20.MouseMove, tbl21.MouseMove, tbl22.MouseMove, tbl23.MouseMove, _
    tbl24.MouseMove, tbl25.MouseMove, tbl26.MouseMove, tbl27.MouseMove, tbl28.MouseMove, _
    tbl29.MouseMove, tbl30.MouseMove, tbl31.MouseMove, tbl32.MouseMove, tbl33.MouseMove, _
    tbl34.MouseMove, tbl35.MouseMove, tbl36.MouseMove, tbl37.MouseMove, tbl38.MouseMove, _
    tbl39.MouseMove, tbl40.MouseMove, tbl41.MouseMove, tbl42.MouseMove, tbl43.MouseMove, _
    tbl44.MouseMove, tbl45.MouseMove, tbl46.MouseMove, tbl47.MouseMove, tbl48.MouseMove, _
    tbl49.MouseMove, tbl50.MouseMove, tbl3.MouseMove, tbl2.MouseMove, tbl1.MouseMove


        ' drag1 is only true between a left press and the next release, so moving the cursor over
        ' a table without pressing never moves it.
        If (drag1) Then
            ' Because e is relative to the button and the button follows the cursor, e.X - ptX1 is
            ' the movement since the last event. Example: a button at 100,200 grabbed at 10,5; the
            ' next event reports 14,3, so the button goes to 104,198 and the cursor is again 10,5
            ' inside it. No bounds are applied here, so during a drag the button can leave the
            ' plan area.
            theButton.Location = New Point(theButton.Location.X + e.X - ptX1, theButton.Location.Y + e.Y - ptY1)

            ' Refresh repaints the form at once instead of waiting for later paint messages, so
            ' the area the button just left is redrawn on every step.
            Me.Refresh()

        End If
    End Sub

    ''' <summary>
    ''' This handles the release of any mouse button, not only the left one. It works on theButton,
    ''' the table set by the most recent left press, so a right-click on any table clamps and saves
    ''' that earlier table's position again.
    ''' </summary>
    Private Sub nodebtn1_MouseUp(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.MouseEventArgs) Handles _
    tbl4.MouseUp, tbl6.MouseUp, tbl5.MouseUp, tbl7.MouseUp, tbl8.MouseUp, _
    tbl9.MouseUp, tbl10.MouseUp, tbl11.MouseUp, tbl12.MouseUp, tbl13.MouseUp, _
    tbl14.MouseUp, tbl15.MouseUp, tbl16.MouseUp, tbl17.MouseUp, tbl18.MouseUp, _
    tbl19.MouseUp, tbl20.MouseUp, tbl21.MouseUp, tbl22.MouseUp, tbl23.MouseUp, _
    tbl24.MouseUp, tbl25.MouseUp, tbl26.MouseUp, tbl27.MouseUp, tbl28.MouseUp, _
    tbl29.MouseUp, tbl30.MouseUp, tbl31.MouseUp, tbl32.MouseUp, tbl33.MouseUp, _
    tbl34.MouseUp, tbl35.MouseUp, tbl36.MouseUp, tbl37.MouseUp, tbl38.MouseUp, _
    tbl39.MouseUp, tbl40.MouseUp, tbl41.MouseUp, tbl42.MouseUp, tbl43.MouseUp, _
    tbl44.MouseUp, tbl45.MouseUp, tbl46.MouseUp, tbl47.MouseUp, tbl48.MouseUp, _
    tbl49.MouseUp, tbl50.MouseUp, tbl3.MouseUp, tbl2.MouseUp, tbl1.MouseUp
        ' Cleared first so that no further MouseMove repositions the button until the next left
        ' press.
        drag1 = False
        ' Bounds are applied only on release: X is held in 0 to 551 and Y in 0 to 452, in the
        ' coordinates of the button's parent. A drop at -20,500 ends at 0,452.
        If theButton.Location.X < 0 Then
            ' Only X changes here; Y is carried over so the later checks can still clamp it. A
            ' drop at -30,100 becomes 0,100.
            theButton.Location = New Point(0, theButton.Location.Y)
        End If
        ' The limits apply to the top-left corner, not the far edge. A double-width table at X 551
        ' therefore still reaches 671, since 551 + 120 = 671.
        If theButton.Location.X > 551 Then
            ' A new Point is built each time because Location is a structure-valued property, and
            ' its X cannot be assigned in place through the property.
            theButton.Location = New Point(551, theButton.Location.Y)

        End If
        ' The checks run in order (X low, X high, Y low, Y high), and each reads the Location left
        ' by the one before it.
        If theButton.Location.Y < 0 Then
            theButton.Location = New Point(theButton.Location.X, 0)

        End If
        ' A double-height table clamped to Y 452 still extends down to 550, since 452 + 98 = 550.
        If theButton.Location.Y > 452 Then
            ' X is left alone here, so a drop at 300,480 ends at 300,452.
            theButton.Location = New Point(theButton.Location.X, 452)
        End If
        ' A drop in the bottom-right corner parks the table at 612,452, the spot that
        ' getInvisibleTables and frmAddReservation read as an unallocated table.
        If theButton.Location.X = 551 And theButton.Location.Y = 452 Then
            ' Location receives a Size, which is converted to the Point 612,452. That X lies 61
            ' beyond the 551 limit, so no drop can land there except through this corner check. A
            ' drop at 600,470, for example, is first clamped to 551,452 and then moved here.
            theButton.Location = New Size(612, 452)
            ' As in the save that follows, the table number comes from the button's Name, trimmed
            ' and converted with CInt. Both saves write 612,452 for this table.
            optionDAO.updateFloorMap(CInt(theButton.Name.Trim()), theButton.Location.X, theButton.Location.Y)
        End If
        ' The table id is read from the button's Name, which must hold only a number, with
        ' optional surrounding whitespace; CInt throws InvalidCastException for anything else.
        ' This save runs on every release, including a click with no movement.
        optionDAO.updateFloorMap(CInt(theButton.Name.Trim()), theButton.Location.X, theButton.Location.Y)

    End Sub

    ''' <summary>
    ''' Nothing is reset unless the confirmation dialog leaves returnClick at 1; any other value
    ''' keeps the current positions.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ' frmError is the same confirmation form the delete link uses, reached through its default
        ' instance; the only difference between the two callers is the label text.
        frmError.lblError.Text = "You are about to reset all tables to default positions." + vbNewLine + "Are you sure?"
        ' ShowDialog blocks until frmError closes, so returnClick is read only after the user has
        ' answered and the reset below cannot start earlier.
        frmError.ShowDialog()
        If (frmError.returnClick = 1) Then
            optionDAO.resetTables()
            ' Reloaded after the reset so the buttons move to the reset positions on screen.
            doLoad()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing needs no save, because each drop was already written in the MouseUp handler.
        Me.Close()
    End Sub

    ''' <summary>
    ''' levelSelected is also read by cboMaps_SelectedIndexChanged, which shows only the tables on
    ''' that level. The level picked here therefore also filters any saved map chosen later.
    ''' </summary>
    Private Sub btn1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn1.Click

        ' Exactly one level button carries the highlight colour 243,73,74 and the other three the
        ' base colour 0,173,238. Each level handler sets all four, so a new level button has to be
        ' added to every one of them.
        levelSelected = 1
        ' Each component is a literal from 0 to 255, so the Byte and Int32 conversions leave it
        ' unchanged; 243 stays 243. FromArgb with three arguments gives a fully opaque colour.
        btn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), System.Int32), CType(CType(73, Byte), System.Int32), CType(CType(74, Byte), System.Int32))
        ' The three unselected buttons all get 0,173,238, the same base colour used in every level
        ' handler.
        btn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), System.Int32), CType(CType(173, Byte), System.Int32), CType(CType(238, Byte), System.Int32))
        btn3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), System.Int32), CType(CType(173, Byte), System.Int32), CType(CType(238, Byte), System.Int32))
        btn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), System.Int32), CType(CType(173, Byte), System.Int32), CType(CType(238, Byte), System.Int32))
        ' doLoad comes after levelSelected is set, so the reload happens with the new level
        ' already in place.
        doLoad()

    End Sub

    ''' <summary>
    ''' This matches btn1_Click with the highlight on btn2. The other three colours are set in a
    ''' different order, which has no effect because each line sets a separate control.
    ''' </summary>
    Private Sub btn2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn2.Click

        ' levelSelected is set before the colours and the reload, as in btn1_Click, so doLoad sees
        ' level 2.
        levelSelected = 2
        btn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), System.Int32), CType(CType(73, Byte), System.Int32), CType(CType(74, Byte), System.Int32))
        btn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), System.Int32), CType(CType(173, Byte), System.Int32), CType(CType(238, Byte), System.Int32))
        btn3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), System.Int32), CType(CType(173, Byte), System.Int32), CType(CType(238, Byte), System.Int32))
        btn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), System.Int32), CType(CType(173, Byte), System.Int32), CType(CType(238, Byte), System.Int32))
        ' The reload is the last step, so the highlight already marks level 2 while the plan is
        ' rebuilt.
        doLoad()

    End Sub

    ''' <summary>
    ''' Level 3 handler. Level 3 is one of the four values for which cboMaps_SelectedIndexChanged
    ''' shows or hides each table.
    ''' </summary>
    Private Sub btn3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn3.Click

        ' levelSelected must change before doLoad below, which runs with whatever level is stored
        ' at that moment.
        levelSelected = 3
        btn3.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), System.Int32), CType(CType(73, Byte), System.Int32), CType(CType(74, Byte), System.Int32))
        btn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), System.Int32), CType(CType(173, Byte), System.Int32), CType(CType(238, Byte), System.Int32))
        btn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), System.Int32), CType(CType(173, Byte), System.Int32), CType(CType(238, Byte), System.Int32))
        btn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), System.Int32), CType(CType(173, Byte), System.Int32), CType(CType(238, Byte), System.Int32))
        doLoad()

    End Sub

    ''' <summary>
    ''' Level 4 is the highest value these four handlers assign to levelSelected.
    ''' </summary>
    Private Sub btn4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn4.Click

        ' The same ordering holds as in the other level handlers: the level first, then the four
        ' colours, then the reload.
        levelSelected = 4
        btn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), System.Int32), CType(CType(73, Byte), System.Int32), CType(CType(74, Byte), System.Int32))
        btn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), System.Int32), CType(CType(173, Byte), System.Int32), CType(CType(238, Byte), System.Int32))
        btn3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), System.Int32), CType(CType(173, Byte), System.Int32), CType(CType(238, Byte), System.Int32))
        btn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), System.Int32), CType(CType(173, Byte), System.Int32), CType(CType(238, Byte), System.Int32))
        ' After this reload the screen shows level 4, with btn4 alone carrying the highlight
        ' colour.
        doLoad()

    End Sub
End Class
