' tillHistoryDTO holds one entry: an Integer ID, an Integer staffID, text staffName, a DateTime
' t_date and text t_reason. Each value sits behind a plain property with no validation.
Namespace DTO.SimplyTouchForTakeaway
    Public Class tillHistoryDTO


        Sub New()

        End Sub

        ''' <summary>
        ''' Neither constructor assigns a field, so ID stays 0 until t_IDProperty is set.
        ''' </summary>
        Sub New(ByVal ID As Integer)


        End Sub

        Private ID As Integer

        ''' <summary>
        ''' staffID and staffName are independent, and nothing checks that the name matches the ID.
        ''' </summary>
        Private staffID As Integer

        Private staffName As String

        ''' <summary>
        ''' t_date starts at DateTime.MinValue.
        ''' </summary>
        Private t_date As DateTime

        Private t_reason As String

        ''' <summary>
        ''' t_IDProperty exposes the field named ID, not one named t_ID.
        ''' </summary>
        Public Property t_IDProperty() As Integer
            Get
                Return ID
            End Get
            Set(ByVal value As Integer)
                ID = value
            End Set
        End Property

        Public Property staffIDProperty() As Integer
            Get
                Return staffID
            End Get
            Set(ByVal value As Integer)
                staffID = value
            End Set
        End Property

        Public Property staffNameProperty() As String
            Get
                Return staffName
            End Get
            Set(ByVal value As String)
                staffName = value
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


        Public Property t_reasonProperty() As String
            Get
                Return t_reason
            End Get
            Set(ByVal value As String)
                t_reason = value
            End Set
        End Property

    End Class
End Namespace
