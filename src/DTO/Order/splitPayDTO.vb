' splitPayDTO pairs one Double amount with a text t_paidBy value, each behind a plain pass-through
' property.
Namespace DTO.Order
    Public Class splitPayDTO

        ''' <summary>
        ''' Neither constructor assigns a field, so both properties must be set after construction.
        ''' </summary>
        Sub New(ByVal t_index As Integer)

        End Sub


        Sub New()

        End Sub

        Private t_amount As Double

        Private t_paidBy As String

        Public Property t_amountProperty() As Double
            Get
                Return t_amount
            End Get
            Set(ByVal value As Double)
                t_amount = value
            End Set
        End Property

        Public Property t_paidByProperty() As String
            Get
                Return t_paidBy
            End Get
            Set(ByVal value As String)
                t_paidBy = value
            End Set
        End Property

    End Class
End Namespace
