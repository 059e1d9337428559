' Three roster classes hold separate shapes of roster data. staffRosterDTO has an Integer staff
' ID, a name and a position. staffRosterExportDTO has text name, title, two shift strings and
' total hours. staffRosterStaffDTO has a name, Integer from and to values, and a Date. None
' references another or computes anything, so Total_Hours is not derived from Shift_1 and Shift_2,
' and moving data between the classes means mapping each field by hand.
Namespace DTO.Staff
    Public Class staffRosterDTO

        Sub New()

        End Sub

        ''' <summary>
        ''' Neither constructor assigns a field.
        ''' </summary>
        Sub New(ByVal ID As Integer)

        End Sub

        ''' <summary>
        ''' t_staffID stays 0 until t_staffIDProperty is set.
        ''' </summary>
        Private t_staffID As Integer

        Private t_name As String

        Private t_position As String

        Public Property t_staffIDProperty() As Integer
            Get
                Return t_staffID
            End Get
            Set(ByVal value As Integer)
                t_staffID = value
            End Set
        End Property

        Public Property t_nameProperty() As String
            Get
                Return t_name
            End Get
            Set(ByVal value As String)
                t_name = value
            End Set
        End Property

        Public Property t_positionProperty() As String
            Get
                Return t_position
            End Get
            Set(ByVal value As String)
                t_position = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' staffRosterExportDTO keeps every value as String, so its shift and hour figures are
    ''' formatted by whoever sets them.
    ''' </summary>
    Public Class staffRosterExportDTO

        ''' <summary>
        ''' Neither constructor assigns a field.
        ''' </summary>
        Sub New(ByVal t_index As Integer)

        End Sub

        Sub New()

        End Sub

        Private t_name As String

        Private t_title As String

        Private t_shift_1 As String

        Private t_shift_2 As String

        ''' <summary>
        ''' t_total backs Total_Hours: with Shift_1 "9-13" and Shift_2 "14-17", it stays Nothing
        ''' until set rather than becoming "7".
        ''' </summary>
        Private t_total As String

        Public Property Staff_Name() As String
            Get
                Return t_name
            End Get
            Set(ByVal value As String)
                t_name = value
            End Set
        End Property

        Public Property Title() As String
            Get
                Return t_title
            End Get
            Set(ByVal value As String)
                t_title = value
            End Set
        End Property

        Public Property Shift_1() As String
            Get
                Return t_shift_1
            End Get
            Set(ByVal value As String)
                t_shift_1 = value
            End Set
        End Property

        Public Property Shift_2() As String
            Get
                Return t_shift_2
            End Get
            Set(ByVal value As String)
                t_shift_2 = value
            End Set
        End Property

        Public Property Total_Hours() As String
            Get
                Return t_total
            End Get
            Set(ByVal value As String)
                t_total = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' staffRosterStaffDTO pairs a name with Integer t_from and t_to values and a Date, each behind
    ''' a plain property.
    ''' </summary>
    Public Class staffRosterStaffDTO

        Sub New()

        End Sub

        Sub New(ByVal ID As Integer)

        End Sub

        Private t_name As String

        Private t_from As Integer

        ''' <summary>
        ''' No order between t_to and t_from is enforced, so t_from 20 with t_to 8 is stored as
        ''' given.
        ''' </summary>
        Private t_to As Integer

        ''' <summary>
        ''' t_date is a Date and starts at DateTime.MinValue.
        ''' </summary>
        Private t_date As Date

        Public Property t_nameProperty() As String
            Get
                Return t_name
            End Get
            Set(ByVal value As String)
                t_name = value
            End Set
        End Property

        Public Property t_fromProperty() As Integer
            Get
                Return t_from
            End Get
            Set(ByVal value As Integer)
                t_from = value
            End Set
        End Property

        Public Property t_toProperty() As Integer
            Get
                Return t_to
            End Get
            Set(ByVal value As Integer)
                t_to = value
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
    End Class
End Namespace
