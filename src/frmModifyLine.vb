''' <summary>
''' Changes the quantity of one line of a table's order. frmMain sets currentQty and reads
''' frmMain.modifyQuantity afterwards: the new quantity, 0 to remove the line, or -1 when the
''' dialog was closed without OK.
''' </summary>
Public Class frmModifyLine

    ''' <summary>
    ''' frmMain sets this shared value before showing the dialog, and Load copies it into t_qty.
    ''' </summary>
    Public Shared currentQty As Integer = 0

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        ElseIf Not Char.IsDigit(e.KeyChar) And e.KeyChar <> Chr(Keys.Back) Then
            ' Digits and Backspace pass, and every other character is dropped, so typed text holds
            ' only digits.
            e.Handled = True
        End If
    End Sub

    Private Sub frmModifyLine_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Each close disposes this instance, so the quantity passed in must come through the
        ' shared currentQty.
        Me.Dispose()
    End Sub

    Private Sub frmModifyLine_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This is set before anything else, so any close other than a successful OK leaves -1 for
        ' frmMain.
        frmMain.modifyQuantity = -1
        t_qty.Text = CStr(currentQty)
        Me.AcceptButton = btnOK
        t_qty.Select()
        t_qty.SelectAll()
    End Sub

    Private Sub btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_0.Click, btn_1.Click, btn_2.Click, btn_3.Click, btn_4.Click, btn_5.Click, btn_6.Click, btn_7.Click, btn_8.Click, btn_9.Click
        ' With "3" loaded and fully selected, pressing 5 gives "5" rather than "35".
        If t_qty.SelectionLength = t_qty.Text.Length Then
            t_qty.Text = ""
        End If
        t_qty.Text = t_qty.Text & CType(sender, Button).Text
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        t_qty.Text = ""
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            ' Empty text, or digits too large for an Integer, make CInt throw.
            frmMain.modifyQuantity = CInt(t_qty.Text)
        Catch ex As Exception
            ' The dialog stays open and modifyQuantity keeps -1.
            frmInformation.lblInformation.Text = "Please enter a quantity."
            frmInformation.ShowDialog()
            Exit Sub
        End Try
        Me.Close()
    End Sub
End Class
