Imports JALRATIX.DAO.Customer
Imports JALRATIX.DAO.Order
Imports JALRATIX.DTO.Customer
Imports JALRATIX.DTO.Order

''' <summary>The rules, branches and error paths the data jobs rest on.</summary>
Public Class FaultTests
    ''' <summary>frmGiftVouchers offers a voucher only while it has value left and has not expired.</summary>
    <Fact>
    Public Sub UsedUpOrExpiredVoucherIsNotOffered()
        Db.Ready()
        Dim dao As New CustomerDAOImpl
        Dim used = "GV" & New Random().Next(100000, 999999)
        Dim old = used & "X"
        For Each code In {used, old}
            Assert.Equal(1, dao.addVoucher(New giftVoucherDTO With {.t_voucherIDProperty = code, .t_nameProperty = "Zoe", .t_fromProperty = "",
                .t_phoneProperty = "", .t_valueProperty = 20, .t_staffIDProperty = 1, .expiresInProperty = 30, .t_deposit = ""}, "Cash"))
        Next
        Dim orders As New orderDAOImpl
        orders.addPayment(New paymentDTO With {.t_orderIDProperty = 1, .t_paymentMethodProperty = "Voucher", .paidProperty = 20}, used)
        Assert.Empty(dao.searchVoucherToUse(used))
        Assert.Equal(0.0, dao.searchVoucher(1, used).Single().t_remainingProperty)

        Assert.Single(dao.searchVoucherToUse(old))
        Db.Query("update giftVouchers set t_date = '" & Now.AddDays(-31).ToString("M/d/yyyy h:mm:ss tt", Globalization.CultureInfo.InvariantCulture) & "' where t_voucherID = '" & old & "'")
        Assert.Empty(dao.searchVoucherToUse(old))
    End Sub

    ''' <summary>frmMaintainCustomers refuses a loyalty card another visible customer holds, but not the customer's own.</summary>
    <Fact>
    Public Sub DuplicateLoyaltyCardIsRefused()
        Db.Ready()
        Dim dao As New CustomerDAOImpl
        Dim card = New Random().Next(10000000, 99999999)
        Assert.Equal(0, dao.isLoyaltyCardUnique(card, 0))
        Dim holder = CustomerTests.NewCustomer(Db.Unique("Ava"), card)
        Assert.Equal(1, dao.isLoyaltyCardUnique(card, 0))
        Assert.Equal(1, dao.isLoyaltyCardUnique(card, holder + 1))
        Assert.Equal(0, dao.isLoyaltyCardUnique(card, holder))
        dao.deleteCustomer(holder)
        Assert.Equal(0, dao.isLoyaltyCardUnique(card, 0))
    End Sub

    ''' <summary>Report ranges are built as m/d/yyyy h:mm:ss AM|PM strings; they must compare as dates,
    ''' so today's sale is outside January to September of last year (as text it would sort inside).</summary>
    <Fact>
    Public Sub ReportRangeStringsCompareAsDates()
        Db.Ready()
        Dim name = Db.Unique("Scone")
        OrderTests.NewOrder("TAKEAWAY: 100", Db.AddProduct(name, "Bakery", 4), name, 4, 1, 4)
        Dim y = Now.Year - 1
        Dim report = New JALRATIX.DAO.Printing.printDAOImpl().printSalesReport("1/1/" & y & " 00:00:01 AM", "9/30/" & y & " 11:59:59 PM", 0)
        Dim row = report.FirstOrDefault(Function(r) r.t_productProperty = name)
        Assert.True(row Is Nothing OrElse row.t_quantityProperty = "0")
        Dim orders As New orderDAOImpl
        Assert.Equal(0.0, orders.getTotalDiscount("1/1/" & y & " 00:00:01 AM", "9/30/" & y & " 11:59:59 PM"))
        Dim today = Now.Month & "/" & Now.Day & "/" & Now.Year
        Assert.Equal("1", New JALRATIX.DAO.Printing.printDAOImpl().printSalesReport(today & " 00:00:01 AM", today & " 11:59:59 PM", 0).Single(Function(r) r.t_productProperty = name).t_quantityProperty)
    End Sub

    ''' <summary>A table is settled once less than 50 cents is owed; Account payments do not settle it.</summary>
    <Fact>
    Public Sub TableIsOpenOnlyWhileMoreThanHalfADollarIsOwed()
        Db.Ready()
        Dim name = Db.Unique("Pasta")
        Dim productID = Db.AddProduct(name, "Mains", 20)
        Dim dao As New orderDAOImpl
        Dim settled = "TABLE: " & Db.Unique("S")
        Dim owing = "TABLE: " & Db.Unique("O")
        Dim onAccount = "TABLE: " & Db.Unique("A")
        OrderTests.NewOrder(settled, productID, name, 20, 1, 0)
        OrderTests.NewOrder(owing, productID, name, 20, 1, 0)
        Dim accountID = OrderTests.NewOrder(onAccount, productID, name, 20, 1, 0)
        dao.addPayment(New paymentDTO With {.t_orderIDProperty = dao.getFirstOrderID(settled), .t_paymentMethodProperty = "Cash", .paidProperty = 19.6}, "")
        dao.addPayment(New paymentDTO With {.t_orderIDProperty = dao.getFirstOrderID(owing), .t_paymentMethodProperty = "Cash", .paidProperty = 19.4}, "")
        dao.addPayment(New paymentDTO With {.t_orderIDProperty = accountID, .t_paymentMethodProperty = "Account", .paidProperty = 20}, "")
        Assert.Empty(dao.getRestaurantTotalOrder(settled, 0))
        Assert.Equal(0.6, dao.getRestaurantTotalOrder(owing, 0).Single().OrderRemainingProperty, 6)
        Assert.Single(dao.getRestaurantTotalOrder(onAccount, 0))
        dao.reOpenInvoice(accountID)
        Assert.Equal("Account", dao.getPayments(accountID).Single().t_paymentMethodProperty)
    End Sub

    ''' <summary>A deleted staff member's PIN no longer logs in.</summary>
    <Fact>
    Public Sub DeletedStaffCannotLogIn()
        Db.Ready()
        Dim dao As New JALRATIX.DAO.Staff.staffDAOImpl
        Dim name = Db.Unique("Casual")
        Dim pin = New Random().Next(20000, 99999)
        dao.addStaff(New JALRATIX.DTO.Staff.staffDTO With {.t_nameProperty = name, .t_positionProperty = "Floor", .T_passProperty = pin})
        Dim id = dao.getStaffID(name)
        Assert.Equal(id, dao.staffLogin(pin).t_staffIDProperty)
        Assert.Equal(1, dao.deleteStaff(id))
        Assert.Equal(0, dao.staffLogin(pin).t_staffIDProperty)
        Assert.DoesNotContain(dao.getStaff("", "Show All"), Function(s) s.t_staffIDProperty = id)
    End Sub

    ''' <summary>frmMain and frmOrganizeUsuals hand the usual's name with its quotes doubled for SQL;
    ''' the name is kept and found as typed.</summary>
    <Fact>
    Public Sub UsualNameWithAnApostropheIsKeptAsTyped()
        Db.Ready()
        Dim dao As New CustomerDAOImpl
        Dim id = CustomerTests.NewCustomer(Db.Unique("Ella"))
        Dim typed = "Mum's Friday order"
        Assert.Equal(1, dao.saveUsual(id, 1, typed.Replace("'", "''")))
        Assert.Equal(typed, dao.getAllUsuals(id).Single().t_nameProperty)
        Assert.Equal(1, dao.checkUsualName(id, typed.Replace("'", "''")))
    End Sub
End Class
