Partial Public Class floorPlanTakeaway
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every slot handler follows this pattern. A pending scan is completed instead of opening the
    ''' slot, so the click that ends a scan opens nothing and staff must click again.
    ''' </summary>
    Private Sub tbl52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl52.Click
        ' Only the exact value 1 diverts the click; 0, 2 or any other value falls through to
        ' opening slot 52. Nothing in this handler clears barcodeFlag, so the scan path repeats on
        ' every click until other code changes the flag.
        If barcodeFlag = 1 Then
            ' No slot number is passed here, so which slot was clicked plays no part in completing
            ' the scan.
            enterKeyPressed()
        Else
            ' The number must match the button's name. A copied handler with a stale number would
            ' open another slot's order while highlighting this button.
            openOrders(tbl52, 52)
            ' This is assigned after openOrders, not before, so openOrders still sees the previous
            ' value.
            lastClickedBtn = tbl52
            ' The same RGB (243, 73, 74) is repeated in all 49 slot handlers, so changing the
            ' highlight means changing every one. Nothing here resets the colour of a slot clicked
            ' earlier.
            tbl52.BackColor = Color.FromArgb(243, 73, 74)
            ' Visibility is read only after openOrders has run, so its state at that moment
            ' decides whether payment opens. btnPay_Click receives the slot button as sender, not
            ' btnPay, so it must not rely on sender being the pay button.
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' The Handles clause, not the method name, connects this method to the Click event of tbl53.
    ''' Visual Basic requires tbl53 to be declared WithEvents for the clause to compile, and
    ''' renaming the method leaves the wiring intact.
    ''' </summary>
    Private Sub tbl53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl53.Click
        If barcodeFlag = 1 Then
            ' After enterKeyPressed returns, this handler does nothing more, so lastClickedBtn and
            ' every slot colour keep the values they had before the click.
            enterKeyPressed()
        Else
            ' The button and the number both identify slot 53, and the number is the digits after
            ' "tbl" in the field name. So tbl53 pairs with 53, and a mismatch between them cannot
            ' be detected here.
            openOrders(tbl53, 53)
            lastClickedBtn = tbl53
            ' Because the colour is set after openOrders returns, any BackColor that openOrders
            ' gives this button is overwritten. Whatever it set, tbl53 ends the click as (243, 73,
            ' 74).
            tbl53.BackColor = Color.FromArgb(243, 73, 74)
            ' btnPay_Click is called directly rather than raised as a click, so it runs
            ' synchronously before this handler returns. Only Visible is consulted, so
            ' btnPay.Enabled plays no part in whether payment runs.
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl54.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' If openOrders throws, the exception leaves this handler at once. lastClickedBtn
            ' still points at the previously opened slot, tbl54 keeps its colour, and payment is
            ' not started.
            openOrders(tbl54, 54)
            lastClickedBtn = tbl54
            tbl54.BackColor = Color.FromArgb(243, 73, 74)
            ' When btnPay_Click runs, lastClickedBtn already refers to tbl54 and the button is
            ' already highlighted, so any code there that reads either one sees this slot.
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl55.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Copying this handler for another slot means changing tbl55 in the Handles clause and
            ' in three statements, plus the literal 55. Missing any one of them ties the click to
            ' the wrong control or the wrong slot.
            openOrders(tbl55, 55)
            ' Until this line runs, lastClickedBtn still holds the button from the previous slot
            ' click. That can be tbl55 itself when the same slot is clicked twice in a row.
            lastClickedBtn = tbl55
            tbl55.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl56.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Clicking tbl56 twice in a row calls openOrders twice with the same arguments. This
            ' handler does not test whether slot 56 is already open.
            openOrders(tbl56, 56)
            lastClickedBtn = tbl56
            tbl56.BackColor = Color.FromArgb(243, 73, 74)
            ' The e passed on is the EventArgs of this slot's own click, unchanged.
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl57.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Slot 57 opens in every state except barcodeFlag = 1. No other field is checked
            ' before openOrders runs.
            openOrders(tbl57, 57)
            lastClickedBtn = tbl57
            ' Color.FromArgb with three arguments builds an opaque colour (alpha 255) from red
            ' 243, green 73 and blue 74.
            tbl57.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl58.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' The handler uses the field tbl58 rather than casting sender. The field therefore
            ' decides which control is opened, remembered and coloured, even if the handler were
            ' attached to another control's event.
            openOrders(tbl58, 58)
            lastClickedBtn = tbl58
            tbl58.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl59.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            openOrders(tbl59, 59)
            ' lastClickedBtn is one field written by all 49 slot handlers, so it holds only the
            ' most recently opened slot, not a history. After clicks on tbl58 and then tbl59 it
            ' refers to tbl59.
            lastClickedBtn = tbl59
            tbl59.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl60.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Worked case: a click on tbl60 with barcodeFlag 0 runs openOrders(tbl60, 60), sets
            ' lastClickedBtn to tbl60 and turns the button red. If btnPay is then visible, it also
            ' calls btnPay_Click(tbl60, e).
            openOrders(tbl60, 60)
            lastClickedBtn = tbl60
            tbl60.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl61.Click
        If barcodeFlag = 1 Then
            ' A scan completed by clicking tbl61 leaves lastClickedBtn pointing at whichever slot
            ' was opened before, because the assignment sits only on the open path.
            enterKeyPressed()
        Else
            openOrders(tbl61, 61)
            lastClickedBtn = tbl61
            tbl61.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl62.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' None of the steps is inside a Try block. An exception from any step propagates out
            ' of the Click event, and the steps that had already run are not undone.
            openOrders(tbl62, 62)
            lastClickedBtn = tbl62
            tbl62.BackColor = Color.FromArgb(243, 73, 74)
            ' At this point slot 62 has been opened and highlighted, so an exception from
            ' btnPay_Click still leaves the slot opened and red.
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl63.Click
        ' While a scan is pending, tbl63 keeps whatever colour it already had, so clicking it
        ' during a scan gives no highlight.
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            openOrders(tbl63, 63)
            lastClickedBtn = tbl63
            tbl63.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl64.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Within one click, openOrders runs once and btnPay_Click at most once, and neither is
            ' retried if a later step fails.
            openOrders(tbl64, 64)
            lastClickedBtn = tbl64
            tbl64.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl65.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl65, 65)
            lastClickedBtn = tbl65
            tbl65.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl66.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl66, 66)
            lastClickedBtn = tbl66
            tbl66.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl67.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl67, 67)
            lastClickedBtn = tbl67
            tbl67.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl68.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl68, 68)
            lastClickedBtn = tbl68
            tbl68.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl69.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl69, 69)
            lastClickedBtn = tbl69
            tbl69.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl70.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl70, 70)
            lastClickedBtn = tbl70
            tbl70.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl71.Click
        ' If enterKeyPressed throws, the exception leaves this handler directly; the Else branch
        ' is never used as a fallback.
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl71, 71)
            lastClickedBtn = tbl71
            tbl71.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl72.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl72, 72)
            lastClickedBtn = tbl72
            tbl72.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl73.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl73, 73)
            lastClickedBtn = tbl73
            tbl73.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl74.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl74, 74)
            lastClickedBtn = tbl74
            tbl74.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl75.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl75, 75)
            lastClickedBtn = tbl75
            tbl75.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl76.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            ' Handlers exist for every number from 52 to 100, one each, so every slot number this
            ' file passes to openOrders lies in that range, as 76 does here.
            openOrders(tbl76, 76)
            lastClickedBtn = tbl76
            tbl76.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl77.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl77, 77)
            lastClickedBtn = tbl77
            tbl77.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl78.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl78, 78)
            lastClickedBtn = tbl78
            tbl78.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl79.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl79, 79)
            lastClickedBtn = tbl79
            tbl79.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl80.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl80, 80)
            lastClickedBtn = tbl80
            tbl80.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl81.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl81, 81)
            lastClickedBtn = tbl81
            tbl81.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl82.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl82, 82)
            lastClickedBtn = tbl82
            tbl82.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl83.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl83, 83)
            lastClickedBtn = tbl83
            tbl83.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl84.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl84, 84)
            lastClickedBtn = tbl84
            tbl84.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl85.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl85, 85)
            lastClickedBtn = tbl85
            tbl85.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl86.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            ' The slot number is a literal, not read from the button's Name or Text at run time.
            ' Renaming the control's text or changing its caption does not change which slot
            ' opens.
            openOrders(tbl86, 86)
            lastClickedBtn = tbl86
            tbl86.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl87.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl87, 87)
            lastClickedBtn = tbl87
            tbl87.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl88.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl88, 88)
            lastClickedBtn = tbl88
            tbl88.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl89.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl89, 89)
            lastClickedBtn = tbl89
            tbl89.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl90.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl90, 90)
            lastClickedBtn = tbl90
            tbl90.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl91.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            ' While btnRecallTA_Click has frmRecallTA open with ShowDialog, Windows Forms disables
            ' this form's window. So no slot handler such as this one can run until that dialog
            ' closes.
            openOrders(tbl91, 91)
            lastClickedBtn = tbl91
            tbl91.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl92.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl92, 92)
            lastClickedBtn = tbl92
            tbl92.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl93.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl93, 93)
            lastClickedBtn = tbl93
            tbl93.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl94.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl94, 94)
            lastClickedBtn = tbl94
            tbl94.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl95.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl95, 95)
            lastClickedBtn = tbl95
            tbl95.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl96.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            ' Apart from barcodeFlag and btnPay.Visible, this handler reads no state.
            ' lastClickedBtn is only written here, never read.
            openOrders(tbl96, 96)
            lastClickedBtn = tbl96
            tbl96.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl97.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl97, 97)
            lastClickedBtn = tbl97
            tbl97.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl98.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl98, 98)
            lastClickedBtn = tbl98
            tbl98.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    Private Sub tbl99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl99.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            openOrders(tbl99, 99)
            lastClickedBtn = tbl99
            tbl99.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Slot 100 is the highest slot. A new slot needs a field, a handler with its Handles clause,
    ''' and a matching number passed to openOrders.
    ''' </summary>
    Private Sub tbl100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl100.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            ' 100 is the only three-digit slot number, and the literal still equals the digits
            ' after "tbl" in the field name.
            openOrders(tbl100, 100)
            lastClickedBtn = tbl100
            tbl100.BackColor = Color.FromArgb(243, 73, 74)
            If btnPay.Visible Then btnPay_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Closing uses the same barcodeFlag test as the slot handlers, so the value that diverts slot
    ''' clicks also blocks closing.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' As with the slots, a pending scan is finished first and the form stays open, so closing
        ' takes a second click.
        If barcodeFlag = 1 Then
            ' The form stays open on this path. Close is reached only by a later click that finds
            ' barcodeFlag other than 1.
            enterKeyPressed()
        Else
            ' Close raises FormClosing, whose handlers can set Cancel, so the form may still stay
            ' open after this call. If the form was shown with ShowDialog, Close hides it instead
            ' of disposing it.
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Unlike the slot and close handlers, this one does not check barcodeFlag, so it runs even
    ''' with a scan in progress.
    ''' </summary>
    Private Sub btnRecallTA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecallTA.Click
        ' ShowDialog is modal, so the refresh starts only after the recall form has been closed,
        ' whatever result it returned.
        frmRecallTA.ShowDialog()
        ' RunWorkerAsync throws InvalidOperationException while the worker is busy. A refresh
        ' requested during a running one is therefore skipped, not queued.
        If _worker.IsBusy <> True Then
            ' Start the asynchronous operation.
            _worker.RunWorkerAsync()
        End If
    End Sub

End Class
