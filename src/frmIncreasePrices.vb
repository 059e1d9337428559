Imports JALRATIX.DAO.Product

''' <summary>
''' Sets every product's holiday price to its standard price raised by a percentage, and hands the
''' factor (1.1 for 10%) back in frmMaintainProduts.increaseBy so the open product shows it too.
''' Cancel leaves increaseBy at 0 and changes nothing.
''' </summary>
Public Class frmIncreasePrices

    Dim mainFunctions As New JALRATIX.Common.mainFunctions

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmIncreasePrices_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmIncreasePrices_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AcceptButton = btnOK
        t_percent.Select()
    End Sub

    Private Sub t_percent_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_percent.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim percent As Double = 0
        Try
            percent = CDbl(t_percent.Text)
        Catch ex As Exception
        End Try
        If percent <= 0 Then
            frmInformation.lblInformation.Text = "Please enter a percentage greater than 0."
            frmInformation.ShowDialog()
            Exit Sub
        End If

        Dim increaseBy As Double = 1 + percent / 100
        Dim productDAO As New ProductDAOImpl
        productDAO.increaseHolidayPrices(increaseBy)
        frmMaintainProduts.increaseBy = increaseBy
        Me.Close()
    End Sub
End Class
