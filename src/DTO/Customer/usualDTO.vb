' Three plain data holders in DTO.Customer carry customer-related values and voucher values
' between layers. None of them computes, validates or links its fields. usualDTO keeps Integer
' identifiers, a name and a DateTime; voucherExportDTO keeps only text; voucherToUseDTO mixes
' text, Double and Integer. Each property reads or writes one private field with no side effects,
' so a new instance holds the type defaults (0, 0.0, Nothing, DateTime.MinValue) until its setters
' are called.
Namespace DTO.Customer
    Public Class usualDTO

        ''' <summary>
        ''' Neither constructor assigns a field, so every value comes from the property setters.
        ''' </summary>
        Sub New()

        End Sub

        Sub New(ByVal t_customerID As Integer)

        End Sub

        ''' <summary>
        ''' ID is read and replaced through IDProperty, and it is 0 until set.
        ''' </summary>
        Private ID As Integer

        ''' <summary>
        ''' t_customerIDProperty reads and writes customerID; no field named t_customerID exists in
        ''' this class.
        ''' </summary>
        Private customerID As Integer

        Private t_orderID As Integer

        Private t_name As String

        ''' <summary>
        ''' t_date holds DateTime.MinValue until t_dateProperty is set.
        ''' </summary>
        Private t_date As DateTime

        Public Property IDProperty() As Integer
            Get
                Return ID
            End Get
            Set(ByVal value As Integer)
                ID = value
            End Set
        End Property


        Public Property t_customerIDProperty() As Integer
            Get
                Return customerID
            End Get
            Set(ByVal value As Integer)
                customerID = value
            End Set
        End Property

        Public Property t_orderIDProperty() As Integer
            Get
                Return t_orderID
            End Get
            Set(ByVal value As Integer)
                t_orderID = value
            End Set
        End Property

        Public Property t_nameProperty() As String
            Get
                Return t_name
            End Get
            Set(ByVal value As String)
                t_name = value
            End Set
        End Property

        Public Property t_dateProperty() As DateTime
            Get
                Return t_date
            End Get
            Set(ByVal value As DateTime)
                t_date = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' voucherExportDTO stores all five values as String, so amounts and dates arrive already
    ''' formatted, and nothing here checks or converts them.
    ''' </summary>
    Public Class voucherExportDTO

        Sub New()

        End Sub

        Sub New(ByVal ID As Integer)

        End Sub

        Private t_voucherID As String

        Private t_name As String

        Private t_processed As String

        Private t_value As String

        Private t_remaining As String

        ''' <summary>
        ''' Voucher_ID returns t_voucherID unchanged, so an unset instance yields Nothing rather
        ''' than an empty string.
        ''' </summary>
        Public Property Voucher_ID() As String
            Get
                Return t_voucherID
            End Get
            Set(ByVal value As String)
                t_voucherID = value
            End Set
        End Property

        Public Property Name() As String
            Get
                Return t_name
            End Get
            Set(ByVal value As String)
                t_name = value
            End Set
        End Property

        ''' <summary>
        ''' Date_Processed keeps t_processed text exactly as given and never parses it as a date.
        ''' </summary>
        Public Property Date_Processed() As String
            Get
                Return t_processed
            End Get
            Set(ByVal value As String)
                t_processed = value
            End Set
        End Property

        ''' <summary>
        ''' VB names are case-insensitive, so inside this setter the parameter value hides the
        ''' property Value, and the assignment stores the argument instead of calling the property
        ''' again.
        ''' </summary>
        Public Property Value() As String
            Get
                Return t_value
            End Get
            Set(ByVal value As String)
                t_value = value
            End Set
        End Property

        Public Property Remaining() As String
            Get
                Return t_remaining
            End Get
            Set(ByVal value As String)
                t_remaining = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' voucherToUseDTO pairs a text voucher identifier with a Double amount and an Integer t_used,
    ''' each behind its own property.
    ''' </summary>
    Public Class voucherToUseDTO

        Sub New()

        End Sub

        Sub New(ByVal ID As Integer)

        End Sub

        Private t_voucherID As String

        ''' <summary>
        ''' t_voucherAmount is a Double, so amounts are binary floating point: for example, 0.1 +
        ''' 0.2 is not exactly 0.3, which matters if callers compare sums.
        ''' </summary>
        Private t_voucherAmount As Double

        ''' <summary>
        ''' t_used is an Integer with no range check, so any value, including a negative one, is
        ''' stored as given.
        ''' </summary>
        Private t_used As Integer

        Public Property t_voucherIDProperty() As String
            Get
                Return t_voucherID
            End Get
            Set(ByVal value As String)
                t_voucherID = value
            End Set
        End Property

        Public Property t_voucherAmountProperty() As Double
            Get
                Return t_voucherAmount
            End Get
            Set(ByVal value As Double)
                t_voucherAmount = value
            End Set
        End Property

        Public Property t_usedProperty() As Integer
            Get
                Return t_used
            End Get
            Set(ByVal value As Integer)
                t_used = value
            End Set
        End Property

    End Class
End Namespace
