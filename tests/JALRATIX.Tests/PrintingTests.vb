Imports System.IO
Imports System.IO.Compression
Imports System.Threading
Imports JALRATIX.Common
Imports JALRATIX.My

''' <summary>
''' What the printers put out. Every printer name is a CUPS queue that writes a PDF file to ~/PDF
''' (cups-pdf); a printout is found by a text only it holds, read back with pdftotext, and its
''' queue told by its job number.
''' </summary>
Public Module Printouts
    Private ReadOnly folder As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")

    ''' <summary>The printouts there are now; pass it to WaitFor.</summary>
    Public Function Mark() As HashSet(Of String)
        If Not Directory.Exists(folder) Then Return New HashSet(Of String)
        Return New HashSet(Of String)(Directory.GetFiles(folder, "*.pdf"))
    End Function

    ''' <summary>The text of the first printout made after the mark that holds marker (Nothing after 60 s).</summary>
    Public Function WaitFor(ByVal before As HashSet(Of String), ByVal marker As String) As String
        Dim read As New HashSet(Of String)
        Dim until As Date = Now.AddSeconds(60)
        Do
            If Directory.Exists(folder) Then
                For Each f As String In Directory.GetFiles(folder, "*.pdf")
                    If before.Contains(f) OrElse read.Contains(f) Then Continue For
                    Dim text As String = pdfText(f)
                    If text Is Nothing Then Continue For
                    If text.Contains(marker) Then
                        LastFile = f
                        Return text
                    End If
                    ' A file cups-pdf is still writing may read as part of its text: it is read again until it has stood a while.
                    If (Now - File.GetLastWriteTime(f)).TotalSeconds > 3 Then read.Add(f)
                Next
            End If
            Thread.Sleep(250)
        Loop While Now < until
        Return Nothing
    End Function

    ''' <summary>The first sheet of the workbook the steps save in Documents under the pattern (the workbook is removed).</summary>
    Public Function SavedSheet(ByVal pattern As String, ByVal steps As Action) As String
        Dim documents As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        Dim started As Date = Now.AddSeconds(-1)
        steps()
        Dim workbook As String = If(Directory.Exists(documents), Directory.GetFiles(documents, pattern).Where(Function(f) File.GetLastWriteTime(f) >= started).OrderBy(Function(f) File.GetLastWriteTime(f)).LastOrDefault(), Nothing)
        Assert.True(workbook IsNot Nothing, "no workbook in " & documents)
        Dim unpacked As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        ZipFile.ExtractToDirectory(workbook, unpacked)
        Dim sheet As String = File.ReadAllText(Path.Combine(unpacked, "xl", "worksheets", "sheet1.xml"))
        Directory.Delete(unpacked, True)
        File.Delete(workbook)
        Return sheet
    End Function

    ''' <summary>The file WaitFor found last.</summary>
    Public LastFile As String

    ''' <summary>The CUPS queue that printed the file (cups-pdf names it ...-job_N.pdf).</summary>
    Public Function QueueOf(ByVal file As String) As String
        Dim m = Text.RegularExpressions.Regex.Match(file, "job_(\d+)\.pdf$")
        If Not m.Success Then Return ""
        Dim jobs As String = run("lpstat", "-W all -o")
        For Each line As String In jobs.Split(ControlChars.Lf)
            Dim id As String = line.Split(" "c)(0)
            If id.EndsWith("-" & m.Groups(1).Value) Then Return id.Substring(0, id.Length - m.Groups(1).Value.Length - 1)
        Next
        Return ""
    End Function

    ''' <summary>The queue's jobs numbered above after (CUPS keeps only its latest jobs, so older ones drop out of a count).</summary>
    Public Function JobCount(ByVal queue As String, Optional ByVal after As Integer = 0) As Integer
        Return jobNumbers(queue).Where(Function(n) n > after).Count()
    End Function

    Public Function LastJob(ByVal queue As String) As Integer
        Return jobNumbers(queue).DefaultIfEmpty(0).Max()
    End Function

    Private Function jobNumbers(ByVal queue As String) As List(Of Integer)
        Return run("lpstat", "-W all -o " & queue).Split(ControlChars.Lf).Where(Function(l) l.StartsWith(queue & "-")).
            Select(Function(l) CInt(l.Split(" "c)(0).Substring(queue.Length + 1))).ToList()
    End Function

    Private Function pdfText(ByVal file As String) As String
        Dim text As String = run("pdftotext", "-layout """ & file & """ -")
        If text Is Nothing Then Return Nothing
        ' pdftotext turns ff, fi, fl, ffi and ffl into their ligatures.
        Return text.Replace(ChrW(&HFB00), "ff").Replace(ChrW(&HFB01), "fi").Replace(ChrW(&HFB02), "fl").Replace(ChrW(&HFB03), "ffi").Replace(ChrW(&HFB04), "ffl")
    End Function

    ''' <summary>The program's output, or Nothing when it failed.</summary>
    Private Function run(ByVal program As String, ByVal arguments As String) As String
        Dim info As New ProcessStartInfo(program, arguments)
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.StandardOutputEncoding = Text.Encoding.UTF8
        info.RedirectStandardError = True
        Using p As Process = Process.Start(info)
            Dim output As String = p.StandardOutput.ReadToEnd()
            p.StandardError.ReadToEnd()
            p.WaitForExit()
            If p.ExitCode <> 0 Then Return Nothing
            Return output
        End Using
    End Function
End Module

''' <summary>
''' The jobs that end in a printout or an export - a receipt, a kitchen ticket, a sales
''' report and an Excel export - each read back from the file produced.
''' </summary>
Public Class PrintingTests

    ''' <summary>A product as the product screen saves it; bar sends it to the bar printer.</summary>
    Friend Shared Function NewProduct(ByVal name As String, ByVal category As String, ByVal price As Double, Optional ByVal bar As Integer = 0) As Integer
        Dim dao As New DAO.Product.ProductDAOImpl
        dao.addProduct(New DTO.Product.productDTO With {.t_productProperty = name, .t_product_longProperty = name, .t_barcodeProperty = "",
            .t_line1Property = "", .t_line2Property = "", .t_categoryProperty = category, .t_locationProperty = "", .t_pictureProperty = "",
            .t_stockProperty = 50, .t_Tax_sProperty = 10, .t_IncTax_sProperty = price, .t_ExTax_sProperty = Math.Round(price / 1.1, 2),
            .t_halfProperty = "0", .t_sentToPrinterProperty = 1 - bar, .T_sentToPrinterBarProperty = bar}, "")
        Return dao.getProduct(name, "Product Description Exact", 0, 0).Single().t_productIDProperty
    End Function

    ''' <summary>A paid order of qty of the product as frmMain.processOrder writes it: header, line, cash payment.</summary>
    Friend Shared Function NewOrder(ByVal notes As String, ByVal productID As Integer, ByVal name As String, ByVal price As Double, ByVal qty As Integer) As Integer
        Dim dao As New DAO.Order.orderDAOImpl
        Dim id As Integer = dao.createOrder(New DTO.Order.orderDTO With {.t_customerProperty = "Cash Sale", .t_customerIDProperty = 1000, .t_staffProperty = 1,
            .t_staffStringProperty = "Admin", .t_soldTo1Property = "Cash Sale", .t_soldTo2Property = "", .t_soldTo3Property = "", .t_deliveredTo1Property = "",
            .t_deliveredTo2Property = "", .t_deliveredTo3Property = "", .t_orderNotesProperty = notes, .t_gstProperty = Math.Round(price * qty / 11, 2),
            .t_discountProperty = 0, .t_orderTotalProperty = price * qty, .t_givenProperty = price * qty, .t_changeProperty = 0, .NumberOfPeopleProperty = 1, .t_showProperty = 1})
        Dim item As New DTO.Order.orderItemsDTO With {.t_orderIDProperty = id, .t_productIDProperty = productID, .t_dscaProperty = name,
            .t_amtaProperty = price / 1.1 * qty, .t_qanaProperty = qty, .t_taxProperty = 10}
        dao.createOrderItems(New List(Of DTO.Order.orderItemsDTO) From {item}, New List(Of DTO.Order.orderItemsDTO) From {item})
        dao.addPayment(New DTO.Order.paymentDTO With {.t_orderIDProperty = id, .t_paymentMethodProperty = "Cash", .paidProperty = price * qty, .t_datePaidProperty = Now}, "")
        Return id
    End Function

    ''' <summary>After a cash sale the till opens the drawer and prints the receipt (frmMain.openMeLogin).</summary>
    <Fact>
    Public Sub ReceiptPrintsOnTheReceiptPrinter()
        Dim name As String = Db.Unique("Receipt Mocha")
        Dim jobs As Integer
        Dim before = Printouts.Mark()
        Till.Run(Sub()
                     Db.Ready()
                     Dim orderID = NewOrder("TAKEAWAY: 100", NewProduct(name, "Coffee", 5.5), name, 5.5, 3)
                     Dim paymentMethod As String = New DAO.Order.orderDAOImpl().getPaymentMethod(orderID, 1)
                     doPrint.printReceipt_DTO = mainFunctions.printSmallReceipt(orderID, paymentMethod, "", 0)
                     jobs = Printouts.LastJob("Receipt")
                     mainFunctions.opendrawer()
                     doPrint.printReceipt()
                 End Sub)
        ' The drawer's kick and the receipt both went to the receipt printer.
        Assert.Equal(2, Printouts.JobCount("Receipt", jobs))
        Dim text As String = Printouts.WaitFor(before, name)
        Assert.True(text IsNot Nothing, "no receipt printed")
        Assert.Equal("Receipt", Printouts.QueueOf(Printouts.LastFile))
        Assert.Contains("3x " & name, text)
        Assert.Contains("$16.50", text)
        Assert.Contains("TOTAL (inc GST): $16.50", text)
    End Sub

    ''' <summary>A drink sent to the bar: its ticket prints on the bar printer (frmMain.openMeLogin, printer 1).</summary>
    <Fact>
    Public Sub KitchenTicketPrintsOnTheBarPrinter()
        Dim name As String = Db.Unique("Bar Spritz")
        Dim before = Printouts.Mark()
        Till.Run(Sub()
                     Db.Ready()
                     Dim orderID = NewOrder("TABLE: 7", NewProduct(name, "Drinks", 9, 1), name, 9, 2)
                     doPrint.printReceipt_DTO = mainFunctions.printSmallReceiptNetwork(1, orderID, "Customer Paid: $18.00", "", 0, 0)
                     doPrint.printReceipt_Kitchen(1)
                 End Sub)
        ' The kitchen reads its tickets in capitals.
        Dim text As String = Printouts.WaitFor(before, name.ToUpper())
        Assert.True(text IsNot Nothing, "no bar ticket printed")
        Assert.Equal("Bar", Printouts.QueueOf(Printouts.LastFile))
        Assert.Contains("2X " & name.ToUpper(), text)
    End Sub
    ''' <summary>A ticket for a printer the machine does not have: the till says the order may not have printed, and logs why.</summary>
    <Fact>
    Public Sub KitchenTicketForAMissingPrinterIsReported()
        Dim name As String = Db.Unique("Lost Negroni")
        Dim since As Integer
        Dim said As New List(Of String)
        Till.Run(Sub()
                     Db.Ready()
                     since = Db.LastError()
                     Dim orderID = NewOrder("TABLE: 8", NewProduct(name, "Drinks", 12, 1), name, 12, 1)
                     Dim bar As String = Constants.optionsDTO.T_sentToPrinterBarProperty
                     Constants.optionsDTO.T_sentToPrinterBarProperty = "Bar Upstairs"
                     Try
                         doPrint.printReceipt_DTO = mainFunctions.printSmallReceiptNetwork(1, orderID, "Customer Paid: $12.00", "", 0, 0)
                         doPrint.printReceipt_Kitchen(1)
                         Till.Pump()
                         said.AddRange(Till.Dialogs)
                     Finally
                         Constants.optionsDTO.T_sentToPrinterBarProperty = bar
                     End Try
                 End Sub)
        Assert.Contains(said, Function(d) d.StartsWith("frmError") AndAlso d.Contains("critical printing error"))
        Assert.Contains("KITCHEN PRINTING ERROR: Invalid printer specified: Bar Upstairs", Db.ErrorsSince(since))
    End Sub

    ''' <summary>frmReports: today's product sales report opens in the report viewer, whose Print button prints it.</summary>
    <Fact>
    Public Sub SalesReportPrintsFromTheReportViewer()
        Dim name As String = Db.Unique("Report Chai")
        Dim before = Printouts.Mark()
        Dim shown As String = Nothing
        Till.Run(Sub()
                     Db.Ready()
                     NewOrder("TAKEAWAY: 100", NewProduct(name, "Tea", 4.5), name, 4.5, 4)
                     Dim reports = MyProject.Forms.frmReports
                     reports.Show()
                     Till.Click(reports.btn_report_product)
                     Dim printIt As EventHandler = Sub(sender As Object, e As EventArgs)
                                                       If Not CType(sender, Form).Visible Then Return
                                                       Dim viewer = CType(sender, printController).CrystalReportViewer1
                                                       shown = CType(viewer.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument).ReportText
                                                       viewer.PrintReport()
                                                   End Sub
                     AddHandler MyProject.Forms.printController.VisibleChanged, printIt
                     Try
                         Till.Click(reports.bt_export_pdf)
                     Finally
                         RemoveHandler MyProject.Forms.printController.VisibleChanged, printIt
                         reports.Close()
                     End Try
                 End Sub)
        Assert.True(shown IsNot Nothing, "the report viewer did not open")
        Assert.Contains(name, shown)
        Dim text As String = Printouts.WaitFor(before, name)
        Assert.True(text IsNot Nothing, "no sales report printed")
        Assert.Contains("Sales Report", text)
    End Sub

    ''' <summary>frmReports: today's product sales exported to Excel (clsExcelReport.openExcelReport) make a workbook in Documents.</summary>
    <Fact>
    Public Sub SalesExportMakesAWorkbook()
        Dim name As String = Db.Unique("Export Bagel")
        Dim sheet As String = Nothing
        Till.Run(Sub()
                     Db.Ready()
                     NewOrder("TAKEAWAY: 100", NewProduct(name, "Bakery", 6), name, 6, 2)
                     Dim reports = MyProject.Forms.frmReports
                     reports.Show()
                     Try
                         Till.Click(reports.btn_report_product)
                         sheet = Printouts.SavedSheet("frmReports_dgSales_*.xlsx", Sub() Till.Click(reports.bt_export_excel))
                     Finally
                         reports.Close()
                     End Try
                 End Sub)
        Assert.Contains(">Product<", sheet)
        Assert.Contains(">Gross_Sales<", sheet)
        Assert.Contains(">" & name & "<", sheet)
    End Sub
    ''' <summary>frmReports: a second report opened in the same session shows its own figures, not the first report's.</summary>
    <Fact>
    Public Sub EachReportOpensWithItsOwnFigures()
        Dim shown As New List(Of String)
        Till.Run(Sub()
                     Db.Ready()
                     Dim reports = MyProject.Forms.frmReports
                     reports.Show()
                     Dim keep As EventHandler = Sub(sender As Object, e As EventArgs)
                                                    If Not CType(sender, Form).Visible Then Return
                                                    shown.Add(CType(CType(sender, printController).CrystalReportViewer1.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument).ReportText)
                                                End Sub
                     AddHandler MyProject.Forms.printController.VisibleChanged, keep
                     Try
                         Till.Click(reports.btn_report_product)
                         Till.Click(reports.bt_export_pdf)
                         Till.Click(reports.btn_report_payment)
                         Till.Click(reports.bt_export_pdf)
                     Finally
                         RemoveHandler MyProject.Forms.printController.VisibleChanged, keep
                         reports.Close()
                     End Try
                 End Sub)
        Assert.Equal(2, shown.Count)
        Assert.StartsWith("Sales Report", shown(0))
        Assert.StartsWith("Payment Type Report", shown(1))
    End Sub

    ''' <summary>frmReports, Driver report on the receipt printer: each order in the range prints with its total and date.</summary>
    <Fact>
    Public Sub DriverReportPrintsEachOrderWithItsDate()
        Dim name As String = Db.Unique("Driver Dal")
        Dim orderID As Integer
        Dim before = Printouts.Mark()
        Till.Run(Sub()
                     Db.Ready()
                     orderID = NewOrder("TAKEAWAY: 100", NewProduct(name, "Curry", 12), name, 12, 1)
                     ' Alone in the report's range: today's first minute.
                     Db.Query("update orders set t_date = '" & Now.Date.AddSeconds(30).ToString("M/d/yyyy h:mm:ss tt", Globalization.CultureInfo.InvariantCulture) & "' where t_orderID = " & orderID)
                     Dim reports = MyProject.Forms.frmReports
                     reports.Show()
                     Try
                         Till.Click(reports.btn_report_driver)
                         reports.cboHr2.SelectedIndex = 0
                         Till.Click(reports.bt_export_r)
                     Finally
                         reports.Close()
                     End Try
                 End Sub)
        Dim text As String = Printouts.WaitFor(before, "Order ID: " & orderID & ",")
        Assert.True(text IsNot Nothing, "no driver report printed")
        Assert.Contains("Order ID: " & orderID & ", Total: $12.00, Date: " & Now.ToString("dd MMM, yyyy"), text)
    End Sub

    ''' <summary>frmReports, Product report on the receipt printer for one category: a product named with an apostrophe prints as it is stored.</summary>
    <Fact>
    Public Sub ProductReportPrintsAnApostropheAsStored()
        Dim marker As String = Db.Unique("Scone")
        Dim category As String = Db.Unique("Baker")
        Dim before = Printouts.Mark()
        Till.Run(Sub()
                     Db.Ready()
                     NewOrder("TAKEAWAY: 100", NewProduct("Joe's " & marker, category, 4), "Joe's " & marker, 4, 1)
                     Dim reports = MyProject.Forms.frmReports
                     reports.Show()
                     Try
                         Till.Click(reports.btn_report_product_r)
                         Till.Answer("frmSelectReportCategory", Sub(f)
                                                                      Dim picker = CType(f, JALRATIX.frmSelectReportCategory)
                                                                      picker.cboCategory.SelectedItem = category
                                                                      Screens.Press(picker.btnOK)
                                                                  End Sub)
                         Till.Click(reports.bt_export_r)
                     Finally
                         reports.Close()
                     End Try
                 End Sub)
        Dim text As String = Printouts.WaitFor(before, marker)
        Assert.True(text IsNot Nothing, "no product report printed")
        Assert.Contains("Joe's " & marker, text)
    End Sub

    ''' <summary>The kitchen ticket's courses (mainFunctions.formatKitchenPrinter): a dish whose name only holds a banquet's name stays on the ticket.</summary>
    <Fact>
    Public Sub KitchenTicketKeepsADishNamedAfterABanquet()
        Dim lines As List(Of DTO.Product.cartDTO) = Nothing
        Till.Run(Sub()
                     Dim cart As New List(Of DTO.Product.cartDTO) From {
                         New DTO.Product.cartDTO With {.t_productProperty = "Downtown Banquet Dips", .t_qtyProperty = 2, .t_itemCategoryProperty = 1}}
                     lines = mainFunctions.formatKitchenPrinter(cart)
                 End Sub)
        Assert.Contains(lines, Function(l) l.t_productProperty = "Downtown Banquet Dips" AndAlso l.t_qtyProperty = 2)
    End Sub
End Class
