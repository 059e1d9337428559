Imports Microsoft.Win32

''' <summary>
''' Installs SQL Server Express silently from its setup file (installSQLExpr sets the options) and
''' finds instances already installed.
''' </summary>
Public Class EmbeddedInstall

    ''' <summary>
    ''' InstallExpress returns False without starting anything when this is empty or names no
    ''' existing file.
    ''' </summary>
    Public Property SetupFileLocation As String = ""
    ''' <summary>
    ''' Each directory is added only when it is not empty, and it is wrapped in double quotes so a
    ''' path with spaces stays one argument.
    ''' </summary>
    Public Property SqlInstallDirectory As String = ""
    Public Property SqlInstallSharedDirectory As String = ""
    Public Property SqlDataDirectory As String = ""
    ''' <summary>
    ''' The service password is sent only alongside a non-empty account name; if it is set alone it
    ''' is ignored. The browser account and password work the same way.
    ''' </summary>
    Public Property SqlServiceAccountName As String = ""
    Public Property SqlServicePassword As String = ""
    Public Property SqlBrowserAccountName As String = ""
    Public Property SqlBrowserPassword As String = ""
    ''' <summary>
    ''' This is sent as SAPWD only when UseSQLSecurityMode is True.
    ''' </summary>
    Public Property SysadminPassword As String = ""
    ''' <summary>
    ''' This is appended without quotes, unlike the directories.
    ''' </summary>
    Public Property Collation As String = ""
    ''' <summary>
    ''' The four Booleans from here down to ReportErrors are always written, as 1 or 0, even at
    ''' their defaults.
    ''' </summary>
    Public Property AutostartSQLService As Boolean = True
    Public Property AutostartSQLBrowserService As Boolean = False
    Public Property DisableNetworkProtocols As Boolean = True
    Public Property ReportErrors As Boolean = False
    Public Property UseSQLSecurityMode As Boolean = False

    ''' <summary>
    ''' Returns 1 when the machine has a SQL Server instance installed, else 0.
    ''' </summary>
    Public Function EnumerateSQLInstances() As Integer
        Dim sqlKey As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Microsoft SQL Server")
        If sqlKey Is Nothing Then Return 0
        Try
            ' TryCast yields Nothing when the value is missing or is not a string array, and both
            ' cases count as no instance. Any non-empty list gives 1, so two instances still
            ' return 1.
            Dim instances As String() = TryCast(sqlKey.GetValue("InstalledInstances"), String())
            If instances IsNot Nothing AndAlso instances.Length > 0 Then Return 1
            Return 0
        Finally
            ' This runs on every return path, including the two Returns inside the Try.
            sqlKey.Close()
        End Try
    End Function

    ''' <summary>
    ''' Runs the setup file unattended with the options set on this object and waits for it.
    ''' True when setup ran and reported success.
    ''' </summary>
    Public Function InstallExpress() As Boolean
        If SetupFileLocation = "" OrElse Not IO.File.Exists(SetupFileLocation) Then Return False

        ' With only SetupFileLocation set, the full line is /qb INSTANCENAME=SQLEXPRESS
        ' ADDLOCAL=SQL_Engine SQLAUTOSTART=1 SQLBROWSERAUTOSTART=0 DISABLENETWORKPROTOCOLS=1
        ' ERRORREPORTING=0.
        Dim args As String = "/qb INSTANCENAME=SQLEXPRESS ADDLOCAL=SQL_Engine"
        If SqlInstallDirectory <> "" Then args &= " INSTALLSQLDIR=""" & SqlInstallDirectory & """"
        If SqlInstallSharedDirectory <> "" Then args &= " INSTALLSQLSHAREDDIR=""" & SqlInstallSharedDirectory & """"
        If SqlDataDirectory <> "" Then args &= " INSTALLSQLDATADIR=""" & SqlDataDirectory & """"
        If SqlServiceAccountName <> "" Then args &= " SQLACCOUNT=""" & SqlServiceAccountName & """ SQLPASSWORD=""" & SqlServicePassword & """"
        If SqlBrowserAccountName <> "" Then args &= " SQLBROWSERACCOUNT=""" & SqlBrowserAccountName & """ SQLBROWSERPASSWORD=""" & SqlBrowserPassword & """"
        args &= " SQLAUTOSTART=" & If(AutostartSQLService, "1", "0")
        args &= " SQLBROWSERAUTOSTART=" & If(AutostartSQLBrowserService, "1", "0")
        If Collation <> "" Then args &= " SQLCOLLATION=" & Collation
        args &= " DISABLENETWORKPROTOCOLS=" & If(DisableNetworkProtocols, "1", "0")
        args &= " ERRORREPORTING=" & If(ReportErrors, "1", "0")
        If UseSQLSecurityMode Then args &= " SECURITYMODE=SQL SAPWD=""" & SysadminPassword & """"

        Try
            Using setup As Process = Process.Start(New ProcessStartInfo(SetupFileLocation, args) With {.UseShellExecute = False})
                ' This blocks the calling thread until setup exits, however long that takes.
                setup.WaitForExit()
                Return setup.ExitCode = 0
            End Using
        Catch ex As Exception
            ' Any failure to launch or wait is folded into False, so callers cannot tell it apart
            ' from setup failing.
            Return False
        End Try
    End Function

End Class
