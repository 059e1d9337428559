Imports System.Data.SqlClient
Namespace DAO
''' <summary>
''' Runs one command for the customer, cache, popup, pizza, ingredient and dashboard DAOs, each on
''' its own new connection to Common.Constants.dbConnectionString (or the one given). The values
''' are passed as the parameters @p0, @p1, ... in order; Nothing is sent as NULL. An error is logged
''' through insertError with the caller's code and the caller gets 0, Nothing or the rows read so
''' far.
''' </summary>
Friend Class daoCommand

    Private Shared Function make(ByVal connectionString As String, ByVal sql As String, ByVal values() As Object) As SqlCommand
        Dim command As New SqlCommand(sql, New SqlConnection(connectionString))
        For i As Integer = 0 To values.Length - 1
            command.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
        Next
        Return command
    End Function

    Private Shared Sub logError(ByVal code As String, ByVal ex As Exception)
        Try
            Dim errorDAO As New simplyTouchForTakeaway.simplyTouchDAOImpl
            errorDAO.insertError(code & " " & ex.Message)
        Catch ex2 As Exception
        End Try
    End Sub

    ''' <summary>Runs an insert, update or delete and returns the rows it touched.</summary>
    Public Shared Function execute(ByVal code As String, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Dim command As SqlCommand = make(Common.Constants.dbConnectionString, sql, values)
        Try
            command.Connection.Open()
            Return command.ExecuteNonQuery()
        Catch ex As Exception
            logError(code, ex)
            Return 0
        Finally
            command.Connection.Close()
        End Try
    End Function

    ''' <summary>Hands every row the query returns to row, in order.</summary>
    Public Shared Sub read(ByVal code As String, ByVal sql As String, ByVal row As Action(Of SqlDataReader), ByVal ParamArray values() As Object)
        readFrom(Common.Constants.dbConnectionString, code, sql, row, values)
    End Sub

    Public Shared Sub readFrom(ByVal connectionString As String, ByVal code As String, ByVal sql As String, ByVal row As Action(Of SqlDataReader), ByVal ParamArray values() As Object)
        Dim command As SqlCommand = make(connectionString, sql, values)
        Try
            command.Connection.Open()
            Dim reader As SqlDataReader = command.ExecuteReader()
            While reader.Read()
                row(reader)
            End While
        Catch ex As Exception
            logError(code, ex)
        Finally
            command.Connection.Close()
        End Try
    End Sub

    ''' <summary>The first column of the last row the query returns, or Nothing when it returns none.</summary>
    Public Shared Function value(ByVal code As String, ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Dim result As Object = Nothing
        read(code, sql, Sub(r) result = r(0), values)
        Return result
    End Function
End Class
End Namespace
