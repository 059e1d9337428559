' Declares the serializable shapes for a second service: a list type whose items each hold one
' optional name, and a request message for an update operation. The request is an unwrapped
' message contract, so its single Body member becomes the operation element, and that body lists
' five fields in a fixed order. Callers fill the body, either field by field or through its
' five-argument constructor, and hand the request to the service proxy.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel


Namespace renvelixWS
    
    ''' <summary>
    ''' CollectionDataContract makes the list serialize as repeated mainDTO elements with no extra
    ''' wrapper type. Because it inherits List, callers use the ordinary List members on it.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfMainDTO", [Namespace]:="http://elrodex.com.au/jalratix/", ItemName:="mainDTO"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ArrayOfMainDTO
        Inherits System.Collections.Generic.List(Of mainDTO)
    End Class
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="mainDTO", [Namespace]:="http://elrodex.com.au/jalratix/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class mainDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized affects only formatters that honour Serializable. The data contract
        ''' serializer keeps unknown elements here through IExtensibleDataObject, so they survive a
        ''' read-then-write round trip.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_namePropertyField As String
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue false means a Nothing name is left out of the XML rather than written
        ''' as a nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_nameProperty() As String
            Get
                Return Me.t_namePropertyField
            End Get
            Set
                ' ReferenceEquals compares instances, not text. Assigning a different string with
                ' the same characters therefore still raises PropertyChanged, while assigning the
                ' same instance, or Nothing when already Nothing, raises nothing.
                If (Object.ReferenceEquals(Me.t_namePropertyField, value) <> true) Then
                    Me.t_namePropertyField = value
                    Me.RaisePropertyChanged("t_nameProperty")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class iTakeOutUpdateV1Request
        
        ''' <summary>
        ''' With IsWrapped false, this member's element name is what appears directly inside the
        ''' SOAP body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="iTakeOutUpdateV1", [Namespace]:="http://elrodex.com.au/jalratix/", Order:=0)>  _
        Public Body As JALRATIX.renvelixWS.iTakeOutUpdateV1RequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.renvelixWS.iTakeOutUpdateV1RequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/jalratix/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class iTakeOutUpdateV1RequestBody
        
        ''' <summary>
        ''' The Order values 0 to 4 fix the element sequence in the XML. t_code and both IDs always
        ''' appear, even at 0, while null strings are omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public t_code As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public t_contact As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public t_content As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public orderID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public storeID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments follow the same order as the data member Order values.
        ''' </summary>
        Public Sub New(ByVal t_code As Integer, ByVal t_contact As String, ByVal t_content As String, ByVal orderID As Integer, ByVal storeID As Integer)
            MyBase.New
            Me.t_code = t_code
            Me.t_contact = t_contact
            Me.t_content = t_content
            Me.orderID = orderID
            Me.storeID = storeID
        End Sub
    End Class
    
End Namespace
