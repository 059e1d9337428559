Namespace DTO.SimplyTouchForTakeaway
''' <summary>
''' The business details printed on receipts and reports (simplyTouch table).
''' </summary>
Public Class invoiceDTO

    ''' <summary>
    ''' Every field is a String with no default, so an unset one reads Nothing rather than an empty
    ''' string. VB's = and &lt;&gt; still treat the two alike, but .Length on Nothing throws.
    ''' </summary>
    Private t_businessName As String
    Public Property t_businessNameProperty() As String
        Get
            Return t_businessName
        End Get
        Set(ByVal Value As String)
            t_businessName = Value
        End Set
    End Property

    ''' <summary>
    ''' This is held as text, not a number, so any spacing or leading zeros in the stored value are
    ''' kept as typed.
    ''' </summary>
    Private t_abn As String
    Public Property t_abnProperty() As String
        Get
            Return t_abn
        End Get
        Set(ByVal Value As String)
            t_abn = Value
        End Set
    End Property

    Private t_address As String
    Public Property t_addressProperty() As String
        Get
            Return t_address
        End Get
        Set(ByVal Value As String)
            t_address = Value
        End Set
    End Property

    Private t_phone As String
    Public Property t_phoneProperty() As String
        Get
            Return t_phone
        End Get
        Set(ByVal Value As String)
            t_phone = Value
        End Set
    End Property

    Private t_school As String
    Public Property t_schoolProperty() As String
        Get
            Return t_school
        End Get
        Set(ByVal Value As String)
            t_school = Value
        End Set
    End Property

End Class
End Namespace
