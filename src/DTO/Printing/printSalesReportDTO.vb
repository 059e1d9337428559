' Holds the text and figures for a sales report printout: the business header, who created it, a
' prepared printingString, per-row product, GST, paid, quantity, profit and value figures, and
' their totals, discount, averages and percentages. Each private field has exactly one read/write
' property, which stores and returns the value unchanged. Nothing is calculated in this class, so
' totals, averages and percentages are only as correct as the values the caller sets. Every field
' is a String except t_profit, which is a Double.
Namespace DTO.Printing
''' <summary>
''' This class serves as a DTO for the smallPrinting Functions
''' </summary>
Public Class printSalesReportDTO

    ''' <summary>
    ''' These business header fields are shared in shape with the other printing DTOs. Each one is
    ''' Nothing until it is set.
    ''' </summary>
    Private t_businessName As String
    Private t_abn As String
    Private t_address As String
    Private t_phone As String

    ''' <summary>
    ''' createdBy and printingString are free text, and the property setters neither check nor
    ''' change them.
    ''' </summary>
    Private createdBy As String
    Private printingString As String
    Private t_product As String
    Private t_gst As String
    Private t_paid As String
    Private t_quantity As String
    ''' <summary>
    ''' t_profit is the only numeric field here. It starts at 0.0 rather than Nothing, and it comes
    ''' back as a Double, so the reader has to format it. For example, setting 12.5 reads back as
    ''' 12.5, not as "12.50".
    ''' </summary>
    Private t_profit As Double
    Private t_value As String
    ''' <summary>
    ''' The _total fields are strings that are separate from the row fields. Setting t_quantity to
    ''' "3" does not change t_quantity_total.
    ''' </summary>
    Private t_product_total As String
    Private t_gst_total As String
    Private t_paid_total As String
    Private t_quantity_total As String
    ''' <summary>
    ''' t_profit_total is text, while t_profit is a Double. Moving a value between them means a
    ''' conversion on the caller's side.
    ''' </summary>
    Private t_profit_total As String
    Private t_value_total As String
    ''' <summary>
    ''' The discount has no row or total counterpart. It holds a single string.
    ''' </summary>
    Private t_discount As String
    ''' <summary>
    ''' The average and percentage fields are not derived from the totals. With t_value_total at
    ''' "100" and t_quantity_total at "4", t_avgSale stays Nothing until the caller sets it, for
    ''' example to "25".
    ''' </summary>
    Private t_avgSale As String
    Private t_perSale As String
    Private t_avgProfit As String
    Private t_perProfit As String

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

    ''' <summary>
    ''' Returns the GST total exactly as set. It is not a sum of t_gstProperty values.
    ''' </summary>
    Public Property t_gst_totalProperty() As String
        Get
            Return Me.t_gst_total
        End Get
        Set(ByVal value As String)
            Me.t_gst_total = value
        End Set
    End Property

    Public Property t_gstProperty() As String
        Get
            Return Me.t_gst
        End Get
        Set(ByVal value As String)
            Me.t_gst = value
        End Set
    End Property

    ''' <summary>
    ''' The paid total is stored as text. No check ties it to t_paidProperty.
    ''' </summary>
    Public Property t_paid_totalProperty() As String
        Get
            Return Me.t_paid_total
        End Get
        Set(ByVal value As String)
            Me.t_paid_total = value
        End Set
    End Property

    Public Property t_paidProperty() As String
        Get
            Return Me.t_paid
        End Get
        Set(ByVal value As String)
            Me.t_paid = value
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
    ''' Returns a String, even though the row-level profit is a Double.
    ''' </summary>
    Public Property t_profit_totalProperty() As String
        Get
            Return Me.t_profit_total
        End Get
        Set(ByVal value As String)
            Me.t_profit_total = value
        End Set
    End Property

    ''' <summary>
    ''' Takes and returns a Double. An unset value reads as 0, which is indistinguishable from a
    ''' real zero profit.
    ''' </summary>
    Public Property t_profitProperty() As Double
        Get
            Return Me.t_profit
        End Get
        Set(ByVal value As Double)
            Me.t_profit = value
        End Set
    End Property

    ''' <summary>
    ''' The quantity total is text, so values such as "10" and "10.0" are kept distinct exactly as
    ''' written.
    ''' </summary>
    Public Property t_quantity_totalProperty() As String
        Get
            Return Me.t_quantity_total
        End Get
        Set(ByVal value As String)
            Me.t_quantity_total = value
        End Set
    End Property

    Public Property t_quantityProperty() As String
        Get
            Return Me.t_quantity
        End Get
        Set(ByVal value As String)
            Me.t_quantity = value
        End Set
    End Property

    Public Property t_value_totalProperty() As String
        Get
            Return Me.t_value_total
        End Get
        Set(ByVal value As String)
            Me.t_value_total = value
        End Set
    End Property

    Public Property t_valueProperty() As String
        Get
            Return Me.t_value
        End Get
        Set(ByVal value As String)
            Me.t_value = value
        End Set
    End Property

    ''' <summary>
    ''' This property reads and writes the field without Me., which has the same effect as in the
    ''' other properties.
    ''' </summary>
    Public Property t_discountProperty() As String
        Get
            Return t_discount
        End Get
        Set(ByVal value As String)
            t_discount = value
        End Set
    End Property

    ''' <summary>
    ''' Stores the average sale text as given. Nothing here divides a total by a count.
    ''' </summary>
    Public Property t_avgSaleProperty() As String
        Get
            Return t_avgSale
        End Get
        Set(ByVal value As String)
            t_avgSale = value
        End Set
    End Property

    ''' <summary>
    ''' Stores the per-sale text as given. Any percent sign or rounding must already be in the
    ''' string.
    ''' </summary>
    Public Property t_perSaleProperty() As String
        Get
            Return t_perSale
        End Get
        Set(ByVal value As String)
            t_perSale = value
        End Set
    End Property

    ''' <summary>
    ''' Stores the average profit text unchanged. It is independent of both t_profit and
    ''' t_profit_total.
    ''' </summary>
    Public Property t_avgProfitProperty() As String
        Get
            Return t_avgProfit
        End Get
        Set(ByVal value As String)
            t_avgProfit = value
        End Set
    End Property

    ''' <summary>
    ''' Stores the per-profit text unchanged. It is Nothing until it is set.
    ''' </summary>
    Public Property t_perProfitProperty() As String
        Get
            Return t_perProfit
        End Get
        Set(ByVal value As String)
            t_perProfit = value
        End Set
    End Property
End Class
End Namespace
