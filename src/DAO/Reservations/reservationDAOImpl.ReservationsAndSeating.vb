' Serves a one-day view of table bookings and two changes made from that view. getReservations
' joins each shown, unseated booking for a date with its contact, staff member, table name and
' half-hour slot flags. It turns the first set flag into a start time on an hour×100 scale, with
' half past written as 50. It then flags bookings that are near the current time or already
' arrived and builds a display time range. updateReservation moves a booking to another table or
' hides it, and tickAsSeated marks it seated; either change drops the booking from the next
' getReservations result. Each method opens the shared DBConnection, runs one command, closes it
' in Finally and logs failures through errorDAO with a short code.
Imports System.Data.SqlClient
Imports JALRATIX.DTO.Reservations
Imports JALRATIX.DTO

Namespace DAO.Reservations
Partial Public Class reservationDAOImpl : Implements reservationDAO

    ''' <summary>
    ''' Returns the bookings for the given year, month and day, sorted by start time. Each entry
    ''' carries a due status (0 not due, 1 due, 2 arrived) and a "start - end" label. If nothing is
    ''' found, or reading fails before any row is read, the list holds one placeholder row instead
    ''' of being empty.
    ''' </summary>
    Public Function getReservations(theYear As Integer, theMonth As Integer, theDay As Integer) As List(Of reservationPanelDTO) Implements reservationDAO.getReservations
        Dim query As String = ""

        query &= " Select XX.*, ZZ.tableName, X.ID, X.t_isArrived, X.t_notes, X.t_duration, Y.t_name, Y.t_contact, Y.t_email, Y.t_covers, Z.t_name as t_staff From"
        ' Only rows with t_show = 1 whose t_isSeated is null or 0 are kept. updateReservation with
        ' doDelete set and tickAsSeated both change these columns, which is how they remove a
        ' booking from this list.
        query &= " (Select ID, t_staffID, tableID, t_notes, t_duration, t_isArrived from reservations where (t_isSeated is null or t_isSeated = 0) and t_show = 1 and t_year = " & theYear & " and t_month = " & theMonth & " and t_day = " & theDay & ") X,"
        query &= " (Select reservationID, t_name, t_contact, t_email, t_covers from reservationContacts) Y,"
        query &= " (SELECT [t_staffID],[t_name] FROM[staff]) Z,"
        query &= " (SELECT [tableNumber],[tableName] FROM [tableRename]) ZZ,"
        ' ISNULL turns each missing slot flag into 0, so the "= 1" checks below compare numbers
        ' and never meet DBNull. Each column marks one half-hour slot from 7:00 through 23:30.
        query &= " (SELECT reservationID,isnull(t_7, 0) as t_7,isnull(t_7_half, 0) as t_7_half,isnull(t_8, 0) as t_8,isnull(t_8_half, 0) as t_8_half,isnull(t_9, 0) as t_9,isnull(t_9_half, 0) as t_9_half,isnull(t_10, 0) as t_10,isnull(t_10_half, 0) as t_10_half,isnull(t_11, 0) as t_11,isnull(t_11_half, 0) as t_11_half,isnull(t_12, 0) as t_12,isnull(t_12_half, 0) as t_12_half,isnull(t_13, 0) as t_13,isnull(t_13_half, 0) as t_13_half,isnull(t_14, 0) as t_14,isnull(t_14_half, 0) as t_14_half,isnull(t_15, 0) as t_15,isnull(t_15_half, 0) as t_15_half,isnull(t_16, 0) as t_16,isnull(t_16_half, 0) as t_16_half,isnull(t_17, 0) as t_17,isnull(t_17_half, 0) as t_17_half,isnull(t_18, 0) as t_18,isnull(t_18_half, 0) as t_18_half,isnull(t_19, 0) as t_19,isnull(t_19_half, 0) as t_19_half,isnull(t_20, 0) as t_20,isnull(t_20_half, 0) as t_20_half,isnull(t_21, 0) as t_21,isnull(t_21_half, 0) as t_21_half,isnull(t_22, 0) as t_22,isnull(t_22_half, 0) as t_22_half,isnull(t_23, 0) as t_23,isnull(t_23_half, 0) as t_23_half FROM reservationTime) XX"
        ' The comma joins act as inner joins. A booking with no matching contact, staff row,
        ' renamed table or reservationTime row is left out entirely.
        query &= " where X.ID = Y.reservationID and X.t_staffID = Z.t_staffID and X.tableID = ZZ.tableNumber and X.ID = XX.reservationID "


        Dim sqlCmd As New SqlCommand(query, DBConnection)
        Dim dr As SqlDataReader
        Dim lst As New List(Of reservationPanelDTO)
        ' Holds the current time on the same hour×100 scale as t_startingProperty, so the two can
        ' be compared directly.
        Dim currentTime As Integer

        Try
            sqlCmd.Connection.Open()
            dr = sqlCmd.ExecuteReader
            Dim nowTime As DateTime = Now
            ' Minutes are scaled by 1.67 to hundredths of an hour, and the text is converted to
            ' Integer on assignment. For 9:03, 3×1.67 = 5.01 is under 10, so a "0" is inserted:
            ' "905.01" becomes 905. For 14:30, "1450.1" becomes 1450.
            If (nowTime.Minute * 1.67) < 10 Then
                currentTime = nowTime.Hour & "0" & nowTime.Minute * 1.67
            Else
                currentTime = (nowTime.Hour & nowTime.Minute * 1.67)
            End If
            While dr.Read
                Dim res As New reservationPanelDTO
                res.t_coversProperty = dr.Item("t_covers")
                res.t_nameProperty = dr.Item("t_name")
                res.t_tableProperty = dr.Item("tableName")
                res.t_phoneProperty = dr.Item("t_contact")
                res.t_bookingIDProperty = dr.Item("ID")
                ' Only the earliest slot set to 1 decides the start; later slots in a multi-slot
                ' booking are ignored. If t_8 and t_8_half are both 1, the start is 800. If no
                ' slot is set, no start is assigned here and no time label matches later.
                If (dr.Item("t_7") = 1) Then
                    res.t_startingProperty = 700
                ElseIf (dr.Item("t_7_half") = 1) Then
                    res.t_startingProperty = 750
                ElseIf (dr.Item("t_8") = 1) Then
                    res.t_startingProperty = 800
                ElseIf (dr.Item("t_8_half") = 1) Then
                    res.t_startingProperty = 850
                ElseIf (dr.Item("t_9") = 1) Then
                    res.t_startingProperty = 900
                ElseIf (dr.Item("t_9_half") = 1) Then
                    res.t_startingProperty = 950
                ElseIf (dr.Item("t_10") = 1) Then
                    res.t_startingProperty = 1000
                ElseIf (dr.Item("t_10_half") = 1) Then
                    res.t_startingProperty = 1050
                ElseIf (dr.Item("t_11") = 1) Then
                    res.t_startingProperty = 1100
                ElseIf (dr.Item("t_11_half") = 1) Then
                    res.t_startingProperty = 1150
                ElseIf (dr.Item("t_12") = 1) Then
                    res.t_startingProperty = 1200
                ElseIf (dr.Item("t_12_half") = 1) Then
                    res.t_startingProperty = 1250
                ElseIf (dr.Item("t_13") = 1) Then
                    res.t_startingProperty = 1300
                ElseIf (dr.Item("t_13_half") = 1) Then
                    res.t_startingProperty = 1350
                ElseIf (dr.Item("t_14") = 1) Then
                    res.t_startingProperty = 1400
                ElseIf (dr.Item("t_14_half") = 1) Then
                    res.t_startingProperty = 1450
                ElseIf (dr.Item("t_15") = 1) Then
                    res.t_startingProperty = 1500
                ElseIf (dr.Item("t_15_half") = 1) Then
                    res.t_startingProperty = 1550
                ElseIf (dr.Item("t_16") = 1) Then
                    res.t_startingProperty = 1600
                ElseIf (dr.Item("t_16_half") = 1) Then
                    res.t_startingProperty = 1650
                ElseIf (dr.Item("t_17") = 1) Then
                    res.t_startingProperty = 1700
                ElseIf (dr.Item("t_17_half") = 1) Then
                    res.t_startingProperty = 1750
                ElseIf (dr.Item("t_18") = 1) Then
                    res.t_startingProperty = 1800
                ElseIf (dr.Item("t_18_half") = 1) Then
                    res.t_startingProperty = 1850
                ElseIf (dr.Item("t_19") = 1) Then
                    res.t_startingProperty = 1900
                ElseIf (dr.Item("t_19_half") = 1) Then
                    res.t_startingProperty = 1950
                ElseIf (dr.Item("t_20") = 1) Then
                    res.t_startingProperty = 2000
                ElseIf (dr.Item("t_20_half") = 1) Then
                    res.t_startingProperty = 2050
                ElseIf (dr.Item("t_21") = 1) Then
                    res.t_startingProperty = 2100
                ElseIf (dr.Item("t_21_half") = 1) Then
                    res.t_startingProperty = 2150
                ElseIf (dr.Item("t_22") = 1) Then
                    res.t_startingProperty = 2200
                ElseIf (dr.Item("t_22_half") = 1) Then
                    res.t_startingProperty = 2250
                ElseIf (dr.Item("t_23") = 1) Then
                    res.t_startingProperty = 2300
                ElseIf (dr.Item("t_23_half") = 1) Then
                    res.t_startingProperty = 2350
                End If
                ' A booking is due when the current time is less than 50 units, half an hour,
                ' either side of its start. With a start of 1450, any current time from 1401 to
                ' 1499 counts as due.
                If (res.t_startingProperty - 50 < currentTime And res.t_startingProperty + 50 > currentTime) Then
                    res.t_isdueProperty = 1
                Else
                    res.t_isdueProperty = 0
                End If
                ' t_isArrived is not wrapped in ISNULL in the query, so DBNull is checked first.
                ' An arrived booking gets status 2 whether or not it is in the due window.
                If Not IsDBNull(dr.Item("t_isArrived")) AndAlso dr.Item("t_isArrived") = 1 Then
                    res.t_isdueProperty = 2
                End If

                ' t_duration is counted in hours on the ×100 scale. A 19:30 start (1950) with a
                ' duration of 2 ends at 2150, and a duration of 1.5 adds 150.
                res.t_endProperty = res.t_startingProperty + (dr.Item("t_duration") * 100)
                ' Ends past midnight are clamped to 2400. No end label matches 2400, so such a
                ' booking shows only its start time.
                If res.t_endProperty > 2400 Then
                    res.t_endProperty = 2400
                End If
                lst.Add(res)
            End While

        Catch exec As Exception
            ' Any failure, including a missing column or an unexpected DBNull, stops reading. The
            ' rows already added are still sorted, labelled and returned.
            errorDAO.insertError("I12 " + exec.Message)
        Finally
            ' Closes the connection whether or not reading succeeded, so the shared DBConnection
            ' is closed again for the next call.
            sqlCmd.Connection.Close()
        End Try

        ' The list is ordered by start time using sortByReservationNew, which is given the
        ' property name. Labels are added afterwards, so sorting does not depend on them.
        lst.Sort(New sortByReservationNew("t_startingProperty"))
        ' Maps each grid start value to a 12-hour text label, for example 1350 to "1.30 PM".
        ' Starts off the half-hour grid keep whatever t_timeProperty already held.
        For f As Integer = 0 To lst.Count - 1
            If (lst.Item(f).t_startingProperty = 700) Then
                lst(f).t_timeProperty = "7.00 AM"
            ElseIf (lst.Item(f).t_startingProperty = 750) Then
                lst(f).t_timeProperty = "7.30 AM"
            ElseIf (lst.Item(f).t_startingProperty = 800) Then
                lst(f).t_timeProperty = "8.00 AM"
            ElseIf (lst.Item(f).t_startingProperty = 850) Then
                lst(f).t_timeProperty = "8.30 AM"
            ElseIf (lst.Item(f).t_startingProperty = 900) Then
                lst(f).t_timeProperty = "9.00 AM"
            ElseIf (lst.Item(f).t_startingProperty = 950) Then
                lst(f).t_timeProperty = "9.30 AM"
            ElseIf (lst.Item(f).t_startingProperty = 1000) Then
                lst(f).t_timeProperty = "10.00 AM"
            ElseIf (lst.Item(f).t_startingProperty = 1050) Then
                lst(f).t_timeProperty = "10.30 AM"
            ElseIf (lst.Item(f).t_startingProperty = 1100) Then
                lst(f).t_timeProperty = "11.00 AM"
            ElseIf (lst.Item(f).t_startingProperty = 1150) Then
                lst(f).t_timeProperty = "11.30 AM"
            ElseIf (lst.Item(f).t_startingProperty = 1200) Then
                lst(f).t_timeProperty = "12.00 PM"
            ElseIf (lst.Item(f).t_startingProperty = 1250) Then
                lst(f).t_timeProperty = "12.30 PM"
            ElseIf (lst.Item(f).t_startingProperty = 1300) Then
                lst(f).t_timeProperty = "1.00 PM"
            ElseIf (lst.Item(f).t_startingProperty = 1350) Then
                lst(f).t_timeProperty = "1.30 PM"
            ElseIf (lst.Item(f).t_startingProperty = 1400) Then
                lst(f).t_timeProperty = "2.00 PM"
            ElseIf (lst.Item(f).t_startingProperty = 1450) Then
                lst(f).t_timeProperty = "2.30 PM"
            ElseIf (lst.Item(f).t_startingProperty = 1500) Then
                lst(f).t_timeProperty = "3.00 PM"
            ElseIf (lst.Item(f).t_startingProperty = 1550) Then
                lst(f).t_timeProperty = "3.30 PM"
            ElseIf (lst.Item(f).t_startingProperty = 1600) Then
                lst(f).t_timeProperty = "4.00 PM"
            ElseIf (lst.Item(f).t_startingProperty = 1650) Then
                lst(f).t_timeProperty = "4.30 PM"
            ElseIf (lst.Item(f).t_startingProperty = 1700) Then
                lst(f).t_timeProperty = "5.00 PM"
            ElseIf (lst.Item(f).t_startingProperty = 1750) Then
                lst(f).t_timeProperty = "5.30 PM"
            ElseIf (lst.Item(f).t_startingProperty = 1800) Then
                lst(f).t_timeProperty = "6.00 PM"
            ElseIf (lst.Item(f).t_startingProperty = 1850) Then
                lst(f).t_timeProperty = "6.30 PM"
            ElseIf (lst.Item(f).t_startingProperty = 1900) Then
                lst(f).t_timeProperty = "7.00 PM"
            ElseIf (lst.Item(f).t_startingProperty = 1950) Then
                lst(f).t_timeProperty = "7.30 PM"
            ElseIf (lst.Item(f).t_startingProperty = 2000) Then
                lst(f).t_timeProperty = "8.00 PM"
            ElseIf (lst.Item(f).t_startingProperty = 2050) Then
                lst(f).t_timeProperty = "8.30 PM"
            ElseIf (lst.Item(f).t_startingProperty = 2100) Then
                lst(f).t_timeProperty = "9.00 PM"
            ElseIf (lst.Item(f).t_startingProperty = 2150) Then
                lst(f).t_timeProperty = "9.30 PM"
            ElseIf (lst.Item(f).t_startingProperty = 2200) Then
                lst(f).t_timeProperty = "10.00 PM"
            ElseIf (lst.Item(f).t_startingProperty = 2250) Then
                lst(f).t_timeProperty = "10.30 PM"
            ElseIf (lst.Item(f).t_startingProperty = 2300) Then
                lst(f).t_timeProperty = "11.00 PM"
            ElseIf (lst.Item(f).t_startingProperty = 2350) Then
                lst(f).t_timeProperty = "11.30 PM"
            End If
        Next


        ' Appends " - end" to the start label using the same mapping. An end that is off the grid,
        ' such as a 1.25-hour duration giving 1975, or the 2400 cap adds nothing.
        For g As Integer = 0 To lst.Count - 1
            If (lst.Item(g).t_endProperty = 700) Then
                lst(g).t_timeProperty += " - 7.00 AM"
            ElseIf (lst.Item(g).t_endProperty = 750) Then
                lst(g).t_timeProperty += " - 7.30 AM"
            ElseIf (lst.Item(g).t_endProperty = 800) Then
                lst(g).t_timeProperty += " - 8.00 AM"
            ElseIf (lst.Item(g).t_endProperty = 850) Then
                lst(g).t_timeProperty += " - 8.30 AM"
            ElseIf (lst.Item(g).t_endProperty = 900) Then
                lst(g).t_timeProperty += " - 9.00 AM"
            ElseIf (lst.Item(g).t_endProperty = 950) Then
                lst(g).t_timeProperty += " - 9.30 AM"
            ElseIf (lst.Item(g).t_endProperty = 1000) Then
                lst(g).t_timeProperty += " - 10.00 AM"
            ElseIf (lst.Item(g).t_endProperty = 1050) Then
                lst(g).t_timeProperty += " - 10.30 AM"
            ElseIf (lst.Item(g).t_endProperty = 1100) Then
                lst(g).t_timeProperty += " - 11.00 AM"
            ElseIf (lst.Item(g).t_endProperty = 1150) Then
                lst(g).t_timeProperty += " - 11.30 AM"
            ElseIf (lst.Item(g).t_endProperty = 1200) Then
                lst(g).t_timeProperty += " - 12.00 PM"
            ElseIf (lst.Item(g).t_endProperty = 1250) Then
                lst(g).t_timeProperty += " - 12.30 PM"
            ElseIf (lst.Item(g).t_endProperty = 1300) Then
                lst(g).t_timeProperty += " - 1.00 PM"
            ElseIf (lst.Item(g).t_endProperty = 1350) Then
                lst(g).t_timeProperty += " - 1.30 PM"
            ElseIf (lst.Item(g).t_endProperty = 1400) Then
                lst(g).t_timeProperty += " - 2.00 PM"
            ElseIf (lst.Item(g).t_endProperty = 1450) Then
                lst(g).t_timeProperty += " - 2.30 PM"
            ElseIf (lst.Item(g).t_endProperty = 1500) Then
                lst(g).t_timeProperty += " - 3.00 PM"
            ElseIf (lst.Item(g).t_endProperty = 1550) Then
                lst(g).t_timeProperty += " - 3.30 PM"
            ElseIf (lst.Item(g).t_endProperty = 1600) Then
                lst(g).t_timeProperty += " - 4.00 PM"
            ElseIf (lst.Item(g).t_endProperty = 1650) Then
                lst(g).t_timeProperty += " - 4.30 PM"
            ElseIf (lst.Item(g).t_endProperty = 1700) Then
                lst(g).t_timeProperty += " - 5.00 PM"
            ElseIf (lst.Item(g).t_endProperty = 1750) Then
                lst(g).t_timeProperty += " - 5.30 PM"
            ElseIf (lst.Item(g).t_endProperty = 1800) Then
                lst(g).t_timeProperty += " - 6.00 PM"
            ElseIf (lst.Item(g).t_endProperty = 1850) Then
                lst(g).t_timeProperty += " - 6.30 PM"
            ElseIf (lst.Item(g).t_endProperty = 1900) Then
                lst(g).t_timeProperty += " - 7.00 PM"
            ElseIf (lst.Item(g).t_endProperty = 1950) Then
                lst(g).t_timeProperty += " - 7.30 PM"
            ElseIf (lst.Item(g).t_endProperty = 2000) Then
                lst(g).t_timeProperty += " - 8.00 PM"
            ElseIf (lst.Item(g).t_endProperty = 2050) Then
                lst(g).t_timeProperty += " - 8.30 PM"
            ElseIf (lst.Item(g).t_endProperty = 2100) Then
                lst(g).t_timeProperty += " - 9.00 PM"
            ElseIf (lst.Item(g).t_endProperty = 2150) Then
                lst(g).t_timeProperty += " - 9.30 PM"
            ElseIf (lst.Item(g).t_endProperty = 2200) Then
                lst(g).t_timeProperty += " - 10.00 PM"
            ElseIf (lst.Item(g).t_endProperty = 2250) Then
                lst(g).t_timeProperty += " - 10.30 PM"
            ElseIf (lst.Item(g).t_endProperty = 2300) Then
                lst(g).t_timeProperty += " - 11.00 PM"
            ElseIf (lst.Item(g).t_endProperty = 2350) Then
                lst(g).t_timeProperty += " - 11.30 PM"
            End If

        Next
        ' Adds a single placeholder whose name reads "No bookings!" and whose other text fields
        ' are empty, so callers always receive at least one row.
        If lst.Count = 0 Then
            Dim temp As New reservationPanelDTO
            temp.t_coversProperty = ""
            temp.t_timeProperty = ""
            temp.t_tableProperty = ""
            temp.t_phoneProperty = ""
            temp.t_nameProperty = "No bookings!"
            lst.Add(temp)
        End If

        Return lst
    End Function


    ''' <summary>
    ''' Moves a booking to tableID when doDelete is 0. Any other doDelete value hides the booking by
    ''' setting t_show to 0; in that case tableID is not used and the row stays in the table.
    ''' Returns the number of rows changed.
    ''' </summary>
    Public Function updateReservation(bookingID As Integer, tableID As Integer, doDelete As Integer) As Integer Implements reservationDAO.updateReservation
        Dim query As String = String.Empty
        Dim returnValue As Integer

        ' Both statements match on ID alone, so an unknown bookingID changes nothing and the
        ' method returns 0.
        If doDelete = 0 Then
            query = "Update reservations set tableID = " & tableID & " where ID = " & bookingID
        Else
            query = "Update reservations set t_show = 0 where ID = " & bookingID
        End If


        Dim sqlCmd As New SqlCommand()
        sqlCmd.CommandText = query
        sqlCmd.Connection = Me.DBConnection

        Try
            DBConnection.Open()
            ' ExecuteNonQuery returns the rows affected, normally 1 for an existing booking.
            returnValue = sqlCmd.ExecuteNonQuery()
        Catch ex As SqlException
            ' Only SqlException is caught and logged. In that case returnValue keeps its Integer
            ' default of 0, which callers cannot tell apart from "no such booking".
            errorDAO.insertError("I7xx: " + ex.Message)
        Finally
            sqlCmd.Connection.Close()
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Marks a booking as seated by setting t_isSeated to 1. getReservations excludes seated rows,
    ''' so the booking leaves the panel. Returns the rows affected, or 0 on a logged SqlException.
    ''' </summary>
    Public Function tickAsSeated(bookingID As Integer) As Integer Implements reservationDAO.tickAsSeated
        Dim returnValue As Integer
        Dim query = "update reservations set t_isSeated = 1 where ID = " & bookingID

        Dim sqlCmd As New SqlCommand()
        sqlCmd.CommandText = query
        sqlCmd.Connection = Me.DBConnection

        Try
            DBConnection.Open()
            returnValue = sqlCmd.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("I13: " + ex.Message)
        Finally
            sqlCmd.Connection.Close()
        End Try
        ' Returns 1 when the booking existed and was updated, and 0 when the ID matched nothing or
        ' the update failed.
        Return returnValue
    End Function
End Class
End Namespace
