Imports JALRATIX.DAO.Order

''' <summary>
''' A takeaway order paid from the takeaway board (frmMain's switch button,
''' floorPlanTakeaway, frmPayOrder), with a discount, tips and a split bill.
''' </summary>
Public Class PaymentTests

    ''' <summary>An unpaid takeaway order of 2 x 15.00 on the board's slot; returns its ID.</summary>
    Private Shared Function openOrder(ByVal slot As Integer, Optional ByVal customerID As Integer = 1000) As Integer
        ' The same Db.Unique name serves as both the product name and the line description.
        Dim name = Db.Unique("Board Curry")
        ' The order is 2 x 15.00 = 30.00. Its notes "TAKEAWAY: " plus the slot number tie it to
        ' the board button for that slot, for example 97 to tbl97.
        Return OrderTests.NewOrder("TAKEAWAY: " & slot, Products.Add(name, "Mains", 15), name, 15, 2, 0, customerID)
    End Function

    ''' <summary>Opens the takeaway board from the till and taps the slot; each frmPayOrder that opens gets the next steps.</summary>
    Friend Shared Sub PayFromBoard(ByVal slot As Func(Of JALRATIX.floorPlanTakeaway, Button), ByVal ParamArray payOrder() As Action(Of JALRATIX.frmPayOrder))
        ' All answers are registered before btnSwitch is pressed, since pressing it is what opens
        ' the board and then the forms.
        Till.Login()
        Screens.Answer("floorPlanTakeaway", Sub(f)
                                                Dim board = CType(f, JALRATIX.floorPlanTakeaway)
                                                Dim slotButton = slot(board)
                                                ' The slot button is pressed only once its Name
                                                ' contains "Min.".
                                                Screens.WaitFor(Function() slotButton.Name.Contains("Min."))
                                                Screens.Press(slotButton)
                                            End Sub)
        For Each steps In payOrder
            ' The local copy gives each registered answer its own step.
            Dim s = steps
            Screens.Answer("frmPayOrder", Sub(f) s(CType(f, JALRATIX.frmPayOrder)))
        Next
        ' btnSwitch is pressed last, after every answer is in place.
        Screens.Press(Till.Main.btnSwitch)
    End Sub

    ''' <summary>frmPayOrder's discount (frmDiscountTable, 10%) and tips (frmTips, 5.00), then cash pays the rest.</summary>
    <Fact>
    Public Sub TakeawayIsPaidFromTheBoardWithDiscountAndTips()
        Screens.Run(Sub()
                        ' The order is 30.00. The 10% discount is 3.00 and the tips are 5.00, so
                        ' cash pays 30.00 - 3.00 + 5.00 = 32.00.
                        Dim id = openOrder(97)
                        Screens.Answer("frmDiscountTable", Sub(f)
                                                               Dim d = CType(f, JALRATIX.frmDiscountTable)
                                                               Screens.Press(d.btn_10)
                                                               d.t_discount_note.Text = "Regular"
                                                               Screens.Press(d.btnApply)
                                                           End Sub)
                        Screens.Answer("frmTips", Sub(f)
                                                      Dim t = CType(f, JALRATIX.frmTips)
                                                      Screens.Press(t.btn_5)
                                                      Screens.Press(t.btnOK)
                                                  End Sub)
                        ' frmPayOrder is given three steps, so it is expected to open three times:
                        ' once for the discount, once for the tips and once for cash.
                        PayFromBoard(Function(b) b.tbl97, Sub(p) Screens.Press(p.btnDiscount),
                                         Sub(p) Screens.Press(p.btnTips),
                                         Sub(p) Screens.Press(p.btnCash))
                        Dim dao As New orderDAOImpl
                        Assert.Equal(3.0, dao.getOrders(id).t_discountProperty, 2)
                        Assert.Equal(5.0, dao.getTips(id), 2)
                        Dim payments = dao.getPayments(id)
                        Assert.Equal("Cash", payments.Single().t_paymentMethodProperty)
                        Assert.Equal(32.0, payments.Single().paidProperty, 2)
                        ' Once paid, slot 97's notes return no orders from
                        ' getRestaurantTotalOrderAnyDay.
                        Assert.Empty(dao.getRestaurantTotalOrderAnyDay("TAKEAWAY: 97", 0))
                    End Sub)
    End Sub

    ''' <summary>frmSplitBill from frmPayOrder: 10.00 cash, the rest by Visa.</summary>
    <Fact>
    Public Sub SplitBillPaysInTwoParts()
        Screens.Run(Sub()
                        Dim id = openOrder(96)
                        Screens.Answer("frmSplitBill", Sub(f)
                                                           Dim s = CType(f, JALRATIX.frmSplitBill)
                                                           ' 10.00 of the 30.00 is paid in cash, which leaves
                                                           ' "20.00" in t_amount for the Visa payment.
                                                           s.t_amount.Text = "10"
                                                           Screens.Press(s.btnCash)
                                                           Assert.Equal("20.00", s.t_amount.Text)
                                                           Screens.Press(s.btnVisa)
                                                       End Sub)
                        PayFromBoard(Function(b) b.tbl96, Sub(p) Screens.Press(p.btnSplit))
                        Dim payments = New orderDAOImpl().getPayments(id)
                        ' The payments are sorted as strings, so the check does not depend on the
                        ' order they were stored in.
                        Assert.Equal({"Cash:10", "Visa:20"}, payments.Select(Function(x) x.t_paymentMethodProperty & ":" & x.paidProperty).OrderBy(Function(x) x).ToArray())
                    End Sub)
    End Sub

    ''' <summary>frmDiscountTable: 1.5 typed, then 10%, then 2.5 typed on the keypad gives a 2.50 discount.</summary>
    <Fact>
    Public Sub DiscountTypedAfterAPercentageKeepsItsDecimalPoint()
        Screens.Run(Sub()
                        Dim id = openOrder(93)
                        Screens.Answer("frmDiscountTable", Sub(f)
                                                               Dim d = CType(f, JALRATIX.frmDiscountTable)
                                                               ' The keys typed are 1 . 5, then 10%, then 2 . 5.
                                                               ' The final 2.5 must stand as typed, which leaves
                                                               ' 30.00 - 2.50 = 27.50 for cash.
                                                               For Each key In {d.btn_1, d.btn_Dot, d.btn_5, d.btn_10, d.btn_2, d.btn_Dot, d.btn_5}
                                                                   Screens.Press(key)
                                                               Next
                                                               Assert.Equal(2.5, d.theAmount, 2)
                                                               Screens.Press(d.btnApply)
                                                           End Sub)
                        PayFromBoard(Function(b) b.tbl93, Sub(p) Screens.Press(p.btnDiscount),
                                         Sub(p) Screens.Press(p.btnCash))
                        Dim dao As New orderDAOImpl
                        Assert.Equal(2.5, dao.getOrders(id).t_discountProperty, 2)
                        Assert.Equal(27.5, dao.getPayments(id).Single().paidProperty, 2)
                    End Sub)
    End Sub

    ''' <summary>A takeaway with 10.00 of its 30.00 already paid shows 20.00 remaining; 20.00 typed and Cash pay it off.</summary>
    <Fact>
    Public Sub PartPaidTakeawayIsPaidForWhatRemains()
        Screens.Run(Sub()
                        Dim id = openOrder(94)
                        Dim dao As New orderDAOImpl
                        ' The 10.00 cash part payment is written straight through the DAO before
                        ' the board is opened.
                        dao.addPayment(New JALRATIX.DTO.Order.paymentDTO With {.t_orderIDProperty = id, .t_paymentMethodProperty = "Cash", .paidProperty = 10, .t_datePaidProperty = Now}, "")
                        PayFromBoard(Function(b) b.tbl94, Sub(p)
                                                              ' The remaining amount is 30.00 - 10.00 = 20.00, and
                                                              ' the keys 2 and 0 type exactly that amount.
                                                              Assert.Equal(20.0, CDbl(p.lblRemaining.Text), 2)
                                                              Screens.Press(p.btn_2)
                                                              Screens.Press(p.btn_0)
                                                              Screens.Press(p.btnCash)
                                                          End Sub)
                        ' Together the earlier payment and this one come to the full 30.00.
                        Assert.Equal(30.0, dao.getPayments(id).Sum(Function(x) x.paidProperty), 2)
                        Assert.Empty(dao.getRestaurantTotalOrderAnyDay("TAKEAWAY: 94", 0))
                    End Sub)
    End Sub
End Class
