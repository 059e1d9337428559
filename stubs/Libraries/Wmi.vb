' Stands in for Windows Management Instrumentation (the "winmgmts:" moniker that GetObject opens),
' with only what the program asks of it: the printers (Win32_Printer: Name, PrinterStatus) and the
' queued print jobs (Win32_PrintJob: Name "printer, job", TotalPages). Here the printers are CUPS
' queues, so the answers come from lpstat.
Imports System.Runtime.InteropServices

Namespace WbemScripting

    <ProgId("winmgmts")>
    Public Class SWbemServices

        Public Function InstancesOf(ByVal className As String) As List(Of Object)
            Dim found As New List(Of Object)
            Select Case className.ToLowerInvariant()
                Case "win32_printer"
                    ' lpstat -p: "printer NAME is idle.", "printer NAME now printing NAME-3.", "printer NAME disabled since ..."
                    For Each line As String In Lpstat("-p")
                        Dim parts() As String = line.Split(" "c)
                        If parts.Length < 3 OrElse parts(0) <> "printer" Then Continue For
                        Dim status As Integer = 2
                        If line.Contains(" is idle") Then
                            status = 3
                        ElseIf line.Contains(" now printing") Then
                            status = 4
                        ElseIf line.Contains(" disabled") Then
                            status = 7
                        End If
                        found.Add(New Win32_Printer With {.Name = parts(1), .PrinterStatus = status})
                    Next
                Case "win32_printjob"
                    ' lpstat -o: "NAME-12   user   1024   date"
                    For Each line As String In Lpstat("-o")
                        Dim id As String = line.Split(" "c)(0)
                        Dim dash As Integer = id.LastIndexOf("-"c)
                        If dash <= 0 Then Continue For
                        found.Add(New Win32_PrintJob With {.Name = id.Substring(0, dash) & ", " & id.Substring(dash + 1), .TotalPages = 0})
                    Next
            End Select
            Return found
        End Function

        Private Shared Function Lpstat(ByVal args As String) As String()
            Try
                Dim info As New ProcessStartInfo("lpstat", args) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
                Using p As Process = Process.Start(info)
                    Dim text As String = p.StandardOutput.ReadToEnd()
                    p.WaitForExit()
                    Return text.Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
                End Using
            Catch ex As Exception
                Return New String() {}
            End Try
        End Function
    End Class

    Public Class Win32_Printer
        Public Property Name As String
        Public Property PrinterStatus As Integer
    End Class

    Public Class Win32_PrintJob
        Public Property Name As String
        Public Property TotalPages As Integer
    End Class
End Namespace
