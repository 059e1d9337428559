' tyroDTO holds one transaction record. It has a Double amount and text fields for status, result,
' auth code, transaction reference, card type and a generated transaction id, plus a DateTime for
' when it was processed. Each property reads or writes one field with no validation, so all
' consistency between these values rests on the caller.
Imports System.Math

Namespace DTO.Order
    Public Class tyroDTO

        Sub New()


        End Sub

        ''' <summary>
        ''' Neither constructor assigns a field, so t_resultProperty stays Nothing until it is
        ''' assigned.
        ''' </summary>
        Sub New(ByVal t_result As String)


        End Sub

        ''' <summary>
        ''' t_amount is a Double and the class applies no rounding, so a value such as 10.005 is
        ''' kept as the nearest binary double.
        ''' </summary>
        Private t_amount As Double

        ''' <summary>
        ''' t_status and t_result are separate text fields, and setting one does not change the
        ''' other.
        ''' </summary>
        Private t_status As String

        Private t_result As String

        Private t_auth_code As String

        Private t_trans_ref As String

        Private t_card_type As String

        Private t_gen_trans_id As String

        ''' <summary>
        ''' t_date_processed is DateTime.MinValue until set, so that default marks an unset value
        ''' only if callers never store MinValue themselves.
        ''' </summary>
        Private t_date_processed As DateTime

        Public Property t_amountProperty() As Double
            Get
                Return t_amount
            End Get
            Set(ByVal value As Double)
                t_amount = value
            End Set
        End Property

        Public Property t_statusProperty() As String
            Get
                Return t_status
            End Get
            Set(ByVal value As String)
                t_status = value
            End Set
        End Property

        Public Property t_resultProperty() As String
            Get
                Return t_result
            End Get
            Set(ByVal value As String)
                t_result = value
            End Set
        End Property

        Public Property t_auth_codeProperty() As String
            Get
                Return t_auth_code
            End Get
            Set(ByVal value As String)
                t_auth_code = value
            End Set
        End Property

        Public Property t_trans_refProperty() As String
            Get
                Return t_trans_ref
            End Get
            Set(ByVal value As String)
                t_trans_ref = value
            End Set
        End Property

        Public Property t_card_typeProperty() As String
            Get
                Return t_card_type
            End Get
            Set(ByVal value As String)
                t_card_type = value
            End Set
        End Property

        Public Property t_gen_trans_idProperty() As String
            Get
                Return t_gen_trans_id
            End Get
            Set(ByVal value As String)
                t_gen_trans_id = value
            End Set
        End Property

        Public Property t_date_processedProperty() As DateTime
            Get
                Return t_date_processed
            End Get
            Set(ByVal value As DateTime)
                t_date_processed = value
            End Set
        End Property

    End Class
End Namespace
