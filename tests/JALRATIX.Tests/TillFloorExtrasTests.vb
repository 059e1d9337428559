Imports JALRATIX

''' <summary>
''' The floor's extras on frmMain, through its own buttons: money paid out of the till as an
''' expense or wages, and a line of an open table changed from the table's items.
''' </summary>
Public Class TillFloorExtrasTests

    ''' <summary>Job 23: Expense on the floor, an amount on its keypad, a note and Wages ticked: the expense is stored as wages and the drawer kicked.</summary>
    <Fact>
    Public Sub WagesPaidFromTheTillAreStoredAndKickTheDrawer()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Till.Login()
                     Dim jobs = Printouts.LastJob("Receipt")

                     Till.Click(m.btnTillExpenses_Main)
                     Assert.True(m.xPanel_TillExpenses.Location.X < 1000, Till.State())
                     Till.Click(m.btn_4_TillExpenses)
                     Till.Click(m.btn_2_TillExpenses)
                     Till.Click(m.btn_Dot_TillExpenses)
                     Till.Click(m.btn_5_TillExpenses)
                     Assert.Equal("$42.50", m.lblAmount_TillExpenses.Text)
                     Dim note = Db.Unique("Kitchen hand")
                     m.t_notes_TillExpenses.Text = note
                     m.chkWages_TillExpenses.Checked = True
                     Till.Click(m.btnOK_TillExpenses)

                     Assert.True(m.xPanel_TillExpenses.Location.X > 1000, Till.State())
                     Assert.Equal(1, Till.Count("select count(*) from tillExpenses where t_notes = @p0 and t_staff = 'Admin' and t_total = 42.5 and t_wages = 1", note))
                     ' The drawer hangs off the receipt printer: its kick is a raw job there.
                     Assert.Equal(1, Printouts.JobCount("Receipt", jobs))
                 End Sub)
    End Sub

    ''' <summary>Job 27: two steaks sent to a table; on the table's items one is taken off: the order's line, totals and the kitchen display follow.</summary>
    <Fact>
    Public Sub TableLineChangedFromTheTablesItemsIsChangedInTheOrder()
        Screens.Run(Sub()
                        Dim m = Till.Main
                        Dim name = Db.Unique("Edit Steak")
                        Dim steak = TillData.NewProduct(name, "Table Edit Test", 30)
                        Till.ReloadCache()
                        Till.Login()
                        Till.Click(m.btn1)
                        Assert.True(Till.WaitFor(Function() m.tbl14.Visible AndAlso m.tbl14.BackColor = Color.FromArgb(51, 51, 51)), Till.State() & "; tbl14 " & m.tbl14.BackColor.ToString() & If(m.tbl14.Visible, "", " hidden"))
                        Till.Tap(m.tbl14)
                        Till.Click(m.btn_2_covers)
                        Assert.Equal("TABLE: 14", m.btnSelectTable.Text)

                        ' Two steaks: the line's quantity set in the line editor.
                        m.updateCart(steak, "", 0)
                        m.dgCart.ClearSelection()
                        m.dgCart.Rows(0).Selected = True
                        Till.Click(m.dgCart)
                        m.t_qty.Text = "2"
                        Till.Click(m.customize_btnOK)
                        Assert.Equal(60.0, frmMain.orderTotal)
                        Till.Click(m.btnAccount_2)
                        Dim orderID As Integer = CInt(Till.Scalar("select max(t_orderID) from orderItems where t_productID = @p0", steak))
                        Assert.Equal(2, CInt(Till.Scalar("select t_qana from orderItems where t_orderID = @p0 and t_productID = @p1", orderID, steak)))
                        Assert.Equal(1, Till.Count("select count(*) from kitchenDisplay where orderID = @p0", orderID))

                        ' The table's items: the steak line is set to 1 in the quantity dialog.
                        Assert.True(Till.WaitFor(Function() m.tbl14.BackColor = Color.FromArgb(0, 173, 238)), Till.State())
                        Till.Tap(m.tbl14)
                        Assert.Equal("TABLE: 14", m.lblTableNumber.Text)
                        Assert.Equal(60.0, CDbl(m.lblTableTotal.Text))
                        ' (The quantity dialog closes itself on OK: it is answered through Screens, whose steps run from the dialog's own loop.)
                        Screens.Answer("frmModifyLine", Sub(f)
                                                            Dim dialog = CType(f, frmModifyLine)
                                                            Screens.Press(dialog.btnClear)
                                                            Screens.Press(dialog.btn_1)
                                                            Screens.Press(dialog.btnOK)
                                                        End Sub)
                        m.dgTableCart.Rows(0).Selected = True
                        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(m.dgTableCart, New Object() {EventArgs.Empty})
                        Till.Pump()

                        Assert.Contains(Screens.Said, Function(d) d.StartsWith("frmModifyLine"))
                        Assert.Equal(1, CInt(Till.Scalar("select t_qana from orderItems where t_orderID = @p0 and t_productID = @p1", orderID, steak)))
                        Assert.Equal(30.0, Math.Round(CDbl(Till.Scalar("select t_amta * (1 + t_tax / 100) from orderItems where t_orderID = @p0 and t_productID = @p1", orderID, steak)), 2))
                        Assert.Equal(30.0, Math.Round(CDbl(Till.Scalar("select t_orderTotal from orders where t_orderID = @p0", orderID)), 2))
                        Assert.Contains("From 2 to 1", CStr(Till.Scalar("select orderItems from kitchenDisplay where orderID = @p0", orderID)))
                        Assert.Equal(30.0, CDbl(m.lblTableTotal.Text))
                    End Sub)
    End Sub
End Class
