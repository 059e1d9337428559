Imports System.Data.SqlClient

Partial Public Class floorPlanTables
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every dining-table handler follows the same three steps: mark the button, store its number,
    ''' then close. A new dining table needs its own handler with a number not used by any other
    ''' button, including the 101 to 150 range.
    ''' </summary>
    Private Sub tbl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl1.Click
        ' lastClickedBtn keeps a reference to the control itself, not its number, and is set
        ' before the tint, so it names the very button whose colour changes next. The tab handlers
        ' never write it, so after a tab pick it still points at whichever dining button was
        ' stored earlier.
        lastClickedBtn = tbl1
        ' The pressed button is tinted just before the form closes.
        tbl1.BackColor = Color.FromArgb(255, 192, 192)
        ' The stored value is the table's number itself, not an index. For example, tbl1 stores 1
        ' and tbl50 stores 50. The number 0 is never assigned, so 0 can only mean nothing was
        ' picked since the class was first used.
        tableToMerge = 1
        ' The number is set before Close, so it is already in place when the closing events run
        ' and control returns to the opener.
        Me.Close()
    End Sub

    ''' <summary>
    ''' This handler is tbl1's with only the control and the literal changed. Nothing is shared
    ''' between the fifty dining handlers, so a change to the tint or to the step order has to be
    ''' copied into each of them by hand.
    ''' </summary>
    Private Sub tbl2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl2.Click
        lastClickedBtn = tbl2
        tbl2.BackColor = Color.FromArgb(255, 192, 192)
        ' The literal 2 is the only thing that tells this pick apart from the others. A copied
        ' handler whose number is left unedited would make two buttons report the same table.
        tableToMerge = 2
        Me.Close()
    End Sub

    ''' <summary>
    ''' Handles binds this method to tbl3's Click event, which VB allows only for a WithEvents
    ''' control. Renaming tbl3 means renaming it in this clause too, because a Handles clause that
    ''' names a missing control does not compile.
    ''' </summary>
    Private Sub tbl3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl3.Click
        lastClickedBtn = tbl3
        tbl3.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 3
        ' Close is the last statement, so the handler's whole effect is the two field writes and
        ' the tint above it. Anything added after this line would run only once Close has
        ' returned.
        Me.Close()
    End Sub

    Private Sub tbl4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl4.Click
        lastClickedBtn = tbl4
        ' The three-argument FromArgb builds an opaque colour, alpha 255, from red, green and
        ' blue. Each dining handler passes the same triple, so the tint looks the same whichever
        ' table was picked.
        tbl4.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 4
        Me.Close()
    End Sub

    ''' <summary>
    ''' Trace for tbl5: lastClickedBtn becomes tbl5, tbl5 gets the tint, tableToMerge becomes 5, and
    ''' then Close runs. Code that reads tableToMerge after the form has closed sees 5.
    ''' </summary>
    Private Sub tbl5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl5.Click
        lastClickedBtn = tbl5
        tbl5.BackColor = Color.FromArgb(255, 192, 192)
        ' The number here equals the digits in the control name, so tbl5 and 5 must be changed
        ' together if the button is renumbered.
        tableToMerge = 5
        Me.Close()
    End Sub

    ''' <summary>
    ''' The sender argument is ignored, and the handler names tbl6 directly. Attaching this method
    ''' to another button's Click would still tint tbl6 and store 6.
    ''' </summary>
    Private Sub tbl6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl6.Click
        lastClickedBtn = tbl6
        tbl6.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 6
        Me.Close()
    End Sub

    ''' <summary>
    ''' Calling tbl7.PerformClick from code takes the same path as a mouse click, because the Button
    ''' Click event drives both. The EventArgs value is never read either way.
    ''' </summary>
    Private Sub tbl7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl7.Click
        lastClickedBtn = tbl7
        tbl7.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 7
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each dining handler writes three things: lastClickedBtn, the button's BackColor and
    ''' tableToMerge. None of them reads a field first, so the result does not depend on earlier
    ''' picks.
    ''' </summary>
    Private Sub tbl8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl8.Click
        lastClickedBtn = tbl8
        tbl8.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 8
        Me.Close()
    End Sub

    Private Sub tbl9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl9.Click
        lastClickedBtn = tbl9
        tbl9.BackColor = Color.FromArgb(255, 192, 192)
        ' Numbers 1 to 50 map one to one onto tbl1 to tbl50, here 9. No lookup table exists, so
        ' the mapping lives only in these literals.
        tableToMerge = 9
        Me.Close()
    End Sub

    ''' <summary>
    ''' The tint set on tbl10 is never undone by any handler here, because the level handlers
    ''' recolour only btn1 to btn5. The button keeps the tint for as long as this form instance
    ''' exists.
    ''' </summary>
    Private Sub tbl10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl10.Click
        lastClickedBtn = tbl10
        tbl10.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 10
        Me.Close()
    End Sub

    Private Sub tbl11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl11.Click
        lastClickedBtn = tbl11
        tbl11.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 11
        Me.Close()
    End Sub

    ''' <summary>
    ''' Neither field keeps a history, because each pick overwrites lastClickedBtn and tableToMerge.
    ''' After tbl3 and then tbl12 are picked, only tbl12 and 12 remain.
    ''' </summary>
    Private Sub tbl12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl12.Click
        lastClickedBtn = tbl12
        tbl12.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 12
        Me.Close()
    End Sub

    Private Sub tbl13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl13.Click
        lastClickedBtn = tbl13
        tbl13.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 13
        Me.Close()
    End Sub

    ''' <summary>
    ''' Click events are raised on the UI thread, so the tint, the number and the close for tbl14
    ''' all happen in order within a single event.
    ''' </summary>
    Private Sub tbl14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl14.Click
        lastClickedBtn = tbl14
        tbl14.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 14
        Me.Close()
    End Sub

    Private Sub tbl15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl15.Click
        lastClickedBtn = tbl15
        tbl15.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 15
        Me.Close()
    End Sub

    ''' <summary>
    ''' The handlers sit in numeric order from tbl1 to tbl50, which makes a skipped or doubled
    ''' number easy to spot when looking for the next free value.
    ''' </summary>
    Private Sub tbl16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl16.Click
        lastClickedBtn = tbl16
        tbl16.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 16
        Me.Close()
    End Sub

    Private Sub tbl17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl17.Click
        lastClickedBtn = tbl17
        tbl17.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 17
        Me.Close()
    End Sub

    Private Sub tbl18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl18.Click
        lastClickedBtn = tbl18
        tbl18.BackColor = Color.FromArgb(255, 192, 192)
        ' The value 18 lies in the dining range of 1 to 50. Since 0 means no pick, testing that
        ' the value is above 0 and no more than 50 is enough to classify it as a dining table.
        tableToMerge = 18
        Me.Close()
    End Sub

    Private Sub tbl19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl19.Click
        lastClickedBtn = tbl19
        tbl19.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 19
        Me.Close()
    End Sub

    ''' <summary>
    ''' Being Private, this method can be called only from inside floorPlanTables. Outside code
    ''' reaches it only by raising tbl20's Click, for example through PerformClick.
    ''' </summary>
    Private Sub tbl20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl20.Click
        lastClickedBtn = tbl20
        tbl20.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 20
        Me.Close()
    End Sub

    Private Sub tbl21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl21.Click
        lastClickedBtn = tbl21
        tbl21.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 21
        Me.Close()
    End Sub

    Private Sub tbl22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl22.Click
        lastClickedBtn = tbl22
        ' The tint is applied to tbl22 by name, not through lastClickedBtn, so these two lines do
        ' not depend on each other's order.
        tbl22.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 22
        Me.Close()
    End Sub

    Private Sub tbl23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl23.Click
        lastClickedBtn = tbl23
        tbl23.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 23
        Me.Close()
    End Sub

    Private Sub tbl24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl24.Click
        lastClickedBtn = tbl24
        tbl24.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 24
        Me.Close()
    End Sub

    ''' <summary>
    ''' The value 25 sits in the middle of the dining range. Like every dining number it stays below
    ''' 101, so no tab pick can produce it.
    ''' </summary>
    Private Sub tbl25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl25.Click
        lastClickedBtn = tbl25
        tbl25.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 25
        Me.Close()
    End Sub

    Private Sub tbl26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl26.Click
        lastClickedBtn = tbl26
        tbl26.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 26
        Me.Close()
    End Sub

    ''' <summary>
    ''' The Handles clause names tbl27, so removing that button from the form also means removing
    ''' this method.
    ''' </summary>
    Private Sub tbl27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl27.Click
        lastClickedBtn = tbl27
        tbl27.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 27
        Me.Close()
    End Sub

    Private Sub tbl28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl28.Click
        lastClickedBtn = tbl28
        tbl28.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 28
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only tbl29 is tinted here. The other forty-nine dining buttons keep whatever colour they
    ''' already had, so earlier tints on this instance stay visible.
    ''' </summary>
    Private Sub tbl29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl29.Click
        lastClickedBtn = tbl29
        tbl29.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 29
        Me.Close()
    End Sub

    Private Sub tbl30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl30.Click
        lastClickedBtn = tbl30
        tbl30.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 30
        Me.Close()
    End Sub

    ''' <summary>
    ''' After this handler, lastClickedBtn Is tbl31 is True, and lastClickedBtn.BackColor reads back
    ''' (255, 192, 192), because both lines act on the same object.
    ''' </summary>
    Private Sub tbl31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl31.Click
        lastClickedBtn = tbl31
        tbl31.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 31
        Me.Close()
    End Sub

    Private Sub tbl32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl32.Click
        lastClickedBtn = tbl32
        tbl32.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 32
        Me.Close()
    End Sub

    Private Sub tbl33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl33.Click
        lastClickedBtn = tbl33
        tbl33.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 33
        Me.Close()
    End Sub

    Private Sub tbl34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl34.Click
        ' tableToMerge = 34 is a plain Integer assignment. Nothing here checks the value, so the
        ' ranges hold only because of the literals each handler writes.
        lastClickedBtn = tbl34
        tbl34.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 34
        Me.Close()
    End Sub

    Private Sub tbl35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl35.Click
        lastClickedBtn = tbl35
        tbl35.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 35
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clicking tbl36 while level 2 is shown still stores 36. No dining handler reads
    ''' levelSelected, so the number does not depend on the level.
    ''' </summary>
    Private Sub tbl36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl36.Click
        lastClickedBtn = tbl36
        tbl36.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 36
        Me.Close()
    End Sub

    Private Sub tbl37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl37.Click
        lastClickedBtn = tbl37
        tbl37.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 37
        Me.Close()
    End Sub

    ''' <summary>
    ''' The tint triple (255, 192, 192) differs from both of the level-button colours used further
    ''' down, (243, 73, 74) and (0, 173, 238).
    ''' </summary>
    Private Sub tbl38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl38.Click
        lastClickedBtn = tbl38
        tbl38.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 38
        Me.Close()
    End Sub

    Private Sub tbl39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl39.Click
        lastClickedBtn = tbl39
        tbl39.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 39
        Me.Close()
    End Sub

    Private Sub tbl40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl40.Click
        lastClickedBtn = tbl40
        tbl40.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 40
        Me.Close()
    End Sub

    ''' <summary>
    ''' tbl41 stores 41. A dining value never carries the 100 offset that the tab handlers use.
    ''' </summary>
    Private Sub tbl41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl41.Click
        lastClickedBtn = tbl41
        tbl41.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 41
        Me.Close()
    End Sub

    Private Sub tbl42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl42.Click
        lastClickedBtn = tbl42
        tbl42.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 42
        Me.Close()
    End Sub

    Private Sub tbl43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl43.Click
        lastClickedBtn = tbl43
        tbl43.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 43
        Me.Close()
    End Sub

    Private Sub tbl44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl44.Click
        lastClickedBtn = tbl44
        tbl44.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 44
        Me.Close()
    End Sub

    Private Sub tbl45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl45.Click
        lastClickedBtn = tbl45
        tbl45.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 45
        Me.Close()
    End Sub

    ''' <summary>
    ''' The handler does not check whether tbl46 is already tinted. Clicking it again repeats the
    ''' same writes with the same values.
    ''' </summary>
    Private Sub tbl46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl46.Click
        lastClickedBtn = tbl46
        tbl46.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 46
        Me.Close()
    End Sub

    Private Sub tbl47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl47.Click
        lastClickedBtn = tbl47
        tbl47.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 47
        Me.Close()
    End Sub

    Private Sub tbl48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl48.Click
        lastClickedBtn = tbl48
        tbl48.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 48
        Me.Close()
    End Sub

    Private Sub tbl49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl49.Click
        lastClickedBtn = tbl49
        tbl49.BackColor = Color.FromArgb(255, 192, 192)
        tableToMerge = 49
        Me.Close()
    End Sub

    ''' <summary>
    ''' tbl50 is the top of the dining range. Tab numbers start at 101, so the two ranges cannot
    ''' collide.
    ''' </summary>
    Private Sub tbl50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl50.Click
        lastClickedBtn = tbl50
        tbl50.BackColor = Color.FromArgb(255, 192, 192)
        ' No handler here writes a value from 51 to 100. That gap, like 0, cannot come from any
        ' click on this form.
        tableToMerge = 50
        Me.Close()
    End Sub

    ''' <summary>
    ''' The handlers for btn1 to btn4 each store their level number, recolour all five buttons, and
    ''' then call doLoad.
    ''' </summary>
    Private Sub btn1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        ' levelSelected gets 1 before any colour changes and before doLoad, so it already holds
        ' the new level when doLoad starts.
        levelSelected = 1
        ' The selected level uses (243, 73, 74) and every other level uses (0, 173, 238). Each
        ' level handler sets all five buttons explicitly, never just the pair that changed. That
        ' keeps the highlight correct no matter which level was shown before. Adding a sixth level
        ' button means adding a line to every level handler, including btn5_Click.
        btn1.BackColor = Color.FromArgb(243, 73, 74)
        btn2.BackColor = Color.FromArgb(0, 173, 238)
        ' Trace from level 3: btn3 still carries (243, 73, 74) until this line. Resetting all four
        ' other buttons is what stops two buttons being highlighted at once.
        btn3.BackColor = Color.FromArgb(0, 173, 238)
        btn4.BackColor = Color.FromArgb(0, 173, 238)
        ' btn5 is reset here even though its own handler comes further down. Between them, the
        ' five level handlers cover each of btn1 to btn5.
        btn5.BackColor = Color.FromArgb(0, 173, 238)
        ' Nothing checks for a repeat press. Pressing the level that is already highlighted still
        ' recolours the buttons and runs doLoad again.
        doLoad()
    End Sub

    ''' <summary>
    ''' The level number matches the digit in the button name. btn2 stores 2, and the same holds for
    ''' btn1 to btn5, so levels run from 1 to 5.
    ''' </summary>
    Private Sub btn2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        levelSelected = 2
        btn2.BackColor = Color.FromArgb(243, 73, 74)
        ' The reset lines come in a different order in each level handler. The order makes no
        ' difference, because each line sets a different button's BackColor.
        btn1.BackColor = Color.FromArgb(0, 173, 238)
        btn3.BackColor = Color.FromArgb(0, 173, 238)
        btn4.BackColor = Color.FromArgb(0, 173, 238)
        btn5.BackColor = Color.FromArgb(0, 173, 238)
        ' doLoad takes no arguments, so the level reaches it through state set above, such as
        ' levelSelected.
        doLoad()
    End Sub

    ''' <summary>
    ''' A level handler never calls Close, unlike a dining or tab handler. The form stays open, and
    ''' the user can switch levels any number of times before picking a table.
    ''' </summary>
    Private Sub btn3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        levelSelected = 3
        btn3.BackColor = Color.FromArgb(243, 73, 74)
        btn2.BackColor = Color.FromArgb(0, 173, 238)
        btn1.BackColor = Color.FromArgb(0, 173, 238)
        btn4.BackColor = Color.FromArgb(0, 173, 238)
        btn5.BackColor = Color.FromArgb(0, 173, 238)
        ' doLoad is the last step, so any exception it throws surfaces after levelSelected and the
        ' colours have already changed.
        doLoad()
    End Sub

    ''' <summary>
    ''' btn4's handler differs from btn3's only in the level number and in which button gets (243,
    ''' 73, 74).
    ''' </summary>
    Private Sub btn4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        levelSelected = 4
        btn4.BackColor = Color.FromArgb(243, 73, 74)
        btn2.BackColor = Color.FromArgb(0, 173, 238)
        btn3.BackColor = Color.FromArgb(0, 173, 238)
        btn1.BackColor = Color.FromArgb(0, 173, 238)
        btn5.BackColor = Color.FromArgb(0, 173, 238)
        ' Trace for btn4: levelSelected ends at 4, btn4 at (243, 73, 74), and btn1 to btn3 and
        ' btn5 at (0, 173, 238), and then doLoad is entered.
        doLoad()
    End Sub

    ''' <summary>
    ''' This closes the dialog without touching tableToMerge. The shared field keeps whatever it
    ''' held before: the number from the last pick in this process, or 0 if no pick has been made.
    ''' </summary>
    Private Sub btnGetTakeaway_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetTakeaway_2.Click
        ' Nothing is written here. Code that needs to tell this exit apart from a pick has to look
        ' at something other than the value of tableToMerge, or clear the field before the form
        ' opens.
        Me.Close()
    End Sub

    ''' <summary>
    ''' btn5 stores the top level number, 5. Its body matches btn1 to btn4 apart from which button
    ''' is highlighted.
    ''' </summary>
    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        levelSelected = 5
        ' This uses the same five-way highlight reset as btn1 to btn4, with btn5 as the selected
        ' button.
        btn5.BackColor = Color.FromArgb(243, 73, 74)
        btn2.BackColor = Color.FromArgb(0, 173, 238)
        btn3.BackColor = Color.FromArgb(0, 173, 238)
        btn1.BackColor = Color.FromArgb(0, 173, 238)
        ' No level handler touches lastClickedBtn or tableToMerge, so a pick stored before a level
        ' switch survives the switch.
        btn4.BackColor = Color.FromArgb(0, 173, 238)
        ' doLoad runs only after all five colours are set.
        doLoad()
    End Sub

    ''' <summary>
    ''' The tab handlers store a number from 101 to 150 and close. Unlike the dining handlers, they
    ''' neither tint the button nor record it in lastClickedBtn.
    ''' </summary>
    Private Sub Tabtbl101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl101.Click
        ' The stored value is the number in the control name. For example, Tabtbl101 stores 101
        ' and Tabtbl150 stores 150. These never overlap the dining numbers 1 to 50, so one Integer
        ' can carry either kind of table.
        tableToMerge = 101
        ' Close comes after the assignment, just as in the dining handlers, so the caller never
        ' sees a half-finished pick.
        Me.Close()
    End Sub
    ''' <summary>
    ''' A value above 100 can come only from a tab handler, because the dining handlers store at
    ''' most 50. A single comparison tells the two kinds of pick apart.
    ''' </summary>
    Private Sub Tabtbl102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl102.Click
        ' Storing 102 rather than 2 is what keeps this pick apart from tbl2's value of 2.
        tableToMerge = 102
        Me.Close()
    End Sub
    ''' <summary>
    ''' Tabtbl103 leaves lastClickedBtn as it was. After this click, lastClickedBtn and tableToMerge
    ''' can name different tables, for example tbl7 and 103.
    ''' </summary>
    Private Sub Tabtbl103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl103.Click
        tableToMerge = 103
        Me.Close()
    End Sub
    Private Sub Tabtbl104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl104.Click
        ' No BackColor is set, so Tabtbl104 keeps the colour it already had, and nothing on screen
        ' marks it as picked before the form closes.
        tableToMerge = 104
        Me.Close()
    End Sub
    Private Sub Tabtbl105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl105.Click
        tableToMerge = 105
        Me.Close()
    End Sub
    ''' <summary>
    ''' A tab handler has two statements where a dining handler has four. The only state it changes
    ''' is tableToMerge, so a tab pick leaves the dining tint and levelSelected as they were.
    ''' </summary>
    Private Sub Tabtbl106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl106.Click
        tableToMerge = 106
        Me.Close()
    End Sub
    Private Sub Tabtbl107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl107.Click
        tableToMerge = 107
        Me.Close()
    End Sub
    Private Sub Tabtbl108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl108.Click
        tableToMerge = 108
        Me.Close()
    End Sub
    ''' <summary>
    ''' Tabtbl109 stores 109. The last two digits of the tab numbers run from 01 to 50, mirroring
    ''' the dining numbers 1 to 50.
    ''' </summary>
    Private Sub Tabtbl109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl109.Click
        tableToMerge = 109
        Me.Close()
    End Sub
    Private Sub Tabtbl110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl110.Click
        tableToMerge = 110
        Me.Close()
    End Sub
    Private Sub Tabtbl111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl111.Click
        tableToMerge = 111
        Me.Close()
    End Sub
    ''' <summary>
    ''' Handles wires Tabtbl112 the same way as the dining buttons, so renaming the control means
    ''' this clause must name the new control.
    ''' </summary>
    Private Sub Tabtbl112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl112.Click
        tableToMerge = 112
        Me.Close()
    End Sub
    Private Sub Tabtbl113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl113.Click
        tableToMerge = 113
        Me.Close()
    End Sub
    Private Sub Tabtbl114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl114.Click
        tableToMerge = 114
        Me.Close()
    End Sub
    Private Sub Tabtbl115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl115.Click
        tableToMerge = 115
        Me.Close()
    End Sub
    ''' <summary>
    ''' Like the dining handlers, this ignores sender and e. The stored value depends only on which
    ''' method runs, here 116.
    ''' </summary>
    Private Sub Tabtbl116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl116.Click
        tableToMerge = 116
        Me.Close()
    End Sub
    Private Sub Tabtbl117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl117.Click
        tableToMerge = 117
        Me.Close()
    End Sub
    Private Sub Tabtbl118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl118.Click
        tableToMerge = 118
        Me.Close()
    End Sub
    Private Sub Tabtbl119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl119.Click
        ' Trace for Tabtbl119: tableToMerge becomes 119 and Close runs. lastClickedBtn and every
        ' button colour are left as they were.
        tableToMerge = 119
        Me.Close()
    End Sub
    Private Sub Tabtbl120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl120.Click
        tableToMerge = 120
        Me.Close()
    End Sub
    Private Sub Tabtbl121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl121.Click
        tableToMerge = 121
        Me.Close()
    End Sub
    Private Sub Tabtbl122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl122.Click
        tableToMerge = 122
        Me.Close()
    End Sub
    ''' <summary>
    ''' The handlers run from Tabtbl101 to Tabtbl150 in order with no gaps, fifty in all, the same
    ''' count as the dining handlers.
    ''' </summary>
    Private Sub Tabtbl123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl123.Click
        tableToMerge = 123
        Me.Close()
    End Sub
    Private Sub Tabtbl124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl124.Click
        tableToMerge = 124
        Me.Close()
    End Sub
    Private Sub Tabtbl125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl125.Click
        tableToMerge = 125
        Me.Close()
    End Sub
    Private Sub Tabtbl126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl126.Click
        tableToMerge = 126
        Me.Close()
    End Sub
    ''' <summary>
    ''' Being Private, this method can be invoked from outside the class only by raising Tabtbl127's
    ''' Click, for example through PerformClick.
    ''' </summary>
    Private Sub Tabtbl127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl127.Click
        tableToMerge = 127
        Me.Close()
    End Sub
    Private Sub Tabtbl128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl128.Click
        tableToMerge = 128
        Me.Close()
    End Sub
    Private Sub Tabtbl129_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl129.Click
        tableToMerge = 129
        Me.Close()
    End Sub
    Private Sub Tabtbl130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl130.Click
        tableToMerge = 130
        Me.Close()
    End Sub
    ''' <summary>
    ''' Close directly follows the assignment, so no other statement in this handler can change
    ''' tableToMerge between the write and the closing events.
    ''' </summary>
    Private Sub Tabtbl131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl131.Click
        tableToMerge = 131
        Me.Close()
    End Sub
    Private Sub Tabtbl132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl132.Click
        tableToMerge = 132
        Me.Close()
    End Sub
    Private Sub Tabtbl133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl133.Click
        tableToMerge = 133
        Me.Close()
    End Sub
    Private Sub Tabtbl134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl134.Click
        tableToMerge = 134
        Me.Close()
    End Sub
    ''' <summary>
    ''' Nothing here reads tableToMerge before writing it, so a previous pick, dining or tab, is
    ''' simply replaced by 135.
    ''' </summary>
    Private Sub Tabtbl135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl135.Click
        tableToMerge = 135
        Me.Close()
    End Sub
    Private Sub Tabtbl136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl136.Click
        tableToMerge = 136
        Me.Close()
    End Sub
    Private Sub Tabtbl137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl137.Click
        tableToMerge = 137
        Me.Close()
    End Sub
    Private Sub Tabtbl138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl138.Click
        tableToMerge = 138
        Me.Close()
    End Sub
    ''' <summary>
    ''' Subtracting 100 from 139 gives 39, which is also tbl39's number. The offset has to stay in
    ''' the stored value for the two picks to remain distinct.
    ''' </summary>
    Private Sub Tabtbl139_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl139.Click
        tableToMerge = 139
        Me.Close()
    End Sub
    Private Sub Tabtbl140_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl140.Click
        tableToMerge = 140
        Me.Close()
    End Sub
    Private Sub Tabtbl141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl141.Click
        tableToMerge = 141
        Me.Close()
    End Sub
    Private Sub Tabtbl142_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl142.Click
        tableToMerge = 142
        Me.Close()
    End Sub
    ''' <summary>
    ''' A tab pick does not depend on the selected level, because levelSelected is neither read nor
    ''' written here.
    ''' </summary>
    Private Sub Tabtbl143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl143.Click
        tableToMerge = 143
        Me.Close()
    End Sub
    Private Sub Tabtbl144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl144.Click
        tableToMerge = 144
        Me.Close()
    End Sub
    Private Sub Tabtbl145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl145.Click
        tableToMerge = 145
        Me.Close()
    End Sub
    Private Sub Tabtbl146_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl146.Click
        tableToMerge = 146
        Me.Close()
    End Sub
    Private Sub Tabtbl147_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl147.Click
        tableToMerge = 147
        Me.Close()
    End Sub
    Private Sub Tabtbl148_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl148.Click
        tableToMerge = 148
        Me.Close()
    End Sub
    Private Sub Tabtbl149_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl149.Click
        tableToMerge = 149
        Me.Close()
    End Sub
    ''' <summary>
    ''' Tabtbl150 is the top of the tab range. A new tab table needs a number no other button
    ''' already uses.
    ''' </summary>
    Private Sub Tabtbl150_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabtbl150.Click
        ' 150 is the largest value any handler here writes. Every value these handlers produce
        ' therefore falls in 1 to 50 or 101 to 150.
        tableToMerge = 150
        Me.Close()
    End Sub

End Class
