Namespace DTO.SimplyTouchForTakeaway
''' <summary>
''' The till options (options table) and the names of the printers and cash drawer.
''' </summary>
Public Class optionsDTO

    ''' <summary>
    ''' The flags here are plain Integers: each reads 0 on a new object, and nothing limits them to
    ''' 0 or 1.
    ''' </summary>
    Private t_isTakeout As Integer
    Public Property t_isTakeoutProperty() As Integer
        Get
            Return t_isTakeout
        End Get
        Set(ByVal Value As Integer)
            t_isTakeout = Value
        End Set
    End Property

    ''' <summary>
    ''' This is stored independently of isTyroProperty, and nothing here stops both being set at
    ''' once.
    ''' </summary>
    Private isPCEftpos As Integer
    Public Property isPCEftposProperty() As Integer
        Get
            Return isPCEftpos
        End Get
        Set(ByVal Value As Integer)
            isPCEftpos = Value
        End Set
    End Property

    Private customerDisplay As Integer
    Public Property customerDisplayProperty() As Integer
        Get
            Return customerDisplay
        End Get
        Set(ByVal Value As Integer)
            customerDisplay = Value
        End Set
    End Property

    Private reLogout As Integer
    Public Property reLogoutProperty() As Integer
        Get
            Return reLogout
        End Get
        Set(ByVal Value As Integer)
            reLogout = Value
        End Set
    End Property

    Private alwaysPrint As Integer
    Public Property alwaysPrintProperty() As Integer
        Get
            Return alwaysPrint
        End Get
        Set(ByVal Value As Integer)
            alwaysPrint = Value
        End Set
    End Property

    Private staffDiscountNote As Integer
    Public Property staffDiscountNoteProperty() As Integer
        Get
            Return staffDiscountNote
        End Get
        Set(ByVal Value As Integer)
            staffDiscountNote = Value
        End Set
    End Property

    Private isTyro As Integer
    Public Property isTyroProperty() As Integer
        Get
            Return isTyro
        End Get
        Set(ByVal Value As Integer)
            isTyro = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the only String among the flags. When unset it is Nothing, which VB's = treats as
    ''' equal to an empty string.
    ''' </summary>
    Private t_pass As String
    Public Property t_passProperty() As String
        Get
            Return t_pass
        End Get
        Set(ByVal Value As String)
            t_pass = Value
        End Set
    End Property

    ''' <summary>
    ''' This is independent of outOfStockReminderProperty; each one is set and read on its own.
    ''' </summary>
    Private stockReminder As Integer
    Public Property stockReminderProperty() As Integer
        Get
            Return stockReminder
        End Get
        Set(ByVal Value As Integer)
            stockReminder = Value
        End Set
    End Property

    Private outOfStockReminder As Integer
    Public Property outOfStockReminderProperty() As Integer
        Get
            Return outOfStockReminder
        End Get
        Set(ByVal Value As Integer)
            outOfStockReminder = Value
        End Set
    End Property

    ''' <summary>
    ''' Printer and drawer names are Strings that read Nothing until set. If one is passed to
    ''' RawPrinterHelper, Nothing and "" both send the job to the default queue, because VB compares
    ''' Nothing equal to "" there. Any double quotes in the name are stripped.
    ''' </summary>
    Private T_printerName As String
    Public Property T_printerNameProperty() As String
        Get
            Return T_printerName
        End Get
        Set(ByVal Value As String)
            T_printerName = Value
        End Set
    End Property

    Private T_sentToPrinterBar As String
    Public Property T_sentToPrinterBarProperty() As String
        Get
            Return T_sentToPrinterBar
        End Get
        Set(ByVal Value As String)
            T_sentToPrinterBar = Value
        End Set
    End Property

    Private T_sentToPrinterPizza As String
    Public Property T_sentToPrinterPizzaProperty() As String
        Get
            Return T_sentToPrinterPizza
        End Get
        Set(ByVal Value As String)
            T_sentToPrinterPizza = Value
        End Set
    End Property

    Private T_cashDrawer As String
    Public Property T_cashDrawerProperty() As String
        Get
            Return T_cashDrawer
        End Get
        Set(ByVal Value As String)
            T_cashDrawer = Value
        End Set
    End Property

    ''' <summary>
    ''' The five lettered printers, A to E, are separate fields rather than a list, so code that
    ''' chooses among them must map each letter to its own property.
    ''' </summary>
    Private t_printerA As String
    Public Property t_printerAProperty() As String
        Get
            Return t_printerA
        End Get
        Set(ByVal Value As String)
            t_printerA = Value
        End Set
    End Property

    Private t_printerB As String
    Public Property t_printerBProperty() As String
        Get
            Return t_printerB
        End Get
        Set(ByVal Value As String)
            t_printerB = Value
        End Set
    End Property

    Private t_printerC As String
    Public Property t_printerCProperty() As String
        Get
            Return t_printerC
        End Get
        Set(ByVal Value As String)
            t_printerC = Value
        End Set
    End Property

    Private t_printerD As String
    Public Property t_printerDProperty() As String
        Get
            Return t_printerD
        End Get
        Set(ByVal Value As String)
            t_printerD = Value
        End Set
    End Property

    Private t_printerE As String
    Public Property t_printerEProperty() As String
        Get
            Return t_printerE
        End Get
        Set(ByVal Value As String)
            t_printerE = Value
        End Set
    End Property

End Class
End Namespace
