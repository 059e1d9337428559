Imports System.Data.SqlClient
Namespace DAO.Staff
''' <summary>
''' Reads and writes staff records, clock-in/clock-out entries, weekly rosters and per-level wage
''' rates in a SQL Server database, and builds a time-and-wages report from the clock entries. Every
''' method borrows the one shared connection field: it opens the connection, runs a single command
''' or reader, and closes it in Finally. Most SQL is built by concatenating values, with apostrophes
''' doubled in free text and a few values sent as parameters. Staff are hidden rather than deleted
''' through t_show, and most list queries filter on it. The clock and till-log methods take the
''' current staff member from frmMain.theStaffID and frmMain.theStaffName, so those must be set
''' before they run. Date literals written to the database get their day/month order from
''' getSQLDate.
''' </summary>
Public Class staffDAOImpl
    Implements staffDAO

    ''' <summary>
    ''' Every method on an instance shares this one connection. Calls must therefore never overlap.
    ''' Open on a connection that is already open throws InvalidOperationException, so one method
    ''' cannot call another while its own connection is still open. Closing the connection in each
    ''' Finally also ends any data reader the method left open.
    ''' </summary>
    Dim DBConnection As SqlConnection = New SqlConnection(JALRATIX.Common.Constants.dbConnectionString)
    ''' <summary>
    ''' Most methods record a failure here as a short code such as "E6 " followed by the exception
    ''' message, so the code shows which method failed. getPage5StaffReport, getStaffClockReport,
    ''' getStaffWages and addPrintTillReportToLogs catch their errors without logging them.
    ''' </summary>
    Public errorDAO As simplyTouchForTakeaway.simplyTouchDAOImpl = New simplyTouchForTakeaway.simplyTouchDAOImpl

    ''' <summary>
    ''' Inserts a complete staff row and returns the count from ExecuteNonQuery: 1 on success, or 0
    ''' when a SqlException is caught and logged as E1. Only SqlException is caught, so any other
    ''' exception type reaches the caller.
    ''' </summary>
    Public Function addStaff(ByVal thestaff As DTO.Staff.staffDTO) As Integer Implements DAO.Staff.staffDAO.addStaff
        Dim numRowsAffected As Integer
        Dim objCmd As New SqlCommand
        ' Numbers go in as bare literals. Name and position are quoted with each apostrophe
        ' doubled, so a position such as chef's aide becomes 'chef''s aide' and stays inside its
        ' literal. The N prefix keeps non-Latin characters in the name. {fn now()} is the ODBC
        ' escape for the server's current time and stamps t_date. Replace is called before the
        ' Try, so a Nothing name or position throws NullReferenceException out of the method
        ' before any SQL runs.
        objCmd.CommandText = "insert into staff (t_cat_2, t_sub_cat_2, t_from, t_from_2, t_until, t_until_2, t_day, t_month, t_year, t_cat, t_sub_cat, [t_name], [t_position], [t_default], [t_admin], [t_date], [t_pass], t_priority, t_phone, t_genius, t_wages) values (" & thestaff.t_cat_2Property & "," & thestaff.t_sub_cat_2Property & "," & thestaff.t_fromProperty & "," & thestaff.t_from_2Property & "," & thestaff.t_untilProperty & "," & thestaff.t_until_2Property & "," & thestaff.t_dayProperty & "," & thestaff.t_monthProperty & "," & thestaff.t_yearProperty & "," & thestaff.t_catProperty & "," & thestaff.t_sub_catProperty & ", N'" & thestaff.t_nameProperty.Replace("'", "''") & "','" & thestaff.t_positionProperty.Replace("'", "''") & "', " & thestaff.t_defaultProperty & "," & thestaff.t_adminProperty & ", {fn now() }," & thestaff.T_passProperty & "," & thestaff.t_priorityProperty & ",@phone, " & thestaff.t_geniusProperty & ", " & thestaff.t_wagesProperty & ")"
        ' The phone number is sent as a parameter, and the If coalesce turns a Nothing phone into
        ' an empty string.
        objCmd.Parameters.AddWithValue("@phone", If(thestaff.t_phoneProperty, ""))
        objCmd.Connection = DBConnection
        Try
            ' The connection is opened only for this command. The Finally below closes it whether
            ' the insert succeeds or fails, which leaves it closed and ready for the next method
            ' call.
            DBConnection.Open()
            numRowsAffected = objCmd.ExecuteNonQuery()
        Catch ex As SqlException
            ' numRowsAffected was never assigned on this path, so the method returns 0.
            errorDAO.insertError("E1 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return numRowsAffected
    End Function
    ''' <summary>
    ''' Inserts a minimal staff row holding only name, position, default flag, admin level and
    ''' creation time; every other column is left out of the insert. The getStaff queries read
    ''' missing values back through isnull, as 0, as 5 for priority and as "" for text. Returns 1,
    ''' or 0 after a logged E2.
    ''' </summary>
    Public Function addStaffStartup(ByVal thestaff As DTO.Staff.staffDTO) As Integer Implements DAO.Staff.staffDAO.addStaffStartup
        Dim numRowsAffected As Integer
        Dim objCmd As New SqlCommand
        ' Apostrophes are doubled as in addStaff, but this name literal has no N prefix, so it is
        ' sent as a non-Unicode string.
        objCmd.CommandText = "insert into staff ([t_name], [t_position], [t_default], [t_admin], [t_date]) values ('" & thestaff.t_nameProperty.Replace("'", "''") & "','" & thestaff.t_positionProperty.Replace("'", "''") & "', " & thestaff.t_defaultProperty & "," & thestaff.t_adminProperty & ", {fn now() })"
        objCmd.Connection = DBConnection
        Try
            DBConnection.Open()
            numRowsAffected = objCmd.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("E2 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return numRowsAffected
    End Function

    ''' <summary>
    ''' Overwrites every editable column of the row whose t_staffID matches and leaves t_date, the
    ''' creation stamp, unchanged. Returns 1 when the ID exists, or 0 when no row matches or a
    ''' SqlException is logged as E3.
    ''' </summary>
    Public Function updateStaff(ByVal thestaff As DTO.Staff.staffDTO) As Integer Implements DAO.Staff.staffDAO.updateStaff
        Dim numRowsAffected As Integer
        Dim objCmd As New SqlCommand
        ' The name is concatenated into the SQL with apostrophes doubled, while phone and position
        ' go in as parameters. t_staffIDProperty alone decides which row changes; an ID of 0 or an
        ' unknown ID updates nothing.
        objCmd.CommandText = "update staff set t_wages = " & thestaff.t_wagesProperty & ", t_cat_2 = " & thestaff.t_cat_2Property & ", t_sub_cat_2 = " & thestaff.t_sub_cat_2Property & ", t_from = " & thestaff.t_fromProperty & ", t_from_2 = " & thestaff.t_from_2Property & ", t_until = " & thestaff.t_untilProperty & ", t_until_2 = " & thestaff.t_until_2Property & ", t_genius = " & thestaff.t_geniusProperty & ", t_day = " & thestaff.t_dayProperty & ", t_month = " & thestaff.t_monthProperty & ", t_year = " & thestaff.t_yearProperty & ", t_cat = " & thestaff.t_catProperty & ", t_sub_cat = " & thestaff.t_sub_catProperty & ", t_priority = " & thestaff.t_priorityProperty & ", t_phone = @phone, t_pass = " & thestaff.T_passProperty & ", [t_name] = N'" & thestaff.t_nameProperty.Replace("'", "''") & "', [t_position] = @position, [t_default] = " & thestaff.t_defaultProperty & ", [t_admin] = " & thestaff.t_adminProperty & " where t_staffID = " & thestaff.t_staffIDProperty & ""
        objCmd.Parameters.AddWithValue("@phone", If(thestaff.t_phoneProperty, ""))
        ' Position is sent as a parameter here, so it needs no apostrophe doubling, unlike the
        ' insert methods. Nothing becomes an empty string.
        objCmd.Parameters.AddWithValue("@position", If(thestaff.t_positionProperty, ""))
        objCmd.Connection = DBConnection
        Try
            DBConnection.Open()
            numRowsAffected = objCmd.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("E3 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return numRowsAffected
    End Function
    ''' <summary>
    ''' Hides the staff member instead of removing the row. It sets t_show to 0, and getStaff,
    ''' staffLogin, the roster queries and exportStaffLogins all require t_show = 1, so the person
    ''' vanishes from them while clock and roster rows keep the ID. getLastStaff, anyNonAdmin,
    ''' areTheyAllZero and getStaffID have no t_show filter and still see hidden rows. Returns 1 or
    ''' 0.
    ''' </summary>
    Public Function deleteStaff(ByVal staffID As Integer) As Integer Implements DAO.Staff.staffDAO.deleteStaff
        Dim numRowsAffected As Integer
        Dim objCmd As New SqlCommand
        objCmd.CommandText = "update staff set t_show = 0 where t_staffID = " & staffID & ""
        objCmd.Connection = DBConnection
        Try
            DBConnection.Open()
            numRowsAffected = objCmd.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("E4 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return numRowsAffected
    End Function

    ''' <summary>
    ''' Clears t_default on every staff row, hidden ones included, because the UPDATE has no WHERE
    ''' clause. The return value is therefore the number of rows in the table, or 0 after a logged
    ''' E5.
    ''' </summary>
    Public Function setDefault() As Integer Implements DAO.Staff.staffDAO.setDefault
        Dim numRowsAffected As Integer
        Dim objCmd As New SqlCommand
        objCmd.CommandText = "update staff set t_default = 0"
        objCmd.Connection = DBConnection
        Try
            DBConnection.Open()
            numRowsAffected = objCmd.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("E5 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return numRowsAffected
    End Function

    ''' <summary>
    ''' Picks one of four SELECTs from searchOption and maps every returned row into a new staffDTO.
    ''' Each column is wrapped in isnull so the CInt, CStr and CDbl calls below never meet DBNull: a
    ''' missing priority reads as 5, other numbers as 0, and text as "". Hidden staff are excluded
    ''' by every branch.
    ''' </summary>
    Public Function getStaff(ByVal searchQuery As String, ByVal searchOption As String) As System.Collections.Generic.List(Of DTO.Staff.staffDTO) Implements DAO.Staff.staffDAO.getStaff
        Dim searchString As String = ""
        ' "Staff ID" is an exact match between t_staffID and the text parameter. If the server
        ' cannot compare the two, for example for a search of "abc", the error is logged as E6 and
        ' an empty list is returned.
        If searchOption = "Staff ID" Then
            searchString = "SELECT isnull([t_wages], '0') as [t_wages], isnull([t_cat_2], '0') as [t_cat_2], isnull([t_sub_cat_2], '0') as [t_sub_cat_2], isnull([t_from], '0') as [t_from], isnull([t_from_2], '0') as [t_from_2], isnull([t_until], '0') as [t_until], isnull([t_until_2], '0') as [t_until_2], isnull([t_genius], '0') as [t_genius], isnull([t_day], '0') as [t_day], isnull([t_month], '0') as [t_month], isnull([t_year], '0') as [t_year], isnull([t_cat], '0') as [t_cat], isnull([t_sub_cat], '0') as [t_sub_cat], isnull([t_priority], '5') as [t_priority], isnull([t_phone], '') as [t_phone], isnull([t_pass], '0') as [t_pass], isnull([t_staffID], '0') as [t_staffID], isnull([t_name], '') as [t_name], isnull([t_position], '') as [t_position], isnull([t_default], '0') as [t_default],isnull([t_admin], '0') as [t_admin] FROM [staff] where t_staffID = @searchQuery and t_show = 1 order by t_staffID desc"
        ElseIf searchOption = "Staff Name" Then
            ' "Staff Name" wraps the search in % signs for a substring match, so "an" matches
            ' "Dan" and "Anne". The explicit case-insensitive collation makes the match ignore
            ' case whatever the column's own collation is. Because the text is not escaped, a % or
            ' _ typed into the search acts as a LIKE wildcard.
            searchString = "SELECT isnull([t_wages], '0') as [t_wages], isnull([t_cat_2], '0') as [t_cat_2], isnull([t_sub_cat_2], '0') as [t_sub_cat_2], isnull([t_from], '0') as [t_from], isnull([t_from_2], '0') as [t_from_2], isnull([t_until], '0') as [t_until], isnull([t_until_2], '0') as [t_until_2], isnull([t_genius], '0') as [t_genius], isnull([t_day], '0') as [t_day], isnull([t_month], '0') as [t_month], isnull([t_year], '0') as [t_year], isnull([t_cat], '0') as [t_cat], isnull([t_sub_cat], '0') as [t_sub_cat], isnull([t_priority], '5') as [t_priority], isnull([t_phone], '') as [t_phone], isnull([t_pass], '0') as [t_pass], isnull([t_staffID], '0') as [t_staffID], isnull([t_name], '') as [t_name], isnull([t_position], '') as [t_position], isnull([t_default], '0') as [t_default],isnull([t_admin], '0') as [t_admin] FROM [staff] where t_name like '%' + @searchQuery + '%' COLLATE SQL_Latin1_General_CP1_CI_AS and t_show = 1 order by t_staffID desc"
        ElseIf searchOption = "Show All" Then
            ' "Show All" lists every visible staff member, newest ID first.
            searchString = "SELECT isnull([t_wages], '0') as [t_wages], isnull([t_cat_2], '0') as [t_cat_2], isnull([t_sub_cat_2], '0') as [t_sub_cat_2], isnull([t_from], '0') as [t_from], isnull([t_from_2], '0') as [t_from_2], isnull([t_until], '0') as [t_until], isnull([t_until_2], '0') as [t_until_2], isnull([t_genius], '0') as [t_genius], isnull([t_day], '0') as [t_day], isnull([t_month], '0') as [t_month], isnull([t_year], '0') as [t_year], isnull([t_cat], '0') as [t_cat], isnull([t_sub_cat], '0') as [t_sub_cat], isnull([t_priority], '5') as [t_priority], isnull([t_phone], '') as [t_phone], isnull([t_pass], '0') as [t_pass], isnull([t_staffID], '0') as [t_staffID], isnull([t_name], '') as [t_name], isnull([t_position], '') as [t_position], isnull([t_default], '0') as [t_default],isnull([t_admin], '0') as [t_admin] FROM [staff] where t_show = 1 order by t_staffID desc"
        Else
            ' Any other searchOption, including Nothing or "", reaches this branch. It lists the
            ' same rows as "Show All" but in ascending ID order.
            searchString = "SELECT isnull([t_wages], '0') as [t_wages], isnull([t_cat_2], '0') as [t_cat_2], isnull([t_sub_cat_2], '0') as [t_sub_cat_2], isnull([t_from], '0') as [t_from], isnull([t_from_2], '0') as [t_from_2], isnull([t_until], '0') as [t_until], isnull([t_until_2], '0') as [t_until_2], isnull([t_genius], '0') as [t_genius], isnull([t_day], '0') as [t_day], isnull([t_month], '0') as [t_month], isnull([t_year], '0') as [t_year], isnull([t_cat], '0') as [t_cat], isnull([t_sub_cat], '0') as [t_sub_cat], isnull([t_priority], '5') as [t_priority], isnull([t_phone], '') as [t_phone], isnull([t_pass], '0') as [t_pass], isnull([t_staffID], '0') as [t_staffID], isnull([t_name], '') as [t_name], isnull([t_position], '') as [t_position], isnull([t_default], '0') as [t_default],isnull([t_admin], '0') as [t_admin] FROM [staff] where t_show = 1 order by t_staffID asc"
        End If
        Dim objCmd As SqlCommand = New SqlCommand(searchString, DBConnection)
        ' The parameter is added for all four queries even though two of them never use it, which
        ' SQL Server accepts. A Nothing search becomes "".
        objCmd.Parameters.AddWithValue("@searchQuery", If(searchQuery, ""))
        Dim returnStaff As List(Of DTO.Staff.staffDTO) = New List(Of DTO.Staff.staffDTO)
        Dim staffRecord As DTO.Staff.staffDTO
        Dim objDr As SqlDataReader
        ' This Catch takes every exception type, not only SqlException, so a failed conversion in
        ' the loop is also logged as E6. Staff already added to the list before the failure are
        ' still returned.
        Try
            objCmd.Connection.Open()
            objDr = objCmd.ExecuteReader
            'The loop does the reading through rows on datareader
            While objDr.Read()
                'create the staff object to store the results
                staffRecord = New DTO.Staff.staffDTO
                'get the values that are being returned
                staffRecord.t_staffIDProperty = CInt(objDr.Item("t_staffID"))
                staffRecord.t_nameProperty = CStr(objDr.Item("t_name"))
                staffRecord.t_positionProperty = CStr(objDr.Item("t_position"))
                staffRecord.t_adminProperty = CInt(objDr.Item("t_admin"))
                staffRecord.t_defaultProperty = CInt(objDr.Item("t_default"))
                staffRecord.T_passProperty = CInt(objDr.Item("t_pass"))
                staffRecord.t_priorityProperty = CInt(objDr.Item("t_priority"))
                staffRecord.t_phoneProperty = CStr(objDr.Item("t_phone"))
                staffRecord.t_dayProperty = CInt(objDr.Item("t_day"))
                staffRecord.t_monthProperty = CInt(objDr.Item("t_month"))
                staffRecord.t_yearProperty = CInt(objDr.Item("t_year"))
                staffRecord.t_catProperty = CInt(objDr.Item("t_cat"))
                staffRecord.t_sub_catProperty = CInt(objDr.Item("t_sub_cat"))
                staffRecord.t_geniusProperty = CInt(objDr.Item("t_genius"))
                staffRecord.t_cat_2Property = CInt(objDr.Item("t_cat_2"))
                staffRecord.t_sub_cat_2Property = CInt(objDr.Item("t_sub_cat_2"))
                staffRecord.t_fromProperty = CInt(objDr.Item("t_from"))
                staffRecord.t_from_2Property = CInt(objDr.Item("t_from_2"))
                staffRecord.t_untilProperty = CInt(objDr.Item("t_until"))
                staffRecord.t_until_2Property = CInt(objDr.Item("t_until_2"))
                ' Wages is the only floating-point field and is read with CDbl; a null value
                ' arrives as 0 through isnull.
                staffRecord.t_wagesProperty = CDbl(objDr.Item("t_wages"))
                'add updated values to list
                returnStaff.Add(staffRecord)
            End While
        Catch ex As Exception
            errorDAO.insertError("E6 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return returnStaff
    End Function
    ''' <summary>
    ''' Returns the staff row with the highest t_staffID. Hidden rows are included, because the
    ''' query has no t_show filter. On an empty table, or after a logged E7, the loop never assigns
    ''' anything and a fresh staffDTO with default property values is returned.
    ''' </summary>
    Public Function getLastStaff() As DTO.Staff.staffDTO Implements DAO.Staff.staffDAO.getLastStaff
        Dim searchString As String = "SELECT top 1 isnull([t_wages], '0') as [t_wages], isnull([t_cat_2], '0') as [t_cat_2], isnull([t_sub_cat_2], '0') as [t_sub_cat_2], isnull([t_from], '0') as [t_from], isnull([t_from_2], '0') as [t_from_2], isnull([t_until], '0') as [t_until], isnull([t_until_2], '0') as [t_until_2], isnull([t_genius], '0') as [t_genius], isnull([t_day], '0') as [t_day], isnull([t_month], '0') as [t_month], isnull([t_year], '0') as [t_year], isnull([t_cat], '0') as [t_cat], isnull([t_sub_cat], '0') as [t_sub_cat], isnull([t_priority], '5') as [t_priority], isnull([t_phone], '') as [t_phone], isnull([t_pass], '0') as [t_pass], isnull([t_staffID], '0') as [t_staffID], isnull([t_name], '') as [t_name], isnull([t_position], '') as [t_position], isnull([t_default], '0') as [t_default],isnull([t_admin], '0') as [t_admin] FROM [staff] order by t_staffID desc"
        Dim objCmd As SqlCommand = New SqlCommand(searchString, DBConnection)
        Dim staffRecord As DTO.Staff.staffDTO = New DTO.Staff.staffDTO
        Try
            objCmd.Connection.Open()
            Dim objDr As SqlDataReader = objCmd.ExecuteReader
            'The loop does the reading through rows on datareader
            While objDr.Read()
                'get the values that are being returned
                staffRecord.t_staffIDProperty = CInt(objDr.Item("t_staffID"))
                staffRecord.t_nameProperty = CStr(objDr.Item("t_name"))
                staffRecord.t_positionProperty = CStr(objDr.Item("t_position"))
                staffRecord.t_adminProperty = CInt(objDr.Item("t_admin"))
                staffRecord.t_defaultProperty = CInt(objDr.Item("t_default"))
                staffRecord.T_passProperty = CInt(objDr.Item("t_pass"))
                staffRecord.t_priorityProperty = CInt(objDr.Item("t_priority"))
                staffRecord.t_phoneProperty = CStr(objDr.Item("t_phone"))
                staffRecord.t_dayProperty = CInt(objDr.Item("t_day"))
                staffRecord.t_monthProperty = CInt(objDr.Item("t_month"))
                staffRecord.t_yearProperty = CInt(objDr.Item("t_year"))
                staffRecord.t_catProperty = CInt(objDr.Item("t_cat"))
                staffRecord.t_sub_catProperty = CInt(objDr.Item("t_sub_cat"))
                staffRecord.t_geniusProperty = CInt(objDr.Item("t_genius"))
                staffRecord.t_cat_2Property = CInt(objDr.Item("t_cat_2"))
                staffRecord.t_sub_cat_2Property = CInt(objDr.Item("t_sub_cat_2"))
                staffRecord.t_fromProperty = CInt(objDr.Item("t_from"))
                staffRecord.t_from_2Property = CInt(objDr.Item("t_from_2"))
                staffRecord.t_untilProperty = CInt(objDr.Item("t_until"))
                staffRecord.t_until_2Property = CInt(objDr.Item("t_until_2"))
                staffRecord.t_wagesProperty = CDbl(objDr.Item("t_wages"))

            End While
        Catch ex As Exception
            errorDAO.insertError("E7 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return staffRecord
    End Function
    ''' <summary>
    ''' Returns 1 if at least one staff row, hidden or visible, has t_admin = 0. Returns 0 when
    ''' there is none or when the query fails and is logged as E8.
    ''' </summary>
    Public Function anyNonAdmin() As Integer Implements DAO.Staff.staffDAO.anyNonAdmin
        Dim objCmd As SqlCommand = New SqlCommand("SELECT [t_staffID] FROM [staff] where t_admin = 0", DBConnection)
        Dim objDr As SqlDataReader
        Dim staffExists As Integer = 0
        Try
            objCmd.Connection.Open()
            objDr = objCmd.ExecuteReader
            'The loop does the reading through rows on datareader
            While objDr.Read()
                ' Every matching row sets the same flag. Only whether any row exists matters, not
                ' how many there are.
                staffExists = 1
            End While
        Catch ex As Exception
            errorDAO.insertError("E8 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return staffExists
    End Function
    ''' <summary>
    ''' Looks up a visible staff member by numeric pass and fills only ID, name, position, admin and
    ''' default; every other property keeps its default. With no match, the returned DTO is the
    ''' untouched new one, so t_staffIDProperty keeps its initial value.
    ''' </summary>
    Public Function staffLogin(ByVal t_pass As Integer) As DTO.Staff.staffDTO Implements DAO.Staff.staffDAO.staffLogin
        Dim searchString As String = ""
        ' t_pass is an Integer, so only digits are concatenated into the SQL. TOP 1 with ORDER BY
        ' t_admin DESC means that when two visible staff share a pass, the one with the higher
        ' admin value wins, for example 1 over 0.
        searchString = "SELECT top 1 isnull([t_staffID], '0') as [t_staffID], isnull([t_name], '') as [t_name], isnull([t_position], '') as [t_position], isnull([t_default], '0') as [t_default],isnull([t_admin], '0') as [t_admin] FROM [staff] where t_pass = " & t_pass & " and t_show = 1 order by t_admin desc"
        Dim objCmd As SqlCommand = New SqlCommand(searchString, DBConnection)
        Dim staffRecord As DTO.Staff.staffDTO = New DTO.Staff.staffDTO
        Dim objDr As SqlDataReader
        Try
            objCmd.Connection.Open()
            objDr = objCmd.ExecuteReader
            'The loop does the reading through rows on datareader
            While objDr.Read()
                'get the values that are being returned
                staffRecord.t_staffIDProperty = CInt(objDr.Item("t_staffID"))
                staffRecord.t_nameProperty = CStr(objDr.Item("t_name"))
                staffRecord.t_positionProperty = CStr(objDr.Item("t_position"))
                staffRecord.t_adminProperty = CInt(objDr.Item("t_admin"))
                staffRecord.t_defaultProperty = CInt(objDr.Item("t_default"))
            End While
        Catch ex As Exception
            errorDAO.insertError("E9 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return staffRecord
    End Function
    ''' <summary>
    ''' Returns 1 when any row, hidden or visible, has a non-zero pass. Returns 0 when every pass is
    ''' 0 or null, when the table is empty, or after a logged E10. A null pass fails the &lt;&gt; 0
    ''' test, so it counts like a zero.
    ''' </summary>
    Public Function areTheyAllZero() As Integer Implements DAO.Staff.staffDAO.areTheyAllZero
        Dim objCmd As SqlCommand = New SqlCommand("SELECT top 1 isnull(t_pass, '0') as t_pass FROM [staff] where t_pass <> 0", DBConnection)
        Dim objDr As SqlDataReader
        Dim staffExists As Integer = 0
        Try
            objCmd.Connection.Open()
            objDr = objCmd.ExecuteReader
            'The loop does the reading through rows on datareader
            While objDr.Read()
                staffExists = 1
            End While
        Catch ex As Exception
            errorDAO.insertError("E10 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return staffExists
    End Function
    ''' <summary>
    ''' Returns the t_in_out value of this staff member's latest clock row for today: 1 after
    ''' ClockIn, 2 after ClockOut, or 0 when there is no row today. "Today" is built from the local
    ''' machine's clock and compared with the dates stored on the server.
    ''' </summary>
    Public Function checkClock(ByVal staffID As Integer) As Integer Implements DAO.Staff.staffDAO.checkClock
        ' ORDER BY ID DESC picks the most recently inserted row. A row moved by updateClockIn
        ' keeps its ID, so it keeps its place even if its time changed. Year, month and day are
        ' sent as quoted text, and the server converts them to compare with the integer results of
        ' year(), month() and day().
        Dim objCmd As SqlCommand = New SqlCommand("select top 1 isnull(t_in_out, '0') as t_in_out from staffClockInOut where t_staffID = " & staffID & " and year(t_date) = '" & Year(Now) & "' and month(t_date) = '" & Month(Now) & "' and day(t_date) = '" & Now.Day & "' order by ID desc", DBConnection)
        Dim objDr As SqlDataReader
        Dim in_out As Integer = 0
        Try
            objCmd.Connection.Open()
            objDr = objCmd.ExecuteReader
            'The loop does the reading through rows on datareader
            While objDr.Read()
                in_out = CInt(objDr.Item("t_in_out"))
            End While
        Catch ex As Exception
            errorDAO.insertError("E11 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return in_out
    End Function
    ''' <summary>
    ''' Writes a clock-in row (t_in_out 1) for the staff member currently held in frmMain.theStaffID
    ''' and frmMain.theStaffName. Returns 1, or 0 after a logged E12.
    ''' </summary>
    Public Function ClockIn() As Integer Implements DAO.Staff.staffDAO.ClockIn
        Dim numRowsAffected As Integer
        Dim objCmd As New SqlCommand
        ' Common.Constants.invoiceDTO must already be loaded, or this line throws before any SQL
        ' runs. When the upper-cased business name contains the marker text, the stored time is
        ' rounded to a quarter hour through roundClockIn; otherwise it is the server's exact
        ' current time.
        If Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("RALMENEX") Then
            objCmd.CommandText = "insert into [staffClockInOut] ([t_staffID], [t_staffName], [t_date], [t_in_out]) values (" & frmMain.theStaffID & ", @staffName, " & roundClockIn() & ", 1)"
        Else
            objCmd.CommandText = "insert into [staffClockInOut] ([t_staffID], [t_staffName], [t_date], [t_in_out]) values (" & frmMain.theStaffID & ", @staffName, {fn now()}, 1)"
        End If
        ' The staff name is sent as a parameter, and Nothing becomes "".
        objCmd.Parameters.AddWithValue("@staffName", If(frmMain.theStaffName, ""))

        objCmd.Connection = DBConnection
        Try
            DBConnection.Open()
            numRowsAffected = objCmd.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("E12 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return numRowsAffected
    End Function
    ''' <summary>
    ''' Writes a clock-out row (t_in_out 2) for frmMain's current staff member. Unlike ClockIn, it
    ''' always uses the time rounded by roundClockIn, whatever the business name. Returns 1, or 0
    ''' after a logged E13.
    ''' </summary>
    Public Function ClockOut() As Integer Implements DAO.Staff.staffDAO.ClockOut
        Dim numRowsAffected As Integer
        Dim objCmd As New SqlCommand
        objCmd.CommandText = "insert into [staffClockInOut] ([t_staffID], [t_staffName], [t_date], [t_in_out]) values (" & frmMain.theStaffID & ", @staffName, " & roundClockIn() & ", 2)"
        objCmd.Parameters.AddWithValue("@staffName", If(frmMain.theStaffName, ""))
        objCmd.Connection = DBConnection
        Try
            DBConnection.Open()
            numRowsAffected = objCmd.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("E13 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return numRowsAffected
    End Function
    ''' <summary>
    ''' Returns SQL text rather than a time: a DATEADD expression that moves the server's now() to
    ''' the nearest quarter hour while keeping its seconds. The offset comes from the local clock's
    ''' minute. Minutes 0–7 go back to :00, 8–14 up to :15, 15–22 back to :15, 23–29 up to :30,
    ''' 30–37 back to :30, 38–44 up to :45, 45–52 back to :45, and 53–59 up to the next hour.
    ''' </summary>
    Public Function roundClockIn() As String
        ' This zero offset is returned only if no branch below matches. The branches together
        ' cover every minute from 0 to 59, so it is never used.
        Dim roundedTime As String = "DATEADD(minute,0, {fn now()})"
        If Now.Minute < 8 Then
            ' At minute 5 this gives DATEADD(minute,-5, …), which moves the time back to :00.
            roundedTime = "DATEADD(minute,-" & Now.Minute & ", {fn now()})"
        ElseIf Now.Minute >= 8 And Now.Minute < 15 Then
            ' At minute 10 this gives 15-10, so five minutes are added and the time lands on :15.
            roundedTime = "DATEADD(minute,15-" & Now.Minute & ", {fn now()})"
        ElseIf Now.Minute >= 15 And Now.Minute < 23 Then
            ' At minute 20 this gives -(20-15), so five minutes are taken off and the time lands
            ' on :15.
            roundedTime = "DATEADD(minute,-(" & Now.Minute & "-15), {fn now()})"
        ElseIf Now.Minute >= 23 And Now.Minute < 30 Then
            roundedTime = "DATEADD(minute,30-" & Now.Minute & ", {fn now()})"
        ElseIf Now.Minute >= 30 And Now.Minute < 38 Then
            roundedTime = "DATEADD(minute,-(" & Now.Minute & "-30), {fn now()})"
        ElseIf Now.Minute >= 38 And Now.Minute < 45 Then
            roundedTime = "DATEADD(minute,45-" & Now.Minute & ", {fn now()})"
        ElseIf Now.Minute >= 45 And Now.Minute < 53 Then
            roundedTime = "DATEADD(minute,-(" & Now.Minute & "-45), {fn now()})"
        ElseIf Now.Minute >= 53 And Now.Minute <= 60 Then
            ' At minute 56 this gives 60-56, so four minutes are added. DATEADD carries into the
            ' hour and day, so 23:56 becomes 00:00 of the next day. Minute never reaches 60, so <=
            ' 60 behaves the same as < 60.
            roundedTime = "DATEADD(minute,60-" & Now.Minute & ", {fn now()})"
        End If
        Return roundedTime
    End Function
    ''' <summary>
    ''' Returns the ID of a staff row whose name matches exactly, hidden rows included. Returns 0
    ''' when nothing matches or after a logged E15. TOP 1 has no ORDER BY, so when names are
    ''' duplicated it is not defined which ID comes back.
    ''' </summary>
    Public Function getStaffID(ByVal theName As String) As Integer Implements DAO.Staff.staffDAO.getStaffID
        Dim objCmd As SqlCommand = New SqlCommand("select top 1 t_staffID from staff where t_name = @theName", DBConnection)
        objCmd.Parameters.AddWithValue("@theName", If(theName, ""))
        Dim objDr As SqlDataReader
        Dim staiffID As Integer = 0
        Try
            objCmd.Connection.Open()
            objDr = objCmd.ExecuteReader
            'The loop does the reading through rows on datareader
            While objDr.Read()
                staiffID = CInt(objDr.Item("t_staffID"))
            End While
        Catch ex As Exception
            errorDAO.insertError("E15 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return staiffID
    End Function
    ''' <summary>
    ''' Lists visible staff for the roster screen, sorted by priority, then position, then name.
    ''' Priority is selected only for sorting and is not copied into the DTO.
    ''' </summary>
    Public Function getStaffRoster() As List(Of DTO.Staff.staffRosterDTO) Implements DAO.Staff.staffDAO.getStaffRoster
        Dim searchString As String = ""
        searchString = "Select t_staffID, t_name, t_position, t_priority from staff where t_show = 1 order by t_priority ASC, t_position ASC, t_name ASC"
        Dim objCmd As SqlCommand = New SqlCommand(searchString, DBConnection)
        Dim staffs As List(Of DTO.Staff.staffRosterDTO) = New List(Of DTO.Staff.staffRosterDTO)
        Dim staffRecord As DTO.Staff.staffRosterDTO
        Dim objDr As SqlDataReader
        Try
            objCmd.Connection.Open()
            objDr = objCmd.ExecuteReader
            'The loop does the reading through rows on datareader
            While objDr.Read()
                'create the staff object to store the results
                staffRecord = New DTO.Staff.staffRosterDTO
                'get the values that are being returned
                staffRecord.t_staffIDProperty = CInt(objDr.Item("t_staffID"))
                staffRecord.t_nameProperty = CStr(objDr.Item("t_name"))
                staffRecord.t_positionProperty = CStr(objDr.Item("t_position"))
                staffs.Add(staffRecord)
            End While
        Catch ex As Exception
            errorDAO.insertError("E16 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return staffs
    End Function
    ''' <summary>
    ''' Returns one staff member's roster shifts for seven consecutive days starting at
    ''' theFirstDate, in date order. Each day is matched on its year, month and day parts, so the
    ''' time of day in theFirstDate has no effect. AddDays rolls over month and year ends, so a week
    ''' starting on the 29th of a 30-day month runs on into days 1 to 5 of the next month.
    ''' </summary>
    Public Function getStaffRosterFor(ByVal theFirstDate As Date, ByVal t_staffID As Integer) As List(Of DTO.Staff.staffRosterStaffDTO) Implements DAO.Staff.staffDAO.getStaffRosterFor
        Dim searchString As String = ""
        searchString = "Select fromTime, toTime, t_date from roster where t_staffID = " & t_staffID & " and ((year(t_date) = " & theFirstDate.Year & " and month(t_date) = " & theFirstDate.Month & " and day(t_date) = " & theFirstDate.Day & ") or (year(t_date) = " & theFirstDate.AddDays(1).Year & " and month(t_date) = " & theFirstDate.AddDays(1).Month & " and day(t_date) = " & theFirstDate.AddDays(1).Day & ") or (year(t_date) = " & theFirstDate.AddDays(2).Year & " and month(t_date) = " & theFirstDate.AddDays(2).Month & " and day(t_date) = " & theFirstDate.AddDays(2).Day & ") or (year(t_date) = " & theFirstDate.AddDays(3).Year & " and month(t_date) = " & theFirstDate.AddDays(3).Month & " and day(t_date) = " & theFirstDate.AddDays(3).Day & ") or (year(t_date) = " & theFirstDate.AddDays(4).Year & " and month(t_date) = " & theFirstDate.AddDays(4).Month & " and day(t_date) = " & theFirstDate.AddDays(4).Day & ") or (year(t_date) = " & theFirstDate.AddDays(5).Year & " and month(t_date) = " & theFirstDate.AddDays(5).Month & " and day(t_date) = " & theFirstDate.AddDays(5).Day & ") or (year(t_date) = " & theFirstDate.AddDays(6).Year & " and month(t_date) = " & theFirstDate.AddDays(6).Month & " and day(t_date) = " & theFirstDate.AddDays(6).Day & ")) order by t_date ASC"
        Dim objCmd As SqlCommand = New SqlCommand(searchString, DBConnection)
        Dim staffs As List(Of DTO.Staff.staffRosterStaffDTO) = New List(Of DTO.Staff.staffRosterStaffDTO)
        Dim staffRecord As DTO.Staff.staffRosterStaffDTO
        Dim objDr As SqlDataReader
        Try
            objCmd.Connection.Open()
            objDr = objCmd.ExecuteReader
            'The loop does the reading through rows on datareader
            While objDr.Read()
                'create the staff object to store the results
                staffRecord = New DTO.Staff.staffRosterStaffDTO
                'get the values that are being returned
                staffRecord.t_fromProperty = CInt(objDr.Item("fromTime"))
                staffRecord.t_toProperty = CInt(objDr.Item("toTime"))
                staffRecord.t_dateProperty = CDate(objDr.Item("t_date"))
                staffs.Add(staffRecord)
            End While
        Catch ex As Exception
            errorDAO.insertError("E17 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return staffs
    End Function
    ''' <summary>
    ''' Adds one shift for a staff member on a date. A date before today is refused with the error
    ''' dialog and nothing is written. That path reaches End Function without a Return, so it yields
    ''' 0, the Integer default. A date on today's calendar day passes, because it is compared with
    ''' Now().Date, which is midnight.
    ''' </summary>
    Public Function addRoster(ByVal staffID As Integer, ByVal fromTime As Integer, ByVal toTime As Integer, ByVal theDate As Date) As Integer Implements DAO.Staff.staffDAO.addRoster
        Dim myDate As Date = theDate
        If myDate < Now().Date Then
            frmError.lblError.Text = "You can't add Roster with a date earlier than today's date!"
            frmError.ShowDialog()
        Else
            Dim datetime808 As simplyTouchForTakeaway.simplyTouchDAOImpl = New simplyTouchForTakeaway.simplyTouchDAOImpl
            ' The result of getSQLDate on this probe query sets the order of the date parts in the
            ' literal below: 1 gives month/day/year, anything else gives day/month/year. A new
            ' simplyTouchDAOImpl instance is made for this single call.
            Dim dateFormat As Integer = datetime808.getSQLDate("DECLARE @dt DATETIME SET @dt = '1/31/2011' SELECT @dt as test")
            Dim theRealDate As String = ""
            If dateFormat = 1 Then
                ' For the 9th day of the 4th month this produces "4/9/" followed by the year and a
                ' midnight time.
                theRealDate = Month(theDate) & "/" & theDate.Day & "/" & Year(theDate) & " 00:00:00.000"
            Else
                ' The same day in this branch produces "9/4/" followed by the year, so the literal
                ' matches the other order.
                theRealDate = theDate.Day & "/" & Month(theDate) & "/" & Year(theDate) & " 00:00:00.000"
            End If
            Dim numRowsAffected As Integer
            Dim objCmd As New SqlCommand
            ' Nothing checks for existing rows, so several shifts can be stored for the same staff
            ' member on the same day. printRoster and getTodayRosterFor return each of them.
            objCmd.CommandText = "insert into [roster] ([t_staffID], [t_date], [fromTime], [toTime]) values (" & staffID & ", '" & theRealDate & "', " & fromTime & ", " & toTime & ")"
            objCmd.Connection = DBConnection
            Try
                DBConnection.Open()
                numRowsAffected = objCmd.ExecuteNonQuery()
            Catch ex As SqlException
                ' A failed insert shows a dialog advising a change of regional format, then logs
                ' E18. The method then returns 0.
                frmError.lblError.Text = "An Date/Time error has occured!" & vbCrLf & vbCrLf & "Please change your Regional Settings Format in Control Panel to:" & vbCrLf & "English (United States)."
                frmError.ShowDialog()
                errorDAO.insertError("E18 " & ex.Message)
            Finally
                objCmd.Connection.Close()
            End Try
            Return numRowsAffected
        End If
    End Function
    ''' <summary>
    ''' Refuses dates before today with the same dialog and returns 0 without touching the database.
    ''' Otherwise it deletes every roster row for that staff member on that calendar day, so all of
    ''' that day's shifts go together, and returns how many rows were removed.
    ''' </summary>
    Public Function deleteRoster(ByVal staffID As Integer, ByVal theDate As Date) As Integer Implements DAO.Staff.staffDAO.deleteRoster
        If theDate < Now().Date Then
            frmError.lblError.Text = "You can't delete Roster with a date earlier than today's date!"
            frmError.ShowDialog()
        Else
            Dim numRowsAffected As Integer
            Dim objCmd As New SqlCommand
            objCmd.CommandText = "delete from roster where t_staffID = " & staffID & " and year(t_date) = " & theDate.Year & " and month(t_date) = " & theDate.Month & " and day(t_date) = " & theDate.Day & ""
            objCmd.Connection = DBConnection
            Try
                DBConnection.Open()
                numRowsAffected = objCmd.ExecuteNonQuery()
            Catch ex As SqlException
                errorDAO.insertError("E19 " & ex.Message)
            Finally
                objCmd.Connection.Close()
            End Try
            Return numRowsAffected
        End If
    End Function
    ''' <summary>
    ''' Lists visible staff who have at least one roster row on the given day, in the same order as
    ''' getStaffRoster. DISTINCT makes someone with two shifts that day appear once.
    ''' </summary>
    Public Function getTodayRoster(ByVal theFirstDate As Date) As List(Of DTO.Staff.staffRosterDTO) Implements DAO.Staff.staffDAO.getTodayRoster
        Dim searchString As String = ""
        searchString = "Select t_name, t_position, t_staffID, t_priority from staff where t_show = 1 and t_staffID in (Select distinct (t_staffID) from roster where year(t_date) = " & theFirstDate.Year & " and month(t_date) = " & theFirstDate.Month & " and day(t_date) = " & theFirstDate.Day & ") order by t_priority ASC, t_position ASC, t_name ASC"
        Dim objCmd As SqlCommand = New SqlCommand(searchString, DBConnection)
        Dim staffs As List(Of DTO.Staff.staffRosterDTO) = New List(Of DTO.Staff.staffRosterDTO)
        Dim staffRecord As DTO.Staff.staffRosterDTO
        Dim objDr As SqlDataReader
        Try
            objCmd.Connection.Open()
            objDr = objCmd.ExecuteReader
            'The loop does the reading through rows on datareader
            While objDr.Read()
                'create the staff object to store the results
                staffRecord = New DTO.Staff.staffRosterDTO
                'get the values that are being returned
                staffRecord.t_staffIDProperty = CInt(objDr.Item("t_staffID"))
                staffRecord.t_nameProperty = CStr(objDr.Item("t_name"))
                staffRecord.t_positionProperty = CStr(objDr.Item("t_position"))
                staffs.Add(staffRecord)
            End While
        Catch ex As Exception
            errorDAO.insertError("E20 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return staffs
    End Function
    ''' <summary>
    ''' Returns one staff member's shifts on one day. Only the from and to values are filled: t_date
    ''' is selected but not copied, so t_dateProperty keeps its default.
    ''' </summary>
    Public Function getTodayRosterFor(ByVal fromDate As Date, ByVal staffID As Integer) As List(Of DTO.Staff.staffRosterStaffDTO) Implements DAO.Staff.staffDAO.getTodayRosterFor
        Dim searchString As String = ""
        searchString = "Select fromTime, toTime, t_date from roster where t_staffID = " & staffID & " and year(t_date) = " & fromDate.Year & " and month(t_date) = " & fromDate.Month & " and day(t_date) = " & fromDate.Day & " order by t_date ASC"
        Dim objCmd As SqlCommand = New SqlCommand(searchString, DBConnection)
        Dim staffs As List(Of DTO.Staff.staffRosterStaffDTO) = New List(Of DTO.Staff.staffRosterStaffDTO)
        Dim staffRecord As DTO.Staff.staffRosterStaffDTO
        Dim objDr As SqlDataReader
        Try
            objCmd.Connection.Open()
            objDr = objCmd.ExecuteReader
            'The loop does the reading through rows on datareader
            While objDr.Read()
                'create the staff object to store the results
                staffRecord = New DTO.Staff.staffRosterStaffDTO
                'get the values that are being returned
                staffRecord.t_fromProperty = CInt(objDr.Item("fromTime"))
                staffRecord.t_toProperty = CInt(objDr.Item("toTime"))
                staffs.Add(staffRecord)
            End While
        Catch ex As Exception
            errorDAO.insertError("E21 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return staffs
    End Function

    ''' <summary>
    ''' Builds export rows for one day's roster, one row per roster entry joined to visible staff.
    ''' Shift_1 holds toTime minus fromTime as text, so fromTime 10 and toTime 16 give "6". A staff
    ''' member with two shifts gets two rows. Shift_2 and Total_Hours are always empty strings.
    ''' </summary>
    Public Function printRoster(ByVal theDate As Date) As List(Of DTO.Staff.staffRosterExportDTO) Implements DAO.Staff.staffDAO.printRoster
        Dim searchString As String = ""
        ' The subtraction happens in SQL and is then converted to text with CStr.
        searchString &= " Select B.t_name, B.t_position, (A.toTime-A.fromTime) as totalTime from"
        searchString &= " (Select t_staffID,fromTime, toTime from roster where year(t_date) = " & theDate.Year & " and month(t_date) = " & theDate.Month & " and day(t_date) = " & theDate.Day & ") A,"
        searchString &= " (Select t_staffID, t_name, t_position, t_priority from staff where t_show = 1) B"
        ' The comma join combined with this WHERE acts as an inner join, so roster rows of hidden
        ' or missing staff drop out.
        searchString &= " where A.t_staffID = B.t_staffID order by B.t_priority ASC, B.t_position ASC, B.t_name ASC"
        Dim objCmd As SqlCommand = New SqlCommand(searchString, DBConnection)
        Dim staffs As List(Of DTO.Staff.staffRosterExportDTO) = New List(Of DTO.Staff.staffRosterExportDTO)
        Dim staffRecord As DTO.Staff.staffRosterExportDTO
        Dim objDr As SqlDataReader
        Try
            objCmd.Connection.Open()
            objDr = objCmd.ExecuteReader
            'The loop does the reading through rows on datareader
            While objDr.Read()
                'create the staff object to store the results
                staffRecord = New DTO.Staff.staffRosterExportDTO
                'get the values that are being returned
                staffRecord.Staff_Name = CStr(objDr.Item("t_name"))
                staffRecord.Title = CStr(objDr.Item("t_position"))
                staffRecord.Shift_1 = CStr(objDr.Item("totalTime"))
                staffRecord.Shift_2 = ""
                staffRecord.Total_Hours = ""
                staffs.Add(staffRecord)
            End While
        Catch ex As Exception
            errorDAO.insertError("E22 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return staffs
    End Function

    ''' <summary>
    ''' Lists visible staff who are rostered at least once in the seven days starting at
    ''' theFirstDate and have a phone number, sorted like the other roster lists. The inner DISTINCT
    ''' yields each staff ID once, however many shifts they have that week.
    ''' </summary>
    Public Function getRosterForWeek(ByVal theFirstDate As Date) As List(Of DTO.Staff.staffRosterDTO) Implements DAO.Staff.staffDAO.getRosterForWeek
        Dim searchString As String = ""
        searchString &= " Select B.t_name, isnull(B.t_phone, '') as t_phone, A.t_staffID from"
        searchString &= " (Select distinct(t_staffID) from roster where ((year(t_date) = " & theFirstDate.Year & " and month(t_date) = " & theFirstDate.Month & " and day(t_date) = " & theFirstDate.Day & ") or (year(t_date) = " & theFirstDate.AddDays(1).Year & " and month(t_date) = " & theFirstDate.AddDays(1).Month & " and day(t_date) = " & theFirstDate.AddDays(1).Day & ") or (year(t_date) = " & theFirstDate.AddDays(2).Year & " and month(t_date) = " & theFirstDate.AddDays(2).Month & " and day(t_date) = " & theFirstDate.AddDays(2).Day & ") or (year(t_date) = " & theFirstDate.AddDays(3).Year & " and month(t_date) = " & theFirstDate.AddDays(3).Month & " and day(t_date) = " & theFirstDate.AddDays(3).Day & ") or (year(t_date) = " & theFirstDate.AddDays(4).Year & " and month(t_date) = " & theFirstDate.AddDays(4).Month & " and day(t_date) = " & theFirstDate.AddDays(4).Day & ") or (year(t_date) = " & theFirstDate.AddDays(5).Year & " and month(t_date) = " & theFirstDate.AddDays(5).Month & " and day(t_date) = " & theFirstDate.AddDays(5).Day & ") or (year(t_date) = " & theFirstDate.AddDays(6).Year & " and month(t_date) = " & theFirstDate.AddDays(6).Month & " and day(t_date) = " & theFirstDate.AddDays(6).Day & "))) A,"
        searchString &= " (Select t_staffID, t_name, t_position, t_priority, t_phone from staff where t_show = 1) B"
        ' t_phone <> '' excludes both empty and null phones, because a comparison with null is not
        ' true.
        searchString &= " where A.t_staffID = B.t_staffID and B.t_phone <> '' order by B.t_priority ASC, B.t_position ASC, B.t_name ASC"
        Dim objCmd As SqlCommand = New SqlCommand(searchString, DBConnection)
        Dim staffs As List(Of DTO.Staff.staffRosterDTO) = New List(Of DTO.Staff.staffRosterDTO)
        Dim staffRecord As DTO.Staff.staffRosterDTO
        Dim objDr As SqlDataReader
        Try
            objCmd.Connection.Open()
            objDr = objCmd.ExecuteReader
            'The loop does the reading through rows on datareader
            While objDr.Read()
                'create the staff object to store the results
                staffRecord = New DTO.Staff.staffRosterDTO
                'get the values that are being returned
                staffRecord.t_nameProperty = CStr(objDr.Item("t_name"))
                ' The phone number is returned in the position property of the roster DTO.
                staffRecord.t_positionProperty = CStr(objDr.Item("t_phone"))
                staffRecord.t_staffIDProperty = CInt(objDr.Item("t_staffID"))
                staffs.Add(staffRecord)
            End While
        Catch ex As Exception
            errorDAO.insertError("E23 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return staffs
    End Function
    ''' <summary>
    ''' Returns nine integers in a fixed order: cat, sub_cat, genius, cat_2, sub_cat_2, from,
    ''' from_2, until, until_2. Null cat and sub_cat become 1; the other seven become 0. The list is
    ''' empty when the ID does not exist or after a logged E24. Hidden staff are still found,
    ''' because the query has no t_show filter.
    ''' </summary>
    Public Function getStaffDefaultPage(ByVal staffID As Integer) As List(Of Integer) Implements DAO.Staff.staffDAO.getStaffDefaultPage
        Dim searchString As String = ""
        searchString = "Select isnull([t_cat_2], '0') as [t_cat_2], isnull([t_sub_cat_2], '0') as [t_sub_cat_2], isnull([t_from], '0') as [t_from], isnull([t_from_2], '0') as [t_from_2], isnull([t_until], '0') as [t_until], isnull([t_until_2], '0') as [t_until_2], isnull(t_genius, 0) as t_genius, isnull(t_cat, 1) as t_cat, isnull(t_sub_cat, 1) as t_sub_cat from staff where t_staffID = " & staffID
        Dim objCmd As SqlCommand = New SqlCommand(searchString, DBConnection)
        Dim pageDefaults As List(Of Integer) = New List(Of Integer)
        Try
            objCmd.Connection.Open()
            Dim objDr As SqlDataReader = objCmd.ExecuteReader
            'The loop does the reading through rows on datareader
            While objDr.Read()
                'get the values that are being returned
                pageDefaults.Add(CInt(objDr.Item("t_cat")))
                pageDefaults.Add(CInt(objDr.Item("t_sub_cat")))
                pageDefaults.Add(CInt(objDr.Item("t_genius")))
                pageDefaults.Add(CInt(objDr.Item("t_cat_2")))
                pageDefaults.Add(CInt(objDr.Item("t_sub_cat_2")))
                pageDefaults.Add(CInt(objDr.Item("t_from")))
                pageDefaults.Add(CInt(objDr.Item("t_from_2")))
                pageDefaults.Add(CInt(objDr.Item("t_until")))
                pageDefaults.Add(CInt(objDr.Item("t_until_2")))

            End While
        Catch ex As Exception
            errorDAO.insertError("E24 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return pageDefaults
    End Function
    ''' <summary>
    ''' Exports name, pass and an access-level label for every visible staff member, sorted by name.
    ''' </summary>
    Public Function exportStaffLogins() As List(Of DTO.Staff.loginExportDTO) Implements DAO.Staff.staffDAO.exportStaffLogins
        Dim searchString As String = ""
        searchString = "Select t_name, t_admin, t_pass from staff where t_show = 1 order by t_name asc"
        Dim objCmd As SqlCommand = New SqlCommand(searchString, DBConnection)
        Dim staffLogins As List(Of DTO.Staff.loginExportDTO) = New List(Of DTO.Staff.loginExportDTO)
        Dim staffLogin As DTO.Staff.loginExportDTO
        Try
            objCmd.Connection.Open()
            Dim objDr As SqlDataReader = objCmd.ExecuteReader
            'The loop does the reading through rows on datareader
            Dim accessLevelString As String = String.Empty
            While objDr.Read()
                ' The untyped column value is compared at run time with string literals. 0 is
                ' Employee, 1 Administrator, 2 Employee with Discount, 3 Employee with Till
                ' Access, and any other value, such as 4, is Unknown. The label is reassigned on
                ' every row, so no value carries over to the next.
                If objDr.Item("t_admin") = "0" Then
                    accessLevelString = "Employee"
                ElseIf objDr.Item("t_admin") = "1" Then
                    accessLevelString = "Administrator"
                ElseIf objDr.Item("t_admin") = "2" Then
                    accessLevelString = "Employee with Discount"
                ElseIf objDr.Item("t_admin") = "3" Then
                    accessLevelString = "Employee with Till Access"
                Else
                    accessLevelString = "Unknown"
                End If
                'create the staff object to store the results
                staffLogin = New DTO.Staff.loginExportDTO
                'get the values that are being returned
                staffLogin.Name = CStr(objDr.Item("t_name"))
                ' The numeric pass is turned into text for the export.
                staffLogin.Password = CStr(objDr.Item("t_pass"))
                staffLogin.Access_Level = accessLevelString
                staffLogins.Add(staffLogin)

            End While
        Catch ex As Exception
            errorDAO.insertError("E25 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return staffLogins
    End Function
    ''' <summary>
    ''' Returns today's clock-in rows in insertion order. Each DTO holds the clock row's ID in
    ''' t_staffIDProperty, not the staff ID, which is the value updateClockIn expects. It also holds
    ''' the stored name, including any earlier adjustment suffix, and the timestamp as
    ''' culture-formatted text in t_phoneProperty. "Today" comes from the local clock.
    ''' </summary>
    Public Function getAllClockedIn() As List(Of DTO.Staff.staffDTO) Implements DAO.Staff.staffDAO.getAllClockedIn
        Dim searchString As String = "select t_date, ID, t_staffName, t_date from staffClockInOut where year(t_date) = '" & Now.Year & "' and month(t_date) = '" & Now.Month & "' and day(t_date) = '" & Now.Day & "' and t_in_out = 1 order by ID asc"
        Dim objCmd As SqlCommand = New SqlCommand(searchString, DBConnection)
        Dim armyRecord As DTO.Staff.staffDTO
        Dim listToReturn As List(Of DTO.Staff.staffDTO) = New List(Of DTO.Staff.staffDTO)
        Try
            objCmd.Connection.Open()
            Dim objDr As SqlDataReader = objCmd.ExecuteReader
            While objDr.Read()
                armyRecord = New DTO.Staff.staffDTO
                armyRecord.t_staffIDProperty = CInt(objDr.Item("ID"))
                armyRecord.t_nameProperty = CStr(objDr.Item("t_staffName"))
                armyRecord.t_phoneProperty = CStr(objDr.Item("t_date"))
                listToReturn.Add(armyRecord)
            End While
        Catch ex As Exception
            errorDAO.insertError("E26 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return listToReturn
    End Function
    ''' <summary>
    ''' Moves one clock row's time by the given minutes and records who changed it. A negative value
    ''' moves the time earlier, so -10 turns 09:12 into 09:02. The name gets " (Adjusted by N)"
    ''' appended, where N is frmMain.theStaffID, and every further adjustment appends another
    ''' suffix. getStaffClockReport splits names at the first space, so this suffix ends up in the
    ''' report's Surname column. Returns 1, or 0 after a logged error.
    ''' </summary>
    Public Function updateClockIn(ByVal theID As Integer, ByVal minutes As Integer) As Integer Implements DAO.Staff.staffDAO.updateClockIn
        Dim numRowsAffected As Integer
        Dim objCmd As New SqlCommand
        objCmd.CommandText = "update staffClockInOut set t_staffName = t_staffName + ' (Adjusted by " & frmMain.theStaffID & ")', t_date = DATEADD(minute," & minutes & ",t_date) where ID = " & theID
        objCmd.Connection = DBConnection
        Try
            DBConnection.Open()
            numRowsAffected = objCmd.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("E27 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return numRowsAffected
    End Function
    ''' <summary>
    ''' Same shape as getAllClockedIn, but for today's clock-out rows (t_in_out 2). Its failures are
    ''' logged under the same E26 code.
    ''' </summary>
    Public Function getAllClockedOut() As List(Of DTO.Staff.staffDTO) Implements DAO.Staff.staffDAO.getAllClockedOut
        Dim searchString As String = "select t_date, ID, t_staffName, t_date from staffClockInOut where year(t_date) = '" & Now.Year & "' and month(t_date) = '" & Now.Month & "' and day(t_date) = '" & Now.Day & "' and t_in_out = 2 order by ID asc"
        Dim objCmd As SqlCommand = New SqlCommand(searchString, DBConnection)
        Dim armyRecord As DTO.Staff.staffDTO
        Dim listToReturn As List(Of DTO.Staff.staffDTO) = New List(Of DTO.Staff.staffDTO)
        Try
            objCmd.Connection.Open()
            Dim objDr As SqlDataReader = objCmd.ExecuteReader
            While objDr.Read()
                armyRecord = New DTO.Staff.staffDTO
                armyRecord.t_staffIDProperty = CInt(objDr.Item("ID"))
                armyRecord.t_nameProperty = CStr(objDr.Item("t_staffName"))
                armyRecord.t_phoneProperty = CStr(objDr.Item("t_date"))
                listToReturn.Add(armyRecord)
            End While
        Catch ex As Exception
            errorDAO.insertError("E26 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return listToReturn
    End Function

    ''' <summary>
    ''' Splits the current staff member's shift at midnight. It first writes a clock-out at the last
    ''' datetime value of yesterday, then calls clockInBefore3Am to write a clock-in at 00:00 today,
    ''' so each calendar day's report can pair an in with an out. This method does not check the
    ''' time of day itself. The returned count covers only the clock-out insert.
    ''' </summary>
    Public Function ClockOutBefore3Am() As Integer Implements DAO.Staff.staffDAO.ClockOutBefore3Am
        Dim theRealDate As String = ""
        Dim datetime808 As simplyTouchForTakeaway.simplyTouchDAOImpl = New simplyTouchForTakeaway.simplyTouchDAOImpl
        Dim dateFormat As Integer = datetime808.getSQLDate("DECLARE @dt DATETIME SET @dt = '1/31/2011' SELECT @dt as test")
        ' "Yesterday" comes from the local clock, and AddDays(-1) rolls back across month and year
        ' boundaries.
        Dim myDates As Date = Now.AddDays(-1)
        If dateFormat = 1 Then
            theRealDate = Month(myDates) & "/" & myDates.Day & "/" & Year(myDates)
        Else
            theRealDate = myDates.Day & "/" & Month(myDates) & "/" & Year(myDates)
        End If
        ' .997 is the latest time before midnight that the SQL datetime type can hold, because it
        ' stores time in steps of 1/300 second; .999 would round up to the next day.
        ' getStaffClockReport uses the same upper bound for its date range.
        Dim theRealDate808 As String = theRealDate & " 23:59:59.997"

        Dim numRowsAffected As Integer
        Dim objCmd As New SqlCommand
        objCmd.CommandText = "insert into [staffClockInOut] ([t_staffID], [t_staffName], [t_date], [t_in_out]) values (" & frmMain.theStaffID & ", @staffName, '" & theRealDate808 & "', 2)"
        objCmd.Parameters.AddWithValue("@staffName", If(frmMain.theStaffName, ""))
        objCmd.Connection = DBConnection
        Try
            DBConnection.Open()
            numRowsAffected = objCmd.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("E13_1 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        ' This call comes after the Finally has closed the shared connection, which it needs,
        ' since it opens the connection again itself. It runs whether or not the clock-out insert
        ' succeeded.
        clockInBefore3Am()
        Return numRowsAffected
    End Function
    ''' <summary>
    ''' Writes a clock-in row for frmMain's current staff member at midnight of the local date, with
    ''' the date parts ordered by getSQLDate as elsewhere. Failures are logged as E13_2, and nothing
    ''' is returned.
    ''' </summary>
    Public Sub clockInBefore3Am()
        Dim theRealDate As String = ""
        Dim datetime808 As simplyTouchForTakeaway.simplyTouchDAOImpl = New simplyTouchForTakeaway.simplyTouchDAOImpl
        Dim dateFormat As Integer = datetime808.getSQLDate("DECLARE @dt DATETIME SET @dt = '1/31/2011' SELECT @dt as test")
        Dim myDates As Date = Now
        If dateFormat = 1 Then
            theRealDate = Month(myDates) & "/" & myDates.Day & "/" & Year(myDates)
        Else
            theRealDate = myDates.Day & "/" & Month(myDates) & "/" & Year(myDates)
        End If
        Dim theRealDate808 As String = theRealDate & " 00:00:00.000"

        Dim numRowsAffected As Integer
        Dim objCmd As New SqlCommand
        objCmd.CommandText = "insert into [staffClockInOut] ([t_staffID], [t_staffName], [t_date], [t_in_out]) values (" & frmMain.theStaffID & ", @staffName, '" & theRealDate808 & "', 1)"
        objCmd.Parameters.AddWithValue("@staffName", If(frmMain.theStaffName, ""))
        objCmd.Connection = DBConnection
        Try
            DBConnection.Open()
            numRowsAffected = objCmd.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("E13_2 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Returns one staff member's wage rates ordered by level, so index 0 holds level 1.
    ''' getPage5StaffReport treats level 1 as the weekday rate before 19:00, level 2 as the weekday
    ''' rate after 19:00, level 3 as Saturday and level 4 as Sunday. The list is empty when the
    ''' staff member has no rates.
    ''' </summary>
    Public Function getStaffAdvancedWages(ByVal staffID As Integer) As List(Of Double) Implements DAO.Staff.staffDAO.getStaffAdvancedWages
        Dim searchString As String = ""
        searchString = "select t_wage from staffWages where staffID = " & staffID & " order by t_level asc"
        Dim objCmd As SqlCommand = New SqlCommand(searchString, DBConnection)
        Dim returnWages As List(Of Double) = New List(Of Double)
        Try
            objCmd.Connection.Open()
            Dim objDr As SqlDataReader = objCmd.ExecuteReader
            'The loop does the reading through rows on datareader
            While objDr.Read()
                returnWages.Add(CDbl(objDr.Item("t_wage")))
            End While
        Catch ex As Exception
            errorDAO.insertError("E13_3 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return returnWages
    End Function
    ''' <summary>
    ''' Replaces all of a staff member's wage levels in one batch: a delete, then one insert per
    ''' wage with allWages(i) stored as level i+1. The result is ExecuteNonQuery's total for the
    ''' whole batch, so 4 old rows deleted plus 3 new rows inserted returns 7. An empty list only
    ''' deletes. Failures are logged as E27.
    ''' </summary>
    Public Function saveStaffAdvancedWages(ByVal staffID As Integer, ByVal allWages As List(Of Double)) As Integer Implements DAO.Staff.staffDAO.saveStaffAdvancedWages
        Dim theSQL As String = "delete from staffWages where staffID = " & staffID & ";"
        For i = 0 To allWages.Count - 1
            ' In Visual Basic, & binds more loosely than +, so i + 1 is added as a number before
            ' being joined to the text. The first wage is therefore stored as level 1, not as
            ' "01".
            theSQL &= "insert into staffWages (staffID, t_level, t_wage) values (" & staffID & ", " & i + 1 & ", " & allWages(i) & ");"
        Next
        Dim numRowsAffected As Integer
        Dim objCmd As New SqlCommand
        objCmd.CommandText = theSQL
        objCmd.Connection = DBConnection
        Try
            DBConnection.Open()
            numRowsAffected = objCmd.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("E27 " & ex.Message)
        Finally
            objCmd.Connection.Close()
        End Try
        Return numRowsAffected
    End Function

    ''' <summary>
    ''' Builds the staff hours report for a range of days. It fetches every clock row in the range,
    ''' sorted by staff then insertion order, and walks them pairing each clock-out with the latest
    ''' clock-in. It emits a row per completed shift with duration and wages, a "Did not Logout!"
    ''' row for any clock-in never closed, and a blank row between staff groups.
    ''' </summary>
    Public Function getPage5StaffReport(ByVal day1from As Integer, ByVal month1from As Integer, ByVal year1from As Integer, ByVal day1to As Integer, ByVal month1to As Integer, ByVal year1to As Integer) As List(Of DTO.Page5.page5StaffReport) Implements DAO.Staff.staffDAO.getPage5StaffReport
        Dim returnReport As List(Of DTO.Page5.page5StaffReport) = New List(Of DTO.Page5.page5StaffReport)
        Dim theDidTheyLogoutYet As Integer
        Dim theLoginTime As Date
        ' The Catch below is empty, so any exception ends processing without logging and returns
        ' the rows built so far.
        Try
            Dim datetime808 As simplyTouchForTakeaway.simplyTouchDAOImpl = New simplyTouchForTakeaway.simplyTouchDAOImpl
            ' dateFormat chooses the order of the date parts in the range strings, as in
            ' addRoster.
            Dim dateFormat As Integer = datetime808.getSQLDate("DECLARE @dt DATETIME SET @dt = '1/31/2011' SELECT @dt as test")
            Dim fromDate1 As String = ""
            Dim toDate1 As String = ""
            ' New Date throws ArgumentOutOfRangeException for an impossible combination such as
            ' day 31 of month 4. The empty Catch then returns an empty report.
            Dim fromDate As Date = New Date(year1from, month1from, day1from)
            Dim toDate As Date = New Date(year1to, month1to, day1to)
            If dateFormat = 1 Then
                fromDate1 = month1from & "/" & day1from & "/" & year1from
                toDate1 = month1to & "/" & day1to & "/" & year1to
            Else
                fromDate1 = day1from & "/" & month1from & "/" & year1from
                toDate1 = day1to & "/" & month1to & "/" & year1to
            End If
            Dim allClockInsOutsBetweenDates As List(Of DTO.Staff.staffClockDTO) = New List(Of DTO.Staff.staffClockDTO)
            ' The pairing below relies on getStaffClockReport sorting by staff ID and then by
            ' insert ID.
            allClockInsOutsBetweenDates = getStaffClockReport(fromDate1, toDate1)
            Dim lastStaffID As Integer = 0
            ' didtheylogin holds the previous row's in/out value and starts at 0, so the first row
            ' never triggers the double clock-in check.
            Dim didtheylogin As Integer = 0
            Dim theLoginStaffID As Integer = 0
            Dim theLoginStaffName As String = ""
            Dim theLoginStaffSurname As String = ""
            Dim theLoginStaffTimeIn As String = ""
            Dim staffWages As New DTO.Page5.page5StaffReport
            Dim allStaffWages As List(Of DTO.Staff.staffWages) = New List(Of DTO.Staff.staffWages) 'Only needed for the business with several wage levels. Other companies use 1 wage.
            ' Wage levels are loaded only when the business name contains the marker text.
            ' Otherwise the list stays empty and each clock row's single t_wages rate is used.
            If Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("RALMENEX") Then
                allStaffWages = getStaffWages()
            End If
            For i = 0 To allClockInsOutsBetweenDates.Count - 1
                ' Two clock-ins in a row mean the earlier shift has no clock-out. It is written as
                ' "Did not Logout!" with an unknown duration and no wages, before the new clock-in
                ' replaces the stored login details. This also fires when the new clock-in belongs
                ' to a different staff member.
                If didtheylogin = 1 And allClockInsOutsBetweenDates(i).t_in_outProperty = 1 Then
                    staffWages = New DTO.Page5.page5StaffReport
                    staffWages.Name = theLoginStaffName
                    staffWages.Date_In = Format(theLoginTime, "dd MMM, yyyy")
                    staffWages.Date_Out = "Did not Logout!"
                    staffWages.Duration = "-- unknown --"
                    staffWages.Surname = theLoginStaffSurname
                    staffWages.Time_In = theLoginStaffTimeIn
                    staffWages.Time_Out = ""
                    staffWages.Wages = ""
                    returnReport.Add(staffWages)
                End If
                ' Remembers this row's type for the next iteration's double clock-in check.
                didtheylogin = allClockInsOutsBetweenDates(i).t_in_outProperty
                If allClockInsOutsBetweenDates(i).t_in_outProperty = 1 Then 'CLOCK IN
                    ' theDidTheyLogoutYet records whether the last processed row was a clock-in;
                    ' the check after the loop reads it.
                    theDidTheyLogoutYet = 1
                    theLoginStaffID = allClockInsOutsBetweenDates(i).t_staffIDProperty
                    theLoginStaffName = allClockInsOutsBetweenDates(i).t_staffNameProperty
                    theLoginTime = allClockInsOutsBetweenDates(i).t_dateProperty
                    theLoginStaffSurname = allClockInsOutsBetweenDates(i).Surname
                    theLoginStaffTimeIn = allClockInsOutsBetweenDates(i).Time_In
                Else
                    ' Any value other than 1 lands here, including 0 from a null t_in_out, and is
                    ' paired with the most recently stored clock-in. If no clock-in has been seen
                    ' yet, the login time and name still hold their initial values.
                    theDidTheyLogoutYet = 2
                    staffWages = New DTO.Page5.page5StaffReport
                    staffWages.Name = theLoginStaffName
                    staffWages.Date_In = Format(theLoginTime, "dd MMM, yyyy")
                    staffWages.Date_Out = Format(allClockInsOutsBetweenDates(i).t_dateProperty, "dd MMM, yyyy")
                    staffWages.Surname = allClockInsOutsBetweenDates(i).Surname
                    staffWages.Time_In = theLoginStaffTimeIn
                    staffWages.Time_Out = allClockInsOutsBetweenDates(i).Time_Out
                    Dim myDate As Date = allClockInsOutsBetweenDates(i).t_dateProperty
                    Dim difference As TimeSpan = myDate.Subtract(theLoginTime)
                    ' Hours and Minutes are the span's components, so 3 h 44 min gives theHours 3
                    ' and theMinutes 44, which is raised to 45 below.
                    Dim theMinutes As Integer = difference.Minutes
                    Dim theHours As Integer = difference.Hours
                    ' A span one minute short of a quarter rounds up: 14 becomes 15, 29 becomes
                    ' 30, 44 becomes 45, and 59 becomes 0 with one hour added, so 2 h 59 min shows
                    ' as "3 Hours, 0 Minutes.". This rounding changes only the Duration text; the
                    ' wage sums use the unrounded difference.
                    If theMinutes = 14 Then
                        theMinutes = 15
                    ElseIf theMinutes = 29 Then
                        theMinutes = 30
                    ElseIf theMinutes = 44 Then
                        theMinutes = 45
                    ElseIf theMinutes = 59 Then
                        theMinutes = 0
                        theHours = theHours + 1
                    End If
                    ' The choice of format uses the unrounded difference.Hours. A shift of 1 h 20
                    ' min shows "1 Hours, 20 Minutes.", and one of 45 min shows "45 Minutes.".
                    If difference.Hours > 0 Then
                        staffWages.Duration = theHours & " Hours, " & theMinutes & " Minutes."
                    Else
                        staffWages.Duration = theMinutes & " Minutes."
                    End If
                    ' For the marker business, the rate depends on the weekday of the clock-out
                    ' timestamp: DayOfWeek values 1 to 5 are Monday to Friday, and Saturday and
                    ' Sunday have their own levels.
                    If Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("RALMENEX") Then
                        'We want to find saturday or sunday Rates
                        If (allClockInsOutsBetweenDates(i).t_dateProperty.DayOfWeek > 0 And allClockInsOutsBetweenDates(i).t_dateProperty.DayOfWeek < 6) Then
                            'Get staff Rate
                            'check time
                            Dim theWeekDayWage As Double
                            ' Takes the first level-1 rate found for this staff ID in the full
                            ' wage list.
                            For ste = 0 To allStaffWages.Count - 1
                                If allStaffWages(ste).t_staffIDProperty = allClockInsOutsBetweenDates(i).t_staffIDProperty And allStaffWages(ste).t_levelProperty = 1 Then
                                    theWeekDayWage = allStaffWages(ste).t_wageProperty
                                    Exit For
                                End If
                            Next
                            Dim theNightWage As Double
                            ' The level-2 rate is used for weekday time after 19:00.
                            For ste = 0 To allStaffWages.Count - 1
                                If allStaffWages(ste).t_staffIDProperty = allClockInsOutsBetweenDates(i).t_staffIDProperty And allStaffWages(ste).t_levelProperty = 2 Then
                                    theNightWage = allStaffWages(ste).t_wageProperty
                                    Exit For
                                End If
                            Next
                            'NIGHT WAGE STARTS HERE
                            'time before 7pm
                            'count how many hours worked before and after 7pm
                            Dim sevenPMDateTime As Date = New Date(allClockInsOutsBetweenDates(i).t_dateProperty.Year, allClockInsOutsBetweenDates(i).t_dateProperty.Month, allClockInsOutsBetweenDates(i).t_dateProperty.Day, 19, 0, 0)
                            Dim workedBefore7pm As Integer
                            Dim workedAfter7pm As Integer
                            ' A login at or before 19:00 counts time before the split, and a
                            ' logout at or after 19:00 counts time after it; a shift spanning
                            ' 19:00 sets both.
                            If sevenPMDateTime >= theLoginTime Then
                                workedBefore7pm = 1
                            End If
                            If allClockInsOutsBetweenDates(i).t_dateProperty >= sevenPMDateTime Then
                                workedAfter7pm = 1
                            End If
                            Dim valBefore7PM As Double
                            If workedBefore7pm = 1 Then
                                Dim diffBefore As TimeSpan
                                ' If the shift ends after 19:00, the pre-7pm part runs from login
                                ' to 19:00; otherwise it covers the whole shift.
                                If allClockInsOutsBetweenDates(i).t_dateProperty >= sevenPMDateTime Then
                                    diffBefore = sevenPMDateTime.Subtract(theLoginTime)
                                Else
                                    diffBefore = allClockInsOutsBetweenDates(i).t_dateProperty.Subtract(theLoginTime)
                                End If
                                ' Example: login 17:00, logout 21:30, weekday rate 10 and night
                                ' rate 14. The pre-7pm part is 2 h, giving 2 × 10 = 20.
                                valBefore7PM = (diffBefore.Hours * theWeekDayWage) + (diffBefore.Minutes * (theWeekDayWage / 60))
                            Else
                                valBefore7PM = 0
                            End If
                            Dim valAfter7PM As Double
                            If workedAfter7pm = 1 Then
                                Dim diffAfter As TimeSpan
                                ' Continuing the example, the post-7pm part runs 19:00 to 21:30,
                                ' which is 2 h 30 min. That gives 2 × 14 + 30 × 14 / 60 = 28 + 7 =
                                ' 35, so the shift's total is 55.
                                If theLoginTime < sevenPMDateTime Then
                                    diffAfter = allClockInsOutsBetweenDates(i).t_dateProperty.Subtract(sevenPMDateTime)
                                Else
                                    diffAfter = allClockInsOutsBetweenDates(i).t_dateProperty.Subtract(theLoginTime)
                                End If
                                'if they worked before and after 7pm. calculate wages for hours after 7pm
                                valAfter7PM = (diffAfter.Hours * theNightWage) + (diffAfter.Minutes * (theNightWage / 60))
                            Else
                                valAfter7PM = 0
                            End If
                            ' Any negative part is clamped to 0 before the two parts are added.
                            If valBefore7PM < 0 Then
                                valBefore7PM = 0
                            End If
                            If valAfter7PM < 0 Then
                                valAfter7PM = 0
                            End If
                            ' {0:C} formats the amount with the current culture's currency symbol
                            ' and decimals.
                            staffWages.Wages = String.Format("{0:C}", (valBefore7PM + valAfter7PM))
                        ElseIf allClockInsOutsBetweenDates(i).t_dateProperty.DayOfWeek = DayOfWeek.Saturday Then
                            'Get staff Rate
                            Dim theSaturdayHourly As Double
                            ' Saturday pays the whole shift at level 3. For example, 4 h 15 min at
                            ' 12 gives 48 + 15 × 12 / 60 = 51.
                            For z5 = 0 To allStaffWages.Count - 1
                                If allStaffWages(z5).t_staffIDProperty = allClockInsOutsBetweenDates(i).t_staffIDProperty And allStaffWages(z5).t_levelProperty = 3 Then
                                    theSaturdayHourly = allStaffWages(z5).t_wageProperty
                                    Exit For
                                End If
                            Next
                            staffWages.Wages = String.Format("{0:C}", (difference.Hours * theSaturdayHourly) + (difference.Minutes * (theSaturdayHourly / 60)))
                        ElseIf allClockInsOutsBetweenDates(i).t_dateProperty.DayOfWeek = DayOfWeek.Sunday Then
                            'Get staff Rate
                            Dim theSundayHourly As Double
                            ' Sunday pays the whole shift at the level-4 rate, worked out the same
                            ' way.
                            For z5 = 0 To allStaffWages.Count - 1
                                If allStaffWages(z5).t_staffIDProperty = allClockInsOutsBetweenDates(i).t_staffIDProperty And allStaffWages(z5).t_levelProperty = 4 Then
                                    theSundayHourly = allStaffWages(z5).t_wageProperty
                                    Exit For
                                End If
                            Next
                            staffWages.Wages = String.Format("{0:C}", (difference.Hours * theSundayHourly) + (difference.Minutes * (theSundayHourly / 60)))
                        End If
                    Else
                        ' Other businesses pay the staff row's single t_wages rate, carried on
                        ' each clock row. For example, 3 h 30 min at 12 gives 36 + 30 × 12 / 60 =
                        ' 42.
                        staffWages.Wages = String.Format("{0:C}", (difference.Hours * allClockInsOutsBetweenDates(i).Wages) + (difference.Minutes * (allClockInsOutsBetweenDates(i).Wages / 60)))
                    End If
                    returnReport.Add(staffWages)
                End If
                ' When the staff ID differs from the previous row's, a blank row is appended after
                ' this row's output to separate the staff groups. lastStaffID starts at 0, so the
                ' first row never adds one.
                If lastStaffID <> 0 And lastStaffID <> allClockInsOutsBetweenDates(i).t_staffIDProperty Then
                    staffWages = New DTO.Page5.page5StaffReport
                    staffWages = New DTO.Page5.page5StaffReport
                    staffWages.Name = ""
                    staffWages.Date_In = ""
                    staffWages.Date_Out = ""
                    staffWages.Time_In = ""
                    staffWages.Wages = ""
                    staffWages.Surname = ""
                    staffWages.Time_In = ""
                    staffWages.Time_Out = ""
                    staffWages.Duration = ""
                    returnReport.Add(staffWages)
                End If
                lastStaffID = allClockInsOutsBetweenDates(i).t_staffIDProperty
            Next
            ' If the final processed row was a clock-in, that shift is still open and gets its own
            ' "Did not Logout!" row.
            If theDidTheyLogoutYet = 1 Then
                staffWages = New DTO.Page5.page5StaffReport
                staffWages.Name = theLoginStaffName
                staffWages.Date_In = Format(theLoginTime, "dd MMM, yyyy")
                staffWages.Date_Out = "Did not Logout!"
                staffWages.Duration = "-- unknown --"
                staffWages.Surname = theLoginStaffSurname
                staffWages.Time_In = theLoginStaffTimeIn
                staffWages.Time_Out = ""
                staffWages.Wages = ""
                returnReport.Add(staffWages)
            End If
        Catch ex As Exception

        End Try
        Return returnReport
    End Function
    ''' <summary>
    ''' Fetches every clock row from the start of fromDate to the last datetime value of toDate,
    ''' hidden staff included. Both dates arrive as strings already in the part order the caller
    ''' chose. Each row carries the staff member's current t_wages, looked up through a correlated
    ''' subquery, with 0 when there is none.
    ''' </summary>
    Public Function getStaffClockReport(ByVal fromDate As String, ByVal toDate As String) As List(Of DTO.Staff.staffClockDTO)
        Dim searchString As String = ""
        ' ORDER BY staff ID and then ID keeps each person's rows together in insertion order,
        ' which the pairing in getPage5StaffReport needs.
        searchString = "select isnull((select t_wages from staff where t_staffID = S.t_staffID), '0') as t_wages, isnull(t_staffID, '0') as t_staffID, isnull(t_staffName, '') as t_staffName, t_date, isnull(t_in_out, '0') as t_in_out from staffClockInOut S where t_date between '" & fromDate & " 00:00:00.000' and '" & toDate & " 23:59:59.997' order by t_staffID asc, ID asc"
        Dim objCmd As SqlCommand = New SqlCommand(searchString, DBConnection)
        Dim theList As List(Of DTO.Staff.staffClockDTO) = New List(Of DTO.Staff.staffClockDTO)
        Dim armyReport As DTO.Staff.staffClockDTO
        Dim objDr As SqlDataReader
        ' The Catch below is empty, so a failure is not logged and the rows read so far are
        ' returned.
        Try
            objCmd.Connection.Open()
            objDr = objCmd.ExecuteReader
            'The loop does the reading through rows on datareader
            While objDr.Read()
                'create the clock object to store the results
                armyReport = New DTO.Staff.staffClockDTO
                'get the values that are being returned
                armyReport.t_dateProperty = CDate(objDr.Item("t_date"))
                armyReport.t_in_outProperty = CInt(objDr.Item("t_in_out"))
                ' Time_In and Time_Out hold the same 12-hour text, such as "07:05 PM". The report
                ' reads Time_In from clock-in rows and Time_Out from clock-out rows.
                armyReport.Time_In = CDate(objDr.Item("t_date")).ToString("hh:mm tt")
                armyReport.Time_Out = CDate(objDr.Item("t_date")).ToString("hh:mm tt")
                armyReport.t_staffIDProperty = CInt(objDr.Item("t_staffID"))
                ' The name is split at its first space, so "X Y Z" gives the first name "X" and
                ' the surname "Y Z". A name with no space is kept whole, with an empty surname.
                If objDr.Item("t_staffName").ToString.Contains(" ") Then
                    armyReport.t_staffNameProperty = objDr.Item("t_staffName").ToString.Substring(0, objDr.Item("t_staffName").ToString.IndexOf(" "))
                    armyReport.Surname = objDr.Item("t_staffName").ToString.Substring(objDr.Item("t_staffName").ToString.IndexOf(" ") + 1, objDr.Item("t_staffName").ToString.Length - (objDr.Item("t_staffName").ToString.IndexOf(" ") + 1))
                Else
                    armyReport.t_staffNameProperty = CStr(objDr.Item("t_staffName"))
                    armyReport.Surname = ""
                End If
                ' A missing staff wage arrives as 0 through isnull in the subquery.
                armyReport.Wages = CDbl(objDr.Item("t_wages"))
                theList.Add(armyReport)
            End While
        Catch ex As Exception
        Finally
            objCmd.Connection.Close()
        End Try
        Return theList
    End Function
    ''' <summary>
    ''' Loads every wage row for every staff member in one query. getPage5StaffReport then searches
    ''' this list by staff ID and level instead of querying once per shift.
    ''' </summary>
    Public Function getStaffWages() As List(Of DTO.Staff.staffWages)
        Dim searchString As String = ""
        searchString = "select staffID, t_level, t_wage from staffWages"
        Dim objCmd As SqlCommand = New SqlCommand(searchString, DBConnection)
        Dim theList As List(Of DTO.Staff.staffWages) = New List(Of DTO.Staff.staffWages)
        Dim armyReport As DTO.Staff.staffWages
        Dim objDr As SqlDataReader
        ' The Catch below is empty, so a failure is not logged and a partial or empty list is
        ' returned.
        Try
            objCmd.Connection.Open()
            objDr = objCmd.ExecuteReader
            'The loop does the reading through rows on datareader
            While objDr.Read()
                'create the wage object to store the results
                armyReport = New DTO.Staff.staffWages
                'get the values that are being returned
                armyReport.t_levelProperty = CInt(objDr.Item("t_level"))
                armyReport.t_staffIDProperty = CInt(objDr.Item("staffID"))
                armyReport.t_wageProperty = CDbl(objDr.Item("t_wage"))
                theList.Add(armyReport)
            End While
        Catch ex As Exception
        Finally
            objCmd.Connection.Close()
        End Try
        Return theList
    End Function
    ''' <summary>
    ''' Adds one till-report print log row holding the server time, frmMain's current staff name and
    ''' ID, and the cash drawer value from Common.Constants.optionsDTO. optionsDTO must already be
    ''' set, or reading it throws before the Try. A SqlException is ignored and the method returns
    ''' 0.
    ''' </summary>
    Public Function addPrintTillReportToLogs() As Integer Implements DAO.Staff.staffDAO.addPrintTillReportToLogs
        Dim numRowsAffected As Integer
        Dim objCmd As New SqlCommand
        objCmd.CommandText = "insert into tillReportPrintLog(t_date, t_staff, t_staffID, t_till) values ({fn now()}, @staffName, " & frmMain.theStaffID & ", @till)"
        objCmd.Parameters.AddWithValue("@staffName", If(frmMain.theStaffName, ""))
        objCmd.Parameters.AddWithValue("@till", If(Common.Constants.optionsDTO.T_cashDrawerProperty, ""))
        objCmd.Connection = DBConnection
        Try
            DBConnection.Open()
            numRowsAffected = objCmd.ExecuteNonQuery()
        Catch ex As SqlException
        Finally
            objCmd.Connection.Close()
        End Try
        Return numRowsAffected
    End Function
End Class
End Namespace
