Namespace DTO.Order
''' <summary>
''' One order header as saved by createOrder and read back by the order searches. The first five
''' properties are the columns the search grids show (order, staff, customer, date, total).
''' </summary>
Public Class orderDTO

    ''' <summary>
    ''' Integer ID that defaults to 0, so a header that is built but not yet filled reads as order
    ''' 0.
    ''' </summary>
    Private t_orderID As Integer
    Public Property t_orderIDProperty() As Integer
        Get
            Return t_orderID
        End Get
        Set(ByVal Value As Integer)
            t_orderID = Value
        End Set
    End Property

    ''' <summary>
    ''' Text form of the staff member for the search grids. The Integer t_staff further down is
    ''' stored separately, and neither property updates the other.
    ''' </summary>
    Private t_staffString As String
    Public Property t_staffStringProperty() As String
        Get
            Return t_staffString
        End Get
        Set(ByVal Value As String)
            t_staffString = Value
        End Set
    End Property

    Private t_customer As String
    Public Property t_customerProperty() As String
        Get
            Return t_customer
        End Get
        Set(ByVal Value As String)
            t_customer = Value
        End Set
    End Property

    ''' <summary>
    ''' Display text of the date, kept apart from the Date t_date. Changing t_date leaves this
    ''' string as it was.
    ''' </summary>
    Private DateString As String
    Public Property DateStringProperty() As String
        Get
            Return DateString
        End Get
        Set(ByVal Value As String)
            DateString = Value
        End Set
    End Property

    ''' <summary>
    ''' Display text of the total, separate from the Double t_orderTotal. The two are set
    ''' independently, so a caller that changes the amount must also rewrite this text.
    ''' </summary>
    Private OrderTotalString As String
    Public Property OrderTotalStringProperty() As String
        Get
            Return OrderTotalString
        End Get
        Set(ByVal Value As String)
            OrderTotalString = Value
        End Set
    End Property

    ''' <summary>
    ''' Text forms of the amount given and the change, paired with the Doubles t_given and t_change
    ''' further down. Neither form is derived from the other here.
    ''' </summary>
    Private t_givenString As String
    Public Property t_givenStringProperty() As String
        Get
            Return t_givenString
        End Get
        Set(ByVal Value As String)
            t_givenString = Value
        End Set
    End Property

    Private t_changeString As String
    Public Property t_changeStringProperty() As String
        Get
            Return t_changeString
        End Get
        Set(ByVal Value As String)
            t_changeString = Value
        End Set
    End Property

    Private t_staff As Integer
    Public Property t_staffProperty() As Integer
        Get
            Return t_staff
        End Get
        Set(ByVal Value As Integer)
            t_staff = Value
        End Set
    End Property

    ''' <summary>
    ''' The sold-to and delivered-to addresses are each split over three separate strings numbered 1
    ''' to 3, and each is Nothing until set.
    ''' </summary>
    Private t_soldTo1 As String
    Public Property t_soldTo1Property() As String
        Get
            Return t_soldTo1
        End Get
        Set(ByVal Value As String)
            t_soldTo1 = Value
        End Set
    End Property

    Private t_soldTo2 As String
    Public Property t_soldTo2Property() As String
        Get
            Return t_soldTo2
        End Get
        Set(ByVal Value As String)
            t_soldTo2 = Value
        End Set
    End Property

    Private t_soldTo3 As String
    Public Property t_soldTo3Property() As String
        Get
            Return t_soldTo3
        End Get
        Set(ByVal Value As String)
            t_soldTo3 = Value
        End Set
    End Property

    Private t_deliveredTo1 As String
    Public Property t_deliveredTo1Property() As String
        Get
            Return t_deliveredTo1
        End Get
        Set(ByVal Value As String)
            t_deliveredTo1 = Value
        End Set
    End Property

    Private t_deliveredTo2 As String
    Public Property t_deliveredTo2Property() As String
        Get
            Return t_deliveredTo2
        End Get
        Set(ByVal Value As String)
            t_deliveredTo2 = Value
        End Set
    End Property

    Private t_deliveredTo3 As String
    Public Property t_deliveredTo3Property() As String
        Get
            Return t_deliveredTo3
        End Get
        Set(ByVal Value As String)
            t_deliveredTo3 = Value
        End Set
    End Property

    Private t_orderNotes As String
    Public Property t_orderNotesProperty() As String
        Get
            Return t_orderNotes
        End Get
        Set(ByVal Value As String)
            t_orderNotes = Value
        End Set
    End Property

    ''' <summary>
    ''' t_gst, t_discount and t_orderTotal are Doubles that this class never relates to one another,
    ''' so no tax or discount is applied to the total here.
    ''' </summary>
    Private t_gst As Double
    Public Property t_gstProperty() As Double
        Get
            Return t_gst
        End Get
        Set(ByVal Value As Double)
            t_gst = Value
        End Set
    End Property

    Private t_discount As Double
    Public Property t_discountProperty() As Double
        Get
            Return t_discount
        End Get
        Set(ByVal Value As Double)
            t_discount = Value
        End Set
    End Property

    ''' <summary>
    ''' As a binary Double, a cent amount such as 0.1 is held only approximately, so a total summed
    ''' from many values can differ in its last digits from the exact decimal sum.
    ''' </summary>
    Private t_orderTotal As Double
    Public Property t_orderTotalProperty() As Double
        Get
            Return t_orderTotal
        End Get
        Set(ByVal Value As Double)
            t_orderTotal = Value
        End Set
    End Property

    ''' <summary>
    ''' Date is a value type, so an unset header carries Date.MinValue rather than an empty value.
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

    ''' <summary>
    ''' t_given and t_change are stored independently, and change is never computed from them. For
    ''' example, with 50 given and a 42.5 total, t_change stays 0 until the caller sets 7.5.
    ''' </summary>
    Private t_given As Double
    Public Property t_givenProperty() As Double
        Get
            Return t_given
        End Get
        Set(ByVal Value As Double)
            t_given = Value
        End Set
    End Property

    Private t_change As Double
    Public Property t_changeProperty() As Double
        Get
            Return t_change
        End Get
        Set(ByVal Value As Double)
            t_change = Value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to 0 when no customer ID is set on the order.
    ''' </summary>
    Private t_customerID As Integer
    Public Property t_customerIDProperty() As Integer
        Get
            Return t_customerID
        End Get
        Set(ByVal Value As Integer)
            t_customerID = Value
        End Set
    End Property

    ''' <summary>
    ''' An Integer, so the head count is whole, and nothing here rejects 0 or negative values.
    ''' </summary>
    Private NumberOfPeople As Integer
    Public Property NumberOfPeopleProperty() As Integer
        Get
            Return NumberOfPeople
        End Get
        Set(ByVal Value As Integer)
            NumberOfPeople = Value
        End Set
    End Property

    ''' <summary>
    ''' t_driver and t_show are plain Integers with a default of 0, and the setters store whatever
    ''' number they are given.
    ''' </summary>
    Private t_driver As Integer
    Public Property t_driverProperty() As Integer
        Get
            Return t_driver
        End Get
        Set(ByVal Value As Integer)
            t_driver = Value
        End Set
    End Property

    Private t_show As Integer
    Public Property t_showProperty() As Integer
        Get
            Return t_show
        End Get
        Set(ByVal Value As Integer)
            t_show = Value
        End Set
    End Property

End Class
End Namespace
