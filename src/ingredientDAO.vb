' Declares the ingredient and stock contract. It covers ingredients and items per product,
' searches, links between ingredients and products with a usage amount, stock updates with
' logging, and reports by ingredient, by product and for the chef. Report date ranges arrive as
' strings, except in getChefsReport, which takes a Date.
Imports JALRATIX.DTO.Ingredients

Public Interface ingredientDAO
    Function getIngredients(ByVal t_productID As Integer) As List(Of ingredientsDTO)
    Function getIngredientUsage(ByVal t_productID As Integer) As List(Of String)
    Function addIngredient(ByVal theIngredient As ingredientsDTO) As Integer
    Function updateIngredient(ByVal ingID As Integer, ByVal theIngredient As ingredientsDTO) As Integer
    Function searchIngredients(ByVal t_search As String) As List(Of ingredientsDTO)

    Function getItems(ByVal t_productID As Integer) As List(Of itemsDTO)
    Function searchItems(ByVal t_search As String) As List(Of itemsDTO)
    Function updateItem(ByVal itemID As Integer, ByVal t_labour As Double) As Integer
    Function getAllIngredients() As List(Of String)
    Function getIngredientByName(ByVal t_name As String) As ingredientsDTO

    Function getLinkedIngProducts(ByVal productID As Integer) As List(Of linkIngProDTO)
    Function linkIngProducts(ByVal productID As Integer, ByVal ingID As Integer, ByVal t_usage As Double) As Integer
    Function deleteLink(ByVal linkID As Integer) As Integer
    Function updateStock(ByVal ingID As Integer, ByVal t_was As Double, ByVal t_add As Double) As Integer
    Function doesIngredientExist(ByVal productID As Integer, ByVal ingredientName As String) As Integer
    Function doesIngredientNameExist(ByVal ingredientName As String) As Integer
    ''' <summary>
    ''' Takes a list of log entries together with a prebuilt SQL string for the stock update, so the
    ''' log rows and the stock change arrive in one call.
    ''' </summary>
    Function saveLog(ByVal logDTO As List(Of ingredientLogDTO), ByVal updateStockSQL As String) As Integer

    ''' <summary>
    ''' getReportByIngredient needs both ingID and ingName plus a per string, while
    ''' getReportByProduct takes only the date range.
    ''' </summary>
    Function getReportByIngredient(ByVal ingID As Integer, ByVal fromDate As String, ByVal toDate As String, ByVal per As String, ByVal ingName As String) As List(Of reportByIngredientDTO)
    Function getReportByProduct(ByVal fromDate As String, ByVal toDate As String) As List(Of reportByProductDTO)
    Function getChefsReport(ByVal theDate As Date) As List(Of chefReportDTO)

End Interface
