Imports System.ServiceModel
Imports System.Data.SqlClient
Imports System.ServiceModel.Description
Imports System.Drawing.Printing
Imports System.Security.Cryptography
Partial Public Class frmAddReservation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the WHERE clause that finds bookings overlapping the requested period. Each slot
    ''' column, t_N or t_N_half, is a half-hour flag. A booking overlaps when any column covered by
    ''' the request equals 1, so the tests within a clause are joined with OR. The result always
    ''' contains a WHERE clause: either a list of slot tests or the match-nothing clause at the end.
    ''' </summary>
    Public Function returnSQL() As String
        ' strSQL holds at most one clause. Every branch below replaces it outright instead of
        ' appending, and the outer If/ElseIf tests the same t_duration.Text, so at most one
        ' duration branch runs. The six labels tested are the same ones btnSave_Click maps to
        ' t_durationProperty, so a label renamed in the combo box must be renamed in both methods.
        Dim strSQL As String
        ' Starting empty is what sends every unhandled case to the fallback at the end: an unknown
        ' duration label or an unlisted t_hour.
        strSQL = ""

        ' t_duration.Text must equal one of these labels exactly. Any other text, including an
        ' empty box, skips every branch and leaves the string empty.
        If t_duration.Text = "30 Minutes" Then
            ' A 30 minute request tests the one column of its start, the same column
            ' returnInsertSQL marks for it. For example, 19.5 gives t_19_half; a start before 7 or
            ' after 23.5 leaves the string empty.
            If t_hour >= 7 And t_hour <= 23.5 Then strSQL = "where (t_" & Int(t_hour) & If(t_hour > Int(t_hour), "_half", "") & " = 1)"
        ElseIf t_duration.Text = "1 Hour" Then
            ' t_hour is compared for equality against the whole and half hours from 7 to 23.5. A
            ' start before 7, after 23.5 or off the half hour matches no case, and the string
            ' stays empty. In this branch each clause lists two consecutive columns starting at
            ' t_hour. For example, 9.5 gives t_9_half and t_10, covering 9:30 to 10:30.
            If t_hour = 7 Then
                ' 7 is the earliest start every multi-slot branch accepts, and t_7 is the first
                ' column any clause names. Unlike the 30 minute test, which turns any fractional
                ' start into that hour's half column (9.25 and 9.75 both give t_9_half), these
                ' branches need an exact match. Here 7 covers 7:00 to 8:00.
                strSQL = "where (t_7 = 1 or t_7_half = 1)"
            ElseIf t_hour = 7.5 Then
                ' A half-hour start opens on the _half column of its own hour and closes on the
                ' whole column of the next hour. Here 7.5 gives t_7_half and t_8, covering 7:30 to
                ' 8:30, so a row that has only t_8 set is still matched.
                strSQL = "where (t_7_half = 1 or t_8 = 1)"
            ElseIf t_hour = 8 Then
                strSQL = "where (t_8 = 1 or t_8_half = 1)"
            ElseIf t_hour = 8.5 Then
                strSQL = "where (t_8_half = 1 or t_9 = 1)"
            ElseIf t_hour = 9 Then
                ' Trace for 9: t_9 and t_9_half, 9:00 to 10:00. A row whose only set column is
                ' t_10 shares nothing with this list, so a booking that starts at 10:00 is not
                ' matched.
                strSQL = "where (t_9 = 1 or t_9_half = 1)"
            ElseIf t_hour = 9.5 Then
                strSQL = "where (t_9_half = 1 or t_10 = 1)"
            ElseIf t_hour = 10 Then
                ' Because the tests are joined with OR, one set column is enough. A one-hour
                ' request at 10 matches a row whose only set slot is t_10_half, but not a row that
                ' starts at t_11, since 11:00 is where this request ends.
                strSQL = "where (t_10 = 1 or t_10_half = 1)"
            ElseIf t_hour = 10.5 Then
                strSQL = "where (t_10_half = 1 or t_11 = 1)"
            ElseIf t_hour = 11 Then
                strSQL = "where (t_11 = 1 or t_11_half = 1)"
            ElseIf t_hour = 11.5 Then
                strSQL = "where (t_11_half = 1 or t_12 = 1)"
            ElseIf t_hour = 12 Then
                strSQL = "where (t_12 = 1 or t_12_half = 1)"
            ElseIf t_hour = 12.5 Then
                strSQL = "where (t_12_half = 1 or t_13 = 1)"
            ElseIf t_hour = 13 Then
                ' 13 gives t_13 and t_13_half. A row set at t_12_half and t_13 overlaps through
                ' t_13 alone, so a booking running from 12:30 to 13:30 is matched.
                strSQL = "where (t_13 = 1 or t_13_half = 1)"
            ElseIf t_hour = 13.5 Then
                strSQL = "where (t_13_half = 1 or t_14 = 1)"
            ElseIf t_hour = 14 Then
                strSQL = "where (t_14 = 1 or t_14_half = 1)"
            ElseIf t_hour = 14.5 Then
                strSQL = "where (t_14_half = 1 or t_15 = 1)"
            ElseIf t_hour = 15 Then
                strSQL = "where (t_15 = 1 or t_15_half = 1)"
            ElseIf t_hour = 15.5 Then
                strSQL = "where (t_15_half = 1 or t_16 = 1)"
            ElseIf t_hour = 16 Then
                strSQL = "where (t_16 = 1 or t_16_half = 1)"
            ElseIf t_hour = 16.5 Then
                strSQL = "where (t_16_half = 1 or t_17 = 1)"
            ElseIf t_hour = 17 Then
                strSQL = "where (t_17 = 1 or t_17_half = 1)"
            ElseIf t_hour = 17.5 Then
                strSQL = "where (t_17_half = 1 or t_18 = 1)"
            ElseIf t_hour = 18 Then
                strSQL = "where (t_18 = 1 or t_18_half = 1)"
            ElseIf t_hour = 18.5 Then
                ' 18.5 gives t_18_half and t_19, 18:30 to 19:30. A row with t_18 and t_18_half set
                ' shares t_18_half with this list, so an earlier booking that ends at 19:00 is
                ' matched.
                strSQL = "where (t_18_half = 1 or t_19 = 1)"
            ElseIf t_hour = 19 Then
                strSQL = "where (t_19 = 1 or t_19_half = 1)"
            ElseIf t_hour = 19.5 Then
                strSQL = "where (t_19_half = 1 or t_20 = 1)"
            ElseIf t_hour = 20 Then
                strSQL = "where (t_20 = 1 or t_20_half = 1)"
            ElseIf t_hour = 20.5 Then
                strSQL = "where (t_20_half = 1 or t_21 = 1)"
            ElseIf t_hour = 21 Then
                ' 21 gives t_21 and t_21_half, 21:00 to 22:00, the last full hour before the
                ' late-start lists begin to approach t_23_half.
                strSQL = "where (t_21 = 1 or t_21_half = 1)"
            ElseIf t_hour = 21.5 Then
                ' Near the end of the columns the list stops at t_23_half, the last one, so 23.5
                ' tests that one column only.
                strSQL = "where (t_21_half = 1 or t_22 = 1)"
            ElseIf t_hour = 22 Then
                strSQL = "where (t_22 = 1 or t_22_half = 1)"
            ElseIf t_hour = 22.5 Then
                strSQL = "where (t_22_half = 1 or t_23 = 1)"
            ElseIf t_hour = 23 Then
                ' 23 still lists two columns, a full hour from 23:00 to 24:00, because t_23_half
                ' is exactly the last column needed. In this branch only the 23.5 start loses a
                ' slot.
                strSQL = "where (t_23 = 1 or t_23_half = 1)"
            ElseIf t_hour = 23.5 Then
                ' This clause is word for word what the 30 minute branch builds for 23.5, so at
                ' that start every duration tests the same single column, and a 3 hour request
                ' there checks no more than a 30 minute one.
                strSQL = "where (t_23_half = 1)"

            End If
        ElseIf t_duration.Text = "1.5 Hours" Then
            ' Each start tests three columns, since 1.5 hours is three half-hour slots. For
            ' example, 8 gives t_8, t_8_half and t_9, covering 8:00 to 9:30.
            If t_hour = 7 Then
                ' Each 1.5 hour list is the one-hour list for the same start plus the next column.
                ' For 7 that adds t_8 to t_7 and t_7_half, covering 7:00 to 8:30.
                strSQL = "where (t_7 = 1 or t_7_half = 1 or t_8 = 1)"
            ElseIf t_hour = 7.5 Then
                strSQL = "where (t_7_half = 1 or t_8 = 1 or t_8_half = 1)"
            ElseIf t_hour = 8 Then
                strSQL = "where (t_8 = 1 or t_8_half = 1 or t_9 = 1)"
            ElseIf t_hour = 8.5 Then
                strSQL = "where (t_8_half = 1 or t_9 = 1 or t_9_half = 1)"
            ElseIf t_hour = 9 Then
                strSQL = "where (t_9 = 1 or t_9_half = 1 or t_10 = 1)"
            ElseIf t_hour = 9.5 Then
                strSQL = "where (t_9_half = 1 or t_10 = 1 or t_10_half = 1)"
            ElseIf t_hour = 10 Then
                strSQL = "where (t_10 = 1 or t_10_half = 1 or t_11 = 1)"
            ElseIf t_hour = 10.5 Then
                strSQL = "where (t_10_half = 1 or t_11 = 1 or t_11_half = 1)"
            ElseIf t_hour = 11 Then
                strSQL = "where (t_11 = 1 or t_11_half = 1 or t_12 = 1)"
            ElseIf t_hour = 11.5 Then
                ' 11.5 gives t_11_half, t_12 and t_12_half, 11:30 to 13:00. A row whose earliest
                ' set column is t_13 is not matched, so sittings at 11:30 and 13:00 do not meet in
                ' this clause.
                strSQL = "where (t_11_half = 1 or t_12 = 1 or t_12_half = 1)"
            ElseIf t_hour = 12 Then
                strSQL = "where (t_12 = 1 or t_12_half = 1 or t_13 = 1)"
            ElseIf t_hour = 12.5 Then
                strSQL = "where (t_12_half = 1 or t_13 = 1 or t_13_half = 1)"
            ElseIf t_hour = 13 Then
                strSQL = "where (t_13 = 1 or t_13_half = 1 or t_14 = 1)"
            ElseIf t_hour = 13.5 Then
                strSQL = "where (t_13_half = 1 or t_14 = 1 or t_14_half = 1)"
            ElseIf t_hour = 14 Then
                strSQL = "where (t_14 = 1 or t_14_half = 1 or t_15 = 1)"
            ElseIf t_hour = 14.5 Then
                strSQL = "where (t_14_half = 1 or t_15 = 1 or t_15_half = 1)"
            ElseIf t_hour = 15 Then
                strSQL = "where (t_15 = 1 or t_15_half = 1 or t_16 = 1)"
            ElseIf t_hour = 15.5 Then
                strSQL = "where (t_15_half = 1 or t_16 = 1 or t_16_half = 1)"
            ElseIf t_hour = 16 Then
                strSQL = "where (t_16 = 1 or t_16_half = 1 or t_17 = 1)"
            ElseIf t_hour = 16.5 Then
                strSQL = "where (t_16_half = 1 or t_17 = 1 or t_17_half = 1)"
            ElseIf t_hour = 17 Then
                strSQL = "where (t_17 = 1 or t_17_half = 1 or t_18 = 1)"
            ElseIf t_hour = 17.5 Then
                strSQL = "where (t_17_half = 1 or t_18 = 1 or t_18_half = 1)"
            ElseIf t_hour = 18 Then
                ' Trace for 18: t_18, t_18_half and t_19, so the request ends at 19:30. A row set
                ' only at t_19_half falls outside this list.
                strSQL = "where (t_18 = 1 or t_18_half = 1 or t_19 = 1)"
            ElseIf t_hour = 18.5 Then
                strSQL = "where (t_18_half = 1 or t_19 = 1 or t_19_half = 1)"
            ElseIf t_hour = 19 Then
                strSQL = "where (t_19 = 1 or t_19_half = 1 or t_20 = 1)"
            ElseIf t_hour = 19.5 Then
                strSQL = "where (t_19_half = 1 or t_20 = 1 or t_20_half = 1)"
            ElseIf t_hour = 20 Then
                strSQL = "where (t_20 = 1 or t_20_half = 1 or t_21 = 1)"
            ElseIf t_hour = 20.5 Then
                strSQL = "where (t_20_half = 1 or t_21 = 1 or t_21_half = 1)"
            ElseIf t_hour = 21 Then
                strSQL = "where (t_21 = 1 or t_21_half = 1 or t_22 = 1)"
            ElseIf t_hour = 21.5 Then
                ' The list stops at t_23_half, the last column: 23 tests two slots and 23.5
                ' only one.
                strSQL = "where (t_21_half = 1 or t_22 = 1 or t_22_half = 1)"
            ElseIf t_hour = 22 Then
                strSQL = "where (t_22 = 1 or t_22_half = 1 or t_23 = 1)"
            ElseIf t_hour = 22.5 Then
                ' 22.5 is the last start in this branch that keeps all three slots, 22:30 to
                ' 24:00, ending exactly on t_23_half.
                strSQL = "where (t_22_half = 1 or t_23 = 1 or t_23_half = 1)"
            ElseIf t_hour = 23 Then
                strSQL = "where (t_23 = 1 or t_23_half = 1)"
            ElseIf t_hour = 23.5 Then
                strSQL = "where (t_23_half = 1)"

            End If
        ElseIf t_duration.Text = "2 Hours" Then
            ' Each start tests four columns. For example, 13.5 gives t_13_half, t_14, t_14_half
            ' and t_15, covering 13:30 to 15:30.
            If t_hour = 7 Then
                ' Each 2 hour list is the 1.5 hour list for the same start plus one more column.
                ' For 7 that adds t_8_half, covering 7:00 to 9:00.
                strSQL = "where (t_7 = 1 or t_7_half = 1 or t_8 = 1 or t_8_half = 1)"
            ElseIf t_hour = 7.5 Then
                strSQL = "where (t_7_half = 1 or t_8 = 1 or t_8_half = 1 or t_9 = 1)"
            ElseIf t_hour = 8 Then
                strSQL = "where (t_8 = 1 or t_8_half = 1 or t_9 = 1 or t_9_half = 1)"
            ElseIf t_hour = 8.5 Then
                strSQL = "where (t_8_half = 1 or t_9 = 1 or t_9_half = 1 or t_10 = 1)"
            ElseIf t_hour = 9 Then
                strSQL = "where (t_9 = 1 or t_9_half = 1 or t_10 = 1 or t_10_half = 1)"
            ElseIf t_hour = 9.5 Then
                strSQL = "where (t_9_half = 1 or t_10 = 1 or t_10_half = 1 or t_11 = 1)"
            ElseIf t_hour = 10 Then
                ' Trace for 10: t_10 to t_11_half, 10:00 to 12:00. A booking that starts at 12:00
                ' shares no column with it, while one starting at 11:30 shares t_11_half.
                strSQL = "where (t_10 = 1 or t_10_half = 1 or t_11 = 1 or t_11_half = 1)"
            ElseIf t_hour = 10.5 Then
                strSQL = "where (t_10_half = 1 or t_11 = 1 or t_11_half = 1 or t_12 = 1)"
            ElseIf t_hour = 11 Then
                strSQL = "where (t_11 = 1 or t_11_half = 1 or t_12 = 1 or t_12_half = 1)"
            ElseIf t_hour = 11.5 Then
                strSQL = "where (t_11_half = 1 or t_12 = 1 or t_12_half = 1 or t_13 = 1)"
            ElseIf t_hour = 12 Then
                strSQL = "where (t_12 = 1 or t_12_half = 1 or t_13 = 1 or t_13_half = 1)"
            ElseIf t_hour = 12.5 Then
                strSQL = "where (t_12_half = 1 or t_13 = 1 or t_13_half = 1 or t_14 = 1)"
            ElseIf t_hour = 13 Then
                strSQL = "where (t_13 = 1 or t_13_half = 1 or t_14 = 1 or t_14_half = 1)"
            ElseIf t_hour = 13.5 Then
                strSQL = "where (t_13_half = 1 or t_14 = 1 or t_14_half = 1 or t_15 = 1)"
            ElseIf t_hour = 14 Then
                strSQL = "where (t_14 = 1 or t_14_half = 1 or t_15 = 1 or t_15_half = 1)"
            ElseIf t_hour = 14.5 Then
                strSQL = "where (t_14_half = 1 or t_15 = 1 or t_15_half = 1 or t_16 = 1)"
            ElseIf t_hour = 15 Then
                strSQL = "where (t_15 = 1 or t_15_half = 1 or t_16 = 1 or t_16_half = 1)"
            ElseIf t_hour = 15.5 Then
                strSQL = "where (t_15_half = 1 or t_16 = 1 or t_16_half = 1 or t_17 = 1)"
            ElseIf t_hour = 16 Then
                strSQL = "where (t_16 = 1 or t_16_half = 1 or t_17 = 1 or t_17_half = 1)"
            ElseIf t_hour = 16.5 Then
                ' 16.5 gives t_16_half, t_17, t_17_half and t_18, 16:30 to 18:30. With an even
                ' slot count, a half-hour start ends on a whole-hour column and a whole-hour start
                ' ends on a _half column.
                strSQL = "where (t_16_half = 1 or t_17 = 1 or t_17_half = 1 or t_18 = 1)"
            ElseIf t_hour = 17 Then
                strSQL = "where (t_17 = 1 or t_17_half = 1 or t_18 = 1 or t_18_half = 1)"
            ElseIf t_hour = 17.5 Then
                strSQL = "where (t_17_half = 1 or t_18 = 1 or t_18_half = 1 or t_19 = 1)"
            ElseIf t_hour = 18 Then
                strSQL = "where (t_18 = 1 or t_18_half = 1 or t_19 = 1 or t_19_half = 1)"
            ElseIf t_hour = 18.5 Then
                strSQL = "where (t_18_half = 1 or t_19 = 1 or t_19_half = 1 or t_20 = 1)"
            ElseIf t_hour = 19 Then
                strSQL = "where (t_19 = 1 or t_19_half = 1 or t_20 = 1 or t_20_half = 1)"
            ElseIf t_hour = 19.5 Then
                strSQL = "where (t_19_half = 1 or t_20 = 1 or t_20_half = 1 or t_21 = 1)"
            ElseIf t_hour = 20 Then
                strSQL = "where (t_20 = 1 or t_20_half = 1 or t_21 = 1 or t_21_half = 1)"
            ElseIf t_hour = 20.5 Then
                strSQL = "where (t_20_half = 1 or t_21 = 1 or t_21_half = 1 or t_22 = 1)"
            ElseIf t_hour = 21 Then
                strSQL = "where (t_21 = 1 or t_21_half = 1 or t_22 = 1 or t_22_half = 1)"
            ElseIf t_hour = 21.5 Then
                ' Late starts stop at t_23_half, the last column, so 22.5 tests three slots, 23
                ' two and 23.5 one.
                strSQL = "where (t_21_half = 1 or t_22 = 1 or t_22_half = 1 or t_23 = 1)"
            ElseIf t_hour = 22 Then
                ' 22 is the last 2 hour start with all four columns, 22:00 to 24:00.
                strSQL = "where (t_22 = 1 or t_22_half = 1 or t_23 = 1 or t_23_half = 1)"
            ElseIf t_hour = 22.5 Then
                strSQL = "where (t_22_half = 1 or t_23 = 1 or t_23_half = 1)"
            ElseIf t_hour = 23 Then
                strSQL = "where (t_23 = 1 or t_23_half = 1)"
            ElseIf t_hour = 23.5 Then
                strSQL = "where (t_23_half = 1)"

            End If
        ElseIf t_duration.Text = "2.5 Hours" Then
            ' Each start tests five columns. For example, 10 gives t_10 through t_12, covering
            ' 10:00 to 12:30.
            If t_hour = 7 Then
                ' 2.5 hours is five slots. For 7 the list runs from t_7 to t_9, 7:00 to 9:30. With
                ' an odd slot count, a whole-hour start ends on a whole-hour column, as here, and
                ' a half-hour start ends on a _half column.
                strSQL = "where (t_7 = 1 or t_7_half = 1 or t_8 = 1 or t_8_half = 1 or t_9 = 1)"
            ElseIf t_hour = 7.5 Then
                strSQL = "where (t_7_half = 1 or t_8 = 1 or t_8_half = 1 or t_9 = 1 or t_9_half = 1)"
            ElseIf t_hour = 8 Then
                strSQL = "where (t_8 = 1 or t_8_half = 1 or t_9 = 1 or t_9_half = 1 or t_10 = 1)"
            ElseIf t_hour = 8.5 Then
                strSQL = "where (t_8_half = 1 or t_9 = 1 or t_9_half = 1 or t_10 = 1 or t_10_half = 1)"
            ElseIf t_hour = 9 Then
                strSQL = "where (t_9 = 1 or t_9_half = 1 or t_10 = 1 or t_10_half = 1 or t_11 = 1)"
            ElseIf t_hour = 9.5 Then
                strSQL = "where (t_9_half = 1 or t_10 = 1 or t_10_half = 1 or t_11 = 1 or t_11_half = 1)"
            ElseIf t_hour = 10 Then
                strSQL = "where (t_10 = 1 or t_10_half = 1 or t_11 = 1 or t_11_half = 1 or t_12 = 1)"
            ElseIf t_hour = 10.5 Then
                strSQL = "where (t_10_half = 1 or t_11 = 1 or t_11_half = 1 or t_12 = 1 or t_12_half = 1)"
            ElseIf t_hour = 11 Then
                strSQL = "where (t_11 = 1 or t_11_half = 1 or t_12 = 1 or t_12_half = 1 or t_13 = 1)"
            ElseIf t_hour = 11.5 Then
                strSQL = "where (t_11_half = 1 or t_12 = 1 or t_12_half = 1 or t_13 = 1 or t_13_half = 1)"
            ElseIf t_hour = 12 Then
                strSQL = "where (t_12 = 1 or t_12_half = 1 or t_13 = 1 or t_13_half = 1 or t_14 = 1)"
            ElseIf t_hour = 12.5 Then
                strSQL = "where (t_12_half = 1 or t_13 = 1 or t_13_half = 1 or t_14 = 1 or t_14_half = 1)"
            ElseIf t_hour = 13 Then
                strSQL = "where (t_13 = 1 or t_13_half = 1 or t_14 = 1 or t_14_half = 1 or t_15 = 1)"
            ElseIf t_hour = 13.5 Then
                ' 13.5 gives t_13_half through t_15_half, 13:30 to 16:00, which is the 2 hour list
                ' for 13.5 plus t_15_half.
                strSQL = "where (t_13_half = 1 or t_14 = 1 or t_14_half = 1 or t_15 = 1 or t_15_half = 1)"
            ElseIf t_hour = 14 Then
                strSQL = "where (t_14 = 1 or t_14_half = 1 or t_15 = 1 or t_15_half = 1 or t_16 = 1)"
            ElseIf t_hour = 14.5 Then
                strSQL = "where (t_14_half = 1 or t_15 = 1 or t_15_half = 1 or t_16 = 1 or t_16_half = 1)"
            ElseIf t_hour = 15 Then
                strSQL = "where (t_15 = 1 or t_15_half = 1 or t_16 = 1 or t_16_half = 1 or t_17 = 1)"
            ElseIf t_hour = 15.5 Then
                strSQL = "where (t_15_half = 1 or t_16 = 1 or t_16_half = 1 or t_17 = 1 or t_17_half = 1)"
            ElseIf t_hour = 16 Then
                strSQL = "where (t_16 = 1 or t_16_half = 1 or t_17 = 1 or t_17_half = 1 or t_18 = 1)"
            ElseIf t_hour = 16.5 Then
                strSQL = "where (t_16_half = 1 or t_17 = 1 or t_17_half = 1 or t_18 = 1 or t_18_half = 1)"
            ElseIf t_hour = 17 Then
                strSQL = "where (t_17 = 1 or t_17_half = 1 or t_18 = 1 or t_18_half = 1 or t_19 = 1)"
            ElseIf t_hour = 17.5 Then
                strSQL = "where (t_17_half = 1 or t_18 = 1 or t_18_half = 1 or t_19 = 1 or t_19_half = 1)"
            ElseIf t_hour = 18 Then
                strSQL = "where (t_18 = 1 or t_18_half = 1 or t_19 = 1 or t_19_half = 1 or t_20 = 1)"
            ElseIf t_hour = 18.5 Then
                strSQL = "where (t_18_half = 1 or t_19 = 1 or t_19_half = 1 or t_20 = 1 or t_20_half = 1)"
            ElseIf t_hour = 19 Then
                strSQL = "where (t_19 = 1 or t_19_half = 1 or t_20 = 1 or t_20_half = 1 or t_21 = 1)"
            ElseIf t_hour = 19.5 Then
                strSQL = "where (t_19_half = 1 or t_20 = 1 or t_20_half = 1 or t_21 = 1 or t_21_half = 1)"
            ElseIf t_hour = 20 Then
                strSQL = "where (t_20 = 1 or t_20_half = 1 or t_21 = 1 or t_21_half = 1 or t_22 = 1)"
            ElseIf t_hour = 20.5 Then
                strSQL = "where (t_20_half = 1 or t_21 = 1 or t_21_half = 1 or t_22 = 1 or t_22_half = 1)"
            ElseIf t_hour = 21 Then
                ' 21 gives t_21 through t_23, 21:00 to 23:30, still five full slots. The list
                ' first shortens at 22.
                strSQL = "where (t_21 = 1 or t_21_half = 1 or t_22 = 1 or t_22_half = 1 or t_23 = 1)"
            ElseIf t_hour = 21.5 Then
                ' Past 21 the list stops at t_23_half, the last column. The slot count falls by
                ' one for each later start, down to t_23_half alone at 23.5.
                strSQL = "where (t_21_half = 1 or t_22 = 1 or t_22_half = 1 or t_23 = 1 or t_23_half = 1)"
            ElseIf t_hour = 22 Then
                ' 22 keeps four columns, 22:00 to 24:00. That is character for character the 2
                ' hour clause for 22, so at this start a 2.5 hour request tests the same window as
                ' a 2 hour one.
                strSQL = "where (t_22 = 1 or t_22_half = 1 or t_23 = 1 or t_23_half = 1)"
            ElseIf t_hour = 22.5 Then
                strSQL = "where (t_22_half = 1 or t_23 = 1 or t_23_half = 1)"
            ElseIf t_hour = 23 Then
                strSQL = "where (t_23 = 1 or t_23_half = 1)"
            ElseIf t_hour = 23.5 Then
                strSQL = "where (t_23_half = 1)"

            End If
        ElseIf t_duration.Text = "3 Hours" Then
            ' Each start tests six columns. For example, 7 gives t_7 through t_9_half, covering
            ' 7:00 to 10:00. Every listed start in this branch yields a clause. Starts after 21
            ' are trimmed at t_23_half, so 23.5 tests that one column only.
            If t_hour = 7 Then
                ' 3 hours is six slots, the longest list this function builds. Each 3 hour list is
                ' the 2.5 hour list for the same start plus the next column.
                strSQL = "where (t_7 = 1 or t_7_half = 1 or t_8 = 1 or t_8_half = 1 or t_9 = 1 or t_9_half = 1)"
            ElseIf t_hour = 7.5 Then
                strSQL = "where (t_7_half = 1 or t_8 = 1 or t_8_half = 1 or t_9 = 1 or t_9_half = 1 or t_10 = 1)"
            ElseIf t_hour = 8 Then
                strSQL = "where (t_8 = 1 or t_8_half = 1 or t_9 = 1 or t_9_half = 1 or t_10 = 1 or t_10_half = 1)"
            ElseIf t_hour = 8.5 Then
                strSQL = "where (t_8_half = 1 or t_9 = 1 or t_9_half = 1 or t_10 = 1 or t_10_half = 1 or t_11 = 1)"
            ElseIf t_hour = 9 Then
                strSQL = "where (t_9 = 1 or t_9_half = 1 or t_10 = 1 or t_10_half = 1 or t_11 = 1 or t_11_half = 1)"
            ElseIf t_hour = 9.5 Then
                strSQL = "where (t_9_half = 1 or t_10 = 1 or t_10_half = 1 or t_11 = 1 or t_11_half = 1 or t_12 = 1)"
            ElseIf t_hour = 10 Then
                strSQL = "where (t_10 = 1 or t_10_half = 1 or t_11 = 1 or t_11_half = 1 or t_12 = 1 or t_12_half = 1)"
            ElseIf t_hour = 10.5 Then
                strSQL = "where (t_10_half = 1 or t_11 = 1 or t_11_half = 1 or t_12 = 1 or t_12_half = 1 or t_13 = 1)"
            ElseIf t_hour = 11 Then
                strSQL = "where (t_11 = 1 or t_11_half = 1 or t_12 = 1 or t_12_half = 1 or t_13 = 1 or t_13_half = 1)"
            ElseIf t_hour = 11.5 Then
                strSQL = "where (t_11_half = 1 or t_12 = 1 or t_12_half = 1 or t_13 = 1 or t_13_half = 1 or t_14 = 1)"
            ElseIf t_hour = 12 Then
                strSQL = "where (t_12 = 1 or t_12_half = 1 or t_13 = 1 or t_13_half = 1 or t_14 = 1 or t_14_half = 1)"
            ElseIf t_hour = 12.5 Then
                strSQL = "where (t_12_half = 1 or t_13 = 1 or t_13_half = 1 or t_14 = 1 or t_14_half = 1 or t_15 = 1)"
            ElseIf t_hour = 13 Then
                strSQL = "where (t_13 = 1 or t_13_half = 1 or t_14 = 1 or t_14_half = 1 or t_15 = 1 or t_15_half = 1)"
            ElseIf t_hour = 13.5 Then
                strSQL = "where (t_13_half = 1 or t_14 = 1 or t_14_half = 1 or t_15 = 1 or t_15_half = 1 or t_16 = 1)"
            ElseIf t_hour = 14 Then
                strSQL = "where (t_14 = 1 or t_14_half = 1 or t_15 = 1 or t_15_half = 1 or t_16 = 1 or t_16_half = 1)"
            ElseIf t_hour = 14.5 Then
                strSQL = "where (t_14_half = 1 or t_15 = 1 or t_15_half = 1 or t_16 = 1 or t_16_half = 1 or t_17 = 1)"
            ElseIf t_hour = 15 Then
                ' Trace for 15: t_15 through t_17_half, 15:00 to 18:00. With six slots a
                ' whole-hour start ends on a _half column, as in the 2 hour branch.
                strSQL = "where (t_15 = 1 or t_15_half = 1 or t_16 = 1 or t_16_half = 1 or t_17 = 1 or t_17_half = 1)"
            ElseIf t_hour = 15.5 Then
                strSQL = "where (t_15_half = 1 or t_16 = 1 or t_16_half = 1 or t_17 = 1 or t_17_half = 1 or t_18 = 1)"
            ElseIf t_hour = 16 Then
                strSQL = "where (t_16 = 1 or t_16_half = 1 or t_17 = 1 or t_17_half = 1 or t_18 = 1 or t_18_half = 1)"
            ElseIf t_hour = 16.5 Then
                strSQL = "where (t_16_half = 1 or t_17 = 1 or t_17_half = 1 or t_18 = 1 or t_18_half = 1 or t_19 = 1)"
            ElseIf t_hour = 17 Then
                strSQL = "where (t_17 = 1 or t_17_half = 1 or t_18 = 1 or t_18_half = 1 or t_19 = 1 or t_19_half = 1)"
            ElseIf t_hour = 17.5 Then
                strSQL = "where (t_17_half = 1 or t_18 = 1 or t_18_half = 1 or t_19 = 1 or t_19_half = 1 or t_20 = 1)"
            ElseIf t_hour = 18 Then
                strSQL = "where (t_18 = 1 or t_18_half = 1 or t_19 = 1 or t_19_half = 1 or t_20 = 1 or t_20_half = 1)"
            ElseIf t_hour = 18.5 Then
                strSQL = "where (t_18_half = 1 or t_19 = 1 or t_19_half = 1 or t_20 = 1 or t_20_half = 1 or t_21 = 1)"
            ElseIf t_hour = 19 Then
                strSQL = "where (t_19 = 1 or t_19_half = 1 or t_20 = 1 or t_20_half = 1 or t_21 = 1 or t_21_half = 1)"
            ElseIf t_hour = 19.5 Then
                strSQL = "where (t_19_half = 1 or t_20 = 1 or t_20_half = 1 or t_21 = 1 or t_21_half = 1 or t_22 = 1)"
            ElseIf t_hour = 20 Then
                strSQL = "where (t_20 = 1 or t_20_half = 1 or t_21 = 1 or t_21_half = 1 or t_22 = 1 or t_22_half = 1)"
            ElseIf t_hour = 20.5 Then
                strSQL = "where (t_20_half = 1 or t_21 = 1 or t_21_half = 1 or t_22 = 1 or t_22_half = 1 or t_23 = 1)"
            ElseIf t_hour = 21 Then
                ' 21 is the last 3 hour start with six columns, listing every column from t_21 to
                ' t_23_half, 21:00 to 24:00.
                strSQL = "where (t_21 = 1 or t_21_half = 1 or t_22 = 1 or t_22_half = 1 or t_23 = 1 or t_23_half = 1)"
            ElseIf t_hour = 21.5 Then
                ' This clause is identical to the 2.5 hour clause for 21.5. From this start on,
                ' the 3 hour and 2.5 hour requests produce the same text.
                strSQL = "where (t_21_half = 1 or t_22 = 1 or t_22_half = 1 or t_23 = 1 or t_23_half = 1)"
            ElseIf t_hour = 22 Then
                strSQL = "where (t_22 = 1 or t_22_half = 1 or t_23 = 1 or t_23_half = 1)"
            ElseIf t_hour = 22.5 Then
                strSQL = "where (t_22_half = 1 or t_23 = 1 or t_23_half = 1)"
            ElseIf t_hour = 23 Then
                strSQL = "where (t_23 = 1 or t_23_half = 1)"
            ElseIf t_hour = 23.5 Then
                strSQL = "where (t_23_half = 1)"

            End If
        End If

        ' Only a clause built above gets the leading space, so it can follow preceding SQL text
        ' directly. The fallback string below has no leading space.
        If strSQL <> "" Then
            ' For a 1 Hour request at 7 the result is " where (t_7 = 1 or t_7_half = 1)".
            ' t_duration.Text and t_hour are read afresh on every call, so the several calls in
            ' btnSave_Click return the same text only while those two values stay unchanged.
            strSQL = " " & strSQL
        Else
            ' Every empty result becomes this clause, which is meant to select no booking. The
            ' caller therefore always receives a WHERE clause, whether or not any slot applies.
            strSQL = "where (t_23_half = 123)"
        End If


        ' The returned text is made only from the fixed strings above, and for 30 minutes from
        ' the column name built from t_hour. t_duration.Text selects a branch but is never copied
        ' into it.
        Return strSQL
    End Function


End Class
