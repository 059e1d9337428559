' Holds two strings, theQ and theA, each behind a read-write property with no checks. Both are
' Nothing on a new object.
Namespace DTO.QA

Public Class QADTO
#Region "CONSTRUCTOR"
    Public Sub New()
    End Sub
    Sub New(ByVal ID As Integer)

    End Sub
#End Region

    Private theQ As String
    Public Property theQProperty() As String
        Get
            Return theQ
        End Get
        Set(ByVal Value As String)
            theQ = Value
        End Set
    End Property

    Private theA As String
    Public Property theAProperty() As String
        Get
            Return theA
        End Get
        Set(ByVal Value As String)
            theA = Value
        End Set
    End Property

End Class

End Namespace
