' Defines the request and reply messages a WCF client exchanges with the iTakeOut service for
' product, bump, notification, printer-name and login calls. Each call uses two classes per
' direction: an outer message-contract class holding a single Body, and a data-contract body class
' whose public fields are the values on the wire. A caller fills a body class, usually through its
' full constructor, wraps it in the matching request class and hands that to the channel; the
' reply arrives as a response class whose Body carries one result field. No state is shared
' between classes. The DataMember Order values fix each body's element sequence, and
' EmitDefaultValue:=false on reference fields decides which values can be left out.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics

Namespace iTakeOutWS
    
    ''' <summary>
    ''' The reply to doAddProduct. With IsWrapped:=false, WCF adds no extra wrapper element, so the
    ''' SOAP body contains just the element described by the Body field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doAddProductResponse
        
        ''' <summary>
        ''' The Name and Namespace must match the element the service writes for this reply, or the
        ''' reply is not matched to Body. It is the only body member, so Order 0 puts nothing before
        ''' it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="doAddProductResponse", [Namespace]:="http://pos.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.doAddProductResponseBody
        
        ''' <summary>
        ''' Used when Body is assigned afterwards; until then Body is Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given body reference as is. The caller and this message then point to the
        ''' same body object, so later changes to that object are visible through Body.
        ''' </summary>
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.doAddProductResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' The content of the doAddProductResponse element. The DataContract namespace matches the one
    ''' on the outer Body member, so the child elements resolve in the same namespace as their
    ''' parent.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://pos.example/iTakeOut"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class doAddProductResponseBody
        
        ''' <summary>
        ''' Integer fields have no EmitDefaultValue:=false here, so the value is always written and
        ''' read, including 0. Nothing in these classes gives meaning to particular values.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public doAddProductResult As Integer
        
        ''' <summary>
        ''' When DataContractSerializer reads a reply, it creates the object without running this
        ''' constructor and then sets the fields from the XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal doAddProductResult As Integer)
            MyBase.New
            Me.doAddProductResult = doAddProductResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The request side of doAddProduct_2. The body element name carries the underscore suffix, and
    ''' the reply class below uses the same name plus "Response".
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doAddProduct_2Request
        
        ''' <summary>
        ''' The element name must match the operation's request element exactly, including the "_2"
        ''' suffix, for the service to recognise the call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="doAddProduct_2", [Namespace]:="http://pos.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.doAddProduct_2RequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps a prepared body without checking it. A Nothing body leaves nothing to serialize
        ''' for this member.
        ''' </summary>
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.doAddProduct_2RequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Eight members serialized in Order 0 to 7. If you reorder or renumber them, the element
    ''' sequence changes, and a receiver that expects the fixed order would misread the message.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://pos.example/iTakeOut"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class doAddProduct_2RequestBody
        
        ''' <summary>
        ''' Leaving this as Nothing omits the element entirely, because EmitDefaultValue is false.
        ''' An empty string is not the default value, so it is still written as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public secret As String
        
        ''' <summary>
        ''' Always emitted, even when 0, because value-type members here keep the default
        ''' EmitDefaultValue setting.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public xID As Integer
        
        ''' <summary>
        ''' A Nothing reference drops the element. An ArrayOfString instance with no items is not
        ''' Nothing, so it is still written, as an empty list element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public sizes As JALRATIX.iTakeOutWS.ArrayOfString
        
        ''' <summary>
        ''' Serialized independently of sizes. Nothing in this class checks that the two lists have
        ''' the same number of entries, so the counts reach the service exactly as supplied.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public sizePrices As JALRATIX.iTakeOutWS.ArrayOfDouble
        
        ''' <summary>
        ''' Integer list, omitted only when the reference is Nothing. Its entries are not checked
        ''' against optionTypeDescription.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public optionTypes As JALRATIX.iTakeOutWS.ArrayOfInt
        
        ''' <summary>
        ''' String list sent at Order 5, right after optionTypes. Like the other lists, it is left
        ''' out when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public optionTypeDescription As JALRATIX.iTakeOutWS.ArrayOfString
        
        ''' <summary>
        ''' String list at Order 6. If it is Nothing, the element and its matching price list below
        ''' are each omitted separately.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public itemExtra As JALRATIX.iTakeOutWS.ArrayOfString
        
        ''' <summary>
        ''' Last element in the body. A Nothing value here does not affect whether itemExtra is
        ''' sent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public itemExtraPrice As JALRATIX.iTakeOutWS.ArrayOfDouble
        
        ''' <summary>
        ''' Leaves every reference field Nothing and xID at 0. Serializing it untouched therefore
        ''' writes only the xID element, with value 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the same sequence as the Order values, so positional calls line up
        ''' with the wire order. Each argument is stored unchanged and without validation. A Nothing
        ''' list passes through and is then omitted on serialization.
        ''' </summary>
        Public Sub New(ByVal secret As String, ByVal xID As Integer, ByVal sizes As JALRATIX.iTakeOutWS.ArrayOfString, ByVal sizePrices As JALRATIX.iTakeOutWS.ArrayOfDouble, ByVal optionTypes As JALRATIX.iTakeOutWS.ArrayOfInt, ByVal optionTypeDescription As JALRATIX.iTakeOutWS.ArrayOfString, ByVal itemExtra As JALRATIX.iTakeOutWS.ArrayOfString, ByVal itemExtraPrice As JALRATIX.iTakeOutWS.ArrayOfDouble)
            MyBase.New
            Me.secret = secret
            Me.xID = xID
            Me.sizes = sizes
            Me.sizePrices = sizePrices
            Me.optionTypes = optionTypes
            Me.optionTypeDescription = optionTypeDescription
            Me.itemExtra = itemExtra
            Me.itemExtraPrice = itemExtraPrice
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply to doAddProduct_2, unwrapped like the other message classes, so the body element
    ''' appears directly in the SOAP body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doAddProduct_2Response
        
        ''' <summary>
        ''' The element name is the request name plus "Response". It must match what the service
        ''' returns for this operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="doAddProduct_2Response", [Namespace]:="http://pos.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.doAddProduct_2ResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given body reference; no copy is made.
        ''' </summary>
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.doAddProduct_2ResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the single integer result of doAddProduct_2.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://pos.example/iTakeOut"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class doAddProduct_2ResponseBody
        
        ''' <summary>
        ''' Always present in the XML, even as 0, because the field keeps the default
        ''' EmitDefaultValue.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public doAddProduct_2Result As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal doAddProduct_2Result As Integer)
            MyBase.New
            Me.doAddProduct_2Result = doAddProduct_2Result
        End Sub
    End Class
    
    ''' <summary>
    ''' The request for getProductByID. Its body carries a store number and a category string, and
    ''' has no product number field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getProductByIDRequest
        
        ''' <summary>
        ''' Maps Body to the getProductByID element. Changing Name or Namespace breaks the match
        ''' with the service's expected request element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getProductByID", [Namespace]:="http://pos.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.getProductByIDRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.getProductByIDRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Three members, serialized in the order secret, storeID, category.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://pos.example/iTakeOut"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getProductByIDRequestBody
        
        ''' <summary>
        ''' A string secret. A Nothing value is omitted from the message, while an empty string is
        ''' sent as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public secret As String
        
        ''' <summary>
        ''' Written even when 0, so the service always receives a store number.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        ''' <summary>
        ''' Omitted when Nothing. For example, new getProductByIDRequestBody(Nothing, 7, Nothing)
        ''' serializes only the storeID element, with value 7.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public category As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments are stored in the same sequence as their Order values, without checks.
        ''' </summary>
        Public Sub New(ByVal secret As String, ByVal storeID As Integer, ByVal category As String)
            MyBase.New
            Me.secret = secret
            Me.storeID = storeID
            Me.category = category
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply to getProductByID, holding a list of categories rather than a single product.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getProductByIDResponse
        
        ''' <summary>
        ''' The element name is getProductByIDResponse. It must match the service's reply element
        ''' for Body to be filled.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getProductByIDResponse", [Namespace]:="http://pos.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.getProductByIDResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.getProductByIDResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the getProductByID result list.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://pos.example/iTakeOut"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getProductByIDResponseBody
        
        ''' <summary>
        ''' Reference typed with EmitDefaultValue:=false. When the reply lacks this element, the
        ''' field keeps its CLR default of Nothing, so callers should test for Nothing before
        ''' iterating.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public getProductByIDResult As JALRATIX.iTakeOutWS.ArrayOfCategories
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Used when building a reply object in code, not by the serializer when reading one.
        ''' </summary>
        Public Sub New(ByVal getProductByIDResult As JALRATIX.iTakeOutWS.ArrayOfCategories)
            MyBase.New
            Me.getProductByIDResult = getProductByIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The request for getProductDetails. Unlike most requests here, its body has no secret or
    ''' store field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getProductDetailsRequest
        
        ''' <summary>
        ''' Binds Body to the getProductDetails element in the service namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getProductDetails", [Namespace]:="http://pos.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.getProductDetailsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.getProductDetailsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' The whole request is a single integer.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://pos.example/iTakeOut"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getProductDetailsRequestBody
        
        ''' <summary>
        ''' Always written. A productID of 0 is sent as the value 0, not left out.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public productID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only field; there is nothing else to initialise.
        ''' </summary>
        Public Sub New(ByVal productID As Integer)
            MyBase.New
            Me.productID = productID
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply to getProductDetails, carrying a product list.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getProductDetailsResponse
        
        ''' <summary>
        ''' Must match the getProductDetailsResponse element name and namespace exactly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getProductDetailsResponse", [Namespace]:="http://pos.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.getProductDetailsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.getProductDetailsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the getProductDetails result list.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://pos.example/iTakeOut"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getProductDetailsResponseBody
        
        ''' <summary>
        ''' Nothing when the reply omits the element. Otherwise it is a list, which may still
        ''' contain no items.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public getProductDetailsResult As JALRATIX.iTakeOutWS.ArrayOfProduct
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getProductDetailsResult As JALRATIX.iTakeOutWS.ArrayOfProduct)
            MyBase.New
            Me.getProductDetailsResult = getProductDetailsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The request for updateProductDetails. Its body has seven members covering identity, text and
    ''' numeric values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateProductDetailsRequest
        
        ''' <summary>
        ''' Binds Body to the updateProductDetails element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="updateProductDetails", [Namespace]:="http://pos.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.updateProductDetailsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.updateProductDetailsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Members are serialized in Order 0 to 6. The two string fields can be omitted; the four
    ''' value-type fields are always sent.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://pos.example/iTakeOut"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class updateProductDetailsRequestBody
        
        ''' <summary>
        ''' Omitted when Nothing, like the other string secrets in this namespace.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public secret As String
        
        ''' <summary>
        ''' Always emitted. Comes before productID in the wire order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        ''' <summary>
        ''' Always emitted, even as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public productID As Integer
        
        ''' <summary>
        ''' Omitted when Nothing. To send an empty text value instead of leaving the element out,
        ''' pass an empty string, not Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public product As String
        
        ''' <summary>
        ''' Handled the same way as product, at Order 4.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public productLong As String
        
        ''' <summary>
        ''' A Double with the default emit setting, so 0.0 is still written. For example, a price of
        ''' 0 and a show of 0 both reach the service as explicit zero elements.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public price As Double
        
        ''' <summary>
        ''' Integer at the last position, Order 6, always present in the message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public show As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores all seven arguments in wire order, with no range or null checks. Any conversion
        ''' needed for a value such as price happens at the call site.
        ''' </summary>
        Public Sub New(ByVal secret As String, ByVal storeID As Integer, ByVal productID As Integer, ByVal product As String, ByVal productLong As String, ByVal price As Double, ByVal show As Integer)
            MyBase.New
            Me.secret = secret
            Me.storeID = storeID
            Me.productID = productID
            Me.product = product
            Me.productLong = productLong
            Me.price = price
            Me.show = show
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply to updateProductDetails, carrying one integer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateProductDetailsResponse
        
        ''' <summary>
        ''' Must match the updateProductDetailsResponse element for Body to be populated.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="updateProductDetailsResponse", [Namespace]:="http://pos.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.updateProductDetailsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.updateProductDetailsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the integer result of updateProductDetails.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://pos.example/iTakeOut"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class updateProductDetailsResponseBody
        
        ''' <summary>
        ''' Always present, including 0. The meaning of specific values is not defined by these
        ''' classes.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public updateProductDetailsResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal updateProductDetailsResult As Integer)
            MyBase.New
            Me.updateProductDetailsResult = updateProductDetailsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The request for getBump, identified only by secret and store.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getBumpRequest
        
        ''' <summary>
        ''' Binds Body to the getBump element in the service namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getBump", [Namespace]:="http://pos.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.getBumpRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.getBumpRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Two members: secret at Order 0, then storeID at Order 1.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://pos.example/iTakeOut"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getBumpRequestBody
        
        ''' <summary>
        ''' Omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public secret As String
        
        ''' <summary>
        ''' Always written, even as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments as given.
        ''' </summary>
        Public Sub New(ByVal secret As String, ByVal storeID As Integer)
            MyBase.New
            Me.secret = secret
            Me.storeID = storeID
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply to getBump, carrying a bump list.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getBumpResponse
        
        ''' <summary>
        ''' The element name is getBumpResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getBumpResponse", [Namespace]:="http://pos.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.getBumpResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.getBumpResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the getBump result list.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://pos.example/iTakeOut"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getBumpResponseBody
        
        ''' <summary>
        ''' Nothing when the element is missing from the reply. Callers must handle both Nothing and
        ''' a list with no items.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public getBumpResult As JALRATIX.iTakeOutWS.ArrayOfBumps
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getBumpResult As JALRATIX.iTakeOutWS.ArrayOfBumps)
            MyBase.New
            Me.getBumpResult = getBumpResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The request for deleteBump. It extends the secret and store pair with two integer fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class deleteBumpRequest
        
        ''' <summary>
        ''' Binds Body to the deleteBump element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="deleteBump", [Namespace]:="http://pos.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.deleteBumpRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.deleteBumpRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Four members in Order 0 to 3. All but secret are integers and are therefore always emitted.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://pos.example/iTakeOut"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class deleteBumpRequestBody
        
        ''' <summary>
        ''' Omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public secret As String
        
        ''' <summary>
        ''' Always emitted, at Order 1.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        ''' <summary>
        ''' Always emitted. An orderID of 0 is sent, not skipped.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public orderID As Integer
        
        ''' <summary>
        ''' Integer at the last position. The name is used as it stands; its 0 value is still
        ''' written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public t_monitor As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments are stored in wire order without checks.
        ''' </summary>
        Public Sub New(ByVal secret As String, ByVal storeID As Integer, ByVal orderID As Integer, ByVal t_monitor As Integer)
            MyBase.New
            Me.secret = secret
            Me.storeID = storeID
            Me.orderID = orderID
            Me.t_monitor = t_monitor
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply to deleteBump.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class deleteBumpResponse
        
        ''' <summary>
        ''' Must match the deleteBumpResponse element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="deleteBumpResponse", [Namespace]:="http://pos.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.deleteBumpResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.deleteBumpResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the integer result of deleteBump.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://pos.example/iTakeOut"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class deleteBumpResponseBody
        
        ''' <summary>
        ''' Always read from and written to the XML, including 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public deleteBumpResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal deleteBumpResult As Integer)
            MyBase.New
            Me.deleteBumpResult = deleteBumpResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The request for recallBump. It has the same fields as deleteBump minus orderID, so t_monitor
    ''' moves up to Order 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class recallBumpRequest
        
        ''' <summary>
        ''' Binds Body to the recallBump element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="recallBump", [Namespace]:="http://pos.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.recallBumpRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.recallBumpRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Three members in Order 0 to 2.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://pos.example/iTakeOut"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class recallBumpRequestBody
        
        ''' <summary>
        ''' Omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public secret As String
        
        ''' <summary>
        ''' Always emitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        ''' <summary>
        ''' Always emitted. It sits at Order 2 here but at Order 3 in deleteBumpRequestBody, so the
        ''' two bodies are not interchangeable.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public t_monitor As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the three arguments in wire order.
        ''' </summary>
        Public Sub New(ByVal secret As String, ByVal storeID As Integer, ByVal t_monitor As Integer)
            MyBase.New
            Me.secret = secret
            Me.storeID = storeID
            Me.t_monitor = t_monitor
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply to recallBump.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class recallBumpResponse
        
        ''' <summary>
        ''' The element name is recallBumpResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="recallBumpResponse", [Namespace]:="http://pos.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.recallBumpResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.recallBumpResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the integer result of recallBump.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://pos.example/iTakeOut"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class recallBumpResponseBody
        
        ''' <summary>
        ''' Always present, including 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public recallBumpResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal recallBumpResult As Integer)
            MyBase.New
            Me.recallBumpResult = recallBumpResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The request for getBumpInvoices. Its body fields match getBumpRequestBody, but it is a
    ''' distinct type bound to a different element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getBumpInvoicesRequest
        
        ''' <summary>
        ''' Binds Body to the getBumpInvoices element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getBumpInvoices", [Namespace]:="http://pos.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.getBumpInvoicesRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.getBumpInvoicesRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Two members: a string secret, then the store number.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://pos.example/iTakeOut"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getBumpInvoicesRequestBody
        
        ''' <summary>
        ''' Omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public secret As String
        
        ''' <summary>
        ''' Always emitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments as given.
        ''' </summary>
        Public Sub New(ByVal secret As String, ByVal storeID As Integer)
            MyBase.New
            Me.secret = secret
            Me.storeID = storeID
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply to getBumpInvoices.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getBumpInvoicesResponse
        
        ''' <summary>
        ''' Must match the getBumpInvoicesResponse element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getBumpInvoicesResponse", [Namespace]:="http://pos.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.getBumpInvoicesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.getBumpInvoicesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the getBumpInvoices result list.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://pos.example/iTakeOut"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getBumpInvoicesResponseBody
        
        ''' <summary>
        ''' Nothing when absent from the reply. Otherwise it is an invoice list, possibly with no
        ''' items.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public getBumpInvoicesResult As JALRATIX.iTakeOutWS.ArrayOfBumpInvoices
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getBumpInvoicesResult As JALRATIX.iTakeOutWS.ArrayOfBumpInvoices)
            MyBase.New
            Me.getBumpInvoicesResult = getBumpInvoicesResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The request for sendNotification. Its body order and secret type differ from the other
    ''' requests in this namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class sendNotificationRequest
        
        ''' <summary>
        ''' Binds Body to the sendNotification element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="sendNotification", [Namespace]:="http://pos.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.sendNotificationRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.sendNotificationRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Five members. Here storeID comes last, at Order 4, rather than second as in most other
    ''' bodies.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://pos.example/iTakeOut"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class sendNotificationRequestBody
        
        ''' <summary>
        ''' Typed as Integer here, unlike the string secrets elsewhere. It cannot be omitted, so 0
        ''' is sent when unset.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public secret As Integer
        
        ''' <summary>
        ''' Omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public t_contact As String
        
        ''' <summary>
        ''' Omitted when Nothing. It is serialized right after t_contact, whichever of the two is
        ''' present.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public t_content As String
        
        ''' <summary>
        ''' Always emitted, at Order 3.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public orderID As Integer
        
        ''' <summary>
        ''' Always emitted. Moving it to Order 1 would change the wire sequence for this call only.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public storeID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order follows the Order values: secret, t_contact, t_content, orderID,
        ''' storeID. Swapping the two integer arguments compiles but sends each value in the other's
        ''' element.
        ''' </summary>
        Public Sub New(ByVal secret As Integer, ByVal t_contact As String, ByVal t_content As String, ByVal orderID As Integer, ByVal storeID As Integer)
            MyBase.New
            Me.secret = secret
            Me.t_contact = t_contact
            Me.t_content = t_content
            Me.orderID = orderID
            Me.storeID = storeID
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply to sendNotification.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class sendNotificationResponse
        
        ''' <summary>
        ''' The element name is sendNotificationResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="sendNotificationResponse", [Namespace]:="http://pos.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.sendNotificationResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.sendNotificationResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the integer result of sendNotification.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://pos.example/iTakeOut"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class sendNotificationResponseBody
        
        ''' <summary>
        ''' Always present, including 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public sendNotificationResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sendNotificationResult As Integer)
            MyBase.New
            Me.sendNotificationResult = sendNotificationResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The request for getPrinterNames. It also uses an integer secret.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getPrinterNamesRequest
        
        ''' <summary>
        ''' Binds Body to the getPrinterNames element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getPrinterNames", [Namespace]:="http://pos.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.getPrinterNamesRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.getPrinterNamesRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Two integer members, so both are always emitted.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://pos.example/iTakeOut"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getPrinterNamesRequestBody
        
        ''' <summary>
        ''' Integer secret, always written. Left unset, it is sent as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public secret As Integer
        
        ''' <summary>
        ''' Always emitted, at Order 1.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments. Because both are Integer, swapping them at the call site compiles
        ''' without error.
        ''' </summary>
        Public Sub New(ByVal secret As Integer, ByVal storeID As Integer)
            MyBase.New
            Me.secret = secret
            Me.storeID = storeID
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply to getPrinterNames.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getPrinterNamesResponse
        
        ''' <summary>
        ''' Must match the getPrinterNamesResponse element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getPrinterNamesResponse", [Namespace]:="http://pos.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.getPrinterNamesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.getPrinterNamesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the getPrinterNames result, a list of strings.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://pos.example/iTakeOut"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class getPrinterNamesResponseBody
        
        ''' <summary>
        ''' Nothing when absent from the reply. An empty list and Nothing are distinct states.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public getPrinterNamesResult As JALRATIX.iTakeOutWS.ArrayOfString
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getPrinterNamesResult As JALRATIX.iTakeOutWS.ArrayOfString)
            MyBase.New
            Me.getPrinterNamesResult = getPrinterNamesResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The request for doLoginBump. It carries a store number and a password rather than a secret.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doLoginBumpRequest
        
        ''' <summary>
        ''' Binds Body to the doLoginBump element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="doLoginBump", [Namespace]:="http://pos.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.doLoginBumpRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.doLoginBumpRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Two members, with storeID first at Order 0 and password second.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://pos.example/iTakeOut"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class doLoginBumpRequestBody
        
        ''' <summary>
        ''' Always emitted, even as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public storeID As Integer
        
        ''' <summary>
        ''' Omitted when Nothing. An empty string is still sent as an empty element, so the two
        ''' cases reach the service differently.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public password As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the arguments in wire order.
        ''' </summary>
        Public Sub New(ByVal storeID As Integer, ByVal password As String)
            MyBase.New
            Me.storeID = storeID
            Me.password = password
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply to doLoginBump.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doLoginBumpResponse
        
        ''' <summary>
        ''' The element name is doLoginBumpResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="doLoginBumpResponse", [Namespace]:="http://pos.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.doLoginBumpResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.doLoginBumpResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the integer result of doLoginBump.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://pos.example/iTakeOut"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class doLoginBumpResponseBody
        
        ''' <summary>
        ''' Always present, including 0. The meaning of the returned values is not defined here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public doLoginBumpResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal doLoginBumpResult As Integer)
            MyBase.New
            Me.doLoginBumpResult = doLoginBumpResult
        End Sub
    End Class
End Namespace
