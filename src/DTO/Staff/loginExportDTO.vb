' Carries one staff login as three string properties (name, password and access level), each
' stored in its own private field and handed back exactly as set, with no checks, trimming or
' conversion.
Namespace DTO.Staff
''' <summary>
''' One staff login as exported to Excel.
''' </summary>
Public Class loginExportDTO

    Private t_name As String
    Public Property Name() As String
        Get
            Return t_name
        End Get
        Set(ByVal Value As String)
            t_name = Value
        End Set
    End Property

    Private t_pass As String
    ''' <summary>
    ''' The setter keeps whatever text it gets, Nothing included, so the getter returns that same
    ''' value.
    ''' </summary>
    Public Property Password() As String
        Get
            Return t_pass
        End Get
        Set(ByVal Value As String)
            t_pass = Value
        End Set
    End Property

    Private t_accessLevel As String
    Public Property Access_Level() As String
        Get
            Return t_accessLevel
        End Get
        Set(ByVal Value As String)
            t_accessLevel = Value
        End Set
    End Property

End Class
End Namespace
