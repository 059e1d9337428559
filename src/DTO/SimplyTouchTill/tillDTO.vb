' tillDTO holds an Integer order ID, a DateTime and an Integer payment ID, each behind a
' pass-through property. No link between the two IDs is checked.
Namespace DTO.SimplyTouchTill
    Public Class tillDTO

        Sub New()


        End Sub

        ''' <summary>
        ''' Neither constructor assigns a field, so the three values start at 0 or DateTime.MinValue
        ''' until set.
        ''' </summary>
        Sub New(ByVal t_paymentID As Integer, ByVal t_date As DateTime, ByVal t_orderID As Integer)

        End Sub

        Private t_orderID As Integer

        Private t_date As DateTime

        ''' <summary>
        ''' t_paymentID defaults to 0, which cannot be told apart from a stored 0.
        ''' </summary>
        Private t_paymentID As Integer

        Public Property t_dateProperty() As DateTime
            Get
                Return t_date
            End Get
            Set(ByVal value As DateTime)
                t_date = value
            End Set
        End Property

        Public Property t_orderIDProperty() As Integer
            Get
                Return t_orderID
            End Get
            Set(ByVal value As Integer)
                t_orderID = value
            End Set
        End Property

        Public Property t_paymentIDProperty() As Integer
            Get
                Return t_paymentID
            End Get
            Set(ByVal value As Integer)
                t_paymentID = value
            End Set
        End Property
    End Class
End Namespace
