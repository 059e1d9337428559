' tyroSignatureDTO wraps one text t_receipt value behind t_receiptProperty, which stays Nothing
' until set because neither constructor assigns it.
Namespace DTO.SimplyTouchForTakeaway
    Public Class tyroSignatureDTO
        Sub New()

        End Sub

        Sub New(ByVal t_receipt As String)

        End Sub

        Private t_receipt As String

        Public Property t_receiptProperty() As String
            Get
                Return t_receipt
            End Get
            Set(ByVal value As String)
                t_receipt = value
            End Set
        End Property
    End Class
End Namespace
