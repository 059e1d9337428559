' Builds the data rows behind the point-of-sale reports from a SQL Server database. The reports
' cover till balances since a given payment, itemised transactions, stock movement, and sales by
' product, staff, category, hour, driver and customer. They also cover payment types, discounts,
' loyalty activity, vouchers, deleted orders and wages. Each report method builds a query, runs it
' on one of the instance's two connections and turns each result row into a DTO, copying the
' business header fields from the shared invoice settings and mostly formatting money as currency
' text. Several reports then parse those strings back with CDbl to total them, write the total
' onto every row, and add a single placeholder row when nothing matched so the report still has a
' row to print. Failures are logged through errorDAO under a short code, most methods also show a
' modal error form, and the list built so far is returned; helper queries that run while a
' report's reader is still open use the second connection.
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.Management
Imports Tyro.Integ

Imports ADODB

Imports System.Text.RegularExpressions
Imports JALRATIX.Common

Namespace DAO.Printing
''' <summary>
''' Each instance owns its two connections, and every method opens one, reads, and closes it in
''' Finally. On one instance a method must therefore finish with a connection before another method
''' can open that same connection again.
''' </summary>
Public Class printDAOImpl
    Implements printDAO


    ''' <summary>
    ''' Receives each logged failure as a short code plus the exception message, e.g. "B6 ..." from
    ''' printSalesReport. Some codes are shared by several methods (B2, B4, B18, B19 and B24), so a
    ''' code alone does not always identify the method that failed.
    ''' </summary>
    Public errorDAO As New JALRATIX.DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
    ''' <summary>
    ''' Used by the report queries that stream rows through a SqlDataReader. While such a reader is
    ''' open the connection is busy, so any query issued from inside a read loop has to run
    ''' elsewhere.
    ''' </summary>
    Dim DBConnection As New SqlConnection(Common.Constants.dbConnectionString)
    ''' <summary>
    ''' Used by the helper queries getiTakeOut, getiTakeOutAllSales, createTips,
    ''' getNumberOfPeopleBetweenID and returnAllNonAccount. printSalesReport and its siblings call
    ''' getNumberOfPeopleBetweenID once per row while their own reader still holds DBConnection,
    ''' which works only because the helper opens this second connection and closes it again before
    ''' returning.
    ''' </summary>
    Dim DBConnection1 As New SqlConnection(Common.Constants.dbConnectionString)


    ''' <summary>
    ''' Builds the till balance for payments with an ID above paymentID: one row per payment method
    ''' and cash drawer, a Tips row per drawer, an optional online-orders row and one loyalty row,
    ''' with the grand total written on every row. OtherTill = 0 limits the report to the configured
    ''' drawer plus payments without a drawer, and any other value covers every drawer. fromID,
    ''' lastID and startingDate are only echoed into the header text.
    ''' </summary>
    Public Function printTillReport(ByVal lastID As Integer, ByVal startingDate As String, ByVal fromID As Integer, ByVal paymentID As Integer, ByVal OtherTill As Integer) As System.Collections.Generic.List(Of JALRATIX.DTO.Printing.printTillBalanceDTO) Implements printDAO.printTillReport
        Dim theString As String = String.Empty

        ' Both halves of the union keep only payments whose ID is above paymentID, drop the
        ' Account method, and drop orders whose t_show is not 1. The tips half picks its orders
        ' through the same payment filter. A payment with an empty cashDrawer matches here too, so
        ' takings not tied to a drawer appear on every till's report.
        If OtherTill = 0 Then
            theString = "Select sum(t_paid) as totalPaid, t_paymentMethod, cashDrawer From [payments] " & _
                        "Where (cashDrawer = '' or cashDrawer = @cashDrawer) and ID > '" & paymentID & "' and t_paymentMethod <> 'Account' and t_orderID in (SELECT [t_orderID]" & _
                        " FROM [orders] where t_show = 1)" & _
                        " Group by cashDrawer, t_paymentMethod" & _
                        " union" & _
                        " select sum(t_tip) as totalPaid, 'Tips' as t_paymentMethod, isnull(t_cash_drawer, 'unknown') as cashDrawer from tips where (t_cash_drawer = '' or t_cash_drawer = @cashDrawer) and t_orderID in (select t_orderID from payments where ID > '" & paymentID & "' and t_paymentMethod <> 'Account' and t_orderID in (SELECT [t_orderID] FROM [orders] where t_show = 1))" & _
                        " group by t_cash_drawer" & _
                        " Order by cashDrawer ASC, t_paymentMethod ASC"

        Else
            ' Same union with the drawer condition removed, so each drawer comes back as its own
            ' group. The ORDER BY keeps the rows of one drawer together, sorted by payment method
            ' inside it.
            theString = "Select sum(t_paid) as totalPaid, t_paymentMethod, cashDrawer From [payments] Where ID > '" & paymentID & "' and t_paymentMethod <> 'Account' and t_orderID in (SELECT [t_orderID]" & _
                      " FROM [orders] where t_show = 1)" & _
                      " Group by cashDrawer, t_paymentMethod" & _
                      " union" & _
                      " select sum(t_tip) as totalPaid, 'Tips' as t_paymentMethod, isnull(t_cash_drawer, 'unknown') as cashDrawer from tips where t_orderID in (select t_orderID from payments where ID > '" & paymentID & "' and t_paymentMethod <> 'Account' and t_orderID in (SELECT [t_orderID] FROM [orders] where t_show = 1))" & _
                      " group by t_cash_drawer" & _
                      " Order by cashDrawer ASC, t_paymentMethod ASC"

        End If


        Dim cmd As New SqlCommand(theString, DBConnection)
        ' The configured drawer may be Nothing, so If() substitutes an empty string and the
        ' parameter always carries a value. The drawer test then reduces to cashDrawer = ''.
        cmd.Parameters.AddWithValue("@cashDrawer", If(Common.Constants.optionsDTO.T_cashDrawerProperty, ""))

        Dim reader As SqlDataReader
        Dim returnList As New Generic.List(Of JALRATIX.DTO.Printing.printTillBalanceDTO)
        Dim elevenList As New Generic.List(Of JALRATIX.DTO.Printing.printTillBalanceDTO)
        Dim theTotal As Double
        Dim tillPaid As Double
        Dim engaoPaid As Double
        Dim xx As printDAOImpl
        Try
            cmd.Connection.Open()
            reader = cmd.ExecuteReader()


            ' Each result row becomes one DTO, and the business name, address, phone and ABN are
            ' copied onto every row so each row carries the header on its own.
            While reader.Read()
                Dim dto As New JALRATIX.DTO.Printing.printTillBalanceDTO

                dto.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty

                ' With fromID 120 and lastID 145 this reads "120 to 145".
                dto.TransactionsProperty = fromID & " to " & lastID
                dto.SessionOpenedProperty = startingDate

                ' The method is upper-cased before comparing, so Voucher, VOUCHER or voucher all
                ' get the redeemed label. That exact label is later kept out of the grand total.
                If reader("t_paymentMethod").ToString.ToUpper = "VOUCHER" Then
                    dto.PaymentTypeProperty = "VOUCHERS REDEEMED"
                Else
                    dto.PaymentTypeProperty = reader("t_paymentMethod")
                End If

                ' totalPaid is formatted with the current culture's currency pattern. The total
                ' loop further down reads the text back with CDbl, so both steps have to run under
                ' the same culture.
                dto.ExpectedProperty = String.Format("{0:C}", CDbl(reader("totalPaid")))
                ' Tip rows whose drawer was null arrive as "unknown" because of isnull in the
                ' query, so they print as "*** unknown".
                dto.CashDrawerProperty = "*** " & reader("cashDrawer")
                ' The tips half of the union labels its rows 'Tips'. The rename has to happen
                ' before the total loop, which skips rows by the renamed text "Tips (included)".
                If UCase(dto.PaymentTypeProperty) = "TIPS" Then
                    dto.PaymentTypeProperty = "Tips (included)"
                End If

                ' Loyalty rows are held back in elevenList instead of returnList. They do not
                ' count toward the check for the online-orders row below, and only the first of
                ' them is added back at the end.
                If reader("t_paymentMethod").ToString.ToUpper = "LOYALTY" Then
                    elevenList.Add(dto)
                Else
                    returnList.Add(dto)
                End If
            End While

            ' The online-orders row is considered only when the till has at least one non-loyalty
            ' row. A till with only loyalty rows gets the loyalty row but no online row.
            If returnList.Count > 0 Then
                ' A fresh instance brings its own pair of connections. Both helpers swallow their
                ' errors and return 0, and when both return 0 the online row is left out.
                xx = New printDAOImpl
                tillPaid = xx.getiTakeOut(paymentID)
                engaoPaid = xx.getiTakeOutAllSales(paymentID)

                ' Example: cash online orders total 40 and all online orders total 100. The label
                ' then shows the 100 in brackets, the expected column shows 40, and only the 40
                ' enters the grand total.
                If tillPaid > 0 Or engaoPaid > 0 Then
                    Dim liveDTO As New JALRATIX.DTO.Printing.printTillBalanceDTO

                    liveDTO.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                    liveDTO.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                    liveDTO.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                    liveDTO.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty

                    liveDTO.TransactionsProperty = fromID & " to " & lastID
                    liveDTO.SessionOpenedProperty = startingDate

                    liveDTO.PaymentTypeProperty = "iTakeOut (All Sales: " & String.Format("{0:C}", CDbl(engaoPaid)) & ")"
                    liveDTO.ExpectedProperty = String.Format("{0:C}", CDbl(tillPaid))
                    liveDTO.CashDrawerProperty = "iTakeOut Cash Drawer"

                    returnList.Add(liveDTO)
                End If
            End If

            ' Only item 0 of elevenList is copied. With loyalty rows in two drawers, only the one
            ' that came first in drawer order appears. The label is the fixed text LOYALTY, and
            ' its amount counts toward the total.
            If elevenList.Count > 0 Then
                Dim liveDTO3 As New JALRATIX.DTO.Printing.printTillBalanceDTO

                liveDTO3.t_abnProperty = elevenList.Item(0).t_abnProperty
                liveDTO3.t_addressProperty = elevenList.Item(0).t_addressProperty
                liveDTO3.t_businessNameProperty = elevenList.Item(0).t_businessNameProperty
                liveDTO3.t_phoneProperty = elevenList.Item(0).t_phoneProperty

                liveDTO3.TransactionsProperty = elevenList.Item(0).TransactionsProperty
                liveDTO3.SessionOpenedProperty = elevenList.Item(0).SessionOpenedProperty

                liveDTO3.PaymentTypeProperty = "LOYALTY"
                liveDTO3.ExpectedProperty = elevenList.Item(0).ExpectedProperty
                liveDTO3.CashDrawerProperty = elevenList.Item(0).CashDrawerProperty

                returnList.Add(liveDTO3)
            End If

            ' Parses the Expected strings back to numbers, skipping tips and redeemed vouchers.
            ' Example: Cash $100.00, Card $50.00, Tips (included) $5.00 and VOUCHERS REDEEMED
            ' $20.00 give a total of $150.00.
            theTotal = 0
            For index As Integer = 0 To returnList.Count - 1 Step 1
                If returnList.Item(index).PaymentTypeProperty <> "Tips (included)" And returnList.Item(index).PaymentTypeProperty <> "VOUCHERS REDEEMED" Then
                    theTotal += CDbl(returnList.Item(index).ExpectedProperty)
                End If
            Next

            ' Every row, including the online and loyalty rows, gets the same formatted grand
            ' total.
            For t = 0 To returnList.Count - 1 Step 1
                returnList.Item(t).t_totalProperty = String.Format("{0:C}", theTotal)
            Next

            ' Placeholder for an empty result. It is added after the total loop, so its
            ' t_totalProperty is never set.
            If returnList.Count = 0 Then
                Dim dto As New JALRATIX.DTO.Printing.printTillBalanceDTO

                dto.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty

                dto.TransactionsProperty = fromID & " to " & lastID
                dto.SessionOpenedProperty = startingDate
                dto.PaymentTypeProperty = "No transactions within selection!"

                returnList.Add(dto)
            End If

        Catch ex As Exception
            ' Only a collation-conflict message gets the dialog; every other error is only logged
            ' as B2. Either way the partly filled list is returned, so a failure in the middle of
            ' the loop yields a shorter report rather than an exception to the caller.
            If ex.Message.Contains("Cannot resolve the collation conflict between") Then
                frmError.lblError.Text = "An error has occurred while getting your report." & vbNewLine & "Please contact ELRODEX POS!"
                frmError.ShowDialog()
            End If
            errorDAO.insertError("B2 " & ex.Message)
        Finally
            ' Closing the connection also ends the reader left open above, and lets the next call
            ' on this instance open DBConnection again.
            cmd.Connection.Close()
        End Try

        Return returnList

    End Function
    ''' <summary>
    ''' Returns the cash total of onlineOrders whose localDate is at or after the t_datePaid of
    ''' payment startinID. Any exception is swallowed and the method returns 0, the same value as
    ''' "no sales".
    ''' </summary>
    Public Function getiTakeOut(ByVal startinID As Integer) As Double

        ' DATEDIFF in minutes counts minute boundaries crossed. With the payment at 10:15:40, an
        ' order at 10:15:05 gives 0 and is included, while one at 10:14:59 gives -1 and is not. If
        ' no payment has that ID, the subquery is NULL, no row matches, and isnull returns 0.
        Dim theString As String = "select isnull(SUM(t_total), 0) as orderToal from [onlineOrders] WHERE DateDiff(mi, (select t_datePaid from payments where ID = " & startinID & "), localDate) >= 0 and t_paid = 'Cash'"
        Dim cmd As New SqlCommand(theString, DBConnection1)
        Dim mReader As SqlDataReader

        Dim theReturnValue As Double
        Try
            cmd.Connection.Open()
            mReader = cmd.ExecuteReader
            While mReader.Read
                theReturnValue = CDbl(mReader("orderToal"))
            End While
        Catch ex As Exception
        Finally
            cmd.Connection.Close()
        End Try
        Return theReturnValue
    End Function
    ''' <summary>
    ''' Same window as getiTakeOut but without the t_paid = 'Cash' filter, so every payment type of
    ''' the online orders is summed.
    ''' </summary>
    Public Function getiTakeOutAllSales(ByVal startinID As Integer) As Double

        ' The only difference from getiTakeOut's query is the missing cash condition. The same
        ' minute-boundary rule and the same 0 for an unknown payment ID apply.
        Dim theString As String = "select isnull(SUM(t_total), 0) as orderToal from [onlineOrders] WHERE DateDiff(mi, (select t_datePaid from payments where ID = " & startinID & "), localDate) >= 0"
        Dim cmd As New SqlCommand(theString, DBConnection1)
        Dim mReader As SqlDataReader

        Dim theReturnValue As Double
        Try
            cmd.Connection.Open()
            mReader = cmd.ExecuteReader
            While mReader.Read
                theReturnValue = CDbl(mReader("orderToal"))
            End While
        Catch ex As Exception
        Finally
            cmd.Connection.Close()
        End Try
        Return theReturnValue
    End Function
    ''' <summary>
    ''' Drops and recreates the tips and payments tables in one batch, discarding every row in both.
    ''' The new IDENTITY columns restart at 1, which resets the payment IDs that the till queries
    ''' compare against with ID &gt; paymentID.
    ''' </summary>
    Public Function createTips() As Integer
        Dim theReturnValue As Integer

        ' The text columns are given an explicit case-sensitive, accent-sensitive collation
        ' instead of inheriting the database default. The tips drawer column stays nullable, which
        ' the till queries cover with isnull(..., 'unknown').
        Dim theString As String = "drop table tips; CREATE TABLE [dbo].[tips](" & _
        "[ID] [int] IDENTITY(1,1) NOT NULL," & _
        "[t_orderID] [int] NULL," & _
        "[t_tip] [float] NULL," & _
        "[t_cash_drawer] [nvarchar](50) COLLATE SQL_Latin1_General_CP1_CS_AS NULL);"

        ' cashDrawer is NOT NULL with an empty-string default, matching the cashDrawer = '' tests
        ' used throughout. paidBy defaults to 0, and printTillReportAdvanced and
        ' printAllTransactions exclude such payments with paidBy > 0.
        theString &= vbNewLine & " drop table payments; CREATE TABLE [dbo].[payments](" & _
        "[ID] [int] IDENTITY(1,1) NOT NULL," & _
        "[t_orderID] [int] NULL," & _
        "[t_paid] [float] NULL," & _
        "[t_datePaid] [datetime] NULL," & _
        "[t_paymentMethod] [nvarchar](50) COLLATE SQL_Latin1_General_CP1_CS_AS NULL," & _
        "[cashDrawer] [nvarchar](50) COLLATE SQL_Latin1_General_CP1_CS_AS NOT NULL CONSTRAINT [DF_ALALAA_cashDrawer]  DEFAULT (N'')," & _
        "[paidBy] [int] NOT NULL CONSTRAINT [payments_ALALAA_paidBy]  DEFAULT ((0))," & _
        "[t_voucherID] [nvarchar](150) COLLATE SQL_Latin1_General_CP1_CS_AS NULL);"

        Dim cmd As New SqlCommand(theString, DBConnection1)
        Dim mReader As SqlDataReader

        ' theReturnValue becomes 1 only if the batch yields a row to read. Errors are logged as B3
        ' and the method then returns 0.
        Try
            cmd.Connection.Open()
            mReader = cmd.ExecuteReader
            While mReader.Read
                theReturnValue = 1
            End While
        Catch ex As Exception
            errorDAO.insertError("B3 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return theReturnValue
    End Function
    ''' <summary>
    ''' Builds an itemised till listing for payments above paymentID in the configured drawer or
    ''' with no drawer. Each order gets a header row with its ID, the paying staff member's name and
    ''' the method, followed by one row per item. Loyalty payments, Account payments and payments
    ''' with paidBy 0 are left out, as are payments whose paidBy matches no staff row.
    ''' </summary>
    Public Function printTillReportAdvanced(ByVal lastID As Integer, ByVal startingDate As String, ByVal fromID As Integer, ByVal paymentID As Integer) As System.Collections.Generic.List(Of JALRATIX.DTO.Printing.printTillBalanceDTO) Implements printDAO.printTillReportAdvanced
        Dim theString As String = ""

        theString &= " Select A.*, B.* from"
        ' A lists the items of every shown order. B groups payments per order, staff, drawer,
        ' method and voucher, then attaches the order's summed discount and the staff name.
        ' Joining A and B on t_orderID pairs every item with every payment group of its order, so
        ' an order paid two ways returns each item twice.
        theString &= " (Select t_orderID, t_dsca, t_qana, t_amta, t_tax from orderItems where t_orderID in (select t_orderID from orders where t_show = 1)) A,"
        theString &= " (Select A.t_discount, A.t_orderID, B.t_name, A.totalPaid, A.t_paymentMethod, A.cashDrawer, A.t_voucherID from (Select X.*, Y.t_discount as t_discount from (Select paidBy, t_orderID, sum(t_paid) as totalPaid, t_paymentMethod, cashDrawer, isnull(t_voucherID, 0) as t_voucherID from [payments] where (cashDrawer = '' or cashDrawer = @cashDrawer) and t_paymentMethod <> 'Loyalty' and ID > " & paymentID & " and paidBy > 0 and t_paymentMethod <> 'Account' and t_orderID in (SELECT [t_orderID]" & _
                      " FROM [orders] where t_show = 1)" & _
                      " group by t_orderID, paidBy, cashDrawer, t_paymentMethod, t_voucherID) X left join (select t_orderID, sum(t_discount) as t_discount from orders group by t_orderID) Y on X.t_orderID = Y.t_orderID) A, (select t_staffID, t_name from staff) B where A.paidBy = B.t_staffID) B"

        theString &= " where A.t_orderID = B.t_orderID"
        ' Sorting by drawer and then by order keeps an order's rows together inside a drawer. The
        ' order-change test in the loop relies on this grouping.
        theString &= " order by B.cashDrawer asc, B.t_orderID ASC"
        Dim cmd As New SqlCommand(theString, DBConnection)
        ' Same fallback as in printTillReport: a Nothing drawer becomes '', so the filter keeps
        ' only payments without a drawer.
        cmd.Parameters.AddWithValue("@cashDrawer", If(Common.Constants.optionsDTO.T_cashDrawerProperty, ""))

        Dim reader As SqlDataReader

        Dim returnList As New Generic.List(Of JALRATIX.DTO.Printing.printTillBalanceDTO)

        ' Order ID of the last header row written. A header for an order equal to it is printed
        ' without the discount part.
        Dim previousOrderID As Integer = 0
        Try
            cmd.Connection.Open()
            reader = cmd.ExecuteReader()

            Dim currentOrderID As Integer = 0
            Dim theItemDescription As String = String.Empty
            While reader.Read
                ' Line breaks are stripped and the description is capped at 30 characters, so a
                ' 45-character name keeps its first 30. A blank or whitespace-only description is
                ' passed through unchanged.
                theItemDescription = reader("t_dsca").ToString.Replace(vbNewLine, "")

                If theItemDescription.Trim <> "" Then
                    If theItemDescription.Length > 30 Then theItemDescription = theItemDescription.Substring(0, 30)
                End If

                ' A new order ID starts a group: a header row first, then the current row's item.
                ' currentOrderID starts at 0, so the first row opens a group unless an order has
                ' ID 0.
                If currentOrderID <> reader("t_orderID") Then

                    Dim dto1 As New JALRATIX.DTO.Printing.printTillBalanceDTO

                    dto1.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                    dto1.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                    dto1.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                    dto1.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty

                    dto1.TransactionsProperty = fromID & " to " & lastID
                    dto1.SessionOpenedProperty = startingDate

                    ' With a discount the label reads like "123 (Disc: $5.00): name (Cash)", and
                    ' the discount part is left out when the order equals previousOrderID. Without
                    ' a discount, an exact, case-sensitive "Voucher" method appends the voucher
                    ' ID, as in "123: name (Voucher - V9)".
                    If reader("t_discount") > 0 Then
                        If reader("t_orderID") = previousOrderID Then
                            dto1.PaymentTypeProperty = reader("t_orderID") & ": " & reader("t_name") & " (" & reader("t_paymentMethod") & ")"
                        Else
                            dto1.PaymentTypeProperty = reader("t_orderID") & " (Disc: " & String.Format("{0:C}", CDbl(reader("t_discount"))) & "): " & reader("t_name") & " (" & reader("t_paymentMethod") & ")"
                        End If

                    Else
                        If reader("t_paymentMethod") = "Voucher" Then
                            dto1.PaymentTypeProperty = reader("t_orderID") & ": " & reader("t_name") & " (" & reader("t_paymentMethod") & " - " & reader("t_voucherID") & ")"
                        Else
                            dto1.PaymentTypeProperty = reader("t_orderID") & ": " & reader("t_name") & " (" & reader("t_paymentMethod") & ")"
                        End If

                    End If


                    ' Only header rows carry an amount: the totalPaid of the first row read for
                    ' that order. Item rows for later rows of the same order add no amount.
                    dto1.ExpectedProperty = String.Format("{0:C}", CDbl(reader("totalPaid")))
                    dto1.CashDrawerProperty = reader("cashDrawer")
                    If UCase(dto1.PaymentTypeProperty) = "TIPS" Then
                        dto1.PaymentTypeProperty = "Tips (included)"
                    End If
                    returnList.Add(dto1)
                    ' Stored right after the header is added, so the discount test above compares
                    ' against the order most recently headed.
                    previousOrderID = reader("t_orderID")

                    Dim dto As New JALRATIX.DTO.Printing.printTillBalanceDTO

                    dto.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                    dto.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                    dto.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                    dto.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty

                    dto.TransactionsProperty = fromID & " to " & lastID
                    dto.SessionOpenedProperty = startingDate
                    ' The item amount is t_amta plus t_tax percent of it. For example, qty 2,
                    ' t_amta 8 and t_tax 10 print as "2 * Latte: $8.80". Expected stays empty,
                    ' which is how the total loop tells item rows apart.
                    dto.PaymentTypeProperty = reader("t_qana") & " * " & theItemDescription & ": " & String.Format("{0:C}", reader("t_amta") + ((reader("t_tax") * reader("t_amta")) / 100))
                    dto.ExpectedProperty = ""
                    dto.CashDrawerProperty = reader("cashDrawer")
                    returnList.Add(dto)
                Else
                    Dim dto As New JALRATIX.DTO.Printing.printTillBalanceDTO

                    dto.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                    dto.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                    dto.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                    dto.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty

                    dto.TransactionsProperty = fromID & " to " & lastID
                    dto.SessionOpenedProperty = startingDate
                    dto.PaymentTypeProperty = reader("t_qana") & " * " & theItemDescription & ": " & String.Format("{0:C}", reader("t_amta") + ((reader("t_tax") * reader("t_amta")) / 100))
                    dto.ExpectedProperty = ""
                    dto.CashDrawerProperty = reader("cashDrawer")
                    returnList.Add(dto)
                End If

                ' Updated after both branches, so the next row is compared against this order.
                currentOrderID = CInt(reader("t_orderID"))

            End While

            ' Adds only rows with a non-empty Expected, i.e. header rows, by reading their
            ' currency text back with CDbl.
            Dim theTotal As Double = 0

            For index As Integer = 0 To returnList.Count - 1 Step 1
                If returnList.Item(index).PaymentTypeProperty <> "Tips (included)" Then
                    If returnList.Item(index).ExpectedProperty <> "" Then
                        theTotal += CDbl(returnList.Item(index).ExpectedProperty)
                    End If
                End If
            Next

            For t = 0 To returnList.Count - 1 Step 1
                returnList.Item(t).t_totalProperty = String.Format("{0:C}", theTotal)
            Next

            ' Placeholder added after the totals, so it carries no total.
            If returnList.Count = 0 Then
                Dim dto As New JALRATIX.DTO.Printing.printTillBalanceDTO

                dto.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty

                dto.TransactionsProperty = fromID & " to " & lastID
                dto.SessionOpenedProperty = startingDate
                dto.PaymentTypeProperty = "No transactions within selection!"

                returnList.Add(dto)
            End If

        Catch ex As Exception
            ' Any failure, not only a date problem, shows this regional-settings message. The
            ' error is logged as B4 and the rows built so far are returned.
            frmError.lblError.Text = "A Date/Time error has occured!" & vbNewLine & vbNewLine & "Please change your Regional Settings Format in Control Panel to:" & vbNewLine & "English (United States)."
            frmError.ShowDialog()
            errorDAO.insertError("B4 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try

        Return returnList
    End Function
    ''' <summary>
    ''' Lists products with their unit sales in each of the three one-month windows before fromDate
    ''' and their three-month average. showAll = 0 keeps only products at or below their notify
    ''' level, and any other value keeps every product not marked to ignore stock. A product with
    ''' t_ignoreStock other than 0 is never listed.
    ''' </summary>
    Public Function printStockReport(ByVal fromDate As String, ByVal toDate As String, ByVal showAll As Integer) As System.Collections.Generic.List(Of JALRATIX.DTO.Printing.printStockReportDTO) Implements printDAO.printStockReport
        Dim theString As String = ""
        ' t_average is the three-month total from F divided by 3, so 30 units give 10, and isnull
        ' turns products without sales into 0. The jan, feb and mar columns are the oldest, middle
        ' and latest window relative to fromDate, not calendar months.
        theString &= "Select (A.t_dsca + ' - ' + A.t_line1 + ' - ' + A.t_line2) as t_dsca,ISNULL((select case ISNULL(F.totalSold,0) when 0 then 0 else (F.totalSold/3) end), 0) as t_average, A.*, E.t_stock, E.t_notify, E.t_ignoreStock, isnull(B.totalSold, '0') as jan, isnull(C.totalSold, '0') as feb, isnull(D.totalSold, '0') as mar from"
        theString &= " (Select t_productID, isnull(t_product, '') as t_dsca, isnull(t_line1, '') as t_line1, isnull(t_line2, '') as t_line2 from products where t_show = 1) A"

        theString &= " left join"
        ' B covers fromDate minus 3 months to minus 2, C covers minus 2 to minus 1, D covers the
        ' last month up to fromDate, and F covers all three. BETWEEN includes both ends, so an
        ' order stamped exactly on a boundary instant counts in two adjacent windows.
        theString &= " (Select t_productID, SUM(t_qana) as totalSold from orderItems where t_orderID in (SELECT t_orderID FROM orders where t_show = 1 and t_date between DATEADD(m, -3, @fromDate) and DATEADD(m, -2, @fromDate)) group by t_productID) B"
        theString &= " on A.t_productID = B.t_productID"

        theString &= " left join"
        theString &= " (Select t_productID, SUM(t_qana) as totalSold from orderItems where t_orderID in (SELECT t_orderID FROM orders where t_show = 1 and t_date between DATEADD(m, -2, @fromDate) and DATEADD(m, -1, @fromDate)) group by t_productID) C"
        theString &= " on A.t_productID = C.t_productID"

        theString &= " left join"
        theString &= " (Select t_productID, SUM(t_qana) as totalSold from orderItems where t_orderID in (SELECT t_orderID FROM orders where t_show = 1 and t_date between DATEADD(m, -1, @fromDate) and DATEADD(m, -0, @fromDate)) group by t_productID) D"
        theString &= " on A.t_productID = D.t_productID"

        theString &= " left join"
        theString &= " (Select t_productID, SUM(t_qana) as totalSold from orderItems where t_orderID in (SELECT t_orderID FROM orders where t_show = 1 and t_date between DATEADD(m, -3, @fromDate) and DATEADD(m, -0, @fromDate)) group by t_productID) F"
        theString &= " on A.t_productID = F.t_productID"

        theString &= " left join"
        ' E re-reads the stock settings with isnull defaults of 0, so the comparisons in the read
        ' loop never meet DBNull.
        theString &= " (Select t_productID, isnull(t_stock, 0) as t_stock, isnull(t_notify, 0) as t_notify, isnull(t_ignoreStock, 0) as t_ignoreStock from products) E"
        theString &= " on A.t_productID = E.t_productID"

        theString &= " left join"
        theString &= " (Select distinct t_productID from orderItems where t_orderID in (SELECT t_orderID FROM orders where t_show = 1 and t_date between @fromStart and @toEnd)) G"
        theString &= " on A.t_productID = G.t_productID order by t_average desc"

        Dim cmd As New SqlCommand(theString, DBConnection)
        ' The dates travel as strings and SQL Server converts them; a string it cannot parse
        ' raises an error that lands in the Catch with the regional-settings message. fromStart
        ' and toEnd append a time of day to fromDate and toDate.
        cmd.Parameters.AddWithValue("@fromDate", If(fromDate, ""))
        cmd.Parameters.AddWithValue("@fromStart", fromDate & " 0:0:1 AM")
        cmd.Parameters.AddWithValue("@toEnd", toDate & " 11:59:59 PM")
        Dim reader As SqlDataReader
        Dim returnList As New Generic.List(Of JALRATIX.DTO.Printing.printStockReportDTO)
        Try
            cmd.Connection.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                Dim counter As Integer = 0
                Dim previousOrderID As Integer = 0
                ' Example with showAll = 0: stock 3 with notify 5 is listed, while stock 8 with
                ' notify 5 is not.
                If reader("t_ignoreStock") = 0 Then
                    If showAll = 0 Then
                        If reader("t_stock") <= reader("t_notify") Then
                            counter = 1
                        End If
                    Else
                        counter = 1
                    End If
                End If

                If counter = 1 Then
                    Dim dto1 As New JALRATIX.DTO.Printing.printStockReportDTO
                    dto1.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                    dto1.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                    dto1.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                    dto1.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty

                    dto1.CreatedByProperty = frmMain.theStaffName
                    dto1.t_productProperty = CStr(reader("t_dsca"))
                    ' CInt rounds to whole numbers using banker's rounding, so a fractional
                    ' average such as 10.5 prints as 10.
                    dto1.JanProperty = CInt(reader("jan"))
                    dto1.FebProperty = CInt(reader("feb"))
                    dto1.MarProperty = CInt(reader("mar"))
                    dto1.AverageProperty = CInt(reader("t_average"))
                    ' Shows the current stock with the notify level in brackets, e.g. "3 (5)".
                    dto1.t_stockProperty = reader("t_stock") & " (" & reader("t_notify") & ")"

                    returnList.Add(dto1)

                End If

            End While
            ' Placeholder when no product passes the filter. Of the two t_stockProperty
            ' assignments below, the later empty string is the one kept.
            If returnList.Count = 0 Then
                Dim dto As New JALRATIX.DTO.Printing.printStockReportDTO
                dto.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty
                dto.CreatedByProperty = frmMain.theStaffName
                dto.t_productProperty = "No data within selection, try a different time frame?"
                dto.t_stockProperty = "0(0)"
                dto.JanProperty = 0
                dto.FebProperty = 0
                dto.MarProperty = 0
                dto.AverageProperty = 0
                dto.t_stockProperty = ""
                returnList.Add(dto)
            End If
        Catch ex As Exception
            ' Logged as B5, and the rows read so far are returned.
            frmError.lblError.Text = "A Date/Time error has occured!" & vbNewLine & vbNewLine & "Please change your Regional Settings Format in Control Panel to:" & vbNewLine & "English (United States)."
            frmError.ShowDialog()
            errorDAO.insertError("B5 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return returnList
    End Function
    ''' <summary>
    ''' Uses the same windows and average as printStockReport but with no stock filter, so every
    ''' shown product is listed, ordered by category. Each row also carries category, supplier,
    ''' selling price from t_IncTax_s and cost from t_IncTax_c.
    ''' </summary>
    Public Function printStockAllReport(ByVal fromDate As String, ByVal toDate As String, ByVal showAll As Integer) As System.Collections.Generic.List(Of JALRATIX.DTO.Printing.printStockAllReportDTO) Implements printDAO.printStockAllReport
        Dim theString As String = ""
        ' The select list repeats columns from A.* under the same names. The reader returns the
        ' first column with a matching name, which is the explicitly listed one.
        theString &= "Select A.t_IncTax_c, A.t_IncTax_s, A.t_category, A.t_supplier, (A.t_dsca) as t_dsca,ISNULL((select case ISNULL(F.totalSold,0) when 0 then 0 else (F.totalSold/3) end), 0) as t_average, A.*, E.t_stock, E.t_notify, E.t_ignoreStock, isnull(B.totalSold, '0') as jan, isnull(C.totalSold, '0') as feb, isnull(D.totalSold, '0') as mar from"
        theString &= " (Select isnull(t_IncTax_c, '') as t_IncTax_c, isnull(t_IncTax_s, '') as t_IncTax_s, isnull(t_category, '') as t_category, isnull(t_supplier, '') as t_supplier, t_productID, isnull(t_product, '') as t_dsca, isnull(t_line1, '') as t_line1, isnull(t_line2, '') as t_line2 from products where t_show = 1) A"

        theString &= " left join"
        theString &= " (Select t_productID, SUM(t_qana) as totalSold from orderItems where t_orderID in (SELECT t_orderID FROM orders where t_show = 1 and t_date between DATEADD(m, -3, @fromDate) and DATEADD(m, -2, @fromDate)) group by t_productID) B"
        theString &= " on A.t_productID = B.t_productID"

        theString &= " left join"
        theString &= " (Select t_productID, SUM(t_qana) as totalSold from orderItems where t_orderID in (SELECT t_orderID FROM orders where t_show = 1 and t_date between DATEADD(m, -2, @fromDate) and DATEADD(m, -1, @fromDate)) group by t_productID) C"
        theString &= " on A.t_productID = C.t_productID"

        theString &= " left join"
        theString &= " (Select t_productID, SUM(t_qana) as totalSold from orderItems where t_orderID in (SELECT t_orderID FROM orders where t_show = 1 and t_date between DATEADD(m, -1, @fromDate) and DATEADD(m, -0, @fromDate)) group by t_productID) D"
        theString &= " on A.t_productID = D.t_productID"

        theString &= " left join"
        theString &= " (Select t_productID, SUM(t_qana) as totalSold from orderItems where t_orderID in (SELECT t_orderID FROM orders where t_show = 1 and t_date between DATEADD(m, -3, @fromDate) and DATEADD(m, -0, @fromDate)) group by t_productID) F"
        theString &= " on A.t_productID = F.t_productID"

        theString &= " left join"
        theString &= " (Select t_productID, isnull(t_stock, 0) as t_stock, isnull(t_notify, 0) as t_notify, isnull(t_ignoreStock, 0) as t_ignoreStock from products) E"
        theString &= " on A.t_productID = E.t_productID"

        theString &= " left join"
        theString &= " (Select distinct t_productID from orderItems where t_orderID in (SELECT t_orderID FROM orders where t_show = 1 and t_date between @fromStart and @toEnd)) G"
        theString &= " on A.t_productID = G.t_productID order by A.t_category asc"

        Dim cmd As New SqlCommand(theString, DBConnection)
        cmd.Parameters.AddWithValue("@fromDate", If(fromDate, ""))
        cmd.Parameters.AddWithValue("@fromStart", fromDate & " 0:0:1 AM")
        cmd.Parameters.AddWithValue("@toEnd", toDate & " 11:59:59 PM")
        Dim reader As SqlDataReader
        Dim returnList As New Generic.List(Of JALRATIX.DTO.Printing.printStockAllReportDTO)
        Try
            cmd.Connection.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                Dim counter As Integer = 0

                Dim dto1 As New JALRATIX.DTO.Printing.printStockAllReportDTO
                dto1.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto1.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto1.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto1.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty

                dto1.CreatedByProperty = frmMain.theStaffName
                dto1.t_productProperty = CStr(reader("t_dsca"))
                dto1.t_categoryProperty = CStr(reader("t_category"))
                dto1.t_supplierProperty = CStr(reader("t_supplier"))
                dto1.t_priceProperty = String.Format("{0:C}", CDbl(reader("t_IncTax_s")))
                dto1.t_costProperty = String.Format("{0:C}", CDbl(reader("t_IncTax_c")))

                dto1.JanProperty = CInt(reader("jan"))
                dto1.FebProperty = CInt(reader("feb"))
                dto1.MarProperty = CInt(reader("mar"))
                dto1.AverageProperty = CInt(reader("t_average"))
                dto1.t_stockProperty = reader("t_stock") & " (" & reader("t_notify") & ")"

                returnList.Add(dto1)


            End While
            If returnList.Count = 0 Then
                Dim dto As New JALRATIX.DTO.Printing.printStockAllReportDTO
                dto.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty
                dto.CreatedByProperty = frmMain.theStaffName
                dto.t_productProperty = "No data within selection, try a different time frame?"
                dto.t_stockProperty = "0(0)"
                dto.JanProperty = 0
                dto.FebProperty = 0
                dto.MarProperty = 0
                dto.AverageProperty = 0
                dto.t_stockProperty = ""
                returnList.Add(dto)
            End If
        Catch ex As Exception
            frmError.lblError.Text = "A Date/Time error has occured!" & vbNewLine & vbNewLine & "Please change your Regional Settings Format in Control Panel to:" & vbNewLine & "English (United States)."
            frmError.ShowDialog()
            ' Logged as B5xx, separate from printStockReport's B5.
            errorDAO.insertError("B5xx " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return returnList
    End Function
    ''' <summary>
    ''' Totals sales between fromDate and toDate per product (t_option 0) or per staff string
    ''' (t_option 1). It appends a bulk-discount row when getTotalDiscount is non-zero and writes
    ''' grand totals onto every row. In product mode it also adds average sale and profit per unit,
    ''' a per-product discount against list price, and each row's share of the totals.
    ''' </summary>
    Public Function printSalesReport(ByVal fromDate As String, ByVal toDate As String, ByVal t_option As Integer) As System.Collections.Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO) Implements printDAO.printSalesReport
        Dim theString As String = ""

        If t_option = 0 Then

            ' Every shown product appears because X is left-joined to the sales in Y, and Y keeps
            ' only shown orders dated in range. Value is t_amta plus t_tax percent of it, and
            ' profit is t_amta less quantity times t_copr. GST is t_amta divided by t_tax; NULLIF
            ' turns zero-tax lines into NULL, which SUM ignores. One line with qty 1, t_amta 11,
            ' t_tax 10 and t_copr 4 gives value 12.10, profit 7 and GST 1.1.
            theString &= " Select isnull(X.t_IncTax_s, '0') as t_IncTax_s, X.t_product, isnull(Y.totalQty, '') as totalQty, isnull(Y.totalValue, '') as totalValue, isnull(Y.totalProfit, '') as totalProfit, isnull(Y.[t_product], '') as t_product, isnull(Y.totalGST, '') as totalGST from"
            theString &= " (Select t_productID, t_product, t_IncTax_s from products where t_show = 1) X left join("
            theString &= " Select C.t_product, C.t_line1,B.* from (Select t_productID, isnull(SUM(t_qana),0) as totalQty, isnull(SUM((t_amta) + ((t_tax * t_amta)/100)),0) as totalValue, isnull(SUM(t_amta-((t_qana*t_copr))),0) as totalProfit, isnull(SUM(t_amta/NULLIF(t_tax, 0)),0) as totalGST From orderItems where t_orderID in (SELECT t_orderID FROM orders where t_show = 1 and t_date between @fromDate and @toDate) Group by t_productID) B, (SELECT [t_productID],[t_product], t_line1 FROM [products]) C where " & _
                           " B.t_productID = C.t_productID"
            theString &= " ) Y on X.t_productID = Y.t_productID ORDER by Y.totalQty DESC"
        Else

            If t_option = 1 Then
                ' Staff mode sums the same per-order figures per t_staffString, so only staff with
                ' orders in range appear. Any t_option other than 0 or 1 leaves the command text
                ' empty; execution then fails and the Catch path runs.
                theString = "Select B.t_staffString, Sum(A.totalQty) as totalQty, Sum(A.totalValue) as totalValue, Sum(A.totalProfit) as totalProfit, Sum(A.totalGST) as totalGST From (Select t_orderID, isnull(SUM(t_qana),0) as totalQty, isnull(SUM((t_amta) + ((t_tax * t_amta)/100)),0) as totalValue, isnull(SUM(t_amta-((t_qana*t_copr))),0) as totalProfit, isnull(SUM(t_amta/NULLIF(t_tax, 0)),0) as totalGST from orderItems group by t_orderID) A," & _
                            " (Select t_orderID, t_staffString from orders where t_show = 1 and t_date between @fromDate and @toDate) B where A.t_orderID = B.t_orderID Group by B.t_staffString"
            End If

        End If


        Dim cmd As New SqlCommand(theString, DBConnection)
        ' Both dates reach SQL Server as text and BETWEEN includes both ends. A toDate passed
        ' without a time part therefore converts to midnight and leaves out the rest of that day.
        cmd.Parameters.AddWithValue("@fromDate", If(fromDate, ""))
        cmd.Parameters.AddWithValue("@toDate", If(toDate, ""))
        Dim mReader As SqlDataReader
        Dim returnList As New Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO)
        Dim x As New JALRATIX.DAO.Order.orderDAOImpl
        ' Fetched before the connection opens. It becomes each row's discount text in staff mode
        ' and decides whether the bulk-discount row is added.
        Dim totalDiscount As Double = x.getTotalDiscount(fromDate, toDate)
        Try
            cmd.Connection.Open()
            mReader = cmd.ExecuteReader()
            While mReader.Read()
                Dim dto1 As New JALRATIX.DTO.Printing.printSalesReportDTO
                dto1.t_discountProperty = String.Format("{0:C}", totalDiscount)
                Try
                    dto1.t_abnProperty = "Report for Period: " & fromDate & " to " & toDate
                Catch ex As Exception
                    dto1.t_abnProperty = "Report for Period: " & fromDate & " to " & toDate
                End Try

                dto1.t_addressProperty = ""
                dto1.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto1.t_phoneProperty = ""

                ' Covers are re-queried for each row through getNumberOfPeopleBetweenID on the
                ' second connection. The arguments never change, so every row shows the same
                ' count.
                dto1.CreatedByProperty = frmMain.theStaffName & " (Covers: " & getNumberOfPeopleBetweenID(fromDate, toDate) & ")"

                If t_option = 0 Then
                    dto1.t_productProperty = CStr(mReader("t_product"))
                Else
                    dto1.t_productProperty = CStr(mReader("t_staffString"))
                End If
                ' In this method the GST, quantity and value fields hold plain number text from
                ' CStr, not currency. The grand-total loop parses them back with CDbl.
                dto1.t_gstProperty = CStr(CDbl(mReader("totalGST")))
                dto1.t_quantityProperty = CStr(CDbl(mReader("totalQty")))

                dto1.t_profitProperty = CDbl(mReader("totalProfit"))
                dto1.t_valueProperty = CStr(CDbl(mReader("totalValue")))
                If t_option = 0 Then
                    Try
                        ' Example: a value of 44 over qty 4 gives $11.00. Double division by zero
                        ' yields infinity or NaN rather than an exception, so the Catch mainly
                        ' covers conversion failures.
                        dto1.t_avgSaleProperty = String.Format("{0:C}", CDbl(mReader("totalValue")) / CDbl(mReader("totalQty")))
                        dto1.t_avgProfitProperty = String.Format("{0:C}", CDbl(mReader("totalProfit")) / CDbl(mReader("totalQty")))
                    Catch ex As Exception
                        dto1.t_avgSaleProperty = "error"
                        dto1.t_avgProfitProperty = "error"
                    End Try
                    Try
                        Dim x1 As Double
                        ' Discount against list price: t_IncTax_s 12 and qty 4 give 48. A value of
                        ' 44 shows $4.00, and a value at or above 48 shows $0.00.
                        If mReader("totalValue") < CDbl(mReader("t_IncTax_s") * mReader("totalQty")) Then
                            x1 = CDbl(CDbl(mReader("t_IncTax_s") * mReader("totalQty")) - mReader("totalValue"))
                        Else
                            x1 = 0
                        End If
                        dto1.t_discountProperty = String.Format("{0:C}", x1)
                    Catch ex As Exception
                        dto1.t_discountProperty = "error"
                    End Try
                End If


                returnList.Add(dto1)
            End While
            ' Bulk-discount row: with totalDiscount 11, the GST field gets 11 - 11/1.1 = 1, profit
            ' gets the remaining 10, and value gets 11. Profit passes through currency text and
            ' CDbl, which rounds it to two decimals, and the row is counted in the grand totals
            ' below.
            If totalDiscount <> 0 Then
                Dim dto1 As New JALRATIX.DTO.Printing.printSalesReportDTO
                dto1.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto1.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto1.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto1.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty
                dto1.CreatedByProperty = frmMain.theStaffName
                dto1.t_productProperty = "*** BULK DISCOUNT ***"
                dto1.t_discountProperty = CStr(CDbl(0))
                dto1.t_gstProperty = String.Format("{0:C}", CDbl(CDbl(totalDiscount) - CDbl(CDbl(totalDiscount) / 1.1)))
                dto1.t_quantityProperty = CStr(CDbl(0))
                dto1.t_profitProperty = CDbl(String.Format("{0:C}", CDbl(CDbl(totalDiscount) - CDbl((CDbl(totalDiscount) - CDbl(totalDiscount) / 1.1)))))
                dto1.t_valueProperty = String.Format("{0:C}", CDbl(totalDiscount))
                returnList.Add(dto1)
            End If

            Dim grandTotalGST As Double = 0
            Dim grandTotalQTY As Double = 0
            Dim grandTotalProfit As Double = 0
            Dim grandTotalSales As Double = 0

            ' CDbl reads both the plain numbers of product rows and the currency text of the bulk
            ' row in the current culture, so all rows add up together.
            For index As Integer = 0 To returnList.Count - 1 Step 1
                grandTotalGST += CDbl(returnList.Item(index).t_gstProperty)
                grandTotalQTY += CDbl(returnList.Item(index).t_quantityProperty)
                grandTotalProfit += CDbl(returnList.Item(index).t_profitProperty)
                grandTotalSales += CDbl(returnList.Item(index).t_valueProperty)
            Next

            For t = 0 To returnList.Count - 1 Step 1
                returnList.Item(t).t_gst_totalProperty = String.Format("{0:C}", grandTotalGST)
                returnList.Item(t).t_quantity_totalProperty = CStr(grandTotalQTY)
                returnList.Item(t).t_profit_totalProperty = String.Format("{0:C}", grandTotalProfit)
                returnList.Item(t).t_value_totalProperty = String.Format("{0:C}", grandTotalSales)

                If t_option = 0 Then
                    ' Shares of the totals in product mode: a value of 44 against sales of 200
                    ' prints 22.0%. No re-sort follows, so rows keep the query's quantity order
                    ' with the bulk row last.
                    returnList.Item(t).t_perSaleProperty = String.Format("{0:0.0%}", CDbl(returnList.Item(t).t_valueProperty) / grandTotalSales)
                    returnList.Item(t).t_perProfitProperty = String.Format("{0:0.0%}", CDbl(returnList.Item(t).t_profitProperty) / grandTotalProfit)

                End If
            Next
            ' Placeholder when the query returned nothing and there is no bulk discount. The later
            ' assignment leaves t_productProperty empty.
            If returnList.Count = 0 Then
                Dim dto As New JALRATIX.DTO.Printing.printSalesReportDTO
                dto.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty
                dto.CreatedByProperty = frmMain.theStaffName
                dto.t_productProperty = "No data within selection, try a different time frame?"
                dto.t_gstProperty = ""
                dto.t_productProperty = ""
                dto.t_profitProperty = 0
                dto.t_quantityProperty = ""
                dto.t_valueProperty = ""

                returnList.Add(dto)
            End If

        Catch ex As Exception
            frmError.lblError.Text = "A Date/Time error has occured!" & vbNewLine & vbNewLine & "Please change your Regional Settings Format in Control Panel to:" & vbNewLine & "English (United States)."
            frmError.ShowDialog()
            ' Logged as B6, and the rows built so far are returned.
            errorDAO.insertError("B6 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try

        Return returnList
    End Function
    ''' <summary>
    ''' Totals sales like printSalesReport, but in product mode only products with sales in range
    ''' are listed. Unless t_cat is "ALL" in any letter case, only products whose t_category equals
    ''' t_cat are included. Values are stored as currency text, and there are no averages,
    ''' list-price discounts or shares.
    ''' </summary>
    Public Function printSalesReportByCategory(ByVal fromDate As String, ByVal toDate As String, ByVal t_option As Integer, ByVal t_cat As String) As System.Collections.Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO) Implements printDAO.printSalesReportByCategory
        Dim theString As String = ""

        If t_option = 0 Then
            If UCase(t_cat) = "ALL" Then
                theString = "Select C.t_product, C.t_line1,B.* from (Select t_productID, isnull(SUM(t_qana),0) as totalQty, isnull(SUM((t_amta) + ((t_tax * t_amta)/100)),0) as totalValue, isnull(SUM(t_amta-((t_qana*t_copr))),0) as totalProfit, isnull(SUM(t_amta/NULLIF(t_tax, 0)),0) as totalGST From (Select t_productID, t_qana, t_amta, t_tax, t_copr From (Select t_orderID, t_productID, t_qana, t_amta, t_tax, t_copr from orderItems) ZZ,(SELECT t_orderID FROM orders where t_show = 1 and t_date between @fromDate and @toDate) YY where ZZ.t_orderID = YY.t_orderID) XXX Group by t_productID) B, (SELECT [t_productID],[t_product], t_line1 FROM [products]) C where  B.t_productID = C.t_productID"
            Else
                theString = "Select C.t_product, C.t_line1,B.* from (Select t_productID, isnull(SUM(t_qana),0) as totalQty, isnull(SUM((t_amta) + ((t_tax * t_amta)/100)),0) as totalValue, isnull(SUM(t_amta-((t_qana*t_copr))),0) as totalProfit, isnull(SUM(t_amta/NULLIF(t_tax, 0)),0) as totalGST From (Select t_productID, t_qana, t_amta, t_tax, t_copr From (Select t_orderID, t_productID, t_qana, t_amta, t_tax, t_copr from orderItems) ZZ,(SELECT t_orderID FROM orders where t_show = 1 and t_date between @fromDate and @toDate) YY where ZZ.t_orderID = YY.t_orderID) XXX Group by t_productID) B, (SELECT [t_productID],[t_product], t_line1 FROM [products] where t_category = @t_cat) C where  B.t_productID = C.t_productID"
            End If

        Else

            If t_option = 1 Then
                theString = "Select B.t_staffString, Sum(A.totalQty) as totalQty, Sum(A.totalValue) as totalValue, Sum(A.totalProfit) as totalProfit, Sum(A.totalGST) as totalGST From (Select t_orderID, isnull(SUM(t_qana),0) as totalQty, isnull(SUM((t_amta) + ((t_tax * t_amta)/100)),0) as totalValue, isnull(SUM(t_amta-((t_qana*t_copr))),0) as totalProfit, isnull(SUM(t_amta/NULLIF(t_tax, 0)),0) as totalGST from orderItems group by t_orderID) A," & _
                            " (Select t_orderID, t_staffString from orders where t_show = 1 and t_date between @fromDate and @toDate) B where A.t_orderID = B.t_orderID Group by B.t_staffString"
            End If

        End If

        Dim cmd As New SqlCommand(theString, DBConnection)
        cmd.Parameters.AddWithValue("@fromDate", If(fromDate, ""))
        cmd.Parameters.AddWithValue("@toDate", If(toDate, ""))
        ' @t_cat is added in every case. The queries that do not reference it simply leave it
        ' unused.
        cmd.Parameters.AddWithValue("@t_cat", If(t_cat, ""))

        Dim mReader As SqlDataReader
        Dim returnList As New Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO)
        Dim x As New JALRATIX.DAO.Order.orderDAOImpl
        Dim totalDiscount As Double = x.getTotalDiscount(fromDate, toDate)


        Try
            cmd.Connection.Open()
            ' The timeout is read when ExecuteReader runs, so setting it after Open still applies.
            ' The value is in seconds.
            cmd.CommandTimeout = 999999
            mReader = cmd.ExecuteReader()
            While mReader.Read()
                Dim dto1 As New JALRATIX.DTO.Printing.printSalesReportDTO
                dto1.t_discountProperty = String.Format("{0:C}", totalDiscount)
                Try
                    dto1.t_abnProperty = "Report for Period: " & fromDate & " to " & toDate
                Catch ex As Exception
                    dto1.t_abnProperty = "Report for Period: " & fromDate & " to " & toDate
                End Try

                dto1.t_addressProperty = ""
                dto1.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto1.t_phoneProperty = ""

                ' As in printSalesReport, covers are re-queried per row and come out the same on
                ' every row.
                dto1.CreatedByProperty = frmMain.theStaffName & " (Covers: " & getNumberOfPeopleBetweenID(fromDate, toDate) & ")"

                If t_option = 0 Then
                    dto1.t_productProperty = CStr(mReader("t_product").ToString)
                Else
                    dto1.t_productProperty = CStr(mReader("t_staffString"))
                End If
                dto1.t_gstProperty = String.Format("{0:C}", CDbl(mReader("totalGST")))
                dto1.t_quantityProperty = CStr(CDbl(mReader("totalQty")))

                ' Profit is rounded to two decimals by formatting it as currency and parsing it
                ' back.
                dto1.t_profitProperty = CDbl(String.Format("{0:C}", CDbl(mReader("totalProfit"))))
                dto1.t_valueProperty = String.Format("{0:C}", CDbl(mReader("totalValue")))


                returnList.Add(dto1)
            End While
            If totalDiscount <> 0 Then
                Dim dto1 As New JALRATIX.DTO.Printing.printSalesReportDTO
                dto1.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto1.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto1.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto1.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty
                dto1.CreatedByProperty = frmMain.theStaffName
                dto1.t_productProperty = "*** BULK DISCOUNT ***"
                dto1.t_discountProperty = CStr(CDbl(0))
                dto1.t_gstProperty = String.Format("{0:C}", CDbl(CDbl(totalDiscount) - CDbl(CDbl(totalDiscount) / 1.1)))
                dto1.t_quantityProperty = CStr(CDbl(0))
                dto1.t_profitProperty = CDbl(String.Format("{0:C}", CDbl(CDbl(totalDiscount) - CDbl((CDbl(totalDiscount) - CDbl(totalDiscount) / 1.1)))))
                dto1.t_valueProperty = String.Format("{0:C}", CDbl(totalDiscount))
                returnList.Add(dto1)
            End If

            Dim grandTotalGST As Double = 0
            Dim grandTotalQTY As Double = 0
            Dim grandTotalProfit As Double = 0
            Dim grandTotalSales As Double = 0

            ' All fields here are currency text apart from quantity, and CDbl accepts both forms.
            For index As Integer = 0 To returnList.Count - 1 Step 1
                grandTotalGST += CDbl(returnList.Item(index).t_gstProperty)
                grandTotalQTY += CDbl(returnList.Item(index).t_quantityProperty)
                grandTotalProfit += CDbl(returnList.Item(index).t_profitProperty)
                grandTotalSales += CDbl(returnList.Item(index).t_valueProperty)
            Next

            For t = 0 To returnList.Count - 1 Step 1
                returnList.Item(t).t_gst_totalProperty = String.Format("{0:C}", grandTotalGST)
                returnList.Item(t).t_quantity_totalProperty = CStr(grandTotalQTY)
                returnList.Item(t).t_profit_totalProperty = String.Format("{0:C}", grandTotalProfit)
                returnList.Item(t).t_value_totalProperty = String.Format("{0:C}", grandTotalSales)

            Next

            If returnList.Count = 0 Then
                Dim dto As New JALRATIX.DTO.Printing.printSalesReportDTO
                dto.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty
                dto.CreatedByProperty = frmMain.theStaffName
                dto.t_productProperty = "No data within selection, try a different time frame?"
                dto.t_gstProperty = ""
                dto.t_productProperty = ""
                dto.t_profitProperty = 0
                dto.t_quantityProperty = ""
                dto.t_valueProperty = ""

                returnList.Add(dto)
            End If

        Catch ex As Exception
            frmError.lblError.Text = "A Date/Time error has occured!" & vbNewLine & vbNewLine & "Please change your Regional Settings Format in Control Panel to:" & vbNewLine & "English (United States)."
            frmError.ShowDialog()
            ' Logged as B7.
            errorDAO.insertError("B7 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try

        Return returnList
    End Function
    Public Function printPaymentTypeReport(ByVal fromDate As String, ByVal toDate As String) As System.Collections.Generic.List(Of JALRATIX.DTO.Printing.printPaymentTypeReportDTO) Implements printDAO.printPaymentTypeReport
        Dim theString As String = "select A.t_paymentMethod, isnull(sum(A.t_paid),0) as totalPaid  from"
        theString &= " (Select t_orderID, t_paid, t_paymentMethod from payments where t_paymentMethod <> 'Account' and t_datePaid between @fromDate and @toDate) A,"
        theString &= " (SELECT t_orderID FROM orders where t_show = 1 and t_date between @fromDate and @toDate) B"
        theString &= " where A.t_orderID = B.t_orderID"
        theString &= " group by A.t_paymentMethod"
        Dim cmd As New SqlCommand(theString, DBConnection)
        cmd.Parameters.AddWithValue("@fromDate", If(fromDate, ""))
        cmd.Parameters.AddWithValue("@toDate", If(toDate, ""))

        Dim mReader As SqlDataReader
        Dim returnList As New Generic.List(Of JALRATIX.DTO.Printing.printPaymentTypeReportDTO)
        Dim x As New JALRATIX.DAO.Order.orderDAOImpl
        Dim accountTotal As Double
        Dim accountTotal2 As Double
        Try
            cmd.Connection.Open()
            mReader = cmd.ExecuteReader()
            While mReader.Read()
                Dim dto1 As New JALRATIX.DTO.Printing.printPaymentTypeReportDTO

                Try
                    dto1.t_abnProperty = "Report for Period: " & fromDate & " to " & toDate
                Catch ex As Exception
                    dto1.t_abnProperty = "Report for Period: " & fromDate & " to " & toDate
                End Try

                dto1.t_addressProperty = ""
                dto1.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto1.t_phoneProperty = ""

                dto1.CreatedByProperty = frmMain.theStaffName & " (Covers: " & getNumberOfPeopleBetweenID(fromDate, toDate) & ")"

                dto1.t_productProperty = CStr(mReader("t_paymentMethod"))
                dto1.t_valueProperty = String.Format("{0:C}", CDbl(mReader("totalPaid")))
                returnList.Add(dto1)
            End While
            accountTotal = 0
            accountTotal = returnAllNonAccount(fromDate, toDate)
            If accountTotal <> 0 Then
                Dim dto1 As New JALRATIX.DTO.Printing.printPaymentTypeReportDTO
                Try
                    dto1.t_abnProperty = "Report for Period: " & fromDate & " to " & toDate
                Catch ex As Exception
                    dto1.t_abnProperty = "Report for Period: " & fromDate & " to " & toDate
                End Try

                dto1.t_addressProperty = ""
                dto1.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto1.t_phoneProperty = ""

                dto1.CreatedByProperty = frmMain.theStaffName
                dto1.t_productProperty = "*** ON ACCOUNT ***"
                dto1.t_valueProperty = String.Format("{0:C}", accountTotal)
                returnList.Add(dto1)
            End If

            accountTotal2 = 0

            For index As Integer = 0 To returnList.Count - 1 Step 1
                accountTotal2 += CDbl(returnList.Item(index).t_valueProperty)
            Next

            For t = 0 To returnList.Count - 1 Step 1
                returnList.Item(t).t_value_totalProperty = String.Format("{0:C}", accountTotal2)
            Next


            If returnList.Count = 0 Then
                Dim dto1 As New JALRATIX.DTO.Printing.printPaymentTypeReportDTO
                Try
                    dto1.t_abnProperty = "Report for Period: " & fromDate & " to " & toDate
                Catch ex As Exception
                    dto1.t_abnProperty = "Report for Period: " & fromDate & " to " & toDate
                End Try

                dto1.t_addressProperty = ""
                dto1.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto1.t_phoneProperty = ""
                dto1.CreatedByProperty = frmMain.theStaffName
                dto1.t_productProperty = "No data within selection, try a different time frame?"
                dto1.t_productProperty = ""
                dto1.t_valueProperty = ""
                returnList.Add(dto1)
            End If

        Catch ex As Exception
            frmError.lblError.Text = "A Date/Time error has occured!" & vbNewLine & vbNewLine & "Please change your Regional Settings Format in Control Panel to:" & vbNewLine & "English (United States)."
            frmError.ShowDialog()
            errorDAO.insertError("B8 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try

        Return returnList
    End Function
    Public Function getNumberOfPeopleBetweenID(ByVal fromDate As String, ByVal toDate As String) As Integer Implements printDAO.getNumberOfPeopleBetweenID
        Dim theString As String = "SELECT isnull(sum([numberOfPeople]), '0') as numberOfPeople  FROM [dbo].[orders] where t_show = 1 and t_date between @fromDate and @toDate"


        Dim cmd As New SqlCommand(theString, DBConnection1)
        cmd.Parameters.AddWithValue("@fromDate", If(fromDate, ""))
        cmd.Parameters.AddWithValue("@toDate", If(toDate, ""))
        Dim mReader As SqlDataReader

        Dim numberOfPeople As Integer = 0
        Try
            cmd.Connection.Open()
            mReader = cmd.ExecuteReader()
            While mReader.Read()
                numberOfPeople = CInt(mReader("numberOfPeople"))
            End While
        Catch ex As Exception
            frmError.lblError.Text = "A Date/Time error has occured!" & vbNewLine & vbNewLine & "Please change your Regional Settings Format in Control Panel to:" & vbNewLine & "English (United States)."
            frmError.ShowDialog()
            errorDAO.insertError("B9 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return numberOfPeople
    End Function
    Public Function returnAllNonAccount(ByVal fromDate As String, ByVal toDate As String) As Double


        Dim theString As String = "Select (C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) as totalRemaining from (SELECT * FROM orders where t_show = 1 and t_date between @fromDate and @toDate) A, (Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders) C where" & _
            " A.t_orderID = C.t_orderID"

        Dim cmd As New SqlCommand(theString, DBConnection1)
        cmd.Parameters.AddWithValue("@fromDate", If(fromDate, ""))
        cmd.Parameters.AddWithValue("@toDate", If(toDate, ""))
        Dim mReader As SqlDataReader

        Dim theReturnValue As Double = 0.0
        Try
            cmd.Connection.Open()
            mReader = cmd.ExecuteReader()
            While mReader.Read()
                theReturnValue += mReader("totalRemaining")
            End While
        Catch ex As Exception
            frmError.lblError.Text = "A Date/Time error has occured!" & vbNewLine & vbNewLine & "Please change your Regional Settings Format in Control Panel to:" & vbNewLine & "English (United States)."
            frmError.ShowDialog()
            errorDAO.insertError("B10 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try

        Return theReturnValue

    End Function
    ''' <summary>
    ''' Totals sales per product category for shown orders in range. Products whose category is
    ''' null, or whose product row is missing, fall under 'Unknown' through the left join and
    ''' isnull. A bulk-discount row and grand totals are added exactly as in the other sales
    ''' reports.
    ''' </summary>
    Public Function printSalesReportByCategory(ByVal fromDate As String, ByVal toDate As String) As System.Collections.Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO) Implements printDAO.printSalesReportByCategory
        ' The inner join of ZZ and YY limits item lines to shown orders dated in range before
        ' grouping by product. The outer query then sums those product totals per category.
        Dim theString As String = "select isnull(X.t_category,'Unknown') as t_category, sum(totalQty) as totalQty, sum(totalValue) as totalValue, sum(totalProfit) as totalProfit, sum(totalGST) as totalGST from (Select C.t_category,B.* from (Select t_productID, isnull(SUM(t_qana),0) as totalQty, isnull(SUM((t_amta) + ((t_tax * t_amta)/100)),0) as totalValue, isnull(SUM(t_amta-((t_qana*t_copr))),0) as totalProfit, isnull(SUM(t_amta/NULLIF(t_tax, 0)),0) as totalGST From (Select t_productID, t_qana, t_amta, t_tax, t_copr From (Select t_orderID, t_productID, t_qana, t_amta, t_tax, t_copr from orderItems) ZZ,(SELECT t_orderID FROM orders where t_show = 1 and t_date between @fromDate and @toDate) YY where ZZ.t_orderID = YY.t_orderID) XXX Group by t_productID) B left join (SELECT [t_productID],[t_category] FROM [products]) C ON B.t_productID = C.t_productID) X group by t_category"
        Dim cmd As New SqlCommand(theString, DBConnection)
        cmd.Parameters.AddWithValue("@fromDate", If(fromDate, ""))
        cmd.Parameters.AddWithValue("@toDate", If(toDate, ""))

        Dim mReader As SqlDataReader
        Dim returnList As New Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO)
        Dim x As New JALRATIX.DAO.Order.orderDAOImpl
        Dim totalDiscount As Double = x.getTotalDiscount(fromDate, toDate)
        Try
            cmd.Connection.Open()
            mReader = cmd.ExecuteReader()
            While mReader.Read()
                Dim dto1 As New JALRATIX.DTO.Printing.printSalesReportDTO
                dto1.t_discountProperty = String.Format("{0:C}", totalDiscount)
                Try
                    dto1.t_abnProperty = "Report for Period: " & fromDate & " to " & toDate
                Catch ex As Exception
                    dto1.t_abnProperty = "Report for Period: " & fromDate & " to " & toDate
                End Try

                dto1.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto1.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto1.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty

                dto1.CreatedByProperty = frmMain.theStaffName

                ' Line breaks become commas so the category prints on one line.
                dto1.t_productProperty = mReader("t_category").ToString.Replace(vbNewLine, ",")

                dto1.t_gstProperty = String.Format("{0:C}", CDbl(mReader("totalGST")))
                dto1.t_quantityProperty = CStr(CDbl(mReader("totalQty")))

                ' Rounded to two decimals through currency text, the same way as in the
                ' four-argument overload.
                dto1.t_profitProperty = CDbl(String.Format("{0:C}", CDbl(mReader("totalProfit"))))
                dto1.t_valueProperty = String.Format("{0:C}", CDbl(mReader("totalValue")))
                returnList.Add(dto1)
            End While
            If totalDiscount <> 0 Then
                Dim dto1 As New JALRATIX.DTO.Printing.printSalesReportDTO
                dto1.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto1.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto1.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto1.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty
                dto1.CreatedByProperty = frmMain.theStaffName
                dto1.t_productProperty = "*** BULK DISCOUNT ***"
                dto1.t_discountProperty = CStr(CDbl(0))
                dto1.t_gstProperty = String.Format("{0:C}", CDbl(CDbl(totalDiscount) - CDbl(CDbl(totalDiscount) / 1.1)))
                dto1.t_quantityProperty = CStr(CDbl(0))
                dto1.t_profitProperty = CDbl(String.Format("{0:C}", CDbl(CDbl(totalDiscount) - CDbl((CDbl(totalDiscount) - CDbl(totalDiscount) / 1.1)))))
                dto1.t_valueProperty = String.Format("{0:C}", CDbl(totalDiscount))
                returnList.Add(dto1)
            End If

            Dim grandTotalGST As Double = 0
            Dim grandTotalQTY As Double = 0
            Dim grandTotalProfit As Double = 0
            Dim grandTotalSales As Double = 0

            For index As Integer = 0 To returnList.Count - 1 Step 1
                grandTotalGST += CDbl(returnList.Item(index).t_gstProperty)
                grandTotalQTY += CDbl(returnList.Item(index).t_quantityProperty)
                grandTotalProfit += CDbl(returnList.Item(index).t_profitProperty)
                grandTotalSales += CDbl(returnList.Item(index).t_valueProperty)
            Next

            For t = 0 To returnList.Count - 1 Step 1
                returnList.Item(t).t_gst_totalProperty = String.Format("{0:C}", grandTotalGST)
                returnList.Item(t).t_quantity_totalProperty = CStr(grandTotalQTY)
                returnList.Item(t).t_profit_totalProperty = String.Format("{0:C}", grandTotalProfit)
                returnList.Item(t).t_value_totalProperty = String.Format("{0:C}", grandTotalSales)

            Next

            If returnList.Count = 0 Then
                Dim dto As New JALRATIX.DTO.Printing.printSalesReportDTO
                dto.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty
                dto.CreatedByProperty = frmMain.theStaffName
                dto.t_productProperty = "No data within selection, try a different time frame?"
                dto.t_gstProperty = ""
                dto.t_productProperty = ""
                dto.t_profitProperty = 0
                dto.t_quantityProperty = ""
                dto.t_valueProperty = ""

                returnList.Add(dto)
            End If

        Catch ex As Exception
            frmError.lblError.Text = "A Date/Time error has occured!" & vbNewLine & vbNewLine & "Please change your Regional Settings Format in Control Panel to:" & vbNewLine & "English (United States)."
            frmError.ShowDialog()
            ' Logged as B11.
            errorDAO.insertError("B11 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try

        Return returnList
    End Function
    ''' <summary>
    ''' Returns one row per shown order in range with its net total (t_orderTotal minus t_discount)
    ''' and the driver's staff name. The name is '-- unknown --' when t_driver matches no staff row.
    ''' No totals are computed.
    ''' </summary>
    Public Function printSalesReportByDriver(ByVal fromDate As String, ByVal toDate As String) As System.Collections.Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO) Implements printDAO.printSalesReportByDriver
        Dim theString As String = "Select t_orderID, t_date, (t_orderTotal-t_discount) as t_orderTotal, isnull((select t_name from staff where t_staffID = O.t_driver), '-- unknown --') as staffName from orders O where t_show = 1 and t_date between @fromDate and @toDate"

        Dim cmd As New SqlCommand(theString, DBConnection)
        cmd.Parameters.AddWithValue("@fromDate", If(fromDate, ""))
        cmd.Parameters.AddWithValue("@toDate", If(toDate, ""))

        Dim mReader As SqlDataReader
        Dim returnList As New Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO)
        Dim x As New JALRATIX.DAO.Order.orderDAOImpl
        Dim totalDiscount As Double = x.getTotalDiscount(fromDate, toDate)
        Try
            cmd.Connection.Open()
            mReader = cmd.ExecuteReader()
            While mReader.Read()
                Dim dto1 As New JALRATIX.DTO.Printing.printSalesReportDTO
                dto1.t_discountProperty = String.Format("{0:C}", totalDiscount)
                dto1.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto1.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto1.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto1.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty
                dto1.CreatedByProperty = frmMain.theStaffName
                ' The DTO fields are reused here: product holds the order ID, paid the order
                ' date as text, quantity the net total as currency, and value the driver name.
                dto1.t_productProperty = CStr(mReader("t_orderID"))
                dto1.t_paidProperty = Format(mReader("t_date"), "dd MMM, yyyy")
                dto1.t_quantityProperty = String.Format("{0:C}", CDbl(mReader("t_orderTotal")))
                dto1.t_valueProperty = CStr(mReader("staffName"))
                returnList.Add(dto1)
            End While
            If returnList.Count = 0 Then
                Dim dto As New JALRATIX.DTO.Printing.printSalesReportDTO
                dto.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty
                dto.CreatedByProperty = frmMain.theStaffName
                dto.t_productProperty = "No data within selection, try a different time frame?"
                dto.t_profitProperty = 0
                dto.t_quantityProperty = ""
                dto.t_valueProperty = ""

                returnList.Add(dto)
            End If
        Catch ex As Exception
            frmError.lblError.Text = "A Date/Time error has occured!" & vbNewLine & vbNewLine & "Please change your Regional Settings Format in Control Panel to:" & vbNewLine & "English (United States)."
            frmError.ShowDialog()
            ' Logged as B12.
            errorDAO.insertError("B12 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try

        Return returnList
    End Function
    ''' <summary>
    ''' Returns net sales of shown orders in range grouped by hour of day, from 0 to 23, in
    ''' ascending order.
    ''' </summary>
    Public Function printSalesReportByHour(ByVal fromDate As String, ByVal toDate As String) As System.Collections.Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO) Implements printDAO.printSalesReportByHour
        Dim theString As String = "select datepart(hh,t_date) as theHour, sum((t_orderTotal-t_discount)) as totalSales from orders where t_date between @fromDate and @toDate and t_show = 1 group by datepart(hh,t_date) order by datepart(hh,t_date) asc"

        Dim cmd As New SqlCommand(theString, DBConnection)
        cmd.Parameters.AddWithValue("@fromDate", If(fromDate, ""))
        cmd.Parameters.AddWithValue("@toDate", If(toDate, ""))

        Dim mReader As SqlDataReader
        Dim returnList As New Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO)
        Dim x As New JALRATIX.DAO.Order.orderDAOImpl
        Dim totalDiscount As Double = x.getTotalDiscount(fromDate, toDate)
        Try
            cmd.Connection.Open()
            mReader = cmd.ExecuteReader()
            While mReader.Read()
                Dim dto1 As New JALRATIX.DTO.Printing.printSalesReportDTO
                dto1.t_discountProperty = String.Format("{0:C}", totalDiscount)
                dto1.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto1.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto1.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto1.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty
                Try
                    ' CDate parses with the current culture; when parsing fails, the raw date
                    ' strings are used instead.
                    dto1.CreatedByProperty = "Report period: " & Format(CDate(fromDate), "dd MMM, yyyy") & " to " & Format(CDate(toDate), "dd MMM, yyyy")
                Catch ex As Exception
                    dto1.CreatedByProperty = "Report period: " & fromDate & " to " & toDate
                End Try

                ' Hour 9 prints as 9 AM and hour 15 as 3 PM. Hours 0 and 12 both take the first
                ' branch and print as 0 AM and 12 AM.
                If mReader("theHour") < 13 Then
                    dto1.t_productProperty = mReader("theHour") & " AM"
                Else
                    dto1.t_productProperty = (mReader("theHour") - 12) & " PM"
                End If

                dto1.t_valueProperty = String.Format("{0:C}", CDbl(mReader("totalSales")))
                returnList.Add(dto1)
            End While
            If returnList.Count = 0 Then
                Dim dto As New JALRATIX.DTO.Printing.printSalesReportDTO
                dto.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty
                dto.CreatedByProperty = frmMain.theStaffName
                dto.t_productProperty = "No data within selection, try a different time frame?"
                dto.t_profitProperty = 0
                dto.t_quantityProperty = ""
                dto.t_valueProperty = ""

                returnList.Add(dto)
            End If
        Catch ex As Exception
            frmError.lblError.Text = "A Date/Time error has occured!" & vbNewLine & vbNewLine & "Please change your Regional Settings Format in Control Panel to:" & vbNewLine & "English (United States)."
            frmError.ShowDialog()
            errorDAO.insertError("B13 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try

        Return returnList
    End Function
    ''' <summary>
    ''' Lists item lines sold more than 0.01 below list price, with staff, order and description.
    ''' Orders are chosen by date only, with no t_show filter, so hidden orders are included.
    ''' </summary>
    Public Function printSalesReportForOwner_1(ByVal fromDate As String, ByVal toDate As String) As System.Collections.Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO) Implements printDAO.printSalesReportForOwner_1
        Dim theString As String = ""
        ' SoldFor is t_amta plus t_amta divided by t_tax, with nothing added when t_tax is 0.
        ' SellingPrice is quantity times t_IncTax_s. Example: t_amta 20 and t_tax 10 give 22; qty
        ' 2 at 12 gives 24; the line is listed because 22 is below 23.99, with a difference of
        ' $2.00.
        theString &= vbNewLine & "Select W.t_staff, W.t_staffString, X.t_orderID, X.t_dsca, (X.t_amta + (Select Case when X.t_tax=0 then 0 Else (X.t_amta/X.t_tax) End)) as SoldFor, (X.t_qana * t_IncTax_s) as SellingPrice"
        theString &= vbNewLine & "From"
        theString &= vbNewLine & "(Select t_orderID, t_staff, t_staffString from orders where t_date between @fromDate and @toDate) W"

        theString &= vbNewLine & "left join"
        theString &= vbNewLine & "(SELECT t_orderID, [t_productID],t_dsca, [t_qana],[t_amta],t_tax FROM [orderItems]) X"
        theString &= vbNewLine & "on W.t_orderID = X.t_orderID"

        theString &= vbNewLine & "left join"
        theString &= vbNewLine & "(Select t_productID, t_IncTax_s from products) Y"
        theString &= vbNewLine & "on X.t_productID = Y.t_productID"

        Dim cmd As New SqlCommand(theString, DBConnection)
        cmd.Parameters.AddWithValue("@fromDate", If(fromDate, ""))
        cmd.Parameters.AddWithValue("@toDate", If(toDate, ""))

        Dim mReader As SqlDataReader
        Dim returnList As New Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO)
        Dim x As New JALRATIX.DAO.Order.orderDAOImpl
        Dim totalDiscount As Double = x.getTotalDiscount(fromDate, toDate)
        Try
            cmd.Connection.Open()
            mReader = cmd.ExecuteReader()
            While mReader.Read()
                Dim dto1 As New JALRATIX.DTO.Printing.printSalesReportDTO
                dto1.t_discountProperty = String.Format("{0:C}", totalDiscount)
                dto1.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto1.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto1.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto1.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty
                dto1.CreatedByProperty = frmMain.theStaffName
                ' The DTO fields are reused: product holds t_staff, profit_total the staff string,
                ' quantity_total the order ID, and value_total the description with line breaks as
                ' commas. Profit holds SoldFor and quantity holds SellingPrice.
                dto1.t_productProperty = mReader("t_staff")
                dto1.t_profit_totalProperty = mReader("t_staffString")
                dto1.t_quantity_totalProperty = mReader("t_orderID")
                dto1.t_value_totalProperty = mReader("t_dsca").ToString.Replace(vbNewLine, ",")
                dto1.t_profitProperty = CDbl(String.Format("{0:C}", CDbl(mReader("SoldFor"))))
                dto1.t_quantityProperty = String.Format("{0:C}", CDbl(mReader("SellingPrice")))

                dto1.t_valueProperty = String.Format("{0:C}", CDbl(CDbl(mReader("SellingPrice")) - CDbl(mReader("SoldFor"))))
                ' The below-list-price filter runs here in code rather than in SQL, so every item
                ' line is read and only those short by more than 0.01 are kept.
                If CDbl(mReader("SoldFor")) < CDbl(mReader("SellingPrice")) - 0.01 Then
                    returnList.Add(dto1)
                End If

            End While
            If returnList.Count = 0 Then
                Dim dto As New JALRATIX.DTO.Printing.printSalesReportDTO
                dto.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty
                dto.CreatedByProperty = frmMain.theStaffName
                dto.t_productProperty = "No data within selection, try a different time frame?"
                dto.t_profitProperty = CDbl(0)
                dto.t_quantityProperty = ""
                dto.t_valueProperty = ""

                returnList.Add(dto)
            End If
        Catch ex As Exception
            frmError.lblError.Text = "A Date/Time error has occured!" & vbNewLine & vbNewLine & "Please change your Regional Settings Format in Control Panel to:" & vbNewLine & "English (United States)."
            frmError.ShowDialog()
            ' Logged as B14.
            errorDAO.insertError("B14 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try

        Return returnList
    End Function
    ''' <summary>
    ''' Returns one row per order in range, hidden or shown, with its discount and its total before
    ''' discount. The fields are reused: product holds the order ID, profit_total t_staff,
    ''' quantity_total the staff string, profit the discount and quantity the total.
    ''' </summary>
    Public Function printSalesReportForOwner_2(ByVal fromDate As String, ByVal toDate As String) As System.Collections.Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO) Implements printDAO.printSalesReportForOwner_2
        Dim theString As String = "Select t_orderID, t_staff, t_staffString, t_discount, (t_orderTotal) as OriginalTotal from orders where t_date between @fromDate and @toDate"

        Dim cmd As New SqlCommand(theString, DBConnection)
        cmd.Parameters.AddWithValue("@fromDate", If(fromDate, ""))
        cmd.Parameters.AddWithValue("@toDate", If(toDate, ""))

        Dim mReader As SqlDataReader
        Dim returnList As New Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO)
        Dim x As New JALRATIX.DAO.Order.orderDAOImpl
        Dim totalDiscount As Double = x.getTotalDiscount(fromDate, toDate)
        Try
            cmd.Connection.Open()
            mReader = cmd.ExecuteReader()
            While mReader.Read()
                Dim dto1 As New JALRATIX.DTO.Printing.printSalesReportDTO
                dto1.t_discountProperty = String.Format("{0:C}", totalDiscount)
                dto1.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto1.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto1.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto1.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty
                dto1.CreatedByProperty = frmMain.theStaffName
                dto1.t_productProperty = mReader("t_orderID")
                dto1.t_profit_totalProperty = mReader("t_staff")
                dto1.t_quantity_totalProperty = mReader("t_staffString")
                dto1.t_profitProperty = CDbl(String.Format("{0:C}", CDbl(mReader("t_discount"))))
                dto1.t_quantityProperty = String.Format("{0:C}", CDbl(mReader("OriginalTotal")))


                returnList.Add(dto1)

            End While
            If returnList.Count = 0 Then
                Dim dto As New JALRATIX.DTO.Printing.printSalesReportDTO
                dto.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty
                dto.CreatedByProperty = frmMain.theStaffName
                dto.t_productProperty = "No data within selection, try a different time frame?"
                dto.t_profitProperty = 0
                dto.t_quantityProperty = ""
                dto.t_valueProperty = ""

                returnList.Add(dto)
            End If
        Catch ex As Exception
            frmError.lblError.Text = "A Date/Time error has occured!" & vbNewLine & vbNewLine & "Please change your Regional Settings Format in Control Panel to:" & vbNewLine & "English (United States)."
            frmError.ShowDialog()
            ' Logged as B15.
            errorDAO.insertError("B15 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try

        Return returnList
    End Function
    ''' <summary>
    ''' Lists shown orders in range with a discount above 0, giving the staff string, discount
    ''' amount and note. It then writes the sum of those discounts onto every row.
    ''' </summary>
    Public Function printDiscountNotes(ByVal fromDate As String, ByVal toDate As String) As System.Collections.Generic.List(Of JALRATIX.DTO.Printing.printStaffDiscountDTO) Implements printDAO.printDiscountNotes
        Dim theString As String = "Select t_orderID, t_staffString, isnull(t_discount_note, '') as t_discount_note, t_discount from orders where t_date between @fromDate and @toDate and t_discount > 0 and t_show = 1"
        Dim cmd As New SqlCommand(theString, DBConnection)
        cmd.Parameters.AddWithValue("@fromDate", If(fromDate, ""))
        cmd.Parameters.AddWithValue("@toDate", If(toDate, ""))

        Dim mReader As SqlDataReader
        Dim returnList As New Generic.List(Of JALRATIX.DTO.Printing.printStaffDiscountDTO)
        Dim x As New JALRATIX.DAO.Order.orderDAOImpl
        Dim totalDiscount As Double = x.getTotalDiscount(fromDate, toDate)
        Try
            cmd.Connection.Open()
            mReader = cmd.ExecuteReader()
            While mReader.Read()
                Dim dto1 As New JALRATIX.DTO.Printing.printStaffDiscountDTO
                dto1.CreatedByProperty = frmMain.theStaffName
                ' This value is overwritten a few lines down by the order's own discount.
                dto1.t_discountProperty = String.Format("{0:C}", totalDiscount)
                dto1.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto1.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto1.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto1.t_nameProperty = mReader("t_staffString")
                dto1.t_discountProperty = String.Format("{0:C}", CDbl(mReader("t_discount")))
                dto1.t_invProperty = mReader("t_orderID")
                dto1.t_noteProperty = mReader("t_discount_note")
                returnList.Add(dto1)
            End While
            ' The total comes from the listed rows, not from getTotalDiscount. For example,
            ' discounts of $5.00 and $2.50 give $7.50.
            Dim totals As Double = 0
            For index = 0 To returnList.Count - 1 Step 1
                totals += CDbl(returnList.Item(index).t_discountProperty)
            Next
            For index = 0 To returnList.Count - 1 Step 1
                returnList.Item(index).t_discount_totalProperty = String.Format("{0:C}", totals)
            Next

            ' Only the placeholder keeps the getTotalDiscount figure as its discount text.
            If returnList.Count = 0 Then
                Dim dto1 As New JALRATIX.DTO.Printing.printStaffDiscountDTO
                dto1.CreatedByProperty = frmMain.theStaffName
                dto1.t_discountProperty = String.Format("{0:C}", totalDiscount)
                dto1.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto1.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto1.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto1.t_nameProperty = "No data within timeframe!"
                dto1.t_discountProperty = ""
                dto1.t_invProperty = ""
                dto1.t_noteProperty = ""
                dto1.t_discount_totalProperty = ""
                returnList.Add(dto1)
            End If
        Catch ex As Exception
            frmError.lblError.Text = "A Date/Time error has occured!" & vbNewLine & vbNewLine & "Please change your Regional Settings Format in Control Panel to:" & vbNewLine & "English (United States)."
            frmError.ShowDialog()
            errorDAO.insertError("B16 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try

        Return returnList
    End Function
    ''' <summary>
    ''' Returns net spend per customer for shown orders in range, one row per customer with at least
    ''' one such order. No placeholder is added, so with no orders the list comes back empty.
    ''' </summary>
    Public Function printCustomerSalesReport(ByVal fromDate As String, ByVal toDate As String) As System.Collections.Generic.List(Of JALRATIX.DTO.Printing.printCustomerSalesReportDTO) Implements printDAO.printCustomerSalesReport
        Dim theString As String = "Select A.*, B.* from (SELECT t_customerID, [t_name],[t_surname],[t_phone],[t_mobile],[t_email] FROM [customers]) A, (select t_customerID, sum(t_orderTotal-t_discount) as total from [orders] where t_show = 1 and t_date between @fromDate and @toDate group by t_customerID) B where A.t_customerID = B.t_customerID"

        Dim cmd As New SqlCommand(theString, DBConnection)
        cmd.Parameters.AddWithValue("@fromDate", If(fromDate, ""))
        cmd.Parameters.AddWithValue("@toDate", If(toDate, ""))

        Dim mReader As SqlDataReader
        Dim returnList As New Generic.List(Of JALRATIX.DTO.Printing.printCustomerSalesReportDTO)

        Try
            cmd.Connection.Open()
            mReader = cmd.ExecuteReader()
            While mReader.Read()
                Dim dto1 As New JALRATIX.DTO.Printing.printCustomerSalesReportDTO

                dto1.Name = CStr(mReader("t_name"))
                dto1.Surname = CStr(mReader("t_surname"))
                dto1.Phone = CStr(mReader("t_phone"))
                dto1.Mobile = CStr(mReader("t_mobile"))
                dto1.Email = CStr(mReader("t_email"))
                dto1.Total = String.Format("{0:C}", CDbl(mReader("total")))

                returnList.Add(dto1)
            End While


        Catch ex As Exception
            frmError.lblError.Text = "A Date/Time error has occured!" & vbNewLine & vbNewLine & "Please change your Regional Settings Format in Control Panel to:" & vbNewLine & "English (United States)."
            frmError.ShowDialog()
            ' Logged as B17.
            errorDAO.insertError("B17 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try

        Return returnList
    End Function
    ''' <summary>
    ''' Lists voucher payments made in range, matched to giftVouchers by t_voucherID, with the name
    ''' of the staff member stored on the voucher. Payments whose voucher ID has no giftVouchers row
    ''' are left out.
    ''' </summary>
    Public Function printSalesReportGiftVoucher(ByVal fromDate As String, ByVal toDate As String) As System.Collections.Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO) Implements printDAO.printSalesReportGiftVoucher
        Dim theString As String = "Select X.*, Y.staffName FROM (Select t_orderID, t_paid, t_voucherID from payments where t_paymentMethod = 'Voucher' and t_datePaid between @fromDate and @toDate) X,(select t_voucherID, (Select t_name from staff where t_staffID = V.t_staffID) as staffName from giftVouchers V) Y where X.t_voucherID = Y.t_voucherID"

        Dim cmd As New SqlCommand(theString, DBConnection)
        cmd.Parameters.AddWithValue("@fromDate", If(fromDate, ""))
        cmd.Parameters.AddWithValue("@toDate", If(toDate, ""))

        Dim mReader As SqlDataReader
        Dim returnList As New Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO)
        Dim x As New JALRATIX.DAO.Order.orderDAOImpl
        Dim totalDiscount As Double = x.getTotalDiscount(fromDate, toDate)
        Try
            cmd.Connection.Open()
            mReader = cmd.ExecuteReader()
            While mReader.Read()
                Dim dto1 As New JALRATIX.DTO.Printing.printSalesReportDTO
                dto1.CreatedByProperty = frmMain.theStaffName
                ' The fields are reused: product holds the voucher ID, profit_total the order ID,
                ' value_total the unformatted amount paid, and quantity_total the staff name.
                dto1.t_productProperty = mReader("t_voucherID")
                dto1.t_profit_totalProperty = mReader("t_orderID")
                dto1.t_value_totalProperty = mReader("t_paid")
                dto1.t_quantity_totalProperty = mReader("staffName")
                returnList.Add(dto1)
            End While
            If returnList.Count = 0 Then
                Dim dto As New JALRATIX.DTO.Printing.printSalesReportDTO
                dto.CreatedByProperty = frmMain.theStaffName
                dto.t_productProperty = "No data within selection, try a different time frame?"
                dto.t_profit_totalProperty = ""
                dto.t_value_totalProperty = ""
                returnList.Add(dto)
            End If
        Catch ex As Exception
            frmError.lblError.Text = "A Date/Time error has occured!" & vbNewLine & vbNewLine & "Please change your Regional Settings Format in Control Panel to:" & vbNewLine & "English (United States)."
            frmError.ShowDialog()
            errorDAO.insertError("B18 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try

        Return returnList
    End Function
    ''' <summary>
    ''' Returns net spend per customer for shown orders in range, limited to t_customerID above
    ''' 1001. The company is appended in brackets when it is not empty, as in "name surname
    ''' (company)".
    ''' </summary>
    Public Function printSalesReportByCustomer(ByVal fromDate As String, ByVal toDate As String) As System.Collections.Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO) Implements printDAO.printSalesReportByCustomer
        Dim theString As String = "Select A.*, B.* from (SELECT isnull(t_company, '') as t_company, t_customerID, [t_name],[t_surname],[t_phone],[t_mobile],[t_email] FROM [customers] where t_customerID > 1001) A, (select t_customerID, sum(t_orderTotal-t_discount) as total from [orders] where t_show = 1 and t_date between @fromDate and @toDate group by t_customerID) B where A.t_customerID = B.t_customerID"

        Dim cmd As New SqlCommand(theString, DBConnection)
        cmd.Parameters.AddWithValue("@fromDate", If(fromDate, ""))
        cmd.Parameters.AddWithValue("@toDate", If(toDate, ""))

        Dim mReader As SqlDataReader
        Dim returnList As New Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO)

        Try
            cmd.Connection.Open()
            mReader = cmd.ExecuteReader()
            Dim counter As Integer = 0
            While mReader.Read()
                Dim dto1 As New JALRATIX.DTO.Printing.printSalesReportDTO

                dto1.t_discountProperty = ""
                dto1.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto1.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto1.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto1.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty
                dto1.CreatedByProperty = frmMain.theStaffName
                If mReader("t_company") <> "" Then
                    dto1.t_productProperty = mReader("t_name") & " " & mReader("t_surname") & " (" & mReader("t_company") & ")"
                Else
                    dto1.t_productProperty = mReader("t_name") & " " & mReader("t_surname")
                End If

                dto1.t_valueProperty = String.Format("{0:C}", CDbl(mReader("total")))

                returnList.Add(dto1)

                counter = 1
            End While
            ' counter becomes 1 on the first row read, so this placeholder is added only when the
            ' query returned nothing.
            If counter = 0 Then
                Dim dto As New JALRATIX.DTO.Printing.printSalesReportDTO
                dto.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty
                dto.CreatedByProperty = frmMain.theStaffName
                dto.t_productProperty = "No data within selection, try a different time frame?"
                dto.t_profitProperty = 0
                dto.t_quantityProperty = ""
                dto.t_valueProperty = ""

                returnList.Add(dto)
            End If

        Catch ex As Exception
            frmError.lblError.Text = "A Date/Time error has occured!" & vbNewLine & vbNewLine & "Please change your Regional Settings Format in Control Panel to:" & vbNewLine & "English (United States)."
            frmError.ShowDialog()
            errorDAO.insertError("B19 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try

        Return returnList
    End Function
    ''' <summary>
    ''' Lists deletedOrders entries dated in range. The right join keeps every entry even when no
    ''' hidden order has that ID; the order columns are then null and the total falls back to 0
    ''' through isnull. Sorting on A.t_orderID puts those unmatched entries first, because SQL
    ''' Server sorts NULL lowest.
    ''' </summary>
    Public Function printDeletedOrders(ByVal fromDate As String, ByVal toDate As String) As System.Collections.Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO) Implements printDAO.printDeletedOrders
        Dim theString As String = "Select A.*, isnull(B.t_staffName, '-- unknown --') As t_staffName, isnull(B.t_notes, '') As t_notes, isnull(C.t_orderTotal, 0) As t_orderTotal from (Select t_staffString, t_orderID from orders where t_show = 0) A right join (select orderID, t_staffName, t_notes from deletedOrders where t_date between @fromDate and @toDate) B on A.t_orderID = B.orderID left join (Select t_orderID, t_orderTotal from orders) C on B.orderID = C.t_orderID order by A.t_orderID asc"
        Dim cmd As New SqlCommand(theString, DBConnection)
        cmd.Parameters.AddWithValue("@fromDate", If(fromDate, ""))
        cmd.Parameters.AddWithValue("@toDate", If(toDate, ""))

        Dim mReader As SqlDataReader
        Dim returnList As New Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO)
        Dim x As New JALRATIX.DAO.Order.orderDAOImpl
        Try
            cmd.Connection.Open()
            mReader = cmd.ExecuteReader()
            While mReader.Read()
                Dim dto1 As New JALRATIX.DTO.Printing.printSalesReportDTO
                ' CreatedByProperty is set to the staff name first and then replaced by the
                ' deletion notes. profit_total holds the order ID, product the staff string,
                ' PrintingString the total and value_total the recorded staff name.
                dto1.CreatedByProperty = frmMain.theStaffName
                dto1.t_profit_totalProperty = mReader("t_orderID")
                dto1.t_productProperty = mReader("t_staffString")
                dto1.CreatedByProperty = mReader("t_notes")
                dto1.PrintingStringProperty = String.Format("{0:C}", CDbl(mReader("t_orderTotal")))
                dto1.t_value_totalProperty = mReader("t_staffName")

                returnList.Add(dto1)
            End While
            If returnList.Count = 0 Then
                Dim dto As New JALRATIX.DTO.Printing.printSalesReportDTO

                dto.CreatedByProperty = frmMain.theStaffName
                dto.t_productProperty = "No data within selection, try a different time frame?"
                dto.t_profit_totalProperty = ""
                dto.t_value_totalProperty = ""

                returnList.Add(dto)
            End If
        Catch ex As Exception
            frmError.lblError.Text = "A Date/Time error has occured!" & vbNewLine & vbNewLine & "Please change your Regional Settings Format in Control Panel to:" & vbNewLine & "English (United States)."
            frmError.ShowDialog()
            errorDAO.insertError("B18 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try

        Return returnList
    End Function
    ''' <summary>
    ''' Totals payments per method, excluding Loyalty and Account, for shown orders dated on one
    ''' calendar day. It heads every row with that date and the day's total.
    ''' </summary>
    Public Function printWeeklyReport(ByVal theYear As Integer, ByVal theMonth As Integer, ByVal theDay As Integer) As System.Collections.Generic.List(Of JALRATIX.DTO.Printing.printTillBalanceDTO) Implements printDAO.printWeeklyReport
        ' Year, month and day are matched separately on t_date, so any time on that day counts.
        ' The integers are placed directly into the text.
        Dim theString As String = "Select sum(t_paid) as totalPaid, t_paymentMethod From [payments] Where t_paymentMethod <> 'Loyalty' and t_paymentMethod <> 'Account' and t_orderID in (SELECT [t_orderID]" & _
            " FROM [orders] where t_show = 1 and year(t_date) = " & theYear & " and month(t_date) = " & theMonth & " and day(t_date) = " & theDay & ")" & _
            " Group by t_paymentMethod"

        Dim cmd As New SqlCommand(theString, DBConnection)
        Dim reader As SqlDataReader
        Dim returnList As New Generic.List(Of JALRATIX.DTO.Printing.printTillBalanceDTO)
        Dim theTotal As Double

        ' Built before the Try, so an impossible date such as month 13 throws here and leaves the
        ' method without being logged.
        Dim theDate As Date = New Date(theYear, theMonth, theDay)
        Try
            cmd.Connection.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                Dim dto As New JALRATIX.DTO.Printing.printTillBalanceDTO

                dto.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty

                dto.TransactionsProperty = "Report run on: " & Format(Now, "dddd, dd MMM yyyy") & " at " & Now.ToString("HH:mm")
                dto.SessionOpenedProperty = "Report run by: " & frmMain.theStaffName
                dto.PaymentTypeProperty = reader("t_paymentMethod")
                dto.ExpectedProperty = String.Format("{0:C}", CDbl(reader("totalPaid")))

                returnList.Add(dto)
            End While
            ' Unlike printTillReport, every row counts toward this total, vouchers included.
            theTotal = 0
            For index = 0 To returnList.Count - 1 Step 1
                theTotal += CDbl(returnList.Item(index).ExpectedProperty)
            Next

            For t = 0 To returnList.Count - 1 Step 1
                Try
                    ' Produces text like "*** Date: <long date> ($250.00)". If long-date
                    ' formatting fails, the plain date string is used instead.
                    returnList.Item(t).CashDrawerProperty = "*** Date: " & FormatDateTime(theDate, DateFormat.LongDate) & " (" & String.Format("{0:C}", theTotal) & ")"
                Catch ex As Exception
                    returnList.Item(t).CashDrawerProperty = "*** Date: " & theDate & " (" & String.Format("{0:C}", theTotal) & ")"
                End Try

                returnList.Item(t).t_totalProperty = String.Format("{0:C}", theTotal)
            Next

            If returnList.Count = 0 Then
                Dim dto As New JALRATIX.DTO.Printing.printTillBalanceDTO

                dto.t_abnProperty = JALRATIX.Common.Constants.invoiceDTO.t_abnProperty
                dto.t_addressProperty = JALRATIX.Common.Constants.invoiceDTO.t_addressProperty
                dto.t_businessNameProperty = JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty
                dto.t_phoneProperty = JALRATIX.Common.Constants.invoiceDTO.t_phoneProperty

                dto.TransactionsProperty = "Report run on: " & Format(Now, "dddd, dd MMM yyyy") & " at " & Now.ToString("HH:mm")
                dto.SessionOpenedProperty = "Report run by: " & frmMain.theStaffName
                dto.PaymentTypeProperty = "No transactions for:" & Format(theDate, "dddd, dd MMM yyyy")

                returnList.Add(dto)
            End If

        Catch ex As Exception
            If ex.Message.Contains("Cannot resolve the collation conflict between") Then
                frmError.lblError.Text = "An error has occurred while getting your report." & vbNewLine & "Please contact ELRODEX POS!"
                frmError.ShowDialog()
            End If
            ' Logged under B2, the same code as printTillReport.
            errorDAO.insertError("B2 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try

        Return returnList
    End Function
    ''' <summary>
    ''' Sums payments by method over payments dated in range, excluding Account. It also excludes
    ''' orders that are hidden and dated in range, so a hidden order dated outside the range still
    ''' has its in-range payments counted.
    ''' </summary>
    Public Function printPaymentType(ByVal fromDate As String, ByVal toDate As String) As System.Collections.Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO) Implements printDAO.printPaymentType
        Dim theString As String = "Select [t_paymentMethod], sum([t_paid]) as totalPaid FROM [payments] where t_paymentMethod <> 'Account' and t_datePaid between @fromDate and @toDate and t_orderID not in (SELECT t_orderID FROM orders where t_show <> 1 and t_date between @fromDate and @toDate) group by [t_paymentMethod]"
        Dim cmd As New SqlCommand(theString, DBConnection)
        cmd.Parameters.AddWithValue("@fromDate", If(fromDate, ""))
        cmd.Parameters.AddWithValue("@toDate", If(toDate, ""))

        Dim mReader As SqlDataReader
        Dim returnList As New Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO)
        Dim x As New JALRATIX.DAO.Order.orderDAOImpl
        Try
            cmd.Connection.Open()
            mReader = cmd.ExecuteReader()
            While mReader.Read()
                Dim dto1 As New JALRATIX.DTO.Printing.printSalesReportDTO
                ' The method goes into value and the unformatted sum into value_total.
                dto1.t_valueProperty = mReader("t_paymentMethod")
                dto1.t_value_totalProperty = mReader("totalPaid")
                returnList.Add(dto1)
            End While
            If returnList.Count = 0 Then
                Dim dto As New JALRATIX.DTO.Printing.printSalesReportDTO
                dto.CreatedByProperty = frmMain.theStaffName
                dto.t_productProperty = "No data within selection, try a different time frame?"
                dto.t_profit_totalProperty = ""
                dto.t_value_totalProperty = ""

                returnList.Add(dto)
            End If
        Catch ex As Exception
            frmError.lblError.Text = "A Date/Time error has occured!" & vbNewLine & vbNewLine & "Please change your Regional Settings Format in Control Panel to:" & vbNewLine & "English (United States)."
            frmError.ShowDialog()
            errorDAO.insertError("B18 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try

        Return returnList
    End Function
    ''' <summary>
    ''' Lists till expenses flagged as wages in range, with their note and amount formatted as
    ''' currency.
    ''' </summary>
    Public Function printTillWages(ByVal fromDate As String, ByVal toDate As String) As System.Collections.Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO) Implements printDAO.printTillWages
        Dim theString As String = "Select isnull(t_notes, '') as t_notes, t_total from tillExpenses where t_wages = 1 and t_date between @fromDate and @toDate"

        Dim cmd As New SqlCommand(theString, DBConnection)
        cmd.Parameters.AddWithValue("@fromDate", If(fromDate, ""))
        cmd.Parameters.AddWithValue("@toDate", If(toDate, ""))

        Dim mReader As SqlDataReader
        Dim returnList As New Generic.List(Of JALRATIX.DTO.Printing.printSalesReportDTO)
        Dim x As New JALRATIX.DAO.Order.orderDAOImpl
        Try
            cmd.Connection.Open()
            mReader = cmd.ExecuteReader()
            While mReader.Read()
                Dim dto1 As New JALRATIX.DTO.Printing.printSalesReportDTO
                dto1.t_valueProperty = mReader("t_notes")
                dto1.t_value_totalProperty = String.Format("{0:C}", mReader("t_total"))
                returnList.Add(dto1)
            End While
            If returnList.Count = 0 Then
                Dim dto As New JALRATIX.DTO.Printing.printSalesReportDTO
                dto.CreatedByProperty = frmMain.theStaffName
                dto.t_productProperty = "No data within selection, try a different time frame?"
                dto.t_valueProperty = "No data within timeframe!"
                ' The placeholder amount is fixed text and does not follow the culture's currency
                ' format.
                dto.t_value_totalProperty = "$0"

                returnList.Add(dto)
            End If
        Catch ex As Exception
            frmError.lblError.Text = "A Date/Time error has occured!" & vbNewLine & vbNewLine & "Please change your Regional Settings Format in Control Panel to:" & vbNewLine & "English (United States)."
            frmError.ShowDialog()
            errorDAO.insertError("B19 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return returnList
    End Function
    ''' <summary>
    ''' Sums the discounts of shown orders with an order ID above lastID that have at least one
    ''' payment in the configured drawer or with no drawer. Here lastID is compared with order IDs,
    ''' while the till queries compare payment IDs. Example: orders 101 and 102 with discounts 5 and
    ''' 2 and lastID 100 give 7. Errors are logged as B20 and 0 is returned.
    ''' </summary>
    Public Function getTotalDiscount_ByOrder(ByVal lastID As Integer) As Double Implements printDAO.getTotalDiscount_ByOrder

        Dim theString As String = "Select isnull(Sum(t_discount), 0) as orderDiscount from orders where t_orderID > " & lastID & " and t_discount > 0 and t_show = 1 and " & _
            "t_orderID in (select t_orderID from payments where (cashDrawer = '' or cashDrawer = @cashDrawer))"

        Dim cmd As New SqlCommand(theString, DBConnection)
        cmd.Parameters.AddWithValue("@cashDrawer", If(Common.Constants.optionsDTO.T_cashDrawerProperty, ""))
        Dim reader As SqlDataReader

        Dim orderTotal As Double
        Try
            cmd.Connection.Open()
            reader = cmd.ExecuteReader
            While reader.Read()
                orderTotal = CDbl(reader("orderDiscount"))
            End While
        Catch ex As Exception
            errorDAO.insertError("B20 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try

        Return orderTotal
    End Function
    ''' <summary>
    ''' Totals how far below list price item lines were sold for orders with an ID above lastID. It
    ''' uses the same SoldFor and SellingPrice formulas and 0.01 margin as
    ''' printSalesReportForOwner_1, but filters in SQL. No t_show or drawer filter applies.
    ''' </summary>
    Public Function getTotalDiscount_ByItem(ByVal lastID As Integer) As Double Implements printDAO.getTotalDiscount_ByItem
        Dim theString As String = ""
        theString &= vbNewLine & "Select (X.t_amta + (Select Case when X.t_tax=0 then 0 Else (X.t_amta/X.t_tax) End)) as SoldFor, (X.t_qana * t_IncTax_s) as SellingPrice"
        theString &= vbNewLine & " From (Select t_orderID, t_staff, t_staffString from orders where t_orderID > " & lastID & ") W"

        theString &= vbNewLine & " left join (SELECT t_orderID, [t_productID],t_dsca, [t_qana],[t_amta],t_tax FROM [orderItems]) X"
        theString &= vbNewLine & " on W.t_orderID = X.t_orderID left join"
        theString &= vbNewLine & " (Select t_productID, t_IncTax_s from products) Y on X.t_productID = Y.t_productID"
        theString &= vbNewLine & " Where (X.t_amta + (Select Case when X.t_tax=0 then 0 Else (X.t_amta/X.t_tax) End)) < ((X.t_qana * t_IncTax_s) - 0.01)"

        Dim cmd As New SqlCommand(theString, DBConnection)
        Dim reader As SqlDataReader

        Dim orderTotal As Double
        Try
            cmd.Connection.Open()
            reader = cmd.ExecuteReader
            While reader.Read()
                ' Each difference is positive because the WHERE clause keeps only lines more than
                ' 0.01 short; lines short by 2 and 0.50 return 2.5. Errors are logged as B21.
                orderTotal += CDbl(reader("SellingPrice") - reader("SoldFor"))
            End While
        Catch ex As Exception
            errorDAO.insertError("B21 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try

        Return orderTotal
    End Function
    ''' <summary>
    ''' Lists customerLoyalty entries in range in ID order. Entries without an invoice are shown as
    ''' re-charges and the rest as loyalty invoices.
    ''' </summary>
    Public Function printCustomerLoyaltyReport_1(ByVal fromDate As String, ByVal toDate As String) As System.Collections.Generic.List(Of JALRATIX.DTO.Printing.printCustomerLoyaltyReportDTO) Implements printDAO.printCustomerLoyaltyReport_1
        Dim theString As String = ""
        ' Entries with t_invoice 0 are always kept, while invoice entries must point at a shown
        ' order. The customer name joins t_name and t_surname with an empty string between them.
        theString = "Select (Select t_name + '' + t_surname from customers where t_customerID = C.t_customerID) as t_customer, isnull(t_invoice, 0) as t_orderID, t_customerID, isnull(t_total, 0) as t_total, t_date, isnull(t_charge_how, '') as t_charge_how, isnull(t_charge, 0) as t_charge From [customerLoyalty] C " & _
                        "Where t_date between @fromDate and @toDate and (t_invoice = 0 or t_invoice in (select t_orderID from orders where t_show = 1)) order by ID asc"
        Dim cmd As New SqlCommand(theString, DBConnection)
        cmd.Parameters.AddWithValue("@fromDate", If(fromDate, ""))
        cmd.Parameters.AddWithValue("@toDate", If(toDate, ""))

        Dim mReader As SqlDataReader
        Dim returnList As New Generic.List(Of JALRATIX.DTO.Printing.printCustomerLoyaltyReportDTO)
        Try
            cmd.Connection.Open()
            mReader = cmd.ExecuteReader()
            While mReader.Read()
                Dim dto1 As New JALRATIX.DTO.Printing.printCustomerLoyaltyReportDTO
                dto1.Customer_ID = CStr(mReader("t_customerID"))
                dto1.Customer = CStr(mReader("t_customer"))
                ' CStr renders the date in the current culture's format.
                dto1.Date_ = CStr(mReader("t_date"))

                ' isnull maps a missing invoice to 0, and the late-bound comparison with "0"
                ' matches that value, so the row takes the re-charge branch using t_charge_how and
                ' t_charge. Otherwise the invoice total is shown.
                If mReader("t_orderID") = "0" Then
                    dto1.Invoice = ""
                    dto1.Action = "Re-charged: " & mReader("t_charge_how")
                    dto1.Amount = String.Format("{0:C}", CDbl(mReader("t_charge")))
                Else
                    dto1.Invoice = CStr(mReader("t_orderID"))
                    dto1.Action = "Loyalty Invoice"
                    dto1.Amount = String.Format("{0:C}", CDbl(mReader("t_total")))
                End If

                returnList.Add(dto1)
            End While
        Catch ex As Exception
            frmError.lblError.Text = "A Date/Time error has occured!" & vbNewLine & vbNewLine & "Please change your Regional Settings Format in Control Panel to:" & vbNewLine & "English (United States)."
            frmError.ShowDialog()
            errorDAO.insertError("B22 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return returnList

    End Function
    ''' <summary>
    ''' Lists shown orders in range for customers above 1001 that have at least one payment other
    ''' than Loyalty. Each is labelled as a non-loyalty invoice with its total before discount.
    ''' </summary>
    Public Function printCustomerLoyaltyReport_2(ByVal fromDate As String, ByVal toDate As String) As System.Collections.Generic.List(Of JALRATIX.DTO.Printing.printCustomerLoyaltyReportDTO) Implements printDAO.printCustomerLoyaltyReport_2
        Dim theString As String = ""
        theString = "Select t_orderID, t_customerID, t_orderTotal as t_total, t_date, t_customer from [orders]"
        ' No space separates [orders] from where. The closing bracket ends the identifier, so the
        ' SQL still parses, but removing the brackets would break it.
        theString = theString & "where t_show = 1 and t_date between @fromDate and @toDate and t_customerID > 1001 and t_orderID in (Select t_orderID from payments where t_paymentMethod <> 'Loyalty') "
        Dim cmd As New SqlCommand(theString, DBConnection)
        cmd.Parameters.AddWithValue("@fromDate", If(fromDate, ""))
        cmd.Parameters.AddWithValue("@toDate", If(toDate, ""))

        Dim mReader As SqlDataReader
        Dim returnList As New Generic.List(Of JALRATIX.DTO.Printing.printCustomerLoyaltyReportDTO)
        Try
            cmd.Connection.Open()
            mReader = cmd.ExecuteReader()
            While mReader.Read()
                Dim dto1 As New JALRATIX.DTO.Printing.printCustomerLoyaltyReportDTO
                dto1.Invoice = CStr(mReader("t_orderID"))
                dto1.Customer_ID = CStr(mReader("t_customerID"))
                dto1.Customer = CStr(mReader("t_customer"))
                dto1.Date_ = CStr(mReader("t_date"))
                dto1.Action = "NON-Loyalty Invoice"
                dto1.Amount = String.Format("{0:C}", CDbl(mReader("t_total")))
                returnList.Add(dto1)
            End While
        Catch ex As Exception
            frmError.lblError.Text = "A Date/Time error has occured!" & vbNewLine & vbNewLine & "Please change your Regional Settings Format in Control Panel to:" & vbNewLine & "English (United States)."
            frmError.ShowDialog()
            errorDAO.insertError("B23 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try
        Return returnList

    End Function
    ''' <summary>
    ''' Uses the same item-by-payment pairing as printTillReportAdvanced, but chooses orders by date
    ''' range with no drawer or payment-ID filter, and produces flat rows. Each order gets a header
    ''' row with amount, drawer and order ID, followed by description-only item rows. Descriptions
    ''' are not truncated, and no placeholder is added for an empty result.
    ''' </summary>
    Public Function printAllTransactions(ByVal fromDate As String, ByVal toDate As String) As System.Collections.Generic.List(Of JALRATIX.DTO.Order.allTransactionsExcelDTO) Implements printDAO.printAllTransactions
        Dim theString As String = ""

        theString &= " Select A.*, B.* from"
        theString &= " (Select t_orderID, t_dsca, t_qana, t_amta, t_tax from orderItems where t_orderID in (select t_orderID from orders where t_show = 1)) A,"
        theString &= " (Select A.t_discount, A.t_orderID, B.t_name, A.totalPaid, A.t_paymentMethod, A.cashDrawer, A.t_voucherID from (Select X.*, Y.t_discount as t_discount from (Select paidBy, t_orderID, sum(t_paid) as totalPaid, t_paymentMethod, cashDrawer, isnull(t_voucherID, 0) as t_voucherID from [payments] where t_paymentMethod <> 'Loyalty' and paidBy > 0 and t_paymentMethod <> 'Account' and t_orderID in (SELECT [t_orderID]" & _
                      " FROM [orders] where t_show = 1 and t_date between @fromDate and @toDate)" & _
                      " group by t_orderID, paidBy, cashDrawer, t_paymentMethod, t_voucherID) X left join (select t_orderID, sum(t_discount) as t_discount from orders group by t_orderID) Y on X.t_orderID = Y.t_orderID) A, (select t_staffID, t_name from staff) B where A.paidBy = B.t_staffID) B"

        theString &= " where A.t_orderID = B.t_orderID"
        theString &= " order by B.cashDrawer asc, B.t_orderID ASC"
        Dim cmd As New SqlCommand(theString, DBConnection)
        cmd.Parameters.AddWithValue("@fromDate", If(fromDate, ""))
        cmd.Parameters.AddWithValue("@toDate", If(toDate, ""))

        Dim reader As SqlDataReader

        Dim returnList As New Generic.List(Of JALRATIX.DTO.Order.allTransactionsExcelDTO)

        Try
            cmd.Connection.Open()
            reader = cmd.ExecuteReader()

            Dim currentOrderID As Integer = 0

            While reader.Read
                ' A change of order ID starts a header row. Item rows leave amount, drawer and
                ' order ID blank, so only the header carries them.
                If currentOrderID <> reader("t_orderID") Then

                    Dim dto1 As New JALRATIX.DTO.Order.allTransactionsExcelDTO
                    dto1.Expected = String.Format("{0:C}", CDbl(reader("totalPaid")))
                    dto1.Cash_Drawer = reader("cashDrawer")
                    dto1.Order_ID = reader("t_orderID")
                    dto1.Description = ""
                    returnList.Add(dto1)

                    dto1 = New JALRATIX.DTO.Order.allTransactionsExcelDTO
                    ' Same amount formula as the till listing: qty 2, t_amta 8 and t_tax 10 show
                    ' $8.80.
                    dto1.Description = reader("t_qana") & " * " & reader("t_dsca") & ": " & String.Format("{0:C}", reader("t_amta") + ((reader("t_tax") * reader("t_amta")) / 100))
                    dto1.Expected = ""
                    dto1.Cash_Drawer = ""
                    dto1.Order_ID = ""
                    returnList.Add(dto1)
                Else
                    Dim dto As New JALRATIX.DTO.Order.allTransactionsExcelDTO
                    dto.Description = reader("t_qana") & " * " & reader("t_dsca") & ": " & String.Format("{0:C}", reader("t_amta") + ((reader("t_tax") * reader("t_amta")) / 100))
                    dto.Expected = ""
                    dto.Cash_Drawer = ""
                    dto.Order_ID = ""
                    returnList.Add(dto)
                End If

                currentOrderID = CInt(reader("t_orderID"))

            End While

        Catch ex As Exception
            frmError.lblError.Text = "A Date/Time error has occured!" & vbNewLine & vbNewLine & "Please change your Regional Settings Format in Control Panel to:" & vbNewLine & "English (United States)."
            frmError.ShowDialog()
            ' Logged under B4, the same code as printTillReportAdvanced.
            errorDAO.insertError("B4 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try

        Return returnList
    End Function

    ''' <summary>
    ''' Counts shown orders, not people. When takeawayOrTable is 0 it counts orders whose notes
    ''' contain "TAKEAWAY:", and for any other value those containing "TABLE:". The orders must also
    ''' have a non-Account payment above paymentID in the configured drawer or with no drawer.
    ''' Errors are logged as B24 and 0 is returned.
    ''' </summary>
    Public Function getTillReportCovers(ByVal takeawayOrTable As Integer, ByVal paymentID As Integer) As Integer Implements printDAO.getTillReportCovers
        Dim numberOfCovers As Integer
        Dim theMethod As String = ""
        Dim theString = ""
        If takeawayOrTable = 0 Then
            theMethod = "TAKEAWAY"
        Else
            theMethod = "TABLE"
        End If
        theString &= " Select count(*) as totalOrders from orders"
        ' The LIKE pattern is '%TAKEAWAY:%' or '%TABLE:%', so the marker may appear anywhere in
        ' t_orderNotes.
        theString &= " where t_show = 1 and t_orderNotes like '%" & theMethod & ":%' and t_orderID in (Select t_orderID from payments where ID > " & paymentID & " and (cashDrawer = '' or cashDrawer = @cashDrawer) and t_paymentMethod <> 'Account')"
        Dim cmd As New SqlCommand(theString, DBConnection)
        cmd.Parameters.AddWithValue("@cashDrawer", If(Common.Constants.optionsDTO.T_cashDrawerProperty, ""))
        Dim mReader As SqlDataReader
        Try
            cmd.Connection.Open()
            mReader = cmd.ExecuteReader()
            While mReader.Read()
                numberOfCovers = CInt(mReader("totalOrders"))
            End While
        Catch ex As Exception
            errorDAO.insertError("B24 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try


        Return numberOfCovers

    End Function

    ''' <summary>
    ''' Sums non-Account payments above paymentID, in the configured drawer or with no drawer, for
    ''' shown orders whose notes carry the same marker as getTillReportCovers. The two methods
    ''' therefore give a count and an amount for the same orders.
    ''' </summary>
    Public Function getTillReportTotal(ByVal takeawayOrTable As Integer, ByVal paymentID As Integer) As Double Implements printDAO.getTillReportTotal
        Dim theTotal As Double
        Dim theMethod As String = ""
        Dim theString = "Select sum(t_paid) as totalPaid From"
        If takeawayOrTable = 0 Then
            theMethod = "TAKEAWAY"
        Else
            theMethod = "TABLE"
        End If
        theString = theString & " [payments] Where (cashDrawer = '' or cashDrawer = @cashDrawer) and ID > " & paymentID & " and t_paymentMethod <> 'Account' and"
        theString = theString & " t_orderID in (SELECT [t_orderID] FROM [orders] where t_show = 1 and t_orderNotes like '%" & theMethod & ":%')"

        Dim cmd As New SqlCommand(theString, DBConnection)
        cmd.Parameters.AddWithValue("@cashDrawer", If(Common.Constants.optionsDTO.T_cashDrawerProperty, ""))
        Dim mReader As SqlDataReader
        Try
            cmd.Connection.Open()
            mReader = cmd.ExecuteReader()
            While mReader.Read()
                ' When nothing matches, SUM returns NULL and CDbl of DBNull throws. The error is
                ' then logged as B24 and 0 is returned.
                theTotal = CDbl(mReader("totalPaid"))
            End While
        Catch ex As Exception
            errorDAO.insertError("B24 " & ex.Message)
        Finally
            cmd.Connection.Close()
        End Try

        Return theTotal

    End Function
End Class
End Namespace
