' Holds the fields for a stock report printout: the business header, who created it, a prepared
' printingString, a product, Integer counts for jan, feb and mar, an Integer average, and a stock
' string. Each private field has exactly one property, which stores and returns the value
' unchanged, without range checks. The average is not worked out from the month counts, so the
' caller sets it directly. It carries a subset of the fields in printStockAllReportDTO, without
' category, supplier, price or cost.
Namespace DTO.Printing
''' <summary>
''' This class serves as a DTO for the smallPrinting Functions
''' </summary>
Public Class printStockReportDTO

    ''' <summary>
    ''' These business header fields are stored as given and are Nothing until they are set.
    ''' </summary>
    Private t_businessName As String
    Private t_abn As String
    Private t_address As String
    Private t_phone As String

    Private createdBy As String
    ''' <summary>
    ''' printingString holds a prepared block of report text that is kept whole.
    ''' </summary>
    Private printingString As String
    Private t_product As String
    ''' <summary>
    ''' The month counts are Integers that default to 0, so an unset month reads the same as a zero
    ''' count.
    ''' </summary>
    Private jan As Integer
    Private feb As Integer
    Private mar As Integer
    ''' <summary>
    ''' average is independent of jan, feb and mar. Setting jan=2, feb=4 and mar=6 leaves it at 0
    ''' until it is assigned, for example 4.
    ''' </summary>
    Private average As Integer
    ''' <summary>
    ''' Stock is a string and is not tied to the Integer month counts.
    ''' </summary>
    Private t_stock As String

    Public Sub New()
        'just for initialisation
    End Sub

    Public Sub New(ByVal t_stock As String, ByVal average As Integer, ByVal mar As Integer, ByVal feb As Integer, ByVal jan As Integer, ByVal t_product As String, ByVal printingString As String, ByVal createdBy As String, ByVal t_phone As String, ByVal t_address As String, ByVal t_abn As String, ByVal t_businessName As String)

    End Sub

    ''' <summary>
    ''' Takes any Integer, including negative values, and stores it without rounding or checks.
    ''' </summary>
    Public Property AverageProperty() As Integer
        Get
            Return average
        End Get
        Set(ByVal value As Integer)
            average = value
        End Set
    End Property

    Public Property CreatedByProperty() As String
        Get
            Return Me.createdBy
        End Get
        Set(ByVal value As String)
            Me.createdBy = value
        End Set
    End Property

    Public Property FebProperty() As Integer
        Get
            Return feb
        End Get
        Set(ByVal value As Integer)
            feb = value
        End Set
    End Property

    ''' <summary>
    ''' The getter's Me. qualifier and the setter's bare field name refer to the same jan field.
    ''' </summary>
    Public Property JanProperty() As Integer
        Get
            Return Me.jan
        End Get
        Set(ByVal value As Integer)
            jan = value
        End Set
    End Property

    Public Property MarProperty() As Integer
        Get
            Return Me.mar
        End Get
        Set(ByVal value As Integer)
            mar = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the prepared report text exactly as it was stored.
    ''' </summary>
    Public Property PrintingStringProperty() As String
        Get
            Return Me.printingString
        End Get
        Set(ByVal value As String)
            Me.printingString = value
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

    Public Property t_productProperty() As String
        Get
            Return Me.t_product
        End Get
        Set(ByVal value As String)
            Me.t_product = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the stock text unchanged. It is Nothing if it was never set.
    ''' </summary>
    Public Property t_stockProperty() As String
        Get
            Return t_stock
        End Get
        Set(ByVal value As String)
            t_stock = value
        End Set
    End Property

   
End Class
End Namespace
