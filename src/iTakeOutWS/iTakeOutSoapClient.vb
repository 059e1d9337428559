' Wraps a SOAP service contract in a client proxy. Each operation appears twice: a contract member
' that hands a whole request message to the channel, and a public overload that takes plain
' arguments. The overload builds the request and its body, sends it through the contract member
' and returns the single result field of the response body. All operations share one channel owned
' by the ClientBase base class, which opens on the first call and should be closed or aborted by
' the caller when done. The constructor chosen fixes the binding and address before any call, and
' every call blocks until a reply or fault arrives.
Option Strict Off
Option Explicit On


Namespace iTakeOutWS
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these methods, so set a breakpoint inside
    ''' one to stop there. The class implements the contract interface itself, so an instance can be
    ''' passed wherever iTakeOutSoap is expected, while the inherited Channel is the proxy that
    ''' actually serializes and sends.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class iTakeOutSoapClient
        Inherits System.ServiceModel.ClientBase(Of JALRATIX.iTakeOutWS.iTakeOutSoap)
        Implements JALRATIX.iTakeOutWS.iTakeOutSoap
        
        ''' <summary>
        ''' Reads the one client endpoint configured for this contract in the application
        ''' configuration. ClientBase throws InvalidOperationException when the configuration has no
        ''' such endpoint, or more than one with no way to choose.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Uses the configured endpoint whose name equals endpointConfigurationName, taking both
        ''' binding and address from that entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named entry's binding but replaces its address with this string. This lets one
        ''' configuration entry reach a different host without editing the file.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but an EndpointAddress can also carry identity and address
        ''' headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the channel from code alone and reads no configuration entry. Timeouts, message
        ''' size limits and security must therefore be set on the Binding before it is passed in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Contract member: takes a fully built request message and returns the raw response.
        ''' EditorBrowsable(Advanced) keeps it out of default completion lists, so callers normally
        ''' see only the plain-argument overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function doGetStore(ByVal request As JALRATIX.iTakeOutWS.doGetStoreRequest) As JALRATIX.iTakeOutWS.doGetStoreResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.doGetStore
            ' Channel performs serialization, transport and fault mapping. A SOAP fault surfaces
            ' here as FaultException, and a transport failure as CommunicationException or
            ' TimeoutException. After such a failure the client can be left Faulted, and a new
            ' instance is then needed.
            Return MyBase.Channel.doGetStore(request)
        End Function
        
        ''' <summary>
        ''' Here secret is an Integer, as in most of the storefront operations; the bump,
        ''' product-editing and booking-admin calls below take it as a String. The result is the
        ''' list of store records from the response body.
        ''' </summary>
        Public Function doGetStore(ByVal secret As Integer, ByVal storeID As Integer) As JALRATIX.iTakeOutWS.ArrayOfStores
            Dim inValue As JALRATIX.iTakeOutWS.doGetStoreRequest = New JALRATIX.iTakeOutWS.doGetStoreRequest()
            ' Body is assigned before any field is set, since every field is reached through it.
            inValue.Body = New JALRATIX.iTakeOutWS.doGetStoreRequestBody()
            inValue.Body.secret = secret
            inValue.Body.storeID = storeID
            ' Casting Me to the interface routes the call to whichever member implements
            ' doGetStore on the contract, not to this overload. This holds even where that member
            ' has another name, as getMeals and getProductDetails show.
            Dim retVal As JALRATIX.iTakeOutWS.doGetStoreResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).doGetStore(inValue)
            ' Only the result field is returned; the rest of the response message is dropped here.
            Return retVal.Body.doGetStoreResult
        End Function
        
        ''' <summary>
        ''' Forwards the validation request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function doValidatePickUpOrDelivery(ByVal request As JALRATIX.iTakeOutWS.doValidatePickUpOrDeliveryRequest) As JALRATIX.iTakeOutWS.doValidatePickUpOrDeliveryResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.doValidatePickUpOrDelivery
            Return MyBase.Channel.doValidatePickUpOrDelivery(request)
        End Function
        
        ''' <summary>
        ''' theDate and theTime travel as strings, and no format is imposed or checked on this side.
        ''' The answer comes back as a bare Integer, so its meaning lies with the service.
        ''' </summary>
        Public Function doValidatePickUpOrDelivery(ByVal secret As Integer, ByVal storeID As Integer, ByVal index As Integer, ByVal theDate As String, ByVal theTime As String) As Integer
            Dim inValue As JALRATIX.iTakeOutWS.doValidatePickUpOrDeliveryRequest = New JALRATIX.iTakeOutWS.doValidatePickUpOrDeliveryRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.doValidatePickUpOrDeliveryRequestBody()
            inValue.Body.secret = secret
            inValue.Body.storeID = storeID
            ' index is copied as given, with no range check before sending.
            inValue.Body.index = index
            inValue.Body.theDate = theDate
            inValue.Body.theTime = theTime
            Dim retVal As JALRATIX.iTakeOutWS.doValidatePickUpOrDeliveryResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).doValidatePickUpOrDelivery(inValue)
            Return retVal.Body.doValidatePickUpOrDeliveryResult
        End Function
        
        ''' <summary>
        ''' Forwards the login request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function doMemberLogin(ByVal request As JALRATIX.iTakeOutWS.doMemberLoginRequest) As JALRATIX.iTakeOutWS.doMemberLoginResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.doMemberLogin
            Return MyBase.Channel.doMemberLogin(request)
        End Function
        
        ''' <summary>
        ''' t_email and t_password are sent in the body as given, with no trimming or case change. A
        ''' match comes back as an ArrayOfMembers rather than a single member or a flag.
        ''' </summary>
        Public Function doMemberLogin(ByVal secret As Integer, ByVal storeID As Integer, ByVal t_email As String, ByVal t_password As String) As JALRATIX.iTakeOutWS.ArrayOfMembers
            Dim inValue As JALRATIX.iTakeOutWS.doMemberLoginRequest = New JALRATIX.iTakeOutWS.doMemberLoginRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.doMemberLoginRequestBody()
            inValue.Body.secret = secret
            inValue.Body.storeID = storeID
            inValue.Body.t_email = t_email
            inValue.Body.t_password = t_password
            Dim retVal As JALRATIX.iTakeOutWS.doMemberLoginResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).doMemberLogin(inValue)
            Return retVal.Body.doMemberLoginResult
        End Function
        
        ''' <summary>
        ''' Forwards the resend request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function doResendPassword(ByVal request As JALRATIX.iTakeOutWS.doResendPasswordRequest) As JALRATIX.iTakeOutWS.doResendPasswordResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.doResendPassword
            Return MyBase.Channel.doResendPassword(request)
        End Function
        
        ''' <summary>
        ''' Needs only the store and the email address, and returns the service's Integer status
        ''' unchanged.
        ''' </summary>
        Public Function doResendPassword(ByVal secret As Integer, ByVal storeID As Integer, ByVal t_email As String) As Integer
            Dim inValue As JALRATIX.iTakeOutWS.doResendPasswordRequest = New JALRATIX.iTakeOutWS.doResendPasswordRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.doResendPasswordRequestBody()
            inValue.Body.secret = secret
            inValue.Body.storeID = storeID
            inValue.Body.t_email = t_email
            Dim retVal As JALRATIX.iTakeOutWS.doResendPasswordResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).doResendPassword(inValue)
            Return retVal.Body.doResendPasswordResult
        End Function
        
        ''' <summary>
        ''' Forwards the category request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function doGetCategories(ByVal request As JALRATIX.iTakeOutWS.doGetCategoriesRequest) As JALRATIX.iTakeOutWS.doGetCategoriesResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.doGetCategories
            Return MyBase.Channel.doGetCategories(request)
        End Function
        
        ''' <summary>
        ''' Keyed by an Integer secret and storeID, unlike getCategories further down, which takes a
        ''' String password instead. Both return ArrayOfCategories.
        ''' </summary>
        Public Function doGetCategories(ByVal secret As Integer, ByVal storeID As Integer) As JALRATIX.iTakeOutWS.ArrayOfCategories
            Dim inValue As JALRATIX.iTakeOutWS.doGetCategoriesRequest = New JALRATIX.iTakeOutWS.doGetCategoriesRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.doGetCategoriesRequestBody()
            inValue.Body.secret = secret
            inValue.Body.storeID = storeID
            Dim retVal As JALRATIX.iTakeOutWS.doGetCategoriesResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).doGetCategories(inValue)
            Return retVal.Body.doGetCategoriesResult
        End Function
        
        ''' <summary>
        ''' Forwards the product request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function doGetProducts(ByVal request As JALRATIX.iTakeOutWS.doGetProductsRequest) As JALRATIX.iTakeOutWS.doGetProductsResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.doGetProducts
            Return MyBase.Channel.doGetProducts(request)
        End Function
        
        ''' <summary>
        ''' Fetches a store's products in one call, with no category filter among the arguments.
        ''' </summary>
        Public Function doGetProducts(ByVal secret As Integer, ByVal storeID As Integer) As JALRATIX.iTakeOutWS.ArrayOfProduct
            Dim inValue As JALRATIX.iTakeOutWS.doGetProductsRequest = New JALRATIX.iTakeOutWS.doGetProductsRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.doGetProductsRequestBody()
            inValue.Body.secret = secret
            inValue.Body.storeID = storeID
            Dim retVal As JALRATIX.iTakeOutWS.doGetProductsResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).doGetProducts(inValue)
            Return retVal.Body.doGetProductsResult
        End Function
        
        ''' <summary>
        ''' Forwards the customer request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function doPlaceOrderCustomer(ByVal request As JALRATIX.iTakeOutWS.doPlaceOrderCustomerRequest) As JALRATIX.iTakeOutWS.doPlaceOrderCustomerResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.doPlaceOrderCustomer
            Return MyBase.Channel.doPlaceOrderCustomer(request)
        End Function
        
        ''' <summary>
        ''' The eleven parameters match the first eleven of doPlaceOrder in name and order, so one
        ''' set of customer fields can feed both calls. The Integer result is returned as the
        ''' service sends it.
        ''' </summary>
        Public Function doPlaceOrderCustomer(ByVal secret As Integer, ByVal customerID As Integer, ByVal t_firstname As String, ByVal t_lastname As String, ByVal t_email As String, ByVal t_password As String, ByVal t_mobile As String, ByVal t_company As String, ByVal t_line1 As String, ByVal t_line2 As String, ByVal t_suburb As String) As Integer
            Dim inValue As JALRATIX.iTakeOutWS.doPlaceOrderCustomerRequest = New JALRATIX.iTakeOutWS.doPlaceOrderCustomerRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.doPlaceOrderCustomerRequestBody()
            inValue.Body.secret = secret
            inValue.Body.customerID = customerID
            inValue.Body.t_firstname = t_firstname
            inValue.Body.t_lastname = t_lastname
            inValue.Body.t_email = t_email
            inValue.Body.t_password = t_password
            inValue.Body.t_mobile = t_mobile
            inValue.Body.t_company = t_company
            inValue.Body.t_line1 = t_line1
            inValue.Body.t_line2 = t_line2
            inValue.Body.t_suburb = t_suburb
            Dim retVal As JALRATIX.iTakeOutWS.doPlaceOrderCustomerResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).doPlaceOrderCustomer(inValue)
            Return retVal.Body.doPlaceOrderCustomerResult
        End Function
        
        ''' <summary>
        ''' Forwards the order request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function doPlaceOrder(ByVal request As JALRATIX.iTakeOutWS.doPlaceOrderRequest) As JALRATIX.iTakeOutWS.doPlaceOrderResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.doPlaceOrder
            Return MyBase.Channel.doPlaceOrder(request)
        End Function
        
        ''' <summary>
        ''' Sends the customer fields followed by the order itself. Every parameter is copied into
        ''' the body field of the same name, and nothing is derived or defaulted on this side.
        ''' </summary>
        Public Function doPlaceOrder(ByVal secret As Integer, ByVal customerID As Integer, ByVal t_firstname As String, ByVal t_lastname As String, ByVal t_email As String, ByVal t_password As String, ByVal t_mobile As String, ByVal t_company As String, ByVal t_line1 As String, ByVal t_line2 As String, ByVal t_suburb As String, ByVal storeID As Integer, ByVal t_pickupOrDelivery As Integer, ByVal theDate As String, ByVal theTime As String, ByVal t_notes As String, ByVal t_paid As String, ByVal t_confirmed As Integer, ByVal t_subTotal As Double, ByVal t_delivery As Double, ByVal t_total As Double, ByVal t_productID As JALRATIX.iTakeOutWS.ArrayOfInt, ByVal t_qty As JALRATIX.iTakeOutWS.ArrayOfInt, ByVal t_product As JALRATIX.iTakeOutWS.ArrayOfString, ByVal t_productPrice As JALRATIX.iTakeOutWS.ArrayOfDouble, ByVal t_productExtras As JALRATIX.iTakeOutWS.ArrayOfString, ByVal t_productExtrasPrice As JALRATIX.iTakeOutWS.ArrayOfDouble, ByVal t_localCustomerID As Integer, ByVal t_discount As Double) As Integer
            Dim inValue As JALRATIX.iTakeOutWS.doPlaceOrderRequest = New JALRATIX.iTakeOutWS.doPlaceOrderRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.doPlaceOrderRequestBody()
            inValue.Body.secret = secret
            inValue.Body.customerID = customerID
            inValue.Body.t_firstname = t_firstname
            inValue.Body.t_lastname = t_lastname
            inValue.Body.t_email = t_email
            inValue.Body.t_password = t_password
            inValue.Body.t_mobile = t_mobile
            inValue.Body.t_company = t_company
            inValue.Body.t_line1 = t_line1
            inValue.Body.t_line2 = t_line2
            inValue.Body.t_suburb = t_suburb
            inValue.Body.storeID = storeID
            ' t_pickupOrDelivery is an Integer code passed as given. theDate and theTime are
            ' unparsed strings, as in doValidatePickUpOrDelivery.
            inValue.Body.t_pickupOrDelivery = t_pickupOrDelivery
            inValue.Body.theDate = theDate
            inValue.Body.theTime = theTime
            inValue.Body.t_notes = t_notes
            inValue.Body.t_paid = t_paid
            inValue.Body.t_confirmed = t_confirmed
            ' The money fields are sent independently. For example, a subtotal of 20.50 with a
            ' delivery of 5.00 does not make this code send 25.50; t_total goes out exactly as the
            ' caller passed it, and t_discount is applied nowhere here.
            inValue.Body.t_subTotal = t_subTotal
            inValue.Body.t_delivery = t_delivery
            inValue.Body.t_total = t_total
            ' The six product arrays are forwarded as separate lists and are never compared in
            ' length. Entry n of t_productID, t_qty, t_product and t_productPrice describes one
            ' line only if the caller keeps them aligned.
            inValue.Body.t_productID = t_productID
            inValue.Body.t_qty = t_qty
            inValue.Body.t_product = t_product
            inValue.Body.t_productPrice = t_productPrice
            inValue.Body.t_productExtras = t_productExtras
            inValue.Body.t_productExtrasPrice = t_productExtrasPrice
            ' t_localCustomerID is carried alongside customerID, and this method relates the two
            ' in no way.
            inValue.Body.t_localCustomerID = t_localCustomerID
            inValue.Body.t_discount = t_discount
            Dim retVal As JALRATIX.iTakeOutWS.doPlaceOrderResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).doPlaceOrder(inValue)
            Return retVal.Body.doPlaceOrderResult
        End Function
        
        ''' <summary>
        ''' Forwards the order lookup unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function doGetOrder(ByVal request As JALRATIX.iTakeOutWS.doGetOrderRequest) As JALRATIX.iTakeOutWS.doGetOrderResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.doGetOrder
            Return MyBase.Channel.doGetOrder(request)
        End Function
        
        ''' <summary>
        ''' i and r are copied into body fields of the same names, and the matches come back as an
        ''' ArrayOfOrder.
        ''' </summary>
        Public Function doGetOrder(ByVal secret As Integer, ByVal storeID As Integer, ByVal i As Integer, ByVal r As String) As JALRATIX.iTakeOutWS.ArrayOfOrder
            Dim inValue As JALRATIX.iTakeOutWS.doGetOrderRequest = New JALRATIX.iTakeOutWS.doGetOrderRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.doGetOrderRequestBody()
            inValue.Body.secret = secret
            inValue.Body.storeID = storeID
            inValue.Body.i = i
            inValue.Body.r = r
            Dim retVal As JALRATIX.iTakeOutWS.doGetOrderResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).doGetOrder(inValue)
            Return retVal.Body.doGetOrderResult
        End Function
        
        ''' <summary>
        ''' Forwards the feedback request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function doSendFeedback(ByVal request As JALRATIX.iTakeOutWS.doSendFeedbackRequest) As JALRATIX.iTakeOutWS.doSendFeedbackResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.doSendFeedback
            Return MyBase.Channel.doSendFeedback(request)
        End Function
        
        ''' <summary>
        ''' Carries no secret: only the store, the order number and the free text are sent.
        ''' </summary>
        Public Function doSendFeedback(ByVal storeID As Integer, ByVal t_orderID As Integer, ByVal t_feedback As String) As Integer
            Dim inValue As JALRATIX.iTakeOutWS.doSendFeedbackRequest = New JALRATIX.iTakeOutWS.doSendFeedbackRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.doSendFeedbackRequestBody()
            inValue.Body.storeID = storeID
            inValue.Body.t_orderID = t_orderID
            inValue.Body.t_feedback = t_feedback
            Dim retVal As JALRATIX.iTakeOutWS.doSendFeedbackResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).doSendFeedback(inValue)
            Return retVal.Body.doSendFeedbackResult
        End Function
        
        ''' <summary>
        ''' The implementing function has a different name from the contract member getMeals. Code
        ''' can reach it only through the interface, which is exactly what the overload below does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function iTakeOutWS_iTakeOutSoap_getMeals(ByVal request As JALRATIX.iTakeOutWS.getMealsRequest) As JALRATIX.iTakeOutWS.getMealsResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.getMeals
            Return MyBase.Channel.getMeals(request)
        End Function
        
        ''' <summary>
        ''' Takes only storeID, with no secret.
        ''' </summary>
        Public Function getMeals(ByVal storeID As Integer) As JALRATIX.iTakeOutWS.ArrayOfMeals
            Dim inValue As JALRATIX.iTakeOutWS.getMealsRequest = New JALRATIX.iTakeOutWS.getMealsRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.getMealsRequestBody()
            inValue.Body.storeID = storeID
            ' A plain call to getMeals with this request would not bind to the renamed member, so
            ' the cast to the interface is what makes this path work.
            Dim retVal As JALRATIX.iTakeOutWS.getMealsResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).getMeals(inValue)
            Return retVal.Body.getMealsResult
        End Function
        
        ''' <summary>
        ''' Forwards the contact message unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function contactUsFromWebsite(ByVal request As JALRATIX.iTakeOutWS.contactUsFromWebsiteRequest) As JALRATIX.iTakeOutWS.contactUsFromWebsiteResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.contactUsFromWebsite
            Return MyBase.Channel.contactUsFromWebsite(request)
        End Function
        
        ''' <summary>
        ''' Sends a name, address and message with no store or secret attached, and returns the
        ''' service's Integer status.
        ''' </summary>
        Public Function contactUsFromWebsite(ByVal theName As String, ByVal theEmail As String, ByVal theMessage As String) As Integer
            Dim inValue As JALRATIX.iTakeOutWS.contactUsFromWebsiteRequest = New JALRATIX.iTakeOutWS.contactUsFromWebsiteRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.contactUsFromWebsiteRequestBody()
            inValue.Body.theName = theName
            inValue.Body.theEmail = theEmail
            inValue.Body.theMessage = theMessage
            Dim retVal As JALRATIX.iTakeOutWS.contactUsFromWebsiteResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).contactUsFromWebsite(inValue)
            Return retVal.Body.contactUsFromWebsiteResult
        End Function
        
        ''' <summary>
        ''' Forwards the category request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function getCategories(ByVal request As JALRATIX.iTakeOutWS.getCategoriesRequest) As JALRATIX.iTakeOutWS.getCategoriesResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.getCategories
            Return MyBase.Channel.getCategories(request)
        End Function
        
        ''' <summary>
        ''' Authenticates with a String password instead of the Integer secret that doGetCategories
        ''' uses, and returns the same ArrayOfCategories type.
        ''' </summary>
        Public Function getCategories(ByVal storeID As Integer, ByVal password As String) As JALRATIX.iTakeOutWS.ArrayOfCategories
            Dim inValue As JALRATIX.iTakeOutWS.getCategoriesRequest = New JALRATIX.iTakeOutWS.getCategoriesRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.getCategoriesRequestBody()
            inValue.Body.storeID = storeID
            inValue.Body.password = password
            Dim retVal As JALRATIX.iTakeOutWS.getCategoriesResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).getCategories(inValue)
            Return retVal.Body.getCategoriesResult
        End Function
        
        ''' <summary>
        ''' Forwards the product-creation request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function doAddProduct(ByVal request As JALRATIX.iTakeOutWS.doAddProductRequest) As JALRATIX.iTakeOutWS.doAddProductResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.doAddProduct
            Return MyBase.Channel.doAddProduct(request)
        End Function
        
        ''' <summary>
        ''' secret is a String in this call. The flag parameters are Integers rather than Booleans;
        ''' under Option Strict Off a Boolean argument would still compile, and True would arrive as
        ''' -1, not 1.
        ''' </summary>
        Public Function doAddProduct(ByVal secret As String, ByVal storeIDProperty As Integer, ByVal categoryIDProperty As Integer, ByVal t_productProperty As String, ByVal t_longDescriptionProperty As String, ByVal t_popularProperty As Integer, ByVal t_isMealProperty As Integer, ByVal t_vegeterianProperty As Integer, ByVal t_chilliProperty As Integer, ByVal t_healthyProperty As Integer, ByVal t_gstProperty As Integer, ByVal t_priceProperty As Double, ByVal t_printer0 As Integer, ByVal t_printer1 As Integer, ByVal t_printer2 As Integer, ByVal t_printer3 As Integer, ByVal t_printer4 As Integer, ByVal t_printer5 As Integer, ByVal t_printer6 As Integer, ByVal t_printer7 As Integer, ByVal t_printer8 As Integer) As Integer
            Dim inValue As JALRATIX.iTakeOutWS.doAddProductRequest = New JALRATIX.iTakeOutWS.doAddProductRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.doAddProductRequestBody()
            inValue.Body.secret = secret
            inValue.Body.storeIDProperty = storeIDProperty
            inValue.Body.categoryIDProperty = categoryIDProperty
            inValue.Body.t_productProperty = t_productProperty
            inValue.Body.t_longDescriptionProperty = t_longDescriptionProperty
            ' The flag fields are copied one-to-one in parameter order, so reordering these lines
            ' would not change the message. Reordering the parameters in the signature, however,
            ' would silently swap flags at every call site.
            inValue.Body.t_popularProperty = t_popularProperty
            inValue.Body.t_isMealProperty = t_isMealProperty
            inValue.Body.t_vegeterianProperty = t_vegeterianProperty
            inValue.Body.t_chilliProperty = t_chilliProperty
            inValue.Body.t_healthyProperty = t_healthyProperty
            inValue.Body.t_gstProperty = t_gstProperty
            ' The price goes out as a Double, with no rounding applied here.
            inValue.Body.t_priceProperty = t_priceProperty
            ' t_printer0 through t_printer8 map to body fields with the same index, nine in all.
            ' Adding a printer means changing the signature, this list and the body type together.
            inValue.Body.t_printer0 = t_printer0
            inValue.Body.t_printer1 = t_printer1
            inValue.Body.t_printer2 = t_printer2
            inValue.Body.t_printer3 = t_printer3
            inValue.Body.t_printer4 = t_printer4
            inValue.Body.t_printer5 = t_printer5
            inValue.Body.t_printer6 = t_printer6
            inValue.Body.t_printer7 = t_printer7
            inValue.Body.t_printer8 = t_printer8
            Dim retVal As JALRATIX.iTakeOutWS.doAddProductResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).doAddProduct(inValue)
            Return retVal.Body.doAddProductResult
        End Function
        
        ''' <summary>
        ''' Forwards the second-stage product request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function doAddProduct_2(ByVal request As JALRATIX.iTakeOutWS.doAddProduct_2Request) As JALRATIX.iTakeOutWS.doAddProduct_2Response Implements JALRATIX.iTakeOutWS.iTakeOutSoap.doAddProduct_2
            Return MyBase.Channel.doAddProduct_2(request)
        End Function
        
        ''' <summary>
        ''' xID is passed through as given. The three pairs of arrays (sizes with sizePrices,
        ''' optionTypes with optionTypeDescription, itemExtra with itemExtraPrice) are sent
        ''' unchecked, so matching lengths within each pair rest on the caller.
        ''' </summary>
        Public Function doAddProduct_2(ByVal secret As String, ByVal xID As Integer, ByVal sizes As JALRATIX.iTakeOutWS.ArrayOfString, ByVal sizePrices As JALRATIX.iTakeOutWS.ArrayOfDouble, ByVal optionTypes As JALRATIX.iTakeOutWS.ArrayOfInt, ByVal optionTypeDescription As JALRATIX.iTakeOutWS.ArrayOfString, ByVal itemExtra As JALRATIX.iTakeOutWS.ArrayOfString, ByVal itemExtraPrice As JALRATIX.iTakeOutWS.ArrayOfDouble) As Integer
            Dim inValue As JALRATIX.iTakeOutWS.doAddProduct_2Request = New JALRATIX.iTakeOutWS.doAddProduct_2Request()
            inValue.Body = New JALRATIX.iTakeOutWS.doAddProduct_2RequestBody()
            inValue.Body.secret = secret
            inValue.Body.xID = xID
            inValue.Body.sizes = sizes
            inValue.Body.sizePrices = sizePrices
            inValue.Body.optionTypes = optionTypes
            inValue.Body.optionTypeDescription = optionTypeDescription
            inValue.Body.itemExtra = itemExtra
            inValue.Body.itemExtraPrice = itemExtraPrice
            Dim retVal As JALRATIX.iTakeOutWS.doAddProduct_2Response = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).doAddProduct_2(inValue)
            Return retVal.Body.doAddProduct_2Result
        End Function
        
        ''' <summary>
        ''' Forwards the lookup request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function getProductByID(ByVal request As JALRATIX.iTakeOutWS.getProductByIDRequest) As JALRATIX.iTakeOutWS.getProductByIDResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.getProductByID
            Return MyBase.Channel.getProductByID(request)
        End Function
        
        ''' <summary>
        ''' Despite the operation's name, it takes a category string and returns ArrayOfCategories,
        ''' the same type as the two category calls.
        ''' </summary>
        Public Function getProductByID(ByVal secret As String, ByVal storeID As Integer, ByVal category As String) As JALRATIX.iTakeOutWS.ArrayOfCategories
            Dim inValue As JALRATIX.iTakeOutWS.getProductByIDRequest = New JALRATIX.iTakeOutWS.getProductByIDRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.getProductByIDRequestBody()
            inValue.Body.secret = secret
            inValue.Body.storeID = storeID
            inValue.Body.category = category
            Dim retVal As JALRATIX.iTakeOutWS.getProductByIDResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).getProductByID(inValue)
            Return retVal.Body.getProductByIDResult
        End Function
        
        ''' <summary>
        ''' Like getMeals, the implementing function is renamed, so only the interface cast in the
        ''' overload below reaches it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function iTakeOutWS_iTakeOutSoap_getProductDetails(ByVal request As JALRATIX.iTakeOutWS.getProductDetailsRequest) As JALRATIX.iTakeOutWS.getProductDetailsResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.getProductDetails
            Return MyBase.Channel.getProductDetails(request)
        End Function
        
        ''' <summary>
        ''' Takes only productID, with no store or secret, and returns the details as an
        ''' ArrayOfProduct.
        ''' </summary>
        Public Function getProductDetails(ByVal productID As Integer) As JALRATIX.iTakeOutWS.ArrayOfProduct
            Dim inValue As JALRATIX.iTakeOutWS.getProductDetailsRequest = New JALRATIX.iTakeOutWS.getProductDetailsRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.getProductDetailsRequestBody()
            inValue.Body.productID = productID
            Dim retVal As JALRATIX.iTakeOutWS.getProductDetailsResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).getProductDetails(inValue)
            Return retVal.Body.getProductDetailsResult
        End Function
        
        ''' <summary>
        ''' Forwards the update request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function updateProductDetails(ByVal request As JALRATIX.iTakeOutWS.updateProductDetailsRequest) As JALRATIX.iTakeOutWS.updateProductDetailsResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.updateProductDetails
            Return MyBase.Channel.updateProductDetails(request)
        End Function
        
        ''' <summary>
        ''' Sends the full editable set each time: name, long text, price and show. None of them is
        ''' optional, so a caller changing only the price must still pass the current values of the
        ''' rest.
        ''' </summary>
        Public Function updateProductDetails(ByVal secret As String, ByVal storeID As Integer, ByVal productID As Integer, ByVal product As String, ByVal productLong As String, ByVal price As Double, ByVal show As Integer) As Integer
            Dim inValue As JALRATIX.iTakeOutWS.updateProductDetailsRequest = New JALRATIX.iTakeOutWS.updateProductDetailsRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.updateProductDetailsRequestBody()
            inValue.Body.secret = secret
            inValue.Body.storeID = storeID
            inValue.Body.productID = productID
            inValue.Body.product = product
            inValue.Body.productLong = productLong
            inValue.Body.price = price
            inValue.Body.show = show
            Dim retVal As JALRATIX.iTakeOutWS.updateProductDetailsResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).updateProductDetails(inValue)
            Return retVal.Body.updateProductDetailsResult
        End Function
        
        ''' <summary>
        ''' Forwards the bump list request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function getBump(ByVal request As JALRATIX.iTakeOutWS.getBumpRequest) As JALRATIX.iTakeOutWS.getBumpResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.getBump
            Return MyBase.Channel.getBump(request)
        End Function
        
        ''' <summary>
        ''' Returns the store's bump entries as an ArrayOfBumps, using a String secret.
        ''' </summary>
        Public Function getBump(ByVal secret As String, ByVal storeID As Integer) As JALRATIX.iTakeOutWS.ArrayOfBumps
            Dim inValue As JALRATIX.iTakeOutWS.getBumpRequest = New JALRATIX.iTakeOutWS.getBumpRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.getBumpRequestBody()
            inValue.Body.secret = secret
            inValue.Body.storeID = storeID
            Dim retVal As JALRATIX.iTakeOutWS.getBumpResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).getBump(inValue)
            Return retVal.Body.getBumpResult
        End Function
        
        ''' <summary>
        ''' Forwards the delete request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function deleteBump(ByVal request As JALRATIX.iTakeOutWS.deleteBumpRequest) As JALRATIX.iTakeOutWS.deleteBumpResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.deleteBump
            Return MyBase.Channel.deleteBump(request)
        End Function
        
        ''' <summary>
        ''' Identifies the entry by orderID together with t_monitor, so the same order number on
        ''' another monitor is a separate target.
        ''' </summary>
        Public Function deleteBump(ByVal secret As String, ByVal storeID As Integer, ByVal orderID As Integer, ByVal t_monitor As Integer) As Integer
            Dim inValue As JALRATIX.iTakeOutWS.deleteBumpRequest = New JALRATIX.iTakeOutWS.deleteBumpRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.deleteBumpRequestBody()
            inValue.Body.secret = secret
            inValue.Body.storeID = storeID
            inValue.Body.orderID = orderID
            inValue.Body.t_monitor = t_monitor
            Dim retVal As JALRATIX.iTakeOutWS.deleteBumpResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).deleteBump(inValue)
            Return retVal.Body.deleteBumpResult
        End Function
        
        ''' <summary>
        ''' Forwards the recall request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function recallBump(ByVal request As JALRATIX.iTakeOutWS.recallBumpRequest) As JALRATIX.iTakeOutWS.recallBumpResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.recallBump
            Return MyBase.Channel.recallBump(request)
        End Function
        
        ''' <summary>
        ''' Names only the store and monitor, not an order, so which entry is recalled is decided by
        ''' the service.
        ''' </summary>
        Public Function recallBump(ByVal secret As String, ByVal storeID As Integer, ByVal t_monitor As Integer) As Integer
            Dim inValue As JALRATIX.iTakeOutWS.recallBumpRequest = New JALRATIX.iTakeOutWS.recallBumpRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.recallBumpRequestBody()
            inValue.Body.secret = secret
            inValue.Body.storeID = storeID
            inValue.Body.t_monitor = t_monitor
            Dim retVal As JALRATIX.iTakeOutWS.recallBumpResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).recallBump(inValue)
            Return retVal.Body.recallBumpResult
        End Function
        
        ''' <summary>
        ''' Forwards the invoice request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function getBumpInvoices(ByVal request As JALRATIX.iTakeOutWS.getBumpInvoicesRequest) As JALRATIX.iTakeOutWS.getBumpInvoicesResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.getBumpInvoices
            Return MyBase.Channel.getBumpInvoices(request)
        End Function
        
        ''' <summary>
        ''' Same arguments as getBump but a different result type, ArrayOfBumpInvoices.
        ''' </summary>
        Public Function getBumpInvoices(ByVal secret As String, ByVal storeID As Integer) As JALRATIX.iTakeOutWS.ArrayOfBumpInvoices
            Dim inValue As JALRATIX.iTakeOutWS.getBumpInvoicesRequest = New JALRATIX.iTakeOutWS.getBumpInvoicesRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.getBumpInvoicesRequestBody()
            inValue.Body.secret = secret
            inValue.Body.storeID = storeID
            Dim retVal As JALRATIX.iTakeOutWS.getBumpInvoicesResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).getBumpInvoices(inValue)
            Return retVal.Body.getBumpInvoicesResult
        End Function
        
        ''' <summary>
        ''' Forwards the notification request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function sendNotification(ByVal request As JALRATIX.iTakeOutWS.sendNotificationRequest) As JALRATIX.iTakeOutWS.sendNotificationResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.sendNotification
            Return MyBase.Channel.sendNotification(request)
        End Function
        
        ''' <summary>
        ''' The secret is an Integer, and t_contact and t_content are forwarded as given. The
        ''' renvelixWS iTakeOutUpdateV1 request carries the same fields, with t_code in place of
        ''' secret.
        ''' </summary>
        Public Function sendNotification(ByVal secret As Integer, ByVal t_contact As String, ByVal t_content As String, ByVal orderID As Integer, ByVal storeID As Integer) As Integer
            ' orderID and storeID are sent after the text fields, in the same order the parameters
            ' are declared.
            Dim inValue As JALRATIX.iTakeOutWS.sendNotificationRequest = New JALRATIX.iTakeOutWS.sendNotificationRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.sendNotificationRequestBody()
            inValue.Body.secret = secret
            inValue.Body.t_contact = t_contact
            inValue.Body.t_content = t_content
            inValue.Body.orderID = orderID
            inValue.Body.storeID = storeID
            Dim retVal As JALRATIX.iTakeOutWS.sendNotificationResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).sendNotification(inValue)
            Return retVal.Body.sendNotificationResult
        End Function
        
        ''' <summary>
        ''' Forwards the printer-name request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function getPrinterNames(ByVal request As JALRATIX.iTakeOutWS.getPrinterNamesRequest) As JALRATIX.iTakeOutWS.getPrinterNamesResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.getPrinterNames
            Return MyBase.Channel.getPrinterNames(request)
        End Function
        
        ''' <summary>
        ''' Returns the names as an ArrayOfString. Nothing here ties their positions to the
        ''' t_printer0 through t_printer8 indexes of doAddProduct.
        ''' </summary>
        Public Function getPrinterNames(ByVal secret As Integer, ByVal storeID As Integer) As JALRATIX.iTakeOutWS.ArrayOfString
            Dim inValue As JALRATIX.iTakeOutWS.getPrinterNamesRequest = New JALRATIX.iTakeOutWS.getPrinterNamesRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.getPrinterNamesRequestBody()
            inValue.Body.secret = secret
            inValue.Body.storeID = storeID
            Dim retVal As JALRATIX.iTakeOutWS.getPrinterNamesResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).getPrinterNames(inValue)
            Return retVal.Body.getPrinterNamesResult
        End Function
        
        ''' <summary>
        ''' Forwards the login request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function doLoginBump(ByVal request As JALRATIX.iTakeOutWS.doLoginBumpRequest) As JALRATIX.iTakeOutWS.doLoginBumpResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.doLoginBump
            Return MyBase.Channel.doLoginBump(request)
        End Function
        
        ''' <summary>
        ''' Uses a store and password pair with no secret, and returns the service's Integer answer
        ''' as is.
        ''' </summary>
        Public Function doLoginBump(ByVal storeID As Integer, ByVal password As String) As Integer
            Dim inValue As JALRATIX.iTakeOutWS.doLoginBumpRequest = New JALRATIX.iTakeOutWS.doLoginBumpRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.doLoginBumpRequestBody()
            inValue.Body.storeID = storeID
            inValue.Body.password = password
            Dim retVal As JALRATIX.iTakeOutWS.doLoginBumpResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).doLoginBump(inValue)
            Return retVal.Body.doLoginBumpResult
        End Function
        
        ''' <summary>
        ''' Forwards the booking list request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function getBookings(ByVal request As JALRATIX.iTakeOutWS.getBookingsRequest) As JALRATIX.iTakeOutWS.getBookingsResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.getBookings
            Return MyBase.Channel.getBookings(request)
        End Function
        
        ''' <summary>
        ''' Lists a store's bookings using a String secret.
        ''' </summary>
        Public Function getBookings(ByVal secret As String, ByVal storeID As Integer) As JALRATIX.iTakeOutWS.ArrayOfBookings
            Dim inValue As JALRATIX.iTakeOutWS.getBookingsRequest = New JALRATIX.iTakeOutWS.getBookingsRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.getBookingsRequestBody()
            inValue.Body.secret = secret
            inValue.Body.storeID = storeID
            Dim retVal As JALRATIX.iTakeOutWS.getBookingsResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).getBookings(inValue)
            Return retVal.Body.getBookingsResult
        End Function
        
        ''' <summary>
        ''' Forwards the booking update unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function updateBooking(ByVal request As JALRATIX.iTakeOutWS.updateBookingRequest) As JALRATIX.iTakeOutWS.updateBookingResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.updateBooking
            Return MyBase.Channel.updateBooking(request)
        End Function
        
        ''' <summary>
        ''' confirmed is an Integer sent as given, so any value the caller passes reaches the
        ''' service.
        ''' </summary>
        Public Function updateBooking(ByVal secret As String, ByVal storeID As Integer, ByVal bookingID As Integer, ByVal confirmed As Integer) As Integer
            Dim inValue As JALRATIX.iTakeOutWS.updateBookingRequest = New JALRATIX.iTakeOutWS.updateBookingRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.updateBookingRequestBody()
            inValue.Body.secret = secret
            inValue.Body.storeID = storeID
            inValue.Body.bookingID = bookingID
            inValue.Body.confirmed = confirmed
            Dim retVal As JALRATIX.iTakeOutWS.updateBookingResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).updateBooking(inValue)
            Return retVal.Body.updateBookingResult
        End Function
        
        ''' <summary>
        ''' Forwards the hours request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function doGetStoreHours(ByVal request As JALRATIX.iTakeOutWS.doGetStoreHoursRequest) As JALRATIX.iTakeOutWS.doGetStoreHoursResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.doGetStoreHours
            Return MyBase.Channel.doGetStoreHours(request)
        End Function
        
        ''' <summary>
        ''' The hours come back as a flat ArrayOfInt, and this method does not interpret them.
        ''' </summary>
        Public Function doGetStoreHours(ByVal secret As Integer, ByVal storeID As Integer) As JALRATIX.iTakeOutWS.ArrayOfInt
            Dim inValue As JALRATIX.iTakeOutWS.doGetStoreHoursRequest = New JALRATIX.iTakeOutWS.doGetStoreHoursRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.doGetStoreHoursRequestBody()
            inValue.Body.secret = secret
            inValue.Body.storeID = storeID
            Dim retVal As JALRATIX.iTakeOutWS.doGetStoreHoursResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).doGetStoreHours(inValue)
            Return retVal.Body.doGetStoreHoursResult
        End Function
        
        ''' <summary>
        ''' Forwards the new booking unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function doAddBooking(ByVal request As JALRATIX.iTakeOutWS.doAddBookingRequest) As JALRATIX.iTakeOutWS.doAddBookingResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.doAddBooking
            Return MyBase.Channel.doAddBooking(request)
        End Function
        
        ''' <summary>
        ''' Uses an Integer secret, unlike getBookings and updateBooking, which take a String.
        ''' </summary>
        Public Function doAddBooking(ByVal secret As Integer, ByVal customerID As Integer, ByVal storeID As Integer, ByVal t_dateText As String, ByVal t_first As String, ByVal t_last As String, ByVal t_email As String, ByVal t_mobile As String, ByVal t_notes As String, ByVal t_bookingYear As Integer, ByVal t_bookingMonth As Integer, ByVal t_bookingDay As Integer, ByVal t_covers As Integer) As Integer
            Dim inValue As JALRATIX.iTakeOutWS.doAddBookingRequest = New JALRATIX.iTakeOutWS.doAddBookingRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.doAddBookingRequestBody()
            inValue.Body.secret = secret
            inValue.Body.customerID = customerID
            inValue.Body.storeID = storeID
            ' The date is sent twice, as free text here and as separate year, month and day
            ' numbers further down. Nothing here checks that the two agree, so a caller can send
            ' text for one day and numbers for another.
            inValue.Body.t_dateText = t_dateText
            inValue.Body.t_first = t_first
            inValue.Body.t_last = t_last
            inValue.Body.t_email = t_email
            inValue.Body.t_mobile = t_mobile
            inValue.Body.t_notes = t_notes
            ' The numeric date parts go out unvalidated; a month of 13 or a day of 0 would be sent
            ' as is.
            inValue.Body.t_bookingYear = t_bookingYear
            inValue.Body.t_bookingMonth = t_bookingMonth
            inValue.Body.t_bookingDay = t_bookingDay
            inValue.Body.t_covers = t_covers
            Dim retVal As JALRATIX.iTakeOutWS.doAddBookingResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).doAddBooking(inValue)
            Return retVal.Body.doAddBookingResult
        End Function
        
        ''' <summary>
        ''' Forwards the booking lookup unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function doGetBooking(ByVal request As JALRATIX.iTakeOutWS.doGetBookingRequest) As JALRATIX.iTakeOutWS.doGetBookingResponse Implements JALRATIX.iTakeOutWS.iTakeOutSoap.doGetBooking
            Return MyBase.Channel.doGetBooking(request)
        End Function
        
        ''' <summary>
        ''' Needs no secret, and returns a single String rather than a typed array.
        ''' </summary>
        Public Function doGetBooking(ByVal customerID As Integer, ByVal storeID As Integer) As String
            Dim inValue As JALRATIX.iTakeOutWS.doGetBookingRequest = New JALRATIX.iTakeOutWS.doGetBookingRequest()
            inValue.Body = New JALRATIX.iTakeOutWS.doGetBookingRequestBody()
            inValue.Body.customerID = customerID
            inValue.Body.storeID = storeID
            Dim retVal As JALRATIX.iTakeOutWS.doGetBookingResponse = CType(Me,JALRATIX.iTakeOutWS.iTakeOutSoap).doGetBooking(inValue)
            ' The string is returned exactly as received, with no parsing.
            Return retVal.Body.doGetBookingResult
        End Function
    End Class
End Namespace
