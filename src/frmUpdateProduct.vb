Imports JALRATIX.DAO.Product
Imports JALRATIX.DAO.Quick

''' <summary>
''' Edits one button of the till's homepage: which product it sells, its text and its colour.
''' The homepage setup sets the slot (positionID within category catID) and what it shows now,
''' then redraws the page when this dialog closes.
''' </summary>
Public Class frmUpdateProduct

    ''' <summary>
    ''' 0 means the slot holds no product; Load looks the product up only when it is above 0.
    ''' </summary>
    Public Shared productID As Integer = 0
    Public Shared catID As Integer = 0
    Public Shared positionID As Integer = 0
    Public Shared productDescription As String = ""
    ''' <summary>
    ''' Load shows gray when this is not one of the six colour names.
    ''' </summary>
    Public Shared productColor As String = "gray"

    ''' <summary>
    ''' Kept in step with cboProduct: item i of the combo is products(i), which is how Save and the
    ''' description handler find the chosen product.
    ''' </summary>
    Dim products As New List(Of DTO.Product.productDTO)
    ''' <summary>
    ''' 1 while Load runs, so selecting the current product there does not replace the stored button
    ''' text with the product name.
    ''' </summary>
    Dim isLoading As Integer = 0

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmUpdateProduct_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The colour names are the ones the homepage knows how to draw.
    ''' </summary>
    Private Sub frmUpdateProduct_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        isLoading = 1
        lblPosition.Text = "Button " & positionID
        cboColor.Items.AddRange(New Object() {"gray", "red", "orange", "blue", "olive", "green"})
        ' The match is exact and case-sensitive, so a stored "Red" falls back to gray.
        If cboColor.Items.Contains(productColor) Then
            cboColor.SelectedItem = productColor
        Else
            cboColor.SelectedItem = "gray"
        End If
        t_description.Text = productDescription

        Dim quickDAO As New quickDAOImpl
        For Each category As String In quickDAO.getAllCategories()
            cboCategory.Items.Add(category)
        Next

        If productID > 0 Then
            Dim productDAO As New ProductDAOImpl
            Dim current As List(Of DTO.Product.productDTO) = productDAO.getProduct(CStr(productID), "Product ID", 0, 0)
            If current.Count > 0 AndAlso cboCategory.Items.Contains(current(0).t_categoryProperty) Then
                ' Setting the category raises cboCategory_SelectedIndexChanged at once, which
                ' fills products and cboProduct, so the loop below searches that category's list.
                cboCategory.SelectedItem = current(0).t_categoryProperty
                For i As Integer = 0 To products.Count - 1
                    ' If no match is found here, or the test above fails, no product is selected
                    ' and Save refuses until one is chosen.
                    If products(i).t_productIDProperty = productID Then cboProduct.SelectedIndex = i
                Next
            End If
        End If
        isLoading = 0
    End Sub

    Private Sub cboCategory_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCategory.SelectedIndexChanged
        Dim quickDAO As New quickDAOImpl
        products = quickDAO.getAllProductForCategory(cboCategory.SelectedItem.ToString)
        cboProduct.Items.Clear()
        For Each product As DTO.Product.productDTO In products
            cboProduct.Items.Add(product.t_productProperty)
        Next
    End Sub

    ''' <summary>
    ''' A newly chosen product puts its name on the button.
    ''' </summary>
    Private Sub cboProduct_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboProduct.SelectedIndexChanged
        ' The isLoading check keeps Load's own selection from changing the text; a cleared list
        ' gives index -1, which is skipped.
        If isLoading = 0 And cboProduct.SelectedIndex >= 0 Then
            t_description.Text = products(cboProduct.SelectedIndex).t_productProperty
        End If
    End Sub

    ''' <summary>
    ''' The slot's picture is kept as it was stored.
    ''' </summary>
    Sub saveSlot(ByVal t_productID As Integer, ByVal t_description As String, ByVal t_color As String, ByVal t_show As Integer)
        Dim productDAO As New ProductDAOImpl
        ' Read, change, write: the stored slot is fetched first so fields not set here, such as
        ' the picture, go back unchanged.
        Dim slot As DTO.Product.quickProductsDTO = productDAO.getHomegeTextFor(positionID, catID)
        slot.productIDProperty = t_productID
        slot.descriptionProperty = t_description
        slot.colorProperty = t_color
        slot.t_showProperty = t_show
        If slot.pictureProperty Is Nothing Then slot.pictureProperty = ""
        productDAO.updateQuickProduct(slot, positionID, catID)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Both a product and non-blank text are required; the text is saved trimmed.
        If cboProduct.SelectedIndex < 0 Or t_description.Text.Trim = "" Then
            frmInformation.lblInformation.Text = "Please select a product and enter the button text."
            frmInformation.ShowDialog()
            Exit Sub
        End If
        ' The last argument 1 marks the slot as shown; Remove passes 0.
        saveSlot(products(cboProduct.SelectedIndex).t_productIDProperty, t_description.Text.Trim, cboColor.SelectedItem.ToString, 1)
        Me.Close()
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        ' Clears the slot to no product, empty text and gray, hidden, while saveSlot keeps its
        ' picture.
        saveSlot(0, "", "gray", 0)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel and Escape write nothing; the homepage still redraws when the dialog closes.
        Me.Close()
    End Sub
End Class
