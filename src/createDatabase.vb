Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

''' <summary>
''' Makes the restaurant database on the server that Common.Constants.dbConnectionString names,
''' from the schema shipped beside the program (Database\schema.sql).
''' </summary>
Public Class createDatabase

    ''' <summary>
    ''' Returns 0 when the database and all its tables are there, and -1 when the server, the
    ''' schema file or a statement failed. Tables that already exist are left as they are.
    ''' </summary>
    Public Function attachedDatabase() As Integer
        Try
            Dim schemaFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database", "schema.sql")
            Dim schema As String = IO.File.ReadAllText(schemaFile)

            Dim DBConnection As New SqlConnection(Common.Constants.dbConnectionString)
            Try
                DBConnection.Open()
            Catch ex As SqlException When ex.Number = 4060
                ' The server has no such database yet: make it from master, then connect again.
                Dim builder As New SqlConnectionStringBuilder(Common.Constants.dbConnectionString)
                Dim databaseName As String = builder.InitialCatalog
                builder.InitialCatalog = "master"
                Using masterConnection As New SqlConnection(builder.ConnectionString)
                    masterConnection.Open()
                    Dim createCommand As New SqlCommand("CREATE DATABASE [" & databaseName.Replace("]", "]]") & "]", masterConnection)
                    createCommand.ExecuteNonQuery()
                End Using
                SqlConnection.ClearAllPools()
                DBConnection.Open()
            End Try

            Try
                For Each statement As String In Regex.Split(schema, ";\s*(?:\r?\n|$)")
                    Dim theStatement As String = Regex.Replace(statement, "^\s*--.*$", "", RegexOptions.Multiline).Trim()
                    If theStatement = "" Then Continue For

                    Dim tableMatch As Match = Regex.Match(theStatement, "^CREATE\s+TABLE\s+\[?(?:dbo\]?\.\[?)?([^\]\s(]+)", RegexOptions.IgnoreCase)
                    If tableMatch.Success AndAlso tableExists(DBConnection, tableMatch.Groups(1).Value) Then Continue For

                    Dim command As New SqlCommand(theStatement, DBConnection)
                    command.ExecuteNonQuery()
                Next
            Finally
                DBConnection.Close()
            End Try

            Return 0
        Catch ex As Exception
            Return -1
        End Try
    End Function

    Private Function tableExists(ByVal DBConnection As SqlConnection, ByVal tableName As String) As Boolean
        Try
            Dim command As New SqlCommand("SELECT COUNT(*) FROM [" & tableName.Replace("]", "]]") & "] WHERE 1 = 0", DBConnection)
            command.ExecuteScalar()
            Return True
        Catch ex As SqlException
            Return False
        End Try
    End Function

End Class
