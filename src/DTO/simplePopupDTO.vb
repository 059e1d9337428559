' Holds one popup entry in memory, a name and a numeric extra amount, each exposed through a
' read-write property; the popup form creates these with the parameterless constructor.
Namespace DTO
Public Class simplePopupDTO

    Private t_name As String
    Private t_extra As Double

    Public Sub New()
    End Sub

    Public Sub New(ByVal ID As Integer)

    End Sub

    Public Property t_nameProperty() As String
        Get
            Return t_name
        End Get
        Set(ByVal newName As String)
            t_name = newName
        End Set
    End Property

    Public Property t_extraProperty() As Double
        Get
            Return t_extra
        End Get
        Set(ByVal newName As Double)
            t_extra = newName
        End Set
    End Property


End Class
End Namespace
