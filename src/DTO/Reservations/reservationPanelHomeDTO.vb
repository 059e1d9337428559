Namespace DTO.Reservations
Public Class reservationPanelHomeDTO

    ''' <summary>
    ''' The public names are Name, Contact and Email, not the t_ field names. Code that looks
    ''' members up by name must use the property names.
    ''' </summary>
    Private t_name As String
    Private t_contact As String
    Private t_email As String


    'defindt constructor
    Public Sub New()
    End Sub

    'constructor that takes in one places
    Public Sub New(ByVal isProcessed As Integer)

    End Sub

    ''' <summary>
    ''' mutator for name 
    ''' </summary>
    Public Property Name() As String
        Get
            Return t_name
        End Get
        Set(ByVal value As String)
            t_name = value
        End Set
    End Property

    ''' <summary>
    ''' mutator for contact
    ''' </summary>
    Public Property Contact() As String
        Get
            Return t_contact
        End Get
        Set(ByVal value As String)
            t_contact = value
        End Set
    End Property

    ''' <summary>
    ''' mutator for email
    ''' </summary>
    Public Property Email() As String
        Get
            Return t_email
        End Get
        Set(ByVal value As String)
            t_email = value
        End Set
    End Property

End Class
End Namespace
