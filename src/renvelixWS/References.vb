' Defines the data-contract types exchanged with a remote service under one XML namespace: two
' print-report records, an office-store record, an SMS-report record, and four list types that
' carry sequences of records. The serializer fills and reads each record through its public
' properties. Their attributes decide which elements must be present, which are left out when
' empty, and in what order they are written. Each record keeps unrecognised incoming elements in
' an extension-data slot so they can be written back out, and each setter raises a change
' notification only when its comparison finds a change. Records share no state, and every instance
' holds its own fields.
Namespace renvelixWS
    
    ''' <summary>
    ''' Record with four required Integer members and eight optional String members. No member has
    ''' an Order, so the serializer writes all twelve in ordinal name order. AverageProperty,
    ''' CreatedByProperty, FebProperty, JanProperty, MarProperty and PrintingStringProperty come
    ''' first, because uppercase letters sort before lowercase, and the t_ members follow as
    ''' t_abnProperty, t_addressProperty, t_businessNameProperty, t_phoneProperty, t_productProperty
    ''' and t_stockProperty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="printStockReportDTO", [Namespace]:="http://www.retailpos.example/retailpos")>  _
    Public Class printStockReportDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements in incoming XML that match no member of this contract. NonSerialized
        ''' keeps it out of the [Serializable] formatter path, while the data-contract serializer
        ''' reaches it through the ExtensionData property instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Backing value for a required member. As a plain Integer it starts at 0, and it has no
        ''' OptionalField mark, unlike the string fields.
        ''' </summary>
        Private AveragePropertyField As Integer
        
        ''' <summary>
        ''' OptionalField lets the [Serializable] formatter accept a stream that lacks this field
        ''' and leaves it Nothing. Every OptionalField-marked string field in this file behaves the
        ''' same way.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreatedByPropertyField As String
        
        ''' <summary>
        ''' The Jan, Feb and Mar values follow the Average pattern: Integer, required on the wire
        ''' and 0 until set.
        ''' </summary>
        Private FebPropertyField As Integer
        
        Private JanPropertyField As Integer
        
        Private MarPropertyField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrintingStringPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_abnPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_addressPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_businessNamePropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_phonePropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_productPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_stockPropertyField As String
        
        ''' <summary>
        ''' The serializer stores unmatched elements here on read and writes them back on output.
        ''' Keeping the same object on a record that is sent on re-emits what was captured.
        ''' Browsable(False) hides it from property grids.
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
        ''' IsRequired makes deserialization fail when the AverageProperty element is absent. On
        ''' output the value is always written, including 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute([IsRequired]:=true)>  _
        Public Property AverageProperty() As Integer
            Get
                Return Me.AveragePropertyField
            End Get
            Set
                ' Integer comparison is by value, so assigning the current value changes nothing
                ' and raises no event. For example, setting 0 on a fresh instance does nothing.
                If (Me.AveragePropertyField.Equals(value) <> true) Then
                    Me.AveragePropertyField = value
                    ' Raised after the field is updated, so a handler that reads AverageProperty
                    ' sees the new value.
                    Me.RaisePropertyChanged("AverageProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue false means a Nothing string is left out of the XML entirely rather
        ''' than written as an empty or nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property CreatedByProperty() As String
            Get
                Return Me.CreatedByPropertyField
            End Get
            Set
                ' ReferenceEquals compares instances, not text. A different String object holding
                ' the same characters counts as a change and raises the event, while Nothing
                ' replaced by Nothing does not.
                If (Object.ReferenceEquals(Me.CreatedByPropertyField, value) <> true) Then
                    Me.CreatedByPropertyField = value
                    Me.RaisePropertyChanged("CreatedByProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other month members, FebProperty is required and is written even when it holds
        ''' 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute([IsRequired]:=true)>  _
        Public Property FebProperty() As Integer
            Get
                Return Me.FebPropertyField
            End Get
            Set
                If (Me.FebPropertyField.Equals(value) <> true) Then
                    Me.FebPropertyField = value
                    Me.RaisePropertyChanged("FebProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute([IsRequired]:=true)>  _
        Public Property JanProperty() As Integer
            Get
                Return Me.JanPropertyField
            End Get
            Set
                If (Me.JanPropertyField.Equals(value) <> true) Then
                    Me.JanPropertyField = value
                    Me.RaisePropertyChanged("JanProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute([IsRequired]:=true)>  _
        Public Property MarProperty() As Integer
            Get
                Return Me.MarPropertyField
            End Get
            Set
                If (Me.MarPropertyField.Equals(value) <> true) Then
                    Me.MarPropertyField = value
                    Me.RaisePropertyChanged("MarProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted from output while Nothing. Any text is accepted as it stands, with no length or
        ''' content check here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property PrintingStringProperty() As String
            Get
                Return Me.PrintingStringPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PrintingStringPropertyField, value) <> true) Then
                    Me.PrintingStringPropertyField = value
                    Me.RaisePropertyChanged("PrintingStringProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_abnProperty() As String
            Get
                Return Me.t_abnPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_abnPropertyField, value) <> true) Then
                    Me.t_abnPropertyField = value
                    Me.RaisePropertyChanged("t_abnProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_addressProperty() As String
            Get
                Return Me.t_addressPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_addressPropertyField, value) <> true) Then
                    Me.t_addressPropertyField = value
                    Me.RaisePropertyChanged("t_addressProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_businessNameProperty() As String
            Get
                Return Me.t_businessNamePropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_businessNamePropertyField, value) <> true) Then
                    Me.t_businessNamePropertyField = value
                    Me.RaisePropertyChanged("t_businessNameProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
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
        ''' Held as text rather than a number, so the serializer performs no numeric check on it and
        ''' any string round-trips unchanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_stockProperty() As String
            Get
                Return Me.t_stockPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_stockPropertyField, value) <> true) Then
                    Me.t_stockPropertyField = value
                    Me.RaisePropertyChanged("t_stockProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attach here. With none attached, RaiseEvent does nothing, so a setter costs
        ''' only the comparison and assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived type can raise notifications for its own members through this
        ''' same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as sender and the name exactly as given. The string must match a public
            ' property name for bound views to refresh the right value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' List type whose XML root is ArrayOfPrintSalesReportDTO, with each item written as a
    ''' printSalesReportDTO element. As a List it keeps insertion order and accepts duplicate and
    ''' Nothing entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfPrintSalesReportDTO", [Namespace]:="http://www.retailpos.example/retailpos", ItemName:="printSalesReportDTO")>  _
    Public Class ArrayOfPrintSalesReportDTO
        Inherits System.Collections.Generic.List(Of printSalesReportDTO)
    End Class
    
    ''' <summary>
    ''' Every member is a String, so amounts and totals travel as text. Members without an Order are
    ''' written first in ordinal name order: CreatedByProperty, PrintingStringProperty,
    ''' t_abnProperty, t_addressProperty, t_businessNameProperty and t_gst_totalProperty. The rest
    ''' follow by ascending Order: t_gstProperty (6), t_paid_totalProperty (7), and so on up to
    ''' t_discountProperty (18).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="printSalesReportDTO", [Namespace]:="http://www.retailpos.example/retailpos")>  _
    Public Class printSalesReportDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Per-instance store of unrecognised elements, kept out of the [Serializable] path in the
        ''' same way as the stock report's field.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreatedByPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrintingStringPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_abnPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_addressPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_businessNamePropertyField As String
        
        ''' <summary>
        ''' Each total and its per-line counterpart are separate strings. Nothing in this type
        ''' computes or checks one against the other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_gst_totalPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_gstPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_paid_totalPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_paidPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_phonePropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_product_totalPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_productPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_profit_totalPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_profitPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_quantity_totalPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_quantityPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_value_totalPropertyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_valuePropertyField As String
        
        ''' <summary>
        ''' Declared last and given the highest Order, so it is the final element written.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_discountPropertyField As String
        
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
        ''' Having no Order, this is the first element written, since C sorts before P and before
        ''' the lowercase t_ names.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property CreatedByProperty() As String
            Get
                Return Me.CreatedByPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CreatedByPropertyField, value) <> true) Then
                    Me.CreatedByPropertyField = value
                    Me.RaisePropertyChanged("CreatedByProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property PrintingStringProperty() As String
            Get
                Return Me.PrintingStringPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PrintingStringPropertyField, value) <> true) Then
                    Me.PrintingStringPropertyField = value
                    Me.RaisePropertyChanged("PrintingStringProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_abnProperty() As String
            Get
                Return Me.t_abnPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_abnPropertyField, value) <> true) Then
                    Me.t_abnPropertyField = value
                    Me.RaisePropertyChanged("t_abnProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_addressProperty() As String
            Get
                Return Me.t_addressPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_addressPropertyField, value) <> true) Then
                    Me.t_addressPropertyField = value
                    Me.RaisePropertyChanged("t_addressProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_businessNameProperty() As String
            Get
                Return Me.t_businessNamePropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_businessNamePropertyField, value) <> true) Then
                    Me.t_businessNamePropertyField = value
                    Me.RaisePropertyChanged("t_businessNameProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Has no Order, so it is written among the unordered members ahead of t_gstProperty.
        ''' Giving it an Order would move it into the numbered sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_gst_totalProperty() As String
            Get
                Return Me.t_gst_totalPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_gst_totalPropertyField, value) <> true) Then
                    Me.t_gst_totalPropertyField = value
                    Me.RaisePropertyChanged("t_gst_totalProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6 places this after all six unordered members. Members sharing one Order would
        ''' fall back to name order among themselves.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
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
        
        ''' <summary>
        ''' Order 7 writes t_paid_totalProperty before t_paidProperty (8). Name order alone would
        ''' reverse them, because in ordinal comparison "P" (80) sorts before "_" (95).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public Property t_paid_totalProperty() As String
            Get
                Return Me.t_paid_totalPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_paid_totalPropertyField, value) <> true) Then
                    Me.t_paid_totalPropertyField = value
                    Me.RaisePropertyChanged("t_paid_totalProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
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
        
        ''' <summary>
        ''' Orders 10 to 17 repeat the same pairing: each total at the lower number, followed by its
        ''' line value. That keeps each _total element ahead of its partner even though name order
        ''' would put it after.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public Property t_product_totalProperty() As String
            Get
                Return Me.t_product_totalPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_product_totalPropertyField, value) <> true) Then
                    Me.t_product_totalPropertyField = value
                    Me.RaisePropertyChanged("t_product_totalProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public Property t_profit_totalProperty() As String
            Get
                Return Me.t_profit_totalPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_profit_totalPropertyField, value) <> true) Then
                    Me.t_profit_totalPropertyField = value
                    Me.RaisePropertyChanged("t_profit_totalProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public Property t_profitProperty() As String
            Get
                Return Me.t_profitPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_profitPropertyField, value) <> true) Then
                    Me.t_profitPropertyField = value
                    Me.RaisePropertyChanged("t_profitProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public Property t_quantity_totalProperty() As String
            Get
                Return Me.t_quantity_totalPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_quantity_totalPropertyField, value) <> true) Then
                    Me.t_quantity_totalPropertyField = value
                    Me.RaisePropertyChanged("t_quantity_totalProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
        Public Property t_quantityProperty() As String
            Get
                Return Me.t_quantityPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_quantityPropertyField, value) <> true) Then
                    Me.t_quantityPropertyField = value
                    Me.RaisePropertyChanged("t_quantityProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=16)>  _
        Public Property t_value_totalProperty() As String
            Get
                Return Me.t_value_totalPropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_value_totalPropertyField, value) <> true) Then
                    Me.t_value_totalPropertyField = value
                    Me.RaisePropertyChanged("t_value_totalProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
        Public Property t_valueProperty() As String
            Get
                Return Me.t_valuePropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.t_valuePropertyField, value) <> true) Then
                    Me.t_valuePropertyField = value
                    Me.RaisePropertyChanged("t_valueProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 18 is the highest in this type. A member added with a larger Order would be
        ''' written after this one.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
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
        ''' Each record type declares its own event, so a handler attached to a stock report
        ''' receives nothing from a sales report.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The root and item element names come from the attribute rather than the class name, so
    ''' renaming this class leaves the XML unchanged. Items are written as officeStoresDTO elements
    ''' in list order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfOfficeStoresDTO", [Namespace]:="http://www.retailpos.example/retailpos", ItemName:="officeStoresDTO")>  _
    Public Class ArrayOfOfficeStoresDTO
        Inherits System.Collections.Generic.List(Of officeStoresDTO)
    End Class
    
    ''' <summary>
    ''' Two-member record. The required integer identifier has no Order and is written first,
    ''' followed by the store text at Order 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="officeStoresDTO", [Namespace]:="http://www.retailpos.example/retailpos")>  _
    Public Class officeStoresDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Starts at 0. Because the member is required, 0 is always written, and a default ID looks
        ''' the same on the wire as one set to 0 on purpose.
        ''' </summary>
        Private t_IDPropertyField As Integer
        
        ''' <summary>
        ''' The capital T is part of the element name. Data-contract names are matched
        ''' case-sensitively, so T_storeProperty and t_storeProperty would be different elements.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private T_storePropertyField As String
        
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
        ''' IsRequired makes deserialization fail when the ID element is missing, instead of leaving
        ''' 0 behind.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute([IsRequired]:=true)>  _
        Public Property t_IDProperty() As Integer
            Get
                Return Me.t_IDPropertyField
            End Get
            Set
                ' Value comparison, so reassigning the same ID raises no notification.
                If (Me.t_IDPropertyField.Equals(value) <> true) Then
                    Me.t_IDPropertyField = value
                    Me.RaisePropertyChanged("t_IDProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 follows the unordered t_IDProperty. A Nothing value is omitted from output.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property T_storeProperty() As String
            Get
                Return Me.T_storePropertyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.T_storePropertyField, value) <> true) Then
                    Me.T_storePropertyField = value
                    Me.RaisePropertyChanged("T_storeProperty")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises PropertyChanged for this record only, with the name passed by each setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' List type under root ArrayOfSmsReportDTO, with each item written as an smsReportDTO element,
    ''' keeping insertion order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfSmsReportDTO", [Namespace]:="http://www.retailpos.example/retailpos", ItemName:="smsReportDTO")>  _
    Public Class ArrayOfSmsReportDTO
        Inherits System.Collections.Generic.List(Of smsReportDTO)
    End Class
    
    ''' <summary>
    ''' mobileNumberProperty and t_messageProperty have no Order and are written first in name
    ''' order, m before t. t_dateProperty follows at Order 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="smsReportDTO", [Namespace]:="http://www.retailpos.example/retailpos")>  _
    Public Class smsReportDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Captures elements that match no member of this contract, so they can be written out
        ''' again through ExtensionData.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' A 32-bit Integer, so it holds only values from -2,147,483,648 to 2,147,483,647 and keeps
        ''' no leading zeros. The incoming element must parse as an integer.
        ''' </summary>
        Private mobileNumberPropertyField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_messagePropertyField As String
        
        ''' <summary>
        ''' The date is carried as a String, so no date parsing or format check happens during
        ''' deserialization.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private t_datePropertyField As String
        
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
        ''' Required on the wire, so a message without this element fails to deserialize, and 0 is
        ''' written when unset.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute([IsRequired]:=true)>  _
        Public Property mobileNumberProperty() As Integer
            Get
                Return Me.mobileNumberPropertyField
            End Get
            Set
                ' Integer value comparison, so setting the same number again raises nothing.
                If (Me.mobileNumberPropertyField.Equals(value) <> true) Then
                    Me.mobileNumberPropertyField = value
                    Me.RaisePropertyChanged("mobileNumberProperty")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property t_messageProperty() As String
            Get
                Return Me.t_messagePropertyField
            End Get
            Set
                ' Compares instances, so a fresh string with identical text still raises
                ' t_messageProperty.
                If (Object.ReferenceEquals(Me.t_messagePropertyField, value) <> true) Then
                    Me.t_messagePropertyField = value
                    Me.RaisePropertyChanged("t_messageProperty")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places this after both unordered members. A Nothing date is omitted rather than
        ''' sent empty.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called only after a field has actually been replaced, so each notification matches one
        ''' stored change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' List type under root ArrayOfOtherStoresStockDTO, with each item written as an
    ''' otherStoresStockDTO element. It keeps insertion order and permits duplicate entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfOtherStoresStockDTO", [Namespace]:="http://www.retailpos.example/retailpos", ItemName:="otherStoresStockDTO")>  _
    Public Class ArrayOfOtherStoresStockDTO
        Inherits System.Collections.Generic.List(Of otherStoresStockDTO)
    End Class
    
End Namespace
