Namespace DTO.Reservations
''' <summary>
''' One booking's contact details as shown on the update form.
''' </summary>
Public Class reservationViewDTO

    ''' <summary>
    ''' Every field here is a String, covers and duration included, so values are held as text and
    ''' never checked as numbers.
    ''' </summary>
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
    ''' Because covers is text, "4" and "four" are both accepted. Compared as text, "10" sorts
    ''' before "9".
    ''' </summary>
    Private t_covers As String
    Public Property t_coversProperty() As String
        Get
            Return t_covers
        End Get
        Set(ByVal Value As String)
            t_covers = Value
        End Set
    End Property

    ''' <summary>
    ''' Free text, which is Nothing until set.
    ''' </summary>
    Private t_notes As String
    Public Property t_notesProperty() As String
        Get
            Return t_notes
        End Get
        Set(ByVal Value As String)
            t_notes = Value
        End Set
    End Property

    Private t_staff As String
    Public Property t_staffProperty() As String
        Get
            Return t_staff
        End Get
        Set(ByVal Value As String)
            t_staff = Value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the Double in reservationTimeDTO, this duration is text, so a value such as "1.5"
    ''' must be parsed before it can be used as a number.
    ''' </summary>
    Private t_duration As String
    Public Property t_durationProperty() As String
        Get
            Return t_duration
        End Get
        Set(ByVal Value As String)
            t_duration = Value
        End Set
    End Property

End Class
End Namespace
