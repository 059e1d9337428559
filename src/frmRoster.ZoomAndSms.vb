' Handles the seventh-day cells of two staff rows in the roster grid, the seven per-day zoom links
' and the SMS button. Every date is built from the shared fields monday and startDate plus a day
' offset of 0 to 6, so those fields must be set before any click. An empty cell opens frmAddRoster
' with the staff and date already filled in. A filled cell asks for confirmation through frmError
' and then calls staffDAO.deleteRoster. The zoom links and the SMS button set a date on another
' form and show it modally.
Imports JALRATIX.DAO.School
Imports JALRATIX.Model.school

Imports JALRATIX.DAO.Staff
Imports JALRATIX.Model.Staffs

Imports System.Drawing.Printing

Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class frmRoster
    Inherits System.Windows.Forms.Form

#Region "populate staff roaster"

    ''' <summary>
    ''' An empty cell text means no roster exists yet, so this branch adds one. The row header
    ''' btnTable_9 supplies the staff ID through its Name and the display name through its Text.
    ''' </summary>
    Private Sub btn_day_7_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_7_9.Click
        If btn_day_7_9.Text = "" Then
            frmAddRoster.t_staffID = btnTable_9.Name
            frmAddRoster.t_staff = btnTable_9.Text
            ' Example: if monday.AddDays(startDate) is 3 March, AddDays(6) gives 9 March, so
            ' t_date becomes "9 Mar", using the current culture's short month name.
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(6).Day & " " & monday.AddDays(startDate).AddDays(6).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(6)
            frmAddRoster.ShowDialog()
            ' ShowDialog blocks until frmAddRoster closes, so doMain reloads the grid only after
            ' any new entry has been saved.
            doMain()
        Else
            'dialog box
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_9.Text & "." & vbCrLf & _
                                        "Are you sure?"
            frmError.ShowDialog()
            ' A returnClick of 2 is treated as cancel and leaves without deleting or reloading.
            ' Any other value goes on to delete.
            If frmError.returnClick = 2 Then
                Exit Sub
            Else
                ' The delete is keyed by the staff ID held in the header button's Name and by the
                ' seventh day's date, which is the same date the add branch uses.
                Me.staffDAO.deleteRoster(btnTable_9.Name, monday.AddDays(startDate).AddDays(6))
            End If

        End If
        ' Reloads the grid so this cell shows the result of the add or delete.
        doMain()
    End Sub

    ''' <summary>
    ''' Uses the same add-or-delete flow as the handler above, for the staff row headed by
    ''' btnTable_10.
    ''' </summary>
    Private Sub btn_day_7_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_day_7_10.Click
        If btn_day_7_10.Text = "" Then
            frmAddRoster.t_staffID = btnTable_10.Name
            frmAddRoster.t_staff = btnTable_10.Text
            frmAddRoster.t_date = monday.AddDays(startDate).AddDays(6).Day & " " & monday.AddDays(startDate).AddDays(6).ToString("MMM")
            frmAddRoster.theDate = monday.AddDays(startDate).AddDays(6)
            frmAddRoster.ShowDialog()
            doMain()
        Else
            'dialog box
            frmError.lblError.Text = "You are about to delete Roster for: " & btnTable_10.Text & "." & vbCrLf & _
                                        "Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = 2 Then
                Exit Sub
            Else
                Me.staffDAO.deleteRoster(btnTable_10.Name, monday.AddDays(startDate).AddDays(6))
            End If
        End If
        doMain()
    End Sub


    ' zoom in function
    Private Sub lnkZoom_1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkZoom_1.LinkClicked
        ' display Monday's date
        frmTodayRoster.theDate = monday.AddDays(startDate).AddDays(0)
        ' frmTodayRoster reads theDate, which is set on the line above, before the dialog opens.
        ' An offset of 0 is the first day of the displayed week.
        frmTodayRoster.ShowDialog()
    End Sub

    Private Sub lnkZoom_2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkZoom_2.LinkClicked
        ' display Tuesday's date
        frmTodayRoster.theDate = monday.AddDays(startDate).AddDays(1)
        frmTodayRoster.ShowDialog()
    End Sub

    Private Sub lnkZoom_3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkZoom_3.LinkClicked
        ' display Wednesday's date
        frmTodayRoster.theDate = monday.AddDays(startDate).AddDays(2)
        frmTodayRoster.ShowDialog()
    End Sub

    Private Sub lnkZoom_4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkZoom_4.LinkClicked
        ' display Thursday's date
        frmTodayRoster.theDate = monday.AddDays(startDate).AddDays(3)
        frmTodayRoster.ShowDialog()
    End Sub

    Private Sub lnkZoom_5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkZoom_5.LinkClicked
        ' display Friday's date
        frmTodayRoster.theDate = monday.AddDays(startDate).AddDays(4)
        frmTodayRoster.ShowDialog()
    End Sub

    Private Sub lnkZoom_6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkZoom_6.LinkClicked
        ' display Saturday's date
        frmTodayRoster.theDate = monday.AddDays(startDate).AddDays(5)
        frmTodayRoster.ShowDialog()
    End Sub

    Private Sub lnkZoom_7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkZoom_7.LinkClicked
        ' display Sunday's date
        frmTodayRoster.theDate = monday.AddDays(startDate).AddDays(6)
        ' An offset of 6 gives the same seventh-day date that the btn_day_7 handlers use.
        frmTodayRoster.ShowDialog()
    End Sub
    ' end function

    'roster sms
    Private Sub btnSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMS.Click
        ' pass default as Monday
        frmRosterSMS.theDate = monday.AddDays(startDate)
        ' The SMS form starts from the first day of the displayed week. Control returns here only
        ' after that form is closed.
        frmRosterSMS.ShowDialog()

    End Sub

#End Region

End Class
