Imports System.Data.SqlClient
Imports JALRATIX.DTO.Product
Imports JALRATIX.DTO.Popups
Imports JALRATIX.DTO.SimplyTouchForTakeaway
Imports JALRATIX.DTO.Ingredients
Imports JALRATIX.DTO.Staff
Imports JALRATIX.DTO.Customer
Namespace DAO.Cache
''' <summary>
''' What the till reads on every touch, kept in memory. frmStartup.doLoadCache fills every cache
''' with the do* methods and the maintenance forms refill theirs after a change; the till reads them
''' with the get* methods. The caches are Shared, so every instance sees the same copy. A do*
''' method replaces its cache as a whole and returns the number of entries read.
''' </summary>
Public Class cacheDAOImpl
    Implements cacheDAO

    ''' <summary>
    ''' Popup names mapped to popup IDs. getpopupIDCache reads it when t_integer is 0.
    ''' </summary>
    Private Shared popups As New Dictionary(Of String, Integer)
    ''' <summary>
    ''' Popup categories grouped under their popupID. Each list keeps the ID order of the query.
    ''' </summary>
    Private Shared popupCategories As New Dictionary(Of Integer, List(Of popupDTO))
    ''' <summary>
    ''' Popup options grouped under their popup category ID, each list in ID order.
    ''' </summary>
    Private Shared popupSubCategories As New Dictionary(Of Integer, List(Of popupDTO))
    ''' <summary>
    ''' The product ID of each popup option, keyed "popupCatID;name": option "Large" of category 3
    ''' sits under "3;Large". doPopupSubCategory fills it together with popupSubCategories.
    ''' </summary>
    Private Shared popupProducts As New Dictionary(Of String, Integer)
    ''' <summary>
    ''' Quick category buttons keyed by page number, 1 to 4.
    ''' </summary>
    Private Shared quickCategories As New Dictionary(Of Integer, List(Of quickCategoriesDTO))
    ''' <summary>
    ''' Quick product buttons keyed "page;category": page 2 of category 12 is under "2;12".
    ''' </summary>
    Private Shared quickProducts As New Dictionary(Of String, List(Of quickProductsDTO))
    ''' <summary>
    ''' Products keyed by t_productIDProperty. Every product getter reads from here.
    ''' </summary>
    Private Shared products As New Dictionary(Of Integer, productDTO)
    Private Shared appends As New List(Of appendDTO)
    Private Shared floorMap As New List(Of floorMapDTO)
    ''' <summary>
    ''' Ingredient usage rows grouped under the product ID that uses them.
    ''' </summary>
    Private Shared ingredientUsage As New Dictionary(Of Integer, List(Of ingredientUsuageDTO))
    ''' <summary>
    ''' Items of the five pizza tables keyed "table;productID": the toppings of product 17 are under
    ''' "pizzaToppings;17".
    ''' </summary>
    Private Shared pizza As New Dictionary(Of String, List(Of customProducts))
    Private Shared staff As New List(Of staffDTO)
    Private Shared customers As New List(Of customerDTO)

    ''' <summary>A copy of a cached DTO, so a caller that changes what it got (the till sets the
    ''' happy-hour price into the product) does not change the cache.</summary>
    Private Shared Function copyOf(Of T)(ByVal item As T) As T
        ' MemberwiseClone is protected on Object, so it is reached through reflection. The copy is
        ' shallow: members of a reference type still point at the same objects as the cached item.
        ' item must not be Nothing, and every caller checks that first.
        Return DirectCast(GetType(Object).GetMethod("MemberwiseClone", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(item, Nothing), T)
    End Function

    ''' <summary>
    ''' Hands back a new list, so a caller that adds or removes items leaves the cache unchanged.
    ''' The DTOs inside are still the cached objects.
    ''' </summary>
    Private Shared Function listFrom(Of K, T)(ByVal cache As Dictionary(Of K, List(Of T)), ByVal key As K) As List(Of T)
        Dim found As List(Of T) = Nothing
        If cache.TryGetValue(key, found) Then Return New List(Of T)(found)
        ' A key that is not cached gives an empty list, never Nothing.
        Return New List(Of T)
    End Function

    Public Function doPopups() As Integer Implements cacheDAO.doPopups
        ' The new cache is built in a local and swapped into the Shared field in one assignment
        ' once reading ends. A reader therefore sees either the old cache or the new one, never a
        ' half-filled one.
        Dim names As New Dictionary(Of String, Integer)
        daoCommand.read("CA1", "select ID, isnull(t_name, '') as t_name from popups order by ID asc", _
            Sub(r)
                ' When two popups share a name, the first row is kept, which is the lowest ID
                ' because the query sorts by ID.
                If Not names.ContainsKey(CStr(r("t_name"))) Then names.Add(CStr(r("t_name")), CInt(r("ID")))
            End Sub)
        popups = names
        Return names.Count
    End Function

    Public Function doPopupCategory() As Integer Implements cacheDAO.doPopupCategory
        Dim categories As New Dictionary(Of Integer, List(Of popupDTO))
        Dim count As Integer = 0
        daoCommand.read("CA2", "select ID, isnull(popupID, 0) as popupID, isnull(t_name, '') as t_name, isnull(t_loop, 0) as t_loop from popupCategories order by ID asc", _
            Sub(r)
                Dim category As New popupDTO
                category.IDProperty = r("ID")
                category.t_nameProperty = r("t_name")
                category.t_loopProperty = r("t_loop")
                ' A category with no popupID is grouped under 0, through the isnull in the query.
                If Not categories.ContainsKey(CInt(r("popupID"))) Then categories.Add(CInt(r("popupID")), New List(Of popupDTO))
                categories(CInt(r("popupID"))).Add(category)
                count += 1
            End Sub)
        popupCategories = categories
        Return count
    End Function

    Public Function doPopupSubCategory() As Integer Implements cacheDAO.doPopupSubCategory
        Dim options As New Dictionary(Of Integer, List(Of popupDTO))
        Dim productIDs As New Dictionary(Of String, Integer)
        Dim count As Integer = 0
        daoCommand.read("CA3", "select ID, isnull(popupCatID, 0) as popupCatID, isnull(t_name, '') as t_name, isnull(t_extraCharge, 0) as t_extraCharge, isnull(t_color, 0) as t_color, isnull(t_productID, 0) as t_productID from popupSubCategories order by ID asc", _
            Sub(r)
                Dim theOption As New popupDTO
                theOption.IDProperty = r("ID")
                theOption.t_nameProperty = r("t_name")
                theOption.t_extraProperty = r("t_extraCharge")
                ' The charge as text in the current culture's currency format, used for display.
                theOption.t_extraStringProperty = String.Format("{0:C}", CDbl(r("t_extraCharge")))
                theOption.t_colorProperty = r("t_color")
                If Not options.ContainsKey(CInt(r("popupCatID"))) Then options.Add(CInt(r("popupCatID")), New List(Of popupDTO))
                options(CInt(r("popupCatID"))).Add(theOption)
                ' Assignment through the indexer rather than Add. A later row with the same
                ' category and name overwrites the earlier one, so the highest ID's product wins.
                productIDs(r("popupCatID") & ";" & r("t_name")) = CInt(r("t_productID"))
                count += 1
            End Sub)
        popupSubCategories = options
        popupProducts = productIDs
        Return count
    End Function

    ''' <summary>The four pages of six category buttons.</summary>
    Public Function doQuickCategory() As Integer Implements cacheDAO.doQuickCategory
        Dim productDAO As New DAO.Product.ProductDAOImpl
        Dim pages As New Dictionary(Of Integer, List(Of quickCategoriesDTO))
        ' Exactly four entries, so this method returns 4 whenever every page call succeeds.
        For page As Integer = 1 To 4
            pages(page) = productDAO.getQuickCategories(page)
        Next
        quickCategories = pages
        Return pages.Count
    End Function

    ''' <summary>The four pages of product buttons of each of the 24 categories.</summary>
    Public Function doQuickProduct() As Integer Implements cacheDAO.doQuickProduct
        Dim productDAO As New DAO.Product.ProductDAOImpl
        Dim pages As New Dictionary(Of String, List(Of quickProductsDTO))
        ' 24 categories times 4 pages gives 96 keys, so this method returns 96 when no call fails.
        For cat As Integer = 1 To 24
            For page As Integer = 1 To 4
                pages(page & ";" & cat) = productDAO.getQuickProducts(page, cat)
            Next
        Next
        quickProducts = pages
        Return pages.Count
    End Function

    ''' <summary>Every visible product, by ID.</summary>
    Public Function doProducts() As Integer Implements cacheDAO.doProducts
        Dim productDAO As New DAO.Product.ProductDAOImpl
        Dim byID As New Dictionary(Of Integer, productDTO)
        For Each product As productDTO In productDAO.getProduct("", "By Category", 0, 0)
            ' The indexer keeps the last product read for a duplicate ID. The count returned is
            ' therefore the number of distinct IDs.
            byID(product.t_productIDProperty) = product
        Next
        products = byID
        Return byID.Count
    End Function

    Public Function doAppends() As Integer Implements cacheDAO.doAppends
        Dim productDAO As New DAO.Product.ProductDAOImpl
        ' The list from the DAO becomes the cache itself. The getter hands out copies of it.
        appends = productDAO.getAllAppends()
        Return appends.Count
    End Function

    Public Function doFloorMap() As Integer Implements cacheDAO.doFloorMap
        Dim simplyTouchDAO As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        floorMap = simplyTouchDAO.getFloorMap()
        Return floorMap.Count
    End Function

    ''' <summary>The ingredients each product uses, by product.</summary>
    Public Function doIngredientUsage() As Integer Implements cacheDAO.doIngredientUsage
        Dim usage As New Dictionary(Of Integer, List(Of ingredientUsuageDTO))
        Dim count As Integer = 0
        daoCommand.read("CA4", "select L.productID, L.ingID, isnull(I.t_name, '') as t_name, isnull(L.t_usage, 0) as t_usage from ingredientLinks L, ingredients I where L.ingID = I.ID order by L.ID asc", _
            Sub(r)
                Dim used As New ingredientUsuageDTO
                used.productIDProperty = r("productID")
                used.ingIDProperty = r("ingID")
                used.t_nameProperty = r("t_name")
                used.t_usageProperty = r("t_usage")
                If Not usage.ContainsKey(used.productIDProperty) Then usage.Add(used.productIDProperty, New List(Of ingredientUsuageDTO))
                usage(used.productIDProperty).Add(used)
                count += 1
            End Sub)
        ingredientUsage = usage
        Return count
    End Function

    ''' <summary>The sizes, bases, toppings, additional items and condiments of every pizza product.</summary>
    Public Function doPizza() As Integer Implements cacheDAO.doPizza
        Dim items As New Dictionary(Of String, List(Of customProducts))
        Dim count As Integer = 0
        ' The five tables share one dictionary and are kept apart by the table-name prefix of the
        ' key. count adds up the rows of all five.
        For Each table As String In New String() {"pizzaSize", "pizzaBase", "pizzaToppings", "pizzaAdditional", "pizzaCondiments"}
            ' The table name goes into the SQL text inside brackets. It only ever comes from the
            ' fixed array above.
            Dim theTable As String = table
            daoCommand.read("CA5", "select productID, isnull(t_item, '') as t_item, isnull(t_itemCost, 0) as t_itemCost from [" & theTable & "]", _
                Sub(r)
                    Dim item As New customProducts
                    item.productIDProperty = r("productID")
                    item.t_itemProperty = r("t_item")
                    item.t_itemCostProperty = r("t_itemCost")
                    ' Same key format that getPizzaSizeCache and the other pizza getters build,
                    ' e.g. "pizzaBase;17".
                    Dim key As String = theTable & ";" & item.productIDProperty
                    If Not items.ContainsKey(key) Then items.Add(key, New List(Of customProducts))
                    items(key).Add(item)
                    count += 1
                End Sub)
        Next
        pizza = items
        Return count
    End Function

    Public Function doStaff() As Integer Implements cacheDAO.doStaff
        Dim staffDAO As New DAO.Staff.staffDAOImpl
        staff = staffDAO.getStaff("", "Show All")
        Return staff.Count
    End Function

    Public Function doCustomers() As Integer Implements cacheDAO.doCustomers
        Dim customerDAO As New DAO.Customer.CustomerDAOImpl
        customers = customerDAO.getCustomer("", "Show All", 0, 0)
        Return customers.Count
    End Function

    Private Function cachedProduct(ByVal productID As Integer) As productDTO
        Dim product As productDTO = Nothing
        ' TryGetValue leaves product as Nothing for an unknown ID. Each caller then returns its
        ' own default.
        products.TryGetValue(productID, product)
        Return product
    End Function

    Public Function getProductPriceCache(ByVal productID As Integer) As Double Implements cacheDAO.getProductPriceCache
        Dim product As productDTO = cachedProduct(productID)
        ' An unknown product reads as price 0, which looks the same as a product priced at 0.
        If product Is Nothing Then Return 0
        Return product.t_IncTax_sProperty
    End Function

    ''' <summary>How many visible products share that description and category (a product with
    ''' sizes has one per size).</summary>
    Public Function isProductDistinctCache(ByVal t_product As String, ByVal t_category As String) As Integer Implements cacheDAO.isProductDistinctCache
        ' A linear scan over every cached product, counting those whose description and category
        ' both match.
        Return products.Values.Where(Function(p) p.t_productProperty = t_product And p.t_categoryProperty = t_category).Count
    End Function

    Public Function getQuickCategoriesCache(ByVal page As Integer) As List(Of quickCategoriesDTO) Implements cacheDAO.getQuickCategoriesCache
        Return listFrom(quickCategories, page)
    End Function

    Public Function getQuickProductsCache(ByVal productPage As Integer, ByVal cat As Integer) As List(Of quickProductsDTO) Implements cacheDAO.getQuickProductsCache
        ' Same "page;category" key that doQuickProduct builds.
        Return listFrom(quickProducts, productPage & ";" & cat)
    End Function

    Private Function quickProductsOf(ByVal cat As Integer) As IEnumerable(Of quickProductsDTO)
        ' The separator is part of the match, so category 2 matches "3;2" but not "3;12". The
        ' result covers the buttons of all four pages of that category.
        Return quickProducts.Where(Function(p) p.Key.EndsWith(";" & cat)).SelectMany(Function(p) p.Value)
    End Function

    ''' <summary>The product on button ID of the category, 0 when the button is hidden.</summary>
    Public Function getProductByQuickCache(ByVal cat As Integer, ByVal ID As Integer) As Integer Implements cacheDAO.getProductByQuickCache
        ' Buttons not shown (t_showProperty other than 1) are skipped. Button IDs are looked up
        ' across every page of the category.
        Dim button As quickProductsDTO = quickProductsOf(cat).FirstOrDefault(Function(p) p.IDProperty = ID And p.t_showProperty = 1)
        If button Is Nothing Then Return 0
        Return button.productIDProperty
    End Function

    Public Function getProductpopupIDCache(ByVal productID As Integer) As Integer Implements cacheDAO.getProductpopupIDCache
        Dim product As productDTO = cachedProduct(productID)
        If product Is Nothing Then Return 0
        Return product.t_popupIDProperty
    End Function

    Public Function getAllAppendsCache() As List(Of appendDTO) Implements cacheDAO.getAllAppendsCache
        Return New List(Of appendDTO)(appends)
    End Function

    ''' <summary>The product as a one-item list (empty when it is not a visible product); the item
    ''' is a copy.</summary>
    Public Function getProductCache(ByVal productID As Integer) As List(Of productDTO) Implements cacheDAO.getProductCache
        Dim found As New List(Of productDTO)
        Dim product As productDTO = cachedProduct(productID)
        If product IsNot Nothing Then found.Add(copyOf(product))
        Return found
    End Function

    Public Function getProductCostCache(ByVal productID As Integer) As Double Implements cacheDAO.getProductCostCache
        Dim product As productDTO = cachedProduct(productID)
        If product Is Nothing Then Return 0
        Return product.t_IncTax_cProperty
    End Function

    ''' <summary>The product's eight printer flags: main, bar, pizza and printers A to E.</summary>
    Public Function getProductPrinterCache(ByVal productID As Integer) As List(Of Integer) Implements cacheDAO.getProductPrinterCache
        Dim product As productDTO = cachedProduct(productID)
        ' Eight zeros for an unknown product, so callers can still read indexes 0 to 7. The order
        ' is main, bar, pizza, then A to E.
        If product Is Nothing Then Return New List(Of Integer)(New Integer() {0, 0, 0, 0, 0, 0, 0, 0})
        Return New List(Of Integer)(New Integer() {product.t_sentToPrinterProperty, product.T_sentToPrinterBarProperty, product.T_sentToPrinterPizzaProperty, _
            product.chkAProperty, product.chkBProperty, product.chkCProperty, product.chkDProperty, product.chkEProperty})
    End Function

    ''' <summary>The half/half surcharge; 99 means the product has none.</summary>
    Public Function getPizzaHalfCache(ByVal productID As Integer) As Double Implements cacheDAO.getPizzaHalfCache
        Dim product As productDTO = cachedProduct(productID)
        ' An unknown product also gives 99, the same as a product with no half/half surcharge.
        If product Is Nothing Then Return 99
        Return product.t_halfProperty
    End Function

    ''' <summary>1 when the category has a shown product button after button lastID.</summary>
    Public Function checkAnyMoreProductsCache(ByVal categoryID As Integer, ByVal lastID As Integer) As Integer Implements cacheDAO.checkAnyMoreProductsCache
        ' With lastID 6, a shown button with ID 7 on any page of the category gives 1.
        If quickProductsOf(categoryID).Any(Function(p) p.IDProperty > lastID And p.t_showProperty = 1) Then Return 1
        Return 0
    End Function

    Public Function isProductPizzaCache(ByVal productID As Integer) As Integer Implements cacheDAO.isProductPizzaCache
        Dim product As productDTO = cachedProduct(productID)
        If product Is Nothing Then Return 0
        Return product.isPizzaProperty
    End Function

    Public Function getpopupCategoriesCache(ByVal popupID As Integer) As List(Of popupDTO) Implements cacheDAO.getpopupCategoriesCache
        Return listFrom(popupCategories, popupID)
    End Function

    Public Function getpopupSubCategoriesCache(ByVal popupCatID As Integer) As List(Of popupDTO) Implements cacheDAO.getpopupSubCategoriesCache
        Return listFrom(popupSubCategories, popupCatID)
    End Function

    ''' <summary>As popupDAOImpl.getpopupID, from the cache.</summary>
    Public Function getpopupIDCache(ByVal t_integer As Integer, ByVal t_popupID As Integer, ByVal t_name As String) As Integer Implements cacheDAO.getpopupIDCache
        ' t_integer picks the level searched: 0 finds a popup by name, 1 finds a category by name
        ' under popup t_popupID, and any other value finds an option by name under category
        ' t_popupID.
        If t_integer = 0 Then
            Dim ID As Integer = 0
            ' A Nothing name is looked up as "". An unknown name leaves ID at 0.
            popups.TryGetValue(If(t_name, ""), ID)
            Return ID
        End If
        Dim found As popupDTO
        If t_integer = 1 Then
            ' The cached lists are in ID order, so the first name match is the lowest ID.
            found = getpopupCategoriesCache(t_popupID).FirstOrDefault(Function(p) p.t_nameProperty = t_name)
        Else
            found = getpopupSubCategoriesCache(t_popupID).FirstOrDefault(Function(p) p.t_nameProperty = t_name)
        End If
        If found Is Nothing Then Return 0
        Return found.IDProperty
    End Function

    Public Function getPopupProductIDCache(ByVal popupCatID As Integer, ByVal t_name As String) As Integer Implements cacheDAO.getPopupProductIDCache
        Dim productID As Integer = 0
        ' Same "popupCatID;name" key as doPopupSubCategory builds. An unknown pair gives 0.
        popupProducts.TryGetValue(popupCatID & ";" & t_name, productID)
        Return productID
    End Function

    ''' <summary>The floor level the table is on (0 when it is not on the map).</summary>
    Public Function getTableFloor(ByVal tableID As Integer) As Integer Implements cacheDAO.getTableFloor
        ' The first entry in map order with that table number decides the floor.
        Dim table As floorMapDTO = floorMap.FirstOrDefault(Function(t) t.tableNumberProperty = tableID)
        If table Is Nothing Then Return 0
        Return table.t_levelProperty
    End Function

    ''' <summary>currentList with every table of that style on that level standing at (theX, theY)
    ''' added.</summary>
    Public Function returnAllTables(ByVal theX As Integer, ByVal theY As Integer, ByVal t_level As Integer, ByVal currentList As List(Of Integer), ByVal theStyle As Integer) As List(Of Integer) Implements cacheDAO.returnAllTables
        ' Works on a copy, so the caller's currentList is not changed. currentList must not be
        ' Nothing, because the List constructor throws ArgumentNullException on it.
        Dim tables As New List(Of Integer)(currentList)
        For Each table As floorMapDTO In floorMap
            ' The Contains check adds each table number once, even if it is already in currentList
            ' or appears twice on the map.
            If table.theXProperty = theX And table.theYProperty = theY And table.t_levelProperty = t_level And table.t_styleProperty = theStyle And Not tables.Contains(table.tableNumberProperty) Then
                tables.Add(table.tableNumberProperty)
            End If
        Next
        Return tables
    End Function

    Public Function getFloorMapCache() As List(Of floorMapDTO) Implements cacheDAO.getFloorMapCache
        ' A new list of the same DTOs. Changing the list does not change the cache.
        Return New List(Of floorMapDTO)(floorMap)
    End Function

    Public Function getIngredientForProductCache(ByVal t_productID As Integer) As List(Of ingredientUsuageDTO) Implements cacheDAO.getIngredientForProductCache
        Return listFrom(ingredientUsage, t_productID)
    End Function

    Public Function getPizzaSizeCache(ByVal productID As Integer) As List(Of customProducts) Implements cacheDAO.getPizzaSizeCache
        Return listFrom(pizza, "pizzaSize;" & productID)
    End Function

    Public Function getPizzaBaseCache(ByVal productID As Integer) As List(Of customProducts) Implements cacheDAO.getPizzaBaseCache
        Return listFrom(pizza, "pizzaBase;" & productID)
    End Function

    Public Function getPizzaToppingCache(ByVal productID As Integer) As List(Of customProducts) Implements cacheDAO.getPizzaToppingCache
        Return listFrom(pizza, "pizzaToppings;" & productID)
    End Function

    Public Function getPizzaAdditionalCache(ByVal productID As Integer) As List(Of customProducts) Implements cacheDAO.getPizzaAdditionalCache
        Return listFrom(pizza, "pizzaAdditional;" & productID)
    End Function

    Public Function getPizzaCondimentsCache(ByVal productID As Integer) As List(Of customProducts) Implements cacheDAO.getPizzaCondimentsCache
        Return listFrom(pizza, "pizzaCondiments;" & productID)
    End Function

    Public Function getStaffCache() As List(Of staffDTO) Implements cacheDAO.getStaffCache
        Return New List(Of staffDTO)(staff)
    End Function

    Public Function getCustomerCache() As List(Of customerDTO) Implements cacheDAO.getCustomerCache
        Return New List(Of customerDTO)(customers)
    End Function

    ''' <summary>The cached customers whose name, company, phone or mobile holds the text,
    ''' ignoring case.</summary>
    Public Function getCustomerSearchCache(ByVal name As String) As List(Of customerDTO) Implements cacheDAO.getCustomerSearchCache
        ' Nothing becomes "", then the text is trimmed and upper-cased. Every field is upper-cased
        ' too, so case is ignored. Empty text matches every cached customer, because Contains("")
        ' is true.
        Dim text As String = If(name, "").Trim.ToUpper
        ' First name and surname are joined with a space, so "ANN L" finds Ann Lee.
        Return customers.Where(Function(c) (c.t_nameProperty & " " & c.t_surnameProperty).ToUpper.Contains(text) Or c.t_companyProperty.ToUpper.Contains(text) _
            Or c.t_phoneProperty.ToUpper.Contains(text) Or c.t_mobileProperty.ToUpper.Contains(text)).ToList
    End Function
End Class
End Namespace
