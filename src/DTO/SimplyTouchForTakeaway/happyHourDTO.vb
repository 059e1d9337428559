Namespace DTO.SimplyTouchForTakeaway
''' <summary>
''' One day of the happy hour grid: each half-hour slot from 12:00 to 19:00 is 1 when on.
''' </summary>
Public Class happyHourDTO

    ''' <summary>
    ''' A new object starts with every slot at 0, so any slot that is never set counts as off.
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
    ''' This is a plain Integer with no range check, so whatever day numbering the caller uses is
    ''' stored as given.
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

    ''' <summary>
    ''' Slots are named by their start time: t_12 is 12:00 and t_12_half is 12:30, so a 15:30 slot
    ''' is t_15_half.
    ''' </summary>
    Private t_12 As Integer
    Public Property t_12Property() As Integer
        Get
            Return t_12
        End Get
        Set(ByVal Value As Integer)
            t_12 = Value
        End Set
    End Property

    Private t_12_half As Integer
    Public Property t_12_halfProperty() As Integer
        Get
            Return t_12_half
        End Get
        Set(ByVal Value As Integer)
            t_12_half = Value
        End Set
    End Property

    ''' <summary>
    ''' Nothing limits a slot to 0 or 1; a stored 2 is kept as it is.
    ''' </summary>
    Private t_13 As Integer
    Public Property t_13Property() As Integer
        Get
            Return t_13
        End Get
        Set(ByVal Value As Integer)
            t_13 = Value
        End Set
    End Property

    Private t_13_half As Integer
    Public Property t_13_halfProperty() As Integer
        Get
            Return t_13_half
        End Get
        Set(ByVal Value As Integer)
            t_13_half = Value
        End Set
    End Property

    Private t_14 As Integer
    Public Property t_14Property() As Integer
        Get
            Return t_14
        End Get
        Set(ByVal Value As Integer)
            t_14 = Value
        End Set
    End Property

    Private t_14_half As Integer
    Public Property t_14_halfProperty() As Integer
        Get
            Return t_14_half
        End Get
        Set(ByVal Value As Integer)
            t_14_half = Value
        End Set
    End Property

    Private t_15 As Integer
    Public Property t_15Property() As Integer
        Get
            Return t_15
        End Get
        Set(ByVal Value As Integer)
            t_15 = Value
        End Set
    End Property

    Private t_15_half As Integer
    Public Property t_15_halfProperty() As Integer
        Get
            Return t_15_half
        End Get
        Set(ByVal Value As Integer)
            t_15_half = Value
        End Set
    End Property

    Private t_16 As Integer
    Public Property t_16Property() As Integer
        Get
            Return t_16
        End Get
        Set(ByVal Value As Integer)
            t_16 = Value
        End Set
    End Property

    Private t_16_half As Integer
    Public Property t_16_halfProperty() As Integer
        Get
            Return t_16_half
        End Get
        Set(ByVal Value As Integer)
            t_16_half = Value
        End Set
    End Property

    ''' <summary>
    ''' Each slot is its own field, with no array or index to loop over, so code that walks the day
    ''' must name every slot property.
    ''' </summary>
    Private t_17 As Integer
    Public Property t_17Property() As Integer
        Get
            Return t_17
        End Get
        Set(ByVal Value As Integer)
            t_17 = Value
        End Set
    End Property

    Private t_17_half As Integer
    Public Property t_17_halfProperty() As Integer
        Get
            Return t_17_half
        End Get
        Set(ByVal Value As Integer)
            t_17_half = Value
        End Set
    End Property

    Private t_18 As Integer
    Public Property t_18Property() As Integer
        Get
            Return t_18
        End Get
        Set(ByVal Value As Integer)
            t_18 = Value
        End Set
    End Property

    Private t_18_half As Integer
    Public Property t_18_halfProperty() As Integer
        Get
            Return t_18_half
        End Get
        Set(ByVal Value As Integer)
            t_18_half = Value
        End Set
    End Property

    ''' <summary>
    ''' The grid ends here: there is no t_19_half, so the 15 slots run from 12:00 to 19:00, and the
    ''' last one is 19:00 itself.
    ''' </summary>
    Private t_19 As Integer
    Public Property t_19Property() As Integer
        Get
            Return t_19
        End Get
        Set(ByVal Value As Integer)
            t_19 = Value
        End Set
    End Property

End Class
End Namespace
