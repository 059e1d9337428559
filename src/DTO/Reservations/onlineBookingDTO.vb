Namespace DTO.Reservations
''' <summary>
''' This class holds one online booking row: a session, a cover count, a message, and one Integer
''' for each hour from 7 to 23 plus one for each _half after it. That makes 34 slot fields in all
''' (17 hours times 2).
''' </summary>
Public Class onlineBookingDTO

    ''' <summary>
    ''' ID is read and written only through IDProperty and reads 0 until set.
    ''' </summary>
    Private ID As Integer
    ''' <summary>
    ''' Holds whatever String the setter is given, with no trimming or check. It stays Nothing until
    ''' t_sessionProperty is set, because neither constructor assigns it.
    ''' </summary>
    Private t_session As String
    ''' <summary>
    ''' Covers are an Integer here but a String in reservationContactDTO and the panel classes.
    ''' Moving a value between them needs a parse or a conversion.
    ''' </summary>
    Private t_covers As Integer
    ''' <summary>
    ''' Like t_session, this stays Nothing until set. A caller that reads t_messageProperty before
    ''' any write gets Nothing rather than an empty string, so string calls on it need a Nothing
    ''' check.
    ''' </summary>
    Private t_message As String
    ''' <summary>
    ''' The slot fields run in pairs, t_N followed by t_N_half. They are separate members, not an
    ''' indexed collection, so there is no way to reach a slot by number. Adding a slot means a new
    ''' field and a new property.
    ''' </summary>
    Private t_7 As Integer
    ''' <summary>
    ''' Each half slot sits directly after its hour. Counting from t_7 at position 0, hour h's whole
    ''' slot is at 2*(h-7) and its half slot at 2*(h-7)+1, so t_7_half is position 1.
    ''' </summary>
    Private t_7_half As Integer
    ''' <summary>
    ''' By that count t_8 is position 2, and each later hour adds two positions.
    ''' </summary>
    Private t_8 As Integer
    Private t_8_half As Integer
    Private t_9 As Integer
    Private t_9_half As Integer
    Private t_10 As Integer
    Private t_10_half As Integer
    Private t_11 As Integer
    Private t_11_half As Integer
    Private t_12 As Integer
    Private t_12_half As Integer
    Private t_13 As Integer
    Private t_13_half As Integer
    ''' <summary>
    ''' Worked example: t_14 is at 2*(14-7) = 14 and t_14_half is at 15, the middle of the 34 slots.
    ''' </summary>
    Private t_14 As Integer
    Private t_14_half As Integer
    Private t_15 As Integer
    Private t_15_half As Integer
    Private t_16 As Integer
    Private t_16_half As Integer
    Private t_17 As Integer
    Private t_17_half As Integer
    Private t_18 As Integer
    Private t_18_half As Integer
    Private t_19 As Integer
    Private t_19_half As Integer
    Private t_20 As Integer
    Private t_20_half As Integer
    Private t_21 As Integer
    Private t_21_half As Integer
    Private t_22 As Integer
    Private t_22_half As Integer
    ''' <summary>
    ''' t_23 is at 2*(23-7) = 32, which leaves t_23_half at position 33, the last of the 34.
    ''' </summary>
    Private t_23 As Integer
    ''' <summary>
    ''' t_23_half is the last slot, and there is nothing before t_7. Every unset slot reads 0, so 0
    ''' cannot mark a slot as missing.
    ''' </summary>
    Private t_23_half As Integer


    ''' <summary>
    ''' Assigns nothing, so every field starts at its type default: each Integer at 0 and both
    ''' Strings at Nothing, until the properties are set.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Sub New(ByVal ID As Integer)

    End Sub

    ''' <summary>
    ''' A plain pass-through to the ID field with no range check, so 0, negative values and repeated
    ''' IDs are all stored as given.
    ''' </summary>
    Public Property IDProperty() As Integer
        Get
            Return Me.ID
        End Get
        Set(ByVal value As Integer)
            Me.ID = value
        End Set
    End Property

    ''' <summary>
    ''' Returns and stores the reference unchanged. An empty string and Nothing both pass through,
    ''' and nothing ties the session to the slot values.
    ''' </summary>
    Public Property t_sessionProperty() As String
        Get
            Return Me.t_session
        End Get
        Set(ByVal value As String)
            Me.t_session = value
        End Set
    End Property

    ''' <summary>
    ''' Accepts any Integer, including 0 and negative values. Nothing here compares covers with the
    ''' slot values, so the sum of the slots may differ from t_covers.
    ''' </summary>
    Public Property t_coversProperty() As Integer
        Get
            Return Me.t_covers
        End Get
        Set(ByVal value As Integer)
            Me.t_covers = value
        End Set
    End Property

    ''' <summary>
    ''' Has no length limit and no null check. The getter returns exactly what the last Set stored,
    ''' or Nothing if there was no Set.
    ''' </summary>
    Public Property t_messageProperty() As String
        Get
            Return Me.t_message
        End Get
        Set(ByVal value As String)
            Me.t_message = value
        End Set
    End Property

    ''' <summary>
    ''' Every slot property has this shape: the getter returns its own field and the setter
    ''' overwrites only that field. Setting t_7Property to 5 leaves t_7_halfProperty and
    ''' t_coversProperty unchanged.
    ''' </summary>
    Public Property t_7Property() As Integer
        Get
            Return Me.t_7
        End Get
        Set(ByVal value As Integer)
            Me.t_7 = value
        End Set
    End Property

    ''' <summary>
    ''' This is separate from t_7Property. No method maps an hour and a half-hour flag to a
    ''' property, so a caller that picks a slot by hour must choose between the two properties
    ''' itself.
    ''' </summary>
    Public Property t_7_halfProperty() As Integer
        Get
            Return Me.t_7_half
        End Get
        Set(ByVal value As Integer)
            Me.t_7_half = value
        End Set
    End Property

    Public Property t_8Property() As Integer
        Get
            Return Me.t_8
        End Get
        Set(ByVal value As Integer)
            Me.t_8 = value
        End Set
    End Property

    Public Property t_8_halfProperty() As Integer
        Get
            Return Me.t_8_half
        End Get
        Set(ByVal value As Integer)
            Me.t_8_half = value
        End Set
    End Property

    Public Property t_9Property() As Integer
        Get
            Return Me.t_9
        End Get
        Set(ByVal value As Integer)
            Me.t_9 = value
        End Set
    End Property

    Public Property t_9_halfProperty() As Integer
        Get
            Return Me.t_9_half
        End Get
        Set(ByVal value As Integer)
            Me.t_9_half = value
        End Set
    End Property

    ''' <summary>
    ''' t_10Property reads and writes only t_10, which is at position 6.
    ''' </summary>
    Public Property t_10Property() As Integer
        Get
            Return Me.t_10
        End Get
        Set(ByVal value As Integer)
            Me.t_10 = value
        End Set
    End Property

    Public Property t_10_halfProperty() As Integer
        Get
            Return Me.t_10_half
        End Get
        Set(ByVal value As Integer)
            Me.t_10_half = value
        End Set
    End Property

    Public Property t_11Property() As Integer
        Get
            Return Me.t_11
        End Get
        Set(ByVal value As Integer)
            Me.t_11 = value
        End Set
    End Property

    Public Property t_11_halfProperty() As Integer
        Get
            Return Me.t_11_half
        End Get
        Set(ByVal value As Integer)
            Me.t_11_half = value
        End Set
    End Property

    ''' <summary>
    ''' t_12 is at position 10. No property carries a value over from one slot to another when a
    ''' slot is written.
    ''' </summary>
    Public Property t_12Property() As Integer
        Get
            Return Me.t_12
        End Get
        Set(ByVal value As Integer)
            Me.t_12 = value
        End Set
    End Property

    Public Property t_12_halfProperty() As Integer
        Get
            Return Me.t_12_half
        End Get
        Set(ByVal value As Integer)
            Me.t_12_half = value
        End Set
    End Property

    Public Property t_13Property() As Integer
        Get
            Return Me.t_13
        End Get
        Set(ByVal value As Integer)
            Me.t_13 = value
        End Set
    End Property

    Public Property t_13_halfProperty() As Integer
        Get
            Return Me.t_13_half
        End Get
        Set(ByVal value As Integer)
            Me.t_13_half = value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the field directly with no computation. Repeated reads give the same
    ''' value until this setter runs again.
    ''' </summary>
    Public Property t_14Property() As Integer
        Get
            Return Me.t_14
        End Get
        Set(ByVal value As Integer)
            Me.t_14 = value
        End Set
    End Property

    Public Property t_14_halfProperty() As Integer
        Get
            Return Me.t_14_half
        End Get
        Set(ByVal value As Integer)
            Me.t_14_half = value
        End Set
    End Property

    Public Property t_15Property() As Integer
        Get
            Return Me.t_15
        End Get
        Set(ByVal value As Integer)
            Me.t_15 = value
        End Set
    End Property

    Public Property t_15_halfProperty() As Integer
        Get
            Return Me.t_15_half
        End Get
        Set(ByVal value As Integer)
            Me.t_15_half = value
        End Set
    End Property

    Public Property t_16Property() As Integer
        Get
            Return Me.t_16
        End Get
        Set(ByVal value As Integer)
            Me.t_16 = value
        End Set
    End Property

    Public Property t_16_halfProperty() As Integer
        Get
            Return Me.t_16_half
        End Get
        Set(ByVal value As Integer)
            Me.t_16_half = value
        End Set
    End Property

    ''' <summary>
    ''' The setter takes negative values as given. Nothing here clamps a slot to 0 or above.
    ''' </summary>
    Public Property t_17Property() As Integer
        Get
            Return Me.t_17
        End Get
        Set(ByVal value As Integer)
            Me.t_17 = value
        End Set
    End Property

    Public Property t_17_halfProperty() As Integer
        Get
            Return Me.t_17_half
        End Get
        Set(ByVal value As Integer)
            Me.t_17_half = value
        End Set
    End Property

    Public Property t_18Property() As Integer
        Get
            Return Me.t_18
        End Get
        Set(ByVal value As Integer)
            Me.t_18 = value
        End Set
    End Property

    Public Property t_18_halfProperty() As Integer
        Get
            Return Me.t_18_half
        End Get
        Set(ByVal value As Integer)
            Me.t_18_half = value
        End Set
    End Property

    Public Property t_19Property() As Integer
        Get
            Return Me.t_19
        End Get
        Set(ByVal value As Integer)
            Me.t_19 = value
        End Set
    End Property

    Public Property t_19_halfProperty() As Integer
        Get
            Return Me.t_19_half
        End Get
        Set(ByVal value As Integer)
            Me.t_19_half = value
        End Set
    End Property

    ''' <summary>
    ''' t_20 is at position 26 and works like every earlier slot: it has its own field and no side
    ''' effects.
    ''' </summary>
    Public Property t_20Property() As Integer
        Get
            Return Me.t_20
        End Get
        Set(ByVal value As Integer)
            Me.t_20 = value
        End Set
    End Property

    Public Property t_20_halfProperty() As Integer
        Get
            Return Me.t_20_half
        End Get
        Set(ByVal value As Integer)
            Me.t_20_half = value
        End Set
    End Property

    Public Property t_21Property() As Integer
        Get
            Return Me.t_21
        End Get
        Set(ByVal value As Integer)
            Me.t_21 = value
        End Set
    End Property

    Public Property t_21_halfProperty() As Integer
        Get
            Return Me.t_21_half
        End Get
        Set(ByVal value As Integer)
            Me.t_21_half = value
        End Set
    End Property

    Public Property t_22Property() As Integer
        Get
            Return Me.t_22
        End Get
        Set(ByVal value As Integer)
            Me.t_22 = value
        End Set
    End Property

    Public Property t_22_halfProperty() As Integer
        Get
            Return Me.t_22_half
        End Get
        Set(ByVal value As Integer)
            Me.t_22_half = value
        End Set
    End Property

    ''' <summary>
    ''' t_23Property, at position 32, is the last whole-hour slot. No property covers an hour after
    ''' 23 or before 7.
    ''' </summary>
    Public Property t_23Property() As Integer
        Get
            Return Me.t_23
        End Get
        Set(ByVal value As Integer)
            Me.t_23 = value
        End Set
    End Property

    ''' <summary>
    ''' This is the final property, at position 33. Like the others, it stores the value as given,
    ''' so a reader of the row sees exactly the Integer last set here.
    ''' </summary>
    Public Property t_23_halfProperty() As Integer
        Get
            Return Me.t_23_half
        End Get
        Set(ByVal value As Integer)
            Me.t_23_half = value
        End Set
    End Property

End Class
End Namespace
