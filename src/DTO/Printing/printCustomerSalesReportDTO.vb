' printCustomerSalesReportDTO holds one row of six text values: name, surname, email, phone,
' mobile and total. Each property maps to the t_ field of the same name. Because Total is text
' like the contact fields, any sum across rows needs the caller to parse it.
Namespace DTO.Printing
    Public Class printCustomerSalesReportDTO

        Sub New()

        End Sub

        ''' <summary>
        ''' Neither constructor assigns a field, so t_name stays Nothing until Name is set.
        ''' </summary>
        Sub New(ByVal t_name As String)


        End Sub

        Private t_name As String

        Private t_surname As String

        Private t_email As String

        Private t_phone As String

        Private t_mobile As String

        ''' <summary>
        ''' t_total is a String, so "10" and "10.00" are stored as different text.
        ''' </summary>
        Private t_total As String


        Public Property Name() As String
            Get
                Return t_name
            End Get
            Set(ByVal value As String)
                t_name = value
            End Set
        End Property

        Public Property Surname() As String
            Get
                Return t_surname
            End Get
            Set(ByVal value As String)
                t_surname = value
            End Set
        End Property

        Public Property Email() As String
            Get
                Return t_email
            End Get
            Set(ByVal value As String)
                t_email = value
            End Set
        End Property

        Public Property Phone() As String
            Get
                Return t_phone
            End Get
            Set(ByVal value As String)
                t_phone = value
            End Set
        End Property

        Public Property Mobile() As String
            Get
                Return t_mobile
            End Get
            Set(ByVal value As String)
                t_mobile = value
            End Set
        End Property

        Public Property Total() As String
            Get
                Return t_total
            End Get
            Set(ByVal value As String)
                t_total = value
            End Set
        End Property

    End Class
End Namespace
