Imports JALRATIX.DAO.Ingredients
Imports JALRATIX.DTO.Ingredients

''' <summary>
''' Ingredient control: the ingredients with their unit, cost and stock; each product's recipe
''' (ingredients and how much of each one unit uses) and labour cost; and the usage and cost
''' reports. Ingredients and products are found through the search screen, which hands back
''' searchIngredientID or searchProductID.
''' </summary>
Public Class frmIngredientMain

    ''' <summary>
    ''' Shared, so the search screen can set it on the class rather than on an instance.
    ''' btnSearchIngredient_Click sets it to 0 before showing the search, so a value above 0
    ''' afterwards means an ingredient was picked in that search.
    ''' </summary>
    Public Shared searchIngredientID As Integer = 0
    Public Shared searchProductID As Integer = 0

    Dim mainFunctions As New JALRATIX.Common.mainFunctions
    ''' <summary>
    ''' Bound as the data source of dgIngredients, so grid row i is ingredients(i). selectIngredient
    ''' and dgIngredients_CellClick both depend on that index match.
    ''' </summary>
    Dim ingredients As New List(Of ingredientsDTO)
    ''' <summary>
    ''' Bound to dgLinks in the same way. btnUnlink_Click turns the selected row index into a link
    ''' ID through this list.
    ''' </summary>
    Dim links As New List(Of linkIngProDTO)
    ''' <summary>
    ''' 0 while a new ingredient is being entered.
    ''' </summary>
    Dim currentIngID As Integer = 0
    ''' <summary>
    ''' Stays 0 until loadProduct finds item rows for a product. The labour, link and unlink actions
    ''' all use this ID.
    ''' </summary>
    Dim currentProductID As Integer = 0

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmIngredientMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmIngredientMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Icon = mainFunctions.doReturnIconForBackOffice
        Catch ex As Exception
        End Try
        ' The chosen word is passed to getReportByIngredient as the reporting period.
        cboPer.Items.AddRange(New Object() {"day", "week", "month"})
        cboPer.SelectedIndex = 0
        ' The report range defaults to the last seven days up to now.
        dtpFrom.Value = Now.AddDays(-7)
        dtpTo.Value = Now
        ' These stay disabled until loadProduct has set currentProductID.
        btnSaveLabour.Enabled = False
        btnLink.Enabled = False
        btnUnlink.Enabled = False
        doLoadIngredients()
    End Sub

#Region "Ingredients"
    ''' <summary>
    ''' Product 0 lists every ingredient.
    ''' </summary>
    Sub doLoadIngredients()
        Dim ingredientDAO As New ingredientDAOImpl
        ingredients = ingredientDAO.getIngredients(0)
        ' Clearing the data source first makes the grid rebuild its rows and columns from the new
        ' list.
        dgIngredients.DataSource = Nothing
        dgIngredients.DataSource = ingredients
        tidyHeaders(dgIngredients)

        ' The combo holds names only, so btnLink_Click looks the ID up again by name.
        cboIngredient.Items.Clear()
        For Each ingredientName As String In ingredientDAO.getAllIngredients()
            cboIngredient.Items.Add(ingredientName)
        Next
        ' Reselecting keeps the ingredient that was just saved or restocked on screen after the
        ' reload.
        selectIngredient(currentIngID)
    End Sub

    Sub selectIngredient(ByVal ingID As Integer)
        ' The match is by ID, and the position found is also the grid row because the grid is
        ' bound to this list.
        For i As Integer = 0 To ingredients.Count - 1
            If ingredients(i).IDProperty = ingID Then
                dgIngredients.ClearSelection()
                dgIngredients.Rows(i).Selected = True
                dgIngredients.FirstDisplayedScrollingRowIndex = i
                showIngredient(ingredients(i))
                Exit Sub
            End If
        Next
        ' No match, which includes ID 0, clears the fields and puts the form back into
        ' new-ingredient mode.
        showIngredient(Nothing)
    End Sub

    Sub showIngredient(ByVal theIngredient As ingredientsDTO)
        ' Nothing sets currentIngID to 0, so the next save adds a new ingredient instead of
        ' updating one.
        If theIngredient Is Nothing Then
            currentIngID = 0
            t_name.Text = ""
            t_unit.Text = ""
            t_cost.Text = ""
            lblStock.Text = "0"
        Else
            currentIngID = theIngredient.IDProperty
            t_name.Text = theIngredient.t_nameProperty
            t_unit.Text = theIngredient.t_unitProperty
            t_cost.Text = CStr(theIngredient.t_costProperty)
            lblStock.Text = CStr(theIngredient.t_stockProperty)
        End If
        ' Stock can be changed only for an ingredient that has already been saved.
        btnAddStock.Enabled = currentIngID > 0
    End Sub

    Private Sub dgIngredients_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgIngredients.CellClick
        ' RowIndex is -1 for a header click, and the upper bound keeps the index inside the list.
        If e.RowIndex >= 0 And e.RowIndex < ingredients.Count Then
            showIngredient(ingredients(e.RowIndex))
        End If
    End Sub

    Private Sub btnSearchIngredient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchIngredient.Click
        ' Resetting first means a search closed without a pick leaves 0, so nothing is selected.
        searchIngredientID = 0
        frmSearch.isIngredient = 1
        Dim search As New frmSearch
        search.ShowDialog()
        If searchIngredientID > 0 Then
            selectIngredient(searchIngredientID)
        End If
    End Sub

    ''' <summary>
    ''' No grid row stays highlighted while a new ingredient is typed.
    ''' </summary>
    Private Sub btnNewIngredient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewIngredient.Click
        dgIngredients.ClearSelection()
        showIngredient(Nothing)
        t_name.Select()
    End Sub

    Private Sub t_cost_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_cost.KeyPress, t_usage.KeyPress, t_labour.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    ''' <summary>
    ''' Any text CDbl cannot parse, including an empty box, comes back as 0. For example, "2.5"
    ''' gives 2.5 and "abc" gives 0.
    ''' </summary>
    Function toDouble(ByVal theText As String) As Double
        Try
            Return CDbl(theText)
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' A new ingredient needs a name no other ingredient has.
    ''' </summary>
    Private Sub btnSaveIngredient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveIngredient.Click
        If t_name.Text.Trim = "" Then
            frmInformation.lblInformation.Text = "Please enter the ingredient name."
            frmInformation.ShowDialog()
            Exit Sub
        End If
        Dim ingredientDAO As New ingredientDAOImpl
        Dim theIngredient As New ingredientsDTO
        theIngredient.t_nameProperty = t_name.Text.Trim
        theIngredient.t_unitProperty = t_unit.Text.Trim
        theIngredient.t_costProperty = toDouble(t_cost.Text)
        ' Stock comes from the label, not from an input. For a new ingredient it is "0", set by
        ' showIngredient(Nothing).
        theIngredient.t_stockProperty = toDouble(lblStock.Text)

        If currentIngID = 0 Then
            If ingredientDAO.doesIngredientNameExist(theIngredient.t_nameProperty) > 0 Then
                frmInformation.lblInformation.Text = "An ingredient called '" & theIngredient.t_nameProperty & "' already exists."
                frmInformation.ShowDialog()
                Exit Sub
            End If
            ingredientDAO.addIngredient(theIngredient)
            ' The new ID is read back by name, which the duplicate check above keeps unique. This
            ' lets doLoadIngredients reselect the new row.
            currentIngID = ingredientDAO.getIngredientByName(theIngredient.t_nameProperty).IDProperty
        Else
            theIngredient.IDProperty = currentIngID
            ingredientDAO.updateIngredient(currentIngID, theIngredient)
        End If
        doLoadIngredients()
        ' The recipe grid shows ingredient details and the product's ingredient cost, so an open
        ' product is reloaded to show the change.
        If currentProductID > 0 Then loadProduct(currentProductID)
    End Sub

    ''' <summary>
    ''' A negative quantity takes stock away.
    ''' </summary>
    Private Sub btnAddStock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddStock.Click
        If currentIngID = 0 Then Exit Sub
        ' InputBox returns "" both on Cancel and on an empty entry, and either one ends the
        ' handler here.
        Dim quantity As String = InputBox("Please enter the received quantity (" & t_unit.Text & "):" & vbCrLf & "Tip: use (-) to decrease stock!", "Received Quantity", "1")
        If quantity = "" Then Exit Sub
        Dim amount As Double = 0
        Try
            amount = CDbl(quantity)
        Catch ex As Exception
            MsgBox("Please enter a number.")
            Exit Sub
        End Try
        Dim ingredientDAO As New ingredientDAOImpl
        ' The stock shown in the label is sent with the signed amount, and the reload then shows
        ' the stored result.
        ingredientDAO.updateStock(currentIngID, toDouble(lblStock.Text), amount)
        doLoadIngredients()
    End Sub
#End Region

#Region "Product recipe"
    Private Sub btnSearchProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchProduct.Click
        searchProductID = 0
        ' Same pattern as the ingredient search: the ID is reset, the flag is set on the class,
        ' and the result is read back from searchProductID.
        frmSearch.isItem = 1
        Dim search As New frmSearch
        search.ShowDialog()
        If searchProductID > 0 Then
            loadProduct(searchProductID)
        End If
    End Sub

    Sub loadProduct(ByVal productID As Integer)
        Dim ingredientDAO As New ingredientDAOImpl
        Dim items As List(Of itemsDTO) = ingredientDAO.getItems(productID)
        ' A product with no item rows changes nothing. currentProductID and the button states keep
        ' their previous values.
        If items.Count = 0 Then Exit Sub

        currentProductID = productID
        ' Product name, labour and ingredient cost are taken from the first row only.
        lblProduct.Text = items(0).t_productProperty
        t_labour.Text = CStr(items(0).t_labourProperty)
        ' {0:C} formats the number as currency in the current culture, so 3.5 shows as "$3.50"
        ' under en-US.
        lblIngredientCost.Text = "Ingredients: " & String.Format("{0:C}", items(0).t_ingredientCostProperty)

        links = ingredientDAO.getLinkedIngProducts(productID)
        dgLinks.DataSource = Nothing
        dgLinks.DataSource = links
        tidyHeaders(dgLinks)
        ' Only the name, usage and unit columns are shown. The hidden columns stay bound, and
        ' unlinking reads the ID through links.
        For Each column As DataGridViewColumn In dgLinks.Columns
            column.Visible = column.DataPropertyName = "t_nameProperty" Or column.DataPropertyName = "t_usageProperty" Or column.DataPropertyName = "t_unitProperty"
        Next
        btnSaveLabour.Enabled = True
        btnLink.Enabled = True
        btnUnlink.Enabled = True
    End Sub

    Private Sub btnSaveLabour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveLabour.Click
        Dim ingredientDAO As New ingredientDAOImpl
        ' Labour text that cannot be parsed is saved as 0, and the reload shows the stored value.
        ingredientDAO.updateItem(currentProductID, toDouble(t_labour.Text))
        loadProduct(currentProductID)
    End Sub

    ''' <summary>
    ''' An ingredient is linked to a product once; its usage is how much one unit sold uses.
    ''' </summary>
    Private Sub btnLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLink.Click
        If cboIngredient.SelectedIndex < 0 Or toDouble(t_usage.Text) <= 0 Then
            frmInformation.lblInformation.Text = "Please select an ingredient and enter a usage greater than 0."
            frmInformation.ShowDialog()
            Exit Sub
        End If
        Dim ingredientName As String = cboIngredient.SelectedItem.ToString
        Dim ingredientDAO As New ingredientDAOImpl
        If ingredientDAO.doesIngredientExist(currentProductID, ingredientName) > 0 Then
            frmInformation.lblInformation.Text = "'" & ingredientName & "' is already used by " & lblProduct.Text & "."
            frmInformation.ShowDialog()
            Exit Sub
        End If
        ' The combo holds names only, so the ingredient ID is fetched by name before linking.
        ingredientDAO.linkIngProducts(currentProductID, ingredientDAO.getIngredientByName(ingredientName).IDProperty, toDouble(t_usage.Text))
        ' The usage box is cleared so the next link starts empty.
        t_usage.Text = ""
        loadProduct(currentProductID)
    End Sub

    Private Sub btnUnlink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnlink.Click
        ' SelectedRows lists only rows selected as a whole. When none are, nothing is deleted.
        If dgLinks.SelectedRows.Count = 0 Then Exit Sub
        Dim ingredientDAO As New ingredientDAOImpl
        ' The grid row index is the list index because dgLinks is bound to links.
        ingredientDAO.deleteLink(links(dgLinks.SelectedRows(0).Index).IDProperty)
        loadProduct(currentProductID)
    End Sub
#End Region

#Region "Reports"
    ''' <summary>
    ''' Dates go to the reports as yyyy-MM-dd.
    ''' </summary>
    Private Sub btnReportIngredient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReportIngredient.Click
        If currentIngID = 0 Then
            frmInformation.lblInformation.Text = "Please select an ingredient first."
            frmInformation.ShowDialog()
            Exit Sub
        End If
        Dim ingredientDAO As New ingredientDAOImpl
        ' Dates are formatted without a time part, so the whole of each end day is sent as a date
        ' only. The name is passed as it appears in t_name, including any unsaved edit.
        dgReport.DataSource = ingredientDAO.getReportByIngredient(currentIngID, Format(dtpFrom.Value, "yyyy-MM-dd"), Format(dtpTo.Value, "yyyy-MM-dd"), cboPer.SelectedItem.ToString, t_name.Text)
        tidyHeaders(dgReport)
    End Sub

    Private Sub btnReportProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReportProduct.Click
        Dim ingredientDAO As New ingredientDAOImpl
        ' This report takes only the date range, not the period or the selected ingredient.
        dgReport.DataSource = ingredientDAO.getReportByProduct(Format(dtpFrom.Value, "yyyy-MM-dd"), Format(dtpTo.Value, "yyyy-MM-dd"))
        tidyHeaders(dgReport)
    End Sub
#End Region

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Bound columns are headed by their property names; this drops the t_ and Property parts.
    ''' </summary>
    Sub tidyHeaders(ByVal grid As DataGridView)
        For Each column As DataGridViewColumn In grid.Columns
            ' "Property" is removed first and then "t_", so "t_unitProperty" becomes "t_unit" and
            ' then "unit".
            column.HeaderText = column.DataPropertyName.Replace("Property", "").Replace("t_", "")
        Next
    End Sub
End Class
