' Holds one custom product entry behind accessors ending in Property that only read or overwrite
' their fields. These are its own ID, a separate productID, an item name and a Double cost.
Imports System.Web
Namespace DTO.Product
Public Class customProducts

    Private ID As Integer
    ''' <summary>
    ''' Separate from ID: setting one never changes the other, and both start at 0.
    ''' </summary>
    Private productID As Integer
    Private t_item As String
    Private t_itemCost As Double
    Public Property IDProperty() As Integer
        Get
            Return ID
        End Get
        Set(value As Integer)
            ID = value
        End Set
    End Property


    Public Property productIDProperty() As Integer
        Get
            Return productID
        End Get
        Set(value As Integer)
            productID = value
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

    Public Property t_itemCostProperty() As Double
        Get
            Return t_itemCost
        End Get
        Set(value As Double)
            t_itemCost = value
        End Set
    End Property

    Public Sub New()

    End Sub

    Public Sub New(ByVal t_itemCost As Double, ByVal t_item As String, ByVal productID As Integer, ByVal ID As Integer)


    End Sub
End Class
End Namespace
