Namespace DTO.Order
''' <summary>
''' One open table or takeaway order on the floor plan, with the minutes since it was sent.
''' </summary>
Public Class openOrders

    ''' <summary>
    ''' Text label of the table or takeaway, Nothing until set, because the class has no constructor
    ''' that gives it a value.
    ''' </summary>
    Private TableName As String
    Public Property TableNameProperty() As String
        Get
            Return TableName
        End Get
        Set(ByVal Value As String)
            TableName = Value
        End Set
    End Property

    ''' <summary>
    ''' Held as an Integer, so only whole minutes fit here.
    ''' </summary>
    Private MinuteDifference As Integer
    Public Property MinuteDifferenceProperty() As Integer
        Get
            Return MinuteDifference
        End Get
        Set(ByVal Value As Integer)
            MinuteDifference = Value
        End Set
    End Property

    ''' <summary>
    ''' OrderID and theOrderID are two separate strings, and setting one leaves the other unchanged.
    ''' </summary>
    Private OrderID As String
    Public Property OrderIDProperty() As String
        Get
            Return OrderID
        End Get
        Set(ByVal Value As String)
            OrderID = Value
        End Set
    End Property

    Private theOrderID As String
    Public Property theOrderIDProperty() As String
        Get
            Return theOrderID
        End Get
        Set(ByVal Value As String)
            theOrderID = Value
        End Set
    End Property

    ''' <summary>
    ''' Held as an Integer rather than a Boolean, so it defaults to 0 and its setter accepts any
    ''' number, not only 0 or 1.
    ''' </summary>
    Private isPrinted As Integer
    Public Property isPrintedProperty() As Integer
        Get
            Return isPrinted
        End Get
        Set(ByVal Value As Integer)
            isPrinted = Value
        End Set
    End Property

End Class
End Namespace
