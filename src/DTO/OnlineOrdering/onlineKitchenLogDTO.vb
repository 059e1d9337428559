Namespace DTO.OnlineOrdering
''' <summary>
''' One line of an online order as shown in the online kitchen logs, with the printer it went to.
''' </summary>
Public Class onlineKitchenLogDTO

    ''' <summary>
    ''' Key of the online order. Several lines can share it, so on its own it does not single out
    ''' one line.
    ''' </summary>
    Private onlineOrderID As Integer
    Public Property onlineOrderIDProperty() As Integer
        Get
            Return onlineOrderID
        End Get
        Set(ByVal Value As Integer)
            onlineOrderID = Value
        End Set
    End Property

    Private t_firstname As String
    Public Property t_firstnameProperty() As String
        Get
            Return t_firstname
        End Get
        Set(ByVal Value As String)
            t_firstname = Value
        End Set
    End Property

    Private t_notes As String
    Public Property t_notesProperty() As String
        Get
            Return t_notes
        End Get
        Set(ByVal Value As String)
            t_notes = Value
        End Set
    End Property

    ''' <summary>
    ''' This is an Integer code rather than a Boolean or an enum, so any Integer is accepted. What
    ''' each value means is not defined in this class.
    ''' </summary>
    Private t_pickupOrDelivery As Integer
    Public Property t_pickupOrDeliveryProperty() As Integer
        Get
            Return t_pickupOrDelivery
        End Get
        Set(ByVal Value As Integer)
            t_pickupOrDelivery = Value
        End Set
    End Property

    ''' <summary>
    ''' The extras are one String, not a list, and nothing here splits or checks it.
    ''' </summary>
    Private t_productExtras As String
    Public Property t_productExtrasProperty() As String
        Get
            Return t_productExtras
        End Get
        Set(ByVal Value As String)
            t_productExtras = Value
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

    ''' <summary>
    ''' The quantity is a Double, so part amounts are allowed and negatives are not rejected.
    ''' </summary>
    Private t_qty As Double
    Public Property t_qtyProperty() As Double
        Get
            Return t_qty
        End Get
        Set(ByVal Value As Double)
            t_qty = Value
        End Set
    End Property

    ''' <summary>
    ''' These flags are Integers, not Booleans, and their setters accept any value. Code that tests
    ''' them should compare against the exact value it expects rather than assume only 0 and 1 can
    ''' occur.
    ''' </summary>
    Private t_isPrinted As Integer
    Public Property t_isPrintedProperty() As Integer
        Get
            Return t_isPrinted
        End Get
        Set(ByVal Value As Integer)
            t_isPrinted = Value
        End Set
    End Property

    Private t_isProcessed As Integer
    Public Property t_isProcessedProperty() As Integer
        Get
            Return t_isProcessed
        End Get
        Set(ByVal Value As Integer)
            t_isProcessed = Value
        End Set
    End Property

    ''' <summary>
    ''' The order time and the ETA are text, so nothing checks their format, and comparisons on them
    ''' go by character.
    ''' </summary>
    Private t_onlineDate As String
    Public Property t_onlineDateProperty() As String
        Get
            Return t_onlineDate
        End Get
        Set(ByVal Value As String)
            t_onlineDate = Value
        End Set
    End Property

    Private t_eta As String
    Public Property t_etaProperty() As String
        Get
            Return t_eta
        End Get
        Set(ByVal Value As String)
            t_eta = Value
        End Set
    End Property

    ''' <summary>
    ''' Printer key as an Integer. It is 0 until set, which looks the same as a printer with ID 0.
    ''' </summary>
    Private t_printerID As Integer
    Public Property t_printerIDProperty() As Integer
        Get
            Return t_printerID
        End Get
        Set(ByVal Value As Integer)
            t_printerID = Value
        End Set
    End Property

End Class
End Namespace
