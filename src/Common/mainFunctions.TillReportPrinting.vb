' Builds the text for a till balance report from the most recent till session and returns it as a
' list of strings for a caller to print. The data comes from three DAO objects: the order DAO
' gives the latest order ID, the till DAO gives the last till record and the voucher, expense,
' discount and history rows, and the print DAO gives the per-payment-type expected amounts. The
' report body is built as two parallel strings, one of labels and one of values, which are kept
' line-for-line aligned so they can be laid side by side. The partOneOrTwo argument selects either
' the payment and summary section or the general information section. The isAdvanced argument
' selects which print DAO query is used and whether the loyalty, expense, summary and footer
' blocks are added.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Tyro.Integ
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports JALRATIX.DTO
Imports JALRATIX.DAO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Management

Namespace Common
Partial Public Class mainFunctions

    ''' <summary>
    ''' Returns a list whose first four entries are the business name, address, phone and ABN,
    ''' followed by two heading lines, the value column and the label column, so the list always has
    ''' eight entries. isAdvanced = 1 uses the advanced query and skips the loyalty, expense,
    ''' summary and footer blocks. partOneOrTwo = 1 builds the payments section. theFloat is added
    ''' only into the cash line of the till summary.
    ''' </summary>
    Public Shared Function printTillReport(ByVal isAdvanced As Integer, ByVal theFloat As Double, ByVal partOneOrTwo As Double) As List(Of String)

        ' initialise 

        Dim tillList As New List(Of String)
        Dim printSmallDTO As New DTO.Printing.printOrderSmallDTO
        ' These running totals start at 0 and sum ExpectedProperty for each payment type. They
        ' feed the till summary and the all-tills cross-check further down.
        Dim totalActual As Double
        Dim totalTips As Double
        Dim totalCash As Double
        Dim totalEftpos As Double
        Dim totalVisa As Double
        Dim totalMastercard As Double
        Dim totalAmex As Double
        Dim totalPayPal As Double
        Dim totalCharity As Double
        Dim totaliTakeOut As Double

        ' add the branch details
        tillList.Add(Constants.invoiceDTO.t_businessNameProperty)
        ' The four branch lines always come first, so the caller can rely on the report body
        ' sitting at fixed positions after them.
        tillList.Add(Constants.invoiceDTO.t_addressProperty)
        tillList.Add(Constants.invoiceDTO.t_phoneProperty)
        tillList.Add(Constants.invoiceDTO.t_abnProperty)

        ' get the last orderID 
        Dim orderDAO As New DAO.Order.orderDAOImpl
        ' Only the first row of getLatestOrders is used. If that list is empty, lastOrderID stays
        ' 0 and is still passed to the print DAO queries.
        Dim lastOrders As New List(Of DTO.Order.orderDTO)
        Dim lastOrderID As Integer = 0
        lastOrders = orderDAO.getLatestOrders
        For i As Integer = 0 To lastOrders.Count - 1
            lastOrderID = lastOrders(0).t_orderIDProperty
            Exit For
        Next

        Dim getLastDate As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        Dim thisTill As New DTO.SimplyTouchTill.tillDTO
        ' The last till record supplies the date, order ID and payment ID that every later query
        ' is keyed on.
        thisTill = getLastDate.getLastTill
        ' get the data type from sql server for the date CDate(t_dateProperty)
        Dim sqlDateDAO As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        ' The fixed test query lets getSQLDate report how the server reads dates. A result of 1
        ' builds printTillDate as month/day/year, and any other result builds it as
        ' day/month/year.
        Dim dataType As Integer = sqlDateDAO.getSQLDate("DECLARE @dt DATETIME SET @dt = '1/31/2011' SELECT @dt as test")
        Dim printTillDate As String = ""
        If dataType = 1 Then
            Dim thisDate As Date = thisTill.t_dateProperty
            ' The parts are not zero-padded. For example, a till at day 5, month 3, 14:07:09 gives
            ' "3/5/<year> 14:7:9.000" here and "5/3/<year> 14:7:9.000" in the other branch.
            printTillDate = Month(thisDate) & "/" & thisDate.Day & "/" & Year(thisDate) & " " & thisDate.Hour & ":" & thisDate.Minute & ":" & _
                thisDate.Second & ".000"
        Else
            Dim thisDate As Date = thisTill.t_dateProperty
            printTillDate = thisDate.Day & "/" & Month(thisDate) & "/" & Year(thisDate) & " " & thisDate.Hour & ":" & thisDate.Minute & ":" & _
                thisDate.Second & ".000"
        End If

        ' initialise the dto 
        Dim printDAO As New DAO.Printing.printDAOImpl
        ' This stays an empty list if the query below throws, so the loops that follow then add no
        ' payment rows.
        Dim printTillDTO As New List(Of DTO.Printing.printTillBalanceDTO)
        Try
            If isAdvanced = 1 Then
                ' The till date is passed as CStr text in the current culture, unlike
                ' printTillDate, which is built by hand for the server's date order. The trailing
                ' 0 on the take-away query selects only this till's rows; the same call is
                ' repeated with 1 later for all tills.
                printTillDTO = printDAO.printTillReportAdvanced(lastOrderID, CStr(thisTill.t_dateProperty), thisTill.t_orderIDProperty, thisTill.t_paymentIDProperty)
            Else ' take-away
                printTillDTO = printDAO.printTillReport(lastOrderID, CStr(thisTill.t_dateProperty), thisTill.t_orderIDProperty, thisTill.t_paymentIDProperty, 0)   ' print the bottom portion for TA till
            End If
        Catch ex As Exception
            ' The error is only reported in a message box, and building the report continues with
            ' whatever printTillDTO holds.
            MsgBox("Debug error while getting till date! Report may be incorrect!")
        End Try

        ' enter payments

        Dim paymentReportLabels As String = ""
        ' paymentReportLabels and paymentReport are parallel columns. Every append below adds the
        ' same number of line breaks to both, so each label lines up with its value. VB does not
        ' process backslash escapes, so each \r\n is four literal characters in the returned
        ' strings.
        Dim paymentReport As String = ""

        ' A value of 1 builds the payment breakdown and till summary. Any other value builds the
        ' general information block, with voucher, discount, deleted order and till history
        ' listings.
        If partOneOrTwo = 1 Then ' take-away till

            tillList.Add("Payment Type                                                 Expected")
            tillList.Add("===========                                                ========")

            ' work out each total
            Dim currentCD As String = ""
            ' The upper-cased payment type of the row being processed is kept here and reused by
            ' the voucher loops below.
            Dim currentPT As String = String.Empty

            For i As Integer = 0 To printTillDTO.Count - 1

                ' for first cash drawer number (unknown)
                If printTillDTO(i).CashDrawerProperty = "" And i = 0 Then
                    paymentReportLabels = "Unknown Cash Drawer #\r\n"
                    paymentReport = "\r\n"
                End If

                ' A drawer heading is written only when the drawer changes from the previous row,
                ' which relies on the query returning rows grouped by drawer. After the first row,
                ' the heading adds three line breaks to each column.
                If printTillDTO(i).CashDrawerProperty <> currentCD Then
                    If i = 0 Then
                        paymentReportLabels = paymentReportLabels & "" & printTillDTO(i).CashDrawerProperty & "\r\n"
                        paymentReport = paymentReport & "\r\n"
                    Else
                        paymentReportLabels = paymentReportLabels & "\r\n\r\n" & printTillDTO(i).CashDrawerProperty & "\r\n"
                        paymentReport = paymentReport & "\r\n\r\n\r\n"
                    End If
                End If

                ' push the first to tips
                If printTillDTO(i).PaymentTypeProperty = "Tips (included)" Then
                    totalTips = totalTips + printTillDTO(i).ExpectedProperty
                End If

                ' In advanced mode, each row that has an amount gets a blank spacer line in both
                ' columns before it.
                If printTillDTO(i).ExpectedProperty <> "" And isAdvanced = 1 Then
                    paymentReport = paymentReport & "\r\n"
                    paymentReportLabels = paymentReportLabels & "\r\n"
                End If

                paymentReportLabels = paymentReportLabels & printTillDTO(i).PaymentTypeProperty & "\r\n"

                ' ExpectedProperty is a string that is converted to Double when added, so "12.50"
                ' adds 12.5. A row with an empty amount still gets a label but a blank value line.
                If printTillDTO(i).ExpectedProperty <> "" Then
                    paymentReport = paymentReport & String.Format("{0:C}", printTillDTO(i).ExpectedProperty) & "\r\n"
                    totalActual = totalActual + printTillDTO(i).ExpectedProperty
                Else
                    paymentReport = paymentReport & "\r\n"
                    totalActual = totalActual + 0
                End If

                currentCD = printTillDTO(i).CashDrawerProperty
                ' The type is upper-cased so the matches below ignore case, for example "Visa"
                ' becomes "VISA".
                currentPT = printTillDTO(i).PaymentTypeProperty.ToUpper

                If printTillDTO(i).ExpectedProperty <> "" Then

                    ' A type that matches none of these branches still counts in totalActual but
                    ' in no per-type total, so it does not appear in the till summary.
                    If currentPT = "CASH" Then
                        totalCash = totalCash + printTillDTO(i).ExpectedProperty
                    ElseIf currentPT = "EFTPOS" Then
                        totalEftpos = totalEftpos + printTillDTO(i).ExpectedProperty
                    ElseIf currentPT = "VISA" Then
                        totalVisa = totalVisa + printTillDTO(i).ExpectedProperty
                    ElseIf currentPT = "MASTERCARD" Then
                        totalMastercard = totalMastercard + printTillDTO(i).ExpectedProperty
                    ElseIf currentPT = "AMEX" Then
                        totalAmex = totalAmex + printTillDTO(i).ExpectedProperty
                    ElseIf currentPT = "PAYPAL" Then
                        totalPayPal = totalPayPal + printTillDTO(i).ExpectedProperty
                    ElseIf currentPT = "CHARITY" Then
                        totalCharity = totalCharity + printTillDTO(i).ExpectedProperty
                    ElseIf currentPT = "ITAKEOUT" Then
                        totaliTakeOut = totaliTakeOut + printTillDTO(i).ExpectedProperty
                    End If

                End If
            Next

            ' if there is a total insert it
            If Not totalActual = 0 Then
                ' The total line is added only when the sum is non-zero. The label column gets two
                ' breaks to match the dashed rule and the total in the value column.
                paymentReportLabels = paymentReportLabels & "\r\n\r\n"
                paymentReport = paymentReport & "------------\r\n" & String.Format("{0:C}", totalActual) & "\r\n"
            End If

            ' The loyalty, voucher, expense, wage and summary blocks are added only for the
            ' non-advanced report.
            If Not isAdvanced = 1 Then ' show loyalty and vouchers 

                Dim vouchers As New List(Of DTO.Printing.printTillBalanceDTO)
                ' All lookups in this block are keyed on the hand-built printTillDate string
                ' rather than on the till's order or payment IDs.
                vouchers = getLastDate.getLoyaltyTransaction(printTillDate)
                Try
                    If vouchers.Count > 0 Then
                        paymentReportLabels = paymentReportLabels & "\r\nLoyalty Credit\r\n"
                        paymentReport = paymentReport & "\r\n\r\n"
                        paymentReportLabels = paymentReportLabels & "===========\r\n"
                        paymentReport = paymentReport & "\r\n"

                        ' Loyalty amounts are printed as raw strings and added to the per-type
                        ' totals, but not to totalActual, so they affect the summary lines and not
                        ' the expected total above.
                        For i As Integer = 0 To vouchers.Count - 1
                            paymentReportLabels = paymentReportLabels & vouchers(i).PaymentTypeProperty & "\r\n"
                            paymentReport = paymentReport & vouchers(i).ExpectedProperty & "\r\n"


                            ' and add ion the total at the end

                            currentPT = vouchers(i).PaymentTypeProperty.ToUpper

                            If currentPT = "CASH" Then
                                totalCash = totalCash + vouchers(i).ExpectedProperty
                            ElseIf currentPT = "EFTPOS" Then
                                totalEftpos = totalEftpos + vouchers(i).ExpectedProperty
                            ElseIf currentPT = "VISA" Then
                                totalVisa = totalVisa + vouchers(i).ExpectedProperty
                            ElseIf currentPT = "MASTERCARD" Then
                                totalMastercard = totalMastercard + vouchers(i).ExpectedProperty
                            ElseIf currentPT = "AMEX" Then
                                totalAmex = totalAmex + vouchers(i).ExpectedProperty
                            ElseIf currentPT = "PAYPAL" Then
                                totalPayPal = totalPayPal + vouchers(i).ExpectedProperty
                            ElseIf currentPT = "CHARITY" Then
                                totalCharity = totalCharity + vouchers(i).ExpectedProperty
                            End If

                        Next
                    End If
                Catch ex As Exception

                End Try

                Dim otherVouchers As New List(Of DTO.Printing.printTillBalanceDTO)
                ' Vouchers purchased follow the same rules as loyalty credit. An ITAKEOUT row here
                ' is listed but not added to any total.
                otherVouchers = getLastDate.getVoucherTransaction(printTillDate)
                Try
                    If otherVouchers.Count > 0 Then
                        paymentReportLabels = paymentReportLabels & "\r\nVouchers Purchased\r\n"
                        paymentReport = paymentReport & "\r\n\r\n"
                        paymentReportLabels = paymentReportLabels & "================\r\n"
                        paymentReport = paymentReport & "\r\n"

                        For i As Integer = 0 To otherVouchers.Count - 1
                            paymentReportLabels = paymentReportLabels & otherVouchers(i).PaymentTypeProperty & "\r\n"
                            paymentReport = paymentReport & otherVouchers(i).ExpectedProperty & "\r\n"


                            ' and add ion the total at the end

                            currentPT = otherVouchers(i).PaymentTypeProperty.ToUpper

                            If currentPT = "CASH" Then
                                totalCash = totalCash + otherVouchers(i).ExpectedProperty
                            ElseIf currentPT = "EFTPOS" Then
                                totalEftpos = totalEftpos + otherVouchers(i).ExpectedProperty
                            ElseIf currentPT = "VISA" Then
                                totalVisa = totalVisa + otherVouchers(i).ExpectedProperty
                            ElseIf currentPT = "MASTERCARD" Then
                                totalMastercard = totalMastercard + otherVouchers(i).ExpectedProperty
                            ElseIf currentPT = "AMEX" Then
                                totalAmex = totalAmex + otherVouchers(i).ExpectedProperty
                            ElseIf currentPT = "PAYPAL" Then
                                totalPayPal = totalPayPal + otherVouchers(i).ExpectedProperty
                            ElseIf currentPT = "CHARITY" Then
                                totalCharity = totalCharity + otherVouchers(i).ExpectedProperty
                            End If

                        Next
                    End If
                Catch ex As Exception

                End Try


                'get the till expenses
                Dim tillExpenses As New List(Of DTO.Printing.printTillBalanceDTO)
                ' The second argument selects the kind of expense: 0 for till expenses here and 1
                ' for wages below.
                tillExpenses = getLastDate.getTillExpenses(printTillDate, 0)

                Try
                    If tillExpenses.Count > 0 Then
                        paymentReportLabels = paymentReportLabels & "\r\nTill Expenses\r\n"
                        paymentReport = paymentReport & "\r\n\r\n"
                        paymentReportLabels = paymentReportLabels & "==========\r\n"
                        paymentReport = paymentReport & "\r\n"

                        For i As Integer = 0 To tillExpenses.Count - 1
                            paymentReportLabels = paymentReportLabels & tillExpenses(i).PaymentTypeProperty & "\r\n"
                            ' The amount is shown with a leading minus and is taken off totalCash.
                            ' This assumes each expense and wage is paid from the cash drawer.
                            paymentReport = paymentReport & "-" & tillExpenses(i).ExpectedProperty & "\r\n"

                            ' and add on the total at the end
                            totalCash = totalCash - tillExpenses(i).ExpectedProperty

                        Next

                    End If
                Catch ex As Exception

                End Try

                'get the Wages

                Dim wages As New List(Of DTO.Printing.printTillBalanceDTO)
                wages = getLastDate.getTillExpenses(printTillDate, 1)

                Try
                    If wages.Count > 0 Then
                        paymentReportLabels = paymentReportLabels & "\r\nWages\r\n"
                        paymentReport = paymentReport & "\r\n\r\n"
                        paymentReportLabels = paymentReportLabels & "======\r\n"
                        paymentReport = paymentReport & "\r\n"

                        For i As Integer = 0 To wages.Count - 1
                            paymentReportLabels = paymentReportLabels & wages(i).PaymentTypeProperty & "\r\n"
                            paymentReport = paymentReport & "-" & wages(i).ExpectedProperty & "\r\n"

                            ' and add on the total at the end
                            totalCash = totalCash - wages(i).ExpectedProperty

                        Next

                    End If
                Catch ex As Exception

                End Try

                ' print the total
                paymentReportLabels = paymentReportLabels & "\r\n                          ==================\r\n"
                ' The summary header adds five line breaks to the labels, matched by the five
                ' added to the values.
                paymentReportLabels = paymentReportLabels & "                          *** TILL SUMMARY ***"
                paymentReportLabels = paymentReportLabels & "\r\n                          ==================\r\n\r\n"
                paymentReport = paymentReport & "\r\n\r\n\r\n\r\n\r\n"

                ' The cash line is cash plus iTakeOut plus the float, less tips when there are
                ' any. For example, cash 500, iTakeOut 40, float 200 and tips 30 show 710.
                If totalTips > 0 Then
                    paymentReportLabels = paymentReportLabels & "Cash + Float (" & String.Format("{0:C}", theFloat) & ") w/out Tips (" & String.Format("{0:C}", totalTips) & "):\r\n"
                    paymentReport = paymentReport & String.Format("{0:C}", totalCash + totaliTakeOut + theFloat - totalTips) & "\r\n"
                Else
                    paymentReportLabels = paymentReportLabels & "Cash + Float (" & String.Format("{0:C}", theFloat) & "):\r\n"
                    paymentReport = paymentReport & String.Format("{0:C}", totalCash + totaliTakeOut + theFloat) & "\r\n"
                End If

                ' print all totals for others

                If totalEftpos > 0 Then
                    paymentReportLabels = paymentReportLabels & "Eftpos:\r\n"
                    paymentReport = paymentReport & String.Format("{0:C}", totalEftpos) & "\r\n"
                End If

                If totalVisa > 0 Then
                    paymentReportLabels = paymentReportLabels & "VISA:\r\n"
                    paymentReport = paymentReport & String.Format("{0:C}", totalVisa) & "\r\n"
                End If

                If totalMastercard > 0 Then
                    paymentReportLabels = paymentReportLabels & "Mastercard:\r\n"
                    paymentReport = paymentReport & String.Format("{0:C}", totalMastercard) & "\r\n"
                End If

                If totalAmex > 0 Then
                    paymentReportLabels = paymentReportLabels & "Amex:\r\n"
                    paymentReport = paymentReport & String.Format("{0:C}", totalAmex) & "\r\n"
                End If

                If totalPayPal > 0 Then
                    paymentReportLabels = paymentReportLabels & "PayPal:\r\n"
                    paymentReport = paymentReport & String.Format("{0:C}", totalPayPal) & "\r\n"
                End If

                If totalCharity > 0 Then
                    paymentReportLabels = paymentReportLabels & "Charity:\r\n"
                    paymentReport = paymentReport & String.Format("{0:C}", totalCharity) & "\r\n"
                End If

                ' now check the sum of all tills 
                printTillDTO = printDAO.printTillReport(lastOrderID, CStr(thisTill.t_dateProperty), thisTill.t_orderIDProperty, thisTill.t_paymentIDProperty, 1)   ' print the bottom portion

                ' get the true total
                Dim totalFullReportTrue As Double = 0 ' to sum the total of all tills (to check balance)

                ' now check that this total is equaled by the sum total
                ' use just the sum total (except for tips)
                For i As Integer = 0 To printTillDTO.Count - 1
                    ' Rows with an empty amount and the "Tips (included)" row are left out, so the
                    ' sum can be compared with this till's total minus its tips.
                    If printTillDTO(i).ExpectedProperty <> "" Then
                        If printTillDTO(i).PaymentTypeProperty <> "Tips (included)" Then
                            totalFullReportTrue = totalFullReportTrue + printTillDTO(i).ExpectedProperty
                        End If
                    End If
                Next


                ' The all-tills block is printed only when the totals differ. For example, this
                ' till at 1030 including 30 of tips gives 1000; if all tills sum to 1250, the
                ' block shows 1250.
                If totalActual - totalTips <> totalFullReportTrue Then

                    paymentReportLabels = paymentReportLabels & "\r\n                          ==================\r\n"

                    paymentReportLabels = paymentReportLabels & "                               *** ALL TILLS ***"
                    paymentReportLabels = paymentReportLabels & "\r\n                          ==================\r\n\r\n"

                    paymentReport = paymentReport & "\r\n\r\n\r\n\r\n\r\n"

                    paymentReportLabels = paymentReportLabels & "Actual Sales:" & "\r\n"
                    paymentReport = paymentReport & String.Format("{0:C}", totalFullReportTrue) & "\r\n"

                    ' This note takes three label lines, matched by three empty value lines.
                    paymentReportLabels = paymentReportLabels & "Figure includes: Cash, Eftpos, Visa, " & "\r\n" & "MasterCard, Amex, PayPal, Charity" & "\r\n" & "and iTakeOut for all tills." & "\r\n"
                    paymentReport = paymentReport & "\r\n" & "\r\n" & "\r\n"

                End If

            End If

        Else '1ST TILL RERPORT 

            ' This branch adds the same number of heading lines as the payments branch, so the
            ' returned list keeps the same positions.
            tillList.Add("          *** GENERAL TILL INFORMATION ***")
            tillList.Add("          ==============================")

            ' print vouchers redeemed
            Dim vouchers As New List(Of DTO.Printing.printTillBalanceDTO)
            ' Redeemed vouchers are listed only. They change no totals.
            vouchers = getLastDate.getVouchersRedeemed(printTillDate)

            Try
                If vouchers.Count > 0 Then
                    paymentReportLabels = paymentReportLabels & "\r\nVOUCHERS REDEEMED\r\n"
                    paymentReport = paymentReport & "\r\n\r\n"
                    paymentReportLabels = paymentReportLabels & "====================\r\n"
                    paymentReport = paymentReport & "\r\n"

                    For i As Integer = 0 To vouchers.Count - 1

                        paymentReportLabels = paymentReportLabels & vouchers(i).PaymentTypeProperty & "\r\n"
                        paymentReport = paymentReport & vouchers(i).ExpectedProperty & "\r\n"

                    Next

                End If
            Catch ex As Exception

            End Try

            ' add ENT to the receipt
            Dim entReports As New List(Of DTO.Printing.printTillBalanceDTO)
            ' The ENT rows are listed, and their amounts are summed into discTotal so they can be
            ' taken out of the discount total below.
            entReports = getLastDate.getENTReport(printTillDate)
            Dim discTotal As Double = 0

            Try
                If entReports.Count > 0 Then
                    paymentReportLabels = paymentReportLabels & "\r\n\r\nORDER DISCOUNT (ETC)\r\n"
                    paymentReport = paymentReport & "\r\n\r\n\r\n"
                    paymentReportLabels = paymentReportLabels & "=====================\r\n"
                    paymentReport = paymentReport & "\r\n"

                    For i As Integer = 0 To entReports.Count - 1
                        paymentReportLabels = paymentReportLabels & entReports(i).PaymentTypeProperty & "\r\n"
                        paymentReport = paymentReport & entReports(i).ExpectedProperty & "\r\n"
                        ' sum the total to add to the order total
                        discTotal = discTotal + entReports(i).ExpectedProperty
                    Next

                End If
            Catch ex As Exception

            End Try

            ' add take away discount
            Dim totalDiscount As Double = printDAO.getTotalDiscount_ByOrder(thisTill.t_orderIDProperty)

            Try
                If totalDiscount > 0 Then
                    paymentReportLabels = paymentReportLabels & "\r\n\r\nTA DISCOUNTS\r\n"
                    paymentReport = paymentReport & "\r\n\r\n\r\n"
                    paymentReportLabels = paymentReportLabels & "=============\r\n"
                    paymentReport = paymentReport & "\r\n"
                    paymentReportLabels = paymentReportLabels & "Total: \r\n"
                    ' The take-away figure is the order's total discount less the ENT sum. For
                    ' example, a total discount of 50 with ENT rows summing to 20 shows 30.
                    paymentReport = paymentReport & String.Format("{0:C}", (totalDiscount - (discTotal))) & "\r\n"
                End If
            Catch ex As Exception

            End Try


            ' add deleted orders on printout
            Dim deletedOrders As New List(Of DTO.Printing.printTillBalanceDTO)
            ' Deleted orders are listed for information only.
            deletedOrders = getLastDate.getDeletedReport(printTillDate)

            Try
                If deletedOrders.Count > 0 Then
                    paymentReportLabels = paymentReportLabels & "\r\n\r\nDELETED ORDERS\r\n"
                    paymentReport = paymentReport & "\r\n\r\n\r\n"
                    paymentReportLabels = paymentReportLabels & "================\r\n"
                    paymentReport = paymentReport & "\r\n"
                    For i As Integer = 0 To deletedOrders.Count - 1
                        paymentReportLabels = paymentReportLabels & deletedOrders(i).PaymentTypeProperty & "\r\n"
                        paymentReport = paymentReport & deletedOrders(i).ExpectedProperty & "\r\n"

                    Next

                End If
            Catch ex As Exception

            End Try


            ' print till history
            Dim tillHistory As New List(Of DTO.Printing.printTillBalanceDTO)
            tillHistory = getLastDate.getTillHistory(printTillDate)

            Try
                If tillHistory.Count > 0 Then
                    ' Till history is written only to the label column, with a blank line after
                    ' each entry. It is the last block in this branch, so the mismatch with the
                    ' value column affects nothing printed after it.
                    paymentReportLabels = paymentReportLabels & "\r\n\r\nOpen Till History\r\n=============\r\n"
                    For i As Integer = 0 To tillHistory.Count - 1
                        paymentReportLabels = paymentReportLabels & tillHistory(i).PaymentTypeProperty & "\r\n\r\n"
                    Next

                End If
            Catch ex As Exception

            End Try

        End If

        'print the footer if not detailed
        If Not isAdvanced = 1 Then

            ' The footer summaries are keyed on the till's own order ID, wrapped in a list for
            ' getOrderTotalSummary.
            Dim orders As New List(Of Integer)
            orders.Add(thisTill.t_orderIDProperty)

            Try
                ' The food and beverage split is added only when the business name contains one
                ' specific upper-cased string. The second argument selects food (1) or beverages
                ' (0), and any error in this block is ignored.
                If Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("DORNERIA") Then
                    Dim foodCategory As String = "\r\n\r\nFood: " & String.Format("{0:C}", orderDAO.getOrderTotalSummary(orders, 1, 1)) & ", Beverages: " & String.Format("{0:C}", orderDAO.getOrderTotalSummary(orders, 0, 1))
                    paymentReportLabels = paymentReportLabels & foodCategory
                End If
            Catch ex As Exception

            End Try


            ' The footer needs at least one row, because it reads the transaction count and
            ' session time from the first one.
            If printTillDTO.Count > 0 Then

                ' The footer lines go only into the label column, after every aligned pair, so
                ' they print below the value column's last line.
                paymentReportLabels = paymentReportLabels & "\r\n\r\n\r\nTransactions: " & printTillDTO(0).TransactionsProperty & " (Covers: " & orderDAO.getNumberOfPeople(thisTill.t_orderIDProperty) & ")"
                ' getTillReportCovers and getTillReportTotal are called with 0 for take-away and 1
                ' for dine-in, both keyed on the till's payment ID.
                paymentReportLabels = paymentReportLabels & "\r\nT/A (" & CStr(printDAO.getTillReportCovers(0, thisTill.t_paymentIDProperty)) & "): " & String.Format("{0:C}", printDAO.getTillReportTotal(0, thisTill.t_paymentIDProperty)) & ". Dine-In (" & CStr(printDAO.getTillReportCovers(1, thisTill.t_paymentIDProperty)) & "): " & String.Format("{0:C}", printDAO.getTillReportTotal(1, thisTill.t_paymentIDProperty)) & "."
                paymentReportLabels = paymentReportLabels & "\r\nSession Opened: " & printTillDTO(0).SessionOpenedProperty
                ' The run time is taken from the local clock when the report is built, not from
                ' the till record.
                paymentReportLabels = paymentReportLabels & "\r\nReport Run: " & Format(Now, "dddd, dd MMM yyyy") & " at " & Now.ToString("HH:mm") & ""

            End If

        End If

        ' The value column is added before the label column, so the caller finds the values just
        ' before the labels in the returned list.
        tillList.Add(paymentReport)
        tillList.Add(paymentReportLabels)

        Return tillList


    End Function


End Class
End Namespace
