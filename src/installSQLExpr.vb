' Installs SQL Server Express silently through the EmbeddedInstall wrapper. It returns 0 when an
' instance already exists or setup succeeds, and -1 when setup fails or its installer file is
' missing. It first checks for existing instances, then derives the system drive and Program Files
' folder name, configures the install options, and locates SQLEXPR.EXE on the system drive before
' running it.
Imports JALRATIX.EmbeddedInstall
Imports Microsoft.Win32
Public Class installSQLExpr
    Public Function installSQLExps() As Integer
        Dim errCode As Integer = 0
        Dim DriveName As String
        Dim ins As New EmbeddedInstall
        Dim insCheck As New EmbeddedInstall

        Try
            ' A result of 1 is taken as an existing instance, so setup is skipped and success is
            ' returned; an exception only shows a notice and falls through to the install.
            Dim cool1 = insCheck.EnumerateSQLInstances()
            If cool1 = 1 Then
                Return 0
            End If
        Catch ex As Exception
            MsgBox("ELRODEX can't find any instances for SQL, it will continue anyway, (please ignore upcoming Windows error message).", MsgBoxStyle.Information, "Is SQL installed?")
        End Try


        Dim WindowsDir As String
        WindowsDir = Environment.GetFolderPath(Environment.SpecialFolder.System)
        ' Takes the text before the first colon as the drive letter; for example,
        ' C:\Windows\system32 gives C.
        DriveName = Split(WindowsDir, ":")(0)
        Dim UserFolder As String
        UserFolder = ""

        ' If Program Files (x86) exists on the system drive, that folder name is used for the data
        ' and install directories below.
        If IO.Directory.Exists(DriveName + ":\Program Files (x86)") Then
            UserFolder = "Program Files (x86)"
        Else
            UserFolder = "Program Files"
        End If

        ins.AutostartSQLBrowserService = False
        ins.AutostartSQLService = True
        ' CS_AS makes string comparisons in the new instance case- and accent-sensitive.
        ins.Collation = "SQL_Latin1_General_Cp1_CS_AS"
        ins.DisableNetworkProtocols = False
        ins.ReportErrors = True
        ins.SqlBrowserAccountName = ""
        ins.SqlBrowserPassword = ""
        ins.SqlDataDirectory = "C:\" + UserFolder + "\Microsoft SQL Server\"
        ins.SqlInstallDirectory = "C:\" + UserFolder + "\"
        ins.SqlInstallSharedDirectory = "C:\" + UserFolder + "\"
        ins.SqlServiceAccountName = ""
        ins.SqlServicePassword = ""
        ins.SysadminPassword = "YOUR_SA_PASSWORD"
        ' SQL security mode allows logins with the sysadmin account alongside Windows
        ' authentication.
        ins.UseSQLSecurityMode = True


        Dim errorFileSQL As Integer = 0


        ' Program Files is checked before Program Files (x86); the message below names only the
        ' first path even when neither exists.
        If IO.File.Exists(DriveName + ":\Program Files\ELRODEX POS Systems\Elrodex POS\SQLEXPR.EXE") Then
            ins.SetupFileLocation = DriveName + ":\Program Files\ELRODEX POS Systems\Elrodex POS\SQLEXPR.EXE"
        ElseIf (IO.File.Exists(DriveName + ":\Program Files (x86)\ELRODEX POS Systems\Elrodex POS\SQLEXPR.EXE")) Then
            ins.SetupFileLocation = DriveName + ":\Program Files (x86)\ELRODEX POS Systems\Elrodex POS\SQLEXPR.EXE"
        Else
            errorFileSQL = 1
        End If

        If errorFileSQL = 0 Then
            If ins.InstallExpress() = True Then
                Return 0
            Else
                Return -1
            End If

        Else
            MsgBox("- The SQL installation file located at: (" & DriveName & ":\Program Files\ELRODEX POS Systems\Elrodex POS\SQLEXPR.EXE) could not be found." + vbNewLine + vbNewLine + "Please go to the location specified and Run the file named: 'sqlInstaller.exe'." + vbNewLine + "P.S: Run by double clicking on the file.")
            Return -1
        End If

    End Function

End Class
