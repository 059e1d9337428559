' Handles keyboard input for the options form: pressing Escape closes it, and each key press in
' the baud rate, data bits, stop bits, read timeout and write timeout boxes is passed unchanged,
' with its sender, to Common.mainFunctions.checkIfNumberIsDouble.
Partial Public Class frmOptions
    Inherits System.Windows.Forms.Form

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Keys.Escape has the value 27, so Chr gives the escape character that KeyPressEventArgs
        ' reports for that key.
        If e.KeyChar = Chr(Keys.Escape) Then
            ' Marking the key handled before closing stops the escape character from being
            ' processed further.
            e.Handled = True
            Me.Close()
        End If
    End Sub
    Private Sub frmMaintainClients_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
        End If

    End Sub

    Private Sub frmMaintainClients_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing also disposes the form, so a closed instance cannot be shown again and a new one
        ' must be created.
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' This handler and the four after it call the same routine, and a new box needs its own
    ''' Handles clause to join them.
    ''' </summary>
    Private Sub t_baudRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_baudRate.KeyPress
        Common.mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_dataBits_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_dataBits.KeyPress
        Common.mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_stopBits_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_stopBits.KeyPress
        Common.mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_readTimeout_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_readTimeout.KeyPress
        Common.mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub t_writeTimeout_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_writeTimeout.KeyPress
        Common.mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
End Class
