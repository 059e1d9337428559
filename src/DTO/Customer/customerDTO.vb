' Four plain data holders for customer-related records. Each property only reads or overwrites one
' private field, with no validation, conversion or side effect. customerDTO keeps typed values
' (Integer keys, a Date, a Double discount) behind accessors ending in Property. customerExcel,
' customerStatement and customerUsualExportDTO store every value as String under
' underscore-separated names, so any formatting or parsing happens before assignment. The classes
' share no state and do not reference each other, so their properties can be set in any order.
Imports System.Web
Namespace DTO.Customer
Public Class customerDTO

    Private t_customerID As Integer
    Private t_company As String
    Private t_salut As String
    Private t_name As String
    Private t_surname As String
    ''' <summary>
    ''' Kept apart from t_name and t_surname: nothing here composes it from them, so each must be
    ''' set on its own.
    ''' </summary>
    Private t_customer_name As String
    Private t_phone As String
    Private t_mobile As String
    Private t_email As String
    ''' <summary>
    ''' The address lines, city, postcode, region and country all carry the _1 suffix, and this
    ''' class holds only this one address set.
    ''' </summary>
    Private t_add1_1 As String
    Private t_add2_1 As String
    Private t_add3_1 As String
    Private t_city_1 As String
    Private t_postcode_1 As String
    Private t_region_1 As String
    Private t_country_1 As String
    Private t_account As Integer
    ''' <summary>
    ''' Date is a value type, so this starts at Date.MinValue (1 January 0001) until assigned.
    ''' </summary>
    Private t_date As Date
    Private t_show As Integer
    Private t_loyaltyID As Integer
    ''' <summary>
    ''' Any Double is stored as given, including negatives; no range is checked.
    ''' </summary>
    Private t_loyaltyDiscount As Double

    ''' <summary>
    ''' These three Integers are neither derived from nor checked against t_date. Setting either
    ''' side leaves the other unchanged, and values such as month 13 or day 0 are accepted.
    ''' </summary>
    Private t_day As Integer
    Private t_month As Integer
    Private t_year As Integer

    ''' <summary>
    ''' Every accessor in this class is a direct pass-through, so Nothing and empty strings are
    ''' stored unchanged.
    ''' </summary>
    Public Property t_customerIDProperty() As Integer
        Get
            Return t_customerID
        End Get
        Set(value As Integer)
            t_customerID = value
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

    Public Property t_customer_nameProperty() As String
        Get
            Return t_customer_name
        End Get
        Set(value As String)
            t_customer_name = value
        End Set
    End Property

    Public Property t_nameProperty() As String
        Get
            Return t_name
        End Get
        Set(value As String)
            t_name = value
        End Set
    End Property

    Public Property t_surnameProperty() As String
        Get
            Return t_surname
        End Get
        Set(value As String)
            t_surname = value
        End Set
    End Property


    Public Property t_accountProperty() As Integer
        Get
            Return t_account
        End Get
        Set(value As Integer)
            t_account = value
        End Set
    End Property


    Public Property t_add1_1Property() As String
        Get
            Return t_add1_1
        End Get
        Set(value As String)
            t_add1_1 = value
        End Set
    End Property


    Public Property t_add2_1Property() As String
        Get
            Return t_add2_1
        End Get
        Set(value As String)
            t_add2_1 = value
        End Set
    End Property


    Public Property t_add3_1Property() As String
        Get
            Return t_add3_1
        End Get
        Set(value As String)
            t_add3_1 = value
        End Set
    End Property


    Public Property t_city_1Property() As String
        Get
            Return t_city_1
        End Get
        Set(value As String)
            t_city_1 = value
        End Set
    End Property


    Public Property t_postcode_1Property() As String
        Get
            Return t_postcode_1
        End Get
        Set(value As String)
            t_postcode_1 = value
        End Set
    End Property


    Public Property t_region_1Property() As String
        Get
            Return t_region_1
        End Get
        Set(value As String)
            t_region_1 = value
        End Set
    End Property


    Public Property t_country_1Property() As String
        Get
            Return t_country_1
        End Get
        Set(value As String)
            t_country_1 = value
        End Set
    End Property


    Public Property t_dateProperty() As Date
        Get
            Return t_date
        End Get
        Set(value As Date)
            t_date = value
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

    Public Property t_phoneProperty() As String
        Get
            Return t_phone
        End Get
        Set(value As String)
            t_phone = value
        End Set
    End Property

    Public Property t_salutProperty() As String
        Get
            Return t_salut
        End Get
        Set(value As String)
            t_salut = value
        End Set
    End Property

    Public Property t_dayProperty() As Integer
        Get
            Return t_day
        End Get
        Set(value As Integer)
            t_day = value
        End Set
    End Property
    Public Property t_monthProperty() As Integer
        Get
            Return t_month
        End Get
        Set(value As Integer)
            t_month = value
        End Set
    End Property
    Public Property t_yearProperty() As Integer
        Get
            Return t_year
        End Get
        Set(value As Integer)
            t_year = value
        End Set
    End Property

    Public Property t_loyaltyDiscountProperty() As Double
        Get
            Return t_loyaltyDiscount
        End Get
        Set(value As Double)
            t_loyaltyDiscount = value
        End Set
    End Property

    Public Property t_loyaltyIDProperty() As Integer
        Get
            Return t_loyaltyID
        End Get
        Set(value As Integer)
            t_loyaltyID = value
        End Set
    End Property

    Public Property t_showProperty() As Integer
        Get
            Return t_show
        End Get
        Set(value As Integer)
            t_show = value
        End Set
    End Property

    ''' <summary>
    ''' Leaves every field at its default: Nothing for strings, 0 for numbers and Date.MinValue for
    ''' the date. Values are then filled in through the properties.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Sub New(ByVal t_customerID As Integer, _
    ByVal t_salut As String, _
    ByVal t_name As String, _
    ByVal t_surname As String, _
    ByVal t_company As String, _
    ByVal t_add1 As String, _
    ByVal t_add2 As String, _
    ByVal t_add3 As String, _
    ByVal t_city As String, _
    ByVal t_postcode As String, _
    ByVal t_region As String, _
    ByVal t_country As String, _
    ByVal t_phone As String, _
    ByVal t_fax As String, _
    ByVal t_mobile As String, _
    ByVal t_email As String, _
    ByVal t_add1_1 As String, _
    ByVal t_add2_1 As String, _
    ByVal t_add3_1 As String, _
    ByVal t_city_1 As String, _
    ByVal t_postcode_1 As String, _
    ByVal t_region_1 As String, _
    ByVal t_country_1 As String, _
    ByVal t_account As Integer, _
    ByVal t_date As Date,
    ByVal t_show As Integer)

    End Sub

End Class

''' <summary>
''' Every field is a String, including date of birth, points and owings. A value such as "12.50" is
''' therefore kept exactly as text and is never parsed or checked.
''' </summary>
Public Class customerExcel
    Private t_name As String
    Private t_surname As String
    Private t_email As String
    Private t_mobile As String
    Private t_card_no As String
    Private t_dob As String
    Private t_usuals As String
    Private t_points As String
    Private t_date As String
    Private t_owing As String

    Public Property Name() As String
        Get
            Return t_name
        End Get
        Set(value As String)
            t_name = value
        End Set
    End Property


    Public Property Surname() As String
        Get
            Return t_surname
        End Get
        Set(value As String)
            t_surname = value
        End Set
    End Property
    Public Property Email() As String
        Get
            Return t_email
        End Get
        Set(value As String)
            t_email = value
        End Set
    End Property

    Public Property Mobile() As String
        Get
            Return t_mobile
        End Get
        Set(value As String)
            t_mobile = value
        End Set
    End Property

    ''' <summary>
    ''' Accepts any text, since no date format is enforced.
    ''' </summary>
    Public Property Date_Of_Birth() As String
        Get
            Return t_dob
        End Get
        Set(value As String)
            t_dob = value
        End Set
    End Property
    Public Property Date_Created() As String
        Get
            Return t_date
        End Get
        Set(value As String)
            t_date = value
        End Set
    End Property

    Public Property Card_Number() As String
        Get
            Return t_card_no
        End Get
        Set(value As String)
            t_card_no = value
        End Set
    End Property

    Public Property Points() As String
        Get
            Return t_points
        End Get
        Set(value As String)
            t_points = value
        End Set
    End Property

    Public Property Usuals() As String
        Get
            Return t_usuals
        End Get
        Set(value As String)
            t_usuals = value
        End Set
    End Property

    ''' <summary>
    ''' Backed by t_owing, so the property name and field name differ.
    ''' </summary>
    Public Property Owings() As String
        Get
            Return t_owing
        End Get
        Set(value As String)
            t_owing = value
        End Set
    End Property
    ''' <summary>
    ''' All fields start as Nothing.
    ''' </summary>
    Public Sub New()

    End Sub
    Public Sub New(ByVal t_date As String)



    End Sub

End Class


''' <summary>
''' Holds one statement line with all amounts as text. Total is not derived from Quantity, Price and
''' GST: a row with Quantity "2", Price "5.00" and GST "1.00" keeps whatever Total was assigned, or
''' Nothing if none was.
''' </summary>
Public Class customerStatement
    Private t_date As String
    Private t_invoice As String
    Private t_qty As String
    Private t_itemID As String
    Private t_description As String
    Private t_price As String
    Private t_gst As String
    Private t_total As String

    ''' <summary>
    ''' Backed by the String t_date, so the text is stored exactly as assigned.
    ''' </summary>
    Public Property Date_Of_Invoice() As String
        Get
            Return t_date
        End Get
        Set(value As String)
            t_date = value
        End Set
    End Property

    Public Property Invoice() As String
        Get
            Return t_invoice
        End Get
        Set(value As String)
            t_invoice = value
        End Set
    End Property
    Public Property Item_Description() As String
        Get
            Return t_description
        End Get
        Set(value As String)
            t_description = value
        End Set
    End Property
    Public Property Item_ID() As String
        Get
            Return t_itemID
        End Get
        Set(value As String)
            t_itemID = value
        End Set
    End Property

    Public Property Price() As String
        Get
            Return t_price
        End Get
        Set(value As String)
            t_price = value
        End Set
    End Property
    Public Property Quantity() As String
        Get
            Return t_qty
        End Get
        Set(value As String)
            t_qty = value
        End Set
    End Property

    Public Property GST() As String
        Get
            Return t_gst
        End Get
        Set(value As String)
            t_gst = value
        End Set
    End Property
    Public Property Total() As String
        Get
            Return t_total
        End Get
        Set(value As String)
            t_total = value
        End Set
    End Property
    Public Sub New()

    End Sub
    Public Sub New(ByVal t_date As String)



    End Sub

End Class


''' <summary>
''' Pairs a customer key with a description, both as String, unlike the Integer t_customerID in
''' customerDTO; no conversion between the two happens here.
''' </summary>
Public Class customerUsualExportDTO
    Private t_customerID As String
    Private t_dsca As String
    Public Property Customer_ID() As String
        Get
            Return t_customerID
        End Get
        Set(value As String)
            t_customerID = value
        End Set
    End Property
    ''' <summary>
    ''' Backed by t_dsca.
    ''' </summary>
    Public Property Description() As String
        Get
            Return t_dsca
        End Get
        Set(value As String)
            t_dsca = value
        End Set
    End Property
    Public Sub New()

    End Sub
    Public Sub New(ByVal ID As String)



    End Sub

End Class
End Namespace
