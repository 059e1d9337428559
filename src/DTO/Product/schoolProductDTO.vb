' schoolProductDTO holds one product row: a text barcode and product name, two Integer stock
' counts (t_stock and t_ozStock), and two text lines, t_line1 and t_line2. Properties pass
' straight through, so the two counts are independent and neither is checked for negatives.
Namespace DTO.Product
    Public Class schoolProductDTO

        Sub New()

        End Sub

        ''' <summary>
        ''' Neither constructor assigns a field, so values are set with the properties.
        ''' </summary>
        Sub New(ByVal t_line2 As String, ByVal t_line1 As String, ByVal t_ozStock As Integer, ByVal t_stock As Integer, ByVal t_product As String, ByVal t_barcode As String)

        End Sub

        ''' <summary>
        ''' t_barcode is text, so leading zeros are kept.
        ''' </summary>
        Private t_barcode As String

        Private t_product As String

        ''' <summary>
        ''' t_stock and t_ozStock are separate Integers that both start at 0, and updating one
        ''' leaves the other unchanged.
        ''' </summary>
        Private t_stock As Integer

        Private t_ozStock As Integer

        Private t_line1 As String

        Private t_line2 As String

        Public Property t_barcodeProperty() As String
            Get
                Return t_barcode
            End Get
            Set(ByVal value As String)
                t_barcode = value
            End Set
        End Property

        Public Property t_productProperty() As String
            Get
                Return t_product
            End Get
            Set(ByVal value As String)
                t_product = value
            End Set
        End Property

        Public Property t_line1Property() As String
            Get
                Return t_line1
            End Get
            Set(ByVal value As String)
                t_line1 = value
            End Set
        End Property

        Public Property t_line2Property() As String
            Get
                Return t_line2
            End Get
            Set(ByVal value As String)
                t_line2 = value
            End Set
        End Property

        ''' <summary>
        ''' t_ozStockProperty accepts any Integer, including negative values.
        ''' </summary>
        Public Property t_ozStockProperty() As Integer
            Get
                Return t_ozStock
            End Get
            Set(ByVal value As Integer)
                t_ozStock = value
            End Set
        End Property

        Public Property t_stockProperty() As Integer
            Get
                Return t_stock
            End Get
            Set(ByVal value As Integer)
                t_stock = value
            End Set
        End Property

    End Class
End Namespace
