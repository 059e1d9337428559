' Declares online ordering operations. They cover fetching and printing new orders, reading
' kitchen logs as a list of lists, SMS content and status, and links between website and local
' customers.
Imports JALRATIX.DTO.OnlineOrdering

Public Interface onlineOrderingDAO
    Function downloadNewOrders() As Integer
    Function getOnlineOrdersKitchenLogs() As List(Of List(Of onlineKitchenLogDTO))
    Function setOrderAsPrinted(ByVal orderID As Integer) As Integer
    Function getThenPrintNewOrders() As Integer
    Function getOrderSMSandContent(ByVal orderID As Integer) As List(Of String)
    ''' <summary>
    ''' setOrderAsSMSSent is the only Sub in this interface, so callers get no result back from it.
    ''' </summary>
    Sub setOrderAsSMSSent(ByVal orderID As Integer)
    Function getLink(ByVal customerID As Integer) As Integer
    Function AddLink(ByVal websiteCustomerID As Integer, ByVal customerID As Integer, ByVal accountNow As Double, ByVal itakeOutID As Integer) As Integer
    Function deleteLink(ByVal customerID As Integer) As Integer
    Function checkIfCustomerBelongsToCustomer(ByVal customerID As Integer) As Integer
    Function getOnlineOrderTotal(ByVal orderID As Integer) As Double
End Interface
