' Reads and writes reservation details, the online-booking settings table and the reservation
' contact list through one shared DBConnection. Each method builds its own SQL text, opens the
' connection, runs a single command and closes the connection again in Finally, so calls never
' overlap on the connection and must not be nested. Query methods fill DTOs row by row. Update
' methods return the row count from ExecuteNonQuery, which stays 0 when the command fails. Errors
' are passed to errorDAO.insertError with a short tag such as "I15" and are not rethrown.
Imports System.Data.SqlClient
Imports JALRATIX.Common
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports JALRATIX.DTO.Reservations
Imports JALRATIX.DTO.simplyTouchForTakeaway

Namespace DAO.Reservations
    Partial Public Class reservationDAOImpl
        Implements reservationDAO


#Region "Specials"

#Region "Check Views"

#Region "Online Booking"

#End Region

#End Region

#Region "Actions/Modification"
#Region "Update Reservation"

        ''' <summary>
        ''' Loads one booking for editing by joining its contact row (A) to its reservation row (B)
        ''' on reservationID = ID. Only B is filtered by bookingID, so the join is what limits A to
        ''' that booking.
        ''' </summary>
        Public Function getReservationForUpdate(ByVal bookingID As Integer) As reservationViewDTO Implements reservationDAO.getReservationForUpdate
            ' The staff name comes from a correlated subquery on staff, so a booking whose
            ' t_staffID matches no staff row yields a NULL staffName.
            Dim s As String = "Select A.*, B.* from (SELECT [reservationID],[t_name] ,[t_contact] ,[t_covers] ,[t_email] FROM [reservationContacts]) A, (SELECT ID, [t_notes], (select t_name from staff where t_staffID = R.t_staffID) as staffName, t_date FROM [reservations] R where ID = " & bookingID & ") B where A.reservationID = B.ID"
            Dim c As SqlCommand = New SqlCommand(s, DBConnection)
            Dim reply As New reservationViewDTO
            Try
                c.Connection.Open()
                Dim dr As SqlDataReader = c.ExecuteReader
                ' The name is preset before reading. If no row matches, the returned DTO keeps
                ' this preset name and default values everywhere else. If several contact rows
                ' match, the last one read wins.
                reply.t_nameProperty = "nothingf"
                While dr.Read

                    reply.t_nameProperty = dr.Item("t_name")
                    reply.t_notesProperty = dr.Item("t_notes")
                    reply.t_contactProperty = dr.Item("t_contact")
                    reply.t_emailProperty = dr.Item("t_email")
                    reply.t_staffProperty = dr.Item("staffName")
                    ' Date and time are merged into one display string. A t_date of day 5 of March
                    ' at 19:30 gives "05 Mar, " plus the year, then " at 19:30". The month
                    ' abbreviation follows the current culture.
                    reply.t_durationProperty = Format(dr.Item("t_date"), "dd MMM, yyyy") & " at " & CDate(dr.Item("t_date")).ToString("HH:mm")

                    reply.t_coversProperty = dr.Item("t_covers")
                End While
            Catch ex As Exception
                ' Any failure while reading is only logged, and the partly filled DTO is still
                ' returned.
                errorDAO.insertError("I14 " & ex.Message)
            Finally
                c.Connection.Close()
            End Try
            Return reply
        End Function

        ''' <summary>
        ''' Overwrites name, contact, email and covers on every contact row of the booking and
        ''' returns the number of rows changed.
        ''' </summary>
        Public Function updateReservationForUpdate1(ByVal bookingID As Integer, ByVal t_name As String, ByVal t_contact As String, ByVal t_covers As Integer, ByVal t_email As String) As Integer Implements reservationDAO.updateReservationForUpdate1
            ' Single quotes are doubled so names like O'Neil stay inside the SQL string literal.
            ' The string is built before the Try, so a Nothing argument throws straight to the
            ' caller.
            Dim s As String = "update reservationContacts set t_name = '" & t_name.Replace("'", "''") & "', t_contact = '" & t_contact.Replace("'", "''") & "', t_email = '" & t_email.Replace("'", "''") & "', t_covers = " & t_covers & " where reservationID = " & bookingID
            Dim c As SqlCommand = New SqlCommand
            c.CommandText = s
            c.Connection = DBConnection
            Dim i As Integer
            Try
                DBConnection.Open()
                i = c.ExecuteNonQuery
            Catch ex As SqlException
                errorDAO.insertError("I15: " & ex.Message)

            Finally
                c.Connection.Close()
            End Try
            Return i
        End Function

        ''' <summary>
        ''' Sets only the notes column of one reservation row. Pairs with
        ''' updateReservationForUpdate1, which handles the contact fields in a separate table.
        ''' </summary>
        Public Function updateReservationForUpdate2(ByVal bookingID As Integer, ByVal t_notes As String) As Integer Implements reservationDAO.updateReservationForUpdate2
            Dim s As String = "update reservations set t_notes = '" & t_notes.Replace("'", "''") & "' where ID = " & bookingID
            Dim c As SqlCommand = New SqlCommand
            c.CommandText = s
            c.Connection = DBConnection
            Dim i As Integer
            Try
                DBConnection.Open()
                i = c.ExecuteNonQuery
            Catch ex As SqlException
                errorDAO.insertError("I16: " & ex.Message)

            Finally
                c.Connection.Close()
            End Try
            Return i
        End Function

#End Region

#Region "Online Booking"

        ''' <summary>
        ''' Returns every onlineBooking row in ascending ID order, each carrying a session name,
        ''' covers, a message and 34 slot flags (t_7 to t_23, each with a _half twin).
        ''' </summary>
        Public Function getOnlineBooking() As List(Of onlineBookingDTO) Implements reservationDAO.getOnlineBooking
            ' ISNULL turns an unset slot column into 0, so the DTO's slot properties never receive
            ' DBNull. t_session, t_covers and t_message are read without that wrapper.
            Dim s As String = "SELECT ID, t_session,t_covers,isnull(t_7, 0) as t_7,isnull(t_7_half, 0) as t_7_half,isnull(t_8, 0) as t_8,isnull(t_8_half, 0) as t_8_half,isnull(t_9, 0) as t_9,isnull(t_9_half, 0) as t_9_half,isnull(t_10, 0) as t_10,isnull(t_10_half, 0) as t_10_half,isnull(t_11, 0) as t_11,isnull(t_11_half, 0) as t_11_half,isnull(t_12, 0) as t_12,isnull(t_12_half, 0) as t_12_half,isnull(t_13, 0) as t_13,isnull(t_13_half, 0) as t_13_half,isnull(t_14, 0) as t_14,isnull(t_14_half, 0) as t_14_half,isnull(t_15, 0) as t_15,isnull(t_15_half, 0) as t_15_half,isnull(t_16, 0) as t_16,isnull(t_16_half, 0) as t_16_half,isnull(t_17, 0) as t_17,isnull(t_17_half, 0) as t_17_half,isnull(t_18, 0) as t_18,isnull(t_18_half, 0) as t_18_half,isnull(t_19, 0) as t_19,isnull(t_19_half, 0) as t_19_half,isnull(t_20, 0) as t_20,isnull(t_20_half, 0) as t_20_half,isnull(t_21, 0) as t_21,isnull(t_21_half, 0) as t_21_half,isnull(t_22, 0) as t_22,isnull(t_22_half, 0) as t_22_half,isnull(t_23, 0) as t_23,isnull(t_23_half, 0) as t_23_half,t_message FROM onlineBooking order by ID asc"
            Dim c As SqlCommand = New SqlCommand(s, DBConnection)
            Dim reply As New List(Of onlineBookingDTO)
            Try
                c.Connection.Open()
                Dim dr As SqlDataReader = c.ExecuteReader
                While dr.Read
                    Dim y As New onlineBookingDTO
                    y.IDProperty = dr.Item("ID")
                    y.t_sessionProperty = dr.Item("t_session")
                    y.t_coversProperty = dr.Item("t_covers")
                    y.t_messageProperty = dr.Item("t_message")
                    y.t_7Property = dr.Item("t_7")
                    y.t_7_halfProperty = dr.Item("t_7_half")
                    y.t_8Property = dr.Item("t_8")
                    y.t_8_halfProperty = dr.Item("t_8_half")
                    y.t_9Property = dr.Item("t_9")
                    y.t_9_halfProperty = dr.Item("t_9_half")
                    y.t_10Property = dr.Item("t_10")
                    y.t_10_halfProperty = dr.Item("t_10_half")
                    y.t_11Property = dr.Item("t_11")
                    y.t_11_halfProperty = dr.Item("t_11_half")
                    y.t_12Property = dr.Item("t_12")
                    y.t_12_halfProperty = dr.Item("t_12_half")
                    y.t_13Property = dr.Item("t_13")
                    y.t_13_halfProperty = dr.Item("t_13_half")
                    y.t_14Property = dr.Item("t_14")
                    y.t_14_halfProperty = dr.Item("t_14_half")
                    y.t_15Property = dr.Item("t_15")
                    y.t_15_halfProperty = dr.Item("t_15_half")
                    y.t_16Property = dr.Item("t_16")
                    y.t_16_halfProperty = dr.Item("t_16_half")
                    y.t_17Property = dr.Item("t_17")
                    y.t_17_halfProperty = dr.Item("t_17_half")
                    y.t_18Property = dr.Item("t_18")
                    y.t_18_halfProperty = dr.Item("t_18_half")
                    y.t_19Property = dr.Item("t_19")
                    y.t_19_halfProperty = dr.Item("t_19_half")
                    y.t_20Property = dr.Item("t_20")
                    y.t_20_halfProperty = dr.Item("t_20_half")
                    y.t_21Property = dr.Item("t_21")
                    y.t_21_halfProperty = dr.Item("t_21_half")
                    y.t_22Property = dr.Item("t_22")
                    y.t_22_halfProperty = dr.Item("t_22_half")
                    y.t_23Property = dr.Item("t_23")
                    y.t_23_halfProperty = dr.Item("t_23_half")
                    ' A read error stops the loop: the rows already added are returned and the
                    ' error is logged under I17.
                    reply.Add(y)
                End While
            Catch ex As Exception
                errorDAO.insertError("I17 " & ex.Message)
            Finally
                c.Connection.Close()
            End Try
            Return reply
        End Function

        ''' <summary>
        ''' There is no WHERE clause, so every onlineBooking row gets the same message. The return
        ''' value is the number of rows in the table.
        ''' </summary>
        Public Function saveBookingMessage(ByVal theMessage As String) As Integer Implements reservationDAO.saveBookingMessage
            Dim s As String = "update onlineBooking set t_message = '" & theMessage.Replace("'", "''") & "'"
            Dim c As SqlCommand = New SqlCommand
            c.CommandText = s
            c.Connection = DBConnection
            Dim i As Integer
            Try
                DBConnection.Open()
                i = c.ExecuteNonQuery
            Catch ex As SqlException
                errorDAO.insertError("I18: " & ex.Message)

            Finally
                c.Connection.Close()
            End Try
            Return i
        End Function

        ''' <summary>
        ''' Renames the session in the onlineBooking row whose ID equals index.
        ''' </summary>
        Public Function saveSessionName(ByVal theSession As String, ByVal index As Integer) As Integer Implements reservationDAO.saveSessionName
            Dim s As String = "update onlineBooking set t_session = '" & theSession.Replace("'", "''") & "' where ID = " & index
            Dim c As SqlCommand = New SqlCommand
            c.CommandText = s
            c.Connection = DBConnection
            Dim i As Integer
            Try
                DBConnection.Open()
                i = c.ExecuteNonQuery
            Catch ex As SqlException
                errorDAO.insertError("I19: " & ex.Message)

            Finally
                c.Connection.Close()
            End Try
            Return i
        End Function

        ''' <summary>
        ''' Sets the covers value of one onlineBooking row. The value is an Integer, so it is
        ''' concatenated without quoting.
        ''' </summary>
        Public Function saveCovers(ByVal t_covers As Integer, ByVal index As Integer) As Integer Implements reservationDAO.saveCovers
            Dim s As String = "update onlineBooking set t_covers = " & t_covers & " where ID = " & index
            Dim c As SqlCommand = New SqlCommand
            c.CommandText = s
            c.Connection = DBConnection
            Dim i As Integer
            Try
                DBConnection.Open()
                i = c.ExecuteNonQuery
            Catch ex As SqlException
                errorDAO.insertError("I20: " & ex.Message)

            Finally
                c.Connection.Close()
            End Try
            Return i
        End Function

        ''' <summary>
        ''' Sets one slot column of one onlineBooking row to t_showOrNot. The column name cannot be
        ''' a SQL parameter, so it is spliced in as text and must be one of the column names read by
        ''' getOnlineBooking, such as t_19_half.
        ''' </summary>
        Public Function saveTime(ByVal t_field As String, ByVal t_showOrNot As Integer, ByVal ID As Integer) As Integer Implements reservationDAO.saveTime
            Dim s As String = "update onlineBooking set " & t_field & " = " & t_showOrNot & " where ID = " & ID
            Dim c As SqlCommand = New SqlCommand
            c.CommandText = s
            c.Connection = DBConnection
            Dim i As Integer
            Try
                DBConnection.Open()
                i = c.ExecuteNonQuery
            Catch ex As SqlException
                ' Uses the same I20 tag as saveCovers, so log entries from the two methods look
                ' alike.
                errorDAO.insertError("I20: " & ex.Message)

            Finally
                c.Connection.Close()
            End Try
            Return i
        End Function
#End Region

        ''' <summary>
        ''' Builds the contact export list. DISTINCT is applied after trimming the contact, so two
        ''' rows differing only in surrounding spaces collapse into one. Rows with an empty name are
        ''' left out, and the list is sorted by name.
        ''' </summary>
        Public Function exportReservationContacts() As List(Of reservationPanelHomeDTO) Implements reservationDAO.exportReservationContacts
            Dim s As String = "Select distinct RTRIM(LTRIM(t_contact)) as t_contact, t_name, t_email from reservationContacts where t_name <> '' order by t_name asc"
            Dim c As SqlCommand = New SqlCommand(s, DBConnection)
            Dim reply As New List(Of reservationPanelHomeDTO)
            Try
                c.Connection.Open()
                Dim dr As SqlDataReader = c.ExecuteReader
                While dr.Read
                    Dim r As New reservationPanelHomeDTO
                    r.Contact = dr.Item("t_contact")
                    r.Email = dr.Item("t_email")
                    r.Name = dr.Item("t_name")
                    reply.Add(r)
                End While
            Catch ex As Exception
                errorDAO.insertError("I21 " & ex.Message)
            Finally
                c.Connection.Close()
            End Try
            Return reply
        End Function

#Region "Delete"
        ''' <summary>
        ''' Rewrites the stored year, month and day of one reservation and returns the number of
        ''' rows changed (0 if the ID is unknown or the update fails).
        ''' </summary>
        Public Function updateReservationBeforeDelete(ByVal ID As Integer, ByVal theYear As Integer, ByVal theMonth As Integer, theDay As Integer) As Integer Implements reservationDAO.updateReservationBeforeDelete
            Dim s As String = "update reservations set t_year = " & theYear & ", t_month = " & theMonth & ", t_day = " & theDay & " where ID = " & ID
            Dim c As SqlCommand = New SqlCommand
            c.CommandText = s
            c.Connection = DBConnection
            Dim i As Integer
            Try
                DBConnection.Open()
                i = c.ExecuteNonQuery
            Catch ex As SqlException
                errorDAO.insertError("I22: " & ex.Message)

            Finally
                c.Connection.Close()
            End Try
            Return i
        End Function

        ''' <summary>
        ''' Removes every reservationTime row linked to the reservation and returns how many were
        ''' deleted, which may be 0.
        ''' </summary>
        Public Function deleteReservationTime(ByVal ID As Integer) As Integer Implements reservationDAO.deleteReservationTime
            Dim s As String = "delete from reservationTime where reservationID = " & ID
            Dim c As SqlCommand = New SqlCommand
            c.CommandText = s
            c.Connection = DBConnection
            Dim i As Integer
            Try
                DBConnection.Open()
                i = c.ExecuteNonQuery
            Catch ex As SqlException
                errorDAO.insertError("I23: " & ex.Message)

            Finally
                c.Connection.Close()
            End Try
            Return i
        End Function

        ''' <summary>
        ''' Returns the reservation's t_duration. If no row matches or reading fails, the Double
        ''' stays at its default of 0.
        ''' </summary>
        Public Function getReservationDuration(ByVal ID As Integer) As Double Implements reservationDAO.getReservationDuration
            Dim s As String = "Select t_duration from reservations where ID = " & ID
            Dim c As SqlCommand = New SqlCommand(s, DBConnection)
            Dim reply As Double
            Try
                c.Connection.Open()
                Dim dr As SqlDataReader = c.ExecuteReader
                While dr.Read
                    reply = dr.Item("t_duration")
                End While
            Catch ex As Exception
                errorDAO.insertError("I24 " & ex.Message)
            Finally
                c.Connection.Close()
            End Try
            Return reply
        End Function

#End Region


        Public Function searchReservations(ByVal t_search As String) As List(Of searchReservationDTO) Implements reservationDAO.searchReservations
            Dim simpleDAO As simplyTouchDAOImpl = New simplyTouchDAOImpl
            ' The integer from getSQLDate picks how date literals are written below: 1 means
            ' month-first text, anything else means day-first.
            Dim theCheck As Integer = simpleDAO.getSQLDate("DECLARE @dt DATETIME SET @dt = '1/31/2011' SELECT @dt as test")
            Dim dateFrom As String = ""
            Dim dateTo As String = ""
            Dim dtF As Date = Now
            ' The search window runs from today to 100 years ahead, so only reservations dated
            ' today or later are returned.
            Dim dtT As Date = Now.AddYears(100)
            If theCheck = 1 Then
                ' For day 5 of month 3, the month-first form starts "3/5/" and the day-first form
                ' "5/3/". Both then get the year and a time suffix.
                dateFrom = Month(dtF) & "/" & dtF.Day & "/" & Year(dtF)
                dateTo = Month(dtT) & "/" & dtT.Day & "/" & Year(dtT)
            Else
                dateFrom = dtF.Day & "/" & Month(dtF) & "/" & Year(dtF)
                dateTo = dtT.Day & "/" & Month(dtT) & "/" & Year(dtT)
            End If

            ' The two times stretch the window to cover the whole first and last day in the
            ' BETWEEN comparison.
            Dim timeFrom As String = " 00:00:00.000"
            Dim timeTo As String = " 23:59:59.999"

            dateFrom &= timeFrom
            dateTo &= timeTo
            Dim s As String = ""
            ' With a search term, name, contact and email are each matched with LIKE under a
            ' case-insensitive collation. Both the contact side and the reservation side are
            ' filtered, and no ORDER BY is applied. With an empty term, all visible reservations
            ' in the window are returned, newest ID first.
            If t_search <> "" Then

                s &= "Select A.*, B.* from "
                s &= " (Select reservationID, t_name, t_contact, t_email from reservationContacts where (t_name like @search COLLATE SQL_Latin1_General_CP1_CI_AS or t_contact like @search COLLATE SQL_Latin1_General_CP1_CI_AS or t_email like @search COLLATE SQL_Latin1_General_CP1_CI_AS)) A,"
                ' Each reservation's date is rebuilt from t_year, t_month and t_day as
                ' year-month-day text and cast to DATETIME. Only rows with t_show = 1 take part.
                s &= " (Select ID, tableID, t_year, t_month, t_day from reservations where t_show = 1 and CAST(CAST(t_year AS varchar) + '-' + CAST(t_month AS varchar) + '-' + CAST(t_day AS varchar) AS DATETIME) between '" & dateFrom & "' and '" & dateTo & "' and ID in (Select reservationID from reservationContacts where (t_name like @search COLLATE SQL_Latin1_General_CP1_CI_AS or t_contact like @search COLLATE SQL_Latin1_General_CP1_CI_AS or t_email like @search COLLATE SQL_Latin1_General_CP1_CI_AS))) B"
                s &= " where A.reservationID = B.ID"
            Else
                s &= "Select A.*, B.* from "
                s &= " (Select reservationID, t_name, t_contact, t_email from reservationContacts) A,"
                s &= " (Select ID, tableID, t_year, t_month, t_day from reservations where t_show = 1 and CAST(CAST(t_year AS varchar) + '-' + CAST(t_month AS varchar) + '-' + CAST(t_day AS varchar) AS DATETIME) between '" & dateFrom & "' and '" & dateTo & "') B"
                s &= " where A.reservationID = B.ID order by ID desc"
            End If
            Dim c As SqlCommand = New SqlCommand(s, DBConnection)
            ' The term is bound as a parameter and wrapped in % wildcards, so it matches anywhere
            ' in the field. The empty branch never references @search, so the extra parameter is
            ' harmless there.
            c.Parameters.AddWithValue("@search", "%" & t_search & "%")
            Dim reply As New List(Of searchReservationDTO)
            Try
                c.Connection.Open()
                Dim dr As SqlDataReader = c.ExecuteReader
                While dr.Read
                    Dim sr As New searchReservationDTO
                    Dim s1 As New tableNamesDTO
                    sr.t_contactProperty = dr.Item("t_contact")
                    sr.t_dayProperty = dr.Item("t_day")
                    sr.t_emailProperty = dr.Item("t_email")
                    sr.t_monthProperty = dr.Item("t_month")
                    sr.t_nameProperty = dr.Item("t_name")
                    sr.t_reservationIDProperty = dr.Item("reservationID")
                    sr.t_yearProperty = dr.Item("t_year")
                    ' tableID is 1-based while Constants.tableNames is 0-based: tableID 1 reads
                    ' element 0. An out-of-range ID throws, ends the loop, and leaves only the
                    ' rows read so far.
                    s1 = Constants.tableNames(CInt(dr.Item("tableID") - 1))
                    sr.t_tableProperty = s1.tableNameProperty
                    reply.Add(sr)
                End While
            Catch ex As Exception
                ' Any failure, including the date cast or the table lookup, is logged under I25,
                ' and the partial list is still returned.
                errorDAO.insertError("I25 " & ex.Message)
            Finally
                c.Connection.Close()
            End Try
            Return reply
        End Function

#End Region

#End Region


    End Class
End Namespace
