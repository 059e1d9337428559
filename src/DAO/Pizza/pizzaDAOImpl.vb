Imports System.Data.SqlClient
Imports JALRATIX.DTO.Product
Namespace DAO.Pizza
''' <summary>
''' The sizes, bases, toppings, additional items and condiments a pizza (or sandwich) product
''' offers. Each kind has its own table of (productID, t_item, t_itemCost) rows; the cache
''' (cacheDAOImpl.doPizza) reads the same tables for the till.
''' </summary>
Public Class pizzaDAOImpl
    Implements pizzaDAO

    Private Function getItems(ByVal table As String, ByVal productID As Integer) As List(Of customProducts)
        Dim items As New List(Of customProducts)
        ' isnull turns a missing item text into an empty string and a missing cost into 0, so the
        ' property assignments below never receive DBNull.
        daoCommand.read("PZ1", "select productID, isnull(t_item, '') as t_item, isnull(t_itemCost, 0) as t_itemCost from [" & table & "] where productID = @p0", _
            Sub(r)
                Dim item As New customProducts
                item.productIDProperty = r("productID")
                item.t_itemProperty = r("t_item")
                item.t_itemCostProperty = r("t_itemCost")
                items.Add(item)
            End Sub, productID)
        Return items
    End Function

    ''' <summary>
    ''' Returns whatever daoCommand.execute reports for the insert. A Nothing item text is stored as
    ''' an empty string, matching how getItems reads nulls back.
    ''' </summary>
    Private Function addItem(ByVal table As String, ByVal product As customProducts) As Integer
        Return daoCommand.execute("PZ2", "insert into [" & table & "] (productID, t_item, t_itemCost) values (@p0, @p1, @p2)", product.productIDProperty, If(product.t_itemProperty, ""), product.t_itemCostProperty)
    End Function

    ''' <summary>Deletes every row of the product with that item text.</summary>
    Private Function deleteItem(ByVal table As String, ByVal product As customProducts) As Integer
        ' Rows are matched on item text alone, so two rows with the same text but different costs
        ' are removed together. A Nothing item text matches the empty-string rows that addItem
        ' writes for it.
        Return daoCommand.execute("PZ3", "delete from [" & table & "] where productID = @p0 and t_item = @p1", product.productIDProperty, If(product.t_itemProperty, ""))
    End Function

    ''' <summary>
    ''' Each get/add/delete trio below differs only in the table name it passes to the shared
    ''' helpers, so adding a new kind means adding one more trio with its table.
    ''' </summary>
    Public Function getPizzaSize(ByVal productID As Integer) As List(Of customProducts) Implements pizzaDAO.getPizzaSize
        Return getItems("pizzaSize", productID)
    End Function
    Public Function addPizzaSize(ByVal product As customProducts) As Integer Implements pizzaDAO.addPizzaSize
        Return addItem("pizzaSize", product)
    End Function
    Public Function deletePizzaSize(ByVal product As customProducts) As Integer Implements pizzaDAO.deletePizzaSize
        Return deleteItem("pizzaSize", product)
    End Function

    Public Function getPizzaBase(ByVal productID As Integer) As List(Of customProducts) Implements pizzaDAO.getPizzaBase
        Return getItems("pizzaBase", productID)
    End Function
    Public Function addPizzaBase(ByVal product As customProducts) As Integer Implements pizzaDAO.addPizzaBase
        Return addItem("pizzaBase", product)
    End Function
    Public Function deletePizzaBase(ByVal product As customProducts) As Integer Implements pizzaDAO.deletePizzaBase
        Return deleteItem("pizzaBase", product)
    End Function

    ''' <summary>
    ''' The toppings table is named in the plural, pizzaToppings, unlike pizzaSize and pizzaBase; a
    ''' new caller must use this exact name.
    ''' </summary>
    Public Function getPizzaTopping(ByVal productID As Integer) As List(Of customProducts) Implements pizzaDAO.getPizzaTopping
        Return getItems("pizzaToppings", productID)
    End Function
    Public Function addPizzaTopping(ByVal product As customProducts) As Integer Implements pizzaDAO.addPizzaTopping
        Return addItem("pizzaToppings", product)
    End Function
    Public Function deletePizzaTopping(ByVal product As customProducts) As Integer Implements pizzaDAO.deletePizzaTopping
        Return deleteItem("pizzaToppings", product)
    End Function

    Public Function getPizzaAdditional(ByVal productID As Integer) As List(Of customProducts) Implements pizzaDAO.getPizzaAdditional
        Return getItems("pizzaAdditional", productID)
    End Function
    Public Function addPizzaAdditional(ByVal product As customProducts) As Integer Implements pizzaDAO.addPizzaAdditional
        Return addItem("pizzaAdditional", product)
    End Function
    Public Function deletePizzaAdditional(ByVal product As customProducts) As Integer Implements pizzaDAO.deletePizzaAdditional
        Return deleteItem("pizzaAdditional", product)
    End Function

    Public Function getPizzaCondiments(ByVal productID As Integer) As List(Of customProducts) Implements pizzaDAO.getPizzaCondiments
        Return getItems("pizzaCondiments", productID)
    End Function
    Public Function addPizzaCondiments(ByVal product As customProducts) As Integer Implements pizzaDAO.addPizzaCondiments
        Return addItem("pizzaCondiments", product)
    End Function
    Public Function deletePizzaCondiments(ByVal product As customProducts) As Integer Implements pizzaDAO.deletePizzaCondiments
        Return deleteItem("pizzaCondiments", product)
    End Function

    ''' <summary>The names of the additional items the product already has.</summary>
    Public Function getExistingAdditional(ByVal productID As Integer) As List(Of String) Implements pizzaDAO.getExistingAdditional
        ' Built from getPizzaAdditional, so the names follow that query's row order. A name
        ' repeats when the product has the same item twice, and a missing text comes back as an
        ' empty string.
        Dim names As New List(Of String)
        For Each item As customProducts In getPizzaAdditional(productID)
            names.Add(item.t_itemProperty)
        Next
        Return names
    End Function

    ''' <summary>
    ''' Removes every additional item of the product in one statement, whatever their text.
    ''' deletePizzaAdditional, by contrast, removes only the rows matching one item text.
    ''' </summary>
    Public Function deleteExistingAdditional(ByVal productID As Integer) As Integer Implements pizzaDAO.deleteExistingAdditional
        Return daoCommand.execute("PZ4", "delete from [pizzaAdditional] where productID = @p0", productID)
    End Function

    ''' <summary>The additional items of the visible product with that description.</summary>
    Public Function getAllAdditionalFromProduct(ByVal product As String) As List(Of customProducts) Implements pizzaDAO.getAllAdditionalFromProduct
        ' The derived table B holds the IDs of products whose t_product equals the description and
        ' whose t_show is 1. The join then returns their additional rows. When several visible
        ' products share the description, their items come back together in one list. A Nothing
        ' description is sent as an empty string and matches only products stored with that value.
        Dim items As New List(Of customProducts)
        daoCommand.read("PZ5", "select A.productID, isnull(A.t_item, '') as t_item, isnull(A.t_itemCost, 0) as t_itemCost from [pizzaAdditional] A, (select t_productID from products where t_product = @p0 and t_show = 1) B where A.productID = B.t_productID", _
            Sub(r)
                Dim item As New customProducts
                item.productIDProperty = r("productID")
                item.t_itemProperty = r("t_item")
                item.t_itemCostProperty = r("t_itemCost")
                items.Add(item)
            End Sub, If(product, ""))
        Return items
    End Function
End Class
End Namespace
