Imports System.Math
Imports JALRATIX.DTO.Staff
Imports JALRATIX.DAO.Staff

Partial Public Class frmRoster
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the roster grid for one page of staff and one week. It reads the form's
    ''' levelSelected and startDate when called, so the grid shows their values at that moment. The
    ''' order is: colour the page buttons, work out the week's Monday, fetch the staff list, call
    ''' doClearLevelButtons, fill up to ten rows with one getStaffRosterFor call each, then write
    ''' the seven day totals.
    ''' </summary>
    Public Sub createInnerButtons()
        ' startLevel is the index in staffRoster of the first staff member on the page. Page n
        ' starts at (n - 1) * 10, so page 3 shows indexes 20 to 29. If levelSelected is outside 1
        ' to 5, startLevel stays 0 and no page button colour changes.
        Dim startLevel = 0

        ' The selected page button gets the highlight colour and the other four are reset to the
        ' unselected colour. Each call with levelSelected 1 to 5 therefore leaves exactly one page
        ' button marked.
        If levelSelected = 1 Then
            ' Page 1 keeps startLevel at 0, so rows 1 to 10 show indexes 0 to 9. FromArgb(0, 173,
            ' 238) is the highlight blue, and FromArgb(64, 64, 64) is the dark grey used for
            ' unselected page buttons.
            btn_1.BackColor = Color.FromArgb(0, 173, 238)
            ' All four other buttons are reset even if they were already grey, so the result does
            ' not depend on which page was shown before.
            btn_2.BackColor = Color.FromArgb(64, 64, 64)
            btn_3.BackColor = Color.FromArgb(64, 64, 64)
            btn_4.BackColor = Color.FromArgb(64, 64, 64)
            btn_5.BackColor = Color.FromArgb(64, 64, 64)

        ElseIf levelSelected = 2 Then
            ' Page 2 starts at index 10, so its first row shows the eleventh staff member in the
            ' list.
            startLevel = 10
            btn_2.BackColor = Color.FromArgb(0, 173, 238)
            btn_1.BackColor = Color.FromArgb(64, 64, 64)
            btn_3.BackColor = Color.FromArgb(64, 64, 64)
            btn_4.BackColor = Color.FromArgb(64, 64, 64)
            btn_5.BackColor = Color.FromArgb(64, 64, 64)

        ElseIf levelSelected = 3 Then
            ' With 25 staff, page 3 fills rows 1 to 5 with indexes 20 to 24 and leaves rows 6 to
            ' 10 unfilled by this method.
            startLevel = 20
            btn_3.BackColor = Color.FromArgb(0, 173, 238)
            btn_1.BackColor = Color.FromArgb(64, 64, 64)
            btn_2.BackColor = Color.FromArgb(64, 64, 64)
            btn_4.BackColor = Color.FromArgb(64, 64, 64)
            btn_5.BackColor = Color.FromArgb(64, 64, 64)

        ElseIf levelSelected = 4 Then
            ' Page 4 starts at index 30. With 30 or fewer staff the loop below runs zero times,
            ' and only the page colours and totals change.
            startLevel = 30
            btn_4.BackColor = Color.FromArgb(0, 173, 238)
            btn_1.BackColor = Color.FromArgb(64, 64, 64)
            btn_2.BackColor = Color.FromArgb(64, 64, 64)
            btn_3.BackColor = Color.FromArgb(64, 64, 64)
            btn_5.BackColor = Color.FromArgb(64, 64, 64)

        ElseIf levelSelected = 5 Then
            ' Page 5 covers indexes 40 to 49. Staff at index 50 or later fall in no row on any
            ' page.
            startLevel = 40
            btn_5.BackColor = Color.FromArgb(0, 173, 238)
            btn_1.BackColor = Color.FromArgb(64, 64, 64)
            btn_2.BackColor = Color.FromArgb(64, 64, 64)
            btn_3.BackColor = Color.FromArgb(64, 64, 64)
            btn_4.BackColor = Color.FromArgb(64, 64, 64)

        End If

        ' (DayOfWeek + 6) Mod 7 is always 0 to 6, which keeps adjustedDate within the six days
        ' before dTime.
        Dim startDay As Integer
        ' Set once and then only read. Every row and every day test below measures from it, so all
        ' ten rows and the seven totals share one week.
        Dim adjustedDate As Date
        ' startDate is a day offset from today, so 7 shows the following week and -7 the previous
        ' one. dTime can be any day of the target week because the next step shifts it to a
        ' Monday.
        Dim dTime = Date.Today.AddDays(startDate)

        ' DayOfWeek counts Sunday as 0 and Monday as 1, so startDay is the number of days back to
        ' Monday. A Wednesday gives (3 + 6) Mod 7 = 2, and adjustedDate is the Monday two days earlier. A
        ' Sunday gives 6, so adjustedDate becomes the Monday six days earlier.
        startDay = (dTime.DayOfWeek + 6) Mod 7
        ' Date.Today has no time of day, so adjustedDate is midnight of the week's first day.
        adjustedDate = dTime.AddDays(-startDay)

        Dim staffRoster As New List(Of staffRosterDTO)
        ' One DAO object serves the staff list and every per-row getStaffRosterFor call in this
        ' run.
        Dim staffDAO As New staffDAOImpl()
        ' The order of this list decides which page and row each staff member lands on. It is
        ' fetched again on every call, so switching pages picks up roster changes.
        staffRoster = staffDAO.getStaffRoster()

        ' doClearLevelButtons runs before any row is filled, and it receives the full roster count
        ' rather than the page size. The loop below only sets Visible to True and appends text.
        ' Any hiding or clearing needed for a new page has to happen before it.
        doClearLevelButtons(staffRoster.Count)
        ' The seven sums are locals, so each call starts them at 0 and nothing from an earlier
        ' page or week carries over. daySum1 is the column for adjustedDate, and daySumN is
        ' adjustedDate plus N - 1 days.
        Dim daySum1 As Double
        Dim daySum2 As Double
        Dim daySum3 As Double
        ' daySum4 collects shifts dated adjustedDate plus 3 days, the Thursday of the shown week.
        Dim daySum4 As Double
        Dim daySum5 As Double
        Dim daySum6 As Double
        ' daySum7 collects shifts dated adjustedDate plus 6 days, the Sunday that closes the week.
        Dim daySum7 As Double
        ' k runs from the page's first index to the end of the whole roster, but only k =
        ' startLevel to startLevel + 9 match a branch. Later staff are looped over without effect.
        ' If the roster has no more than startLevel entries, the body never runs and every total
        ' shows "0 Hours".
        For k = 0 + startLevel To staffRoster.Count - 1
            ' Rows are fixed controls. Branch startLevel + r - 1 fills btnTable_r, lblTitle_r and
            ' btn_day_d_r, where d is the day column 1 to 7 counted from adjustedDate. On page 2
            ' this branch shows staffRoster(10).
            If k = (0 + startLevel) Then
                ' This method only ever sets Visible to True. Whether an unused row is hidden
                ' depends on doClearLevelButtons, which runs before this loop.
                btnTable_1.Visible = True
                ' The name goes on the row button and the position on the label beside it.
                btnTable_1.Text = staffRoster(k).t_nameProperty
                lblTitle_1.Text = staffRoster(k).t_positionProperty
                ' Name is replaced with the staff ID, so after the first fill this button can no
                ' longer be found by its designer name. The ID stays on the row's button until the
                ' next fill overwrites it.
                btnTable_1.Name = staffRoster(k).t_staffIDProperty

                ' All seven day buttons are shown for a listed staff member even when they have no
                ' shifts that week, so each listed row has a full set of cells.
                btn_day_1_1.Visible = True
                btn_day_2_1.Visible = True
                btn_day_3_1.Visible = True
                btn_day_4_1.Visible = True
                btn_day_5_1.Visible = True
                btn_day_6_1.Visible = True
                btn_day_7_1.Visible = True

                Dim staffRosterFor As New List(Of staffRosterStaffDTO)
                ' One getStaffRosterFor call is made per shown row, up to ten per refresh. It is
                ' passed the week's Monday. Each returned entry is placed by comparing its date
                ' with adjustedDate plus 0 to 6 days.
                staffRosterFor = staffDAO.getStaffRosterFor(adjustedDate, staffRoster(k).t_staffIDProperty)
                ' An empty list skips this loop. The seven cells stay visible with whatever text
                ' they already held, and no day sum changes.
                For j = 0 To staffRosterFor.Count - 1
                    ' btn_day starts as a fresh Button that is never added to the form. A shift
                    ' whose date falls outside the seven days from adjustedDate matches none of
                    ' the branches below. Its text then goes to this unseen button, and its hours
                    ' are not added to any day total.
                    Dim btn_day As New Button

                    ' Year, Month and Day are compared separately, so the time of day on
                    ' t_dateProperty is ignored. AddDays rolls over month and year ends. A week
                    ' starting on 29 December matches 2 January of the next year in the fifth
                    ' branch.
                    If staffRosterFor(j).t_dateProperty.Year = adjustedDate.Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.Day Then
                        ' The day sums run across every row on the current page, not just this
                        ' staff member, and never include staff on other pages. The bottom totals
                        ' are therefore totals for the page shown. If t_toProperty is below
                        ' t_fromProperty, the difference is negative and lowers that day's total.
                        daySum1 = daySum1 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        ' Pointing btn_day at btn_day_1_1 sends the text step below to the visible
                        ' Monday cell of row 1 rather than the Button created above.
                        btn_day = btn_day_1_1
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(1).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(1).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(1).Day Then
                        daySum2 = daySum2 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        ' A shift dated adjustedDate plus 1, the Tuesday, fails the Monday test
                        ' and lands here. With t_fromProperty 9 and t_toProperty 17 it adds 8 to
                        ' daySum2.
                        btn_day = btn_day_2_1
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(2).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(2).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(2).Day Then
                        daySum3 = daySum3 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        ' Wednesday cell of row 1. A 10 to 14 shift and a 17 to 21 shift both land
                        ' here, stack as two lines and add 8 to daySum3.
                        btn_day = btn_day_3_1
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(3).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(3).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(3).Day Then
                        daySum4 = daySum4 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_4_1
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(4).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(4).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(4).Day Then
                        daySum5 = daySum5 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        ' Friday, adjustedDate plus 4. If adjustedDate is the 28th of a 30-day
                        ' month, this test matches the 2nd of the next month.
                        btn_day = btn_day_5_1
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(5).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(5).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(5).Day Then
                        daySum6 = daySum6 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_6_1
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(6).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(6).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(6).Day Then
                        daySum7 = daySum7 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        ' The Sunday test comes last, so a shift reaches it only after failing the
                        ' six earlier dates.
                        btn_day = btn_day_7_1
                    End If

                    ' Shifts are appended to whatever text the button already holds, so every day
                    ' button must start with empty text before this method runs. Otherwise shifts
                    ' from an earlier fill or from another page stay in the cell. Several shifts
                    ' on one day are stacked one per line, in the order getStaffRosterFor returns
                    ' them.
                    If btn_day.Text = "" Then
                        ' In a blank cell, the text becomes the formatted start, " ~ ", then the
                        ' formatted end, with no leading line break.
                        btn_day.Text = returnFormattedTime(staffRosterFor(j).t_fromProperty) & " ~ " & returnFormattedTime(staffRosterFor(j).t_toProperty)
                    Else
                        ' A second shift on the same day is joined with vbNewLine, so two Monday
                        ' shifts give a two-line cell with the first one returned on top.
                        btn_day.Text = btn_day.Text & vbNewLine & returnFormattedTime(staffRosterFor(j).t_fromProperty) & " ~ " & returnFormattedTime(staffRosterFor(j).t_toProperty)
                    End If

                Next

            ElseIf k = (1 + startLevel) Then
                ' Second row on the page; on page 2 it shows staffRoster(11). Its shifts add to
                ' the same seven day sums as row 1.
                btnTable_2.Visible = True
                ' Reached only when k equals startLevel + 1. A page holding a single staff member
                ' never fills row 2 here.
                btnTable_2.Text = staffRoster(k).t_nameProperty
                lblTitle_2.Text = staffRoster(k).t_positionProperty
                ' The button's Name becomes this member's ID. A later refresh that puts someone
                ' else on row 2 renames it again.
                btnTable_2.Name = staffRoster(k).t_staffIDProperty

                btn_day_1_2.Visible = True
                btn_day_2_2.Visible = True
                btn_day_3_2.Visible = True
                btn_day_4_2.Visible = True
                btn_day_5_2.Visible = True
                btn_day_6_2.Visible = True
                btn_day_7_2.Visible = True

                Dim staffRosterFor As New List(Of staffRosterStaffDTO)
                ' The same Monday is passed for every row, so all ten rows on a page cover the
                ' same seven dates.
                staffRosterFor = staffDAO.getStaffRosterFor(adjustedDate, staffRoster(k).t_staffIDProperty)
                For j = 0 To staffRosterFor.Count - 1
                    Dim btn_day As New Button

                    If staffRosterFor(j).t_dateProperty.Year = adjustedDate.Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.Day Then
                        daySum1 = daySum1 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        ' Monday shifts in row 2 add to the daySum1 that row 1 already fed: 4 here
                        ' plus 6 from row 1 makes daySum1 10.
                        btn_day = btn_day_1_2
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(1).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(1).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(1).Day Then
                        daySum2 = daySum2 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_2_2
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(2).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(2).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(2).Day Then
                        daySum3 = daySum3 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_3_2
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(3).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(3).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(3).Day Then
                        daySum4 = daySum4 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_4_2
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(4).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(4).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(4).Day Then
                        daySum5 = daySum5 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_5_2
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(5).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(5).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(5).Day Then
                        daySum6 = daySum6 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_6_2
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(6).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(6).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(6).Day Then
                        daySum7 = daySum7 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        ' A shift dated adjustedDate plus 6 fills btn_day_7_2, the Sunday cell of
                        ' row 2.
                        btn_day = btn_day_7_2
                    End If

                    If btn_day.Text = "" Then
                        btn_day.Text = returnFormattedTime(staffRosterFor(j).t_fromProperty) & " ~ " & returnFormattedTime(staffRosterFor(j).t_toProperty)
                    Else
                        ' Stacking in row 2 is independent of row 1, because each row appends only
                        ' to its own btn_day_d_2 cells.
                        btn_day.Text = btn_day.Text & vbNewLine & returnFormattedTime(staffRosterFor(j).t_fromProperty) & " ~ " & returnFormattedTime(staffRosterFor(j).t_toProperty)
                    End If

                Next
            ElseIf k = (2 + startLevel) Then
                ' Third row on the page; on page 2 it shows staffRoster(12).
                btnTable_3.Visible = True
                ' Row 3 uses btnTable_3, lblTitle_3 and the seven btn_day_d_3 cells. Copying a
                ' branch for another row means renaming every one of these controls.
                btnTable_3.Text = staffRoster(k).t_nameProperty
                lblTitle_3.Text = staffRoster(k).t_positionProperty
                btnTable_3.Name = staffRoster(k).t_staffIDProperty

                btn_day_1_3.Visible = True
                btn_day_2_3.Visible = True
                btn_day_3_3.Visible = True
                btn_day_4_3.Visible = True
                btn_day_5_3.Visible = True
                btn_day_6_3.Visible = True
                btn_day_7_3.Visible = True

                Dim staffRosterFor As New List(Of staffRosterStaffDTO)
                ' A staff member whose list holds only dates from other weeks gets seven visible
                ' cells and adds nothing to any sum.
                staffRosterFor = staffDAO.getStaffRosterFor(adjustedDate, staffRoster(k).t_staffIDProperty)
                For j = 0 To staffRosterFor.Count - 1
                    Dim btn_day As New Button

                    ' The first test compares against adjustedDate itself. A shift from the week
                    ' before or after fails all seven tests.
                    If staffRosterFor(j).t_dateProperty.Year = adjustedDate.Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.Day Then
                        daySum1 = daySum1 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_1_3
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(1).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(1).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(1).Day Then
                        daySum2 = daySum2 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_2_3
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(2).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(2).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(2).Day Then
                        daySum3 = daySum3 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        ' Wednesday, adjustedDate plus 2. If adjustedDate is the 30th of a 31-day
                        ' month, this test matches the 1st of the next month.
                        btn_day = btn_day_3_3
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(3).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(3).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(3).Day Then
                        daySum4 = daySum4 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_4_3
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(4).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(4).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(4).Day Then
                        daySum5 = daySum5 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_5_3
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(5).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(5).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(5).Day Then
                        daySum6 = daySum6 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_6_3
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(6).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(6).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(6).Day Then
                        daySum7 = daySum7 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_7_3
                    End If

                    If btn_day.Text = "" Then
                        btn_day.Text = returnFormattedTime(staffRosterFor(j).t_fromProperty) & " ~ " & returnFormattedTime(staffRosterFor(j).t_toProperty)
                    Else
                        ' Three shifts on one Wednesday leave three lines in the cell, because
                        ' each later shift appends to the text already set.
                        btn_day.Text = btn_day.Text & vbNewLine & returnFormattedTime(staffRosterFor(j).t_fromProperty) & " ~ " & returnFormattedTime(staffRosterFor(j).t_toProperty)
                    End If

                Next
            ElseIf k = (3 + startLevel) Then
                ' Fourth row on the page; on page 2 it shows staffRoster(13).
                btnTable_4.Visible = True
                btnTable_4.Text = staffRoster(k).t_nameProperty
                lblTitle_4.Text = staffRoster(k).t_positionProperty
                ' Name is set after Text, so the button shows the staff member's name while its
                ' Name holds the ID.
                btnTable_4.Name = staffRoster(k).t_staffIDProperty

                btn_day_1_4.Visible = True
                btn_day_2_4.Visible = True
                btn_day_3_4.Visible = True
                btn_day_4_4.Visible = True
                btn_day_5_4.Visible = True
                btn_day_6_4.Visible = True
                btn_day_7_4.Visible = True

                Dim staffRosterFor As New List(Of staffRosterStaffDTO)
                staffRosterFor = staffDAO.getStaffRosterFor(adjustedDate, staffRoster(k).t_staffIDProperty)
                ' j walks the list in the order getStaffRosterFor returned it. That order, not the
                ' shift times, decides which line comes first within a cell.
                For j = 0 To staffRosterFor.Count - 1
                    Dim btn_day As New Button

                    If staffRosterFor(j).t_dateProperty.Year = adjustedDate.Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.Day Then
                        daySum1 = daySum1 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_1_4
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(1).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(1).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(1).Day Then
                        daySum2 = daySum2 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_2_4
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(2).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(2).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(2).Day Then
                        daySum3 = daySum3 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_3_4
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(3).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(3).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(3).Day Then
                        daySum4 = daySum4 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        ' Thursday, adjustedDate plus 3. A shift from 16 to 22 here adds 6 to
                        ' daySum4.
                        btn_day = btn_day_4_4
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(4).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(4).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(4).Day Then
                        daySum5 = daySum5 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_5_4
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(5).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(5).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(5).Day Then
                        daySum6 = daySum6 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_6_4
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(6).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(6).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(6).Day Then
                        daySum7 = daySum7 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_7_4
                    End If

                    If btn_day.Text = "" Then
                        ' The first shift written into btn_day_4_4 sets the whole text of that
                        ' cell; other rows' cells are separate controls.
                        btn_day.Text = returnFormattedTime(staffRosterFor(j).t_fromProperty) & " ~ " & returnFormattedTime(staffRosterFor(j).t_toProperty)
                    Else
                        btn_day.Text = btn_day.Text & vbNewLine & returnFormattedTime(staffRosterFor(j).t_fromProperty) & " ~ " & returnFormattedTime(staffRosterFor(j).t_toProperty)
                    End If

                Next
            ElseIf k = (4 + startLevel) Then
                ' Fifth row on the page; on page 2 it shows staffRoster(14).
                btnTable_5.Visible = True
                ' On page 1 this row shows staffRoster(4), and on page 5 it shows staffRoster(44).
                btnTable_5.Text = staffRoster(k).t_nameProperty
                lblTitle_5.Text = staffRoster(k).t_positionProperty
                btnTable_5.Name = staffRoster(k).t_staffIDProperty

                ' All seven cells are switched on whether or not getStaffRosterFor returns
                ' anything for this staff member.
                btn_day_1_5.Visible = True
                btn_day_2_5.Visible = True
                btn_day_3_5.Visible = True
                btn_day_4_5.Visible = True
                btn_day_5_5.Visible = True
                btn_day_6_5.Visible = True
                btn_day_7_5.Visible = True

                Dim staffRosterFor As New List(Of staffRosterStaffDTO)
                ' Each row makes its own call, so a page with five staff makes five calls after
                ' the single getStaffRoster fetch.
                staffRosterFor = staffDAO.getStaffRosterFor(adjustedDate, staffRoster(k).t_staffIDProperty)
                For j = 0 To staffRosterFor.Count - 1
                    Dim btn_day As New Button

                    If staffRosterFor(j).t_dateProperty.Year = adjustedDate.Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.Day Then
                        daySum1 = daySum1 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_1_5
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(1).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(1).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(1).Day Then
                        daySum2 = daySum2 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_2_5
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(2).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(2).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(2).Day Then
                        daySum3 = daySum3 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_3_5
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(3).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(3).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(3).Day Then
                        daySum4 = daySum4 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_4_5
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(4).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(4).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(4).Day Then
                        daySum5 = daySum5 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        ' Friday, adjustedDate plus 4. A shift whose t_toProperty equals its
                        ' t_fromProperty adds 0 to daySum5 but still writes a line into the cell.
                        btn_day = btn_day_5_5
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(5).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(5).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(5).Day Then
                        daySum6 = daySum6 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_6_5
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(6).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(6).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(6).Day Then
                        daySum7 = daySum7 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_7_5
                    End If

                    If btn_day.Text = "" Then
                        btn_day.Text = returnFormattedTime(staffRosterFor(j).t_fromProperty) & " ~ " & returnFormattedTime(staffRosterFor(j).t_toProperty)
                    Else
                        btn_day.Text = btn_day.Text & vbNewLine & returnFormattedTime(staffRosterFor(j).t_fromProperty) & " ~ " & returnFormattedTime(staffRosterFor(j).t_toProperty)
                    End If

                Next
            ElseIf k = (5 + startLevel) Then
                ' Sixth row on the page; on page 2 it shows staffRoster(15).
                btnTable_6.Visible = True
                ' On page 3 this row shows staffRoster(25).
                btnTable_6.Text = staffRoster(k).t_nameProperty
                lblTitle_6.Text = staffRoster(k).t_positionProperty
                ' The ID written here is the same value passed to getStaffRosterFor a few lines
                ' below.
                btnTable_6.Name = staffRoster(k).t_staffIDProperty

                btn_day_1_6.Visible = True
                btn_day_2_6.Visible = True
                btn_day_3_6.Visible = True
                btn_day_4_6.Visible = True
                btn_day_5_6.Visible = True
                btn_day_6_6.Visible = True
                btn_day_7_6.Visible = True

                Dim staffRosterFor As New List(Of staffRosterStaffDTO)
                ' Cells are chosen by date alone, so the order of the returned list does not
                ' change which cell a shift lands in.
                staffRosterFor = staffDAO.getStaffRosterFor(adjustedDate, staffRoster(k).t_staffIDProperty)
                For j = 0 To staffRosterFor.Count - 1
                    Dim btn_day As New Button

                    If staffRosterFor(j).t_dateProperty.Year = adjustedDate.Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.Day Then
                        daySum1 = daySum1 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_1_6
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(1).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(1).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(1).Day Then
                        daySum2 = daySum2 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_2_6
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(2).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(2).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(2).Day Then
                        daySum3 = daySum3 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_3_6
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(3).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(3).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(3).Day Then
                        daySum4 = daySum4 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_4_6
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(4).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(4).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(4).Day Then
                        daySum5 = daySum5 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_5_6
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(5).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(5).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(5).Day Then
                        daySum6 = daySum6 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        ' Saturday, adjustedDate plus 5. If adjustedDate is the 27th of a 31-day
                        ' month, this matches the 1st of the following month.
                        btn_day = btn_day_6_6
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(6).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(6).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(6).Day Then
                        daySum7 = daySum7 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_7_6
                    End If

                    If btn_day.Text = "" Then
                        btn_day.Text = returnFormattedTime(staffRosterFor(j).t_fromProperty) & " ~ " & returnFormattedTime(staffRosterFor(j).t_toProperty)
                    Else
                        btn_day.Text = btn_day.Text & vbNewLine & returnFormattedTime(staffRosterFor(j).t_fromProperty) & " ~ " & returnFormattedTime(staffRosterFor(j).t_toProperty)
                    End If

                Next
            ElseIf k = (6 + startLevel) Then
                ' Seventh row on the page; on page 2 it shows staffRoster(16).
                btnTable_7.Visible = True
                ' Row 7 is filled only when staffRoster.Count is at least startLevel + 7, so the
                ' page must have at least seven staff.
                btnTable_7.Text = staffRoster(k).t_nameProperty
                lblTitle_7.Text = staffRoster(k).t_positionProperty
                btnTable_7.Name = staffRoster(k).t_staffIDProperty

                btn_day_1_7.Visible = True
                btn_day_2_7.Visible = True
                btn_day_3_7.Visible = True
                btn_day_4_7.Visible = True
                btn_day_5_7.Visible = True
                btn_day_6_7.Visible = True
                btn_day_7_7.Visible = True

                Dim staffRosterFor As New List(Of staffRosterStaffDTO)
                staffRosterFor = staffDAO.getStaffRosterFor(adjustedDate, staffRoster(k).t_staffIDProperty)
                For j = 0 To staffRosterFor.Count - 1
                    Dim btn_day As New Button

                    If staffRosterFor(j).t_dateProperty.Year = adjustedDate.Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.Day Then
                        daySum1 = daySum1 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        ' A Monday shift for row 7 lands in btn_day_1_7 and joins the daySum1
                        ' shared by all rows on the page.
                        btn_day = btn_day_1_7
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(1).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(1).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(1).Day Then
                        daySum2 = daySum2 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_2_7
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(2).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(2).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(2).Day Then
                        daySum3 = daySum3 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_3_7
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(3).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(3).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(3).Day Then
                        daySum4 = daySum4 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_4_7
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(4).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(4).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(4).Day Then
                        daySum5 = daySum5 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_5_7
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(5).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(5).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(5).Day Then
                        daySum6 = daySum6 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_6_7
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(6).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(6).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(6).Day Then
                        daySum7 = daySum7 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_7_7
                    End If

                    If btn_day.Text = "" Then
                        btn_day.Text = returnFormattedTime(staffRosterFor(j).t_fromProperty) & " ~ " & returnFormattedTime(staffRosterFor(j).t_toProperty)
                    Else
                        btn_day.Text = btn_day.Text & vbNewLine & returnFormattedTime(staffRosterFor(j).t_fromProperty) & " ~ " & returnFormattedTime(staffRosterFor(j).t_toProperty)
                    End If

                Next
            ElseIf k = (7 + startLevel) Then
                ' Eighth row on the page; on page 2 it shows staffRoster(17).
                btnTable_8.Visible = True
                ' Needs staffRoster.Count of at least startLevel + 8. With 17 staff, page 2 fills
                ' rows 1 to 7 with indexes 10 to 16 and never reaches this branch.
                btnTable_8.Text = staffRoster(k).t_nameProperty
                lblTitle_8.Text = staffRoster(k).t_positionProperty
                btnTable_8.Name = staffRoster(k).t_staffIDProperty

                btn_day_1_8.Visible = True
                btn_day_2_8.Visible = True
                btn_day_3_8.Visible = True
                btn_day_4_8.Visible = True
                btn_day_5_8.Visible = True
                btn_day_6_8.Visible = True
                btn_day_7_8.Visible = True

                Dim staffRosterFor As New List(Of staffRosterStaffDTO)
                ' On a full page this is the eighth of ten calls, all through the staffDAO created
                ' before the loop.
                staffRosterFor = staffDAO.getStaffRosterFor(adjustedDate, staffRoster(k).t_staffIDProperty)
                For j = 0 To staffRosterFor.Count - 1
                    Dim btn_day As New Button

                    If staffRosterFor(j).t_dateProperty.Year = adjustedDate.Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.Day Then
                        daySum1 = daySum1 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_1_8
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(1).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(1).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(1).Day Then
                        daySum2 = daySum2 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        ' Tuesday cell of row 8. A shift from 12.5 to 20 adds 7.5 to daySum2.
                        btn_day = btn_day_2_8
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(2).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(2).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(2).Day Then
                        daySum3 = daySum3 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_3_8
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(3).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(3).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(3).Day Then
                        daySum4 = daySum4 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_4_8
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(4).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(4).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(4).Day Then
                        daySum5 = daySum5 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_5_8
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(5).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(5).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(5).Day Then
                        daySum6 = daySum6 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_6_8
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(6).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(6).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(6).Day Then
                        daySum7 = daySum7 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_7_8
                    End If

                    If btn_day.Text = "" Then
                        btn_day.Text = returnFormattedTime(staffRosterFor(j).t_fromProperty) & " ~ " & returnFormattedTime(staffRosterFor(j).t_toProperty)
                    Else
                        btn_day.Text = btn_day.Text & vbNewLine & returnFormattedTime(staffRosterFor(j).t_fromProperty) & " ~ " & returnFormattedTime(staffRosterFor(j).t_toProperty)
                    End If

                Next
            ElseIf k = (8 + startLevel) Then
                ' Ninth row on the page; on page 2 it shows staffRoster(18).
                btnTable_9.Visible = True
                ' On page 1 this row shows staffRoster(8), the ninth entry of the list.
                btnTable_9.Text = staffRoster(k).t_nameProperty
                lblTitle_9.Text = staffRoster(k).t_positionProperty
                btnTable_9.Name = staffRoster(k).t_staffIDProperty

                btn_day_1_9.Visible = True
                btn_day_2_9.Visible = True
                btn_day_3_9.Visible = True
                btn_day_4_9.Visible = True
                btn_day_5_9.Visible = True
                btn_day_6_9.Visible = True
                btn_day_7_9.Visible = True

                Dim staffRosterFor As New List(Of staffRosterStaffDTO)
                ' The week's Monday is passed unchanged, so this row's dates line up with the
                ' column totals.
                staffRosterFor = staffDAO.getStaffRosterFor(adjustedDate, staffRoster(k).t_staffIDProperty)
                For j = 0 To staffRosterFor.Count - 1
                    Dim btn_day As New Button

                    If staffRosterFor(j).t_dateProperty.Year = adjustedDate.Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.Day Then
                        daySum1 = daySum1 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_1_9
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(1).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(1).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(1).Day Then
                        daySum2 = daySum2 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_2_9
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(2).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(2).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(2).Day Then
                        daySum3 = daySum3 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        ' Wednesday cell of row 9, filled by shifts dated adjustedDate plus 2.
                        btn_day = btn_day_3_9
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(3).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(3).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(3).Day Then
                        daySum4 = daySum4 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_4_9
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(4).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(4).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(4).Day Then
                        daySum5 = daySum5 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_5_9
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(5).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(5).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(5).Day Then
                        daySum6 = daySum6 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_6_9
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(6).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(6).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(6).Day Then
                        daySum7 = daySum7 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        ' Sunday cell of row 9. Its shifts add to daySum7 alongside the Sunday
                        ' shifts of every other row on the page.
                        btn_day = btn_day_7_9
                    End If

                    If btn_day.Text = "" Then
                        btn_day.Text = returnFormattedTime(staffRosterFor(j).t_fromProperty) & " ~ " & returnFormattedTime(staffRosterFor(j).t_toProperty)
                    Else
                        btn_day.Text = btn_day.Text & vbNewLine & returnFormattedTime(staffRosterFor(j).t_fromProperty) & " ~ " & returnFormattedTime(staffRosterFor(j).t_toProperty)
                    End If

                Next
            ElseIf k = (9 + startLevel) Then
                ' Tenth and last row on the page; on page 2 it shows staffRoster(19). Staff at
                ' startLevel + 10 or later belong to the next page.
                btnTable_10.Visible = True
                ' Last fixed row. On page 4 it shows staffRoster(39), and on page 5
                ' staffRoster(49).
                btnTable_10.Text = staffRoster(k).t_nameProperty
                lblTitle_10.Text = staffRoster(k).t_positionProperty
                btnTable_10.Name = staffRoster(k).t_staffIDProperty

                ' The last row's cells are shown the same way, seven at once, even for a staff
                ' member with no shifts this week.
                btn_day_1_10.Visible = True
                btn_day_2_10.Visible = True
                btn_day_3_10.Visible = True
                btn_day_4_10.Visible = True
                btn_day_5_10.Visible = True
                btn_day_6_10.Visible = True
                btn_day_7_10.Visible = True

                Dim staffRosterFor As New List(Of staffRosterStaffDTO)
                ' This is the tenth and final getStaffRosterFor call on a full page.
                staffRosterFor = staffDAO.getStaffRosterFor(adjustedDate, staffRoster(k).t_staffIDProperty)
                For j = 0 To staffRosterFor.Count - 1
                    Dim btn_day As New Button

                    If staffRosterFor(j).t_dateProperty.Year = adjustedDate.Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.Day Then
                        daySum1 = daySum1 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        ' Monday cell of the last row. After this row, daySum1 holds every Monday
                        ' shift on the page.
                        btn_day = btn_day_1_10
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(1).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(1).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(1).Day Then
                        daySum2 = daySum2 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_2_10
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(2).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(2).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(2).Day Then
                        daySum3 = daySum3 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_3_10
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(3).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(3).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(3).Day Then
                        daySum4 = daySum4 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_4_10
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(4).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(4).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(4).Day Then
                        daySum5 = daySum5 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_5_10
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(5).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(5).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(5).Day Then
                        daySum6 = daySum6 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        btn_day = btn_day_6_10
                    ElseIf staffRosterFor(j).t_dateProperty.Year = adjustedDate.AddDays(6).Year And staffRosterFor(j).t_dateProperty.Month = adjustedDate.AddDays(6).Month And staffRosterFor(j).t_dateProperty.Day = adjustedDate.AddDays(6).Day Then
                        daySum7 = daySum7 + (staffRosterFor(j).t_toProperty - staffRosterFor(j).t_fromProperty)
                        ' Sunday cell of the last row, filled by shifts dated adjustedDate plus 6.
                        btn_day = btn_day_7_10
                    End If

                    If btn_day.Text = "" Then
                        btn_day.Text = returnFormattedTime(staffRosterFor(j).t_fromProperty) & " ~ " & returnFormattedTime(staffRosterFor(j).t_toProperty)
                    Else
                        btn_day.Text = btn_day.Text & vbNewLine & returnFormattedTime(staffRosterFor(j).t_fromProperty) & " ~ " & returnFormattedTime(staffRosterFor(j).t_toProperty)
                    End If

                Next
            End If
        Next

        'Total at the bottom
        For m = 1 To 7
            ' Each m selects one total label. lbl_total_1 is the column for adjustedDate and
            ' lbl_total_7 the column for adjustedDate plus six days.
            If m = 1 Then
                ' returnTimeDifference is only called with a positive sum. A day with no shifts on
                ' this page, or with a zero or negative sum, shows "0 Hours".
                If daySum1 > 0 Then
                    ' The sum passed is the raw total of to minus from over the page's Monday
                    ' shifts, so shifts of 8 and 6 give returnTimeDifference(14).
                    lbl_total_1.Text = returnTimeDifference(daySum1)
                Else
                    ' This text is written directly rather than produced by returnTimeDifference.
                    lbl_total_1.Text = "0 Hours"
                End If
            ElseIf m = 2 Then
                If daySum2 > 0 Then
                    ' With shifts from 9 to 17 and from 12.5 to 20 on this page's Tuesday, the
                    ' label gets returnTimeDifference(15.5).
                    lbl_total_2.Text = returnTimeDifference(daySum2)
                Else
                    lbl_total_2.Text = "0 Hours"
                End If
            ElseIf m = 3 Then
                If daySum3 > 0 Then
                    ' Each label is overwritten on every call, so a total from an earlier page or
                    ' week never stays on screen.
                    lbl_total_3.Text = returnTimeDifference(daySum3)
                Else
                    lbl_total_3.Text = "0 Hours"
                End If
            ElseIf m = 4 Then
                If daySum4 > 0 Then
                    lbl_total_4.Text = returnTimeDifference(daySum4)
                Else
                    ' A Thursday whose only shift runs from 22 to 6 sums to -16, which fails the >
                    ' 0 test and shows "0 Hours".
                    lbl_total_4.Text = "0 Hours"
                End If
            ElseIf m = 5 Then
                If daySum5 > 0 Then
                    lbl_total_5.Text = returnTimeDifference(daySum5)
                Else
                    lbl_total_5.Text = "0 Hours"
                End If
            ElseIf m = 6 Then
                If daySum6 > 0 Then
                    lbl_total_6.Text = returnTimeDifference(daySum6)
                Else
                    lbl_total_6.Text = "0 Hours"
                End If
            ElseIf m = 7 Then
                If daySum7 > 0 Then
                    ' Sunday total, covering shifts dated adjustedDate plus 6 days on this page.
                    lbl_total_7.Text = returnTimeDifference(daySum7)
                Else
                    lbl_total_7.Text = "0 Hours"
                End If
            End If
        Next


    End Sub

End Class
