Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports JALRATIX.DTO.SimplyTouchForTakeaway

''' <summary>
''' Round-trips the settings, floor-map, till, activation, kitchen-display, delivery-address and
''' online-ordering data-access classes against the test databases. Each test readies the database
''' through Db.Ready before any DAO call, and the tests that take a Db.LastError mark end by
''' requiring that no error was logged since it. The online-ordering tests write orders straight
''' into a second database named by the iTakeOutConnectionString setting, passing that string to
''' Db.Query, and set Constants.iTakeOut to the order's storeID before the DAO downloads or prints
''' them. The tests that print or raise message boxes run on the till's UI thread through Till.Run
''' or Screens.Run.
''' </summary>
Public Class SimplyTouchTests
    ''' <summary>frmOptions: settings saved are read back.</summary>
    <Fact>
    Public Sub OptionsAreSavedAndReadBack()
        Db.Ready()
        Dim dao As New simplyTouchDAOImpl
        Dim o = dao.getOptions()
        Dim before = o.stockReminderProperty
        ' 1 - before flips the flag between 0 and 1, so the check sees a real change whichever
        ' value was stored.
        o.stockReminderProperty = 1 - before
        ' The apostrophe checks that a quote in the password survives both the save and the
        ' reload.
        o.t_passProperty = "o'pass"
        Assert.Equal(1, dao.updateOptions(o))
        Dim again = dao.getOptions()
        Assert.Equal(1 - before, again.stockReminderProperty)
        Assert.Equal("o'pass", again.t_passProperty)
        ' The original values are put back so other tests see the options unchanged.
        o.stockReminderProperty = before
        o.t_passProperty = ""
        dao.updateOptions(o)
    End Sub

    ''' <summary>frmFloorMap: move a table, save the layout under a name, load it back.</summary>
    <Fact>
    Public Sub FloorMapIsSavedAndLoadedByName()
        Db.Ready()
        Dim dao As New simplyTouchDAOImpl
        Dim map = dao.getFloorMap()
        ' The stored layout has 50 tables, listed from index 0 for table 1.
        Assert.Equal(50, map.Count)
        ' Table 7, moved to x 333 and y 422, is read back at index 6 with its level still 1.
        Assert.Equal(1, dao.updateFloorMap(7, 333, 422))
        map = dao.getFloorMap()
        Assert.Equal(333, map(6).theXProperty)
        Assert.Equal(1, map(6).t_levelProperty)

        Dim nick = Db.Unique("Summer")
        ' A fresh nickname reports 0; after the save, the same check reports 1.
        Assert.Equal(0, dao.doesFloorNameExit(nick))
        Dim id = dao.addFloorName(nick)
        Assert.True(id > 0)
        Dim sql = ""
        ' Fifty insert statements are joined into one batch that copies each table's position,
        ' level and style under the new floor ID, so the batch should affect 50 rows.
        For i = 1 To 50
            sql &= "insert into floorMapDetails (theID, tableNumber, theX, theY, t_level, t_style) values (" & id & ", " & i & ", " & map(i - 1).theXProperty & ", " & map(i - 1).theYProperty & ", " & map(i - 1).t_levelProperty & ", " & map(i - 1).t_styleProperty & "); "
        Next
        Assert.Equal(50, dao.addFloorDetails(sql))
        Assert.Contains(nick, dao.getAllMaps())
        Dim saved = dao.getFloorMapByNickname(nick)
        Assert.Equal(50, saved.Count)
        ' Table 7's moved y coordinate comes back in the saved copy.
        Assert.Equal(422, saved(6).theYProperty)
        Assert.Equal(1, dao.doesFloorNameExit(nick))
    End Sub

    ''' <summary>The till: a no-sale with its reason and a till expense show in the till report since a time.</summary>
    <Fact>
    Public Sub TillHistoryAndExpensesAreListedSinceTheTillOpened()
        Db.Ready()
        Dim dao As New simplyTouchDAOImpl
        ' The since-time is set two minutes back so that records added now fall after it.
        Dim opened = Now.AddMinutes(-2)
        ' The since-time is text in the form month/day/year hour:minute:second, with no zero
        ' padding and zero milliseconds.
        Dim since = opened.Month & "/" & opened.Day & "/" & opened.Year & " " & opened.Hour & ":" & opened.Minute & ":" & opened.Second & ".000"
        Dim reason = Db.Unique("Change for float")
        Assert.Equal(1, dao.addTillHistory(New tillHistoryDTO With {.staffIDProperty = 1, .staffNameProperty = "Admin", .t_reasonProperty = reason}))
        Dim notes = Db.Unique("Milk")
        Assert.Equal(1, dao.insertTillExpense("Admin", notes, 12.5, 0))
        ' A till-history row's payment-type text ends with the reason, placed after "Reason: ".
        Assert.Contains(dao.getTillHistory(since), Function(x) x.PaymentTypeProperty.EndsWith("Reason: " & reason))
        ' An expense is listed with the staff name and the notes in brackets as its payment type.
        Dim expense = dao.getTillExpenses(since, 0).Single(Function(x) x.PaymentTypeProperty = "Admin (" & notes & ")")
        ' The amount comes back formatted as currency in the current culture, so the check formats
        ' 12.5 the same way.
        Assert.Equal(String.Format("{0:C}", 12.5), expense.ExpectedProperty)
        ' The expense was added with 0 as its last argument, so asking with 1 leaves it out.
        Assert.DoesNotContain(dao.getTillExpenses(since, 1), Function(x) x.PaymentTypeProperty.Contains(notes))
        Dim later = Now.AddMinutes(5)
        ' A since-time five minutes ahead leaves out the reason just added.
        Assert.DoesNotContain(dao.getTillHistory(later.Month & "/" & later.Day & "/" & later.Year & " " & later.Hour & ":" & later.Minute & ":0.000"), Function(x) x.PaymentTypeProperty.EndsWith(reason))
    End Sub

    ''' <summary>frmActivate: with no licence keys shipped, no key activates the software.</summary>
    <Fact>
    Public Sub ActivationIsRefusedWithoutKeys()
        Db.Ready()
        Dim dao As New simplyTouchDAOImpl
        ' The keys table is empty, so getRandomKey returns 0 and each of the three input pairs
        ' below yields 0.
        Assert.Empty(Db.Query("select ID from keys"))
        Assert.Equal(0, dao.getRandomKey())
        Assert.Equal(0, dao.activateSoftware("0", ""))
        Assert.Equal(0, dao.activateSoftware("1234", "ABCD-EFGH-IJKL"))
        ' Input made of quotes and a comparison that always holds also yields 0.
        Assert.Equal(0, dao.activateSoftware("' or '1'='1", "' or '1'='1"))
    End Sub
End Class

''' <summary>
''' Sends one order's items to kitchen monitor 2, reads them back by table and with no filter, then
''' appends an update to the items text.
''' </summary>
Public Class KitchenDisplayTests
    ''' <summary>frmMain sends a table's items to a kitchen monitor, shows them, and adds an update to them.</summary>
    <Fact>
    Public Sub KitchenOrderIsShownAndUpdated()
        Db.Ready()
        Dim since = Db.LastError()
        Dim name = Db.Unique("Soup")
        Dim table = Db.Unique("K")
        ' The order's table name is "TABLE: " plus a unique suffix; the display filter below is
        ' given only the suffix.
        Dim orderID = OrderTests.NewOrder("TABLE: " & table, Db.AddProduct(name, "Entree", 9), name, 9, 1, 0)
        Dim dao As New JALRATIX.DAO.KitchenDisplay.kitchenDisplayDAOImpl
        ' The second argument is the kitchen monitor number, which is read back as kitchenNumber.
        Assert.Equal(1, dao.addLog(New JALRATIX.DTO.KitchenDisplay.kitchenDisplayDTO With {.dateSentProperty = Now.ToString("HH:mm"),
            .tableNameProperty = "TABLE: " & table, .orderItemsProperty = "1 x " & name, .orderIDProperty = orderID, .staffNameProperty = "Admin"}, 2))
        Dim shown = dao.getKitchenDisplay(0, table).Single()
        Assert.Equal(orderID, shown.orderIDProperty)
        Assert.Equal(2, shown.kitchenNumberProperty)
        Assert.Equal(Now.Date, shown.dateNowProperty.Date)
        ' With an empty table filter, the entry is still listed.
        Assert.Contains(dao.getKitchenDisplay(0, ""), Function(x) x.orderIDProperty = orderID)

        ' Visual Basic does not process escapes in strings, so \r\n here is four literal
        ' characters; the update is appended to the existing items text.
        Assert.Equal(1, dao.updateKitchenDisplay(orderID, "\r\n ** UPDATE BY ADMIN **"))
        Assert.Equal("1 x " & name & "\r\n ** UPDATE BY ADMIN **", dao.getKitchenDisplay(0, table).Single().orderItemsProperty)
        Assert.Equal("", Db.ErrorsSince(since))
    End Sub
End Class

''' <summary>
''' Fills the delivery-address table with four rows over two postcodes, then checks the suburb and
''' street lists for one postcode.
''' </summary>
Public Class DeliveryAddressTests
    ''' <summary>frmMain delivery details: the suburbs of a postcode, then the streets of a suburb.</summary>
    <Fact>
    Public Sub SuburbsAndStreetsAreListedForAPostcode()
        Db.Ready()
        Db.Query("insert into deliveryAddress (t_postcode, t_suburb, t_street) values ('0800', 'Darwin City', 'Smith St'), ('0800', 'Darwin City', 'Mitchell St'), ('0800', 'Larrakeyah', 'Packard Pl'), ('0810', 'Casuarina', 'Trower Rd')")
        Dim dao As New JALRATIX.DAO.Order.deliveryAddressDAOImpl
        Assert.Equal(1, dao.checkIfDeliveryAddressExist())
        ' Both lists are sorted before comparing, so the DAO's order is not relied on. Darwin City
        ' appears once even though it has two rows.
        Assert.Equal({"Darwin City", "Larrakeyah"}, dao.getSuburbNames("0800").OrderBy(Function(x) x).ToArray())
        Assert.Equal({"Mitchell St", "Smith St"}, dao.getStreetNames("0800", "Darwin City").OrderBy(Function(x) x).ToArray())
        ' Postcodes match as text, so "800" does not find "0800".
        Assert.Empty(dao.getSuburbNames("800"))
    End Sub
End Class

''' <summary>
''' Feeds orders into the online site's database and checks that the DAO downloads them into the
''' local database, sets the site's processed flag, splits them into kitchen dockets by printer, and
''' prints them.
''' </summary>
Public Class OnlineOrderingTests
    ''' <summary>frmMain's online-order timer: an order confirmed on the iTakeOut site is downloaded, listed for the kitchen, marked printed.</summary>
    <Fact>
    Public Sub OnlineOrderIsDownloadedAndMarkedPrinted()
        Db.Ready()
        Dim since = Db.LastError()
        ' When Db.Query is given this connection string, it runs against the site's database
        ' instead of the local one.
        Dim site = System.Configuration.ConfigurationManager.AppSettings("iTakeOutConnectionString")
        ' The store ID is set to the storeID the order is inserted with, 77.
        JALRATIX.Common.Constants.iTakeOut = 77
        Dim product = Db.Unique("Pad Thai")
        ' Printer flags 0 and 2 are set, which is why dockets come out below for printers 0 and 2.
        Db.Query("insert into products (t_printer0, t_printer1, t_printer2, t_printer3, t_printer4, t_printer5, t_printer6, t_printer7, t_printer8) values (1, 0, 1, 0, 0, 0, 0, 0, 0)", site)
        Dim productID = CInt(Db.Query("select max(productID) from products", site)(0)(0))
        ' The order is confirmed and not yet processed in store. Its subtotal and total are 18,
        ' matching two items at 9.
        Db.Query("insert into orders (storeID, customerID, t_localCustomerID, t_isProcessedInStore, t_confirmed, t_pickupOrDelivery, t_eta, t_firstname, t_lastname, t_email, t_mobile, t_company, t_line1, t_line2, t_suburb, t_notes, t_paid, t_subTotal, t_delivery, t_total, t_discount, t_delivery_year, t_delivery_month, t_delivery_day, t_delivery_hour, t_delivery_minute, t_order_year, t_order_month, t_order_day, t_order_hour, t_order_minute) " &
                 "values (77, 5, 0, 0, 1, 1, '30 min', 'Ann', 'Lee', 'ann@example.com', '0400999000', '', '1 Smith St', '', 'Darwin City', 'No chilli', 'Cash', 18, 0, 18, 0, 2030, 1, 2, 18, 30, " & Now.Year & ", " & Now.Month & ", " & Now.Day & ", " & Now.Hour & ", " & Now.Minute & ")", site)
        Dim onlineID = CInt(Db.Query("select max(orderID) from orders", site)(0)(0))
        Db.Query("insert into orderItems (orderID, t_productID, t_qty, t_product, t_productPrice, t_productExtras, t_productExtrasPrice) values (" & onlineID & ", " & productID & ", 2, '" & product & "', 9, '', 0)", site)

        Dim dao As New JALRATIX.DAO.OnlineOrdering.onlineOrderingDAOImpl
        ' One order is downloaded, and the site's processed flag for it then reads 1.
        Assert.Equal(1, dao.downloadNewOrders())
        Assert.Equal(1, CInt(Db.Query("select t_isProcessedInStore from orders where orderID = " & onlineID, site)(0)(0)))
        Assert.Equal(18.0, dao.getOnlineOrderTotal(onlineID))
        ' Each kitchen log is a group of lines for one printer; the first line's order ID and
        ' printer ID identify the group.
        Dim dockets = dao.getOnlineOrdersKitchenLogs().Where(Function(l) l(0).onlineOrderIDProperty = onlineID).ToList()
        Assert.Equal({0, 2}, dockets.Select(Function(l) l(0).t_printerIDProperty).ToArray())
        Assert.Equal(product, dockets(0)(0).t_productProperty)
        Assert.Equal(0, dockets(0)(0).t_isPrintedProperty)

        ' After setOrderAsPrinted, every docket of the order reads as printed.
        Assert.Equal(1, dao.setOrderAsPrinted(onlineID))
        Assert.All(dao.getOnlineOrdersKitchenLogs().Where(Function(l) l(0).onlineOrderIDProperty = onlineID), Sub(l) Assert.Equal(1, l(0).t_isPrintedProperty))
        Assert.Equal("", Db.ErrorsSince(since))
    End Sub

    ''' <summary>frmMain's online-order timer (getThenPrintNewOrders): a kitchen docket whose note holds an apostrophe prints, note and all.</summary>
    <Fact>
    Public Sub OnlineDocketWithAnApostropheInItsNotePrints()
        ' The Printouts mark is taken before the run so that only dockets printed afterwards are
        ' searched.
        Dim product = Db.Unique("Pad See Ew")
        Dim before = Printouts.Mark()
        Till.Run(Sub()
                     Db.Ready()
                     Dim site = System.Configuration.ConfigurationManager.AppSettings("iTakeOutConnectionString")
                     JALRATIX.Common.Constants.iTakeOut = 79
                     ' Only printer 1 is flagged.
                     Db.Query("insert into products (t_printer0, t_printer1, t_printer2, t_printer3, t_printer4, t_printer5, t_printer6, t_printer7, t_printer8) values (0, 1, 0, 0, 0, 0, 0, 0, 0)", site)
                     Dim productID = CInt(Db.Query("select max(productID) from products", site)(0)(0))
                     ' The note is written in SQL with a doubled quote, so the site stores Don't
                     ' ring with a single apostrophe.
                     Db.Query("insert into orders (storeID, customerID, t_localCustomerID, t_isProcessedInStore, t_confirmed, t_pickupOrDelivery, t_eta, t_firstname, t_lastname, t_email, t_mobile, t_company, t_line1, t_line2, t_suburb, t_notes, t_paid, t_subTotal, t_delivery, t_total, t_discount, t_delivery_year, t_delivery_month, t_delivery_day, t_delivery_hour, t_delivery_minute, t_order_year, t_order_month, t_order_day, t_order_hour, t_order_minute) " &
                              "values (79, 7, 0, 0, 1, 0, '20 min', 'Kim', 'Wu', 'kim@example.com', '0400333444', '', '', '', '', 'Don''t ring', 'Cash', 14, 0, 14, 0, 2030, 1, 2, 18, 30, " & Now.Year & ", " & Now.Month & ", " & Now.Day & ", " & Now.Hour & ", " & Now.Minute & ")", site)
                     Dim onlineID = CInt(Db.Query("select max(orderID) from orders", site)(0)(0))
                     Db.Query("insert into orderItems (orderID, t_productID, t_qty, t_product, t_productPrice, t_productExtras, t_productExtrasPrice) values (" & onlineID & ", " & productID & ", 1, '" & product & "', 14, '', 0)", site)
                     Call New JALRATIX.DAO.OnlineOrdering.onlineOrderingDAOImpl().getThenPrintNewOrders()
                 End Sub)
        ' Waits for a printout with quantity 1 and the product name; if none is found, the test
        ' fails.
        Dim text As String = Printouts.WaitFor(before, "1* " & product)
        Assert.True(text IsNot Nothing, "no kitchen docket printed")
        Assert.Contains("Notes: Don't ring", text)
    End Sub

    ''' <summary>An order stored here by an earlier download but left unflagged on the iTakeOut site no longer holds up the orders after it (the pass that finds it says so in a message box).</summary>
    <Fact>
    Public Sub OrderStoredButUnflaggedOnlineDoesNotHoldUpNewOrders()
        ' Screens.Run closes the message box the download raises and records its text, so the test
        ' does not block.
        Screens.Run(Sub()
                        Db.Ready()
                        Dim since = Db.LastError()
                        Dim site = System.Configuration.ConfigurationManager.AppSettings("iTakeOutConnectionString")
                        JALRATIX.Common.Constants.iTakeOut = 78
                        Db.Query("insert into products (t_printer0, t_printer1, t_printer2, t_printer3, t_printer4, t_printer5, t_printer6, t_printer7, t_printer8) values (1, 0, 0, 0, 0, 0, 0, 0, 0)", site)
                        Dim productID = CInt(Db.Query("select max(productID) from products", site)(0)(0))
                        ' Each call inserts a confirmed, unprocessed order for store 78 with one
                        ' item and returns its order ID.
                        Dim newOrder = Function(product As String) As Integer
                                           Db.Query("insert into orders (storeID, customerID, t_localCustomerID, t_isProcessedInStore, t_confirmed, t_pickupOrDelivery, t_eta, t_firstname, t_lastname, t_email, t_mobile, t_company, t_line1, t_line2, t_suburb, t_notes, t_paid, t_subTotal, t_delivery, t_total, t_discount, t_delivery_year, t_delivery_month, t_delivery_day, t_delivery_hour, t_delivery_minute, t_order_year, t_order_month, t_order_day, t_order_hour, t_order_minute) " &
                                                    "values (78, 6, 0, 0, 1, 0, '20 min', 'Tom', 'Ng', 'tom@example.com', '0400111222', '', '', '', '', '', 'Cash', 12, 0, 12, 0, 2030, 1, 2, 18, 30, " & Now.Year & ", " & Now.Month & ", " & Now.Day & ", " & Now.Hour & ", " & Now.Minute & ")", site)
                                           Dim id = CInt(Db.Query("select max(orderID) from orders", site)(0)(0))
                                           Db.Query("insert into orderItems (orderID, t_productID, t_qty, t_product, t_productPrice, t_productExtras, t_productExtrasPrice) values (" & id & ", " & productID & ", 1, '" & product & "', 12, '', 0)", site)
                                           Return id
                                       End Function
                        Dim flagged = Function(id As Integer) CInt(Db.Query("select t_isProcessedInStore from orders where orderID = " & id, site)(0)(0))
                        Dim dao As New JALRATIX.DAO.OnlineOrdering.onlineOrderingDAOImpl

                        Dim first = newOrder(Db.Unique("Laksa"))
                        Assert.Equal(1, dao.downloadNewOrders())
                        Assert.Equal(1, dao.checkIfOrderIDinDatabase(first))
                        ' stored here, but the site's flag did not get set
                        Db.Query("update orders set t_isProcessedInStore = 0 where orderID = " & first, site)
                        Dim second = newOrder(Db.Unique("Satay"))
                        ' Two download passes follow. Afterwards, both the earlier order and the
                        ' new one must be flagged on the site and present locally.
                        dao.downloadNewOrders()
                        dao.downloadNewOrders()
                        Assert.Equal(1, flagged(first))
                        Assert.Equal(1, dao.checkIfOrderIDinDatabase(first))
                        Assert.Equal(1, flagged(second))
                        Assert.Equal(1, dao.checkIfOrderIDinDatabase(second))
                        Assert.Equal("", Db.ErrorsSince(since))
                    End Sub)
    End Sub
End Class
