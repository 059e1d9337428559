Namespace DTO.Page1
''' <summary>
''' The day's takings for one payment type.
''' </summary>
Public Class TopSalesByType

    ''' <summary>
    ''' Payment type as text. Nothing here merges types that are spelled differently, so each
    ''' distinct string is its own row.
    ''' </summary>
    Private t_type As String
    Public Property t_typeProperty() As String
        Get
            Return t_type
        End Get
        Set(ByVal Value As String)
            t_type = Value
        End Set
    End Property

    ''' <summary>
    ''' Takings as a Double, which is 0 for a type whose value was never set.
    ''' </summary>
    Private t_sales As Double
    Public Property t_salesProperty() As Double
        Get
            Return t_sales
        End Get
        Set(ByVal Value As Double)
            t_sales = Value
        End Set
    End Property

End Class
End Namespace
