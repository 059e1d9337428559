' Builds a reservation report by running one SQL query, turning each returned row into a
' reservationReportNewDTO and handing back the finished list. The query picks reservations with
' t_show = 1, either for one exact year/month/day or for a date range, and joins them with
' contact, staff, table-name and time-slot rows. Each row's time slot flags are turned into a
' numeric code such as 1350, which sets the order of the list. After sorting, ID becomes a 1-based
' row number and the code in Time becomes a clock label. The connection is opened and closed
' inside the one method, so it holds no state between calls.
Imports System.Data.SqlClient
Imports JALRATIX.DTO.Reservations
Imports Microsoft.VisualBasic.FileIO

Namespace DAO.Reservations
Partial Public Class reservationDAOImpl
    Implements reservationDAO

    ''' <summary>
    ''' Returns one DTO per matching reservation, ordered by time slot. A theYear above zero selects
    ''' the exact-day query, and dateFrom and dateTo are then unused. Otherwise the range query is
    ''' used, and theYear, theMonth and theDay are unused. Database errors are logged, and whatever
    ''' rows were read before the failure are still returned.
    ''' </summary>
    Function getReservationReportNew(ByVal dateFrom As String, ByVal dateTo As String, ByVal theYear As Integer, ByVal theMonth As Integer, ByVal theDay As Integer) As List(Of reservationReportNewDTO) Implements reservationDAO.getReservationReportNew
        Dim theStringQuery As String = ""



        ' Only theYear decides the branch, so passing 0 for it switches to the date range even
        ' when theMonth and theDay are set.
        If theYear > 0 Then

            ' XX.* brings in reservationID and every slot flag; the code below reads the flags by
            ' name.
            theStringQuery += " Select XX.*, ZZ.tableName, X.t_date, X.theDate, X.t_notes, X.t_kitchenNotes, X.t_duration, Y.t_name, Y.t_contact, Y.t_email, Y.t_covers, Z.t_name as t_staff From"
            ' theDate is built by joining year, month and day into a "y-m-d" string cast to
            ' DATETIME, because the table stores the parts separately. The three integers are
            ' written straight into the SQL text rather than passed as parameters.
            theStringQuery += vbCrLf & " (Select CAST(CAST(t_year AS varchar) + '-' + CAST(t_month AS varchar) + '-' + CAST(t_day AS varchar) AS DATETIME) as theDate, ID, t_date, t_staffID, tableID, t_notes, isnull(t_kitchenNotes, '') as t_kitchenNotes, t_duration from reservations where t_show = 1 and t_year = " & theYear & " and t_month = " & theMonth & " and t_day = " & theDay & ") X,"
            theStringQuery += vbCrLf & " (Select reservationID, t_name, t_contact, t_email, t_covers from reservationContacts) Y,"
            theStringQuery += vbCrLf & " (SELECT [t_staffID],[t_name] FROM[staff]) Z,"
            theStringQuery += vbCrLf & " (SELECT [tableNumber],[tableName] FROM [tableRename]) ZZ,"
            ' ISNULL turns missing slot flags into 0, so the "= 1" tests in the reader loop never
            ' see DBNull.
            theStringQuery += vbCrLf & " (SELECT reservationID,isnull(t_7, 0) as t_7,isnull(t_7_half, 0) as t_7_half,isnull(t_8, 0) as t_8,isnull(t_8_half, 0) as t_8_half,isnull(t_9, 0) as t_9,isnull(t_9_half, 0) as t_9_half,isnull(t_10, 0) as t_10,isnull(t_10_half, 0) as t_10_half,isnull(t_11, 0) as t_11,isnull(t_11_half, 0) as t_11_half,isnull(t_12, 0) as t_12,isnull(t_12_half, 0) as t_12_half,isnull(t_13, 0) as t_13,isnull(t_13_half, 0) as t_13_half,isnull(t_14, 0) as t_14,isnull(t_14_half, 0) as t_14_half,isnull(t_15, 0) as t_15,isnull(t_15_half, 0) as t_15_half,isnull(t_16, 0) as t_16,isnull(t_16_half, 0) as t_16_half,isnull(t_17, 0) as t_17,isnull(t_17_half, 0) as t_17_half,isnull(t_18, 0) as t_18,isnull(t_18_half, 0) as t_18_half,isnull(t_19, 0) as t_19,isnull(t_19_half, 0) as t_19_half,isnull(t_20, 0) as t_20,isnull(t_20_half, 0) as t_20_half,isnull(t_21, 0) as t_21,isnull(t_21_half, 0) as t_21_half,isnull(t_22, 0) as t_22,isnull(t_22_half, 0) as t_22_half,isnull(t_23, 0) as t_23,isnull(t_23_half, 0) as t_23_half FROM reservationTime) XX"
            ' These comma joins act as inner joins. A reservation with no contact, staff,
            ' table-name or reservationTime row is left out of the report, and more than one
            ' matching row gives duplicate lines.
            theStringQuery += vbCrLf & " where X.ID = Y.reservationID and X.t_staffID = Z.t_staffID and X.tableID = ZZ.tableNumber and X.ID = XX.reservationID order by theDate ASC"

        Else

            theStringQuery += " Select XX.*, ZZ.tableName, X.t_date, X.theDate, X.t_notes, X.t_kitchenNotes, X.t_duration, Y.t_name, Y.t_contact, Y.t_email, Y.t_covers, Z.t_name as t_staff From"
            ' Here the same composed date is filtered with BETWEEN, so both ends are inclusive.
            ' dateFrom and dateTo must be strings SQL Server can convert to DATETIME.
            theStringQuery += vbCrLf & " (Select CAST(CAST(t_year AS varchar) + '-' + CAST(t_month AS varchar) + '-' + CAST(t_day AS varchar) AS DATETIME) as theDate, ID, t_date, t_staffID, tableID, t_notes, isnull(t_kitchenNotes, '') as t_kitchenNotes, t_duration from reservations where t_show = 1 and CAST(CAST(t_year AS varchar) + '-' + CAST(t_month AS varchar) + '-' + CAST(t_day AS varchar) AS DATETIME) between @dateFrom and @dateTo) X,"
            theStringQuery += vbCrLf & " (Select reservationID, t_name, t_contact, t_email, t_covers from reservationContacts) Y,"
            theStringQuery += vbCrLf & " (SELECT [t_staffID],[t_name] FROM[staff]) Z,"
            theStringQuery += vbCrLf & " (SELECT [tableNumber],[tableName] FROM [tableRename]) ZZ,"
            theStringQuery += vbCrLf & " (SELECT reservationID,isnull(t_7, 0) as t_7,isnull(t_7_half, 0) as t_7_half,isnull(t_8, 0) as t_8,isnull(t_8_half, 0) as t_8_half,isnull(t_9, 0) as t_9,isnull(t_9_half, 0) as t_9_half,isnull(t_10, 0) as t_10,isnull(t_10_half, 0) as t_10_half,isnull(t_11, 0) as t_11,isnull(t_11_half, 0) as t_11_half,isnull(t_12, 0) as t_12,isnull(t_12_half, 0) as t_12_half,isnull(t_13, 0) as t_13,isnull(t_13_half, 0) as t_13_half,isnull(t_14, 0) as t_14,isnull(t_14_half, 0) as t_14_half,isnull(t_15, 0) as t_15,isnull(t_15_half, 0) as t_15_half,isnull(t_16, 0) as t_16,isnull(t_16_half, 0) as t_16_half,isnull(t_17, 0) as t_17,isnull(t_17_half, 0) as t_17_half,isnull(t_18, 0) as t_18,isnull(t_18_half, 0) as t_18_half,isnull(t_19, 0) as t_19,isnull(t_19_half, 0) as t_19_half,isnull(t_20, 0) as t_20,isnull(t_20_half, 0) as t_20_half,isnull(t_21, 0) as t_21,isnull(t_21_half, 0) as t_21_half,isnull(t_22, 0) as t_22,isnull(t_22_half, 0) as t_22_half,isnull(t_23, 0) as t_23,isnull(t_23_half, 0) as t_23_half FROM reservationTime) XX"
            theStringQuery += vbCrLf & " where X.ID = Y.reservationID and X.t_staffID = Z.t_staffID and X.tableID = ZZ.tableNumber and X.ID = XX.reservationID order by theDate ASC"

        End If

        Dim command As SqlCommand = New SqlCommand(theStringQuery, DBConnection)
        ' Both parameters are always added, even when the exact-day query does not use them.
        ' Nothing becomes an empty string, so AddWithValue never gets a null.
        command.Parameters.AddWithValue("@dateFrom", If(dateFrom, ""))
        command.Parameters.AddWithValue("@dateTo", If(dateTo, ""))
        Dim rdr As SqlDataReader
        ' resList is created before the Try, so a failed query still returns an empty or partial
        ' list instead of Nothing.
        Dim resList As List(Of reservationReportNewDTO) = New List(Of reservationReportNewDTO)
        Dim resDTO As reservationReportNewDTO

        Try
            command.Connection.Open()
            rdr = command.ExecuteReader()

            While rdr.Read

                resDTO = New reservationReportNewDTO
                ' P holds the covers count from the contact row.
                resDTO.P = rdr("t_covers")

                ' Empty notes are replaced by a bare line break rather than left empty.
                If rdr("t_notes") = "" Then
                    resDTO.Comments_About_Booking = vbCrLf
                Else
                    ' Line breaks inside the notes are removed before trimming, so the comment
                    ' stays on one line.
                    resDTO.Comments_About_Booking = doTrimLongText(rdr("t_notes").ToString.Replace(vbCrLf, ""))
                End If

                ' Kitchen notes are added to the booking comment with a " KITCHEN NOTES: " marker.
                ' The query already turns a null into '', so only real text is added.
                If Not rdr("t_kitchenNotes") = "" Then resDTO.Comments_About_Booking += " KITCHEN NOTES: " & rdr("t_kitchenNotes").ToString.Replace(vbCrLf, "")


                resDTO.Name = rdr("t_name")
                ' Date_ is the day the reservation is for, taken from the composed theDate.
                ' Booking_Date below comes from t_date and adds its hour and minute.
                resDTO.Date_ = Format(rdr("theDate"), "dd MMM, yyyy")
                resDTO.Booking_Date = Format(rdr("t_date"), "dd MMM, yyyy") & " at " & Format(rdr("t_date"), "HH:mm")
                resDTO.Tel_No = rdr("t_contact")
                resDTO.User = rdr("t_staff")
                resDTO.Table = rdr("tableName")

                ' Only the first flag equal to 1 counts, checked from 7.00 up to 23.30. Half-hour
                ' slots use 50 in the code (7.30 becomes 750), so sorting the numbers also sorts
                ' by clock time. If no flag is set, Time and ID keep whatever the new DTO started
                ' with.
                If rdr("t_7") = 1 Then
                    resDTO.Time = "700"
                    resDTO.ID = 700
                ElseIf rdr("t_7_half") = 1 Then
                    resDTO.Time = "750"
                    resDTO.ID = 750
                ElseIf rdr("t_8") = 1 Then
                    resDTO.Time = "800"
                    resDTO.ID = 800
                ElseIf rdr("t_8_half") = 1 Then
                    resDTO.Time = "850"
                    resDTO.ID = 850
                ElseIf rdr("t_9") = 1 Then
                    resDTO.Time = "900"
                    resDTO.ID = 900
                ElseIf rdr("t_9_half") = 1 Then
                    resDTO.Time = "950"
                    resDTO.ID = 950
                ElseIf rdr("t_10") = 1 Then
                    resDTO.Time = "1000"
                    resDTO.ID = 1000
                ElseIf rdr("t_10_half") = 1 Then
                    resDTO.Time = "1050"
                    resDTO.ID = 1050
                ElseIf rdr("t_11") = 1 Then
                    resDTO.Time = "1100"
                    resDTO.ID = 1100
                ElseIf rdr("t_11_half") = 1 Then
                    resDTO.Time = "1150"
                    resDTO.ID = 1150
                ElseIf rdr("t_12") = 1 Then
                    resDTO.Time = "1200"
                    resDTO.ID = 1200
                ElseIf rdr("t_12_half") = 1 Then
                    resDTO.Time = "1250"
                    resDTO.ID = 1250
                ElseIf rdr("t_13") = 1 Then
                    resDTO.Time = "1300"
                    resDTO.ID = 1300
                ElseIf rdr("t_13_half") = 1 Then
                    resDTO.Time = "1350"
                    resDTO.ID = 1350
                ElseIf rdr("t_14") = 1 Then
                    resDTO.Time = "1400"
                    resDTO.ID = 1400
                ElseIf rdr("t_14_half") = 1 Then
                    resDTO.Time = "1450"
                    resDTO.ID = 1450
                ElseIf rdr("t_15") = 1 Then
                    resDTO.Time = "1500"
                    resDTO.ID = 1500
                ElseIf rdr("t_15_half") = 1 Then
                    resDTO.Time = "1550"
                    resDTO.ID = 1550
                ElseIf rdr("t_16") = 1 Then
                    resDTO.Time = "1600"
                    resDTO.ID = 1600
                ElseIf rdr("t_16_half") = 1 Then
                    resDTO.Time = "1650"
                    resDTO.ID = 1650
                ElseIf rdr("t_17") = 1 Then
                    resDTO.Time = "1700"
                    resDTO.ID = 1700
                ElseIf rdr("t_17_half") = 1 Then
                    resDTO.Time = "1750"
                    resDTO.ID = 1750
                ElseIf rdr("t_18") = 1 Then
                    resDTO.Time = "1800"
                    resDTO.ID = 1800
                ElseIf rdr("t_18_half") = 1 Then
                    resDTO.Time = "1850"
                    resDTO.ID = 1850
                ElseIf rdr("t_19") = 1 Then
                    resDTO.Time = "1900"
                    resDTO.ID = 1900
                ElseIf rdr("t_19_half") = 1 Then
                    resDTO.Time = "1950"
                    resDTO.ID = 1950
                ElseIf rdr("t_20") = 1 Then
                    resDTO.Time = "2000"
                    resDTO.ID = 2000
                ElseIf rdr("t_20_half") = 1 Then
                    resDTO.Time = "2050"
                    resDTO.ID = 2050
                ElseIf rdr("t_21") = 1 Then
                    resDTO.Time = "2100"
                    resDTO.ID = 2100
                ElseIf rdr("t_21_half") = 1 Then
                    resDTO.Time = "2150"
                    resDTO.ID = 2150
                ElseIf rdr("t_22") = 1 Then
                    resDTO.Time = "2200"
                    resDTO.ID = 2200
                ElseIf rdr("t_22_half") = 1 Then
                    resDTO.Time = "2250"
                    resDTO.ID = 2250
                ElseIf rdr("t_23") = 1 Then
                    resDTO.Time = "2300"
                    resDTO.ID = 2300
                ElseIf rdr("t_23_half") = 1 Then
                    resDTO.Time = "2350"
                    resDTO.ID = 2350
                End If

                ' Each row is added as soon as it is read, so rows read before an exception stay
                ' in the list.
                resList.Add(resDTO)
            End While

        Catch exp As Exception
            ' The "I10 " prefix marks log entries from this method. The exception is not rethrown.
            errorDAO.insertError("I10 " & exp.Message)
        Finally
            ' Runs on both success and failure, so the connection opened above is always closed
            ' before sorting.
            command.Connection.Close()
        End Try

        ' At this point ID still holds the numeric slot code, such as 1350. The comparer is given
        ' "ID" and works on that code, before the renumbering below replaces it.
        resList.Sort(New sortByReservationNewCaldavel("ID"))

        ' Runs after the sort, so numbering and labels follow the final order. An empty list skips
        ' the loop.
        For i = 0 To resList.Count - 1
            ' ID becomes a running row number. For example, a 13.30 booking sorted third changes
            ' from 1350 to 3.
            resList(i).ID = (i + 1)

            ' Time still holds a code such as "1350", which is compared as a number and replaced
            ' by its label, here "1.30 PM". A code that matches no branch is left unchanged.
            If resList(i).Time = 700 Then
                resList(i).Time = "7.00 AM"
            ElseIf resList(i).Time = 750 Then
                resList(i).Time = "7.30 AM"
            ElseIf resList(i).Time = 800 Then
                resList(i).Time = "8.00 AM"
            ElseIf resList(i).Time = 850 Then
                resList(i).Time = "8.30 AM"
            ElseIf resList(i).Time = 900 Then
                resList(i).Time = "9.00 AM"
            ElseIf resList(i).Time = 950 Then
                resList(i).Time = "9.30 AM"
            ElseIf resList(i).Time = 1000 Then
                resList(i).Time = "10.00 AM"
            ElseIf resList(i).Time = 1050 Then
                resList(i).Time = "10.30 AM"
            ElseIf resList(i).Time = 1100 Then
                resList(i).Time = "11.00 AM"
            ElseIf resList(i).Time = 1150 Then
                resList(i).Time = "11.30 AM"
            ElseIf resList(i).Time = 1200 Then
                resList(i).Time = "12.00 PM"
            ElseIf resList(i).Time = 1250 Then
                resList(i).Time = "12.30 PM"
            ElseIf resList(i).Time = 1300 Then
                resList(i).Time = "1.00 PM"
            ElseIf resList(i).Time = 1350 Then
                resList(i).Time = "1.30 PM"
            ElseIf resList(i).Time = 1400 Then
                resList(i).Time = "2.00 PM"
            ElseIf resList(i).Time = 1450 Then
                resList(i).Time = "2.30 PM"
            ElseIf resList(i).Time = 1500 Then
                resList(i).Time = "3.00 PM"
            ElseIf resList(i).Time = 1550 Then
                resList(i).Time = "3.30 PM"
            ElseIf resList(i).Time = 1600 Then
                resList(i).Time = "4.00 PM"
            ElseIf resList(i).Time = 1650 Then
                resList(i).Time = "4.30 PM"
            ElseIf resList(i).Time = 1700 Then
                resList(i).Time = "5.00 PM"
            ElseIf resList(i).Time = 1750 Then
                resList(i).Time = "5.30 PM"
            ElseIf resList(i).Time = 1800 Then
                resList(i).Time = "6.00 PM"
            ElseIf resList(i).Time = 1850 Then
                resList(i).Time = "6.30 PM"
            ElseIf resList(i).Time = 1900 Then
                resList(i).Time = "7.00 PM"
            ElseIf resList(i).Time = 1950 Then
                resList(i).Time = "7.30 PM"
            ElseIf resList(i).Time = 2000 Then
                resList(i).Time = "8.00 PM"
            ElseIf resList(i).Time = 2050 Then
                resList(i).Time = "8.30 PM"
            ElseIf resList(i).Time = 2100 Then
                resList(i).Time = "9.00 PM"
            ElseIf resList(i).Time = 2150 Then
                resList(i).Time = "9.30 PM"
            ElseIf resList(i).Time = 2200 Then
                resList(i).Time = "10.00 PM"
            ElseIf resList(i).Time = 2250 Then
                resList(i).Time = "10.30 PM"
            ElseIf resList(i).Time = 2300 Then
                resList(i).Time = "11.00 PM"
            ElseIf resList(i).Time = 2350 Then
                resList(i).Time = "11.30 PM"
            End If
        Next

        ' Each item now has a 1-based ID and a readable Time label, or unchanged defaults if no
        ' slot flag was set.
        Return resList
    End Function


End Class
End Namespace
