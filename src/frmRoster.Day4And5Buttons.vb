' Handles clicks on the roster grid cells for two day columns: ten staff rows on the day three
' days after the week's start and nine rows on the day four days after it. A cell's Text decides
' the action. An empty cell passes the row's staff ID, staff name and date to frmAddRoster and
' opens it modally. A filled cell asks for confirmation through frmError and then calls
' staffDAO.deleteRoster. Each date is monday shifted by startDate plus a fixed column offset, and
' each handler ends with doMain unless the delete was cancelled.
Partial Public Class frmRoster
    Inherits System.Windows.Forms.Form

#Region "Staff/ timetable1"

    ''' <summary>
    ''' Row 1 of the day-4 column. The cell button only signals whether a roster exists, through its
    ''' Text. The staff member comes from the row header btnTable_1, whose Name is passed on as the
    ''' staff ID and whose Text is the display name.
    ''' </summary>
    Private Sub btn_day_4_1_Click(sender As System.Object, e As System.EventArgs) Handles btn_day_4_1.Click
        ' Only an exactly empty caption takes the add path. Any other caption, even a single
        ' space, leads to the delete confirmation.
        If btn_day_4_1.Text = "" Then
            ' These fields keep their values on frmAddRoster between clicks, so all four are
            ' overwritten here before the dialog opens; leaving one out would carry over another
            ' cell's staff or date.
            frmAddRoster.t_staffID = btnTable_1.Name
            frmAddRoster.t_staff = btnTable_1.Text
            ' Builds the label as day number, a space, then the abbreviated month. For example,
            ' with monday on 6 Mar and startDate 7, 6 Mar + 7 + 3 days is 16 Mar, giving "16 Mar".
            ' The month text follows the current culture.
            frmAddRoster.t_date = (monday.AddDays(startDate).AddDays(3).Day & " " & monday.AddDays(startDate).AddDays(3).ToString("MMM"))
            ' Same date as a DateTime value. AddDays keeps monday's time of day, so any time part
            ' on monday is carried into theDate as well.
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(3)
            ' ShowDialog blocks until the dialog closes, so the doMain call that follows runs only
            ' after whatever the dialog did is finished.
            frmAddRoster.ShowDialog()
            doMain()
        Else
            ' The prompt names the staff member but not the day, so both day columns show the same
            ' wording for the same row.
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_1.Text & "." & vbNewLine & "Are you sure?"
            frmError.ShowDialog()

            ' A returnClick of 2 leaves the handler at once, skipping both the delete and the
            ' doMain call at the end. Any other value goes on to delete.
            If frmError.returnClick = 2 Then Exit Sub
            ' The row is identified by the header's Name (staff ID) plus the cell's date,
            ' recomputed here the same way as on the add path rather than read from the caption.
            staffDAO.deleteRoster(btnTable_1.Name, monday.AddDays(startDate).AddDays(3))
        End If
        ' Reached after an add or after a confirmed delete, never after a cancelled one.
        doMain()
    End Sub

    ''' <summary>
    ''' Row 2 of the day-4 column, with btnTable_2 supplying the staff ID and name.
    ''' </summary>
    Private Sub btn_day_4_2_Click(sender As System.Object, e As System.EventArgs) Handles btn_day_4_2.Click
        If btn_day_4_2.Text = "" Then
            frmAddRoster.t_staffID = btnTable_2.Name
            frmAddRoster.t_staff = btnTable_2.Text
            ' AddDays rolls across month ends. With monday on 27 Feb in a non-leap year and
            ' startDate 0, 27 Feb + 3 days is 2 Mar, so the label reads "2 Mar".
            frmAddRoster.t_date = (monday.AddDays(startDate).AddDays(3).Day & " " & monday.AddDays(startDate).AddDays(3).ToString("MMM"))
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(3)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_2.Text & "." & vbNewLine & "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub
            staffDAO.deleteRoster(btnTable_2.Name, monday.AddDays(startDate).AddDays(3))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Row 3 of the day-4 column, bound to btnTable_3.
    ''' </summary>
    Private Sub btn_day_4_3_Click(sender As System.Object, e As System.EventArgs) Handles btn_day_4_3.Click
        If btn_day_4_3.Text = "" Then
            frmAddRoster.t_staffID = btnTable_3.Name
            frmAddRoster.t_staff = btnTable_3.Text
            frmAddRoster.t_date = (monday.AddDays(startDate).AddDays(3).Day & " " & monday.AddDays(startDate).AddDays(3).ToString("MMM"))
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(3)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_3.Text & "." & vbNewLine & "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub
            staffDAO.deleteRoster(btnTable_3.Name, monday.AddDays(startDate).AddDays(3))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Row 4 of the day-4 column, bound to btnTable_4.
    ''' </summary>
    Private Sub btn_day_4_4_Click(sender As System.Object, e As System.EventArgs) Handles btn_day_4_4.Click
        If btn_day_4_4.Text = "" Then
            frmAddRoster.t_staffID = btnTable_4.Name
            frmAddRoster.t_staff = btnTable_4.Text
            ' startDate may be negative, since AddDays accepts negative values. With monday on 13
            ' Mar and startDate -7, the cell date is 13 Mar - 7 + 3 = 9 Mar.
            frmAddRoster.t_date = (monday.AddDays(startDate).AddDays(3).Day & " " & monday.AddDays(startDate).AddDays(3).ToString("MMM"))
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(3)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_4.Text & "." & vbNewLine & "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub
            staffDAO.deleteRoster(btnTable_4.Name, monday.AddDays(startDate).AddDays(3))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Row 5 of the day-4 column, bound to btnTable_5.
    ''' </summary>
    Private Sub btn_day_4_5_Click(sender As System.Object, e As System.EventArgs) Handles btn_day_4_5.Click
        If btn_day_4_5.Text = "" Then
            frmAddRoster.t_staffID = btnTable_5.Name
            frmAddRoster.t_staff = btnTable_5.Text
            frmAddRoster.t_date = (monday.AddDays(startDate).AddDays(3).Day & " " & monday.AddDays(startDate).AddDays(3).ToString("MMM"))
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(3)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_5.Text & "." & vbNewLine & "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub
            staffDAO.deleteRoster(btnTable_5.Name, monday.AddDays(startDate).AddDays(3))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Row 6 of the day-4 column, bound to btnTable_6.
    ''' </summary>
    Private Sub btn_day_4_6_Click(sender As System.Object, e As System.EventArgs) Handles btn_day_4_6.Click
        If btn_day_4_6.Text = "" Then
            frmAddRoster.t_staffID = btnTable_6.Name
            frmAddRoster.t_staff = btnTable_6.Text
            frmAddRoster.t_date = (monday.AddDays(startDate).AddDays(3).Day & " " & monday.AddDays(startDate).AddDays(3).ToString("MMM"))
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(3)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            ' If the header button's Text is empty, the prompt still shows, reading "for: ." with
            ' no name.
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_6.Text & "." & vbNewLine & "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub
            staffDAO.deleteRoster(btnTable_6.Name, monday.AddDays(startDate).AddDays(3))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Row 7 of the day-4 column, bound to btnTable_7.
    ''' </summary>
    Private Sub btn_day_4_7_Click(sender As System.Object, e As System.EventArgs) Handles btn_day_4_7.Click
        If btn_day_4_7.Text = "" Then
            frmAddRoster.t_staffID = btnTable_7.Name
            frmAddRoster.t_staff = btnTable_7.Text
            frmAddRoster.t_date = (monday.AddDays(startDate).AddDays(3).Day & " " & monday.AddDays(startDate).AddDays(3).ToString("MMM"))
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(3)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_7.Text & "." & vbNewLine & "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub
            staffDAO.deleteRoster(btnTable_7.Name, monday.AddDays(startDate).AddDays(3))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Row 8 of the day-4 column, bound to btnTable_8.
    ''' </summary>
    Private Sub btn_day_4_8_Click(sender As System.Object, e As System.EventArgs) Handles btn_day_4_8.Click
        If btn_day_4_8.Text = "" Then
            frmAddRoster.t_staffID = btnTable_8.Name
            frmAddRoster.t_staff = btnTable_8.Text
            frmAddRoster.t_date = (monday.AddDays(startDate).AddDays(3).Day & " " & monday.AddDays(startDate).AddDays(3).ToString("MMM"))
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(3)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_8.Text & "." & vbNewLine & "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub
            ' The outcome of deleteRoster is not checked here. If it throws, the exception leaves
            ' this handler before doMain runs.
            staffDAO.deleteRoster(btnTable_8.Name, monday.AddDays(startDate).AddDays(3))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Row 9 of the day-4 column, bound to btnTable_9.
    ''' </summary>
    Private Sub btn_day_4_9_Click(sender As System.Object, e As System.EventArgs) Handles btn_day_4_9.Click
        If btn_day_4_9.Text = "" Then
            frmAddRoster.t_staffID = btnTable_9.Name
            frmAddRoster.t_staff = btnTable_9.Text
            frmAddRoster.t_date = (monday.AddDays(startDate).AddDays(3).Day & " " & monday.AddDays(startDate).AddDays(3).ToString("MMM"))
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(3)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_9.Text & "." & vbNewLine & "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub
            staffDAO.deleteRoster(btnTable_9.Name, monday.AddDays(startDate).AddDays(3))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Row 10, the last row of the day-4 column, bound to btnTable_10.
    ''' </summary>
    Private Sub btn_day_4_10_Click(sender As System.Object, e As System.EventArgs) Handles btn_day_4_10.Click
        If btn_day_4_10.Text = "" Then
            frmAddRoster.t_staffID = btnTable_10.Name
            frmAddRoster.t_staff = btnTable_10.Text
            frmAddRoster.t_date = (monday.AddDays(startDate).AddDays(3).Day & " " & monday.AddDays(startDate).AddDays(3).ToString("MMM"))
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(3)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_10.Text & "." & vbNewLine & "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub
            staffDAO.deleteRoster(btnTable_10.Name, monday.AddDays(startDate).AddDays(3))
        End If
        doMain()
    End Sub


    ''' <summary>
    ''' Row 1 of the day-5 column. Same flow as the day-4 handlers, with a column offset of 4 days
    ''' instead of 3, so monday on 6 Mar with startDate 7 gives 17 Mar.
    ''' </summary>
    Private Sub btn_day_5_1_Click(sender As System.Object, e As System.EventArgs) Handles btn_day_5_1.Click
        If btn_day_5_1.Text = "" Then
            frmAddRoster.t_staffID = btnTable_1.Name
            frmAddRoster.t_staff = btnTable_1.Text
            ' The label has no year. With monday on 28 Dec and startDate 0, 28 Dec + 4 days is 1
            ' Jan of the next year, shown only as "1 Jan".
            frmAddRoster.t_date = (monday.AddDays(startDate).AddDays(4).Day & " " & monday.AddDays(startDate).AddDays(4).ToString("MMM"))
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(4)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_1.Text & "." & vbNewLine & "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub
            ' The offset here must stay 4, matching the date given to the add dialog. Otherwise a
            ' delete would remove the roster for a different day than the cell shows.
            staffDAO.deleteRoster(btnTable_1.Name, monday.AddDays(startDate).AddDays(4))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Row 2 of the day-5 column, bound to btnTable_2.
    ''' </summary>
    Private Sub btn_day_5_2_Click(sender As System.Object, e As System.EventArgs) Handles btn_day_5_2.Click
        If btn_day_5_2.Text = "" Then
            frmAddRoster.t_staffID = btnTable_2.Name
            frmAddRoster.t_staff = btnTable_2.Text
            frmAddRoster.t_date = (monday.AddDays(startDate).AddDays(4).Day & " " & monday.AddDays(startDate).AddDays(4).ToString("MMM"))
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(4)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_2.Text & "." & vbNewLine & "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub
            staffDAO.deleteRoster(btnTable_2.Name, monday.AddDays(startDate).AddDays(4))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Row 3 of the day-5 column, bound to btnTable_3.
    ''' </summary>
    Private Sub btn_day_5_3_Click(sender As System.Object, e As System.EventArgs) Handles btn_day_5_3.Click
        If btn_day_5_3.Text = "" Then
            frmAddRoster.t_staffID = btnTable_3.Name
            frmAddRoster.t_staff = btnTable_3.Text
            frmAddRoster.t_date = (monday.AddDays(startDate).AddDays(4).Day & " " & monday.AddDays(startDate).AddDays(4).ToString("MMM"))
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(4)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_3.Text & "." & vbNewLine & "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub
            staffDAO.deleteRoster(btnTable_3.Name, monday.AddDays(startDate).AddDays(4))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Row 4 of the day-5 column, bound to btnTable_4.
    ''' </summary>
    Private Sub btn_day_5_4_Click(sender As System.Object, e As System.EventArgs) Handles btn_day_5_4.Click
        If btn_day_5_4.Text = "" Then
            frmAddRoster.t_staffID = btnTable_4.Name
            frmAddRoster.t_staff = btnTable_4.Text
            frmAddRoster.t_date = (monday.AddDays(startDate).AddDays(4).Day & " " & monday.AddDays(startDate).AddDays(4).ToString("MMM"))
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(4)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_4.Text & "." & vbNewLine & "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub
            staffDAO.deleteRoster(btnTable_4.Name, monday.AddDays(startDate).AddDays(4))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Row 5 of the day-5 column, bound to btnTable_5.
    ''' </summary>
    Private Sub btn_day_5_5_Click(sender As System.Object, e As System.EventArgs) Handles btn_day_5_5.Click
        If btn_day_5_5.Text = "" Then
            frmAddRoster.t_staffID = btnTable_5.Name
            frmAddRoster.t_staff = btnTable_5.Text
            frmAddRoster.t_date = (monday.AddDays(startDate).AddDays(4).Day & " " & monday.AddDays(startDate).AddDays(4).ToString("MMM"))
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(4)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_5.Text & "." & vbNewLine & "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub
            staffDAO.deleteRoster(btnTable_5.Name, monday.AddDays(startDate).AddDays(4))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Row 6 of the day-5 column, bound to btnTable_6.
    ''' </summary>
    Private Sub btn_day_5_6_Click(sender As System.Object, e As System.EventArgs) Handles btn_day_5_6.Click
        If btn_day_5_6.Text = "" Then
            frmAddRoster.t_staffID = btnTable_6.Name
            frmAddRoster.t_staff = btnTable_6.Text
            frmAddRoster.t_date = (monday.AddDays(startDate).AddDays(4).Day & " " & monday.AddDays(startDate).AddDays(4).ToString("MMM"))
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(4)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_6.Text & "." & vbNewLine & "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub
            staffDAO.deleteRoster(btnTable_6.Name, monday.AddDays(startDate).AddDays(4))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Row 7 of the day-5 column, bound to btnTable_7.
    ''' </summary>
    Private Sub btn_day_5_7_Click(sender As System.Object, e As System.EventArgs) Handles btn_day_5_7.Click
        If btn_day_5_7.Text = "" Then
            frmAddRoster.t_staffID = btnTable_7.Name
            frmAddRoster.t_staff = btnTable_7.Text
            frmAddRoster.t_date = (monday.AddDays(startDate).AddDays(4).Day & " " & monday.AddDays(startDate).AddDays(4).ToString("MMM"))
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(4)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_7.Text & "." & vbNewLine & "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub
            staffDAO.deleteRoster(btnTable_7.Name, monday.AddDays(startDate).AddDays(4))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Row 8 of the day-5 column, bound to btnTable_8.
    ''' </summary>
    Private Sub btn_day_5_8_Click(sender As System.Object, e As System.EventArgs) Handles btn_day_5_8.Click
        If btn_day_5_8.Text = "" Then
            frmAddRoster.t_staffID = btnTable_8.Name
            frmAddRoster.t_staff = btnTable_8.Text
            frmAddRoster.t_date = (monday.AddDays(startDate).AddDays(4).Day & " " & monday.AddDays(startDate).AddDays(4).ToString("MMM"))
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(4)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_8.Text & "." & vbNewLine & "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub
            staffDAO.deleteRoster(btnTable_8.Name, monday.AddDays(startDate).AddDays(4))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Row 9, the last handler of the day-5 column, bound to btnTable_9.
    ''' </summary>
    Private Sub btn_day_5_9_Click(sender As System.Object, e As System.EventArgs) Handles btn_day_5_9.Click
        If btn_day_5_9.Text = "" Then
            frmAddRoster.t_staffID = btnTable_9.Name
            frmAddRoster.t_staff = btnTable_9.Text
            frmAddRoster.t_date = (monday.AddDays(startDate).AddDays(4).Day & " " & monday.AddDays(startDate).AddDays(4).ToString("MMM"))
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(4)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_9.Text & "." & vbNewLine & "Are you sure?"
            frmError.ShowDialog()

            If frmError.returnClick = 2 Then Exit Sub
            staffDAO.deleteRoster(btnTable_9.Name, monday.AddDays(startDate).AddDays(4))
        End If
        doMain()
    End Sub

#End Region

End Class
