''' <summary>
''' The customer-facing display of the order total. frmMain writes the total into lblTotal.
''' </summary>
Public Class frmCustomerDisplay

    ''' <summary>
    ''' With a second screen attached the display opens on it.
    ''' </summary>
    Private Sub frmCustomerDisplay_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Screen.AllScreens.Length > 1 Then
            Me.StartPosition = FormStartPosition.Manual
            Me.Location = Screen.AllScreens(1).WorkingArea.Location
        End If
    End Sub
End Class
