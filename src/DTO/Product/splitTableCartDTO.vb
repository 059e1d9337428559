' splitTableCartDTO holds one cart line: an Integer t_index, text t_product, a Double t_qana, text
' t_amtaIncGST and an Integer t_orderItemID. Each property is a direct field access with no
' checks.
Namespace DTO.Product
    Public Class splitTableCartDTO

        ''' <summary>
        ''' Neither constructor assigns a field, so t_indexProperty is the only way to set t_index.
        ''' </summary>
        Sub New(ByVal t_index As Integer)

        End Sub

        Sub New()

        End Sub

        Private t_index As Integer

        Private t_product As String

        ''' <summary>
        ''' t_qana is a Double, so fractional quantities such as 0.5 are stored as given.
        ''' </summary>
        Private t_qana As Double

        ''' <summary>
        ''' t_amtaIncGST is text, not a number, and is not derived from t_qana.
        ''' </summary>
        Private t_amtaIncGST As String

        ''' <summary>
        ''' t_orderItemID stays 0 until set.
        ''' </summary>
        Private t_orderItemID As Integer

        Public Property t_indexProperty() As Integer
            Get
                Return t_index
            End Get
            Set(ByVal value As Integer)
                t_index = value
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

        Public Property t_qanaProperty() As Double
            Get
                Return t_qana
            End Get
            Set(ByVal value As Double)
                t_qana = value
            End Set

        End Property
        Public Property t_amtaIncGSTProperty() As String
            Get
                Return t_amtaIncGST
            End Get
            Set(ByVal value As String)
                t_amtaIncGST = value
            End Set
        End Property
        Public Property t_orderItemIDProperty() As Integer
            Get
                Return t_orderItemID
            End Get
            Set(ByVal value As Integer)
                t_orderItemID = value
            End Set
        End Property
    End Class
End Namespace
