' Holds one add-on item behind accessors ending in Property that only read or overwrite their
' fields. These are an Integer ID, a name, a Double cost and two Integer settings.
Imports System.Web
Namespace DTO.Product
Public Class appendDTO

    Private ID As Integer
    Private t_item As String
    Private t_cost As Double
    ''' <summary>
    ''' t_show and t_color are plain Integers with no range check, so any Integer is stored and both
    ''' start at 0.
    ''' </summary>
    Private t_show As Integer
    Private t_color As Integer
    Public Property IDProperty() As Integer
        Get
            Return ID
        End Get
        Set(value As Integer)
            ID = value
        End Set
    End Property


    Public Property t_itemProperty() As String
        Get
            Return t_item
        End Get
        Set(value As String)
            t_item = value
        End Set
    End Property


    ''' <summary>
    ''' Accepts any Double, including negatives, without checking.
    ''' </summary>
    Public Property t_costProperty() As Double
        Get
            Return t_cost
        End Get
        Set(value As Double)
            t_cost = value
        End Set
    End Property


    Public Property t_showProperty() As Integer
        Get
            Return t_show
        End Get
        Set(value As Integer)
            t_show = value
        End Set
    End Property


    Public Property t_colorProperty() As Integer
        Get
            Return t_color
        End Get
        Set(value As Integer)
            t_color = value
        End Set
    End Property

    Public Sub New()

    End Sub

    Public Sub New(ByVal ID As Integer)


    End Sub
End Class
End Namespace
