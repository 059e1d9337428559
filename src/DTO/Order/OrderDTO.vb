' Carries order-related data (payments, partial payments, line items, table recall and a reprint
' list) as plain objects with private fields and public read-write properties. No member computes
' or validates anything. An object starts with type defaults (0 for numbers, Nothing for strings,
' DateTime.MinValue for dates), and each value is set by assigning its property. orderItemsFastDTO
' is the widest: it holds one line item together with many Integer flag members and order-level
' figures such as tips and order total.
Namespace DTO.Order
''' <summary>
''' Holds an order id, table name, total and remaining amount. The remaining amount is stored, not
''' derived: setting orderTotalProperty to 50 leaves OrderRemainingProperty at whatever it held,
''' which is 0 on a new object.
''' </summary>
Public Class paymentRestaurantDTO

#Region "Constructor"
    Public Sub New()
    End Sub
    Sub New(ByVal orderRemaining As Double, ByVal orderID As String, ByVal tableName As String, ByVal orderTotal As Double)

    End Sub
#End Region

    Private orderRemaining As Double
    Public Property OrderRemainingProperty() As Double
        Get
            Return orderRemaining
        End Get
        Set(ByVal Value As Double)
            orderRemaining = Value
        End Set
    End Property

    ''' <summary>
    ''' orderTotalProperty starts with a lower-case letter, unlike its siblings. VB name lookup
    ''' ignores case, so OrderTotalProperty resolves to this same property.
    ''' </summary>
    Private orderTotal As Double
    Public Property orderTotalProperty() As Double
        Get
            Return orderTotal
        End Get
        Set(ByVal Value As Double)
            orderTotal = Value
        End Set
    End Property

    ''' <summary>
    ''' The order id is String here, while paymentDTO, orderItemsFastDTO and reCallTableDTO keep it
    ''' as Integer. Moving a value between these classes needs a conversion.
    ''' </summary>
    Private orderID As String
    Public Property OrderIDProperty() As String
        Get
            Return orderID
        End Get
        Set(ByVal Value As String)
            orderID = Value
        End Set
    End Property

    Private tableName As String
    Public Property TableNameProperty() As String
        Get
            Return tableName
        End Get
        Set(ByVal Value As String)
            tableName = Value
        End Set
    End Property

End Class

''' <summary>
''' Two Integers that both start at 0, so a never-set object cannot be told apart from one
''' explicitly set to 0.
''' </summary>
Public Class partialPayDTO

#Region "CONSTRUCTOR"
    Public Sub New()
    End Sub
    Sub New(ByVal t_ID As Integer)

    End Sub
#End Region

    Private t_ID As Integer
    Public Property t_IDProperty() As Integer
        Get
            Return t_ID
        End Get
        Set(ByVal Value As Integer)
            t_ID = Value
        End Set
    End Property

    Private t_paidBy As Integer
    Public Property t_paidByProperty() As Integer
        Get
            Return t_paidBy
        End Get
        Set(ByVal Value As Integer)
            t_paidBy = Value
        End Set
    End Property

End Class

''' <summary>
''' One payment against an order. The paid date is kept twice, as t_datePaidProperty (DateTime) and
''' as t_datePaidStringProperty (String). Neither setter updates the other, so a caller that reads
''' both must set both.
''' </summary>
Public Class paymentDTO


#Region "CONSTRUCTOR"
    Public Sub New()
    End Sub
    Sub New(ByVal t_datePaidString As String, ByVal t_paymentMethod As String, ByVal t_ID As Integer, ByVal t_orderID As Integer, ByVal t_paid As Double, ByVal t_datePaid As Date)

    End Sub
#End Region

    Private t_ID As Integer
    Public Property t_IDProperty() As Integer
        Get
            Return t_ID
        End Get
        Set(ByVal Value As Integer)
            t_ID = Value
        End Set
    End Property

    Private t_orderID As Integer
    Public Property t_orderIDProperty() As Integer
        Get
            Return t_orderID
        End Get
        Set(ByVal Value As Integer)
            t_orderID = Value
        End Set
    End Property

    Private t_paymentMethod As String
    Public Property t_paymentMethodProperty() As String
        Get
            Return t_paymentMethod
        End Get
        Set(ByVal Value As String)
            t_paymentMethod = Value
        End Set
    End Property

    ''' <summary>
    ''' Unlike its siblings, this property drops the t_ prefix although its field is t_paid. Being
    ''' Double, it keeps cents, such as 12.5.
    ''' </summary>
    Private t_paid As Double
    Public Property paidProperty() As Double
        Get
            Return t_paid
        End Get
        Set(ByVal Value As Double)
            t_paid = Value
        End Set
    End Property

    Private t_datePaidString As String
    Public Property t_datePaidStringProperty() As String
        Get
            Return t_datePaidString
        End Get
        Set(ByVal Value As String)
            t_datePaidString = Value
        End Set
    End Property

    ''' <summary>
    ''' When never set, this reads as DateTime.MinValue, not the current time.
    ''' </summary>
    Private t_datePaid As DateTime
    Public Property t_datePaidProperty() As DateTime
        Get
            Return t_datePaid
        End Get
        Set(ByVal Value As DateTime)
            t_datePaid = Value
        End Set
    End Property

End Class

''' <summary>
''' One order line item that can also carry order-level figures: tips, order total, a partial-pay
''' value and a people count. It has no routing logic of its own. The send/sent printer members,
''' t_printerA to t_printerE, and P1 to P20 are plain Integers that start at 0 and change only when
''' assigned.
''' </summary>
Public Class orderItemsFastDTO


    Private t_orderID As Integer
    Public Property t_orderIDProperty() As Integer
        Get
            Return t_orderID
        End Get
        Set(ByVal Value As Integer)
            t_orderID = Value
        End Set
    End Property

    Private t_productID As Integer
    Public Property t_productIDProperty() As Integer
        Get
            Return t_productID
        End Get
        Set(ByVal Value As Integer)
            t_productID = Value
        End Set
    End Property

    Private t_dsca As String
    Public Property t_dscaProperty() As String
        Get
            Return t_dsca
        End Get
        Set(ByVal Value As String)
            t_dsca = Value
        End Set
    End Property

    Private t_qana As Double ' changed from int for kg scaling staf.
    Public Property t_qanaProperty() As Double
        Get
            Return t_qana
        End Get
        Set(ByVal Value As Double)
            t_qana = Value
        End Set
    End Property

    ''' <summary>
    ''' t_amta is Double, while t_amtaIncGst_Property below is String. Neither is computed from the
    ''' other or from t_tax.
    ''' </summary>
    Private t_amta As Double
    Public Property t_amtaProperty() As Double
        Get
            Return t_amta
        End Get
        Set(ByVal Value As Double)
            t_amta = Value
        End Set
    End Property

    Private t_tax As Double
    Public Property t_taxProperty() As Double
        Get
            Return t_tax
        End Get
        Set(ByVal Value As Double)
            t_tax = Value
        End Set
    End Property

    Private t_copr As Double
    Public Property t_coprProperty() As Double
        Get
            Return t_copr
        End Get
        Set(ByVal Value As Double)
            t_copr = Value
        End Set
    End Property
    ''' <summary>
    ''' The naming differs across members. This field and property use "send", while the bar and
    ''' pizza members use "sent", and productDTO calls its counterpart t_sentToPrinterProperty. Code
    ''' copying between the two classes must map these names by hand.
    ''' </summary>
    Private t_sendToPrinter As Integer
    Public Property t_sendToPrinterProperty() As Integer
        Get
            Return t_sendToPrinter
        End Get
        Set(ByVal Value As Integer)
            t_sendToPrinter = Value
        End Set
    End Property

    Private t_sentToPrinterBar As Integer
    ''' <summary>
    ''' The property begins with a capital T; because VB ignores case, t_sentToPrinterBarProperty
    ''' names the same member.
    ''' </summary>
    Public Property T_sentToPrinterBarProperty() As Integer
        Get
            Return t_sentToPrinterBar
        End Get
        Set(ByVal Value As Integer)
            t_sentToPrinterBar = Value
        End Set
    End Property


    Private t_sentToPrinterPizza As Integer
    Public Property T_sentToPrinterPizzaProperty() As Integer
        Get
            Return t_sentToPrinterPizza
        End Get
        Set(ByVal Value As Integer)
            t_sentToPrinterPizza = Value
        End Set
    End Property

    ''' <summary>
    ''' t_printerA through t_printerE are five independent Integers. The class enforces no relation
    ''' among them or with the send/sent printer members.
    ''' </summary>
    Private t_printerA As Integer
    Public Property t_printerAProperty() As Integer
        Get
            Return t_printerA
        End Get
        Set(ByVal Value As Integer)
            t_printerA = Value
        End Set
    End Property


    Private t_printerB As Integer
    Public Property t_printerBProperty() As Integer
        Get
            Return t_printerB
        End Get
        Set(ByVal Value As Integer)
            t_printerB = Value
        End Set
    End Property


    Private t_printerC As Integer
    Public Property t_printerCProperty() As Integer
        Get
            Return t_printerC
        End Get
        Set(ByVal Value As Integer)
            t_printerC = Value
        End Set
    End Property


    Private t_printerD As Integer
    Public Property t_printerDProperty() As Integer
        Get
            Return t_printerD
        End Get
        Set(ByVal Value As Integer)
            t_printerD = Value
        End Set
    End Property

    Private t_printerE As Integer
    Public Property t_printerEProperty() As Integer
        Get
            Return t_printerE
        End Get
        Set(ByVal Value As Integer)
            t_printerE = Value
        End Set
    End Property


    ''' <summary>
    ''' P1_Property through P12_Property form one run of Integer members. P13 to P20 follow further
    ''' down, after t_itemCategoryProperty, so the run is split in declaration order, but all twenty
    ''' behave alike.
    ''' </summary>
    Private p1 As Integer
    Public Property P1_Property() As Integer
        Get
            Return p1
        End Get
        Set(ByVal Value As Integer)
            p1 = Value
        End Set
    End Property

    Private p2 As Integer
    Public Property P2_Property() As Integer
        Get
            Return p2
        End Get
        Set(ByVal Value As Integer)
            p2 = Value
        End Set
    End Property

    Private p3 As Integer
    Public Property P3_Property() As Integer
        Get
            Return p3
        End Get
        Set(ByVal Value As Integer)
            p3 = Value
        End Set
    End Property

    Private p4 As Integer
    Public Property P4_Property() As Integer
        Get
            Return p4
        End Get
        Set(ByVal Value As Integer)
            p4 = Value
        End Set
    End Property


    Private p5 As Integer
    Public Property P5_Property() As Integer
        Get
            Return p5
        End Get
        Set(ByVal Value As Integer)
            p5 = Value
        End Set
    End Property

    Private p6 As Integer
    Public Property P6_Property() As Integer
        Get
            Return p6
        End Get
        Set(ByVal Value As Integer)
            p6 = Value
        End Set
    End Property

    Private p7 As Integer
    Public Property P7_Property() As Integer
        Get
            Return p7
        End Get
        Set(ByVal Value As Integer)
            p7 = Value
        End Set
    End Property

    Private p8 As Integer
    Public Property P8_Property() As Integer
        Get
            Return p8
        End Get
        Set(ByVal Value As Integer)
            p8 = Value
        End Set
    End Property


    Private p9 As Integer
    Public Property P9_Property() As Integer
        Get
            Return p9
        End Get
        Set(ByVal Value As Integer)
            p9 = Value
        End Set
    End Property

    Private p10 As Integer
    Public Property P10_Property() As Integer
        Get
            Return p10
        End Get
        Set(ByVal Value As Integer)
            p10 = Value
        End Set
    End Property

    Private p11 As Integer
    Public Property P11_Property() As Integer
        Get
            Return p11
        End Get
        Set(ByVal Value As Integer)
            p11 = Value
        End Set
    End Property

    Private p12 As Integer
    Public Property P12_Property() As Integer
        Get
            Return p12
        End Get
        Set(ByVal Value As Integer)
            p12 = Value
        End Set
    End Property

    ''' <summary>
    ''' Unlike t_amta, this amount is String. It holds whatever text the caller formats, for example
    ''' "11.00", and is never parsed here.
    ''' </summary>
    Private t_amtaIncGst As String
    Public Property t_amtaIncGst_Property() As String
        Get
            Return t_amtaIncGst
        End Get
        Set(ByVal Value As String)
            t_amtaIncGst = Value
        End Set
    End Property

    Private t_itemCategory As Integer
    Public Property t_itemCategoryProperty() As Integer
        Get
            Return t_itemCategory
        End Get
        Set(ByVal Value As Integer)
            t_itemCategory = Value
        End Set
    End Property

    Private p13 As Integer
    Public Property P13_Property() As Integer
        Get
            Return p13
        End Get
        Set(ByVal Value As Integer)
            p13 = Value
        End Set
    End Property

    Private p14 As Integer
    Public Property P14_Property() As Integer
        Get
            Return p14
        End Get
        Set(ByVal Value As Integer)
            p14 = Value
        End Set
    End Property

    Private p15 As Integer
    Public Property P15_Property() As Integer
        Get
            Return p15
        End Get
        Set(ByVal Value As Integer)
            p15 = Value
        End Set
    End Property

    Private p16 As Integer
    Public Property P16_Property() As Integer
        Get
            Return p16
        End Get
        Set(ByVal Value As Integer)
            p16 = Value
        End Set
    End Property


    Private p17 As Integer
    Public Property P17_Property() As Integer
        Get
            Return p17
        End Get
        Set(ByVal Value As Integer)
            p17 = Value
        End Set
    End Property

    Private p18 As Integer
    Public Property P18_Property() As Integer
        Get
            Return p18
        End Get
        Set(ByVal Value As Integer)
            p18 = Value
        End Set
    End Property

    Private p19 As Integer
    Public Property P19_Property() As Integer
        Get
            Return p19
        End Get
        Set(ByVal Value As Integer)
            p19 = Value
        End Set
    End Property

    Private p20 As Integer
    Public Property P20_Property() As Integer
        Get
            Return p20
        End Get
        Set(ByVal Value As Integer)
            p20 = Value
        End Set
    End Property

    ''' <summary>
    ''' theTips and t_orderTotal are Doubles that default to 0. They are stored independently of the
    ''' line amounts, so t_orderTotal_Property is not the sum of t_amta over lines unless the caller
    ''' makes it so.
    ''' </summary>
    Private theTips As Double
    Public Property theTips_Property() As Double
        Get
            Return theTips
        End Get
        Set(ByVal Value As Double)
            theTips = Value
        End Set
    End Property

    Private t_orderTotal As Double
    Public Property t_orderTotal_Property() As Double
        Get
            Return t_orderTotal
        End Get
        Set(ByVal Value As Double)
            t_orderTotal = Value
        End Set
    End Property

    ''' <summary>
    ''' An Integer rather than a Boolean, so callers may store any number here; a new object holds
    ''' 0.
    ''' </summary>
    Private partialPay As Integer
    Public Property partialPay_Property() As Integer
        Get
            Return partialPay
        End Get
        Set(ByVal Value As Integer)
            partialPay = Value
        End Set
    End Property

    Private numberOfPeople As Integer
    Public Property numberOfPeople_Property() As Integer
        Get
            Return numberOfPeople
        End Get
        Set(ByVal Value As Integer)
            numberOfPeople = Value
        End Set
    End Property

#Region "CONSTRUCTOR"
    Public Sub New()
    End Sub
    ''' <summary>
    ''' The parameters run from p12 down to p1, then through the printer, price and id members in
    ''' roughly reverse declaration order. A positional call must follow this list, not the order of
    ''' the properties above. The list has no slot for t_printerA to t_printerE, P13 to P20 or the
    ''' order-level members.
    ''' </summary>
    Sub New(ByVal p12 As Integer, _
           ByVal p11 As Integer, _
           ByVal p10 As Integer, _
           ByVal p9 As Integer, _
           ByVal p8 As Integer, _
           ByVal p7 As Integer, _
           ByVal p6 As Integer, _
           ByVal p5 As Integer, _
           ByVal p4 As Integer, _
           ByVal p3 As Integer, _
           ByVal p2 As Integer, _
           ByVal p1 As Integer, _
           ByVal t_sentToPrinterPizza As Integer, _
           ByVal t_sentToPrinterBar As Integer, _
           ByVal t_sendToPrinter As Integer, _
           ByVal t_tax As Double, _
           ByVal t_dsca As String, _
           ByVal t_qana As Double, _
           ByVal t_amta As Double, _
           ByVal t_copr As Double, _
           ByVal t_productID As Integer, _
           ByVal t_orderID As Integer)


    End Sub
#End Region

End Class

''' <summary>
''' Pairs an Integer order id with a table name and a Paid_How text. The order id here is Integer,
''' unlike the String OrderIDProperty of paymentRestaurantDTO.
''' </summary>
Public Class reCallTableDTO

#Region "CONSTRUCTOR"
    Public Sub New()
    End Sub
    Sub New(ByVal t_orderID As Integer, ByVal t_table As String)

    End Sub
#End Region

    Private t_orderID As Integer
    Public Property OrderID() As Integer
        Get
            Return t_orderID
        End Get
        Set(ByVal Value As Integer)
            t_orderID = Value
        End Set
    End Property

    Private t_table As String
    Public Property Table() As String
        Get
            Return t_table
        End Get
        Set(ByVal Value As String)
            t_table = Value
        End Set
    End Property

    ''' <summary>
    ''' Paid_How is not among the constructor parameters, and it is Nothing until set.
    ''' </summary>
    Private t_paidHow As String
    Public Property Paid_How() As String
        Get
            Return t_paidHow
        End Get
        Set(ByVal Value As String)
            t_paidHow = Value
        End Set
    End Property

End Class

''' <summary>
''' Reprint list row: an Integer id, staff and table text, a date kept as String, and an Integer
''' count.
''' </summary>
Public Class rePrintDTO

#Region "CONSTRUCTOR"
    Public Sub New()
    End Sub
    Sub New(ByVal ID As String)

    End Sub
#End Region

    Private ID As Integer
    Public Property IDProperty() As Integer
        Get
            Return ID
        End Get
        Set(ByVal Value As Integer)
            ID = Value
        End Set
    End Property

    Private t_staff As String
    Public Property t_staffProperty() As String
        Get
            Return t_staff
        End Get
        Set(ByVal Value As String)
            t_staff = Value
        End Set
    End Property

    Private t_table As String
    Public Property t_tableProperty() As String
        Get
            Return t_table
        End Get
        Set(ByVal Value As String)
            t_table = Value
        End Set
    End Property

    ''' <summary>
    ''' String, not Date, so no date parsing or validation happens here, and the text is kept
    ''' exactly as assigned.
    ''' </summary>
    Private t_date As String
    Public Property t_dateProperty() As String
        Get
            Return t_date
        End Get
        Set(ByVal Value As String)
            t_date = Value
        End Set
    End Property

    Private t_count As Integer
    Public Property t_countProperty() As Integer
        Get
            Return t_count
        End Get
        Set(ByVal Value As Integer)
            t_count = Value
        End Set
    End Property

End Class

End Namespace
