Imports System.IO
Imports System.Data.SqlClient
Imports JALRATIX.Common
Imports JALRATIX.DAO.Staff
Imports JALRATIX.DTO.Staff
Imports JALRATIX.My

''' <summary>
''' What the web-service and update stand-ins keep (in $JALRATIX_DATA): the SMS outbox and credit,
''' the app bookings and the update files; and the till's machine settings (HKLM\Software\POS Inc.).
''' </summary>
Public Module StandIns
    Public ReadOnly Property Data As String
        Get
            Return Environment.GetEnvironmentVariable("JALRATIX_DATA")
        End Get
    End Property

    ''' <summary>The SMS sent so far, one "number TAB text TAB operation" a line.</summary>
    Public Function Outbox() As String()
        Dim file As String = Path.Combine(Data, "ws", "outbox.txt")
        If Not IO.File.Exists(file) Then Return New String() {}
        Return IO.File.ReadAllLines(file)
    End Function

    ''' <summary>Runs the steps with the SMS credit left at credit, then puts the credit back.</summary>
    Public Sub WithCredit(ByVal credit As Integer, ByVal steps As Action)
        Dim file As String = Path.Combine(Data, "ws", "credit.txt")
        Dim before As String = If(IO.File.Exists(file), IO.File.ReadAllText(file), Nothing)
        IO.File.WriteAllText(file, credit.ToString())
        Try
            steps()
        Finally
            If before Is Nothing Then IO.File.Delete(file) Else IO.File.WriteAllText(file, before)
        End Try
    End Sub

    ''' <summary>Runs the steps with the till's machine setting name at value, then puts it back.</summary>
    Public Sub WithSetting(ByVal name As String, ByVal value As String, ByVal steps As Action)
        Dim key = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\POS Inc.", True)
        Dim before As Object = key.GetValue(name)
        key.SetValue(name, value)
        Try
            steps()
        Finally
            If before Is Nothing Then key.DeleteValue(name, False) Else key.SetValue(name, before)
            key.Close()
        End Try
    End Sub

    ''' <summary>Runs the steps with the till joined to iTakeOut store storeID (as frmUpdateiTakeOut sets it), then puts it back.</summary>
    Public Sub AsStore(ByVal storeID As Integer, ByVal steps As Action)
        Dim before As Integer = Constants.iTakeOut
        Constants.iTakeOut = storeID
        Try
            steps()
        Finally
            Constants.iTakeOut = before
        End Try
    End Sub

    Private ReadOnly random As New Random()

    ''' <summary>A mobile number no other test uses: 04 and eight digits.</summary>
    Public Function NewMobile() As String
        SyncLock random
            Return "04" & random.Next(10000000, 99999999).ToString()
        End SyncLock
    End Function

    ''' <summary>A store number no other test uses.</summary>
    Public Function NewStore() As Integer
        SyncLock random
            Return random.Next(10000, 99999)
        End SyncLock
    End Function
End Module

''' <summary>
''' The texts of the message boxes (MsgBox) the program shows while the steps run. Mono draws a
''' message box's text itself, so the box is read and closed here, with the till's own closer
''' paused meanwhile.
''' </summary>
Public Module Messages
    Private ReadOnly said As New List(Of String)
    Private WithEvents reader As System.Windows.Forms.Timer

    Public Function Watch(ByVal steps As Action) As List(Of String)
        Dim closer As System.Windows.Forms.Timer = CType(GetType(Till).GetProperty("closer", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing, Nothing), System.Windows.Forms.Timer)
        said.Clear()
        If reader Is Nothing Then reader = New System.Windows.Forms.Timer With {.Interval = 50}
        closer.Stop()
        reader.Start()
        Try
            steps()
            Till.Pump()
        Finally
            reader.Stop()
            closer.Start()
        End Try
        Return New List(Of String)(said)
    End Function

    Private Sub reader_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles reader.Tick
        For Each f As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Modal Then Continue For
            Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            said.Add(If(text Is Nothing, f.Name, CStr(text.GetValue(f))))
            f.Close()
        Next
    End Sub
End Module

''' <summary>
''' The jobs that go through the SMS and iTakeOut web services, the iTakeOut database and
''' the update server, each from the till's own screens.
''' </summary>
Public Class WebServiceTests

    ''' <summary>frmMain's iTakeOut invite panel: a number typed on its keypad gets the invitation.</summary>
    <Fact>
    Public Sub InviteSmsReachesTheOutbox()
        Dim mobile As String = NewMobile()
        Till.Run(Sub() AsStore(NewStore(), Sub() sendInvite(mobile)))
        Dim sent = Outbox().Where(Function(l) l.StartsWith(mobile.Substring(1) & vbTab)).ToList()
        Assert.Single(sent)
        Assert.EndsWith(vbTab & "iTakeOutInvite", sent(0))
        Assert.True(Till.Main.xPanel_InviteSMS.Location.X >= 5000, "the invite panel stays open")
    End Sub

    ''' <summary>With no SMS credit left the invitation is not sent, and the till says so.</summary>
    <Fact>
    Public Sub InviteWithoutCreditIsNotSent()
        Dim mobile As String = NewMobile()
        Dim said As List(Of String) = Nothing
        Till.Run(Sub() WithCredit(0, Sub() AsStore(NewStore(), Sub() said = Messages.Watch(Sub() sendInvite(mobile)))))
        Assert.DoesNotContain(Outbox(), Function(l) l.StartsWith(mobile.Substring(1) & vbTab))
        Assert.Contains(said, Function(d) d.Contains("can't send SMS"))
    End Sub

    Private Shared Sub sendInvite(ByVal mobile As String)
        Dim m = Till.Main
        Till.Click(m.btnInviteSMS)
        Assert.Equal(147, m.xPanel_InviteSMS.Location.X)
        Dim keys As New Dictionary(Of Char, Button) From {{"0"c, m.btn_Invite_0}, {"1"c, m.btn_Invite_1}, {"2"c, m.btn_Invite_2}, {"3"c, m.btn_Invite_3},
            {"4"c, m.btn_Invite_4}, {"5"c, m.btn_Invite_5}, {"6"c, m.btn_Invite_6}, {"7"c, m.btn_Invite_7}, {"8"c, m.btn_Invite_8}, {"9"c, m.btn_Invite_9}}
        For Each digit As Char In mobile
            Till.Click(keys(digit))
        Next
        Assert.Equal(mobile, m.lblInviteNumber.Text)
        Till.Click(m.btnSendInviteSMS)
    End Sub

    ''' <summary>frmRoster's "SMS" (frmRosterSMS): each rostered staff member gets the week's shifts by SMS.</summary>
    <Fact>
    Public Sub RosterSentBySmsReachesTheOutbox()
        Dim name As String = Db.Unique("Rostered")
        Dim mobile As String = NewMobile()
        ' A week of its own, far ahead, so that only this roster is in it.
        Dim monday As Date = Now.Date.AddDays(7 * NewStore() - Now.DayOfWeek + 1)
        Till.Run(Sub()
                     Db.Ready()
                     Dim dao As New staffDAOImpl
                     dao.addStaff(New staffDTO With {.t_nameProperty = name, .t_positionProperty = "Floor", .t_phoneProperty = mobile})
                     Dim id As Integer = dao.getLastStaff().t_staffIDProperty
                     dao.addRoster(id, 900, 1700, monday.AddDays(2))
                     WithSetting("storeID", "7500", Sub()
                                                        JALRATIX.frmRosterSMS.theDate = monday
                                                        Dim sms = MyProject.Forms.frmRosterSMS
                                                        sms.Show()
                                                        Assert.Equal("1", sms.lblSMSCount.Text)
                                                        Till.Click(sms.btnSave)
                                                        If Not sms.IsDisposed Then sms.Close()
                                                    End Sub)
                 End Sub)
        Dim sent = Outbox().Where(Function(l) l.StartsWith(mobile.Substring(1) & vbTab)).ToList()
        Assert.Single(sent)
        Assert.Contains("Dear " & name & ", your Roster for week starting: " & monday.Day & " " & monday.ToString("MMM") & " " & monday.Year, sent(0))
        Assert.Contains(monday.AddDays(2).ToString("ddd") & ": ", sent(0))
    End Sub

    ''' <summary>frmRosterSMS: with less credit than staff to text, sending is not offered.</summary>
    <Fact>
    Public Sub RosterSmsWithoutEnoughCreditCannotBeSent()
        Dim mobile As String = NewMobile()
        Dim monday As Date = Now.Date.AddDays(7 * NewStore() - Now.DayOfWeek + 1)
        Till.Run(Sub()
                     Db.Ready()
                     Dim dao As New staffDAOImpl
                     dao.addStaff(New staffDTO With {.t_nameProperty = Db.Unique("Unpaid"), .t_positionProperty = "Floor", .t_phoneProperty = mobile})
                     dao.addRoster(dao.getLastStaff().t_staffIDProperty, 1000, 1400, monday)
                     WithCredit(0, Sub() WithSetting("storeID", "7500", Sub()
                                                                            Till.ClearDialogs()
                                                                            JALRATIX.frmRosterSMS.theDate = monday
                                                                            Dim sms = MyProject.Forms.frmRosterSMS
                                                                            sms.Show()
                                                                            Assert.False(sms.btnSave.Enabled)
                                                                            sms.Close()
                                                                        End Sub))
                 End Sub)
        Assert.Contains(Till.Dialogs, Function(d) d.Contains("not have enough SMS credits"))
        Assert.DoesNotContain(Outbox(), Function(l) l.StartsWith(mobile.Substring(1) & vbTab))
    End Sub

    ''' <summary>The back office's SMS marketing (frmSMSPro): activated once, then a message to the customers goes out.</summary>
    <Fact>
    Public Sub SmsMarketingMessageReachesTheOutbox()
        Dim mobile As String = NewMobile()
        Dim message As String = Db.Unique("Two for one pizzas tonight, code")
        Till.Run(Sub()
                     Db.Ready()
                     Db.Query("insert into customers (t_name, t_mobile, t_show) values ('" & Db.Unique("Texted") & "', '" & mobile & "', 1)")
                     Dim sms = MyProject.Forms.frmSMSPro
                     sms.Show()
                     If sms.btnActivateSMSPro.Visible Then
                         ' The first time, the account is made at the SMS service; the screen is opened again to use it.
                         Till.Click(sms.btnActivateSMSPro)
                         Assert.False(sms.btnActivateSMSPro.Visible)
                         sms.Close()
                         sms = MyProject.Forms.frmSMSPro
                         sms.Show()
                     End If
                     Assert.Contains(mobile, sms.ListBox1.SelectedItems.Cast(Of Object).Select(Function(o) o.ToString()))
                     sms.t_sms.Text = message
                     Till.Click(sms.btnSendSMS)
                     Assert.True(sms.IsDisposed, "frmSMSPro stays open")
                 End Sub)
        Dim sent = Outbox().Where(Function(l) l.StartsWith(mobile & vbTab)).ToList()
        Assert.Single(sent)
        Assert.Equal(mobile & vbTab & message & vbTab & "doProcessLoyalty", sent(0))
    End Sub

    ''' <summary>frmSMSPro: a message under 20 characters is refused and nothing is sent.</summary>
    <Fact>
    Public Sub SmsMarketingMessageTooShortIsNotSent()
        Dim mobile As String = NewMobile()
        Dim said As List(Of String) = Nothing
        Till.Run(Sub()
                     Db.Ready()
                     Db.Query("insert into customers (t_name, t_mobile, t_show) values ('" & Db.Unique("Short") & "', '" & mobile & "', 1)")
                     WithSetting("smsPro", "1", Sub()
                                                    Dim sms = MyProject.Forms.frmSMSPro
                                                    sms.Show()
                                                    sms.t_sms.Text = "Pizza tonight"
                                                    said = Messages.Watch(Sub() Till.Click(sms.btnSendSMS))
                                                    Assert.False(sms.IsDisposed)
                                                    sms.Close()
                                                End Sub)
                 End Sub)
        Assert.Contains(said, Function(d) d.Contains("SMS is too short"))
        Assert.DoesNotContain(Outbox(), Function(l) l.StartsWith(mobile & vbTab))
    End Sub

    ''' <summary>A table booked in the iTakeOut app shows in frmAppBookings; Yes accepts it at the app and books it in the reservations.</summary>
    <Fact>
    Public Sub AppBookingIsAcceptedIntoTheReservations()
        Dim name As String = Db.Unique("Appbooker")
        Dim store As Integer = NewStore()
        Dim day As Date = Now.Date.AddDays(3)
        Dim bookingID As Integer
        Till.Run(Sub() AsStore(store, Sub()
                                          Db.Ready()
                                          ' The customer books in the app (the program's client, reached late-bound: its WCF base is not referenced here).
                                          Dim app As Object = Activator.CreateInstance(GetType(JALRATIX.frmMain).Assembly.GetType("JALRATIX.iTakeOutWS.iTakeOutSoapClient"))
                                          bookingID = app.doAddBooking(0, 0, store, day.ToString("ddd d MMM yyyy") & ", 7:30 PM", name, "Smith",
                                                                       "app@example.com", "0400987654", "Window please", day.Year, day.Month, day.Day, 4)
                                          Dim bookings = MyProject.Forms.frmAppBookings
                                          bookings.Show()
                                          Assert.Equal(name & " Smith", bookings.lblName.Text)
                                          Assert.Equal("(4)", bookings.lblCovers.Text)
                                          Till.Click(bookings.btnYES)
                                          Assert.Equal(0, JALRATIX.frmMain.areThereNewAppBookings)
                                      End Sub))
        Assert.Contains(File.ReadAllLines(Path.Combine(Data, "ws", "bookings.txt")), Function(l) l.StartsWith(bookingID & vbTab & store & vbTab & "1" & vbTab))
        Dim booked = Db.Query("select r.t_year, r.t_month, r.t_day, c.t_covers, c.t_contact, t.t_19_half, t.t_20, t.t_20_half from reservations r, reservationContacts c, reservationTime t " &
                              "where c.reservationID = r.ID and t.reservationID = r.ID and c.t_name = '" & name & " Smith'")
        Assert.Single(booked)
        Assert.Equal(New Object() {day.Year, day.Month, day.Day}, booked(0).Take(3).Select(Function(v) CObj(CInt(v))).ToArray())
        Assert.Equal("4", CStr(booked(0)(3)))
        Assert.Equal("0400987654", CStr(booked(0)(4)))
        Assert.Equal(New Integer() {1, 1, 1}, booked(0).Skip(5).Select(Function(v) CInt(v)).ToArray())
    End Sub

    ''' <summary>An order placed online (iTakeOut database) comes down with the online-orders refresh, prints in the kitchen and is marked printed.</summary>
    <Fact>
    Public Sub OnlineOrderIsDownloadedPrintedAndMarked()
        Dim item As String = Db.Unique("Online Gyoza")
        Dim store As Integer = NewStore()
        Dim online As String = Configuration.ConfigurationManager.AppSettings("iTakeOutConnectionString")
        Dim orderID As Integer
        Dim before = Printouts.Mark()
        Till.Run(Sub() AsStore(store, Sub()
                                          Db.Ready()
                                          Db.Query("insert into products (t_printer0, t_printer1, t_printer2, t_printer3, t_printer4, t_printer5, t_printer6, t_printer7, t_printer8) values (0, 1, 0, 0, 0, 0, 0, 0, 0)", online)
                                          Dim productID As Integer = CInt(Db.Query("select max(productID) from products", online)(0)(0))
                                          Db.Query("insert into orders (storeID, customerID, t_localCustomerID, t_isProcessedInStore, t_confirmed, t_pickupOrDelivery, t_eta, t_firstname, t_lastname, t_email, t_mobile, t_company, t_line1, t_line2, t_suburb, t_notes, t_paid, t_subTotal, t_delivery, t_total, t_discount, " &
                                                   "t_delivery_year, t_delivery_month, t_delivery_day, t_delivery_hour, t_delivery_minute, t_order_year, t_order_month, t_order_day, t_order_hour, t_order_minute) values (" &
                                                   store & ", 0, 0, 0, 1, 0, 'Pickup at 6:30 PM', 'Kim', 'Lee', 'kim@example.com', '0400111999', '', '', '', '', '', 'Online', 12, 0, 12, 0, " &
                                                   Now.Year & ", " & Now.Month & ", " & Now.Day & ", 18, 30, " & Now.Year & ", " & Now.Month & ", " & Now.Day & ", 17, 45)", online)
                                          orderID = CInt(Db.Query("select max(orderID) from orders where storeID = " & store, online)(0)(0))
                                          Db.Query("insert into orderItems (orderID, t_productID, t_qty, t_product, t_productPrice, t_productExtras, t_productExtrasPrice) values (" &
                                                   orderID & ", " & productID & ", 2, '" & item & "', 6, 'Chilli sauce $0.50', 0.5)", online)
                                          Till.Login()
                                          Till.Click(Till.Main.btnRefresh_OnlineLogs)
                                      End Sub))
        Assert.Equal(1, CInt(Db.Query("select t_isProcessedInStore from orders where orderID = " & orderID, online)(0)(0)))
        Dim local = Db.Query("select t_isProcessedInStore from onlineOrders where onlineOrderID = " & orderID)
        Assert.Single(local)
        Assert.Equal(1, CInt(local(0)(0)))
        Dim text As String = Printouts.WaitFor(before, item)
        Assert.True(text IsNot Nothing, "no kitchen ticket printed")
        Assert.Contains("2* " & item, text)
    End Sub

    ''' <summary>frmMain's online-orders log: a downloaded order not yet printed prints on the printer its box names, and is marked printed.</summary>
    <Fact>
    Public Sub DownloadedOnlineOrderPrintsOnThePrinterItsBoxNames()
        Dim item As String = Db.Unique("Online Ramen")
        Dim orderID As Integer = 9000000 + NewStore()
        Dim before = Printouts.Mark()
        Dim named As String = Nothing
        Till.Run(Sub() AsStore(NewStore(), Sub()
                                                Db.Ready()
                                                ' As downloadNewOrders stores it: the order, and its item for printer flag 1.
                                                Db.Query("insert into onlineOrders (onlineOrderID, customerID, onlineDate, localDate, t_isProcessed, t_isProcessedInStore, t_pickupOrDelivery, t_eta, t_firstname, t_lastname, t_notes, t_delivery_year, t_delivery_month, t_delivery_day) values (" &
                                                         orderID & ", 0, getdate(), getdate(), 0, 0, 0, 'Pickup at 6:30 PM', 'Kim', 'Lee', '', " & Now.Year & ", " & Now.Month & ", " & Now.Day & ")")
                                                Db.Query("insert into onlineOrderItems (onlineOrderID, t_qty, t_product, t_productExtras, t_productPrice, t_productExtrasPrice, t_productID, t_printer0, t_printer1, t_printer2, t_printer3, t_printer4, t_printer5, t_printer6, t_printer7, t_printer8) values (" &
                                                         orderID & ", 2, '" & item & "', 'Extra egg', 14, 0, 0, 0, 1, 0, 0, 0, 0, 0, 0, 0)")
                                                Till.Login()
                                                Till.Click(Till.Main.btnRefresh_OnlineLogs)
                                                Assert.Equal("Online ID #:" & orderID, Till.Main.lbl_inv_1_OnlineLogs.Text)
                                                named = Till.Main.lbl_printer_1_OnlineLogs.Text
                                            End Sub))
        Assert.Equal(1, CInt(Db.Query("select t_isProcessedInStore from onlineOrders where onlineOrderID = " & orderID)(0)(0)))
        Dim text As String = Printouts.WaitFor(before, item)
        Assert.True(text IsNot Nothing, "no kitchen ticket printed")
        Assert.Contains("2* " & item, text)
        Assert.Equal(named, Printouts.QueueOf(Printouts.LastFile))
    End Sub

    ''' <summary>frmMain's online-orders log: the customer's notes on a downloaded order show in its box and print on its kitchen ticket.</summary>
    <Fact>
    Public Sub DownloadedOnlineOrderTicketCarriesItsNotes()
        Dim item As String = Db.Unique("Online Laksa")
        Dim orderID As Integer
        Dim before = Printouts.Mark()
        Dim box As String = Nothing
        Try
            Till.Run(Sub() AsStore(NewStore(), Sub()
                                                    Db.Ready()
                                                    ' The newest order, so that it fills the first box.
                                                    orderID = Math.Max(9000000, CInt(Till.Scalar("select isnull(max(onlineOrderID), 0) from onlineOrders"))) + 1
                                                    Db.Query("insert into onlineOrders (onlineOrderID, customerID, onlineDate, localDate, t_isProcessed, t_isProcessedInStore, t_pickupOrDelivery, t_eta, t_firstname, t_lastname, t_notes, t_delivery_year, t_delivery_month, t_delivery_day) values (" &
                                                             orderID & ", 0, getdate(), getdate(), 0, 0, 0, 'Pickup at 6:30 PM', 'Kim', 'Lee', 'No peanuts', " & Now.Year & ", " & Now.Month & ", " & Now.Day & ")")
                                                    Db.Query("insert into onlineOrderItems (onlineOrderID, t_qty, t_product, t_productExtras, t_productPrice, t_productExtrasPrice, t_productID, t_printer0, t_printer1, t_printer2, t_printer3, t_printer4, t_printer5, t_printer6, t_printer7, t_printer8) values (" &
                                                             orderID & ", 1, '" & item & "', '', 14, 0, 0, 0, 1, 0, 0, 0, 0, 0, 0, 0)")
                                                    Till.Login()
                                                    Till.Click(Till.Main.btnRefresh_OnlineLogs)
                                                    Assert.Equal("Online ID #:" & orderID, Till.Main.lbl_inv_1_OnlineLogs.Text)
                                                    box = Till.Main.lbl_1_OnlineLogs.Text
                                                End Sub))
        Finally
            ' Removed again, so that the other tests' orders stay the newest.
            Db.Query("delete from onlineOrderItems where onlineOrderID = " & orderID)
            Db.Query("delete from onlineOrders where onlineOrderID = " & orderID)
        End Try
        Assert.Contains("Notes: No peanuts", box)
        Dim text As String = Printouts.WaitFor(before, item)
        Assert.True(text IsNot Nothing, "no kitchen ticket printed")
        Assert.Contains("Notes: No peanuts", text)
    End Sub

    ''' <summary>frmMain.checkNewerFile (F12 / the update screen): a newer version on the update server is found.</summary>
    <Fact>
    Public Sub UpdateCheckFindsANewerVersion()
        Dim version As String = "9." & NewStore()
        File.WriteAllText(Path.Combine(Data, "updates", "versionHospitality.txt"), version)
        ' The program keeps the version it downloads in a work folder of the current directory.
        Dim work As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(work)
        Dim found As Boolean
        Till.Run(Sub()
                     Dim before As String = Environment.CurrentDirectory
                     Environment.CurrentDirectory = work
                     Try
                         found = Till.Main.checkNewerFile(0)
                     Finally
                         Environment.CurrentDirectory = before
                     End Try
                 End Sub)
        Assert.True(found)
        Dim downloaded As String = Directory.GetFiles(work, "*", SearchOption.AllDirectories).Single(Function(f) f.EndsWith("versionHospitality.txt"))
        Assert.Equal(version, File.ReadAllText(downloaded))
        Directory.Delete(work, True)
    End Sub

    ''' <summary>
    ''' "Update Now" with a newer version on the update server: frmMain.checkForUpdates copies the
    ''' updater from the program's folder to its work folder and runs it, which fetches the new
    ''' version's files into the program's folder and starts the till again. checkForUpdates then
    ''' ends the program (End), which would end this test run too, so its steps are taken here.
    ''' </summary>
    <Fact>
    Public Sub UpdateNowFetchesTheNewVersionAndStartsTheTillAgain()
        Dim version As String = "9." & NewStore()
        File.WriteAllText(Path.Combine(Data, "updates", "versionHospitality.txt"), version)
        Directory.CreateDirectory(Path.Combine(Data, "updates", "JalraTix"))
        File.WriteAllText(Path.Combine(Data, "updates", "JalraTix", "ReleaseNotes.txt"), "Version " & version)
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        Dim restarted As Process = Nothing
        Till.Run(Sub()
                     Dim before As String = Environment.CurrentDirectory
                     Environment.CurrentDirectory = folder
                     Try
                         Assert.True(Till.Main.checkNewerFile(0))
                         File.Copy("updateJalraTix.exe", ":\JalraTix\UpdateTemp\updateJalraTix.exe", True)
                         Till.Main.runProcessWithElevatedPriv(":\JalraTix\UpdateTemp\updateJalraTix.exe", "")
                     Finally
                         Environment.CurrentDirectory = before
                     End Try
                     ' The till the updater starts again is closed once it has started.
                     Till.WaitFor(Function()
                                      For Each p As Process In Process.GetProcesses()
                                          Try
                                              If File.ReadAllText("/proc/" & p.Id & "/cmdline").Contains(Path.Combine(folder, "JALRATIX.exe")) Then restarted = p
                                          Catch ex As IOException
                                              ' It has ended meanwhile.
                                          End Try
                                      Next
                                      Return restarted IsNot Nothing
                                  End Function, 30)
                 End Sub)
        Assert.True(restarted IsNot Nothing, "the till was not started again")
        restarted.Kill()
        Assert.Equal("Version " & version, File.ReadAllText(Path.Combine(folder, "ReleaseNotes.txt")))
        File.Delete(Path.Combine(folder, "ReleaseNotes.txt"))
        Directory.Delete(Path.Combine(folder, ":"), True)
    End Sub
End Class
