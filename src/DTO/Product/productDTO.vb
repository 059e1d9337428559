' Defines product records. productBarcodeSearch pairs an id, barcode and name; productDTO carries
' the full set of prices, tax values, stock settings, printer flags and display options. Both are
' plain property bags: values are set one property at a time, and each starts at its type default.
' The only member that converts a value is t_halfProperty, which exposes a String field as a
' Double.
Namespace DTO.Product

''' <summary>
''' Small lookup row holding an id, barcode and product name, without prices or stock.
''' </summary>
Public Class productBarcodeSearch

#Region "CONSTRUCTOR"
    Public Sub New()
    End Sub
    Sub New(ByVal ID As Integer)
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

    ''' <summary>
    ''' The barcode is String, so leading zeros such as "0012" are kept, which an Integer would
    ''' drop.
    ''' </summary>
    Private t_barcode As String
    Public Property t_barcodeProperty() As String
        Get
            Return t_barcode
        End Get
        Set(ByVal Value As String)
            t_barcode = Value
        End Set
    End Property

    Private t_product As String
    Public Property t_productProperty() As String
        Get
            Return t_product
        End Get
        Set(ByVal Value As String)
            t_product = Value
        End Set
    End Property

End Class

''' <summary>
''' Full product record. Prices come in ExTax and IncTax pairs for the suffixes _c, _s, _h and
''' _takeouts, plus a lone t_IncTax_hh. None is computed from another or from the matching tax
''' member, so changing one price does not change its pair.
''' </summary>
Public Class productDTO

#Region "CONSTRUCTOR"
    Public Sub New()
    End Sub
    Sub New(ByVal t_sentToPrinterPizza As Integer, ByVal t_sentToPrinterBar As Integer, ByVal t_sentToPrinter As Integer, ByVal t_index As Integer, ByVal barcodeByte As Byte(), ByVal sellingPriceString As String, ByVal t_show As Integer, ByVal t_productID As Integer, ByVal t_product As String, ByVal t_barcode As String, ByVal t_line1 As String, ByVal t_line2 As String, ByVal t_category As String, ByVal t_location As String, ByVal t_stock As Integer, ByVal t_notify As Integer, ByVal t_Tax_c As Integer, ByVal t_ExTax_c As Double, ByVal t_IncTax_c As Double, ByVal t_Tax_s As Integer, ByVal t_ExTax_s As Double, ByVal t_IncTax_s As Double, ByVal t_picture As String, ByVal t_ignoreStock As Integer)

    End Sub
#End Region

    Private t_productID As Integer
    Public Property t_productIDProperty() As Integer
        Get
            Return t_productID
        End Get
        Set(ByVal Value As Integer)
            t_productID = Value
        End Set
    End Property

    Private t_product As String
    Public Property t_productProperty() As String
        Get
            Return t_product
        End Get
        Set(ByVal Value As String)
            t_product = Value
        End Set
    End Property

    Private t_category As String
    Public Property t_categoryProperty() As String
        Get
            Return t_category
        End Get
        Set(ByVal Value As String)
            t_category = Value
        End Set
    End Property

    ''' <summary>
    ''' A text price beside the Double price members. It is not kept in step with t_IncTax_s or any
    ''' other price.
    ''' </summary>
    Private sellingPriceString As String
    Public Property SellingPriceStringProperty() As String
        Get
            Return sellingPriceString
        End Get
        Set(ByVal Value As String)
            sellingPriceString = Value
        End Set
    End Property

    ''' <summary>
    ''' Integer stock. This class does not compare stock against t_notify or t_ignoreStock, and it
    ''' never decrements it.
    ''' </summary>
    Private t_stock As Integer
    Public Property t_stockProperty() As Integer
        Get
            Return t_stock
        End Get
        Set(ByVal Value As Integer)
            t_stock = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored as text, like productBarcodeSearch's barcode, so a value copies across without
    ''' conversion.
    ''' </summary>
    Private t_barcode As String
    Public Property t_barcodeProperty() As String
        Get
            Return t_barcode
        End Get
        Set(ByVal Value As String)
            t_barcode = Value
        End Set
    End Property

    Private t_line1 As String
    Public Property t_line1Property() As String
        Get
            Return t_line1
        End Get
        Set(ByVal Value As String)
            t_line1 = Value
        End Set
    End Property

    Private t_line2 As String
    Public Property t_line2Property() As String
        Get
            Return t_line2
        End Get
        Set(ByVal Value As String)
            t_line2 = Value
        End Set
    End Property

    ''' <summary>
    ''' Double, so a price such as 4.5 keeps its fraction; it is 0 when not set.
    ''' </summary>
    Private t_IncTax_s As Double
    Public Property t_IncTax_sProperty() As Double
        Get
            Return t_IncTax_s
        End Get
        Set(ByVal Value As Double)
            t_IncTax_s = Value
        End Set
    End Property

    Private t_ExTax_c As Double
    Public Property t_ExTax_cProperty() As Double
        Get
            Return t_ExTax_c
        End Get
        Set(ByVal Value As Double)
            t_ExTax_c = Value
        End Set
    End Property

    Private t_ExTax_s As Double
    Public Property t_ExTax_sProperty() As Double
        Get
            Return t_ExTax_s
        End Get
        Set(ByVal Value As Double)
            t_ExTax_s = Value
        End Set
    End Property

    Private t_ignoreStock As Integer
    Public Property t_ignoreStockProperty() As Integer
        Get
            Return t_ignoreStock
        End Get
        Set(ByVal Value As Integer)
            t_ignoreStock = Value
        End Set
    End Property

    Private t_IncTax_c As Double
    Public Property t_IncTax_cProperty() As Double
        Get
            Return t_IncTax_c
        End Get
        Set(ByVal Value As Double)
            t_IncTax_c = Value
        End Set
    End Property

    Private t_location As String
    Public Property t_locationProperty() As String
        Get
            Return t_location
        End Get
        Set(ByVal Value As String)
            t_location = Value
        End Set
    End Property

    Private t_notify As Integer
    Public Property t_notifyProperty() As Integer
        Get
            Return t_notify
        End Get
        Set(ByVal Value As Integer)
            t_notify = Value
        End Set
    End Property

    Private t_picture As String
    Public Property t_pictureProperty() As String
        Get
            Return t_picture
        End Get
        Set(ByVal Value As String)
            t_picture = Value
        End Set
    End Property

    ''' <summary>
    ''' t_Tax_c, t_Tax_s and t_Tax_h are Integer, while t_Tax_takeouts is Double. A fractional value
    ''' therefore fits only the takeouts member.
    ''' </summary>
    Private t_Tax_c As Integer
    Public Property t_Tax_cProperty() As Integer
        Get
            Return t_Tax_c
        End Get
        Set(ByVal Value As Integer)
            t_Tax_c = Value
        End Set
    End Property

    Private t_Tax_s As Integer
    Public Property t_Tax_sProperty() As Integer
        Get
            Return t_Tax_s
        End Get
        Set(ByVal Value As Integer)
            t_Tax_s = Value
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

    ''' <summary>
    ''' The getter returns the stored array itself, not a copy. A caller that changes its bytes
    ''' changes this object's data too, and the value is Nothing until set.
    ''' </summary>
    Private barcodeByte As Byte()
    Public Property barcodeByteProperty() As Byte()
        Get
            Return barcodeByte
        End Get
        Set(ByVal Value As Byte())
            barcodeByte = Value
        End Set
    End Property

    Private t_index As Integer
    Public Property t_indexProperty() As Integer
        Get
            Return t_index
        End Get
        Set(ByVal Value As Integer)
            t_index = Value
        End Set
    End Property

    ''' <summary>
    ''' Named t_sentToPrinter here but t_sendToPrinter in orderItemsFastDTO. Code moving a product
    ''' into an order line must map these names by hand.
    ''' </summary>
    Private t_sentToPrinter As Integer
    Public Property t_sentToPrinterProperty() As Integer
        Get
            Return t_sentToPrinter
        End Get
        Set(ByVal Value As Integer)
            t_sentToPrinter = Value
        End Set
    End Property

    Private t_sentToPrinterBar As Integer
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
    ''' An Integer id that is 0 when unset; the class does not tell 0 apart from an id actually
    ''' assigned.
    ''' </summary>
    Private t_popupID As Integer
    Public Property t_popupIDProperty() As Integer
        Get
            Return t_popupID
        End Get
        Set(ByVal Value As Integer)
            t_popupID = Value
        End Set
    End Property

    ''' <summary>
    ''' doNotDiscount, isPizza and the chk members are Integers, not Booleans. The class accepts any
    ''' value, such as 2, and leaves its meaning to callers.
    ''' </summary>
    Private doNotDiscount As Integer
    Public Property doNotDiscountProperty() As Integer
        Get
            Return doNotDiscount
        End Get
        Set(ByVal Value As Integer)
            doNotDiscount = Value
        End Set
    End Property

    ''' <summary>
    ''' chkA through chkE are five separate Integers, with no rule linking them.
    ''' </summary>
    Private chkA As Integer
    Public Property chkAProperty() As Integer
        Get
            Return chkA
        End Get
        Set(ByVal Value As Integer)
            chkA = Value
        End Set
    End Property

    Private chkB As Integer
    Public Property chkBProperty() As Integer
        Get
            Return chkB
        End Get
        Set(ByVal Value As Integer)
            chkB = Value
        End Set
    End Property

    Private chkC As Integer
    Public Property chkCProperty() As Integer
        Get
            Return chkC
        End Get
        Set(ByVal Value As Integer)
            chkC = Value
        End Set
    End Property


    Private chkD As Integer
    Public Property chkDProperty() As Integer
        Get
            Return chkD
        End Get
        Set(ByVal Value As Integer)
            chkD = Value
        End Set
    End Property

    Private chkE As Integer
    Public Property chkEProperty() As Integer
        Get
            Return chkE
        End Get
        Set(ByVal Value As Integer)
            chkE = Value
        End Set
    End Property

    Private isPizza As Integer
    Public Property isPizzaProperty() As Integer
        Get
            Return isPizza
        End Get
        Set(ByVal Value As Integer)
            isPizza = Value
        End Set
    End Property

    ''' <summary>
    ''' The field is String but the property is Double. With Option Strict off, VB converts on every
    ''' access using the current culture. Setting 1.5 stores "1.5", and reading turns it back into
    ''' 1.5. While the field is still Nothing, the property reads as 0.
    ''' </summary>
    Private t_half As String
    Public Property t_halfProperty() As Double
        Get
            Return t_half
        End Get
        Set(ByVal Value As Double)
            t_half = Value
        End Set
    End Property

    Private t_scale As Integer
    Public Property t_scaleProperty() As Integer
        Get
            Return t_scale
        End Get
        Set(ByVal Value As Integer)
            t_scale = Value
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

    ''' <summary>
    ''' Kept apart from t_product; neither is derived from or trimmed to the other here.
    ''' </summary>
    Private t_product_long As String
    Public Property t_product_longProperty() As String
        Get
            Return t_product_long
        End Get
        Set(ByVal Value As String)
            t_product_long = Value
        End Set
    End Property

    ''' <summary>
    ''' The _h members follow the _c and _s pattern of an Integer tax member with Double IncTax and
    ''' ExTax prices. t_IncTax_hh below has no ExTax partner.
    ''' </summary>
    Private t_Tax_h As Integer
    Public Property t_Tax_hProperty() As Integer
        Get
            Return t_Tax_h
        End Get
        Set(ByVal Value As Integer)
            t_Tax_h = Value
        End Set
    End Property

    Private t_IncTax_h As Double
    Public Property t_IncTax_hProperty() As Double
        Get
            Return t_IncTax_h
        End Get
        Set(ByVal Value As Double)
            t_IncTax_h = Value
        End Set
    End Property

    Private t_ExTax_h As Double
    Public Property t_ExTax_hProperty() As Double
        Get
            Return t_ExTax_h
        End Get
        Set(ByVal Value As Double)
            t_ExTax_h = Value
        End Set
    End Property

    Private t_IncTax_hh As Double
    Public Property t_IncTax_hhProperty() As Double
        Get
            Return t_IncTax_hh
        End Get
        Set(ByVal Value As Double)
            t_IncTax_hh = Value
        End Set
    End Property

    ''' <summary>
    ''' The takeouts set breaks that pattern by storing its tax member as Double.
    ''' </summary>
    Private t_Tax_takeouts As Double
    Public Property t_Tax_takeoutsProperty() As Double
        Get
            Return t_Tax_takeouts
        End Get
        Set(ByVal Value As Double)
            t_Tax_takeouts = Value
        End Set
    End Property

    Private t_ExTax_takeouts As Double
    Public Property t_ExTax_takeoutsProperty() As Double
        Get
            Return t_ExTax_takeouts
        End Get
        Set(ByVal Value As Double)
            t_ExTax_takeouts = Value
        End Set
    End Property

    Private t_IncTax_takeouts As Double
    Public Property t_IncTax_takeoutsProperty() As Double
        Get
            Return t_IncTax_takeouts
        End Get
        Set(ByVal Value As Double)
            t_IncTax_takeouts = Value
        End Set
    End Property

End Class
End Namespace
