Imports JALRATIX

''' <summary>
''' The till's other ways to take an order or its money, through frmMain's own panels: part of a
''' table's bill paid from the split screen, an online order paid from the online-orders log, and
''' a pizza made up in the pizza panel.
''' </summary>
Public Class TillPaymentExtrasTests

    ''' <summary>A mouse click on the grid's row, as the grid gets it: down, up and click at the row's cell.</summary>
    Private Shared Sub touchRow(ByVal grid As DataGridView, ByVal row As Integer)
        Dim cell As Rectangle = grid.GetCellDisplayRectangle(1, row, True)
        Dim args As New MouseEventArgs(MouseButtons.Left, 1, cell.X + 5, cell.Y + 5, 0)
        For Each handler As String In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(DataGridView).GetMethod(handler, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grid, New Object() {args})
        Next
        Till.Pump()
    End Sub

    ''' <summary>A touch on the control: it takes the focus and its Click runs (a check box or option button changes).</summary>
    Private Shared Sub touch(ByVal c As Control)
        c.Focus()
        Till.Click(c)
    End Sub

    ''' <summary>The visible panels of the form that lie over the control where they overlap it ("" when it shows on top).</summary>
    Private Shared Function over(ByVal c As Control) As String
        Dim all = c.Parent.Controls
        Return String.Join(", ", all.Cast(Of Control).Where(Function(o) o.Visible AndAlso o.Bounds.IntersectsWith(c.Bounds) AndAlso all.GetChildIndex(o) < all.GetChildIndex(c)).Select(Function(o) o.Name))
    End Function

    ''' <summary>Job 45: the wine of a table's bill is paid on its own (split screen, partial cash); the table stays open with the steak owing, which then pays it off.</summary>
    <Fact>
    Public Sub PartOfATableIsPaidAndTheRestStaysOwing()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim steakName = Db.Unique("Part Steak")
                     Dim wineName = Db.Unique("Part Wine")
                     Dim steak = TillData.NewProduct(steakName, "Partial Test", 30)
                     Dim wine = TillData.NewProduct(wineName, "Partial Test", 12)
                     Till.ReloadCache()
                     Till.Login()
                     Till.Click(m.btn1)
                     Assert.True(Till.WaitFor(Function() m.tbl17.BackColor = TableTests.free), Till.State() & "; tbl17 " & m.tbl17.BackColor.ToString())
                     Till.Tap(m.tbl17)
                     Till.Click(m.btn_2_covers)
                     m.updateCart(steak, "", 0)
                     m.updateCart(wine, "", 0)
                     Till.Click(m.btnAccount_2)
                     Dim orderID As Integer = CInt(Till.Scalar("select max(t_orderID) from orderItems where t_productID = @p0", wine))
                     Dim wineItem As Integer = CInt(Till.Scalar("select ID from orderItems where t_orderID = @p0 and t_productID = @p1", orderID, wine))

                     Assert.True(Till.WaitFor(Function() m.tbl17.BackColor = TableTests.taken), Till.State())
                     Till.Tap(m.tbl17)
                     Till.Click(m.btnPayTableOrder)
                     Assert.Equal(42.0, CDbl(m.txtTotal_2.Text))

                     ' The split screen: the wine goes to bill 1, which is paid in cash on its own.
                     Till.Click(m.btnSplit)
                     Assert.True(m.xPanel_Split.Location.X < 1000, Till.State())
                     ' Nothing covers the split screen: a touch on the bill's grid reaches it.
                     Assert.Same(m.dgSplitMain, m.dgSplitMain.Parent.GetChildAtPoint(m.dgSplitMain.Location + New Size(5, 5), GetChildAtPointSkip.Invisible))
                     Dim wineRow = m.dgSplitMain.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(1).Value).Contains(wineName)).Index
                     touchRow(m.dgSplitMain, wineRow)
                     Assert.Equal(12.0, CDbl(m.lblSplitSelectedBill.Text))
                     Assert.True(m.btnPartialPay.Visible)
                     Till.Click(m.btnPartialPay)
                     Assert.Equal(1, Till.Count("select count(*) from partialPay where t_orderItemID = @p0 and t_paidBy = 0", wineItem))
                     Assert.Equal(0, Till.Count("select count(*) from partialPay where t_orderItemID in (select ID from orderItems where t_orderID = @p0 and t_productID = @p1)", orderID, steak))
                     Assert.Equal(30.0, CDbl(m.txtTotal_2.Text))

                     ' Nothing is settled yet: the table stays open and, opened again, owes the steak.
                     Till.Click(m.btnCancelTablePay)
                     Assert.Equal(0, Till.Count("select count(*) from payments where t_orderID = @p0 and t_paymentMethod = 'Cash'", orderID))
                     Till.Click(m.btnShowFloor)
                     Assert.True(Till.WaitFor(Function() m.tbl17.BackColor = TableTests.taken), Till.State())
                     Till.Tap(m.tbl17)
                     Till.Click(m.btnPayTableOrder)
                     Assert.Equal(30.0, CDbl(m.txtTotal_2.Text))

                     ' $50 pays the rest: $20 change, and the table is free.
                     Till.Click(m.btn_5_2)
                     Till.Click(m.btn_0_2)
                     Till.ClearDialogs()
                     Till.Click(m.btnCash_2_2)
                     Assert.Contains(Till.Dialogs, Function(d) d.Contains("Change Due: $20.00"))
                     Assert.Equal(42.0, CDbl(Till.Scalar("select sum(t_paid) from payments where t_orderID = @p0 and t_paymentMethod = 'Cash'", orderID)))
                     Assert.True(Till.WaitFor(Function() m.tbl17.BackColor = TableTests.free), Till.State())
                 End Sub)
    End Sub

    ''' <summary>A table's bill split by mouse clicks, each on the bottom row (the tea to bill 1, the pie there and back, pie and soup to bill 2); the split's Cash button pays each bill and the table.</summary>
    <Fact>
    Public Sub SplitBillByMouseIsPaidInCash()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim items = {TillData.NewProduct(Db.Unique("Split Soup"), "Split Test", 10), TillData.NewProduct(Db.Unique("Split Pie"), "Split Test", 6), TillData.NewProduct(Db.Unique("Split Tea"), "Split Test", 4)}
                     Till.ReloadCache()
                     Till.Login()
                     Till.Click(m.btn1)
                     Assert.True(Till.WaitFor(Function() m.tbl19.BackColor = TableTests.free), Till.State() & "; tbl19 " & m.tbl19.BackColor.ToString())
                     Till.Tap(m.tbl19)
                     Till.Click(m.btn_2_covers)
                     For Each id As Integer In items
                         m.updateCart(id, "", 0)
                     Next
                     Till.Click(m.btnAccount_2)
                     Dim orderID As Integer = CInt(Till.Scalar("select max(t_orderID) from orderItems where t_productID = @p0", items(0)))
                     Assert.True(Till.WaitFor(Function() m.tbl19.BackColor = TableTests.taken), Till.State())
                     Till.Tap(m.tbl19)
                     Till.Click(m.btnPayTableOrder)
                     Till.Click(m.btnSplit)

                     touchRow(m.dgSplitMain, 2)
                     touchRow(m.dgSplitMain, 1)
                     touchRow(m.dgSplitSmall, 1)
                     Assert.Equal(2, m.dgSplitMain.RowCount)
                     Till.Click(m.btnBill_2)
                     touchRow(m.dgSplitMain, 1)
                     touchRow(m.dgSplitMain, 0)
                     Assert.Equal(0, m.dgSplitMain.RowCount)
                     Assert.Equal(2, m.dgSplitSmall.RowCount)
                     Assert.Equal(16.0, CDbl(m.lblSplitSelectedBill.Text))
                     Assert.True(Till.Click(m.btnCASH_Split))
                     Till.Click(m.btnBill_1)
                     Assert.Equal(4.0, CDbl(m.lblSplitSelectedBill.Text))
                     Till.Click(m.btnCASH_Split)
                     Assert.Equal(20.0, CDbl(Till.Scalar("select sum(t_paid) from payments where t_orderID = @p0 and t_paymentMethod = 'Cash'", orderID)))
                     Assert.True(Till.WaitFor(Function() m.tbl19.BackColor = TableTests.free), Till.State())
                 End Sub)
    End Sub

    ''' <summary>A table of Burger 12.50, Coke 3.50 and Chips 5.00 (21.00) sent to the kitchen; returns its order ID and the items' names.</summary>
    Private Shared Function orderBurgerCokeChips(ByVal table As Button) As Tuple(Of Integer, String, String, String)
        Dim m = Till.Main
        Dim burger = Db.Unique("Part Burger")
        Dim coke = Db.Unique("Part Coke")
        Dim chips = Db.Unique("Part Chips")
        Dim ids = {TillData.NewProduct(burger, "Partial Test", 12.5), TillData.NewProduct(coke, "Partial Test", 3.5), TillData.NewProduct(chips, "Partial Test", 5)}
        Till.ReloadCache()
        Till.Login()
        Till.Click(m.btn1)
        Assert.True(Till.WaitFor(Function() table.BackColor = TableTests.free), Till.State())
        Till.Tap(table)
        Till.Click(m.btn_2_covers)
        For Each id In ids
            m.updateCart(id, "", 0)
        Next
        Till.Click(m.btnAccount_2)
        Assert.True(Till.WaitFor(Function() table.BackColor = TableTests.taken), Till.State())
        Return Tuple.Create(CInt(Till.Scalar("select max(t_orderID) from orderItems where t_productID = @p0", ids(1))), burger, coke, chips)
    End Function

    ''' <summary>On the split screen, the named item goes to the selected bill.</summary>
    Private Shared Sub toBill(ByVal name As String)
        Dim m = Till.Main
        touchRow(m.dgSplitMain, m.dgSplitMain.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(1).Value).Contains(name)).Index)
    End Sub

    ''' <summary>The Coke is paid on its own in cash; 50 typed for Eftpos is refused, and the table still owes 17.50 with the cash counted, which Eftpos then pays.</summary>
    <Fact>
    Public Sub PartPaidStaysPaidWhenTooMuchIsTyped()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim order = orderBurgerCokeChips(m.tbl31)
                     Till.Tap(m.tbl31)
                     Till.Click(m.btnPayTableOrder)
                     Till.Click(m.btnSplit)
                     toBill(order.Item3)
                     Till.Click(m.btnPartialPay)
                     Assert.Equal(17.5, CDbl(m.txtTotal_2.Text))

                     Till.Click(m.btn_5_2)
                     Till.Click(m.btn_0_2)
                     Till.ClearDialogs()
                     Till.Click(m.btnEftpos_2_2)
                     Assert.Contains(Till.Dialogs, Function(d) d.Contains("less than the remaining"))
                     Assert.Equal(17.5, CDbl(m.txtTotal_2.Text))
                     Assert.Equal("Cash: $3.50", m.lblAlreadyPaid_2.Text)

                     Till.Click(m.btnEftpos_2_2)
                     Assert.True(Till.WaitFor(Function() m.tbl31.BackColor = TableTests.free), Till.State())
                     Assert.Equal({"Account:21", "Cash:3.5", "Eftpos:17.5"}, New DAO.Order.orderDAOImpl().getPayments(order.Item1).Select(Function(x) x.t_paymentMethodProperty & ":" & x.paidProperty).OrderBy(Function(x) x).ToArray())
                     Assert.Equal(0.0, CDbl(Till.Scalar("select t_change from orders where t_orderID = @p0", order.Item1)))
                 End Sub)
    End Sub

    ''' <summary>The Coke is paid by Eftpos on its own; the table, opened again, is split and the Burger and the Chips are paid in cash: the Eftpos counts once and no change is due.</summary>
    <Fact>
    Public Sub StoredPartPaymentCountsOnceInASplit()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim order = orderBurgerCokeChips(m.tbl32)
                     Till.Tap(m.tbl32)
                     Till.Click(m.btnPayTableOrder)
                     Till.Click(m.btnSplit)
                     toBill(order.Item3)
                     Till.Click(m.btnPartialPayEftpos)
                     Till.Click(m.btnCancelTablePay)
                     Till.Click(m.btnShowFloor)
                     Assert.True(Till.WaitFor(Function() m.tbl32.BackColor = TableTests.taken), Till.State())
                     Till.Tap(m.tbl32)
                     Till.Click(m.btnPayTableOrder)
                     Assert.Equal(17.5, CDbl(m.txtTotal_2.Text))
                     Assert.Equal("Eftpos: $3.50", m.lblAlreadyPaid_2.Text)

                     ' Bill 1 holds the Coke, paid; the Burger goes to bill 2 and the Chips to bill 3, each paid in cash.
                     Till.Click(m.btnSplit)
                     Assert.Equal("PAID", m.btnBill_1.Text)
                     Till.Click(m.btnBill_2)
                     toBill(order.Item2)
                     Till.Click(m.btnBill_3)
                     toBill(order.Item4)
                     Till.ClearDialogs()
                     Till.Click(m.btnBill_2)
                     Till.Click(m.btnCASH_Split)
                     Till.Click(m.btnBill_3)
                     Till.Click(m.btnCASH_Split)
                     Assert.True(Till.WaitFor(Function() m.tbl32.BackColor = TableTests.free), Till.State())
                     Assert.DoesNotContain(Till.Dialogs, Function(d) d.Contains("Change Due"))
                     Assert.Equal({"Account:21", "Cash:12.5", "Cash:5", "Eftpos:3.5"}, New DAO.Order.orderDAOImpl().getPayments(order.Item1).Select(Function(x) x.t_paymentMethodProperty & ":" & x.paidProperty).OrderBy(Function(x) x).ToArray())
                     Assert.Equal(0.0, CDbl(Till.Scalar("select t_change from orders where t_orderID = @p0", order.Item1)))
                     Assert.Equal(21.0, CDbl(Till.Scalar("select t_given from orders where t_orderID = @p0", order.Item1)))
                 End Sub)
    End Sub

    ''' <summary>An online order as downloadNewOrders stores it (already sent to the kitchen): two of the item at $11 with an extra egg at 75c, $23.50 in all.</summary>
    Private Shared Sub storeOnlineOrder(ByVal orderID As Integer, ByVal item As String)
        Till.Scalar("insert into onlineOrders (onlineOrderID, customerID, t_localCustomerID, onlineDate, localDate, t_isProcessed, t_isProcessedInStore, t_pickupOrDelivery, t_eta, t_firstname, t_lastname, t_mobile, t_email, t_company, t_line1, t_line2, t_suburb, t_notes, t_paid, t_subTotal, t_delivery, t_total, t_discount, t_delivery_year, t_delivery_month, t_delivery_day, t_delivery_hour, t_delivery_minute) values (" &
                    "@p0, 0, 0, getdate(), getdate(), 1, 1, 0, 'Pickup at 6:30 PM', 'Uma', 'Ueda', '0400 222 333', '', '', '', '', '', '', 'Cash', 23.5, 0, 23.5, 0, @p1, @p2, @p3, 18, 30)", orderID, Now.Year, Now.Month, Now.Day)
        Till.Scalar("insert into onlineOrderItems (onlineOrderID, t_qty, t_product, t_productExtras, t_productPrice, t_productExtrasPrice, t_productID, t_printer0, t_printer1, t_printer2, t_printer3, t_printer4, t_printer5, t_printer6, t_printer7, t_printer8) values (" &
                    "@p0, 2, @p1, 'Extra egg', 11, 0.75, 0, 0, 1, 0, 0, 0, 0, 0, 0, 0)", orderID, item)
    End Sub

    ''' <summary>Job 88: an online order opened from the online-orders log is printed for the customer and paid in notes and coins; the change is shown.</summary>
    <Fact>
    Public Sub OnlineOrderIsPrintedAndPaidAtTheTill()
        Dim item As String = Db.Unique("Online Udon")
        ' Below the numbers the other online-order tests use, so that their orders stay first in the log.
        Dim orderID As Integer = 8900000 + StandIns.NewStore()
        Dim before = Printouts.Mark()
        Till.Run(Sub() StandIns.AsStore(StandIns.NewStore(), Sub()
                                                               Dim m = Till.Main
                                                               storeOnlineOrder(orderID, item)
                                                               Till.Login()
                                                               Till.Click(m.btnGetTakeaway)
                                                               Till.Click(m.btnOnlineOrdering)
                                                               Assert.Equal(147, m.xPanel_OnlineLogs.Location.X)
                                                               Dim boxes = {m.lbl_inv_1_OnlineLogs, m.lbl_inv_2_OnlineLogs, m.lbl_inv_3_OnlineLogs, m.lbl_inv_4_OnlineLogs}
                                                               Dim pay = {m.btnPrintOrder_1_OnlineLogs, m.btnPrintOrder_2_OnlineLogs, m.btnPrintOrder_3_OnlineLogs, m.btnPrintOrder_4_OnlineLogs}
                                                               Dim box = Array.FindIndex(boxes, Function(l) l.Text = "Online ID #:" & orderID)
                                                               Assert.True(box >= 0, "the order is not in the log: " & String.Join(", ", boxes.Select(Function(l) l.Text)))

                                                               Till.Click(pay(box))
                                                               Assert.Equal(147, m.xPanel_PayiTakeOut.Location.X)
                                                               Assert.Equal("$23.50", m.lblTotal_2_i.Text)
                                                               Till.Click(m.btnPrint)

                                                               ' $20, $2, $1, 20c: still short; 50c more covers it and the cash is taken.
                                                               Till.Click(m.btn20Dollars_i)
                                                               Till.Click(m.btn2Dollars_i)
                                                               Till.Click(m.btn1Dollar_i)
                                                               Till.Click(m.btn20Cents_i)
                                                               Assert.Equal(147, m.xPanel_PayiTakeOut.Location.X)
                                                               Assert.Equal("$0.30", m.txtTotal_i.Text)
                                                               Till.Click(m.btn50Cents_i)
                                                               Assert.Equal(5000, m.xPanel_PayiTakeOut.Location.X)
                                                               Assert.Equal(147, m.xPanel_Change.Location.X)
                                                               Assert.Equal("$0.20", m.lblChange.Text)
                                                               Till.Click(m.btnOK)
                                                               Assert.Equal(147, m.xPanel_OnlineLogs.Location.X)
                                                               Till.Click(m.btnCloseiTakeOut)
                                                           End Sub))
        Dim text As String = Printouts.WaitFor(before, "Inv #" & orderID)
        Assert.True(text IsNot Nothing, "no receipt printed")
        ' The receipt starts each word of a product's name with a capital.
        Assert.Contains(("2x " & item).ToUpper(), text.ToUpper())
        Assert.Contains("$23.50", text)
        Assert.Contains("TOTAL (inc GST): $23.50", text)
    End Sub

    ''' <summary>An online order opened from the login keypad's ORDER ONLINE is paid; the pay panel and then the change panel show over the orders and the keypad.</summary>
    <Fact>
    Public Sub OnlineOrderOpenedFromTheKeypadIsPaid()
        Dim store As Integer = StandIns.NewStore()
        Dim orderID As Integer = 8800000 + store
        StandIns.WithSetting("iTakeOut", CStr(store), Sub() Till.Run(Sub()
                                                                           Dim m = Till.Main
                                                                           storeOnlineOrder(orderID, Db.Unique("Online Soba"))
                                                                           Till.Click(m.btnLogoutFromFloor)
                                                                           Assert.True(m.btnOrderOnline_Login_New.Visible)
                                                                           Till.Click(m.btnOrderOnline_Login_New)
                                                                           Till.Click(m.btnRefresh_OnlineLogs)
                                                                           Dim boxes = {m.lbl_inv_1_OnlineLogs, m.lbl_inv_2_OnlineLogs, m.lbl_inv_3_OnlineLogs, m.lbl_inv_4_OnlineLogs}
                                                                           Dim pay = {m.btnPrintOrder_1_OnlineLogs, m.btnPrintOrder_2_OnlineLogs, m.btnPrintOrder_3_OnlineLogs, m.btnPrintOrder_4_OnlineLogs}
                                                                           Dim box = Array.FindIndex(boxes, Function(l) l.Text = "Online ID #:" & orderID)
                                                                           Assert.True(box >= 0, "the order is not in the log: " & String.Join(", ", boxes.Select(Function(l) l.Text)))
                                                                           Assert.Equal("", over(m.xPanel_OnlineLogs))

                                                                           Till.Click(pay(box))
                                                                           Assert.Equal(147, m.xPanel_PayiTakeOut.Location.X)
                                                                           Assert.Equal("", over(m.xPanel_PayiTakeOut))
                                                                           Till.Click(m.btn50Dollars_i)
                                                                           Assert.Equal(147, m.xPanel_Change.Location.X)
                                                                           Assert.Equal("", over(m.xPanel_Change))
                                                                           Assert.Equal("$26.50", m.lblChange.Text)
                                                                           Till.Click(m.btnOK)
                                                                           Assert.Equal(5000, m.xPanel_Change.Location.X)
                                                                           Assert.Equal(147, m.xPanel_OnlineLogs.Location.X)
                                                                           Till.Click(m.btnCloseiTakeOut)
                                                                       End Sub))
    End Sub

    ''' <summary>Job 13: a pizza tapped at the till opens the pizza panel; large, thin, no olives, extra bacon, half/half: the line and its price land in the cart.</summary>
    <Fact>
    Public Sub PizzaMadeUpAtTheTillLandsInTheCart()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim name = Db.Unique("Till Pizza")
                     Dim id = TillData.NewProduct(name, "Pizza Test", 20)
                     ' The product screen's pizza options: a pizza with half/half at $3.
                     Dim products As New DAO.Product.ProductDAOImpl
                     Dim p = products.getProduct(CStr(id), "Product ID", 0, 0).Single()
                     p.isPizzaProperty = 1
                     p.t_halfProperty = 3
                     products.updateProduct(p, "")
                     Dim pizza As New DAO.Pizza.pizzaDAOImpl
                     Dim opt = Function(n As String, c As Double) New DTO.Product.customProducts With {.productIDProperty = id, .t_itemProperty = n, .t_itemCostProperty = c}
                     pizza.addPizzaSize(opt("Regular", 0))
                     pizza.addPizzaSize(opt("Large", 5))
                     pizza.addPizzaBase(opt("Standard", 0))
                     pizza.addPizzaBase(opt("Thin", 1))
                     pizza.addPizzaTopping(opt("Olives", 0))
                     pizza.addPizzaAdditional(opt("Bacon", 2))
                     TillData.PutOnButton(id, name, 3, 7)
                     Till.ReloadCache()
                     Till.Login()

                     Try
                         Till.Click(m.btnGetTakeaway)
                         Till.Click(m.btn_cat_3)
                         Till.Tap(m.btn_pro_7)
                         Assert.True(m.xPanel_Pizza.Location.X < 1000, Till.State())
                         Assert.Equal(name, m.t_product_CustomPizza.Text)
                         Assert.Equal("Large ($5.00).", m.rd2_CustomPizza.Text)
                         Assert.Equal("Half/Half ($3.00).", m.rd5_CustomPizza.Text)
                         touch(m.rd2_CustomPizza)
                         touch(m.rd7_CustomPizza)
                         m.TabControl1_CustomPizza.SelectedTab = m.TabPage1
                         touch(m.chk_topping_CustomPizza_1)
                         m.TabControl1_CustomPizza.SelectedTab = m.TabPage2
                         touch(m.chk_additional_CustomPizza_1)
                         Assert.Equal(28.0, CDbl(m.lblTotal_CustomPizza.Text))
                         ' Half of the pizza and its extras, plus the half/half charge.
                         touch(m.rd5_CustomPizza)
                         Assert.Equal(17.0, CDbl(m.lblTotal_CustomPizza.Text))
                         Till.Click(m.btnOK_CustomPizza)

                         Assert.True(m.xPanel_Pizza.Location.X > 1000, Till.State())
                         Dim line = frmMain.cartDTO.Single()
                         Assert.Equal(id, line.t_productIDProperty)
                         Assert.Equal(name & vbNewLine & "** Large (Half/Half) | Thin " & vbNewLine & "(-) Olives" & vbNewLine & "(+) Bacon ", line.t_productProperty)
                         Assert.Equal(17.0, line.t_sellingPriceProperty)
                         Assert.Equal(17.0, frmMain.orderTotal)

                         ' The next pizza starts whole, at its own price.
                         Till.Tap(m.btn_pro_7)
                         Assert.False(m.rd5_CustomPizza.Checked)
                         Assert.Equal(20.0, CDbl(m.lblTotal_CustomPizza.Text))
                     Finally
                         ' A panel left open would keep the till from the next test.
                         If m.xPanel_Pizza.Location.X < 1000 Then Till.Click(m.btnCancel_CustomPizza)
                     End Try
                 End Sub)
    End Sub

    ''' <summary>Job 13: pizza options priced in odd cents (size, extra, condiment, half/half) are charged in full, not one digit short.</summary>
    <Fact>
    Public Sub PizzaOptionsInOddCentsAreChargedInFull()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim name = Db.Unique("Cents Pizza")
                     Dim id = TillData.NewProduct(name, "Pizza Test", 20)
                     Dim products As New DAO.Product.ProductDAOImpl
                     Dim p = products.getProduct(CStr(id), "Product ID", 0, 0).Single()
                     p.isPizzaProperty = 1
                     p.t_halfProperty = 2.25
                     products.updateProduct(p, "")
                     Dim pizza As New DAO.Pizza.pizzaDAOImpl
                     Dim opt = Function(n As String, c As Double) New DTO.Product.customProducts With {.productIDProperty = id, .t_itemProperty = n, .t_itemCostProperty = c}
                     pizza.addPizzaSize(opt("Regular", 0))
                     pizza.addPizzaSize(opt("Large", 4.25))
                     pizza.addPizzaAdditional(opt("Bacon", 1.75))
                     pizza.addPizzaCondiments(opt("Aioli", 0.45))
                     TillData.PutOnButton(id, name, 3, 8)
                     Till.ReloadCache()
                     Till.Login()

                     Try
                         Till.Click(m.btnGetTakeaway)
                         Till.Click(m.btn_cat_3)
                         Till.Tap(m.btn_pro_8)
                         Assert.True(m.xPanel_Pizza.Location.X < 1000, Till.State())
                         touch(m.rd2_CustomPizza)
                         m.TabControl1_CustomPizza.SelectedTab = m.TabPage2
                         touch(m.chk_additional_CustomPizza_1)
                         m.TabControl1_CustomPizza.SelectedTab = m.TabPage3
                         touch(m.chk_condiments_CustomPizza_1)
                         Assert.Equal(26.45, CDbl(m.lblTotal_CustomPizza.Text))
                         touch(m.chk_condiments_CustomPizza_1)
                         ' Half of 20 and of the 6.00 extras, plus the 2.25 half/half charge.
                         touch(m.rd5_CustomPizza)
                         Assert.Equal(15.25, CDbl(m.lblTotal_CustomPizza.Text))
                         Till.Click(m.btnOK_CustomPizza)
                         Assert.Equal(15.25, frmMain.cartDTO.Single().t_sellingPriceProperty)
                     Finally
                         If m.xPanel_Pizza.Location.X < 1000 Then Till.Click(m.btnCancel_CustomPizza)
                     End Try
                 End Sub)
    End Sub

    ''' <summary>At the loyalty branch a sale paid from the customer's account, while Order Up! can't be reached, still takes its stock and ends without the critical error.</summary>
    <Fact>
    Public Sub LoyaltyPaidSaleFinishesWhenOrderUpIsDown()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim wrap = TillData.NewProduct(Db.Unique("Account Wrap"), "Account Test", 10)
                     Till.Scalar("update products set t_ignoreStock = 0 where t_productID = @p0", wrap)
                     Dim customer = CustomerTests.NewCustomer(Db.Unique("Ada"))
                     Call New DAO.Customer.CustomerDAOImpl().doRecharge(customer, 50, "Cash")
                     Till.ReloadCache()
                     Till.Login()
                     Till.AtTheLoyaltyBranch(True, Sub()
                         Till.Click(m.btnGetTakeaway)
                         m.updateCart(wrap, "", 0)
                         m.populateCustomer("", customer)
                         Till.Click(m.btnPayTake)
                         Till.ClearDialogs()
                         Till.Click(m.btnLoyalty)
                         Assert.Equal(999, Till.Count("select t_stock from products where t_productID = @p0", wrap))
                         Assert.DoesNotContain(Till.Dialogs, Function(d) d.Contains("critical error"))
                     End Sub)
                 End Sub)
    End Sub
End Class
