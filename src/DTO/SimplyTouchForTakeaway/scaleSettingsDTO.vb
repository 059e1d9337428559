' Holds serial-port settings for a scale: an active value, port name, baud rate, data bits, stop
' bits, parity and read and write timeouts. Port name and baud rate are String fields. Data bits,
' stop bits, parity and both timeouts are Integer fields exposed as String properties, so every
' read and write of those five converts between text and number. The file then reopens DTO.Product
' for quick product rows, quick category rows and promotions, again as plain property bags.
Namespace DTO.SimplyTouchForTakeaway

Public Class scaleSettingsDTO

#Region "CONSTRUCTOR"
    Public Sub New()
    End Sub
    Sub New(ByVal isActive As Integer)

    End Sub
#End Region

    ''' <summary>
    ''' Integer, not Boolean, and 0 on a new object.
    ''' </summary>
    Private isActive As Integer
    Public Property isActiveProperty() As Integer
        Get
            Return isActive
        End Get
        Set(ByVal Value As Integer)
            isActive = Value
        End Set
    End Property

    Private t_portName As String
    Public Property t_portNameProperty() As String
        Get
            Return t_portName
        End Get
        Set(ByVal Value As String)
            t_portName = Value
        End Set
    End Property

    ''' <summary>
    ''' Kept as text and never parsed here, so "9600" and " 9600" are stored as different strings.
    ''' </summary>
    Private t_baudRate As String
    Public Property t_baudRateProperty() As String
        Get
            Return t_baudRate
        End Get
        Set(ByVal Value As String)
            t_baudRate = Value
        End Set
    End Property

    ''' <summary>
    ''' The field is Integer but the property is String. With Option Strict off, the setter converts
    ''' the text under VB rules: "8" stores 8, "7.5" rounds to the even integer 8, Nothing stores 0,
    ''' and non-numeric text throws InvalidCastException. The getter turns the number back into
    ''' text, so "08" reads back as "8".
    ''' </summary>
    Private t_dataBits As Integer
    Public Property t_dataBitsProperty() As String
        Get
            Return t_dataBits
        End Get
        Set(ByVal Value As String)
            t_dataBits = Value
        End Set
    End Property

    ''' <summary>
    ''' Uses the same text-to-Integer conversion as data bits. A fractional setting such as "1.5" is
    ''' rounded to 2 and reads back as "2".
    ''' </summary>
    Private t_stopBits As Integer
    Public Property t_stopBitsProperty() As String
        Get
            Return t_stopBits
        End Get
        Set(ByVal Value As String)
            t_stopBits = Value
        End Set
    End Property

    ''' <summary>
    ''' Parity is held as a number. A name such as "None" throws InvalidCastException on assignment;
    ''' only numeric text like "0" is accepted.
    ''' </summary>
    Private t_parity As Integer
    Public Property t_parityProperty() As String
        Get
            Return t_parity
        End Get
        Set(ByVal Value As String)
            t_parity = Value
        End Set
    End Property

    ''' <summary>
    ''' Timeouts go through the same conversion. "500" stores 500, while text beyond Integer range,
    ''' such as "3000000000", throws OverflowException.
    ''' </summary>
    Private t_readTimeout As Integer
    Public Property t_readTimeoutProperty() As String
        Get
            Return t_readTimeout
        End Get
        Set(ByVal Value As String)
            t_readTimeout = Value
        End Set
    End Property


    ''' <summary>
    ''' Matches the read timeout: Nothing stores 0, so an unset write timeout reads back as "0"
    ''' rather than Nothing.
    ''' </summary>
    Private t_writeTimeout As Integer
    Public Property t_writeTimeoutProperty() As String
        Get
            Return t_writeTimeout
        End Get
        Set(ByVal Value As String)
            t_writeTimeout = Value
        End Set
    End Property


End Class

End Namespace

Namespace DTO.Product

''' <summary>
''' One quick product entry: an id, a product id, a description, a picture, a colour kept as String,
''' and an Integer t_show value.
''' </summary>
Public Class quickProductsDTO

#Region "CONSTRUCTOR"
    Public Sub New()
    End Sub
    Sub New(ByVal ID As Integer, ByVal productID As Integer, ByVal description As String, ByVal picture As String, ByVal color As String, ByVal t_show As Integer)

    End Sub
#End Region

    ''' <summary>
    ''' Colour is text here, unlike popupDTO's Integer t_color, so moving a colour between them
    ''' needs a conversion.
    ''' </summary>
    Private color As String
    Public Property colorProperty() As String
        Get
            Return color
        End Get
        Set(ByVal Value As String)
            color = Value
        End Set
    End Property

    Private description As String
    Public Property descriptionProperty() As String
        Get
            Return description
        End Get
        Set(ByVal Value As String)
            description = Value
        End Set
    End Property

    Private ID As Integer
    Public Property IDProperty() As Integer
        Get
            Return ID
        End Get
        Set(ByVal Value As Integer)
            ID = Value
        End Set
    End Property

    Private picture As String
    Public Property pictureProperty() As String
        Get
            Return picture
        End Get
        Set(ByVal Value As String)
            picture = Value
        End Set
    End Property

    ''' <summary>
    ''' productID and ID are distinct Integers, both 0 when unset. Nothing here checks that
    ''' productID matches a product.
    ''' </summary>
    Private productID As Integer
    Public Property productIDProperty() As Integer
        Get
            Return productID
        End Get
        Set(ByVal Value As Integer)
            productID = Value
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

''' <summary>
''' Same shape as quickProductsDTO without the product id, picture or colour: an id, a category name
''' and an Integer t_show.
''' </summary>
Public Class quickCategoriesDTO

#Region "CONSTRUCTOR"
    Public Sub New()
    End Sub
    Sub New(ByVal ID As Integer, ByVal category As String, ByVal t_show As Integer)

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

    Private category As String
    Public Property categoryProperty() As String
        Get
            Return category
        End Get
        Set(ByVal Value As String)
            category = Value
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

''' <summary>
''' Promotion record with an Integer t_every, a category name, an Integer t_show, an id and a Date.
''' </summary>
Public Class promotionDTO

#Region "CONSTRUCTOR"
    Public Sub New()
    End Sub
    Sub New(ByVal t_every As Integer)

    End Sub
#End Region

    ''' <summary>
    ''' Backing field for IDProperty, which is declared further down after t_showProperty.
    ''' </summary>
    Private ID As Integer
    Private t_every As Integer
    Public Property t_everyProperty() As Integer
        Get
            Return t_every
        End Get
        Set(ByVal Value As Integer)
            t_every = Value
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

    Private t_show As Integer
    Public Property t_showProperty() As Integer
        Get
            Return t_show
        End Get
        Set(ByVal Value As Integer)
            t_show = Value
        End Set
    End Property

    Public Property IDProperty() As Integer
        Get
            Return ID
        End Get
        Set(ByVal Value As Integer)
            ID = Value
        End Set
    End Property

    ''' <summary>
    ''' A Date value, not text, which holds Date's minimum value when never set.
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

End Class
End Namespace
