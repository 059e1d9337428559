' Holds one reservation as a row of report text. Several property names differ from the field they
' use: Booking_Date reads t_date, Customer reads t_name, and Staff reads t_staff. Every field,
' including starting and duration, is a String, so values come back exactly as the caller
' formatted them. Each private field has exactly one property, which stores and returns the value
' unchanged.
Namespace DTO.Reservations
Public Class reservationReportDTO

    Private t_table As String
    Private t_notes As String
    ''' <summary>
    ''' Starting and duration are strings here, unlike the Double duration in reservationDTO, so
    ''' "1.5" stays text.
    ''' </summary>
    Private t_starting As String
    Private t_duration As String
    Private t_name As String
    Private t_contact As String
    Private t_email As String
    Private t_covers As String
    Private t_staff As String
    ''' <summary>
    ''' t_date is a String and is reached through Booking_Date, not through a property named after
    ''' the field.
    ''' </summary>
    Private t_date As String

    'defindt constructor
    Public Sub New()
    End Sub

    'constructor that takes in one places
    Public Sub New(ByVal ID As Integer)
    End Sub

    Public Property Staff() As String
        Get
            Return t_staff
        End Get
        Set(ByVal value As String)
            t_staff = value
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
    ''' This property reads and writes t_date, so renaming it does not touch the field.
    ''' </summary>
    Public Property Booking_Date() As String
        Get
            Return t_date
        End Get
        Set(ByVal value As String)
            t_date = value
        End Set
    End Property

    Public Property Starting() As String
        Get
            Return t_starting
        End Get
        Set(ByVal value As String)
            t_starting = value
        End Set
    End Property

    Public Property Duration() As String
        Get
            Return t_duration
        End Get
        Set(ByVal value As String)
            t_duration = value
        End Set
    End Property

    ''' <summary>
    ''' Customer maps to the t_name field.
    ''' </summary>
    Public Property Customer() As String
        Get
            Return t_name
        End Get
        Set(ByVal value As String)
            t_name = value
        End Set
    End Property

    Public Property Contact() As String
        Get
            Return t_contact
        End Get
        Set(ByVal value As String)
            t_contact = value
        End Set
    End Property

    Public Property Email() As String
        Get
            Return t_email
        End Get
        Set(ByVal value As String)
            t_email = value
        End Set
    End Property

    ''' <summary>
    ''' Covers is text, so "4" and "04" both pass through unchanged.
    ''' </summary>
    Public Property Covers() As String
        Get
            Return t_covers
        End Get
        Set(ByVal value As String)
            t_covers = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the notes unchanged, or Nothing if they were never set.
    ''' </summary>
    Public Property Notes() As String
        Get
            Return t_notes
        End Get
        Set(ByVal value As String)
            t_notes = value
        End Set
    End Property


End Class
End Namespace
