' waiterPOSPopupDTO holds an Integer t_type with a text description, a text item and a Double
' t_itemExtra. Each property reads or writes one field.
Namespace DTO.WaiterPOS
    Public Class waiterPOSPopupDTO

        Sub New()

        End Sub

        ''' <summary>
        ''' Neither constructor assigns a field.
        ''' </summary>
        Sub New(ByVal isProcessed As Integer)

        End Sub

        Private t_type As Integer

        Private t_typeDescription As String

        Private t_item As String

        Private t_itemExtra As Double

        ''' <summary>
        ''' This property is typed String over the Integer field, so VB converts in both directions.
        ''' Setting "3" stores 3 and reads back "3", while text that is not a number throws an
        ''' InvalidCastException. An unset instance reads "0" rather than Nothing.
        ''' </summary>
        Public Property t_typeProperty() As String
            Get
                Return t_type
            End Get
            Set(ByVal value As String)
                t_type = value
            End Set
        End Property

        Public Property t_typeDescriptionProperty() As String
            Get
                Return t_typeDescription
            End Get
            Set(ByVal value As String)
                t_typeDescription = value
            End Set
        End Property

        Public Property t_itemProperty() As String
            Get
                Return t_item
            End Get
            Set(ByVal value As String)
                t_item = value
            End Set
        End Property

        Public Property t_itemExtraProperty() As Double
            Get
                Return t_itemExtra
            End Get
            Set(ByVal value As Double)
                t_itemExtra = value
            End Set
        End Property
    End Class
End Namespace
