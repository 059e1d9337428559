Imports System.Threading
Imports System.Runtime.ExceptionServices
Imports JALRATIX.My

''' <summary>
''' The till as the program runs it: frmStartup's cache load, frmMain shown, the trial notice
''' dismissed and a staff login on the keypad. The program's default instances belong to the thread
''' that makes them, so every test runs its steps through Run on one UI thread of its own, which
''' handles messages only while a test runs (the print thread hands its work to the form through
''' Invoke). Dialogs the program shows modally are closed by a timer, and what they said is kept
''' in Dialogs.
''' </summary>
Public Module Till
    Private uiThread As Thread
    Private ReadOnly work As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private opened As Boolean
    Private WithEvents closer As System.Windows.Forms.Timer

    ''' <summary>Name and label texts of each modal dialog closed since the last ClearDialogs.</summary>
    Public ReadOnly Dialogs As New List(Of String)

    ''' <summary>frmMain's default instance of the UI thread (call it inside Run).</summary>
    Public ReadOnly Property Main As JALRATIX.frmMain
        Get
            Return Program.Main
        End Get
    End Property

    ''' <summary>
    ''' Mono's WindowsFormsSynchronizationContext hands every Post to the thread that made the first
    ''' control of the process; where an earlier test made one on the test runner's thread, what
    ''' the till's BackgroundWorkers hand back (frmStartup opening frmMain) would wait there for ever.
    ''' While a test runs, the till's thread keeps this context of its own instead.
    ''' </summary>
    Private NotInheritable Class UiContext
        Inherits SynchronizationContext
        Private ReadOnly target As Control

        Public Sub New(ByVal target As Control)
            Me.target = target
        End Sub

        Public Overrides Sub Post(ByVal d As SendOrPostCallback, ByVal state As Object)
            target.BeginInvoke(d, New Object() {state})
        End Sub

        Public Overrides Sub Send(ByVal d As SendOrPostCallback, ByVal state As Object)
            If target.InvokeRequired Then target.Invoke(d, New Object() {state}) Else d(state)
        End Sub

        Public Overrides Function CreateCopy() As SynchronizationContext
            Return Me
        End Function
    End Class

    Private context As UiContext

    Private Sub uiLoop()
        ' The till runs under its shop's culture (en-AU), where its currency texts read back as numbers.
        Dim shop As New Globalization.CultureInfo(JALRATIX.Common.Constants.defaultCulture)
        Globalization.CultureInfo.DefaultThreadCurrentCulture = shop
        Thread.CurrentThread.CurrentCulture = shop
        Dim poster As New Control()
        poster.CreateControl()
        context = New UiContext(poster)
        For Each steps As Action In work.GetConsumingEnumerable()
            steps()
        Next
    End Sub

    ''' <summary>Runs the steps with the business named as the loyalty branch (Peldenor's), which tells Order Up! of
    ''' its customers; with webDown the web is out of reach (nothing listens on port 9).</summary>
    Public Sub AtTheLoyaltyBranch(ByVal webDown As Boolean, ByVal steps As Action)
        Dim business = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
        Dim proxy = Net.WebRequest.DefaultWebProxy
        JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty = "Peldenor's Pizza"
        If webDown Then Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:9")
        Try
            steps()
        Finally
            JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty = business
            Net.WebRequest.DefaultWebProxy = proxy
        End Try
    End Sub

    ''' <summary>Runs the steps on the UI thread and rethrows what they throw.</summary>
    Public Sub Run(ByVal steps As Action)
        If uiThread Is Nothing Then
            uiThread = New Thread(AddressOf uiLoop)
            uiThread.IsBackground = True
            uiThread.SetApartmentState(ApartmentState.STA)
            uiThread.Start()
        End If
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim done As New ManualResetEvent(False)
        work.Add(Sub()
                     ' Controls made meanwhile leave the till's context in place.
                     WindowsFormsSynchronizationContext.AutoInstall = False
                     SynchronizationContext.SetSynchronizationContext(context)
                     Try
                         If opened Then Console.WriteLine("till at start: " & State())
                         openTill()
                         Dialogs.Clear()
                         steps()
                         Pump()
                     Catch ex As Exception
                         failure = ExceptionDispatchInfo.Capture(ex)
                         Console.WriteLine("till after the failure: " & State() & "; information: " & Main.lblInformation.Text.Replace(vbNewLine, " ") & "; dialogs: " & String.Join(" // ", Dialogs))
                     Finally
                         ' What the floor's threads still hand to the form is handled before the test ends.
                         Dim settle As Date = Now.AddMilliseconds(200)
                         Do While Now < settle
                             doEvents()
                             Thread.Sleep(10)
                         Loop
                         If closer IsNot Nothing Then closer.Stop()
                         WindowsFormsSynchronizationContext.AutoInstall = True
                         done.Set()
                     End Try
                 End Sub)
        done.WaitOne()
        For Each e As String In Errors.Distinct()
            Console.WriteLine("message loop error: " & e)
        Next
        Errors.Clear()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' The till as the program starts it, so that no test depends on what the tests before it
    ''' left: the first time frmStartup opens frmMain; later the start is run again over what is
    ''' there (frmStartup.doLaunchPOS reads the settings and caches, frmMain's Load checks the
    ''' licence and mainLoad puts up a new order and the keypad). The admin then logs in.
    ''' </summary>
    Private Sub openTill()
        If Not opened Then
            opened = True
            Program.Start()
            closer = New System.Windows.Forms.Timer()
            closer.Interval = 100
            closer.Start()
            ' frmStartup loads the caches on its worker, then shows frmMain.
            MyProject.Forms.frmStartup.Show()
            Dim until As Date = Now.AddSeconds(60)
            Do While Not Main.Visible And Now < until
                doEvents()
                Thread.Sleep(20)
            Loop
            Pump()
        Else
            closer.Start()
            MyProject.Forms.frmStartup.doLaunchPOS()
            If Not Main.Visible Then Main.Show()
        End If
        ' The free version shows its notice first; "Okay, got it" loads the till.
        If Main.xPanel_Trial.Location.X < 1000 Then
            Click(Main.btnOkayGotIt)
        Else
            Main.mainLoad()
        End If
        Pump()
        Login()
    End Sub

    Private ReadOnly answers As New Dictionary(Of String, Action(Of Form))

    ''' <summary>The next time the named dialog opens, the steps answer it (instead of closing it).</summary>
    Public Sub Answer(ByVal formName As String, ByVal steps As Action(Of Form))
        answers(formName) = steps
    End Sub

    Private Sub closer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles closer.Tick
        For Each f As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal And f.Visible And Not f.InvokeRequired Then
                Dim texts As New List(Of String)
                collectTexts(f, texts)
                Dialogs.Add(f.Name & ": " & String.Join(" | ", texts))
                Dim steps As Action(Of Form) = Nothing
                If answers.TryGetValue(f.Name, steps) Then
                    answers.Remove(f.Name)
                    steps(f)
                End If
                If f.Visible Then f.Close()
            End If
        Next
    End Sub

    ''' <summary>Pumps messages until the condition holds (the floor refreshes every second).</summary>
    Public Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 10) As Boolean
        Dim until As Date = Now.AddSeconds(seconds)
        Do Until condition()
            If Now > until Then Return False
            doEvents()
            Thread.Sleep(20)
        Loop
        Return True
    End Function

    Private Sub collectTexts(ByVal c As Control, ByVal texts As List(Of String))
        For Each child As Control In c.Controls
            If TypeOf child Is Label AndAlso child.Text <> "" Then texts.Add(child.Text)
            collectTexts(child, texts)
        Next
    End Sub

    ''' <summary>Where the till is, for an assertion's message.</summary>
    Public Function State() As String
        Dim m = Main
        Return String.Format("main visible {0} enabled {1}; floor visible {2} at {3}; order panel visible {4}; keypad at {5}; logged in {6} staff {7} admin {8}; open forms: {9}",
                             m.Visible, m.Enabled, m.xPanel_Floor.Visible, m.xPanel_Floor.Location, m.xPanel_Main.Visible, m.xPanel_LoginFirst.Location,
                             JALRATIX.Common.Constants.isLoggedIn, JALRATIX.frmMain.theStaffID, JALRATIX.Common.Constants.isAdmin,
                             String.Join(", ", System.Windows.Forms.Application.OpenForms.Cast(Of Form).Select(Function(f) f.Name & If(f.Visible, "", " (hidden)"))))
    End Function

    Public Sub ClearDialogs()
        Dialogs.Clear()
    End Sub

    ''' <summary>What message handling threw (the program's run loop reports these in its error dialog).</summary>
    Public ReadOnly Errors As New List(Of String)

    Private Sub doEvents()
        Try
            System.Windows.Forms.Application.DoEvents()
        Catch ex As Exception
            Errors.Add(ex.GetType.Name & ": " & ex.Message & " @ " & ex.StackTrace.Split(ChrW(10)).Where(Function(l) l.Contains("JALRATIX.")).FirstOrDefault())
        End Try
    End Sub

    Private dumped As Boolean

    ''' <summary>Lets queued messages and the print thread finish.</summary>
    Public Sub Pump()
        Dim until As Date = Now.AddSeconds(20)
        Do
            doEvents()
            Dim printing As Thread = JALRATIX.frmMain.doPrintThread
            If printing Is Nothing OrElse Not printing.IsAlive Then Exit Do
            Thread.Sleep(10)
        Loop While Now < until
        If Now >= until AndAlso Not dumped Then
            dumped = True
            Console.WriteLine("DIAG: print thread still alive after 20 s; " & State())
            Process.Start("kill", "-QUIT " & Process.GetCurrentProcess().Id).WaitForExit()
            Thread.Sleep(2000)
        End If
        For i As Integer = 1 To 5
            doEvents()
        Next
    End Sub

    ''' <summary>A tap on the button: its Click handlers run if the button is enabled.</summary>
    Public Function Click(ByVal btn As Control) As Boolean
        If Not btn.Enabled Then Return False
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(btn, New Object() {EventArgs.Empty})
        Pump()
        Return True
    End Function

    ''' <summary>A tap on a button whose handler asks which button has the focus.</summary>
    Public Sub Tap(ByVal btn As Button)
        btn.Focus()
        btn.Select()
        Click(btn)
    End Sub

    ''' <summary>Logs the admin in on the start keypad (PIN 1234), which opens the floor.</summary>
    Public Sub Login()
        ' The offer to keep a customer's order as a usual, left open by an earlier test, is declined.
        If Main.xPanel_Usuals.Location.X < 1000 Then Click(Main.btnCancel_Usuals)
        ' Logging out (showNumpad) clears the staff member but leaves isLoggedIn as it was.
        If JALRATIX.Common.Constants.isLoggedIn = 1 AndAlso JALRATIX.frmMain.theStaffID > 0 AndAlso Main.xPanel_LoginFirst.Location.X >= 1000 Then
            ' Home: what an earlier test left in the cart is dropped and the floor comes back.
            Click(Main.btnShowFloor)
            Return
        End If
        Main.showNumpad()
        Click(Main.btnClear_Login_New)
        Click(Main.btn_1_Login_New)
        Click(Main.btn_2_Login_New)
        Click(Main.btn_3_Login_New)
        Click(Main.btn_4_Login_New)
        Click(Main.btnLogin_Login_New)
    End Sub

    ''' <summary>The product caches filled again, as the maintenance screens do after a change.</summary>
    Public Sub ReloadCache()
        MyProject.Forms.frmStartup.doLoadCache()
    End Sub

    Public Function Count(ByVal sql As String, ParamArray values() As Object) As Integer
        Return CInt(Scalar(sql, values))
    End Function

    Public Function Scalar(ByVal sql As String, ParamArray values() As Object) As Object
        Using conn As New System.Data.SqlClient.SqlConnection(JALRATIX.Common.Constants.dbConnectionString)
            Dim cmd As New System.Data.SqlClient.SqlCommand(sql, conn)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            conn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function
End Module
