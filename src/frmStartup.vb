' Shows the splash screen while the till is prepared off the UI thread, then opens the main form.
' OnLoad runs the base load first, so frmStartup_Load sets softwareName, and only then starts a
' BackgroundWorker. Its DoWork checks the screen size, runs frmMain's client/server and trial
' checks and fills the caches. RunWorkerCompleted then shows frmMain, or frmInstall when
' pleaseWait is nonzero.
Imports System.Security.AccessControl
Imports System.Net.NetworkInformation
Imports System.Management
Imports JALRATIX.Common.Constants
Imports JALRATIX.Common.Constants.doShowNotification_2

Public Class frmStartup
    Private pleaseWait As Integer
    Private _worker As System.ComponentModel.BackgroundWorker

#Region "LoadingTime "

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)

        ' Raise the load event.
        MyBase.OnLoad(e)

        ' Create an instance of the BackgroundWorker.
        _worker = New System.ComponentModel.BackgroundWorker

        ' Assign the BackgroundWorker's DoWork event handle to WorkerDoWork.
        AddHandler _worker.DoWork, AddressOf WorkerDoWork

        ' Assign the BackgroundWorker's RunWorkerCompleted event handle to WorkerCompleted.
        AddHandler _worker.RunWorkerCompleted, AddressOf WorkerCompleted

        ' Call the asynchronous function RunWorkerAsync. This function only responds to the DoWork event.
        _worker.RunWorkerAsync()

    End Sub 'OnLoad

   
    ' The DoWork event handler. 
    Private Sub WorkerDoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)

        ' Set to 0 before loading, so the completion handler opens frmMain unless pleaseWait
        ' becomes nonzero.
        pleaseWait = 0
        doLaunchPOS()



    End Sub

    ' This method will be called after the thread has finished processing.
    Private Sub WorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)

        ' The worker was started from the UI thread, so RunWorkerCompleted is raised there and the
        ' forms can be used directly.
        If pleaseWait = 0 Then
            frmMain.lblTimeNowFloor.Text = Now.ToString("hh:mm tt")
            frmMain.Show()

            If softwareName <> "ELRODEX POS Front Office" Then
                frmMain.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            End If
        Else
            frmInstall.Show()
        End If

    End Sub
#End Region
    ''' <summary>
    ''' Runs on the worker thread. The screen must be exactly one of five sizes; any other size,
    ''' such as 1920 by 1080, shows frmInformation listing them. Me.Invoke runs that code on the UI
    ''' thread and blocks until the modal dialog closes, so loading waits for the user.
    ''' </summary>
    Public Sub doLaunchPOS()
        Dim found = 0

        If Screen.PrimaryScreen.Bounds.Width = 1366 And Screen.PrimaryScreen.Bounds.Height = 768 Then
            found = 1
        ElseIf Screen.PrimaryScreen.Bounds.Width = 1280 And Screen.PrimaryScreen.Bounds.Height = 800 Then
            found = 1
        ElseIf Screen.PrimaryScreen.Bounds.Width = 1280 And Screen.PrimaryScreen.Bounds.Height = 768 Then
            found = 1
        ElseIf Screen.PrimaryScreen.Bounds.Width = 1080 And Screen.PrimaryScreen.Bounds.Height = 720 Then
            found = 1
        ElseIf Screen.PrimaryScreen.Bounds.Width = 1024 And Screen.PrimaryScreen.Bounds.Height = 768 Then
            found = 1
        End If


        If found = 0 Then
            Me.Invoke(Sub()
            frmInformation.lblInformation.Text = "To better experience our amazing software, please set your " + vbCrLf +
                                              "screen resolution to one of the following ""preferable"" resolutions:" + vbCrLf +
                                              "     - 1366*768" + vbCrLf +
                                              "     - 1280*800" + vbCrLf +
                                              "     - 1280*768" + vbCrLf +
                                              "     - 1080*720" + vbCrLf +
                                              "     - 1024*768"
            frmInformation.ShowDialog()
                      End Sub)
        End If


        ' A failure in any step skips the steps after it and is swallowed. pleaseWait stays 0, so
        ' frmMain is still shown.
        Try
            frmMain.checkClientOrServer()
            frmMain.checkIfTrial()
            doLoadCache()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Fills the shared tableNames, then has the cache DAO load each data set in turn on the worker
    ''' thread. An exception stops the remaining loads and is caught in doLaunchPOS.
    ''' </summary>
    Public Sub doLoadCache()

        Dim obj_DAO_simplyTouchForTakeawayDAOImpl As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        tableNames = obj_DAO_simplyTouchForTakeawayDAOImpl.getTableNames()

        Dim obj_DAO_cacheDAOImpl As New DAO.Cache.cacheDAOImpl

        obj_DAO_cacheDAOImpl.doPopups()
        obj_DAO_cacheDAOImpl.doPopupCategory()
        obj_DAO_cacheDAOImpl.doPopupSubCategory()
        obj_DAO_cacheDAOImpl.doQuickCategory()
        obj_DAO_cacheDAOImpl.doQuickProduct()
        obj_DAO_cacheDAOImpl.doProducts()
        obj_DAO_cacheDAOImpl.doAppends()
        obj_DAO_cacheDAOImpl.doFloorMap()
        obj_DAO_cacheDAOImpl.doIngredientUsage()
        obj_DAO_cacheDAOImpl.doPizza()
        obj_DAO_cacheDAOImpl.doStaff()
        obj_DAO_cacheDAOImpl.doCustomers()

    End Sub

    Private Sub frmStartup_Load(sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs inside MyBase.OnLoad before the worker starts, so softwareName is already set when
        ' WorkerCompleted compares it.
        softwareName = "ELRODEX POS Front Office"
        If softwareName <> "ELRODEX POS Front Office" Then
            PictureBox1.Image = My.Resources.splash_screen_back
            Me.Icon = New Drawing.Icon(Me.GetType(), "elrodexBack.ico")
            frmMain.Icon = New Drawing.Icon(Me.GetType(), "elrodexBack.ico")


            frmMain.btnClockIn_Login_New.Visible = False
            frmMain.btnClockOut_Login_New.Visible = False
        End If
    End Sub
End Class
