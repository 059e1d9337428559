''' <summary>
''' Shows a fixed notice that a table is booked, with no data passed in or out; Escape and the print
''' report button both just close it.
''' </summary>
Public Class frmTableIsBooked
    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        If e.KeyChar = CType(ChrW(Keys.Escape), Char) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub

    Private Sub btnPrintReport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrintReport.Click
        Me.Close()
    End Sub

    Private Sub frmTableIsBooked_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Left edge sits at the floor panel's X plus Panel3's X on frmMain, and the top is fixed
        ' at 22.
        Me.Location = New Point(frmMain.xPanel_Floor.Location.X + frmMain.Panel3.Location.X, 22)
    End Sub
End Class
