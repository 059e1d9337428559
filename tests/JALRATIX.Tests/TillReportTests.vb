Imports System.IO
Imports JALRATIX.DAO.Order
Imports JALRATIX.DTO.Order

''' <summary>
''' The till's end of the day on frmMain's Till Report panel: the till report printed, the session
''' closed and the new float counted in, every payment made since exported to Excel; and the
''' database backed up from the back office.
''' </summary>
Public Class TillReportTests

    ''' <summary>A paid order of one product, paid by the given method; returns its payment's ID.</summary>
    Private Shared Function paidOrder(ByVal product As String, ByVal price As Double, ByVal method As String) As Integer
        Dim id = OrderTests.NewOrder("TAKEAWAY: 100", TillData.NewProduct(product, "Till Report", price), product, price, 1, 0)
        Dim dao As New orderDAOImpl
        dao.addPayment(New paymentDTO With {.t_orderIDProperty = id, .t_paymentMethodProperty = method, .paidProperty = price, .t_datePaidProperty = Now}, "")
        Return dao.getLastPaymentID()
    End Function

    ''' <summary>
    ''' Till Report > Print Report: the payments of the session, by type, and its takeaway count and
    ''' total print on the receipt printer.
    ''' </summary>
    <Fact>
    Public Sub TillReportPrintsTheSessionsPayments()
        Dim method = Db.Unique("Card")
        Dim before = Printouts.Mark()
        Till.Run(Sub()
                     ' A session opened after every payment so far (as closing one leaves it).
                     Dim orders As New orderDAOImpl
                     Dim st As New JALRATIX.DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
                     st.insertTill(orders.getLatestOrders().Select(Function(o) o.t_orderIDProperty).FirstOrDefault(), orders.getLastPaymentID())
                     paidOrder(Db.Unique("Report Scone"), 7.25, method)
                     Till.Click(Till.Main.btnTillReport_Main)
                     Assert.Equal(New Point(15, 20), Till.Main.xPanel_TillReport.Location)
                     Till.Click(Till.Main.btnPrintReport_TillReport)
                     Till.Click(Till.Main.btnCloseTillReport)
                 End Sub)
        Dim text As String = Printouts.WaitFor(before, method)
        Assert.True(text IsNot Nothing, "no till report printed")
        Assert.Equal("Receipt", Printouts.QueueOf(Printouts.LastFile))
        Assert.Contains("Payment Type", text)
        Assert.Contains("$7.25", text)
        Assert.Contains("T/A (1): $7.25. Dine-In (0): $0.00.", text)
    End Sub

    ''' <summary>
    ''' Till Report > Close Session, confirmed: a till row marks where the next session starts
    ''' (the last payment), and the float counted in on the keypad is what the next report starts from.
    ''' </summary>
    <Fact>
    Public Sub ClosingTheSessionStartsANewOneWithItsFloat()
        ' (the float is put back afterwards from a key of its own: Mono drops every open handle of
        ' a key when one of them is closed, as the till does after writing the float)
        Dim settings = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\POS Inc.", True)
        Dim floatBefore As Object = settings.GetValue("tillFloat")
        settings.Close()
        Dim paymentID As Integer
        Dim floatShown As String = Nothing
        Try
            Till.Run(Sub()
                         paymentID = paidOrder(Db.Unique("Closing Tart"), 5.5, "Cash")
                         Dim orders As New orderDAOImpl
                         ' Unpaid orders left by other tests are confirmed past.
                         If orders.getOpenTakeawayCount > 0 Or orders.getOpenTableCount > 0 Then
                             Till.Answer("frmError", Sub(f) Till.Click(CType(f, JALRATIX.frmError).btnPrintReport))
                         End If
                         Dim m = Till.Main
                         Till.Click(m.btnTillReport_Main)
                         Till.Click(m.btnCloseSession_TillReport)
                         Assert.Equal(New Point(15, 20), m.xPanel_Error.Location)
                         Till.Click(m.btnOk_Error)
                         Assert.Equal(New Point(15, 20), m.xPanel_TillFloat.Location)
                         For Each key In {m.customer_Button39_TillFloat, m.customer_Button34_TillFloat, m.customer_Button1_TillFloat}
                             Till.Click(key)
                         Next
                         Assert.Equal("160", m.t_float_TillFloat.Text)
                         Till.Click(m.btnOkTillFloat)
                         Assert.Equal(New Point(5000, 5000), m.xPanel_TillFloat.Location)
                         Till.Login()
                         Till.Click(m.btnTillReport_Main)
                         floatShown = m.lblFloat_TillReport.Text
                         Till.Click(m.btnCloseTillReport)
                     End Sub)
        Finally
            settings = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\POS Inc.", True)
            settings.SetValue("tillFloat", If(floatBefore, "0"))
            settings.Close()
        End Try
        Dim last = Screens.Rows("select top 1 t_paymentID, t_date from till order by ID desc").Single()
        Assert.Equal(paymentID, CInt(last(0)))
        Assert.True(Math.Abs((CDate(last(1)) - Now).TotalMinutes) < 5, "till row dated " & CStr(last(1)))
        Assert.Equal("Till Float: $160.00", floatShown)
    End Sub

    ''' <summary>Till Report > Export All Transactions to Excel: each paid order and its lines in a workbook in Documents.</summary>
    <Fact>
    Public Sub DetailedTransactionsMakeAWorkbook()
        Dim product = Db.Unique("Export Pie")
        Dim sheet As String = Nothing
        Till.Run(Sub()
                     paidOrder(product, 8.8, "Cash")
                     Till.Click(Till.Main.btnTillReport_Main)
                     sheet = Printouts.SavedSheet("frmMain_dgSales_TillReport_*.xlsx", Sub() Till.Click(Till.Main.btnDetailed_TillReport))
                     Till.Click(Till.Main.btnCloseTillReport)
                 End Sub)
        Assert.Contains(">Order_ID<", sheet)
        Assert.Contains(">Description<", sheet)
        Assert.Contains(">1 * " & product & ": $8.80<", sheet)
    End Sub

    ''' <summary>frmBack, General > Backup: a copy of the database is made under the name the program reports.</summary>
    <Fact>
    Public Sub BackupMakesACopyOfTheDatabase()
        Dim said As String = Nothing
        Screens.Run(Sub()
                        Dim back = BackOfficeTests.Enter()
                        Screens.Menu(back.BackupToolStripMenuItem)
                        Till.Pump()
                        said = Screens.Said.FirstOrDefault(Function(s) s.StartsWith("frmInformation"))
                    End Sub)
        Assert.True(said IsNot Nothing, "nothing said")
        Dim m = Text.RegularExpressions.Regex.Match(said, "backed up to (\S+\.bak)\.")
        Assert.True(m.Success, said)
        ' The database server keeps its backups in its own data folder.
        Dim backup As String = Path.Combine(StandIns.Data, m.Groups(1).Value)
        Assert.True(File.Exists(backup), backup & " does not exist")
        Assert.True(New FileInfo(backup).Length > 0)
        File.Delete(backup)
    End Sub
End Class
