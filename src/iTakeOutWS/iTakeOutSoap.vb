' Defines the client-side WCF service contract for a SOAP service, where each operation maps one
' .NET method to one SOAP action. Every operation sends a single request wrapper object and gets
' back a single response wrapper, both from the iTakeOutWS namespace, so what goes over the wire
' is set by those wrapper types rather than by method parameters. Calls are synchronous: a caller
' blocks until the reply arrives, and WCF raises a fault or communication failure as an exception
' from the channel. The contract holds no state of its own, and nothing in it requires calls to
' happen in a set order.
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace iTakeOutWS
    
    ''' <summary>
    ''' ConfigurationName must match the contract name used by the endpoint in the application's
    ''' configuration, or the client cannot find its binding. The GeneratedCode attribute marks this
    ''' contract as produced by service-model tooling, so regenerating the reference replaces any
    ''' edits made by hand.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://elrodex.com.au/iTakeOut", ConfigurationName:="iTakeOutWS.iTakeOutSoap")>  _
    Public Interface iTakeOutSoap
        
        ''' <summary>
        ''' The server dispatches on the Action string, not on the method name. The method can be
        ''' renamed freely, but changing the Action sends the call to a different server operation
        ''' or to none. A ReplyAction of "*" means the reply is not matched against one specific
        ''' action value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/doGetStore", ReplyAction:="*")>  _
        Function doGetStore(ByVal request As JALRATIX.iTakeOutWS.doGetStoreRequest) As JALRATIX.iTakeOutWS.doGetStoreResponse
        
        ''' <summary>
        ''' The request and response are paired wrapper types. Changing a field in one of them
        ''' changes the SOAP body for this operation only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/doValidatePickUpOrDelivery", ReplyAction:="*")>  _
        Function doValidatePickUpOrDelivery(ByVal request As JALRATIX.iTakeOutWS.doValidatePickUpOrDeliveryRequest) As JALRATIX.iTakeOutWS.doValidatePickUpOrDeliveryResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/doMemberLogin", ReplyAction:="*")>  _
        Function doMemberLogin(ByVal request As JALRATIX.iTakeOutWS.doMemberLoginRequest) As JALRATIX.iTakeOutWS.doMemberLoginResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/doResendPassword", ReplyAction:="*")>  _
        Function doResendPassword(ByVal request As JALRATIX.iTakeOutWS.doResendPasswordRequest) As JALRATIX.iTakeOutWS.doResendPasswordResponse
        
        ''' <summary>
        ''' doGetCategories and getCategories at the lower operation have separate actions and
        ''' separate wrapper types. Their results cannot be swapped without mapping one type to the
        ''' other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/doGetCategories", ReplyAction:="*")>  _
        Function doGetCategories(ByVal request As JALRATIX.iTakeOutWS.doGetCategoriesRequest) As JALRATIX.iTakeOutWS.doGetCategoriesResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/doGetProducts", ReplyAction:="*")>  _
        Function doGetProducts(ByVal request As JALRATIX.iTakeOutWS.doGetProductsRequest) As JALRATIX.iTakeOutWS.doGetProductsResponse
        
        ''' <summary>
        ''' doPlaceOrderCustomer and doPlaceOrder are distinct actions with their own request types,
        ''' so a caller picks between them by which wrapper it builds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/doPlaceOrderCustomer", ReplyAction:="*")>  _
        Function doPlaceOrderCustomer(ByVal request As JALRATIX.iTakeOutWS.doPlaceOrderCustomerRequest) As JALRATIX.iTakeOutWS.doPlaceOrderCustomerResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/doPlaceOrder", ReplyAction:="*")>  _
        Function doPlaceOrder(ByVal request As JALRATIX.iTakeOutWS.doPlaceOrderRequest) As JALRATIX.iTakeOutWS.doPlaceOrderResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/doGetOrder", ReplyAction:="*")>  _
        Function doGetOrder(ByVal request As JALRATIX.iTakeOutWS.doGetOrderRequest) As JALRATIX.iTakeOutWS.doGetOrderResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/doSendFeedback", ReplyAction:="*")>  _
        Function doSendFeedback(ByVal request As JALRATIX.iTakeOutWS.doSendFeedbackRequest) As JALRATIX.iTakeOutWS.doSendFeedbackResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/getMeals", ReplyAction:="*")>  _
        Function getMeals(ByVal request As JALRATIX.iTakeOutWS.getMealsRequest) As JALRATIX.iTakeOutWS.getMealsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/contactUsFromWebsite", ReplyAction:="*")>  _
        Function contactUsFromWebsite(ByVal request As JALRATIX.iTakeOutWS.contactUsFromWebsiteRequest) As JALRATIX.iTakeOutWS.contactUsFromWebsiteResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/getCategories", ReplyAction:="*")>  _
        Function getCategories(ByVal request As JALRATIX.iTakeOutWS.getCategoriesRequest) As JALRATIX.iTakeOutWS.getCategoriesResponse
        
        ''' <summary>
        ''' The "_2" suffix is part of the action string for the next operation. The server must
        ''' expose an operation with exactly that name, and it is unrelated to this one on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/doAddProduct", ReplyAction:="*")>  _
        Function doAddProduct(ByVal request As JALRATIX.iTakeOutWS.doAddProductRequest) As JALRATIX.iTakeOutWS.doAddProductResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/doAddProduct_2", ReplyAction:="*")>  _
        Function doAddProduct_2(ByVal request As JALRATIX.iTakeOutWS.doAddProduct_2Request) As JALRATIX.iTakeOutWS.doAddProduct_2Response
        
        ''' <summary>
        ''' getProductByID, getProductDetails and doGetProducts each use their own wrappers, so the
        ''' shape of a product in one response does not carry over to the others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/getProductByID", ReplyAction:="*")>  _
        Function getProductByID(ByVal request As JALRATIX.iTakeOutWS.getProductByIDRequest) As JALRATIX.iTakeOutWS.getProductByIDResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/getProductDetails", ReplyAction:="*")>  _
        Function getProductDetails(ByVal request As JALRATIX.iTakeOutWS.getProductDetailsRequest) As JALRATIX.iTakeOutWS.getProductDetailsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/updateProductDetails", ReplyAction:="*")>  _
        Function updateProductDetails(ByVal request As JALRATIX.iTakeOutWS.updateProductDetailsRequest) As JALRATIX.iTakeOutWS.updateProductDetailsResponse
        
        ''' <summary>
        ''' getBump, deleteBump, recallBump and getBumpInvoices form a group of four actions under
        ''' the same contract namespace. Each still has its own request type, and none of them
        ''' shares state through this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/getBump", ReplyAction:="*")>  _
        Function getBump(ByVal request As JALRATIX.iTakeOutWS.getBumpRequest) As JALRATIX.iTakeOutWS.getBumpResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/deleteBump", ReplyAction:="*")>  _
        Function deleteBump(ByVal request As JALRATIX.iTakeOutWS.deleteBumpRequest) As JALRATIX.iTakeOutWS.deleteBumpResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/recallBump", ReplyAction:="*")>  _
        Function recallBump(ByVal request As JALRATIX.iTakeOutWS.recallBumpRequest) As JALRATIX.iTakeOutWS.recallBumpResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/getBumpInvoices", ReplyAction:="*")>  _
        Function getBumpInvoices(ByVal request As JALRATIX.iTakeOutWS.getBumpInvoicesRequest) As JALRATIX.iTakeOutWS.getBumpInvoicesResponse
        
        ''' <summary>
        ''' sendNotification also exists on JALRATIX_WSSoap. The two are unrelated operations with
        ''' different namespaces and wrapper types, so each call must go through the matching
        ''' client.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/sendNotification", ReplyAction:="*")>  _
        Function sendNotification(ByVal request As JALRATIX.iTakeOutWS.sendNotificationRequest) As JALRATIX.iTakeOutWS.sendNotificationResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/getPrinterNames", ReplyAction:="*")>  _
        Function getPrinterNames(ByVal request As JALRATIX.iTakeOutWS.getPrinterNamesRequest) As JALRATIX.iTakeOutWS.getPrinterNamesResponse
        
        ''' <summary>
        ''' doLoginBump takes its own wrapper and is separate from doMemberLogin. A result from one
        ''' cannot be passed as input to the other without building a new request object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/doLoginBump", ReplyAction:="*")>  _
        Function doLoginBump(ByVal request As JALRATIX.iTakeOutWS.doLoginBumpRequest) As JALRATIX.iTakeOutWS.doLoginBumpResponse
        
        ''' <summary>
        ''' getBookings, doGetBooking, doAddBooking and updateBooking are four separate actions.
        ''' Because the singular and plural forms use different wrapper types, their results are not
        ''' interchangeable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/getBookings", ReplyAction:="*")>  _
        Function getBookings(ByVal request As JALRATIX.iTakeOutWS.getBookingsRequest) As JALRATIX.iTakeOutWS.getBookingsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/updateBooking", ReplyAction:="*")>  _
        Function updateBooking(ByVal request As JALRATIX.iTakeOutWS.updateBookingRequest) As JALRATIX.iTakeOutWS.updateBookingResponse
        
        ''' <summary>
        ''' doGetStoreHours and doGetStore are separate actions. Hours are not part of the
        ''' doGetStore response unless its wrapper type carries them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/doGetStoreHours", ReplyAction:="*")>  _
        Function doGetStoreHours(ByVal request As JALRATIX.iTakeOutWS.doGetStoreHoursRequest) As JALRATIX.iTakeOutWS.doGetStoreHoursResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/doAddBooking", ReplyAction:="*")>  _
        Function doAddBooking(ByVal request As JALRATIX.iTakeOutWS.doAddBookingRequest) As JALRATIX.iTakeOutWS.doAddBookingResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/iTakeOut/doGetBooking", ReplyAction:="*")>  _
        Function doGetBooking(ByVal request As JALRATIX.iTakeOutWS.doGetBookingRequest) As JALRATIX.iTakeOutWS.doGetBookingResponse
    End Interface
    
End Namespace
