' Stand-in for Microsoft SQL Server (the restaurant database "JALRATIX" and the online-ordering
' database "iTakeOut" that the program reaches through System.Data.SqlClient). It listens on
' 127.0.0.1, speaks the part of the TDS protocol that Mono's SqlClient uses (Tds.vb), rewrites the
' T-SQL the program sends into SQLite's dialect (TSql.vb) and keeps every database in its own
' SQLite file (Store.vb).
' Usage: mono SqlServerStandIn.exe --port 14330 --data DIR [--schema FILE]
' A database that has no file in DIR yet is created from <NAME>.sql beside FILE if there is one
' (iTakeOut.sql), else from FILE itself.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program

    Function Main(args As String()) As Integer
        Dim port As Integer = 14330
        For i As Integer = 0 To args.Length - 2
            Select Case args(i)
                Case "--port" : port = CInt(args(i + 1))
                Case "--data" : SqlStore.DataDir = args(i + 1)
                Case "--schema" : SqlStore.SchemaFile = args(i + 1)
            End Select
        Next
        If SqlStore.DataDir Is Nothing Then
            Console.Error.WriteLine("usage: SqlServerStandIn.exe --port PORT --data DIR [--schema FILE]")
            Return 2
        End If
        Directory.CreateDirectory(SqlStore.DataDir)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port & ", data in " & Path.GetFullPath(SqlStore.DataDir))
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim session As New TdsSession(client)
            Dim worker As New Thread(AddressOf session.Run)
            worker.IsBackground = True
            worker.Start()
        Loop
    End Function

End Module
