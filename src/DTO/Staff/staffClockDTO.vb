' Two classes hold staff clock rows. staffClockDTO keeps typed values: an Integer t_staffID, text
' name and surname, a DateTime, an Integer t_in_out, text in and out times, and Double wages.
' staffClockDTOExcel keeps a similar row entirely as text, with separate date and time strings for
' in and out, t_hours exposed as Login_Time, and wages as text. No conversion exists between the
' two, so a caller filling one from the other formats each value itself.
Namespace DTO.Staff
    Public Class staffClockDTO

        Sub New()

        End Sub

        ''' <summary>
        ''' Neither constructor assigns a field, so values come from the property setters.
        ''' </summary>
        Sub New(ByVal t_staffID As Integer, ByVal t_staffName As String, ByVal t_date_in_string As String, ByVal t_date_out_string As String, ByVal t_hours As String)

        End Sub

        Private t_staffID As Integer

        Private t_staffName As String

        ''' <summary>
        ''' t_date is a single DateTime, while the in and out times are held separately as text in
        ''' Time_In and Time_Out.
        ''' </summary>
        Private t_date As DateTime

        ''' <summary>
        ''' t_in_out is an Integer with no range check, so any value is stored as given.
        ''' </summary>
        Private t_in_out As Integer

        Private t_staffSurname As String

        Private t_time_in_string As String

        Private t_time_out_string As String

        ''' <summary>
        ''' t_wages is a Double that is not computed from the times, and it is 0.0 until set.
        ''' </summary>
        Private t_wages As Double

        ''' <summary>
        ''' Surname maps to t_staffSurname, while the first name is reached through
        ''' t_staffNameProperty because this class has no Name property.
        ''' </summary>
        Public Property Surname() As String
            Get
                Return t_staffSurname
            End Get
            Set(ByVal value As String)
                t_staffSurname = value
            End Set
        End Property

        Public Property t_staffIDProperty() As Integer
            Get
                Return t_staffID
            End Get
            Set(ByVal value As Integer)
                t_staffID = value
            End Set
        End Property

        Public Property t_staffNameProperty() As String
            Get
                Return t_staffName
            End Get
            Set(ByVal value As String)
                t_staffName = value
            End Set
        End Property

        Public Property t_dateProperty() As DateTime
            Get
                Return t_date
            End Get
            Set(ByVal value As DateTime)
                t_date = value
            End Set
        End Property

        Public Property t_in_outProperty() As Integer
            Get
                Return t_in_out
            End Get
            Set(ByVal value As Integer)
                t_in_out = value
            End Set
        End Property

        ''' <summary>
        ''' Time_In and Time_Out return text as set, so they are never parsed or compared with
        ''' t_date.
        ''' </summary>
        Public Property Time_In() As String
            Get
                Return t_time_in_string
            End Get
            Set(ByVal value As String)
                t_time_in_string = value
            End Set
        End Property

        Public Property Time_Out() As String
            Get
                Return t_time_out_string
            End Get
            Set(ByVal value As String)
                t_time_out_string = value
            End Set
        End Property

        Public Property Wages() As Double
            Get
                Return t_wages
            End Get
            Set(ByVal value As Double)
                t_wages = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' staffClockDTOExcel has no staff ID and no in/out value, so it is a text-only view of a row.
    ''' </summary>
    Public Class staffClockDTOExcel

        Sub New()

        End Sub

        ''' <summary>
        ''' Neither constructor assigns a field.
        ''' </summary>
        Sub New(ByVal t_staffName As String, ByVal t_date_in_string As String, ByVal t_date_out_string As String, ByVal t_hours As String)

        End Sub

        Private t_staffName As String

        Private t_staffSurname As String

        Private t_date_in_string As String

        Private t_time_in_string As String

        Private t_date_out_string As String

        Private t_time_out_string As String

        ''' <summary>
        ''' t_hours is exposed as Login_Time; it is text and is not computed from the in and out
        ''' strings.
        ''' </summary>
        Private t_hours As String

        ''' <summary>
        ''' t_wages here is a String, unlike the Double of the same name in staffClockDTO, so the
        ''' caller chooses the text format.
        ''' </summary>
        Private t_wages As String

        Public Property Surname() As String
            Get
                Return t_staffSurname
            End Get
            Set(ByVal value As String)
                t_staffSurname = value
            End Set
        End Property

        Public Property Name() As String
            Get
                Return t_staffName
            End Get
            Set(ByVal value As String)
                t_staffName = value
            End Set
        End Property

        ''' <summary>
        ''' Date_In and Date_Out hold dates as text, apart from Time_In and Time_Out, so a shift
        ''' crossing midnight shows two different dates only if the caller writes them that way.
        ''' </summary>
        Public Property Date_In() As String
            Get
                Return t_date_in_string
            End Get
            Set(ByVal value As String)
                t_date_in_string = value
            End Set
        End Property

        Public Property Time_In() As String
            Get
                Return t_time_in_string
            End Get
            Set(ByVal value As String)
                t_time_in_string = value
            End Set
        End Property

        Public Property Date_Out() As String
            Get
                Return t_date_out_string
            End Get
            Set(ByVal value As String)
                t_date_out_string = value
            End Set
        End Property

        Public Property Time_Out() As String
            Get
                Return t_time_out_string
            End Get
            Set(ByVal value As String)
                t_time_out_string = value
            End Set
        End Property

        Public Property Login_Time() As String
            Get
                Return t_hours
            End Get
            Set(ByVal value As String)
                t_hours = value
            End Set
        End Property

        Public Property Wages() As String
            Get
                Return t_wages
            End Get
            Set(ByVal value As String)
                t_wages = value
            End Set
        End Property

    End Class
End Namespace
