''' <summary>
''' Declares schema maintenance members, each returning an Integer. They come in ten check/create
''' pairs covering an orders index, online ordering fields, a delivery table, bookings, waiter POS
''' tables, advanced wages, take-out prices and till report print logs, plus a standalone
''' createRestaurantTables. The pairing lets a caller test a check result before calling its create
''' partner, though nothing here enforces that order.
''' </summary>
Public Interface dbFieldsDAO
    Function createRestaurantTables() As Integer
    Function checkOrdersOrderIDIndex() As Integer
    Function createOrdersOrderIDIndex() As Integer
    Function checkOnlineOrdering() As Integer
    Function createOnlineOrdering() As Integer
    Function checkLocalCustomerIDOnlineOrdering() As Integer
    Function createLocalCustomerIDOnlineOrdering() As Integer
    Function checkDiscountOnlineOrdering() As Integer
    Function createDiscountOnlineOrdering() As Integer
    Function checkDeliveryTable() As Integer
    Function createDeliveryTable() As Integer
    Function checkIsArrivedBooking() As Integer
    Function createIsArrivedBooking() As Integer
    Function checkWaiterPOSTables() As Integer
    Function createWaiterPOSTables() As Integer
    Function checkAdvancedWages() As Integer
    Function createAdvancedWages() As Integer

    Function checkTakeOutPrices() As Integer
    Function createTakeOutPrices() As Integer

    Function checkTillReportPrintLogs() As Integer
    Function createTillReportPrintLogs() As Integer
End Interface
