' Holds the fields shown for a reservation on a homepage panel: table, time, covers, name and
' notes as text, plus Integer starting, end, isdue, bookingID and isArrived values. Each private
' field has exactly one property, which stores and returns the value unchanged. It mirrors
' reservationPanelDTO but carries t_notes where that class carries t_phone. The Integers default
' to 0, the strings to Nothing, and nothing checks how starting and end relate.
Namespace DTO.Reservations
Public Class reservationPanelHomepageDTO

    ''' <summary>
    ''' The table, time and covers values are text and are stored without parsing.
    ''' </summary>
    Private t_table As String
    Private t_time As String
    Private t_covers As String
    Private t_name As String
    ''' <summary>
    ''' t_notes takes the place of a phone field, and it is free text of any length.
    ''' </summary>
    Private t_notes As String
    ''' <summary>
    ''' t_starting and t_end are independent Integers. An end smaller than the start is stored
    ''' unchanged.
    ''' </summary>
    Private t_starting As Integer
    Private t_end As Integer
    ''' <summary>
    ''' The flag-like fields take any Integer value and are 0 when unset.
    ''' </summary>
    Private t_isdue As Integer
    Private t_bookingID As Integer
    Private t_isArrived As Integer

    'defindt constructor
    Public Sub New()
    End Sub

    'constructor that takes in one places
    Public Sub New(ByVal ID As Integer)
    End Sub

    ''' <summary>
    ''' mutator for t_table
    ''' </summary>
    Public Property t_tableProperty() As String
        Get
            Return t_table
        End Get
        Set(ByVal value As String)
            t_table = value
        End Set
    End Property

    ''' <summary>
    ''' mutator for t_time
    ''' </summary>
    Public Property t_timeProperty() As String
        Get
            Return t_time
        End Get
        Set(ByVal value As String)
            t_time = value
        End Set
    End Property

    ''' <summary>
    ''' mutator for t_covers
    ''' </summary>
    Public Property t_coversProperty() As String
        Get
            Return t_covers
        End Get
        Set(ByVal value As String)
            t_covers = value
        End Set
    End Property

    ''' <summary>
    ''' mutator for t_name
    ''' </summary>
    Public Property t_nameProperty() As String
        Get
            Return t_name
        End Get
        Set(ByVal value As String)
            t_name = value
        End Set
    End Property
    ''' <summary>
    ''' mutator for t_notes
    ''' </summary>
    Public Property t_notesProperty() As String
        Get
            ' Returns the notes exactly as set, or Nothing if they were never assigned.
            Return t_notes
        End Get
        Set(ByVal value As String)
            t_notes = value
        End Set
    End Property


    Public Property t_endProperty() As Integer
        Get
            Return t_end
        End Get
        Set(ByVal value As Integer)
            t_end = value
        End Set
    End Property
    Public Property t_startingProperty() As Integer
        Get
            Return t_starting
        End Get
        Set(ByVal value As Integer)
            t_starting = value
        End Set
    End Property
    ''' <summary>
    ''' No restriction to 0 or 1 is applied here.
    ''' </summary>
    Public Property t_isdueProperty() As Integer
        Get
            Return t_isdue
        End Get
        Set(ByVal value As Integer)
            t_isdue = value
        End Set
    End Property
    Public Property t_bookingIDProperty() As Integer
        Get
            Return t_bookingID
        End Get
        Set(ByVal value As Integer)
            t_bookingID = value
        End Set
    End Property
    ''' <summary>
    ''' Any Integer is kept as given.
    ''' </summary>
    Public Property t_isArrivedProperty() As Integer
        Get
            Return t_isArrived
        End Get
        Set(ByVal value As Integer)
            t_isArrived = value
        End Set
    End Property
End Class
End Namespace
