' After a payment is settled, openMeLogin takes the finished order through every follow-up step on
' the UI thread. It reads form state set by the payment code: theNewOrderID, the eftposDTO payment
' lines, cartDTO, givenProperty and txtChange. All printing goes through the shared doPrint
' object, so every stage assigns doPrint.printReceipt_DTO before calling printReceipt or
' printReceipt_Kitchen. Kitchen output makes two passes over the same eight destinations, numbered
' 0 to 7: the first builds one list per destination and counts the paper tickets, and the second
' prints each ticket with an "n OF m" stamp and logs it to the kitchen display. Cleanup, the
' change dialog and the move to the next order come last, so an exception that reaches the outer
' handler skips all of them.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports JALRATIX.DTO.Printing
Imports System.Drawing
Imports System.Linq
Imports JALRATIX.Common
Imports System.Collections.Generic
Imports JALRATIX.DAO.KitchenDisplay
Imports JALRATIX.DTO.KitchenDisplay
Imports JALRATIX.DTO

Partial Public Class frmMain

    ''' <summary>
    ''' Runs after a payment. It prints the receipt and opens the drawer, sends the order to up to
    ''' eight kitchen destinations and the kitchen display, and offers the customer's usuals. It
    ''' then shows the change and either starts a new order, closes the form, or reopens the table
    ''' for payment. A failure skips every step after it; errors in the kitchen lists, the kitchen
    ''' printing and the remaining steps are shown in a message, and the others are swallowed.
    ''' </summary>
    Public Sub openMeLogin()
        ' Every step below sits inside this handler. An exception that escapes an inner Try shows
        ' its message and skips all later steps, including the change dialog and startNewOrder.
        Try
            ' When the method is called from another thread, the delegate re-enters this same
            ' method through Invoke, which blocks until the UI thread has run it. On that second
            ' call InvokeRequired is False and the Else branch does the work, so controls and
            ' dialogs are only touched on the UI thread.
            If Me.InvokeRequired Then
                Dim d As New delOpenMeLogin(AddressOf openMeLogin)
                Me.Invoke(d)
            Else
                ' Set to 1 when any payment line has the type "Account". The customer receipt, the
                ' drawer and the change dialog are then skipped, while kitchen printing, usuals
                ' and cleanup still run. The comparison is exact and case-sensitive, so "account"
                ' would not set the flag.
                Dim isEFTTilTIYSelected As Integer = 0
                Dim paymentAmount As Double = 0
                ' With an empty eftposDTO the loop does not run and the flag stays 0, so the
                ' receipt path is taken.
                For i As Integer = 0 To eftposDTO.Count - 1
                    paymentAmount += eftposDTO(i).paymentTotalProperty
                    If eftposDTO(i).paymentTypeProperty = "Account" Then isEFTTilTIYSelected = 1
                Next

                ' One DAO instance serves both payment-method lookups and the later removal of the
                ' marker items from this order.
                Dim theOrderDAO As New DAO.Order.orderDAOImpl

                If isEFTTilTIYSelected = 0 Then
                    Dim printDTOv1 As New List(Of printOrderSmallDTO)
                    ' Fetches the payment text printed on the receipt for theNewOrderID. The
                    ' second argument is 1 here and also in the driver copy below.
                    Dim paymentMethod As String = theOrderDAO.getPaymentMethod(theNewOrderID, 1)

                    ' When the EFTPOSDetails field holds text, it is appended after three blank
                    ' lines under its own heading and a line of asterisks.
                    If EFTPOSDetails <> "" Then
                        paymentMethod = paymentMethod & vbNewLine & vbNewLine & _
                            vbNewLine & "EFTPOS TRANS. DETAILS" & vbNewLine & "********************************" & vbNewLine & _
                                EFTPOSDetails & vbNewLine & vbNewLine
                        ' The field is cleared only inside this receipt path, so after an Account
                        ' payment the details stay in the field for a later order.
                        EFTPOSDetails = ""
                    End If

                    ' Builds the customer receipt from the payment text above. printReceipt takes
                    ' no arguments, so the list must be placed on doPrint before the print call.
                    printDTOv1 = mainFunctions.printSmallReceipt(theNewOrderID, paymentMethod, "", 0)

                    doPrint.printReceipt_DTO = printDTOv1

                    Try
                        ' With alwaysPrint set to 1 the drawer opens and the receipt prints.
                        ' Otherwise the drawer still opens but nothing prints. Drawer and printer
                        ' errors are swallowed here, so the kitchen stage still runs.
                        If Constants.optionsDTO.alwaysPrintProperty = 1 Then
                            mainFunctions.opendrawer()
                            doPrint.printReceipt()
                        Else
                            mainFunctions.opendrawer()
                        End If


                    Catch ex As Exception
                    End Try
                End If

                ' When the order has a driver, a separate receipt prints, even for Account
                ' payments. It is built from the plain payment text, without the EFTPOS block.
                ' This call has no Try of its own, so a printer error here reaches the outer
                ' handler and skips kitchen printing and everything after it.
                If theDriver > 0 Then
                    Dim printDTOv1 As New List(Of printOrderSmallDTO)
                    Dim paymentMethod As String = theOrderDAO.getPaymentMethod(theNewOrderID, 1)

                    printDTOv1 = mainFunctions.printSmallReceipt(theNewOrderID, paymentMethod, "", 0)

                    ' Replaces the list doPrint held from the customer receipt, so this print
                    ' shows the driver copy.
                    doPrint.printReceipt_DTO = printDTOv1
                    doPrint.printReceipt()
                End If

                ' The eight lists line up with destination indexes 0 to 7. The same index is
                ' passed to printSmallReceiptNetwork, isPrinterDisplay, printReceipt_Kitchen,
                ' addLog and printToZebra. printDTO is index 0 and follows T_printerNameProperty.
                ' Each list starts empty and stays empty when its destination is skipped.
                Dim printDTO As New List(Of printOrderSmallDTO)

                Dim printDTO2 As New List(Of printOrderSmallDTO) 'BAR
                Dim printDTO3 As New List(Of printOrderSmallDTO) 'PIZZA
                Dim printDTO4 As New List(Of printOrderSmallDTO) 'PRINTER A
                Dim printDTO5 As New List(Of printOrderSmallDTO) 'PRINTER B
                Dim printDTO6 As New List(Of printOrderSmallDTO) 'PRINTER C
                Dim printDTO7 As New List(Of printOrderSmallDTO) 'PRINTER D
                Dim printDTO8 As New List(Of printOrderSmallDTO) 'PRINTER E

                ' Counts the destinations that get a paper ticket, which are those whose
                ' isPrinterDisplay flag is 0. For example, three non-ZEBRA destinations with one
                ' flagged otherwise give 2, and the two tickets later read "(1 OF 2)" and "(2 OF
                ' 2)".
                Dim howManyPrinters As Integer = 0

                ' First pass: builds every list and the final count before anything prints,
                ' because each ticket's stamp needs the total. An exception shows its message and
                ' skips the remaining destinations in this pass, leaving their lists empty for the
                ' second pass.
                Try
                    ' A blank name means the destination is skipped in both passes. Names are
                    ' compared in upper case, so any name containing ZEBRA, ZEBRA1 included, gets
                    ' no list here and goes to printToZebra in the second pass.
                    If Constants.optionsDTO.T_printerNameProperty.Trim().Length > 0 Then
                        If Not (UCase(Constants.optionsDTO.T_printerNameProperty).ToString().Trim().Contains("ZEBRA") Or UCase(Constants.optionsDTO.T_printerNameProperty).ToString().Trim().Contains("ZEBRA1")) Then
                            ' The header is "Customer Paid: " followed by givenProperty in the
                            ' current culture's currency format, so 20 becomes "$20.00" under
                            ' en-US. CDbl throws on non-numeric text, which ends this pass.
                            ' appendOrderItemsLastID and appendOrderItemsLastID_2 are passed
                            ' through, and the first of them is reset to 0 later in this method.
                            printDTO = mainFunctions.printSmallReceiptNetwork(0, theNewOrderID, "Customer Paid: " & String.Format("{0:C}", CDbl(givenProperty)), "", appendOrderItemsLastID, appendOrderItemsLastID_2)
                            If Constants.isPrinterDisplay(0) = 0 Then howManyPrinters = howManyPrinters + 1
                        End If
                    End If
                    ' Index 1 applies the same blank and ZEBRA tests to T_sentToPrinterBarProperty
                    ' and fills printDTO2.
                    If Constants.optionsDTO.T_sentToPrinterBarProperty.Trim().Length > 0 Then
                        If Not (UCase(Constants.optionsDTO.T_sentToPrinterBarProperty).ToString().Trim().Contains("ZEBRA") Or UCase(Constants.optionsDTO.T_sentToPrinterBarProperty).ToString().Trim().Contains("ZEBRA1")) Then
                            printDTO2 = mainFunctions.printSmallReceiptNetwork(1, theNewOrderID, "Customer Paid: " & String.Format("{0:C}", CDbl(givenProperty)), "", appendOrderItemsLastID, appendOrderItemsLastID_2)
                            If Constants.isPrinterDisplay(1) = 0 Then howManyPrinters = howManyPrinters + 1
                        End If
                    End If
                    ' Index 2 applies the same tests to T_sentToPrinterPizzaProperty and fills
                    ' printDTO3.
                    If Constants.optionsDTO.T_sentToPrinterPizzaProperty.Trim().Length > 0 Then
                        If Not (UCase(Constants.optionsDTO.T_sentToPrinterPizzaProperty).ToString().Trim().Contains("ZEBRA") Or UCase(Constants.optionsDTO.T_sentToPrinterPizzaProperty).ToString().Trim().Contains("ZEBRA1")) Then
                            printDTO3 = mainFunctions.printSmallReceiptNetwork(2, theNewOrderID, "Customer Paid: " & String.Format("{0:C}", CDbl(givenProperty)), "", appendOrderItemsLastID, appendOrderItemsLastID_2)
                            If Constants.isPrinterDisplay(2) = 0 Then howManyPrinters = howManyPrinters + 1
                        End If
                    End If
                    ' Index 3 uses t_printerAProperty and fills printDTO4.
                    If Constants.optionsDTO.t_printerAProperty.Trim().Length > 0 Then
                        If Not (UCase(Constants.optionsDTO.t_printerAProperty).ToString().Trim().Contains("ZEBRA") Or UCase(Constants.optionsDTO.t_printerAProperty).ToString().Trim().Contains("ZEBRA1")) Then
                            printDTO4 = mainFunctions.printSmallReceiptNetwork(3, theNewOrderID, "Customer Paid: " & String.Format("{0:C}", CDbl(givenProperty)), "", appendOrderItemsLastID, appendOrderItemsLastID_2)
                            If Constants.isPrinterDisplay(3) = 0 Then howManyPrinters = howManyPrinters + 1
                        End If
                    End If
                    ' Indexes 4 to 7 (t_printerB to t_printerE) test only for ZEBRA. Because
                    ' ZEBRA1 contains ZEBRA, they route names the same way as indexes 0 to 3.
                    If Constants.optionsDTO.t_printerBProperty.Trim().Length > 0 Then
                        If Not UCase(Constants.optionsDTO.t_printerBProperty).ToString().Trim().Contains("ZEBRA") Then
                            printDTO5 = mainFunctions.printSmallReceiptNetwork(4, theNewOrderID, "Customer Paid: " & String.Format("{0:C}", CDbl(givenProperty)), "", appendOrderItemsLastID, appendOrderItemsLastID_2)
                            If Constants.isPrinterDisplay(4) = 0 Then howManyPrinters = howManyPrinters + 1
                        End If
                    End If
                    If Constants.optionsDTO.t_printerCProperty.Trim().Length > 0 Then
                        If Not UCase(Constants.optionsDTO.t_printerCProperty).ToString().Trim().Contains("ZEBRA") Then
                            printDTO6 = mainFunctions.printSmallReceiptNetwork(5, theNewOrderID, "Customer Paid: " & String.Format("{0:C}", CDbl(givenProperty)), "", appendOrderItemsLastID, appendOrderItemsLastID_2)
                            If Constants.isPrinterDisplay(5) = 0 Then howManyPrinters = howManyPrinters + 1
                        End If
                    End If
                    If Constants.optionsDTO.t_printerDProperty.Trim().Length > 0 Then
                        If Not UCase(Constants.optionsDTO.t_printerDProperty).ToString().Trim().Contains("ZEBRA") Then
                            printDTO7 = mainFunctions.printSmallReceiptNetwork(6, theNewOrderID, "Customer Paid: " & String.Format("{0:C}", CDbl(givenProperty)), "", appendOrderItemsLastID, appendOrderItemsLastID_2)
                            If Constants.isPrinterDisplay(6) = 0 Then howManyPrinters = howManyPrinters + 1
                        End If
                    End If
                    If Constants.optionsDTO.t_printerEProperty.Trim().Length > 0 Then
                        If Not UCase(Constants.optionsDTO.t_printerEProperty).ToString().Trim().Contains("ZEBRA") Then
                            printDTO8 = mainFunctions.printSmallReceiptNetwork(7, theNewOrderID, "Customer Paid: " & String.Format("{0:C}", CDbl(givenProperty)), "", appendOrderItemsLastID, appendOrderItemsLastID_2)
                            If Constants.isPrinterDisplay(7) = 0 Then howManyPrinters = howManyPrinters + 1
                        End If
                    End If
                Catch ex As Exception
                    ' A failure while building lists is shown here, but the second pass below
                    ' still runs over the same destinations.
                    MessageBox.Show(ex.Message)
                End Try

                ' Numbers the paper tickets in print order. It starts at 1 and rises only when a
                ' ticket prints, so skipped, ZEBRA and display-only destinations do not use up a
                ' number.
                Dim printCounter As Integer = 1
                ' Second pass: walks the destinations in the same order and with the same tests as
                ' the first pass, so each list reaches the destination it was built for. An
                ' exception here, such as reading item 0 of a list left empty, shows its message
                ' and skips the remaining destinations.
                Try
                    If Constants.optionsDTO.T_printerNameProperty.Trim().Length > 0 Then
                        If Not (UCase(Constants.optionsDTO.T_printerNameProperty).ToString().Trim().Contains("ZEBRA") Or UCase(Constants.optionsDTO.T_printerNameProperty).ToString().Trim().Contains("ZEBRA1")) Then
                            ' doPrint prints whatever list it currently holds, so each destination
                            ' assigns its own list before printReceipt_Kitchen.
                            doPrint.printReceipt_DTO = printDTO
                            If Constants.isPrinterDisplay(0) = 0 Then
                                ' Only the first entry is stamped: " | (n OF m)" is appended to
                                ' its T_dateProperty, so the first of three tickets gets " | (1 OF
                                ' 3)". An empty list throws here, which ends this pass.
                                Dim thePrintConsoleOrder0 As printOrderSmallDTO = printDTO(0)
                                thePrintConsoleOrder0.T_dateProperty = thePrintConsoleOrder0.T_dateProperty & " | (" & printCounter & " OF " & howManyPrinters & ")"
                                printCounter = printCounter + 1
                                ' Prints the list now on doPrint, passing destination index 0.
                                doPrint.printReceipt_Kitchen(0)
                            End If

                            Try
                                ' The display log is written whenever the first entry has item
                                ' text, whether or not a paper ticket printed, so display-only
                                ' destinations still get a log row. A blank TheLineProperty writes
                                ' no row.
                                If printDTO(0).TheLineProperty.Trim <> "" Then
                                    Dim kitchenDisplayDAO As New kitchenDisplayDAOImpl
                                    Dim kitchenDisplayDTO As New kitchenDisplayDTO

                                    ' Reads the first entry after the stamp step above.
                                    ' T_notesProperty is stored as the table name and
                                    ' TheLineProperty as the order items, together with the order
                                    ' ID and the staff name.
                                    kitchenDisplayDTO.dateSentProperty = printDTO(0).T_dateProperty
                                    kitchenDisplayDTO.tableNameProperty = printDTO(0).T_notesProperty
                                    kitchenDisplayDTO.orderItemsProperty = printDTO(0).TheLineProperty
                                    kitchenDisplayDTO.orderIDProperty = theNewOrderID
                                    kitchenDisplayDTO.staffNameProperty = theStaffName
                                    ' The second argument is the destination index. Any logging
                                    ' error is swallowed, so the next destination still prints.
                                    kitchenDisplayDAO.addLog(kitchenDisplayDTO, 0)
                                End If


                            Catch ex As Exception
                            End Try
                        Else
                            ' Destinations whose name contains ZEBRA get no list, stamp or display
                            ' log in this method. printToZebra handles them by index, and they are
                            ' not counted in howManyPrinters.
                            printToZebra(0)
                        End If
                    End If
                    ' Index 1 repeats the index 0 steps with printDTO2: assign, stamp and print,
                    ' then log under index 1.
                    If Constants.optionsDTO.T_sentToPrinterBarProperty.Trim().Length > 0 Then
                        If Not (UCase(Constants.optionsDTO.T_sentToPrinterBarProperty).ToString().Trim().Contains("ZEBRA") Or UCase(Constants.optionsDTO.T_sentToPrinterBarProperty).ToString().Trim().Contains("ZEBRA1")) Then
                            doPrint.printReceipt_DTO = printDTO2
                            If Constants.isPrinterDisplay(1) = 0 Then
                                Dim thePrintConsoleOrder1 As printOrderSmallDTO = printDTO2(0)
                                thePrintConsoleOrder1.T_dateProperty = thePrintConsoleOrder1.T_dateProperty & " | (" & printCounter & " OF " & howManyPrinters & ")"
                                printCounter = printCounter + 1
                                doPrint.printReceipt_Kitchen(1)
                            End If

                            Try
                                If printDTO2(0).TheLineProperty.Trim <> "" Then
                                    Dim kitchenDisplayDAO As New kitchenDisplayDAOImpl
                                    Dim kitchenDisplayDTO As New kitchenDisplayDTO

                                    kitchenDisplayDTO.dateSentProperty = printDTO2(0).T_dateProperty
                                    kitchenDisplayDTO.tableNameProperty = printDTO2(0).T_notesProperty
                                    kitchenDisplayDTO.orderItemsProperty = printDTO2(0).TheLineProperty
                                    kitchenDisplayDTO.orderIDProperty = theNewOrderID
                                    kitchenDisplayDTO.staffNameProperty = theStaffName
                                    kitchenDisplayDAO.addLog(kitchenDisplayDTO, 1)
                                End If


                            Catch ex As Exception
                            End Try
                        Else
                            printToZebra(1)
                        End If
                    End If
                    ' Index 2 follows the same order with printDTO3, so printCounter keeps rising
                    ' across destinations.
                    If Constants.optionsDTO.T_sentToPrinterPizzaProperty.Trim().Length > 0 Then
                        If Not (UCase(Constants.optionsDTO.T_sentToPrinterPizzaProperty).ToString().Trim().Contains("ZEBRA") Or UCase(Constants.optionsDTO.T_sentToPrinterPizzaProperty).ToString().Trim().Contains("ZEBRA1")) Then

                            doPrint.printReceipt_DTO = printDTO3

                            If Constants.isPrinterDisplay(2) = 0 Then
                                Dim thePrintConsoleOrder2 As printOrderSmallDTO = printDTO3(0)
                                ' The counter carries over from earlier destinations, so if
                                ' indexes 0 and 1 both printed, this ticket reads "(3 OF m)".
                                thePrintConsoleOrder2.T_dateProperty = thePrintConsoleOrder2.T_dateProperty & " | (" & printCounter & " OF " & howManyPrinters & ")"
                                printCounter = printCounter + 1
                                doPrint.printReceipt_Kitchen(2)
                            End If

                            Try
                                If printDTO3(0).TheLineProperty.Trim <> "" Then
                                    Dim kitchenDisplayDAO As New kitchenDisplayDAOImpl
                                    Dim kitchenDisplayDTO As New kitchenDisplayDTO

                                    kitchenDisplayDTO.dateSentProperty = printDTO3(0).T_dateProperty
                                    kitchenDisplayDTO.tableNameProperty = printDTO3(0).T_notesProperty
                                    kitchenDisplayDTO.orderItemsProperty = printDTO3(0).TheLineProperty
                                    kitchenDisplayDTO.orderIDProperty = theNewOrderID
                                    kitchenDisplayDTO.staffNameProperty = theStaffName
                                    kitchenDisplayDAO.addLog(kitchenDisplayDTO, 2)
                                End If


                            Catch ex As Exception
                            End Try
                        Else
                            printToZebra(2)
                        End If
                    End If

                    ' Index 3 uses printDTO4. From here on, printCounter can lag behind the index,
                    ' because skipped or display-only destinations do not advance it.
                    If Constants.optionsDTO.t_printerAProperty.Trim().Length > 0 Then
                        If Not (UCase(Constants.optionsDTO.t_printerAProperty).ToString().Trim().Contains("ZEBRA") Or UCase(Constants.optionsDTO.t_printerAProperty).ToString().Trim().Contains("ZEBRA1")) Then

                            doPrint.printReceipt_DTO = printDTO4

                            If Constants.isPrinterDisplay(3) = 0 Then
                                Dim thePrintConsoleOrder3 As printOrderSmallDTO = printDTO4(0)
                                thePrintConsoleOrder3.T_dateProperty = thePrintConsoleOrder3.T_dateProperty & " | (" & printCounter & " OF " & howManyPrinters & ")"
                                printCounter = printCounter + 1
                                doPrint.printReceipt_Kitchen(3)
                            End If

                            Try
                                If printDTO4(0).TheLineProperty.Trim <> "" Then
                                    Dim kitchenDisplayDAO As New kitchenDisplayDAOImpl
                                    Dim kitchenDisplayDTO As New kitchenDisplayDTO

                                    kitchenDisplayDTO.dateSentProperty = printDTO4(0).T_dateProperty
                                    kitchenDisplayDTO.tableNameProperty = printDTO4(0).T_notesProperty
                                    kitchenDisplayDTO.orderItemsProperty = printDTO4(0).TheLineProperty
                                    kitchenDisplayDTO.orderIDProperty = theNewOrderID
                                    kitchenDisplayDTO.staffNameProperty = theStaffName
                                    kitchenDisplayDAO.addLog(kitchenDisplayDTO, 3)
                                End If


                            Catch ex As Exception
                            End Try
                        Else
                            printToZebra(3)
                        End If
                    End If

                    ' Index 4 uses printDTO5. Only the ZEBRA test is applied, which routes names
                    ' the same way as the two-test form.
                    If Constants.optionsDTO.t_printerBProperty.Trim().Length > 0 Then
                        If Not UCase(Constants.optionsDTO.t_printerBProperty).ToString().Trim().Contains("ZEBRA") Then

                            doPrint.printReceipt_DTO = printDTO5

                            If Constants.isPrinterDisplay(4) = 0 Then
                                Dim thePrintConsoleOrder4 As printOrderSmallDTO = printDTO5(0)
                                thePrintConsoleOrder4.T_dateProperty = thePrintConsoleOrder4.T_dateProperty & " | (" & printCounter & " OF " & howManyPrinters & ")"
                                printCounter = printCounter + 1
                                doPrint.printReceipt_Kitchen(4)
                            End If

                            Try
                                If printDTO5(0).TheLineProperty.Trim <> "" Then
                                    Dim kitchenDisplayDAO As New kitchenDisplayDAOImpl
                                    Dim kitchenDisplayDTO As New kitchenDisplayDTO

                                    kitchenDisplayDTO.dateSentProperty = printDTO5(0).T_dateProperty
                                    kitchenDisplayDTO.tableNameProperty = printDTO5(0).T_notesProperty
                                    kitchenDisplayDTO.orderItemsProperty = printDTO5(0).TheLineProperty
                                    kitchenDisplayDTO.orderIDProperty = theNewOrderID
                                    kitchenDisplayDTO.staffNameProperty = theStaffName
                                    kitchenDisplayDAO.addLog(kitchenDisplayDTO, 4)
                                End If


                            Catch ex As Exception
                            End Try
                        Else
                            printToZebra(4)
                        End If
                    End If

                    ' Index 5 uses printDTO6 and follows the same steps.
                    If Constants.optionsDTO.t_printerCProperty.Trim().Length > 0 Then
                        If Not UCase(Constants.optionsDTO.t_printerCProperty).ToString().Trim().Contains("ZEBRA") Then
                            doPrint.printReceipt_DTO = printDTO6

                            If Constants.isPrinterDisplay(5) = 0 Then
                                Dim thePrintConsoleOrder5 As printOrderSmallDTO = printDTO6(0)
                                thePrintConsoleOrder5.T_dateProperty = thePrintConsoleOrder5.T_dateProperty & " | (" & printCounter & " OF " & howManyPrinters & ")"
                                printCounter = printCounter + 1
                                doPrint.printReceipt_Kitchen(5)
                            End If

                            Try
                                If printDTO6(0).TheLineProperty.Trim <> "" Then
                                    Dim kitchenDisplayDAO As New kitchenDisplayDAOImpl
                                    Dim kitchenDisplayDTO As New kitchenDisplayDTO

                                    kitchenDisplayDTO.dateSentProperty = printDTO6(0).T_dateProperty
                                    kitchenDisplayDTO.tableNameProperty = printDTO6(0).T_notesProperty
                                    kitchenDisplayDTO.orderItemsProperty = printDTO6(0).TheLineProperty
                                    kitchenDisplayDTO.orderIDProperty = theNewOrderID
                                    kitchenDisplayDTO.staffNameProperty = theStaffName
                                    kitchenDisplayDAO.addLog(kitchenDisplayDTO, 5)
                                End If


                            Catch ex As Exception
                            End Try
                        Else
                            printToZebra(5)
                        End If
                    End If

                    ' Index 6 uses printDTO7 and follows the same steps.
                    If Constants.optionsDTO.t_printerDProperty.Trim().Length > 0 Then
                        If Not UCase(Constants.optionsDTO.t_printerDProperty).ToString().Trim().Contains("ZEBRA") Then
                            doPrint.printReceipt_DTO = printDTO7

                            If Constants.isPrinterDisplay(6) = 0 Then
                                Dim thePrintConsoleOrder6 As printOrderSmallDTO = printDTO7(0)
                                thePrintConsoleOrder6.T_dateProperty = thePrintConsoleOrder6.T_dateProperty & " | (" & printCounter & " OF " & howManyPrinters & ")"
                                printCounter = printCounter + 1
                                doPrint.printReceipt_Kitchen(6)
                            End If

                            Try
                                If printDTO7(0).TheLineProperty.Trim <> "" Then
                                    Dim kitchenDisplayDAO As New kitchenDisplayDAOImpl
                                    Dim kitchenDisplayDTO As New kitchenDisplayDTO

                                    kitchenDisplayDTO.dateSentProperty = printDTO7(0).T_dateProperty
                                    kitchenDisplayDTO.tableNameProperty = printDTO7(0).T_notesProperty
                                    kitchenDisplayDTO.orderItemsProperty = printDTO7(0).TheLineProperty
                                    kitchenDisplayDTO.orderIDProperty = theNewOrderID
                                    kitchenDisplayDTO.staffNameProperty = theStaffName
                                    kitchenDisplayDAO.addLog(kitchenDisplayDTO, 6)
                                End If


                            Catch ex As Exception
                            End Try
                        Else
                            printToZebra(6)
                        End If
                    End If

                    ' Index 7 uses printDTO8 and is the last destination. After it, printCounter
                    ' minus 1 equals the number of tickets printed.
                    If Constants.optionsDTO.t_printerEProperty.Trim().Length > 0 Then
                        If Not UCase(Constants.optionsDTO.t_printerEProperty).ToString().Trim().Contains("ZEBRA") Then
                            doPrint.printReceipt_DTO = printDTO8

                            If Constants.isPrinterDisplay(7) = 0 Then
                                Dim thePrintConsoleOrder7 As printOrderSmallDTO = printDTO8(0)
                                thePrintConsoleOrder7.T_dateProperty = thePrintConsoleOrder7.T_dateProperty & " | (" & printCounter & " OF " & howManyPrinters & ")"
                                printCounter = printCounter + 1
                                doPrint.printReceipt_Kitchen(7)
                            End If


                            Try
                                If printDTO8(0).TheLineProperty.Trim <> "" Then
                                    Dim kitchenDisplayDAO As New kitchenDisplayDAOImpl
                                    Dim kitchenDisplayDTO As New kitchenDisplayDTO

                                    kitchenDisplayDTO.dateSentProperty = printDTO8(0).T_dateProperty
                                    kitchenDisplayDTO.tableNameProperty = printDTO8(0).T_notesProperty
                                    kitchenDisplayDTO.orderItemsProperty = printDTO8(0).TheLineProperty
                                    kitchenDisplayDTO.orderIDProperty = theNewOrderID
                                    kitchenDisplayDTO.staffNameProperty = theStaffName
                                    kitchenDisplayDAO.addLog(kitchenDisplayDTO, 7)
                                End If


                            Catch ex As Exception
                            End Try
                        Else
                            printToZebra(7)
                        End If
                    End If


                Catch ex As Exception
                    ' A shown error ends the second pass but not the method, so usuals, cleanup
                    ' and the change dialog still follow.
                    MessageBox.Show(ex.Message)
                End Try


                ' Usuals are offered only when isServer is 0, the customer ID is above 1001 and
                ' isUsual is 0, so ID 1001 itself gets none. The DAO is first asked whether any
                ' usuals exist at all.
                If Constants.isServer = 0 Then
                    If customerID > 1001 And isUsual = 0 Then
                        Dim customerDAO As New DAO.Customer.CustomerDAOImpl
                        If customerDAO.anyUsuals() > 0 Then
                            ' The three _Usuals fields are filled before doLoadUsuals is called.
                            ' btnMyCustomer.Text is read here, before startNewOrder runs below.
                            customerName_Usuals = btnMyCustomer.Text
                            customerID_Usuals = customerID
                            orderID_Usuals = theNewOrderID
                            doLoadUsuals()
                        End If
                    End If
                End If


                Try
                    ' Shows givenProperty in currency format. appendOrderItemsLastID is set to 0
                    ' only after every kitchen list has received it. Errors in these two steps are
                    ' swallowed.
                    lblLastOrderTotal.Text = String.Format("{0:C}", givenProperty)
                    appendOrderItemsLastID = 0

                Catch ex As Exception
                End Try

                ' Cart lines named "** ALL TOGETHER **" or "** HOLD **" are matched in upper case,
                ' so "** Hold **" counts too. They are removed from the order by name, one DAO
                ' call per matching cart line, so duplicates call it again.
                For i As Integer = 0 To cartDTO.Count - 1
                    If cartDTO(i).t_productProperty.ToUpper = "** ALL TOGETHER **" Or cartDTO(i).t_productProperty.ToUpper = "** HOLD **" Then
                        theOrderDAO.deleteMiscItemsFromOrder(theNewOrderID, cartDTO(i).t_productProperty.ToUpper)
                    End If
                Next

                ' Account payments skip the change dialog. frmChangeSimple.orderID is set before
                ' the dialog opens.
                If isEFTTilTIYSelected = 0 Then
                    frmChangeSimple.orderID = theNewOrderID

                    ' With alwaysPrint set to 1, the dialog appears only for non-zero change, so
                    ' "0" or "0.00" shows nothing. Otherwise it always appears, even for zero.
                    ' CDbl throws on non-numeric text, which the outer handler reports, and the
                    ' move to the next order is then skipped.
                    If Constants.optionsDTO.alwaysPrintProperty = 1 Then
                        If CDbl(txtChange.Text) <> 0 Then
                            lblChange.Text = txtChange.Text
                            frmChangeSimple.lblChange.Text = String.Format("{0:C}", lblChange.Text)
                            ' ShowDialog is modal, so the steps below wait until the user closes
                            ' the change screen.
                            frmChangeSimple.ShowDialog()
                        End If
                    Else
                        lblChange.Text = txtChange.Text
                        frmChangeSimple.lblChange.Text = String.Format("{0:C}", lblChange.Text)
                        frmChangeSimple.ShowDialog()

                    End If
                End If


                ' Values 51 to 100 take this first branch and skip the floor map. Every other
                ' value, including 50 and 101 themselves, returns to the floor map.
                If TableTakeawaySelected > 50 And TableTakeawaySelected < 101 Then
                    ' With reLogout set to 1, a new order is started and the discount note panel
                    ' is put back before the form closes. Otherwise only a new order is started.
                    If Constants.optionsDTO.reLogoutProperty = 1 Then
                        startNewOrder()
                        ' The panel counts as shown only when its location equals (147, 68). At
                        ' any other position it is left alone.
                        If xPanel_DiscoutNote.Location = New System.Drawing.Point(147, 68) Then
                            doHideDiscountNote() 'Move back the DISCOUNT NOTE PANEL
                        End If

                        'INSTEAD OF STARTING A NEW ORDER... IT SHOULD... CLOSE THE APPLICATION OF FRMMAIN
                        Me.Close()
                    Else
                        startNewOrder()
                    End If
                Else
                    ' The paid table number is copied here, before startNewOrder and showFloorMap
                    ' run, because the reopen below needs it.
                    Dim theSelectedTableBeforeItWentIntoPayment As Integer = TableTakeawaySelected
                    startNewOrder()
                    showFloorMap()
                    ' The table is reopened only when sendOrderThenPay is 1. The flag is cleared
                    ' first, so it is already 0 while the clicks below run.
                    If sendOrderThenPay = 1 Then 'Because F5 includes SEND = 1
                        sendOrderThenPay = 0

                        ' Falls back to a new Button that is not on the form and has no handlers.
                        ' A number with no matching tbl control, such as 0 or a value above 150,
                        ' leaves this button in place, and clicking it does nothing.
                        ' btnPayTableOrder is still clicked afterwards.
                        Dim theTable As New Button
                        ' Numbers 1 to 50 map one to one onto tbl1 to tbl50. Each line matches a
                        ' different number, so at most one assignment runs.
                        If theSelectedTableBeforeItWentIntoPayment = 1 Then theTable = tbl1
                        If theSelectedTableBeforeItWentIntoPayment = 2 Then theTable = tbl2
                        If theSelectedTableBeforeItWentIntoPayment = 3 Then theTable = tbl3
                        If theSelectedTableBeforeItWentIntoPayment = 4 Then theTable = tbl4
                        If theSelectedTableBeforeItWentIntoPayment = 5 Then theTable = tbl5
                        If theSelectedTableBeforeItWentIntoPayment = 6 Then theTable = tbl6
                        If theSelectedTableBeforeItWentIntoPayment = 7 Then theTable = tbl7
                        If theSelectedTableBeforeItWentIntoPayment = 8 Then theTable = tbl8
                        If theSelectedTableBeforeItWentIntoPayment = 9 Then theTable = tbl9
                        If theSelectedTableBeforeItWentIntoPayment = 10 Then theTable = tbl10
                        If theSelectedTableBeforeItWentIntoPayment = 11 Then theTable = tbl11
                        If theSelectedTableBeforeItWentIntoPayment = 12 Then theTable = tbl12
                        If theSelectedTableBeforeItWentIntoPayment = 13 Then theTable = tbl13
                        If theSelectedTableBeforeItWentIntoPayment = 14 Then theTable = tbl14
                        If theSelectedTableBeforeItWentIntoPayment = 15 Then theTable = tbl15
                        If theSelectedTableBeforeItWentIntoPayment = 16 Then theTable = tbl16
                        If theSelectedTableBeforeItWentIntoPayment = 17 Then theTable = tbl17
                        If theSelectedTableBeforeItWentIntoPayment = 18 Then theTable = tbl18
                        If theSelectedTableBeforeItWentIntoPayment = 19 Then theTable = tbl19
                        If theSelectedTableBeforeItWentIntoPayment = 20 Then theTable = tbl20
                        If theSelectedTableBeforeItWentIntoPayment = 21 Then theTable = tbl21
                        If theSelectedTableBeforeItWentIntoPayment = 22 Then theTable = tbl22
                        If theSelectedTableBeforeItWentIntoPayment = 23 Then theTable = tbl23
                        If theSelectedTableBeforeItWentIntoPayment = 24 Then theTable = tbl24
                        If theSelectedTableBeforeItWentIntoPayment = 25 Then theTable = tbl25
                        If theSelectedTableBeforeItWentIntoPayment = 26 Then theTable = tbl26
                        If theSelectedTableBeforeItWentIntoPayment = 27 Then theTable = tbl27
                        If theSelectedTableBeforeItWentIntoPayment = 28 Then theTable = tbl28
                        If theSelectedTableBeforeItWentIntoPayment = 29 Then theTable = tbl29
                        If theSelectedTableBeforeItWentIntoPayment = 30 Then theTable = tbl30
                        If theSelectedTableBeforeItWentIntoPayment = 31 Then theTable = tbl31
                        If theSelectedTableBeforeItWentIntoPayment = 32 Then theTable = tbl32
                        If theSelectedTableBeforeItWentIntoPayment = 33 Then theTable = tbl33
                        If theSelectedTableBeforeItWentIntoPayment = 34 Then theTable = tbl34
                        If theSelectedTableBeforeItWentIntoPayment = 35 Then theTable = tbl35
                        If theSelectedTableBeforeItWentIntoPayment = 36 Then theTable = tbl36
                        If theSelectedTableBeforeItWentIntoPayment = 37 Then theTable = tbl37
                        If theSelectedTableBeforeItWentIntoPayment = 38 Then theTable = tbl38
                        If theSelectedTableBeforeItWentIntoPayment = 39 Then theTable = tbl39
                        If theSelectedTableBeforeItWentIntoPayment = 40 Then theTable = tbl40
                        If theSelectedTableBeforeItWentIntoPayment = 41 Then theTable = tbl41
                        If theSelectedTableBeforeItWentIntoPayment = 42 Then theTable = tbl42
                        If theSelectedTableBeforeItWentIntoPayment = 43 Then theTable = tbl43
                        If theSelectedTableBeforeItWentIntoPayment = 44 Then theTable = tbl44
                        If theSelectedTableBeforeItWentIntoPayment = 45 Then theTable = tbl45
                        If theSelectedTableBeforeItWentIntoPayment = 46 Then theTable = tbl46
                        If theSelectedTableBeforeItWentIntoPayment = 47 Then theTable = tbl47
                        If theSelectedTableBeforeItWentIntoPayment = 48 Then theTable = tbl48
                        If theSelectedTableBeforeItWentIntoPayment = 49 Then theTable = tbl49
                        If theSelectedTableBeforeItWentIntoPayment = 50 Then theTable = tbl50

                        ' Numbers 101 to 150 map one to one onto tbl101 to tbl150.
                        If theSelectedTableBeforeItWentIntoPayment = 101 Then theTable = tbl101
                        If theSelectedTableBeforeItWentIntoPayment = 102 Then theTable = tbl102
                        If theSelectedTableBeforeItWentIntoPayment = 103 Then theTable = tbl103
                        If theSelectedTableBeforeItWentIntoPayment = 104 Then theTable = tbl104
                        If theSelectedTableBeforeItWentIntoPayment = 105 Then theTable = tbl105
                        If theSelectedTableBeforeItWentIntoPayment = 106 Then theTable = tbl106
                        If theSelectedTableBeforeItWentIntoPayment = 107 Then theTable = tbl107
                        If theSelectedTableBeforeItWentIntoPayment = 108 Then theTable = tbl108
                        'IF IT IS TAKE AWAY... IT IS A SPECIAL TABLE_NUMBER IN THE DB... ON THE FLOORMAP, EVERY 101, 102, 103 etc will be the same position until these tables are moved to the floormap...
                        If theSelectedTableBeforeItWentIntoPayment = 109 Then theTable = tbl109
                        If theSelectedTableBeforeItWentIntoPayment = 110 Then theTable = tbl110
                        If theSelectedTableBeforeItWentIntoPayment = 111 Then theTable = tbl111
                        If theSelectedTableBeforeItWentIntoPayment = 112 Then theTable = tbl112
                        If theSelectedTableBeforeItWentIntoPayment = 113 Then theTable = tbl113
                        If theSelectedTableBeforeItWentIntoPayment = 114 Then theTable = tbl114
                        If theSelectedTableBeforeItWentIntoPayment = 115 Then theTable = tbl115
                        If theSelectedTableBeforeItWentIntoPayment = 116 Then theTable = tbl116
                        'IF IT IS TAKE AWAY... IT IS A SPECIAL TABLE_NUMBER IN THE DB... ON THE FLOORMAP, EVERY 101, 102, 103 etc will be the same position until these tables are moved to the floormap...
                        If theSelectedTableBeforeItWentIntoPayment = 117 Then theTable = tbl117
                        If theSelectedTableBeforeItWentIntoPayment = 118 Then theTable = tbl118
                        If theSelectedTableBeforeItWentIntoPayment = 119 Then theTable = tbl119
                        If theSelectedTableBeforeItWentIntoPayment = 120 Then theTable = tbl120
                        If theSelectedTableBeforeItWentIntoPayment = 121 Then theTable = tbl121
                        If theSelectedTableBeforeItWentIntoPayment = 122 Then theTable = tbl122
                        If theSelectedTableBeforeItWentIntoPayment = 123 Then theTable = tbl123
                        If theSelectedTableBeforeItWentIntoPayment = 124 Then theTable = tbl124
                        'IF IT IS TAKE AWAY... IT IS A SPECIAL TABLE_NUMBER IN THE DB... ON THE FLOORMAP, EVERY 101, 102, 103 etc will be the same position until these tables are moved to the floormap...
                        If theSelectedTableBeforeItWentIntoPayment = 125 Then theTable = tbl125
                        If theSelectedTableBeforeItWentIntoPayment = 126 Then theTable = tbl126
                        If theSelectedTableBeforeItWentIntoPayment = 127 Then theTable = tbl127
                        If theSelectedTableBeforeItWentIntoPayment = 128 Then theTable = tbl128
                        If theSelectedTableBeforeItWentIntoPayment = 129 Then theTable = tbl129
                        If theSelectedTableBeforeItWentIntoPayment = 130 Then theTable = tbl130
                        If theSelectedTableBeforeItWentIntoPayment = 131 Then theTable = tbl131
                        If theSelectedTableBeforeItWentIntoPayment = 132 Then theTable = tbl132
                        'IF IT IS TAKE AWAY... IT IS A SPECIAL TABLE_NUMBER IN THE DB... ON THE FLOORMAP, EVERY 101, 102, 103 etc will be the same position until these tables are moved to the floormap...
                        If theSelectedTableBeforeItWentIntoPayment = 133 Then theTable = tbl133
                        If theSelectedTableBeforeItWentIntoPayment = 134 Then theTable = tbl134
                        If theSelectedTableBeforeItWentIntoPayment = 135 Then theTable = tbl135
                        If theSelectedTableBeforeItWentIntoPayment = 136 Then theTable = tbl136
                        If theSelectedTableBeforeItWentIntoPayment = 137 Then theTable = tbl137
                        If theSelectedTableBeforeItWentIntoPayment = 138 Then theTable = tbl138
                        If theSelectedTableBeforeItWentIntoPayment = 139 Then theTable = tbl139
                        If theSelectedTableBeforeItWentIntoPayment = 140 Then theTable = tbl140
                        'IF IT IS TAKE AWAY... IT IS A SPECIAL TABLE_NUMBER IN THE DB... ON THE FLOORMAP, EVERY 101, 102, 103 etc will be the same position until these tables are moved to the floormap...
                        If theSelectedTableBeforeItWentIntoPayment = 141 Then theTable = tbl141
                        If theSelectedTableBeforeItWentIntoPayment = 142 Then theTable = tbl142
                        If theSelectedTableBeforeItWentIntoPayment = 143 Then theTable = tbl143
                        If theSelectedTableBeforeItWentIntoPayment = 144 Then theTable = tbl144
                        If theSelectedTableBeforeItWentIntoPayment = 145 Then theTable = tbl145
                        If theSelectedTableBeforeItWentIntoPayment = 146 Then theTable = tbl146
                        If theSelectedTableBeforeItWentIntoPayment = 147 Then theTable = tbl147
                        If theSelectedTableBeforeItWentIntoPayment = 148 Then theTable = tbl148
                        'IF IT IS TAKE AWAY... IT IS A SPECIAL TABLE_NUMBER IN THE DB... ON THE FLOORMAP, EVERY 101, 102, 103 etc will be the same position until these tables are moved to the floormap...
                        If theSelectedTableBeforeItWentIntoPayment = 149 Then theTable = tbl149
                        If theSelectedTableBeforeItWentIntoPayment = 150 Then theTable = tbl150

                        ' PerformClick runs the table's click handler synchronously, so the table
                        ' is selected before the pay button is clicked.
                        theTable.Focus()
                        theTable.PerformClick()
                        ' The pay handler sees dontAskForLoginAgain as 1 only during this click,
                        ' because it is reset to 0 straight after. If the click throws, the reset
                        ' is skipped and the outer handler reports the error.
                        dontAskForLoginAgain = 1
                        btnPayTableOrder.PerformClick()
                        dontAskForLoginAgain = 0
                    End If
                End If
            End If
        Catch ex As Exception
            ' The message is the only trace of the failure. Nothing done before it, such as
            ' clearing EFTPOSDetails or deleting marker items, is undone.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
