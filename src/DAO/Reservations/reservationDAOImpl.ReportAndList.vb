Imports System.Data.SqlClient

Namespace DAO.Reservations

    Partial Public Class reservationDAOImpl
        Implements reservationDAO

        ''' <summary>
        ''' Returns one row per booking shown between the two dates, with every field already turned
        ''' into display text. If the query fails, the error is logged and rethrown.
        ''' </summary>
        Public Function getReservationReport(dateFrom As String, dateTo As String) As System.Collections.Generic.List(Of JALRATIX.DTO.Reservations.reservationReportDTO) Implements reservationDAO.getReservationReport

            Dim SQLstr As String

            SQLstr = ""
            ' The five derived tables are listed with commas and tied together only by the WHERE
            ' clause at the end. XX.* supplies reservationID and the 34 slot flags that are read
            ' further down.
            SQLstr &= " Select XX.*, ZZ.tableName, X.theDate, X.t_notes, X.t_kitchenNotes, X.t_duration, Y.t_name, Y.t_contact, Y.t_email, Y.t_covers, Z.t_name as t_staff From"
            ' The booking date is rebuilt from its year, month and day parts, so it has no time
            ' part and BETWEEN includes both end dates. A dateTo of a given day at midnight still
            ' takes that whole day.
            SQLstr &= vbCrLf & " (Select CAST(CAST(t_year AS varchar) + '-' + CAST(t_month AS varchar) + '-' + CAST(t_day AS varchar) AS DATETIME) as theDate, ID, t_staffID, tableID, t_notes, isnull(t_kitchenNotes, '') as t_kitchenNotes, t_duration from reservations where t_show = 1 and CAST(CAST(t_year AS varchar) + '-' + CAST(t_month AS varchar) + '-' + CAST(t_day AS varchar) AS DATETIME) between @dateFrom and @dateTo) X,"
            ' Contacts are matched on reservationID, so a booking with two contact rows would
            ' appear twice in the report, once for each contact.
            SQLstr &= vbCrLf & " (Select reservationID, t_name, t_contact, t_email, t_covers from reservationContacts) Y,"
            ' The staff name comes out as t_staff in the outer select. This keeps it apart from
            ' the guest's t_name, because the reader looks up columns by name.
            SQLstr &= vbCrLf & " (SELECT [t_staffID],[t_name] FROM[staff]) Z,"
            ' The booking's tableID is matched against tableNumber here, and only the tableName
            ' text reaches the report.
            SQLstr &= vbCrLf & " (SELECT [tableNumber],[tableName] FROM [tableRename]) ZZ,"
            ' ISNULL turns empty slot flags into 0, so the "= 1" tests below never meet DBNull.
            SQLstr &= vbCrLf & " (SELECT reservationID,isnull(t_7, 0) as t_7,isnull(t_7_half, 0) as t_7_half,isnull(t_8, 0) as t_8,isnull(t_8_half, 0) as t_8_half,isnull(t_9, 0) as t_9,isnull(t_9_half, 0) as t_9_half,isnull(t_10, 0) as t_10,isnull(t_10_half, 0) as t_10_half,isnull(t_11, 0) as t_11,isnull(t_11_half, 0) as t_11_half,isnull(t_12, 0) as t_12,isnull(t_12_half, 0) as t_12_half,isnull(t_13, 0) as t_13,isnull(t_13_half, 0) as t_13_half,isnull(t_14, 0) as t_14,isnull(t_14_half, 0) as t_14_half,isnull(t_15, 0) as t_15,isnull(t_15_half, 0) as t_15_half,isnull(t_16, 0) as t_16,isnull(t_16_half, 0) as t_16_half,isnull(t_17, 0) as t_17,isnull(t_17_half, 0) as t_17_half,isnull(t_18, 0) as t_18,isnull(t_18_half, 0) as t_18_half,isnull(t_19, 0) as t_19,isnull(t_19_half, 0) as t_19_half,isnull(t_20, 0) as t_20,isnull(t_20_half, 0) as t_20_half,isnull(t_21, 0) as t_21,isnull(t_21_half, 0) as t_21_half,isnull(t_22, 0) as t_22,isnull(t_22_half, 0) as t_22_half,isnull(t_23, 0) as t_23,isnull(t_23_half, 0) as t_23_half FROM reservationTime) XX"
            ' These are inner joins. A booking with no contact row, staff row, table rename or
            ' time row is left out of the report.
            SQLstr &= vbCrLf & " where X.ID = Y.reservationID and X.t_staffID = Z.t_staffID and X.tableID = ZZ.tableNumber and X.ID = XX.reservationID order by theDate ASC"

            ' The command uses the class-level DBConnection, which is opened inside the Try and
            ' closed in Finally. SqlConnection.Open throws if the connection is already open, so
            ' this method expects it to be closed on entry.
            Dim SQLcmd As SqlCommand = New SqlCommand(SQLstr, DBConnection)
            ' Null arguments are sent as empty strings so that a parameter value is always
            ' supplied.
            SQLcmd.Parameters.AddWithValue("@dateFrom", If(dateFrom, ""))
            ' Both dates go in as strings. SQL Server converts them when it compares them with the
            ' DATETIME built in the query, so the caller's text must be in a form the server can
            ' read as a date.
            SQLcmd.Parameters.AddWithValue("@dateTo", If(dateTo, ""))
            Dim myReader As SqlDataReader
            Dim reportList As System.Collections.Generic.List(Of JALRATIX.DTO.Reservations.reservationReportDTO)

            ' The list is created before the query runs, so a range with no matching bookings
            ' returns an empty list rather than Nothing.
            reportList = New System.Collections.Generic.List(Of JALRATIX.DTO.Reservations.reservationReportDTO)
            Dim t_report As JALRATIX.DTO.Reservations.reservationReportDTO

            Try
                SQLcmd.Connection.Open()
                myReader = SQLcmd.ExecuteReader()
                ' Each row read becomes one report entry. Read returns False after the last row,
                ' which ends the loop.
                Do While myReader.Read()

                    ' A new DTO is created for each row, so list entries never share one object.
                    t_report = New JALRATIX.DTO.Reservations.reservationReportDTO

                    t_report.Covers = myReader.Item("t_covers")
                    ' An empty email is shown as "-" so the report has no blank email cell.
                    If myReader.Item("t_email") = "" Then
                        t_report.Email = "-"
                    Else
                        t_report.Email = myReader.Item("t_email")
                    End If
                    ' A note that is empty in the table shows as "-". A note made only of line
                    ' breaks passes this test and becomes an empty string after the Replace below.
                    If myReader.Item("t_notes") = "" Then
                        t_report.Notes = "-"
                    Else
                        ' Line breaks are removed so each note prints on a single line.
                        t_report.Notes = myReader.Item("t_notes").ToString.Replace(vbCrLf, "")
                    End If
                    ' Kitchen notes are appended even when Notes is "-". That gives "- KITCHEN
                    ' NOTES: ..." for a booking with only kitchen notes.
                    If Not myReader.Item("t_kitchenNotes") = "" Then
                        ' Only CR LF pairs are removed. A lone line feed stays in the kitchen note
                        ' text.
                        t_report.Notes &= " KITCHEN NOTES: " & myReader.Item("t_kitchenNotes").ToString.Replace(vbCrLf, "")
                    End If
                    ' The guest name comes from the contact table. The staff name on the next line
                    ' uses the t_staff alias from the query.
                    t_report.Customer = myReader.Item("t_name")
                    t_report.Staff = myReader.Item("t_staff")
                    t_report.Table = myReader.Item("tableName")
                    ' The rebuilt booking date is formatted as a two-digit day, a short month
                    ' name, a comma and a four-digit year, so the fifth of March prints as "05
                    ' Mar," followed by the year. The month name follows the current culture.
                    t_report.Booking_Date = Format(myReader.Item("theDate"), "dd MMM, yyyy")
                    ' The contact is shown in brackets. An empty contact becomes "-".
                    If Not myReader.Item("t_contact") = "" Then
                        t_report.Contact = "(" & myReader.Item("t_contact") & ")"
                    Else
                        t_report.Contact = "-"
                    End If


                        ' A duration outside these six values leaves Duration unset.
                        If myReader.Item("t_duration") = "0.5" Then
                            t_report.Duration = "30 Mins"
                        ElseIf myReader.Item("t_duration") = "1" Then
                            t_report.Duration = "1 Hr"
                        ElseIf myReader.Item("t_duration") = "1.5" Then
                            ' Half-hour durations keep the decimal in the text, so 1.5 becomes
                            ' "1.5 Hrs" rather than hours and minutes.
                            t_report.Duration = "1.5 Hrs"
                        ElseIf myReader.Item("t_duration") = "2" Then
                            t_report.Duration = "2 Hrs"
                        ElseIf myReader.Item("t_duration") = "2.5" Then
                            t_report.Duration = "2.5 Hrs"
                        ElseIf myReader.Item("t_duration") = "3" Then
                            t_report.Duration = "3 Hrs"
                        End If


                    ' Only the first flagged slot in this chain sets the start. A booking that
                    ' spans several half-hour slots therefore gets its earliest one. If no slot is
                    ' flagged, Starting is left unset. A half hour is stored as the hour times 100
                    ' plus 50, so 19:30 becomes 1950 and the values rise with the time of day.
                    If myReader.Item("t_7") = 1 Then
                        ' The slot checks run from 7:00 upward, and that order is what makes the
                        ' first match the earliest slot.
                        t_report.Starting = 700
                    ElseIf myReader.Item("t_7_half") = 1 Then
                        t_report.Starting = 750
                    ElseIf myReader.Item("t_8") = 1 Then
                        t_report.Starting = 800
                    ElseIf myReader.Item("t_8_half") = 1 Then
                        t_report.Starting = 850
                    ElseIf myReader.Item("t_9") = 1 Then
                        t_report.Starting = 900
                    ElseIf myReader.Item("t_9_half") = 1 Then
                        t_report.Starting = 950
                    ElseIf myReader.Item("t_10") = 1 Then
                        t_report.Starting = 1000
                    ElseIf myReader.Item("t_10_half") = 1 Then
                        t_report.Starting = 1050
                    ElseIf myReader.Item("t_11") = 1 Then
                        t_report.Starting = 1100
                    ElseIf myReader.Item("t_11_half") = 1 Then
                        t_report.Starting = 1150
                    ElseIf myReader.Item("t_12") = 1 Then
                        t_report.Starting = 1200
                    ElseIf myReader.Item("t_12_half") = 1 Then
                        t_report.Starting = 1250
                    ElseIf myReader.Item("t_13") = 1 Then
                        t_report.Starting = 1300
                    ElseIf myReader.Item("t_13_half") = 1 Then
                        t_report.Starting = 1350
                    ElseIf myReader.Item("t_14") = 1 Then
                        t_report.Starting = 1400
                    ElseIf myReader.Item("t_14_half") = 1 Then
                        t_report.Starting = 1450
                    ElseIf myReader.Item("t_15") = 1 Then
                        t_report.Starting = 1500
                    ElseIf myReader.Item("t_15_half") = 1 Then
                        t_report.Starting = 1550
                    ElseIf myReader.Item("t_16") = 1 Then
                        t_report.Starting = 1600
                    ElseIf myReader.Item("t_16_half") = 1 Then
                        t_report.Starting = 1650
                    ElseIf myReader.Item("t_17") = 1 Then
                        t_report.Starting = 1700
                    ElseIf myReader.Item("t_17_half") = 1 Then
                        t_report.Starting = 1750
                    ElseIf myReader.Item("t_18") = 1 Then
                        t_report.Starting = 1800
                    ElseIf myReader.Item("t_18_half") = 1 Then
                        t_report.Starting = 1850
                    ElseIf myReader.Item("t_19") = 1 Then
                        t_report.Starting = 1900
                    ElseIf myReader.Item("t_19_half") = 1 Then
                        t_report.Starting = 1950
                    ElseIf myReader.Item("t_20") = 1 Then
                        t_report.Starting = 2000
                    ElseIf myReader.Item("t_20_half") = 1 Then
                        t_report.Starting = 2050
                    ElseIf myReader.Item("t_21") = 1 Then
                        t_report.Starting = 2100
                    ElseIf myReader.Item("t_21_half") = 1 Then
                        t_report.Starting = 2150
                    ElseIf myReader.Item("t_22") = 1 Then
                        t_report.Starting = 2200
                    ElseIf myReader.Item("t_22_half") = 1 Then
                        t_report.Starting = 2250
                    ElseIf myReader.Item("t_23") = 1 Then
                        t_report.Starting = 2300
                    ElseIf myReader.Item("t_23_half") = 1 Then
                        t_report.Starting = 2350
                    End If

                    ' Every row is added, including rows whose Duration or Starting was never set.
                    reportList.Add(t_report)
                Loop
            Catch ex As Exception
                ' The "I10" prefix marks errors logged from the report query. The "I11" prefix in
                ' getAllReservations marks the panel query. The error is then rethrown, so the
                ' caller never receives a partial or empty list as if it were complete.
                errorDAO.insertError("I10 " & ex.Message)
                ' A bare Throw rethrows the same exception with its original stack trace. The
                ' Finally block still closes the connection first, and the sort and time
                ' conversion below are skipped.
                Throw
            Finally
                ' This runs on success and on failure, so the connection is released before the
                ' list is sorted and converted.
                SQLcmd.Connection.Close()
            End Try

            'Change Starting
            Call reportList.Sort(New sortByReservation("Starting"))

            ' The sort above runs while Starting still holds the numeric codes, so whatever
            ' comparison sortByReservation applies sees values like 950 and 1300 rather than
            ' display text. List.Sort is not stable, so bookings with the same start code need not
            ' keep the date order returned by the query.
            For x = 0 To reportList.Count - 1

                ' Only the 34 codes set above are matched. Any other value is left as it is.
                If reportList.Item(x).Starting = 700 Then
                    ' Each code maps to a clock label. The hundreds give the hour and a trailing
                    ' 50 gives half past, so 750 becomes "7.30 AM". The same Starting property
                    ' that held the number now holds the text.
                    reportList.Item(x).Starting = "7.00 AM"
                ElseIf reportList.Item(x).Starting = 750 Then
                    reportList.Item(x).Starting = "7.30 AM"
                ElseIf reportList.Item(x).Starting = 800 Then
                    reportList.Item(x).Starting = "8.00 AM"
                ElseIf reportList.Item(x).Starting = 850 Then
                    reportList.Item(x).Starting = "8.30 AM"
                ElseIf reportList.Item(x).Starting = 900 Then
                    reportList.Item(x).Starting = "9.00 AM"
                ElseIf reportList.Item(x).Starting = 950 Then
                    reportList.Item(x).Starting = "9.30 AM"
                ElseIf reportList.Item(x).Starting = 1000 Then
                    reportList.Item(x).Starting = "10.00 AM"
                ElseIf reportList.Item(x).Starting = 1050 Then
                    reportList.Item(x).Starting = "10.30 AM"
                ElseIf reportList.Item(x).Starting = 1100 Then
                    reportList.Item(x).Starting = "11.00 AM"
                ElseIf reportList.Item(x).Starting = 1150 Then
                    reportList.Item(x).Starting = "11.30 AM"
                ElseIf reportList.Item(x).Starting = 1200 Then
                    ' Noon is labelled PM. From 1300 on, 12 is taken off the hour, so 1300 becomes
                    ' "1.00 PM" and 1950 becomes "7.30 PM".
                    reportList.Item(x).Starting = "12.00 PM"
                ElseIf reportList.Item(x).Starting = 1250 Then
                    reportList.Item(x).Starting = "12.30 PM"
                ElseIf reportList.Item(x).Starting = 1300 Then
                    reportList.Item(x).Starting = "1.00 PM"
                ElseIf reportList.Item(x).Starting = 1350 Then
                    reportList.Item(x).Starting = "1.30 PM"
                ElseIf reportList.Item(x).Starting = 1400 Then
                    reportList.Item(x).Starting = "2.00 PM"
                ElseIf reportList.Item(x).Starting = 1450 Then
                    reportList.Item(x).Starting = "2.30 PM"
                ElseIf reportList.Item(x).Starting = 1500 Then
                    reportList.Item(x).Starting = "3.00 PM"
                ElseIf reportList.Item(x).Starting = 1550 Then
                    reportList.Item(x).Starting = "3.30 PM"
                ElseIf reportList.Item(x).Starting = 1600 Then
                    reportList.Item(x).Starting = "4.00 PM"
                ElseIf reportList.Item(x).Starting = 1650 Then
                    reportList.Item(x).Starting = "4.30 PM"
                ElseIf reportList.Item(x).Starting = 1700 Then
                    reportList.Item(x).Starting = "5.00 PM"
                ElseIf reportList.Item(x).Starting = 1750 Then
                    reportList.Item(x).Starting = "5.30 PM"
                ElseIf reportList.Item(x).Starting = 1800 Then
                    reportList.Item(x).Starting = "6.00 PM"
                ElseIf reportList.Item(x).Starting = 1850 Then
                    reportList.Item(x).Starting = "6.30 PM"
                ElseIf reportList.Item(x).Starting = 1900 Then
                    reportList.Item(x).Starting = "7.00 PM"
                ElseIf reportList.Item(x).Starting = 1950 Then
                    reportList.Item(x).Starting = "7.30 PM"
                ElseIf reportList.Item(x).Starting = 2000 Then
                    reportList.Item(x).Starting = "8.00 PM"
                ElseIf reportList.Item(x).Starting = 2050 Then
                    reportList.Item(x).Starting = "8.30 PM"
                ElseIf reportList.Item(x).Starting = 2100 Then
                    reportList.Item(x).Starting = "9.00 PM"
                ElseIf reportList.Item(x).Starting = 2150 Then
                    reportList.Item(x).Starting = "9.30 PM"
                ElseIf reportList.Item(x).Starting = 2200 Then
                    reportList.Item(x).Starting = "10.00 PM"
                ElseIf reportList.Item(x).Starting = 2250 Then
                    reportList.Item(x).Starting = "10.30 PM"
                ElseIf reportList.Item(x).Starting = 2300 Then
                    reportList.Item(x).Starting = "11.00 PM"
                ElseIf reportList.Item(x).Starting = 2350 Then
                    reportList.Item(x).Starting = "11.30 PM"
                End If
            Next

            ' The list is in Starting order. Each entry's Starting is now text wherever its code
            ' was one of the 34 listed above.
            Return reportList
        End Function

        ''' <summary>
        ''' Returns two fixed sample bookings for the panel, not stored reservations. If the query
        ''' fails, the list comes back empty.
        ''' </summary>
        Public Function getAllReservations() As System.Collections.Generic.List(Of JALRATIX.DTO.Reservations.reservationPanelDTO) Implements reservationDAO.getAllReservations

            Dim SQLstr As String

            ' The staff count only checks that the database answers. The entries built below do
            ' not depend on its value.
            SQLstr = "select count(*) from staff"

            ' This uses the same class-level DBConnection as getReservationReport. Because Open
            ' throws on a connection that is already open, the two methods cannot both hold it
            ' open at once.
            Dim SQLcmd As SqlCommand = New SqlCommand(SQLstr, DBConnection)
            Dim myReader As SqlDataReader

            ' The list is created before the Try, so a failed query still returns it, empty.
            Dim resList As New System.Collections.Generic.List(Of JALRATIX.DTO.Reservations.reservationPanelDTO)
            Dim tempDTO As JALRATIX.DTO.Reservations.reservationPanelDTO
            Try
                SQLcmd.Connection.Open()
                myReader = SQLcmd.ExecuteReader()
                ' COUNT(*) always returns exactly one row, so this loop runs once and adds both
                ' samples a single time. The count value itself is never read.
                Do While myReader.Read()
                    tempDTO = New JALRATIX.DTO.Reservations.reservationPanelDTO
                    ' Every field is set as text, including covers and phone.
                    tempDTO.t_coversProperty = "5"
                    tempDTO.t_nameProperty = "Sample Guest"
                    tempDTO.t_phoneProperty = "0400000000"
                    tempDTO.t_tableProperty = "A1303"
                    ' Times are free text with a start and an end, unlike the single Starting
                    ' value in the report.
                    tempDTO.t_timeProperty = "9:30am - 12:15pm"

                    resList.Add(tempDTO)

                    tempDTO = New JALRATIX.DTO.Reservations.reservationPanelDTO
                    tempDTO.t_coversProperty = "1"
                    tempDTO.t_nameProperty = "Test Diner"
                    tempDTO.t_phoneProperty = "0400000000"
                    tempDTO.t_tableProperty = "A1201"
                    tempDTO.t_timeProperty = "5:30pm - 6:15pm"

                    resList.Add(tempDTO)

                Loop
            Catch ex As Exception
                ' The error is logged with the I11 prefix and not rethrown. Control then passes
                ' through Finally to the Return with whatever the list holds, which is empty if
                ' the failure came before the first Read.
                errorDAO.insertError("I11 " & ex.Message)
            Finally
                ' The connection is closed on both paths, so the shared DBConnection is closed
                ' again for the next call that opens it.
                SQLcmd.Connection.Close()
            End Try

            ' The list holds the two sample entries on success and none after a logged failure.
            Return resList
        End Function
    End Class
End Namespace
