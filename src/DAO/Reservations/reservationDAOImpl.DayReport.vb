' Builds the reservation report for a single day. One SQL query joins the shown reservations for
' the requested day with their contact, staff, table name and half-hour slot rows. Each result row
' becomes a reservationReportDTO holding display-ready text. The start time is first stored as a
' numeric code so the list can be sorted by time; after sorting, each code is replaced by a clock
' label. Errors are logged through errorDAO and rethrown, and DBConnection is closed in Finally
' whether or not the read succeeds.
Imports JALRATIX.DTO.Reservations
Imports System.Data.SqlClient
Imports JALRATIX.DAO.TableCharts
Imports JALRATIX.DAO.Staffs
Imports JALRATIX.DTO.Staffs
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports JALRATIX.DTO.TableCharts

Namespace DAO.Reservations
    Partial Public Class reservationDAOImpl
        Implements reservationDAO
        ''' <summary>
        ''' Only dateFrom selects the day: its year, month and day are read with CDate, so it must
        ''' be a string CDate can parse. The returned list is sorted by start slot, and each item's
        ''' Starting holds a label such as "6.30 PM".
        ''' </summary>
        Public Function getReservationReportForOneDay(ByVal dateFrom As String, ByVal dateTo As String) As List(Of reservationReportDTO) Implements reservationDAO.getReservationReportForOneDay
            ' The query joins five derived tables, X, Y, Z, ZZ and XX, through the WHERE clause,
            ' so they behave as inner joins.
            Dim qrStr As String = ""

            qrStr &= " Select XX.*, ZZ.tableName, X.theDate, X.t_notes, X.t_kitchenNotes, X.t_duration, Y.t_name, Y.t_contact, Y.t_email, Y.t_covers, Z.t_name as t_staff From"
            ' The day is matched on the separate t_year, t_month and t_day integer columns, and
            ' only rows with t_show = 1 are kept. theDate is rebuilt from those parts as a "y-m-d"
            ' string cast to DATETIME, so it carries no time of day.
            qrStr &= vbCrLf & " (Select CAST(CAST(t_year AS varchar) + '-' + CAST(t_month AS varchar) + '-' + CAST(t_day AS varchar) AS DATETIME) as theDate, ID, t_staffID, tableID, t_notes, isnull(t_kitchenNotes, '') as t_kitchenNotes, t_duration from reservations where t_show = 1 and t_year = " & Year(CDate(dateFrom)) & " and t_month = " & Month(CDate(dateFrom)) & " and t_day = " & CDate(dateFrom).Day & ") X,"
            ' Y, Z and ZZ are joined by equality. A reservation with no contact row, no matching
            ' staff ID or no tableRename entry is silently left out of the report.
            qrStr &= vbCrLf & " (Select reservationID, t_name, t_contact, t_email, t_covers from reservationContacts) Y,"
            qrStr &= vbCrLf & " (SELECT [t_staffID],[t_name] FROM[staff]) Z,"
            qrStr &= vbCrLf & " (SELECT [tableNumber],[tableName] FROM [tableRename]) ZZ,"
            ' Each slot column is wrapped in isnull(…, 0). A slot that was never set then reads as
            ' 0 rather than DBNull, so the "= 1" tests below can be evaluated.
            qrStr &= vbCrLf & " (SELECT reservationID,isnull(t_7, 0) as t_7,isnull(t_7_half, 0) as t_7_half,isnull(t_8, 0) as t_8,isnull(t_8_half, 0) as t_8_half,isnull(t_9, 0) as t_9,isnull(t_9_half, 0) as t_9_half,isnull(t_10, 0) as t_10,isnull(t_10_half, 0) as t_10_half,isnull(t_11, 0) as t_11,isnull(t_11_half, 0) as t_11_half,isnull(t_12, 0) as t_12,isnull(t_12_half, 0) as t_12_half,isnull(t_13, 0) as t_13,isnull(t_13_half, 0) as t_13_half,isnull(t_14, 0) as t_14,isnull(t_14_half, 0) as t_14_half,isnull(t_15, 0) as t_15,isnull(t_15_half, 0) as t_15_half,isnull(t_16, 0) as t_16,isnull(t_16_half, 0) as t_16_half,isnull(t_17, 0) as t_17,isnull(t_17_half, 0) as t_17_half,isnull(t_18, 0) as t_18,isnull(t_18_half, 0) as t_18_half,isnull(t_19, 0) as t_19,isnull(t_19_half, 0) as t_19_half,isnull(t_20, 0) as t_20,isnull(t_20_half, 0) as t_20_half,isnull(t_21, 0) as t_21,isnull(t_21_half, 0) as t_21_half,isnull(t_22, 0) as t_22,isnull(t_22_half, 0) as t_22_half,isnull(t_23, 0) as t_23,isnull(t_23_half, 0) as t_23_half FROM reservationTime) XX"
            ' Every row shares the same date, so ORDER BY theDate does not fix the final order.
            ' That is decided by the Sort call after the reader loop.
            qrStr &= vbCrLf & " where X.ID = Y.reservationID and X.t_staffID = Z.t_staffID and X.tableID = ZZ.tableNumber and X.ID = XX.reservationID order by theDate ASC"
            Dim DBCommand As New SqlCommand(qrStr, DBConnection)
            Dim returnValue As New List(Of reservationReportDTO)
            Try
                ' The connection is opened here and closed in Finally. No other exit path leaves
                ' it open.
                DBCommand.Connection.Open()
                Dim DBReader = DBCommand.ExecuteReader
                Do While DBReader.Read
                    Dim reportDto As New reservationReportDTO()
                    ' Columns are read by name with late-bound comparisons. A renamed or missing
                    ' column fails at run time and goes to the Catch block.
                    reportDto.Covers = DBReader("t_covers")
                    ' An empty email is shown as "-" so the report never has a blank cell.
                    If DBReader("t_email") = "" Then
                        reportDto.Email = "-"
                    Else
                        reportDto.Email = DBReader("t_email")
                    End If
                    If DBReader("t_notes") = "" Then
                        reportDto.Notes = "-"
                    Else
                        ' CRLF pairs are removed so the notes stay on one report line.
                        reportDto.Notes = DBReader("t_notes").ToString.Replace(vbCrLf, "")
                    End If
                    ' Kitchen notes are appended after the ordinary notes, even when those are
                    ' "-". Empty notes with kitchen notes "no nuts" give "- KITCHEN NOTES: no
                    ' nuts".
                    If Not DBReader("t_kitchenNotes") = "" Then
                        reportDto.Notes &= " KITCHEN NOTES: " & DBReader("t_kitchenNotes").ToString.Replace(vbCrLf, "")
                    End If
                    reportDto.Customer = DBReader("t_name")
                    reportDto.Staff = DBReader("t_staff")
                    reportDto.Table = DBReader("tableName")
                    reportDto.Booking_Date = Format(DBReader("theDate"), "dd MMM, yyyy")
                    ' A non-empty contact is wrapped in parentheses, so "0123" becomes "(0123)".
                    ' An empty contact becomes "-".
                    If DBReader("t_contact") <> "" Then
                        reportDto.Contact = "(" & DBReader("t_contact") & ")"
                    Else
                        reportDto.Contact = "-"
                    End If
                    ' t_duration is compared as text against six fixed values, from half an hour
                    ' to three hours in 0.5 steps. Any other value, such as "3.5", matches no
                    ' branch and leaves Duration unset.
                    If DBReader("t_duration") = "0.5" Then
                        reportDto.Duration = "30 Mins"
                    ElseIf DBReader("t_duration") = "1" Then
                        reportDto.Duration = "1 Hr"
                    ElseIf DBReader("t_duration") = "1.5" Then
                        reportDto.Duration = "1.5 Hrs"
                    ElseIf DBReader("t_duration") = "2" Then
                        reportDto.Duration = "2 Hrs"
                    ElseIf DBReader("t_duration") = "2.5" Then
                        reportDto.Duration = "2.5 Hrs"
                    ElseIf DBReader("t_duration") = "3" Then
                        reportDto.Duration = "3 Hrs"
                    End If
                    ' The slots are tested in time order, and the first flagged one wins, so
                    ' Starting is the earliest flagged half-hour. A half-hour is coded as the hour
                    ' times 100 plus 50. With t_8_half = 1 and t_9 = 1 the result is 850, which
                    ' sorts between 800 and 900. If no slot is flagged, Starting keeps its
                    ' default.
                    If DBReader("t_7") = 1 Then
                        reportDto.Starting = 700
                    ElseIf DBReader("t_7_half") = 1 Then
                        reportDto.Starting = 750
                    ElseIf DBReader("t_8") = 1 Then
                        reportDto.Starting = 800
                    ElseIf DBReader("t_8_half") = 1 Then
                        reportDto.Starting = 850
                    ElseIf DBReader("t_9") = 1 Then
                        reportDto.Starting = 900
                    ElseIf DBReader("t_9_half") = 1 Then
                        reportDto.Starting = 950
                    ElseIf DBReader("t_10") = 1 Then
                        reportDto.Starting = 1000
                    ElseIf DBReader("t_10_half") = 1 Then
                        reportDto.Starting = 1050
                    ElseIf DBReader("t_11") = 1 Then
                        reportDto.Starting = 1100
                    ElseIf DBReader("t_11_half") = 1 Then
                        reportDto.Starting = 1150
                    ElseIf DBReader("t_12") = 1 Then
                        reportDto.Starting = 1200
                    ElseIf DBReader("t_12_half") = 1 Then
                        reportDto.Starting = 1250
                    ElseIf DBReader("t_13") = 1 Then
                        reportDto.Starting = 1300
                    ElseIf DBReader("t_13_half") = 1 Then
                        reportDto.Starting = 1350
                    ElseIf DBReader("t_14") = 1 Then
                        reportDto.Starting = 1400
                    ElseIf DBReader("t_14_half") = 1 Then
                        reportDto.Starting = 1450
                    ElseIf DBReader("t_15") = 1 Then
                        reportDto.Starting = 1500
                    ElseIf DBReader("t_15_half") = 1 Then
                        reportDto.Starting = 1550
                    ElseIf DBReader("t_16") = 1 Then
                        reportDto.Starting = 1600
                    ElseIf DBReader("t_16_half") = 1 Then
                        reportDto.Starting = 1650
                    ElseIf DBReader("t_17") = 1 Then
                        reportDto.Starting = 1700
                    ElseIf DBReader("t_17_half") = 1 Then
                        reportDto.Starting = 1750
                    ElseIf DBReader("t_18") = 1 Then
                        reportDto.Starting = 1800
                    ElseIf DBReader("t_18_half") = 1 Then
                        reportDto.Starting = 1850
                    ElseIf DBReader("t_19") = 1 Then
                        reportDto.Starting = 1900
                    ElseIf DBReader("t_19_half") = 1 Then
                        reportDto.Starting = 1950
                    ElseIf DBReader("t_20") = 1 Then
                        reportDto.Starting = 2000
                    ElseIf DBReader("t_20_half") = 1 Then
                        reportDto.Starting = 2050
                    ElseIf DBReader("t_21") = 1 Then
                        reportDto.Starting = 2100
                    ElseIf DBReader("t_21_half") = 1 Then
                        reportDto.Starting = 2150
                    ElseIf DBReader("t_22") = 1 Then
                        reportDto.Starting = 2200
                    ElseIf DBReader("t_22_half") = 1 Then
                        reportDto.Starting = 2250
                    ElseIf DBReader("t_23") = 1 Then
                        reportDto.Starting = 2300
                    ElseIf DBReader("t_23_half") = 1 Then
                        reportDto.Starting = 2350
                    End If
                    ' Each row is added only after every field is set, so a failure partway
                    ' through a row never adds a half-filled DTO.
                    returnValue.Add(reportDto)
                Loop
            Catch ex As Exception
                ' Failures are logged with the "I10" prefix and then rethrown, so the caller never
                ' receives a partial or empty list as if it were complete.
                errorDAO.insertError("I10 " & ex.Message)
                Throw
            Finally
                ' Closing the connection here ends the reader's use of it, and it runs before the
                ' sort and conversion, which need no database access.
                DBCommand.Connection.Close()
            End Try
            ' The sort has to run while Starting still holds the numeric codes. Sorting after the
            ' labels are set would compare text such as "10.00 AM" with "7.00 AM" instead of
            ' times.
            returnValue.Sort(New sortByReservation("Starting"))
            ' Each numeric code is mapped back to a 12-hour label: 1350 becomes "1.30 PM", 1200
            ' becomes "12.00 PM" and 750 becomes "7.30 AM". The 50 suffix always turns into ".30".
            For i = 0 To returnValue.Count - 1
                ' Codes outside the 700–2350 table, such as an unset default, match no branch and
                ' keep their value.
                If returnValue(i).Starting = 700 Then
                    returnValue(i).Starting = "7.00 AM"
                ElseIf returnValue(i).Starting = 750 Then
                    returnValue(i).Starting = "7.30 AM"
                ElseIf returnValue(i).Starting = 800 Then
                    returnValue(i).Starting = "8.00 AM"
                ElseIf returnValue(i).Starting = 850 Then
                    returnValue(i).Starting = "8.30 AM"
                ElseIf returnValue(i).Starting = 900 Then
                    returnValue(i).Starting = "9.00 AM"
                ElseIf returnValue(i).Starting = 950 Then
                    returnValue(i).Starting = "9.30 AM"
                ElseIf returnValue(i).Starting = 1000 Then
                    returnValue(i).Starting = "10.00 AM"
                ElseIf returnValue(i).Starting = 1050 Then
                    returnValue(i).Starting = "10.30 AM"
                ElseIf returnValue(i).Starting = 1100 Then
                    returnValue(i).Starting = "11.00 AM"
                ElseIf returnValue(i).Starting = 1150 Then
                    returnValue(i).Starting = "11.30 AM"
                ElseIf returnValue(i).Starting = 1200 Then
                    returnValue(i).Starting = "12.00 PM"
                ElseIf returnValue(i).Starting = 1250 Then
                    returnValue(i).Starting = "12.30 PM"
                ElseIf returnValue(i).Starting = 1300 Then
                    returnValue(i).Starting = "1.00 PM"
                ElseIf returnValue(i).Starting = 1350 Then
                    returnValue(i).Starting = "1.30 PM"
                ElseIf returnValue(i).Starting = 1400 Then
                    returnValue(i).Starting = "2.00 PM"
                ElseIf returnValue(i).Starting = 1450 Then
                    returnValue(i).Starting = "2.30 PM"
                ElseIf returnValue(i).Starting = 1500 Then
                    returnValue(i).Starting = "3.00 PM"
                ElseIf returnValue(i).Starting = 1550 Then
                    returnValue(i).Starting = "3.30 PM"
                ElseIf returnValue(i).Starting = 1600 Then
                    returnValue(i).Starting = "4.00 PM"
                ElseIf returnValue(i).Starting = 1650 Then
                    returnValue(i).Starting = "4.30 PM"
                ElseIf returnValue(i).Starting = 1700 Then
                    returnValue(i).Starting = "5.00 PM"
                ElseIf returnValue(i).Starting = 1750 Then
                    returnValue(i).Starting = "5.30 PM"
                ElseIf returnValue(i).Starting = 1800 Then
                    returnValue(i).Starting = "6.00 PM"
                ElseIf returnValue(i).Starting = 1850 Then
                    returnValue(i).Starting = "6.30 PM"
                ElseIf returnValue(i).Starting = 1900 Then
                    returnValue(i).Starting = "7.00 PM"
                ElseIf returnValue(i).Starting = 1950 Then
                    returnValue(i).Starting = "7.30 PM"
                ElseIf returnValue(i).Starting = 2000 Then
                    returnValue(i).Starting = "8.00 PM"
                ElseIf returnValue(i).Starting = 2050 Then
                    returnValue(i).Starting = "8.30 PM"
                ElseIf returnValue(i).Starting = 2100 Then
                    returnValue(i).Starting = "9.00 PM"
                ElseIf returnValue(i).Starting = 2150 Then
                    returnValue(i).Starting = "9.30 PM"
                ElseIf returnValue(i).Starting = 2200 Then
                    returnValue(i).Starting = "10.00 PM"
                ElseIf returnValue(i).Starting = 2250 Then
                    returnValue(i).Starting = "10.30 PM"
                ElseIf returnValue(i).Starting = 2300 Then
                    returnValue(i).Starting = "11.00 PM"
                ElseIf returnValue(i).Starting = 2350 Then
                    returnValue(i).Starting = "11.30 PM"
                End If
            Next
            ' The list keeps the order from the sort. An empty day returns an empty list rather
            ' than Nothing.
            Return returnValue
        End Function
    End Class
End Namespace
