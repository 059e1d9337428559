''' <summary>
''' A Yes/No question. Callers set returnClick to 2 and the text in lblQuestion, call ShowDialog,
''' then act only when returnClick is 1.
''' </summary>
Public Class frmQuestion

    ''' <summary>
    ''' Shared, so it can still be read after the dialog has closed: 1 means Yes, 2 means No.
    ''' Escape closes without setting it.
    ''' </summary>
    Public Shared returnClick As Integer

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmQuestion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnNo.Select()
    End Sub

    Private Sub frmQuestion_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub btnYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYes.Click
        returnClick = 1
        Me.Close()
    End Sub

    Private Sub btnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click
        returnClick = 2
        Me.Close()
    End Sub
End Class
