Namespace DTO.Reservations
''' <summary>
''' One booking found by the reservation search. The search grids show the first five columns and
''' read the ID, table, year, month and day back by position (cells 0, 1, 5, 6 and 7).
''' </summary>
Public Class searchReservationDTO

    ''' <summary>
    ''' Declared first, so it is cell 0. Moving it, or adding a property above it, shifts the index
    ''' the grids read.
    ''' </summary>
    Private t_reservationID As Integer
    Public Property t_reservationIDProperty() As Integer
        Get
            Return t_reservationID
        End Get
        Set(ByVal Value As Integer)
            t_reservationID = Value
        End Set
    End Property

    ''' <summary>
    ''' Table as text in cell 1, unlike the Integer tableID in reservationTimeDTO.
    ''' </summary>
    Private t_table As String
    Public Property t_tableProperty() As String
        Get
            Return t_table
        End Get
        Set(ByVal Value As String)
            t_table = Value
        End Set
    End Property

    Private t_name As String
    Public Property t_nameProperty() As String
        Get
            Return t_name
        End Get
        Set(ByVal Value As String)
            t_name = Value
        End Set
    End Property

    Private t_contact As String
    Public Property t_contactProperty() As String
        Get
            Return t_contact
        End Get
        Set(ByVal Value As String)
            t_contact = Value
        End Set
    End Property

    Private t_email As String
    Public Property t_emailProperty() As String
        Get
            Return t_email
        End Get
        Set(ByVal Value As String)
            t_email = Value
        End Set
    End Property

    ''' <summary>
    ''' Year, month and day are three separate Integers in cells 5, 6 and 7 rather than one Date.
    ''' Nothing here rejects an impossible combination such as month 2, day 31.
    ''' </summary>
    Private t_year As Integer
    Public Property t_yearProperty() As Integer
        Get
            Return t_year
        End Get
        Set(ByVal Value As Integer)
            t_year = Value
        End Set
    End Property

    Private t_month As Integer
    Public Property t_monthProperty() As Integer
        Get
            Return t_month
        End Get
        Set(ByVal Value As Integer)
            t_month = Value
        End Set
    End Property

    ''' <summary>
    ''' t_day is the last property, so adding a property after it leaves the read-back positions as
    ''' they are, while adding one anywhere before it shifts cell 7 and possibly the others.
    ''' </summary>
    Private t_day As Integer
    Public Property t_dayProperty() As Integer
        Get
            Return t_day
        End Get
        Set(ByVal Value As Integer)
            t_day = Value
        End Set
    End Property

End Class
End Namespace
