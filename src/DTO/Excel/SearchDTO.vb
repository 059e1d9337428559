' Holds the rows of tabular sales, payment and product-weight reports as plain property bags. Each
' class pairs private fields with public read-write properties and has no calculation, validation
' or formatting. Values reach an object only through its property setters, so every field keeps
' its type default (Nothing for String, 0 for Double) until it is assigned. Totals, averages and
' percentages therefore arrive already worked out, and the String amounts arrive already formatted
' as text.
Namespace DTO.Excel

''' <summary>
''' One payment summary row: a payment type with its total. Both are String, so the class never sums
''' or parses them, and any currency format is applied before assignment.
''' </summary>
Public Class paymentReportDTO

#Region "CONSTRUCTOR"
    Public Sub New()
    End Sub
    Sub New(ByVal t_discount As String, ByVal t_value_total As String, ByVal t_profit_total As String, _
                   ByVal t_quantity_total As String, ByVal t_paid_total As String, ByVal t_gst_total As String, _
               ByVal t_product_total As String, ByVal t_value As String, ByVal t_profit As String, _
             ByVal t_quantity As String, ByVal t_paid As String, ByVal t_gst As String, ByVal t_product As String, _
            ByVal printingString As String, ByVal createdBy As String, ByVal t_phone As String, _
             ByVal t_address As String, ByVal t_abn As String, ByVal t_businessName As String)

    End Sub
#End Region
    Private t_payment As String
    Public Property Payment_Type() As String
        Get
            Return t_payment
        End Get
        Set(ByVal Value As String)
            t_payment = Value
        End Set
    End Property

    ''' <summary>
    ''' Total is text, so sorting rows on it compares characters rather than amounts. For example,
    ''' "100.00" comes before "12.50" because '0' precedes '2'. Summing or ordering by amount needs
    ''' the value parsed first.
    ''' </summary>
    Private t_total As String
    Public Property Total() As String
        Get
            Return t_total
        End Get
        Set(ByVal Value As String)
            t_total = Value
        End Set
    End Property

End Class

''' <summary>
''' Per-category sales row whose five members are all String. In salesReportDTO below, GST and
''' Profit are Double, and its amount member is Gross_Sales (Double) rather than Value. Copying
''' between the two classes means converting each number to text.
''' </summary>
Public Class salesReportCategoryDTO

#Region "CONSTRUCTOR"
    Public Sub New()
    End Sub
    Sub New(ByVal t_discount As String, ByVal t_value_total As String, ByVal t_profit_total As String, _
                   ByVal t_quantity_total As String, ByVal t_paid_total As String, ByVal t_gst_total As String, _
               ByVal t_product_total As String, ByVal t_value As String, ByVal t_profit As String, _
             ByVal t_quantity As String, ByVal t_paid As String, ByVal t_gst As String, ByVal t_product As String, _
            ByVal printingString As String, ByVal createdBy As String, ByVal t_phone As String, _
             ByVal t_address As String, ByVal t_abn As String, ByVal t_businessName As String)

    End Sub
#End Region

    Private t_product As String
    Public Property Product() As String
        Get
            Return t_product
        End Get
        Set(ByVal Value As String)
            t_product = Value
        End Set
    End Property

    Private t_gst As String
    Public Property GST() As String
        Get
            Return t_gst
        End Get
        Set(ByVal Value As String)
            t_gst = Value
        End Set
    End Property

    Private t_quantity As String
    Public Property Quantity() As String
        Get
            Return t_quantity
        End Get
        Set(ByVal Value As String)
            t_quantity = Value
        End Set
    End Property

    Private t_profit As String
    Public Property Profit() As String
        Get
            Return t_profit
        End Get
        Set(ByVal Value As String)
            t_profit = Value
        End Set
    End Property

    ''' <summary>
    ''' The setter names its argument newValue, which keeps it distinct from the property name
    ''' Value.
    ''' </summary>
    Private t_value As String
    Public Property Value() As String
        Get
            Return t_value
        End Get
        Set(ByVal newValue As String)
            t_value = newValue
        End Set
    End Property

End Class

''' <summary>
''' Per-product sales row that mixes numbers and text. GST, Profit, Gross_Sales, Average_Sale,
''' Average_Profit and Discount are Double, while Product, Quantity and both percentages are String.
''' No member is derived from another: Average_Sale is not recomputed when Gross_Sales or Quantity
''' changes, so the caller keeps them consistent.
''' </summary>
Public Class salesReportDTO

#Region "CONSTRUCTOR"
    Public Sub New()
    End Sub
    Sub New(ByVal t_discount As String, ByVal t_value_total As String, ByVal t_profit_total As String, _
                   ByVal t_quantity_total As String, ByVal t_paid_total As String, ByVal t_gst_total As String, _
               ByVal t_product_total As String, ByVal t_value As String, ByVal t_profit As String, _
             ByVal t_quantity As String, ByVal t_paid As String, ByVal t_gst As String, ByVal t_product As String, _
            ByVal printingString As String, ByVal createdBy As String, ByVal t_phone As String, _
             ByVal t_address As String, ByVal t_abn As String, ByVal t_businessName As String)

    End Sub
#End Region


    Private t_product As String
    Public Property Product() As String
        Get
            Return t_product
        End Get
        Set(ByVal Value As String)
            t_product = Value
        End Set
    End Property

    Private t_gst As Double
    Public Property GST() As Double
        Get
            Return t_gst
        End Get
        Set(ByVal Value As Double)
            t_gst = Value
        End Set
    End Property

    ''' <summary>
    ''' Quantity stays String beside the Double money members, so a value such as "2.5" is stored as
    ''' given and never checked.
    ''' </summary>
    Private t_quantity As String
    Public Property Quantity() As String
        Get
            Return t_quantity
        End Get
        Set(ByVal Value As String)
            t_quantity = Value
        End Set
    End Property

    Private t_profit As Double
    Public Property Profit() As Double
        Get
            Return t_profit
        End Get
        Set(ByVal Value As Double)
            t_profit = Value
        End Set
    End Property

    ''' <summary>
    ''' Gross_Sales reads and writes t_value; no separate gross field exists, so the property and
    ''' field names differ here.
    ''' </summary>
    Private t_value As Double
    Public Property Gross_Sales() As Double
        Get
            Return t_value
        End Get
        Set(ByVal Value As Double)
            t_value = Value
        End Set
    End Property

    Private t_avgSale As Double
    Public Property Average_Sale() As Double
        Get
            Return t_avgSale
        End Get
        Set(ByVal Value As Double)
            t_avgSale = Value
        End Set
    End Property

    ''' <summary>
    ''' String, so it can hold a ready-made label such as "12.5%". It is not derived from
    ''' Gross_Sales or any total.
    ''' </summary>
    Private t_perSale As String
    Public Property Percentage_Sale() As String
        Get
            Return t_perSale
        End Get
        Set(ByVal Value As String)
            t_perSale = Value
        End Set
    End Property

    Private t_avgProfit As Double
    Public Property Average_Profit() As Double
        Get
            Return t_avgProfit
        End Get
        Set(ByVal Value As Double)
            t_avgProfit = Value
        End Set
    End Property

    Private t_perProfit As String
    Public Property Percentage_Profit() As String
        Get
            Return t_perProfit
        End Get
        Set(ByVal Value As String)
            t_perProfit = Value
        End Set
    End Property

    ''' <summary>
    ''' A new row reports 0 here, which reads the same as a sale with no discount.
    ''' </summary>
    Private t_discount As Double
    Public Property Discount() As Double
        Get
            Return t_discount
        End Get
        Set(ByVal Value As Double)
            t_discount = Value
        End Set
    End Property

End Class

''' <summary>
''' One line of a by-week list: date, payment type and expected amount, all String. Report_Date is
''' text rather than Date, so ordering by it compares characters, and "10/01" sorts before "9/01".
''' </summary>
Public Class salesByWeek

#Region "CONSTRUCTOR"
    Public Sub New()
    End Sub
    Sub New(ByVal t_date As String)

    End Sub
#End Region

    Private t_date As String
    Public Property Report_Date() As String
        Get
            Return t_date
        End Get
        Set(ByVal Value As String)
            t_date = Value
        End Set
    End Property

    Private t_type As String
    Public Property Payment_Type() As String
        Get
            Return t_type
        End Get
        Set(ByVal Value As String)
            t_type = Value
        End Set
    End Property


    Private t_amount As String
    Public Property Amount_Expected() As String
        Get
            Return t_amount
        End Get
        Set(ByVal Value As String)
            t_amount = Value
        End Set
    End Property

End Class

End Namespace

Namespace DTO.Product

''' <summary>
''' Pairs a product name with a Double total. VB merges this DTO.Product block with the other
''' DTO.Product blocks in the project, so this class shares a namespace with productDTO.
''' </summary>
Public Class productWeightDTO

#Region "CONSTRUCTOR"
    Public Sub New()
    End Sub
    Sub New(ByVal t_product As String)

    End Sub
#End Region

    Private t_product As String
    Public Property Product() As String
        Get
            Return t_product
        End Get
        Set(ByVal Value As String)
            t_product = Value
        End Set
    End Property

    ''' <summary>
    ''' Double keeps fractions such as 1.25, and the value is 0 when never set.
    ''' </summary>
    Private t_total As Double
    Public Property Total() As Double
        Get
            Return t_total
        End Get
        Set(ByVal Value As Double)
            t_total = Value
        End Set
    End Property

End Class

End Namespace
