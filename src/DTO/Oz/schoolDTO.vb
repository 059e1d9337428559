' Holds one school record as an Integer id and a name. Both are set only through their properties,
' so a new object reports id 0 and name Nothing.
Namespace DTO.Oz

Public Class schoolDTO

    Public Sub New()
    End Sub

    Sub New(ByVal t_ID As Integer, ByVal t_school As String)

    End Sub

    Private t_ID As Integer
    Public Property t_IDProperty() As Integer
        Get
            Return t_ID
        End Get
        Set(ByVal Value As Integer)
            t_ID = Value
        End Set
    End Property

    Private t_school As String
    Public Property t_schoolProperty() As String
        Get
            Return t_school
        End Get
        Set(ByVal Value As String)
            t_school = Value
        End Set
    End Property

End Class

End Namespace
