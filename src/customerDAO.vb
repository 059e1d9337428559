' Declares the customer data contract. It covers customer records and search paging, loyalty cards
' and credit, recharges and transactions, saved usual orders, favorites, gift vouchers, points,
' statements and exports. Members take customer IDs, DTOs or search strings, and return Integer
' results, Double amounts, single DTOs or lists of customer and printing DTOs. Any implementing
' class must provide every member with these exact signatures.
Imports JALRATIX.DTO.Customer
Imports JALRATIX.DTO.Printing

Public Interface customerDAO
    ''' <summary>
    ''' addCustomer takes a customerDTO plus a separate SQL string, whereas addCustomerDelivery and
    ''' updateCustomer take the DTO alone.
    ''' </summary>
    Function addCustomer(ByVal theCustomer As customerDTO, ByVal SQLString As String) As Integer
    Function addCustomerDelivery(ByVal theCustomer As customerDTO) As Integer
    Function updateCustomer(ByVal theCustomer As customerDTO) As Integer
    Function deleteCustomer(ByVal CustomerID As Integer) As Integer
    ''' <summary>
    ''' getCustomer uses the same four-parameter paging shape as productDAO.getProduct: a query, an
    ''' option, a nextID and a nextDirection.
    ''' </summary>
    Function getCustomer(ByVal searchQuery As String, ByVal searchOption As String, ByVal nextID As Integer, ByVal nextDirection As Integer) As List(Of customerDTO)
    Function getLastCustomer() As customerDTO
    Function isLoyaltyCardUnique(ByVal loyaltyID As Integer, ByVal currentCustomer As Integer) As Integer
    Function getTotalCreditRemaining(ByVal CustomerID As Integer) As Double
    Function getAllTransactions(ByVal CustomerID As Integer, ByVal since As Integer) As List(Of printLoyaltyTransReportDTO)
    ''' <summary>
    ''' doRecharge and recordTransaction both post a Double amount against a customer ID. Only
    ''' recordTransaction carries an invoice number, and only doRecharge carries the chargeHow
    ''' string.
    ''' </summary>
    Function doRecharge(ByVal CustomerID As Integer, ByVal total As Double, ByVal chargeHow As String) As Integer
    Function recordTransaction(ByVal CustomerID As Integer, ByVal t_invoice As Integer, ByVal total As Double) As Integer
    ''' <summary>
    ''' getAllUsuals is overloaded. This form takes a customer ID and returns usualDTO items, while
    ''' the parameterless form further down returns customerUsualExportDTO items. Visual Basic picks
    ''' the overload by argument count, because overloads may not differ only by return type.
    ''' </summary>
    Function getAllUsuals(ByVal customerID As Integer) As List(Of usualDTO)
    Function saveUsual(ByVal customerID As Integer, ByVal t_orderID As Integer, ByVal t_name As String) As Integer
    Function deleteUsual(ByVal ID As Integer) As Integer
    Function checkOrderID(ByVal t_orderID As Integer) As Integer
    Function anyUsuals() As Integer
    Function checkUsualName(ByVal customerID As Integer, ByVal t_name As String) As Integer
    Function returnAllFavorites(ByVal customerID As Integer) As favoritesDTO
    Function checkIfCustomerExistInFavorite(ByVal customerID As Integer) As Integer
    Function addDefaultCustomerFavorite(ByVal customerID As Integer) As Integer
    ''' <summary>
    ''' The last three parameters omit ByVal, but Visual Basic passes by value by default, so they
    ''' behave like the first two.
    ''' </summary>
    Function setFavorite(ByVal customerID As Integer, ByVal favoriteID As Integer, productID As Integer, productDescription As String, productPrice As Double) As Integer
    Function getInitialCredit(ByVal customerID As Integer) As Double
    Function addVoucher(ByVal theVoucher As giftVoucherDTO, ByVal paidHow As String) As Integer
    Function deleteVoucher(ByVal theID As Integer) As Integer
    Function searchVoucher(ByVal searchBy As Integer, ByVal search As String) As List(Of giftVoucherDTO)
    Function searchVoucherToUse(ByVal search As String) As List(Of giftVoucherDTO)
    Function getCustomerOwings() As List(Of printTillBalanceDTO)
    Function getCustomerOwingsBigReport(ByVal allCustomers As Integer, ByVal customerName As String) As List(Of printSalesReportDTO)
    Function getPoints(ByVal customerID As Integer) As Double
    Function usePoints(ByVal customerID As Integer, ByVal useNow As Double) As Double
    Function getCustomerPointsLog(ByVal customerID As Integer) As List(Of printTillBalanceDTO)
    Function getSalesForCustomer(ByVal customerID As Integer) As Double
    Function exportCustomerStatement(ByVal customerID As Integer) As List(Of customerStatement)
    Function duplicateCustomer(ByVal newName As String, ByVal customerID As Integer) As Integer
    Function exportCustomers() As List(Of customerExcel)
    Function exportVouchers() As List(Of voucherExportDTO)
    ''' <summary>
    ''' Parameterless overload of getAllUsuals: dropping the customerID argument at a call site
    ''' switches the return type to List(Of customerUsualExportDTO).
    ''' </summary>
    Function getAllUsuals() As List(Of customerUsualExportDTO)
    ''' <summary>
    ''' Both SMS members return plain strings rather than DTOs, leaving the content of each entry to
    ''' the implementation.
    ''' </summary>
    Function getSMSCustomers() As List(Of String)
    Function getSMSCustomersBookings() As List(Of String)
    ''' <summary>
    ''' Returns the order ID as a String although order IDs are Integer parameters elsewhere, such
    ''' as checkOrderID, so callers convert it before passing it on.
    ''' </summary>
    Function getLastOrderIDLoyalty(ByVal customerID As Integer) As String
    Function deleteLastOrderIDLoyalty(ByVal customerID As Integer) As Integer
    Function updateCustomerAddress(ByVal customerID As Integer, ByVal line1 As String, ByVal line2 As String) As Integer
    Function returnCustomerDetailsFromBooking(ByVal customerMobile As String) As String
End Interface
