' A picker form that writes a fixed discount reason into the t_discount_note box on
' frmDiscountTable and then closes itself. Each reason button writes its own text, Cancel empties
' the box, and Escape closes the form without touching it.
Imports System.Data.SqlClient
Public Class frmDiscountReason

    ''' <summary>
    ''' Escape closes the form and leaves the note as it was. Setting Handled stops the key being
    ''' processed any further.
    ''' </summary>
    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Every way out (Escape, a reason button, Cancel) ends in Me.Close, so this runs after each
    ''' choice.
    ''' </summary>
    Private Sub frmMaintainClients_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmDiscountOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form always opens at a fixed screen position, 635 pixels across and 22 down.
        Me.Location = New Point(635, 22)
    End Sub

    ''' <summary>
    ''' Each reason handler writes its text and then closes. Button numbers do not follow the text
    ''' order; for example, btnReason10 writes "Custom 4".
    ''' </summary>
    Private Sub btnReason1_Click(sender As Object, e As EventArgs) Handles btnReason1.Click
        frmDiscountTable.t_discount_note.Text = "Staff Discount"
        Me.Close()
    End Sub

    Private Sub btnReason2_Click(sender As Object, e As EventArgs) Handles btnReason2.Click
        frmDiscountTable.t_discount_note.Text = "ETC!"
        Me.Close()
    End Sub
    Private Sub btnReason10_Click(sender As Object, e As EventArgs) Handles btnReason10.Click
        frmDiscountTable.t_discount_note.Text = "Custom 4"
        Me.Close()
    End Sub

    Private Sub btnReason9_Click(sender As Object, e As EventArgs) Handles btnReason9.Click
        frmDiscountTable.t_discount_note.Text = "Custom 3"
        Me.Close()
    End Sub

    Private Sub btnReason8_Click(sender As Object, e As EventArgs) Handles btnReason8.Click
        frmDiscountTable.t_discount_note.Text = "Custom 2"
        Me.Close()
    End Sub

    Private Sub btnReason7_Click(sender As Object, e As EventArgs) Handles btnReason7.Click
        frmDiscountTable.t_discount_note.Text = "Custom 1"
        Me.Close()
    End Sub

    Private Sub btnReason6_Click(sender As Object, e As EventArgs) Handles btnReason6.Click
        frmDiscountTable.t_discount_note.Text = "Online Offer"
        Me.Close()
    End Sub

    Private Sub btnReason5_Click(sender As Object, e As EventArgs) Handles btnReason5.Click
        frmDiscountTable.t_discount_note.Text = "Restaurant Offer"
        Me.Close()
    End Sub

    Private Sub btnReason4_Click(sender As Object, e As EventArgs) Handles btnReason4.Click
        frmDiscountTable.t_discount_note.Text = "Manager Request"
        Me.Close()
    End Sub

    Private Sub btnReason3_Click(sender As Object, e As EventArgs) Handles btnReason3.Click
        frmDiscountTable.t_discount_note.Text = "Meal Problem"
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Unlike Escape, Cancel also empties the note, discarding any reason already shown there.
        frmDiscountTable.t_discount_note.Text = ""
        Me.Close()
    End Sub

End Class
