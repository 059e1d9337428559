' Holds one row about a deleted order, with order ID, staff, order total and reason all stored as
' String under underscore-separated property names. Each property only reads or overwrites its
' field.
Imports System.Web
Namespace DTO.Order
Public Class deletedOrdersExcelDTO

    Private t_orderID As String
    Private t_staff As String
    Private t_orderTotal As String
    Private t_reason As String
    Public Property Order_ID() As String
        Get
            Return t_orderID
        End Get
        Set(value As String)
            t_orderID = value
        End Set
    End Property


    Public Property Staff() As String
        Get
            Return t_staff
        End Get
        Set(value As String)
            t_staff = value
        End Set
    End Property


    ''' <summary>
    ''' The total is text, so no numeric format is checked: "abc" is stored as readily as "12.50".
    ''' </summary>
    Public Property Order_Total() As String
        Get
            Return t_orderTotal
        End Get
        Set(value As String)
            t_orderTotal = value
        End Set
    End Property


    Public Property Reason() As String
        Get
            Return t_reason
        End Get
        Set(value As String)
            t_reason = value
        End Set
    End Property


    Public Sub New()

    End Sub

    Public Sub New(ByVal isProcessed As Integer)


    End Sub
End Class
End Namespace
