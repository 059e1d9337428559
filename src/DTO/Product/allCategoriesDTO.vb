' Wraps a single category name String behind one pass-through property; the default constructor
' leaves it as Nothing.
Imports System.Web
Namespace DTO.Product
Public Class allCategoriesDTO

    Private t_category As String

    Public Property t_categoryProperty() As String
        Get
            Return t_category
        End Get
        Set(value As String)
            t_category = value
        End Set
    End Property

    Public Sub New()

    End Sub

    Public Sub New(ByVal t_category As String)

    End Sub
End Class
End Namespace
