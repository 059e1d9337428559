' Holds one log entry behind accessors ending in Property that only read or overwrite their
' fields: an Integer ID, staff and table as text, a message, and a DateTime.
Imports System.Web
Namespace DTO.Order
Public Class awayLogsDTO

    Private ID As Integer
    Private t_staff As String
    ''' <summary>
    ''' The table is a String, so both numeric and named values are stored as given.
    ''' </summary>
    Private t_table As String
    Private t_message As String
    ''' <summary>
    ''' Starts as DateTime.MinValue until assigned; no time zone or range is enforced.
    ''' </summary>
    Private t_date As DateTime
    Public Property IDProperty() As Integer
        Get
            Return ID
        End Get
        Set(value As Integer)
            ID = value
        End Set
    End Property

    Public Property t_tableProperty() As String
        Get
            Return t_table
        End Get
        Set(value As String)
            t_table = value
        End Set
    End Property

    Public Property t_staffProperty() As String
        Get
            Return t_staff
        End Get
        Set(value As String)
            t_staff = value
        End Set
    End Property


    Public Property t_messageProperty() As String
        Get
            Return t_message
        End Get
        Set(value As String)
            t_message = value
        End Set
    End Property


    Public Property t_dateProperty() As DateTime
        Get
            Return t_date
        End Get
        Set(value As DateTime)
            t_date = value
        End Set
    End Property


    Public Sub New()

    End Sub

    Public Sub New(ByVal ID As Integer, ByVal t_message As String, ByVal t_date As DateTime)


    End Sub
End Class
End Namespace
