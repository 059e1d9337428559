Imports JALRATIX

''' <summary>
''' The Tyro terminal's log keeps the amount each form hands it, and a
''' second gift voucher on one takeaway pays only its own value.
''' </summary>
Public Class TyroAndVoucherTests

    ''' <summary>Approved rows in the Tyro log for that amount.</summary>
    Private Shared Function logged(ByVal amount As Double) As Integer
        ' Only APPROVED rows for this exact amount are counted, with the amount passed as @p0.
        ' Each test compares the count before and after, so rows left by earlier runs do not
        ' matter.
        Return Till.Count("select count(*) from tyroTransactions where t_result = 'APPROVED' and t_amount = @p0", amount)
    End Function

    ''' <summary>frmMain's table pay screen, Eftpos by Tyro: the log row holds the table's total.</summary>
    <Fact>
    Public Sub TablePaidByTyroIsLoggedWithItsTotal()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim fish = TillData.NewProduct(Db.Unique("Tyro Fish"), "Tyro Test", 27.4)
                     Till.ReloadCache()
                     Till.Login()
                     ' The count is taken before paying, and exactly one more approved row is
                     ' expected afterwards.
                     Dim before = logged(27.4)
                     Till.Click(m.btn1)
                     Assert.True(Till.WaitFor(Function() m.tbl8.BackColor = TableTests.free), Till.State())
                     Till.Tap(m.tbl8)
                     Till.Click(m.btn_2_covers)
                     m.updateCart(fish, "", 0)
                     ' Once the order is sent with btnAccount_2, the table must show as taken
                     ' before it is tapped again to pay.
                     Till.Click(m.btnAccount_2)
                     Assert.True(Till.WaitFor(Function() m.tbl8.BackColor = TableTests.taken), Till.State())
                     Till.Tap(m.tbl8)
                     Till.Click(m.btnPayTableOrder)
                     ' Tyro is switched on only around the Eftpos click. It is set back to 0 in
                     ' Finally, so later tests run with it off even when the click or the
                     ' assertion throws.
                     JALRATIX.Common.Constants.optionsDTO.isTyroProperty = 1
                     Try
                         Till.Click(m.btnEftpos_2_2)
                         Assert.Equal(before + 1, logged(27.4))
                     Finally
                         JALRATIX.Common.Constants.optionsDTO.isTyroProperty = 0
                     End Try
                     ' Once paid, the table is expected to turn free again.
                     Assert.True(Till.WaitFor(Function() m.tbl8.BackColor = TableTests.free), Till.State())
                 End Sub)
    End Sub

    ''' <summary>frmMaintainGiftVouchers sells a voucher by Eftpos through Tyro: the log row holds the voucher's value.</summary>
    <Fact>
    Public Sub VoucherSoldByTyroIsLoggedWithItsValue()
        Screens.Run(Sub()
                        ' Random.Next excludes its upper bound, so the voucher ID is an
                        ' eight-digit number from 10000000 to 99999998.
                        Dim voucher = CStr(New Random().Next(10000000, 99999999))
                        Dim before = logged(35)
                        Dim v = Screens.Open(Screens.Forms.frmMaintainGiftVouchers)
                        v.t_voucherID.Text = voucher
                        v.t_name.Text = "Gift for Tia"
                        v.t_value.Text = "35"
                        ' Eftpos is chosen while Tyro is still off. Tyro is on only for Save,
                        ' which is the press expected to log the $35 row.
                        Screens.Press(v.btnEftpos)
                        JALRATIX.Common.Constants.optionsDTO.isTyroProperty = 1
                        Try
                            Screens.Press(v.btnSave)
                        Finally
                            JALRATIX.Common.Constants.optionsDTO.isTyroProperty = 0
                        End Try
                        ' Exactly one usable voucher with this ID must exist after Save.
                        Assert.Single(New JALRATIX.DAO.Customer.CustomerDAOImpl().searchVoucherToUse(voucher))
                        Assert.Equal(before + 1, logged(35))
                    End Sub)
    End Sub

    ''' <summary>frmRechargeLoyalty (customer screen, Recharge) by Eftpos through Tyro: the log row holds the amount recharged.</summary>
    <Fact>
    Public Sub LoyaltyRechargedByTyroIsLoggedWithItsAmount()
        Screens.Run(Sub()
                        Dim back = BackOfficeTests.Enter()
                        Dim customers As New JALRATIX.DAO.Customer.CustomerDAOImpl
                        Dim before = logged(45)
                        Dim id As Integer
                        JALRATIX.Common.Constants.optionsDTO.isTyroProperty = 1
                        Try
                            ' The steps given to rechargeNewCustomer press 4 then 5 on the
                            ' recharge keypad, making 45, and then choose Eftpos.
                            id = FloorTests.rechargeNewCustomer(back, Db.Unique("Tyro Loyal"), "0422555666", Sub(r)
                                                                                                             Screens.Press(r.btn_4)
                                                                                                             Screens.Press(r.btn_5)
                                                                                                             Screens.Press(r.btnEftpos)
                                                                                                         End Sub)
                        Finally
                            JALRATIX.Common.Constants.optionsDTO.isTyroProperty = 0
                        End Try
                        ' The credit is compared with 45 to two decimal places.
                        Assert.Equal(45.0, customers.getTotalCreditRemaining(id), 2)
                        Assert.Equal(before + 1, logged(45))
                    End Sub)
    End Sub

    ''' <summary>Pay Now, Gift Voucher GV1 ($10), Save, Gift Voucher GV2 ($5), Save on a $15 takeaway: each voucher pays and loses its own value, and no change is due.</summary>
    <Fact>
    Public Sub SecondGiftVoucherPaysOnlyItsOwnValue()
        Screens.Run(Sub()
                        Dim m = Till.Main
                        Dim customers As New JALRATIX.DAO.Customer.CustomerDAOImpl
                        ' The two IDs come from the ranges 10000000 to 49999999 and 50000000 to
                        ' 99999998. The ranges do not overlap, so the two vouchers can never share
                        ' an ID.
                        Dim first = CStr(New Random().Next(10000000, 49999999))
                        Dim second = CStr(New Random().Next(50000000, 99999999))
                        ' GV1 is worth 10 and GV2 is worth 5. Both are added through the DAO with
                        ' "Cash" as the payment method and expire in 365 days.
                        customers.addVoucher(New JALRATIX.DTO.Customer.giftVoucherDTO With {.t_voucherIDProperty = first, .t_nameProperty = "GV1", .t_valueProperty = 10, .t_staffIDProperty = 1, .expiresInProperty = 365}, "Cash")
                        customers.addVoucher(New JALRATIX.DTO.Customer.giftVoucherDTO With {.t_voucherIDProperty = second, .t_nameProperty = "GV2", .t_valueProperty = 5, .t_staffIDProperty = 1, .expiresInProperty = 365}, "Cash")
                        ' The $15 tart equals 10 + 5, so the two vouchers together pay exactly the
                        ' whole order.
                        Dim tart = TillData.NewProduct(Db.Unique("Voucher Tart"), "Voucher Test", 15)
                        Till.ReloadCache()
                        Till.Login()
                        Till.Click(m.btnGetTakeaway)
                        m.updateCart(tart, "", 0)
                        Till.Click(m.btnPayTake)
                        For Each voucher In {first, second}
                            ' The answer is registered before the button press, so when
                            ' btnGiftVoucher2 opens frmGiftVouchers it is filled with this loop's
                            ' voucher ID and sent.
                            Screens.Answer("frmGiftVouchers", Sub(f)
                                                                  Dim g = CType(f, JALRATIX.frmGiftVouchers)
                                                                  g.t_search.Text = voucher
                                                                  Screens.Press(g.btnSend)
                                                              End Sub)
                            Screens.Press(m.btnGiftVoucher2)
                            Till.Pump()
                        Next
                        ' Zero change is expected. If the second voucher paid more than its own
                        ' $5, change would be due.
                        Assert.Contains("frmChangeSimple: $0.00 | Change Due:", Screens.Said)
                        ' The order is found through the first voucher's payment, and max picks
                        ' the newest such order.
                        Dim orderID = CInt(Till.Scalar("select max(t_orderID) from payments where t_voucherID = @p0", first))
                        ' The first voucher's payments on this order must add up to its own value
                        ' of 10.
                        Assert.Equal(10.0, CDbl(Till.Scalar("select sum(t_paid) from payments where t_orderID = @p0 and t_voucherID = @p1", orderID, first)), 2)
                        ' The second voucher's payments on the order must add up to 5, not to what
                        ' was left on the order before it.
                        Assert.Equal(5.0, CDbl(Till.Scalar("select sum(t_paid) from payments where t_orderID = @p0 and t_voucherID = @p1", orderID, second)), 2)
                        ' Once spent, the second voucher must no longer be found among usable
                        ' vouchers.
                        Assert.Empty(customers.searchVoucherToUse(second))
                    End Sub)
    End Sub
End Class
