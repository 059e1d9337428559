' Defines the record and list types that a data contract serializer reads and writes when orders,
' order items, meals and bumps are exchanged with the service in the iTakeOutWS namespace. Each
' record class keeps private backing fields behind public properties, and a setter raises
' PropertyChanged only when the stored value really changes. The list types are plain List
' subclasses whose collection contract gives each element a fixed item name. An order holds its
' lines through ArrayOfOrderItems. Every record also keeps an ExtensionDataObject, so elements the
' class does not declare survive a read and are written back out again.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel


Namespace iTakeOutWS
    
    ''' <summary>
    ''' Order record. Most members are marked IsRequired, so a reply that leaves out one of them
    ''' fails to deserialize. String members are optional on the wire. The contract name fixes the
    ''' XML element name, so renaming the VB class leaves the wire format unchanged.
    ''' </summary>
    <System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="order", [Namespace]:="http://elrodex.com.au/iTakeOut"),  _
     DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0")>  _
    Public Class order
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from Serializable-style runtime serialization. It only carries unknown
        ''' data-contract elements between a read and a later write of the same instance.
        ''' </summary>
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets Serializable-based formatters accept older payloads that lack this
        ''' field. It has no effect on the data contract rules set on the property.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_firstNamePropertyField As String
        
        ''' <summary>
        ''' Value-type fields are not marked OptionalField, and their properties are IsRequired, so
        ''' an order without a time-remaining element cannot be read.
        ''' </summary>
        Private t_timeRemainingPropertyField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_subTotalPropertyField As String
        
        Private t_deliveryPropertyField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_totalPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_paidPropertyField As String
        
        ''' <summary>
        ''' Holds the list object itself rather than a copy. Callers that read allItemsProperty and
        ''' then add to the result change this order's items in place.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private allItemsPropertyField As ArrayOfOrderItems
        
        Private t_isPickUpOrDeliveryPropertyField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_etaPropertyField As String
        
        Private t_localCustomerIDPropertyField As Integer
        
        Private t_discountPropertyField As Double
        
        ''' <summary>
        ''' VB's RaiseEvent does nothing when no handler is attached, so setters can raise without
        ''' first checking for listeners.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The serializer fills this during a read with any elements that match no declared member
        ''' and writes them back on the next write. The setter raises no change notification.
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
        ''' No Order is set here or on t_timeRemainingProperty. Members without an Order are written
        ''' first in alphabetical order, so the sequence is t_firstNameProperty,
        ''' t_timeRemainingProperty, then Order 2 through 10.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_firstNameProperty() As String
            Get
                Return Me.t_firstNamePropertyField
            End Get
            Set
                ' The comparison is by reference, not by text. Assigning a newly built string
                ' "Sam" over an existing "Sam" still stores it and raises the event, while
                ' assigning the same instance again does nothing.
                If (Object.ReferenceEquals(Me.t_firstNamePropertyField, value) <> true) Then
                    Me.t_firstNamePropertyField = value
                    Me.RaisePropertyChanged("t_firstNameProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired makes a read fail when the element is absent. EmitDefaultValue is left at
        ''' true, so a value of 0 is still written out.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property t_timeRemainingProperty() As Integer
            Get
                Return Me.t_timeRemainingPropertyField
            End Get
            Set
                ' Integer.Equals compares by value, so setting 5 over 5 neither stores nor
                ' notifies.
                If (Me.t_timeRemainingPropertyField.Equals(value) <> true) Then
                    Me.t_timeRemainingPropertyField = value
                    Me.RaisePropertyChanged("t_timeRemainingProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue false omits the element when the value is Nothing. Order numbers only
        ''' need to rise, so the gap where Order 1 would be has no effect.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property t_subTotalProperty() As String
            Get
                Return Me.t_subTotalPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_subTotalPropertyField, value) <> true) Then
                    Me.t_subTotalPropertyField = value
                    Me.RaisePropertyChanged("t_subTotalProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Double.Equals treats NaN as equal to NaN and 0.0 as equal to -0.0. Assigning either of
        ''' these over its twin therefore raises no event.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property t_deliveryProperty() As Double
            Get
                Return Me.t_deliveryPropertyField
            End Get
            Set
                If (Me.t_deliveryPropertyField.Equals(value) <> true) Then
                    Me.t_deliveryPropertyField = value
                    Me.RaisePropertyChanged("t_deliveryProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Totals travel as text and are stored exactly as received. No parsing or rounding happens
        ''' in this class, so any number formatting belongs to the caller.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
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
        ''' Serialized as an ArrayOfOrderItems element whose children are named orderItems. The
        ''' element is omitted when the property is Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property allItemsProperty() As ArrayOfOrderItems
            Get
                Return Me.allItemsPropertyField
            End Get
            Set
                ' Only replacing the list counts as a change. Adding items to or removing items
                ' from the current list raises no PropertyChanged here.
                If (Object.ReferenceEquals(Me.allItemsPropertyField, value) <> true) Then
                    Me.allItemsPropertyField = value
                    Me.RaisePropertyChanged("allItemsProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A plain integer on the wire. This class does no range check, so any Integer read from
        ''' the service is accepted, and an unset order writes 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
        Public Property t_isPickUpOrDeliveryProperty() As Integer
            Get
                Return Me.t_isPickUpOrDeliveryPropertyField
            End Get
            Set
                If (Me.t_isPickUpOrDeliveryPropertyField.Equals(value) <> true) Then
                    Me.t_isPickUpOrDeliveryPropertyField = value
                    Me.RaisePropertyChanged("t_isPickUpOrDeliveryProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public Property t_etaProperty() As String
            Get
                Return Me.t_etaPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_etaPropertyField, value) <> true) Then
                    Me.t_etaPropertyField = value
                    Me.RaisePropertyChanged("t_etaProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=9)>  _
        Public Property t_localCustomerIDProperty() As Integer
            Get
                Return Me.t_localCustomerIDPropertyField
            End Get
            Set
                If (Me.t_localCustomerIDPropertyField.Equals(value) <> true) Then
                    Me.t_localCustomerIDPropertyField = value
                    Me.RaisePropertyChanged("t_localCustomerIDProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required and always written, like t_deliveryProperty. A discount that was never set goes
        ''' out as 0.0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=10)>  _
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
        
        ''' <summary>
        ''' The string passed must match the property name exactly, because binding code matches
        ''' notifications by name. Protected access lets subclasses raise the event for their own
        ''' properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A List of orderItems with a collection contract. ItemName makes each element appear as an
    ''' orderItems element inside ArrayOfOrderItems. An empty list serializes as an empty wrapper
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfOrderItems", [Namespace]:="http://elrodex.com.au/iTakeOut", ItemName:="orderItems"),  _
     DebuggerStepThrough()>  _
    Public Class ArrayOfOrderItems
        Inherits List(Of orderItems)
    End Class
    
    ''' <summary>
    ''' One line of an order. Quantity, item text and price are text, while the recall product
    ''' prices and ID are required numbers that are always present on the wire.
    ''' </summary>
    <System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="orderItems", [Namespace]:="http://elrodex.com.au/iTakeOut"),  _
     DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0")>  _
    Public Class orderItems
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_qtyPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_itemPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_pricePropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_recallProductPropertyField As String
        
        Private t_recallProductPricePropertyField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_recallProductOptionPropertyField As String
        
        Private t_recallProductOptionPricePropertyField As Double
        
        Private t_recallProductIDPropertyField As Integer
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' First on the wire because it is the only member without an Order. The others follow as
        ''' Order 1 to 7.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_qtyProperty() As String
            Get
                Return Me.t_qtyPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_qtyPropertyField, value) <> true) Then
                    Me.t_qtyPropertyField = value
                    Me.RaisePropertyChanged("t_qtyProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property t_priceProperty() As String
            Get
                Return Me.t_pricePropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_pricePropertyField, value) <> true) Then
                    Me.t_pricePropertyField = value
                    Me.RaisePropertyChanged("t_priceProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property t_recallProductProperty() As String
            Get
                Return Me.t_recallProductPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_recallProductPropertyField, value) <> true) Then
                    Me.t_recallProductPropertyField = value
                    Me.RaisePropertyChanged("t_recallProductProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required, so a line read without this element fails the whole order's deserialization,
        ''' not just this item.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property t_recallProductPriceProperty() As Double
            Get
                Return Me.t_recallProductPricePropertyField
            End Get
            Set
                If (Me.t_recallProductPricePropertyField.Equals(value) <> true) Then
                    Me.t_recallProductPricePropertyField = value
                    Me.RaisePropertyChanged("t_recallProductPriceProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property t_recallProductOptionProperty() As String
            Get
                Return Me.t_recallProductOptionPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_recallProductOptionPropertyField, value) <> true) Then
                    Me.t_recallProductOptionPropertyField = value
                    Me.RaisePropertyChanged("t_recallProductOptionProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=6)>  _
        Public Property t_recallProductOptionPriceProperty() As Double
            Get
                Return Me.t_recallProductOptionPricePropertyField
            End Get
            Set
                If (Me.t_recallProductOptionPricePropertyField.Equals(value) <> true) Then
                    Me.t_recallProductOptionPricePropertyField = value
                    Me.RaisePropertyChanged("t_recallProductOptionPriceProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A required integer with no range check. An item that never received one is written as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
        Public Property t_recallProductIDProperty() As Integer
            Get
                Return Me.t_recallProductIDPropertyField
            End Get
            Set
                If (Me.t_recallProductIDPropertyField.Equals(value) <> true) Then
                    Me.t_recallProductIDPropertyField = value
                    Me.RaisePropertyChanged("t_recallProductIDProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same notification helper as in order. Each class keeps its own event, so a handler on an
        ''' order does not see changes made inside its orderItems.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A List of meals whose elements serialize under the item name meals, inside an ArrayOfMeals
    ''' wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfMeals", [Namespace]:="http://elrodex.com.au/iTakeOut", ItemName:="meals"),  _
     DebuggerStepThrough()>  _
    Public Class ArrayOfMeals
        Inherits List(Of meals)
    End Class
    
    ''' <summary>
    ''' Meal record of four required integers and two optional strings. It uses the same
    ''' change-checking setter and ExtensionData pattern as the other records.
    ''' </summary>
    <System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="meals", [Namespace]:="http://elrodex.com.au/iTakeOut"),  _
     DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0")>  _
    Public Class meals
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private t_mealIDPropertyField As Integer
        
        Private t_indexPropertyField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_productPropertyField As String
        
        Private t_productIDPropertyField As Integer
        
        Private t_prodctIndexPropertyField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_mealTextPropertyField As String
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Without an Order this member comes first. t_indexProperty through t_mealTextProperty
        ''' follow as Order 1 to 5.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property t_mealIDProperty() As Integer
            Get
                Return Me.t_mealIDPropertyField
            End Get
            Set
                If (Me.t_mealIDPropertyField.Equals(value) <> true) Then
                    Me.t_mealIDPropertyField = value
                    Me.RaisePropertyChanged("t_mealIDProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=1)>  _
        Public Property t_indexProperty() As Integer
            Get
                Return Me.t_indexPropertyField
            End Get
            Set
                If (Me.t_indexPropertyField.Equals(value) <> true) Then
                    Me.t_indexPropertyField = value
                    Me.RaisePropertyChanged("t_indexProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property t_productIDProperty() As Integer
            Get
                Return Me.t_productIDPropertyField
            End Get
            Set
                If (Me.t_productIDPropertyField.Equals(value) <> true) Then
                    Me.t_productIDPropertyField = value
                    Me.RaisePropertyChanged("t_productIDProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The wire element name is taken from the property name as spelled. Renaming the property
        ''' changes the element the serializer expects and breaks reading existing payloads.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property t_prodctIndexProperty() As Integer
            Get
                Return Me.t_prodctIndexPropertyField
            End Get
            Set
                If (Me.t_prodctIndexPropertyField.Equals(value) <> true) Then
                    Me.t_prodctIndexPropertyField = value
                    Me.RaisePropertyChanged("t_prodctIndexProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property t_mealTextProperty() As String
            Get
                Return Me.t_mealTextPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_mealTextPropertyField, value) <> true) Then
                    Me.t_mealTextPropertyField = value
                    Me.RaisePropertyChanged("t_mealTextProperty")
                End If
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A List of bumps whose elements serialize under the item name bumps.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfBumps", [Namespace]:="http://elrodex.com.au/iTakeOut", ItemName:="bumps"),  _
     DebuggerStepThrough()>  _
    Public Class ArrayOfBumps
        Inherits List(Of bumps)
    End Class
    
    ''' <summary>
    ''' Bump record. Text members such as name, content and notes may be left out, while monitor,
    ''' order ID, critical and due-in must be present in every element read.
    ''' </summary>
    <System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="bumps", [Namespace]:="http://elrodex.com.au/iTakeOut"),  _
     DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0")>  _
    Public Class bumps
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private t_monitorPropertyField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_etaPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_namePropertyField As String
        
        ''' <summary>
        ''' This field and dueInPropertyField lack the t_ prefix. Their properties are named to
        ''' match, so the element names on the wire also lack it.
        ''' </summary>
        Private orderIDPropertyField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_contentPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_notesPropertyField As String
        
        Private t_criticalPropertyField As Integer
        
        Private dueInPropertyField As Integer
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The only bump member without an Order, so it is written before the Order 1 to 7 members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property t_monitorProperty() As Integer
            Get
                Return Me.t_monitorPropertyField
            End Get
            Set
                If (Me.t_monitorPropertyField.Equals(value) <> true) Then
                    Me.t_monitorPropertyField = value
                    Me.RaisePropertyChanged("t_monitorProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property t_etaProperty() As String
            Get
                Return Me.t_etaPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_etaPropertyField, value) <> true) Then
                    Me.t_etaPropertyField = value
                    Me.RaisePropertyChanged("t_etaProperty")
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
        
        ''' <summary>
        ''' Required, so a bump with no orderIDProperty element is rejected on read. Its value is
        ''' not checked against any order held here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property orderIDProperty() As Integer
            Get
                Return Me.orderIDPropertyField
            End Get
            Set
                If (Me.orderIDPropertyField.Equals(value) <> true) Then
                    Me.orderIDPropertyField = value
                    Me.RaisePropertyChanged("orderIDProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=6)>  _
        Public Property t_criticalProperty() As Integer
            Get
                Return Me.t_criticalPropertyField
            End Get
            Set
                If (Me.t_criticalPropertyField.Equals(value) <> true) Then
                    Me.t_criticalPropertyField = value
                    Me.RaisePropertyChanged("t_criticalProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A required integer stored as received. No unit conversion or countdown happens in this
        ''' class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
        Public Property dueInProperty() As Integer
            Get
                Return Me.dueInPropertyField
            End Get
            Set
                If (Me.dueInPropertyField.Equals(value) <> true) Then
                    Me.dueInPropertyField = value
                    Me.RaisePropertyChanged("dueInProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Identical helper to the other records. It creates a new PropertyChangedEventArgs on
        ''' every real change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Follows the same collection pattern: a List whose elements serialize under the item name
    ''' bumpInvoices inside an ArrayOfBumpInvoices element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfBumpInvoices", [Namespace]:="http://elrodex.com.au/iTakeOut", ItemName:="bumpInvoices"),  _
     DebuggerStepThrough()>  _
    Public Class ArrayOfBumpInvoices
        Inherits List(Of bumpInvoices)
    End Class
    
End Namespace
