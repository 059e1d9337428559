''' <summary>
''' A message with one OK button. Callers put the text in lblInformation on the default instance
''' and then call ShowDialog. Enter and Escape both close it.
''' </summary>
Public Class frmInformation

    Private Sub frmInformation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AcceptButton = btnOK
        Me.CancelButton = btnOK
        btnOK.Select()
    End Sub

    ''' <summary>
    ''' The instance is thrown away on closing, so the next message starts from a fresh form.
    ''' </summary>
    Private Sub frmInformation_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
