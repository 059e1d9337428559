Imports JALRATIX.DAO.simplyTouchForTakeaway

''' <summary>
''' Activates the software with a key from the supplier. The code shown is a key row picked at
''' random, and the key typed must belong to that same row in the keys table; any other key is
''' refused, and with no key rows every try is refused. Nothing here makes or guesses a key.
''' </summary>
Public Class frmActivate

    ''' <summary>
    ''' 1 lets the program carry on when the dialog closes without an activation. Left at 0, closing
    ''' without activating ends the program.
    ''' </summary>
    Public dontEnd As Integer = 0

    Dim theCode As Integer = 0
    Dim isActivated As Integer = 0

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmActivate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim simplyTouchDAO As New simplyTouchDAOImpl
        theCode = simplyTouchDAO.getRandomKey()
        If theCode = 0 Then
            lblCode.Text = "not available, please contact your supplier"
        Else
            lblCode.Text = CStr(theCode)
        End If
        Me.AcceptButton = btnActivate
        t_key.Select()
    End Sub

    Private Sub frmActivate_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If dontEnd <> 1 And isActivated = 0 Then
            End
        End If
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click
        Dim simplyTouchDAO As New simplyTouchDAOImpl
        If t_key.Text.Trim <> "" And simplyTouchDAO.activateSoftware(CStr(theCode), t_key.Text.Trim) = 1 Then
            isActivated = 1
            frmInformation.lblInformation.Text = "ELRODEX POS has been activated." & vbNewLine & "Please restart the program."
            frmInformation.ShowDialog()
            Me.Close()
        Else
            frmInformation.lblInformation.Text = "The activation key is not valid." & vbNewLine & "Please check the key with your supplier and try again."
            frmInformation.ShowDialog()
            t_key.SelectAll()
        End If
    End Sub
End Class
