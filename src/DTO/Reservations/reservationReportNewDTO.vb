' Holds one reservation as a report row whose property names do not follow their field names. Time
' reads t_starting, P reads t_covers, Tel_No reads t_contact, Comments_About_Booking reads
' t_notes, Date_ reads t_date, and Booking_Date reads the separate t_bookedDate. Each private
' field has exactly one property, which stores and returns the value unchanged. All fields are
' strings except the Integer ID, which defaults to 0.
Namespace DTO.Reservations
Public Class reservationReportNewDTO

    Private t_notes As String
    Private t_starting As String
    Private t_name As String
    Private t_contact As String
    Private t_covers As String
    ''' <summary>
    ''' t_date and t_bookedDate are two separate strings. Setting one through Date_ or Booking_Date
    ''' leaves the other unchanged.
    ''' </summary>
    Private t_date As String
    Private t_bookedDate As String
    ''' <summary>
    ''' The ID is an Integer and reads 0 when unset.
    ''' </summary>
    Private t_ID As Integer
    Private t_user As String
    Private t_table As String

    'defindt constructor
    Public Sub New()
    End Sub

    'constructor that takes in one places
    Public Sub New(ByVal ID As Integer)
    End Sub

    ''' <summary>
    ''' Accepts any Integer without a range check.
    ''' </summary>
    Public Property ID() As Integer
        Get
            Return t_ID
        End Get
        Set(ByVal value As Integer)
            t_ID = value
        End Set
    End Property

    Public Property Table() As String
        Get
            Return t_table
        End Get
        Set(ByVal value As String)
            t_table = value
        End Set
    End Property


    ''' <summary>
    ''' Date alone is a reserved word in Visual Basic and would need brackets as a member name,
    ''' which Date_ does not. The property reads and writes t_date.
    ''' </summary>
    Public Property Date_() As String
        Get
            Return t_date
        End Get
        Set(ByVal value As String)
            t_date = value
        End Set
    End Property

    ''' <summary>
    ''' The Time property maps to the t_starting field, which is stored as text.
    ''' </summary>
    Public Property Time() As String
        Get
            Return t_starting
        End Get
        Set(ByVal value As String)
            t_starting = value
        End Set
    End Property

 
    ''' <summary>
    ''' This property reads and writes t_covers.
    ''' </summary>
    Public Property P() As String
        Get
            Return t_covers
        End Get
        Set(ByVal value As String)
            t_covers = value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return t_name
        End Get
        Set(ByVal value As String)
            t_name = value
        End Set
    End Property

    ''' <summary>
    ''' Tel_No maps to t_contact, and no format check is made.
    ''' </summary>
    Public Property Tel_No() As String
        Get
            Return t_contact
        End Get
        Set(ByVal value As String)
            t_contact = value
        End Set
    End Property

    ''' <summary>
    ''' Comments_About_Booking maps to t_notes and returns the text unchanged.
    ''' </summary>
    Public Property Comments_About_Booking() As String
        Get
            Return t_notes
        End Get
        Set(ByVal value As String)
            t_notes = value
        End Set
    End Property

    ''' <summary>
    ''' This property reads t_bookedDate, not t_date, which Date_ uses instead.
    ''' </summary>
    Public Property Booking_Date() As String
        Get
            Return t_bookedDate
        End Get
        Set(ByVal value As String)
            t_bookedDate = value
        End Set
    End Property

    ''' <summary>
    ''' The user is free text, stored as set.
    ''' </summary>
    Public Property User() As String
        Get
            Return t_user
        End Get
        Set(ByVal value As String)
            t_user = value
        End Set
    End Property

End Class
End Namespace
