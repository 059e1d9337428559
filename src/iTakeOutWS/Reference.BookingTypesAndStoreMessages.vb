' Defines the message and record shapes a client exchanges with a remote web service: two record
' contracts for invoices and bookings, a list type for bookings, and request/response pairs for
' the store, pickup-or-delivery validation, member login, password resend, category and product
' calls. Each call uses an outer message class whose single Body field becomes the body element
' named by its MessageBodyMember attribute, and an inner body class whose public fields become
' that element's children in Order sequence. The record classes keep values in private fields
' behind properties that raise PropertyChanged when the setter sees a change. They also keep
' unrecognised XML in ExtensionData so it survives a read, change and write back. A caller builds
' a body, wraps it in its request class, and reads the outcome from the single result field of the
' matching response body.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.ServiceModel


Namespace iTakeOutWS
    
    ''' <summary>
    ''' Carries one invoice record made of two Integer fields (order number and SMS flag) and
    ''' thirteen String fields, including amounts and dates, so any parsing or formatting of those
    ''' values is left to the code on either side. DataContract governs the XML exchanged with the
    ''' service, while the Serializable attribute also admits formatter-based serialization, which
    ''' is where the OptionalField and NonSerialized markings on the fields take effect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="bumpInvoices", [Namespace]:="http://elrodex.com.au/iTakeOut"),  _
     System.SerializableAttribute()>  _
    Public Class bumpInvoices
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds XML elements the data contract serializer read but could not map to any member;
        ''' NonSerialized keeps it out of formatter-based serialization, so it is carried only on
        ''' the data contract path.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization accept a stream that lacks this field
        ''' and leave it Nothing instead of failing; every String field in this class is marked the
        ''' same way.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_etaPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_address1PropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_address2PropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_namePropertyField As String
        
        ''' <summary>
        ''' Carries no OptionalField, unlike the String fields, so a formatter-based stream without
        ''' it is rejected; a new instance starts it at 0.
        ''' </summary>
        Private orderIDPropertyField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_contentPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_notesPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_gstPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_deliveryPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_totalPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_paidPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_datePropertyField As String
        
        ''' <summary>
        ''' Kept as an Integer rather than a Boolean, so any number, not only 0 or 1, is stored and
        ''' sent unchanged.
        ''' </summary>
        Private isSMSPropertyField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_mobilePropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_discountPropertyField As String
        
        ''' <summary>
        ''' Browsable(False) hides this from property grids and designers; the setter assigns
        ''' directly and raises no PropertyChanged, so replacing extension data is never seen by
        ''' listeners.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no Order this member sorts ahead of all ordered members and is written first; the
        ''' element name is the property name itself, so renaming the property changes the XML.
        ''' EmitDefaultValue False drops the element when the value is Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_etaProperty() As String
            Get
                Return Me.t_etaPropertyField
            End Get
            Set
                ' ReferenceEquals compares String instances, not their text: assigning a newly
                ' built "10:30" over an existing "10:30" object still stores it and raises
                ' PropertyChanged, while assigning the same instance, or Nothing over Nothing,
                ' raises nothing.
                If (Object.ReferenceEquals(Me.t_etaPropertyField, value) <> true) Then
                    Me.t_etaPropertyField = value
                    Me.RaisePropertyChanged("t_etaProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order values 1 through 14 fix the element sequence after the unordered t_etaProperty;
        ''' inserting a member or renumbering one changes the XML the service has to accept.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property t_address1Property() As String
            Get
                Return Me.t_address1PropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_address1PropertyField, value) <> true) Then
                    Me.t_address1PropertyField = value
                    Me.RaisePropertyChanged("t_address1Property")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property t_address2Property() As String
            Get
                Return Me.t_address2PropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_address2PropertyField, value) <> true) Then
                    Me.t_address2PropertyField = value
                    Me.RaisePropertyChanged("t_address2Property")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property t_nameProperty() As String
            Get
                Return Me.t_namePropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_namePropertyField, value) <> true) Then
                    Me.t_namePropertyField = value
                    Me.RaisePropertyChanged("t_nameProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired makes deserialization fail if this element is absent, and because
        ''' EmitDefaultValue stays True the value is always written, 0 included.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property orderIDProperty() As Integer
            Get
                Return Me.orderIDPropertyField
            End Get
            Set
                ' Integer Equals compares values, so assigning the number already held raises no
                ' event; only a different number updates the field and notifies listeners.
                If (Me.orderIDPropertyField.Equals(value) <> true) Then
                    Me.orderIDPropertyField = value
                    Me.RaisePropertyChanged("orderIDProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property t_contentProperty() As String
            Get
                Return Me.t_contentPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_contentPropertyField, value) <> true) Then
                    Me.t_contentPropertyField = value
                    Me.RaisePropertyChanged("t_contentProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property t_notesProperty() As String
            Get
                Return Me.t_notesPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_notesPropertyField, value) <> true) Then
                    Me.t_notesPropertyField = value
                    Me.RaisePropertyChanged("t_notesProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The gst, delivery, total, paid and discount values are all Strings; nothing in this
        ''' class checks that they hold numbers.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public Property t_gstProperty() As String
            Get
                Return Me.t_gstPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_gstPropertyField, value) <> true) Then
                    Me.t_gstPropertyField = value
                    Me.RaisePropertyChanged("t_gstProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public Property t_deliveryProperty() As String
            Get
                Return Me.t_deliveryPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_deliveryPropertyField, value) <> true) Then
                    Me.t_deliveryPropertyField = value
                    Me.RaisePropertyChanged("t_deliveryProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public Property t_totalProperty() As String
            Get
                Return Me.t_totalPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_totalPropertyField, value) <> true) Then
                    Me.t_totalPropertyField = value
                    Me.RaisePropertyChanged("t_totalProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public Property t_paidProperty() As String
            Get
                Return Me.t_paidPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_paidPropertyField, value) <> true) Then
                    Me.t_paidPropertyField = value
                    Me.RaisePropertyChanged("t_paidProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' No date format is enforced; Nothing is omitted from the XML, but an empty string is
        ''' still written as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public Property t_dateProperty() As String
            Get
                Return Me.t_datePropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_datePropertyField, value) <> true) Then
                    Me.t_datePropertyField = value
                    Me.RaisePropertyChanged("t_dateProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required like orderIDProperty, yet placed at Order 12 between the date and mobile
        ''' strings, so this integer sits mid-sequence on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=12)>  _
        Public Property isSMSProperty() As Integer
            Get
                Return Me.isSMSPropertyField
            End Get
            Set
                If (Me.isSMSPropertyField.Equals(value) <> true) Then
                    Me.isSMSPropertyField = value
                    Me.RaisePropertyChanged("isSMSProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public Property t_mobileProperty() As String
            Get
                Return Me.t_mobilePropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_mobilePropertyField, value) <> true) Then
                    Me.t_mobilePropertyField = value
                    Me.RaisePropertyChanged("t_mobileProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public Property t_discountProperty() As String
            Get
                Return Me.t_discountPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_discountPropertyField, value) <> true) Then
                    Me.t_discountPropertyField = value
                    Me.RaisePropertyChanged("t_discountProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every property setter except ExtensionData; binding code subscribes here to
        ''' refresh when a value changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no null check is needed; the
        ''' name passed must match the property name exactly for bound listeners to pick the right
        ''' value. Handlers run synchronously before the setter returns.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Inherits List(Of bookings), so all list operations apply directly; CollectionDataContract
    ''' maps it to an ArrayOfBookings element whose children are each named bookings, in list order.
    ''' An empty list is written as an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut", Name:="ArrayOfBookings", ItemName:="bookings"),  _
     System.SerializableAttribute()>  _
    Public Class ArrayOfBookings
        Inherits System.Collections.Generic.List(Of bookings)
    End Class
    
    ''' <summary>
    ''' Carries one booking record: order number, status and a date split into day, month and year
    ''' Integers, plus six String fields for heading, name, covers, email, mobile and notes. It
    ''' follows the same change-notification and extension-data pattern as bumpInvoices.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="bookings", [Namespace]:="http://elrodex.com.au/iTakeOut"),  _
     System.SerializableAttribute()>  _
    Public Class bookings
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' None of the five Integer fields here is marked OptionalField, so a formatter-based
        ''' stream must contain all of them; new instances start each at 0.
        ''' </summary>
        Private t_orderIDPropertyField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_headingPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_namePropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_coversPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_emailPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_mobilePropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_notesPropertyField As String
        
        Private t_statusPropertyField As Integer
        
        ''' <summary>
        ''' Day, month and year are held apart with no check that together they form a real date, so
        ''' values such as 31, 2 and any year are kept as given.
        ''' </summary>
        Private t_dayPropertyField As Integer
        
        Private t_monthPropertyField As Integer
        
        Private t_yearPropertyField As Integer
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired with no Order puts this element first on the wire, ahead of Orders 1 to 10,
        ''' and deserialization fails if it is missing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property t_orderIDProperty() As Integer
            Get
                Return Me.t_orderIDPropertyField
            End Get
            Set
                If (Me.t_orderIDPropertyField.Equals(value) <> true) Then
                    Me.t_orderIDPropertyField = value
                    Me.RaisePropertyChanged("t_orderIDProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property t_headingProperty() As String
            Get
                Return Me.t_headingPropertyField
            End Get
            Set
                ' As in bumpInvoices, the check is by reference, so equal text in a new String
                ' instance still counts as a change and raises the event.
                If (Object.ReferenceEquals(Me.t_headingPropertyField, value) <> true) Then
                    Me.t_headingPropertyField = value
                    Me.RaisePropertyChanged("t_headingProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property t_nameProperty() As String
            Get
                Return Me.t_namePropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_namePropertyField, value) <> true) Then
                    Me.t_namePropertyField = value
                    Me.RaisePropertyChanged("t_nameProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property t_coversProperty() As String
            Get
                Return Me.t_coversPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_coversPropertyField, value) <> true) Then
                    Me.t_coversPropertyField = value
                    Me.RaisePropertyChanged("t_coversProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property t_emailProperty() As String
            Get
                Return Me.t_emailPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_emailPropertyField, value) <> true) Then
                    Me.t_emailPropertyField = value
                    Me.RaisePropertyChanged("t_emailProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property t_mobileProperty() As String
            Get
                Return Me.t_mobilePropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_mobilePropertyField, value) <> true) Then
                    Me.t_mobilePropertyField = value
                    Me.RaisePropertyChanged("t_mobileProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property t_notesProperty() As String
            Get
                Return Me.t_notesPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_notesPropertyField, value) <> true) Then
                    Me.t_notesPropertyField = value
                    Me.RaisePropertyChanged("t_notesProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Status travels as a bare Integer with no range check; IsRequired leaves EmitDefaultValue
        ''' True, so a status of 0 is still sent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
        Public Property t_statusProperty() As Integer
            Get
                Return Me.t_statusPropertyField
            End Get
            Set
                If (Me.t_statusPropertyField.Equals(value) <> true) Then
                    Me.t_statusPropertyField = value
                    Me.RaisePropertyChanged("t_statusProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' For a booking on day 5 of month 11, this property holds 5 and t_monthProperty holds 11;
        ''' no conversion to a DateTime takes place in this class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=8)>  _
        Public Property t_dayProperty() As Integer
            Get
                Return Me.t_dayPropertyField
            End Get
            Set
                If (Me.t_dayPropertyField.Equals(value) <> true) Then
                    Me.t_dayPropertyField = value
                    Me.RaisePropertyChanged("t_dayProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=9)>  _
        Public Property t_monthProperty() As Integer
            Get
                Return Me.t_monthPropertyField
            End Get
            Set
                If (Me.t_monthPropertyField.Equals(value) <> true) Then
                    Me.t_monthPropertyField = value
                    Me.RaisePropertyChanged("t_monthProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Last element on the wire at Order 10; a member added after it needs Order 11 or higher
        ''' to keep existing elements in their places.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=10)>  _
        Public Property t_yearProperty() As Integer
            Get
                Return Me.t_yearPropertyField
            End Get
            Set
                If (Me.t_yearPropertyField.Equals(value) <> true) Then
                    Me.t_yearPropertyField = value
                    Me.RaisePropertyChanged("t_yearProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners receive the booking itself as sender and the changed property's name in the
        ''' event arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can signal changes to its own properties through the same
        ''' event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Outer message for the doGetStore call. IsWrapped False adds no wrapper element, so the Body
    ''' field itself becomes the body element named doGetStore, with secret and storeID as its
    ''' children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doGetStoreRequest
        
        ''' <summary>
        ''' The Name given here, not the body class name, decides the element name the service sees,
        ''' and the namespace is attached to that element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://elrodex.com.au/iTakeOut", Name:="doGetStore", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.doGetStoreRequestBody
        
        ''' <summary>
        ''' Leaves Body as Nothing until the caller assigns it; the other constructor sets it in one
        ''' step.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the body object passed in, so later changes to that object show up
        ''' in this message.
        ''' </summary>
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.doGetStoreRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Fields of the doGetStore element, written by Order: secret first, then storeID. Inside a
    ''' message the element name comes from the enclosing MessageBodyMember, not from this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class doGetStoreRequestBody
        
        ''' <summary>
        ''' An Integer without EmitDefaultValue False, so it is always written, 0 included; the
        ''' value itself is supplied by the caller.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public secret As Integer
        
        ''' <summary>
        ''' Sent in every case, including 0, so the service always receives a store number.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal secret As Integer, ByVal storeID As Integer)
            MyBase.New
            Me.secret = secret
            Me.storeID = storeID
        End Sub
    End Class
    
    ''' <summary>
    ''' Incoming message for doGetStore; the body element named doGetStoreResponse is read into
    ''' Body, from which the caller takes the store list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doGetStoreResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://elrodex.com.au/iTakeOut", Name:="doGetStoreResponse", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.doGetStoreResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.doGetStoreResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the single result of the doGetStore call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class doGetStoreResponseBody
        
        ''' <summary>
        ''' EmitDefaultValue False with no IsRequired, so a reply lacking this element leaves the
        ''' field Nothing rather than an empty list; a caller that iterates it has to handle
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public doGetStoreResult As JALRATIX.iTakeOutWS.ArrayOfStores
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal doGetStoreResult As JALRATIX.iTakeOutWS.ArrayOfStores)
            MyBase.New
            Me.doGetStoreResult = doGetStoreResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Outer message for doValidatePickUpOrDelivery, using the same unwrapped layout as the other
    ''' requests, with its body element named doValidatePickUpOrDelivery.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doValidatePickUpOrDeliveryRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://elrodex.com.au/iTakeOut", Name:="doValidatePickUpOrDelivery", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.doValidatePickUpOrDeliveryRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.doValidatePickUpOrDeliveryRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends five values in Order 0 to 4: secret, storeID, index, theDate and theTime. The three
    ''' Integers are always written, the two Strings only when they are not Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class doValidatePickUpOrDeliveryRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public secret As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        ''' <summary>
        ''' Passed through unchanged with no range check; 0 is sent explicitly rather than omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public index As Integer
        
        ''' <summary>
        ''' Date and time travel as free text with no format check here; Nothing drops the element
        ''' so the service sees it as absent, while an empty string is sent as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public theDate As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public theTime As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the same order as the wire Order, keeping positional calls aligned
        ''' with the XML sequence.
        ''' </summary>
        Public Sub New(ByVal secret As Integer, ByVal storeID As Integer, ByVal index As Integer, ByVal theDate As String, ByVal theTime As String)
            MyBase.New
            Me.secret = secret
            Me.storeID = storeID
            Me.index = index
            Me.theDate = theDate
            Me.theTime = theTime
        End Sub
    End Class
    
    ''' <summary>
    ''' Incoming message for doValidatePickUpOrDelivery; its body element is named
    ''' doValidatePickUpOrDeliveryResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doValidatePickUpOrDeliveryResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://elrodex.com.au/iTakeOut", Name:="doValidatePickUpOrDeliveryResponse", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.doValidatePickUpOrDeliveryResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.doValidatePickUpOrDeliveryResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' The outcome of the validation call is a single Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class doValidatePickUpOrDeliveryResponseBody
        
        ''' <summary>
        ''' Not marked IsRequired, so a reply missing this element leaves it at 0, which this class
        ''' cannot tell apart from a returned 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public doValidatePickUpOrDeliveryResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal doValidatePickUpOrDeliveryResult As Integer)
            MyBase.New
            Me.doValidatePickUpOrDeliveryResult = doValidatePickUpOrDeliveryResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Outer message for doMemberLogin, whose body element is named doMemberLogin.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doMemberLoginRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://elrodex.com.au/iTakeOut", Name:="doMemberLogin", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.doMemberLoginRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.doMemberLoginRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends secret, storeID, t_email and t_password in that order; the two Integers are always
    ''' present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class doMemberLoginRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public secret As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public t_email As String
        
        ''' <summary>
        ''' Written as a String element like t_email; when Nothing it is left out of the message
        ''' altogether.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public t_password As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order matches the wire order of the four fields.
        ''' </summary>
        Public Sub New(ByVal secret As Integer, ByVal storeID As Integer, ByVal t_email As String, ByVal t_password As String)
            MyBase.New
            Me.secret = secret
            Me.storeID = storeID
            Me.t_email = t_email
            Me.t_password = t_password
        End Sub
    End Class
    
    ''' <summary>
    ''' Incoming message for doMemberLogin, read from the body element named doMemberLoginResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doMemberLoginResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://elrodex.com.au/iTakeOut", Name:="doMemberLoginResponse", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.doMemberLoginResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.doMemberLoginResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class doMemberLoginResponseBody
        
        ''' <summary>
        ''' A member list rather than a single record; an absent element leaves Nothing, so Nothing
        ''' and an empty list are two distinct outcomes a caller may see.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public doMemberLoginResult As JALRATIX.iTakeOutWS.ArrayOfMembers
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal doMemberLoginResult As JALRATIX.iTakeOutWS.ArrayOfMembers)
            MyBase.New
            Me.doMemberLoginResult = doMemberLoginResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Outer message for doResendPassword, whose body element is named doResendPassword.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doResendPasswordRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://elrodex.com.au/iTakeOut", Name:="doResendPassword", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.doResendPasswordRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.doResendPasswordRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the same secret and storeID fields as the other requests, plus t_email as its only
    ''' String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class doResendPasswordRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public secret As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        ''' <summary>
        ''' Omitted from the message when Nothing, while an empty string is still sent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public t_email As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal secret As Integer, ByVal storeID As Integer, ByVal t_email As String)
            MyBase.New
            Me.secret = secret
            Me.storeID = storeID
            Me.t_email = t_email
        End Sub
    End Class
    
    ''' <summary>
    ''' Incoming message for doResendPassword, read from the body element doResendPasswordResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doResendPasswordResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://elrodex.com.au/iTakeOut", Name:="doResendPasswordResponse", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.doResendPasswordResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.doResendPasswordResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class doResendPasswordResponseBody
        
        ''' <summary>
        ''' Integer outcome of the resend call; a reply missing this element reads as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public doResendPasswordResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal doResendPasswordResult As Integer)
            MyBase.New
            Me.doResendPasswordResult = doResendPasswordResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Outer message for doGetCategories, whose body element is named doGetCategories.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doGetCategoriesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://elrodex.com.au/iTakeOut", Name:="doGetCategories", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.doGetCategoriesRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.doGetCategoriesRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds only secret and storeID, the same shape as the doGetStore body but a separate type
    ''' bound to a separate element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class doGetCategoriesRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public secret As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal secret As Integer, ByVal storeID As Integer)
            MyBase.New
            Me.secret = secret
            Me.storeID = storeID
        End Sub
    End Class
    
    ''' <summary>
    ''' Incoming message for doGetCategories, read from the body element doGetCategoriesResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doGetCategoriesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://elrodex.com.au/iTakeOut", Name:="doGetCategoriesResponse", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.doGetCategoriesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.doGetCategoriesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://elrodex.com.au/iTakeOut")>  _
    Public Class doGetCategoriesResponseBody
        
        ''' <summary>
        ''' Left Nothing when the reply omits the element, as with the other list results, so a
        ''' caller iterating it has to handle Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public doGetCategoriesResult As JALRATIX.iTakeOutWS.ArrayOfCategories
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal doGetCategoriesResult As JALRATIX.iTakeOutWS.ArrayOfCategories)
            MyBase.New
            Me.doGetCategoriesResult = doGetCategoriesResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Outer message for doGetProducts; IsWrapped False makes its Body the body element named
    ''' doGetProducts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class doGetProductsRequest
        
        ''' <summary>
        ''' The element name and namespace come from this attribute, so changing Name here changes
        ''' what the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://elrodex.com.au/iTakeOut", Name:="doGetProducts", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.doGetProductsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the given body, so edits to that body after construction are
        ''' reflected when the message is sent.
        ''' </summary>
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.doGetProductsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
End Namespace
