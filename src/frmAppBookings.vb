' Shows the first pending online booking (status 0) fetched from the iTakeOut web service beside
' that day's local reservations, and lets staff accept or decline it. The Load handler fills the
' labels and the fields bookingID, year, month, day, covers and t_hour, which the YES and NO
' handlers read later, so Load has to run first. Accepting writes a local reservation, its contact
' and its half-hour time slots, then sets the online booking to 1. Declining sets it to 2. Both
' then poll the service again, so frmMain.areThereNewAppBookings shows whether a pending booking
' is left.
Imports Tyro.Integ
Imports System.Management
Imports System.Runtime.InteropServices
Imports System.Net.Mail
Public Class frmAppBookings
    Private Sub frmAppBookings_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing by any route (Escape, Cancel, YES or NO) puts frmMain's floor panel back at (15,
        ' 20) before the form is disposed.
        frmMain.xPanel_Floor.Location = New Point(15, 20)
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Clears frmMain.areThereNewAppBookings first, so a poll that finds nothing resets the flag.
    ''' It is raised to 1 as soon as one returned booking is still at status 0.
    ''' </summary>
    Public Sub checkForNewAppBookings()
        frmMain.areThereNewAppBookings = 0
        Dim count As Integer
        Dim client As New iTakeOutWS.iTakeOutSoapClient()
        ' The form makes these calls on the UI thread, so each waits at most the binding's send
        ' timeout (App.config; one minute when it sets none), as frmMain's SMS button does.
        client.InnerChannel.OperationTimeout = client.Endpoint.Binding.SendTimeout
        Dim bookings As New iTakeOutWS.ArrayOfBookings
        bookings = client.getBookings("YOUR_SHOP_ID", Common.Constants.iTakeOut)
        client.Close()
        For count = 0 To bookings.Count - 1
            If bookings(count).t_statusProperty = 0 Then
                frmMain.areThereNewAppBookings = 1
                Exit Sub
            End If
        Next
    End Sub


    ''' <summary>
    ''' Escape closes the form the same way as Cancel. Handled stops the key from being processed
    ''' further.
    ''' </summary>
    Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Only the first booking with status 0 is shown. If none has that status, the labels keep
    ''' their designer text and bookingID stays 0.
    ''' </summary>
    Private Sub frmTableBooked_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Application.OpenForms.OfType(Of frmBack).Any() Then
            Me.Location = New Point(0, 30)
        End If
        Dim client As New iTakeOutWS.iTakeOutSoapClient()
        client.InnerChannel.OperationTimeout = client.Endpoint.Binding.SendTimeout
        Dim bookings As New iTakeOutWS.ArrayOfBookings
        bookings = client.getBookings("YOUR_SHOP_ID", Common.Constants.iTakeOut)
        client.Close()
        Dim count As Integer
        For count = 0 To bookings.Count - 1
            If bookings(count).t_statusProperty = 0 Then
                lblName.Text = bookings(count).t_nameProperty
                lblDate.Text = bookings(count).t_headingProperty
                lblEmail.Text = bookings(count).t_emailProperty
                lblMobile.Text = bookings(count).t_mobileProperty
                t_notes.Text = bookings(count).t_notesProperty
                bookingID = bookings(count).t_orderIDProperty
                lblCovers.Text = "(" & bookings(count).t_coversProperty & ")"
                dgReservations.BackgroundColor = Color.FromArgb(51, 51, 51)
                dgReservations.RowsDefaultCellStyle.BackColor = Color.FromArgb(51, 51, 51)
                dgReservations.BorderStyle = BorderStyle.None
                dgReservations.CellBorderStyle = DataGridViewCellBorderStyle.None
                dgReservations.ColumnHeadersVisible = False
                dgReservations.RowHeadersVisible = False
                dgReservations.AllowDrop = True
                dgReservations.AllowUserToAddRows = False
                dgReservations.AllowUserToDeleteRows = False
                dgReservations.AllowUserToOrderColumns = True
                dgReservations.AllowUserToResizeColumns = False
                dgReservations.AllowUserToResizeRows = False
                dgReservations.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
                dgReservations.ReadOnly = True
                dgReservations.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                ' doReservationPanel returns at once unless the grid is visible, so this must be
                ' set before that call below.
                dgReservations.Visible = True

                year = bookings(count).t_yearProperty
                month = bookings(count).t_monthProperty
                day = bookings(count).t_dayProperty
                covers = bookings(count).t_coversProperty
                ' returnTime parses lblDate, so the heading must be assigned above before this
                ' call. year, month and day must also be set before doReservationPanel reads them.
                t_hour = returnTime()
                doReservationPanel()


                Exit Sub
            End If
        Next
    End Sub
    ''' <summary>
    ''' Online order ID of the shown booking, sent back with updateBooking. It stays 0 if Load found
    ''' no pending booking.
    ''' </summary>
    Dim bookingID As Integer
    ''' <summary>
    ''' Turns the time in the booking heading into a decimal hour on the 24-hour clock, which is the
    ''' form returnInsertSQL matches on. It takes the text between ", " and " PM" (or " AM"). A
    ''' four-character time such as "7:30" yields its first digit, and any longer one yields its
    ''' first two. For "Saturday, 7:30 PM", strTime is "7:30" and main is 7; adding 12 gives 19 and
    ''' adding 0.5 gives 19.5.
    ''' </summary>
    Function returnTime() As Double
        Try
            Dim str As String = lblDate.Text
            Dim strTime As String = ""
            Dim main As Double
            If str.Contains("PM") Then
                strTime = str.Substring(str.IndexOf(", ") + 2, str.IndexOf(" PM") - str.IndexOf(", ") - 2)
                If strTime.Length = 4 Then
                    main = strTime.Substring(0, 1)
                Else
                    main = strTime.Substring(0, 2)
                End If
                ' Hours 1 to 11 PM become 13 to 23, while 12 PM stays 12.
                If main >= 1 And main < 12 Then
                    main += 12
                End If
                ' Only :30 and :45 add half an hour, so :15 drops to the whole hour and :45 to the
                ' half; for example, 8:45 PM gives 20.5.
                If strTime.Contains(":30") Or strTime.Contains(":45") Then
                    main += 0.5
                End If
            Else
                ' AM hours get no 12-hour adjustment, except 12 AM, which becomes 0, so "12:30 AM" gives 0.5.
                strTime = str.Substring(str.IndexOf(", ") + 2, str.IndexOf(" AM") - str.IndexOf(", ") - 2)
                If strTime.Length = 4 Then
                    main = strTime.Substring(0, 1)
                Else
                    main = strTime.Substring(0, 2)
                End If
                If main = 12 Then
                    main = 0
                End If
                If strTime.Contains(":30") Or strTime.Contains(":45") Then
                    main += 0.5
                End If
            End If
            Return main
        Catch ex As Exception
            ' Any parse failure falls back to 20. One example is a heading with neither AM nor PM:
            ' the AM branch then computes a negative length and Substring throws.
            Return 20
        End Try

    End Function

    ''' <summary>
    ''' Loads the local reservations for the booking's date into dgReservations, then sizes and
    ''' hides columns by position. It also totals covers into three time bands, colours rows by
    ''' status and scrolls to the last row.
    ''' </summary>
    Sub doReservationPanel()
        If dgReservations.Visible = False Then
            Exit Sub
        End If
        Dim reserDAO As New DAO.Reservations.reservationDAOImpl
        Dim dtoList As New List(Of DTO.Reservations.reservationPanelDTO)
        ' Binding the empty list first lets the grid build its columns from the DTO's properties.
        ' The Columns(n) calls below then have columns to act on even when the day has no
        ' reservations.
        dgReservations.DataSource = dtoList
        dtoList = reserDAO.getReservations(year, month, day)
        If dtoList.Count > 0 Then
            dgReservations.DataSource = dtoList
        End If
        ' Columns are addressed by index, so they follow the property order of
        ' reservationPanelDTO. The trailing comments name each column.
        dgReservations.Columns(0).Width = "47" 'Time
        dgReservations.Columns(1).Width = "120" 'name
        dgReservations.Columns(2).Width = "20" 'c.
        dgReservations.Columns(3).Width = "80" 'table #
        dgReservations.Columns(5).Visible = False 't_includedTimeslotsStartProperty
        dgReservations.Columns(6).Visible = False 't_includedTimeslotsEndProperty
        dgReservations.Columns(7).Visible = False 't_statusProperty
        dgReservations.Columns(8).Visible = False 't_startingProperty
        dgReservations.Columns(9).Visible = False 't_groupProperty

        ' Column 4 is 64 wide when there are more than 11 rows and 81 otherwise. The width is only
        ' reassigned when it differs.
        If dtoList.Count > 11 Then
            If dgReservations.Columns(4).Width <> "64" Then
                dgReservations.Columns(4).Width = "64" 'notes/kitchen
            End If
        Else
            If dgReservations.Columns(4).Width <> "81" Then
                dgReservations.Columns(4).Width = "81" 'notes/kitchen
            End If
        End If
        Dim lunch, dinner, other As Integer
        For count As Integer = 0 To dtoList.Count - 1
            ' Times are read as hhmm, and a start of 0 is counted in no band. Up to 1130 counts as
            ' lunch, 1131 to 1600 as dinner, and anything later as other; for example, 4 covers at
            ' 1900 add 4 to other.
            If dtoList(count).t_startingProperty = 0 Then

            ElseIf dtoList(count).t_startingProperty <= 1130 Then
                lunch += dtoList(count).t_coversProperty
            ElseIf dtoList(count).t_startingProperty <= 1600 Then
                dinner += dtoList(count).t_coversProperty
            Else
                other += dtoList(count).t_coversProperty
            End If
        Next
        lblReservation1.Text = lunch
        lblReservation2.Text = dinner
        lblReservation3.Text = other
        If dgReservations.ColumnCount <> 0 Then
            For Each row As DataGridViewRow In dgReservations.Rows
                Dim green As Integer
                ' Column 7 holds the status. A value of "1" colours every cell of the row
                ' (255,128,128), and any other value colours it cyan.
                If row.Cells(7).Value = "1" Then
                    green = 0
                Else
                    green = 1
                End If
                If green = 0 Then
                    For Each cell As DataGridViewCell In row.Cells
                        cell.Style.ForeColor = Color.FromArgb(255, 128, 128)
                    Next
                Else
                    For Each cell As DataGridViewCell In row.Cells
                        cell.Style.ForeColor = Color.Cyan
                    Next
                End If
            Next
        End If
        ' Brings the last reservation into view. This is skipped when the list is empty, since
        ' there is then no row index to show.
        If dtoList.Count > 0 Then
            dgReservations.FirstDisplayedScrollingRowIndex = dtoList.Count - 1
        End If
        dgReservations.ClearSelection()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets the displayed online booking to status 2 and writes nothing locally. The poll that
    ''' follows then updates frmMain's flag.
    ''' </summary>
    Private Sub btnNO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNO.Click
        Dim client As New iTakeOutWS.iTakeOutSoapClient
        client.InnerChannel.OperationTimeout = client.Endpoint.Binding.SendTimeout
        client.updateBooking("YOUR_SHOP_ID", Common.Constants.iTakeOut, bookingID, 2)
        client.Close()
        doRefreshBeforeClosing()
        Me.Close()
    End Sub

    Private Sub btnYES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYES.Click
        ' The booking is marked accepted online inside doAddBooking, only once the local
        ' reservation has been written.
        doAddBooking()
        doRefreshBeforeClosing()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Date of the displayed booking, set in Load and copied into the local reservation by
    ''' doAddBooking.
    ''' </summary>
    Dim year, month, day As Integer
    ''' <summary>
    ''' Guest count of the displayed booking, stored on the contact row.
    ''' </summary>
    Dim covers As Integer
    ''' <summary>
    ''' Start time as a decimal hour from returnTime. returnInsertSQL uses it to choose the slot
    ''' columns.
    ''' </summary>
    Dim t_hour As Double


    ''' <summary>
    ''' Creates the local reservation with no table (0), the current frmMain staff ID, a 1.5-hour
    ''' duration and whatever t_notes holds at click time. A returned ID above 0 counts as success,
    ''' and only then are the contact, the time-slot row and the online status 1 written. On failure
    ''' frmError is shown and the online booking stays at 0, so the refresh that follows sets
    ''' frmMain's flag to 1 again.
    ''' </summary>
    Sub doAddBooking()
        Dim reserDAO As New DAO.Reservations.reservationDAOImpl
        Dim newID As Integer = 0
        Dim reserDTO As New DTO.Reservations.reservationDTO
        Dim contactDTO As New DTO.Reservations.reservationContactDTO

        reserDTO.t_staffIDProperty = frmMain.theStaffID
        reserDTO.tableIDProperty = 0
        reserDTO.t_yearProperty = year
        reserDTO.t_monthProperty = month
        reserDTO.t_dayProperty = day
        reserDTO.t_notesProperty = t_notes.Text
        reserDTO.t_KitchenNotesProperty = ""
        reserDTO.t_durationProperty = 1.5
        newID = reserDAO.addReservation(reserDTO)
        If newID > 0 Then
            contactDTO.reservationIDProperty = newID
            contactDTO.t_contactProperty = lblMobile.Text
            contactDTO.t_coversProperty = covers
            contactDTO.t_emailProperty = lblEmail.Text
            contactDTO.t_nameProperty = lblName.Text
            reserDAO.addReservationContact(contactDTO)
            ' returnInsertSQL supplies the rest of the column list and the values. For example,
            ' newID 57 with t_hour 19.5 gives "insert into reservationTime
            ' (reservationID,t_19_half, t_20, t_20_half) values (57, 1,1,1)".
            Dim SQL As String = "insert into reservationTime (reservationID," & returnInsertSQL(newID)
            reserDAO.addReservationTime(SQL)
            Dim client As New iTakeOutWS.iTakeOutSoapClient()
            client.InnerChannel.OperationTimeout = client.Endpoint.Binding.SendTimeout
            client.updateBooking("YOUR_SHOP_ID", Common.Constants.iTakeOut, bookingID, 1)
            client.Close()
        Else
            frmError.lblError.Text = "ERROR. We can't add your booking at this time!"
            frmError.ShowDialog()
        End If

    End Sub


    ''' <summary>
    ''' Maps t_hour to the three half-hour slot columns starting at that hour, which covers the
    ''' 1.5-hour duration set in doAddBooking, and returns the tail of the insert. At 23 only two
    ''' slots are marked and at 23.5 only one, since no later columns are named. An hour below 7,
    ''' such as 0.5 from 12:30 AM, matches no branch and returns an empty string.
    ''' </summary>
    Function returnInsertSQL(ByVal newID As Integer)
        Dim SQL As String = ""
        If t_hour = 7 Then
            SQL = "t_7, t_7_half, t_8) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 7.5 Then
            SQL = "t_7_half, t_8, t_8_half) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 8 Then
            SQL = "t_8, t_8_half, t_9) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 8.5 Then
            SQL = "t_8_half, t_9, t_9_half) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 9 Then
            SQL = "t_9, t_9_half, t_10) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 9.5 Then
            SQL = "t_9_half, t_10, t_10_half) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 10 Then
            SQL = "t_10, t_10_half, t_11) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 10.5 Then
            SQL = "t_10_half, t_11, t_11_half) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 11 Then
            SQL = "t_11, t_11_half, t_12) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 11.5 Then
            SQL = "t_11_half, t_12, t_12_half) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 12 Then
            SQL = "t_12, t_12_half, t_13) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 12.5 Then
            SQL = "t_12_half, t_13, t_13_half) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 13 Then
            SQL = "t_13, t_13_half, t_14) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 13.5 Then
            SQL = "t_13_half, t_14, t_14_half) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 14 Then
            SQL = "t_14, t_14_half, t_15) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 14.5 Then
            SQL = "t_14_half, t_15, t_15_half) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 15 Then
            SQL = "t_15, t_15_half, t_16) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 15.5 Then
            SQL = "t_15_half, t_16, t_16_half) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 16 Then
            SQL = "t_16, t_16_half, t_17) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 16.5 Then
            SQL = "t_16_half, t_17, t_17_half) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 17 Then
            SQL = "t_17, t_17_half, t_18) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 17.5 Then
            SQL = "t_17_half, t_18, t_18_half) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 18 Then
            SQL = "t_18, t_18_half, t_19) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 18.5 Then
            SQL = "t_18_half, t_19, t_19_half) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 19 Then
            SQL = "t_19, t_19_half, t_20) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 19.5 Then
            SQL = "t_19_half, t_20, t_20_half) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 20 Then
            SQL = "t_20, t_20_half, t_21) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 20.5 Then
            SQL = "t_20_half, t_21, t_21_half) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 21 Then
            SQL = "t_21, t_21_half, t_22) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 21.5 Then
            SQL = "t_21_half, t_22, t_22_half) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 22 Then
            SQL = "t_22, t_22_half, t_23) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 22.5 Then
            SQL = "t_22_half,t_23, t_23_half) values (" & newID & ", 1,1,1)"
        ElseIf t_hour = 23 Then
            SQL = "t_23, t_23_half) values (" & newID & ", 1, 1)"
        ElseIf t_hour = 23.5 Then
            SQL = "t_23_half) values (" & newID & ", 1)"
        End If
        Return SQL
    End Function

    ''' <summary>
    ''' Polls the service again so frmMain.areThereNewAppBookings matches what is still pending
    ''' after this form's update.
    ''' </summary>
    Public Sub doRefreshBeforeClosing()
        checkForNewAppBookings()
    End Sub


End Class
