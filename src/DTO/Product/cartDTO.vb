Imports System.Web
Namespace DTO.Product
''' <summary>
''' One cart line. Price, quantity and total each come as a display string and a number held in
''' separate fields. Setting t_qty to 3 leaves t_qtyString unchanged, so callers update both.
''' </summary>
Public Class cartDTO

    ''' <summary>
    ''' The index defaults to 0, so an unset line and the first line share index 0.
    ''' </summary>
    Private t_index As Integer
    ''' <summary>
    ''' The barcode text and the byte array behind BarcodeByteProperty are stored apart. Setting one
    ''' leaves the other as it was, so a change to the barcode must go to both wherever both are
    ''' read.
    ''' </summary>
    Private t_barcode As String
    Private t_product As String
    ''' <summary>
    ''' The two display lines are independent free text; neither is derived from the product name or
    ''' from each other.
    ''' </summary>
    Private t_line1 As String
    Private t_line2 As String
    Private t_category As String
    ''' <summary>
    ''' Tax is kept as text like the display strings, so any arithmetic with it means parsing first;
    ''' text that is not a number makes Double.Parse throw, while Double.TryParse returns False.
    ''' </summary>
    Private t_tax As String
    ''' <summary>
    ''' The three display strings are never formatted from the numbers here; whatever the caller
    ''' stores, including Nothing, is exactly what a reader gets back.
    ''' </summary>
    Private t_sellingPriceString As String
    Private t_qtyString As String
    Private t_totalString As String
    ''' <summary>
    ''' The product ID is a String here but an Integer in other classes, so matching is text
    ''' matching: "01" and "1" differ.
    ''' </summary>
    Private t_productID As String
    ''' <summary>
    ''' Price is a binary Double, so decimal amounts are not exact: 0.1 + 0.2 gives
    ''' 0.30000000000000004. Sums over many lines should be rounded before they are shown or
    ''' compared.
    ''' </summary>
    Private t_sellingPrice As Double
    ''' <summary>
    ''' Quantity is a Double, so part quantities such as 2.5 fit. Total is never derived: with price
    ''' 4.00 and qty 2.5 it stays as set until the caller stores 10.00.
    ''' </summary>
    Private t_qty As Double
    ''' <summary>
    ''' Total accepts any Double, including negatives and values unrelated to price times quantity;
    ''' nothing here checks the three numbers against each other.
    ''' </summary>
    Private t_total As Double
    ''' <summary>
    ''' Through its property, this array is handed out and taken in as the same instance, so editing
    ''' its bytes anywhere changes this line.
    ''' </summary>
    Private barcodeByte As Byte()
    ''' <summary>
    ''' The picture is a plain String with no format check; what it holds is left entirely to the
    ''' code that sets it.
    ''' </summary>
    Private t_picture As String
    ''' <summary>
    ''' Ignore-stock is an integer flag that stays 0 until set.
    ''' </summary>
    Private t_ignoreStock As Integer

    ''' <summary>
    ''' Twenty independent integer slots, p1 to p20, exposed as P1_Property to P20_Property. Each
    ''' defaults to 0.
    ''' </summary>
    Private p1 As Integer
    Private p2 As Integer
    Private p3 As Integer
    Private p4 As Integer
    Private p5 As Integer
    Private p6 As Integer
    Private p7 As Integer
    Private p8 As Integer
    Private p9 As Integer
    Private p10 As Integer
    Private p11 As Integer
    Private p12 As Integer
    Private p13 As Integer
    Private p14 As Integer
    Private p15 As Integer
    Private p16 As Integer
    Private p17 As Integer
    Private p18 As Integer
    Private p19 As Integer
    Private p20 As Integer

    ''' <summary>
    ''' Getter and setter pass the reference through with no length check. Assigning Nothing leaves
    ''' the line with no bytes, and reading then returns Nothing.
    ''' </summary>
    Public Property BarcodeByteProperty() As Byte()
        Get
            Return barcodeByte
        End Get
        Set(value As Byte())
            barcodeByte = value
        End Set
    End Property
    ''' <summary>
    ''' Size and base are free text stored as given, so any comparison made on them depends on exact
    ''' spelling and case.
    ''' </summary>
    Private t_pizza_size As String
    Private t_pizza_Base As String
    ''' <summary>
    ''' The topping, additional topping and condiment lists start as Nothing, not empty. Assign New
    ''' List(Of String) before calling Add or reading Count, or a NullReferenceException is thrown.
    ''' </summary>
    Private t_pizza_toppings As List(Of String)
    Private t_pizza_additional_toppings As List(Of String)
    Private t_pizza_condiments As List(Of String)
    Private t_pizza_notes As String
    ''' <summary>
    ''' Extra charges are text, so any sum needs parsing first.
    ''' </summary>
    Private t_pizza_extra_charges As String
    ''' <summary>
    ''' t_itemCategory (Integer) and t_category (String) are separate fields that nothing keeps in
    ''' step.
    ''' </summary>
    Private t_itemCategory As Integer

    ''' <summary>
    ''' Each property in this class is a bare pass-through to its field, with no validation,
    ''' conversion or change notification, so keeping related fields consistent is the caller's job.
    ''' </summary>
    Public Property t_productProperty() As String
        Get
            Return t_product
        End Get
        Set(value As String)
            t_product = value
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


    Public Property t_sellingPriceStringProperty() As String
        Get
            Return t_sellingPriceString
        End Get
        Set(value As String)
            t_sellingPriceString = value
        End Set
    End Property


    Public Property t_qtyStringProperty() As String
        Get
            Return t_qtyString
        End Get
        Set(value As String)
            t_qtyString = value
        End Set
    End Property


    Public Property t_totalStringProperty() As String
        Get
            Return t_totalString
        End Get
        Set(value As String)
            t_totalString = value
        End Set
    End Property


    Public Property t_taxProperty() As String
        Get
            Return t_tax
        End Get
        Set(value As String)
            t_tax = value
        End Set
    End Property


    ''' <summary>
    ''' Any Integer is accepted, negatives included, and nothing checks that two lines in one cart
    ''' hold different indices.
    ''' </summary>
    Public Property t_indexProperty() As Integer
        Get
            Return t_index
        End Get
        Set(value As Integer)
            t_index = value
        End Set
    End Property


    Public Property t_categoryProperty() As String
        Get
            Return t_category
        End Get
        Set(value As String)
            t_category = value
        End Set
    End Property


    ''' <summary>
    ''' The ID is stored exactly as passed, with no trimming, so " 1" and "1" are also different
    ''' IDs.
    ''' </summary>
    Public Property t_productIDProperty() As String
        Get
            Return t_productID
        End Get
        Set(value As String)
            t_productID = value
        End Set
    End Property


    ''' <summary>
    ''' No rounding or sign check: zero, negative and fractional quantities all go in unchanged, and
    ''' neither total field is touched.
    ''' </summary>
    Public Property t_qtyProperty() As Double
        Get
            Return t_qty
        End Get
        Set(value As Double)
            t_qty = value
        End Set
    End Property


    ''' <summary>
    ''' Setting the price does not touch t_sellingPriceString or t_total. With qty 2 and a new price
    ''' of 3.00, the total still reads its old value until the caller sets 6.00.
    ''' </summary>
    Public Property t_sellingPriceProperty() As Double
        Get
            Return t_sellingPrice
        End Get
        Set(value As Double)
            t_sellingPrice = value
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


    Public Property t_barcodeProperty() As String
        Get
            Return t_barcode
        End Get
        Set(value As String)
            t_barcode = value
        End Set
    End Property


    Public Property t_pictureProperty() As String
        Get
            Return t_picture
        End Get
        Set(value As String)
            t_picture = value
        End Set
    End Property

    ''' <summary>
    ''' Any Integer is stored, not only 0 and 1, so code reading the flag decides how values such as
    ''' 2 or -1 are treated.
    ''' </summary>
    Public Property t_ignoreStockProperty() As Integer
        Get
            Return t_ignoreStock
        End Get
        Set(value As Integer)
            t_ignoreStock = value
        End Set
    End Property

    ''' <summary>
    ''' Leaves numbers at 0 and strings, lists and the byte array as Nothing.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Sub New(ByVal p12 As Integer, ByVal p11 As Integer, ByVal p10 As Integer, ByVal p9 As Integer, ByVal p8 As Integer, ByVal p7 As Integer, ByVal p6 As Integer, ByVal p5 As Integer, ByVal p4 As Integer, ByVal p3 As Integer, ByVal p2 As Integer, ByVal p1 As Integer, ByVal t_ignoreStock As Integer, ByVal t_picture As String, ByVal barcodeByte As Byte(), ByVal t_sellingPrice As Double, ByVal t_qty As Double, ByVal t_total As Double, ByVal t_line2 As String, ByVal t_line1 As String, ByVal t_productID As String, ByVal t_totalString As String, ByVal t_qtyString As String, ByVal t_sellingPriceString As String, ByVal t_tax As String, ByVal t_category As String, ByVal t_product As String, ByVal t_barcode As String, ByVal t_index As Integer)

    End Sub

    ''' <summary>
    ''' Each P property reads and writes only its own field; setting P1 leaves p2 to p20 unchanged,
    ''' and no value range is enforced.
    ''' </summary>
    Public Property P1_Property() As Integer
        Get
            Return p1
        End Get
        Set(value As Integer)
            p1 = value
        End Set
    End Property

    Public Property P2_Property() As Integer
        Get
            Return p2
        End Get
        Set(value As Integer)
            p2 = value
        End Set
    End Property

    Public Property P3_Property() As Integer
        Get
            Return p3
        End Get
        Set(value As Integer)
            p3 = value
        End Set
    End Property

    Public Property P4_Property() As Integer
        Get
            Return p4
        End Get
        Set(value As Integer)
            p4 = value
        End Set
    End Property

    Public Property P5_Property() As Integer
        Get
            Return p5
        End Get
        Set(value As Integer)
            p5 = value
        End Set
    End Property

    Public Property P6_Property() As Integer
        Get
            Return p6
        End Get
        Set(value As Integer)
            p6 = value
        End Set
    End Property

    Public Property P7_Property() As Integer
        Get
            Return p7
        End Get
        Set(value As Integer)
            p7 = value
        End Set
    End Property

    Public Property P8_Property() As Integer
        Get
            Return p8
        End Get
        Set(value As Integer)
            p8 = value
        End Set
    End Property

    Public Property P9_Property() As Integer
        Get
            Return p9
        End Get
        Set(value As Integer)
            p9 = value
        End Set
    End Property

    Public Property P10_Property() As Integer
        Get
            Return p10
        End Get
        Set(value As Integer)
            p10 = value
        End Set
    End Property

    Public Property P11_Property() As Integer
        Get
            Return p11
        End Get
        Set(value As Integer)
            p11 = value
        End Set
    End Property

    Public Property P12_Property() As Integer
        Get
            Return p12
        End Get
        Set(value As Integer)
            p12 = value
        End Set
    End Property
    Public Property t_pizza_sizeProperty() As String
        Get
            Return t_pizza_size
        End Get
        Set(value As String)
            t_pizza_size = value
        End Set
    End Property
    Public Property t_pizza_BaseProperty() As String
        Get
            Return t_pizza_Base
        End Get
        Set(value As String)
            t_pizza_Base = value
        End Set
    End Property
    ''' <summary>
    ''' The getter returns the stored list itself, so Add through it changes this line. Assigning
    ''' one list to two lines makes both share it, and a change through either shows in both.
    ''' </summary>
    Public Property t_pizza_toppingsProperty() As List(Of String)
        Get
            Return t_pizza_toppings
        End Get
        Set(value As List(Of String))
            t_pizza_toppings = value
        End Set
    End Property
    ''' <summary>
    ''' Same reference rules as the toppings list: no copy on get or set, and a list that was never
    ''' assigned reads as Nothing.
    ''' </summary>
    Public Property t_pizza_additional_toppingsProperty() As List(Of String)
        Get
            Return t_pizza_additional_toppings
        End Get
        Set(value As List(Of String))
            t_pizza_additional_toppings = value
        End Set
    End Property
    Public Property t_pizza_condimentsProperty() As List(Of String)
        Get
            Return t_pizza_condiments
        End Get
        Set(value As List(Of String))
            t_pizza_condiments = value
        End Set
    End Property
    ''' <summary>
    ''' Notes accept any String of any length; nothing here trims or limits it.
    ''' </summary>
    Public Property t_pizza_notesProperty() As String
        Get
            Return t_pizza_notes
        End Get
        Set(value As String)
            t_pizza_notes = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given. Parsing with Double.Parse follows the current culture, so text such as
    ''' "1,50" can read as a different number depending on the culture in effect.
    ''' </summary>
    Public Property t_pizza_extra_chargesProperty() As String
        Get
            Return t_pizza_extra_charges
        End Get
        Set(value As String)
            t_pizza_extra_charges = value
        End Set
    End Property

    Public Property t_itemCategoryProperty() As Integer
        Get
            Return t_itemCategory
        End Get
        Set(value As Integer)
            t_itemCategory = value
        End Set
    End Property


    ''' <summary>
    ''' P13 to P20 sit apart from P1 to P12 in declaration order but behave alike; where they are
    ''' declared has no effect on how they are read or written.
    ''' </summary>
    Public Property P13_Property() As Integer
        Get
            Return p13
        End Get
        Set(value As Integer)
            p13 = value
        End Set
    End Property

    Public Property P14_Property() As Integer
        Get
            Return p14
        End Get
        Set(value As Integer)
            p14 = value
        End Set
    End Property

    Public Property P15_Property() As Integer
        Get
            Return p15
        End Get
        Set(value As Integer)
            p15 = value
        End Set
    End Property

    Public Property P16_Property() As Integer
        Get
            Return p16
        End Get
        Set(value As Integer)
            p16 = value
        End Set
    End Property

    Public Property P17_Property() As Integer
        Get
            Return p17
        End Get
        Set(value As Integer)
            p17 = value
        End Set
    End Property

    Public Property P18_Property() As Integer
        Get
            Return p18
        End Get
        Set(value As Integer)
            p18 = value
        End Set
    End Property

    Public Property P19_Property() As Integer
        Get
            Return p19
        End Get
        Set(value As Integer)
            p19 = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last slot. There is no indexed access, so code that walks all slots must name
    ''' each of P1_Property to P20_Property in turn.
    ''' </summary>
    Public Property P20_Property() As Integer
        Get
            Return p20
        End Get
        Set(value As Integer)
            p20 = value
        End Set
    End Property
End Class
End Namespace
