Imports JALRATIX

''' <summary>
''' The till's extras on frmMain, through its own buttons: the open-price misc item, a discount on
''' the cart with its note, a scanned barcode and the no-sale drawer opening.
''' </summary>
Public Class TillExtrasTests

    ''' <summary>Job 15: the MISC. button asks for a price on its keypad and adds a line at that price.</summary>
    <Fact>
    Public Sub MiscItemIsSoldAtThePriceKeyedIn()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim misc = TillData.NewProduct("MISC.", Db.Unique("Misc Test"), 0)
                     TillData.PutOnButton(misc, "MISC.", 2, 1)
                     Till.ReloadCache()
                     Till.Login()

                     Till.Click(m.btnGetTakeaway)
                     Till.Click(m.btn_left_cat_1)
                     Till.Click(m.btn_cat_2)
                     Till.Tap(m.btn_pro_1)
                     Assert.True(m.xPanel_Misc.Location.X < 1000, Till.State())
                     Till.Click(m.btn_1_Misc)
                     Till.Click(m.btn_2_Misc)
                     Till.Click(m.btn_5_Misc)
                     Till.Click(m.btn_0_Misc)
                     Assert.Equal("$12.50", m.lblAmount_Misc.Text)
                     Till.Click(m.btnGo_Misc)
                     Assert.True(m.xPanel_Misc.Location.X > 1000, Till.State())

                     Dim cart = frmMain.cartDTO
                     Assert.Equal(1, cart.Count)
                     Assert.Equal("MISC.", cart(0).t_productProperty)
                     Assert.Equal(12.5, cart(0).t_sellingPriceProperty)
                     Assert.Equal(12.5, frmMain.orderTotal)

                     Till.Click(m.btnCash_2)
                     Dim orderID = OrderingTests.lastOrder()
                     Assert.Equal(12.5, Math.Round(CDbl(Till.Scalar("select t_amta * (1 + t_tax / 100) from orderItems where t_orderID = @p0 and t_productID = @p1 and t_dsca = 'MISC.'", orderID, misc)), 2))
                     Assert.Equal(12.5, CDbl(Till.Scalar("select sum(t_paid) from payments where t_orderID = @p0 and t_paymentMethod = 'Cash'", orderID)))
                 End Sub)
    End Sub

    ''' <summary>Job 18: 10% off the cart lowers what is paid; with discount notes on, the note entered is kept on the order made.</summary>
    <Fact>
    Public Sub CartDiscountIsPaidLessAndItsNoteIsKept()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim platter = TillData.NewProduct(Db.Unique("Discount Platter"), "Discount Test", 20)
                     Till.ReloadCache()
                     Till.Login()
                     ' POS Options: staff enter a note for every discount.
                     JALRATIX.Common.Constants.optionsDTO.staffDiscountNoteProperty = 1
                     Try
                         Till.Click(m.btnGetTakeaway)
                         m.updateCart(platter, "", 0)
                         Assert.True(m.btnAddDiscount.Visible, Till.State())
                         Till.Click(m.btnAddDiscount)
                         Assert.True(m.xPanel_Discount.Location.X < 1000, Till.State())
                         Till.Click(m.btn10_Discount)
                         Assert.Equal("$2.00", m.lblAmount_Discount.Text)
                         Till.Click(m.btnOK_Discount)
                         Assert.True(m.xPanel_Discount.Location.X > 1000, Till.State())
                         Assert.Equal(18.0, frmMain.orderTotal)

                         ' A twenty pays it; the note is asked for before the order is made.
                         Till.Click(m.btnPayTake)
                         Till.Click(m.btn20Dollars)
                         Assert.True(m.xPanel_DiscoutNote.Location.X < 1000, Till.State())
                         Till.Click(m.presetDiscount1)
                         Assert.Equal("Staff Discount", m.t_name_DiscountNote.Text)
                         ' The note is typed over the preset; it is kept as typed.
                         Dim note = Db.Unique("Owner's friend")
                         m.t_name_DiscountNote.Text = note
                         Till.Click(m.btnApply_DiscountNote)

                         Dim orderID = OrderingTests.lastOrder()
                         Assert.Equal(1, Till.Count("select count(*) from orderItems where t_orderID = @p0 and t_productID = @p1", orderID, platter))
                         Assert.Equal(2.0, CDbl(Till.Scalar("select t_discount from orders where t_orderID = @p0", orderID)))
                         Assert.Equal(18.0, CDbl(Till.Scalar("select sum(t_paid) from payments where t_orderID = @p0 and t_paymentMethod = 'Cash'", orderID)))
                         Assert.Equal(note, CStr(Till.Scalar("select t_discount_note from orders where t_orderID = @p0", orderID)))
                     Finally
                         JALRATIX.Common.Constants.optionsDTO.staffDiscountNoteProperty = 0
                     End Try
                 End Sub)
    End Sub

    ''' <summary>Job 18: a surcharge keyed on the discount pad stays a surcharge when the dot is pressed twice.</summary>
    <Fact>
    Public Sub SurchargeKeyedWithTwoDotsStaysASurcharge()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim platter = TillData.NewProduct(Db.Unique("Surcharge Platter"), "Discount Test", 20)
                     Till.ReloadCache()
                     Till.Login()
                     Till.Click(m.btnGetTakeaway)
                     m.updateCart(platter, "", 0)
                     Till.Click(m.btnAddDiscount)
                     Till.Click(m.btnPlus_Discount)
                     Till.Click(m.btn_5_Discount)
                     Till.Click(m.btn_Dot_Discount)
                     Till.Click(m.btn_Dot_Discount)
                     Assert.Equal("-$5.00", m.lblAmount_Discount.Text)
                     Till.Click(m.btnOK_Discount)
                     Assert.Equal(25.0, frmMain.orderTotal)
                 End Sub)
    End Sub

    ''' <summary>Job 17: a scan ("~", the code, Enter) reaches frmMain's keys and puts the product with that barcode in the cart.</summary>
    <Fact>
    Public Sub ScannedBarcodePutsItsProductInTheCart()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim name = Db.Unique("Scan Chips")
                     Dim barcode = CStr(New Random().Next(10000000, 99999999)) & "0042"
                     Dim dao As New DAO.Product.ProductDAOImpl
                     dao.addProduct(New DTO.Product.productDTO With {.t_productProperty = name, .t_product_longProperty = name, .t_barcodeProperty = barcode,
                         .t_line1Property = "", .t_line2Property = "", .t_categoryProperty = "Scan Test", .t_locationProperty = "", .t_pictureProperty = "",
                         .t_stockProperty = 50, .t_ignoreStockProperty = 1, .t_Tax_sProperty = 10, .t_IncTax_sProperty = 3.5, .t_ExTax_sProperty = Math.Round(3.5 / 1.1, 2),
                         .t_IncTax_hProperty = 3.5, .t_IncTax_hhProperty = 3.5, .t_halfProperty = "0", .t_sentToPrinterProperty = 1}, "")
                     Dim chips = dao.getProductID(name, "Scan Test")
                     Till.ReloadCache()
                     Till.Login()
                     Till.Click(m.btnGetTakeaway)

                     Dim press = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                     For Each c As Char In "~" & barcode & ChrW(13)
                         press.Invoke(m, New Object() {New KeyPressEventArgs(c)})
                     Next
                     Till.Pump()

                     Dim cart = frmMain.cartDTO
                     Assert.Equal(1, cart.Count)
                     Assert.Equal(chips, cart(0).t_productIDProperty)
                     Assert.Equal(3.5, frmMain.orderTotal)
                     Assert.True(m.xPanel_BarcodeSearch.Location.X > 1000, Till.State())
                 End Sub)
    End Sub

    ''' <summary>Job 22: Open Till on the floor, a reason picked and No Sale: the opening is logged and the drawer kicked.</summary>
    <Fact>
    Public Sub NoSaleLogsTheReasonAndKicksTheDrawer()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Till.Login()
                     Dim jobs = Printouts.LastJob("Receipt")

                     Till.Click(m.btn_show_options)
                     Assert.True(m.xPanel_OpenTill.Location.X < 1000, Till.State())
                     Till.Click(m.btnReasonTill_1)
                     Assert.Equal("Need Change", m.t_till_reason.Text)
                     ' The reason is typed over the preset; it is kept as typed.
                     Dim reason = Db.Unique("Owner's float")
                     m.t_till_reason.Text = reason
                     Till.Click(m.btnNoSale)

                     Assert.True(m.xPanel_OpenTill.Location.X > 1000, Till.State())
                     Assert.Equal(1, Till.Count("select count(*) from tillHistory where t_reason = @p0 and staffName = 'Admin'", reason))
                     ' The drawer hangs off the receipt printer: its kick is a raw job there.
                     Assert.Equal(1, Printouts.JobCount("Receipt", jobs))
                 End Sub)
    End Sub
End Class
