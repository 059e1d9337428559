' Defines the records exchanged with a remote service: a category with name and color text, a
' product with ids, text, price, integer flags, nine printer slots and nested option and size
' lists, the option and size records themselves, and list classes that serialize as named XML
' arrays of products, options, sizes, doubles and orders. Each record keeps its values in private
' fields behind properties. The DataMember attributes on those properties fix the element names,
' the element order and whether an element must appear, so the classes must stay in step with the
' service's contract. Every setter stores a value and raises PropertyChanged only when it detects
' a change, so bound views refresh. Incoming elements that match no member are held in
' ExtensionData and written back out, so they survive a read followed by a write.
Imports System.Runtime.Serialization

Namespace iTakeOutWS
    
    ''' <summary>
    ''' Category contract in the service's XML namespace. Neither member has an Order, so the
    ''' serializer sorts them by name and writes t_categoryProperty before t_colorProperty. The
    ''' Serializable mark lets field-based formatters store the private fields as well, and the
    ''' NonSerialized and OptionalField marks below apply only to that path. DebuggerStepThrough
    ''' makes the debugger step over these accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="categories", [Namespace]:="http://elrodex.com.au/iTakeOut"),  _
     System.SerializableAttribute()>  _
    Public Class categories
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds unmatched elements between a read and a later write. It is skipped by field-based
        ''' formatters, so an object copied that way comes back with this field Nothing.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a field-based stream that lacks this string still deserialize,
        ''' leaving the field Nothing. In these classes only the string and list fields carry this
        ''' mark.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_categoryPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_colorPropertyField As String
        
        ''' <summary>
        ''' The data contract serializer fills this through IExtensibleDataObject when a message has
        ''' elements with no matching member, and it re-emits them on serialization.
        ''' Browsable(false) keeps the property out of property grids.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' Assigning by hand replaces whatever unmatched elements were kept from the last
                ' read.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With EmitDefaultValue false, a Nothing value writes no element. Because the member is
        ''' not required, a message without the element leaves the property Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_categoryProperty() As String
            Get
                Return Me.t_categoryPropertyField
            End Get
            Set
                ' Compares references, not text. Assigning Nothing over Nothing, or the same
                ' string instance again, is silent. An equal string held in a different instance
                ' still counts as a change and raises the event.
                If (Object.ReferenceEquals(Me.t_categoryPropertyField, value) <> true) Then
                    Me.t_categoryPropertyField = value
                    Me.RaisePropertyChanged("t_categoryProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_colorProperty() As String
            Get
                Return Me.t_colorPropertyField
            End Get
            Set
                ' Same reference test, so a freshly built string with identical text still
                ' notifies listeners of t_colorProperty.
                If (Object.ReferenceEquals(Me.t_colorPropertyField, value) <> true) Then
                    Me.t_colorPropertyField = value
                    Me.RaisePropertyChanged("t_colorProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Data bindings and other listeners subscribe here. The event argument carries only the
        ''' property name, so a handler must read the property again to get the new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this after storing its new value. The name passed must match the
        ''' property name exactly, or bound views watching that property will not refresh.
        ''' RaiseEvent does nothing when no handler is attached, so the setters need no null check.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Serializes as an ArrayOfProduct element whose children are each named product. Otherwise it
    ''' behaves as a plain generic List, so adding or removing items raises no change notification.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfProduct", [Namespace]:="http://elrodex.com.au/iTakeOut", ItemName:="product"),  _
     System.SerializableAttribute()>  _
    Public Class ArrayOfProduct
        Inherits System.Collections.Generic.List(Of JALRATIX.iTakeOutWS.product)
        
    End Class
    
    ''' <summary>
    ''' Product contract. storeIDProperty has no Order, so it is written first, followed by the
    ''' members numbered 1 to 23 in ascending order: storeIDProperty, productIDProperty,
    ''' categoryIDProperty, t_productProperty, and so on. Changing any Order value changes the
    ''' element sequence this class reads and writes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="product", [Namespace]:="http://elrodex.com.au/iTakeOut"),  _
     System.SerializableAttribute()>  _
    Public Class product
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unmatched product elements are kept here. Like the other ExtensionData fields in these
        ''' classes, it is skipped by field-based formatters.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Value-type fields start at 0 on a new instance. Because the setters compare with Equals,
        ''' assigning 0 to a fresh object raises no event.
        ''' </summary>
        Private storeIDPropertyField As Integer
        
        Private productIDPropertyField As Integer
        
        Private categoryIDPropertyField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_productPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_longDescriptionPropertyField As String
        
        Private t_gstPropertyField As Integer
        
        ''' <summary>
        ''' Held as Double, so a value such as 0.1 is a binary approximation. The setter's equality
        ''' test is exact: 4.5 over 4.5 is silent, but 4.5 over 4.4999999 notifies.
        ''' </summary>
        Private t_pricePropertyField As Double
        
        ''' <summary>
        ''' The class gives these integers, through t_healthyPropertyField, no meaning or range. It
        ''' stores and relays whatever the message holds.
        ''' </summary>
        Private t_popularPropertyField As Integer
        
        Private t_isMealPropertyField As Integer
        
        Private t_vegeterianPropertyField As Integer
        
        Private t_chilliPropertyField As Integer
        
        Private t_healthyPropertyField As Integer
        
        ''' <summary>
        ''' The setter stores the caller's list reference as is, so later changes to that list
        ''' change what this product serializes.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_optionsPropertyField As ArrayOfProductOptions
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_sizesPropertyField As ArrayOfProductSizes
        
        ''' <summary>
        ''' The nine printer slots, numbered 0 to 8, are separate fields rather than an array. Each
        ''' one is required and written at Orders 14 to 22.
        ''' </summary>
        Private t_printer0PropertyField As Integer
        
        Private t_printer1PropertyField As Integer
        
        Private t_printer2PropertyField As Integer
        
        Private t_printer3PropertyField As Integer
        
        Private t_printer4PropertyField As Integer
        
        Private t_printer5PropertyField As Integer
        
        Private t_printer6PropertyField As Integer
        
        Private t_printer7PropertyField As Integer
        
        Private t_printer8PropertyField As Integer
        
        Private t_showPropertyField As Integer
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired makes deserialization fail when the element is absent. Required members also
        ''' emit their value even when it is the default, so 0 is written rather than omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property storeIDProperty() As Integer
            Get
                Return Me.storeIDPropertyField
            End Get
            Set
                ' Equals on an Integer compares values. If 7 is stored, setting 7 does nothing,
                ' while setting 8 stores it and raises storeIDProperty.
                If (Me.storeIDPropertyField.Equals(value) <> true) Then
                    Me.storeIDPropertyField = value
                    Me.RaisePropertyChanged("storeIDProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places this element directly after storeIDProperty. The option and size records
        ''' each carry their own productIDProperty as well.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=1)>  _
        Public Property productIDProperty() As Integer
            Get
                Return Me.productIDPropertyField
            End Get
            Set
                If (Me.productIDPropertyField.Equals(value) <> true) Then
                    Me.productIDPropertyField = value
                    Me.RaisePropertyChanged("productIDProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property categoryIDProperty() As Integer
            Get
                Return Me.categoryIDPropertyField
            End Get
            Set
                If (Me.categoryIDPropertyField.Equals(value) <> true) Then
                    Me.categoryIDPropertyField = value
                    Me.RaisePropertyChanged("categoryIDProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This text member and t_longDescriptionProperty at Order 4 are omitted from output when
        ''' Nothing, unlike the required numbers around them.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property t_longDescriptionProperty() As String
            Get
                Return Me.t_longDescriptionPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_longDescriptionPropertyField, value) <> true) Then
                    Me.t_longDescriptionPropertyField = value
                    Me.RaisePropertyChanged("t_longDescriptionProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=5)>  _
        Public Property t_gstProperty() As Integer
            Get
                Return Me.t_gstPropertyField
            End Get
            Set
                If (Me.t_gstPropertyField.Equals(value) <> true) Then
                    Me.t_gstPropertyField = value
                    Me.RaisePropertyChanged("t_gstProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required double at Order 6. A message lacking it fails to deserialize instead of
        ''' defaulting to 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=6)>  _
        Public Property t_priceProperty() As Double
            Get
                Return Me.t_pricePropertyField
            End Get
            Set
                ' Double.Equals treats two NaN values as equal and treats 0.0 and -0.0 as equal,
                ' so neither kind of assignment raises an event.
                If (Me.t_pricePropertyField.Equals(value) <> true) Then
                    Me.t_pricePropertyField = value
                    Me.RaisePropertyChanged("t_priceProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
        Public Property t_popularProperty() As Integer
            Get
                Return Me.t_popularPropertyField
            End Get
            Set
                If (Me.t_popularPropertyField.Equals(value) <> true) Then
                    Me.t_popularPropertyField = value
                    Me.RaisePropertyChanged("t_popularProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=8)>  _
        Public Property t_isMealProperty() As Integer
            Get
                Return Me.t_isMealPropertyField
            End Get
            Set
                If (Me.t_isMealPropertyField.Equals(value) <> true) Then
                    Me.t_isMealPropertyField = value
                    Me.RaisePropertyChanged("t_isMealProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=9)>  _
        Public Property t_vegeterianProperty() As Integer
            Get
                Return Me.t_vegeterianPropertyField
            End Get
            Set
                If (Me.t_vegeterianPropertyField.Equals(value) <> true) Then
                    Me.t_vegeterianPropertyField = value
                    Me.RaisePropertyChanged("t_vegeterianProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=10)>  _
        Public Property t_chilliProperty() As Integer
            Get
                Return Me.t_chilliPropertyField
            End Get
            Set
                If (Me.t_chilliPropertyField.Equals(value) <> true) Then
                    Me.t_chilliPropertyField = value
                    Me.RaisePropertyChanged("t_chilliProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=11)>  _
        Public Property t_healthyProperty() As Integer
            Get
                Return Me.t_healthyPropertyField
            End Get
            Set
                If (Me.t_healthyPropertyField.Equals(value) <> true) Then
                    Me.t_healthyPropertyField = value
                    Me.RaisePropertyChanged("t_healthyProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing list writes no element. An empty list is not Nothing, so it still writes an
        ''' empty ArrayOfProductOptions element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public Property t_optionsProperty() As ArrayOfProductOptions
            Get
                Return Me.t_optionsPropertyField
            End Get
            Set
                ' Only the reference is tested. Replacing the list with another instance notifies,
                ' but adding to or clearing the current list does not.
                If (Object.ReferenceEquals(Me.t_optionsPropertyField, value) <> true) Then
                    Me.t_optionsPropertyField = value
                    Me.RaisePropertyChanged("t_optionsProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public Property t_sizesProperty() As ArrayOfProductSizes
            Get
                Return Me.t_sizesPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_sizesPropertyField, value) <> true) Then
                    Me.t_sizesPropertyField = value
                    Me.RaisePropertyChanged("t_sizesProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The printer slots follow index order, from t_printer0Property at 14 through
        ''' t_printer8Property at 22.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=14)>  _
        Public Property t_printer0Property() As Integer
            Get
                Return Me.t_printer0PropertyField
            End Get
            Set
                If (Me.t_printer0PropertyField.Equals(value) <> true) Then
                    Me.t_printer0PropertyField = value
                    Me.RaisePropertyChanged("t_printer0Property")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=15)>  _
        Public Property t_printer1Property() As Integer
            Get
                Return Me.t_printer1PropertyField
            End Get
            Set
                If (Me.t_printer1PropertyField.Equals(value) <> true) Then
                    Me.t_printer1PropertyField = value
                    Me.RaisePropertyChanged("t_printer1Property")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=16)>  _
        Public Property t_printer2Property() As Integer
            Get
                Return Me.t_printer2PropertyField
            End Get
            Set
                If (Me.t_printer2PropertyField.Equals(value) <> true) Then
                    Me.t_printer2PropertyField = value
                    Me.RaisePropertyChanged("t_printer2Property")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=17)>  _
        Public Property t_printer3Property() As Integer
            Get
                Return Me.t_printer3PropertyField
            End Get
            Set
                If (Me.t_printer3PropertyField.Equals(value) <> true) Then
                    Me.t_printer3PropertyField = value
                    Me.RaisePropertyChanged("t_printer3Property")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=18)>  _
        Public Property t_printer4Property() As Integer
            Get
                Return Me.t_printer4PropertyField
            End Get
            Set
                If (Me.t_printer4PropertyField.Equals(value) <> true) Then
                    Me.t_printer4PropertyField = value
                    Me.RaisePropertyChanged("t_printer4Property")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=19)>  _
        Public Property t_printer5Property() As Integer
            Get
                Return Me.t_printer5PropertyField
            End Get
            Set
                If (Me.t_printer5PropertyField.Equals(value) <> true) Then
                    Me.t_printer5PropertyField = value
                    Me.RaisePropertyChanged("t_printer5Property")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=20)>  _
        Public Property t_printer6Property() As Integer
            Get
                Return Me.t_printer6PropertyField
            End Get
            Set
                If (Me.t_printer6PropertyField.Equals(value) <> true) Then
                    Me.t_printer6PropertyField = value
                    Me.RaisePropertyChanged("t_printer6Property")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=21)>  _
        Public Property t_printer7Property() As Integer
            Get
                Return Me.t_printer7PropertyField
            End Get
            Set
                If (Me.t_printer7PropertyField.Equals(value) <> true) Then
                    Me.t_printer7PropertyField = value
                    Me.RaisePropertyChanged("t_printer7Property")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=22)>  _
        Public Property t_printer8Property() As Integer
            Get
                Return Me.t_printer8PropertyField
            End Get
            Set
                If (Me.t_printer8PropertyField.Equals(value) <> true) Then
                    Me.t_printer8PropertyField = value
                    Me.RaisePropertyChanged("t_printer8Property")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Highest Order in the contract, so this is the last element written for a product.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=23)>  _
        Public Property t_showProperty() As Integer
            Get
                Return Me.t_showPropertyField
            End Get
            Set
                If (Me.t_showPropertyField.Equals(value) <> true) Then
                    Me.t_showPropertyField = value
                    Me.RaisePropertyChanged("t_showProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive the product instance as sender, so one handler attached to many
        ''' products can tell which product changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each setter passes its own property name here after storing the new value, so handlers
        ''' see the updated state when they read the property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Gives a product's options the XML shape of an ArrayOfProductOptions element with
    ''' productOptions children. It has no members of its own beyond the generic List.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfProductOptions", [Namespace]:="http://elrodex.com.au/iTakeOut", ItemName:="productOptions"),  _
     System.SerializableAttribute()>  _
    Public Class ArrayOfProductOptions
        Inherits System.Collections.Generic.List(Of JALRATIX.iTakeOutWS.productOptions)
        
    End Class
    
    ''' <summary>
    ''' Counterpart list for sizes, whose children are named productSizes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfProductSizes", [Namespace]:="http://elrodex.com.au/iTakeOut", ItemName:="productSizes"),  _
     System.SerializableAttribute()>  _
    Public Class ArrayOfProductSizes
        Inherits System.Collections.Generic.List(Of JALRATIX.iTakeOutWS.productSizes)
        
    End Class
    
    ''' <summary>
    ''' Option contract. IDProperty, productIDProperty and t_typeProperty have no Order, so they are
    ''' written first, sorted by name. Then come t_typeDescriptionProperty, t_itemProperty and
    ''' t_itemExtraProperty at Orders 3, 4 and 5.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="productOptions", [Namespace]:="http://elrodex.com.au/iTakeOut"),  _
     System.SerializableAttribute()>  _
    Public Class productOptions
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private IDPropertyField As Integer
        
        ''' <summary>
        ''' Stored as its own value. Nothing in this class checks it against the productIDProperty
        ''' of the product whose list holds this option.
        ''' </summary>
        Private productIDPropertyField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_typePropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_typeDescriptionPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_itemPropertyField As String
        
        ''' <summary>
        ''' Required double, so every message must carry it, even when it is 0.
        ''' </summary>
        Private t_itemExtraPropertyField As Double
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required with no Order, like productIDProperty below. Both sort by name ahead of the
        ''' numbered members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property IDProperty() As Integer
            Get
                Return Me.IDPropertyField
            End Get
            Set
                If (Me.IDPropertyField.Equals(value) <> true) Then
                    Me.IDPropertyField = value
                    Me.RaisePropertyChanged("IDProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property productIDProperty() As Integer
            Get
                Return Me.productIDPropertyField
            End Get
            Set
                If (Me.productIDPropertyField.Equals(value) <> true) Then
                    Me.productIDPropertyField = value
                    Me.RaisePropertyChanged("productIDProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Has no Order, so its position comes from sorting by name among the unordered members. It
        ''' lands after productIDProperty and before the Order 3 member.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_typeProperty() As String
            Get
                Return Me.t_typePropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_typePropertyField, value) <> true) Then
                    Me.t_typePropertyField = value
                    Me.RaisePropertyChanged("t_typeProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property t_typeDescriptionProperty() As String
            Get
                Return Me.t_typeDescriptionPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_typeDescriptionPropertyField, value) <> true) Then
                    Me.t_typeDescriptionPropertyField = value
                    Me.RaisePropertyChanged("t_typeDescriptionProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property t_itemProperty() As String
            Get
                Return Me.t_itemPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_itemPropertyField, value) <> true) Then
                    Me.t_itemPropertyField = value
                    Me.RaisePropertyChanged("t_itemProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=5)>  _
        Public Property t_itemExtraProperty() As Double
            Get
                Return Me.t_itemExtraPropertyField
            End Get
            Set
                ' Setting 0.5 over a stored 0.50 is not a change, because both are the same
                ' Double. Setting 0.75 stores the value and raises t_itemExtraProperty.
                If (Me.t_itemExtraPropertyField.Equals(value) <> true) Then
                    Me.t_itemExtraPropertyField = value
                    Me.RaisePropertyChanged("t_itemExtraProperty")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Size contract. The unordered IDProperty, productIDProperty and t_sizeProperty come first,
    ''' sorted by name, then the required t_priceProperty at Order 3.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="productSizes", [Namespace]:="http://elrodex.com.au/iTakeOut"),  _
     System.SerializableAttribute()>  _
    Public Class productSizes
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private IDPropertyField As Integer
        
        Private productIDPropertyField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_sizePropertyField As String
        
        ''' <summary>
        ''' Price held per size, separate from the product's own t_priceProperty. This class does
        ''' not combine the two.
        ''' </summary>
        Private t_pricePropertyField As Double
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property IDProperty() As Integer
            Get
                Return Me.IDPropertyField
            End Get
            Set
                If (Me.IDPropertyField.Equals(value) <> true) Then
                    Me.IDPropertyField = value
                    Me.RaisePropertyChanged("IDProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property productIDProperty() As Integer
            Get
                Return Me.productIDPropertyField
            End Get
            Set
                If (Me.productIDPropertyField.Equals(value) <> true) Then
                    Me.productIDPropertyField = value
                    Me.RaisePropertyChanged("productIDProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_sizeProperty() As String
            Get
                Return Me.t_sizePropertyField
            End Get
            Set
                ' Reference comparison again. Assigning a newly built string with the same text,
                ' for example one read from a text box, still raises t_sizeProperty.
                If (Object.ReferenceEquals(Me.t_sizePropertyField, value) <> true) Then
                    Me.t_sizePropertyField = value
                    Me.RaisePropertyChanged("t_sizeProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property t_priceProperty() As Double
            Get
                Return Me.t_pricePropertyField
            End Get
            Set
                If (Me.t_pricePropertyField.Equals(value) <> true) Then
                    Me.t_pricePropertyField = value
                    Me.RaisePropertyChanged("t_priceProperty")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event with this instance as sender, so a handler watching several sizes can
        ''' tell which one changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Plain list of doubles that serializes each value as a double element inside ArrayOfDouble.
    ''' No code here ties it to the record classes above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfDouble", [Namespace]:="http://elrodex.com.au/iTakeOut", ItemName:="double"),  _
     System.SerializableAttribute()>  _
    Public Class ArrayOfDouble
        Inherits System.Collections.Generic.List(Of Double)
        
    End Class
    
    ''' <summary>
    ''' List whose items serialize as order elements inside an ArrayOfOrder element. Otherwise it
    ''' behaves as a generic List.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfOrder", [Namespace]:="http://elrodex.com.au/iTakeOut", ItemName:="order"),  _
     System.SerializableAttribute()>  _
    Public Class ArrayOfOrder
        Inherits System.Collections.Generic.List(Of JALRATIX.iTakeOutWS.order)
        
    End Class
    
End Namespace
