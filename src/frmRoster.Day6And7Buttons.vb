' Handles clicks on the roster grid cells in the fifth, sixth and seventh day columns, with one
' handler per staff row. In each row, the header button supplies the staff identifier through its
' Name and the display label through its Text. A blank cell passes that staff member and the day's
' date to the shared add-roster dialog and shows it modally. A cell with any text asks for
' confirmation through the shared error dialog and, unless Cancel comes back, deletes that staff
' member's roster for the day through staffDAO. Every path that is not cancelled ends by calling
' doMain to redraw the grid.
Imports JALRATIX.DAO.Staff
Imports JALRATIX.BO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports System.Data.SqlClient
Imports System.Drawing.Printing


Partial Public Class frmRoster
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fifth-day cell for the tenth staff row. The empty-Text test alone decides between adding and
    ''' deleting, so any text that doMain draws into this cell puts it in delete mode.
    ''' </summary>
    Private Sub btn_day_5_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_5_10.Click
        If btn_day_5_10.Text = "" Then
            'onClick
            frmAddRoster.t_staffID = btnTable_10.Name
            ' Along with the control Name assigned just above, this caption is taken from the row
            ' header button, so renaming that button in the designer changes which staff
            ' identifier is sent.
            frmAddRoster.t_staff = btnTable_10.Text
            ' The fifth column is offset 4 from the week start, and the label is the day of month
            ' plus the abbreviated month name from the "MMM" format. For example, if
            ' monday.AddDays(startDate) falls on day 28 of a 30-day month, AddDays(4) gives day 2
            ' of the next month, and the label is "2" followed by that month's abbreviation.
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(4).Day & " " & monday.AddDays(startDate).AddDays(4).ToString("MMM")
            ' The label and this DateTime must describe the same day. Each repeats the offset
            ' expression, so a change to the offset has to be made in both lines and in the
            ' deleteRoster call below.
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(4)

            ' The values are set on the default form instance before ShowDialog, so they are
            ' already assigned when the modal dialog opens, and execution here waits until it
            ' closes.
            frmAddRoster.ShowDialog()
            ' Rebuilds the grid as soon as the dialog closes, whether or not anything was saved in
            ' it.
            doMain()

        Else
            ' Any non-blank cell is treated as an existing entry, and the prompt names the staff
            ' member from the row header caption.
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_10.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            ' Only an explicit Cancel aborts, and any other returnClick value falls through to the
            ' delete. Exit Sub also skips the final doMain, so the grid is left untouched.
            If frmError.returnClick = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            ' Deletes with the same staff identifier and offset-4 date that the add branch would
            ' use, so both actions target the same cell.
            staffDAO.deleteRoster(btnTable_10.Name, monday.AddDays(startDate).AddDays(4))
        End If

        ' Runs after either branch, so a deletion shows in the grid straight away.
        doMain()
    End Sub

    ''' <summary>
    ''' The sixth-day column starts here. Its ten handlers differ only in which cell button and
    ''' which row header button they read, and all of them use offset 5 from the week start.
    ''' </summary>
    Private Sub btn_day_6_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_6_1.Click
        If btn_day_6_1.Text = "" Then
            'onClick
            frmAddRoster.t_staffID = btnTable_1.Name
            frmAddRoster.t_staff = btnTable_1.Text
            ' Offset 5 gives the sixth column. The same date expression is evaluated twice here,
            ' once for the day number and once for the month, and again for theDate on the next
            ' line.
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(5).Day & " " & monday.AddDays(startDate).AddDays(5).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(5)
            frmAddRoster.ShowDialog()
            doMain()

        Else
            ' frmError is a shared default instance whose lblError keeps the last text assigned to
            ' it, so the message is rewritten before every ShowDialog.
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_1.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            ' The identifier again comes from btnTable_1.Name, matching what the add branch passes
            ' as t_staffID.
            staffDAO.deleteRoster(btnTable_1.Name, monday.AddDays(startDate).AddDays(5))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Second staff row of the sixth day, with identity read from btnTable_2.
    ''' </summary>
    Private Sub btn_day_6_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_6_2.Click
        If btn_day_6_2.Text = "" Then
            frmAddRoster.t_staffID = btnTable_2.Name
            frmAddRoster.t_staff = btnTable_2.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(5).Day & " " & monday.AddDays(startDate).AddDays(5).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(5)
            frmAddRoster.ShowDialog()
            doMain()

        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_2.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            ' Cancel returns before doMain, leaving the grid exactly as it was before the click.
            If frmError.returnClick = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_2.Name, monday.AddDays(startDate).AddDays(5))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Third staff row of the sixth day. frmAddRoster is shared, so values from an earlier click
    ''' stay on it until overwritten, and all four are overwritten here before it is shown.
    ''' </summary>
    Private Sub btn_day_6_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_6_3.Click
        If btn_day_6_3.Text = "" Then
            frmAddRoster.t_staffID = btnTable_3.Name
            frmAddRoster.t_staff = btnTable_3.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(5).Day & " " & monday.AddDays(startDate).AddDays(5).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(5)
            frmAddRoster.ShowDialog()
            doMain()

        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_3.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_3.Name, monday.AddDays(startDate).AddDays(5))
        End If
        doMain()
    End Sub

    Private Sub btn_day_6_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_6_4.Click
        ' The comparison is against the empty string only, so a cell whose Text is just whitespace
        ' counts as filled and goes to the delete prompt.
        If btn_day_6_4.Text = "" Then
            frmAddRoster.t_staffID = btnTable_4.Name
            frmAddRoster.t_staff = btnTable_4.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(5).Day & " " & monday.AddDays(startDate).AddDays(5).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(5)
            frmAddRoster.ShowDialog()
            doMain()

        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_4.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            ' AddDays keeps the time-of-day component, so deleteRoster receives whatever time of
            ' day monday carries, shifted by whole days.
            staffDAO.deleteRoster(btnTable_4.Name, monday.AddDays(startDate).AddDays(5))
        End If
        doMain()
    End Sub

    Private Sub btn_day_6_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_6_5.Click
        If btn_day_6_5.Text = "" Then
            frmAddRoster.t_staffID = btnTable_5.Name
            frmAddRoster.t_staff = btnTable_5.Text
            ' The & operator converts the Integer day to text without padding, so days below 10
            ' show as a single digit, for example "5" rather than "05".
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(5).Day & " " & monday.AddDays(startDate).AddDays(5).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(5)
            frmAddRoster.ShowDialog()
            doMain()

        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_5.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_5.Name, monday.AddDays(startDate).AddDays(5))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Sixth staff row of the sixth day, reading btnTable_6 for both the identifier and the name
    ''' shown in dialogs.
    ''' </summary>
    Private Sub btn_day_6_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_6_6.Click
        If btn_day_6_6.Text = "" Then
            frmAddRoster.t_staffID = btnTable_6.Name
            frmAddRoster.t_staff = btnTable_6.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(5).Day & " " & monday.AddDays(startDate).AddDays(5).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(5)
            frmAddRoster.ShowDialog()
            doMain()

        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_6.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            ' Deletion happens only after the confirmation dialog has closed with a result other
            ' than Cancel.
            staffDAO.deleteRoster(btnTable_6.Name, monday.AddDays(startDate).AddDays(5))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Seventh staff row of the sixth day.
    ''' </summary>
    Private Sub btn_day_6_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_6_7.Click
        If btn_day_6_7.Text = "" Then
            frmAddRoster.t_staffID = btnTable_7.Name
            frmAddRoster.t_staff = btnTable_7.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(5).Day & " " & monday.AddDays(startDate).AddDays(5).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(5)
            frmAddRoster.ShowDialog()
            doMain()

        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_7.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_7.Name, monday.AddDays(startDate).AddDays(5))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Eighth staff row of the sixth day, wired to btn_day_6_8 through the Handles clause.
    ''' </summary>
    Private Sub btn_day_6_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_6_8.Click
        If btn_day_6_8.Text = "" Then
            frmAddRoster.t_staffID = btnTable_8.Name
            frmAddRoster.t_staff = btnTable_8.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(5).Day & " " & monday.AddDays(startDate).AddDays(5).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(5)
            frmAddRoster.ShowDialog()
            doMain()

        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_8.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_8.Name, monday.AddDays(startDate).AddDays(5))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Ninth staff row of the sixth day.
    ''' </summary>
    Private Sub btn_day_6_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_6_9.Click
        If btn_day_6_9.Text = "" Then
            frmAddRoster.t_staffID = btnTable_9.Name
            frmAddRoster.t_staff = btnTable_9.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(5).Day & " " & monday.AddDays(startDate).AddDays(5).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(5)
            frmAddRoster.ShowDialog()
            doMain()

        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_9.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_9.Name, monday.AddDays(startDate).AddDays(5))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Tenth staff row of the sixth day. It reads the same row header as btn_day_5_10 above, one
    ''' day later.
    ''' </summary>
    Private Sub btn_day_6_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_6_10.Click
        If btn_day_6_10.Text = "" Then
            frmAddRoster.t_staffID = btnTable_10.Name
            frmAddRoster.t_staff = btnTable_10.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(5).Day & " " & monday.AddDays(startDate).AddDays(5).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(5)
            frmAddRoster.ShowDialog()
            doMain()

        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_10.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_10.Name, monday.AddDays(startDate).AddDays(5))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' The seventh-day column starts here and uses offset 6, the largest offset in this file.
    ''' </summary>
    Private Sub btn_day_7_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_7_1.Click
        If btn_day_7_1.Text = "" Then
            'onClick
            frmAddRoster.t_staffID = btnTable_1.Name
            frmAddRoster.t_staff = btnTable_1.Text
            ' If monday.AddDays(startDate) is day 25 of a 31-day month, AddDays(6) gives day 31 of
            ' the same month. Starting from day 26 instead rolls over to day 1 of the next month,
            ' and the "MMM" part follows that change.
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(6).Day & " " & monday.AddDays(startDate).AddDays(6).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(6)
            frmAddRoster.ShowDialog()
            doMain()

        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_1.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            ' Removes the first staff member's roster for the offset-6 date.
            staffDAO.deleteRoster(btnTable_1.Name, monday.AddDays(startDate).AddDays(6))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Second staff row of the seventh day.
    ''' </summary>
    Private Sub btn_day_7_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_7_2.Click
        If btn_day_7_2.Text = "" Then
            'onClick
            frmAddRoster.t_staffID = btnTable_2.Name
            frmAddRoster.t_staff = btnTable_2.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(6).Day & " " & monday.AddDays(startDate).AddDays(6).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(6)
            frmAddRoster.ShowDialog()
            doMain()

        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_2.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_2.Name, monday.AddDays(startDate).AddDays(6))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Third staff row of the seventh day.
    ''' </summary>
    Private Sub btn_day_7_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_7_3.Click
        If btn_day_7_3.Text = "" Then
            'onClick
            frmAddRoster.t_staffID = btnTable_3.Name
            frmAddRoster.t_staff = btnTable_3.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(6).Day & " " & monday.AddDays(startDate).AddDays(6).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(6)
            frmAddRoster.ShowDialog()
            doMain()

        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_3.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_3.Name, monday.AddDays(startDate).AddDays(6))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Fourth staff row of the seventh day.
    ''' </summary>
    Private Sub btn_day_7_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_7_4.Click
        If btn_day_7_4.Text = "" Then
            'onClick
            frmAddRoster.t_staffID = btnTable_4.Name
            frmAddRoster.t_staff = btnTable_4.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(6).Day & " " & monday.AddDays(startDate).AddDays(6).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(6)
            frmAddRoster.ShowDialog()
            doMain()

        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_4.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_4.Name, monday.AddDays(startDate).AddDays(6))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Fifth staff row of the seventh day.
    ''' </summary>
    Private Sub btn_day_7_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_7_5.Click
        If btn_day_7_5.Text = "" Then
            'onClick
            frmAddRoster.t_staffID = btnTable_5.Name
            frmAddRoster.t_staff = btnTable_5.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(6).Day & " " & monday.AddDays(startDate).AddDays(6).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(6)
            frmAddRoster.ShowDialog()
            doMain()

        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_5.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_5.Name, monday.AddDays(startDate).AddDays(6))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Sixth staff row of the seventh day.
    ''' </summary>
    Private Sub btn_day_7_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_7_6.Click
        If btn_day_7_6.Text = "" Then
            'onClick
            frmAddRoster.t_staffID = btnTable_6.Name
            frmAddRoster.t_staff = btnTable_6.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(6).Day & " " & monday.AddDays(startDate).AddDays(6).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(6)
            frmAddRoster.ShowDialog()
            doMain()

        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_6.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            staffDAO.deleteRoster(btnTable_6.Name, monday.AddDays(startDate).AddDays(6))
        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Seventh staff row of the seventh day.
    ''' </summary>
    Private Sub btn_day_7_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_7_7.Click
        If btn_day_7_7.Text = "" Then
            'onClick
            frmAddRoster.t_staffID = btnTable_7.Name
            frmAddRoster.t_staff = btnTable_7.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(6).Day & " " & monday.AddDays(startDate).AddDays(6).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(6)
            frmAddRoster.ShowDialog()
            doMain()

        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_7.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            ' The blank line that follows this call does not change the flow, which still reaches
            ' the doMain below.
            staffDAO.deleteRoster(btnTable_7.Name, monday.AddDays(startDate).AddDays(6))

        End If
        doMain()
    End Sub

    ''' <summary>
    ''' Eighth staff row of the seventh day, following the same add-or-delete path as the handlers
    ''' above.
    ''' </summary>
    Private Sub btn_day_7_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_7_8.Click
        If btn_day_7_8.Text = "" Then
            'onClick
            frmAddRoster.t_staffID = btnTable_8.Name
            frmAddRoster.t_staff = btnTable_8.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(6).Day & " " & monday.AddDays(startDate).AddDays(6).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(6)
            frmAddRoster.ShowDialog()
            doMain()

        Else
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_8.Text & "." & vbCrLf & "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            ' Deletes the eighth staff member's roster for the offset-6 date.
            staffDAO.deleteRoster(btnTable_8.Name, monday.AddDays(startDate).AddDays(6))
        End If
        ' Redraws the grid after the add dialog or a confirmed deletion.
        doMain()
    End Sub

End Class
