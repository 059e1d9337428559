' Reads and writes restaurant table reservations in SQL Server through one SqlConnection that
' every method opens before running its command and closes in a Finally block. A reservation is
' spread over three tables: a reservations row keyed by ID, plus reservationContacts and
' reservationTime rows that point back to it through reservationID. addReservation returns that
' new ID, so it must run before the contact and time rows that reference it can be written. Query
' methods filter on t_show = 1 and on the date held as separate year, month and day integers.
' Failures go to errorDAO.insertError with a short code, and the method returns 0, an empty string
' or an empty or partial list instead of throwing.
Imports JALRATIX.DTO.Reservations
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports System.Data
Imports System.Data.SqlClient

Namespace DAO.Reservations
Partial Public Class reservationDAOImpl
    Implements reservationDAO

    ''' <summary>
    ''' Shared by every method of this instance and closed between calls, so calls on one instance
    ''' must not overlap, or Open will fail on an already open connection.
    ''' </summary>
    Dim DBConnection As SqlConnection
    ''' <summary>
    ''' Receives error messages prefixed with a code such as "I3: ". Because it is public, callers
    ''' can swap the instance.
    ''' </summary>
    Public errorDAO As simplyTouchDAOImpl = New simplyTouchDAOImpl()

    ''' <summary>
    ''' Only builds the connection from Common.Constants.dbConnectionString. Nothing is opened until
    ''' a method runs.
    ''' </summary>
    Public Sub New()
        Me.DBConnection = New SqlConnection(Common.Constants.dbConnectionString)
    End Sub

    ''' <summary>
    ''' Returns one reservationTimeDTO per visible reservation on the given date whose table falls
    ''' in the level's range of ten IDs. Each result joins the reservation's duration and table, its
    ''' time-slot flags and its contact.
    ''' </summary>
    Public Function getReservationsNonPopular(ByVal theYear As Integer, ByVal theMonth As Integer, ByVal  theDay  As Integer, level As Integer) As System.Collections.Generic.List(Of DTO.Reservations.reservationTimeDTO) Implements reservationDAO.getReservationsNonPopular
        Dim sqlStatement As String = ""
        Dim reader As SqlDataReader

        ' Level n selects tableID from 10n-9 to 10n, for example level 3 gives 21 to 30. For any
        ' level outside 1 to 5 the filter stays empty, the statement fails to parse, and the
        ' caught error leaves the list empty.
        Dim filter As String = ""
        If level = 1 Then
            filter = "tableID > 0 and tableID < 11"
        ElseIf level = 2 Then
            filter = "tableID > 10 and tableID < 21"
        ElseIf level = 3 Then
            filter = "tableID > 20 and tableID < 31"
        ElseIf level = 4 Then
            filter = "tableID > 30 and tableID < 41"
        ElseIf level = 5 Then
            filter = "tableID > 40 and tableID < 51"
        End If


        ' A, B and C are derived tables joined by comma and the WHERE clause. A reservation with
        ' no reservationTime or no reservationContacts row is therefore left out.
        sqlStatement &= "Select A.*, B.*, C.* from"
        sqlStatement &= " (Select ID, tableID, t_duration from reservations where t_show = 1 and t_year = " & theYear & " and t_month = " & theMonth & " and t_day = " & theDay & " and " & filter & ") A,"
        ' Selects 34 slot columns, one plain and one _half for each hour number from 7 to 23.
        ' isnull turns a missing flag into '0', so the DTO properties never receive DBNull.
        sqlStatement &= " (SELECT reservationID,isnull(t_7, '0') as t_7,isnull(t_7_half, '0') as t_7_half,isnull(t_8, '0') as t_8,isnull(t_8_half, '0') as t_8_half,isnull(t_9, '0') as t_9,isnull(t_9_half, '0') as t_9_half,isnull(t_10, '0') as t_10,isnull(t_10_half, '0') as t_10_half,isnull(t_11, '0') as t_11,isnull(t_11_half, '0') as t_11_half,isnull(t_12, '0') as t_12,isnull(t_12_half, '0') as t_12_half,isnull(t_13, '0') as t_13,isnull(t_13_half, '0') as t_13_half,isnull(t_14, '0') as t_14,isnull(t_14_half, '0') as t_14_half,isnull(t_15, '0') as t_15,isnull(t_15_half, '0') as t_15_half,isnull(t_16, '0') as t_16,isnull(t_16_half, '0') as t_16_half,isnull(t_17, '0') as t_17,isnull(t_17_half, '0') as t_17_half,isnull(t_18, '0') as t_18,isnull(t_18_half, '0') as t_18_half,isnull(t_19, '0') as t_19,isnull(t_19_half, '0') as t_19_half,isnull(t_20, '0') as t_20,isnull(t_20_half, '0') as t_20_half,isnull(t_21, '0') as t_21,isnull(t_21_half, '0') as t_21_half,isnull(t_22, '0') as t_22,isnull(t_22_half, '0') as t_22_half,isnull(t_23, '0') as t_23,isnull(t_23_half, '0') as t_23_half FROM reservationTime) B,"
        sqlStatement &= " (Select reservationID, t_name, t_covers from reservationContacts) C"
        sqlStatement &= " Where A.ID = B.reservationID and A.ID = C.reservationID"

        Dim command As New SqlCommand(sqlStatement, Me.DBConnection)
        Dim list As Generic.List(Of reservationTimeDTO) = New Generic.List(Of reservationTimeDTO)

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            Do While reader.Read()
                Dim theItem As New reservationTimeDTO
                theItem.t_durationProperty = reader("t_duration")
                theItem.tableIDProperty = reader("tableID")
                ' Builds the display title from the contact name and covers, so name "Ann" with 4
                ' covers becomes "Ann (4)".
                theItem.t_titleProperty = reader("t_name") & " (" & reader("t_covers") & ")"
                theItem.t_7Property = reader("t_7")
                theItem.t_7_halfProperty = reader("t_7_half")
                theItem.t_8Property = reader("t_8")
                theItem.t_8_halfProperty = reader("t_8_half")
                theItem.t_9Property = reader("t_9")
                theItem.t_9_halfProperty = reader("t_9_half")
                theItem.t_10Property = reader("t_10")
                theItem.t_10_halfProperty = reader("t_10_half")
                theItem.t_11Property = reader("t_11")
                theItem.t_11_halfProperty = reader("t_11_half")
                theItem.t_12Property = reader("t_12")
                theItem.t_12_halfProperty = reader("t_12_half")
                theItem.t_13Property = reader("t_13")
                theItem.t_13_halfProperty = reader("t_13_half")
                theItem.t_14Property = reader("t_14")
                theItem.t_14_halfProperty = reader("t_14_half")
                theItem.t_15Property = reader("t_15")
                theItem.t_15_halfProperty = reader("t_15_half")
                theItem.t_16Property = reader("t_16")
                theItem.t_16_halfProperty = reader("t_16_half")
                theItem.t_17Property = reader("t_17")
                theItem.t_17_halfProperty = reader("t_17_half")
                theItem.t_18Property = reader("t_18")
                theItem.t_18_halfProperty = reader("t_18_half")
                theItem.t_19Property = reader("t_19")
                theItem.t_19_halfProperty = reader("t_19_half")
                theItem.t_20Property = reader("t_20")
                theItem.t_20_halfProperty = reader("t_20_half")
                theItem.t_21Property = reader("t_21")
                theItem.t_21_halfProperty = reader("t_21_half")
                theItem.t_22Property = reader("t_22")
                theItem.t_22_halfProperty = reader("t_22_half")
                theItem.t_23Property = reader("t_23")
                theItem.t_23_halfProperty = reader("t_23_half")
                list.Add(theItem)
            Loop
        Catch ex As Exception
            ' Rows read before the error stay in the list, so a failure part-way returns a partial
            ' result rather than an empty one.
            errorDAO.insertError("I1 " & ex.Message)
        Finally
            ' Closing the connection also ends the open reader, which is never closed on its own.
            command.Connection.Close()
        End Try
        Return list
    End Function

    ''' <summary>
    ''' Returns 1 if any visible reservation for this table and date has a reservationTime row
    ''' matching theSQL, otherwise 0. theSQL is placed straight after "reservationTime ", so it must
    ''' supply its own WHERE clause; an empty string matches every time row.
    ''' </summary>
    Public Function isAvailable(ByVal theYear As Integer, ByVal theMonth As Integer, ByVal theDay As Integer, ByVal tableID As Integer, theSQL As String) As Integer Implements reservationDAO.isAvailable
        Dim sqlStatement As String = ""
        Dim reader As SqlDataReader

        sqlStatement &= "Select A.* from"
        sqlStatement &= " (Select reservationID from reservationTime " & theSQL & ") A,"
        sqlStatement &= " (SELECT [ID] from [reservations] where t_show = 1 and t_year = " & theYear & " and t_month = " & theMonth & " and t_day = " & theDay & " and tableID = " & tableID & ") B"
        sqlStatement &= " Where A.reservationID = B.ID"

        Dim command As New SqlCommand(sqlStatement, Me.DBConnection)
        Dim result As Integer = 0

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            ' Only the existence of a row matters. Extra matches leave the result at 1.
            Do While reader.Read()
                result = 1
            Loop
        Catch ex As Exception
            ' An error also yields 0, the same value as "no match".
            errorDAO.insertError("I2 " & ex.Message)
        Finally
            command.Connection.Close()
        End Try
        Return result
    End Function

    ''' <summary>
    ''' t_date is stamped with the database server's current time, the row is marked visible (t_show
    ''' 1) and isOnline 0. The trailing scope_identity select returns the new identity in the same
    ''' batch.
    ''' </summary>
    Public Function addReservation(ByVal theDTO As DTO.Reservations.reservationDTO) As Integer Implements reservationDAO.addReservation
        Dim sqlStatement As String = "insert into reservations (t_staffID,tableID,t_year,t_month,t_day,t_duration,t_notes,t_date, t_show, isOnline, t_kitchenNotes) values (@staffID, @tableID, @year, @month, @day, @duration, @notes,  {fn now()}, 1, 0, @kitchenNotes); select scope_identity() as ID;"
        Dim command As New SqlCommand(sqlStatement, Me.DBConnection)
        command.Parameters.AddWithValue("@staffID", theDTO.t_staffIDProperty)
        command.Parameters.AddWithValue("@tableID", theDTO.tableIDProperty)
        command.Parameters.AddWithValue("@year", theDTO.t_yearProperty)
        command.Parameters.AddWithValue("@month", theDTO.t_monthProperty)
        command.Parameters.AddWithValue("@day", theDTO.t_dayProperty)
        ' Duration is sent as text through CStr, whatever the DTO property's type.
        command.Parameters.AddWithValue("@duration", CStr(theDTO.t_durationProperty))
        command.Parameters.AddWithValue("@notes", theDTO.t_notesProperty)
        command.Parameters.AddWithValue("@kitchenNotes", theDTO.t_KitchenNotesProperty)
        Dim reader As SqlDataReader
        Dim result As Integer = 0

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            ' The INSERT produces no result set, so the reader's first rows come from the
            ' scope_identity select. Its numeric value is converted implicitly to Integer.
            Do While reader.Read()
                result = reader("ID")
            Loop
        Catch ex As Exception
            ' Returns 0 on any failure, so callers should check for 0 before writing contact or
            ' time rows under this ID.
            errorDAO.insertError("I3: " & ex.Message)
        Finally
            command.Connection.Close()
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Returns the rows affected, 1 on success. The column types are fixed: name and email as
    ''' NVarChar, contact and covers as VarChar, while reservationID's type is inferred from the
    ''' value.
    ''' </summary>
    Public Function addReservationContact(ByVal theDTO As DTO.Reservations.reservationContactDTO) As Integer Implements reservationDAO.addReservationContact
        Dim command As New SqlCommand()
        Dim result As Integer

        With command
            .CommandText = "insert into reservationContacts (reservationID,t_name,t_contact,t_email,t_covers) values (@reservationID, @name, @contact, @email, @covers)"
            .Parameters.AddWithValue("@reservationID", theDTO.reservationIDProperty)
            .Parameters.Add("@name", SqlDbType.NVarChar).Value = theDTO.t_nameProperty
            .Parameters.Add("@contact", SqlDbType.VarChar).Value = theDTO.t_contactProperty
            .Parameters.Add("@email", SqlDbType.NVarChar).Value = theDTO.t_emailProperty
            .Parameters.Add("@covers", SqlDbType.VarChar).Value = theDTO.t_coversProperty
        End With
        ' The command has no connection until this point. It is given the shared one, which is
        ' then opened directly.
        command.Connection = DBConnection

        Try
            DBConnection.Open()
            result = command.ExecuteNonQuery()
        Catch ex As SqlClient.SqlException
            errorDAO.insertError("I4: " & ex.Message)
        Finally
            command.Connection.Close()
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Runs a complete statement supplied by the caller, usually the reservationTime insert for a
    ''' new reservation, and returns the rows affected. Like addReservationContact, it catches only
    ''' SqlException.
    ''' </summary>
    Public Function addReservationTime(ByVal theSQL As String) As Integer Implements reservationDAO.addReservationTime
        Dim command As New SqlCommand()
        Dim result As Integer
        command.CommandText = theSQL
        command.Connection = DBConnection

        Try
            DBConnection.Open()
            result = command.ExecuteNonQuery()
        Catch ex As SqlClient.SqlException
            errorDAO.insertError("I5: " & ex.Message)
        Finally
            command.Connection.Close()
        End Try

        Return result
    End Function

    Public Function getInvisibleTables() As System.Collections.Generic.List(Of Integer) Implements reservationDAO.getInvisibleTables
        ' Returns the tableNumber of floorMap rows placed exactly at theX = 612 and theY = 452, in
        ' ascending ID order.
        Dim sqlStatement = "Select tableNumber from floorMap where theX = 612 and theY = 452 order by ID asc"
        Dim command As New SqlCommand(sqlStatement, Me.DBConnection)
        Dim reader As SqlDataReader

        Dim list As Generic.List(Of Integer) = New Generic.List(Of Integer)

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            Do While reader.Read()
                list.Add(reader("tableNumber"))
            Loop
        Catch ex As Exception
            errorDAO.insertError("I6 " & ex.Message)
        Finally
            command.Connection.Close()
        End Try
        Return list
    End Function

    ''' <summary>
    ''' Here theSQL is a single reservationTime column name compared with 1, for example "t_19"
    ''' becomes "where t_19 = 1". The staff table is joined to turn t_staffID into staffName.
    ''' </summary>
    Public Function getReservation(ByVal theYear As Integer, ByVal theMonth As Integer, ByVal theDay As Integer, ByVal tableID As Integer, theSQL As String) As DTO.Reservations.reservationViewDTO Implements reservationDAO.getReservation
        Dim sqlStatement As String = ""
        Dim reader As SqlDataReader

        sqlStatement &= "Select A.*, B.*, C.*, D.* from"
        sqlStatement &= " (Select ID, t_staffID, t_duration, isnull(t_notes, '') as t_notes from reservations where t_show = 1 and t_year = " & theYear & " and t_month = " & theMonth & " and t_day = " & theDay & " and tableID = " & tableID & ") A,"
        sqlStatement &= " (Select reservationID, t_name, t_contact, t_email, t_covers from reservationContacts) B,"
        sqlStatement &= " (SELECT [ID],[reservationID] FROM reservationTime where " & theSQL & " = 1) C,"
        sqlStatement &= " (SELECT t_staffID,t_name as staffName FROM staff) D"
        sqlStatement &= " where A.ID = B.reservationID and A.ID = C.reservationID and A.t_staffID = D.t_staffID"
        Dim command As New SqlCommand(sqlStatement, Me.DBConnection)
        Dim result As New reservationViewDTO()
        ' Lets callers detect "no reservation" by an empty name. If no row matches, every other
        ' property keeps its default.
        result.t_nameProperty = ""

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            ' When several rows match, each overwrites the last, so the final row read wins.
            Do While reader.Read()
                result.t_contactProperty = reader("t_contact")
                result.t_coversProperty = reader("t_covers")
                result.t_emailProperty = reader("t_email")
                result.t_nameProperty = reader("t_name")
                result.t_notesProperty = reader("t_notes")
                result.t_staffProperty = reader("staffName")
                result.t_durationProperty = reader("t_duration")

            Loop
        Catch ex As Exception
            errorDAO.insertError("I6 " & ex.Message)
        Finally
            command.Connection.Close()
        End Try
        Return result
    End Function

    Public Function deleteReservation(ByVal theYear As Integer, ByVal theMonth As Integer, ByVal theDay As Integer, ByVal tableID As Integer, theSQL As String) As Integer Implements reservationDAO.deleteReservation
        Dim sqlStatement As String = ""

        ' "top 1" limits the delete to a single reservations row even when several reservations on
        ' this table and date have the slot column set. The return value is 0 or 1.
        sqlStatement &= "delete from reservations where ID in (Select top 1 A.ID from"
        sqlStatement &= " (Select ID, t_staffID, t_duration, isnull(t_notes, '') as t_notes from reservations where t_show = 1 and t_year = " & theYear & " and t_month = " & theMonth & " and t_day = " & theDay & " and tableID = " & tableID & ") A,"
        ' theSQL is again a column name tested for = 1, the same form getReservation uses, so both
        ' calls pick out reservations the same way.
        sqlStatement &= " (SELECT [ID],[reservationID] FROM reservationTime where " & theSQL & " = 1) C where A.ID = C.reservationID)"
        Dim command As New SqlCommand()
        Dim result As Integer

        command.CommandText = sqlStatement
        command.Connection = DBConnection

        Try
            DBConnection.Open()
            result = command.ExecuteNonQuery()
        Catch ex As SqlClient.SqlException
            errorDAO.insertError("I7: " & ex.Message)
        Finally
            command.Connection.Close()
        End Try

        Return result
    End Function

    ''' <summary>
    ''' Like getReservation, but for today's date from the local clock. It returns the contact name
    ''' of a matching reservation, or "" when none matches or the query fails.
    ''' </summary>
    Public Function isAvailableNow(ByVal tableID As Integer, theSQL As String) As String Implements reservationDAO.isAvailableNow
        Dim sqlStatement As String = ""
        Dim reader As SqlDataReader

        sqlStatement &= "Select C.t_name from"
        sqlStatement &= " (SELECT [ID] from [reservations] where t_show = 1 and t_year = " & Year(Now()) & " and t_month = " & Month(Now()) & " and t_day = " & Now().Day & " and tableID = " & tableID & ") A,"
        sqlStatement &= " (Select reservationID from reservationTime where " & theSQL & " = 1) B,"
        sqlStatement &= " (select reservationID, t_name from reservationContacts) C"
        sqlStatement &= " where A.ID = B.reservationID and A.ID = C.reservationID"

        Dim command As New SqlCommand(sqlStatement, Me.DBConnection)
        Dim result As String = ""

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            ' If more than one reservation matches, the name from the last row read is returned.
            Do While reader.Read()
                result = reader("t_name")
            Loop
        Catch ex As Exception
            errorDAO.insertError("I8 " & ex.Message)
        Finally
            command.Connection.Close()
        End Try
        Return result
    End Function

    Public Function getBookedTablesSoon(theSQL As String) As System.Collections.Generic.List(Of Integer) Implements reservationDAO.getBookedTablesSoon
        Dim sqlStatement As String


        ' Here theSQL is a complete boolean condition on reservationTime, not just a column name.
        ' A table appears once for each matching reservation, so the list can hold duplicates.
        sqlStatement = "Select tableID from reservations where t_show = 1 and t_year = " & Year(Now()) & " and t_month = " & Month(Now()) & " and t_day = " & Now().Day & " and ID in (Select reservationID from [reservationTime] where " & theSQL & ")"
        Dim command As New SqlCommand(sqlStatement, Me.DBConnection)
        Dim reader As SqlDataReader

        Dim list As Generic.List(Of Integer) = New Generic.List(Of Integer)

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            Do While reader.Read()
                list.Add(reader("tableID"))
            Loop
        Catch ex As Exception
            ' On failure the error is recorded and whatever table IDs were read before it are
            ' returned.
            errorDAO.insertError("I9 " & ex.Message)
        Finally
            command.Connection.Close()
        End Try
        Return list
    End Function

End Class
End Namespace
