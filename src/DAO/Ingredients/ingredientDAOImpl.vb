Imports System.Data.SqlClient
Imports JALRATIX.DTO.Ingredients
Namespace DAO.Ingredients
''' <summary>
''' The kitchen's stock of ingredients (ingredients), how much of each a product uses
''' (ingredientLinks), the labour cost of a product (itemLabour) and what each sold order line used
''' (ingredientLogs), with the reports built from them.
''' </summary>
Public Class ingredientDAOImpl
    Implements ingredientDAO

    ''' <summary>
    ''' Shared select list; isnull turns missing values into '' or 0, so the DTO setters never get
    ''' DBNull. Callers append a where or order by clause.
    ''' </summary>
    Private Const ingredientColumns As String = "select I.ID, isnull(I.t_name, '') as t_name, isnull(I.t_unit, '') as t_unit, isnull(I.t_stock, 0) as t_stock, isnull(I.t_cost, 0) as t_cost from ingredients I"

    Private Function readIngredients(ByVal code As String, ByVal sql As String, ByVal ParamArray values() As Object) As List(Of ingredientsDTO)
        Dim found As New List(Of ingredientsDTO)
        daoCommand.read(code, sql, _
            Sub(r)
                Dim ingredient As New ingredientsDTO
                ingredient.IDProperty = r("ID")
                ingredient.t_nameProperty = r("t_name")
                ingredient.t_unitProperty = r("t_unit")
                ingredient.t_stockProperty = r("t_stock")
                ingredient.t_costProperty = r("t_cost")
                found.Add(ingredient)
            End Sub, values)
        Return found
    End Function

    ''' <summary>Every ingredient (t_productID 0) or those the product uses.</summary>
    Public Function getIngredients(ByVal t_productID As Integer) As List(Of ingredientsDTO) Implements ingredientDAO.getIngredients
        ' 0 works as a sentinel meaning every ingredient, so a product with ID 0 cannot be asked
        ' for.
        If t_productID = 0 Then
            Return readIngredients("IN1", ingredientColumns & " order by I.t_name asc")
        End If
        ' Because of the in subquery, an ingredient linked twice to the product still appears
        ' once.
        Return readIngredients("IN2", ingredientColumns & " where I.ID in (select ingID from ingredientLinks where productID = @p0) order by I.t_name asc", t_productID)
    End Function

    ''' <summary>What one of the product uses, one line per ingredient ("Flour: 0.2 kg").</summary>
    Public Function getIngredientUsage(ByVal t_productID As Integer) As List(Of String) Implements ingredientDAO.getIngredientUsage
        Dim lines As New List(Of String)
        ' Built on getLinkedIngProducts, so lines follow link ID order, and a link whose
        ' ingredient row is gone gives no line.
        For Each link As linkIngProDTO In getLinkedIngProducts(t_productID)
            lines.Add(link.t_nameProperty & ": " & link.t_usageProperty & " " & link.t_unitProperty)
        Next
        Return lines
    End Function

    Public Function addIngredient(ByVal theIngredient As ingredientsDTO) As Integer Implements ingredientDAO.addIngredient
        ' A null name or unit is stored as '', and the result of daoCommand.execute is returned
        ' unchanged.
        Return daoCommand.execute("IN3", "insert into ingredients (t_name, t_unit, t_stock, t_cost) values (@p0, @p1, @p2, @p3)", If(theIngredient.t_nameProperty, ""), If(theIngredient.t_unitProperty, ""), theIngredient.t_stockProperty, theIngredient.t_costProperty)
    End Function

    Public Function updateIngredient(ByVal ingID As Integer, ByVal theIngredient As ingredientsDTO) As Integer Implements ingredientDAO.updateIngredient
        ' ingID goes first because the where clause uses @p0, which shifts the columns to @p1
        ' through @p4. Reordering the values would write the wrong fields.
        Return daoCommand.execute("IN4", "update ingredients set t_name = @p1, t_unit = @p2, t_stock = @p3, t_cost = @p4 where ID = @p0", ingID, If(theIngredient.t_nameProperty, ""), If(theIngredient.t_unitProperty, ""), theIngredient.t_stockProperty, theIngredient.t_costProperty)
    End Function

    Public Function searchIngredients(ByVal t_search As String) As List(Of ingredientsDTO) Implements ingredientDAO.searchIngredients
        ' The trimmed term is wrapped in %, so a blank search matches every non-null name. Any %
        ' or _ typed by the user acts as a wildcard.
        Return readIngredients("IN5", ingredientColumns & " where I.t_name like @p0 order by I.t_name asc", "%" & If(t_search, "").Trim & "%")
    End Function

    ''' <summary>
    ''' Labour is the newest itemLabour row (highest ID). Ingredient cost sums usage times unit cost
    ''' over the links: 0.2 of flour at 3 plus 2 eggs at 0.5 gives 1.6. The text ends inside a where
    ''' clause, so callers append "and ..." or "order by".
    ''' </summary>
    Private Const itemColumns As String = "select P.t_productID, isnull(P.t_product, '') as t_product, isnull(P.t_category, '') as t_category, " & _
        "isnull((select top 1 t_labour from itemLabour where productID = P.t_productID order by ID desc), 0) as t_labour, " & _
        "isnull((select sum(L.t_usage * I.t_cost) from ingredientLinks L, ingredients I where L.ingID = I.ID and L.productID = P.t_productID), 0) as t_ingredientCost from products P where P.t_show = 1"

    ''' <summary>
    ''' Same pattern as readIngredients, giving one itemsDTO per row.
    ''' </summary>
    Private Function readItems(ByVal code As String, ByVal sql As String, ByVal ParamArray values() As Object) As List(Of itemsDTO)
        Dim found As New List(Of itemsDTO)
        daoCommand.read(code, sql, _
            Sub(r)
                Dim item As New itemsDTO
                item.t_productIDProperty = r("t_productID")
                item.t_productProperty = r("t_product")
                item.t_categoryProperty = r("t_category")
                item.t_labourProperty = r("t_labour")
                item.t_ingredientCostProperty = r("t_ingredientCost")
                found.Add(item)
            End Sub, values)
        Return found
    End Function

    ''' <summary>Every visible product (t_productID 0) or that one, with its labour and ingredient
    ''' cost.</summary>
    Public Function getItems(ByVal t_productID As Integer) As List(Of itemsDTO) Implements ingredientDAO.getItems
        If t_productID = 0 Then
            Return readItems("IN6", itemColumns & " order by P.t_product asc")
        End If
        ' Hidden products (t_show not 1) return an empty list even when the ID exists.
        Return readItems("IN7", itemColumns & " and P.t_productID = @p0", t_productID)
    End Function

    Public Function searchItems(ByVal t_search As String) As List(Of itemsDTO) Implements ingredientDAO.searchItems
        ' Same wildcard behaviour as searchIngredients, limited to visible products.
        Return readItems("IN8", itemColumns & " and P.t_product like @p0 order by P.t_product asc", "%" & If(t_search, "").Trim & "%")
    End Function

    ''' <summary>Sets the labour cost of the product.</summary>
    Public Function updateItem(ByVal itemID As Integer, ByVal t_labour As Double) As Integer Implements ingredientDAO.updateItem
        ' Both statements run in one batch, deleting before inserting, so each product keeps a
        ' single labour row. @p0 is used twice but passed once.
        Return daoCommand.execute("IN9", "delete from itemLabour where productID = @p0; insert into itemLabour (productID, t_labour) values (@p0, @p1)", itemID, t_labour)
    End Function

    Public Function getAllIngredients() As List(Of String) Implements ingredientDAO.getAllIngredients
        Dim names As New List(Of String)
        ' Missing names come back as '' rather than being skipped.
        daoCommand.read("IN10", "select isnull(t_name, '') from ingredients order by t_name asc", Sub(r) names.Add(CStr(r(0))))
        Return names
    End Function

    ''' <summary>The ingredient with that name; an empty one (ID 0) when there is none.</summary>
    Public Function getIngredientByName(ByVal t_name As String) As ingredientsDTO Implements ingredientDAO.getIngredientByName
        ' Ordering by ID means the oldest row wins when several ingredients share the trimmed
        ' name.
        Dim found As List(Of ingredientsDTO) = readIngredients("IN11", ingredientColumns & " where I.t_name = @p0 order by I.ID asc", If(t_name, "").Trim)
        If found.Count = 0 Then Return New ingredientsDTO
        Return found(0)
    End Function

    Public Function getLinkedIngProducts(ByVal productID As Integer) As List(Of linkIngProDTO) Implements ingredientDAO.getLinkedIngProducts
        Dim links As New List(Of linkIngProDTO)
        ' The inner join drops links to ingredients that no longer exist, and rows come in link ID
        ' order.
        daoCommand.read("IN12", "select L.ID, L.productID, L.ingID, isnull(I.t_name, '') as t_name, isnull(I.t_unit, '') as t_unit, isnull(L.t_usage, 0) as t_usage from ingredientLinks L, ingredients I where L.ingID = I.ID and L.productID = @p0 order by L.ID asc", _
            Sub(r)
                Dim link As New linkIngProDTO
                link.IDProperty = r("ID")
                link.productIDProperty = r("productID")
                link.ingIDProperty = r("ingID")
                link.t_nameProperty = r("t_name")
                link.t_unitProperty = r("t_unit")
                link.t_usageProperty = r("t_usage")
                links.Add(link)
            End Sub, productID)
        Return links
    End Function

    Public Function linkIngProducts(ByVal productID As Integer, ByVal ingID As Integer, ByVal t_usage As Double) As Integer Implements ingredientDAO.linkIngProducts
        ' Nothing here stops a second link to the same ingredient. doesIngredientExist can answer
        ' that first, and getIngredients would still list the ingredient once.
        Return daoCommand.execute("IN13", "insert into ingredientLinks (productID, ingID, t_usage) values (@p0, @p1, @p2)", productID, ingID, t_usage)
    End Function

    Public Function deleteLink(ByVal linkID As Integer) As Integer Implements ingredientDAO.deleteLink
        ' Deletes by link ID, so only that one row goes even when the pair is linked twice.
        Return daoCommand.execute("IN14", "delete from ingredientLinks where ID = @p0", linkID)
    End Function

    ''' <summary>Sets the stock to what it was plus what was added.</summary>
    Public Function updateStock(ByVal ingID As Integer, ByVal t_was As Double, ByVal t_add As Double) As Integer Implements ingredientDAO.updateStock
        ' The stock is overwritten with t_was + t_add rather than adjusted in SQL: was 5 and add
        ' 2.5 store 7.5, whatever is stored at the time.
        Return daoCommand.execute("IN15", "update ingredients set t_stock = @p1 where ID = @p0", ingID, t_was + t_add)
    End Function

    ''' <summary>How many of the product's links are to an ingredient of that name.</summary>
    Public Function doesIngredientExist(ByVal productID As Integer, ByVal ingredientName As String) As Integer Implements ingredientDAO.doesIngredientExist
        ' The name is trimmed and compared exactly. A null scalar becomes 0, so callers get a
        ' count, not a yes or no.
        Return CInt(If(daoCommand.value("IN16", "select count(*) from ingredientLinks L, ingredients I where L.ingID = I.ID and L.productID = @p0 and I.t_name = @p1", productID, If(ingredientName, "").Trim), 0))
    End Function

    Public Function doesIngredientNameExist(ByVal ingredientName As String) As Integer Implements ingredientDAO.doesIngredientNameExist
        Return CInt(If(daoCommand.value("IN17", "select count(*) from ingredients where t_name = @p0", If(ingredientName, "").Trim), 0))
    End Function

    ''' <summary>Logs what the order used, takes it off the ingredients' stock and runs the
    ''' product stock updates the till built. Returns how many uses were logged.</summary>
    Public Function saveLog(ByVal logDTO As List(Of ingredientLogDTO), ByVal updateStockSQL As String) As Integer Implements ingredientDAO.saveLog
        ' Counts only the uses whose batch reports affected rows.
        Dim saved As Integer = 0
        For Each used As ingredientLogDTO In logDTO
            ' Each use is logged and deducted in one batch, with @p3 serving both statements. Null
            ' stock counts as 0, so stock can go below zero: 0.2 used from nothing gives -0.2. The
            ' log time comes from the server's clock.
            If daoCommand.execute("IN18", "insert into ingredientLogs (ingID, t_orderID, t_productID, t_usage, t_date) values (@p0, @p1, @p2, @p3, {fn now()}); update ingredients set t_stock = isnull(t_stock, 0) - @p3 where ID = @p0", _
                used.ingIDProperty, used.t_orderIDProperty, used.t_productIDProperty, used.t_usageProperty) > 0 Then saved += 1
        Next
        ' The stock SQL is run as given, only when it is not blank and only after every use is
        ' logged. Its result is not counted in the return value.
        If If(updateStockSQL, "").Trim <> "" Then
            daoCommand.execute("IN19", updateStockSQL)
        End If
        Return saved
    End Function

    ''' <summary>How much of the ingredient was used in each day, week (from Monday) or month from
    ''' fromDate to toDate (yyyy-MM-dd, both included).</summary>
    Public Function getReportByIngredient(ByVal ingID As Integer, ByVal fromDate As String, ByVal toDate As String, ByVal per As String, ByVal ingName As String) As List(Of reportByIngredientDTO) Implements ingredientDAO.getReportByIngredient
        Dim report As New List(Of reportByIngredientDTO)
        Dim unit As String = ""
        ' If the ingredient is not found, the unit stays ''.
        daoCommand.read("IN20", "select isnull(t_unit, '') from ingredients where ID = @p0", Sub(r) unit = CStr(r(0)), ingID)
        ' The upper bound is the day after toDate with a strict less-than, so logs at any time on
        ' toDate are included.
        daoCommand.read("IN21", "select t_date, isnull(t_usage, 0) as t_usage from ingredientLogs where ingID = @p0 and t_date >= @p1 and t_date < @p2 order by t_date asc", _
            Sub(r)
                Dim theDate As Date = r("t_date")
                Dim period As String
                If LCase(per) = "week" Then
                    ' (DayOfWeek + 6) Mod 7 counts days since Monday: Sunday 0 gives 6, Monday 1
                    ' gives 0 and Wednesday 3 gives 2. Every date is therefore labelled with its
                    ' week's Monday.
                    period = "Week of " & Format(theDate.AddDays(-((theDate.DayOfWeek + 6) Mod 7)), "dd MMM yyyy")
                ElseIf LCase(per) = "month" Then
                    period = Format(theDate, "MMM yyyy")
                Else
                    ' Any per other than week or month, in any letter case, gives daily lines.
                    period = Format(theDate, "dd MMM yyyy")
                End If
                ' Rows arrive sorted by date, so equal labels are adjacent. A new label opens a
                ' line, and the rows after it add to the last line. Periods with no use get no
                ' line.
                If report.Count = 0 OrElse report(report.Count - 1).t_periodProperty <> period Then
                    Dim line As New reportByIngredientDTO
                    line.t_periodProperty = period
                    line.t_nameProperty = ingName
                    line.t_unitProperty = unit
                    report.Add(line)
                End If
                report(report.Count - 1).t_usageProperty += CDbl(r("t_usage"))
            End Sub, ingID, fromDate, Format(CDate(toDate).AddDays(1), "yyyy-MM-dd"))
        Return report
    End Function

    ''' <summary>Each product sold from fromDate to toDate (yyyy-MM-dd, both included) with its
    ''' sales and what it cost in ingredients and labour.</summary>
    Public Function getReportByProduct(ByVal fromDate As String, ByVal toDate As String) As List(Of reportByProductDTO) Implements ingredientDAO.getReportByProduct
        ' Unit cost per product is labour plus ingredient cost from getItems(0). Only visible
        ' products have one, and today's costs are applied to past sales.
        Dim costs As New Dictionary(Of Integer, Double)
        For Each item As itemsDTO In getItems(0)
            costs(item.t_productIDProperty) = item.t_labourProperty + item.t_ingredientCostProperty
        Next
        Dim report As New List(Of reportByProductDTO)
        ' Same inclusive date range as getReportByIngredient. Lines are grouped by product ID,
        ' with max picking one description when a product's lines differ.
        daoCommand.read("IN22", "select I.t_productID, max(I.t_dsca) as t_dsca, sum(I.t_qana) as t_qana, sum(I.t_amta) as t_amta from orderItems I, orders O where I.t_orderID = O.t_orderID and O.t_show = 1 and O.t_date >= @p0 and O.t_date < @p1 group by I.t_productID order by max(I.t_dsca) asc", _
            Sub(r)
                Dim line As New reportByProductDTO
                line.t_productProperty = CStr(r("t_dsca"))
                line.t_qtyProperty = CDbl(r("t_qana"))
                ' t_amta is used without tax, unlike the dashboard totals.
                line.t_salesProperty = CDbl(r("t_amta"))
                ' Products missing from costs get no cost set. Otherwise the cost is unit cost
                ' times quantity: labour 2 and ingredients 1.6 over 5 sold give 18.
                If costs.ContainsKey(CInt(r("t_productID"))) Then line.t_costProperty = costs(CInt(r("t_productID"))) * line.t_qtyProperty
                report.Add(line)
            End Sub, fromDate, Format(CDate(toDate).AddDays(1), "yyyy-MM-dd"))
        Return report
    End Function

    ''' <summary>How many of each product were sold on the day, by category.</summary>
    Public Function getChefsReport(ByVal theDate As Date) As List(Of chefReportDTO) Implements ingredientDAO.getChefsReport
        Dim report As New List(Of chefReportDTO)
        ' Same whole-day filter as the dashboard, with year, month and day passed as @p0 to @p2.
        ' Lines without a product row are dropped by the join.
        daoCommand.read("IN23", "select isnull(P.t_category, '') as t_category, I.t_dsca, sum(I.t_qana) as t_qana from orderItems I, orders O, products P where I.t_orderID = O.t_orderID and I.t_productID = P.t_productID and O.t_show = 1 " & _
            "and year(O.t_date) = @p0 and month(O.t_date) = @p1 and day(O.t_date) = @p2 group by P.t_category, I.t_dsca order by P.t_category asc, I.t_dsca asc", _
            Sub(r)
                Dim line As New chefReportDTO
                line.t_categoryProperty = CStr(r("t_category"))
                line.t_productProperty = CStr(r("t_dsca"))
                line.t_qtyProperty = CDbl(r("t_qana"))
                ' Every line carries the same day, formatted as a long date in the current
                ' culture.
                line.t_dateProperty = FormatDateTime(theDate, DateFormat.LongDate)
                report.Add(line)
            End Sub, theDate.Year, theDate.Month, theDate.Day)
        Return report
    End Function
End Class
End Namespace
