''' <summary>
''' Shows a warning that a named printer is offline or slow, closing on Escape or Cancel; callers
''' set the shared printer name before the form loads.
''' </summary>
Public Class frmPrinterStatus

    ''' <summary>
    ''' Shared by every instance and read only at load, so the last value assigned wins.
    ''' </summary>
    Public Shared printerName As String = ""

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        If e.KeyChar = Chr(Keys.Escape) Then
            ' Marks Escape as consumed before closing.
            e.Handled = True

            Me.Close()

        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    Private Sub frmPrinterStatus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' An empty name still yields the sentence, with a double space.
        lblInformation.Text = "Your " & UCase(printerName) & " printer is either offline or taking long to print.."

    End Sub
End Class
