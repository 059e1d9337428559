Imports System.Data.SqlClient

''' <summary>
''' What the data tests share: the program's start (settings read as frmMain does) and the DAO
''' error log (errorsNew), which every DAO writes instead of throwing, so a test can show the SQL
''' errors its calls caused.
''' </summary>
Public NotInheritable Class Db
    ''' <summary>
    ''' Ready runs Program.Start, then loads the options and invoice details into Constants the way
    ''' frmMain does; the data tests call it before their first DAO call.
    ''' </summary>
    Public Shared Sub Ready()
        Program.Start()
        Dim st As New JALRATIX.DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        JALRATIX.Common.Constants.optionsDTO = st.getOptions()
        JALRATIX.Common.Constants.invoiceDTO = st.getInvoiceDetails()
    End Sub

    ''' <summary>How many DAO errors are logged so far; pass it to ErrorsSince.</summary>
    Public Shared Function LastError() As Integer
        ' ErrorsSince skips this many rows, so the count has to be taken before the calls being
        ' checked.
        Return Query("select t_error from errorsNew").Count
    End Function

    ''' <summary>The DAO errors logged after the first n, one a line ("" when none).</summary>
    Public Shared Function ErrorsSince(n As Integer) As String
        ' For example, with 3 errors logged before the test and 5 now, the last 2 are returned
        ' joined by line feeds.
        Return String.Join(vbLf, Query("select t_error from errorsNew").Skip(n).Select(Function(r) CStr(r(0))))
    End Function

    ''' <summary>Runs SQL on the given database of the stand-in (rows as object arrays).</summary>
    Public Shared Function Query(sql As String, Optional connection As String = Nothing) As List(Of Object())
        Dim rows As New List(Of Object())
        ' When no connection is given, the program's own connection string is used; the SQL text
        ' runs as given, with no parameters.
        Using conn As New SqlConnection(If(connection, JALRATIX.Common.Constants.dbConnectionString))
            conn.Open()
            Using cmd As New SqlCommand(sql, conn)
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        ' The upper bound is FieldCount - 1, so the array holds exactly FieldCount
                        ' values, and each row gets a new array.
                        Dim values(r.FieldCount - 1) As Object
                        r.GetValues(values)
                        rows.Add(values)
                    End While
                End Using
            End Using
        End Using
        Return rows
    End Function

    ''' <summary>A name no other test or run uses.</summary>
    Public Shared Function Unique(prefix As String) As String
        ' A GUID's "N" format is 32 hex characters with no dashes, and the first 8 are taken,
        ' giving names like "Olivia 1a2b3c4d".
        Return prefix & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ''' <summary>Adds a visible product the way frmMaintainProduts saves one and returns its ID.</summary>
    Public Shared Function AddProduct(name As String, category As String, price As Double) As Integer
        Dim dao As New JALRATIX.DAO.Product.ProductDAOImpl
        ' Prices are taken with 10% tax: a price of 18 gives 16.36 ex tax, and the cost price is a
        ' third of it, 6.00 inc tax and 5.45 ex tax.
        Dim p As New JALRATIX.DTO.Product.productDTO With {.t_productProperty = name, .t_product_longProperty = name, .t_barcodeProperty = "",
            .t_line1Property = "", .t_line2Property = "", .t_categoryProperty = category, .t_locationProperty = "", .t_pictureProperty = "",
            .t_stockProperty = 50, .t_Tax_sProperty = 10, .t_IncTax_sProperty = price, .t_ExTax_sProperty = Math.Round(price / 1.1, 2),
            .t_Tax_cProperty = 10, .t_IncTax_cProperty = Math.Round(price / 3, 2), .t_ExTax_cProperty = Math.Round(price / 3.3, 2), .t_halfProperty = "0"}
        ' The result of addProduct is ignored; the ID is read back by exact description instead,
        ' and Single fails if the name is already used, which is why callers pass unique names.
        dao.addProduct(p, "")
        Return dao.getProduct(name, "Product Description Exact", 0, 0).Single().t_productIDProperty
    End Function
End Class

Public NotInheritable Class Products
    ''' <summary>As Db.AddProduct.</summary>
    Public Shared Function Add(name As String, category As String, price As Double) As Integer
        Return Db.AddProduct(name, category, price)
    End Function
End Class

Public Class CacheTests
    ''' <summary>frmStartup.doLoadCache fills the caches; the till then reads a product, its button and its pizza sizes from them.</summary>
    <Fact>
    Public Sub StartupCacheHoldsWhatTheTillReads()
        Db.Ready()
        Dim since = Db.LastError()
        Dim name = Db.Unique("Margherita")
        Dim id = Db.AddProduct(name, Db.Unique("Pizza"), 18)
        Dim productDAO As New JALRATIX.DAO.Product.ProductDAOImpl
        ' The quick product is placed at 5 on page 22; the cache lookups below take the same two
        ' numbers in the other order.
        productDAO.updateQuickProduct(New JALRATIX.DTO.Product.quickProductsDTO With {.productIDProperty = id, .descriptionProperty = name, .pictureProperty = "", .colorProperty = "green", .t_showProperty = 1}, 5, 22)
        Dim pizzaDAO As New JALRATIX.DAO.Pizza.pizzaDAOImpl
        pizzaDAO.addPizzaSize(New JALRATIX.DTO.Product.customProducts With {.productIDProperty = id, .t_itemProperty = "Large", .t_itemCostProperty = 4})

        ' The cache is loaded only after the product, its quick button and its pizza size exist,
        ' so all three are in it.
        JALRATIX.My.MyProject.Forms.frmStartup.doLoadCache()

        Dim cache As New JALRATIX.DAO.Cache.cacheDAOImpl
        Dim p = cache.getProductCache(id).Single()
        Assert.Equal(name, p.t_productProperty)
        Assert.Equal(18.0, cache.getProductPriceCache(id))
        Assert.Equal(id, cache.getProductByQuickCache(22, 5))
        ' Position 5 on page 22 is element 4 of the zero-based list.
        Assert.Equal(name, cache.getQuickProductsCache(1, 22)(4).descriptionProperty)
        Assert.Equal("Large", cache.getPizzaSizeCache(id).Single().t_itemProperty)
        Assert.Equal(50, cache.getFloorMapCache().Count)
        Assert.Contains(cache.getStaffCache(), Function(s) s.t_nameProperty = "Admin")
        p.t_IncTax_sProperty = 1
        ' Changing the DTO returned earlier does not change what a fresh read from the cache
        ' gives, so the price is still 18.
        Assert.Equal(18.0, cache.getProductCache(id).Single().t_IncTax_sProperty)
        Assert.Equal("", Db.ErrorsSince(since))
    End Sub
End Class

Public Class PopupTests
    ''' <summary>frmMaintainPopups: a popup, its category and an option with an extra charge; the till reads them from the cache.</summary>
    <Fact>
    Public Sub PopupWithCategoryAndOptionIsKept()
        Db.Ready()
        Dim since = Db.LastError()
        Dim dao As New JALRATIX.DAO.Popups.popupDAOImpl
        Dim popup = Db.Unique("Coffee Popup")
        Assert.Equal(0, dao.checkIfNameExists(0, popup, 0))
        Assert.Equal(1, dao.createpopup(popup))
        ' Level 0 is the popup itself; level 1 holds its categories and level 2 their options,
        ' each keyed to its parent's ID.
        Dim popupID = dao.getpopupID(0, 0, popup)
        Assert.True(popupID > 0)
        Assert.Contains(popup, dao.getpopupList(0, 0))
        Assert.Equal(1, dao.insetIntopopup(1, popupID, "Milk", 0, 0))
        Dim line = dao.getpopupList(1, popupID).Single()
        ' The category list line holds the category ID from index 4 up to "; " and the name after
        ' it, so a line whose ID text is 12 parses to 12 here.
        Dim catID = CInt(line.Substring(4, line.IndexOf("; ") - 4))
        Assert.Equal("Milk", line.Substring(line.IndexOf("; ") + 2))
        Assert.Equal(catID, dao.getpopupID(1, popupID, "Milk"))
        ' The option Soy, placed under the Milk category, carries an extra charge of 0.6.
        Assert.Equal(1, dao.insetIntopopup(2, catID, "Soy", 0.6, 0))
        Assert.Equal({"Soy"}, dao.getpopupList(2, catID).ToArray())
        Assert.Equal(0.6, dao.getPopupPrice(catID, "Soy"))
        Assert.Equal(1, dao.updatePopupLoop(popupID, "Milk", 1))
        Assert.Equal(1, dao.getPopupLoop(popupID, "Milk"))

        Dim cache As New JALRATIX.DAO.Cache.cacheDAOImpl
        ' The three popup caches are loaded only after the rows are saved, so the cache reads
        ' below can find them.
        cache.doPopups() : cache.doPopupCategory() : cache.doPopupSubCategory()
        Assert.Equal(popupID, cache.getpopupIDCache(0, 0, popup))
        Assert.Equal("Milk", cache.getpopupCategoriesCache(popupID).Single().t_nameProperty)
        Assert.Equal(0.6, cache.getpopupSubCategoriesCache(catID).Single().t_extraProperty)
        Assert.Equal("", Db.ErrorsSince(since))
    End Sub
End Class

Public Class PizzaTests
    ''' <summary>frmMaintainProduts' pizza options: sizes, bases and toppings are added, listed and removed; a duplicated product copies them.</summary>
    <Fact>
    Public Sub PizzaOptionsAreKeptAndCopiedWithTheProduct()
        Db.Ready()
        Dim since = Db.LastError()
        Dim dao As New JALRATIX.DAO.Pizza.pizzaDAOImpl
        Dim id = Db.AddProduct(Db.Unique("Supreme"), "Pizza", 20)
        ' Each item is built for this product, with a name and a cost that can be negative, as
        ' Small's -4 is.
        Dim item = Function(n As String, c As Double) New JALRATIX.DTO.Product.customProducts With {.productIDProperty = id, .t_itemProperty = n, .t_itemCostProperty = c}
        Assert.Equal(1, dao.addPizzaSize(item("Small", -4)))
        Assert.Equal(1, dao.addPizzaSize(item("Family", 6)))
        Assert.Equal(1, dao.addPizzaBase(item("Thin", 0)))
        Assert.Equal(1, dao.addPizzaTopping(item("Olives", 1.5)))
        ' Sizes are listed in the order they were added.
        Assert.Equal({"Small", "Family"}, dao.getPizzaSize(id).Select(Function(s) s.t_itemProperty).ToArray())
        Assert.Equal(1.5, dao.getPizzaTopping(id).Single().t_itemCostProperty)
        ' The delete is given a cost of 0 and still removes Small, which was added at -4.
        Assert.Equal(1, dao.deletePizzaSize(item("Small", 0)))
        Assert.Single(dao.getPizzaSize(id))

        Dim productDAO As New JALRATIX.DAO.Product.ProductDAOImpl
        Dim copy = productDAO.duplicateProduct(Db.Unique("Supreme Copy"), id, 1, "")
        ' The copy's ID is expected to be higher than the original's.
        Assert.True(copy > id)
        ' Sizes and bases are copied by their own calls after the product is duplicated; the
        ' topping is not copied here.
        productDAO.duplicatePizzaSize(copy, id)
        productDAO.duplicatePizzaBase(copy, id)
        Assert.Equal("Family", dao.getPizzaSize(copy).Single().t_itemProperty)
        Assert.Equal("Thin", dao.getPizzaBase(copy).Single().t_itemProperty)
        Assert.Equal("", Db.ErrorsSince(since))
    End Sub
End Class

Public Class IngredientTests
    ''' <summary>frmIngredientMain links an ingredient to a product; a sale logs its use (frmMain.createIngredientLog); the reports and the chef's report show it.</summary>
    <Fact>
    Public Sub IngredientUseIsLoggedAndReported()
        Db.Ready()
        Dim since = Db.LastError()
        Dim dao As New JALRATIX.DAO.Ingredients.ingredientDAOImpl
        Dim flour = Db.Unique("Flour")
        Assert.Equal(0, dao.doesIngredientNameExist(flour))
        Assert.Equal(1, dao.addIngredient(New JALRATIX.DTO.Ingredients.ingredientsDTO With {.t_nameProperty = flour, .t_unitProperty = "kg", .t_stockProperty = 10, .t_costProperty = 2}))
        Dim ing = dao.getIngredientByName(flour)
        Assert.True(ing.IDProperty > 0)
        Dim category = Db.Unique("Bakery")
        Dim name = Db.Unique("Focaccia")
        Dim productID = Db.AddProduct(name, category, 8)
        Assert.Equal(1, dao.linkIngProducts(productID, ing.IDProperty, 0.2))
        Assert.Equal({flour & ": 0.2 kg"}, dao.getIngredientUsage(productID).ToArray())
        ' 0.2 kg at a cost of 2 per kg gives 0.4, compared to 6 decimal places.
        Assert.Equal(0.4, dao.getItems(productID).Single().t_ingredientCostProperty, 6)

        Dim orderID = OrderTests.NewOrder("TAKEAWAY: 100", productID, name, 8, 3, 24)
        Dim logs As New List(Of JALRATIX.DTO.Ingredients.ingredientLogDTO) From {
            New JALRATIX.DTO.Ingredients.ingredientLogDTO With {.ingIDProperty = ing.IDProperty, .t_orderIDProperty = orderID, .t_productIDProperty = productID, .t_usageProperty = 0.6}}
        Assert.Equal(1, dao.saveLog(logs, ""))
        ' The logged use of 0.6 is taken from the stock of 10, leaving 9.4.
        Assert.Equal(9.4, dao.getIngredientByName(flour).t_stockProperty, 6)
        ' The report range is today to today, written as yyyy-MM-dd.
        Dim today = Format(Now, "yyyy-MM-dd")
        Dim used = dao.getReportByIngredient(ing.IDProperty, today, today, "Day", flour).Single()
        Assert.Equal(0.6, used.t_usageProperty, 6)
        Assert.Equal("kg", used.t_unitProperty)
        Dim sold = dao.getReportByProduct(today, today).Single(Function(r) r.t_productProperty = name)
        Assert.Equal(3.0, sold.t_qtyProperty)
        Dim chef = dao.getChefsReport(Now).Single(Function(r) r.t_categoryProperty = category)
        Assert.Equal(name, chef.t_productProperty)
        Assert.Equal(3.0, chef.t_qtyProperty)
        Assert.Equal("", Db.ErrorsSince(since))
    End Sub
End Class

Public Class DashboardTests
    ''' <summary>frmDashboard's first page for today holds a sale just made.</summary>
    <Fact>
    Public Sub TodaysDashboardHoldsTheSale()
        Db.Ready()
        Dim since = Db.LastError()
        Dim dao As New JALRATIX.DAO.dashboardDAOImpl
        Dim n = Now
        ' Other sales may already exist today, so the figure before this sale is kept in order to
        ' measure the change.
        Dim before = dao.getPage1SalesTop("", n.Day, n.Month, n.Year)
        Dim category = Db.Unique("Desserts")
        Dim name = Db.Unique("Tiramisu")
        OrderTests.NewOrder("TAKEAWAY: 100", Db.AddProduct(name, category, 11), name, 11, 2, 22)
        Dim after = dao.getPage1SalesTop("", n.Day, n.Month, n.Year)
        Assert.Equal(3, after.Count)
        ' The first row's t_nameProperty is read as a number, and this sale adds 22 (2 at 11) to
        ' it; if the page had not yet returned 3 rows, 0 is used as the starting value.
        Assert.Equal(22.0, after(0).t_nameProperty - If(before.Count = 3, before(0).t_nameProperty, 0), 2)
        Dim product = dao.getPage1TypeSalesByProduct("", n.Day, n.Month, n.Year).Single(Function(p) p.t_productProperty = name)
        Assert.Equal(2.0, product.t_qtyProperty)
        ' The total is compared as text, in the currency format of the current culture.
        Assert.Equal(String.Format("{0:C}", 22), product.t_totalProperty)
        Assert.Contains(dao.getPage1TypeSalesByCategory("", n.Day, n.Month, n.Year), Function(c) c.t_categoryProperty = category)
        Assert.Contains(dao.getPage1TypeSalesByType("", n.Day, n.Month, n.Year), Function(t) t.t_typeProperty = "Cash")
        Assert.Equal("", Db.ErrorsSince(since))
    End Sub
End Class
