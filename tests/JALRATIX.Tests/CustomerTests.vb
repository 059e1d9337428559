Imports JALRATIX.DAO.Customer
Imports JALRATIX.DTO.Customer

Public Class CustomerTests
    ''' <summary>
    ''' Every customer made here gets the surname Tester, the same mobile and e-mail, account 1 and
    ''' the birth date 5/6/1980. The ID returned is whatever getLastCustomer gives, so no other
    ''' customer may be added between the two calls.
    ''' </summary>
    Friend Shared Function NewCustomer(name As String, Optional loyaltyID As Integer = 0) As Integer
        Dim dao As New CustomerDAOImpl
        Assert.Equal(1, dao.addCustomer(New customerDTO With {.t_nameProperty = name, .t_surnameProperty = "Tester", .t_mobileProperty = "0411222333",
            .t_emailProperty = "t@example.com", .t_loyaltyIDProperty = loyaltyID, .t_accountProperty = 1, .t_dayProperty = 5, .t_monthProperty = 6, .t_yearProperty = 1980}, ""))
        Return dao.getLastCustomer().t_customerIDProperty
    End Function

    ''' <summary>frmMaintainCustomers: add, find by name, update, delete.</summary>
    <Fact>
    Public Sub CustomerIsAddedFoundUpdatedAndDeleted()
        Db.Ready()
        Dim since = Db.LastError()
        Dim dao As New CustomerDAOImpl
        Dim name = Db.Unique("Olivia")
        Dim id = NewCustomer(name)
        ' For a name like "Olivia 1a2b3c4d", Substring(7) is the 8-character suffix "1a2b3c4d",
        ' searched in upper case as "1A2B3C4D", so the name search has to match regardless of
        ' case.
        Dim found = dao.getCustomer(name.Substring(7).ToUpper(), "Name / Phone Number", 0, 0).Single()
        Assert.Equal(id, found.t_customerIDProperty)
        ' t_customer_nameProperty joins the first name and the surname with a space.
        Assert.Equal(name & " Tester", found.t_customer_nameProperty)
        ' Adding a customer stamps it with today's date.
        Assert.Equal(Now.Date, found.t_dateProperty.Date)

        found.t_add1_1Property = "12 Smith St"
        found.t_mobileProperty = "0499888777"
        Assert.Equal(1, dao.updateCustomer(found))
        Dim again = dao.getCustomer(CStr(id), "customer ID", 0, 0).Single()
        Assert.Equal("12 Smith St", again.t_add1_1Property)
        ' The "Name / Phone Number" mode also finds a customer by the mobile just saved.
        Assert.Contains(dao.getCustomer("0499888777", "Name / Phone Number", 0, 0), Function(c) c.t_customerIDProperty = id)

        Assert.Equal(1, dao.deleteCustomer(id))
        Assert.Empty(dao.getCustomer(CStr(id), "customer ID", 0, 0))
        ' since counts the errors logged before the test, so "" means none of these DAO calls
        ' logged an error.
        Assert.Equal("", Db.ErrorsSince(since))
    End Sub

    ''' <summary>frmRechargeLoyalty and frmMain's Loyalty payment: credit goes on the card and a sale takes it off.</summary>
    <Fact>
    Public Sub LoyaltyCreditIsRechargedAndSpent()
        Db.Ready()
        Dim since = Db.LastError()
        Dim dao As New CustomerDAOImpl
        Dim id = NewCustomer(Db.Unique("Noah"))
        Assert.Equal(1, dao.doRecharge(id, 50, "Cash"))
        Assert.Equal(1, dao.recordTransaction(id, 4242, 12.5))
        ' A recharge of 50 less 12.5 spent on invoice 4242 leaves 37.5.
        Assert.Equal(37.5, dao.getTotalCreditRemaining(id))
        Dim moves = dao.getAllTransactions(id, 0)
        Assert.Equal(2, moves.Count)
        Assert.Equal("Cash", moves(0).t_charge_howProperty)
        Assert.Equal("4242", moves(1).t_invoiceProperty)
        ' Both moves carry the remaining 37.5 as text, which is the credit after both of them.
        Assert.All(moves, Sub(m) Assert.Equal("37.5", m.t_currentProperty))
        Assert.Equal(1, dao.doRecharge(id, 10, "Eftpos"))
        ' The further recharge of 10 leaves getInitialCredit at 37.5, and with 1 as the second
        ' argument getAllTransactions lists a single move where 0 listed two.
        Assert.Equal(37.5, dao.getInitialCredit(id))
        Assert.Single(dao.getAllTransactions(id, 1))
        Assert.Equal("", Db.ErrorsSince(since))
    End Sub

    ''' <summary>frmMaintainGiftVouchers sells a voucher; frmGiftVouchers finds it to pay with; a voucher payment takes from it.</summary>
    <Fact>
    Public Sub GiftVoucherIsSoldAndFoundToUse()
        Db.Ready()
        Dim since = Db.LastError()
        Dim dao As New CustomerDAOImpl
        ' The code is "GV" followed by 6 digits, from 100000 to 999998.
        Dim code = "GV" & New Random().Next(100000, 999999)
        Assert.Equal(1, dao.addVoucher(New giftVoucherDTO With {.t_voucherIDProperty = code, .t_nameProperty = "Mia", .t_fromProperty = "Dad",
            .t_phoneProperty = "0400", .t_valueProperty = 40, .t_staffIDProperty = 1, .expiresInProperty = 30, .t_deposit = ""}, "Visa"))
        Dim sold = dao.searchVoucher(1, code).Single()
        Assert.Equal(40.0, sold.t_valueProperty)
        Assert.Equal("Visa", sold.t_charge_howProperty)
        ' With mode 0, searchVoucher looks the voucher up by its ID rather than by its code.
        Assert.Single(dao.searchVoucher(0, CStr(sold.IDProperty)))

        Dim usable = dao.searchVoucherToUse(code).Single()
        Assert.Equal(40.0, usable.t_remainingProperty)
        ' The expiry date is today plus the 30 days given in expiresInProperty.
        Assert.Equal(Now.Date.AddDays(30), usable.t_dateProperty.Date)

        Dim orders As New JALRATIX.DAO.Order.orderDAOImpl
        ' The voucher code passed with a Voucher payment tells addPayment which voucher to draw
        ' on; paying 15 of the 40 leaves 25.
        orders.addPayment(New JALRATIX.DTO.Order.paymentDTO With {.t_orderIDProperty = 1, .t_paymentMethodProperty = "Voucher", .paidProperty = 15}, code)
        Assert.Equal(25.0, dao.searchVoucherToUse(code).Single().t_remainingProperty)
        Assert.Equal("", Db.ErrorsSince(since))
    End Sub

    ''' <summary>frmMain usual orders (save under a name, list, delete) and frmMaintainCustomers favourites.</summary>
    <Fact>
    Public Sub UsualsAndFavouritesAreKept()
        Db.Ready()
        Dim since = Db.LastError()
        Dim dao As New CustomerDAOImpl
        Dim id = NewCustomer(Db.Unique("Liam"))
        Dim orderName = Db.Unique("Chips")
        Dim orderID = OrderTests.NewOrder("TAKEAWAY: 100", Db.AddProduct(orderName, "Sides", 5), orderName, 5, 1, 5, id)
        ' checkOrderID returns 1 for an order that exists.
        Assert.Equal(1, dao.checkOrderID(orderID))
        Assert.Equal(0, dao.checkUsualName(id, "Friday lunch"))
        Assert.Equal(1, dao.saveUsual(id, orderID, "Friday lunch"))
        ' The same usual name returns 0 before it is saved and 1 after, so checkUsualName detects
        ' a name the customer already uses.
        Assert.Equal(1, dao.checkUsualName(id, "Friday lunch"))
        Dim usual = dao.getAllUsuals(id).Single()
        Assert.Equal(orderID, usual.t_orderIDProperty)
        ' anyUsuals counts usuals across all customers, so only "more than zero" can be asserted.
        Assert.True(dao.anyUsuals() > 0)
        Assert.Equal(1, dao.deleteUsual(usual.IDProperty))
        Assert.Empty(dao.getAllUsuals(id))

        Assert.Equal(0, dao.checkIfCustomerExistInFavorite(id))
        ' A default favourites row has to exist before setFavorite can fill slot 3.
        Assert.Equal(1, dao.addDefaultCustomerFavorite(id))
        Assert.Equal(1, dao.setFavorite(id, 3, 77, "Long Black", 4.5))
        Dim fav = dao.returnAllFavorites(id)
        Assert.Equal(id, fav.customerID)
        Assert.Equal("Long Black", fav.productDescription3)
        ' Slots that were never set read as "" rather than Nothing.
        Assert.Equal("", fav.productDescription1)
        Assert.Equal("", Db.ErrorsSince(since))
    End Sub
End Class
