Imports JALRATIX

''' <summary>
''' Issue 8: a takeaway order rung up, sent and paid at the till, through frmMain's own buttons.
''' Each test puts its products on its own homepage category column.
''' </summary>
Public Class OrderingTests

    Private Shared Function count(ByVal sql As String, ParamArray values() As Object) As Integer
        Return CInt(Till.Scalar(sql, values))
    End Function

    <Fact>
    Public Sub TakeawayWithPopupAndModifierIsPaidInCashWithChange()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim burger = TillData.NewProduct("Cash Burger", "Cash Test", 12.5)
                     Dim popupID = TillData.NewPopup("Cash Milk Popup", "Milk", "Soy", 0.5, "Full cream", 0)
                     Dim coffee = TillData.NewProduct("Cash Coffee", "Cash Test", 4, popupID)
                     TillData.PutOnButton(burger, "Cash Burger", 1, 1)
                     TillData.PutOnButton(coffee, "Cash Coffee", 1, 2)
                     TillData.SetModifier(1, "Cheese", 1)
                     Till.ReloadCache()
                     Till.Login()

                     Till.Click(m.btnGetTakeaway)
                     Till.Click(m.btn_cat_1)
                     Till.Tap(m.btn_pro_1)
                     Till.Tap(m.btn_pro_2)
                     ' The coffee's popup asks for the milk; soy adds 50 cents.
                     Assert.True(m.xPanel_popup.Location.X < 1000)
                     Assert.Equal("Soy", m.x_btn_pro_1.Text)
                     Till.Tap(m.x_btn_pro_1)
                     Assert.True(m.xPanel_popup.Location.X > 1000)
                     ' Cheese goes on the last line as a modifier, for a dollar more.
                     Till.Click(m.btnAppendTakeaway)
                     Till.Tap(m.btn_append_pro_1)
                     Till.Click(m.btnCancelAppend)

                     Dim cart = frmMain.cartDTO
                     Assert.Equal(2, cart.Count)
                     Assert.Equal("Cash Coffee (Soy)" & vbNewLine & "Cheese", cart(1).t_productProperty)
                     Assert.Equal(5.5, cart(1).t_sellingPriceProperty)
                     Assert.Equal(18.0, frmMain.orderTotal)

                     ' A twenty pays it; the change ($2.00) is shown.
                     Till.ClearDialogs()
                     Till.Click(m.btnPayTake)
                     Till.Click(m.btn20Dollars)
                     Console.WriteLine("dialogs=" & String.Join(" // ", Till.Dialogs) & " lblChange=" & m.lblChange.Text)
                     Assert.Contains(Till.Dialogs, Function(d) d.StartsWith("frmChangeSimple") And d.Contains("$2.00"))

                     Dim orderID As Integer = CInt(Till.Scalar("select max(t_orderID) from orders where t_orderNotes = 'TAKEAWAY: 51'"))
                     Assert.Equal(18.0, CDbl(Till.Scalar("select t_orderTotal from orders where t_orderID = @p0", orderID)))
                     Assert.Equal(2, count("select count(*) from orderItems where t_orderID = @p0", orderID))
                     Assert.Equal(1, count("select count(*) from orderItems where t_orderID = @p0 and t_productID = @p1", orderID, coffee))
                     Assert.Equal(18.0, CDbl(Till.Scalar("select sum(t_paid) from payments where t_orderID = @p0 and t_paymentMethod = 'Cash'", orderID)))
                     ' The next order starts empty.
                     Assert.Empty(frmMain.cartDTO)
                 End Sub)
    End Sub
End Class
