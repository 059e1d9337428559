Namespace DTO.KitchenDisplay
''' <summary>
''' One kitchenDisplay row as read back for the printer logs.
''' </summary>
Public Class kitchenDisplayGetDTO

    ''' <summary>
    ''' Row key, which kitchenDisplayDTO lacks. It is 0 on an object that was never given one.
    ''' </summary>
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
    ''' This is the same text-held time as in kitchenDisplayDTO, so comparisons on it go by
    ''' character.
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

    Private staffName As String
    Public Property staffNameProperty() As String
        Get
            Return staffName
        End Get
        Set(ByVal Value As String)
            staffName = Value
        End Set
    End Property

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
    ''' Here it is declared after dateNow, but in kitchenDisplayDTO it comes before staffName. Code
    ''' matching the two classes must go by property name, not position.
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

    ''' <summary>
    ''' This class has no t_monitor, and kitchenDisplayDTO has no kitchenNumber. Code that copies
    ''' between the two must map these fields itself. Any Integer is accepted.
    ''' </summary>
    Private kitchenNumber As Integer
    Public Property kitchenNumberProperty() As Integer
        Get
            Return kitchenNumber
        End Get
        Set(ByVal Value As Integer)
            kitchenNumber = Value
        End Set
    End Property

End Class
End Namespace
