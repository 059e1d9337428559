''' <summary>
''' Picks one item of the current cart for a customer favourite. The choice goes to
''' frmMaintainCustomers.returnItem, returnItemPrice and returnProductNumber; closing without a
''' choice leaves returnProductNumber at 0.
''' </summary>
Public Class frmSelectFromCart

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmSelectFromCart_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmSelectFromCart_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgCart.Columns.Add("Product", "Product")
        dgCart.Columns.Add("Price", "Price")
        dgCart.Columns(0).Width = 320
        dgCart.Columns(1).Width = 100
        ' Rows are added in cart order, so a grid row's index is the position of its item in
        ' frmMain.cartDTO; btnSelect_Click maps the selection back through that index.
        For Each item As DTO.Product.cartDTO In frmMain.cartDTO
            ' The price shows in the current culture's currency format, for example 4.5 as $4.50
            ' under an Australian culture.
            dgCart.Rows.Add(item.t_productProperty, String.Format("{0:C}", item.t_sellingPriceProperty))
        Next
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgCart.DoubleClick
        ' Clicking Select or double-clicking the grid with no row selected returns nothing and
        ' keeps the dialog open.
        If dgCart.SelectedRows.Count = 0 Then Exit Sub
        Dim item As DTO.Product.cartDTO = frmMain.cartDTO(dgCart.SelectedRows(0).Index)
        frmMaintainCustomers.returnItem = item.t_productProperty
        frmMaintainCustomers.returnItemPrice = item.t_sellingPriceProperty
        ' A non-zero returnProductNumber is what tells the caller that a choice was made.
        frmMaintainCustomers.returnProductNumber = CInt(item.t_productIDProperty)
        Me.Close()
    End Sub
End Class
