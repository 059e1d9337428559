' Handles clicks on the grid cells of the second and third day columns, where each cell button is
' paired with the staff row button btnTable_N of the same row number. A click on an empty cell
' loads that row's Name and Text and the cell's date into frmAddRoster and shows it modally. A
' click on a filled cell shows a confirmation on frmError, then calls staffDAO.deleteRoster with
' the same Name and date. Each date is computed at click time as monday.AddDays(startDate) plus 1
' for column 2 or plus 2 for column 3, so the current values of monday and startDate decide the
' day a cell stands for. doMain runs once the dialog closes or the delete finishes.
Partial Public Class frmRoster
    Inherits Form

    ''' <summary>
    ''' Column 2, row 2. An empty button Text is the only test that picks add over delete. Any text
    ''' on the cell, even a single space, sends the click to the delete branch; VB's = treats
    ''' Nothing and "" alike.
    ''' </summary>
    Private Sub btn_day_2_2_Click(sender As Object, e As EventArgs) Handles btn_day_2_2.Click
        If btn_day_2_2.Text = "" Then
            ' The row button's Name is the identifier passed on, and deleteRoster receives the
            ' same Name, so adding and deleting both key on it while Text is only the shown name.
            frmAddRoster.t_staffID = btnTable_2.Name
            frmAddRoster.t_staff = btnTable_2.Text
            ' The label is the day number, converted to text by &, then a space and the
            ' abbreviated month. For example, if monday.AddDays(startDate) falls on day 14, the
            ' label is "15 " followed by that month's abbreviation.
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(1).Day & " " & monday.AddDays(startDate).AddDays(1).ToString("MMM")
            ' AddDays keeps the time of day, so theDate carries whatever time part monday holds,
            ' unlike the day-and-month label above.
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(1)
            ' ShowDialog blocks until the add form closes, so the doMain below runs only after the
            ' user is done with it.
            frmAddRoster.ShowDialog()
            ' On this path doMain runs twice: here, and again after the End If.
            doMain()
        Else
            ' The prompt is set on frmError's label before the form is shown, and vbCrLf puts the
            ' question on its own line. An empty row Text yields "for: .".
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_2.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            ' A returnClick of 2 leaves at once, skipping both the delete and the final doMain;
            ' any other value lets the delete go ahead.
            If frmError.returnClick = 2 Then
                Exit Sub
            End If
            ' The date is built exactly as theDate is on the add path, so the delete targets the
            ' same day the empty cell would have added.
            staffDAO.deleteRoster(btnTable_2.Name, monday.AddDays(startDate).AddDays(1))
        End If
        ' Reached after an add or a confirmed delete, never after a cancelled confirmation.
        doMain()
    End Sub

    ''' <summary>
    ''' Column 2, row 3, using btnTable_3. The steps match every other handler in this file, so a
    ''' change to one has to be repeated in all of them.
    ''' </summary>
    Private Sub btn_day_2_3_Click(sender As Object, e As EventArgs) Handles btn_day_2_3.Click
        If btn_day_2_3.Text = "" Then
            ' All four frmAddRoster values are overwritten on each add click, so nothing from a
            ' previously clicked cell carries into them.
            frmAddRoster.t_staffID = btnTable_3.Name
            frmAddRoster.t_staff = btnTable_3.Text
            ' AddDays crosses month ends. If monday.AddDays(startDate) is day 31, AddDays(1) gives
            ' day 1 of the next month, and both the number and the MMM text change.
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(1).Day & " " & monday.AddDays(startDate).AddDays(1).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(1)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_3.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = 2 Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_3.Name, monday.AddDays(startDate).AddDays(1))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Column 2, row 4, paired with btnTable_4.
    ''' </summary>
    Private Sub btn_day_2_4_Click(sender As Object, e As EventArgs) Handles btn_day_2_4.Click
        If btn_day_2_4.Text = "" Then
            frmAddRoster.t_staffID = btnTable_4.Name
            frmAddRoster.t_staff = btnTable_4.Text
            ' The MMM format uses the current culture, so the month text follows the machine's
            ' regional settings.
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(1).Day & " " & monday.AddDays(startDate).AddDays(1).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(1)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_4.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = 2 Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_4.Name, monday.AddDays(startDate).AddDays(1))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Column 2, row 5, paired with btnTable_5.
    ''' </summary>
    Private Sub btn_day_2_5_Click(sender As Object, e As EventArgs) Handles btn_day_2_5.Click
        If btn_day_2_5.Text = "" Then
            frmAddRoster.t_staffID = btnTable_5.Name
            frmAddRoster.t_staff = btnTable_5.Text
            ' startDate is added before the column offset. A startDate of 7 moves every date in
            ' this column one week later than a startDate of 0.
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(1).Day & " " & monday.AddDays(startDate).AddDays(1).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(1)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_5.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = 2 Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_5.Name, monday.AddDays(startDate).AddDays(1))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Column 2, row 6, paired with btnTable_6.
    ''' </summary>
    Private Sub btn_day_2_6_Click(sender As Object, e As EventArgs) Handles btn_day_2_6.Click
        If btn_day_2_6.Text = "" Then
            frmAddRoster.t_staffID = btnTable_6.Name
            frmAddRoster.t_staff = btnTable_6.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(1).Day & " " & monday.AddDays(startDate).AddDays(1).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(1)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            ' The name in the prompt comes from btnTable_6.Text, while the delete below uses
            ' btnTable_6.Name.
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_6.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = 2 Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_6.Name, monday.AddDays(startDate).AddDays(1))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Column 2, row 7, paired with btnTable_7.
    ''' </summary>
    Private Sub btn_day_2_7_Click(sender As Object, e As EventArgs) Handles btn_day_2_7.Click
        If btn_day_2_7.Text = "" Then
            frmAddRoster.t_staffID = btnTable_7.Name
            frmAddRoster.t_staff = btnTable_7.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(1).Day & " " & monday.AddDays(startDate).AddDays(1).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(1)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_7.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = 2 Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_7.Name, monday.AddDays(startDate).AddDays(1))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Column 2, row 8, paired with btnTable_8.
    ''' </summary>
    Private Sub btn_day_2_8_Click(sender As Object, e As EventArgs) Handles btn_day_2_8.Click
        If btn_day_2_8.Text = "" Then
            frmAddRoster.t_staffID = btnTable_8.Name
            frmAddRoster.t_staff = btnTable_8.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(1).Day & " " & monday.AddDays(startDate).AddDays(1).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(1)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_8.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = 2 Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_8.Name, monday.AddDays(startDate).AddDays(1))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Column 2, row 9, paired with btnTable_9.
    ''' </summary>
    Private Sub btn_day_2_9_Click(sender As Object, e As EventArgs) Handles btn_day_2_9.Click
        If btn_day_2_9.Text = "" Then
            frmAddRoster.t_staffID = btnTable_9.Name
            frmAddRoster.t_staff = btnTable_9.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(1).Day & " " & monday.AddDays(startDate).AddDays(1).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(1)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_9.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = 2 Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_9.Name, monday.AddDays(startDate).AddDays(1))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Column 2, row 10, the last row handled for this column here, paired with btnTable_10.
    ''' </summary>
    Private Sub btn_day_2_10_Click(sender As Object, e As EventArgs) Handles btn_day_2_10.Click
        If btn_day_2_10.Text = "" Then
            frmAddRoster.t_staffID = btnTable_10.Name
            frmAddRoster.t_staff = btnTable_10.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(1).Day & " " & monday.AddDays(startDate).AddDays(1).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(1)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_10.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = 2 Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_10.Name, monday.AddDays(startDate).AddDays(1))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Column 3 begins here. The cell logic is the same, but the day offset is 2 instead of 1,
    ''' starting at row 1 with btnTable_1.
    ''' </summary>
    Private Sub btn_day_3_1_Click(sender As Object, e As EventArgs) Handles btn_day_3_1.Click
        If btn_day_3_1.Text = "" Then
            frmAddRoster.t_staffID = btnTable_1.Name
            frmAddRoster.t_staff = btnTable_1.Text
            ' If monday.AddDays(startDate) is day 30 of a 30-day month, AddDays(2) lands on day 2
            ' of the next month, and the label reads "2 " plus that month's abbreviation.
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(2).Day & " " & monday.AddDays(startDate).AddDays(2).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(2)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_1.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = 2 Then
                Exit Sub
            End If
            ' The offset of 2 here has to match the one used for theDate in this handler;
            ' otherwise a delete would hit a different day than the cell shows.
            staffDAO.deleteRoster(btnTable_1.Name, monday.AddDays(startDate).AddDays(2))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Column 3, row 2, paired with btnTable_2.
    ''' </summary>
    Private Sub btn_day_3_2_Click(sender As Object, e As EventArgs) Handles btn_day_3_2.Click
        If btn_day_3_2.Text = "" Then
            frmAddRoster.t_staffID = btnTable_2.Name
            frmAddRoster.t_staff = btnTable_2.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(2).Day & " " & monday.AddDays(startDate).AddDays(2).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(2)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_2.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = 2 Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_2.Name, monday.AddDays(startDate).AddDays(2))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Column 3, row 3, paired with btnTable_3.
    ''' </summary>
    Private Sub btn_day_3_3_Click(sender As Object, e As EventArgs) Handles btn_day_3_3.Click
        If btn_day_3_3.Text = "" Then
            frmAddRoster.t_staffID = btnTable_3.Name
            frmAddRoster.t_staff = btnTable_3.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(2).Day & " " & monday.AddDays(startDate).AddDays(2).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(2)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_3.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = 2 Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_3.Name, monday.AddDays(startDate).AddDays(2))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Column 3, row 4, paired with btnTable_4.
    ''' </summary>
    Private Sub btn_day_3_4_Click(sender As Object, e As EventArgs) Handles btn_day_3_4.Click
        If btn_day_3_4.Text = "" Then
            frmAddRoster.t_staffID = btnTable_4.Name
            frmAddRoster.t_staff = btnTable_4.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(2).Day & " " & monday.AddDays(startDate).AddDays(2).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(2)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_4.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = 2 Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_4.Name, monday.AddDays(startDate).AddDays(2))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Column 3, row 5, paired with btnTable_5.
    ''' </summary>
    Private Sub btn_day_3_5_Click(sender As Object, e As EventArgs) Handles btn_day_3_5.Click
        If btn_day_3_5.Text = "" Then
            frmAddRoster.t_staffID = btnTable_5.Name
            frmAddRoster.t_staff = btnTable_5.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(2).Day & " " & monday.AddDays(startDate).AddDays(2).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(2)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_5.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = 2 Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_5.Name, monday.AddDays(startDate).AddDays(2))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Column 3, row 6, paired with btnTable_6.
    ''' </summary>
    Private Sub btn_day_3_6_Click(sender As Object, e As EventArgs) Handles btn_day_3_6.Click
        If btn_day_3_6.Text = "" Then
            frmAddRoster.t_staffID = btnTable_6.Name
            frmAddRoster.t_staff = btnTable_6.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(2).Day & " " & monday.AddDays(startDate).AddDays(2).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(2)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_6.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = 2 Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_6.Name, monday.AddDays(startDate).AddDays(2))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Column 3, row 7, paired with btnTable_7.
    ''' </summary>
    Private Sub btn_day_3_7_Click(sender As Object, e As EventArgs) Handles btn_day_3_7.Click
        If btn_day_3_7.Text = "" Then
            frmAddRoster.t_staffID = btnTable_7.Name
            frmAddRoster.t_staff = btnTable_7.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(2).Day & " " & monday.AddDays(startDate).AddDays(2).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(2)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_7.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = 2 Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_7.Name, monday.AddDays(startDate).AddDays(2))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Column 3, row 8, paired with btnTable_8.
    ''' </summary>
    Private Sub btn_day_3_8_Click(sender As Object, e As EventArgs) Handles btn_day_3_8.Click
        If btn_day_3_8.Text = "" Then
            frmAddRoster.t_staffID = btnTable_8.Name
            frmAddRoster.t_staff = btnTable_8.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(2).Day & " " & monday.AddDays(startDate).AddDays(2).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(2)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_8.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = 2 Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_8.Name, monday.AddDays(startDate).AddDays(2))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Column 3, row 9, paired with btnTable_9.
    ''' </summary>
    Private Sub btn_day_3_9_Click(sender As Object, e As EventArgs) Handles btn_day_3_9.Click
        If btn_day_3_9.Text = "" Then
            frmAddRoster.t_staffID = btnTable_9.Name
            frmAddRoster.t_staff = btnTable_9.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(2).Day & " " & monday.AddDays(startDate).AddDays(2).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(2)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_9.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = 2 Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_9.Name, monday.AddDays(startDate).AddDays(2))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Column 3, row 10, the last cell handled in this file, paired with btnTable_10 and using the
    ''' same offset of 2.
    ''' </summary>
    Private Sub btn_day_3_10_Click(sender As Object, e As EventArgs) Handles btn_day_3_10.Click
        If btn_day_3_10.Text = "" Then
            frmAddRoster.t_staffID = btnTable_10.Name
            frmAddRoster.t_staff = btnTable_10.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(2).Day & " " & monday.AddDays(startDate).AddDays(2).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(2)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_10.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            ' As in every handler here, cancelling leaves the cell unchanged and does not call
            ' doMain.
            If frmError.returnClick = 2 Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_10.Name, monday.AddDays(startDate).AddDays(2))
        End If
        doMain()
    End Sub
End Class
