' staffWages links an Integer staff ID, an Integer level and a Double wage through plain
' properties. Nothing checks the level's range or that the wage matches the level.
Namespace DTO.Staff
Public Class staffWages

    Sub New()

    End Sub

    ''' <summary>
    ''' Neither constructor assigns a field.
    ''' </summary>
    Sub New(ByVal ID As Integer)

    End Sub

    Private t_staffID As Integer

    Private t_level As Integer

    ''' <summary>
    ''' t_wage is a Double that stays 0.0 until set.
    ''' </summary>
    Private t_wage As Double

    Public Property t_staffIDProperty() As Integer
        Get
            Return t_staffID
        End Get
        Set(ByVal value As Integer)
            t_staffID = value
        End Set
    End Property

    Public Property t_levelProperty() As Integer
        Get
            Return t_level
        End Get
        Set(ByVal value As Integer)
            t_level = value
        End Set
    End Property

    Public Property t_wageProperty() As Double
        Get
            Return t_wage
        End Get
        Set(ByVal value As Double)
            t_wage = value
        End Set
    End Property
End Class
End Namespace
