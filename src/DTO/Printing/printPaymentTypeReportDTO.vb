' Holds the text for a payment-type report printout: the business header, who created it, a
' prepared printingString, a product and a value, and their two totals. Each private field has
' exactly one property, which stores and returns the value unchanged. No totals are computed here,
' and nothing connects t_product and t_value to t_product_total and t_value_total. The caller must
' set all four consistently, because this object will not notice if they disagree. Strings that
' are never set read back as Nothing.
Namespace DTO.Printing
''' <summary>
''' This class serves as a DTO for the smallPrinting Functions
''' </summary>
Public Class printPaymentTypeReportDTO

    ''' <summary>
    ''' The same four business header fields appear in every printing DTO in this namespace. Here
    ''' they are reached through properties whose names start with a lowercase t_.
    ''' </summary>
    Private t_businessName As String
    Private t_abn As String
    Private t_address As String
    Private t_phone As String

    Private createdBy As String
    ''' <summary>
    ''' printingString is a single block of text that is stored whole, so any line breaks or padding
    ''' in it are kept exactly as set.
    ''' </summary>
    Private printingString As String
    Private t_product As String
    Private t_value As String
    ''' <summary>
    ''' The totals are text, not numbers. Setting t_value to "5" does not change t_value_total.
    ''' </summary>
    Private t_product_total As String
    Private t_value_total As String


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
    ''' Stores and returns the prepared text unchanged. An empty string and Nothing remain different
    ''' values.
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

    Public Property t_phoneProperty() As String
        Get
            Return Me.t_phone
        End Get
        Set(ByVal value As String)
            Me.t_phone = value
        End Set
    End Property

    ''' <summary>
    ''' The product total is returned exactly as it was set. Nothing here adds up product rows.
    ''' </summary>
    Public Property t_product_totalProperty() As String
        Get
            Return Me.t_product_total
        End Get
        Set(ByVal value As String)
            Me.t_product_total = value
        End Set
    End Property

    Public Property t_productProperty() As String
        Get
            Return Me.t_product
        End Get
        Set(ByVal value As String)
            Me.t_product = value
        End Set
    End Property


    ''' <summary>
    ''' The value total is independent of t_valueProperty. The caller is responsible for keeping the
    ''' two in agreement.
    ''' </summary>
    Public Property t_value_totalProperty() As String
        Get
            Return Me.t_value_total
        End Get
        Set(ByVal value As String)
            Me.t_value_total = value
        End Set
    End Property

    ''' <summary>
    ''' A single row value stored as text, so "12.50" and "12.5" come back exactly as they were
    ''' written.
    ''' </summary>
    Public Property t_valueProperty() As String
        Get
            Return Me.t_value
        End Get
        Set(ByVal value As String)
            Me.t_value = value
        End Set
    End Property

   
End Class
End Namespace
