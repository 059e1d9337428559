''' <summary>
''' Shows a notice that a table is booked, filled from the shared bookingTime and bookingName, and
''' returns the user's choice through shared returnedValue; callers set both strings before showing
''' it and read returnedValue after it closes.
''' </summary>
Public Class frmTableBooked

    Public Shared bookingTime As String
    Public Shared bookingName As String
    Public Shared returnedValue As Integer

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Escape closes without writing returnedValue, so the value from the previous showing
        ' remains.
        If e.KeyChar = CType(ChrW(Keys.Escape), Char) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmTableBooked_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = New Point(frmMain.xPanel_Floor.Location.X + frmMain.Panel3.Location.X, 22)
        lblTableBooked.Text = "Table is Booked for: " & bookingTime
        lblName.Text = bookingName
    End Sub

    Private Sub btnPrintReport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGo.Click
        returnedValue = 1
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        returnedValue = 0
        Me.Close()
    End Sub
End Class
