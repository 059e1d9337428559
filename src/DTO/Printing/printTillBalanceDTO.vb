' Holds the text for a till balance printout: the business header, plus transactions,
' sessionOpened, reportString, paymentType, expected, t_total and cashDrawer. Each private field
' has exactly one property, which stores and returns the value unchanged. Every field is a String,
' so counts, money and times arrive already formatted. Nothing compares the expected amount with
' the drawer amount or the total, so any difference has to be worked out and written by the
' caller.
Namespace DTO.Printing
''' <summary>
''' This class serves as a DTO for the smallPrinting Functions
''' </summary>
Public Class printTillBalanceDTO

    ''' <summary>
    ''' These business header fields are the same as in the other printing DTOs, and each is Nothing
    ''' until it is set.
    ''' </summary>
    Private t_businessName As String
    Private t_abn As String
    Private t_address As String
    Private t_phone As String

    ''' <summary>
    ''' The transaction count is stored as text, so "0" and an unset Nothing stay distinct.
    ''' </summary>
    Private transactions As String
    ''' <summary>
    ''' sessionOpened is a string, not a Date. Its format is whatever the caller writes.
    ''' </summary>
    Private sessionOpened As String
    ''' <summary>
    ''' reportString carries a prepared block of report text that is kept whole.
    ''' </summary>
    Private reportString As String
    Private paymentType As String
    ''' <summary>
    ''' expected, t_total and cashDrawer are separate values that are not checked against each
    ''' other. For example, expected "200.00" and cashDrawer "195.00" are simply stored, and no
    ''' shortfall is computed.
    ''' </summary>
    Private expected As String
    Private t_total As String
    Private cashDrawer As String

    Public Sub New()
        'just for initialisation
    End Sub

    Public Sub New(ByVal cashDrawer As String, ByVal t_total As String, ByVal expected As String, ByVal paymentType As String, ByVal reportString As String, ByVal sessionOpened As String, ByVal transactions As String, ByVal t_phone As String, ByVal t_address As String, ByVal t_abn As String, ByVal t_businessName As String)

    End Sub

    Public Property ExpectedProperty() As String
        Get
            Return Me.expected
        End Get
        Set(ByVal value As String)
            Me.expected = value
        End Set
    End Property

    Public Property PaymentTypeProperty() As String
        Get
            Return Me.paymentType
        End Get
        Set(ByVal value As String)
            Me.paymentType = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the report text unchanged, including its line breaks and spacing.
    ''' </summary>
    Public Property ReportStringProperty() As String
        Get
            Return Me.reportString
        End Get
        Set(ByVal value As String)
            Me.reportString = value
        End Set
    End Property

    Public Property SessionOpenedProperty() As String
        Get
            Return Me.sessionOpened
        End Get
        Set(ByVal value As String)
            Me.sessionOpened = value
        End Set
    End Property

    Public Property t_abnProperty() As String
        Get
            Return Me.t_abn
        End Get
        Set(ByVal value As String)
            Me.t_abn = value
        End Set
    End Property

    Public Property t_addressProperty() As String
        Get
            Return Me.t_address
        End Get
        Set(ByVal value As String)
            Me.t_address = value
        End Set
    End Property

    Public Property t_businessNameProperty() As String
        Get
            Return Me.t_businessName
        End Get
        Set(ByVal value As String)
            Me.t_businessName = value
        End Set
    End Property

    Public Property t_phoneProperty() As String
        Get
            Return Me.t_phone
        End Get
        Set(ByVal value As String)
            Me.t_phone = value
        End Set
    End Property

    ''' <summary>
    ''' The total is returned exactly as set and is not a sum of the other amounts.
    ''' </summary>
    Public Property t_totalProperty() As String
        Get
            Return Me.t_total
        End Get
        Set(ByVal value As String)
            Me.t_total = value
        End Set
    End Property

    Public Property TransactionsProperty() As String
        Get
            Return Me.transactions
        End Get
        Set(ByVal value As String)
            Me.transactions = value
        End Set
    End Property

    ''' <summary>
    ''' The drawer amount is stored independently of ExpectedProperty.
    ''' </summary>
    Public Property CashDrawerProperty() As String
        Get
            Return Me.cashDrawer
        End Get
        Set(ByVal value As String)
            Me.cashDrawer = value
        End Set
    End Property

  
End Class
End Namespace
