''' <summary>
''' Dialog that closes on Escape or on either button and records which button was pressed in a
''' shared field that stays readable after the form closes.
''' </summary>
Public Class frmError

    ''' <summary>
    ''' Set to 1 by the print button and 2 by cancel; Escape closes without writing it, so it keeps
    ''' its earlier value.
    ''' </summary>
    Public Shared returnClick As Integer

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub


    Private Sub btnClose_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub


    Private Sub btnPrintReport_Click(sender As Object, e As EventArgs) Handles btnPrintReport.Click
        returnClick = 1
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        returnClick = 2
        Me.Close()
    End Sub

    Private Sub frmError_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Common.Constants.softwareName = "ELRODEX POS Front Office" Then
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End If
    End Sub
End Class
