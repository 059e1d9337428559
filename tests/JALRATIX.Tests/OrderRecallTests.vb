Imports JALRATIX
Imports JALRATIX.DAO.Order

''' <summary>
''' Jobs 36, 81 and 90 through frmMain's own buttons: a paid invoice recalled from the till, a
''' table's bill reprinted and an order deleted from the order search, and the mains sent away
''' from a table's options. Each test uses its own orders and tables.
''' </summary>
Public Class OrderRecallTests

    ''' <summary>
    ''' openTable waits for a table button's BackColor to equal this RGB value before tapping it;
    ''' the tests treat this colour as the floor showing that table with an open order.
    ''' </summary>
    Private Shared ReadOnly taken As Color = Color.FromArgb(0, 173, 238)

    ''' <summary>The order search's grid row whose first cell holds the ID, made the selected row.</summary>
    Private Shared Sub pickRow(ByVal m As frmMain, ByVal id As Integer)
        ' CInt on the first cell matches the order or reprint ID shown in the search grid; with no
        ' match the row is Nothing and the assert below fails with the till's state in its
        ' message.
        Dim row = m.dg_Search.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) CInt(r.Cells(0).Value) = id)
        Assert.True(row IsNot Nothing, "row " & id & " not listed; " & Till.State())
        ' Both the current cell and the row's Selected flag are set; the View Order test reads
        ' dg_Search.CurrentRow straight after this call.
        m.dg_Search.CurrentCell = row.Cells(0)
        row.Selected = True
    End Sub

    ''' <summary>The table's open order on the floor, touched: its options open.</summary>
    Private Shared Sub openTable(ByVal m As frmMain, ByVal table As Button, ByVal tableName As String)
        Till.Login()
        ' After login, btn1 is clicked to reach the floor whose table buttons are checked next.
        Till.Click(m.btn1)
        ' Polls until the table shows the taken colour; the failure message adds the button's
        ' name, its colour and " hidden" when it is not visible.
        Assert.True(Till.WaitFor(Function() table.BackColor = taken), Till.State() & "; " & table.Name & " " & table.BackColor.ToString() & If(table.Visible, "", " hidden"))
        Till.Tap(table)
        ' Callers pass the full "TABLE: name" string, the same text used as the order's notes in
        ' NewOrder.
        Assert.Equal(tableName, m.lblTableNumber.Text)
    End Sub

    ''' <summary>Job 36: a paid table order is recalled from the till's Re-Call list and owes its total again.</summary>
    <Fact>
    Public Sub PaidInvoiceIsRecalledAndOpenAgain()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim name = Db.Unique("Recall Risotto")
                     Dim table = "TABLE: " & Db.Unique("R")
                     ' Paid 24 against a total of 24, so the table order starts fully paid and is
                     ' not open.
                     Dim id = OrderTests.NewOrder(table, Db.AddProduct(name, "Mains", 24), name, 24, 1, 24)
                     Dim dao As New orderDAOImpl
                     Assert.Empty(dao.getRestaurantTotalOrder(table, 0))
                     Till.Login()

                     Till.Click(m.btnReCallOrder_Main)
                     ' The panel counts as shown when its X is under 1000; the later tests read X
                     ' of 1000 or more as closed again.
                     Assert.True(m.xPanel_Recall.Location.X < 1000, Till.State())
                     ' Each button carries its invoice number as its name.
                     Dim recall = m.inner_Recall.Controls.OfType(Of Button).SingleOrDefault(Function(b) b.Name = CStr(id) And b.Visible)
                     Assert.True(recall IsNot Nothing, "invoice " & id & " not in the recall list")
                     ' Button text is the order's notes, a line break, then "#: " with the invoice
                     ' and "Cash", the payment method NewOrder records.
                     Assert.Equal(table & vbCrLf & "#: " & id & " Cash", recall.Text)

                     ' The handler for the frmError confirmation is registered before the click
                     ' that raises it, and confirms by pressing btnPrintReport.
                     Till.Answer("frmError", Sub(f) Till.Click(CType(f, frmError).btnPrintReport))
                     Till.Click(recall)
                     Assert.Contains(Till.Dialogs, Function(d) d.Contains("You are about to re-open Invoice#: " & id))
                     Assert.Empty(dao.getPayments(id))
                     ' With its payment gone, the whole 24 is owed again; compared to two decimal
                     ' places.
                     Assert.Equal(24.0, dao.getRestaurantTotalOrder(table, 0).Single().OrderRemainingProperty, 2)
                     ' The recalled invoice no longer has a visible button in the list.
                     Assert.DoesNotContain(m.inner_Recall.Controls.OfType(Of Button), Function(b) b.Name = CStr(id) And b.Visible)
                     Till.Click(m.btnCancelRecall)
                 End Sub)
    End Sub

    ''' <summary>Job 81: a table's bill printed from its options is reprinted from the till's Reprint list.</summary>
    <Fact>
    Public Sub TableBillIsReprintedFromTheReprintList()
        Dim name = Db.Unique("Reprint Ravioli")
        Dim bill As String = Nothing
        ' bill and again are declared outside Till.Run so the checks after it can read what was
        ' printed inside.
        Dim again As String = Nothing
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim table = "TABLE: " & frmMain.getTableName(9)
                     ' Paid 0 leaves the table open, so its button takes the taken colour that
                     ' openTable waits for.
                     Dim id = OrderTests.NewOrder(table, Db.AddProduct(name, "Mains", 21), name, 21, 2, 0)
                     openTable(m, m.tbl9, table)
                     ' Mark records the printout position; WaitFor(before, name) returns the text
                     ' of a later printout that contains the product name, or Nothing.
                     Dim before = Printouts.Mark()
                     Till.Click(m.btnPrintBill)
                     bill = Printouts.WaitFor(before, name)
                     ' The newest reprintTable row for this table is the one just made by Print
                     ' Bill; its reprintInvoices row must point at this order.
                     Dim reprintID = CInt(Till.Scalar("select max(ID) from reprintTable where t_table = @p0", table))
                     Assert.Equal(id, CInt(Till.Scalar("select t_invoice from reprintInvoices where tableID = @p0", reprintID)))

                     Till.Click(m.btnShowFloor)
                     Till.Click(m.btnReprintTable_Main)
                     Assert.True(m.xPanel_Search.Location.X < 1000, Till.State())
                     ' The Reprint list's first column holds the reprintTable ID, not the order
                     ' ID.
                     pickRow(m, reprintID)
                     Dim mid = Printouts.Mark()
                     Till.Click(m.btnSelect_Search)
                     again = Printouts.WaitFor(mid, name)
                     ' Selecting a row closes the search panel again.
                     Assert.True(m.xPanel_Search.Location.X >= 1000, Till.State())
                 End Sub)
        Assert.True(bill IsNot Nothing, "no bill printed")
        Assert.True(again IsNot Nothing, "no reprint printed")
        ' The reprint went to the "Receipt" queue.
        Assert.Equal("Receipt", Printouts.QueueOf(Printouts.LastFile))
        Assert.Contains("2x " & name, again)
        ' Two at 21 gives the 42.00 total on the reprint.
        Assert.Contains("$42.00", again)
    End Sub

    ''' <summary>Job 81: an order deleted from the till's Delete list is hidden, and the delete is logged.</summary>
    <Fact>
    Public Sub OrderIsDeletedAndTheDeleteLogged()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim name = Db.Unique("Deleted Dumpling")
                     ' Paid 8 against a total of 8.
                     Dim id = OrderTests.NewOrder("TAKEAWAY: 100", Db.AddProduct(name, "Entree", 8), name, 8, 1, 8)
                     Till.Login()

                     Till.Click(m.btnDeleteOrder_Main)
                     Assert.True(m.xPanel_Search.Location.X < 1000, Till.State())
                     ' The same search panel serves the Delete list, with its delete button shown.
                     Assert.True(m.btnDeleteOrder_Search.Visible)
                     pickRow(m, id)
                     Till.Answer("frmError", Sub(f) Till.Click(CType(f, frmError).btnPrintReport))
                     Till.Click(m.btnDeleteOrder_Search)
                     Assert.Contains(Till.Dialogs, Function(d) d.Contains("You are about to delete Order ID " & id))

                     ' The order row stays in orders with t_show set to 0, and searchOrder with
                     ' "Show All" leaves it out.
                     Assert.Equal(0, CInt(Till.Scalar("select t_show from orders where t_orderID = @p0", id)))
                     Assert.DoesNotContain(New orderDAOImpl().searchOrder("", "Show All"), Function(o) o.t_orderIDProperty = id)
                     ' Exactly one deletedOrders row is written, holding the logged-in staff ID
                     ' and the front-office note.
                     Dim logged = Screens.Rows("select t_staff, t_notes from deletedOrders where orderID = @p0", id).Single()
                     Assert.Equal(frmMain.theStaffID, CInt(logged(0)))
                     Assert.Equal("Deleted from Front Office", CStr(logged(1)))
                     Assert.True(m.xPanel_Search.Location.X >= 1000, Till.State())
                 End Sub)
    End Sub

    ''' <summary>View Order shows each order's staff under "Staff" and its table under "Table # / Takeaway #".</summary>
    <Fact>
    Public Sub ViewOrderShowsStaffAndTableUnderTheirHeadings()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim name = Db.Unique("Listed Linguine")
                     Dim table = "TABLE: " & Db.Unique("L")
                     Dim id = OrderTests.NewOrder(table, Db.AddProduct(name, "Mains", 19), name, 19, 1, 19)
                     Till.Login()

                     Till.Click(m.btnViewOrder_Main)
                     Assert.Equal("Staff", m.lbl2_customer_Search.Text)
                     Assert.Equal("Table # / Takeaway #", m.lbl3_customer_Search.Text)
                     pickRow(m, id)
                     Dim shown = m.dg_Search.CurrentRow.Cells.Cast(Of DataGridViewCell).Where(Function(c) c.Visible).Select(Function(c) CStr(c.Value))
                     ' The first three visible cells are the order ID, the staff string "Admin"
                     ' set by NewOrder and the table notes.
                     Assert.Equal({CStr(id), "Admin", table}, shown.Take(3).ToArray())
                     Till.Click(m.btnCloseSearch)
                 End Sub)
    End Sub

    ''' <summary>Job 90: Send Mains Away from a table's options logs it and prints the notice on the kitchen printer.</summary>
    <Fact>
    Public Sub MainsAwayPrintsOnTheKitchenPrinter()
        ' The mark is taken before the till starts, so the notice is looked for after Run among
        ' everything printed since.
        Dim before = Printouts.Mark()
        Dim table As String = Nothing
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim name = Db.Unique("Away Lamb")
                     table = "TABLE: " & frmMain.getTableName(10)
                     OrderTests.NewOrder(table, Db.AddProduct(name, "Mains", 27), name, 27, 1, 0)
                     openTable(m, m.tbl10, table)
                     ' Counted first, so exactly one new "Mains Away" row for this table is
                     ' expected.
                     Dim logsBefore = CInt(Till.Scalar("select count(*) from awayLogs where t_table = @p0", table))

                     ' The frmAwayLogs handler presses btnSend once the form opens from the
                     ' table's options.
                     Till.Answer("frmAwayLogs", Sub(f) Till.Click(CType(f, frmAwayLogs).btnSend))
                     Till.Click(m.btnAwayLogs)
                     Assert.Contains(Till.Dialogs, Function(d) d.StartsWith("frmAwayLogs"))
                     Assert.Equal(logsBefore + 1, CInt(Till.Scalar("select count(*) from awayLogs where t_table = @p0 and t_message = 'Mains Away'", table)))
                 End Sub)
        Dim text = Printouts.WaitFor(before, "Mains Away")
        Assert.True(text IsNot Nothing, "no away notice printed")
        Assert.Contains(table, text)
        ' The notice went to the printer named in the POS options.
        Assert.Equal(JALRATIX.Common.Constants.optionsDTO.T_printerNameProperty, Printouts.QueueOf(Printouts.LastFile))
    End Sub
End Class
