' staffDTO holds one staff record. It has an Integer t_staffID; text name, position and phone;
' Integer t_default and t_admin with separate text forms; Integer t_pass and t_priority; Integer
' day, month and year; two Integer category pairs; Integer t_genius; two from/until pairs; and a
' Double t_wages. Each property reads or writes one field, so the Integer and String forms of
' default and admin never stay in step on their own, and day, month and year are never checked as
' a real date. All values start at 0, 0.0 or Nothing.
Namespace DTO.Staff
    Public Class staffDTO

        Sub New()

        End Sub

        ''' <summary>
        ''' Neither constructor assigns a field, so all values come from the property setters.
        ''' </summary>
        Sub New(ByVal t_pass As Integer, ByVal t_adminString As String, ByVal t_defaultString As String, ByVal t_admin As Integer, ByVal t_default As Integer, ByVal t_position As String, ByVal t_name As String, ByVal t_staffID As Integer)

        End Sub

        Private t_staffID As Integer

        Private t_name As String

        Private t_position As String

        ''' <summary>
        ''' t_default and t_admin are Integers with no range check, and storing 1 in either does not
        ''' set t_defaultString or t_adminString.
        ''' </summary>
        Private t_default As Integer

        Private t_admin As Integer

        ''' <summary>
        ''' t_defaultString and t_adminString are independent text, so a caller that shows them must
        ''' set them together with the Integers.
        ''' </summary>
        Private t_defaultString As String

        Private t_adminString As String

        ''' <summary>
        ''' t_pass is an Integer, so text "0123" converted into it becomes 123 and its leading zero
        ''' is lost.
        ''' </summary>
        Private t_pass As Integer

        ''' <summary>
        ''' t_priority accepts any Integer, including negatives.
        ''' </summary>
        Private t_priority As Integer

        Private t_phone As String

        ''' <summary>
        ''' t_day, t_month and t_year are three unrelated Integers, so day 31 with month 2 is stored
        ''' without complaint because no DateTime is built here.
        ''' </summary>
        Private t_day As Integer

        Private t_month As Integer

        Private t_year As Integer

        ''' <summary>
        ''' t_cat with t_sub_cat and t_cat_2 with t_sub_cat_2 form two pairs, and nothing checks
        ''' that a sub category belongs to its category.
        ''' </summary>
        Private t_cat As Integer

        Private t_sub_cat As Integer

        ''' <summary>
        ''' t_genius is independent of both category pairs around it.
        ''' </summary>
        Private t_genius As Integer

        Private t_cat_2 As Integer

        Private t_sub_cat_2 As Integer

        ''' <summary>
        ''' t_from with t_until and t_from_2 with t_until_2 are Integer pairs, and no order between
        ''' them is enforced, so from 17 with until 9 is stored as given.
        ''' </summary>
        Private t_from As Integer

        Private t_until As Integer

        Private t_from_2 As Integer

        Private t_until_2 As Integer

        ''' <summary>
        ''' t_wages is a Double starting at 0.0, separate from the t_wage kept by staffWages.
        ''' </summary>
        Private t_wages As Double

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

        Public Property t_defaultStringProperty() As String
            Get
                Return t_defaultString
            End Get
            Set(ByVal value As String)
                t_defaultString = value
            End Set
        End Property

        Public Property t_adminStringProperty() As String
            Get
                Return t_adminString
            End Get
            Set(ByVal value As String)
                t_adminString = value
            End Set
        End Property

        Public Property t_adminProperty() As Integer
            Get
                Return t_admin
            End Get
            Set(ByVal value As Integer)
                t_admin = value
            End Set
        End Property

        Public Property t_defaultProperty() As Integer
            Get
                Return t_default
            End Get
            Set(ByVal value As Integer)
                t_default = value
            End Set
        End Property

        ''' <summary>
        ''' T_passProperty starts with a capital T, but VB lookup ignores case, so t_passProperty in
        ''' VB code also resolves here.
        ''' </summary>
        Public Property T_passProperty() As Integer
            Get
                Return t_pass
            End Get
            Set(ByVal value As Integer)
                t_pass = value
            End Set
        End Property

        Public Property t_priorityProperty() As Integer
            Get
                Return t_priority
            End Get
            Set(ByVal value As Integer)
                t_priority = value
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
        ''' t_dayProperty, t_monthProperty and t_yearProperty each write only their own field.
        ''' </summary>
        Public Property t_dayProperty() As Integer
            Get
                Return t_day
            End Get
            Set(ByVal value As Integer)
                t_day = value
            End Set
        End Property

        Public Property t_monthProperty() As Integer
            Get
                Return t_month
            End Get
            Set(ByVal value As Integer)
                t_month = value
            End Set
        End Property

        Public Property t_yearProperty() As Integer
            Get
                Return t_year
            End Get
            Set(ByVal value As Integer)
                t_year = value
            End Set
        End Property

        Public Property t_catProperty() As Integer
            Get
                Return t_cat
            End Get
            Set(ByVal value As Integer)
                t_cat = value
            End Set
        End Property

        Public Property t_sub_catProperty() As Integer
            Get
                Return t_sub_cat
            End Get
            Set(ByVal value As Integer)
                t_sub_cat = value
            End Set
        End Property

        Public Property t_geniusProperty() As Integer
            Get
                Return t_genius
            End Get
            Set(ByVal value As Integer)
                t_genius = value
            End Set
        End Property

        Public Property t_cat_2Property() As Integer
            Get
                Return t_cat_2
            End Get
            Set(ByVal value As Integer)
                t_cat_2 = value
            End Set
        End Property

        Public Property t_sub_cat_2Property() As Integer
            Get
                Return t_sub_cat_2
            End Get
            Set(ByVal value As Integer)
                t_sub_cat_2 = value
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

        Public Property t_untilProperty() As Integer
            Get
                Return t_until
            End Get
            Set(ByVal value As Integer)
                t_until = value
            End Set
        End Property

        Public Property t_from_2Property() As Integer
            Get
                Return t_from_2
            End Get
            Set(ByVal value As Integer)
                t_from_2 = value
            End Set
        End Property

        Public Property t_until_2Property() As Integer
            Get
                Return t_until_2
            End Get
            Set(ByVal value As Integer)
                t_until_2 = value
            End Set
        End Property

        Public Property t_wagesProperty() As Double
            Get
                Return t_wages
            End Get
            Set(ByVal value As Double)
                t_wages = value
            End Set
        End Property
    End Class
End Namespace
