' tableCartDTO holds one cart line. Its values are t_product text, a Double quantity t_qana, text
' t_total, an Integer t_orderID, text t_dsca, Doubles t_amta, t_tax and t_copr, and text
' t_amtaIncGST. It also has eight Integer printer fields: t_sendToPrinter, t_sentToPrinterBar,
' t_sentToPrinterPizza and t_printerA to t_printerE. Each property reads or writes one field with
' no checks, so no amount is computed from another and no printer field affects another.
Namespace DTO.Product
    Public Class tableCartDTO

        ''' <summary>
        ''' Neither constructor assigns a field, so every value starts at its default (0, 0.0 or
        ''' Nothing).
        ''' </summary>
        Sub New(ByVal t_index As Integer)

        End Sub

        Sub New()

        End Sub

        Private t_product As String

        ''' <summary>
        ''' t_qana is a Double, so 0.5 is kept exactly, while a value like 0.1 is stored as its
        ''' nearest binary approximation.
        ''' </summary>
        Private t_qana As Double

        ''' <summary>
        ''' t_total is text and separate from the Double t_amta: with t_qana 2 and t_amta 5.0,
        ''' t_total stays Nothing until set.
        ''' </summary>
        Private t_total As String

        Private t_orderID As Integer

        Private t_dsca As String

        ''' <summary>
        ''' t_amta, t_tax and t_copr are independent Doubles, and t_amtaIncGST is not recalculated
        ''' when t_amta or t_tax changes.
        ''' </summary>
        Private t_amta As Double

        Private t_tax As Double

        Private t_copr As Double

        ''' <summary>
        ''' The eight printer fields are Integers with no range check, so a caller can store 0, 1 or
        ''' any other value, and all of them start at 0.
        ''' </summary>
        Private t_sendToPrinter As Integer

        ''' <summary>
        ''' t_sentToPrinterBar and t_sentToPrinterPizza use "sent" while t_sendToPrinter uses
        ''' "send", and all three are distinct fields.
        ''' </summary>
        Private t_sentToPrinterBar As Integer

        Private t_sentToPrinterPizza As Integer

        Private t_printerA As Integer

        Private t_printerB As Integer

        Private t_printerC As Integer

        Private t_printerD As Integer

        Private t_printerE As Integer

        ''' <summary>
        ''' t_amtaIncGST is text, so its format is fixed by whoever sets it.
        ''' </summary>
        Private t_amtaIncGST As String

        Public Property t_productProperty() As String
            Get
                Return t_product
            End Get
            Set(ByVal value As String)
                t_product = value
            End Set
        End Property

        Public Property t_qanaProperty() As Double
            Get
                Return t_qana
            End Get
            Set(ByVal value As Double)
                t_qana = value
            End Set

        End Property

        Public Property t_totalProperty() As String
            Get
                Return t_total
            End Get
            Set(ByVal value As String)
                t_total = value
            End Set
        End Property

        Public Property t_orderIDProperty() As Integer
            Get
                Return t_orderID
            End Get
            Set(ByVal value As Integer)
                t_orderID = value
            End Set
        End Property

        Public Property t_dscaProperty() As String
            Get
                Return t_dsca
            End Get
            Set(ByVal value As String)
                t_dsca = value
            End Set
        End Property

        Public Property t_amtaProperty() As Double
            Get
                Return t_amta
            End Get
            Set(ByVal value As Double)
                t_amta = value
            End Set
        End Property

        Public Property t_taxProperty() As Double
            Get
                Return t_tax
            End Get
            Set(ByVal value As Double)
                t_tax = value
            End Set
        End Property

        Public Property t_coprProperty() As Double
            Get
                Return t_copr
            End Get
            Set(ByVal value As Double)
                t_copr = value
            End Set
        End Property

        ''' <summary>
        ''' t_sendToPrinterProperty reads and writes only t_sendToPrinter, leaving the lettered
        ''' printer fields unaffected.
        ''' </summary>
        Public Property t_sendToPrinterProperty() As Integer
            Get
                Return t_sendToPrinter
            End Get
            Set(ByVal value As Integer)
                t_sendToPrinter = value
            End Set
        End Property

        ''' <summary>
        ''' This property name and the next one begin with a capital T, unlike their fields, but VB
        ''' lookup ignores case, so t_sentToPrinterBarProperty in VB code also resolves here.
        ''' </summary>
        Public Property T_sentToPrinterBarProperty() As Integer
            Get
                Return t_sentToPrinterBar
            End Get
            Set(ByVal value As Integer)
                t_sentToPrinterBar = value
            End Set
        End Property

        Public Property T_sentToPrinterPizzaProperty() As Integer
            Get
                Return t_sentToPrinterPizza
            End Get
            Set(ByVal value As Integer)
                t_sentToPrinterPizza = value
            End Set
        End Property

        ''' <summary>
        ''' t_printerAProperty through t_printerEProperty each map to their own lettered field.
        ''' </summary>
        Public Property t_printerAProperty() As Integer
            Get
                Return t_printerA
            End Get
            Set(ByVal value As Integer)
                t_printerA = value
            End Set
        End Property

        Public Property t_printerBProperty() As Integer
            Get
                Return t_printerB
            End Get
            Set(ByVal value As Integer)
                t_printerB = value
            End Set
        End Property

        Public Property t_printerCProperty() As Integer
            Get
                Return t_printerC
            End Get
            Set(ByVal value As Integer)
                t_printerC = value
            End Set
        End Property

        Public Property t_printerDProperty() As Integer
            Get
                Return t_printerD
            End Get
            Set(ByVal value As Integer)
                t_printerD = value
            End Set
        End Property

        Public Property t_printerEProperty() As Integer
            Get
                Return t_printerE
            End Get
            Set(ByVal value As Integer)
                t_printerE = value
            End Set
        End Property


        ''' <summary>
        ''' t_amtaIncGSTProperty returns the stored text, or Nothing when it was never set.
        ''' </summary>
        Public Property t_amtaIncGSTProperty() As String
            Get
                Return t_amtaIncGST
            End Get
            Set(ByVal value As String)
                t_amtaIncGST = value
            End Set
        End Property
    End Class
End Namespace
