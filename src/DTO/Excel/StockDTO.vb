' StockDTO is a narrower product row with a product name, three monthly Integer counts, an Integer
' average and a text stock note. Those members use the same property names and field mapping as in
' StockAllDTO, but the two are separate types with no inheritance, so neither converts to the
' other. Each property reads or writes one field directly.
Namespace DTO.Excel
    Public Class StockDTO

        Sub New()

        End Sub

        ''' <summary>
        ''' Neither constructor assigns a field, so the properties are the only way to fill an
        ''' instance.
        ''' </summary>
        Sub New(ByVal t_stock As String, ByVal avg As Integer, ByVal mar As Integer, ByVal feb As Integer, ByVal jan As Integer, ByVal t_product As String, ByVal printingString As String, ByVal createdBy As String, ByVal t_phone As String, ByVal t_address As String, ByVal t_abn As String, ByVal t_businessName As String)

        End Sub

        Private t_product As String

        Private jan As Integer

        Private feb As Integer

        Private mar As Integer

        ''' <summary>
        ''' avg is independent of jan, feb and mar, so Average returns whatever was last set, or 0.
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
        ''' Stock_Notify holds text and is Nothing until set.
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
