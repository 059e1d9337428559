' Defines the SOAP message shapes used to call a remote service. The operations cover product
' updates and lookups, school and store listings, order and product deletion, a mobile login,
' stock and sales reports, and a last-update query. Each operation message is split into two
' classes. An outer class, marked as an unwrapped message contract, holds a single Body field.
' That Body is a data contract whose ordered members carry either the call's parameters or its
' single result. A caller fills a body object, hands it to the outer class's constructor, and the
' service plumbing writes Body directly as the child of the SOAP body under the shared service
' namespace. The classes hold no logic beyond constructors that store their arguments.
Option Strict Off
Option Explicit On

Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System
Namespace renvelixWS
    
    ''' <summary>
    ''' IsWrapped:=false means no extra element named after the message is written around the body.
    ''' The single Body member's element becomes the direct content of the SOAP body.
    ''' DebuggerStepThrough makes the debugger skip these trivial constructors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class updateProductsResponse
        
        ''' <summary>
        ''' The element name and namespace here must match what the service sends back; otherwise
        ''' the reply cannot be mapped onto Body. Order 0 reflects that Body is the only body
        ''' member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="updateProductsResponse", Namespace:="http://www.pos-service.example/posservice", Order:=0)>  _
        Public Body As updateProductsResponseBody
        
        ''' <summary>
        ''' Leaves Body as Nothing, so a reply object built this way carries no result until Body is
        ''' assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's body object by reference. Later changes to that object are visible
        ''' through this message.
        ''' </summary>
        Public Sub New(ByVal Body As updateProductsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Every data member of this class is written as an element qualified by this namespace.
    ''' Changing the string breaks the match with the service's schema.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.pos-service.example/posservice"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class updateProductsResponseBody
        
        ''' <summary>
        ''' Without EmitDefaultValue:=false, this Integer is always written, even when it is 0. A
        ''' reader therefore cannot tell an unset result from a genuine 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public updateProductsResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal updateProductsResult As Integer)
            MyBase.New
            Me.updateProductsResult = updateProductsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the getOzProducts operation. The body class below carries its parameters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getOzProductsRequest
        
        ''' <summary>
        ''' The outgoing body element is named getOzProducts. With unwrapped messages, this name
        ''' alone identifies the operation inside the SOAP body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getOzProducts", Namespace:="http://www.pos-service.example/posservice", Order:=0)>  _
        Public Body As getOzProductsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getOzProductsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.pos-service.example/posservice"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getOzProductsRequestBody
        
        ''' <summary>
        ''' Every request body in this file carries theSecretNumber as its first member at Order 0.
        ''' It is an Integer without EmitDefaultValue:=false, so it is sent even when 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public theSecretNumber As Integer
        
        ''' <summary>
        ''' EmitDefaultValue:=false makes the serializer leave out the t_school element entirely
        ''' when the field is Nothing, instead of writing a nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public t_school As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches the DataMember Order values. For example, New(7, Nothing)
        ''' serializes only theSecretNumber with value 7, because the Nothing t_school is omitted.
        ''' </summary>
        Public Sub New(ByVal theSecretNumber As Integer, ByVal t_school As String)
            MyBase.New
            Me.theSecretNumber = theSecretNumber
            Me.t_school = t_school
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to getOzProducts. Its body holds one product array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getOzProductsResponse
        
        ''' <summary>
        ''' The response element name must match the service's reply element exactly for Body to be
        ''' filled on receipt.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getOzProductsResponse", Namespace:="http://www.pos-service.example/posservice", Order:=0)>  _
        Public Body As getOzProductsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getOzProductsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.pos-service.example/posservice"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getOzProductsResponseBody
        
        ''' <summary>
        ''' The result is left out of the XML when Nothing. A reply whose result element is absent
        ''' therefore deserializes with this field still Nothing, which callers should check before
        ''' iterating.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public getOzProductsResult As ArrayOfProductDTO
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getOzProductsResult As ArrayOfProductDTO)
            MyBase.New
            Me.getOzProductsResult = getOzProductsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for getSchoolProducts. Unlike getOzProducts, its body carries no t_school, only the
    ''' integer member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getSchoolProductsRequest
        
        ''' <summary>
        ''' Element name getSchoolProducts, in the same namespace used by every message in this
        ''' file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getSchoolProducts", Namespace:="http://www.pos-service.example/posservice", Order:=0)>  _
        Public Body As getSchoolProductsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getSchoolProductsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Body with a single Order 0 member. The serialized element contains just theSecretNumber.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.pos-service.example/posservice"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getSchoolProductsRequestBody
        
        ''' <summary>
        ''' Sent even when 0, because EmitDefaultValue is not turned off here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public theSecretNumber As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the single integer parameter. There is no validation of its value.
        ''' </summary>
        Public Sub New(ByVal theSecretNumber As Integer)
            MyBase.New
            Me.theSecretNumber = theSecretNumber
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to getSchoolProducts. It has the same shape as the getOzProducts reply, with a
    ''' different element name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getSchoolProductsResponse
        
        ''' <summary>
        ''' The name getSchoolProductsResponse must match the element the service returns.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getSchoolProductsResponse", Namespace:="http://www.pos-service.example/posservice", Order:=0)>  _
        Public Body As getSchoolProductsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getSchoolProductsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.pos-service.example/posservice"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getSchoolProductsResponseBody
        
        ''' <summary>
        ''' Uses the same ArrayOfProductDTO type as getOzProductsResult. Code that processes product
        ''' lists can handle both replies alike. The field is omitted from the XML when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public getSchoolProductsResult As ArrayOfProductDTO
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getSchoolProductsResult As ArrayOfProductDTO)
            MyBase.New
            Me.getSchoolProductsResult = getSchoolProductsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for getAllSchools. Its only parameter is the integer in the body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getAllSchoolsRequest
        
        ''' <summary>
        ''' Element name getAllSchools is the marker the service uses to pick the operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getAllSchools", Namespace:="http://www.pos-service.example/posservice", Order:=0)>  _
        Public Body As getAllSchoolsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getAllSchoolsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Same single-member layout as the getSchoolProducts request body, in its own class so each
    ''' operation keeps its own element names.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.pos-service.example/posservice"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getAllSchoolsRequestBody
        
        ''' <summary>
        ''' The only member, at Order 0, and written even when 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public theSecretNumber As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal theSecretNumber As Integer)
            MyBase.New
            Me.theSecretNumber = theSecretNumber
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to getAllSchools, carrying a school list rather than products.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getAllSchoolsResponse
        
        ''' <summary>
        ''' The reply element must be named getAllSchoolsResponse for Body to be bound.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getAllSchoolsResponse", Namespace:="http://www.pos-service.example/posservice", Order:=0)>  _
        Public Body As getAllSchoolsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getAllSchoolsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.pos-service.example/posservice"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getAllSchoolsResponseBody
        
        ''' <summary>
        ''' The ArrayOfSchoolDTO result is omitted when Nothing, so an empty reply body leaves this
        ''' field Nothing after deserialization.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public getAllSchoolsResult As ArrayOfSchoolDTO
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getAllSchoolsResult As ArrayOfSchoolDTO)
            MyBase.New
            Me.getAllSchoolsResult = getAllSchoolsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for deleteOrders. Its body carries three members in the fixed order theSecretNumber,
    ''' t_ID, t_orders.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class deleteOrdersRequest
        
        ''' <summary>
        ''' Element name deleteOrders, written directly under the SOAP body because the message is
        ''' unwrapped.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="deleteOrders", Namespace:="http://www.pos-service.example/posservice", Order:=0)>  _
        Public Body As deleteOrdersRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As deleteOrdersRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.pos-service.example/posservice"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class deleteOrdersRequestBody
        
        ''' <summary>
        ''' Order 0 places this element first, ahead of t_ID and t_orders.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public theSecretNumber As Integer
        
        ''' <summary>
        ''' t_ID is at Order 1. As an Integer with default emission, it is always written, so 0 is
        ''' sent as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public t_ID As Integer
        
        ''' <summary>
        ''' When t_orders is Nothing, the element is dropped from the message. The request then
        ''' carries only the two integers.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public t_orders As ArrayOfInt
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' For example, New(7, 5, Nothing) produces theSecretNumber 7, then t_ID 5, and no t_orders
        ''' element. The XML order follows the Order values, not the order of the assignments.
        ''' </summary>
        Public Sub New(ByVal theSecretNumber As Integer, ByVal t_ID As Integer, ByVal t_orders As ArrayOfInt)
            MyBase.New
            Me.theSecretNumber = theSecretNumber
            Me.t_ID = t_ID
            Me.t_orders = t_orders
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to deleteOrders. Its body holds a single integer result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class deleteOrdersResponse
        
        ''' <summary>
        ''' The reply element name must be deleteOrdersResponse to bind to Body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="deleteOrdersResponse", Namespace:="http://www.pos-service.example/posservice", Order:=0)>  _
        Public Body As deleteOrdersResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As deleteOrdersResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.pos-service.example/posservice"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class deleteOrdersResponseBody
        
        ''' <summary>
        ''' The integer result is always present in the serialized form, including when its value is
        ''' 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public deleteOrdersResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal deleteOrdersResult As Integer)
            MyBase.New
            Me.deleteOrdersResult = deleteOrdersResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for deleteProducts. It has the same three-part layout as deleteOrders, but its list
    ''' field is named _products.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class deleteProductsRequest
        
        ''' <summary>
        ''' Element name deleteProducts identifies the operation within the unwrapped body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="deleteProducts", Namespace:="http://www.pos-service.example/posservice", Order:=0)>  _
        Public Body As deleteProductsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As deleteProductsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.pos-service.example/posservice"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class deleteProductsRequestBody
        
        ''' <summary>
        ''' First member, Order 0, always written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public theSecretNumber As Integer
        
        ''' <summary>
        ''' Second member, Order 1, always written even when 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public t_ID As Integer
        
        ''' <summary>
        ''' No Name is given to DataMember, so the XML element takes the field name _products
        ''' exactly, leading underscore included. Renaming the field would change the element the
        ''' service receives. The element is omitted when the field is Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public _products As ArrayOfInt
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the three parameters in the same sequence as their Order values. The _products
        ''' list is stored by reference, not copied here.
        ''' </summary>
        Public Sub New(ByVal theSecretNumber As Integer, ByVal t_ID As Integer, ByVal _products As ArrayOfInt)
            MyBase.New
            Me.theSecretNumber = theSecretNumber
            Me.t_ID = t_ID
            Me._products = _products
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to deleteProducts, with one integer result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class deleteProductsResponse
        
        ''' <summary>
        ''' The reply element name must be deleteProductsResponse for Body to bind.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="deleteProductsResponse", Namespace:="http://www.pos-service.example/posservice", Order:=0)>  _
        Public Body As deleteProductsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As deleteProductsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.pos-service.example/posservice"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class deleteProductsResponseBody
        
        ''' <summary>
        ''' Always serialized, including when 0, because EmitDefaultValue is not disabled.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public deleteProductsResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal deleteProductsResult As Integer)
            MyBase.New
            Me.deleteProductsResult = deleteProductsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for getLinkedProducts. Its body uses storeID and t_barcode instead of t_school.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getLinkedProductsRequest
        
        ''' <summary>
        ''' Element name getLinkedProducts, in the shared service namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getLinkedProducts", Namespace:="http://www.pos-service.example/posservice", Order:=0)>  _
        Public Body As getLinkedProductsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getLinkedProductsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.pos-service.example/posservice"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getLinkedProductsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public theSecretNumber As Integer
        
        ''' <summary>
        ''' storeID is at Order 1. It is an Integer sent even when 0, so a caller cannot leave it
        ''' out of the request.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        ''' <summary>
        ''' t_barcode is at Order 2 and is omitted from the XML when Nothing. In that case the
        ''' request carries only the two integers.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public t_barcode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' For example, New(7, 3, Nothing) writes theSecretNumber 7 and storeID 3 in that order,
        ''' with no t_barcode element.
        ''' </summary>
        Public Sub New(ByVal theSecretNumber As Integer, ByVal storeID As Integer, ByVal t_barcode As String)
            MyBase.New
            Me.theSecretNumber = theSecretNumber
            Me.storeID = storeID
            Me.t_barcode = t_barcode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to getLinkedProducts.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getLinkedProductsResponse
        
        ''' <summary>
        ''' The reply element must be named getLinkedProductsResponse for Body to bind.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getLinkedProductsResponse", Namespace:="http://www.pos-service.example/posservice", Order:=0)>  _
        Public Body As getLinkedProductsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getLinkedProductsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.pos-service.example/posservice"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getLinkedProductsResponseBody
        
        ''' <summary>
        ''' The ArrayOfLinkedDTO result is omitted when Nothing, so callers should expect Nothing
        ''' when the reply carries no element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public getLinkedProductsResult As ArrayOfLinkedDTO
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getLinkedProductsResult As ArrayOfLinkedDTO)
            MyBase.New
            Me.getLinkedProductsResult = getLinkedProductsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for mobileLogin. Its body carries the integer plus two strings, t_user and t_pass.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class mobileLoginRequest
        
        ''' <summary>
        ''' Element name mobileLogin marks this operation in the unwrapped SOAP body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="mobileLogin", Namespace:="http://www.pos-service.example/posservice", Order:=0)>  _
        Public Body As mobileLoginRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As mobileLoginRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.pos-service.example/posservice"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class mobileLoginRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public theSecretNumber As Integer
        
        ''' <summary>
        ''' t_user is at Order 1. A Nothing value is left out of the XML rather than sent as an
        ''' empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public t_user As String
        
        ''' <summary>
        ''' t_pass is at Order 2 and is also omitted when Nothing. The fields are plain public
        ''' strings with no transformation before serialization.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public t_pass As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches the member Order values 0, 1 and 2.
        ''' </summary>
        Public Sub New(ByVal theSecretNumber As Integer, ByVal t_user As String, ByVal t_pass As String)
            MyBase.New
            Me.theSecretNumber = theSecretNumber
            Me.t_user = t_user
            Me.t_pass = t_pass
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to mobileLogin. Its body holds a single string result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class mobileLoginResponse
        
        ''' <summary>
        ''' The reply element name must be mobileLoginResponse for the result to bind.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="mobileLoginResponse", Namespace:="http://www.pos-service.example/posservice", Order:=0)>  _
        Public Body As mobileLoginResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As mobileLoginResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.pos-service.example/posservice"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class mobileLoginResponseBody
        
        ''' <summary>
        ''' The string result is omitted when Nothing. A reply without this element leaves the field
        ''' Nothing, which is distinct from an empty string.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public mobileLoginResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal mobileLoginResult As String)
            MyBase.New
            Me.mobileLoginResult = mobileLoginResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for printStockReport, the largest request here with six ordered members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class printStockReportRequest
        
        ''' <summary>
        ''' Element name printStockReport within the shared service namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="printStockReport", Namespace:="http://www.pos-service.example/posservice", Order:=0)>  _
        Public Body As printStockReportRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As printStockReportRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.pos-service.example/posservice"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class printStockReportRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public theSecretNumber As Integer
        
        ''' <summary>
        ''' fromDate is sent as a String. Nothing in this class checks or formats its value; it is
        ''' serialized exactly as given and omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public fromDate As String
        
        ''' <summary>
        ''' toDate is handled the same way as fromDate: Order 2, free-form text, and left out when
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public toDate As String
        
        ''' <summary>
        ''' showAll is an Integer at Order 3, always written. Its permitted values are not
        ''' constrained here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public showAll As Integer
        
        ''' <summary>
        ''' posID is at Order 4 and always written, including when 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public posID As Integer
        
        ''' <summary>
        ''' t_school is the last member, at Order 5, and omitted when Nothing. It shares its name
        ''' and handling with the t_school in the getOzProducts body.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public t_school As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The six parameters follow the Order sequence. For example, passing Nothing for both
        ''' dates writes theSecretNumber, showAll, posID and t_school only.
        ''' </summary>
        Public Sub New(ByVal theSecretNumber As Integer, ByVal fromDate As String, ByVal toDate As String, ByVal showAll As Integer, ByVal posID As Integer, ByVal t_school As String)
            MyBase.New
            Me.theSecretNumber = theSecretNumber
            Me.fromDate = fromDate
            Me.toDate = toDate
            Me.showAll = showAll
            Me.posID = posID
            Me.t_school = t_school
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to printStockReport.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class printStockReportResponse
        
        ''' <summary>
        ''' The reply element must be named printStockReportResponse for Body to bind.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="printStockReportResponse", Namespace:="http://www.pos-service.example/posservice", Order:=0)>  _
        Public Body As printStockReportResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As printStockReportResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.pos-service.example/posservice"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class printStockReportResponseBody
        
        ''' <summary>
        ''' The ArrayOfPrintStockReportDTO result is omitted when Nothing and left Nothing if the
        ''' reply lacks it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public printStockReportResult As ArrayOfPrintStockReportDTO
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal printStockReportResult As ArrayOfPrintStockReportDTO)
            MyBase.New
            Me.printStockReportResult = printStockReportResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for printSalesReport. It mirrors printStockReport member for member, except that
    ''' Order 3 holds t_option instead of showAll.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class printSalesReportRequest
        
        ''' <summary>
        ''' Element name printSalesReport is what distinguishes this request from the stock report,
        ''' since the bodies otherwise match.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="printSalesReport", Namespace:="http://www.pos-service.example/posservice", Order:=0)>  _
        Public Body As printSalesReportRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As printSalesReportRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.pos-service.example/posservice"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class printSalesReportRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public theSecretNumber As Integer
        
        ''' <summary>
        ''' Same String date handling as in the stock report body: sent as given, omitted when
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public fromDate As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public toDate As String
        
        ''' <summary>
        ''' t_option is an Integer at Order 3, always written, with no range enforced in this class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public t_option As Integer
        
        ''' <summary>
        ''' posID is at Order 4, sent even when 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public posID As Integer
        
        ''' <summary>
        ''' t_school is at Order 5 and omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public t_school As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns all six members. Swapping fromDate and toDate here would still compile, because
        ''' both are Strings.
        ''' </summary>
        Public Sub New(ByVal theSecretNumber As Integer, ByVal fromDate As String, ByVal toDate As String, ByVal t_option As Integer, ByVal posID As Integer, ByVal t_school As String)
            MyBase.New
            Me.theSecretNumber = theSecretNumber
            Me.fromDate = fromDate
            Me.toDate = toDate
            Me.t_option = t_option
            Me.posID = posID
            Me.t_school = t_school
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to printSalesReport.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class printSalesReportResponse
        
        ''' <summary>
        ''' The reply element must be named printSalesReportResponse to bind.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="printSalesReportResponse", Namespace:="http://www.pos-service.example/posservice", Order:=0)>  _
        Public Body As printSalesReportResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As printSalesReportResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.pos-service.example/posservice"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class printSalesReportResponseBody
        
        ''' <summary>
        ''' The ArrayOfPrintSalesReportDTO result is omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public printSalesReportResult As ArrayOfPrintSalesReportDTO
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal printSalesReportResult As ArrayOfPrintSalesReportDTO)
            MyBase.New
            Me.printSalesReportResult = printSalesReportResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for getOfficeStores. Its body holds two integers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getOfficeStoresRequest
        
        ''' <summary>
        ''' Element name getOfficeStores in the service namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getOfficeStores", Namespace:="http://www.pos-service.example/posservice", Order:=0)>  _
        Public Body As getOfficeStoresRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getOfficeStoresRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.pos-service.example/posservice"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getOfficeStoresRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public theSecretNumber As Integer
        
        ''' <summary>
        ''' The element is named ID, taken from the field name. It sits at Order 1 and is always
        ''' written, even when 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public ID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' For example, New(7, 2) writes theSecretNumber 7 followed by ID 2.
        ''' </summary>
        Public Sub New(ByVal theSecretNumber As Integer, ByVal ID As Integer)
            MyBase.New
            Me.theSecretNumber = theSecretNumber
            Me.ID = ID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to getOfficeStores.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getOfficeStoresResponse
        
        ''' <summary>
        ''' The reply element must be named getOfficeStoresResponse to bind.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getOfficeStoresResponse", Namespace:="http://www.pos-service.example/posservice", Order:=0)>  _
        Public Body As getOfficeStoresResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getOfficeStoresResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.pos-service.example/posservice"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getOfficeStoresResponseBody
        
        ''' <summary>
        ''' The ArrayOfOfficeStoresDTO result is omitted when Nothing and stays Nothing if absent
        ''' from the reply.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public getOfficeStoresResult As ArrayOfOfficeStoresDTO
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getOfficeStoresResult As ArrayOfOfficeStoresDTO)
            MyBase.New
            Me.getOfficeStoresResult = getOfficeStoresResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for lastOnlineUpdate. Its body holds two integers, the second being storeID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class lastOnlineUpdateRequest
        
        ''' <summary>
        ''' Element name lastOnlineUpdate in the shared namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="lastOnlineUpdate", Namespace:="http://www.pos-service.example/posservice", Order:=0)>  _
        Public Body As lastOnlineUpdateRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As lastOnlineUpdateRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.pos-service.example/posservice"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class lastOnlineUpdateRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public theSecretNumber As Integer
        
        ''' <summary>
        ''' storeID is at Order 1 and always written. It uses the same field name as in the
        ''' getLinkedProducts body.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both integers in their Order sequence.
        ''' </summary>
        Public Sub New(ByVal theSecretNumber As Integer, ByVal storeID As Integer)
            MyBase.New
            Me.theSecretNumber = theSecretNumber
            Me.storeID = storeID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to lastOnlineUpdate, with a single string result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class lastOnlineUpdateResponse
        
        ''' <summary>
        ''' The reply element must be named lastOnlineUpdateResponse for Body to bind.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="lastOnlineUpdateResponse", Namespace:="http://www.pos-service.example/posservice", Order:=0)>  _
        Public Body As lastOnlineUpdateResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As lastOnlineUpdateResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.pos-service.example/posservice"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class lastOnlineUpdateResponseBody
        
        ''' <summary>
        ''' The result arrives as a String, not a date type, so any parsing is left to the caller.
        ''' The field is Nothing when the reply omits the element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public lastOnlineUpdateResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal lastOnlineUpdateResult As String)
            MyBase.New
            Me.lastOnlineUpdateResult = lastOnlineUpdateResult
        End Sub
    End Class
    
End Namespace
