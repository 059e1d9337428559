''' <summary>
''' Sends bytes to a printer as they are, with no driver in between (cash drawer pulses, raw
''' tickets). Each printer name is a print queue of the local print system, reached with
''' "lp -o raw". Returns False when the job could not be handed over.
''' </summary>
Public Class RawPrinterHelper

    Public Shared Function SendStringToPrinter(ByVal szPrinterName As String, ByVal szString As String) As Boolean
        ' One byte per character, so control codes such as Chr(250) go out unchanged.
        Dim bytes As Byte() = System.Text.Encoding.GetEncoding(28591).GetBytes(szString)
        Return SendBytesToPrinter(szPrinterName, bytes)
    End Function

    Public Shared Function SendBytesToPrinter(ByVal szPrinterName As String, ByVal bytes As Byte()) As Boolean
        Try
            Dim startInfo As New ProcessStartInfo("lp")
            If szPrinterName <> "" Then
                startInfo.Arguments = "-d """ & szPrinterName.Replace("""", "") & """ -o raw"
            Else
                startInfo.Arguments = "-o raw"
            End If
            startInfo.UseShellExecute = False
            startInfo.RedirectStandardInput = True
            startInfo.RedirectStandardOutput = True
            startInfo.RedirectStandardError = True
            Using lp As Process = Process.Start(startInfo)
                lp.StandardInput.BaseStream.Write(bytes, 0, bytes.Length)
                lp.StandardInput.Close()
                lp.StandardOutput.ReadToEnd()
                lp.StandardError.ReadToEnd()
                lp.WaitForExit()
                Return lp.ExitCode = 0
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

End Class
