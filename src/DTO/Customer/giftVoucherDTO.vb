Namespace DTO.Customer
''' <summary>
''' One gift voucher. The search grids show columns 1 to 4 and 7 and read the ID back from cell 0.
''' Remaining is the value less what payments have taken from the voucher.
''' </summary>
Public Class giftVoucherDTO

    ''' <summary>
    ''' Integer key, kept apart from the text voucher code in t_voucherID. It is 0 until set.
    ''' </summary>
    Private ID As Integer
    Public Property IDProperty() As Integer
        Get
            Return ID
        End Get
        Set(ByVal Value As Integer)
            ID = Value
        End Set
    End Property

    ''' <summary>
    ''' The voucher code is a String, so leading zeros and letters survive. Nothing here stops two
    ''' vouchers from sharing a code.
    ''' </summary>
    Private t_voucherID As String
    Public Property t_voucherIDProperty() As String
        Get
            Return t_voucherID
        End Get
        Set(ByVal Value As String)
            t_voucherID = Value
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

    Private t_from As String
    Public Property t_fromProperty() As String
        Get
            Return t_from
        End Get
        Set(ByVal Value As String)
            t_from = Value
        End Set
    End Property

    ''' <summary>
    ''' Date is a value type, so until set this holds the default Date value rather than Nothing.
    ''' </summary>
    Private t_date As Date
    Public Property t_dateProperty() As Date
        Get
            Return t_date
        End Get
        Set(ByVal Value As Date)
            t_date = Value
        End Set
    End Property

    Private t_staffID As Integer
    Public Property t_staffIDProperty() As Integer
        Get
            Return t_staffID
        End Get
        Set(ByVal Value As Integer)
            t_staffID = Value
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

    ''' <summary>
    ''' The face value is a Double, so amounts such as 0.1 are not exact in binary. Repeated
    ''' subtraction can leave a tiny remainder instead of exactly 0.
    ''' </summary>
    Private t_value As Double
    Public Property t_valueProperty() As Double
        Get
            Return t_value
        End Get
        Set(ByVal Value As Double)
            t_value = Value
        End Set
    End Property

    ''' <summary>
    ''' Nothing in this class ties this field to t_value, and setting one does not change the other.
    ''' For example, a voucher worth 50 after payments of 20 and 12.5 should carry 17.5 here, and
    ''' the caller must store that itself.
    ''' </summary>
    Private t_remaining As Double
    Public Property t_remainingProperty() As Double
        Get
            Return t_remaining
        End Get
        Set(ByVal Value As Double)
            t_remaining = Value
        End Set
    End Property

    ''' <summary>
    ''' Integer with no range check, so zero or a negative number is stored as given.
    ''' </summary>
    Private expiresIn As Integer
    Public Property expiresInProperty() As Integer
        Get
            Return expiresIn
        End Get
        Set(ByVal Value As Integer)
            expiresIn = Value
        End Set
    End Property

    ''' <summary>
    ''' The property t_deposit wraps the field deposit, unlike the other pairs, where the property
    ''' name carries the Property suffix. Code that finds the member by name must use t_deposit.
    ''' </summary>
    Private deposit As String
    Public Property t_deposit() As String
        Get
            Return deposit
        End Get
        Set(ByVal Value As String)
            deposit = Value
        End Set
    End Property

    ''' <summary>
    ''' Free text; any String, including Nothing, is accepted.
    ''' </summary>
    Private t_charge_how As String
    Public Property t_charge_howProperty() As String
        Get
            Return t_charge_how
        End Get
        Set(ByVal Value As String)
            t_charge_how = Value
        End Set
    End Property

End Class
End Namespace
