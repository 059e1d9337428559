' Holds one online order as typed fields behind accessors ending in Property, each of which only
' reads or overwrites its private field. Identifiers, contact details, address lines, money
' amounts and a delivery time split into year, month, day, hour and minute are all independent
' values. None is derived from another and nothing is validated, so consistent data must be
' supplied in whatever order the properties are set.
Imports System.Web
Namespace DTO.OnlineOrdering
Public Class onlineOrderDTO

    ''' <summary>
    ''' ID, onlineOrderID, customerID and t_localCustomerID are four separate Integers. Setting one
    ''' never changes another, and all start at 0.
    ''' </summary>
    Private ID As Integer
    Private onlineOrderID As Integer
    Private customerID As Integer
    ''' <summary>
    ''' Integer code with no range check, so any Integer is stored.
    ''' </summary>
    Private t_pickupOrDelivery As Integer
    Private t_eta As String
    Private t_firstname As String
    Private t_lastname As String
    Private t_email As String
    Private t_mobile As String
    Private t_company As String
    Private t_line1 As String
    Private t_line2 As String
    Private t_suburb As String
    Private t_notes As String
    ''' <summary>
    ''' Unlike the Integer flags in this class, this is a String, so it is stored as text and not
    ''' interpreted.
    ''' </summary>
    Private t_paid As String
    ''' <summary>
    ''' t_total is not computed from t_subTotal, t_delivery or t_discount. With a subtotal of 20 and
    ''' delivery of 5, t_total stays 0 until it is assigned.
    ''' </summary>
    Private t_subTotal As Double
    Private t_delivery As Double
    Private t_total As Double
    ''' <summary>
    ''' The delivery time is kept as five Integers rather than one DateTime, so combinations such as
    ''' month 13 or minute 75 are accepted. A DateTime built from such values would throw
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Private t_delivery_year As Integer
    Private t_delivery_month As Integer
    Private t_delivery_day As Integer
    Private t_delivery_hour As Integer
    Private t_delivery_minute As Integer
    Private t_isProcessedInStore As Integer

    ''' <summary>
    ''' A String independent of the five delivery fields; setting one does not affect the others.
    ''' </summary>
    Private onlineDate As String

    Private t_localCustomerID As Integer
    ''' <summary>
    ''' A Double with no check on sign or range.
    ''' </summary>
    Private t_discount As Double

    Public Property t_localCustomerIDProperty() As Integer
        Get
            Return t_localCustomerID
        End Get
        Set(value As Integer)
            t_localCustomerID = value
        End Set
    End Property

    Public Property t_discountProperty() As Double
        Get
            Return t_discount
        End Get
        Set(value As Double)
            t_discount = value
        End Set
    End Property

    Public Property onlineDateProperty() As String
        Get
            Return onlineDate
        End Get
        Set(value As String)
            onlineDate = value
        End Set
    End Property

    Public Property IDProperty() As Integer
        Get
            Return ID
        End Get
        Set(value As Integer)
            ID = value
        End Set
    End Property

    Public Property onlineOrderIDProperty() As Integer
        Get
            Return onlineOrderID
        End Get
        Set(value As Integer)
            onlineOrderID = value
        End Set
    End Property

    Public Property customerIDProperty() As Integer
        Get
            Return customerID
        End Get
        Set(value As Integer)
            customerID = value
        End Set
    End Property

    Public Property t_pickupOrDeliveryProperty() As Integer
        Get
            Return t_pickupOrDelivery
        End Get
        Set(value As Integer)
            t_pickupOrDelivery = value
        End Set
    End Property

    Public Property t_etaProperty() As String
        Get
            Return t_eta
        End Get
        Set(value As String)
            t_eta = value
        End Set
    End Property

    Public Property t_firstnameProperty() As String
        Get
            Return t_firstname
        End Get
        Set(value As String)
            t_firstname = value
        End Set
    End Property

    Public Property t_lastnameProperty() As String
        Get
            Return t_lastname
        End Get
        Set(value As String)
            t_lastname = value
        End Set
    End Property

    Public Property t_emailProperty() As String
        Get
            Return t_email
        End Get
        Set(value As String)
            t_email = value
        End Set
    End Property

    Public Property t_mobileProperty() As String
        Get
            Return t_mobile
        End Get
        Set(value As String)
            t_mobile = value
        End Set
    End Property

    Public Property t_companyProperty() As String
        Get
            Return t_company
        End Get
        Set(value As String)
            t_company = value
        End Set
    End Property

    Public Property t_line1Property() As String
        Get
            Return t_line1
        End Get
        Set(value As String)
            t_line1 = value
        End Set
    End Property

    Public Property t_line2Property() As String
        Get
            Return t_line2
        End Get
        Set(value As String)
            t_line2 = value
        End Set
    End Property

    Public Property t_suburbProperty() As String
        Get
            Return t_suburb
        End Get
        Set(value As String)
            t_suburb = value
        End Set
    End Property

    Public Property t_notesProperty() As String
        Get
            Return t_notes
        End Get
        Set(value As String)
            t_notes = value
        End Set
    End Property

    Public Property t_paidProperty() As String
        Get
            Return t_paid
        End Get
        Set(value As String)
            t_paid = value
        End Set
    End Property

    Public Property t_subTotalProperty() As Double
        Get
            Return t_subTotal
        End Get
        Set(value As Double)
            t_subTotal = value
        End Set
    End Property

    Public Property t_deliveryProperty() As Double
        Get
            Return t_delivery
        End Get
        Set(value As Double)
            t_delivery = value
        End Set
    End Property

    Public Property t_totalProperty() As Double
        Get
            Return t_total
        End Get
        Set(value As Double)
            t_total = value
        End Set
    End Property

    Public Property t_delivery_yearProperty() As Integer
        Get
            Return t_delivery_year
        End Get
        Set(value As Integer)
            t_delivery_year = value
        End Set
    End Property

    Public Property t_delivery_monthProperty() As Integer
        Get
            Return t_delivery_month
        End Get
        Set(value As Integer)
            t_delivery_month = value
        End Set
    End Property

    Public Property t_delivery_dayProperty() As Integer
        Get
            Return t_delivery_day
        End Get
        Set(value As Integer)
            t_delivery_day = value
        End Set
    End Property

    Public Property t_delivery_hourProperty() As Integer
        Get
            Return t_delivery_hour
        End Get
        Set(value As Integer)
            t_delivery_hour = value
        End Set
    End Property

    Public Property t_delivery_minuteProperty() As Integer
        Get
            Return t_delivery_minute
        End Get
        Set(value As Integer)
            t_delivery_minute = value
        End Set
    End Property

    Public Property t_isProcessedInStoreProperty() As Integer
        Get
            Return t_isProcessedInStore
        End Get
        Set(value As Integer)
            t_isProcessedInStore = value
        End Set
    End Property


    ''' <summary>
    ''' All fields start at their defaults: 0 for numbers and Nothing for strings.
    ''' </summary>
    Public Sub New()

    End Sub
    Public Sub New(ByVal ID As Integer)


    End Sub
End Class
End Namespace
