' Declares report queries for till balance, stock, sales in many groupings, payment types,
' discounts, deleted orders, wages, loyalty and transactions. Each returns a list of printing DTOs
' or a single figure. Most take a from and to date as strings, while the till reports key on IDs
' and a starting date string, and the weekly report takes year, month and day integers.
' Implementations must supply every member, including both overloads of
' printSalesReportByCategory.
Imports JALRATIX.DTO.Printing
Imports JALRATIX.DTO.Order

Public Interface printDAO
    ''' <summary>
    ''' printTillReport and printTillReportAdvanced share their first four parameters, and only
    ''' printTillReport takes the OtherTill Integer.
    ''' </summary>
    Function printTillReport(ByVal lastID As Integer, ByVal startingDate As String, ByVal fromID As Integer, ByVal paymentID As Integer, ByVal OtherTill As Integer) As List(Of printTillBalanceDTO)
    Function printTillReportAdvanced(ByVal lastID As Integer, ByVal startingDate As String, ByVal fromID As Integer, ByVal paymentID As Integer) As List(Of printTillBalanceDTO)
    ''' <summary>
    ''' showAll is an Integer flag on both stock reports, which differ only in their result DTO.
    ''' </summary>
    Function printStockReport(ByVal fromDate As String, ByVal toDate As String, ByVal showAll As Integer) As List(Of printStockReportDTO)
    Function printStockAllReport(ByVal fromDate As String, ByVal toDate As String, ByVal showAll As Integer) As List(Of printStockAllReportDTO)

    Function printSalesReport(ByVal fromDate As String, ByVal toDate As String, ByVal t_option As Integer) As List(Of printSalesReportDTO)
    Function printPaymentTypeReport(ByVal fromDate As String, ByVal toDate As String) As List(Of printPaymentTypeReportDTO)
    ''' <summary>
    ''' printSalesReportByCategory is overloaded: this form takes only the date range, and the next
    ''' adds an option Integer and a category string. Visual Basic picks the overload by argument
    ''' count, so a call with two arguments always reaches this form.
    ''' </summary>
    Function printSalesReportByCategory(ByVal fromDate As String, ByVal toDate As String) As List(Of printSalesReportDTO)
    Function printSalesReportByCategory(ByVal fromDate As String, ByVal toDate As String, ByVal t_option As Integer, ByVal t_cat As String) As List(Of printSalesReportDTO)

    Function getNumberOfPeopleBetweenID(ByVal fromDate As String, ByVal toDate As String) As Integer

    Function printDiscountNotes(ByVal fromDate As String, ByVal toDate As String) As List(Of printStaffDiscountDTO)
    Function printSalesReportByDriver(ByVal fromDate As String, ByVal toDate As String) As List(Of printSalesReportDTO)
    Function printSalesReportByHour(ByVal fromDate As String, ByVal toDate As String) As List(Of printSalesReportDTO)
    ''' <summary>
    ''' The _1 and _2 variants of the owner and loyalty reports have identical signatures, so only
    ''' the name tells them apart to a caller.
    ''' </summary>
    Function printSalesReportForOwner_1(ByVal fromDate As String, ByVal toDate As String) As List(Of printSalesReportDTO)
    Function printSalesReportForOwner_2(ByVal fromDate As String, ByVal toDate As String) As List(Of printSalesReportDTO)
    Function printCustomerSalesReport(ByVal fromDate As String, ByVal toDate As String) As List(Of printCustomerSalesReportDTO)

    Function printSalesReportGiftVoucher(ByVal fromDate As String, ByVal toDate As String) As List(Of printSalesReportDTO)
    Function printSalesReportByCustomer(ByVal fromDate As String, ByVal toDate As String) As List(Of printSalesReportDTO)
    Function printDeletedOrders(ByVal fromDate As String, ByVal toDate As String) As List(Of printSalesReportDTO)
    ''' <summary>
    ''' Takes year, month and day in that order, the reverse of the day, month, year order used by
    ''' dashboardDAO.
    ''' </summary>
    Function printWeeklyReport(ByVal theYear As Integer, ByVal theMonth As Integer, ByVal theDay As Integer) As List(Of printTillBalanceDTO)
    Function printPaymentType(ByVal fromDate As String, ByVal toDate As String) As List(Of printSalesReportDTO)

    Function printTillWages(ByVal fromDate As String, ByVal toDate As String) As List(Of printSalesReportDTO)
    ''' <summary>
    ''' getTotalDiscount_ByOrder and getTotalDiscount_ByItem both take a lastID rather than date
    ''' strings, like the till reports.
    ''' </summary>
    Function getTotalDiscount_ByOrder(ByVal lastID As Integer) As Double
    Function getTotalDiscount_ByItem(ByVal lastID As Integer) As Double
    Function printCustomerLoyaltyReport_1(ByVal fromDate As String, ByVal toDate As String) As List(Of printCustomerLoyaltyReportDTO)
    Function printCustomerLoyaltyReport_2(ByVal fromDate As String, ByVal toDate As String) As List(Of printCustomerLoyaltyReportDTO)
    Function printAllTransactions(ByVal fromDate As String, ByVal toDate As String) As List(Of allTransactionsExcelDTO)

    ''' <summary>
    ''' getTillReportCovers returns an Integer and getTillReportTotal a Double for the same
    ''' takeawayOrTable and paymentID arguments.
    ''' </summary>
    Function getTillReportCovers(ByVal takeawayOrTable As Integer, ByVal paymentID As Integer) As Integer
    Function getTillReportTotal(ByVal takeawayOrTable As Integer, ByVal paymentID As Integer) As Double


End Interface
