Namespace DTO.Order
''' <summary>
''' One order line. P1_ to P20_ are the per-printer flags kept in orderItemsTemp; the printer
''' letters and sent flags say where the line still has to print.
''' </summary>
Public Class orderItemsDTO

    ''' <summary>
    ''' Order ID of the header this line belongs to. It has the same Integer type as
    ''' orderDTO.t_orderIDProperty, but the class holds no reference to the header object itself.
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
    ''' Product ID, which defaults to 0 when the line is built without one.
    ''' </summary>
    Private t_productID As Integer
    Public Property t_productIDProperty() As Integer
        Get
            Return t_productID
        End Get
        Set(ByVal Value As Integer)
            t_productID = Value
        End Set
    End Property

    ''' <summary>
    ''' t_dsca is free text, and the class puts no length limit on it.
    ''' </summary>
    Private t_dsca As String
    Public Property t_dscaProperty() As String
        Get
            Return t_dsca
        End Get
        Set(ByVal Value As String)
            t_dsca = Value
        End Set
    End Property

    ''' <summary>
    ''' t_qana is a Double, so it can hold fractional values such as 0.5 as well as whole numbers.
    ''' </summary>
    Private t_qana As Double
    Public Property t_qanaProperty() As Double
        Get
            Return t_qana
        End Get
        Set(ByVal Value As Double)
            t_qana = Value
        End Set
    End Property

    ''' <summary>
    ''' t_amta and t_copr are separate Doubles. No code here multiplies t_qana by either one, so no
    ''' line total is derived in this class.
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
    ''' Kept apart from the amounts above and never applied to them by this class.
    ''' </summary>
    Private t_tax As Double
    Public Property t_taxProperty() As Double
        Get
            Return t_tax
        End Get
        Set(ByVal Value As Double)
            t_tax = Value
        End Set
    End Property

    ''' <summary>
    ''' A String, not a Double, so the amount including GST is held as ready text. It does not
    ''' change when t_amta or t_tax change.
    ''' </summary>
    Private t_amtaIncGst_ As String
    Public Property t_amtaIncGst_Property() As String
        Get
            Return t_amtaIncGst_
        End Get
        Set(ByVal Value As String)
            t_amtaIncGst_ = Value
        End Set
    End Property

    ''' <summary>
    ''' Category as an Integer ID, which defaults to 0.
    ''' </summary>
    Private t_itemCategory As Integer
    Public Property t_itemCategoryProperty() As Integer
        Get
            Return t_itemCategory
        End Get
        Set(ByVal Value As Integer)
            t_itemCategory = Value
        End Set
    End Property

    ''' <summary>
    ''' t_sendToPrinter is an Integer set independently of the two sent flags and the five printer
    ''' letters below.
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

    ''' <summary>
    ''' The bar and pizza sent flags are two separate Integers, so marking one leaves the other as
    ''' it was.
    ''' </summary>
    Private T_sentToPrinterBar As Integer
    Public Property T_sentToPrinterBarProperty() As Integer
        Get
            Return T_sentToPrinterBar
        End Get
        Set(ByVal Value As Integer)
            T_sentToPrinterBar = Value
        End Set
    End Property

    Private T_sentToPrinterPizza As Integer
    Public Property T_sentToPrinterPizzaProperty() As Integer
        Get
            Return T_sentToPrinterPizza
        End Get
        Set(ByVal Value As Integer)
            T_sentToPrinterPizza = Value
        End Set
    End Property

    ''' <summary>
    ''' The printer letters A to E are each their own Integer. Nothing here requires exactly one of
    ''' them to be set, so a line can carry several.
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
    ''' P1_ through P20_ are twenty separate Integer fields, each with its own property and no array
    ''' behind them. Adding another printer therefore means adding another field and property pair.
    ''' </summary>
    Private P1_ As Integer
    Public Property P1_Property() As Integer
        Get
            Return P1_
        End Get
        Set(ByVal Value As Integer)
            P1_ = Value
        End Set
    End Property

    Private P2_ As Integer
    Public Property P2_Property() As Integer
        Get
            Return P2_
        End Get
        Set(ByVal Value As Integer)
            P2_ = Value
        End Set
    End Property

    Private P3_ As Integer
    Public Property P3_Property() As Integer
        Get
            Return P3_
        End Get
        Set(ByVal Value As Integer)
            P3_ = Value
        End Set
    End Property

    Private P4_ As Integer
    Public Property P4_Property() As Integer
        Get
            Return P4_
        End Get
        Set(ByVal Value As Integer)
            P4_ = Value
        End Set
    End Property

    Private P5_ As Integer
    Public Property P5_Property() As Integer
        Get
            Return P5_
        End Get
        Set(ByVal Value As Integer)
            P5_ = Value
        End Set
    End Property

    ''' <summary>
    ''' Every P flag defaults to 0, so a newly created line starts with all twenty printer flags at
    ''' 0.
    ''' </summary>
    Private P6_ As Integer
    Public Property P6_Property() As Integer
        Get
            Return P6_
        End Get
        Set(ByVal Value As Integer)
            P6_ = Value
        End Set
    End Property

    Private P7_ As Integer
    Public Property P7_Property() As Integer
        Get
            Return P7_
        End Get
        Set(ByVal Value As Integer)
            P7_ = Value
        End Set
    End Property

    Private P8_ As Integer
    Public Property P8_Property() As Integer
        Get
            Return P8_
        End Get
        Set(ByVal Value As Integer)
            P8_ = Value
        End Set
    End Property

    Private P9_ As Integer
    Public Property P9_Property() As Integer
        Get
            Return P9_
        End Get
        Set(ByVal Value As Integer)
            P9_ = Value
        End Set
    End Property

    Private P10_ As Integer
    Public Property P10_Property() As Integer
        Get
            Return P10_
        End Get
        Set(ByVal Value As Integer)
            P10_ = Value
        End Set
    End Property

    ''' <summary>
    ''' The P flags are independent of t_printerA to t_printerE, so setting P11_ changes no printer
    ''' letter.
    ''' </summary>
    Private P11_ As Integer
    Public Property P11_Property() As Integer
        Get
            Return P11_
        End Get
        Set(ByVal Value As Integer)
            P11_ = Value
        End Set
    End Property

    Private P12_ As Integer
    Public Property P12_Property() As Integer
        Get
            Return P12_
        End Get
        Set(ByVal Value As Integer)
            P12_ = Value
        End Set
    End Property

    Private P13_ As Integer
    Public Property P13_Property() As Integer
        Get
            Return P13_
        End Get
        Set(ByVal Value As Integer)
            P13_ = Value
        End Set
    End Property

    Private P14_ As Integer
    Public Property P14_Property() As Integer
        Get
            Return P14_
        End Get
        Set(ByVal Value As Integer)
            P14_ = Value
        End Set
    End Property

    Private P15_ As Integer
    Public Property P15_Property() As Integer
        Get
            Return P15_
        End Get
        Set(ByVal Value As Integer)
            P15_ = Value
        End Set
    End Property

    ''' <summary>
    ''' Each setter writes only its own field. For example, assigning P16_Property leaves P15_ and
    ''' P17_ unchanged.
    ''' </summary>
    Private P16_ As Integer
    Public Property P16_Property() As Integer
        Get
            Return P16_
        End Get
        Set(ByVal Value As Integer)
            P16_ = Value
        End Set
    End Property

    Private P17_ As Integer
    Public Property P17_Property() As Integer
        Get
            Return P17_
        End Get
        Set(ByVal Value As Integer)
            P17_ = Value
        End Set
    End Property

    Private P18_ As Integer
    Public Property P18_Property() As Integer
        Get
            Return P18_
        End Get
        Set(ByVal Value As Integer)
            P18_ = Value
        End Set
    End Property

    Private P19_ As Integer
    Public Property P19_Property() As Integer
        Get
            Return P19_
        End Get
        Set(ByVal Value As Integer)
            P19_ = Value
        End Set
    End Property

    ''' <summary>
    ''' P20_ is the last of the twenty. The property names differ only by their number, so the flag
    ''' for the seventh printer is P7_Property.
    ''' </summary>
    Private P20_ As Integer
    Public Property P20_Property() As Integer
        Get
            Return P20_
        End Get
        Set(ByVal Value As Integer)
            P20_ = Value
        End Set
    End Property

End Class
End Namespace
