''' <summary>
''' Helps count the cash drawer at the end of a session: a count per note and coin gives the cash
''' counted, and taking away the float (theFloat, from the till report) gives the cash taken.
''' </summary>
Public Class frmTillSummary

    Public Shared theFloat As Double = 0

    Dim denominations() As Double = {100, 50, 20, 10, 5, 2, 1, 0.5, 0.2, 0.1, 0.05}

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmTillSummary_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmTillSummary_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgCount.Columns.Add("Denomination", "Note / Coin")
        dgCount.Columns.Add("Count", "Count")
        dgCount.Columns.Add("Total", "Total")
        dgCount.Columns(0).ReadOnly = True
        dgCount.Columns(2).ReadOnly = True
        dgCount.Columns(0).Width = 140
        dgCount.Columns(1).Width = 110
        dgCount.Columns(2).Width = 130
        dgCount.SelectionMode = DataGridViewSelectionMode.CellSelect
        For Each denomination As Double In denominations
            dgCount.Rows.Add(String.Format("{0:C}", denomination), "0", String.Format("{0:C}", 0))
        Next
        lblFloat.Text = String.Format("{0:C}", theFloat)
        doTotal()
    End Sub

    ''' <summary>
    ''' A count that is not a whole number counts as 0.
    ''' </summary>
    Sub doTotal()
        Dim counted As Double = 0
        For i As Integer = 0 To denominations.Length - 1
            Dim count As Integer = 0
            Try
                count = CInt(dgCount.Rows(i).Cells(1).Value)
            Catch ex As Exception
            End Try
            dgCount.Rows(i).Cells(2).Value = String.Format("{0:C}", count * denominations(i))
            counted += count * denominations(i)
        Next
        lblCounted.Text = String.Format("{0:C}", counted)
        lblTakings.Text = String.Format("{0:C}", counted - theFloat)
    End Sub

    Private Sub dgCount_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgCount.CellEndEdit
        doTotal()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
