' Declares the order contract used across payment, table and takeaway handling. It covers creating
' orders and their items, searching and fetching them, payments, tips, discounts, covers, table
' moves, reprints, partial payments, away logs and delete logs. Most members key on an Integer
' order ID or a table name string and return an Integer, a Double amount or lists of order DTOs.
' Every implementing class must supply all of these members, so changing a signature here means
' changing each implementation and its callers.
Imports JALRATIX.DTO.Order

Public Interface orderDAO
    Function addPayment(ByVal payment As paymentDTO, ByVal voucherID As String) As Integer
    Function getPayments(ByVal t_orderID As Integer) As List(Of paymentDTO)
    Function createOrder(ByVal order As orderDTO) As Integer
    ''' <summary>
    ''' Takes two lists of the same DTO type, orderItems and orderItemsNew, which the compiler
    ''' cannot tell apart if swapped.
    ''' </summary>
    Function createOrderItems(ByVal orderItems As List(Of orderItemsDTO), ByVal orderItemsNew As List(Of orderItemsDTO)) As Integer

    Function searchOrder(ByVal searchQuery As String, ByVal searchOption As String) As List(Of orderDTO)
    Function searchUnpaidOrders(ByVal searchQuery As String, ByVal searchOption As String) As List(Of orderDTO)
    Function searchCustomerOrders(ByVal searchQuery As String, ByVal searchOption As String, ByVal customerID As Integer, ByVal unpaidOnly As Integer) As List(Of orderDTO)
    Function getLatestOrders() As List(Of orderDTO)
    ''' <summary>
    ''' Takes a whole SQL string instead of structured values, as ingredientDAO.saveLog does for its
    ''' stock update.
    ''' </summary>
    Function updateBulkStock(ByVal t_sql As String) As Integer
    Function getOrders(ByVal orderID As Integer) As orderDTO
    ''' <summary>
    ''' getOrderItems and getOrderItems_partTwo share one signature: an order ID plus the item ID to
    ''' start from.
    ''' </summary>
    Function getOrderItems(ByVal orderID As Integer, ByVal startingFromOrderItemID As Integer) As List(Of orderItemsDTO)
    ''' <summary>
    ''' getOrderItemsToPrint has the same shape, with its starting point named startingID.
    ''' </summary>
    Function getOrderItemsToPrint(ByVal orderID As Integer, ByVal startingID As Integer) As List(Of orderItemsDTO)
    ''' <summary>
    ''' Gathers items for several invoices at once and returns one flat list, not a list per
    ''' invoice.
    ''' </summary>
    Function getMultiOrderItems(ByVal listOfInvoices As List(Of Integer)) As List(Of orderItemsDTO)

    Function syncGetOrders(ByVal orderID As Integer) As List(Of orderDTO)
    Function syncGetOrderItems(ByVal orderID As Integer) As List(Of orderItemsDTO)
    Function deleteOrder(ByVal orderID As Integer) As Integer
    Function getAllDeletedOrders() As List(Of Integer)

    Function getLastPaymentID() As Integer
    ''' <summary>
    ''' includeDate is an Integer flag rather than a Boolean, and the result is a single String.
    ''' </summary>
    Function getPaymentMethod(ByVal orderID As Integer, ByVal includeDate As Integer) As String
    ''' <summary>
    ''' Date ranges here are strings, unlike dashboardDAO.getTotalDiscount, which takes day, month
    ''' and year integers.
    ''' </summary>
    Function getTotalDiscount(ByVal fromDate As String, ByVal toDate As String) As Double
    Function getUnprintedMobileOrders() As Integer
    Function searchUnprintedOrders(ByVal searchQuery As String, ByVal searchOption As String) As List(Of orderDTO)
    Function updateUnprintedOrderStatus(ByVal orderID As Integer) As Integer

    ''' <summary>
    ''' Returns a String, while getNextAvailableTakeawayID further down takes and returns an
    ''' Integer.
    ''' </summary>
    Function getLastTakeawayID() As String
    Function getOpenRestaurantOrders() As List(Of openOrders)
    Function getOpenTakeawayOrders() As List(Of openOrders)
    Function getOpenRestaurantOrdersForTable(ByVal tableName As String) As List(Of orderDTO)

    ''' <summary>
    ''' getRestaurantTotalOrder and getRestaurantTotalOrderAnyDay share one signature: a table name
    ''' plus an Integer that chooses between table and takeaway.
    ''' </summary>
    Function getRestaurantTotalOrder(ByVal tableName As String, ByVal tableOrTakeaway As Integer) As List(Of paymentRestaurantDTO)
    Function isOrderActive(ByVal orderID As Integer) As Integer

    Function listOfPrintersAffected(ByVal orderID As Integer) As List(Of Integer)
    Function getOrderTotalSummary(ByVal listOfOrders As List(Of Integer), ByVal kitchenOrBar As Integer, ByVal startingFromOrder As Integer) As Double
    Function getOrderItemsByTable(ByVal tableName As String) As List(Of orderItemsDTO)

    ''' <summary>
    ''' updateTableNumbers takes a list of orders and a table given as a string. updateTableNumber
    ''' takes one order and a table given as an Integer.
    ''' </summary>
    Function updateTableNumbers(ByVal listOfOrderIDs As List(Of Integer), ByVal newTable As String) As Integer
    Function getNumberOfPeople(ByVal fromOrderID As Integer) As Integer
    Function updateNumberOfPeople(ByVal orderID As Integer, ByVal newCount As Integer) As Integer
    Function getNumberOfPeopleForTable(ByVal tableID As Integer) As List(Of Integer)
    Function updateTableNumber(ByVal orderID As Integer, ByVal newTable As Integer) As Integer

    Function addAwayLog(ByVal awayLogs As awayLogsDTO) As Integer
    ''' <summary>
    ''' Returns a Date, the same type printAwayLogs takes as its t_date.
    ''' </summary>
    Function getFirstOrder(ByVal tableName As String) As Date
    Function printAwayLogs(ByVal tableNumber As String, ByVal t_date As Date) As List(Of awayLogsDTO)

    Function addDiscountToOrder(ByVal orderID As Integer, ByVal theDiscount As Double) As Integer

    Function addToKitchenMonitor(ByVal t_orderID As Integer, ByVal t_monitor As Integer, ByVal t_text As String, ByVal t_qty As Integer) As Integer

    ''' <summary>
    ''' Carries t_oldAmount and t_amtaNEW as well as t_amta, t_tax and t_amtaIncGst, all Doubles,
    ''' plus an Integer quantity. That makes seven numeric arguments in a row whose order the
    ''' compiler only partly checks.
    ''' </summary>
    Function updateItemFromOrder(ByVal orderID As Integer, ByVal t_dsca As String, ByVal t_amta As Double, ByVal t_tax As Double, ByVal t_amtaIncGst As Double, ByVal t_qty As Integer, ByVal t_oldAmount As Double, ByVal t_amtaNEW As Double) As Integer
    Function addTips(ByVal orderID As Integer, ByVal t_amount As Double) As Integer
    Function getTips(ByVal orderID As Integer) As Double
    Function getDiscount(ByVal orderID As Integer) As Double
    ''' <summary>
    ''' Returns a Double, unlike the Integer results of the other add and insert members here.
    ''' </summary>
    Function insertTyroTransaction(ByVal tyro As tyroDTO) As Double
    Function updateOrderChange(ByVal orderID As Integer, ByVal t_given As Double, ByVal t_change As Double) As Integer
    Function getOrderNotes(ByVal orderID As Integer) As String
    Function getLastPaidTables(ByVal startingFrom As Integer, ByVal tableOrTA As Integer) As List(Of reCallTableDTO)
    Function reOpenInvoice(ByVal orderID As Integer) As Integer
    Function addDiscountNotesToOrder(ByVal orderID As Integer, ByVal theNote As String) As Integer
    ''' <summary>
    ''' Takes GST, discount, total and amount given in one call, while updateOrderChange and
    ''' updateOrderPayment each take a narrower set.
    ''' </summary>
    Function updateOrder(ByVal orderID As Integer, ByVal gst As Double, ByVal discount As Double, ByVal orderTotal As Double, ByVal given As Double) As Integer
    ''' <summary>
    ''' updateOrderGetLastItemID and updateOrderGetLastItemID_2 have identical signatures, so
    ''' callers choose between them by name only.
    ''' </summary>
    Function updateOrderGetLastItemID(ByVal orderID As Integer) As Integer
    Function updateOrderGetLastItemID_2(ByVal orderID As Integer) As Integer
    Function updateOrderPayment(ByVal orderID As Integer, ByVal paid As Double) As Integer
    Function getOrderItems_partTwo(ByVal orderID As Integer, ByVal startingFromOrderItemID As Integer) As List(Of orderItemsDTO)

    ''' <summary>
    ''' Covers are read and written per table name here, whereas getNumberOfPeople and
    ''' updateNumberOfPeople key on an order ID.
    ''' </summary>
    Function getCoversByTable(ByVal tableName As String) As Integer
    Function updateCoversByTable(ByVal tableName As String, ByVal newCovers As Integer) As Integer

    ''' <summary>
    ''' addRePrintTable takes a table name and a count, and addRePrintInvoices takes a table ID with
    ''' a list of invoices. getReprintByID returns an Integer list for one stored ID.
    ''' </summary>
    Function addRePrintTable(ByVal tableName As String, ByVal theCount As Integer) As Integer
    Function addRePrintInvoices(ByVal tableID As Integer, ByVal allInvoices As List(Of Integer)) As Integer
    Function searchReprint() As List(Of rePrintDTO)
    Function getReprintByID(ByVal ID As Integer) As List(Of Integer)

    ''' <summary>
    ''' This is the only member of this interface that returns Object, so callers need a cast or
    ''' conversion before using the result.
    ''' </summary>
    Function addTapDetails(ByVal tableNumber As Integer, ByVal tapName As String, ByVal tapNumber As String) As Object
    ''' <summary>
    ''' nameOrNumber is an Integer selector, and the chosen detail comes back as a String.
    ''' </summary>
    Function getTapDetails(ByVal tableNumber As Integer, ByVal nameOrNumber As Integer) As String
    Function isTakeawayPaid(ByVal orderID As Integer) As Integer
    ''' <summary>
    ''' Takes a list of partialPayDTO entries in one call, while isPartialPayIDExist and
    ''' getPartialPaymentType each look up a single ID.
    ''' </summary>
    Function addPartialPay(ByVal theIDs As List(Of partialPayDTO)) As Integer
    Function isPartialPayIDExist(ByVal theID As Integer) As Integer
    Function addToPrintLog(ByVal tableName As String) As Integer
    Function updateOrderIDforCustomer(ByVal orderID As Integer, ByVal customerID As Integer) As Integer

    Function recordDeleteLog(ByVal orderID As Integer, ByVal theReason As String) As Integer
    Function getPartialPaymentType(ByVal theID As Integer) As Integer
    Function getOpenTakeawayCount() As Integer
    Function getOpenTableCount() As Integer
    Function getTapNameByTable(ByVal tableNumber As Integer) As String
    Function getFirstOrderID(ByVal tableName As String) As Integer
    Function addOrderDiscountNote(ByVal t_orderID As Integer, ByVal orderNote As String) As Integer
    Function deletePrintLogs(ByVal tableName As String, ByVal orderID As Integer) As Integer
    Function returnDiscountNote(ByVal invoice As Integer) As String
    ''' <summary>
    ''' Takes no arguments and returns table names as strings.
    ''' </summary>
    Function returnJalmedorUnpaidTables() As List(Of String)
    Function getRestaurantTotalOrderAnyDay(ByVal tableName As String, ByVal tableOrTakeaway As Integer) As List(Of paymentRestaurantDTO)
    ''' <summary>
    ''' Returns the open table count as a String, alongside the Integer result of getOpenTableCount.
    ''' </summary>
    Function getOpenTableCountString() As String
    Function getNextAvailableTakeawayID(ByVal theLastID As Integer) As Integer
    Function returnPartialPayment(ByVal orderID As Integer) As String
    ''' <summary>
    ''' Takes the same table name as getOrderItemsByTable but returns orderItemsFastDTO entries
    ''' instead of orderItemsDTO.
    ''' </summary>
    Function getOrderItemsByTableFast(ByVal tableName As String) As List(Of orderItemsFastDTO)
    Function deleteMiscItemsFromOrder(ByVal orderID As Integer, ByVal itemName As String) As Integer
    Function checkIfOrderTAorDelivery(ByVal orderID As Integer) As Integer
    ''' <summary>
    ''' Takes no arguments and answers with a String rather than a count or a flag.
    ''' </summary>
    Function anyOrderWithoutItems() As String
End Interface
