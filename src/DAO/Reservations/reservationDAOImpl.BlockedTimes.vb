Imports System.Data.SqlClient
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports JALRATIX.DTO.Reservations

Namespace DAO.Reservations
Partial Public Class reservationDAOImpl
    Implements reservationDAO

    ''' <summary>
    ''' Returns the slot values of every onlineBooking row whose session is blocked on the date. The
    ''' arguments run year, month, day, which is the reverse of returnedBlockedSessionsForDay's day,
    ''' month, year. Being Integers, they put only digits into the SQL.
    ''' </summary>
    Public Function returnBlockedTimes(ByVal theYear As Integer, ByVal theMonth As Integer, ByVal theDay As Integer) As System.Collections.Generic.List(Of JALRATIX.DTO.Reservations.onlineBookingDTO) _
        Implements JALRATIX.DAO.Reservations.reservationDAO.returnBlockedTimes

        ' ISNULL turns empty slot columns into empty strings, so the reader assignments below
        ' never receive DBNull. Rows come from every onlineBooking row whose session is blocked on
        ' the given day.
        Dim sql As String = "SELECT isnull(t_7, '') as t_7,isnull(t_7_half, '') as t_7_half,isnull(t_8, '') as t_8,isnull(t_8_half, '') as t_8_half,isnull(t_9, '') as t_9,isnull(t_9_half, '') as t_9_half,isnull(t_10, '') as t_10,isnull(t_10_half, '') as t_10_half,isnull(t_11, '') as t_11,isnull(t_11_half, '') as t_11_half,isnull(t_12, '') as t_12,isnull(t_12_half, '') as t_12_half,isnull(t_13, '') as t_13,isnull(t_13_half, '') as t_13_half,isnull(t_14, '') as t_14,isnull(t_14_half, '') as t_14_half,isnull(t_15, '') as t_15,isnull(t_15_half, '') as t_15_half,isnull(t_16, '') as t_16,isnull(t_16_half, '') as t_16_half,isnull(t_17, '') as t_17,isnull(t_17_half, '') as t_17_half,isnull(t_18, '') as t_18,isnull(t_18_half, '') as t_18_half,isnull(t_19, '') as t_19,isnull(t_19_half, '') as t_19_half,isnull(t_20, '') as t_20,isnull(t_20_half, '') as t_20_half,isnull(t_21, '') as t_21,isnull(t_21_half, '') as t_21_half,isnull(t_22, '') as t_22,isnull(t_22_half, '') as t_22_half,isnull(t_23, '') as t_23,isnull(t_23_half, '') as t_23_half FROM onlineBooking where t_session in (select distinct sessionName from onlineBookingBlock where t_day = " & theDay & " and t_month = " & theMonth & " and t_year = " & theYear & ")"
        ' The command uses the class-level DBConnection that the other methods here also open and
        ' close. Calls must not overlap, because opening a connection that is already open throws.
        Dim command As New SqlCommand(sql, DBConnection)
        Dim dataReader As SqlDataReader
        Dim thisObj As onlineBookingDTO
        Dim toReturn As New List(Of onlineBookingDTO)

        Try
            ' If Open fails, the Catch logs the error and the list comes back empty. To the
            ' caller, that looks the same as a day with no blocks.
            command.Connection.Open()
            dataReader = command.ExecuteReader

            ' One DTO per booking row, holding 34 slot values: each hour from 7 to 23 plus its
            ' half-hour column.
            While (dataReader.Read())

                ' A new DTO is made on each pass, so the list entries never share one object.
                thisObj = New onlineBookingDTO

                ' Columns are read by alias, so their order in the SELECT does not matter. A
                ' mistyped alias throws, though, and ends the loop through the Catch with only the
                ' rows read so far.
                thisObj.t_7Property = dataReader("t_7")
                thisObj.t_7_halfProperty = dataReader("t_7_half")
                thisObj.t_8Property = dataReader("t_8")
                thisObj.t_8_halfProperty = dataReader("t_8_half")
                thisObj.t_9Property = dataReader("t_9")
                thisObj.t_9_halfProperty = dataReader("t_9_half")
                thisObj.t_10Property = dataReader("t_10")
                thisObj.t_10_halfProperty = dataReader("t_10_half")
                thisObj.t_11Property = dataReader("t_11")
                thisObj.t_11_halfProperty = dataReader("t_11_half")
                thisObj.t_12Property = dataReader("t_12")
                thisObj.t_12_halfProperty = dataReader("t_12_half")
                thisObj.t_13Property = dataReader("t_13")
                thisObj.t_13_halfProperty = dataReader("t_13_half")
                thisObj.t_14Property = dataReader("t_14")
                thisObj.t_14_halfProperty = dataReader("t_14_half")
                thisObj.t_15Property = dataReader("t_15")
                thisObj.t_15_halfProperty = dataReader("t_15_half")
                thisObj.t_16Property = dataReader("t_16")
                thisObj.t_16_halfProperty = dataReader("t_16_half")
                thisObj.t_17Property = dataReader("t_17")
                thisObj.t_17_halfProperty = dataReader("t_17_half")
                thisObj.t_18Property = dataReader("t_18")
                thisObj.t_18_halfProperty = dataReader("t_18_half")
                thisObj.t_19Property = dataReader("t_19")
                thisObj.t_19_halfProperty = dataReader("t_19_half")
                thisObj.t_20Property = dataReader("t_20")
                thisObj.t_20_halfProperty = dataReader("t_20_half")
                thisObj.t_21Property = dataReader("t_21")
                thisObj.t_21_halfProperty = dataReader("t_21_half")
                thisObj.t_22Property = dataReader("t_22")
                thisObj.t_22_halfProperty = dataReader("t_22_half")
                thisObj.t_23Property = dataReader("t_23")
                thisObj.t_23_halfProperty = dataReader("t_23_half")

                ' The row is added only after all slot properties are set. An exception midway
                ' drops the half-filled DTO.
                toReturn.Add(thisObj)

            End While
        Catch ex As Exception
            ' After logging, the rows read before the failure are still returned.
            errorDAO.insertError("RES_33 " & ex.Message)
        Finally
            ' Closing in Finally leaves the shared connection closed even after an error, so the
            ' next call's Open does not fail on an already open connection.
            command.Connection.Close()
        End Try

        ' Empty when no session is blocked for the date.
        Return toReturn

    End Function

    ''' <summary>
    ''' Builds a warning text listing the sessions blocked on the date. It returns an empty string
    ''' when there are none.
    ''' </summary>
    Public Function returnedBlockedSessionsForDay(ByVal t_day As Integer, ByVal t_month As Integer, ByVal t_year As Integer) As String _
        Implements JALRATIX.DAO.Reservations.reservationDAO.returnedBlockedSessionsForDay

        ' Unlike the subquery in returnBlockedTimes, this has no DISTINCT or ORDER BY. A session
        ' blocked twice for the day appears twice, in whatever order the database returns.
        Dim sql As String = "SELECT sessionName FROM onlineBookingBlock where t_day = " & t_day & " and t_month = " & t_month & " and t_year = " & t_year & ""
        Dim command As New SqlCommand(sql, DBConnection)
        Dim dataReader As SqlDataReader
        Dim blockedSessions As New List(Of String)
        Dim returnString As String = String.Empty
        Dim i As Integer
        Try
            command.Connection.Open()
            dataReader = command.ExecuteReader

            While (dataReader.Read())

                ' createBlockedTable allows a null sessionName, but DBNull cannot convert to
                ' String. Such a row throws, and the method then returns the "could not be
                ' checked" text.
                blockedSessions.Add(dataReader("sessionName"))

            End While
        Catch ex As Exception
            errorDAO.insertError("returnedBlockedSessionsForDay " & ex.Message)
            ' The Finally still closes the connection before this text is returned. The text
            ' starts with the same "IMPORTANT!!" heading as a real block, so callers treating any
            ' non-empty result as a warning still show it.
            Return "IMPORTANT!! " & vbCrLf & vbCrLf & "Blocked sessions for this day (" & t_day & "-" & t_month & "-" & t_year & ") could not be checked."
        Finally
            command.Connection.Close()
        End Try

        ' Returns an empty string when nothing is blocked, so callers can test for that to skip
        ' the warning.
        If blockedSessions.Count > 0 Then
            ' A single session is listed as "- name" with no line break after it.
            If blockedSessions.Count = 1 Then
                ' The date is shown as day-month-year without zero padding.
                returnString = "IMPORTANT!! " & vbCrLf & vbCrLf & "Please note that this session is BLOCKED for this day (" & t_day & "-" & t_month & "-" & t_year & "):" & vbCrLf & "- " & blockedSessions(0).ToString
            Else
                ' With several sessions the heading ends in ": " plus a line break. For sessions A
                ' and B, the lines after the heading are " - A" and " - B", each ending in a line
                ' break.
                returnString = "IMPORTANT!! " & vbCrLf & vbCrLf & "Please note, the following sessions are BLOCKED for this day (" & t_day & "-" & t_month & "-" & t_year & "): " & vbCrLf
                For i = 0 To blockedSessions.Count - 1

                    ' Each session goes on its own line, ending with a line break.
                    returnString += " - " & blockedSessions(i).ToString & vbCrLf

                Next
            End If
        End If

        ' The result is non-empty whenever at least one block row was read.
        Return returnString

    End Function

End Class
End Namespace
