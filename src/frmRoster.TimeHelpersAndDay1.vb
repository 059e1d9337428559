' Part of the roster form. It turns times stored as hours times 100 plus minutes into display
' text, and it handles clicks on grid cells for the first day's ten rows and the first row of the
' second day. A cell click with empty text opens frmAddRoster, filled in from that row's
' btnTable_n button and the cell's date. A cell that already shows text asks for confirmation
' through frmError and then deletes the roster for that row and date through staffDAO. Each cell's
' date is monday shifted by startDate days, plus one more day for second-day cells, and doMain
' redraws the grid after a change.
Imports JALRATIX.DAO.Staff

Partial Public Class frmRoster
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps a quarter-hour time in hours*100+minutes form to zero-padded "HH:MM" text, e.g. 1345
    ''' gives "13:45" and 0 gives "00:00". Only the 96 values from 0 to 2345 whose last two digits
    ''' are 00, 15, 30 or 45 have a case. Any other value, such as 1350 or 2400, matches nothing and
    ''' returns the empty string.
    ''' </summary>
    Public Function returnFormattedTime(ByVal theTime As Integer) As String

        ' Stays the return value when no case below matches, so callers get "" for unmatched input
        ' rather than an exception.
        Dim formattedTime As String = ""

        Select Case theTime
            Case 0
                formattedTime = "00:00"
            Case 15
                formattedTime = "00:15"
            Case 30
                formattedTime = "00:30"
            Case 45
                formattedTime = "00:45"
            Case 100
                formattedTime = "01:00"
            Case 115
                formattedTime = "01:15"
            Case 130
                formattedTime = "01:30"
            Case 145
                formattedTime = "01:45"
            Case 200
                formattedTime = "02:00"
            Case 215
                formattedTime = "02:15"
            Case 230
                formattedTime = "02:30"
            Case 245
                formattedTime = "02:45"
            Case 300
                formattedTime = "03:00"
            Case 315
                formattedTime = "03:15"
            Case 330
                formattedTime = "03:30"
            Case 345
                formattedTime = "03:45"
            Case 400
                formattedTime = "04:00"
            Case 415
                formattedTime = "04:15"
            Case 430
                formattedTime = "04:30"
            Case 445
                formattedTime = "04:45"
            Case 500
                formattedTime = "05:00"
            Case 515
                formattedTime = "05:15"
            Case 530
                formattedTime = "05:30"
            Case 545
                formattedTime = "05:45"
            Case 600
                formattedTime = "06:00"
            Case 615
                formattedTime = "06:15"
            Case 630
                formattedTime = "06:30"
            Case 645
                formattedTime = "06:45"
            Case 700
                formattedTime = "07:00"
            Case 715
                formattedTime = "07:15"
            Case 730
                formattedTime = "07:30"
            Case 745
                formattedTime = "07:45"
            Case 800
                formattedTime = "08:00"
            Case 815
                formattedTime = "08:15"
            Case 830
                formattedTime = "08:30"
            Case 845
                formattedTime = "08:45"
            Case 900
                formattedTime = "09:00"
            Case 915
                formattedTime = "09:15"
            Case 930
                formattedTime = "09:30"
            Case 945
                formattedTime = "09:45"
            Case 1000
                formattedTime = "10:00"
            Case 1015
                formattedTime = "10:15"
            Case 1030
                formattedTime = "10:30"
            Case 1045
                formattedTime = "10:45"
            Case 1100
                formattedTime = "11:00"
            Case 1115
                formattedTime = "11:15"
            Case 1130
                formattedTime = "11:30"
            Case 1145
                formattedTime = "11:45"
            Case 1200
                formattedTime = "12:00"
            Case 1215
                formattedTime = "12:15"
            Case 1230
                formattedTime = "12:30"
            Case 1245
                formattedTime = "12:45"
            Case 1300
                formattedTime = "13:00"
            Case 1315
                formattedTime = "13:15"
            Case 1330
                formattedTime = "13:30"
            Case 1345
                formattedTime = "13:45"
            Case 1400
                formattedTime = "14:00"
            Case 1415
                formattedTime = "14:15"
            Case 1430
                formattedTime = "14:30"
            Case 1445
                formattedTime = "14:45"
            Case 1500
                formattedTime = "15:00"
            Case 1515
                formattedTime = "15:15"
            Case 1530
                formattedTime = "15:30"
            Case 1545
                formattedTime = "15:45"
            Case 1600
                formattedTime = "16:00"
            Case 1615
                formattedTime = "16:15"
            Case 1630
                formattedTime = "16:30"
            Case 1645
                formattedTime = "16:45"
            Case 1700
                formattedTime = "17:00"
            Case 1715
                formattedTime = "17:15"
            Case 1730
                formattedTime = "17:30"
            Case 1745
                formattedTime = "17:45"
            Case 1800
                formattedTime = "18:00"
            Case 1815
                formattedTime = "18:15"
            Case 1830
                formattedTime = "18:30"
            Case 1845
                formattedTime = "18:45"
            Case 1900
                formattedTime = "19:00"
            Case 1915
                formattedTime = "19:15"
            Case 1930
                formattedTime = "19:30"
            Case 1945
                formattedTime = "19:45"
            Case 2000
                formattedTime = "20:00"
            Case 2015
                formattedTime = "20:15"
            Case 2030
                formattedTime = "20:30"
            Case 2045
                formattedTime = "20:45"
            Case 2100
                formattedTime = "21:00"
            Case 2115
                formattedTime = "21:15"
            Case 2130
                formattedTime = "21:30"
            Case 2145
                formattedTime = "21:45"
            Case 2200
                formattedTime = "22:00"
            Case 2215
                formattedTime = "22:15"
            Case 2230
                formattedTime = "22:30"
            Case 2245
                formattedTime = "22:45"
            Case 2300
                formattedTime = "23:00"
            Case 2315
                formattedTime = "23:15"
            Case 2330
                formattedTime = "23:30"
            Case 2345
                formattedTime = "23:45"
        End Select

        Return formattedTime

    End Function

    ''' <summary>
    ''' Turns a duration in the same hours*100+minutes form into decimal hours text, e.g. 830 gives
    ''' "8.50 Hours" and 145 gives "1.75 Hours". Quarter-hour minutes map to .25, .50 or .75. Any
    ''' other minute value rounds up to the next whole hour: 820 goes to the else branch and gives
    ''' "9 Hours".
    ''' </summary>
    Public Function returnTimeDifference(ByVal theDifference As Integer) As String

        ' The \ operator divides as integers and drops the remainder, so this is the whole-hour
        ' part: 830 gives 8.
        Dim hours As Integer = theDifference \ 100
        ' Mod 100 keeps the last two digits as the minutes part, so 830 gives 30 and 1200 gives 0.
        Dim minutes As Integer = theDifference Mod 100

        Select Case minutes
            Case 0
                ' Whole hours get no decimal part, e.g. 1200 gives "12 Hours".
                Return hours & " Hours"
            Case 15
                Return hours & ".25 Hours"
            Case 30
                Return hours & ".50 Hours"
            Case 45
                Return hours & ".75 Hours"
            Case Else
                ' + binds tighter than &, so hours + 1 is added before the text is joined: hours 8
                ' with minutes 20 gives "9 Hours".
                Return hours + 1 & " Hours"
        End Select

    End Function

    ''' <summary>
    ''' Handles the cell in row 1 of the first day. Empty cell text leads to the add dialog for
    ''' btnTable_1 on monday.AddDays(startDate). Non-empty text leads to a confirmed delete for the
    ''' same row and date.
    ''' </summary>
    Private Sub btn_day_1_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_1_1.Click

        If btn_day_1_1.Text = "" Then
            ' The row button's Name is the identifier handed to frmAddRoster and to deleteRoster,
            ' so each btnTable_n Name must hold the key the DAO expects.
            frmAddRoster.t_staffID = Me.btnTable_1.Name
            ' The row button's Text is passed on as the display label for the dialog.
            frmAddRoster.t_staff = Me.btnTable_1.Text
            ' Display date such as "5 Mar": the day number without padding, then the abbreviated
            ' month name from the current culture.
            frmAddRoster.t_date = monday.AddDays(startDate).Day & " " & monday.AddDays(startDate).ToString("MMM")
            ' theDate carries the full DateTime, used alongside the display string t_date.
            frmAddRoster.theDate = monday.AddDays(startDate)
            ' ShowDialog blocks until the add form closes, so the doMain call after it sees
            ' whatever the dialog saved.
            frmAddRoster.ShowDialog()

            'Refresh new roster.
            Call doMain()
        Else
            ' The prompt names the row using the row button's Text. frmError's label is set before
            ' the form is shown so the user reads it in the dialog.
            frmError.lblError.Text = "You are about to delete Roster for: " + Me.btnTable_1.Text + "." + vbNewLine + "Are you sure?"
            frmError.ShowDialog()

            ' A returnClick of 2 leaves before the delete and before the final doMain, so nothing
            ' changes and the grid is not redrawn. Any other value goes ahead with the delete.
            If frmError.returnClick = 2 Then Exit Sub

            ' Deletes by row identifier and cell date. The date here must match the one used in
            ' the add branch so the same cell is targeted.
            staffDAO.deleteRoster(Me.btnTable_1.Name, monday.AddDays(startDate))

        End If

        ' Runs on both paths, so the add path calls doMain twice (once inside the If and once
        ' here) and the delete path once.
        Call doMain()

    End Sub

    ''' <summary>
    ''' Same add-or-delete flow as btn_day_1_1_Click, for row 2 (btnTable_2) on the first day's
    ''' date.
    ''' </summary>
    Private Sub btn_day_1_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_1_2.Click

        If btn_day_1_2.Text = "" Then
            frmAddRoster.t_staffID = Me.btnTable_2.Name
            frmAddRoster.t_staff = Me.btnTable_2.Text
            frmAddRoster.t_date = monday.AddDays(startDate).Day & " " & monday.AddDays(startDate).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate)
            frmAddRoster.ShowDialog()

            'Refresh new roster.
            Call doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " + Me.btnTable_2.Text + "." + vbNewLine + "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub

            ' The row 2 key and the first day's date select the roster to remove.
            staffDAO.deleteRoster(Me.btnTable_2.Name, monday.AddDays(startDate))

        End If

        Call doMain()

    End Sub

    ''' <summary>
    ''' Same add-or-delete flow for row 3, using btnTable_3's Name as the key and its Text for the
    ''' labels.
    ''' </summary>
    Private Sub btn_day_1_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_1_3.Click

        If btn_day_1_3.Text = "" Then
            frmAddRoster.t_staffID = Me.btnTable_3.Name
            frmAddRoster.t_staff = Me.btnTable_3.Text
            frmAddRoster.t_date = monday.AddDays(startDate).Day & " " & monday.AddDays(startDate).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate)
            frmAddRoster.ShowDialog()

            'Refresh new roster.
            Call doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " + Me.btnTable_3.Text + "." + vbNewLine + "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub

            staffDAO.deleteRoster(Me.btnTable_3.Name, monday.AddDays(startDate))

        End If

        Call doMain()

    End Sub

    ''' <summary>
    ''' Same add-or-delete flow for row 4 (btnTable_4) on monday.AddDays(startDate).
    ''' </summary>
    Private Sub btn_day_1_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_1_4.Click

        If btn_day_1_4.Text = "" Then
            frmAddRoster.t_staffID = Me.btnTable_4.Name
            frmAddRoster.t_staff = Me.btnTable_4.Text
            frmAddRoster.t_date = monday.AddDays(startDate).Day & " " & monday.AddDays(startDate).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate)
            frmAddRoster.ShowDialog()

            'Refresh new roster.
            Call doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " + Me.btnTable_4.Text + "." + vbNewLine + "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub

            staffDAO.deleteRoster(Me.btnTable_4.Name, monday.AddDays(startDate))

        End If

        Call doMain()

    End Sub

    ''' <summary>
    ''' Same add-or-delete flow for row 5 (btnTable_5) on the first day's date.
    ''' </summary>
    Private Sub btn_day_1_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_1_5.Click

        If btn_day_1_5.Text = "" Then
            frmAddRoster.t_staffID = Me.btnTable_5.Name
            frmAddRoster.t_staff = Me.btnTable_5.Text
            frmAddRoster.t_date = monday.AddDays(startDate).Day & " " & monday.AddDays(startDate).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate)
            frmAddRoster.ShowDialog()

            'Refresh new roster.
            Call doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " + Me.btnTable_5.Text + "." + vbNewLine + "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub

            staffDAO.deleteRoster(Me.btnTable_5.Name, monday.AddDays(startDate))

        End If

        Call doMain()

    End Sub

    ''' <summary>
    ''' Same add-or-delete flow for row 6 (btnTable_6) on the first day's date.
    ''' </summary>
    Private Sub btn_day_1_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_1_6.Click

        If btn_day_1_6.Text = "" Then
            frmAddRoster.t_staffID = Me.btnTable_6.Name
            frmAddRoster.t_staff = Me.btnTable_6.Text
            frmAddRoster.t_date = monday.AddDays(startDate).Day & " " & monday.AddDays(startDate).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate)
            frmAddRoster.ShowDialog()

            'Refresh new roster.
            Call doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " + Me.btnTable_6.Text + "." + vbNewLine + "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub

            staffDAO.deleteRoster(Me.btnTable_6.Name, monday.AddDays(startDate))

        End If

        Call doMain()

    End Sub

    ''' <summary>
    ''' Same add-or-delete flow for row 7 (btnTable_7) on the first day's date.
    ''' </summary>
    Private Sub btn_day_1_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_1_7.Click

        If btn_day_1_7.Text = "" Then
            frmAddRoster.t_staffID = Me.btnTable_7.Name
            frmAddRoster.t_staff = Me.btnTable_7.Text
            frmAddRoster.t_date = monday.AddDays(startDate).Day & " " & monday.AddDays(startDate).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate)
            frmAddRoster.ShowDialog()

            'Refresh new roster.
            Call doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " + Me.btnTable_7.Text + "." + vbNewLine + "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub

            staffDAO.deleteRoster(Me.btnTable_7.Name, monday.AddDays(startDate))

        End If

        Call doMain()

    End Sub

    ''' <summary>
    ''' Same add-or-delete flow for row 8 (btnTable_8) on the first day's date.
    ''' </summary>
    Private Sub btn_day_1_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_1_8.Click

        If btn_day_1_8.Text = "" Then
            frmAddRoster.t_staffID = Me.btnTable_8.Name
            frmAddRoster.t_staff = Me.btnTable_8.Text
            frmAddRoster.t_date = monday.AddDays(startDate).Day & " " & monday.AddDays(startDate).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate)
            frmAddRoster.ShowDialog()

            'Refresh new roster.
            Call doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " + Me.btnTable_8.Text + "." + vbNewLine + "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub

            staffDAO.deleteRoster(Me.btnTable_8.Name, monday.AddDays(startDate))

        End If

        Call doMain()

    End Sub

    ''' <summary>
    ''' Same add-or-delete flow for row 9 (btnTable_9) on the first day's date.
    ''' </summary>
    Private Sub btn_day_1_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_1_9.Click

        If btn_day_1_9.Text = "" Then
            frmAddRoster.t_staffID = Me.btnTable_9.Name
            frmAddRoster.t_staff = Me.btnTable_9.Text
            frmAddRoster.t_date = monday.AddDays(startDate).Day & " " & monday.AddDays(startDate).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate)
            frmAddRoster.ShowDialog()

            'Refresh new roster.
            Call doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " + Me.btnTable_9.Text + "." + vbNewLine + "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub

            staffDAO.deleteRoster(Me.btnTable_9.Name, monday.AddDays(startDate))

        End If

        Call doMain()

    End Sub

    ''' <summary>
    ''' Same add-or-delete flow for row 10 (btnTable_10), the last first-day row handled here.
    ''' </summary>
    Private Sub btn_day_1_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_1_10.Click

        If btn_day_1_10.Text = "" Then
            frmAddRoster.t_staffID = Me.btnTable_10.Name
            frmAddRoster.t_staff = Me.btnTable_10.Text
            frmAddRoster.t_date = monday.AddDays(startDate).Day & " " & monday.AddDays(startDate).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate)
            frmAddRoster.ShowDialog()

            'Refresh new roster.
            Call doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " + Me.btnTable_10.Text + "." + vbNewLine + "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub

            staffDAO.deleteRoster(Me.btnTable_10.Name, monday.AddDays(startDate))

        End If

        Call doMain()

    End Sub

    ''' <summary>
    ''' Handles row 1 of the second day. The flow matches btn_day_1_1_Click, but every date is one
    ''' day later, monday.AddDays(startDate).AddDays(1). With startDate 0, for example, the date is
    ''' monday plus one day.
    ''' </summary>
    Private Sub btn_day_2_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_2_1.Click

        If btn_day_2_1.Text = "" Then
            frmAddRoster.t_staffID = Me.btnTable_1.Name
            frmAddRoster.t_staff = Me.btnTable_1.Text
            ' The extra AddDays(1) is repeated in the display string, theDate and the delete call,
            ' so all three must change together to keep this cell on one date.
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(1).Day & " " & monday.AddDays(startDate).AddDays(1).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(1)
            frmAddRoster.ShowDialog()

            'Refresh new roster.
            Call doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " + Me.btnTable_1.Text + "." + vbNewLine + "Are you sure?"
            frmError.ShowDialog()

            ' Cancelling here also skips the refresh, as in the first-day handlers.
            If frmError.returnClick = 2 Then Exit Sub

            ' Uses the same shifted date as the add branch so the delete hits this second-day cell
            ' and not the first-day cell of the same row.
            staffDAO.deleteRoster(Me.btnTable_1.Name, monday.AddDays(startDate).AddDays(1))

        End If

        ' Redraws the grid after an add or a confirmed delete. The add path has already called
        ' doMain once inside the If.
        Call doMain()

    End Sub

End Class
