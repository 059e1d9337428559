Imports JALRATIX.DAO.Order

''' <summary>
''' Issues 10 and 12: a takeaway order paid from the takeaway board (frmMain's switch button,
''' floorPlanTakeaway, frmPayOrder), with a discount, tips and a split bill.
''' </summary>
Public Class PaymentTests

    ''' <summary>An unpaid takeaway order of 2 x 15.00 on the board's slot; returns its ID.</summary>
    Private Shared Function openOrder(ByVal slot As Integer, Optional ByVal customerID As Integer = 1000) As Integer
        Dim name = Db.Unique("Board Curry")
        Return OrderTests.NewOrder("TAKEAWAY: " & slot, Products.Add(name, "Mains", 15), name, 15, 2, 0, customerID)
    End Function

    ''' <summary>Opens the takeaway board from the till and taps the slot; each frmPayOrder that opens gets the next steps.</summary>
    Friend Shared Sub PayFromBoard(ByVal slot As Func(Of JALRATIX.floorPlanTakeaway, Button), ByVal ParamArray payOrder() As Action(Of JALRATIX.frmPayOrder))
        Till.Login()
        Screens.Answer("floorPlanTakeaway", Sub(f)
                                                Dim board = CType(f, JALRATIX.floorPlanTakeaway)
                                                Dim slotButton = slot(board)
                                                Screens.WaitFor(Function() slotButton.Name.Contains("Min."))
                                                Screens.Press(slotButton)
                                            End Sub)
        For Each steps In payOrder
            Dim s = steps
            Screens.Answer("frmPayOrder", Sub(f) s(CType(f, JALRATIX.frmPayOrder)))
        Next
        Screens.Press(Till.Main.btnSwitch)
    End Sub

    ''' <summary>frmPayOrder's discount (frmDiscountTable, 10%) and tips (frmTips, 5.00), then cash pays the rest.</summary>
    <Fact>
    Public Sub TakeawayIsPaidFromTheBoardWithDiscountAndTips()
        Screens.Run(Sub()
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
                        PayFromBoard(Function(b) b.tbl97, Sub(p) Screens.Press(p.btnDiscount),
                                         Sub(p) Screens.Press(p.btnTips),
                                         Sub(p) Screens.Press(p.btnCash))
                        Dim dao As New orderDAOImpl
                        Assert.Equal(3.0, dao.getOrders(id).t_discountProperty, 2)
                        Assert.Equal(5.0, dao.getTips(id), 2)
                        Dim payments = dao.getPayments(id)
                        Assert.Equal("Cash", payments.Single().t_paymentMethodProperty)
                        Assert.Equal(32.0, payments.Single().paidProperty, 2)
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
                                                           s.t_amount.Text = "10"
                                                           Screens.Press(s.btnCash)
                                                           Assert.Equal("20.00", s.t_amount.Text)
                                                           Screens.Press(s.btnVisa)
                                                       End Sub)
                        PayFromBoard(Function(b) b.tbl96, Sub(p) Screens.Press(p.btnSplit))
                        Dim payments = New orderDAOImpl().getPayments(id)
                        Assert.Equal({"Cash:10", "Visa:20"}, payments.Select(Function(x) x.t_paymentMethodProperty & ":" & x.paidProperty).OrderBy(Function(x) x).ToArray())
                    End Sub)
    End Sub
End Class
