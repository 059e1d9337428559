''' <summary>
''' Equal split: divides the split screen's order total (orderTotal, as shown on that screen)
''' between the number of people entered.
''' </summary>
Public Class frmCalculator

    Public Shared orderTotal As String = "0"

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        ElseIf Not Char.IsDigit(e.KeyChar) And e.KeyChar <> Chr(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    Private Sub frmCalculator_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmCalculator_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblTotal.Text = String.Format("{0:C}", totalAmount())
        t_people.Text = "2"
        t_people.Select()
    End Sub

    ''' <summary>
    ''' The total as a number, whether or not it carries the currency sign; 0 when it has none.
    ''' </summary>
    Function totalAmount() As Double
        Dim theTotal As Double = 0
        Double.TryParse(orderTotal, Globalization.NumberStyles.Currency, Globalization.CultureInfo.CurrentCulture, theTotal)
        Return theTotal
    End Function

    ''' <summary>
    ''' Each share is rounded to the cent, so the shares may differ from the total by a few cents.
    ''' </summary>
    Private Sub t_people_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_people.TextChanged
        Dim people As Integer = 0
        Integer.TryParse(t_people.Text, people)
        If people > 0 Then
            lblEach.Text = String.Format("{0:C}", Math.Round(totalAmount() / people, 2))
        Else
            lblEach.Text = String.Format("{0:C}", 0)
        End If
    End Sub

    Private Sub btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_0.Click, btn_1.Click, btn_2.Click, btn_3.Click, btn_4.Click, btn_5.Click, btn_6.Click, btn_7.Click, btn_8.Click, btn_9.Click
        t_people.Text = t_people.Text & CType(sender, Button).Text
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        t_people.Text = ""
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
