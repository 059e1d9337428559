Imports JALRATIX.DAO.Product
Imports JALRATIX.DTO.Product

''' <summary>
''' Runs the product data-access classes against the test database: adding, changing, searching and
''' deleting products; append buttons and a product's modifiers; category promotions; and homepage
''' category and button slots. Each test calls Db.Ready, takes a Db.LastError mark before any
''' data-access call, and ends by requiring Db.ErrorsSince of that mark to be empty, so an error the
''' code logged instead of throwing still fails the test. Products come from Db.AddProduct with a
''' Db.Unique name, and the returned ID drives the later lookups.
''' </summary>
Public Class ProductTests
    ''' <summary>frmMaintainProduts: save a new product, change it, delete it.</summary>
    <Fact>
    Public Sub ProductIsAddedUpdatedAndDeleted()
        Db.Ready()
        Dim since = Db.LastError()
        Dim dao As New ProductDAOImpl
        Dim name = Db.Unique("Garlic Bread")
        Dim id = Db.AddProduct(name, "Entree", 7.5)
        ' getProduct takes the search value and the label of the field to search by; Single fails
        ' unless exactly one row matches the new ID.
        Dim p = dao.getProduct(CStr(id), "Product ID", 0, 0).Single()
        Assert.Equal(7.5, p.t_IncTax_sProperty)
        Assert.Equal("Entree", p.t_categoryProperty)

        p.t_IncTax_sProperty = 8
        p.t_categoryProperty = "Sides"
        ' The barcode is built from the product ID, so the barcode search below can only find this
        ' product.
        p.t_barcodeProperty = "9300000" & id
        Assert.Equal(1, dao.updateProduct(p, "Bakery Co"))
        ' Reloading by the new barcode proves the barcode was written along with the new price and
        ' category.
        p = dao.getProduct(p.t_barcodeProperty, "Barcode", 0, 0).Single()
        Assert.Equal(8.0, p.t_IncTax_sProperty)
        Assert.Equal("Sides", p.t_categoryProperty)
        Assert.Equal("Bakery Co", dao.getSupplierForProduct(id))
        ' The description search gets a lowercased fragment of the name from its eighth character
        ' on, so it must match part of the name whatever its case.
        Assert.Contains(dao.getProduct(name.Substring(7).ToLower(), "Product Description", 0, 0), Function(x) x.t_productIDProperty = id)

        Assert.True(dao.deleteProduct(id) >= 1)
        Assert.Empty(dao.getProduct(CStr(id), "Product ID", 0, 0))
        Assert.Equal("", Db.ErrorsSince(since))
    End Sub

    ''' <summary>frmManageAppends (append buttons) and frmCustomProduct (a product's modifiers).</summary>
    <Fact>
    Public Sub AppendButtonAndModifiersAreSaved()
        Db.Ready()
        Dim since = Db.LastError()
        Dim dao As New ProductDAOImpl
        ' Append 57 is both the key argument and the DTO's ID; only its item text and cost are
        ' read back.
        Assert.Equal(1, dao.updateAppend(57, New appendDTO With {.IDProperty = 57, .t_itemProperty = "Extra Cheese", .t_costProperty = 1.5, .t_showProperty = 1, .t_colorProperty = 3}))
        Dim appends = dao.getAllAppends()
        ' The list is indexed from zero and expected in ID order from 1, so append 57 sits at
        ' index 56; the count check keeps that index in range.
        Assert.True(appends.Count >= 122)
        Assert.Equal("Extra Cheese", appends(56).t_itemProperty)
        Assert.Equal(1.5, appends(56).t_costProperty)

        Dim id = Db.AddProduct(Db.Unique("Burger"), "Mains", 15)
        Assert.Equal(1, dao.addCustomProductItem(New customProducts With {.productIDProperty = id, .t_itemProperty = "No Onion", .t_itemCostProperty = 0}))
        Assert.Equal(1, dao.addCustomProductItem(New customProducts With {.productIDProperty = id, .t_itemProperty = "Add Bacon", .t_itemCostProperty = 2.5}))
        Dim items = dao.getcustomProductItems(id)
        Assert.Equal({"No Onion", "Add Bacon"}, items.Select(Function(i) i.t_itemProperty).ToArray())
        Assert.Equal(2.5, items(1).t_itemCostProperty)
        Assert.Equal(1, dao.deleteCustomProductItem(New customProducts With {.productIDProperty = id, .t_itemProperty = "No Onion"}))
        Assert.Single(dao.getcustomProductItems(id))
        Assert.Equal("", Db.ErrorsSince(since))
    End Sub

    ''' <summary>frmPromotions and frmMain.doPromotion: every 3rd item of the category is free, counted since the last free one.</summary>
    <Fact>
    Public Sub PromotionCountsTheCustomersItemsSinceItsLastFreeOne()
        Db.Ready()
        Dim since = Db.LastError()
        Dim dao As New ProductDAOImpl
        Dim category = Db.Unique("Pies")
        Dim name = Db.Unique("Pie")
        Dim productID = Db.AddProduct(name, category, 6)
        ' A random customer ID keeps orders and promotion logs from earlier runs out of this
        ' customer's counts.
        Dim customerID = New Random().Next(5000, 900000)
        Assert.Equal(1, dao.createPromotion(3, category, 1))
        Dim promo = dao.getLastPromotion()
        Assert.Equal(category, promo.t_categoryProperty)
        Assert.Equal(3, promo.t_everyProperty)
        Dim start = promo.t_dateProperty
        ' Dates go to the DAO as text: month/day/year with no zero padding on the date parts, then
        ' a 24-hour time.
        Dim startText = start.Month & "/" & start.Day & "/" & start.Year & " " & start.ToString("HH:mm:ss")
        ' With no free item logged for this customer, the DAO returns 1 Jan 1900 rather than
        ' nothing.
        Assert.Equal(#1/1/1900#, dao.getLastPromotionForCustomer(customerID, promo.IDProperty, startText))

        OrderTests.NewOrder("TAKEAWAY: 100", productID, name, 6, 2, 12, customerID)
        ' The order has one line: price 6, quantity 2, total 12. The result is 2, so items are
        ' counted by quantity rather than by line.
        Assert.Equal(2, dao.getCustomerItemsForPromo(customerID, startText, category))

        Assert.Equal(1, dao.addPromotionLog(New promotionLogDTO With {.t_promotionIDProperty = promo.IDProperty, .t_customerIDProperty = customerID, .t_itemProperty = name}))
        Dim lastFree = dao.getLastPromotionForCustomer(customerID, promo.IDProperty, startText)
        ' The logged time may be up to a second before the promotion's start, which leaves room
        ' for time rounding.
        Assert.True(lastFree >= start.AddSeconds(-1))
        Dim freeText = lastFree.Month & "/" & lastFree.Day & "/" & lastFree.Year & " " & lastFree.ToString("HH:mm:ss")
        ' Counting from one second after the logged free item finds nothing, because the order was
        ' placed before it.
        Assert.Equal(0, dao.getCustomerItemsForPromo(customerID, lastFree.AddSeconds(1).ToString("M/d/yyyy HH:mm:ss"), category))
        Assert.Equal("", Db.ErrorsSince(since))
    End Sub
End Class

''' <summary>
''' Saves a homepage category slot and a button slot on one of its pages, and checks that both the
''' product DAO and the quick DAO see them.
''' </summary>
Public Class QuickTests
    ''' <summary>frmUpdateCategory and frmUpdateProduct.saveSlot: a homepage category and one of its buttons.</summary>
    <Fact>
    Public Sub HomepageCategoryAndButtonAreSaved()
        Db.Ready()
        Dim since = Db.LastError()
        Dim dao As New ProductDAOImpl
        Dim quick As New JALRATIX.DAO.Quick.quickDAOImpl
        Dim category = Db.Unique("Drinks")
        Dim name = Db.Unique("Cola")
        Dim productID = Db.AddProduct(name, category, 4)
        Assert.Contains(category, quick.getAllCategories())
        Assert.Contains(quick.getAllProductForCategory(category), Function(x) x.t_productIDProperty = productID)

        Const catID = 23, position = 40
        Assert.Equal(1, dao.updateQuickCategory(New quickCategoriesDTO With {.categoryProperty = category, .t_showProperty = 1}, catID))
        Assert.Equal(category, dao.getQuickCategories(4)(4).categoryProperty)

        ' The slot's stored record is loaded and changed in place, so fields not set here keep
        ' their loaded values.
        Dim slot = dao.getHomegeTextFor(position, catID)
        slot.productIDProperty = productID
        slot.descriptionProperty = name
        slot.colorProperty = "red"
        slot.t_showProperty = 1
        Assert.Equal(1, dao.updateQuickProduct(slot, position, catID))
        Dim page2 = dao.getQuickProducts(2, catID)
        ' A page holds 36 buttons. Position 40 lands at index 4 of page 2 (40 − 36), so positions
        ' count from zero.
        Assert.Equal(36, page2.Count)
        Assert.Equal(name, page2(4).descriptionProperty)
        Assert.Equal(productID, page2(4).productIDProperty)
        Assert.Equal(productID, dao.getProductByQuick(catID, position))
        Assert.Contains(quick.getListByCategoryID(catID), Function(x) x.productIDProperty = productID)

        dao.deleteProduct(productID)
        ' Once the product is deleted, the slot no longer resolves to it and 0 comes back.
        Assert.Equal(0, dao.getProductByQuick(catID, position))
        Assert.Equal("", Db.ErrorsSince(since))
    End Sub
End Class
