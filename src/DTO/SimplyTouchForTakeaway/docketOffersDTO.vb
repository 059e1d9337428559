' Holds offer settings: an Integer enable flag, a value and message as text, and an Integer
' expiry. The expiry is exposed through a String-typed property that converts it on the way in and
' out.
Imports System.Web
Namespace DTO.SimplyTouchForTakeaway
Public Class docketOffersDTO


    Private isEnabled As Integer
    Private t_value As String
    Private t_message As String
    Private t_expiry As Integer
    Public Property isEnabledProperty() As Integer
        Get
            Return isEnabled
        End Get
        Set(value As Integer)
            isEnabled = value
        End Set
    End Property


    Public Property t_valueProperty() As String
        Get
            Return t_value
        End Get
        Set(value As String)
            t_value = value
        End Set
    End Property


    Public Property t_messageProperty() As String
        Get
            Return t_message
        End Get
        Set(value As String)
            t_message = value
        End Set
    End Property


    ''' <summary>
    ''' The getter turns the Integer back into text, so 30 comes back as "30".
    ''' </summary>
    Public Property t_expiryProperty() As String
        Get
            Return t_expiry
        End Get
        Set(value As String)
            ' Non-numeric input such as "", Nothing or "abc" stores 0. Numeric text is converted
            ' to Integer with rounding, so "30" stores 30 and "7.6" stores 8, while text beyond
            ' the Integer range raises an OverflowException.
            If IsNumeric(value) Then
                t_expiry = value
            Else
                t_expiry = 0
            End If
        End Set
    End Property


    Public Sub New()

    End Sub

    Public Sub New(ByVal isEnabled As Integer)


    End Sub
End Class
End Namespace
