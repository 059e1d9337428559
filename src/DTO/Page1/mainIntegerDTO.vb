Namespace DTO.Page1
''' <summary>
''' One figure of the dashboard's first page (the day's sales, profit or GST).
''' </summary>
Public Class mainIntegerDTO

    Private t_name As Double
    Public Property t_nameProperty() As Double
        Get
            Return t_name
        End Get
        Set(ByVal Value As Double)
            t_name = Value
        End Set
    End Property

End Class
End Namespace
