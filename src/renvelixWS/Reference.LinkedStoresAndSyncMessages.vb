' Describes the XML shapes exchanged with a SOAP service in the renvelix namespace: store and
' stock records, list types that carry them, and request/response message pairs for the createID,
' updateID, getLastUpdate, insertErrors, insertOrders, insertOrderItems and updateProducts
' operations. A caller fills a request body, wraps it in the matching request message, and the
' serializer writes that body as the operation element itself; the reply comes back as a response
' message whose Body holds one result field. Each request body shown puts theSecretNumber first,
' at Order 0. The record classes raise PropertyChanged only when a setter actually changes the
' stored value, and no state is shared between instances. With Option Strict Off, implicit
' narrowing conversions and late binding compile in this file.
Option Strict Off
Option Explicit On

Namespace renvelixWS

    ''' <summary>
    ''' Stock record for one product at one store, with barcode, product, stock count, store
    ''' address, store name and a point-of-sale number. The fixed contract Name and Namespace decide
    ''' the XML element names, so renaming the VB class leaves the wire format unchanged, while
    ''' editing either attribute value stops it matching what the service sends. Serializable opens
    ''' a second, binary path that is governed by the NonSerialized and OptionalField markers,
    ''' separately from the DataMember rules that govern XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="otherStoresStockDTO", [Namespace]:="http://www.renvelix.example/renvelix")>  _
    Public Class otherStoresStockDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds any elements the service sent that this class does not declare, so a received
        ''' record sent back out keeps them. NonSerialized only excludes it from the binary path;
        ''' the XML serializer handles it through IExtensibleDataObject.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' OptionalField lets binary deserialization accept a stream that lacks this field, leaving
        ''' it Nothing instead of failing; all four string fields carry it, while the two Integer
        ''' fields do not.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_barcodePropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_productPropertyField As String

        ''' <summary>
        ''' No OptionalField here, matching the XML side, where this value is marked required.
        ''' </summary>
        Private t_stockPropertyField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_storeIPPropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_storePropertyField As String

        Private t_posIDPropertyField As Integer

        ''' <summary>
        ''' Browsable(false) hides this from property grids; unlike the data properties, its setter
        ''' does no change check and raises no event.
        ''' </summary>
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' With EmitDefaultValue false, a Nothing barcode is left out of the XML entirely, and on
        ''' reading an absent element leaves the property Nothing, so consumers must allow for it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_barcodeProperty() As String
            Get
                Return Me.t_barcodePropertyField
            End Get
            Set
                ' Strings are compared by reference, not by content: assigning the same instance
                ' or Nothing over Nothing raises nothing, but a different String instance holding
                ' the same characters still replaces the field and raises the event.
                If (Object.ReferenceEquals(Me.t_barcodePropertyField, value) <> true) Then
                    Me.t_barcodePropertyField = value
                    Me.RaisePropertyChanged("t_barcodeProperty")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_productProperty() As String
            Get
                Return Me.t_productPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_productPropertyField, value) <> true) Then
                    Me.t_productPropertyField = value
                    Me.RaisePropertyChanged("t_productProperty")
                End If
            End Set
        End Property

        ''' <summary>
        ''' IsRequired means the serializer throws when a received record lacks this element, and
        ''' the value is written even when it is 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute([IsRequired]:=true)>  _
        Public Property t_stockProperty() As Integer
            Get
                Return Me.t_stockPropertyField
            End Get
            Set
                ' Integers are compared by value, so setting 7 over 7 raises nothing, while 7 to 8
                ' stores 8 and raises one event.
                If (Me.t_stockPropertyField.Equals(value) <> true) Then
                    Me.t_stockPropertyField = value
                    Me.RaisePropertyChanged("t_stockProperty")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_storeIPProperty() As String
            Get
                Return Me.t_storeIPPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_storeIPPropertyField, value) <> true) Then
                    Me.t_storeIPPropertyField = value
                    Me.RaisePropertyChanged("t_storeIPProperty")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_storeProperty() As String
            Get
                Return Me.t_storePropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_storePropertyField, value) <> true) Then
                    Me.t_storePropertyField = value
                    Me.RaisePropertyChanged("t_storeProperty")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Members without an Order come first in ordinal alphabetical sequence (t_barcodeProperty,
        ''' t_productProperty, t_stockProperty, t_storeIPProperty, t_storeProperty), then this one
        ''' at Order 5 comes last; the number matters only relative to the others, but changing it
        ''' or adding an Order elsewhere reorders the elements the service expects.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute([IsRequired]:=true, Order:=5)>  _
        Public Property t_posIDProperty() As Integer
            Get
                Return Me.t_posIDPropertyField
            End Get
            Set
                If (Me.t_posIDPropertyField.Equals(value) <> true) Then
                    Me.t_posIDPropertyField = value
                    Me.RaisePropertyChanged("t_posIDProperty")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raised by every data property setter, and only after the new value is stored.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no null check is needed; sender
        ''' is this instance and the argument carries the property name as written in each setter,
        ''' which must match the property name for listeners that filter by it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' A plain List of linkedBackendStoresDTO that serializes as an ArrayOfLinkedBackendStoresDTO
    ''' element holding one linkedBackendStoresDTO element per item; it adds no members, so all List
    ''' operations apply, and an empty list is written as an empty container element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfLinkedBackendStoresDTO", [Namespace]:="http://www.renvelix.example/renvelix", ItemName:="linkedBackendStoresDTO")>  _
    Public Class ArrayOfLinkedBackendStoresDTO
        Inherits System.Collections.Generic.List(Of linkedBackendStoresDTO)
    End Class

    ''' <summary>
    ''' Two-field record pairing a store address with a store name, both optional strings. Neither
    ''' member has an Order, so they are written in ordinal alphabetical order, storeIPProperty
    ''' before t_storeProperty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="linkedBackendStoresDTO", [Namespace]:="http://www.renvelix.example/renvelix")>  _
    Public Class linkedBackendStoresDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Preserves undeclared elements from the service for round-tripping; excluded only from
        ''' binary serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Tolerates binary streams that lack this field by leaving it Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private storeIPPropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_storePropertyField As String

        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' A Nothing value is omitted from the XML and an absent element reads back as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property storeIPProperty() As String
            Get
                Return Me.storeIPPropertyField
            End Get
            Set
                ' Reference comparison: only a different String instance, or a change to or from
                ' Nothing, stores the value and raises the event.
                If (Object.ReferenceEquals(Me.storeIPPropertyField, value) <> true) Then
                    Me.storeIPPropertyField = value
                    Me.RaisePropertyChanged("storeIPProperty")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_storeProperty() As String
            Get
                Return Me.t_storePropertyField
            End Get
            Set
                ' Same reference test; an equal-content but distinct string still raises the
                ' event.
                If (Object.ReferenceEquals(Me.t_storePropertyField, value) <> true) Then
                    Me.t_storePropertyField = value
                    Me.RaisePropertyChanged("t_storeProperty")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' No handlers means no effect; the name passed in identifies which property changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' List of linkedStoresAndIPDTO written as an ArrayOfLinkedStoresAndIPDTO element with one
    ''' linkedStoresAndIPDTO element per item, in list order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfLinkedStoresAndIPDTO", [Namespace]:="http://www.renvelix.example/renvelix", ItemName:="linkedStoresAndIPDTO")>  _
    Public Class ArrayOfLinkedStoresAndIPDTO
        Inherits System.Collections.Generic.List(Of linkedStoresAndIPDTO)
    End Class

    ''' <summary>
    ''' Links one store ID to another store ID and carries that other store's address and name.
    ''' storeIDProperty has no Order, so it is written first, followed by the members at Orders 1, 2
    ''' and 3 in that sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="linkedStoresAndIPDTO", [Namespace]:="http://www.renvelix.example/renvelix")>  _
    Public Class linkedStoresAndIPDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Keeps unknown incoming elements for re-sending; skipped only by binary serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Neither Integer field has OptionalField, while both string fields do.
        ''' </summary>
        Private storeIDPropertyField As Integer

        Private storeIDLinkedPropertyField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private storeIPPropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private storeLinkedNamePropertyField As String

        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' Required, so a record without this element fails to deserialize; having no Order, it
        ''' sorts ahead of every ordered member.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute([IsRequired]:=true)>  _
        Public Property storeIDProperty() As Integer
            Get
                Return Me.storeIDPropertyField
            End Get
            Set
                ' Value comparison: reassigning the same number raises no event.
                If (Me.storeIDPropertyField.Equals(value) <> true) Then
                    Me.storeIDPropertyField = value
                    Me.RaisePropertyChanged("storeIDProperty")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Also required and written even when 0, directly after storeIDProperty.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute([IsRequired]:=true, Order:=1)>  _
        Public Property storeIDLinkedProperty() As Integer
            Get
                Return Me.storeIDLinkedPropertyField
            End Get
            Set
                If (Me.storeIDLinkedPropertyField.Equals(value) <> true) Then
                    Me.storeIDLinkedPropertyField = value
                    Me.RaisePropertyChanged("storeIDLinkedProperty")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This storeIPProperty belongs to a different contract from the one in
        ''' linkedBackendStoresDTO; here it is ordered at position 2, and changes to one do not
        ''' affect the other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property storeIPProperty() As String
            Get
                Return Me.storeIPPropertyField
            End Get
            Set
                ' Reference test on strings: a distinct instance with equal text still counts as a
                ' change.
                If (Object.ReferenceEquals(Me.storeIPPropertyField, value) <> true) Then
                    Me.storeIPPropertyField = value
                    Me.RaisePropertyChanged("storeIPProperty")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Last element of the record; omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property storeLinkedNameProperty() As String
            Get
                Return Me.storeLinkedNamePropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.storeLinkedNamePropertyField, value) <> true) Then
                    Me.storeLinkedNamePropertyField = value
                    Me.RaisePropertyChanged("storeLinkedNameProperty")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called only from setters after the field is updated, so handlers that read the property
        ''' see the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Outgoing message for the createID operation. IsWrapped false means no extra wrapper element:
    ''' Body is written as the createID element directly inside the SOAP body, with the body class's
    ''' fields as its children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class createIDRequest

        ''' <summary>
        ''' The Name and Namespace here set the operation element the service dispatches on, so
        ''' changing either changes which operation the message targets.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="createID", [Namespace]:="http://www.renvelix.example/renvelix", Order:=0)>  _
        Public Body As createIDRequestBody

        ''' <summary>
        ''' Leaves Body Nothing; the caller has to assign one before the message is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the given body as is, with no copy and no null check.
        ''' </summary>
        Public Sub New(ByVal Body As createIDRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    ''' <summary>
    ''' Field values for createID; with no Name on the DataContract, the contract name follows the
    ''' class name, though the element name comes from the MessageBodyMember on the message. Fields
    ''' are public and raise no change events.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.renvelix.example/renvelix")>  _
    Public Class createIDRequestBody

        ''' <summary>
        ''' Written first and always emitted, even when 0, because EmitDefaultValue is left at its
        ''' default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public theSecretNumber As Integer

        ''' <summary>
        ''' Omitted from the message when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public businessName As String

        ''' <summary>
        ''' Third element; an unset value goes out as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public posType As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Parameters appear in the same sequence as the element Order values 0, 1, 2.
        ''' </summary>
        Public Sub New(ByVal theSecretNumber As Integer, ByVal businessName As String, ByVal posType As Integer)
            MyBase.New
            Me.theSecretNumber = theSecretNumber
            Me.businessName = businessName
            Me.posType = posType
        End Sub
    End Class

    ''' <summary>
    ''' Reply for createID; Body is read from the createIDResponse element, which sits directly in
    ''' the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class createIDResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="createIDResponse", [Namespace]:="http://www.renvelix.example/renvelix", Order:=0)>  _
        Public Body As createIDResponseBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As createIDResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.renvelix.example/renvelix")>  _
    Public Class createIDResponseBody

        ''' <summary>
        ''' Not required, so an absent element leaves 0, which the reader cannot tell apart from a
        ''' real result of 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public createIDResult As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal createIDResult As Integer)
            MyBase.New
            Me.createIDResult = createIDResult
        End Sub
    End Class

    ''' <summary>
    ''' Outgoing message for updateID, built and sent the same way as createIDRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateIDRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="updateID", [Namespace]:="http://www.renvelix.example/renvelix", Order:=0)>  _
        Public Body As updateIDRequestBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As updateIDRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    ''' <summary>
    ''' Same first two elements as createIDRequestBody, with t_ID taking the third position instead
    ''' of posType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.renvelix.example/renvelix")>  _
    Public Class updateIDRequestBody

        ''' <summary>
        ''' Always written, first.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public theSecretNumber As Integer

        ''' <summary>
        ''' Omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public businessName As String

        ''' <summary>
        ''' Order values are local to each contract, so t_ID is third here but second in the bodies
        ''' that follow.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public t_ID As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Argument sequence follows element Order.
        ''' </summary>
        Public Sub New(ByVal theSecretNumber As Integer, ByVal businessName As String, ByVal t_ID As Integer)
            MyBase.New
            Me.theSecretNumber = theSecretNumber
            Me.businessName = businessName
            Me.t_ID = t_ID
        End Sub
    End Class

    ''' <summary>
    ''' Reply for updateID, read from the updateIDResponse element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateIDResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="updateIDResponse", [Namespace]:="http://www.renvelix.example/renvelix", Order:=0)>  _
        Public Body As updateIDResponseBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As updateIDResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.renvelix.example/renvelix")>  _
    Public Class updateIDResponseBody

        ''' <summary>
        ''' Defaults to 0 when the element is missing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public updateIDResult As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal updateIDResult As Integer)
            MyBase.New
            Me.updateIDResult = updateIDResult
        End Sub
    End Class

    ''' <summary>
    ''' Outgoing message for getLastUpdate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getLastUpdateRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getLastUpdate", [Namespace]:="http://www.renvelix.example/renvelix", Order:=0)>  _
        Public Body As getLastUpdateRequestBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As getLastUpdateRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    ''' <summary>
    ''' Carries only two integers, both always written, in the sequence theSecretNumber then t_ID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.renvelix.example/renvelix")>  _
    Public Class getLastUpdateRequestBody

        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public theSecretNumber As Integer

        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public t_ID As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Sets both fields in Order sequence.
        ''' </summary>
        Public Sub New(ByVal theSecretNumber As Integer, ByVal t_ID As Integer)
            MyBase.New
            Me.theSecretNumber = theSecretNumber
            Me.t_ID = t_ID
        End Sub
    End Class

    ''' <summary>
    ''' Reply for getLastUpdate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getLastUpdateResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getLastUpdateResponse", [Namespace]:="http://www.renvelix.example/renvelix", Order:=0)>  _
        Public Body As getLastUpdateResponseBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As getLastUpdateResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    ''' <summary>
    ''' Unlike the other response bodies, this one returns a list rather than a single integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.renvelix.example/renvelix")>  _
    Public Class getLastUpdateResponseBody

        ''' <summary>
        ''' With EmitDefaultValue false and no IsRequired, a reply without this element leaves the
        ''' field Nothing, so callers must check it before reading items.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public getLastUpdateResult As ArrayOfInt

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal getLastUpdateResult As ArrayOfInt)
            MyBase.New
            Me.getLastUpdateResult = getLastUpdateResult
        End Sub
    End Class

    ''' <summary>
    ''' Outgoing message for insertErrors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertErrorsRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="insertErrors", [Namespace]:="http://www.renvelix.example/renvelix", Order:=0)>  _
        Public Body As insertErrorsRequestBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As insertErrorsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    ''' <summary>
    ''' Sends a list of strings tagged with theSecretNumber and t_ID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.renvelix.example/renvelix")>  _
    Public Class insertErrorsRequestBody

        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public theSecretNumber As Integer

        ''' <summary>
        ''' Second element, always written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public t_ID As Integer

        ''' <summary>
        ''' A Nothing list is omitted altogether, which differs on the wire from an empty list.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public t_errors As ArrayOfString

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the list reference as given, so changes made to the list before sending are
        ''' included.
        ''' </summary>
        Public Sub New(ByVal theSecretNumber As Integer, ByVal t_ID As Integer, ByVal t_errors As ArrayOfString)
            MyBase.New
            Me.theSecretNumber = theSecretNumber
            Me.t_ID = t_ID
            Me.t_errors = t_errors
        End Sub
    End Class

    ''' <summary>
    ''' Reply for insertErrors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertErrorsResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="insertErrorsResponse", [Namespace]:="http://www.renvelix.example/renvelix", Order:=0)>  _
        Public Body As insertErrorsResponseBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As insertErrorsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.renvelix.example/renvelix")>  _
    Public Class insertErrorsResponseBody

        ''' <summary>
        ''' Integer result; absent element reads as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public insertErrorsResult As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal insertErrorsResult As Integer)
            MyBase.New
            Me.insertErrorsResult = insertErrorsResult
        End Sub
    End Class

    ''' <summary>
    ''' Outgoing message for insertOrders.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertOrdersRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="insertOrders", [Namespace]:="http://www.renvelix.example/renvelix", Order:=0)>  _
        Public Body As insertOrdersRequestBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As insertOrdersRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    ''' <summary>
    ''' Same layout as insertErrorsRequestBody, with a list of orders in the third position.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.renvelix.example/renvelix")>  _
    Public Class insertOrdersRequestBody

        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public theSecretNumber As Integer

        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public t_ID As Integer

        ''' <summary>
        ''' Omitted when Nothing; otherwise written as the third element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public t_orders As ArrayOfOrderDTO

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Fields assigned in element Order sequence; the list reference is kept, not copied.
        ''' </summary>
        Public Sub New(ByVal theSecretNumber As Integer, ByVal t_ID As Integer, ByVal t_orders As ArrayOfOrderDTO)
            MyBase.New
            Me.theSecretNumber = theSecretNumber
            Me.t_ID = t_ID
            Me.t_orders = t_orders
        End Sub
    End Class

    ''' <summary>
    ''' Reply for insertOrders.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertOrdersResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="insertOrdersResponse", [Namespace]:="http://www.renvelix.example/renvelix", Order:=0)>  _
        Public Body As insertOrdersResponseBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As insertOrdersResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.renvelix.example/renvelix")>  _
    Public Class insertOrdersResponseBody

        ''' <summary>
        ''' Integer result that stays 0 when the service sends no element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public insertOrdersResult As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal insertOrdersResult As Integer)
            MyBase.New
            Me.insertOrdersResult = insertOrdersResult
        End Sub
    End Class

    ''' <summary>
    ''' Outgoing message for insertOrderItems.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertOrderItemsRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="insertOrderItems", [Namespace]:="http://www.renvelix.example/renvelix", Order:=0)>  _
        Public Body As insertOrderItemsRequestBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As insertOrderItemsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    ''' <summary>
    ''' Same three-element layout, carrying order items instead of orders.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.renvelix.example/renvelix")>  _
    Public Class insertOrderItemsRequestBody

        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public theSecretNumber As Integer

        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public t_ID As Integer

        ''' <summary>
        ''' Left out of the message when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public t_orderItems As ArrayOfOrderItemsDTO

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Arguments follow element Order.
        ''' </summary>
        Public Sub New(ByVal theSecretNumber As Integer, ByVal t_ID As Integer, ByVal t_orderItems As ArrayOfOrderItemsDTO)
            MyBase.New
            Me.theSecretNumber = theSecretNumber
            Me.t_ID = t_ID
            Me.t_orderItems = t_orderItems
        End Sub
    End Class

    ''' <summary>
    ''' Reply for insertOrderItems.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertOrderItemsResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="insertOrderItemsResponse", [Namespace]:="http://www.renvelix.example/renvelix", Order:=0)>  _
        Public Body As insertOrderItemsResponseBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As insertOrderItemsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.renvelix.example/renvelix")>  _
    Public Class insertOrderItemsResponseBody

        ''' <summary>
        ''' Defaults to 0 when absent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public insertOrderItemsResult As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal insertOrderItemsResult As Integer)
            MyBase.New
            Me.insertOrderItemsResult = insertOrderItemsResult
        End Sub
    End Class

    ''' <summary>
    ''' Outgoing message for updateProducts, wrapped and sent like the other requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateProductsRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="updateProducts", [Namespace]:="http://www.renvelix.example/renvelix", Order:=0)>  _
        Public Body As updateProductsRequestBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As updateProductsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    ''' <summary>
    ''' Same three-element layout, with a product list in the third position.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.renvelix.example/renvelix")>  _
    Public Class updateProductsRequestBody

        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public theSecretNumber As Integer

        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public t_ID As Integer

        ''' <summary>
        ''' Omitted when Nothing; an empty list is still written as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public t_products As ArrayOfProductDTO

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Arguments follow element Order; the product list reference is stored as given.
        ''' </summary>
        Public Sub New(ByVal theSecretNumber As Integer, ByVal t_ID As Integer, ByVal t_products As ArrayOfProductDTO)
            MyBase.New
            Me.theSecretNumber = theSecretNumber
            Me.t_ID = t_ID
            Me.t_products = t_products
        End Sub
    End Class

End Namespace
