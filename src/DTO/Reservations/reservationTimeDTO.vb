Namespace DTO.Reservations
''' <summary>
''' One booking with its half-hour slots from 7:00 to 23:30 (1 = booked).
''' </summary>
Public Class reservationTimeDTO

    ''' <summary>
    ''' Table ID as an Integer, which defaults to 0 when not set.
    ''' </summary>
    Private tableID As Integer
    Public Property tableIDProperty() As Integer
        Get
            Return tableID
        End Get
        Set(ByVal Value As Integer)
            tableID = Value
        End Set
    End Property

    ''' <summary>
    ''' A Double, so it can hold fractions such as 1.5. This class never fills the slot flags below
    ''' from it, so a caller that changes the duration must also set the matching slots.
    ''' </summary>
    Private t_duration As Double
    Public Property t_durationProperty() As Double
        Get
            Return t_duration
        End Get
        Set(ByVal Value As Double)
            t_duration = Value
        End Set
    End Property

    Private t_title As String
    Public Property t_titleProperty() As String
        Get
            Return t_title
        End Get
        Set(ByVal Value As String)
            t_title = Value
        End Set
    End Property

    ''' <summary>
    ''' First of the 34 half-hour slots: 17 hours from 7 to 23, each with a half. t_7 covers 7:00
    ''' and t_7_half covers 7:30.
    ''' </summary>
    Private t_7 As Integer
    Public Property t_7Property() As Integer
        Get
            Return t_7
        End Get
        Set(ByVal Value As Integer)
            t_7 = Value
        End Set
    End Property

    ''' <summary>
    ''' Counting slots from zero in declaration order, the slot for hour h is (h - 7) * 2 and its
    ''' half is one more. For example, 19:30 is (19 - 7) * 2 + 1 = 25.
    ''' </summary>
    Private t_7_half As Integer
    Public Property t_7_halfProperty() As Integer
        Get
            Return t_7_half
        End Get
        Set(ByVal Value As Integer)
            t_7_half = Value
        End Set
    End Property

    ''' <summary>
    ''' Each slot is an Integer that defaults to 0, so a new booking starts with every slot at 0
    ''' until the caller sets its flags to 1.
    ''' </summary>
    Private t_8 As Integer
    Public Property t_8Property() As Integer
        Get
            Return t_8
        End Get
        Set(ByVal Value As Integer)
            t_8 = Value
        End Set
    End Property

    Private t_8_half As Integer
    Public Property t_8_halfProperty() As Integer
        Get
            Return t_8_half
        End Get
        Set(ByVal Value As Integer)
            t_8_half = Value
        End Set
    End Property

    Private t_9 As Integer
    Public Property t_9Property() As Integer
        Get
            Return t_9
        End Get
        Set(ByVal Value As Integer)
            t_9 = Value
        End Set
    End Property

    Private t_9_half As Integer
    Public Property t_9_halfProperty() As Integer
        Get
            Return t_9_half
        End Get
        Set(ByVal Value As Integer)
            t_9_half = Value
        End Set
    End Property

    ''' <summary>
    ''' Nothing here checks that booked slots form one unbroken block. A booking can carry 1 at
    ''' 10:00 and 12:00 while 11:00 stays 0.
    ''' </summary>
    Private t_10 As Integer
    Public Property t_10Property() As Integer
        Get
            Return t_10
        End Get
        Set(ByVal Value As Integer)
            t_10 = Value
        End Set
    End Property

    Private t_10_half As Integer
    Public Property t_10_halfProperty() As Integer
        Get
            Return t_10_half
        End Get
        Set(ByVal Value As Integer)
            t_10_half = Value
        End Set
    End Property

    Private t_11 As Integer
    Public Property t_11Property() As Integer
        Get
            Return t_11
        End Get
        Set(ByVal Value As Integer)
            t_11 = Value
        End Set
    End Property

    Private t_11_half As Integer
    Public Property t_11_halfProperty() As Integer
        Get
            Return t_11_half
        End Get
        Set(ByVal Value As Integer)
            t_11_half = Value
        End Set
    End Property

    ''' <summary>
    ''' t_12 is the noon slot and t_13 is the 13:00 slot. Hours follow the 24-hour clock, so
    ''' afternoon and evening slots are numbered 13 to 23.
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

    ''' <summary>
    ''' The 14:00 slot is at index (14 - 7) * 2 = 14 and its half at 15, the same pattern as every
    ''' other hour.
    ''' </summary>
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
    ''' None of the slot setters checks its input, so values other than 0 and 1 are stored as given.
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

    Private t_19 As Integer
    Public Property t_19Property() As Integer
        Get
            Return t_19
        End Get
        Set(ByVal Value As Integer)
            t_19 = Value
        End Set
    End Property

    Private t_19_half As Integer
    Public Property t_19_halfProperty() As Integer
        Get
            Return t_19_half
        End Get
        Set(ByVal Value As Integer)
            t_19_half = Value
        End Set
    End Property

    ''' <summary>
    ''' From t_20 onward the slots are evening hours. There is no field past t_23_half, so a booking
    ''' that runs past 23:30 has nowhere to mark its later half-hours.
    ''' </summary>
    Private t_20 As Integer
    Public Property t_20Property() As Integer
        Get
            Return t_20
        End Get
        Set(ByVal Value As Integer)
            t_20 = Value
        End Set
    End Property

    Private t_20_half As Integer
    Public Property t_20_halfProperty() As Integer
        Get
            Return t_20_half
        End Get
        Set(ByVal Value As Integer)
            t_20_half = Value
        End Set
    End Property

    Private t_21 As Integer
    Public Property t_21Property() As Integer
        Get
            Return t_21
        End Get
        Set(ByVal Value As Integer)
            t_21 = Value
        End Set
    End Property

    ''' <summary>
    ''' t_21_half, 21:30, is at index (21 - 7) * 2 + 1 = 29.
    ''' </summary>
    Private t_21_half As Integer
    Public Property t_21_halfProperty() As Integer
        Get
            Return t_21_half
        End Get
        Set(ByVal Value As Integer)
            t_21_half = Value
        End Set
    End Property

    Private t_22 As Integer
    Public Property t_22Property() As Integer
        Get
            Return t_22
        End Get
        Set(ByVal Value As Integer)
            t_22 = Value
        End Set
    End Property

    Private t_22_half As Integer
    Public Property t_22_halfProperty() As Integer
        Get
            Return t_22_half
        End Get
        Set(ByVal Value As Integer)
            t_22_half = Value
        End Set
    End Property

    Private t_23 As Integer
    Public Property t_23Property() As Integer
        Get
            Return t_23
        End Get
        Set(ByVal Value As Integer)
            t_23 = Value
        End Set
    End Property

    ''' <summary>
    ''' The last slot is at index (23 - 7) * 2 + 1 = 33, which matches 34 slots counted from zero.
    ''' </summary>
    Private t_23_half As Integer
    Public Property t_23_halfProperty() As Integer
        Get
            Return t_23_half
        End Get
        Set(ByVal Value As Integer)
            t_23_half = Value
        End Set
    End Property

End Class
End Namespace
