' Holds one payment record behind accessors ending in Property that only read or overwrite their
' fields: a payment type as text, a Double total and an Integer processed flag.
Imports System.Web
Namespace DTO.SimplyTouchTill
Public Class eftposDTO


    Private paymentType As String
    Private paymentTotal As Double
    ''' <summary>
    ''' Any Integer is accepted, since nothing limits it to particular values; it starts at 0.
    ''' </summary>
    Private isProcessed As Integer
    Public Property paymentTypeProperty() As String
        Get
            Return paymentType
        End Get
        Set(value As String)
            paymentType = value
        End Set
    End Property


    Public Property paymentTotalProperty() As Double
        Get
            Return paymentTotal
        End Get
        Set(value As Double)
            paymentTotal = value
        End Set
    End Property


    Public Property isProcessedProperty() As Integer
        Get
            Return isProcessed
        End Get
        Set(value As Integer)
            isProcessed = value
        End Set
    End Property


    Public Sub New()

    End Sub

    Public Sub New(ByVal isProcessed As Integer)


    End Sub
End Class
End Namespace
