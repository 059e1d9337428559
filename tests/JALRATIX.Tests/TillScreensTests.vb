Imports JALRATIX

''' <summary>
''' The order screen's Clear Order and the printer logs' Previous, through frmMain's own
''' buttons.
''' </summary>
Public Class TillScreensTests

    ''' <summary>Clear Order drops what the cart holds and starts a new order.</summary>
    <Fact>
    Public Sub ClearOrderEmptiesTheCart()
        Till.Run(Sub()
                     Dim m = Till.Main
                     ' A product of its own at $9 gives the order total checked below a known
                     ' value. The cache is reloaded after the product is made and before login.
                     Dim soup = TillData.NewProduct(Db.Unique("Clear Soup"), "Clear Test", 9)
                     Till.ReloadCache()
                     Till.Login()
                     Till.Click(m.btnGetTakeaway)
                     ' The product goes into the cart through updateCart directly, not through a
                     ' menu button. One soup at 9 makes the order total 9.0.
                     m.updateCart(soup, "", 0)
                     Assert.Equal(9.0, frmMain.orderTotal)

                     ' Clear Sale is checked in four separate places: the shared cartDTO list, the
                     ' shared orderTotal, the grid's row count and the total's label text.
                     Till.Click(m.btnClearSale)
                     Assert.Empty(frmMain.cartDTO)
                     Assert.Equal(0, m.dgCart.RowCount)
                     Assert.Equal(0.0, frmMain.orderTotal)
                     Assert.Equal("$0.00", m.txtTotal.Text)
                 End Sub)
    End Sub

    ''' <summary>Six tickets logged: Printer Logs shows the newest four, Next the two before them, Previous the newest four again.</summary>
    <Fact>
    Public Sub PrinterLogsPreviousShowsThePageBefore()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim logs As New DAO.KitchenDisplay.kitchenDisplayDAOImpl
                     ' Orders 101 to 106 make six log entries, so there is a full first page of
                     ' four and a second page of two.
                     For order As Integer = 101 To 106
                         logs.addLog(New DTO.KitchenDisplay.kitchenDisplayDTO With {.dateSentProperty = Now.ToString("HH:mm"), .tableNameProperty = "TAKEAWAY",
                                     .orderItemsProperty = "1 x Log Soup", .orderIDProperty = order, .staffNameProperty = "Admin"}, 1)
                     Next
                     ' page joins the four log labels' texts with spaces, so a full first page
                     ' reads "#106 #105 #104 #103" with the newest first.
                     Dim page = Function() String.Join(" ", {m.lbl_inv_1_PrinterLogs, m.lbl_inv_2_PrinterLogs, m.lbl_inv_3_PrinterLogs, m.lbl_inv_4_PrinterLogs}.Select(Function(l) l.Text))

                     Till.Click(m.btnPrinterLogs)
                     Assert.Equal("#106 #105 #104 #103", page())
                     Till.Click(m.btnNext_PrinterLogs)
                     ' StartsWith rather than Equal: the second page holds only two entries, and
                     ' the text of the last two labels is left unchecked.
                     Assert.StartsWith("#102 #101", page())
                     ' Previous must return to the whole first page, not just step back one entry.
                     Till.Click(m.btnPrevious_PrinterLogs)
                     Assert.Equal("#106 #105 #104 #103", page())
                     Till.Click(m.btnClose_PrinterLogs)
                 End Sub)
    End Sub

    ''' <summary>On the 1366-wide screen the start opens, a table's send buttons lie inside the screen.</summary>
    <Fact>
    Public Sub TableSendButtonsLieInsideTheScreen()
        Till.Run(Sub()
                     Dim m = Till.Main
                     ' The test waits until table 27 is both visible and free. Till.State() is the
                     ' failure message if it never gets there.
                     Assert.True(Till.WaitFor(Function() m.tbl27.Visible AndAlso m.tbl27.BackColor = TableTests.free), Till.State())
                     Till.Tap(m.tbl27)
                     Till.Click(m.btn_2_covers)
                     ' After two covers, the select-table button names table 27, so the table is
                     ' chosen before its send buttons are measured.
                     Assert.Equal("TABLE: 27", m.btnSelectTable.Text)
                     For Each b As Control In {m.btnAccount_2, m.btn_print_half_way, m.btnSendThenPay}
                         ' The parent's RectangleToScreen maps the button's Bounds from parent
                         ' coordinates to screen coordinates, so the offsets of the panels it sits
                         ' in are counted. The whole rectangle must then lie inside the primary
                         ' screen.
                         Dim r = b.Parent.RectangleToScreen(b.Bounds)
                         Assert.True(Screen.PrimaryScreen.Bounds.Contains(r), b.Name & " at " & r.ToString())
                     Next
                 End Sub)
    End Sub

    ''' <summary>With two products added, the cart shows only the product, quantity and price columns.</summary>
    <Fact>
    Public Sub CartKeepsItsColumnsAfterEachProduct()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim ale = TillData.NewProduct(Db.Unique("Cart Ale"), "Cart Test", 9)
                     Till.ReloadCache()
                     Till.Login()
                     Till.Click(m.btnGetTakeaway)
                     ' The same product is added twice, so the columns are checked after a second
                     ' add and not only after the first.
                     m.updateCart(ale, "", 0)
                     m.updateCart(ale, "", 0)
                     ' These are the indexes of the visible columns, in column order. Only 1, 5
                     ' and 6 may show.
                     Dim shown = m.dgCart.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) c.Index)
                     Assert.Equal({1, 5, 6}, shown)
                     Assert.Equal(179, m.dgCart.Columns(1).Width)
                 End Sub)
    End Sub

    ''' <summary>A free table's covers panel shows each of covers 1 to 20 and Other uncovered.</summary>
    <Fact>
    Public Sub EachCoversButtonIsTheControlUnderItsCentre()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Assert.True(Till.WaitFor(Function() m.tbl5.Visible AndAlso m.tbl5.BackColor = TableTests.free), Till.State())
                     Till.Tap(m.tbl5)
                     ' The buttons btn_1_covers to btn_20_covers are looked up by name through
                     ' Screens.Member. The Other button is added, making 21 buttons in all.
                     Dim buttons = Enumerable.Range(1, 20).Select(Function(n) Screens.Member(Of Button)(m, "btn_" & n & "_covers")).Concat({m.btn_Other_covers})
                     ' Each button's centre is its Location plus half its size. For example, a
                     ' button at (10, 20) sized 80 by 60 has its centre at (50, 50). A button
                     ' counts as covered when GetChildAtPoint on the covers panel finds some other
                     ' child, or none, at that point.
                     Dim covered = buttons.Where(Function(b) m.xPanel_covers.GetChildAtPoint(b.Location + New Size(b.Width \ 2, b.Height \ 2)) IsNot b)
                     ' Comparing the joined names with an empty string makes a failure print the
                     ' names of the covered buttons.
                     Assert.Equal("", String.Join(" ", covered.Select(Function(b) b.Name)))
                     Till.Click(m.btnCancel_covers)
                 End Sub)
    End Sub
End Class
