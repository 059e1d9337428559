''' <summary>
''' Asks for a tip. Callers read theAmount after the dialog closes and add it to the order when
''' it is above 0; Cancel leaves it at 0.
''' </summary>
Public Class frmTips

    ''' <summary>
    ''' Shared, so the value is still readable after FormClosing disposes the form; it only changes
    ''' from 0 when OK parses the box.
    ''' </summary>
    Public Shared theAmount As Double = 0

    Dim mainFunctions As New JALRATIX.Common.mainFunctions

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmTips_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmTips_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reset on each opening, so a tip from an earlier order is not handed back when this one
        ' is cancelled with Escape or Cancel.
        theAmount = 0
        Me.AcceptButton = btnOK
        t_amount.Select()
    End Sub

    Private Sub t_amount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_amount.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_0.Click, btn_1.Click, btn_2.Click, btn_3.Click, btn_4.Click, btn_5.Click, btn_6.Click, btn_7.Click, btn_8.Click, btn_9.Click, btn_Dot.Click
        ' Each digit or dot button appends its own caption; the text is checked only when OK
        ' parses it.
        t_amount.Text = t_amount.Text & CType(sender, Button).Text
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        t_amount.Text = ""
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            ' CDbl throws on empty or non-numeric text, which lands in the Catch; a valid value is
            ' rounded to cents, so 7.499 becomes 7.5.
            theAmount = Math.Round(CDbl(t_amount.Text), 2)
        Catch ex As Exception
            frmInformation.lblInformation.Text = "Please enter an amount."
            frmInformation.ShowDialog()
            ' The dialog stays open with theAmount still at 0.
            Exit Sub
        End Try
        Me.Close()
    End Sub
End Class
