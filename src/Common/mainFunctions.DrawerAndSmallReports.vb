Imports JALRATIX.DTO.Product
Imports JALRATIX.DTO.Printing

Namespace Common
Partial Public Class mainFunctions

    ''' <summary>
    ''' Kicks the cash drawer wired to the default receipt printer, with the same ESC p pulse the
    ''' No Sale button sends. A printer that cannot be reached is ignored, so a sale never stops on it.
    ''' </summary>
    Public Shared Sub opendrawer()
        Try
            Dim printToSerialPort As String = ""
            printToSerialPort = Chr(27) & "p" & Chr(0) & Chr(25) & Chr(250)
            Dim sPrinterName1 As String = New System.Drawing.Printing.PrinterSettings().PrinterName
            RawPrinterHelper.SendStringToPrinter(sPrinterName1, printToSerialPort)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The icon every back-office window shows: the one frmBack is designed with.
    ''' </summary>
    Public Function doReturnIconForBackOffice() As Icon
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(frmBack))
        Return CType(resources.GetObject("$this.Icon"), Icon)
    End Function

    ''' <summary>
    ''' Sums equal lines of a docket into one line with the quantities added, keeping the first
    ''' line's place. Separator lines (starting with ***) are kept as they are and start a new
    ''' group, so items never move from one course to another.
    ''' </summary>
    Public Shared Function groupItems(ByVal theCart As List(Of cartDTO)) As List(Of cartDTO)
        Dim groupedCart As New List(Of cartDTO)
        Dim groupStart As Integer = 0

        For i As Integer = 0 To theCart.Count - 1
            Dim theItem As cartDTO = theCart(i)
            Dim found As Integer = 0

            If If(theItem.t_productProperty, "").StartsWith("***") Then
                groupedCart.Add(theItem)
                groupStart = groupedCart.Count
                Continue For
            End If

            For j As Integer = groupStart To groupedCart.Count - 1
                If groupedCart(j).t_productProperty = theItem.t_productProperty And groupedCart(j).t_itemCategoryProperty = theItem.t_itemCategoryProperty Then
                    groupedCart(j).t_qtyProperty = groupedCart(j).t_qtyProperty + theItem.t_qtyProperty
                    found = 1
                    Exit For
                End If
            Next

            If found = 0 Then groupedCart.Add(theItem)
        Next

        Return groupedCart
    End Function

    ''' <summary>
    ''' The weekly sales report for the till printer: for each day from the given date to
    ''' dateUntil, the takings per payment method (printDAO.printWeeklyReport), then the total.
    ''' The list is laid out for printController form 8: six header entries, the amounts, then the
    ''' names.
    ''' </summary>
    Public Shared Function printWeeklyReport(ByVal theYear As Integer, ByVal theMonth As Integer, ByVal theDay As Integer, ByVal dateFrom As String, ByVal dateUntil As String) As List(Of String)
        Dim allStatements As New List(Of String)

        allStatements.Add(JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty)
        allStatements.Add(JALRATIX.Common.Constants.invoiceDTO.t_addressProperty)
        allStatements.Add("")
        allStatements.Add("Weekly Sales Report: " & dateFrom & " to " & dateUntil)
        allStatements.Add("Payment Type                                               Amount")
        allStatements.Add("============                                               ======")

        Dim printingDAO As New DAO.Printing.printDAOImpl
        Dim theDate As New Date(theYear, theMonth, theDay)
        Dim lastDate As Date = CDate(dateUntil).Date
        Dim ordertypes As String = ""
        Dim prices As String = ""
        Dim totalSales As Double = 0

        While theDate <= lastDate
            Dim dayList As List(Of printTillBalanceDTO) = printingDAO.printWeeklyReport(Year(theDate), Month(theDate), theDate.Day)
            If dayList.Count > 0 Then
                If dayList(0).PaymentTypeProperty.Contains("No transactions for") Then
                    ordertypes = ordertypes + dayList(0).PaymentTypeProperty + "\r\n"
                    prices = prices + "\r\n"
                Else
                    ordertypes = ordertypes + dayList(0).CashDrawerProperty + "\r\n"
                    prices = prices + "\r\n"
                    For d = 0 To dayList.Count - 1
                        ordertypes = ordertypes + dayList(d).PaymentTypeProperty + "\r\n"
                        prices = prices + dayList(d).ExpectedProperty + "\r\n"
                        totalSales += CDbl(dayList(d).ExpectedProperty)
                    Next
                End If
            End If
            theDate = theDate.AddDays(1)
        End While

        ordertypes = ordertypes + "\r\n\r\n============="
        ordertypes = ordertypes + "\r\nTOTAL: " + String.Format("{0:C}", totalSales)
        ordertypes = ordertypes + "\r\n============="

        allStatements.Add(prices)
        allStatements.Add(ordertypes)

        Return allStatements
    End Function

    ''' <summary>
    ''' Prints a customer's points on the till printer: the balance shown on the customer form,
    ''' then each entry of the points log (customerDAO.getCustomerPointsLog), shown like the balance
    ''' at ten times the stored value.
    ''' </summary>
    Public Shared Sub printCustomerPoints(ByVal customerID As Integer, ByVal customerName As String, ByVal thePoints As String)
        Dim allStatements As New List(Of String)

        allStatements.Add(JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty)
        allStatements.Add(JALRATIX.Common.Constants.invoiceDTO.t_addressProperty)
        allStatements.Add("")
        allStatements.Add("Points for: " + UCase(customerName))
        allStatements.Add("Date                                                           Points")
        allStatements.Add("====                                                           ======")

        Dim customerDAO As New DAO.Customer.CustomerDAOImpl
        Dim pointsLog As List(Of printTillBalanceDTO) = customerDAO.getCustomerPointsLog(customerID)

        Dim ordertypes As String = ""
        Dim prices As String = ""
        For d = 0 To pointsLog.Count - 1
            ordertypes = ordertypes + pointsLog.Item(d).PaymentTypeProperty + "\r\n"
            prices = prices + CStr(CDbl(pointsLog.Item(d).ExpectedProperty) * 10) + "\r\n"
        Next
        ordertypes = ordertypes + "\r\n\r\n============="
        ordertypes = ordertypes + "\r\nPOINTS: " + thePoints
        ordertypes = ordertypes + "\r\n============="

        allStatements.Add(prices)
        allStatements.Add(ordertypes)

        printController.receiptToPrintTill = allStatements
        printController.formNumber = 8
        printController.ShowDialog()
    End Sub

End Class
End Namespace
