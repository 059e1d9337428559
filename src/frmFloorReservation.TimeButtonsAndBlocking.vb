' Lets the floor reservation form pick a half-hour booking slot and open existing bookings for
' editing. Thirty-two slot buttons, from 7:00 AM to 10:30 PM, each write a fixed time string into
' the shared timeSelected field. Selection is shown only through BackColor: untickAll restores
' every slot to the default colour, then the clicked slot turns DimGray. blockSomeTables asks
' reservationDAOImpl for the blocked times on the date in cboDate, disables the matching buttons,
' and uses the DimGray colour to find and clear a selection that has just been blocked. Clicking a
' grid row copies that booking into frmUpdateReservation, shows it modally, and then reloads the
' panel through doReservationPanel.
Imports JALRATIX.Common.Constants
Imports JALRATIX.Common
Imports JALRATIX.DAO.Reservations
Imports JALRATIX.DTO.Reservations
Imports JALRATIX.Util

Partial Public Class frmFloorReservation
    Inherits System.Windows.Forms.Form

#Region "CLICK EVENTS"
    ''' <summary>
    ''' Opens the edit dialog for the clicked booking row. The grid is read by fixed column index,
    ''' so reordering its columns changes which values reach frmUpdateReservation.
    ''' </summary>
    Private Sub dgReservations_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgReservations.CellMouseClick

        ' RowIndex is -1 for a header click, so no edit form opens unless a data row is
        ' clicked.
        If e.RowIndex > -1 Then
            ' Column 8 supplies the booking ID and column 0 the table name. Both are assigned as
            ' they are, without conversion.
            frmUpdateReservation.bookingID = dgReservations.Rows(e.RowIndex).Cells(8).Value
            frmUpdateReservation.tableName = dgReservations.Rows(e.RowIndex).Cells(0).Value
            Try
                ' Column 1 holds a time range, and everything before the first " - " is kept. For
                ' "7:00 PM - 9:00 PM", IndexOf returns 8 and Substring(0, 8) gives "7:00 PM".
                frmUpdateReservation.startingTime = ((dgReservations.Rows(e.RowIndex).Cells(1).Value).Substring(0, dgReservations.Rows(e.RowIndex).Cells(1).Value.IndexOf(" - ")))
            Catch e1 As Exception
                ' If the cell has no " - ", IndexOf returns -1 and Substring throws. An empty cell
                ' value also throws. Either way the start time falls back to an empty string, so
                ' the dialog still opens.
                frmUpdateReservation.startingTime = ""
            End Try

            ' The date parts come from parsing cboDate.Text, so the text must be a date that CDate
            ' accepts under the current culture. A failed parse here is not caught.
            frmUpdateReservation.theYear = CDate(cboDate.Text).Year
            frmUpdateReservation.theMonth = CDate(cboDate.Text).Month
            frmUpdateReservation.theDay = CDate(cboDate.Text).Day
            ' ShowDialog blocks until the user closes the dialog. That is why every value is
            ' assigned first, and why the refresh on the next line sees any change the dialog
            ' saved.
            frmUpdateReservation.ShowDialog()
            doReservationPanel()
        End If
    End Sub
#End Region

#Region "FORM EVENTS"
    Private Sub btnGetTakeaway_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetTakeaway_2.Click
        ' Closing this form is the button's whole action. No selection or table state is cleared
        ' first.
        Me.Close()
    End Sub

    Private Sub lnkRefresh_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRefresh.LinkClicked
        ' This is a manual reload of the reservation panel for the current date, with no other
        ' state touched.
        doReservationPanel()
    End Sub

    Private Sub btnLater_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLater.Click
        ' tableNumber is reset to 0 before doAdd runs. This means doAdd never sees a table number
        ' left over from an earlier choice.
        tableNumber = 0
        doAdd()
    End Sub

    Private Sub cboDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDate.ValueChanged
        ' The business name is upper-cased before Contains, so the fixed text matches in any
        ' letter case. For any other business, blockSomeTables is never called, and the slot
        ' buttons keep whatever Enabled state they already had.
        If invoiceDTO.t_businessNameProperty.ToString.ToUpper.Contains("RALMENEX") Then
            blockSomeTables()
        End If

        ' The panel reloads on every date change, whether or not slot blocking ran.
        doReservationPanel()

    End Sub

    ''' <summary>
    ''' Restores every slot button to the same default colour, which removes the DimGray marker that
    ''' stands for the current selection. The byte-to-integer casts leave the values unchanged
    ''' because each one fits in 0–255. timeSelected is not touched here, so each caller sets or
    ''' clears it itself. blockSomeTables also calls this method.
    ''' </summary>
    Public Sub untickAll()
        Button1.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button2.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button3.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button4.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button5.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button6.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button7.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button8.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button9.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button10.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button11.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button12.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button13.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button14.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button15.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button16.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button17.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button18.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button19.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button20.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button21.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button22.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button23.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button24.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button29.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button30.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button31.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button32.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button33.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button34.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button35.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Button36.BackColor = Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))

    End Sub
#End Region
#Region "CLICK EVENTS"

    ''' <summary>
    ''' Every slot handler follows the same pattern: clear all highlights, mark the clicked button
    ''' DimGray, and store a fixed "h:mm AM/PM" string. Button numbers do not follow time order, so
    ''' the handler, not the button number, defines which time a button stands for.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        untickAll()
        Button1.BackColor = Color.DimGray
        ' The stored string is set here and nowhere else for this slot. Changing its format
        ' changes what every later reader of timeSelected receives.
        timeSelected = "7:00 AM"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        untickAll()
        Button2.BackColor = Color.DimGray
        timeSelected = "7:30 AM"
    End Sub

    ''' <summary>
    ''' Button4 holds 8:00 AM and Button3 holds 8:30 AM, which is the reverse of their numbering.
    ''' The same pattern continues: 9:00 is Button8 down to 10:30 on Button5, and 11:00 is Button12
    ''' down to 12:30 on Button9.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        untickAll()
        Button4.BackColor = Color.DimGray
        timeSelected = "8:00 AM"
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        untickAll()
        Button3.BackColor = Color.DimGray
        timeSelected = "8:30 AM"
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        untickAll()
        Button8.BackColor = Color.DimGray
        timeSelected = "9:00 AM"
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        untickAll()
        Button7.BackColor = Color.DimGray
        timeSelected = "9:30 AM"
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        untickAll()
        Button6.BackColor = Color.DimGray
        timeSelected = "10:00 AM"
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        untickAll()
        Button5.BackColor = Color.DimGray
        timeSelected = "10:30 AM"
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        untickAll()
        Button12.BackColor = Color.DimGray
        timeSelected = "11:00 AM"
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        untickAll()
        Button11.BackColor = Color.DimGray
        timeSelected = "11:30 AM"
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        untickAll()
        Button10.BackColor = Color.DimGray
        timeSelected = "12:00 PM"
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        untickAll()
        Button9.BackColor = Color.DimGray
        timeSelected = "12:30 PM"
    End Sub

    ''' <summary>
    ''' Afternoon slots run backwards through the numbers, from Button24 at 1:00 PM down to Button13
    ''' at 6:30 PM.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        untickAll()
        Button24.BackColor = Color.DimGray
        timeSelected = "1:00 PM"
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        untickAll()
        Button23.BackColor = Color.DimGray
        timeSelected = "1:30 PM"
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        untickAll()
        Button22.BackColor = Color.DimGray
        timeSelected = "2:00 PM"
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        untickAll()
        Button21.BackColor = Color.DimGray
        timeSelected = "2:30 PM"
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        untickAll()
        Button20.BackColor = Color.DimGray
        timeSelected = "3:00 PM"
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        untickAll()
        Button19.BackColor = Color.DimGray
        timeSelected = "3:30 PM"
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        untickAll()
        Button18.BackColor = Color.DimGray
        timeSelected = "4:00 PM"
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        untickAll()
        Button17.BackColor = Color.DimGray
        timeSelected = "4:30 PM"
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        untickAll()
        Button16.BackColor = Color.DimGray
        timeSelected = "5:00 PM"
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        untickAll()
        Button15.BackColor = Color.DimGray
        timeSelected = "5:30 PM"
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        untickAll()
        Button14.BackColor = Color.DimGray
        timeSelected = "6:00 PM"
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        untickAll()
        Button13.BackColor = Color.DimGray
        timeSelected = "6:30 PM"
    End Sub

    ''' <summary>
    ''' Evening slots continue the same way, from Button36 at 7:00 PM down to Button29 at 10:30 PM.
    ''' </summary>
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        untickAll()
        Button36.BackColor = Color.DimGray
        timeSelected = "7:00 PM"
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        untickAll()
        Button35.BackColor = Color.DimGray
        timeSelected = "7:30 PM"
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        untickAll()
        Button34.BackColor = Color.DimGray
        timeSelected = "8:00 PM"
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        untickAll()
        Button33.BackColor = Color.DimGray
        timeSelected = "8:30 PM"
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        untickAll()
        Button32.BackColor = Color.DimGray
        timeSelected = "9:00 PM"
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        untickAll()
        Button31.BackColor = Color.DimGray
        timeSelected = "9:30 PM"
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        untickAll()
        Button30.BackColor = Color.DimGray
        timeSelected = "10:00 PM"
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        untickAll()
        Button29.BackColor = Color.DimGray
        timeSelected = "10:30 PM"
    End Sub

    ''' <summary>
    ''' Enables or disables each slot button to match the blocked times stored for the date in
    ''' cboDate. It then drops the current selection if that slot is no longer available.
    ''' </summary>
    Public Sub blockSomeTables()

        ' Every slot is re-enabled before blocking is applied. Without this step, a slot blocked
        ' on an earlier date would stay disabled after the user switches to a date where it is
        ' free.
        Button1.Enabled = True
        Button2.Enabled = True
        Button4.Enabled = True
        Button3.Enabled = True
        Button8.Enabled = True
        Button7.Enabled = True
        Button6.Enabled = True
        Button5.Enabled = True
        Button12.Enabled = True
        Button11.Enabled = True
        Button10.Enabled = True
        Button9.Enabled = True
        Button24.Enabled = True
        Button23.Enabled = True
        Button22.Enabled = True
        Button21.Enabled = True
        Button20.Enabled = True
        Button19.Enabled = True
        Button18.Enabled = True
        Button17.Enabled = True
        Button16.Enabled = True
        Button15.Enabled = True
        Button14.Enabled = True
        Button13.Enabled = True
        Button36.Enabled = True
        Button35.Enabled = True
        Button34.Enabled = True
        Button33.Enabled = True
        Button32.Enabled = True
        Button31.Enabled = True
        Button30.Enabled = True
        Button29.Enabled = True

        Dim listBlocked As New List(Of onlineBookingDTO)
        Dim reservationDAO As New reservationDAOImpl

        ' The same CDate parse of cboDate.Text supplies the year, month and day. Text that does
        ' not parse throws before any button is disabled, which leaves all of them enabled.
        listBlocked = reservationDAO.returnBlockedTimes(CDate(cboDate.Text).Year, CDate(cboDate.Text).Month, CDate(cboDate.Text).Day)

        ' Each returned row can block any slot, and a slot is disabled if any row has its flag
        ' set. For example, with one row where t_9Property is 1 and another where
        ' t_19_halfProperty is 1, Button8 (9:00 AM) and Button35 (7:30 PM) are disabled. An empty
        ' list leaves every button enabled.
        For a As Integer = 0 To listBlocked.Count - 1
            ' Only a flag equal to exactly 1 blocks a slot; every other value leaves it enabled.
            ' Each property maps to the same button that the click handlers use for that time, so
            ' the two mappings must change together.
            If listBlocked(a).t_7Property = 1 Then
                Button1.Enabled = False
            End If

            If listBlocked(a).t_7_halfProperty = 1 Then
                Button2.Enabled = False
            End If

            ' This is where the swapped numbering appears: t_8Property disables Button4 at 8:00
            ' AM, and t_8_halfProperty on the next check disables Button3 at 8:30 AM.
            If listBlocked(a).t_8Property = 1 Then
                Button4.Enabled = False
            End If

            If listBlocked(a).t_8_halfProperty = 1 Then
                Button3.Enabled = False
            End If

            If listBlocked(a).t_9Property = 1 Then
                Button8.Enabled = False
            End If

            If listBlocked(a).t_9_halfProperty = 1 Then
                Button7.Enabled = False
            End If

            If listBlocked(a).t_10Property = 1 Then
                Button6.Enabled = False
            End If

            If listBlocked(a).t_10_halfProperty = 1 Then
                Button5.Enabled = False
            End If

            If listBlocked(a).t_11Property = 1 Then
                Button12.Enabled = False
            End If

            If listBlocked(a).t_11_halfProperty = 1 Then
                Button11.Enabled = False
            End If

            If listBlocked(a).t_12Property = 1 Then
                Button10.Enabled = False
            End If

            If listBlocked(a).t_12_halfProperty = 1 Then
                Button9.Enabled = False
            End If

            ' From here on the properties use 24-hour numbering, so t_13Property means 1:00 PM and
            ' maps to Button24.
            If listBlocked(a).t_13Property = 1 Then
                Button24.Enabled = False
            End If

            If listBlocked(a).t_13_halfProperty = 1 Then
                Button23.Enabled = False
            End If

            If listBlocked(a).t_14Property = 1 Then
                Button22.Enabled = False
            End If

            If listBlocked(a).t_14_halfProperty = 1 Then
                Button21.Enabled = False
            End If

            If listBlocked(a).t_15Property = 1 Then
                Button20.Enabled = False
            End If

            If listBlocked(a).t_15_halfProperty = 1 Then
                Button19.Enabled = False
            End If

            If listBlocked(a).t_16Property = 1 Then
                Button18.Enabled = False
            End If

            If listBlocked(a).t_16_halfProperty = 1 Then
                Button17.Enabled = False
            End If

            If listBlocked(a).t_17Property = 1 Then
                Button16.Enabled = False
            End If

            If listBlocked(a).t_17_halfProperty = 1 Then
                Button15.Enabled = False
            End If

            If listBlocked(a).t_18Property = 1 Then
                Button14.Enabled = False
            End If

            If listBlocked(a).t_18_halfProperty = 1 Then
                Button13.Enabled = False
            End If

            ' t_19Property is 7:00 PM and maps to Button36. This matches the evening handlers,
            ' which count down to Button29 at 10:30 PM.
            If listBlocked(a).t_19Property = 1 Then
                Button36.Enabled = False
            End If

            If listBlocked(a).t_19_halfProperty = 1 Then
                Button35.Enabled = False
            End If

            If listBlocked(a).t_20Property = 1 Then
                Button34.Enabled = False
            End If

            If listBlocked(a).t_20_halfProperty = 1 Then
                Button33.Enabled = False
            End If

            If listBlocked(a).t_21Property = 1 Then
                Button32.Enabled = False
            End If

            If listBlocked(a).t_21_halfProperty = 1 Then
                Button31.Enabled = False
            End If

            If listBlocked(a).t_22Property = 1 Then
                Button30.Enabled = False
            End If

            If listBlocked(a).t_22_halfProperty = 1 Then
                Button29.Enabled = False
            End If


        Next

        ' The chosen time and its highlight are cleared only when the highlighted slot is now
        ' disabled.
        For Each btn As System.Windows.Forms.Button In New System.Windows.Forms.Button() {Button1, Button2, Button4, Button3, Button8, Button7, Button6, Button5, Button12, Button11, Button10, Button9, Button24, Button23, Button22, Button21, Button20, Button19, Button18, Button17, Button16, Button15, Button14, Button13, Button36, Button35, Button34, Button33, Button32, Button31, Button30, Button29}
            ' DimGray is the only record of which button is selected, so a disabled DimGray button
            ' means the chosen time was just blocked. In that case the highlight and timeSelected
            ' are cleared together, which stops a blocked time from being used later. If more than
            ' one button matched, calling untickAll again would do no harm.
            If Not btn.Enabled AndAlso btn.BackColor = Color.DimGray Then
                untickAll()
                timeSelected = ""
            End If
        Next
    End Sub
#End Region

End Class
