' Holds one line of an online order: quantity, product, price, extras with their own price, and
' nine printer fields. Each sits behind an accessor ending in Property that only reads or
' overwrites its private field. No total is computed, and the only tie to an order is the
' onlineOrderID integer, not an object reference.
Imports System.Web
Imports JALRATIX.DTO.Order
Namespace DTO.OnlineOrdering
Public Class onlineOrderItems

    ''' <summary>
    ''' ID and onlineOrderID are separate keys; setting one leaves the other unchanged.
    ''' </summary>
    Private ID As Integer
    Private onlineOrderID As Integer
    ''' <summary>
    ''' Quantity and prices are never combined here. With t_qty 3, t_productPrice 4.5 and
    ''' t_productExtrasPrice 1, no field holds 16.5 or any other line total.
    ''' </summary>
    Private t_qty As Integer
    Private t_productID As Integer
    Private t_product As String
    Private t_productPrice As Double
    ''' <summary>
    ''' Extras are held as one String with a single Double price rather than as a list.
    ''' </summary>
    Private t_productExtras As String
    Private t_productExtrasPrice As Double
    ''' <summary>
    ''' Nine separate Integer fields rather than an array. Code needing all of them must read
    ''' t_printer0Property to t_printer8Property one by one, and a tenth would need a new field and
    ''' property.
    ''' </summary>
    Private t_printer0 As Integer
    Private t_printer1 As Integer
    Private t_printer2 As Integer
    Private t_printer3 As Integer
    Private t_printer4 As Integer
    Private t_printer5 As Integer
    Private t_printer6 As Integer
    Private t_printer7 As Integer
    Private t_printer8 As Integer

    Public Property IDProperty() As Integer
        Get
            Return ID
        End Get
        Set(value As Integer)
            ID = value
        End Set
    End Property

    Public Property onlineOrderIDProperty() As Integer
        Get
            Return onlineOrderID
        End Get
        Set(value As Integer)
            onlineOrderID = value
        End Set
    End Property

    Public Property t_qtyProperty() As Integer
        Get
            Return t_qty
        End Get
        Set(value As Integer)
            t_qty = value
        End Set
    End Property

    Public Property t_productIDProperty() As Integer
        Get
            Return t_productID
        End Get
        Set(value As Integer)
            t_productID = value
        End Set
    End Property

    Public Property t_productProperty() As String
        Get
            Return t_product
        End Get
        Set(value As String)
            t_product = value
        End Set
    End Property

    Public Property t_productPriceProperty() As Double
        Get
            Return t_productPrice
        End Get
        Set(value As Double)
            t_productPrice = value
        End Set
    End Property

    Public Property t_productExtrasProperty() As String
        Get
            Return t_productExtras
        End Get
        Set(value As String)
            t_productExtras = value
        End Set
    End Property

    Public Property t_productExtrasPriceProperty() As Double
        Get
            Return t_productExtrasPrice
        End Get
        Set(value As Double)
            t_productExtrasPrice = value
        End Set
    End Property

    Public Property t_printer0Property() As Integer
        Get
            Return t_printer0
        End Get
        Set(value As Integer)
            t_printer0 = value
        End Set
    End Property

    Public Property t_printer1Property() As Integer
        Get
            Return t_printer1
        End Get
        Set(value As Integer)
            t_printer1 = value
        End Set
    End Property

    Public Property t_printer2Property() As Integer
        Get
            Return t_printer2
        End Get
        Set(value As Integer)
            t_printer2 = value
        End Set
    End Property

    Public Property t_printer3Property() As Integer
        Get
            Return t_printer3
        End Get
        Set(value As Integer)
            t_printer3 = value
        End Set
    End Property

    Public Property t_printer4Property() As Integer
        Get
            Return t_printer4
        End Get
        Set(value As Integer)
            t_printer4 = value
        End Set
    End Property

    Public Property t_printer5Property() As Integer
        Get
            Return t_printer5
        End Get
        Set(value As Integer)
            t_printer5 = value
        End Set
    End Property

    Public Property t_printer6Property() As Integer
        Get
            Return t_printer6
        End Get
        Set(value As Integer)
            t_printer6 = value
        End Set
    End Property

    Public Property t_printer7Property() As Integer
        Get
            Return t_printer7
        End Get
        Set(value As Integer)
            t_printer7 = value
        End Set
    End Property

    Public Property t_printer8Property() As Integer
        Get
            Return t_printer8
        End Get
        Set(value As Integer)
            t_printer8 = value
        End Set
    End Property


    ''' <summary>
    ''' Every number starts at 0 and every string at Nothing.
    ''' </summary>
    Public Sub New()

    End Sub
    Public Sub New(ByVal ID As Integer)


    End Sub
End Class
End Namespace
