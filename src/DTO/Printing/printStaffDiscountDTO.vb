' Holds the text for a staff discount report printout: the business header, who created it, a
' prepared printingString, one row of name, inv, discount and note, and a discount total. Each
' value is kept as a private string and returned exactly as written through its property, with no
' validation. t_discount_total is not derived from t_discount, so the caller must keep the two
' consistent. Fields that are never set read back as Nothing.
Namespace DTO.Printing
''' <summary>
''' This class serves as a DTO for the smallPrinting Functions
''' </summary>
Public Class printStaffDiscountDTO

    ''' <summary>
    ''' These are the business header fields. t_phone is declared alongside the others but is not
    ''' matched by any property in this class.
    ''' </summary>
    Private t_businessName As String
    Private t_abn As String
    Private t_address As String
    Private t_phone As String

    Private createdBy As String
    Private printingString As String
    ''' <summary>
    ''' t_name, t_inv, t_discount and t_note describe a single row. Multiple rows must be combined
    ''' into printingString or handled by several instances.
    ''' </summary>
    Private t_name As String
    Private t_inv As String
    Private t_discount As String
    Private t_note As String
    ''' <summary>
    ''' The total is a separate string. Setting t_discount to "5.00" leaves it unchanged.
    ''' </summary>
    Private t_discount_total As String


    Public Sub New()
        'just for initialisation
    End Sub

    Public Sub New(ByVal t_discount As String, ByVal t_value_total As String, ByVal t_profit_total As String, ByVal t_quantity_total As String, ByVal t_paid_total As String, ByVal t_gst_total As String, ByVal t_product_total As String, ByVal t_value As String, ByVal t_profit As String, ByVal t_quantity As String, ByVal t_paid As String, ByVal t_gst As String, ByVal t_product As String, ByVal printingString As String, ByVal createdBy As String, ByVal t_phone As String, ByVal t_address As String, ByVal t_abn As String, ByVal t_businessName As String)

    End Sub

    Public Property CreatedByProperty() As String
        Get
            Return Me.createdBy
        End Get
        Set(ByVal value As String)
            Me.createdBy = value
        End Set
    End Property

    ''' <summary>
    ''' Stores the prepared print text whole, keeping its line breaks and spacing.
    ''' </summary>
    Public Property PrintingStringProperty() As String
        Get
            Return Me.printingString
        End Get
        Set(ByVal value As String)
            Me.printingString = value
        End Set
    End Property

    Public Property t_abnProperty() As String
        Get
            Return Me.t_abn
        End Get
        Set(ByVal value As String)
            Me.t_abn = value
        End Set
    End Property

    Public Property t_addressProperty() As String
        Get
            Return Me.t_address
        End Get
        Set(ByVal value As String)
            Me.t_address = value
        End Set
    End Property

    Public Property t_businessNameProperty() As String
        Get
            Return Me.t_businessName
        End Get
        Set(ByVal value As String)
            Me.t_businessName = value
        End Set
    End Property

    Public Property t_nameProperty() As String
        Get
            Return Me.t_name
        End Get
        Set(ByVal value As String)
            Me.t_name = value
        End Set
    End Property

    ''' <summary>
    ''' t_inv is free text, so numeric-looking values keep any leading zeros exactly as set.
    ''' </summary>
    Public Property t_invProperty() As String
        Get
            Return Me.t_inv
        End Get
        Set(ByVal value As String)
            Me.t_inv = value
        End Set
    End Property

    Public Property t_discountProperty() As String
        Get
            Return Me.t_discount
        End Get
        Set(ByVal value As String)
            Me.t_discount = value
        End Set
    End Property

    Public Property t_noteProperty() As String
        Get
            Return Me.t_note
        End Get
        Set(ByVal value As String)
            Me.t_note = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the discount total exactly as set. Nothing here adds up the row discounts.
    ''' </summary>
    Public Property t_discount_totalProperty() As String
        Get
            Return Me.t_discount_total
        End Get
        Set(ByVal value As String)
            Me.t_discount_total = value
        End Set
    End Property

   
End Class
End Namespace
