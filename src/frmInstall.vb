' Runs a staged first-time setup for the point-of-sale program, choosing the stage from the shared
' index field. Stage 0 writes default settings under HKLM and waits for the user to start the SQL
' Server Express install. Stage 1 attaches the database, records progress and opens the main form.
' Progress is kept in the installationStep registry value: 1 before the SQL install and 2 once the
' database attaches, with isSQL set at the same time. The install path ends the process with End
' once setup returns, so nothing in this form runs after it.
Imports Microsoft.Win32


Public Class frmInstall

    ''' <summary>
    ''' Load reads this to pick its branch, so it must be set before the form is shown; 0 and 1 are
    ''' the handled stages, and any other value closes the form at once.
    ''' </summary>
    Public Shared index As Integer


    Private Sub frmInstall_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        frmStartup.Hide()

        If index = 0 Then

            ' Seeds the settings key only when it does not exist yet; see createAllRegistry.
            createAllRegistry()
            btnInstallSQL.Select()


        ElseIf index = 1 Then


            frmInformation.lblInformation.Text = "Great, let's create your database." & vbNewLine & "Click Ok and wait a few seconds."
            frmInformation.ShowDialog()

            Dim CD As New createDatabase
            Dim errdb = CD.attachedDatabase()
            ' Zero from attachedDatabase counts as success; any other value is reported as a SQL
            ' failure and leaves installationStep unchanged.
            If errdb = 0 Then

                ' OK
                Dim regKey As Object
                regKey = Registry.LocalMachine.OpenSubKey("Software\POS Inc.", True)
                regKey.SetValue("installationStep", "2")
                regKey.SetValue("isSQL", "1")
                regKey.Close()
                frmStartup.Show()
                ' doLaunchPOS still runs after Close because execution continues in this handler,
                ' and it shows the main form independently of this one.
                Me.Close()
                doLaunchPOS()

            Else
                frmError.lblError.Text = "Error! SQL is not installed properly. Is it still running?" & vbNewLine & "Please contact support or try again?"
                frmError.ShowDialog()
                Me.Close()
            End If


        Else
            Me.Close()
        End If


    End Sub

    Public Sub doInstallSQL()
        Dim SQL As New installSQLExpr
        ' The worker is started before the blocking install call, so its work runs on a pool
        ' thread alongside the synchronous setup.
        BackgroundWorker1.RunWorkerAsync()
        ' The End statement that follows terminates the whole application as soon as
        ' installSQLExps returns, whatever its result.
        SQL.installSQLExps()

        End

    End Sub
    Private Sub btnInstallSQL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInstallSQL.Click
        Dim regKey As Object
        regKey = Registry.LocalMachine.OpenSubKey("Software\POS Inc.", True)
        ' Step 1 is written before the install starts because doInstallSQL ends the process and no
        ' code after it would run.
        regKey.SetValue("installationStep", "1")
        regKey.Close()

        doInstallSQL()

    End Sub
    Sub createAllRegistry()
        Dim errorRegKeyExists As Integer = 0
        Try
            ' Registry key names are case-insensitive, so SOFTWARE here and Software below name
            ' the same key. OpenSubKey returns Nothing for a missing key, which makes GetValue
            ' throw and sets the flag. An existing key without the value returns Nothing without
            ' throwing, so defaults are written only when the whole key is absent.
            Dim regKeyRead = Registry.LocalMachine.OpenSubKey("SOFTWARE\POS Inc.", True)
            Dim regVal = regKeyRead.GetValue("installationStep")
            regKeyRead.Close()
            errorRegKeyExists = 0
        Catch ex As Exception
            errorRegKeyExists = 1
        End Try

        If errorRegKeyExists = 1 Then
            Dim regv As RegistryKey
            ' The parent is opened writable to create the key, and the new key is then reopened
            ' writable to set values; writing under HKLM needs administrative rights.
            regv = Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
            regv.CreateSubKey("POS Inc.").Close()
            regv.Close()

            regv = Registry.LocalMachine.OpenSubKey("Software\POS Inc.", True)

            regv.SetValue("installationStep", "0")
            regv.SetValue("cashDrawer", "Main Till")
            regv.SetValue("display", "1")
            regv.SetValue("exe_path", "wilplda.dll")
            regv.SetValue("interval", "300")
            regv.SetValue("isHoliday", "0")
            regv.SetValue("isHolidayBy", "0")
            regv.SetValue("isMobile", "0")
            ' SetValue stores a DateTime as its string form, so this value is text in the local
            ' date format.
            regv.SetValue("local_date", Now)
            regv.SetValue("onlineID", "7500")
            regv.SetValue("printer1", "")
            regv.SetValue("printer2", "")
            regv.SetValue("printer3", "")
            regv.SetValue("printerA", "")
            regv.SetValue("printerB", "")
            regv.SetValue("printerC", "")
            regv.SetValue("printerD", "")
            regv.SetValue("printerE", "")
            regv.SetValue("reIns", "0")
            regv.SetValue("report", "54321")

            regv.SetValue("serverIP", "")

            regv.SetValue("storeID", "0")
            regv.SetValue("tillFloat", "0")
            regv.SetValue("tIp", ".")

            regv.Close()

        End If


    End Sub

    Sub doLaunchPOS()

        '===RESOLUTIONS
        Dim error1600X900 As Integer = 0

        ' The flag becomes 1 only for the five listed resolutions. For example, 1920×1080 matches
        ' none, leaves the flag at 0 and shows the advice dialog before the main form opens.
        If (Screen.PrimaryScreen.Bounds.Width = 1366 And Screen.PrimaryScreen.Bounds.Height = 768) Then
            error1600X900 = 1
        ElseIf (Screen.PrimaryScreen.Bounds.Width = 1280 And Screen.PrimaryScreen.Bounds.Height = 800) Then
            error1600X900 = 1
        ElseIf (Screen.PrimaryScreen.Bounds.Width = 1280 And Screen.PrimaryScreen.Bounds.Height = 768) Then
            error1600X900 = 1
        ElseIf (Screen.PrimaryScreen.Bounds.Width = 1080 And Screen.PrimaryScreen.Bounds.Height = 720) Then
            error1600X900 = 1
        ElseIf (Screen.PrimaryScreen.Bounds.Width = 1024 And Screen.PrimaryScreen.Bounds.Height = 768) Then
            error1600X900 = 1
        End If

        If error1600X900 = 0 Then
            frmInformation.lblInformation.Text = "To better experience our amazing software, please set your " & vbNewLine & "screen resolution to one of the following ""preferable"" resolutions:" & vbNewLine & "     - 1366*768" & vbNewLine & "     - 1280*800" & vbNewLine & "     - 1280*768" & vbNewLine & "     - 1080*720" & vbNewLine & "     - 1024*768"
            frmInformation.ShowDialog()
        End If


        ' These run on every call, after the modal advice dialog, if shown, is closed.
        frmMain.checkClientOrServer()
        frmMain.checkIfTrial()
        frmMain.Show()
    End Sub

End Class
