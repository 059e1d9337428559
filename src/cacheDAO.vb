' Declares the contract for a cache layer. It has twelve parameterless do* members that each
' return an Integer. It also has lookup members that take keys such as product, category, popup,
' table or page numbers and return prices, IDs, Integer flags or DTO lists. Callers hold only this
' interface, so every implementing class must supply each member with exactly these signatures,
' and adding a member here forces each implementation to add it too. Several lookups repeat the
' parameter lists of productDAO, popupDAO and pizzaDAO members, for example getQuickProductsCache
' and getQuickProducts.
Imports JALRATIX.DTO.Product
Imports JALRATIX.DTO.Popups
Imports JALRATIX.DTO.SimplyTouchForTakeaway
Imports JALRATIX.DTO.Ingredients
Imports JALRATIX.DTO.Staff
Imports JALRATIX.DTO.Customer

Public Interface cacheDAO
    ''' <summary>
    ''' Each do* member takes no arguments. Its Integer result is the only thing it hands back to
    ''' the caller.
    ''' </summary>
    Function doPopups() As Integer
    Function doPopupCategory() As Integer
    Function doPopupSubCategory() As Integer
    Function doQuickCategory() As Integer
    Function doQuickProduct() As Integer
    Function doProducts() As Integer
    Function doAppends() As Integer
    Function doFloorMap() As Integer
    Function doIngredientUsage() As Integer
    Function doPizza() As Integer
    Function doStaff() As Integer
    Function doCustomers() As Integer

    Function getProductPriceCache(ByVal productID As Integer) As Double
    ''' <summary>
    ''' Takes the product and the category as strings, like productDAO.getProductID, but answers
    ''' with an Integer rather than a Boolean, so callers compare the number themselves.
    ''' </summary>
    Function isProductDistinctCache(ByVal t_product As String, ByVal t_category As String) As Integer
    ''' <summary>
    ''' getQuickCategoriesCache pages by a page number alone, while getQuickProductsCache also takes
    ''' the category, so product paging is scoped per category.
    ''' </summary>
    Function getQuickCategoriesCache(ByVal page As Integer) As List(Of quickCategoriesDTO)
    Function getQuickProductsCache(ByVal productPage As Integer, ByVal cat As Integer) As List(Of quickProductsDTO)
    Function getProductByQuickCache(ByVal cat As Integer, ByVal ID As Integer) As Integer
    Function getProductpopupIDCache(ByVal productID As Integer) As Integer
    Function getAllAppendsCache() As List(Of appendDTO)
    Function getProductCache(ByVal productID As Integer) As List(Of productDTO)
    Function getProductCostCache(ByVal productID As Integer) As Double
    Function getProductPrinterCache(ByVal productID As Integer) As List(Of Integer)
    Function getPizzaHalfCache(ByVal productID As Integer) As Double
    Function checkAnyMoreProductsCache(ByVal categoryID As Integer, ByVal lastID As Integer) As Integer
    Function isProductPizzaCache(ByVal productID As Integer) As Integer
    Function getpopupCategoriesCache(ByVal popupID As Integer) As List(Of popupDTO)
    Function getpopupSubCategoriesCache(ByVal popupCatID As Integer) As List(Of popupDTO)
    Function getpopupIDCache(ByVal t_integer As Integer, ByVal t_popupID As Integer, ByVal t_name As String) As Integer
    Function getPopupProductIDCache(ByVal popupCatID As Integer, ByVal t_name As String) As Integer
    Function getTableFloor(ByVal tableID As Integer) As Integer
    ''' <summary>
    ''' Takes coordinates, a level, a style and an existing list of table IDs, and returns a list of
    ''' the same element type, so a result can be passed back in as currentList on a later call.
    ''' </summary>
    Function returnAllTables(ByVal theX As Integer, ByVal theY As Integer, ByVal t_level As Integer, ByVal currentList As List(Of Integer), ByVal theStyle As Integer) As List(Of Integer)
    Function getFloorMapCache() As List(Of floorMapDTO)
    Function getIngredientForProductCache(ByVal t_productID As Integer) As List(Of ingredientUsuageDTO)
    ''' <summary>
    ''' The five pizza lookups share one shape, a product ID in and a List(Of customProducts) out,
    ''' matching pizzaDAO's getters of the same names without the Cache suffix.
    ''' </summary>
    Function getPizzaSizeCache(ByVal productID As Integer) As List(Of customProducts)
    Function getPizzaBaseCache(ByVal productID As Integer) As List(Of customProducts)
    Function getPizzaToppingCache(ByVal productID As Integer) As List(Of customProducts)
    Function getPizzaAdditionalCache(ByVal productID As Integer) As List(Of customProducts)
    Function getPizzaCondimentsCache(ByVal productID As Integer) As List(Of customProducts)
    Function getStaffCache() As List(Of staffDTO)
    Function getCustomerCache() As List(Of customerDTO)
    ''' <summary>
    ''' getCustomerSearchCache filters by a name string while getCustomerCache takes no filter, and
    ''' both return customerDTO lists.
    ''' </summary>
    Function getCustomerSearchCache(ByVal name As String) As List(Of customerDTO)
End Interface
