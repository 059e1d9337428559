' Defines the SOAP message shapes that a WCF client exchanges with a remote ordering service for
' products, orders, meals, categories, feedback and contact messages. Each operation uses an outer
' message-contract class that holds a single Body field, plus a data-contract body class whose
' public fields become child elements in a fixed order. A call flows like this: the caller fills a
' body, wraps it in the request class, and WCF writes that body as the single root element of the
' SOAP body; the reply is then read into the matching response class, whose body carries one
' result field. The instances share no state, and each constructor only copies its arguments.
' Field names, types, Order values and the XML namespace together form the wire format, so any
' change to them must match the service's contract.
Namespace iTakeOutWS
    
    ''' <summary>
    ''' Request body for the product lookup. It has two Integer members, and both are written on
    ''' every call because EmitDefaultValue keeps its default of true; a storeID of 0 is sent as a 0
    ''' element and not left out. The DataContract namespace puts every child element in the
    ''' service's namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class doGetProductsRequestBody
        
        ''' <summary>
        ''' DataContractSerializer writes and expects members in ascending Order, so secret (0)
        ''' comes before storeID (1). With no Name set, the field name itself becomes the element
        ''' name, so renaming a field changes the XML.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public secret As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        ''' <summary>
        ''' DataContractSerializer builds instances without running constructors, so this one serves
        ''' only callers who want to set fields one at a time. Unset Integer fields stay 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the arguments without checks, and any Integer value, including negatives, is
        ''' accepted.
        ''' </summary>
        Public Sub New(ByVal secret As Integer, ByVal storeID As Integer)
            MyBase.New
            Me.secret = secret
            Me.storeID = storeID
        End Sub
    End Class
    
    ''' <summary>
    ''' With IsWrapped set to false, WCF adds no extra operation element, so the Body member is
    ''' itself the root element of the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doGetProductsResponse
        
        ''' <summary>
        ''' An incoming element must carry this name and this namespace to be read into Body. These
        ''' match the element the service sends for this reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="doGetProductsResponse", [Namespace]:="http://elrodex.com.au/iTakeOut", Order:=0)>  _
        Public Body As doGetProductsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As doGetProductsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for the product lookup, holding a single collection result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class doGetProductsResponseBody
        
        ''' <summary>
        ''' EmitDefaultValue false on a reference means a Nothing value is left out of the XML. On
        ''' reading, an absent element leaves the field as Nothing, so callers must check it before
        ''' they enumerate the result.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public doGetProductsResult As ArrayOfProduct
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal doGetProductsResult As ArrayOfProduct)
            MyBase.New
            Me.doGetProductsResult = doGetProductsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper for the customer-placement request; its body is written as the root element
    ''' doPlaceOrderCustomer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doPlaceOrderCustomerRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="doPlaceOrderCustomer", [Namespace]:="http://elrodex.com.au/iTakeOut", Order:=0)>  _
        Public Body As doPlaceOrderCustomerRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As doPlaceOrderCustomerRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body with an Integer secret, an Integer customerID and nine customer strings at
    ''' Orders 2 to 10. The same eleven names and Orders open doPlaceOrderRequestBody.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class doPlaceOrderCustomerRequestBody
        
        ''' <summary>
        ''' Written even when 0, since EmitDefaultValue is left true for these Integer members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public secret As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public customerID As Integer
        
        ''' <summary>
        ''' Each String at Orders 2 to 10 is left out when it is Nothing. For example, if t_company
        ''' is Nothing, no t_company element is written and t_line1 follows t_mobile directly; on
        ''' the receiving side that member stays Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public t_firstname As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public t_lastname As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public t_email As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public t_password As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public t_mobile As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public t_company As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public t_line1 As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public t_line2 As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public t_suburb As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the Order sequence 0 to 10, and the nine Strings sit next to each
        ''' other, so swapping two of them in a positional call still compiles and sends the values
        ''' under the wrong element names. Named arguments avoid this.
        ''' </summary>
        Public Sub New(ByVal secret As Integer, ByVal customerID As Integer, ByVal t_firstname As String, ByVal t_lastname As String, ByVal t_email As String, ByVal t_password As String, ByVal t_mobile As String, ByVal t_company As String, ByVal t_line1 As String, ByVal t_line2 As String, ByVal t_suburb As String)
            MyBase.New
            Me.secret = secret
            Me.customerID = customerID
            Me.t_firstname = t_firstname
            Me.t_lastname = t_lastname
            Me.t_email = t_email
            Me.t_password = t_password
            Me.t_mobile = t_mobile
            Me.t_company = t_company
            Me.t_line1 = t_line1
            Me.t_line2 = t_line2
            Me.t_suburb = t_suburb
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper for the customer-placement reply; it reads the root element
    ''' doPlaceOrderCustomerResponse into Body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doPlaceOrderCustomerResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="doPlaceOrderCustomerResponse", [Namespace]:="http://elrodex.com.au/iTakeOut", Order:=0)>  _
        Public Body As doPlaceOrderCustomerResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As doPlaceOrderCustomerResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body whose only member is an Integer result at Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class doPlaceOrderCustomerResponseBody
        
        ''' <summary>
        ''' If the element is absent on reading, the field keeps its default of 0, so a missing
        ''' result looks the same as a returned 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public doPlaceOrderCustomerResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal doPlaceOrderCustomerResult As Integer)
            MyBase.New
            Me.doPlaceOrderCustomerResult = doPlaceOrderCustomerResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper for the order-placement request; its body becomes the root element doPlaceOrder.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doPlaceOrderRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="doPlaceOrder", [Namespace]:="http://elrodex.com.au/iTakeOut", Order:=0)>  _
        Public Body As doPlaceOrderRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As doPlaceOrderRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Order-placement body with 29 members at Orders 0 to 28. It repeats the customer fields of
    ''' doPlaceOrderCustomerRequestBody, then adds store, timing, payment, money and line-item data.
    ''' Integer and Double members are always written, while Strings and collections are left out
    ''' when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class doPlaceOrderRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public secret As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public customerID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public t_firstname As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public t_lastname As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public t_email As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public t_password As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public t_mobile As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public t_company As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public t_line1 As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public t_line2 As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public t_suburb As String
        
        ''' <summary>
        ''' Order values are set per class: storeID is at Order 11 here but at Order 1 in
        ''' doGetProductsRequestBody, so moving a field between bodies means recomputing its Order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
        Public storeID As Integer
        
        ''' <summary>
        ''' An Integer with no range check here, written even when 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
        Public t_pickupOrDelivery As Integer
        
        ''' <summary>
        ''' Date and time travel as free text; the class applies no format or parsing, so the
        ''' service receives exactly the string that is assigned.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public theDate As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public theTime As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
        Public t_notes As String
        
        ''' <summary>
        ''' t_paid is a String and is left out when Nothing, while t_confirmed is an Integer and is
        ''' written as 0 when unset. An unset t_paid therefore produces no element, but an unset
        ''' t_confirmed produces one.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=16)>  _
        Public t_paid As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=17)>  _
        Public t_confirmed As Integer
        
        ''' <summary>
        ''' The money fields are independent Doubles, and nothing in the class derives one from
        ''' another. With t_subTotal 20.0, t_delivery 5.0 and t_discount 2.0, t_total still sends
        ''' whatever value was assigned, or 0 if none was.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=18)>  _
        Public t_subTotal As Double
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=19)>  _
        Public t_delivery As Double
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=20)>  _
        Public t_total As Double
        
        ''' <summary>
        ''' The six line-item collections at Orders 21 to 26 are each serialized on their own and
        ''' each is left out when Nothing. The class holds no link between them and does not compare
        ''' their counts.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=21)>  _
        Public t_productID As ArrayOfInt
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=22)>  _
        Public t_qty As ArrayOfInt
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=23)>  _
        Public t_product As ArrayOfString
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=24)>  _
        Public t_productPrice As ArrayOfDouble
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=25)>  _
        Public t_productExtras As ArrayOfString
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=26)>  _
        Public t_productExtrasPrice As ArrayOfDouble
        
        ''' <summary>
        ''' A separate Integer from customerID at Order 1; both are always written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=27)>  _
        Public t_localCustomerID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=28)>  _
        Public t_discount As Double
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The 29 parameters follow Orders 0 to 28. Runs of same-typed neighbours, such as the
        ''' three Doubles t_subTotal, t_delivery and t_total or the paired ArrayOfInt arguments,
        ''' mean a swap compiles silently, so named arguments are the safer choice here.
        ''' </summary>
        Public Sub New(ByVal secret As Integer, ByVal customerID As Integer, ByVal t_firstname As String, ByVal t_lastname As String, ByVal t_email As String, ByVal t_password As String, ByVal t_mobile As String, ByVal t_company As String, ByVal t_line1 As String, ByVal t_line2 As String, ByVal t_suburb As String, ByVal storeID As Integer, ByVal t_pickupOrDelivery As Integer, ByVal theDate As String, ByVal theTime As String, ByVal t_notes As String, ByVal t_paid As String, ByVal t_confirmed As Integer, ByVal t_subTotal As Double, ByVal t_delivery As Double, ByVal t_total As Double, ByVal t_productID As ArrayOfInt, ByVal t_qty As ArrayOfInt, ByVal t_product As ArrayOfString, ByVal t_productPrice As ArrayOfDouble, ByVal t_productExtras As ArrayOfString, ByVal t_productExtrasPrice As ArrayOfDouble, ByVal t_localCustomerID As Integer, ByVal t_discount As Double)
            MyBase.New
            Me.secret = secret
            Me.customerID = customerID
            Me.t_firstname = t_firstname
            Me.t_lastname = t_lastname
            Me.t_email = t_email
            Me.t_password = t_password
            Me.t_mobile = t_mobile
            Me.t_company = t_company
            Me.t_line1 = t_line1
            Me.t_line2 = t_line2
            Me.t_suburb = t_suburb
            Me.storeID = storeID
            Me.t_pickupOrDelivery = t_pickupOrDelivery
            Me.theDate = theDate
            Me.theTime = theTime
            Me.t_notes = t_notes
            Me.t_paid = t_paid
            Me.t_confirmed = t_confirmed
            Me.t_subTotal = t_subTotal
            Me.t_delivery = t_delivery
            Me.t_total = t_total
            Me.t_productID = t_productID
            Me.t_qty = t_qty
            Me.t_product = t_product
            Me.t_productPrice = t_productPrice
            Me.t_productExtras = t_productExtras
            Me.t_productExtrasPrice = t_productExtrasPrice
            Me.t_localCustomerID = t_localCustomerID
            Me.t_discount = t_discount
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper for the order-placement reply; it reads the root element doPlaceOrderResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doPlaceOrderResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="doPlaceOrderResponse", [Namespace]:="http://elrodex.com.au/iTakeOut", Order:=0)>  _
        Public Body As doPlaceOrderResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As doPlaceOrderResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class doPlaceOrderResponseBody
        
        ''' <summary>
        ''' The Integer result is always written; when absent on reading it stays 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public doPlaceOrderResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal doPlaceOrderResult As Integer)
            MyBase.New
            Me.doPlaceOrderResult = doPlaceOrderResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper for the order-retrieval request; its body becomes the root element doGetOrder.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doGetOrderRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="doGetOrder", [Namespace]:="http://elrodex.com.au/iTakeOut", Order:=0)>  _
        Public Body As doGetOrderRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As doGetOrderRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Order-retrieval body holding secret, storeID, i and r at Orders 0 to 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class doGetOrderRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public secret As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        ''' <summary>
        ''' The element names on the wire are exactly i and r. i is always written, even at 0, while
        ''' r is left out when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public i As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public r As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments are copied in Order sequence without checks.
        ''' </summary>
        Public Sub New(ByVal secret As Integer, ByVal storeID As Integer, ByVal i As Integer, ByVal r As String)
            MyBase.New
            Me.secret = secret
            Me.storeID = storeID
            Me.i = i
            Me.r = r
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doGetOrderResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="doGetOrderResponse", [Namespace]:="http://elrodex.com.au/iTakeOut", Order:=0)>  _
        Public Body As doGetOrderResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As doGetOrderResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body carrying the order collection.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class doGetOrderResponseBody
        
        ''' <summary>
        ''' Nothing is left out of the XML, and an absent element reads back as Nothing, so callers
        ''' must check for Nothing before use.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public doGetOrderResult As ArrayOfOrder
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal doGetOrderResult As ArrayOfOrder)
            MyBase.New
            Me.doGetOrderResult = doGetOrderResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper for the feedback request; its body becomes the root element doSendFeedback.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doSendFeedbackRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="doSendFeedback", [Namespace]:="http://elrodex.com.au/iTakeOut", Order:=0)>  _
        Public Body As doSendFeedbackRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As doSendFeedbackRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Feedback body with storeID at Order 0, then the order number and the text. Unlike most
    ''' request bodies here, it has no secret member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class doSendFeedbackRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public storeID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public t_orderID As Integer
        
        ''' <summary>
        ''' Left out when Nothing; the two Integers before it are always written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public t_feedback As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies arguments in Order sequence.
        ''' </summary>
        Public Sub New(ByVal storeID As Integer, ByVal t_orderID As Integer, ByVal t_feedback As String)
            MyBase.New
            Me.storeID = storeID
            Me.t_orderID = t_orderID
            Me.t_feedback = t_feedback
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doSendFeedbackResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="doSendFeedbackResponse", [Namespace]:="http://elrodex.com.au/iTakeOut", Order:=0)>  _
        Public Body As doSendFeedbackResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As doSendFeedbackResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Feedback reply body with one Integer result, always written; if absent it reads as 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class doSendFeedbackResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public doSendFeedbackResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal doSendFeedbackResult As Integer)
            MyBase.New
            Me.doSendFeedbackResult = doSendFeedbackResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper for the meals request; its body becomes the root element getMeals.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getMealsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getMeals", [Namespace]:="http://elrodex.com.au/iTakeOut", Order:=0)>  _
        Public Body As getMealsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getMealsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Meals body whose only member is storeID. Since that member is always written, a body built
    ''' with the parameterless constructor sends storeID 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class getMealsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public storeID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal storeID As Integer)
            MyBase.New
            Me.storeID = storeID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getMealsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getMealsResponse", [Namespace]:="http://elrodex.com.au/iTakeOut", Order:=0)>  _
        Public Body As getMealsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getMealsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Meals reply body; getMealsResult is Nothing when the element is absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class getMealsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public getMealsResult As ArrayOfMeals
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getMealsResult As ArrayOfMeals)
            MyBase.New
            Me.getMealsResult = getMealsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper for the contact-message request; its body becomes the root element
    ''' contactUsFromWebsite.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class contactUsFromWebsiteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="contactUsFromWebsite", [Namespace]:="http://elrodex.com.au/iTakeOut", Order:=0)>  _
        Public Body As contactUsFromWebsiteRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As contactUsFromWebsiteRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Contact body with three Strings, and each one is left out when Nothing. If all three are
    ''' Nothing, the body element is written with no children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class contactUsFromWebsiteRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public theName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public theEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public theMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the name, address and message text as given, with no format checks.
        ''' </summary>
        Public Sub New(ByVal theName As String, ByVal theEmail As String, ByVal theMessage As String)
            MyBase.New
            Me.theName = theName
            Me.theEmail = theEmail
            Me.theMessage = theMessage
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class contactUsFromWebsiteResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="contactUsFromWebsiteResponse", [Namespace]:="http://elrodex.com.au/iTakeOut", Order:=0)>  _
        Public Body As contactUsFromWebsiteResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As contactUsFromWebsiteResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Contact reply body with one Integer result, always written; if absent it reads as 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class contactUsFromWebsiteResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public contactUsFromWebsiteResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal contactUsFromWebsiteResult As Integer)
            MyBase.New
            Me.contactUsFromWebsiteResult = contactUsFromWebsiteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper for the categories request; its body becomes the root element getCategories.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getCategoriesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getCategories", [Namespace]:="http://elrodex.com.au/iTakeOut", Order:=0)>  _
        Public Body As getCategoriesRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getCategoriesRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Categories body with an Integer storeID that is always written and a String password that is
    ''' left out when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class getCategoriesRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public storeID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public password As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal storeID As Integer, ByVal password As String)
            MyBase.New
            Me.storeID = storeID
            Me.password = password
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getCategoriesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getCategoriesResponse", [Namespace]:="http://elrodex.com.au/iTakeOut", Order:=0)>  _
        Public Body As getCategoriesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getCategoriesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Categories reply body; the collection is Nothing when absent, so check it before use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class getCategoriesResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public getCategoriesResult As ArrayOfCategories
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getCategoriesResult As ArrayOfCategories)
            MyBase.New
            Me.getCategoriesResult = getCategoriesResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper for the add-product request; its body becomes the root element doAddProduct.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doAddProductRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="doAddProduct", [Namespace]:="http://elrodex.com.au/iTakeOut", Order:=0)>  _
        Public Body As doAddProductRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As doAddProductRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Add-product body with 21 members at Orders 0 to 20. Although several names end in Property,
    ''' they are plain fields, and the suffix is part of each element name, so storeIDProperty is
    ''' sent where the other bodies send storeID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class doAddProductRequestBody
        
        ''' <summary>
        ''' Here secret is a String and is left out when Nothing, while the other bodies in this
        ''' namespace type secret as an Integer that is always written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public secret As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeIDProperty As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public categoryIDProperty As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public t_productProperty As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public t_longDescriptionProperty As String
        
        ''' <summary>
        ''' The six Integer members from t_popularProperty to t_gstProperty take any Integer value
        ''' with no range check, and each is written even when 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public t_popularProperty As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public t_isMealProperty As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public t_vegeterianProperty As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public t_chilliProperty As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public t_healthyProperty As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
        Public t_gstProperty As Integer
        
        ''' <summary>
        ''' The price is sent exactly as the assigned Double; the class does no rounding.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
        Public t_priceProperty As Double
        
        ''' <summary>
        ''' t_printer0 to t_printer8 are nine separate Integer fields at Orders 12 to 20, not a
        ''' collection, so each must be set one by one; any left unset go out as 0 elements.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
        Public t_printer0 As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=13)>  _
        Public t_printer1 As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=14)>  _
        Public t_printer2 As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=15)>  _
        Public t_printer3 As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=16)>  _
        Public t_printer4 As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=17)>  _
        Public t_printer5 As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=18)>  _
        Public t_printer6 As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=19)>  _
        Public t_printer7 As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=20)>  _
        Public t_printer8 As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Its 21 parameters follow Orders 0 to 20. The long runs of Integers, including nine
        ''' printer values in a row, make a shifted argument compile without error, so named
        ''' arguments keep each value under its intended element.
        ''' </summary>
        Public Sub New(ByVal secret As String, ByVal storeIDProperty As Integer, ByVal categoryIDProperty As Integer, ByVal t_productProperty As String, ByVal t_longDescriptionProperty As String, ByVal t_popularProperty As Integer, ByVal t_isMealProperty As Integer, ByVal t_vegeterianProperty As Integer, ByVal t_chilliProperty As Integer, ByVal t_healthyProperty As Integer, ByVal t_gstProperty As Integer, ByVal t_priceProperty As Double, ByVal t_printer0 As Integer, ByVal t_printer1 As Integer, ByVal t_printer2 As Integer, ByVal t_printer3 As Integer, ByVal t_printer4 As Integer, ByVal t_printer5 As Integer, ByVal t_printer6 As Integer, ByVal t_printer7 As Integer, ByVal t_printer8 As Integer)
            MyBase.New
            Me.secret = secret
            Me.storeIDProperty = storeIDProperty
            Me.categoryIDProperty = categoryIDProperty
            Me.t_productProperty = t_productProperty
            Me.t_longDescriptionProperty = t_longDescriptionProperty
            Me.t_popularProperty = t_popularProperty
            Me.t_isMealProperty = t_isMealProperty
            Me.t_vegeterianProperty = t_vegeterianProperty
            Me.t_chilliProperty = t_chilliProperty
            Me.t_healthyProperty = t_healthyProperty
            Me.t_gstProperty = t_gstProperty
            Me.t_priceProperty = t_priceProperty
            Me.t_printer0 = t_printer0
            Me.t_printer1 = t_printer1
            Me.t_printer2 = t_printer2
            Me.t_printer3 = t_printer3
            Me.t_printer4 = t_printer4
            Me.t_printer5 = t_printer5
            Me.t_printer6 = t_printer6
            Me.t_printer7 = t_printer7
            Me.t_printer8 = t_printer8
        End Sub
    End Class
End Namespace
