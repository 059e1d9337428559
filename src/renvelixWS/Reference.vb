' Defines the SOAP message shapes and a typed WCF client for a remote web service with operations
' for take-out updates and invites, SMS sending and credit checks, account creation, loyalty
' processing and notifications. Operations that use message contracts are modelled as a pair of
' classes: an unwrapped message class whose single Body field becomes the SOAP body element, and a
' data-contract body class whose ordered fields become that element's children. For those
' operations the client class offers two overloads. One sends a prepared message over the channel.
' The other builds the message from plain arguments, routes it through the first, and (except for
' the update call) unwraps the integer result. The two remaining operations take plain parameters
' and go straight to the channel, and the caller owns the client's lifetime from creation to close
' or abort.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace renvelixWS

    ''' <summary>
    ''' Reply message for the update operation. Because IsWrapped is false, the Body field is
    ''' written directly as the SOAP body element named in its MessageBodyMember attribute, with no
    ''' extra wrapper element named after this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
    Public Class iTakeOutUpdateV1Response

        ''' <summary>
        ''' The serializer matches the element name and namespace given here, not the field or class
        ''' name. Renaming the field therefore changes nothing on the wire, but changing Name or
        ''' Namespace stops replies from being read into Body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="iTakeOutUpdateV1Response", [Namespace]:="http://elrodex.com.au/jalratix/", Order:=0)> _
        Public Body As iTakeOutUpdateV1ResponseBody

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal Body As iTakeOutUpdateV1ResponseBody)
            MyBase.New()
            Me.Body = Body
        End Sub

    End Class

    ''' <summary>
    ''' Has no data members, so the update reply carries only an empty body element and the flat
    ''' update overload has no result to return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.Runtime.Serialization.DataContractAttribute()> _
    Public Class iTakeOutUpdateV1ResponseBody

        Public Sub New()
            MyBase.New()
        End Sub

    End Class

    ''' <summary>
    ''' Request message for the invite operation; the body element is named iTakeOutInvite by the
    ''' attribute below, independent of this class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
    Public Class iTakeOutInviteRequest

        <System.ServiceModel.MessageBodyMember(Name:="iTakeOutInvite", [Namespace]:="http://elrodex.com.au/jalratix/", Order:=0)> _
        Public Body As iTakeOutInviteRequestBody

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal Body As iTakeOutInviteRequestBody)
            MyBase.New()
            Me.Body = Body
        End Sub

    End Class

    ''' <summary>
    ''' Child elements are written in DataMember Order, so the wire order is theSecretNumber,
    ''' storeID, mobileNumber no matter how the fields are declared; the namespace given here
    ''' applies to those child elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/jalratix/")> _
    Public Class iTakeOutInviteRequestBody

        ''' <summary>
        ''' Integer members have no EmitDefaultValue setting, so they are always written, even when
        ''' 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
        Public theSecretNumber As Integer

        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)> _
        Public storeID As Integer

        ''' <summary>
        ''' With EmitDefaultValue false, a mobileNumber left as Nothing is dropped from the message
        ''' instead of being sent as an empty or nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)> _
        Public mobileNumber As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Fills all three fields in one call; the flat client overload sets the same fields one at
        ''' a time on a body made with the empty constructor.
        ''' </summary>
        Public Sub New(ByVal theSecretNumber As Integer, ByVal storeID As Integer, ByVal mobileNumber As String)
            MyBase.New()
            Me.theSecretNumber = theSecretNumber
            Me.storeID = storeID
            Me.mobileNumber = mobileNumber
        End Sub

    End Class

    ''' <summary>
    ''' Reply message for the invite operation; the flat client overload reads its Body to obtain
    ''' the integer result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
    Public Class iTakeOutInviteResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="iTakeOutInviteResponse", [Namespace]:="http://elrodex.com.au/jalratix/", Order:=0)> _
        Public Body As iTakeOutInviteResponseBody

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal Body As iTakeOutInviteResponseBody)
            MyBase.New()
            Me.Body = Body
        End Sub

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/jalratix/")> _
    Public Class iTakeOutInviteResponseBody

        ''' <summary>
        ''' The member is not marked required, so a reply that omits this element deserializes with
        ''' the value left at 0, which the caller cannot tell apart from an explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
        Public iTakeOutInviteResult As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal iTakeOutInviteResult As Integer)
            MyBase.New()
            Me.iTakeOutInviteResult = iTakeOutInviteResult
        End Sub

    End Class

    ''' <summary>
    ''' Request message for SMS sending, unwrapped the same way, with its body element named
    ''' SMSsend.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
    Public Class SMSsendRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SMSsend", [Namespace]:="http://elrodex.com.au/jalratix/", Order:=0)> _
        Public Body As SMSsendRequestBody

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal Body As SMSsendRequestBody)
            MyBase.New()
            Me.Body = Body
        End Sub

    End Class

    ''' <summary>
    ''' Four ordered children: theSecretNumber, storeID, mobileNumber, then t_message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/jalratix/")> _
    Public Class SMSsendRequestBody

        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
        Public theSecretNumber As Integer

        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)> _
        Public storeID As Integer

        ''' <summary>
        ''' In this contract mobileNumber is an Integer, unlike the String in the invite request, so
        ''' callers pass a numeric value and the element is always present.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)> _
        Public mobileNumber As Integer

        ''' <summary>
        ''' Only the message text can be omitted: when t_message is Nothing its element is left out
        ''' of the request.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)> _
        Public t_message As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal theSecretNumber As Integer, ByVal storeID As Integer, ByVal mobileNumber As Integer, ByVal t_message As String)
            MyBase.New()
            Me.theSecretNumber = theSecretNumber
            Me.storeID = storeID
            Me.mobileNumber = mobileNumber
            Me.t_message = t_message
        End Sub

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
    Public Class SMSsendResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SMSsendResponse", [Namespace]:="http://elrodex.com.au/jalratix/", Order:=0)> _
        Public Body As SMSsendResponseBody

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal Body As SMSsendResponseBody)
            MyBase.New()
            Me.Body = Body
        End Sub

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/jalratix/")> _
    Public Class SMSsendResponseBody

        ''' <summary>
        ''' Integer outcome of the send; as with the other result members, a missing element leaves
        ''' it at 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
        Public SMSsendResult As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal SMSsendResult As Integer)
            MyBase.New()
            Me.SMSsendResult = SMSsendResult
        End Sub

    End Class

    ''' <summary>
    ''' Request message for account creation; body element createAccount.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
    Public Class createAccountRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="createAccount", [Namespace]:="http://elrodex.com.au/jalratix/", Order:=0)> _
        Public Body As createAccountRequestBody

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal Body As createAccountRequestBody)
            MyBase.New()
            Me.Body = Body
        End Sub

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/jalratix/")> _
    Public Class createAccountRequestBody

        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
        Public theSecretNumber As Integer

        ''' <summary>
        ''' t_business and t_abn are each omitted when Nothing, so theSecretNumber is the only child
        ''' that is always present.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)> _
        Public t_business As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)> _
        Public t_abn As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal theSecretNumber As Integer, ByVal t_business As String, ByVal t_abn As String)
            MyBase.New()
            Me.theSecretNumber = theSecretNumber
            Me.t_business = t_business
            Me.t_abn = t_abn
        End Sub

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
    Public Class createAccountResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="createAccountResponse", [Namespace]:="http://elrodex.com.au/jalratix/", Order:=0)> _
        Public Body As createAccountResponseBody

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal Body As createAccountResponseBody)
            MyBase.New()
            Me.Body = Body
        End Sub

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/jalratix/")> _
    Public Class createAccountResponseBody

        ''' <summary>
        ''' Integer outcome of account creation, defaulting to 0 when the reply omits it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
        Public createAccountResult As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal createAccountResult As Integer)
            MyBase.New()
            Me.createAccountResult = createAccountResult
        End Sub

    End Class

    ''' <summary>
    ''' Request message for loyalty processing; body element doProcessLoyalty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
    Public Class doProcessLoyaltyRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="doProcessLoyalty", [Namespace]:="http://elrodex.com.au/jalratix/", Order:=0)> _
        Public Body As doProcessLoyaltyRequestBody

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal Body As doProcessLoyaltyRequestBody)
            MyBase.New()
            Me.Body = Body
        End Sub

    End Class

    ''' <summary>
    ''' Here the leading integer is named secret, not theSecretNumber; the wire order is secret,
    ''' numbers, userID, SMS.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/jalratix/")> _
    Public Class doProcessLoyaltyRequestBody

        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
        Public secret As Integer

        ''' <summary>
        ''' The numbers content is serialized by the ArrayOfMainDTO contract; when numbers is
        ''' Nothing the element is skipped entirely.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)> _
        Public numbers As ArrayOfMainDTO

        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)> _
        Public userID As Integer

        ''' <summary>
        ''' A Nothing SMS is likewise omitted, while userID is always sent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)> _
        Public SMS As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal secret As Integer, ByVal numbers As ArrayOfMainDTO, ByVal userID As Integer, ByVal SMS As String)
            MyBase.New()
            Me.secret = secret
            Me.numbers = numbers
            Me.userID = userID
            Me.SMS = SMS
        End Sub

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
    Public Class doProcessLoyaltyResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="doProcessLoyaltyResponse", [Namespace]:="http://elrodex.com.au/jalratix/", Order:=0)> _
        Public Body As doProcessLoyaltyResponseBody

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal Body As doProcessLoyaltyResponseBody)
            MyBase.New()
            Me.Body = Body
        End Sub

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/jalratix/")> _
    Public Class doProcessLoyaltyResponseBody

        ''' <summary>
        ''' Integer outcome of loyalty processing, 0 if the reply lacks the element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
        Public doProcessLoyaltyResult As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal doProcessLoyaltyResult As Integer)
            MyBase.New()
            Me.doProcessLoyaltyResult = doProcessLoyaltyResult
        End Sub

    End Class

    ''' <summary>
    ''' Request message for notifications; body element sendNotification.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
    Public Class sendNotificationRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="sendNotification", [Namespace]:="http://elrodex.com.au/jalratix/", Order:=0)> _
        Public Body As sendNotificationRequestBody

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal Body As sendNotificationRequestBody)
            MyBase.New()
            Me.Body = Body
        End Sub

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/jalratix/")> _
    Public Class sendNotificationRequestBody

        ''' <summary>
        ''' Five ordered children: secret, theMSG, sendTo, userID, groupName. The three strings are
        ''' each optional and the two integers are always present.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
        Public secret As Integer

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)> _
        Public theMSG As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)> _
        Public sendTo As String

        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)> _
        Public userID As Integer

        ''' <summary>
        ''' For example, a body built with (1, "Hi", "x", 5, Nothing) sends secret, theMSG, sendTo
        ''' and userID but no groupName element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)> _
        Public groupName As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal secret As Integer, ByVal theMSG As String, ByVal sendTo As String, ByVal userID As Integer, ByVal groupName As String)
            MyBase.New()
            Me.secret = secret
            Me.theMSG = theMSG
            Me.sendTo = sendTo
            Me.userID = userID
            Me.groupName = groupName
        End Sub

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
    Public Class sendNotificationResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="sendNotificationResponse", [Namespace]:="http://elrodex.com.au/jalratix/", Order:=0)> _
        Public Body As sendNotificationResponseBody

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal Body As sendNotificationResponseBody)
            MyBase.New()
            Me.Body = Body
        End Sub

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/jalratix/")> _
    Public Class sendNotificationResponseBody

        ''' <summary>
        ''' Integer outcome of the notification, left at 0 when absent from the reply.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
        Public sendNotificationResult As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal sendNotificationResult As Integer)
            MyBase.New()
            Me.sendNotificationResult = sendNotificationResult
        End Sub

    End Class

    ''' <summary>
    ''' Typed client over the service contract interface. ClientBase supplies the channel, the
    ''' endpoint setup and Open, Close and Abort, while this class only adapts arguments and
    ''' results. An instance wraps one channel, and once that channel faults every later call on the
    ''' instance fails, so a new instance is needed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class JALRATIX_WSSoapClient
        Inherits System.ServiceModel.ClientBase(Of JALRATIX.renvelixWS.JALRATIX_WSSoap)
        Implements JALRATIX.renvelixWS.JALRATIX_WSSoap

        ''' <summary>
        ''' Reads the endpoint for this contract from application configuration. ClientBase throws
        ''' if no such endpoint is configured, or if more than one exists without a name being
        ''' chosen.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Selects a named endpoint element when configuration holds several for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Keeps the configured binding and behaviours but replaces the address with the given
        ''' string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the endpoint entirely in code from the given binding and address, without reading
        ''' configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Message-contract overload, hidden from default IntelliSense by the Advanced browsable
        ''' state. It forwards the prepared request to the channel and returns the reply message
        ''' untouched; service faults and communication errors surface as exceptions to the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function iTakeOutUpdateV1(ByVal request As JALRATIX.renvelixWS.iTakeOutUpdateV1Request) As JALRATIX.renvelixWS.iTakeOutUpdateV1Response Implements JALRATIX.renvelixWS.JALRATIX_WSSoap.iTakeOutUpdateV1
            Return MyBase.Channel.iTakeOutUpdateV1(request)
        End Function

        ''' <summary>
        ''' Flat overload: builds a request and body from the five arguments, sends it, and discards
        ''' the reply because its body holds no data.
        ''' </summary>
        Public Sub iTakeOutUpdateV1(ByVal t_code As Integer, ByVal t_contact As String, ByVal t_content As String, ByVal orderID As Integer, ByVal storeID As Integer)
            Dim inValue As JALRATIX.renvelixWS.iTakeOutUpdateV1Request = New JALRATIX.renvelixWS.iTakeOutUpdateV1Request()
            inValue.Body = New JALRATIX.renvelixWS.iTakeOutUpdateV1RequestBody()
            inValue.Body.t_code = t_code
            inValue.Body.t_contact = t_contact
            inValue.Body.t_content = t_content
            inValue.Body.orderID = orderID
            inValue.Body.storeID = storeID
            ' Casting Me to the contract interface binds the call to the Implements method above,
            ' which is the member that puts the message on the channel.
            Dim retVal As JALRATIX.renvelixWS.iTakeOutUpdateV1Response = CType(Me, JALRATIX.renvelixWS.JALRATIX_WSSoap).iTakeOutUpdateV1(inValue)
        End Sub

        ''' <summary>
        ''' Forwards a ready-made invite request to the channel unchanged, like the update overload
        ''' above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function iTakeOutInvite(ByVal request As JALRATIX.renvelixWS.iTakeOutInviteRequest) As JALRATIX.renvelixWS.iTakeOutInviteResponse Implements JALRATIX.renvelixWS.JALRATIX_WSSoap.iTakeOutInvite
            Return MyBase.Channel.iTakeOutInvite(request)
        End Function

        ''' <summary>
        ''' For example, iTakeOutInvite(7, 12, "555") sends theSecretNumber 7, storeID 12 and
        ''' mobileNumber "555" inside an iTakeOutInvite element and returns the reply's
        ''' iTakeOutInviteResult.
        ''' </summary>
        Public Function iTakeOutInvite(ByVal theSecretNumber As Integer, ByVal storeID As Integer, ByVal mobileNumber As String) As Integer
            Dim inValue As JALRATIX.renvelixWS.iTakeOutInviteRequest = New JALRATIX.renvelixWS.iTakeOutInviteRequest()
            inValue.Body = New JALRATIX.renvelixWS.iTakeOutInviteRequestBody()
            inValue.Body.theSecretNumber = theSecretNumber
            inValue.Body.storeID = storeID
            inValue.Body.mobileNumber = mobileNumber
            Dim retVal As JALRATIX.renvelixWS.iTakeOutInviteResponse = CType(Me, JALRATIX.renvelixWS.JALRATIX_WSSoap).iTakeOutInvite(inValue)
            ' If the reply has no body element, Body stays Nothing and this line throws
            ' NullReferenceException instead of returning a value.
            Return retVal.Body.iTakeOutInviteResult
        End Function

        ''' <summary>
        ''' This operation uses plain parameters in the contract, so there is no message class: both
        ''' integers go straight to the channel, and its integer reply is returned as is.
        ''' </summary>
        Public Function SMSremainingCredit(ByVal theSecretNumber As Integer, ByVal storeID As Integer) As Integer Implements JALRATIX.renvelixWS.JALRATIX_WSSoap.SMSremainingCredit
            Return MyBase.Channel.SMSremainingCredit(theSecretNumber, storeID)
        End Function

        ''' <summary>
        ''' Sends a prepared SMSsend request and returns the reply message, with no unwrapping.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function SMSsend(ByVal request As JALRATIX.renvelixWS.SMSsendRequest) As JALRATIX.renvelixWS.SMSsendResponse Implements JALRATIX.renvelixWS.JALRATIX_WSSoap.SMSsend
            Return MyBase.Channel.SMSsend(request)
        End Function

        ''' <summary>
        ''' Follows the same build, send and unwrap path as the invite overload; mobileNumber
        ''' travels as an Integer, and a Nothing t_message is left out of the request.
        ''' </summary>
        Public Function SMSsend(ByVal theSecretNumber As Integer, ByVal storeID As Integer, ByVal mobileNumber As Integer, ByVal t_message As String) As Integer
            Dim inValue As JALRATIX.renvelixWS.SMSsendRequest = New JALRATIX.renvelixWS.SMSsendRequest()
            inValue.Body = New JALRATIX.renvelixWS.SMSsendRequestBody()
            inValue.Body.theSecretNumber = theSecretNumber
            inValue.Body.storeID = storeID
            inValue.Body.mobileNumber = mobileNumber
            inValue.Body.t_message = t_message
            Dim retVal As JALRATIX.renvelixWS.SMSsendResponse = CType(Me, JALRATIX.renvelixWS.JALRATIX_WSSoap).SMSsend(inValue)
            ' The reply Body must be present here too, or the read throws NullReferenceException.
            Return retVal.Body.SMSsendResult
        End Function

        ''' <summary>
        ''' Passes a prepared account request straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function createAccount(ByVal request As JALRATIX.renvelixWS.createAccountRequest) As JALRATIX.renvelixWS.createAccountResponse Implements JALRATIX.renvelixWS.JALRATIX_WSSoap.createAccount
            Return MyBase.Channel.createAccount(request)
        End Function

        ''' <summary>
        ''' Builds the account request from three arguments, sends it through the interface and
        ''' returns createAccountResult; a Nothing t_business or t_abn means that element is not
        ''' sent.
        ''' </summary>
        Public Function createAccount(ByVal theSecretNumber As Integer, ByVal t_business As String, ByVal t_abn As String) As Integer
            Dim inValue As JALRATIX.renvelixWS.createAccountRequest = New JALRATIX.renvelixWS.createAccountRequest()
            inValue.Body = New JALRATIX.renvelixWS.createAccountRequestBody()
            inValue.Body.theSecretNumber = theSecretNumber
            inValue.Body.t_business = t_business
            inValue.Body.t_abn = t_abn
            Dim retVal As JALRATIX.renvelixWS.createAccountResponse = CType(Me, JALRATIX.renvelixWS.JALRATIX_WSSoap).createAccount(inValue)
            Return retVal.Body.createAccountResult
        End Function

        ''' <summary>
        ''' Also a plain-parameter operation: secret and userID go directly to the channel, and its
        ''' integer reply is returned.
        ''' </summary>
        Public Function getUserCredit(ByVal secret As Integer, ByVal userID As Integer) As Integer Implements JALRATIX.renvelixWS.JALRATIX_WSSoap.getUserCredit
            Return MyBase.Channel.getUserCredit(secret, userID)
        End Function

        ''' <summary>
        ''' Forwards a prepared loyalty request to the channel and hands back the reply message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function doProcessLoyalty(ByVal request As JALRATIX.renvelixWS.doProcessLoyaltyRequest) As JALRATIX.renvelixWS.doProcessLoyaltyResponse Implements JALRATIX.renvelixWS.JALRATIX_WSSoap.doProcessLoyalty
            Return MyBase.Channel.doProcessLoyalty(request)
        End Function

        ''' <summary>
        ''' Places secret, numbers, userID and SMS into a new body. When numbers or SMS is Nothing
        ''' that element is omitted, and the integer from doProcessLoyaltyResult is returned.
        ''' </summary>
        Public Function doProcessLoyalty(ByVal secret As Integer, ByVal numbers As ArrayOfMainDTO, ByVal userID As Integer, ByVal SMS As String) As Integer
            Dim inValue As JALRATIX.renvelixWS.doProcessLoyaltyRequest = New JALRATIX.renvelixWS.doProcessLoyaltyRequest()
            inValue.Body = New JALRATIX.renvelixWS.doProcessLoyaltyRequestBody()
            inValue.Body.secret = secret
            inValue.Body.numbers = numbers
            inValue.Body.userID = userID
            inValue.Body.SMS = SMS
            Dim retVal As JALRATIX.renvelixWS.doProcessLoyaltyResponse = CType(Me, JALRATIX.renvelixWS.JALRATIX_WSSoap).doProcessLoyalty(inValue)
            Return retVal.Body.doProcessLoyaltyResult
        End Function

        ''' <summary>
        ''' Forwards a prepared notification request and returns the reply message unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function sendNotification(ByVal request As JALRATIX.renvelixWS.sendNotificationRequest) As JALRATIX.renvelixWS.sendNotificationResponse Implements JALRATIX.renvelixWS.JALRATIX_WSSoap.sendNotification
            Return MyBase.Channel.sendNotification(request)
        End Function

        ''' <summary>
        ''' Builds the notification body from five arguments in contract order and returns
        ''' sendNotificationResult.
        ''' </summary>
        Public Function sendNotification(ByVal secret As Integer, ByVal theMSG As String, ByVal sendTo As String, ByVal userID As Integer, ByVal groupName As String) As Integer
            Dim inValue As JALRATIX.renvelixWS.sendNotificationRequest = New JALRATIX.renvelixWS.sendNotificationRequest()
            inValue.Body = New JALRATIX.renvelixWS.sendNotificationRequestBody()
            inValue.Body.secret = secret
            inValue.Body.theMSG = theMSG
            inValue.Body.sendTo = sendTo
            inValue.Body.userID = userID
            inValue.Body.groupName = groupName
            ' Routing through the interface keeps the flat and message-contract overloads on a
            ' single channel path, so exceptions from the send reach this caller unchanged.
            Dim retVal As JALRATIX.renvelixWS.sendNotificationResponse = CType(Me, JALRATIX.renvelixWS.JALRATIX_WSSoap).sendNotification(inValue)
            Return retVal.Body.sendNotificationResult
        End Function
    End Class
End Namespace
