Imports JALRATIX
Imports JALRATIX.My

''' <summary>
''' The till's printer logs and printer status, the SMS to an online order's customer, and a
''' product duplicated in the back office, each from the screen a user works it on.
''' </summary>
Public Class LogsAndProductsTests

    ''' <summary>Runs a CUPS command (the printers are CUPS queues).</summary>
    Private Shared Sub cups(ByVal command As String, ByVal arguments As String)
        Dim info As New ProcessStartInfo(command, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using p As Process = Process.Start(info)
            p.StandardOutput.ReadToEnd()
            p.StandardError.ReadToEnd()
            p.WaitForExit()
        End Using
    End Sub

    ''' <summary>
    ''' A takeaway paid at the till sends its bar ticket; the floor's Printer Logs show it in the
    ''' first box, and its Reprint (confirmed) prints it again on the bar printer.
    ''' </summary>
    <Fact>
    Public Sub KitchenTicketIsLoggedAndReprintedOnItsPrinter()
        Dim name As String = Db.Unique("Log Spritz")
        Dim before = Printouts.Mark()
        Dim again As HashSet(Of String) = Nothing
        Till.Run(Sub()
                     Dim m = Till.Main
                     Db.Ready()
                     Dim spritz = TillData.NewProduct(name, "Log Test", 11)
                     Db.Query("update products set t_sentToPrinter = 0, t_sentToPrinterBar = 1 where t_productID = " & spritz)
                     ' Menu 2, category 5 is homepage column 11.
                     TillData.PutOnButton(spritz, name, 11, 1)
                     Till.ReloadCache()
                     Till.Login()
                     Till.Click(m.btnGetTakeaway)
                     Till.Click(m.btn_left_cat_2)
                     Till.Click(m.btn_cat_5)
                     Till.Tap(m.btn_pro_1)
                     Assert.Equal(11.0, frmMain.orderTotal)
                     Till.Click(m.btnPayTake)
                     Till.Click(m.btn20Dollars)
                     Assert.True(Printouts.WaitFor(before, name.ToUpper()) IsNot Nothing, "no bar ticket printed")
                     Assert.Equal("Bar", Printouts.QueueOf(Printouts.LastFile))

                     Till.Login()
                     Till.Click(m.btnPrinterLogs)
                     Assert.Equal(New Point(15, 20), m.xPanel_PrinterLogs.Location)
                     Assert.Contains(name.ToUpper(), m.lbl_1_PrinterLogs.Text.ToUpper())
                     Assert.Equal("Bar", m.lbl_printer_1_PrinterLogs.Text)
                     again = Printouts.Mark()
                     Till.Answer("frmError", Sub(f) Screens.Press(CType(f, frmError).btnPrintReport))
                     Till.Click(m.btnReprint_1_PrinterLogs)
                     Assert.Contains(Till.Dialogs, Function(d) d.Contains("resend this order to the Bar Printer"))
                     Till.Click(m.btnClose_PrinterLogs)
                     Assert.Equal(New Point(5000, 5000), m.xPanel_PrinterLogs.Location)
                 End Sub)
        Dim text As String = Printouts.WaitFor(again, "Reprinted")
        Assert.True(text IsNot Nothing, "no reprint printed")
        Assert.Equal("Bar", Printouts.QueueOf(Printouts.LastFile))
        Assert.Contains(name.ToUpper(), text.ToUpper())
    End Sub

    ''' <summary>
    ''' A job held on a stopped printer shows that printer's row on the floor; its link opens
    ''' frmPrinterStatus, which names the printer.
    ''' </summary>
    <Fact>
    Public Sub StoppedPrinterIsListedOnTheStatusScreen()
        Dim held As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(held, "held job")
        cups("cupsdisable", "PrinterE")
        Try
            cups("lp", "-d PrinterE """ & held & """")
            Till.Run(Sub()
                         Dim m = Till.Main
                         Till.Login()
                         ' The till checks its printers every few seconds.
                         Assert.True(Till.WaitFor(Function() m.printerStatusLink8.Visible, 25), Till.State())
                         Assert.Equal("PRINTERE", m.printerName_Main.Text)
                         Screens.Follow(m.printerStatusLink8)
                         Till.Pump()
                         Assert.Contains(Till.Dialogs, Function(d) d.StartsWith("frmPrinterStatus") AndAlso d.Contains("Your PRINTERE printer is either offline"))
                     End Sub)
        Finally
            cups("cancel", "-a PrinterE")
            cups("cupsenable", "PrinterE")
            IO.File.Delete(held)
        End Try
    End Sub

    ''' <summary>The online-orders log: the SMS button texts the customer that the order is ready, and marks it texted.</summary>
    <Fact>
    Public Sub OnlineOrderCustomerIsTextedFromTheLog()
        Dim mobile As String = StandIns.NewMobile()
        Dim orderID As Integer
        Try
            Till.Run(Sub() StandIns.AsStore(StandIns.NewStore(), Sub()
                                                                     Dim m = Till.Main
                                                                     Db.Ready()
                                                                     ' The newest online order (the log lists the highest ID first), already printed.
                                                                     orderID = Math.Max(9800000, CInt(Till.Scalar("select isnull(max(onlineOrderID), 0) from onlineOrders"))) + 1
                                                                     Db.Query("insert into onlineOrders (onlineOrderID, customerID, onlineDate, localDate, t_isProcessed, t_isProcessedInStore, t_pickupOrDelivery, t_eta, t_firstname, t_lastname, t_mobile, t_notes, t_delivery_year, t_delivery_month, t_delivery_day) values (" &
                                                                              orderID & ", 0, getdate(), getdate(), 0, 1, 0, 'Pickup at 7:00 PM', 'Sam', 'Ng', '" & mobile & "', '', " & Now.Year & ", " & Now.Month & ", " & Now.Day & ")")
                                                                     Db.Query("insert into onlineOrderItems (onlineOrderID, t_qty, t_product, t_productExtras, t_productPrice, t_productExtrasPrice, t_productID, t_printer0, t_printer1, t_printer2, t_printer3, t_printer4, t_printer5, t_printer6, t_printer7, t_printer8) values (" &
                                                                              orderID & ", 1, 'Pad Thai', '', 15, 0, 0, 1, 0, 0, 0, 0, 0, 0, 0, 0)")
                                                                     Till.Login()
                                                                     Till.Click(m.btnGetTakeaway)
                                                                     Till.Click(m.btnOnlineOrdering)
                                                                     Assert.Equal("Online ID #:" & orderID, m.lbl_inv_1_OnlineLogs.Text)
                                                                     Assert.True(Till.Click(m.btnPrint_1_OnlineLogs), "the SMS button is disabled")
                                                                     Assert.False(m.btnPrint_1_OnlineLogs.Enabled)
                                                                     Till.Click(m.btnClose_OnlineLogs)
                                                                 End Sub))
            Dim sent = StandIns.Outbox().Where(Function(l) l.StartsWith(mobile.Substring(1) & vbTab)).ToList()
            Assert.Single(sent)
            Assert.Equal(mobile.Substring(1) & vbTab & "Your order is now ready for pick up!" & vbTab & "iTakeOutUpdateV1", sent(0))
            Assert.Equal(1, CInt(Db.Query("select t_isProcessed from onlineOrders where onlineOrderID = " & orderID)(0)(0)))
        Finally
            ' The log lists the highest ID first: the order is taken out again for the tests that read box 1.
            Db.Query("delete from onlineOrderItems where onlineOrderID = " & orderID)
            Db.Query("delete from onlineOrders where onlineOrderID = " & orderID)
        End Try
    End Sub

    ''' <summary>
    ''' frmMaintainProduts (Product > Add): a product given a generated barcode is saved, then
    ''' Duplicate makes a copy under a new name with the original's price, category and barcode.
    ''' </summary>
    <Fact>
    Public Sub ProductIsDuplicatedUnderANewName()
        Screens.Run(Sub()
                        Dim back = BackOfficeTests.Enter()
                        Dim name = Db.Unique("Tiramisu")
                        Dim copy = Db.Unique("Tiramisu Large")
                        Screens.Menu(back.AddToolStripMenuItem2)
                        Dim f = Screens.Forms.frmMaintainProduts
                        f.t_product.Text = name
                        f.t_category.Text = "Desserts"
                        f.t_stock.Text = "20"
                        f.t_IncTax_s.Text = "9.5"
                        Screens.Follow(f.lnkGenerate)
                        Dim barcode As String = f.t_barcode.Text
                        Assert.Matches("^\d{7,9}$", barcode)
                        Screens.Press(f.btnSave)
                        Assert.Equal("Added!", f.lblStatus.Text)
                        Assert.True(f.lnkDuplicate.Visible)
                        Screens.Reply(copy)
                        Screens.Follow(f.lnkDuplicate)
                        Screens.WaitFor(Function() Screens.SaidAny("Your product has been duplicated"))
                        Assert.Equal(copy, f.t_product.Text)
                        f.Close()
                        Dim dao As New JALRATIX.DAO.Product.ProductDAOImpl
                        Dim original = dao.getProduct(name, "Product Description Exact", 0, 0).Single()
                        Dim duplicate = dao.getProduct(copy, "Product Description Exact", 0, 0).Single()
                        Assert.NotEqual(original.t_productIDProperty, duplicate.t_productIDProperty)
                        Assert.Equal(9.5, duplicate.t_IncTax_sProperty)
                        Assert.Equal("Desserts", duplicate.t_categoryProperty)
                        Assert.Equal(barcode, duplicate.t_barcodeProperty)
                    End Sub)
    End Sub
End Class
