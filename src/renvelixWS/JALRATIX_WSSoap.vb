' Defines a second client-side WCF service contract, under its own contract namespace and
' configuration name, for a SOAP service separate from the iTakeOutWS one. Most operations use
' request and response wrapper types from the renvelixWS namespace. Two operations instead pass
' plain Integer parameters and return an Integer directly. All calls are synchronous, and the
' contract keeps no state between them.
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace renvelixWS
    
    ''' <summary>
    ''' ConfigurationName is what ties this contract to its own endpoint entry in configuration,
    ''' separate from the iTakeOutWS contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://elrodex.com.au/jalratix/", ConfigurationName:="renvelixWS.JALRATIX_WSSoap")>  _
    Public Interface JALRATIX_WSSoap
        
        ''' <summary>
        ''' The V1 suffix is part of the action string, so the server must expose an operation under
        ''' exactly this name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/jalratix/iTakeOutUpdateV1", ReplyAction:="*")>  _
        Function iTakeOutUpdateV1(ByVal request As JALRATIX.renvelixWS.iTakeOutUpdateV1Request) As JALRATIX.renvelixWS.iTakeOutUpdateV1Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/jalratix/iTakeOutInvite", ReplyAction:="*")>  _
        Function iTakeOutInvite(ByVal request As JALRATIX.renvelixWS.iTakeOutInviteRequest) As JALRATIX.renvelixWS.iTakeOutInviteResponse
        
        ''' <summary>
        ''' With no wrapper type, the parameter names theSecretNumber and storeID become the element
        ''' names in the SOAP body. Renaming either parameter changes the message the server
        ''' receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/jalratix/SMSremainingCredit", ReplyAction:="*")>  _
        Function SMSremainingCredit(ByVal theSecretNumber As Integer, ByVal storeID As Integer) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/jalratix/SMSsend", ReplyAction:="*")>  _
        Function SMSsend(ByVal request As JALRATIX.renvelixWS.SMSsendRequest) As JALRATIX.renvelixWS.SMSsendResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/jalratix/createAccount", ReplyAction:="*")>  _
        Function createAccount(ByVal request As JALRATIX.renvelixWS.createAccountRequest) As JALRATIX.renvelixWS.createAccountResponse
        
        ''' <summary>
        ''' Like SMSremainingCredit, this operation sends bare Integer parameters, so secret and
        ''' userID must keep their names to match the server's expected elements.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/jalratix/getUserCredit", ReplyAction:="*")>  _
        Function getUserCredit(ByVal secret As Integer, ByVal userID As Integer) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/jalratix/doProcessLoyalty", ReplyAction:="*")>  _
        Function doProcessLoyalty(ByVal request As JALRATIX.renvelixWS.doProcessLoyaltyRequest) As JALRATIX.renvelixWS.doProcessLoyaltyResponse
        
        ''' <summary>
        ''' Its request and response types come from renvelixWS. They share only a name with the
        ''' iTakeOutWS types and cannot be passed across.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://elrodex.com.au/jalratix/sendNotification", ReplyAction:="*")>  _
        Function sendNotification(ByVal request As JALRATIX.renvelixWS.sendNotificationRequest) As JALRATIX.renvelixWS.sendNotificationResponse
    End Interface
    
End Namespace
