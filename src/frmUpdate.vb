''' <summary>
''' Asks before the front office looks for and installs an update. checkForUpdates reads
''' returnClick after ShowDialog and goes on only when it is 1.
''' </summary>
Public Class frmUpdate

    ''' <summary>
    ''' Shared so it survives the closing of the dialog: 1 means update now, anything else means
    ''' not now.
    ''' </summary>
    Public Shared returnClick As Integer

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmUpdate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The caller does not reset it, so an earlier Yes must not carry over.
        returnClick = 0
        btnCancel.Select()
    End Sub

    Private Sub frmUpdate_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        returnClick = 1
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        returnClick = 2
        Me.Close()
    End Sub
End Class
