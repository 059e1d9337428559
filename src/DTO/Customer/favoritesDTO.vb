Namespace DTO.Customer
''' <summary>
''' A customer's nine favourite products, by description.
''' </summary>
Public Class favoritesDTO

    ''' <summary>
    ''' Key of the customer these favourites belong to. It is 0 until set, and the setter accepts
    ''' any Integer, so nothing here checks that the customer exists.
    ''' </summary>
    Private t_customerID As Integer
    Public Property customerID() As Integer
        Get
            Return t_customerID
        End Get
        Set(ByVal Value As Integer)
            t_customerID = Value
        End Set
    End Property

    ''' <summary>
    ''' The nine description slots are separate fields with no array behind them, so a caller that
    ''' fills them in a loop must name each property in turn. A slot that is never set stays Nothing
    ''' rather than an empty string.
    ''' </summary>
    Private t_productDescription1 As String
    ''' <summary>
    ''' The setters store whatever they are given, including Nothing, an empty string or a
    ''' description already held in another slot. No slot is checked against the others.
    ''' </summary>
    Public Property productDescription1() As String
        Get
            Return t_productDescription1
        End Get
        Set(ByVal Value As String)
            t_productDescription1 = Value
        End Set
    End Property

    ''' <summary>
    ''' Same shape as slot one. The number in the name is the only thing that orders the slots.
    ''' </summary>
    Private t_productDescription2 As String
    Public Property productDescription2() As String
        Get
            Return t_productDescription2
        End Get
        Set(ByVal Value As String)
            t_productDescription2 = Value
        End Set
    End Property

    Private t_productDescription3 As String
    Public Property productDescription3() As String
        Get
            Return t_productDescription3
        End Get
        Set(ByVal Value As String)
            t_productDescription3 = Value
        End Set
    End Property

    Private t_productDescription4 As String
    Public Property productDescription4() As String
        Get
            Return t_productDescription4
        End Get
        Set(ByVal Value As String)
            t_productDescription4 = Value
        End Set
    End Property

    Private t_productDescription5 As String
    Public Property productDescription5() As String
        Get
            Return t_productDescription5
        End Get
        Set(ByVal Value As String)
            t_productDescription5 = Value
        End Set
    End Property

    Private t_productDescription6 As String
    Public Property productDescription6() As String
        Get
            Return t_productDescription6
        End Get
        Set(ByVal Value As String)
            t_productDescription6 = Value
        End Set
    End Property

    Private t_productDescription7 As String
    Public Property productDescription7() As String
        Get
            Return t_productDescription7
        End Get
        Set(ByVal Value As String)
            t_productDescription7 = Value
        End Set
    End Property

    Private t_productDescription8 As String
    Public Property productDescription8() As String
        Get
            Return t_productDescription8
        End Get
        Set(ByVal Value As String)
            t_productDescription8 = Value
        End Set
    End Property

    ''' <summary>
    ''' The last slot, so this class holds at most nine descriptions.
    ''' </summary>
    Private t_productDescription9 As String
    Public Property productDescription9() As String
        Get
            Return t_productDescription9
        End Get
        Set(ByVal Value As String)
            t_productDescription9 = Value
        End Set
    End Property

End Class
End Namespace
