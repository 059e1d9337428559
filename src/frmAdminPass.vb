''' <summary>
''' Asks for the report password. Callers read thePass after the dialog closes and compare it
''' with Common.Constants.reportPassword themselves; Cancel leaves it empty.
''' </summary>
Public Class frmAdminPass

    ''' <summary>
    ''' Shared, so the entered text stays readable after the form has been disposed on closing.
    ''' </summary>
    Public Shared thePass As String = ""

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Escape closes like Cancel, so thePass keeps the empty value that Load set.
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmAdminPass_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmAdminPass_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cleared on every load so an earlier OK entry is not read as this attempt's password.
        thePass = ""
        Me.AcceptButton = btnOK
        t_pass.Select()
    End Sub

    Private Sub btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_0.Click, btn_1.Click, btn_2.Click, btn_3.Click, btn_4.Click, btn_5.Click, btn_6.Click, btn_7.Click, btn_8.Click, btn_9.Click
        ' Each digit button appends its caption; pressing 1 then 2 gives "12".
        t_pass.Text = t_pass.Text & CType(sender, Button).Text
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        t_pass.Text = ""
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Only OK copies the typed text into thePass.
        thePass = t_pass.Text
        Me.Close()
    End Sub
End Class
