Imports JALRATIX.DAO.Customer
Imports JALRATIX.DTO.Customer

''' <summary>
''' The back office's customer and voucher screens (Customer > Modify, General > Modify Voucher):
''' the customer's statement and points, a voucher deleted, the vouchers exported, an iTakeOut
''' account linked.
''' </summary>
Public Class CustomerAdminTests

    ''' <summary>Customer > Modify, the customer picked on frmSearch; the steps work the customer's screen, which is closed after them.</summary>
    Private Shared Sub onCustomer(ByVal back As JALRATIX.frmBack, ByVal name As String, ByVal id As Integer, ByVal steps As Action(Of JALRATIX.frmMaintainCustomers))
        ' The answer for frmSearch is set up before the menu click that opens it, and Pick chooses
        ' the row carrying this customer's name and matching the id on t_customerIDProperty.
        Screens.Answer("frmSearch", Sub(s) FormJobTests.Pick(s, name, id, "t_customerIDProperty"))
        Screens.Menu(back.ModifyToolStripMenuItem1)
        ' The menu click opens this maintain screen, and its default instance is the one the steps
        ' receive.
        Dim c = Screens.Forms.frmMaintainCustomers
        Try
            ' The screen has to show the picked customer's ID before any step runs, so a wrong
            ' pick fails here rather than inside the steps.
            Assert.Equal(CStr(id), c.t_customerID.Text)
            steps(c)
        Finally
            ' The screen is closed in a Finally, so it is closed even when an assertion inside the
            ' steps throws.
            c.Close()
        End Try
    End Sub

    ''' <summary>frmMaintainCustomers, Export Statement (Excel): the workbook holds each line of the customer's orders.</summary>
    <Fact>
    Public Sub StatementIsExportedToExcel()
        ' The lambda below fills this variable with the saved workbook's text, and it is read only
        ' after Screens.Run returns.
        Dim sheet As String = Nothing
        ' The product name is unique, so the cell matched for it can only come from this run's
        ' order line.
        Dim product = Db.Unique("Statement Quiche")
        Dim orderID As Integer
        Screens.Run(Sub()
                        Dim back = BackOfficeTests.Enter()
                        Dim name = Db.Unique("Statement")
                        Dim id = CustomerTests.NewCustomer(name)
                        ' The order is one line of 3 at 11 each, which is 33 in all and gives the
                        ' $33.00 cell checked below, and it is tied to the new customer through
                        ' the last argument.
                        orderID = OrderTests.NewOrder("TAKEAWAY: 97", Products.Add(product, "Bakery", 11), product, 11, 3, 33, id)
                        ' SavedSheet runs the link click and returns the text of the workbook
                        ' saved under the matching name.
                        onCustomer(back, name, id, Sub(c) sheet = Printouts.SavedSheet("frmMaintainCustomers_dgSales_*.xlsx", Sub() Screens.Follow(c.lnkExportCompanyExcel)))
                    End Sub)
        ' Each expected value is wrapped in > and <, so it has to fill a whole cell rather than
        ' match part of a longer one.
        Assert.Contains(">Item_Description<", sheet)
        Assert.Contains(">" & product & "<", sheet)
        Assert.Contains(">" & orderID & "<", sheet)
        Assert.Contains(">$33.00<", sheet)
    End Sub

    ''' <summary>frmMaintainCustomers, Points: frmCustomerPoints shows the customer's points and their log and takes some off; Point Report prints what is left.</summary>
    <Fact>
    Public Sub PointsAreShownUsedAndPrinted()
        Dim name = Db.Unique("Points")
        ' The mark is taken before anything prints, so WaitFor looks only at printouts that come
        ' after it.
        Dim before = Printouts.Mark()
        Screens.Run(Sub()
                        Dim back = BackOfficeTests.Enter()
                        Dim id = CustomerTests.NewCustomer(name)
                        ' 5 points are stored for the customer, and the screens show them as 50:
                        ' one stored point is shown as ten.
                        Screens.Rows("insert into loyaltyPoints (t_customerID, t_points, t_date) values (@p0, 5, getdate())", id)
                        onCustomer(back, name, id, Sub(c)
                                                       Assert.Equal("50", c.lblPoints.Text)
                                                       Dim shown As String = Nothing
                                                       ' The dialog is answered from inside the press of
                                                       ' btnPoints below, so what it saw is kept in shown
                                                       ' and checked once that press returns.
                                                       Screens.Answer("frmCustomerPoints", Sub(f)
                                                                                               Dim p = CType(f, JALRATIX.frmCustomerPoints)
                                                                                               shown = p.lblPoints.Text
                                                                                               ' The first log row's second cell is the inserted
                                                                                               ' entry in its shown form, 50 and not 5.
                                                                                               Assert.Equal(50.0, CDbl(p.dgLog.Rows(0).Cells(1).Value))
                                                                                               ' Using 20 of the 50 shown points leaves 30 on the
                                                                                               ' dialog's label.
                                                                                               p.t_points.Text = "20"
                                                                                               Screens.Press(p.btnUse)
                                                                                               Assert.Equal("30", p.lblPoints.Text)
                                                                                               Screens.Press(p.btnClose)
                                                                                           End Sub)
                                                       Screens.Press(c.btnPoints)
                                                       Assert.Equal("50", shown)
                                                       ' After the dialog closes, the customer screen's
                                                       ' label reflects the use too.
                                                       Assert.Equal("30", c.lblPoints.Text)
                                                       ' The 30 shown is stored as 3.0, so 20 shown points
                                                       ' take 2 stored points off the 5.
                                                       Assert.Equal(3.0, New CustomerDAOImpl().getPoints(id))
                                                       Screens.Follow(c.lnkPointReport)
                                                   End Sub)
                    End Sub)
        ' The report heading carries the name in upper case, and WaitFor gives Nothing when no
        ' matching printout appears after the mark.
        Dim text As String = Printouts.WaitFor(before, "Points for: " & name.ToUpper())
        Assert.True(text IsNot Nothing, "no point report printed")
        Assert.Contains("POINTS: 30", text)
        ' The use of 20 points is printed as a negative entry.
        Assert.Contains("-20", text)
    End Sub

    ''' <summary>frmMaintainGiftVouchers (General > Modify Voucher), Delete confirmed: the voucher is no longer found.</summary>
    <Fact>
    Public Sub VoucherIsDeleted()
        Screens.Run(Sub()
                        Dim back = BackOfficeTests.Enter()
                        Dim customers As New CustomerDAOImpl
                        ' Random.Next excludes its upper bound, so the code is an 8-digit number
                        ' from 10000000 to 99999998.
                        Dim voucher = CStr(New Random().Next(10000000, 99999999))
                        ' addVoucher reports 1 for the voucher added, and the second argument is
                        ' how the voucher was paid for.
                        Assert.Equal(1, customers.addVoucher(New giftVoucherDTO With {.t_voucherIDProperty = voucher, .t_nameProperty = "Gift for Kim", .t_valueProperty = 40, .t_staffIDProperty = 1, .expiresInProperty = 365}, "Cash"))
                        ' With mode 1, searchVoucher looks the voucher up by its code, and Single
                        ' fails unless exactly one voucher has it.
                        Dim id = customers.searchVoucher(1, voucher).Single().IDProperty
                        ' The search row for this voucher is matched on its IDProperty rather than
                        ' on a customer ID.
                        Screens.Answer("frmSearch", Sub(s) FormJobTests.Pick(s, voucher, id, "IDProperty"))
                        Screens.Menu(back.ModifyVoucherToolStripMenuItem)
                        Dim v = Screens.Forms.frmMaintainGiftVouchers
                        Assert.Equal(voucher, v.t_voucherID.Text)
                        Dim asked As Boolean = False
                        ' The confirmation is answered Yes, and the flag shows that the box
                        ' actually appeared.
                        Screens.Answer("MessageBoxForm", Sub(f)
                                                             asked = True
                                                             f.DialogResult = DialogResult.Yes
                                                         End Sub)
                        Screens.Press(v.btnDelete)
                        ' If no box was asked, the failure message lists everything Screens
                        ' recorded as said.
                        Assert.True(asked, String.Join(" // ", Screens.Said))
                        ' The deleted voucher has to be gone from both the admin search and the
                        ' lookup used for paying.
                        Assert.Empty(customers.searchVoucher(1, voucher))
                        Assert.Empty(customers.searchVoucherToUse(voucher))
                    End Sub)
    End Sub

    ''' <summary>frmSearch (General > Modify Voucher), Export to Excel: the workbook holds the voucher sold.</summary>
    <Fact>
    Public Sub VouchersAreExportedToExcel()
        Dim sheet As String = Nothing
        Dim voucher = CStr(New Random().Next(10000000, 99999999))
        Dim holder = Db.Unique("Gift for")
        Screens.Run(Sub()
                        Dim back = BackOfficeTests.Enter()
                        Assert.Equal(1, New CustomerDAOImpl().addVoucher(New giftVoucherDTO With {.t_voucherIDProperty = voucher, .t_nameProperty = holder, .t_valueProperty = 65, .t_staffIDProperty = 1, .expiresInProperty = 365}, "Cash"))
                        ' The export runs inside frmSearch's answer, because the menu opens the
                        ' voucher list in frmSearch; if that form never opens, sheet stays
                        ' Nothing.
                        Screens.Answer("frmSearch", Sub(s) sheet = Printouts.SavedSheet("frmSearch_dgSales_*.xlsx", Sub() Screens.Press(CType(s, JALRATIX.frmSearch).bt_export_excel)))
                        Screens.Menu(back.ModifyVoucherToolStripMenuItem)
                    End Sub)
        Assert.True(sheet IsNot Nothing, "frmSearch did not open")
        Assert.Contains(">Voucher_ID<", sheet)
        Assert.Contains(">" & voucher & "<", sheet)
        Assert.Contains(">" & holder & "<", sheet)
        ' The value of 65 appears in the sheet formatted as currency.
        Assert.Contains(">$65.00<", sheet)
    End Sub

    ''' <summary>frmMaintainCustomers, iTakeOut: frmUpdateiTakeOut links the customer to their online account (one that ordered at this store), shows it, and deletes the link.</summary>
    <Fact>
    Public Sub ITakeOutAccountIsLinkedAndUnlinked()
        ' This connection string reaches the online-ordering database, which is separate from the
        ' till's own.
        Dim site = System.Configuration.ConfigurationManager.AppSettings("iTakeOutConnectionString")
        Dim store = New Random().Next(5000, 9000)
        Dim online = New Random().Next(100000, 999999)
        Db.Ready()
        ' The online customer gets a processed, confirmed order at the random store, with no local
        ' customer set yet.
        Db.Query("insert into orders (storeID, customerID, t_localCustomerID, t_isProcessedInStore, t_confirmed) values (" & store & ", " & online & ", 0, 1, 1)", site)
        Dim dao As New JALRATIX.DAO.OnlineOrdering.onlineOrderingDAOImpl
        Screens.Run(Sub()
                        Dim back = BackOfficeTests.Enter()
                        Dim name = Db.Unique("Online")
                        Dim id = CustomerTests.NewCustomer(name)
                        ' The till joined to the store (the start of each test reads the machine's own setting).
                        StandIns.AsStore(store, Sub()
                                                    onCustomer(back, name, id, Sub(c)
                                                                                   ' The iTakeOut button has to be shown while the till
                                                                                   ' is joined to the store.
                                                                                   Assert.True(c.btniTakeOut.Visible)
                                                                                   Screens.Answer("frmUpdateiTakeOut", Sub(f)
                                                                                                                           Dim u = CType(f, JALRATIX.frmUpdateiTakeOut)
                                                                                                                           Assert.True(u.btnSave.Visible)
                                                                                                                           ' With no link yet, Save is offered, and the online
                                                                                                                           ' customer's ID is typed in and saved.
                                                                                                                           u.t_customerID.Text = CStr(online)
                                                                                                                           Screens.Press(u.btnSave)
                                                                                                                       End Sub)
                                                                                   Screens.Press(c.btniTakeOut)
                                                                                   ' getLink gives the online ID now linked to the
                                                                                   ' local customer.
                                                                                   Assert.Equal(online, dao.getLink(id))

                                                                                   Dim shown As String = Nothing
                                                                                   Screens.Answer("frmUpdateiTakeOut", Sub(f)
                                                                                                                           Dim u = CType(f, JALRATIX.frmUpdateiTakeOut)
                                                                                                                           shown = u.t_customerID.Text
                                                                                                                           ' Once a link exists, the dialog shows the linked ID
                                                                                                                           ' with Save hidden and offers Delete Link.
                                                                                                                           Assert.False(u.btnSave.Visible)
                                                                                                                           Screens.Press(u.btnDeleteLink)
                                                                                                                       End Sub)
                                                                                   Screens.Press(c.btniTakeOut)
                                                                                   Assert.Equal(CStr(online), shown)
                                                                                   ' After the link is deleted, getLink gives 0 for the
                                                                                   ' customer.
                                                                                   Assert.Equal(0, dao.getLink(id))
                                                                               End Sub)
                                                End Sub)
                    End Sub)
    End Sub
End Class
