' StockAllDTO holds one product row. Its text fields cover the product, category, supplier, two
' prices and a stock note, and its Integer fields hold three monthly counts and an average. Each
' property passes straight through to one private field, so nothing ties Average to the three
' months and nothing parses the price text. A caller that changes a month count must also set
' Average.
Namespace DTO.Excel
    Public Class StockAllDTO

        Sub New()

        End Sub

        ''' <summary>
        ''' Neither constructor assigns a field, and values come only from the property setters.
        ''' </summary>
        Sub New(ByVal t_stock As String, ByVal avg As Integer, ByVal mar As Integer, ByVal feb As Integer, ByVal jan As Integer, ByVal t_product As String, ByVal printingString As String, ByVal createdBy As String, ByVal t_phone As String, ByVal t_address As String, ByVal t_abn As String, ByVal t_businessName As String)

        End Sub

        Private t_product As String

        Private t_category As String

        Private t_supplier As String

        ''' <summary>
        ''' t_price backs Sale_Price and t_cost backs Cost_Price, so these fields do not follow the
        ''' order of the properties below.
        ''' </summary>
        Private t_price As String

        Private t_cost As String

        ''' <summary>
        ''' jan, feb and mar back MonthOne, MonthTwo and MonthThree in that order, and nothing in
        ''' this class ties them to a calendar month.
        ''' </summary>
        Private jan As Integer

        Private feb As Integer

        Private mar As Integer

        ''' <summary>
        ''' avg is stored, not computed: with MonthOne 10, MonthTwo 20 and MonthThree 30, Average
        ''' still reads 0 until a caller sets it, for example to 20.
        ''' </summary>
        Private avg As Integer

        Private t_stock As String


        Public Property Product() As String
            Get
                Return t_product
            End Get
            Set(ByVal value As String)
                t_product = value
            End Set
        End Property

        Public Property Category() As String
            Get
                Return t_category
            End Get
            Set(ByVal value As String)
                t_category = value
            End Set
        End Property

        Public Property Supplier() As String
            Get
                Return t_supplier
            End Get
            Set(ByVal value As String)
                t_supplier = value
            End Set
        End Property

        ''' <summary>
        ''' Cost_Price and Sale_Price keep price text as given, so "12.50" and "$12.50" are both
        ''' accepted and nothing is rounded.
        ''' </summary>
        Public Property Cost_Price() As String
            Get
                Return t_cost
            End Get
            Set(ByVal value As String)
                t_cost = value
            End Set
        End Property

        Public Property Sale_Price() As String
            Get
                Return t_price
            End Get
            Set(ByVal value As String)
                t_price = value
            End Set
        End Property

        Public Property MonthOne() As Integer
            Get
                Return jan
            End Get
            Set(ByVal value As Integer)
                jan = value
            End Set
        End Property

        Public Property MonthTwo() As Integer
            Get
                Return feb
            End Get
            Set(ByVal value As Integer)
                feb = value
            End Set
        End Property

        Public Property MonthThree() As Integer
            Get
                Return mar
            End Get
            Set(ByVal value As Integer)
                mar = value
            End Set
        End Property

        Public Property Average() As Integer
            Get
                Return avg
            End Get
            Set(ByVal value As Integer)
                avg = value
            End Set
        End Property

        ''' <summary>
        ''' Stock_Notify exposes t_stock, which is a String and not a count.
        ''' </summary>
        Public Property Stock_Notify() As String
            Get
                Return t_stock
            End Get
            Set(ByVal value As String)
                t_stock = value
            End Set
        End Property


    End Class
End Namespace
