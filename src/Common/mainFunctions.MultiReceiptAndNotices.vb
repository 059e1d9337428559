' Builds the single-element lists of printOrderSmallDTO that the printing side consumes for three
' kinds of docket: a combined receipt covering several invoices, a course "away" notice for a
' table, and a notice that an order was deleted. The combined receipt reads each invoice through
' orderDAOImpl, merges their line items, wraps the item text into a text column and a price
' column, and adds totals, payment, adjustment and an optional offer message. The two notices set
' no business details and leave their money fields empty. The receipt and the deletion notice log
' failures inside their main Try through simplyTouchDAOImpl.insertError with the prefix "F1 " and
' then return the list as it stands, which is empty when the failure came before the final Add.
Imports ADODB
Imports System.Management
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports JALRATIX.DAO.simplyTouchForTakeaway

Namespace Common
Partial Public Class mainFunctions

    ''' <summary>
    ''' Produces one receipt for every invoice in listOfInvoices. The date, staff and notes come
    ''' from the first invoice, while GST, total and discount are summed over all of them, and the
    ''' items are fetched together and then merged. payOrView 0 prints the payment method and the
    ''' change; any other value only echoes cashOrEftpos. printTip 1 adds a blank tips line under
    ''' the total, and allInvoices is printed as given in the server field.
    ''' </summary>
    Public Shared Function printMultiSmallReceipt(payAccountRemaining As String, listOfInvoices As List(Of Integer), cashOrEftpos As String, payOrView As Integer, allInvoices As String, printTip As Integer) As List(Of DTO.Printing.printOrderSmallDTO)
        Dim datePaid As DateTime
        Dim totalGST, totalAmount As Double
        Dim staff As String = ""
        Dim orderNotes As String = ""
        Dim cartList As List(Of DTO.Product.cartDTO)
        Dim simplyTouchDAO As New JALRATIX.DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        Dim printOrders As DTO.Printing.printOrderSmallDTO
        Dim orderID As Integer
        Dim orderDAO As New JALRATIX.DAO.Order.orderDAOImpl
        Dim orderDTO As New JALRATIX.DTO.Order.orderDTO
        Dim gotItems As List(Of DTO.Order.orderItemsDTO)
        Dim totalDiscount As Double = 0.0
        Dim discountNote As String = String.Empty
        Dim allDiscountNote As String = String.Empty
        ' Date, staff, notes and orderID are taken from the first invoice only. orderDTO is left
        ' holding the last invoice loaded, and the offer expiry below uses that one.
        For i As Integer = 0 To listOfInvoices.Count - 1
            orderDTO = orderDAO.getOrders(listOfInvoices(i).ToString)
            If i = 0 Then
                datePaid = orderDTO.t_dateProperty
                staff = orderDTO.t_staffStringProperty
                orderNotes = orderDTO.t_orderNotesProperty
                orderID = CInt(listOfInvoices(i).ToString)
            End If
            totalGST = totalGST + orderDTO.t_gstProperty
            totalAmount = totalAmount + orderDTO.t_orderTotalProperty
            totalDiscount = totalDiscount + orderDTO.t_discountProperty

            ' The discount note is looked up invoice by invoice until the first non-empty one is
            ' found; once a note is held, the later invoices are not queried.
            If discountNote = "" Then
                allDiscountNote = orderDAO.returnDiscountNote(listOfInvoices(i).ToString)
                If Not allDiscountNote = "" Then
                    discountNote = allDiscountNote
                End If
            End If

        Next

        gotItems = New List(Of DTO.Order.orderItemsDTO)
        gotItems = orderDAO.getMultiOrderItems(listOfInvoices)
        Try
            ' Merges duplicate rows: a later row k folds into the first earlier row l that has the
            ' same description and the same unit price rounded to whole units, adding its quantity
            ' and amount. Example: "Coke" 1 for 4.00 and "Coke" 2 for 8.00 both round to 4, so the
            ' first row becomes 3 for 12.00 and the second is removed. k is decremented after a
            ' removal so that the row which slid into position k is checked too.
            For k = 0 To gotItems.Count - 1
                For l = 0 To k
                    If Not l = k Then
                        ' The outer bound was fixed when the loop started, so after removals k can
                        ' run past the end of the shrinking list; this guard stops the inner loop
                        ' instead of indexing beyond the end. Any exception in the merge is
                        ' swallowed and leaves the list partly merged.
                        If k > gotItems.Count - 1 Then Exit For
                        If System.Math.Round((gotItems(l).t_amtaProperty / gotItems(l).t_qanaProperty), 0) = System.Math.Round((gotItems(k).t_amtaProperty / gotItems(k).t_qanaProperty), 0) And gotItems(l).t_dscaProperty = gotItems(k).t_dscaProperty Then
                            gotItems(l).t_qanaProperty = gotItems(l).t_qanaProperty + gotItems(k).t_qanaProperty
                            gotItems(l).t_amtaProperty = gotItems(l).t_amtaProperty + gotItems(k).t_amtaProperty
                            gotItems.RemoveAt(k)
                            k = k - 1
                            Exit For
                        End If
                    End If
                Next
            Next
        Catch ex As Exception
        End Try
        Dim printOrdersSmallDTO As New List(Of DTO.Printing.printOrderSmallDTO)
        printOrders = New DTO.Printing.printOrderSmallDTO
        cartList = New List(Of DTO.Product.cartDTO)
        Try
            'Start new list of items for print screen 'cartScreen'
            For i = 0 To gotItems.Count - 1
                Dim cartItem As New DTO.Product.cartDTO
                ' The product ID here is only the item's position in the merged list.
                cartItem.t_productIDProperty = i
                ' Apostrophes in the description are doubled before the note-stripping helpers
                ' run.
                cartItem.t_productProperty = gotItems(i).t_dscaProperty.Replace("'", "''")
                cartItem.t_qtyProperty = gotItems(i).t_qanaProperty
                cartItem.t_sellingPriceProperty = gotItems(i).t_amtaProperty
                cartItem.t_taxProperty = CStr(gotItems(i).t_taxProperty)
                ' Each helper is called only when its marker (a new line, " •• ", "NO: " or a pair
                ' of brackets) is present. If any of them fails, the description stays as it stood
                ' and the item is still added.
                Try
                    If cartItem.t_productProperty.Contains(vbNewLine) Then
                        cartItem.t_productProperty = removeNotesNewLineFromInvoice(cartItem.t_productProperty)
                    End If
                    If cartItem.t_productProperty.Contains(" •• ") Then
                        cartItem.t_productProperty = removeNotesFromInvoice(cartItem.t_productProperty)
                    End If
                    If cartItem.t_productProperty.Contains("NO: ") Then
                        cartItem.t_productProperty = removeNotesNoFromInvoice(cartItem.t_productProperty)
                    End If
                    If cartItem.t_productProperty.Contains("(") And cartItem.t_productProperty.Contains(")") Then
                        cartItem.t_productProperty = removeNotesBracketsFromInvoice(cartItem.t_productProperty)
                    End If
                Catch ex As Exception
                End Try
                cartList.Add(cartItem)
            Next

            ' Tips are read from the first invoice only. When they are positive they appear as a
            ' tax-free "(TIPS)" item numbered after the real items, and they are added to
            ' totalAmount, so the printed total includes them.
            Dim tips As Double = orderDAO.getTips(CInt(listOfInvoices(0).ToString))
            If tips > 0 Then
                'tips are applied
                Dim cartItem As New DTO.Product.cartDTO
                cartItem.t_productIDProperty = CStr(gotItems.Count)
                cartItem.t_productProperty = "(TIPS)"
                cartItem.t_qtyProperty = 1
                cartItem.t_sellingPriceProperty = tips
                cartItem.t_taxProperty = CStr(0)
                totalAmount = totalAmount + tips
                cartList.Add(cartItem)
            End If

            Dim grandTotal As Double

            grandTotal = totalAmount

            ' Business details come from invoiceDTO, which this method reads but never sets.
            printOrders.T_businessNameProperty = invoiceDTO.t_businessNameProperty
            printOrders.T_addressProperty = invoiceDTO.t_addressProperty
            printOrders.T_phoneProperty = invoiceDTO.t_phoneProperty
            printOrders.T_abnProperty = invoiceDTO.t_abnProperty
            printOrders.ServerByProperty = allInvoices
            printOrders.LineGapProperty = "======================================="
            Dim theLine As String = ""
            Dim theLinePrice As String = ""
            Dim theLineForPrint As String = ""
            Dim theLine2 As String = ""
            ' Each cart item becomes "qty x description". That text is split into rows and fed
            ' into a text column (theLineForPrint) and a price column (theLine2), and the rows of
            ' the two columns stay paired.
            For i = 0 To cartList.Count - 1
                Dim shortText As String = ""
                shortText = cartList(i).t_qtyProperty & "x " & cartList(i).t_productProperty
                Dim Lines As New List(Of String)
                Dim gotLines As String = ""
                ' Splits the text on line feeds. A piece ended by a line feed loses its last
                ' character, which drops the carriage return of a CRLF pair. The final piece is
                ' added whole, and it is empty when the text ends with a line feed.
                For j = 0 To shortText.Length - 1
                    If shortText.Substring(j, 1) = vbLf Then
                        If Not gotLines = "" Then
                            Lines.Add(gotLines.Substring(0, gotLines.Count - 1))
                        End If
                        gotLines = ""
                    Else
                        gotLines = gotLines + shortText.Substring(j, 1)
                    End If
                    If j = shortText.Length - 1 Then
                        Lines.Add(gotLines)
                        Exit For
                    End If
                Next
                Dim formattedLines As New List(Of String)
                Dim theFormattedLine As String = ""
                'creates lists of line within gotLines
                For h = 0 To Lines.Count - 1
                    gotLines = ""
                    theFormattedLine = Lines(h).ToString
                    For g = 0 To theFormattedLine.Count - 1
                        If theFormattedLine.Substring(g, 1) = vbLf Then
                            If Not gotLines = "" Then
                                formattedLines.Add(gotLines.Substring(0, gotLines.Count - 1))
                            End If
                            gotLines = ""
                        Else
                            gotLines = gotLines + theFormattedLine.Substring(g, 1)
                        End If
                        If g = theFormattedLine.Length - 1 Then
                            formattedLines.Add(gotLines)
                            Exit For
                        End If
                    Next
                Next
                'Wraps lines longer than 36 characters into pieces of 31 characters
                For j = 0 To formattedLines.Count - 1
                    shortText = formattedLines(j).ToString.Trim
                    ' Rows of 36 characters or fewer are kept whole. Only the first row of an item
                    ' carries the price; later rows are indented five spaces and paired with a
                    ' blank price.
                    If shortText.Length <= 36 Then
                        If j = 0 Then
                            theLine = Trim(shortText)
                            ' The price shown for each item is its amount plus tax, rounded down
                            ' to a multiple of 5 cents after CLng rounds it to whole cents.
                            ' Example: 10.07 with tax 0 gives 1007 cents, 1007 \ 5 = 201 and 201 /
                            ' 20 = 10.05; 10.00 with tax 10 gives 1100, then 220, then 11.00.
                            theLinePrice = String.Format("{0:C}", (CLng((cartList(i).t_sellingPriceProperty * (1 + cartList(i).t_taxProperty / 100)) * 100) \ 5) / 20)
                        Else
                            theLine = "     " & Trim(shortText)
                            theLinePrice = " "
                        End If
                    Else
                        ' Longer rows are cut into 31-character chunks joined by the literal text
                        ' "\r\n  ". VB has no escape sequences, so these are backslash characters,
                        ' not control codes. The price column gains one matching "\r\n" for each
                        ' extra chunk so the two columns stay aligned. Example: a 70-character row
                        ' yields chunks of 31, 31 and 8.
                        Dim lastWord As Integer = 0
                        Dim gotWord As Integer = 0
                        While Not lastWord = 1
                            If gotWord = 0 Then
                                If j = 0 Then
                                    theLine = Trim(shortText).Substring(0, 31)
                                    shortText = shortText.Substring(31, shortText.Length - 31)
                                    theLinePrice = String.Format("{0:C}", (CLng((cartList(i).t_sellingPriceProperty * (1 + cartList(i).t_taxProperty / 100)) * 100) \ 5) / 20)
                                Else
                                    theLine = "  " & Trim(shortText).Substring(0, 31)
                                    shortText = shortText.Substring(31, shortText.Length - 31)
                                    theLinePrice = " "
                                End If
                                gotWord = 1
                            Else
                                Dim theWord As String = ""
                                ' A remainder shorter than 31 characters becomes the final chunk
                                ' and ends the loop; otherwise another 31 characters are taken and
                                ' the rest is carried on.
                                If shortText.Trim.Length < 31 Then
                                    theWord = Trim(shortText)
                                    theLine = theLine & "\r\n  " & Trim(theWord).Substring(0, shortText.Trim.Length)
                                    theLinePrice = theLinePrice & "\r\n"
                                    lastWord = 1
                                Else
                                    theLinePrice = theLinePrice & "\r\n"
                                    theWord = Trim(shortText)
                                    theLine = theLine & "\r\n  " & Trim(theWord).Substring(0, 31)
                                    shortText = theWord.Substring(31, theWord.Length - 31)
                                End If
                            End If
                        End While
                    End If
                    ' The rows of all items are accumulated into the two columns, and each row is
                    ' ended by the same literal marker.
                    theLineForPrint = theLineForPrint & theLine & "\r\n"
                    theLine2 = theLine2 & theLinePrice & "\r\n"
                Next
            Next
            printOrders.TheLineProperty = theLineForPrint
            printOrders.TheLinePriceProperty = theLine2
            printOrders.LineGap1Property = "========================"
            ' grandTotal already includes any tips, and the GST line is the plain sum of the
            ' invoices' GST.
            printOrders.T_totalProperty = "TOTAL (inc GST): " & String.Format("{0:C}", grandTotal)
            ' The extra new line in LineGap2 keeps the gap below the added tips line.
            If printTip = 1 Then
                printOrders.T_totalProperty = printOrders.T_totalProperty & vbNewLine & "TIPS:              _ _ _ _ _ _ _"
                printOrders.LineGap2Property = vbNewLine & "========================"
            Else
                printOrders.LineGap2Property = "========================"
            End If
            ' Change due is shown only when payAccountRemaining converts to a number above zero. A
            ' value that cannot be compared as a number throws, and the catch then prints it
            ' exactly as given.
            If payOrView = 0 Then
                Dim changeDueText As String = ""
                Try
                    If payAccountRemaining > 0 Then
                        changeDueText = "Change Due: " & payAccountRemaining
                    End If
                Catch ex As Exception
                    changeDueText = "Change Due: " & payAccountRemaining
                End Try

                printOrders.T_paymentProperty = cashOrEftpos
                If Not changeDueText = "" Then
                    printOrders.T_paymentProperty = printOrders.T_paymentProperty & vbNewLine & changeDueText
                End If
                printOrders.T_paymentProperty = printOrders.T_paymentProperty & vbNewLine & vbNewLine
                Try
                    ' When the business name contains one particular word, food and beverage
                    ' subtotals from getOrderTotalSummary are appended. Any failure there is
                    ' ignored and the payment text stays as built.
                    If invoiceDTO.t_businessNameProperty.ToUpper.Contains("DORNERIA") Then
                        printOrders.T_paymentProperty = printOrders.T_paymentProperty & vbNewLine & vbNewLine & _
                        "Food: " & String.Format("{0:C}", orderDAO.getOrderTotalSummary(listOfInvoices, 1, 0)) & ", Beverages: " & String.Format("{0:C}", orderDAO.getOrderTotalSummary(listOfInvoices, 0, 0))
                    End If
                Catch ex As Exception

                End Try
            Else
                'Just viewing the bill
                If Not cashOrEftpos = "" Then
                    printOrders.T_paymentProperty = cashOrEftpos
                Else
                    printOrders.T_paymentProperty = ""
                End If
            End If

            ' The printed date and time belong to the first invoice.
            printOrders.T_dateProperty = "Date: " & Format(datePaid, "dddd, dd MMM yyyy") & " at " & datePaid.ToString("HH:mm")
            printOrders.T_gstProperty = "GST: " & String.Format("{0:C}", totalGST)
            ' A non-zero total discount prints the first discount note found in place of the
            ' amount; the summed amount is shown only when no invoice had a note.
            If Not totalDiscount = 0 Then
                If Not discountNote = "" Then
                    printOrders.T_adjustmentProperty = "(ETC#: " & discountNote & ")"
                Else
                    printOrders.T_adjustmentProperty = "Adjustment: " & String.Format("{0:C}", totalDiscount)
                End If
            Else
                printOrders.T_adjustmentProperty = ""
            End If

            ' Notes made only of whitespace print as empty.
            If Trim(orderNotes) = "" Then
                printOrders.T_notesProperty = ""
            Else
                printOrders.T_notesProperty = orderNotes
            End If
            Try
                ' The offer message prints only when its enabled flag is 1 and grandTotal strictly
                ' exceeds its threshold value. The visibility flag and the text are reset first,
                ' so a disabled offer or a total at or below the threshold leaves them hidden and
                ' empty.
                Dim email As New DTO.SimplyTouchForTakeaway.docketOffersDTO
                Dim simplyTouchTakeawayDAO As New JALRATIX.DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
                printOrders.t_lineVisibleProperty = 0
                printOrders.t_docketInformationProperty = ""
                email = simplyTouchTakeawayDAO.getDocketInformation
                If email.isEnabledProperty = 1 Then
                    If grandTotal > email.t_valueProperty Then
                        printOrders.t_lineVisibleProperty = 1
                        Dim emailText As String = email.t_messageProperty
                        ' Expiry codes 1 to 9 add 1, 7, 14, 21, 28, 30, 60, 178 or 365 days to the
                        ' date of the last invoice loaded above. Any other positive code adds the
                        ' two blank lines but no expiry text.
                        If email.t_expiryProperty > 0 Then
                            emailText = emailText & vbNewLine & vbNewLine
                            Select Case email.t_expiryProperty
                                Case 1
                                    emailText = emailText & "Expires on: " & FormatDateTime(orderDTO.t_dateProperty.AddDays(1), DateFormat.LongDate)
                                    Exit Select
                                Case 2
                                    emailText = emailText & "Expires on: " & FormatDateTime(orderDTO.t_dateProperty.AddDays(7), DateFormat.LongDate)
                                    Exit Select
                                Case 3
                                    emailText = emailText & "Expires on: " & FormatDateTime(orderDTO.t_dateProperty.AddDays(14), DateFormat.LongDate)
                                    Exit Select
                                Case 4
                                    emailText = emailText & "Expires on: " & FormatDateTime(orderDTO.t_dateProperty.AddDays(21), DateFormat.LongDate)
                                    Exit Select
                                Case 5
                                    emailText = emailText & "Expires on: " & FormatDateTime(orderDTO.t_dateProperty.AddDays(28), DateFormat.LongDate)
                                    Exit Select
                                Case 6
                                    emailText = emailText & "Expires on: " & FormatDateTime(orderDTO.t_dateProperty.AddDays(30), DateFormat.LongDate)
                                    Exit Select
                                Case 7
                                    emailText = emailText & "Expires on: " & FormatDateTime(orderDTO.t_dateProperty.AddDays(60), DateFormat.LongDate)
                                    Exit Select
                                Case 8
                                    emailText = emailText & "Expires on: " & FormatDateTime(orderDTO.t_dateProperty.AddDays(178), DateFormat.LongDate)
                                    Exit Select
                                Case 9
                                    emailText = emailText & "Expires on: " & FormatDateTime(orderDTO.t_dateProperty.AddDays(365), DateFormat.LongDate)
                                    Exit Select
                            End Select
                        End If
                        ' New lines in the message are turned into the same literal "\r\n" marker
                        ' that the item columns use.
                        printOrders.t_docketInformationProperty = emailText.Replace(vbNewLine, "\r\n")
                    End If
                End If
            Catch ex As Exception

            End Try

            ' This Add is reached only if nothing above threw outside the inner catches; otherwise
            ' the error is logged and the list is returned empty.
            printOrdersSmallDTO.Add(printOrders)
        Catch ex As Exception
            simplyTouchDAO.insertError("F1 " & ex.Message)
        End Try
        Return printOrdersSmallDTO
    End Function
    ''' <summary>
    ''' Builds a single notice saying a course is away: awayID 1, 2 and 3 select entree, mains and
    ''' dessert, and any other value leaves the item line unassigned. table is printed in the notes
    ''' field, the date is the current time, and every money field is blank.
    ''' </summary>
    Public Shared Function printAwayMessage(ByVal awayID As Integer, table As String) As List(Of DTO.Printing.printOrderSmallDTO)

        Dim printOrdersNoticeDTO As New List(Of DTO.Printing.printOrderSmallDTO)
        Dim printOrdersNotice As New DTO.Printing.printOrderSmallDTO

        Dim bytField As Byte() = Nothing

        printOrdersNotice.T_businessNameProperty = ""
        printOrdersNotice.T_addressProperty = ""
        printOrdersNotice.T_phoneProperty = ""
        printOrdersNotice.T_abnProperty = ""
        printOrdersNotice.ServerByProperty = ""
        printOrdersNotice.LineGapProperty = "======================================="
        If awayID = 1 Then
            'Entree
            printOrdersNotice.TheLineProperty = "**** Entree Away ****"
        ElseIf awayID = 2 Then
            'Mains
            printOrdersNotice.TheLineProperty = "**** Mains Away ****"
        ElseIf awayID = 3 Then
            'Dessert
            printOrdersNotice.TheLineProperty = "**** Dessert Away ****"
        End If

        printOrdersNotice.TheLinePriceProperty = ""
        printOrdersNotice.LineGap1Property = ""
        printOrdersNotice.T_totalProperty = ""
        printOrdersNotice.LineGap2Property = ""
        printOrdersNotice.T_paymentProperty = ""
        printOrdersNotice.T_changeDueProperty = ""
        printOrdersNotice.T_dateProperty = "Date: " & Format(Now, "dddd, dd MMM yyyy") & " at " & Now.ToString("HH:mm")
        printOrdersNotice.T_gstProperty = ""

        printOrdersNotice.T_adjustmentProperty = ""
        printOrdersNotice.T_notesProperty = table
        ' No barcode is attached, because bytField is still Nothing at this point.
        printOrdersNotice.BarcodeByteProperty = bytField

        printOrdersNoticeDTO.Add(printOrdersNotice)

        Return printOrdersNoticeDTO



    End Function
    ''' <summary>
    ''' Builds a single notice that order orderID was deleted. It names the staff member stored on
    ''' the order, uses the order's own date, and leaves the header and money fields blank.
    ''' </summary>
    Public Shared Function printCancelationOrderNotice(ByVal orderID As Integer, printerID As Integer) As List(Of DTO.Printing.printOrderSmallDTO)

        Dim simplyTouchDAO As New JALRATIX.DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        Dim cartList As List(Of DTO.Product.cartDTO)
        Dim printOrders As DTO.Printing.printOrderSmallDTO
        Dim discount As Double
        Dim orderTotal As Double

        Dim orderDAO As New JALRATIX.DAO.Order.orderDAOImpl
        Dim orderDTO As New JALRATIX.DTO.Order.orderDTO
        ' The order is loaded outside the Try, so a failure here is not logged by the catch below.
        orderDTO = orderDAO.getOrders(orderID)


        Dim gotItems As New List(Of DTO.Order.orderItemsDTO)
        ' Items are fetched with 0 as the second argument, and their prices are set to zero in the
        ' loop.
        gotItems = orderDAO.getOrderItems(orderID, 0)
        Dim printOrdersNoticeDTO As New List(Of DTO.Printing.printOrderSmallDTO)
        printOrders = New DTO.Printing.printOrderSmallDTO
        cartList = New List(Of DTO.Product.cartDTO)
        Try
            'Start new list of items for print screen 'cartScreen'
            For i = 0 To gotItems.Count - 1
                Dim cartItem As New DTO.Product.cartDTO
                cartItem.t_productIDProperty = i
                cartItem.t_productProperty = gotItems(i).t_dscaProperty.Replace("'", "''")
                cartItem.t_qtyProperty = gotItems(i).t_qanaProperty
                cartItem.t_sellingPriceProperty = 0.0
                cartItem.t_taxProperty = CStr(gotItems(i).t_taxProperty)

                ' Keeps only the items whose flag for the requested printer equals 1: 0 is hot, 1
                ' is bar, 2 is pizza and 3 to 7 are printers A to E. Any other printerID keeps
                ' none.
                If printerID = 0 Then
                    'HOT
                    If gotItems(i).t_sendToPrinterProperty = 1 Then cartList.Add(cartItem)
                ElseIf printerID = 1 Then
                    'BAR
                    If gotItems(i).T_sentToPrinterBarProperty = 1 Then cartList.Add(cartItem)
                ElseIf printerID = 2 Then
                    'PIZZA
                    If gotItems(i).T_sentToPrinterPizzaProperty = 1 Then cartList.Add(cartItem)
                ElseIf printerID = 3 Then
                    'PrinterA
                    If gotItems(i).t_printerAProperty = 1 Then cartList.Add(cartItem)
                ElseIf printerID = 4 Then
                    'PrinterB
                    If gotItems(i).t_printerBProperty = 1 Then cartList.Add(cartItem)
                ElseIf printerID = 5 Then
                    'PrinterC
                    If gotItems(i).t_printerCProperty = 1 Then cartList.Add(cartItem)
                ElseIf printerID = 6 Then
                    'PrinterD
                    If gotItems(i).t_printerDProperty = 1 Then cartList.Add(cartItem)
                ElseIf printerID = 7 Then
                    'PrinterE
                    If gotItems(i).t_printerEProperty = 1 Then cartList.Add(cartItem)
                End If
            Next
            discount = orderDTO.t_discountProperty
            orderTotal = orderDTO.t_orderTotalProperty

            printOrders.T_businessNameProperty = ""
            printOrders.T_addressProperty = ""
            printOrders.T_phoneProperty = ""
            printOrders.T_abnProperty = ""
            printOrders.ServerByProperty = "Deleted by: " & orderDTO.t_staffStringProperty
            printOrders.LineGapProperty = "======================================="
            ' Apostrophes in the staff name are doubled on this line but not in ServerByProperty
            ' above.
            printOrders.TheLineProperty = "Order with Inv # " & orderID & " has been DELETED by " & orderDTO.t_staffStringProperty.Replace("'", "''") & "!"
            printOrders.LineGap1Property = ""
            printOrders.T_totalProperty = ""
            printOrders.LineGap2Property = ""
            printOrders.T_paymentProperty = ""
            printOrders.T_changeDueProperty = ""
            printOrders.T_dateProperty = "Date: " & Format(orderDTO.t_dateProperty, "dddd, dd MMM yyyy") & " at " & orderDTO.t_dateProperty.ToString("HH:mm")
            printOrders.T_gstProperty = ""
            printOrders.T_adjustmentProperty = ""
            ' Order notes that are not blank are printed with the prefix "Re:".
            If Trim(orderDTO.t_orderNotesProperty) = "" Then
                printOrders.T_notesProperty = ""
            Else
                printOrders.T_notesProperty = "Re:" & orderDTO.t_orderNotesProperty
            End If


            printOrdersNoticeDTO.Add(printOrders)
        Catch ex As Exception
            ' Errors are logged with the same "F1 " prefix as the receipt, so the log text alone
            ' does not tell the two apart.
            simplyTouchDAO.insertError("F1 " & ex.Message)
        End Try

        Return printOrdersNoticeDTO

    End Function


End Class
End Namespace
