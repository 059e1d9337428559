Namespace DTO.Ingredients
''' <summary>
''' How much of one ingredient was used in one day, week or month of a report period.
''' </summary>
Public Class reportByIngredientDTO

    ''' <summary>
    ''' The label of the day, week or month is text, so ordering by it goes by characters, not by
    ''' calendar.
    ''' </summary>
    Private t_period As String
    Public Property t_periodProperty() As String
        Get
            Return t_period
        End Get
        Set(ByVal Value As String)
            t_period = Value
        End Set
    End Property

    Private t_name As String
    Public Property t_nameProperty() As String
        Get
            Return t_name
        End Get
        Set(ByVal Value As String)
            t_name = Value
        End Set
    End Property

    ''' <summary>
    ''' Total usage for the period is a Double, read together with t_unit. The two are set
    ''' separately, and nothing checks that they agree.
    ''' </summary>
    Private t_usage As Double
    Public Property t_usageProperty() As Double
        Get
            Return t_usage
        End Get
        Set(ByVal Value As Double)
            t_usage = Value
        End Set
    End Property

    Private t_unit As String
    Public Property t_unitProperty() As String
        Get
            Return t_unit
        End Get
        Set(ByVal Value As String)
            t_unit = Value
        End Set
    End Property

End Class
End Namespace
