' Stands in for SQL Server Management Objects (Microsoft.SqlServer.Management.Smo.Backup). The
' program only declares a field of this type and never uses it. The real NuGet package loads under
' Mono, but its Smo namespace also holds an enum Month, which hides Visual Basic's Month() in the
' files that import that namespace, so this one empty type stands in for it.
Namespace Microsoft.SqlServer.Management.Smo

    Public Class Backup
    End Class

End Namespace
