' Defines the SOAP message shapes a WCF client proxy uses for seven operations: an SMS report
' download, a stock download, three linked-store lookups, a name lookup and iTakeOutUpdate. Each
' operation has a request and a response message class, each holding a single Body field, plus a
' separate body class that carries the data members. Every message class is unwrapped, so its body
' object is serialized as the only child of the SOAP body, under the element name and namespace
' set in its MessageBodyMember attribute. A caller builds a body, passes it to the message
' constructor and, after the call, reads the result field of the response body. Option Strict Off
' allows implicit narrowing conversions and late binding anywhere in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Runtime.Serialization

Namespace renvelixWS
    
    ''' <summary>
    ''' Request message for SMSdownloadReport. With IsWrapped false, no element named after this
    ''' class is written, so the Body element's name and namespace make up the whole request
    ''' contract. DebuggerStepThrough makes the debugger step over these constructors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class SMSdownloadReportRequest
        
        ''' <summary>
        ''' Name and Namespace must match the request element the service expects. Renaming the
        ''' field does not change the XML, but changing Name or Namespace does. Order 0 makes it the
        ''' first and only body part.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SMSdownloadReport", Namespace:="http://www.renvelix.com.au/renvelix", Order:=0)>  _
        Public Body As SMSdownloadReportRequestBody
        
        ''' <summary>
        ''' Leaves Body as Nothing, so the message carries none of the request values until Body is
        ''' assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference as given. Body is a class, so later changes to that object are seen
        ''' through this message.
        ''' </summary>
        Public Sub New(ByVal Body As SMSdownloadReportRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Data contract for the SMSdownloadReport request. Members serialize by Order rather than
    ''' alphabetically, so theSecretNumber is always written before storeID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.renvelix.com.au/renvelix")>  _
    Public Class SMSdownloadReportRequestBody
        
        ''' <summary>
        ''' No EmitDefaultValue setting, so this is always written. An unset value goes out as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public theSecretNumber As Integer
        
        ''' <summary>
        ''' Order 1 places this after theSecretNumber. A body built with the parameterless
        ''' constructor sends storeID as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        Public Sub New()
            MyBase.New
            
        End Sub
        
        ''' <summary>
        ''' Argument order matches serialization order. For example, New(5, 12) writes
        ''' theSecretNumber 5 and then storeID 12.
        ''' </summary>
        Public Sub New(ByVal theSecretNumber As Integer, ByVal storeID As Integer)
            MyBase.New
            Me.theSecretNumber = theSecretNumber
            Me.storeID = storeID
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for SMSdownloadReport. Like the request it is unwrapped, so its single body
    ''' part is read straight from the named element inside the SOAP body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class SMSdownloadReportResponse
        
        ''' <summary>
        ''' The element name is the operation name plus a Response suffix, the pattern every
        ''' response message in this file follows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SMSdownloadReportResponse", Namespace:="http://www.renvelix.com.au/renvelix", Order:=0)>  _
        Public Body As SMSdownloadReportResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SMSdownloadReportResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the report list the service returns, as its single member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.renvelix.com.au/renvelix")>  _
    Public Class SMSdownloadReportResponseBody
        
        ''' <summary>
        ''' EmitDefaultValue false leaves a Nothing value out of the XML instead of writing a nil
        ''' element. When the element is absent from a reply, this field stays Nothing, so check it
        ''' before use.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SMSdownloadReportResult As ArrayOfSmsReportDTO
        
        Public Sub New()
            MyBase.New
            
        End Sub
        
        ''' <summary>
        ''' Keeps the given array reference. No copy is made.
        ''' </summary>
        Public Sub New(ByVal SMSdownloadReportResult As ArrayOfSmsReportDTO)
            MyBase.New
            Me.SMSdownloadReportResult = SMSdownloadReportResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for downloadStoresStock. It has the same unwrapped single-body layout as the
    ''' SMS report request and differs only in element name and body type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class downloadStoresStockRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="downloadStoresStock", Namespace:="http://www.renvelix.com.au/renvelix", Order:=0)>  _
        Public Body As downloadStoresStockRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As downloadStoresStockRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the same two ordered integers as the SMS report body, theSecretNumber then storeID.
    ''' Both are always serialized.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.renvelix.com.au/renvelix")>  _
    Public Class downloadStoresStockRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public theSecretNumber As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        Public Sub New()
            MyBase.New
            
        End Sub
        
        ''' <summary>
        ''' Parameters map in serialization order: theSecretNumber first, storeID second.
        ''' </summary>
        Public Sub New(ByVal theSecretNumber As Integer, ByVal storeID As Integer)
            MyBase.New
            Me.theSecretNumber = theSecretNumber
            Me.storeID = storeID
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for downloadStoresStock. Its Body holds the stock array returned for the
    ''' requested store.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class downloadStoresStockResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="downloadStoresStockResponse", Namespace:="http://www.renvelix.com.au/renvelix", Order:=0)>  _
        Public Body As downloadStoresStockResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As downloadStoresStockResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.renvelix.com.au/renvelix")>  _
    Public Class downloadStoresStockResponseBody
        
        ''' <summary>
        ''' Omitted from the XML when Nothing because EmitDefaultValue is false. If a reply has no
        ''' such element, this stays Nothing, so test it before iterating.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public downloadStoresStockResult As ArrayOfOtherStoresStockDTO
        
        Public Sub New()
            MyBase.New
            
        End Sub
        
        Public Sub New(ByVal downloadStoresStockResult As ArrayOfOtherStoresStockDTO)
            MyBase.New
            Me.downloadStoresStockResult = downloadStoresStockResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for getLinkedStores, using the same unwrapped layout and body shape as the
    ''' other store-scoped requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getLinkedStoresRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getLinkedStores", Namespace:="http://www.renvelix.com.au/renvelix", Order:=0)>  _
        Public Body As getLinkedStoresRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getLinkedStoresRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Both members are always written, so a default-constructed body sends 0 for each.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.renvelix.com.au/renvelix")>  _
    Public Class getLinkedStoresRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public theSecretNumber As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        Public Sub New()
            MyBase.New
            
        End Sub
        
        ''' <summary>
        ''' theSecretNumber is serialized before storeID, matching this parameter order.
        ''' </summary>
        Public Sub New(ByVal theSecretNumber As Integer, ByVal storeID As Integer)
            MyBase.New
            Me.theSecretNumber = theSecretNumber
            Me.storeID = storeID
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for getLinkedStores. The result sits one level down, in
    ''' Body.getLinkedStoresResult.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getLinkedStoresResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getLinkedStoresResponse", Namespace:="http://www.renvelix.com.au/renvelix", Order:=0)>  _
        Public Body As getLinkedStoresResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getLinkedStoresResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.renvelix.com.au/renvelix")>  _
    Public Class getLinkedStoresResponseBody
        
        ''' <summary>
        ''' Typed as ArrayOfString rather than a DTO array. It is not written when Nothing and stays
        ''' Nothing when absent from a reply.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public getLinkedStoresResult As ArrayOfString
        
        Public Sub New()
            MyBase.New
            
        End Sub
        
        Public Sub New(ByVal getLinkedStoresResult As ArrayOfString)
            MyBase.New
            Me.getLinkedStoresResult = getLinkedStoresResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for getLinkedBackendStores. The element name differs from getLinkedStores,
    ''' so the two requests cannot share a body class on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getLinkedBackendStoresRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getLinkedBackendStores", Namespace:="http://www.renvelix.com.au/renvelix", Order:=0)>  _
        Public Body As getLinkedBackendStoresRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getLinkedBackendStoresRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Same theSecretNumber and storeID pair as the other store-scoped bodies, serialized in that
    ''' Order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.renvelix.com.au/renvelix")>  _
    Public Class getLinkedBackendStoresRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public theSecretNumber As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        Public Sub New()
            MyBase.New
            
        End Sub
        
        Public Sub New(ByVal theSecretNumber As Integer, ByVal storeID As Integer)
            MyBase.New
            Me.theSecretNumber = theSecretNumber
            Me.storeID = storeID
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for getLinkedBackendStores.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getLinkedBackendStoresResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getLinkedBackendStoresResponse", Namespace:="http://www.renvelix.com.au/renvelix", Order:=0)>  _
        Public Body As getLinkedBackendStoresResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getLinkedBackendStoresResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.renvelix.com.au/renvelix")>  _
    Public Class getLinkedBackendStoresResponseBody
        
        ''' <summary>
        ''' Holds the backend store list. It is skipped when Nothing on write and left Nothing when
        ''' missing on read.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public getLinkedBackendStoresResult As ArrayOfLinkedBackendStoresDTO
        
        Public Sub New()
            MyBase.New
            
        End Sub
        
        Public Sub New(ByVal getLinkedBackendStoresResult As ArrayOfLinkedBackendStoresDTO)
            MyBase.New
            Me.getLinkedBackendStoresResult = getLinkedBackendStoresResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for getLinkedStoresAndIPs, with the same unwrapped body layout as the other
    ''' lookups.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getLinkedStoresAndIPsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getLinkedStoresAndIPs", Namespace:="http://www.renvelix.com.au/renvelix", Order:=0)>  _
        Public Body As getLinkedStoresAndIPsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getLinkedStoresAndIPsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Serializes theSecretNumber and then storeID. Neither member can be omitted, so 0 is sent for
    ''' any unset value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.renvelix.com.au/renvelix")>  _
    Public Class getLinkedStoresAndIPsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public theSecretNumber As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        Public Sub New()
            MyBase.New
            
        End Sub
        
        Public Sub New(ByVal theSecretNumber As Integer, ByVal storeID As Integer)
            MyBase.New
            Me.theSecretNumber = theSecretNumber
            Me.storeID = storeID
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for getLinkedStoresAndIPs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getLinkedStoresAndIPsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getLinkedStoresAndIPsResponse", Namespace:="http://www.renvelix.com.au/renvelix", Order:=0)>  _
        Public Body As getLinkedStoresAndIPsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getLinkedStoresAndIPsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.renvelix.com.au/renvelix")>  _
    Public Class getLinkedStoresAndIPsResponseBody
        
        ''' <summary>
        ''' The result array is Nothing when the reply omits the element, because EmitDefaultValue
        ''' false lets the service leave it out.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public getLinkedStoresAndIPsResult As ArrayOfLinkedStoresAndIPDTO
        
        Public Sub New()
            MyBase.New
            
        End Sub
        
        Public Sub New(ByVal getLinkedStoresAndIPsResult As ArrayOfLinkedStoresAndIPDTO)
            MyBase.New
            Me.getLinkedStoresAndIPsResult = getLinkedStoresAndIPsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for getNames, unwrapped like the others.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getNamesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getNames", Namespace:="http://www.renvelix.com.au/renvelix", Order:=0)>  _
        Public Body As getNamesRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getNamesRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the store-scoped request bodies, this one carries only theSecretNumber and no
    ''' storeID, so its constructor takes a single argument.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.renvelix.com.au/renvelix")>  _
    Public Class getNamesRequestBody
        
        ''' <summary>
        ''' Always serialized. It is sent as 0 when not set.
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getNamesResponse
        
        ''' <summary>
        ''' Element name follows the operation-plus-Response pattern used by every response here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getNamesResponse", Namespace:="http://www.renvelix.com.au/renvelix", Order:=0)>  _
        Public Body As getNamesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getNamesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.renvelix.com.au/renvelix")>  _
    Public Class getNamesResponseBody
        
        ''' <summary>
        ''' A string array like getLinkedStoresResult. It is Nothing when the reply leaves the
        ''' element out.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public getNamesResult As ArrayOfString
        
        Public Sub New()
            MyBase.New
            
        End Sub
        
        Public Sub New(ByVal getNamesResult As ArrayOfString)
            MyBase.New
            Me.getNamesResult = getNamesResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for iTakeOutUpdate, the only request here that does not send
    ''' theSecretNumber.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class iTakeOutUpdateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="iTakeOutUpdate", Namespace:="http://www.renvelix.com.au/renvelix", Order:=0)>  _
        Public Body As iTakeOutUpdateRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As iTakeOutUpdateRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries an integer code followed by two strings, in that Order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://www.renvelix.com.au/renvelix")>  _
    Public Class iTakeOutUpdateRequestBody
        
        ''' <summary>
        ''' Always written, so 0 is sent when unset.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public t_code As Integer
        
        ''' <summary>
        ''' With EmitDefaultValue false, a Nothing contact is left out of the XML instead of being
        ''' sent as nil.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public t_contact As String
        
        ''' <summary>
        ''' Omitted when Nothing, like t_contact. Order 2 places it last.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public t_content As String
        
        Public Sub New()
            MyBase.New
            
        End Sub
        
        ''' <summary>
        ''' Arguments map in serialization order: code, contact, content.
        ''' </summary>
        Public Sub New(ByVal t_code As Integer, ByVal t_contact As String, ByVal t_content As String)
            MyBase.New
            Me.t_code = t_code
            Me.t_contact = t_contact
            Me.t_content = t_content
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for iTakeOutUpdate. Its body has no members, so the caller gets no data
    ''' back from it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class iTakeOutUpdateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="iTakeOutUpdateResponse", Namespace:="http://www.renvelix.com.au/renvelix", Order:=0)>  _
        Public Body As iTakeOutUpdateResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As iTakeOutUpdateResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' DataContract has no Namespace argument here, so the serializer falls back to its default
    ''' namespace, derived from the CLR namespace, instead of the explicit one the other bodies
    ''' declare. With no members, this affects only the contract's own name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute()>  _
    Public Class iTakeOutUpdateResponseBody
        
        Public Sub New()
            MyBase.New
            
        End Sub
    End Class
End Namespace
