''' <summary>
''' Shows the change to hand back after a cash payment. Callers set lblChange (and orderID when
''' there is one order) and call ShowDialog. Print Receipt prints the paid order's receipt, which
''' is how a receipt is had when the POS is set not to print every sale.
''' </summary>
Public Class frmChangeSimple

    ''' <summary>
    ''' The paid order. Left at 0 when several orders were paid at once, and the print button is
    ''' then hidden.
    ''' </summary>
    Public orderID As Integer = 0

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmChangeSimple_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AcceptButton = btnOK
        btnPrint.Visible = orderID > 0
        btnOK.Select()
    End Sub

    Private Sub frmChangeSimple_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try
            Dim orderDao As New JALRATIX.DAO.Order.orderDAOImpl
            Common.doPrint.printReceipt_DTO = Common.mainFunctions.printSmallReceipt(orderID, orderDao.getPaymentMethod(orderID, 1), "", 0)
            Common.doPrint.printReceipt()
        Catch ex As Exception
            frmError.btnCancel.Visible = False
            frmError.lblError.Text = "An error has occurred while trying to print your receipt!"
            frmError.ShowDialog()
        End Try
        Me.Close()
    End Sub
End Class
