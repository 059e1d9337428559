' Shows a small dialog listing away-log entries for the selected table, looked up from that
' table's first order time, and records whether the user chose to send or cancel. Callers set the
' shared TableTakeawaySelected and theMessage before showing it. When it closes, frmMain.sendLogs
' is 1 after Send, 0 after Cancel, and untouched after Escape.
Imports JALRATIX.DAO.Order
Imports JALRATIX.DTO.Order
Public Class frmAwayLogs
    Public Shared TableTakeawaySelected As Integer
    Public Shared theMessage As String

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Chr(27) is Escape, which closes the form without setting frmMain.sendLogs.
        If (e.KeyChar = Chr(27)) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub


    Private Sub frmAwayLogs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Location = New System.Drawing.Point(635, 22)
        Try
            If Now.Hour > 12 Then
                ' Converts to a 12-hour clock, so 13:05 shows as "1:05 PM".
                lblTime.Text = "Time now: " & Now.Hour - 12 & ":" & Now.ToString("mm tt")
            Else
                ' Hour 0 is shown as 12, so 00:30 reads "12:30 AM".
                lblTime.Text = "Time now: " & If(Now.Hour = 0, 12, Now.Hour) & ":" & Now.ToString("mm tt")
            End If

            Dim _orderDAO As New orderDAOImpl
            ' The table's first order time is passed with the table label to printAwayLogs.
            Dim time As DateTime = _orderDAO.getFirstOrder(CStr(TableTakeawaySelected))
            btnSend.Text = theMessage

            Dim _awayLogsDTO As New List(Of awayLogsDTO)
            _awayLogsDTO = _orderDAO.printAwayLogs("TABLE: " & frmMain.getTableName(TableTakeawaySelected), time)

            If (_awayLogsDTO.Count = 0) Then
                lblLogs.Text = "No logs yet!"
            Else
                Dim AwayLogsList As String = ""
                For q As Integer = 0 To _awayLogsDTO.Count - 1
                    ' Each entry becomes one line, "staff: message at: short time".
                    AwayLogsList = AwayLogsList + _awayLogsDTO(q).t_staffProperty + ": " + _awayLogsDTO(q).t_messageProperty + " at: " + FormatDateTime(_awayLogsDTO(q).t_dateProperty, DateFormat.ShortTime) + vbNewLine
                Next
                lblLogs.Text = AwayLogsList
            End If

        Catch ex As Exception
            MessageBox.Show("Could not load away logs: " & ex.Message)
        End Try
     End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        frmMain.sendLogs = 1
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        frmMain.sendLogs = 0
        Me.Close()
    End Sub
End Class
