' Shows or prints Crystal Reports documents in a viewer form, picking which one from the shared
' formNumber when the form loads. Callers must fill the matching shared list or value before the
' form loads, because Load reads them once. Order lists feed receipts and kitchen tickets, report
' lists feed the stock, sales, payment-type, customer and chef reports, and a string list feeds
' the till balance. The viewer-only branches leave the report on screen. The till balance and
' ticket branches send the report straight to a printer: ticket branches then close the form, and
' the till balance closes it only on success.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports JALRATIX.DTO.Printing
Imports JALRATIX.DTO.Ingredients
''' <summary>
''' All inputs are Shared, so they outlive each form instance, and this code never clears them; a
''' list from an earlier print stays until a caller replaces it.
''' </summary>
Public Class printController
    ''' <summary>
    ''' Only element 0 supplies the formula texts for the customer receipt (formNumber 1), although
    ''' the whole list is bound as the data source.
    ''' </summary>
    Public Shared receiptToPrint As New List(Of printOrderSmallDTO)
    ''' <summary>
    ''' Feeds every kitchen or bar ticket branch (9, 11, 12, 14, 17); an empty list, or an empty
    ''' first TheLineProperty, means nothing is printed.
    ''' </summary>
    Public Shared receiptToPrintNetwork As New List(Of printOrderSmallDTO)
    Public Shared stockDTO As New List(Of printStockReportDTO)
    ''' <summary>
    ''' Reference date for the stock report's three month headers; it must be at least three months
    ''' past DateTime.MinValue, the value New DateTime gives it, or AddMonths throws.
    ''' </summary>
    Public Shared stockFromDate As New DateTime
    ''' <summary>
    ''' Shared by the sales report (5) and the customer report (15), which bind the same list to
    ''' different layouts.
    ''' </summary>
    Public Shared saleDTO As New List(Of printSalesReportDTO)
    Public Shared paymentTypeDTO As New List(Of printPaymentTypeReportDTO)
    Public Shared printDTO As New List(Of printTillBalanceDTO)
    ''' <summary>
    ''' Selects the branch in Load; a value with no branch, such as 2 or 13, leaves the viewer
    ''' empty.
    ''' </summary>
    Public Shared formNumber As Integer
    Public Shared orderID As Integer
    ''' <summary>
    ''' The till balance branch reads exactly indexes 0 to 7, so it needs at least eight strings.
    ''' </summary>
    Public Shared receiptToPrintTill As New List(Of String)
    Public Shared chefsReport As New List(Of chefReportDTO)
    ''' <summary>
    ''' Read only by branch 14, where values 2 to 8 choose a configured printer.
    ''' </summary>
    Public Shared printerID As Integer = 0
    ''' <summary>
    ''' Read only by branch 9: 1 chooses the bar printer, 2 the pizza printer, and any other value
    ''' the default printer.
    ''' </summary>
    Public Shared printerIDForAway As Integer
    ''' <summary>
    ''' Pressing Escape closes the form; setting Handled stops the key from being processed further.
    ''' </summary>
    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Builds the report for the current formNumber, binds its data, and fills text objects and
    ''' formula fields by name or index. These names and indexes must match the report layouts or
    ''' the lookups fail.
    ''' </summary>
    Private Sub printController_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Created for every branch, but only the till balance branch loads a file into it; the
        ' close handler disposes it either way.
        Dim crReportDocument As ReportDocument = New ReportDocument
        ' The viewer's source is cleared before the shown report is disposed, so the viewer never
        ' keeps a disposed report. TryCast yields Nothing when no report was shown, and the
        ' Dispose call is then skipped.
        AddHandler Me.FormClosed, Sub(s As Object, a As System.Windows.Forms.FormClosedEventArgs)
                                      Dim shown As IDisposable = TryCast(CrystalReportViewer1.ReportSource, IDisposable)
                                      CrystalReportViewer1.ReportSource = Nothing
                                      If shown IsNot Nothing Then shown.Dispose()
                                      crReportDocument.Dispose()
                                  End Sub
        ' Customer receipt. Any exception in this block is swallowed, so the viewer shows whatever
        ' was set before the failing step.
        If formNumber = 1 Then
            Try
                Dim Receipt As New printOrderSmall
                ' The data source is bound before the report goes to the viewer and before its
                ' formulas are set.
                Receipt.SetDataSource(receiptToPrint)
                CrystalReportViewer1.ReportSource = Receipt
                Dim linesText As TextObject = Receipt.ReportDefinition.ReportObjects("txt7")
                ' This builds a Crystal string literal: it wraps the text in single quotes. The
                ' item lines come with their quotes already doubled (printSmallReceipt), as
                ' doPrint.superFastReceiptPrint takes them. VB strings have no
                ' escapes, so "\r\n" matches the four literal characters, which are replaced by a
                ' chr(10) join.
                Receipt.DataDefinition.FormulaFields.Item(1).Text = "'" + receiptToPrint.Item(0).TheLineProperty.Replace("\r\n", "' + chr(10) + '") + "'"


                Dim mq As TextObject = Receipt.ReportDefinition.ReportObjects("txt15")
                ' The price column goes into formula 0 with quotes doubled. For example,
                ' Joe's\r\n2.50 typed as literal characters becomes 'Joe''s' + chr(10) + '2.50', a
                ' valid Crystal string expression that spans two lines.
                Receipt.DataDefinition.FormulaFields.Item(0).Text = "'" + receiptToPrint.Item(0).TheLinePriceProperty.Replace("'", "''").Replace("\r\n", "' + chr(10) + '") + "'"
                Dim bottomStr As String = String.Empty
                ' The footer formula gets empty text when the business name contains the checked
                ' word in any letter case. Otherwise it gets the fixed credit line.
                If Common.Constants.invoiceDTO.t_businessNameProperty.ToString.ToUpper.Contains("CALLAVIA") Then
                    bottomStr = ""
                Else
                    bottomStr = "POS System by www.pos-vendor.example"
                End If

                Dim base1 As TextObject = Receipt.ReportDefinition.ReportObjects("Text1")
                ' An empty footer still yields the valid literal '' (two quote marks), so the
                ' formula never lacks a value.
                Receipt.DataDefinition.FormulaFields.Item(3).Text = "'" + bottomStr.Replace("'", "''").Replace("\r\n", "' + chr(10) + '") + "'"
                ' An inner Try, so a failure with the docket text or its objects leaves the other
                ' formulas already set in place.
                Try
                    Dim wRec As FieldObject = Receipt.ReportDefinition.ReportObjects("t_dockerOffer")
                    Receipt.DataDefinition.FormulaFields.Item(2).Text = "'" + receiptToPrint.First.t_docketInformationProperty.Replace("'", "''").Replace("\r\n", "' + chr(10) + '") + "'"
                    ' When the first row says the line is not visible, the separator line and the
                    ' docket field are collapsed to zero width. The docket text is still assigned,
                    ' but the field no longer shows it.
                    If receiptToPrint(0).t_lineVisibleProperty = 0 Then


                        Dim LineR As LineObject = Receipt.ReportDefinition.ReportObjects("Line1")
                        LineR.Right = 0
                        wRec.Width = 0
                    End If
                Catch ex As Exception

                End Try
            Catch ex As Exception

            End Try
        ElseIf formNumber = 4 Then
            Dim Receipt As New stockReport
            Receipt.SetDataSource(stockDTO)
            CrystalReportViewer1.ReportSource = Receipt
            Dim T1 As TextObject = Receipt.ReportDefinition.ReportObjects("Text22")
            Dim T2 As TextObject = Receipt.ReportDefinition.ReportObjects("Text23")
            Dim T3 As TextObject = Receipt.ReportDefinition.ReportObjects("Text24")
            ' Header months are the three months before stockFromDate, oldest first. A from-date
            ' in February gives November, December and January, each paired with its own year.
            Dim D1 As Date = stockFromDate.AddMonths(-3)
            Dim D2 As Date = stockFromDate.AddMonths(-2)
            Dim D3 As Date = stockFromDate.AddMonths(-1)
            ' MonthName with True gives the abbreviated name. Substring(2, 2) keeps the last two
            ' digits of a four-digit year, so the year 2023 becomes "23".
            T1.Text = MonthName(DateAndTime.Month(D1), True) & " " & Year(D1).ToString.Substring(2, 2)
            T2.Text = MonthName(DateAndTime.Month(D2), True) & " " & Year(D2).ToString.Substring(2, 2)
            T3.Text = MonthName(DateAndTime.Month(D3), True) & " " & Year(D3).ToString.Substring(2, 2)
        ElseIf formNumber = 5 Then
            ' Sales report, shown only in the viewer with no extra formatting.
            Dim Receipt As New salesReport
            Receipt.SetDataSource(saleDTO)
            CrystalReportViewer1.ReportSource = Receipt
        Else
            If formNumber = 8 Then
                Try
                    Dim srcFileName As String = ""
                    ' A relative path, resolved against the process's current working directory
                    ' rather than the executable's folder.
                    srcFileName = ".rpt/printTillBalance_Receipt.rpt"
                    If Not System.IO.File.Exists(srcFileName) Then
                        ' This exception is caught below and its message shown; a missing file
                        ' leaves the window open and empty.
                        Throw New Exception("Unable to locate report file:" & Chr(13) & Chr(10) & srcFileName)
                    End If
                    ' The report is loaded from disk rather than built from a typed class, so its
                    ' objects are looked up only at run time.
                    crReportDocument.Load(srcFileName)
                    ' Refresh, close and group tree buttons are hidden for this branch.
                    CrystalReportViewer1.ShowRefreshButton = False
                    CrystalReportViewer1.ShowCloseButton = False
                    CrystalReportViewer1.ShowGroupTreeButton = False
                    CrystalReportViewer1.ReportSource = crReportDocument

                    Dim t0 As TextObject = crReportDocument.ReportDefinition.ReportObjects("txt0")
                    ' Strings 0 to 5 go into text objects txt0 to txt5 in order. A list shorter
                    ' than eight throws here or below, and the catch shows the message.
                    t0.Text = receiptToPrintTill.Item(0)

                    Dim t1 As TextObject = crReportDocument.ReportDefinition.ReportObjects("txt1")
                    t1.Text = receiptToPrintTill.Item(1)

                    Dim t2 As TextObject = crReportDocument.ReportDefinition.ReportObjects("txt2")
                    t2.Text = receiptToPrintTill.Item(2)

                    Dim t3 As TextObject = crReportDocument.ReportDefinition.ReportObjects("txt3")
                    t3.Text = receiptToPrintTill.Item(3)

                    Dim t4 As TextObject = crReportDocument.ReportDefinition.ReportObjects("txt4")
                    t4.Text = receiptToPrintTill.Item(4)

                    Dim t5 As TextObject = crReportDocument.ReportDefinition.ReportObjects("txt5")
                    t5.Text = receiptToPrintTill.Item(5)

                    Dim T6 As TextObject = crReportDocument.ReportDefinition.ReportObjects("txt6")

                    ' String 6 goes into formula 1 and string 7 into formula 0, the reverse of
                    ' their list order. Both get the same quote doubling and line-break joining as
                    ' the receipt.
                    crReportDocument.DataDefinition.FormulaFields.Item(1).Text = "'" + receiptToPrintTill.Item(6).Replace("'", "''").Replace("\r\n", "' + chr(10) + '") + "'"

                    Dim mq As TextObject = crReportDocument.ReportDefinition.ReportObjects("txt7")

                    crReportDocument.DataDefinition.FormulaFields.Item(0).Text = "'" + receiptToPrintTill.Item(7).Replace("'", "''").Replace("\r\n", "' + chr(10) + '") + "'"
                    ' One uncollated copy goes to the report's printer. The form closes only when
                    ' printing succeeds, so after an error the window stays open with the message
                    ' shown.
                    crReportDocument.PrintToPrinter(1, False, 0, 5)
                    Me.Close()
                Catch ex As Exception
                    MessageBox.Show("Error while trying to print the till balance: " + ex.Message)
                End Try
            ElseIf formNumber = 9 Then 'print breakfast order for kitchen / bar
                Try
                    ' Both guards must pass to print. Otherwise the branch does nothing and falls
                    ' through to Close.
                    If receiptToPrintNetwork.Count > 0 Then
                        If Not receiptToPrintNetwork(0).TheLineProperty = "" Then

                            Dim KitchenReceipt As New printOrderSmallKitchen
                            KitchenReceipt.SetDataSource(receiptToPrintNetwork)
                            CrystalReportViewer1.ReportSource = KitchenReceipt
                            Dim linesText As TextObject = KitchenReceipt.ReportDefinition.ReportObjects("txt7")

                            ' Unlike the customer receipt, ticket lines are quote-doubled here, so
                            ' they must arrive without doubled quotes.
                            KitchenReceipt.DataDefinition.FormulaFields.Item(1).Text = "'" + receiptToPrintNetwork.Item(0).TheLineProperty.Replace("'", "''").Replace("\r\n", "' + chr(10) + '") + "'"

                            Try
                                ' The printer name comes from the shared options object; an empty
                                ' or unknown name makes PrintToPrinter throw, which the inner
                                ' catch reports.
                                If printerIDForAway = 1 Then
                                    KitchenReceipt.PrintOptions.PrinterName = Common.Constants.optionsDTO.T_sentToPrinterBarProperty
                                    KitchenReceipt.PrintToPrinter(1, False, 0, 0)
                                ElseIf printerIDForAway = 2 Then
                                    KitchenReceipt.PrintOptions.PrinterName = Common.Constants.optionsDTO.T_sentToPrinterPizzaProperty
                                    KitchenReceipt.PrintToPrinter(1, False, 0, 0)
                                Else
                                    KitchenReceipt.PrintOptions.PrinterName = Common.Constants.optionsDTO.T_printerNameProperty 'the default printer
                                    KitchenReceipt.PrintToPrinter(1, False, 0, 0)
                                End If

                            Catch ex As Exception
                                MessageBox.Show("Error while trying to print to your 2nd Printer: " + ex.Message + vbCrLf + vbCrLf + "Make sure that Printer: (" + Common.Constants.optionsDTO.T_printerNameProperty + ") exists in your Control Panel and that its name is spelled correctly!")
                            End Try
                        End If
                    End If
                Catch ex As Exception
                    MessageBox.Show("Error while trying to print to your 2nd Printer (error 14222): " + ex.Message)
                End Try
                ' The form closes whether printing succeeded, failed or was skipped, so these
                ' ticket branches never leave a window open.
                Me.Close()
            ElseIf formNumber = 10 Then 'Sales report, who has paid what method
                Dim aReceipt As New paymentTypeReport
                aReceipt.SetDataSource(paymentTypeDTO)
                CrystalReportViewer1.ReportSource = aReceipt
            ElseIf formNumber = 11 Then 'print bar order
                Try
                    If receiptToPrintNetwork.Count > 0 Then
                        If Not receiptToPrintNetwork(0).TheLineProperty = "" Then
                            ' Bar ticket: the same kitchen layout and formula as branch 9, but
                            ' always sent to the bar printer.
                            Dim barReceipt As New printOrderSmallKitchen
                            barReceipt.SetDataSource(receiptToPrintNetwork)
                            CrystalReportViewer1.ReportSource = barReceipt
                            Dim linesText As TextObject = barReceipt.ReportDefinition.ReportObjects("txt7")
                            barReceipt.DataDefinition.FormulaFields.Item(1).Text = "'" + receiptToPrintNetwork.Item(0).TheLineProperty.Replace("'", "''").Replace("\r\n", "' + chr(10) + '") + "'"
                            Try
                                barReceipt.PrintOptions.PrinterName = Common.Constants.optionsDTO.T_sentToPrinterBarProperty
                                ' Page arguments 0 and 2, unlike the 0 and 0 used by branches 9,
                                ' 14 and 17.
                                barReceipt.PrintToPrinter(1, False, 0, 2)
                            Catch ex As Exception
                                MessageBox.Show("Error while trying to print to your 2nd Printer: " + ex.Message + vbCrLf + vbCrLf + "Make sure that Printer: (" + Common.Constants.optionsDTO.T_printerNameProperty + ") exists in your Control Panel and that its name is spelled correctly!")
                            End Try
                        End If
                    End If
                Catch ex As Exception
                    MessageBox.Show("Error while trying to print to your 2nd Printer (error 14222): " + ex.Message)
                End Try
                Me.Close()
            ElseIf formNumber = 12 Then 'print pizza order
                Try
                    If receiptToPrintNetwork.Count > 0 Then
                        If Not receiptToPrintNetwork(0).TheLineProperty = "" Then
                            ' Pizza ticket: identical to the bar branch except for the printer
                            ' option it reads.
                            Dim barReceipt As New printOrderSmallKitchen
                            barReceipt.SetDataSource(receiptToPrintNetwork)
                            CrystalReportViewer1.ReportSource = barReceipt
                            Dim linesText As TextObject = barReceipt.ReportDefinition.ReportObjects("txt7")
                            barReceipt.DataDefinition.FormulaFields.Item(1).Text = "'" + receiptToPrintNetwork.Item(0).TheLineProperty.Replace("'", "''").Replace("\r\n", "' + chr(10) + '") + "'"
                            Try
                                barReceipt.PrintOptions.PrinterName = Common.Constants.optionsDTO.T_sentToPrinterPizzaProperty
                                barReceipt.PrintToPrinter(1, False, 0, 2)
                            Catch ex As Exception
                                MessageBox.Show("Error while trying to print to your 2nd Printer: " + ex.Message + vbCrLf + vbCrLf + "Make sure that Printer: (" + Common.Constants.optionsDTO.T_printerNameProperty + ") exists in your Control Panel and that its name is spelled correctly!")
                            End Try
                        End If
                    End If
                Catch ex As Exception
                    MessageBox.Show("Error while trying to print to your 2nd Printer (error 14222): " + ex.Message)
                End Try
                Me.Close()
            ElseIf formNumber = 14 Then 'print pool bar order
                Try
                    If receiptToPrintNetwork.Count > 0 Then
                        If Not receiptToPrintNetwork(0).TheLineProperty = "" Then
                            Dim barReceipt As New printOrderSmallKitchen
                            barReceipt.SetDataSource(receiptToPrintNetwork)
                            CrystalReportViewer1.ReportSource = barReceipt
                            Dim linesText As TextObject = barReceipt.ReportDefinition.ReportObjects("txt7")
                            barReceipt.DataDefinition.FormulaFields.Item(1).Text = "'" + receiptToPrintNetwork.Item(0).TheLineProperty.Replace("'", "''").Replace("\r\n", "' + chr(10) + '") + "'"
                            Try
                                ' printerID 2 to 8 each map to one configured printer. Any other
                                ' value, including the default 0, leaves the printer name as the
                                ' report carries it.
                                If printerID = 2 Then
                                    barReceipt.PrintOptions.PrinterName = Common.Constants.optionsDTO.T_sentToPrinterBarProperty
                                ElseIf printerID = 3 Then
                                    barReceipt.PrintOptions.PrinterName = Common.Constants.optionsDTO.T_sentToPrinterPizzaProperty
                                ElseIf printerID = 4 Then
                                    barReceipt.PrintOptions.PrinterName = Common.Constants.optionsDTO.t_printerAProperty
                                ElseIf printerID = 5 Then
                                    barReceipt.PrintOptions.PrinterName = Common.Constants.optionsDTO.t_printerBProperty
                                ElseIf printerID = 6 Then
                                    barReceipt.PrintOptions.PrinterName = Common.Constants.optionsDTO.t_printerCProperty
                                ElseIf printerID = 7 Then
                                    barReceipt.PrintOptions.PrinterName = Common.Constants.optionsDTO.t_printerDProperty
                                ElseIf printerID = 8 Then
                                    barReceipt.PrintOptions.PrinterName = Common.Constants.optionsDTO.t_printerEProperty
                                End If

                                ' The report prints even when no printerID matched, so it then
                                ' goes to whatever printer the report already names.
                                barReceipt.PrintToPrinter(1, False, 0, 0)
                            Catch ex As Exception
                                MessageBox.Show("Error while trying to print to your 2nd Printer: " + ex.Message + vbCrLf + vbCrLf + "Make sure that Printer: (" + Common.Constants.optionsDTO.T_printerNameProperty + ") exists in your Control Panel and that its name is spelled correctly!")
                            End Try
                        End If
                    End If
                Catch ex As Exception
                    MessageBox.Show("Error while trying to print to your 2nd Printer (error 14222): " + ex.Message)
                End Try
                Me.Close()
            ElseIf formNumber = 15 Then 'Customer Sales
                ' Customer report, bound to the same saleDTO list as the sales report.
                Dim Receipt As New customerReport
                Receipt.SetDataSource(saleDTO)
                CrystalReportViewer1.ReportSource = Receipt
            ElseIf formNumber = 16 Then 'Chef Sales
                ' The local variable shares its name with the shared chefsReport field; the New
                ' creates the report class, and SetDataSource passes the shared list.
                Dim Receipt As New chefsReport
                Receipt.SetDataSource(chefsReport)
                CrystalReportViewer1.ReportSource = Receipt
            ElseIf formNumber = 17 Then 'print new pizza order type for kitchen / bar
                Try
                    If receiptToPrintNetwork.Count > 0 Then
                        If Not receiptToPrintNetwork(0).TheLineProperty = "" Then
                            ' New pizza order type: the same steps as the bar branch, sent to the
                            ' bar printer, with page arguments 0 and 0.
                            Dim barReceipt As New printOrderSmallKitchen
                            barReceipt.SetDataSource(receiptToPrintNetwork)
                            CrystalReportViewer1.ReportSource = barReceipt
                            Dim linesText As TextObject = barReceipt.ReportDefinition.ReportObjects("txt7")
                            barReceipt.DataDefinition.FormulaFields.Item(1).Text = "'" + receiptToPrintNetwork.Item(0).TheLineProperty.Replace("'", "''").Replace("\r\n", "' + chr(10) + '") + "'"
                            Try
                                barReceipt.PrintOptions.PrinterName = Common.Constants.optionsDTO.T_sentToPrinterBarProperty
                                barReceipt.PrintToPrinter(1, False, 0, 0)
                            Catch ex As Exception
                                MessageBox.Show("Error while trying to print to your 2nd Printer: " + ex.Message + vbCrLf + vbCrLf + "Make sure that Printer: (" + Common.Constants.optionsDTO.T_printerNameProperty + ") exists in your Control Panel and that its name is spelled correctly!")
                            End Try
                        End If
                    End If
                Catch ex As Exception
                    MessageBox.Show("Error while trying to print to your 2nd Printer (error 14222): " + ex.Message)
                End Try
                ' Closes unconditionally, like the other ticket branches.
                Me.Close()
            End If
        End If
    End Sub
End Class
