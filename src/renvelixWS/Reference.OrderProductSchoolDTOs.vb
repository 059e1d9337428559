' Defines the data shapes carried by data contracts in the renvelixWS namespace: record classes
' for orders, order items, products, schools and linked items, and list classes that carry such
' records as named XML arrays. Each record class keeps one private field per member and exposes it
' through a property that DataContractSerializer reads and writes. Setters raise PropertyChanged
' only when the stored value actually changes. Elements in incoming XML that match no member are
' kept in ExtensionData, so a received record can be read, changed and sent back without losing
' them. Option Strict Off allows implicit narrowing conversions and late binding inside this file,
' while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Namespace renvelixWS
    
    ''' <summary>
    ''' Serializes as an ArrayOfString element with one child named string per entry. Because it
    ''' inherits List(Of String), Add, Count, indexing and the other List members work unchanged,
    ''' and an empty list is written as an empty ArrayOfString element. DebuggerStepThrough makes
    ''' the debugger step over its members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfString", Namespace:="http://www.renvelix.example/renvelix", ItemName:="string"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ArrayOfString
        Inherits System.Collections.Generic.List(Of String)
        
    End Class
    
    ''' <summary>
    ''' Same list wrapping for orderDTO records, with one orderDTO child element per entry. Entries
    ''' are written and read back in list order, so the order in which callers Add items is the
    ''' order on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfOrderDTO", Namespace:="http://www.renvelix.example/renvelix", ItemName:="orderDTO"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ArrayOfOrderDTO
        Inherits System.Collections.Generic.List(Of orderDTO)
        
    End Class
    
    ''' <summary>
    ''' No member sets Order, so DataContractSerializer writes the members in ordinal name order:
    ''' posIDProperty, t_dateProperty, t_discountProperty, t_gstProperty, t_orderIDProperty,
    ''' t_orderTotalProperty, t_showProperty, t_staffStringProperty. That matches the declaration
    ''' order here. Renaming a property changes its element name and can also move its position in
    ''' the output.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="orderDTO", Namespace:="http://www.renvelix.example/renvelix"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class orderDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized only affects formatters that rely on the Serializable attribute, such as
        ''' BinaryFormatter, so a binary copy of this object drops any extension data. The
        ''' data-contract path still reads and writes the extension data through the ExtensionData
        ''' property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Until assigned, Integer fields hold 0, Double fields 0.0, the Date field Date.MinValue
        ''' and String fields Nothing. Required members send these defaults as they are when the
        ''' caller never sets them.
        ''' </summary>
        Private posIDPropertyField As Integer
        
        Private t_datePropertyField As Date
        
        Private t_discountPropertyField As Double
        
        Private t_gstPropertyField As Double
        
        Private t_orderIDPropertyField As Integer
        
        Private t_orderTotalPropertyField As Double
        
        Private t_showPropertyField As Integer
        
        ''' <summary>
        ''' OptionalField lets a Serializable-based formatter accept a stream that lacks this field,
        ''' which then stays Nothing. The value-typed fields above carry no such mark.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_staffStringPropertyField As String
        
        ''' <summary>
        ''' Holds elements from incoming XML that match no member of this class and writes them back
        ''' out on the next serialization. Browsable(False) hides it from property grids. Unlike the
        ''' data properties, setting it raises no PropertyChanged.
        ''' </summary>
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
        ''' IsRequired=True makes deserialization fail when the posIDProperty element is absent. The
        ''' value is always emitted, even when it is 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property posIDProperty() As Integer
            Get
                Return Me.posIDPropertyField
            End Get
            Set
                ' Integer.Equals compares by value, so assigning the current number is a no-op.
                ' For example, with posIDProperty at 12, setting 12 raises nothing, while setting
                ' 13 stores it and raises exactly one PropertyChanged naming posIDProperty.
                If (Me.posIDPropertyField.Equals(value) <> true) Then
                    Me.posIDPropertyField = value
                    Me.RaisePropertyChanged("posIDProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property t_dateProperty() As Date
            Get
                Return Me.t_datePropertyField
            End Get
            Set
                ' DateTime.Equals compares only the tick count. A value that differs from the
                ' stored one only in Kind (Local versus Utc with the same ticks) therefore counts
                ' as unchanged and is neither stored nor announced.
                If (Me.t_datePropertyField.Equals(value) <> true) Then
                    Me.t_datePropertyField = value
                    Me.RaisePropertyChanged("t_dateProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property t_discountProperty() As Double
            Get
                Return Me.t_discountPropertyField
            End Get
            Set
                ' Double.Equals treats 0.0 and -0.0 as equal and treats NaN as equal to NaN, so
                ' switching within either pair stores nothing and raises no event. Any other
                ' difference counts as a change, even a last-bit one such as 0.1+0.2 versus 0.3.
                If (Me.t_discountPropertyField.Equals(value) <> true) Then
                    Me.t_discountPropertyField = value
                    Me.RaisePropertyChanged("t_discountProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property t_gstProperty() As Double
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property t_orderTotalProperty() As Double
            Get
                Return Me.t_orderTotalPropertyField
            End Get
            Set
                If (Me.t_orderTotalPropertyField.Equals(value) <> true) Then
                    Me.t_orderTotalPropertyField = value
                    Me.RaisePropertyChanged("t_orderTotalProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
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
        ''' EmitDefaultValue=False leaves the element out when the string is Nothing, but an empty
        ''' string is still written. Because the member is not required, a missing element reads
        ''' back as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_staffStringProperty() As String
            Get
                Return Me.t_staffStringPropertyField
            End Get
            Set
                ' The check is by reference, not by content. Assigning a different String instance
                ' that holds the same text still stores it and raises PropertyChanged, while
                ' assigning Nothing over Nothing raises nothing.
                If (Object.ReferenceEquals(Me.t_staffStringPropertyField, value) <> true) Then
                    Me.t_staffStringPropertyField = value
                    Me.RaisePropertyChanged("t_staffStringProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive the literal name each setter passes, which matches the property's own
        ''' name. If a property is renamed without updating its string, listeners keep watching a
        ''' name that never fires.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can announce its own members through the same event.
        ''' RaiseEvent does nothing when there are no subscribers, so no null check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the caller's thread, so every listener has finished
            ' before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same list wrapping for orderItemsDTO records, with one orderItemsDTO child element per
    ''' entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfOrderItemsDTO", Namespace:="http://www.renvelix.example/renvelix", ItemName:="orderItemsDTO"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ArrayOfOrderItemsDTO
        Inherits System.Collections.Generic.List(Of orderItemsDTO)
        
    End Class
    
    ''' <summary>
    ''' Members are written in ordinal name order: posIDProperty, t_amtaProperty, t_coprProperty,
    ''' t_dscaProperty, t_orderIDProperty, t_productIDProperty, t_qanaProperty, t_taxProperty. Only
    ''' t_dscaProperty may be missing on the wire. Every other member is required, so a record
    ''' lacking one of them fails to deserialize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="orderItemsDTO", Namespace:="http://www.renvelix.example/renvelix"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class orderItemsDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' As in orderDTO, this field is skipped by Serializable-based formatting and reached by
        ''' the data-contract path only through ExtensionData.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private posIDPropertyField As Integer
        
        Private t_amtaPropertyField As Double
        
        Private t_coprPropertyField As Double
        
        ''' <summary>
        ''' The only String field in this class, and the only field a Serializable-based stream may
        ''' omit.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_dscaPropertyField As String
        
        Private t_orderIDPropertyField As Integer
        
        Private t_productIDPropertyField As Integer
        
        Private t_qanaPropertyField As Double
        
        Private t_taxPropertyField As Double
        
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
        Public Property posIDProperty() As Integer
            Get
                Return Me.posIDPropertyField
            End Get
            Set
                If (Me.posIDPropertyField.Equals(value) <> true) Then
                    Me.posIDPropertyField = value
                    Me.RaisePropertyChanged("posIDProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' All four Double members are required and always emitted, so a 0.0 is written explicitly
        ''' rather than left out. Their setters compare with Double.Equals, with the same 0.0 versus
        ''' -0.0 and NaN behaviour as in orderDTO.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property t_amtaProperty() As Double
            Get
                Return Me.t_amtaPropertyField
            End Get
            Set
                If (Me.t_amtaPropertyField.Equals(value) <> true) Then
                    Me.t_amtaPropertyField = value
                    Me.RaisePropertyChanged("t_amtaProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property t_coprProperty() As Double
            Get
                Return Me.t_coprPropertyField
            End Get
            Set
                If (Me.t_coprPropertyField.Equals(value) <> true) Then
                    Me.t_coprPropertyField = value
                    Me.RaisePropertyChanged("t_coprProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_dscaProperty() As String
            Get
                Return Me.t_dscaPropertyField
            End Get
            Set
                ' Reference comparison, so an equal but separate string instance still counts as a
                ' change.
                If (Object.ReferenceEquals(Me.t_dscaPropertyField, value) <> true) Then
                    Me.t_dscaPropertyField = value
                    Me.RaisePropertyChanged("t_dscaProperty")
                End If
            End Set
        End Property
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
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
        ''' Stored as Double, so fractional values such as 2.5 round-trip unchanged. The value is
        ''' neither rounded nor range-checked here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property t_qanaProperty() As Double
            Get
                Return Me.t_qanaPropertyField
            End Get
            Set
                If (Me.t_qanaPropertyField.Equals(value) <> true) Then
                    Me.t_qanaPropertyField = value
                    Me.RaisePropertyChanged("t_qanaProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property t_taxProperty() As Double
            Get
                Return Me.t_taxPropertyField
            End Get
            Set
                If (Me.t_taxPropertyField.Equals(value) <> true) Then
                    Me.t_taxPropertyField = value
                    Me.RaisePropertyChanged("t_taxProperty")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same synchronous raise as the other record classes. Setters pass their own property
        ''' name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same list wrapping for productDTO records, with one productDTO child element per entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfProductDTO", Namespace:="http://www.renvelix.example/renvelix", ItemName:="productDTO"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ArrayOfProductDTO
        Inherits System.Collections.Generic.List(Of productDTO)
        
    End Class
    
    ''' <summary>
    ''' DataContractSerializer writes members without Order first, in ordinal name order, and then
    ''' the members with Order, ranked by that value. The output is posIDProperty,
    ''' t_barcodeProperty, t_ignoreStockProperty, t_line1Property, t_line2Property,
    ''' t_notifyProperty, t_productProperty, t_productIDProperty, t_showProperty, t_stockProperty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="productDTO", Namespace:="http://www.renvelix.example/renvelix"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class productDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private posIDPropertyField As Integer
        
        ''' <summary>
        ''' t_barcode, t_line1, t_line2 and t_product are the String fields, and all four carry
        ''' OptionalField. The Integer fields do not.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_barcodePropertyField As String
        
        Private t_ignoreStockPropertyField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_line1PropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_line2PropertyField As String
        
        Private t_notifyPropertyField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_productPropertyField As String
        
        Private t_productIDPropertyField As Integer
        
        Private t_showPropertyField As Integer
        
        Private t_stockPropertyField As Integer
        
        ''' <summary>
        ''' Preserves unmatched incoming elements across a round trip, as in the other record
        ''' classes.
        ''' </summary>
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
        Public Property posIDProperty() As Integer
            Get
                Return Me.posIDPropertyField
            End Get
            Set
                If (Me.posIDPropertyField.Equals(value) <> true) Then
                    Me.posIDPropertyField = value
                    Me.RaisePropertyChanged("posIDProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' An empty string is still written as an element, whereas Nothing leaves the element out.
        ''' This reference check treats two distinct instances of the same text as a change.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_barcodeProperty() As String
            Get
                Return Me.t_barcodePropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_barcodePropertyField, value) <> true) Then
                    Me.t_barcodePropertyField = value
                    Me.RaisePropertyChanged("t_barcodeProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Declared as Integer, so any value from Integer.MinValue to Integer.MaxValue is stored
        ''' and announced as given. Nothing here limits it to particular values.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property t_ignoreStockProperty() As Integer
            Get
                Return Me.t_ignoreStockPropertyField
            End Get
            Set
                If (Me.t_ignoreStockPropertyField.Equals(value) <> true) Then
                    Me.t_ignoreStockPropertyField = value
                    Me.RaisePropertyChanged("t_ignoreStockProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property t_notifyProperty() As Integer
            Get
                Return Me.t_notifyPropertyField
            End Get
            Set
                If (Me.t_notifyPropertyField.Equals(value) <> true) Then
                    Me.t_notifyPropertyField = value
                    Me.RaisePropertyChanged("t_notifyProperty")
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
        ''' Order 7 places this member after the seven unordered ones. Without it, ordinal
        ''' comparison would put t_productIDProperty before t_productProperty, because "I" sorts
        ''' before "P".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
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
        ''' Order values only rank the ordered members among themselves. Renumbering 7, 8 and 9 as
        ''' 1, 2 and 3 would give the same output.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=8)>  _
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
        ''' Order 9 keeps this member last. Like the other ordered members, it is required and is
        ''' always written, even at 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=9)>  _
        Public Property t_stockProperty() As Integer
            Get
                Return Me.t_stockPropertyField
            End Get
            Set
                If (Me.t_stockPropertyField.Equals(value) <> true) Then
                    Me.t_stockPropertyField = value
                    Me.RaisePropertyChanged("t_stockProperty")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises synchronously with the name passed by the setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same list wrapping for schoolDTO records, with one schoolDTO child element per entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfSchoolDTO", Namespace:="http://www.renvelix.example/renvelix", ItemName:="schoolDTO"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ArrayOfSchoolDTO
        Inherits System.Collections.Generic.List(Of schoolDTO)
        
    End Class
    
    ''' <summary>
    ''' Two members, written as t_IDProperty then t_schoolProperty, because ordinal comparison puts
    ''' "I" before "s".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="schoolDTO", Namespace:="http://www.renvelix.example/renvelix"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class schoolDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private t_IDPropertyField As Integer
        
        ''' <summary>
        ''' Optional for Serializable-based formatting, so an older stream lacking it leaves Nothing
        ''' here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_schoolPropertyField As String
        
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
        ''' Required, so any schoolDTO read from XML carries an ID element. A newly created instance
        ''' that is never assigned sends 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property t_IDProperty() As Integer
            Get
                Return Me.t_IDPropertyField
            End Get
            Set
                If (Me.t_IDPropertyField.Equals(value) <> true) Then
                    Me.t_IDPropertyField = value
                    Me.RaisePropertyChanged("t_IDProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing leaves the element out. A setter call with the same string instance raises no
        ''' event.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_schoolProperty() As String
            Get
                Return Me.t_schoolPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_schoolPropertyField, value) <> true) Then
                    Me.t_schoolPropertyField = value
                    Me.RaisePropertyChanged("t_schoolProperty")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises synchronously with the name passed by the setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same list wrapping for linkedDTO records, with one linkedDTO child element per entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfLinkedDTO", Namespace:="http://www.renvelix.example/renvelix", ItemName:="linkedDTO"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ArrayOfLinkedDTO
        Inherits System.Collections.Generic.List(Of linkedDTO)
        
    End Class
    
    ''' <summary>
    ''' T_sizeProperty starts with an upper-case T, and ordinal comparison puts upper-case letters
    ''' before lower-case ones, so the order is T_sizeProperty, t_stockProperty, t_storeProperty.
    ''' XML names are case-sensitive, so lower-casing that T would change the element name a peer
    ''' must send.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="linkedDTO", Namespace:="http://www.renvelix.example/renvelix"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class linkedDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField marks both String fields in this class. The Integer field stays mandatory
        ''' for Serializable-based formatters.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private T_sizePropertyField As String
        
        ''' <summary>
        ''' Backs the only required member of linkedDTO.
        ''' </summary>
        Private t_stockPropertyField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_storePropertyField As String
        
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
        ''' Omitted from the output when Nothing. The setter compares by reference, so new instances
        ''' with equal text still raise PropertyChanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property T_sizeProperty() As String
            Get
                Return Me.T_sizePropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.T_sizePropertyField, value) <> true) Then
                    Me.T_sizePropertyField = value
                    Me.RaisePropertyChanged("T_sizeProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required and always emitted, so a missing t_stockProperty element makes a linkedDTO fail
        ''' to deserialize.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property t_stockProperty() As Integer
            Get
                Return Me.t_stockPropertyField
            End Get
            Set
                If (Me.t_stockPropertyField.Equals(value) <> true) Then
                    Me.t_stockPropertyField = value
                    Me.RaisePropertyChanged("t_stockProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same omission and reference-comparison rules as T_sizeProperty.
        ''' </summary>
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises synchronously with the name passed by the setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same list wrapping for printStockReportDTO items. A peer must send an
    ''' ArrayOfPrintStockReportDTO element containing printStockReportDTO children for the list to
    ''' deserialize into this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfPrintStockReportDTO", Namespace:="http://www.renvelix.example/renvelix", ItemName:="printStockReportDTO"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ArrayOfPrintStockReportDTO
        Inherits System.Collections.Generic.List(Of printStockReportDTO)
        
    End Class
    
End Namespace
