Namespace DTO.KitchenDisplay
''' <summary>
''' One docket sent to a kitchen monitor.
''' </summary>
Public Class kitchenDisplayDTO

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

End Class
End Namespace
