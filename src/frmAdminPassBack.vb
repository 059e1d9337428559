''' <summary>
''' Asks for the report password. Callers read thePass after the dialog closes and compare it
''' with Common.Constants.reportPassword themselves; Cancel leaves it empty.
''' </summary>
Public Class frmAdminPassBack

    Public Shared thePass As String = ""

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmAdminPassBack_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmAdminPassBack_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        thePass = ""
        Me.AcceptButton = btnOK
        t_pass.Select()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        thePass = t_pass.Text
        Me.Close()
    End Sub
End Class
