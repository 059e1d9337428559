' Holds the text for one small printed order docket, plus a barcode held as raw bytes. The code
' that builds a docket fills it in, and the printing code reads it back. Each private field has
' exactly one read/write property, which stores and returns the value unchanged, with no checks,
' trimming or formatting. Nothing is derived here: totals, tax, adjustment and change are kept as
' strings that are already formatted, so any arithmetic must happen before they are set. Fields
' that are never assigned stay Nothing, except t_lineVisible, which stays 0.
Namespace DTO.Printing
''' <summary>
''' This class serves as a DTO for the smallPrinting Functions
''' </summary>
Public Class printOrderSmallDTO

    ''' <summary>
    ''' The business header fields hold whatever text the caller sets. An unset one reads back as
    ''' Nothing, not as an empty string. Joining it with the &amp; operator yields empty text, but
    ''' calling a string method on it throws a NullReferenceException.
    ''' </summary>
    Private t_businessName As String
    Private t_abn As String
    Private t_address As String
    Private t_phone As String
    Private serverBy As String
    Private t_notes As String
    ''' <summary>
    ''' descriptionTotal, theLine and theLinePrice are single strings, not collections. Any number
    ''' of item rows has to be packed into them as text before they are set.
    ''' </summary>
    Private descriptionTotal As String
    ''' <summary>
    ''' lineGap, lineGap1 and lineGap2 are three independent fields, each with its own property.
    ''' Setting one leaves the other two untouched.
    ''' </summary>
    Private lineGap As String
    Private theLine As String
    Private theLinePrice As String
    ''' <summary>
    ''' t_gst, t_adjustment, t_total, t_payment and t_changeDue are stored as plain text and are not
    ''' checked against one another. For example, a total of "10.00" and a payment of "20.00" are
    ''' kept as given, and t_changeDue stays Nothing until the caller sets it.
    ''' </summary>
    Private t_gst As String
    Private t_adjustment As String
    Private lineGap1 As String
    Private t_total As String
    Private lineGap2 As String
    Private t_payment As String
    Private t_changeDue As String
    Private t_date As String
    Private t_thanks As String
    ''' <summary>
    ''' The barcode is an array, so only a reference is stored. After it is set, this object and the
    ''' caller share the same array, and any change made through either one shows up in both.
    ''' </summary>
    Private barcodeByte As Byte()
    ''' <summary>
    ''' This is the only Integer field on the docket. When it is never set it holds 0, not Nothing,
    ''' so a reader cannot tell "unset" apart from an explicit 0.
    ''' </summary>
    Private t_lineVisible As Integer
    Private t_docketInformation As String

    Public Sub New()
        'just for initialisation
    End Sub

    Public Sub New(ByVal t_notes As String, ByVal t_changeDue As String, _
                   ByVal theLinePrice As String, ByVal barcodeByte As Byte(), ByVal t_thanks As String, _
                   ByVal t_date As String, ByVal t_payment As String, ByVal lineGap2 As String, ByVal t_total As String, _
                   ByVal lineGap1 As String, ByVal t_adjustment As String, ByVal t_gst As String, ByVal theLine As String, _
                   ByVal lineGap As String, ByVal descriptionTotal As String, ByVal serverBy As String, ByVal t_phone As String, _
                   ByVal t_address As String, ByVal t_abn As String, ByVal t_businessName As String)

    End Sub

    ''' <summary>
    ''' The getter returns the stored array itself, not a copy. It is Nothing until a value has been
    ''' assigned.
    ''' </summary>
    Public Property BarcodeByteProperty() As Byte()
        Get
            ' The caller gets the same array instance that was set. Writing into it changes what
            ' this object holds.
            Return Me.barcodeByte
        End Get
        Set(ByVal value As Byte())
            ' A Nothing assignment is accepted and clears the barcode.
            Me.barcodeByte = value
        End Set
    End Property

    Public Property DescriptionTotalProperty() As String
        Get
            Return Me.descriptionTotal
        End Get
        Set(ByVal value As String)
            Me.descriptionTotal = value
        End Set
    End Property

    ''' <summary>
    ''' This property backs lineGap1 only. LineGapProperty and LineGap2Property are separate
    ''' properties with separate fields.
    ''' </summary>
    Public Property LineGap1Property() As String
        Get
            Return Me.lineGap1
        End Get
        Set(ByVal value As String)
            Me.lineGap1 = value
        End Set
    End Property

    Public Property LineGap2Property() As String
        Get
            Return Me.lineGap2
        End Get
        Set(ByVal value As String)
            Me.lineGap2 = value
        End Set
    End Property

    Public Property LineGapProperty() As String
        Get
            Return Me.lineGap
        End Get
        Set(ByVal value As String)
            Me.lineGap = value
        End Set
    End Property

    Public Property ServerByProperty() As String
        Get
            Return Me.serverBy
        End Get
        Set(ByVal value As String)
            Me.serverBy = value
        End Set
    End Property

    Public Property T_abnProperty() As String
        Get
            Return Me.t_abn
        End Get
        Set(ByVal value As String)
            Me.t_abn = value
        End Set
    End Property

    Public Property T_addressProperty() As String
        Get
            Return Me.t_address
        End Get
        Set(ByVal value As String)
            Me.t_address = value
        End Set
    End Property

    Public Property T_adjustmentProperty() As String
        Get
            Return Me.t_adjustment
        End Get
        Set(ByVal value As String)
            Me.t_adjustment = value
        End Set
    End Property

    Public Property T_businessNameProperty() As String
        Get
            Return Me.t_businessName
        End Get
        Set(ByVal value As String)
            Me.t_businessName = value
        End Set
    End Property

    Public Property T_changeDueProperty() As String
        Get
            Return Me.t_changeDue
        End Get
        Set(ByVal value As String)
            Me.t_changeDue = value
        End Set
    End Property

    Public Property T_dateProperty() As String
        Get
            Return Me.t_date
        End Get
        Set(ByVal value As String)
            Me.t_date = value
        End Set
    End Property

    Public Property T_gstProperty() As String
        Get
            Return Me.t_gst
        End Get
        Set(ByVal value As String)
            Me.t_gst = value
        End Set
    End Property

    Public Property T_notesProperty() As String
        Get
            Return Me.t_notes
        End Get
        Set(ByVal value As String)
            Me.t_notes = value
        End Set
    End Property

    Public Property T_paymentProperty() As String
        Get
            Return Me.t_payment
        End Get
        Set(ByVal value As String)
            Me.t_payment = value
        End Set
    End Property

    Public Property T_phoneProperty() As String
        Get
            Return Me.t_phone
        End Get
        Set(ByVal value As String)
            Me.t_phone = value
        End Set
    End Property

    Public Property T_thanksProperty() As String
        Get
            Return Me.t_thanks
        End Get
        Set(ByVal value As String)
            Me.t_thanks = value
        End Set
    End Property

    ''' <summary>
    ''' The total is returned exactly as it was set. Rounding, currency symbols and padding must
    ''' already be in the string.
    ''' </summary>
    Public Property T_totalProperty() As String
        Get
            Return Me.t_total
        End Get
        Set(ByVal value As String)
            Me.t_total = value
        End Set
    End Property

    Public Property TheLinePriceProperty() As String
        Get
            Return Me.theLinePrice
        End Get
        Set(ByVal value As String)
            Me.theLinePrice = value
        End Set
    End Property

    ''' <summary>
    ''' TheLineProperty and TheLinePriceProperty are separate values, and neither one keeps the
    ''' other in step.
    ''' </summary>
    Public Property TheLineProperty() As String
        Get
            Return Me.theLine
        End Get
        Set(ByVal value As String)
            Me.theLine = value
        End Set
    End Property

    ''' <summary>
    ''' This property reads and writes the field without the Me. qualifier, which behaves the same
    ''' as the other properties. It accepts any Integer value.
    ''' </summary>
    Public Property t_lineVisibleProperty() As Integer
        Get
            Return t_lineVisible
        End Get
        Set(ByVal value As Integer)
            t_lineVisible = value
        End Set
    End Property

    ''' <summary>
    ''' The docket information text is stored and returned without any change. It is Nothing until
    ''' it is set.
    ''' </summary>
    Public Property t_docketInformationProperty() As String
        Get
            Return t_docketInformation
        End Get
        Set(ByVal value As String)
            t_docketInformation = value
        End Set
    End Property


End Class
End Namespace
