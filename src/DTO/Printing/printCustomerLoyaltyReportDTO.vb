' printCustomerLoyaltyReportDTO holds one report row of six text values: invoice, customer ID,
' customer name, date, action and amount. Everything is String, so IDs, dates and amounts keep
' whatever format the caller produced and are never parsed here.
Namespace DTO.Printing
    Public Class printCustomerLoyaltyReportDTO

        Sub New()

        End Sub

        ''' <summary>
        ''' Neither constructor assigns a field, so every property reads Nothing until set.
        ''' </summary>
        Sub New(ByVal t_name As String)


        End Sub

        Private t_invoice As String

        Private t_customerID As String

        Private t_customer As String

        Private t_date As String

        Private t_action As String

        Private t_amount As String

        Public Property Invoice() As String
            Get
                Return t_invoice
            End Get
            Set(ByVal value As String)
                t_invoice = value
            End Set
        End Property

        ''' <summary>
        ''' Customer_ID is text even though it names an identifier, so "007" and "7" stay distinct
        ''' values.
        ''' </summary>
        Public Property Customer_ID() As String
            Get
                Return t_customerID
            End Get
            Set(ByVal value As String)
                t_customerID = value
            End Set
        End Property


        Public Property Customer() As String
            Get
                Return t_customer
            End Get
            Set(ByVal value As String)
                t_customer = value
            End Set
        End Property

        ''' <summary>
        ''' Date is a VB keyword, so the name Date_ can be used without brackets; it holds t_date as
        ''' text, not as a Date.
        ''' </summary>
        Public Property Date_() As String
            Get
                Return t_date
            End Get
            Set(ByVal value As String)
                t_date = value
            End Set
        End Property

        Public Property Action() As String
            Get
                Return t_action
            End Get
            Set(ByVal value As String)
                t_action = value
            End Set
        End Property

        Public Property Amount() As String
            Get
                Return t_amount
            End Get
            Set(ByVal value As String)
                t_amount = value
            End Set
        End Property
    End Class
End Namespace
