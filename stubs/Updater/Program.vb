' Stand-in for the updater that the till and the back office run to install an update
' (updateJalraTix.exe, updateJalraTixBack.exe, updateJalraTixBack-emergency.exe: this program under
' each name). frmMain.checkForUpdates and frmBack.checkForUpdates copy it from the program's folder to
' a work folder and start it there, with the program's folder as its working directory, then end the
' program. It fetches the new version's files over FTP from the update server that the program's
' App.config names (updateServer, updatePort), from the folder named after it (updateJalraTix.exe:
' JalraTix/, updateJalraTixBack.exe: JalraTixBack/), into the program's folder, and starts the
' program again.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

Module Program

    Dim reader As StreamReader
    Dim control As NetworkStream

    Sub Main()
        Dim settings = XDocument.Load("JALRATIX.exe.config")...<appSettings>.<add>
        Dim server As String = settings.First(Function(a) a.@key = "updateServer").@value
        Dim port As Integer = CInt(settings.First(Function(a) a.@key = "updatePort").@value)
        Dim folder As String = Path.GetFileNameWithoutExtension(Reflection.Assembly.GetEntryAssembly().Location).Substring("update".Length)
        Using client As New TcpClient(server, port)
            control = client.GetStream()
            reader = New StreamReader(control, Encoding.ASCII)
            reader.ReadLine()
            Send("USER anonymous")
            Send("PASS updater")
            Send("TYPE I")
            For Each name As String In Encoding.ASCII.GetString(Fetch("NLST " & folder)).Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
                ' A new file in place of the old one, which the ending program may still hold open.
                File.WriteAllBytes(name & ".new", Fetch("RETR " & folder & "/" & name))
                File.Delete(name)
                File.Move(name & ".new", name)
                Console.WriteLine("updated " & name)
            Next
        End Using
        Process.Start(Path.GetFullPath("JALRATIX.exe"))
    End Sub

    ' Sends a command and returns its reply.
    Function Send(command As String) As String
        Dim bytes As Byte() = Encoding.ASCII.GetBytes(command & vbCrLf)
        control.Write(bytes, 0, bytes.Length)
        Dim reply As String = reader.ReadLine()
        If reply Is Nothing OrElse reply.StartsWith("4") OrElse reply.StartsWith("5") Then Throw New IOException(command & ": " & reply)
        Return reply
    End Function

    ' What a command (NLST, RETR) sends over a passive data connection.
    Function Fetch(command As String) As Byte()
        Dim address As String() = Send("PASV").Split("("c, ")"c)(1).Split(","c)
        Using data As New TcpClient(String.Join(".", address, 0, 4), CInt(address(4)) * 256 + CInt(address(5))), received As New MemoryStream()
            Send(command)
            data.GetStream().CopyTo(received)
            reader.ReadLine()
            Return received.ToArray()
        End Using
    End Function

End Module
