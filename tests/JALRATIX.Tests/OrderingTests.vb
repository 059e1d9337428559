Imports JALRATIX

''' <summary>
''' A takeaway order rung up, sent and paid at the till, through frmMain's own buttons.
''' Each test puts its products on its own homepage category column.
''' </summary>
Public Class OrderingTests

    ''' <summary>The order just sent: takeaways get their number (TAKEAWAY: 51 to 100) when the order is made.</summary>
    Friend Shared Function lastOrder() As Integer
        ' The newest order is taken to be the one with the highest t_orderID, so another order
        ' written after this test's order would be picked up instead; the StartsWith check below
        ' makes that fail loudly if the picked order is not a takeaway.
        Dim orderID As Integer = CInt(Till.Scalar("select max(t_orderID) from orders"))
        Assert.StartsWith("TAKEAWAY: ", CStr(Till.Scalar("select t_orderNotes from orders where t_orderID = @p0", orderID)))
        Return orderID
    End Function

    ''' <summary>
    ''' The sale comes to 12.50 (burger) + 4.00 (coffee) + 0.50 (soy) + 1.00 (cheese) = 18.00, and a
    ''' $20 note leaves $2.00 change. All TillData setup is done before Till.ReloadCache and Login,
    ''' so nothing is set up after the reload.
    ''' </summary>
    <Fact>
    Public Sub TakeawayWithPopupAndModifierIsPaidInCashWithChange()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim burger = TillData.NewProduct("Cash Burger", "Cash Test", 12.5)
                     ' The popup has two options: Soy at 0.50 and Full cream at 0. Only the coffee
                     ' is given this popup ID, so tapping the burger opens no popup.
                     Dim popupID = TillData.NewPopup("Cash Milk Popup", "Milk", "Soy", 0.5, "Full cream", 0)
                     Dim coffee = TillData.NewProduct("Cash Coffee", "Cash Test", 4, popupID)
                     ' Both buttons are on category 1, at positions 1 and 2, which is why the test
                     ' clicks btn_cat_1 and then taps btn_pro_1 (burger) and btn_pro_2 (coffee).
                     TillData.PutOnButton(burger, "Cash Burger", 1, 1)
                     TillData.PutOnButton(coffee, "Cash Coffee", 1, 2)
                     ' Modifier slot 1 is the one btn_append_pro_1 applies further down.
                     TillData.SetModifier(1, "Cheese", 1)
                     Till.ReloadCache()
                     Till.Login()

                     ' The takeaway is started before any product is rung up.
                     Till.Click(m.btnGetTakeaway)
                     Till.Click(m.btn_cat_1)
                     Till.Tap(m.btn_pro_1)
                     Till.Tap(m.btn_pro_2)
                     ' The coffee's popup asks for the milk; soy adds 50 cents.
                     Assert.True(m.xPanel_popup.Location.X < 1000, Till.State())
                     ' The popup's first button carries its first option, Soy. The panels are
                     ' shown by moving them on screen (X below 1000) and hidden by moving them
                     ' past 1000, which is what the two position checks test.
                     Assert.Equal("Soy", m.x_btn_pro_1.Text)
                     Till.Tap(m.x_btn_pro_1)
                     Assert.True(m.xPanel_popup.Location.X > 1000, Till.State())
                     ' Cheese goes on the last line as a modifier, for a dollar more.
                     Till.Click(m.btnAppendTakeaway)
                     ' The modifier goes on the last cart line, which is the coffee.
                     Till.Tap(m.btn_append_pro_1)
                     Till.Click(m.btnCancelAppend)

                     ' cartDTO and orderTotal are read through the class name, not through m.
                     Dim cart = frmMain.cartDTO
                     Assert.Equal(2, cart.Count)
                     ' cart(1) is the second line, the coffee: the popup choice is put in brackets
                     ' after the name, and the modifier goes on a new line.
                     Assert.Equal("Cash Coffee (Soy)" & vbNewLine & "Cheese", cart(1).t_productProperty)
                     ' The coffee line is 4.00 + 0.50 soy + 1.00 cheese = 5.50.
                     Assert.Equal(5.5, cart(1).t_sellingPriceProperty)
                     Assert.Equal(18.0, frmMain.orderTotal)

                     ' A twenty pays it; the change ($2.00) is shown.
                     Till.ClearDialogs()
                     ' The dialog log is cleared just before paying, so the change check only sees
                     ' dialogs from this payment.
                     Till.Click(m.btnPayTake)
                     Till.Click(m.btn20Dollars)
                     Assert.Contains(Till.Dialogs, Function(d) d.StartsWith("frmChangeSimple") And d.Contains("$2.00"))

                     Dim orderID = lastOrder()
                     Assert.Equal(18.0, CDbl(Till.Scalar("select t_orderTotal from orders where t_orderID = @p0", orderID)))
                     ' There are two item rows, burger and coffee; the cheese modifier does not
                     ' add a row of its own.
                     Assert.Equal(2, Till.Count("select count(*) from orderItems where t_orderID = @p0", orderID))
                     Assert.Equal(1, Till.Count("select count(*) from orderItems where t_orderID = @p0 and t_productID = @p1", orderID, coffee))
                     ' The cash payment records the 18.00 total, not the 20.00 handed over.
                     Assert.Equal(18.0, CDbl(Till.Scalar("select sum(t_paid) from payments where t_orderID = @p0 and t_paymentMethod = 'Cash'", orderID)))
                     ' The next order starts empty.
                     Assert.Empty(frmMain.cartDTO)
                 End Sub)
    End Sub
    <Fact>
    Public Sub CardPaymentRunsThroughTheTyroTerminal()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim pizza = TillData.NewProduct("Card Pizza", "Card Test", 21)
                     Till.ReloadCache()
                     Till.Login()
                     ' Approved 21.00 transactions may already be in tyroTransactions, so the
                     ' count is taken first and the test then expects exactly one more.
                     Dim terminalBefore = Till.Count("select count(*) from tyroTransactions where t_result = 'APPROVED' and t_amount = 21")
                     ' POS Options: Tyro integrated EFTPOS.
                     JALRATIX.Common.Constants.optionsDTO.isTyroProperty = 1
                     ' isTyroProperty is shared option state. The Finally sets it back to 0 even
                     ' when an assertion fails, so later tests do not run with the terminal on.
                     Try
                         Till.Click(m.btnGetTakeaway)
                         ' updateCart adds the product directly, so no category or button setup is
                         ' needed.
                         m.updateCart(pizza, "", 0)
                         Till.Click(m.btnEftpos_2)

                         Assert.Equal(terminalBefore + 1, Till.Count("select count(*) from tyroTransactions where t_result = 'APPROVED' and t_amount = 21"))
                         Dim orderID = lastOrder()
                         Assert.Equal(21.0, CDbl(Till.Scalar("select sum(t_paid) from payments where t_orderID = @p0 and t_paymentMethod = 'Eftpos'", orderID)))
                     Finally
                         JALRATIX.Common.Constants.optionsDTO.isTyroProperty = 0
                     End Try
                 End Sub)
    End Sub

    <Fact>
    Public Sub EmptyCartIsNeitherPaidNorSent()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Till.Login()
                     Till.Click(m.btnGetTakeaway)
                     ' The order count is taken after entering takeaway mode, so only the payment
                     ' clicks below are checked for writing an order.
                     Dim ordersBefore = Till.Count("select count(*) from orders")

                     ' With an empty cart, the cash button and the account button give different
                     ' messages.
                     Till.Click(m.btnCash_2)
                     Assert.True(m.xPanel_Information.Location.X < 1000, Till.State())
                     Assert.Contains("Added at least 1 item", m.lblInformation.Text)
                     ' The information panel is dismissed before the next click.
                     Till.Click(m.btnOkInformation)

                     Till.Click(m.btnAccount_2)
                     Assert.Contains("Your cart is empty", m.lblInformation.Text)
                     Till.Click(m.btnOkInformation)

                     Assert.Equal(ordersBefore, Till.Count("select count(*) from orders"))
                 End Sub)
    End Sub

    ''' <summary>
    ''' The wrap is 12.50. The $10 note leaves txtChange at 10 - 12.50 = -2.50 and records nothing;
    ''' the $5 note brings the amount given to 15.00, which covers the total, so change of 2.50 is
    ''' shown and the order is written.
    ''' </summary>
    <Fact>
    Public Sub NotesShortOfTheTotalAreNotTakenUntilTheyCoverIt()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim wrap = TillData.NewProduct("Short Wrap", "Short Test", 12.5)
                     Till.ReloadCache()
                     Till.Login()
                     Till.Click(m.btnGetTakeaway)
                     m.updateCart(wrap, "", 0)
                     Dim ordersBefore = Till.Count("select count(*) from orders")

                     Till.Click(m.btnPayTake)
                     Till.Click(m.btn10Dollars)
                     ' $10 of $12.50: still owing, nothing taken.
                     Assert.Equal(-2.5, CDbl(m.txtChange.Text))
                     Assert.Equal("", m.lblAlreadyPaid.Text)
                     Assert.Equal(ordersBefore, Till.Count("select count(*) from orders"))

                     Till.ClearDialogs()
                     Till.Click(m.btn5Dollars)
                     Assert.Contains(Till.Dialogs, Function(d) d.StartsWith("frmChangeSimple") And d.Contains("$2.50"))
                     Dim orderID = lastOrder()
                     ' t_given keeps the 15.00 handed over, while the cash payment is only the
                     ' 12.50 total.
                     Assert.Equal(15.0, CDbl(Till.Scalar("select t_given from orders where t_orderID = @p0", orderID)))
                     Assert.Equal(12.5, CDbl(Till.Scalar("select sum(t_paid) from payments where t_orderID = @p0 and t_paymentMethod = 'Cash'", orderID)))
                 End Sub)
    End Sub

    ''' <summary>Part paid in cash, the rest online with no amount typed: the online payment is what remains, so there is no change.</summary>
    <Fact>
    Public Sub RestPaidOnlineAfterPartCashIsWhatRemains()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim wrap = TillData.NewProduct("Online Rest Wrap", "Online Rest Test", 12.5)
                     Till.ReloadCache()
                     Till.Login()
                     Till.Click(m.btnGetTakeaway)
                     m.updateCart(wrap, "", 0)

                     Till.Click(m.btnPayTake)
                     ' The $10 note followed by btnCash records 10.00 as a part payment toward the
                     ' 12.50 total.
                     Till.Click(m.btn10Dollars)
                     Till.Click(m.btnCash)
                     Assert.Equal("Cash: $10.00", m.lblAlreadyPaid.Text)
                     Till.ClearDialogs()
                     ' No amount is typed, so the online payment is 12.50 - 10.00 = 2.50, and
                     ' t_given is 10.00 + 2.50 = 12.50.
                     Till.Click(m.btnOnlinePayment)
                     Dim orderID = lastOrder()
                     Assert.Equal(2.5, CDbl(Till.Scalar("select sum(t_paid) from payments where t_orderID = @p0 and t_paymentMethod = 'Online'", orderID)))
                     Assert.Equal(12.5, CDbl(Till.Scalar("select t_given from orders where t_orderID = @p0", orderID)))
                     ' No dialog may show $10.00, the amount already paid in cash.
                     Assert.DoesNotContain(Till.Dialogs, Function(d) d.Contains("$10.00"))
                 End Sub)
    End Sub

    <Fact>
    Public Sub CartLineIsEditedInTheLineEditor()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim soup = TillData.NewProduct("Edit Soup", "Edit Test", 7)
                     Dim bread = TillData.NewProduct("Edit Bread", "Edit Test", 5)
                     Till.ReloadCache()
                     Till.Login()
                     Till.Click(m.btnGetTakeaway)
                     m.updateCart(soup, "", 0)
                     m.updateCart(bread, "", 0)

                     ' The first line is touched: the line editor opens on it.
                     m.dgCart.ClearSelection()
                     ' Only row 0 is selected before the grid is clicked, and the line editor
                     ' opens on the selected row.
                     m.dgCart.Rows(0).Selected = True
                     Till.Click(m.dgCart)
                     Assert.True(m.xPanel_Customize.Location.X < 1000, Till.State())
                     Assert.Equal("Edit Soup", m.t_old_description.Text)
                     m.t_qty.Text = "3"
                     m.customize_t_product.Text = "no salt"
                     Till.Click(m.customize_btnOK)

                     Dim cart = frmMain.cartDTO
                     ' The note is appended to the name after a line break and " •• ".
                     Assert.Equal("Edit Soup" & vbCrLf & " •• no salt", cart(0).t_productProperty)
                     Assert.Equal(3.0, cart(0).t_qtyProperty)
                     Assert.Equal("Edit Bread", cart(1).t_productProperty)
                     ' The total is 3 x 7.00 for the soup plus 5.00 for the bread = 26.00.
                     Assert.Equal(26.0, frmMain.orderTotal)
                 End Sub)
    End Sub
End Class
