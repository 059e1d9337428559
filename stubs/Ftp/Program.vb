' Stand-in for the update server (FTP) that frmMain and frmBack check for updates with their own
' ftpCreate/FTPDownLoad client (App.config: updateServer, updatePort). It serves the files in a
' folder (e.g. versionHospitality.txt, versionHospitalityBack.txt and the update files), answering
' the commands that client sends: USER and PASS (any name and password), PASV, TYPE and RETR, and
' NLST, with which the updater stand-in (stubs/Updater) lists the update files of its folder.
' Usage: mono FtpStandIn.exe --port 2121 --root DIR
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module Program

    Dim root As String

    Function Main(args As String()) As Integer
        Dim port As Integer = 2121
        For i As Integer = 0 To args.Length - 2
            Select Case args(i)
                Case "--port" : port = CInt(args(i + 1))
                Case "--root" : root = args(i + 1)
            End Select
        Next
        If root Is Nothing Then
            Console.Error.WriteLine("usage: FtpStandIn.exe --port PORT --root DIR")
            Return 2
        End If
        Directory.CreateDirectory(root)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("FTP stand-in listening on 127.0.0.1:" & port & ", serving " & Path.GetFullPath(root))
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() Serve(client))
            worker.IsBackground = True
            worker.Start()
        Loop
    End Function

    Sub Serve(client As TcpClient)
        Dim passive As TcpListener = Nothing
        Try
            Using client
                Dim stream As NetworkStream = client.GetStream()
                Dim reader As New StreamReader(stream, Encoding.ASCII)
                Reply(stream, "220 Update server stand-in ready", False)
                Do
                    Dim line As String = reader.ReadLine()
                    If line Is Nothing Then Exit Do
                    Dim command As String = line.Split(" "c)(0).ToUpperInvariant()
                    Dim argument As String = If(line.Length > command.Length, line.Substring(command.Length + 1), "")
                    Console.WriteLine(line)
                    Select Case command
                        Case "USER" : Reply(stream, "331 Password required")
                        Case "PASS" : Reply(stream, "230 Logged in")
                        Case "TYPE" : Reply(stream, "200 Type set to " & argument)
                        Case "PASV"
                            If passive IsNot Nothing Then passive.Stop()
                            passive = New TcpListener(IPAddress.Loopback, 0)
                            passive.Start()
                            Dim dataPort As Integer = CType(passive.LocalEndpoint, IPEndPoint).Port
                            Reply(stream, "227 Entering Passive Mode (127,0,0,1," & (dataPort \ 256) & "," & (dataPort Mod 256) & ").")
                        Case "RETR", "NLST"
                            Dim file As String = Path.Combine(root, argument.TrimStart("/"c))
                            If passive Is Nothing Then
                                Reply(stream, "425 Use PASV first")
                            ElseIf Not If(command = "RETR", IO.File.Exists(file), Directory.Exists(file)) Then
                                Reply(stream, "550 " & argument & ": no such file")
                            Else
                                Reply(stream, "150 Opening BINARY mode data connection for " & argument)
                                Using data As TcpClient = passive.AcceptTcpClient()
                                    ' NLST sends the names of the folder's files, one a line.
                                    Dim bytes As Byte() = If(command = "RETR", IO.File.ReadAllBytes(file),
                                                             Encoding.ASCII.GetBytes(String.Concat(Directory.GetFiles(file).Select(Function(f) Path.GetFileName(f) & vbCrLf))))
                                    data.GetStream().Write(bytes, 0, bytes.Length)
                                End Using
                                Reply(stream, "226 Transfer complete")
                            End If
                            passive.Stop()
                            passive = Nothing
                        Case Else : Reply(stream, "502 Command not implemented")
                    End Select
                Loop
            End Using
        Catch ex As IOException
            ' The client dropped the connection.
        Finally
            If passive IsNot Nothing Then passive.Stop()
        End Try
    End Sub

    ' Each reply goes out in one write after a short pause, as from a server across the internet:
    ' the program's client takes each reply with a single Read right after sending its command.
    Sub Reply(stream As NetworkStream, text As String, Optional pause As Boolean = True)
        If pause Then Thread.Sleep(50)
        Dim bytes As Byte() = Encoding.ASCII.GetBytes(text & vbCrLf)
        stream.Write(bytes, 0, bytes.Length)
    End Sub

End Module
