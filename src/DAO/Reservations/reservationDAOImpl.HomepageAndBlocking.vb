' Serves the reservations homepage and manages blocked online-booking sessions on the shared SQL
' connection. getReservationsHomepage reads one day's unseated bookings. For each booking it works
' out a start and end value from half-hour slot flags, marks whether the booking is due now or has
' arrived, sorts the list and adds a readable time label. The blocking methods add or remove rows
' in onlineBookingBlock, which is created the first time a probe query on it fails. Every method
' opens DBConnection itself and closes it in Finally, so calls must run one after another, never
' nested inside an open connection.
Imports System.Data.SqlClient
Imports JALRATIX.DTO.Reservations
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports JALRATIX.DAO.Reservations

Namespace DAO.Reservations
Partial Public Class reservationDAOImpl
    Implements reservationDAO

#Region "HOMEPAGE SHIT"
    ''' <summary>
    ''' Returns the bookings for the given date as panel rows. Start and end are decimal hours times
    ''' 100, so 19:30 is 1950. The list is sorted by start and gets a label such as "7.30 PM". If
    ''' nothing is read, the list holds a single "No bookings!" row. On a database error the error
    ''' is logged and whatever was read so far is still returned.
    ''' </summary>
    Public Function getReservationsHomepage(theYear As Integer, theMonth As Integer, theDay As Integer) As List(Of reservationPanelHomepageDTO) Implements reservationDAO.getReservationsHomepage
        Dim command As SqlCommand
        Dim temp As String = ""
        ' The comma-separated derived tables are joined only by the WHERE clause below, so they
        ' behave as inner joins. A booking missing its contact, staff, renamed table or time row
        ' does not appear.
        temp &= " Select XX.*, ZZ.tableName, X.ID, X.t_isArrived, X.t_notes, X.t_duration, Y.t_name, Y.t_contact, Y.t_email, Y.t_covers, Z.t_name as t_staff From"
        ' Keeps only bookings not yet seated (a NULL seated flag counts as not seated) with t_show
        ' = 1 on the requested date. The date parts are integers, so they go straight into the
        ' text.
        temp &= " (Select ID, t_staffID, tableID, t_notes, t_duration, t_isArrived from reservations where (t_isSeated is null or t_isSeated = 0) and t_show = 1 and t_year = " & theYear & " and t_month = " & theMonth & " and t_day = " & theDay & ") X,"
        temp &= " (Select reservationID, t_name, t_contact, t_email, t_covers from reservationContacts) Y,"
        temp &= " (SELECT [t_staffID],[t_name] FROM[staff]) Z,"
        temp &= " (SELECT [tableNumber],[tableName] FROM [tableRename]) ZZ,"
        ' Each ISNULL turns an unset slot flag into 0, so the "= 1" tests in the loop compare
        ' numbers and never meet DBNull.
        temp &= " (SELECT reservationID,isnull(t_7, 0) as t_7,isnull(t_7_half, 0) as t_7_half,isnull(t_8, 0) as t_8,isnull(t_8_half, 0) as t_8_half,isnull(t_9, 0) as t_9,isnull(t_9_half, 0) as t_9_half,isnull(t_10, 0) as t_10,isnull(t_10_half, 0) as t_10_half,isnull(t_11, 0) as t_11,isnull(t_11_half, 0) as t_11_half,isnull(t_12, 0) as t_12,isnull(t_12_half, 0) as t_12_half,isnull(t_13, 0) as t_13,isnull(t_13_half, 0) as t_13_half,isnull(t_14, 0) as t_14,isnull(t_14_half, 0) as t_14_half,isnull(t_15, 0) as t_15,isnull(t_15_half, 0) as t_15_half,isnull(t_16, 0) as t_16,isnull(t_16_half, 0) as t_16_half,isnull(t_17, 0) as t_17,isnull(t_17_half, 0) as t_17_half,isnull(t_18, 0) as t_18,isnull(t_18_half, 0) as t_18_half,isnull(t_19, 0) as t_19,isnull(t_19_half, 0) as t_19_half,isnull(t_20, 0) as t_20,isnull(t_20_half, 0) as t_20_half,isnull(t_21, 0) as t_21,isnull(t_21_half, 0) as t_21_half,isnull(t_22, 0) as t_22,isnull(t_22_half, 0) as t_22_half,isnull(t_23, 0) as t_23,isnull(t_23_half, 0) as t_23_half FROM reservationTime) XX"
        temp &= " where X.ID = Y.reservationID and X.t_staffID = Z.t_staffID and X.tableID = ZZ.tableNumber and X.ID = XX.reservationID "

        ' DBConnection is the connection shared by every method here. It is opened in the Try and
        ' closed in Finally, so it must be closed when this is called.
        command = New SqlCommand(temp, DBConnection)
        Dim theList As New List(Of reservationPanelHomepageDTO)
        Dim datareader As SqlDataReader

        Try
            command.Connection.Open()
            datareader = command.ExecuteReader()
            Dim c As Integer
            ' Builds the current time on the same scale as the start values by scaling minutes by
            ' 1.67 and gluing the text onto the hour. At 18:45 this gives "18" & 75.15 =
            ' "1875.15", which converts to 1875. At 07:05 the result 8.35 is under 10, so a "0" is
            ' inserted, giving "708.35" and then 708.
            If Now.Minute * 1.67 < 10 Then
                c = Now.Hour & "0" & Now.Minute * 1.67
            Else
                c = Now.Hour & Now.Minute * 1.67
            End If


            Do While datareader.Read()
                Dim theReservation As New reservationPanelHomepageDTO
                theReservation.t_coversProperty = datareader("t_covers")
                theReservation.t_nameProperty = datareader("t_name")
                theReservation.t_tableProperty = datareader("tableName")
                theReservation.t_notesProperty = datareader("t_notes")
                theReservation.t_bookingIDProperty = datareader("ID")
                ' Takes the earliest slot flagged 1, from 7:00 to 23:30. Each half hour adds 50,
                ' so a booking whose first flag is t_19_half starts at 1950.
                If datareader("t_7") = 1 Then
                    theReservation.t_startingProperty = 700
                ElseIf datareader("t_7_half") = 1 Then
                    theReservation.t_startingProperty = 750
                ElseIf datareader("t_8") = 1 Then
                    theReservation.t_startingProperty = 800
                ElseIf datareader("t_8_half") = 1 Then
                    theReservation.t_startingProperty = 850
                ElseIf datareader("t_9") = 1 Then
                    theReservation.t_startingProperty = 900
                ElseIf datareader("t_9_half") = 1 Then
                    theReservation.t_startingProperty = 950
                ElseIf datareader("t_10") = 1 Then
                    theReservation.t_startingProperty = 1000
                ElseIf datareader("t_10_half") = 1 Then
                    theReservation.t_startingProperty = 1050
                ElseIf datareader("t_11") = 1 Then
                    theReservation.t_startingProperty = 1100
                ElseIf datareader("t_11_half") = 1 Then
                    theReservation.t_startingProperty = 1150
                ElseIf datareader("t_12") = 1 Then
                    theReservation.t_startingProperty = 1200
                ElseIf datareader("t_12_half") = 1 Then
                    theReservation.t_startingProperty = 1250
                ElseIf datareader("t_13") = 1 Then
                    theReservation.t_startingProperty = 1300
                ElseIf datareader("t_13_half") = 1 Then
                    theReservation.t_startingProperty = 1350
                ElseIf datareader("t_14") = 1 Then
                    theReservation.t_startingProperty = 1400
                ElseIf datareader("t_14_half") = 1 Then
                    theReservation.t_startingProperty = 1450
                ElseIf datareader("t_15") = 1 Then
                    theReservation.t_startingProperty = 1500
                ElseIf datareader("t_15_half") = 1 Then
                    theReservation.t_startingProperty = 1550
                ElseIf datareader("t_16") = 1 Then
                    theReservation.t_startingProperty = 1600
                ElseIf datareader("t_16_half") = 1 Then
                    theReservation.t_startingProperty = 1650
                ElseIf datareader("t_17") = 1 Then
                    theReservation.t_startingProperty = 1700
                ElseIf datareader("t_17_half") = 1 Then
                    theReservation.t_startingProperty = 1750
                ElseIf datareader("t_18") = 1 Then
                    theReservation.t_startingProperty = 1800
                ElseIf datareader("t_18_half") = 1 Then
                    theReservation.t_startingProperty = 1850
                ElseIf datareader("t_19") = 1 Then
                    theReservation.t_startingProperty = 1900
                ElseIf datareader("t_19_half") = 1 Then
                    theReservation.t_startingProperty = 1950
                ElseIf datareader("t_20") = 1 Then
                    theReservation.t_startingProperty = 2000
                ElseIf datareader("t_20_half") = 1 Then
                    theReservation.t_startingProperty = 2050
                ElseIf datareader("t_21") = 1 Then
                    theReservation.t_startingProperty = 2100
                ElseIf datareader("t_21_half") = 1 Then
                    theReservation.t_startingProperty = 2150
                ElseIf datareader("t_22") = 1 Then
                    theReservation.t_startingProperty = 2200
                ElseIf datareader("t_22_half") = 1 Then
                    theReservation.t_startingProperty = 2250
                ElseIf datareader("t_23") = 1 Then
                    theReservation.t_startingProperty = 2300
                ElseIf datareader("t_23_half") = 1 Then
                    theReservation.t_startingProperty = 2350
                End If

                ' A booking is due when now lies strictly within 50 either side of its start. For
                ' a 1900 booking that means c from 1851 to 1949, roughly 18:31 to 19:29. At 18:45
                ' (c = 1875) it is due.
                If theReservation.t_startingProperty - 50 < c And theReservation.t_startingProperty + 50 > c Then
                    theReservation.t_isdueProperty = 1
                Else
                    theReservation.t_isdueProperty = 0
                End If

                ' Arrival overrides the due check, setting the state to 2 whether or not the
                ' booking is in its window. A NULL arrival flag leaves the due value as it was.
                If Not IsDBNull(datareader("t_isArrived")) AndAlso datareader("t_isArrived") = 1 Then
                    theReservation.t_isdueProperty = 2
                End If

                ' The duration counts whole hours on the ×100 scale. A 1950 start with duration 2
                ' ends at 2150, and a 2350 start with duration 1 would reach 2450, which is
                ' clamped to 2400 below.
                theReservation.t_endProperty = theReservation.t_startingProperty + datareader("t_duration") * 100
                If theReservation.t_endProperty > 2400 Then
                    theReservation.t_endProperty = 2400
                End If

                theList.Add(theReservation)
            Loop

        Catch ex As Exception
            ' Logs the failure with the I12 prefix. The exception is not rethrown, so the caller
            ' still gets the rows read before the error.
            errorDAO.insertError("I12 " & ex.Message)
        Finally
            command.Connection.Close()
        End Try

        ' Sorting happens after the connection is closed and before labels are added, so the
        ' homepage list comes out in start order. The ordering comes from
        ' sortByReservationHomepage, given the property name.
        theList.Sort(New sortByReservationHomepage("t_startingProperty"))

        ' Turns each start value back into a 12-hour label. 1250 becomes "12.30 PM" and 1300
        ' becomes "1.00 PM". A start value outside the 700–2350 half-hour steps gets no label.
        For ix = 0 To theList.Count - 1
            If theList.Item(ix).t_startingProperty = 700 Then
                theList.Item(ix).t_timeProperty = "7.00 AM"
            ElseIf theList.Item(ix).t_startingProperty = 750 Then
                theList.Item(ix).t_timeProperty = "7.30 AM"
            ElseIf theList.Item(ix).t_startingProperty = 800 Then
                theList.Item(ix).t_timeProperty = "8.00 AM"
            ElseIf theList.Item(ix).t_startingProperty = 850 Then
                theList.Item(ix).t_timeProperty = "8.30 AM"
            ElseIf theList.Item(ix).t_startingProperty = 900 Then
                theList.Item(ix).t_timeProperty = "9.00 AM"
            ElseIf theList.Item(ix).t_startingProperty = 950 Then
                theList.Item(ix).t_timeProperty = "9.30 AM"
            ElseIf theList.Item(ix).t_startingProperty = 1000 Then
                theList.Item(ix).t_timeProperty = "10.00 AM"
            ElseIf theList.Item(ix).t_startingProperty = 1050 Then
                theList.Item(ix).t_timeProperty = "10.30 AM"
            ElseIf theList.Item(ix).t_startingProperty = 1100 Then
                theList.Item(ix).t_timeProperty = "11.00 AM"
            ElseIf theList.Item(ix).t_startingProperty = 1150 Then
                theList.Item(ix).t_timeProperty = "11.30 AM"
            ElseIf theList.Item(ix).t_startingProperty = 1200 Then
                theList.Item(ix).t_timeProperty = "12.00 PM"
            ElseIf theList.Item(ix).t_startingProperty = 1250 Then
                theList.Item(ix).t_timeProperty = "12.30 PM"
            ElseIf theList.Item(ix).t_startingProperty = 1300 Then
                theList.Item(ix).t_timeProperty = "1.00 PM"
            ElseIf theList.Item(ix).t_startingProperty = 1350 Then
                theList.Item(ix).t_timeProperty = "1.30 PM"
            ElseIf theList.Item(ix).t_startingProperty = 1400 Then
                theList.Item(ix).t_timeProperty = "2.00 PM"
            ElseIf theList.Item(ix).t_startingProperty = 1450 Then
                theList.Item(ix).t_timeProperty = "2.30 PM"
            ElseIf theList.Item(ix).t_startingProperty = 1500 Then
                theList.Item(ix).t_timeProperty = "3.00 PM"
            ElseIf theList.Item(ix).t_startingProperty = 1550 Then
                theList.Item(ix).t_timeProperty = "3.30 PM"
            ElseIf theList.Item(ix).t_startingProperty = 1600 Then
                theList.Item(ix).t_timeProperty = "4.00 PM"
            ElseIf theList.Item(ix).t_startingProperty = 1650 Then
                theList.Item(ix).t_timeProperty = "4.30 PM"
            ElseIf theList.Item(ix).t_startingProperty = 1700 Then
                theList.Item(ix).t_timeProperty = "5.00 PM"
            ElseIf theList.Item(ix).t_startingProperty = 1750 Then
                theList.Item(ix).t_timeProperty = "5.30 PM"
            ElseIf theList.Item(ix).t_startingProperty = 1800 Then
                theList.Item(ix).t_timeProperty = "6.00 PM"
            ElseIf theList.Item(ix).t_startingProperty = 1850 Then
                theList.Item(ix).t_timeProperty = "6.30 PM"
            ElseIf theList.Item(ix).t_startingProperty = 1900 Then
                theList.Item(ix).t_timeProperty = "7.00 PM"
            ElseIf theList.Item(ix).t_startingProperty = 1950 Then
                theList.Item(ix).t_timeProperty = "7.30 PM"
            ElseIf theList.Item(ix).t_startingProperty = 2000 Then
                theList.Item(ix).t_timeProperty = "8.00 PM"
            ElseIf theList.Item(ix).t_startingProperty = 2050 Then
                theList.Item(ix).t_timeProperty = "8.30 PM"
            ElseIf theList.Item(ix).t_startingProperty = 2100 Then
                theList.Item(ix).t_timeProperty = "9.00 PM"
            ElseIf theList.Item(ix).t_startingProperty = 2150 Then
                theList.Item(ix).t_timeProperty = "9.30 PM"
            ElseIf theList.Item(ix).t_startingProperty = 2200 Then
                theList.Item(ix).t_timeProperty = "10.00 PM"
            ElseIf theList.Item(ix).t_startingProperty = 2250 Then
                theList.Item(ix).t_timeProperty = "10.30 PM"
            ElseIf theList.Item(ix).t_startingProperty = 2300 Then
                theList.Item(ix).t_timeProperty = "11.00 PM"
            ElseIf theList.Item(ix).t_startingProperty = 2350 Then
                theList.Item(ix).t_timeProperty = "11.30 PM"
            End If
        Next

        ' An empty result is replaced by one placeholder row with blank fields, so the caller
        ' always receives at least one entry.
        If theList.Count = 0 Then
            Dim theReservation As New reservationPanelHomepageDTO
            theReservation.t_coversProperty = ""
            theReservation.t_timeProperty = ""
            theReservation.t_tableProperty = ""
            theReservation.t_notesProperty = ""
            theReservation.t_nameProperty = "No bookings!"
            theList.Add(theReservation)
        End If

        Return theList

    End Function

    ''' <summary>
    ''' Lists the session names used for online booking, in ID order. Rows whose t_session is empty
    ''' are skipped. NULL rows are also skipped, because a comparison with NULL is never true in
    ''' SQL. If the query fails, the error is logged as RES_1 and an empty or partial list is
    ''' returned.
    ''' </summary>
    Public Function getAllSessions() As List(Of String) Implements reservationDAO.getAllSessions
        Dim temp As String = "select t_session from onlineBooking where t_session <> '' order by ID asc"
        Dim command As New SqlCommand(temp, DBConnection)

        Dim datareader As SqlDataReader
        Dim theList As New List(Of String)
        Try
            command.Connection.Open()
            datareader = command.ExecuteReader()

            Do While datareader.Read()
                theList.Add(datareader("t_session"))
            Loop
        Catch ex As Exception
            errorDAO.insertError("RES_1 " & ex.Message)
        Finally
            command.Connection.Close()
        End Try
        Return theList
    End Function

    ''' <summary>
    ''' Records that a session is blocked on one date and returns the number of rows inserted. The
    ''' return value is 0 if the insert raised a SqlException, which is logged as RES_2. Adding the
    ''' same session and date twice creates two rows.
    ''' </summary>
    Public Function saveBlockedSession(t_session As String, t_day As Integer, t_month As Integer, t_year As Integer) As Integer Implements reservationDAO.saveBlockedSession

        ' The probe opens and closes DBConnection itself. It must finish before this method opens
        ' the connection, which is why it runs first.
        If checkBlockedTable() = 1 Then
            createBlockedTable()
        End If

        ' The session name goes in as a parameter, while the integer date parts are placed
        ' directly in the text.
        Dim temp As String = "insert into onlineBookingBlock (sessionName, t_day, t_month, t_year) values (@sessionName, " & t_day & ", " & t_month & ", " & t_year & ")"
        Dim command As New SqlCommand()
        command.CommandText = temp
        command.Connection = DBConnection
        ' A Nothing session name is stored as an empty string, not as NULL.
        command.Parameters.AddWithValue("@sessionName", If(t_session, ""))
        Dim done As Integer

        Try
            DBConnection.Open()
            done = command.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("RES_2 " & ex.Message)
        Finally
            command.Connection.Close()
        End Try
        Return done
    End Function

    ''' <summary>
    ''' Removes every block row that matches the session and date, and returns how many were deleted
    ''' (0 after a logged RES_3 error). The sessionName column is created with a case-sensitive
    ''' collation, so the name must match its stored case exactly.
    ''' </summary>
    Public Function deleteBlockedSession(t_session As String, t_day As Integer, t_month As Integer, t_year As Integer) As Integer Implements reservationDAO.deleteBlockedSession
        If checkBlockedTable() = 1 Then
            createBlockedTable()
        End If
        ' The date parts are quoted here. SQL Server converts them to match the int columns, so
        ' '7' still matches 7.
        Dim temp As String = "delete from onlineBookingBlock where sessionName = @sessionName and t_day = '" & t_day & "'  and t_month = '" & t_month & "'  and t_year = '" & t_year & "'"
        Dim command As New SqlCommand()
        command.CommandText = temp
        command.Connection = DBConnection
        command.Parameters.AddWithValue("@sessionName", If(t_session, ""))
        Dim done As Integer

        Try
            DBConnection.Open()
            done = command.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("RES_3 " & ex.Message)
        Finally
            command.Connection.Close()
        End Try
        Return done
    End Function

    ''' <summary>
    ''' Probes onlineBookingBlock by selecting from it. The result is 1 if the query throws, as it
    ''' does when the table does not exist, and 0 if it runs. The rows read do not affect the
    ''' result.
    ''' </summary>
    Public Function checkBlockedTable() As Integer
        Dim temp As String = "Select ID from onlineBookingBlock"
        Dim command As New SqlCommand(temp, DBConnection)
        Dim datareader As SqlDataReader
        Dim x As Integer = 0
        Try
            command.Connection.Open()
            datareader = command.ExecuteReader()
            Do While datareader.Read()
                x = 0
            Loop
        Catch ex As Exception
            ' Any exception counts as "table missing". The callers then try createBlockedTable.
            x = 1
        Finally
            command.Connection.Close()
        End Try
        Return x
    End Function

    ''' <summary>
    ''' Creates onlineBookingBlock with an identity ID and nullable session and date columns. Its
    ''' sessionName is case-sensitive and accent-sensitive.
    ''' </summary>
    Public Function createBlockedTable() As Integer
        Dim temp As String = "CREATE TABLE [dbo].[onlineBookingBlock]([ID] [int] IDENTITY(1,1) NOT NULL,[sessionName] [nvarchar](50) COLLATE SQL_Latin1_General_CP1_CS_AS NULL,[t_day] [int] NULL,[t_month] [int] NULL,[t_year] [int] NULL)"
        Dim command As New SqlCommand(temp, DBConnection)
        Dim x As Integer = 0
        Try
            command.Connection.Open()
            Dim datareader As SqlDataReader
            ' CREATE TABLE returns no rows, so the loop body does not run and the method returns
            ' 0. Failures, such as the table already existing, are swallowed, and only the
            ' connection is closed.
            datareader = command.ExecuteReader()
            Do While datareader.Read()
                x = 1
            Loop
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try
        Return x
    End Function


#End Region

#Region "STUFF"

#End Region

End Class
End Namespace
'END OF FILE. 
