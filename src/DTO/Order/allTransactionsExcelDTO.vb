' Holds one row of transaction data as four String properties with underscore-separated names.
' Each property only reads or overwrites its field, so amounts are stored as text exactly as
' given.
Imports System.Web
Namespace DTO.Order
Public Class allTransactionsExcelDTO

    Private t_id As String
    Private t_type As String
    Private t_expected As String
    Private t_cash As String
    Public Property Order_ID() As String
        Get
            Return t_id
        End Get
        Set(value As String)
            t_id = value
        End Set
    End Property


    ''' <summary>
    ''' Backed by t_type, so the property name and field name differ.
    ''' </summary>
    Public Property Description() As String
        Get
            Return t_type
        End Get
        Set(value As String)
            t_type = value
        End Set
    End Property


    Public Property Expected() As String
        Get
            Return t_expected
        End Get
        Set(value As String)
            t_expected = value
        End Set
    End Property


    ''' <summary>
    ''' Expected and Cash_Drawer are separate strings; no difference between them is computed.
    ''' </summary>
    Public Property Cash_Drawer() As String
        Get
            Return t_cash
        End Get
        Set(value As String)
            t_cash = value
        End Set
    End Property
    Public Sub New()

    End Sub

    Public Sub New(ByVal ID As Integer)


    End Sub
End Class
End Namespace
