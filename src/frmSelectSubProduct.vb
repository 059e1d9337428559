Imports JALRATIX.DAO.Product

''' <summary>
''' When several products share the name and category of the button tapped on the till, this
''' lists them so staff pick the one sold; the chosen product goes into the cart.
''' </summary>
Public Class frmSelectSubProduct

    Public Shared t_cat As String = ""
    Public Shared t_product As String = ""

    Dim products As New List(Of DTO.Product.productDTO)

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmSelectSubProduct_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmSelectSubProduct_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblProduct.Text = t_product
        dgProducts.Columns.Add("Product", "Product")
        dgProducts.Columns.Add("Details", "Details")
        dgProducts.Columns.Add("Price", "Price")
        dgProducts.Columns(0).Width = 220
        dgProducts.Columns(1).Width = 220
        dgProducts.Columns(2).Width = 100

        Dim productDAO As New ProductDAOImpl
        For Each product As DTO.Product.productDTO In productDAO.getProduct(t_product, "Product Description Exact", 0, 0)
            If product.t_categoryProperty = t_cat Then
                products.Add(product)
                Dim description As String = product.t_productProperty
                If product.t_product_longProperty <> "" Then description = product.t_product_longProperty
                dgProducts.Rows.Add(description, (product.t_line1Property & " " & product.t_line2Property).Trim, String.Format("{0:C}", product.t_IncTax_sProperty))
            End If
        Next
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The cart works out the price itself (holiday, happy hour, takeout), as for any product.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgProducts.DoubleClick
        If dgProducts.SelectedRows.Count = 0 Then Exit Sub
        Dim productID As Integer = products(dgProducts.SelectedRows(0).Index).t_productIDProperty
        frmMain.updateCart(productID, "", 0)
        Me.Close()
    End Sub
End Class
