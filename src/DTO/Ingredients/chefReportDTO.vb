Namespace DTO.Ingredients
''' <summary>
''' One line of the chef's report: how many of a product were sold on the day.
''' </summary>
Public Class chefReportDTO

    Private t_category As String
    Public Property t_categoryProperty() As String
        Get
            Return t_category
        End Get
        Set(ByVal Value As String)
            t_category = Value
        End Set
    End Property

    Private t_product As String
    Public Property t_productProperty() As String
        Get
            Return t_product
        End Get
        Set(ByVal Value As String)
            t_product = Value
        End Set
    End Property

    ''' <summary>
    ''' The quantity is a Double, so part amounts can be stored. The setter does not reject
    ''' negatives.
    ''' </summary>
    Private t_qty As Double
    Public Property t_qtyProperty() As Double
        Get
            Return t_qty
        End Get
        Set(ByVal Value As Double)
            t_qty = Value
        End Set
    End Property

    ''' <summary>
    ''' The day is held as text, not as a Date, so comparing two of these values compares characters
    ''' rather than calendar order. Nothing checks the format.
    ''' </summary>
    Private t_date As String
    Public Property t_dateProperty() As String
        Get
            Return t_date
        End Get
        Set(ByVal Value As String)
            t_date = Value
        End Set
    End Property

End Class
End Namespace
