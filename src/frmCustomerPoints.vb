Imports JALRATIX.DAO.Customer

''' <summary>
''' Shows a customer's loyalty points and their history, and redeems points. The customer screen
''' passes the points it shows (stored points times 10) in pointRemaining and reloads the customer
''' after the dialog closes.
''' </summary>
Public Class frmCustomerPoints

    Public Shared customerID As Integer = 0
    Public Shared pointRemaining As Double = 0

    Dim mainFunctions As New JALRATIX.Common.mainFunctions

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmCustomerPoints_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmCustomerPoints_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblPoints.Text = CStr(pointRemaining)
        dgLog.Columns.Add("Date", "Date")
        dgLog.Columns.Add("Points", "Points")
        dgLog.Columns(0).Width = 250
        dgLog.Columns(1).Width = 200
        doLoadLog()
        t_points.Select()
    End Sub

    ''' <summary>
    ''' Each change of the points, shown like lblPoints at ten times the stored value.
    ''' </summary>
    Sub doLoadLog()
        Dim customerDAO As New CustomerDAOImpl
        dgLog.Rows.Clear()
        For Each line As DTO.Printing.printTillBalanceDTO In customerDAO.getCustomerPointsLog(customerID)
            Dim points As Double = 0
            Double.TryParse(line.ExpectedProperty, points)
            dgLog.Rows.Add(line.PaymentTypeProperty, points * 10)
        Next
    End Sub

    Private Sub t_points_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_points.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub btnUse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUse.Click
        Dim points As Double = 0
        Try
            points = CDbl(t_points.Text)
        Catch ex As Exception
        End Try
        If points <= 0 Or points > pointRemaining Then
            frmInformation.lblInformation.Text = "Please enter a number of points greater than 0 and no more than " & pointRemaining & "."
            frmInformation.ShowDialog()
            Exit Sub
        End If

        ' Points are stored at a tenth of the shown value.
        Dim customerDAO As New CustomerDAOImpl
        customerDAO.usePoints(customerID, points / 10)
        pointRemaining = customerDAO.getPoints(customerID) * 10
        lblPoints.Text = CStr(pointRemaining)
        t_points.Text = ""
        doLoadLog()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
