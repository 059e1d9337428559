Namespace DTO.KitchenDisplay
''' <summary>
''' One docket sent to a kitchen monitor (t_monitor), or shown in the printer preview.
''' </summary>
Public Class kitchenDisplayDTO

    ''' <summary>
    ''' The sent time is held as a String, while dateNow is a Date. The two are set separately, and
    ''' nothing keeps them consistent.
    ''' </summary>
    Private dateSent As String
    Public Property dateSentProperty() As String
        Get
            Return dateSent
        End Get
        Set(ByVal Value As String)
            dateSent = Value
        End Set
    End Property

    Private tableName As String
    Public Property tableNameProperty() As String
        Get
            Return tableName
        End Get
        Set(ByVal Value As String)
            tableName = Value
        End Set
    End Property

    Private orderItems As String
    Public Property orderItemsProperty() As String
        Get
            Return orderItems
        End Get
        Set(ByVal Value As String)
            orderItems = Value
        End Set
    End Property

    ''' <summary>
    ''' Order key. Nothing here makes it unique, so several dockets can share one order.
    ''' </summary>
    Private orderID As Integer
    Public Property orderIDProperty() As Integer
        Get
            Return orderID
        End Get
        Set(ByVal Value As Integer)
            orderID = Value
        End Set
    End Property

    Private staffName As String
    Public Property staffNameProperty() As String
        Get
            Return staffName
        End Get
        Set(ByVal Value As String)
            staffName = Value
        End Set
    End Property

    ''' <summary>
    ''' Date is a value type, so an unset object holds the default Date value, not Nothing.
    ''' </summary>
    Private dateNow As Date
    Public Property dateNowProperty() As Date
        Get
            Return dateNow
        End Get
        Set(ByVal Value As Date)
            dateNow = Value
        End Set
    End Property

    ''' <summary>
    ''' The monitor number is an Integer, and any value, including 0 or a negative, is accepted.
    ''' </summary>
    Private t_monitor As Integer
    Public Property t_monitorProperty() As Integer
        Get
            Return t_monitor
        End Get
        Set(ByVal Value As Integer)
            t_monitor = Value
        End Set
    End Property

End Class
End Namespace
