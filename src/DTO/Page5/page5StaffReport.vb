' Holds one row of a staff time report: surname, name, in and out dates and times, duration and
' wages, all as String. Nothing here parses or computes. Duration and Wages are not derived from
' the in and out members, so the caller supplies them already worked out, and a row whose Time_Out
' is Nothing still reports whatever Duration was assigned.
Namespace DTO.Page5

Public Class page5StaffReport

#Region "CONSTRUCTOR"
    Public Sub New()
    End Sub
    Sub New(ByVal ID As Integer)

    End Sub
#End Region

    Private t_surname As String
    Public Property Surname() As String
        Get
            Return t_surname
        End Get
        Set(ByVal Value As String)
            t_surname = Value
        End Set
    End Property
    Private t_name As String
    Public Property Name() As String
        Get
            Return t_name
        End Get
        Set(ByVal Value As String)
            t_name = Value
        End Set
    End Property
    Private t_datein As String
    Public Property Date_In() As String
        Get
            Return t_datein
        End Get
        Set(ByVal Value As String)
            t_datein = Value
        End Set
    End Property
    Private t_timein As String
    Public Property Time_In() As String
        Get
            Return t_timein
        End Get
        Set(ByVal Value As String)
            t_timein = Value
        End Set
    End Property
    Private t_dateout As String
    Public Property Date_Out() As String
        Get
            Return t_dateout
        End Get
        Set(ByVal Value As String)
            t_dateout = Value
        End Set
    End Property
    Private t_timeout As String
    Public Property Time_Out() As String
        Get
            Return t_timeout
        End Get
        Set(ByVal Value As String)
            t_timeout = Value
        End Set
    End Property
    ''' <summary>
    ''' This class never subtracts the in and out times. An in time of 09:00 and an out time of
    ''' 17:30 show "8:30" here only if the caller writes that text.
    ''' </summary>
    Private t_duration As String
    Public Property Duration() As String
        Get
            Return t_duration
        End Get
        Set(ByVal Value As String)
            t_duration = Value
        End Set
    End Property
    Private t_wages As String
    Public Property Wages() As String
        Get
            Return t_wages
        End Get
        Set(ByVal Value As String)
            t_wages = Value
        End Set
    End Property

End Class

End Namespace
