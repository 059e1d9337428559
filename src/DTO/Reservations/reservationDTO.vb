' Holds one reservation's core fields: staff and table IDs, the year, month and day as separate
' parts, a full Date, a duration, and general and kitchen notes. Each private field has exactly
' one property, which stores and returns the value unchanged. Nothing keeps t_year, t_month and
' t_day in step with t_date, so the caller has to set both forms consistently. Numeric fields
' start at 0, the Date starts at its default, and strings start at Nothing.
Namespace DTO.Reservations
''' <summary>
''' This class serves as the Data Transfer Object for all reservation related fields
''' </summary>
Public Class reservationDTO

    ''' <summary>
    ''' The IDs are Integers, so an unset one reads as 0.
    ''' </summary>
    Private t_staffID As Integer
    Private tableID As Integer
    ''' <summary>
    ''' t_year is a Double, t_month a String and t_day an Integer. Each date part keeps its own type
    ''' and is not validated; for example, a day of 31 is accepted alongside the month text for any
    ''' month.
    ''' </summary>
    Private t_year As Double
    Private t_month As String
    Private t_day As Integer
    ''' <summary>
    ''' Duration is a Double and can hold fractions such as 1.5. Its unit is not fixed here.
    ''' </summary>
    Private t_duration As Double
    Private t_notes As String
    ''' <summary>
    ''' t_date is a Date. When it is never set, it holds the type's default value rather than
    ''' Nothing.
    ''' </summary>
    Private t_date As Date
    ''' <summary>
    ''' Kitchen notes are kept separately from t_notes, and setting one does not change the other.
    ''' </summary>
    Private t_KitchenNotes As String

    ''' <summary>
    ''' default constructor
    ''' </summary>
    Public Sub New()
        'just for initialisation
    End Sub

    ''' <summary>
    ''' overloaded constructor
    ''' </summary>
    Public Sub New(ByVal ID As Integer)

    End Sub

    Public Property t_staffIDProperty() As Integer
        Get
            Return t_staffID
        End Get
        Set(ByVal value As Integer)
            t_staffID = value
        End Set
    End Property

    Public Property tableIDProperty() As Integer
        Get
            Return tableID
        End Get
        Set(ByVal value As Integer)
            tableID = value
        End Set
    End Property

    ''' <summary>
    ''' Takes a Double, so a fractional year such as 2.5 is stored without complaint.
    ''' </summary>
    Public Property t_yearProperty() As Double
        Get
            Return t_year
        End Get
        Set(ByVal value As Double)
            t_year = value
        End Set
    End Property

    Public Property t_monthProperty() As String
        Get
            Return t_month
        End Get
        Set(ByVal value As String)
            t_month = value
        End Set
    End Property

    Public Property t_dayProperty() As Integer
        Get
            Return t_day
        End Get
        Set(ByVal value As Integer)
            t_day = value
        End Set
    End Property

    Public Property t_durationProperty() As Double
        Get
            Return t_duration
        End Get
        Set(ByVal value As Double)
            t_duration = value
        End Set
    End Property

    Public Property t_notesProperty() As String
        Get
            Return t_notes
        End Get
        Set(ByVal value As String)
            t_notes = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the stored Date as it is. It does not combine the separate year, month and day
    ''' fields.
    ''' </summary>
    Public Property t_dateProperty() As Date
        Get
            Return t_date
        End Get
        Set(ByVal value As Date)
            t_date = value
        End Set
    End Property

    Public Property t_KitchenNotesProperty() As String
        Get
            Return t_KitchenNotes
        End Get
        Set(ByVal value As String)
            t_KitchenNotes = value
        End Set
    End Property
End Class
End Namespace
