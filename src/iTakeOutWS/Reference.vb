' Defines the data contracts that a service client uses to exchange store profiles, member
' accounts and past orders with the iTakeOut service as XML. Each record class (stores, members,
' reorder) keeps one private field per value and exposes it through a property tagged for
' DataContractSerializer. Each setter raises PropertyChanged only when the new value differs, so
' bound UI can follow edits. The ArrayOf classes are plain generic lists whose attributes fix the
' XML names of the list element and of each item, which lets a store carry its schedule and
' suburbs and a member carry its reorder history. Elements the contracts do not map are kept in
' ExtensionData while reading and written back on re-serialization, so a read-modify-write round
' trip keeps them.
Namespace iTakeOutWS

    ''' <summary>
    ''' Serializes as an ArrayOfStores element with one stores child per list entry, in list order.
    ''' The contract name and namespace must match what the service sends exactly, or the serializer
    ''' will not recognise the elements. DebuggerStepThrough makes the debugger step over this code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfStores", [Namespace]:="http://elrodex.example/iTakeOut", ItemName:="stores"),  _
     System.SerializableAttribute()>  _
    Public Class ArrayOfStores
        Inherits System.Collections.Generic.List(Of stores)

    End Class

    ''' <summary>
    ''' Holds one store's profile. On the wire, members with no Order come first, then the rest in
    ''' ascending Order. So t_storeProperty leads, followed by t_storeAddressProperty (Order 1)
    ''' through t_bookingProperty (Order 26). Changing an Order value changes the expected element
    ''' sequence. Incoming elements that then arrive out of place are treated as unknown and go to
    ''' ExtensionData, or fail outright if the member is required.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="stores", [Namespace]:="http://elrodex.example/iTakeOut"),  _
     System.SerializableAttribute()>  _
    Public Class stores
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' DataContractSerializer fills this with any elements it cannot map to a member.
        ''' NonSerialized keeps it out of [Serializable]-style formatting, so unknown content
        ''' survives only the data-contract path, not a binary copy of the object.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' OptionalField lets [Serializable] formatters read older streams that lack this field,
        ''' leaving it Nothing. Every reference-typed field in this class carries the attribute. The
        ''' numeric fields, which back IsRequired members, go without it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_storePropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_storeAddressPropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_storeSloganPropertyField As String

        ''' <summary>
        ''' Has no OptionalField because it backs an IsRequired member. As a Double, it starts at
        ''' 0.0, never Nothing.
        ''' </summary>
        Private t_minimumOrderPropertyField As Double

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_logoURLPropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_phonePropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_emailPropertyField As String

        Private t_ratingPropertyField As Double

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_facebookPropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_twitterPropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_googlePropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_linkedinPropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_quotePropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_quoteByPropertyField As String

        ''' <summary>
        ''' Typed as ArrayOfInt so the list serializes with int item elements. It stays Nothing
        ''' until assigned or deserialized, and an absent element leaves it that way, so readers
        ''' must check for Nothing before iterating.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_schedulePropertyField As ArrayOfInt

        ''' <summary>
        ''' ArrayOfString gives each entry its own string element inside the list element. An absent
        ''' element on input leaves the field Nothing, not an empty list.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_deliverySuburbsPropertyField As ArrayOfString

        ''' <summary>
        ''' Unlike its neighbours, this field has no t_ prefix. The matching property name is used
        ''' verbatim as the XML element name, so renaming the property would change what is sent and
        ''' expected.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private storeAcceptedPaymentsPropertyField As ArrayOfString

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_storeURLPropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_metaInfoPropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_paypalPropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_paypalImagePropertyField As String

        Private t_deliveryChargesPropertyField As Double

        Private t_discountPropertyField As Double

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_bgColorPropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_aboutUsPropertyField As String

        ''' <summary>
        ''' Integer backing a required member. It defaults to 0 when a new stores object is built in
        ''' code rather than read from XML.
        ''' </summary>
        Private t_pictureCountPropertyField As Integer

        Private t_bookingPropertyField As Integer

        ''' <summary>
        ''' A plain get/set with no change notification. The serializer sets it while reading and
        ''' reads it while writing, so replacing or clearing it discards any unknown elements
        ''' captured from the service.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' No Order is given, so this member sorts ahead of every ordered one. No Name is given
        ''' either, so the element is called t_storeProperty. EmitDefaultValue false means a Nothing
        ''' value writes no element at all, rather than a nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_storeProperty() As String
            Get
                Return Me.t_storePropertyField
            End Get
            Set
                ' Strings are compared by reference, not by text. Assigning a new String instance
                ' holding the same characters still counts as a change and raises PropertyChanged.
                ' Reassigning the very same instance, or Nothing over Nothing, does not.
                If (Object.ReferenceEquals(Me.t_storePropertyField, value) <> true) Then
                    Me.t_storePropertyField = value
                    ' Raised after the field is written, so handlers that read the property see
                    ' the new value. The name passed must match the property name exactly, or
                    ' bound listeners will not react.
                    Me.RaisePropertyChanged("t_storeProperty")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 1 places this element directly after t_storeProperty. Every string member in this
        ''' class uses EmitDefaultValue false, so each is simply left out when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property t_storeAddressProperty() As String
            Get
                Return Me.t_storeAddressPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_storeAddressPropertyField, value) <> true) Then
                    Me.t_storeAddressPropertyField = value
                    Me.RaisePropertyChanged("t_storeAddressProperty")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property t_storeSloganProperty() As String
            Get
                Return Me.t_storeSloganPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_storeSloganPropertyField, value) <> true) Then
                    Me.t_storeSloganPropertyField = value
                    Me.RaisePropertyChanged("t_storeSloganProperty")
                End If
            End Set
        End Property

        ''' <summary>
        ''' IsRequired means reading a stores element that lacks this element throws a
        ''' SerializationException. EmitDefaultValue is left at its default of true, so 0.0 is still
        ''' written out rather than skipped.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property t_minimumOrderProperty() As Double
            Get
                Return Me.t_minimumOrderPropertyField
            End Get
            Set
                ' Double.Equals compares values, so setting 12.5 over 12.5 raises nothing. Unlike
                ' the = operator, it treats NaN as equal to NaN, so assigning NaN twice raises the
                ' event only the first time.
                If (Me.t_minimumOrderPropertyField.Equals(value) <> true) Then
                    Me.t_minimumOrderPropertyField = value
                    Me.RaisePropertyChanged("t_minimumOrderProperty")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property t_logoURLProperty() As String
            Get
                Return Me.t_logoURLPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_logoURLPropertyField, value) <> true) Then
                    Me.t_logoURLPropertyField = value
                    Me.RaisePropertyChanged("t_logoURLProperty")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property t_phoneProperty() As String
            Get
                Return Me.t_phonePropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_phonePropertyField, value) <> true) Then
                    Me.t_phonePropertyField = value
                    Me.RaisePropertyChanged("t_phoneProperty")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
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

        ''' <summary>
        ''' Second required Double. A missing element fails deserialization the same way as
        ''' t_minimumOrderProperty.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
        Public Property t_ratingProperty() As Double
            Get
                Return Me.t_ratingPropertyField
            End Get
            Set
                If (Me.t_ratingPropertyField.Equals(value) <> true) Then
                    Me.t_ratingPropertyField = value
                    Me.RaisePropertyChanged("t_ratingProperty")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public Property t_facebookProperty() As String
            Get
                Return Me.t_facebookPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_facebookPropertyField, value) <> true) Then
                    Me.t_facebookPropertyField = value
                    Me.RaisePropertyChanged("t_facebookProperty")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public Property t_twitterProperty() As String
            Get
                Return Me.t_twitterPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_twitterPropertyField, value) <> true) Then
                    Me.t_twitterPropertyField = value
                    Me.RaisePropertyChanged("t_twitterProperty")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public Property t_googleProperty() As String
            Get
                Return Me.t_googlePropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_googlePropertyField, value) <> true) Then
                    Me.t_googlePropertyField = value
                    Me.RaisePropertyChanged("t_googleProperty")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public Property t_linkedinProperty() As String
            Get
                Return Me.t_linkedinPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_linkedinPropertyField, value) <> true) Then
                    Me.t_linkedinPropertyField = value
                    Me.RaisePropertyChanged("t_linkedinProperty")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public Property t_quoteProperty() As String
            Get
                Return Me.t_quotePropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_quotePropertyField, value) <> true) Then
                    Me.t_quotePropertyField = value
                    Me.RaisePropertyChanged("t_quoteProperty")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public Property t_quoteByProperty() As String
            Get
                Return Me.t_quoteByPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_quoteByPropertyField, value) <> true) Then
                    Me.t_quoteByPropertyField = value
                    Me.RaisePropertyChanged("t_quoteByProperty")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Replacing the whole list raises PropertyChanged. Adding, removing or editing items in
        ''' the existing ArrayOfInt raises nothing here, because List(Of Integer) has no change
        ''' notification of its own.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public Property t_scheduleProperty() As ArrayOfInt
            Get
                Return Me.t_schedulePropertyField
            End Get
            Set
                ' Reference comparison on the list means assigning a different ArrayOfInt with
                ' identical contents still raises the event.
                If (Object.ReferenceEquals(Me.t_schedulePropertyField, value) <> true) Then
                    Me.t_schedulePropertyField = value
                    Me.RaisePropertyChanged("t_scheduleProperty")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same notification rule as t_scheduleProperty: only swapping the list instance is
        ''' reported, not changes to its entries.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
        Public Property t_deliverySuburbsProperty() As ArrayOfString
            Get
                Return Me.t_deliverySuburbsPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_deliverySuburbsPropertyField, value) <> true) Then
                    Me.t_deliverySuburbsPropertyField = value
                    Me.RaisePropertyChanged("t_deliverySuburbsProperty")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The element name keeps the property's missing t_ prefix. Order 16 slots it between the
        ''' suburbs list and t_storeURLProperty.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=16)>  _
        Public Property storeAcceptedPaymentsProperty() As ArrayOfString
            Get
                Return Me.storeAcceptedPaymentsPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.storeAcceptedPaymentsPropertyField, value) <> true) Then
                    Me.storeAcceptedPaymentsPropertyField = value
                    Me.RaisePropertyChanged("storeAcceptedPaymentsProperty")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
        Public Property t_storeURLProperty() As String
            Get
                Return Me.t_storeURLPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_storeURLPropertyField, value) <> true) Then
                    Me.t_storeURLPropertyField = value
                    Me.RaisePropertyChanged("t_storeURLProperty")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
        Public Property t_metaInfoProperty() As String
            Get
                Return Me.t_metaInfoPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_metaInfoPropertyField, value) <> true) Then
                    Me.t_metaInfoPropertyField = value
                    Me.RaisePropertyChanged("t_metaInfoProperty")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=19)>  _
        Public Property t_paypalProperty() As String
            Get
                Return Me.t_paypalPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_paypalPropertyField, value) <> true) Then
                    Me.t_paypalPropertyField = value
                    Me.RaisePropertyChanged("t_paypalProperty")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=20)>  _
        Public Property t_paypalImageProperty() As String
            Get
                Return Me.t_paypalImagePropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_paypalImagePropertyField, value) <> true) Then
                    Me.t_paypalImagePropertyField = value
                    Me.RaisePropertyChanged("t_paypalImageProperty")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required, like the other Double members. Absent input fails, and a value of 0.0 is still
        ''' written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=21)>  _
        Public Property t_deliveryChargesProperty() As Double
            Get
                Return Me.t_deliveryChargesPropertyField
            End Get
            Set
                ' Value comparison via Double.Equals: changing 0.0 to 0.0 raises nothing, while
                ' 0.0 to 4.5 raises PropertyChanged once.
                If (Me.t_deliveryChargesPropertyField.Equals(value) <> true) Then
                    Me.t_deliveryChargesPropertyField = value
                    Me.RaisePropertyChanged("t_deliveryChargesProperty")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required Double at Order 22. It follows t_deliveryChargesProperty and precedes the two
        ''' optional strings at Orders 23 and 24.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=22)>  _
        Public Property t_discountProperty() As Double
            Get
                Return Me.t_discountPropertyField
            End Get
            Set
                If (Me.t_discountPropertyField.Equals(value) <> true) Then
                    Me.t_discountPropertyField = value
                    Me.RaisePropertyChanged("t_discountProperty")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=23)>  _
        Public Property t_bgColorProperty() As String
            Get
                Return Me.t_bgColorPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_bgColorPropertyField, value) <> true) Then
                    Me.t_bgColorPropertyField = value
                    Me.RaisePropertyChanged("t_bgColorProperty")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=24)>  _
        Public Property t_aboutUsProperty() As String
            Get
                Return Me.t_aboutUsPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_aboutUsPropertyField, value) <> true) Then
                    Me.t_aboutUsPropertyField = value
                    Me.RaisePropertyChanged("t_aboutUsProperty")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required Integer. When built in code and never set, it is sent as 0 rather than omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=25)>  _
        Public Property t_pictureCountProperty() As Integer
            Get
                Return Me.t_pictureCountPropertyField
            End Get
            Set
                If (Me.t_pictureCountPropertyField.Equals(value) <> true) Then
                    Me.t_pictureCountPropertyField = value
                    Me.RaisePropertyChanged("t_pictureCountProperty")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Highest Order in the class, so this is the last element the serializer writes and
        ''' expects for a stores record.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=26)>  _
        Public Property t_bookingProperty() As Integer
            Get
                Return Me.t_bookingPropertyField
            End Get
            Set
                ' Integer.Equals compares values, so setting 3 over 3 raises nothing, while 3 to 4
                ' raises one PropertyChanged for t_bookingProperty.
                If (Me.t_bookingPropertyField.Equals(value) <> true) Then
                    Me.t_bookingPropertyField = value
                    Me.RaisePropertyChanged("t_bookingProperty")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Listeners attach here to follow edits from the setters. ExtensionData changes are not
        ''' reported.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called by every property setter. RaiseEvent does nothing when no handler is attached, so
        ''' setters run by the serializer on a fresh object raise no visible notifications. It is
        ''' Protected so derived classes can signal their own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Serializes as an ArrayOfInt element whose entries are int child elements in list order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfInt", [Namespace]:="http://elrodex.example/iTakeOut", ItemName:="int"),  _
     System.SerializableAttribute()>  _
    Public Class ArrayOfInt
        Inherits System.Collections.Generic.List(Of Integer)

    End Class

    ''' <summary>
    ''' Serializes as an ArrayOfString element whose entries are string child elements. Nothing
    ''' entries are kept in the list like any other value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfString", [Namespace]:="http://elrodex.example/iTakeOut", ItemName:="string"),  _
     System.SerializableAttribute()>  _
    Public Class ArrayOfString
        Inherits System.Collections.Generic.List(Of String)

    End Class

    ''' <summary>
    ''' Serializes as an ArrayOfMembers element holding one members child per list entry, in list
    ''' order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfMembers", [Namespace]:="http://elrodex.example/iTakeOut", ItemName:="members"),  _
     System.SerializableAttribute()>  _
    Public Class ArrayOfMembers
        Inherits System.Collections.Generic.List(Of members)

    End Class

    ''' <summary>
    ''' Holds one customer account record. customerIDProperty, t_firstnameProperty and
    ''' t_lastnameProperty carry no Order, so they are written first in alphabetical order. They are
    ''' followed by t_emailProperty (Order 3) through t_localCustomerIDProperty (Order 12). Orders 1
    ''' and 2 are unused, which the serializer accepts because only relative order matters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="members", [Namespace]:="http://elrodex.example/iTakeOut"),  _
     System.SerializableAttribute()>  _
    Public Class members
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Captures elements of a members record the contract does not map. NonSerialized excludes
        ''' it from [Serializable]-style formatting, just as in stores.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Integer backing a required member, so it has no OptionalField and defaults to 0.
        ''' </summary>
        Private customerIDPropertyField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_firstnamePropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_lastnamePropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_emailPropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_passwordPropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_mobilePropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_companyPropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_line1PropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_line2PropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_suburbPropertyField As String

        ''' <summary>
        ''' Holds this member's reorder entries as an ArrayOfReorder. It is Nothing until assigned
        ''' or read from input that contains the element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_reorderPropertyField As ArrayOfReorder

        ''' <summary>
        ''' Double backing a required member. It starts at 0.0 on a newly constructed object.
        ''' </summary>
        Private t_accountPropertyField As Double

        ''' <summary>
        ''' A String, kept separately from the Integer customerIDPropertyField. The two are
        ''' independent values, and nothing here keeps them in step.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_localCustomerIDPropertyField As String

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' Required and unordered, so it is the first element of each members record. Input without
        ''' it throws on deserialization.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property customerIDProperty() As Integer
            Get
                Return Me.customerIDPropertyField
            End Get
            Set
                ' Value comparison, so setting 42 over 42 raises nothing. Setting 42 over 0 raises
                ' PropertyChanged for customerIDProperty.
                If (Me.customerIDPropertyField.Equals(value) <> true) Then
                    Me.customerIDPropertyField = value
                    Me.RaisePropertyChanged("customerIDProperty")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unordered, so it follows customerIDProperty alphabetically. It is omitted from output
        ''' when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_firstnameProperty() As String
            Get
                Return Me.t_firstnamePropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_firstnamePropertyField, value) <> true) Then
                    Me.t_firstnamePropertyField = value
                    Me.RaisePropertyChanged("t_firstnameProperty")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Last of the three unordered members. It precedes t_emailProperty, the first member with
        ''' an explicit Order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_lastnameProperty() As String
            Get
                Return Me.t_lastnamePropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_lastnamePropertyField, value) <> true) Then
                    Me.t_lastnamePropertyField = value
                    Me.RaisePropertyChanged("t_lastnameProperty")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 3 is the lowest explicit Order in this class, so this is the first ordered element
        ''' after the three unordered ones.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property t_emailProperty() As String
            Get
                Return Me.t_emailPropertyField
            End Get
            Set
                ' The reference comparison means assigning a freshly built string with the same
                ' text still raises PropertyChanged.
                If (Object.ReferenceEquals(Me.t_emailPropertyField, value) <> true) Then
                    Me.t_emailPropertyField = value
                    Me.RaisePropertyChanged("t_emailProperty")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property t_passwordProperty() As String
            Get
                Return Me.t_passwordPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_passwordPropertyField, value) <> true) Then
                    Me.t_passwordPropertyField = value
                    Me.RaisePropertyChanged("t_passwordProperty")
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
        Public Property t_companyProperty() As String
            Get
                Return Me.t_companyPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_companyPropertyField, value) <> true) Then
                    Me.t_companyPropertyField = value
                    Me.RaisePropertyChanged("t_companyProperty")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public Property t_line1Property() As String
            Get
                Return Me.t_line1PropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_line1PropertyField, value) <> true) Then
                    Me.t_line1PropertyField = value
                    Me.RaisePropertyChanged("t_line1Property")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public Property t_line2Property() As String
            Get
                Return Me.t_line2PropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_line2PropertyField, value) <> true) Then
                    Me.t_line2PropertyField = value
                    Me.RaisePropertyChanged("t_line2Property")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public Property t_suburbProperty() As String
            Get
                Return Me.t_suburbPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_suburbPropertyField, value) <> true) Then
                    Me.t_suburbPropertyField = value
                    Me.RaisePropertyChanged("t_suburbProperty")
                End If
            End Set
        End Property

        ''' <summary>
        ''' EmitDefaultValue false drops the element only when the list is Nothing. An empty
        ''' ArrayOfReorder is still written, as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public Property t_reorderProperty() As ArrayOfReorder
            Get
                Return Me.t_reorderPropertyField
            End Get
            Set
                ' Only replacing the list instance is reported. Appending reorder items to the
                ' existing list raises nothing on the members object.
                If (Object.ReferenceEquals(Me.t_reorderPropertyField, value) <> true) Then
                    Me.t_reorderPropertyField = value
                    Me.RaisePropertyChanged("t_reorderProperty")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required Double at Order 11. Missing input fails, and 0.0 is still written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=11)>  _
        Public Property t_accountProperty() As Double
            Get
                Return Me.t_accountPropertyField
            End Get
            Set
                ' Double.Equals gives value comparison, with NaN over NaN counting as no change.
                If (Me.t_accountPropertyField.Equals(value) <> true) Then
                    Me.t_accountPropertyField = value
                    Me.RaisePropertyChanged("t_accountProperty")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Highest Order in members, so this is the final element of each record.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public Property t_localCustomerIDProperty() As String
            Get
                Return Me.t_localCustomerIDPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_localCustomerIDPropertyField, value) <> true) Then
                    Me.t_localCustomerIDPropertyField = value
                    Me.RaisePropertyChanged("t_localCustomerIDProperty")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same pattern as in stores: each setter raises through this, and it is a no-op when no
        ''' handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Serializes as an ArrayOfReorder element with one reorder child per list entry, in list
    ''' order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfReorder", [Namespace]:="http://elrodex.example/iTakeOut", ItemName:="reorder"),  _
     System.SerializableAttribute()>  _
    Public Class ArrayOfReorder
        Inherits System.Collections.Generic.List(Of reorder)

    End Class

    ''' <summary>
    ''' Holds one past-order entry. t_dateProperty and t_totalProperty have no Order and come first
    ''' alphabetically, then t_orderIDProperty at Order 2. Date and total travel as text, so any
    ''' date comparison or arithmetic needs a conversion by the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="reorder", [Namespace]:="http://elrodex.example/iTakeOut"),  _
     System.SerializableAttribute()>  _
    Public Class reorder
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Keeps unmapped elements of a reorder entry for round-tripping. It is skipped by
        ''' [Serializable]-style formatting.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_datePropertyField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_totalPropertyField As String

        ''' <summary>
        ''' Integer backing the one required member of reorder. It defaults to 0.
        ''' </summary>
        Private t_orderIDPropertyField As Integer

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' Unordered and first alphabetically, so it leads each reorder element. It is omitted when
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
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
        ''' Also unordered, and written after t_dateProperty because names are compared
        ''' alphabetically.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_totalProperty() As String
            Get
                Return Me.t_totalPropertyField
            End Get
            Set
                ' Reference comparison: a new String with equal text counts as a change and raises
                ' PropertyChanged.
                If (Object.ReferenceEquals(Me.t_totalPropertyField, value) <> true) Then
                    Me.t_totalPropertyField = value
                    Me.RaisePropertyChanged("t_totalProperty")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 2 with no members at Orders 0 or 1, so this simply follows the two unordered
        ''' strings. IsRequired makes a reorder element without it fail to deserialize.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property t_orderIDProperty() As Integer
            Get
                Return Me.t_orderIDPropertyField
            End Get
            Set
                ' Value comparison, so reassigning the same order number raises nothing.
                If (Me.t_orderIDPropertyField.Equals(value) <> true) Then
                    Me.t_orderIDPropertyField = value
                    Me.RaisePropertyChanged("t_orderIDProperty")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises PropertyChanged for the setters of this class. It does nothing when no handler is
        ''' attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Serializes as an ArrayOfCategories element with one categories child per list entry, in list
    ''' order, under the same contract namespace as the other lists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfCategories", [Namespace]:="http://elrodex.example/iTakeOut", ItemName:="categories"),  _
     System.SerializableAttribute()>  _
    Public Class ArrayOfCategories
        Inherits System.Collections.Generic.List(Of categories)

    End Class

End Namespace
