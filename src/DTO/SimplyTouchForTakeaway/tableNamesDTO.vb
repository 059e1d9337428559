' tableNamesDTO wraps a single text table name behind tableNameProperty, which is Nothing until
' set because neither constructor assigns it.
Namespace DTO.SimplyTouchForTakeaway
    Public Class tableNamesDTO

        Sub New()

        End Sub

        Sub New(ByVal tableName As String)

        End Sub

        Private tableName As String

        Public Property tableNameProperty() As String
            Get
                Return tableName
            End Get
            Set(ByVal value As String)
                tableName = value
            End Set
        End Property
    End Class
End Namespace
