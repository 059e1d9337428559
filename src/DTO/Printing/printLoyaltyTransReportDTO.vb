' printLoyaltyTransReportDTO holds one row's values (t_charge, t_invoice, t_total, t_date,
' t_charge_how, t_current) next to header values (t_businessName, t_abn, t_address, t_phone,
' createdBy, printingString). All of them are String except t_date, which is a Date. Properties
' pass straight through, so the header values live on each instance and must be set on every row
' object.
Namespace DTO.Printing

    Public Class printLoyaltyTransReportDTO

        Sub New()


        End Sub

        ''' <summary>
        ''' Neither constructor assigns a field, so instances are filled through the properties.
        ''' </summary>
        Sub New(ByVal t_discount As String, ByVal t_value_total As String, ByVal t_profit_total As String, ByVal t_quantity_total As String, ByVal t_paid_total As String, ByVal t_gst_total As String, ByVal t_product_total As String, ByVal t_value As String, ByVal t_profit As String, ByVal t_quantity As String, ByVal t_paid As String, ByVal t_gst As String, ByVal t_product As String, ByVal printingString As String, ByVal createdBy As String, ByVal t_phone As String, ByVal t_address As String, ByVal t_abn As String, ByVal t_businessName As String)


        End Sub


        ''' <summary>
        ''' The six fields from t_businessName to printingString are held per instance, so each row
        ''' object carries its own copy of them.
        ''' </summary>
        Private t_businessName As String

        Private t_abn As String

        Private t_address As String

        Private t_phone As String

        Private createdBy As String

        Private printingString As String

        Private t_charge As String

        Private t_invoice As String

        Private t_total As String

        ''' <summary>
        ''' t_date is a Date, the VB alias of DateTime, and starts at DateTime.MinValue, while the
        ''' other row fields are text.
        ''' </summary>
        Private t_date As Date

        Private t_charge_how As String

        Private t_current As String


        ''' <summary>
        ''' CreatedByProperty and PrintingStringProperty use the Property suffix like the t_
        ''' members, though the fields they wrap have no t_ prefix.
        ''' </summary>
        Public Property CreatedByProperty() As String
            Get
                Return createdBy
            End Get
            Set(ByVal value As String)
                createdBy = value
            End Set
        End Property

        Public Property PrintingStringProperty() As String
            Get
                Return printingString
            End Get
            Set(ByVal value As String)
                printingString = value
            End Set
        End Property


        Public Property t_abnProperty() As String
            Get
                Return t_abn
            End Get
            Set(ByVal value As String)
                t_abn = value
            End Set
        End Property

        Public Property t_addressProperty() As String
            Get
                Return t_address
            End Get
            Set(ByVal value As String)
                t_address = value
            End Set
        End Property


        Public Property t_businessNameProperty() As String
            Get
                Return t_businessName
            End Get
            Set(ByVal value As String)
                t_businessName = value
            End Set
        End Property


        Public Property t_phoneProperty() As String
            Get
                Return t_phone
            End Get
            Set(ByVal value As String)
                t_phone = value
            End Set
        End Property


        ''' <summary>
        ''' t_chargeProperty, t_totalProperty and t_currentProperty hold text that is never parsed,
        ''' so no arithmetic or rounding happens here.
        ''' </summary>
        Public Property t_chargeProperty() As String
            Get
                Return t_charge
            End Get
            Set(ByVal value As String)
                t_charge = value
            End Set
        End Property


        Public Property t_invoiceProperty() As String
            Get
                Return t_invoice
            End Get
            Set(ByVal value As String)
                t_invoice = value
            End Set
        End Property

        Public Property t_totalProperty() As String
            Get
                Return t_total
            End Get
            Set(ByVal value As String)
                t_total = value
            End Set
        End Property

        Public Property t_dateProperty() As Date
            Get
                Return t_date
            End Get
            Set(ByVal value As Date)
                t_date = value
            End Set
        End Property

        Public Property t_currentProperty() As String
            Get
                Return t_current
            End Get
            Set(ByVal value As String)
                t_current = value
            End Set
        End Property

        ''' <summary>
        ''' t_charge_howProperty is independent of t_chargeProperty, and setting one leaves the
        ''' other unchanged.
        ''' </summary>
        Public Property t_charge_howProperty() As String
            Get
                Return t_charge_how
            End Get
            Set(ByVal value As String)
                t_charge_how = value
            End Set
        End Property
    End Class
End Namespace
