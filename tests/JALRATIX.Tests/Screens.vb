Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports JALRATIX.My

''' <summary>
''' The screens as a user works them, on the till's UI thread (Till.Run). A dialog the program
''' shows modally is answered by the step queued for its name (Answer), run from the message queue
''' so the dialog's own loop keeps going; any other modal dialog is closed, and its texts are kept
''' in Said. Till's own closer timer is paused meanwhile.
''' </summary>
Public Module Screens
    Public ReadOnly Said As New List(Of String)
    Private ReadOnly answers As New List(Of KeyValuePair(Of String, Action(Of Form)))
    Private ReadOnly busy As New HashSet(Of Form)
    Private ReadOnly hidden As New Dictionary(Of Form, Integer)
    Private WithEvents driver As System.Windows.Forms.Timer
    Private failure As ExceptionDispatchInfo

    Friend ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    ''' <summary>Runs the steps on the till's UI thread with the dialogs answered as queued.</summary>
    Public Sub Run(ByVal steps As Action)
        Till.Run(Sub()
                     Dim closer As PropertyInfo = GetType(Till).GetProperty("closer", BindingFlags.NonPublic Or BindingFlags.Static)
                     Dim tillTimer As System.Windows.Forms.Timer = closer.GetValue(Nothing)
                     tillTimer.Stop()
                     Said.Clear()
                     answers.Clear()
                     busy.Clear()
                     hidden.Clear()
                     failure = Nothing
                     If driver Is Nothing Then
                         driver = New System.Windows.Forms.Timer()
                         driver.Interval = 50
                     End If
                     driver.Start()
                     Try
                         steps()
                         Till.Pump()
                     Catch ex As Exception
                         Console.WriteLine("dialogs: " & String.Join(" // ", Said))
                         If failure IsNot Nothing Then Console.WriteLine("dialog step failed: " & failure.SourceException.ToString())
                         Throw
                     Finally
                         driver.Stop()
                         tillTimer.Start()
                         ' The back office is put away so the till is the active window again.
                         For Each back In System.Windows.Forms.Application.OpenForms.OfType(Of JALRATIX.frmBack)().ToList()
                             back.Hide()
                         Next
                         Till.Main.Activate()
                     End Try
                     If failure IsNot Nothing Then failure.Throw()
                 End Sub)
    End Sub

    ''' <summary>The next modal dialog of the form class formName gets these steps (it is closed after them if still open).</summary>
    Public Sub Answer(ByVal formName As String, ByVal steps As Action(Of Form))
        answers.Add(New KeyValuePair(Of String, Action(Of Form))(formName, steps))
    End Sub

    Private Sub driver_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles driver.Tick
        For Each f As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal AndAlso Environment.GetEnvironmentVariable("SCREENS_TRACE") IsNot Nothing Then Console.WriteLine("modal " & f.GetType().Name & " visible=" & f.Visible & " busy=" & busy.Contains(f))
            If Not f.Modal OrElse busy.Contains(f) Then Continue For
            ' A dialog whose Load failed stays modal but never shows: it is closed after a few ticks.
            If Not f.Visible Then
                hidden(f) = If(hidden.ContainsKey(f), hidden(f), 0) + 1
                If hidden(f) > 4 Then
                    hidden.Remove(f)
                    Said.Add(f.GetType().Name & ": (not shown)")
                    f.Close()
                End If
                Continue For
            End If
            busy.Add(f)
            AddHandler f.FormClosed, Sub() busy.Remove(f)
            AddHandler f.VisibleChanged, Sub() If Not f.Visible Then busy.Remove(f)
            Dim texts As New List(Of String)
            collectTexts(f, texts)
            Said.Add(f.GetType().Name & ": " & String.Join(" | ", texts))
            Dim index As Integer = answers.FindIndex(Function(a) a.Key = f.GetType().Name)
            If index < 0 Then
                f.Close()
                Continue For
            End If
            Dim steps As Action(Of Form) = answers(index).Value
            answers.RemoveAt(index)
            f.BeginInvoke(New MethodInvoker(Sub()
                                                ' Mono keeps the result of the dialog's last showing; the steps start from none.
                                                f.DialogResult = DialogResult.None
                                                Try
                                                    steps(f)
                                                Catch ex As Exception
                                                    If failure Is Nothing Then failure = ExceptionDispatchInfo.Capture(ex)
                                                End Try
                                                If Not f.IsDisposed AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None Then f.Close()
                                            End Sub))
        Next
    End Sub

    Private Sub collectTexts(ByVal c As Control, ByVal texts As List(Of String))
        For Each child As Control In c.Controls
            If (TypeOf child Is Label Or TypeOf child Is TextBox) AndAlso child.Text <> "" Then texts.Add(child.Text)
            collectTexts(child, texts)
        Next
    End Sub

    ''' <summary>A click on the control, as the user makes it (no message pumping).</summary>
    Public Sub Press(ByVal c As Control)
        Assert.True(c.Enabled, c.Name & " is disabled")
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>A click on a menu item.</summary>
    Public Sub Menu(ByVal item As ToolStripItem)
        GetType(ToolStripItem).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(item, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>A tap on a button whose handler asks which button has the focus.</summary>
    Public Sub Tap(ByVal c As Control)
        c.Focus()
        c.Select()
        Press(c)
    End Sub

    ''' <summary>A control of the form by its field name (row and cell buttons numbered in their names).</summary>
    Public Function Member(Of T)(ByVal owner As Object, ByVal name As String) As T
        Return CType(owner.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(owner), T)
    End Function

    ''' <summary>The next InputBox (a plain Form) is answered with text and OK.</summary>
    Public Sub Reply(ByVal text As String)
        Answer("Form", Sub(f)
                           f.Controls.OfType(Of TextBox)().First().Text = text
                           f.DialogResult = DialogResult.OK
                       End Sub)
    End Sub

    ''' <summary>The non-empty spreadsheets the program saved (in My Documents) while the steps ran; they are removed.</summary>
    Public Function NewSpreadsheets(ByVal steps As Action) As List(Of String)
        Dim folder As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        Dim before As New HashSet(Of String)(If(IO.Directory.Exists(folder), IO.Directory.GetFiles(folder, "*.xlsx"), New String() {}))
        steps()
        Dim saved = If(IO.Directory.Exists(folder), IO.Directory.GetFiles(folder, "*.xlsx"), New String() {}).Where(Function(x) Not before.Contains(x) AndAlso New IO.FileInfo(x).Length > 0).ToList()
        For Each file In saved
            IO.File.Delete(file)
        Next
        Return saved
    End Function

    ''' <summary>A click on a link label.</summary>
    Public Sub Follow(ByVal link As LinkLabel)
        Dim handler As MethodInfo = GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic)
        handler.Invoke(link, New Object() {New LinkLabelLinkClickedEventArgs(If(link.Links.Count > 0, link.Links(0), New LinkLabel.Link()))})
    End Sub

    ''' <summary>Shows a screen the way the program opens it modeless, and lets it load.</summary>
    Public Function Open(Of T As Form)(ByVal f As T) As T
        f.Show()
        Till.Pump()
        Return f
    End Function

    ''' <summary>Lets the messages run until the condition holds (at most 20 s).</summary>
    Public Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim until As Date = Now.AddSeconds(20)
        Do While Not condition() And Now < until
            System.Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Assert.True(condition(), "timed out waiting")
    End Sub

    Public Function SaidAny(ByVal text As String) As Boolean
        Return Said.Exists(Function(s) s.Contains(text))
    End Function

    ''' <summary>Rows of a query as object arrays.</summary>
    Public Function Rows(ByVal sql As String, ParamArray values() As Object) As List(Of Object())
        Dim result As New List(Of Object())
        Using conn As New System.Data.SqlClient.SqlConnection(JALRATIX.Common.Constants.dbConnectionString)
            Dim cmd As New System.Data.SqlClient.SqlCommand(sql, conn)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            conn.Open()
            Using r = cmd.ExecuteReader()
                While r.Read()
                    Dim v(r.FieldCount - 1) As Object
                    r.GetValues(v)
                    result.Add(v)
                End While
            End Using
        End Using
        Return result
    End Function
End Module
