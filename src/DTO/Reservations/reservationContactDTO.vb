' Holds the contact details for one reservation: an Integer reservationID and name, contact, email
' and covers text, each reached through its own property. Values are stored and returned
' unchanged. The ID defaults to 0, and the strings default to Nothing.
Namespace DTO.Reservations
Public Class reservationContactDTO

    ''' <summary>
    ''' Dim at class level in Visual Basic declares a Private field, so these fields are reachable
    ''' only through the properties.
    ''' </summary>
    Dim reservationID As Integer
    Dim t_name As String
    Dim t_contact As String
    Dim t_email As String
    ''' <summary>
    ''' Covers is a string, not a number, so "4" and "04" stay distinct.
    ''' </summary>
    Dim t_covers As String

    Public Sub New()
    End Sub

    Public Sub New(ByVal ID As Integer)
    End Sub

    ''' <summary>
    ''' Accepts any Integer, and 0 is also the value when the ID has never been set.
    ''' </summary>
    Public Property reservationIDProperty() As Integer
        Get
            Return Me.reservationID
        End Get
        Set(ByVal value As Integer)
            Me.reservationID = value
        End Set
    End Property

    Public Property t_nameProperty() As String
        Get
            Return Me.t_name
        End Get
        Set(ByVal value As String)
            Me.t_name = value
        End Set
    End Property

    Public Property t_contactProperty() As String
        Get
            Return Me.t_contact
        End Get
        Set(ByVal value As String)
            Me.t_contact = value
        End Set
    End Property

    ''' <summary>
    ''' The email is stored without any format check.
    ''' </summary>
    Public Property t_emailProperty() As String
        Get
            Return Me.t_email
        End Get
        Set(ByVal value As String)
            Me.t_email = value
        End Set
    End Property

    Public Property t_coversProperty() As String
        Get
            Return Me.t_covers
        End Get
        Set(ByVal value As String)
            Me.t_covers = value
        End Set
    End Property

End Class
End Namespace
