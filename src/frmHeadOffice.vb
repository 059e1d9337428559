Imports JALRATIX.DAO

''' <summary>
''' The dashboard of another store of a head office: its sales, payment types, products and
''' categories for a day, read from that store's database at storeIP. The dashboard's head office
''' menu sets the store and shows this form.
''' </summary>
Public Class frmHeadOffice

    Public Shared storeIP As String = ""
    Public Shared storeName As String = ""
    ''' <summary>
    ''' 0 means the server's default port.
    ''' </summary>
    Public Shared storePortNumber As Integer = 0

    Dim mainFunctions As New JALRATIX.Common.mainFunctions

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmHeadOffice_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmHeadOffice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Icon = mainFunctions.doReturnIconForBackOffice
        Catch ex As Exception
        End Try
        lblStore.Text = storeName
        lblAddress.Text = storeAddress()
        dtpDate.Value = Now
        doLoad()
    End Sub

    ''' <summary>
    ''' The server address in the "host,port" form SQL Server takes.
    ''' </summary>
    Function storeAddress() As String
        If storePortNumber > 0 Then
            Return storeIP & "," & storePortNumber
        End If
        Return storeIP
    End Function

    Sub doLoad()
        Dim page1Dao As New dashboardDAOImpl()
        Dim theDay As Date = dtpDate.Value
        Try
            Me.Cursor = Cursors.WaitCursor
            dgSales.DataSource = page1Dao.getPage1SalesTop(storeAddress(), theDay.Day, theDay.Month, theDay.Year)
            dgPayments.DataSource = page1Dao.getPage1TypeSalesByType(storeAddress(), theDay.Day, theDay.Month, theDay.Year)
            dgProducts.DataSource = page1Dao.getPage1TypeSalesByProduct(storeAddress(), theDay.Day, theDay.Month, theDay.Year)
            dgCategories.DataSource = page1Dao.getPage1TypeSalesByCategory(storeAddress(), theDay.Day, theDay.Month, theDay.Year)
            tidyHeaders(dgSales)
            tidyHeaders(dgPayments)
            tidyHeaders(dgProducts)
            tidyHeaders(dgCategories)
            lblDiscount.Text = "Total discount: " & String.Format("{0:C}", page1Dao.getTotalDiscount(storeAddress(), theDay.Day, theDay.Month, theDay.Year))
        Catch ex As Exception
            frmInformation.lblInformation.Text = "Could not read the sales of " & storeName & "." & vbNewLine & ex.Message
            frmInformation.ShowDialog()
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        doLoad()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Bound columns are headed by their property names; this drops the t_ and Property parts.
    ''' </summary>
    Sub tidyHeaders(ByVal grid As DataGridView)
        For Each column As DataGridViewColumn In grid.Columns
            column.HeaderText = column.DataPropertyName.Replace("Property", "").Replace("t_", "")
        Next
    End Sub
End Class
