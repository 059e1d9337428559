Imports JALRATIX.DAO.Staff

''' <summary>
''' One day of the roster: every staff member rostered on theDate with their shifts. The weekly
''' roster sets theDate and shows this dialog from the day's zoom link.
''' </summary>
Public Class frmTodayRoster

    ''' <summary>
    ''' Shared and read in Load, so it must be set before ShowDialog; until then it holds the time
    ''' the class was first used.
    ''' </summary>
    Public Shared theDate As Date = Now

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmTodayRoster_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Times are stored as hhmm numbers: 930 is 09:30.
    ''' </summary>
    Private Sub frmTodayRoster_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim staffDAO As New staffDAOImpl

        lblDate.Text = Format(theDate, "dddd, dd MMM yyyy")
        dgRoster.Columns.Add("Name", "Name")
        dgRoster.Columns.Add("Position", "Position")
        dgRoster.Columns.Add("Shifts", "Shifts")
        dgRoster.Columns(0).Width = 180
        dgRoster.Columns(1).Width = 140
        dgRoster.Columns(2).Width = 220
        ' Wrapping, with rows sized to all cells, lets a multi-line Shifts cell show every shift
        ' and not only the first line.
        dgRoster.DefaultCellStyle.WrapMode = DataGridViewTriState.True
        dgRoster.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

        ' One query lists who is rostered, then one more per staff member fetches their shifts, so
        ' a day with ten staff makes eleven calls.
        For Each staff As DTO.Staff.staffRosterDTO In staffDAO.getTodayRoster(theDate)
            Dim shifts As String = ""
            For Each shift As DTO.Staff.staffRosterStaffDTO In staffDAO.getTodayRosterFor(theDate, staff.t_staffIDProperty)
                ' The newline goes in only between shifts, so there is no leading blank line;
                ' someone with no shifts gets an empty cell.
                If shifts <> "" Then shifts = shifts & vbNewLine
                shifts = shifts & formatTime(shift.t_fromProperty) & " ~ " & formatTime(shift.t_toProperty)
            Next
            dgRoster.Rows.Add(staff.t_nameProperty, staff.t_positionProperty, shifts)
        Next
    End Sub

    Function formatTime(ByVal theTime As Integer) As String
        ' Integer division gives the hours and Mod the minutes, each padded to two digits: 1745
        ' gives 17 and 45, shown as 17:45.
        Return Format(theTime \ 100, "00") & ":" & Format(theTime Mod 100, "00")
    End Function

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
