' Builds one-ticket lists of printOrderSmallDTO for two short printed notices: one announcing an
' order merge with a free-text message, and one announcing that an order item's quantity changed
' or was removed. Both functions blank the business header, totals and payment fields, so the
' ticket carries only the staff line, separator, message, date and, for item notices, order notes.
' Any exception inside the Try block is logged through simplyTouchDAOImpl.insertError with a coded
' prefix. The function then returns the list it has, which is empty if the failure came before the
' ticket was added.
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports JALRATIX.DAO.Customer
Imports JALRATIX.DAO.Product
Imports JALRATIX.DAO.Order

Imports JALRATIX.DAO.Payments
Imports JALRATIX.DAO.reports
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports JALRATIX.DAO.staff

Namespace Common
Partial Public Class mainFunctions


    ''' <summary>
    ''' The date comes from the current clock and the staff name from the shared
    ''' frmMain.theStaffName, so the ticket reflects who is logged in when it prints rather than
    ''' anything stored with an order.
    ''' </summary>
    Public Shared Function printMergeNotice(ByVal theMessage As String) As List(Of DTO.Printing.printOrderSmallDTO)
        Dim pos As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl


        Dim newListOfTickets As New List(Of DTO.Printing.printOrderSmallDTO)
        Dim oneTicket As New DTO.Printing.printOrderSmallDTO
        Dim arrList As New List(Of DTO.Product.cartDTO)

        Try


            oneTicket.T_businessNameProperty = ""

            oneTicket.T_addressProperty = ""

            oneTicket.T_phoneProperty = ""

            oneTicket.T_abnProperty = ""

            oneTicket.ServerByProperty = "Merged by: " & frmMain.theStaffName

            oneTicket.LineGapProperty = "======================================="

            ' Single quotes are doubled, as in SQL string literals, so a message like Bob's table
            ' prints as Bob''s table.
            oneTicket.TheLineProperty = theMessage.Replace("'", "''")

            oneTicket.LineGap1Property = ""

            oneTicket.T_totalProperty = ""

            oneTicket.LineGap2Property = ""

            oneTicket.T_paymentProperty = ""

            oneTicket.T_changeDueProperty = ""

            ' The format gives the full weekday, a two-digit day, an abbreviated month and a
            ' four-digit year, followed by the 24-hour time.
            oneTicket.T_dateProperty = "Date: " & Format(Now, "dddd, dd MMM yyyy") & " at " & Now.ToString("HH:mm") & ""

            oneTicket.T_gstProperty = ""

            oneTicket.T_adjustmentProperty = ""

            oneTicket.T_notesProperty = ""




            newListOfTickets.Add(oneTicket)


        Catch ex As Exception

            ' The F1123 prefix tells this failure apart from the item notice's F1 entries in the
            ' error log.
            pos.insertError("F1123 " & ex.Message)
        End Try

        Return newListOfTickets
    End Function

    ''' <summary>
    ''' The order and its items are loaded before the Try block, so an exception from getOrders or
    ''' getOrderItems is not logged here and reaches the caller.
    ''' </summary>
    Public Shared Function printCancelationItemNotice(ByVal orderID As Integer, ByVal printerID As Integer, ByVal itemName As String, ByVal oldCount As Integer, ByVal newCount As Integer) As List(Of DTO.Printing.printOrderSmallDTO)


        Dim pos As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        Dim oneTicket As New DTO.Printing.printOrderSmallDTO

        Dim theOrder As New DAO.Order.orderDAOImpl

        Dim oneOrder As New DTO.Order.orderDTO
        oneOrder = theOrder.getOrders(orderID)

        Dim arrItemStringList As New List(Of DTO.Order.orderItemsDTO)


        arrItemStringList = theOrder.getOrderItems(orderID, 0)

        Dim newListOfTickets As New List(Of DTO.Printing.printOrderSmallDTO)
        Dim arrList As New List(Of DTO.Product.cartDTO)

        Dim discountInDollar As Double
        Dim ordertotalOriginal As Double

        Try

            ' Each item becomes a cartDTO whose product ID is its list index and whose price is
            ' zero. It is kept only when its flag for the chosen printer equals 1.
            For i As Integer = 0 To arrItemStringList.Count - 1

                Dim theCurrentOrder As New DTO.Product.cartDTO

                theCurrentOrder.t_productIDProperty = CStr(i)
                ' Quotes are doubled before shrinkLabelKitchen sees the description, so any
                ' shortening works on the escaped text.
                theCurrentOrder.t_productProperty = shrinkLabelKitchen(arrItemStringList.Item(i).t_dscaProperty.Replace("'", "''"))
                theCurrentOrder.t_qtyProperty = arrItemStringList.Item(i).t_qanaProperty

                theCurrentOrder.t_sellingPriceProperty = 0
                theCurrentOrder.t_taxProperty = CStr(arrItemStringList.Item(i).t_taxProperty)

                ' Printer IDs 0, 1 and 2 check the send-to-printer, bar and pizza flags, and 3 to
                ' 7 check printers A to E. Any other ID keeps no items.
                If printerID = 0 Then
                    If arrItemStringList.Item(i).t_sendToPrinterProperty = 1 Then
                        arrList.Add(theCurrentOrder)
                    End If
                ElseIf printerID = 1 Then
                    If arrItemStringList.Item(i).T_sentToPrinterBarProperty = 1 Then
                        arrList.Add(theCurrentOrder)
                    End If
                ElseIf printerID = 2 Then
                    If arrItemStringList.Item(i).T_sentToPrinterPizzaProperty = 1 Then
                        arrList.Add(theCurrentOrder)
                    End If
                ElseIf printerID = 3 Then
                    If arrItemStringList.Item(i).t_printerAProperty = 1 Then
                        arrList.Add(theCurrentOrder)
                    End If
                ElseIf printerID = 4 Then
                    If arrItemStringList.Item(i).t_printerBProperty = 1 Then
                        arrList.Add(theCurrentOrder)
                    End If
                ElseIf printerID = 5 Then
                    If arrItemStringList.Item(i).t_printerCProperty = 1 Then
                        arrList.Add(theCurrentOrder)
                    End If
                ElseIf printerID = 6 Then
                    If arrItemStringList.Item(i).t_printerDProperty = 1 Then
                        arrList.Add(theCurrentOrder)
                    End If
                ElseIf printerID = 7 Then
                    If arrItemStringList.Item(i).t_printerEProperty = 1 Then
                        arrList.Add(theCurrentOrder)
                    End If
                End If
                

            Next

            discountInDollar = oneOrder.t_discountProperty
            ordertotalOriginal = oneOrder.t_orderTotalProperty

            '****************************************************************************

            oneTicket.T_businessNameProperty = ""

            oneTicket.T_addressProperty = ""

            oneTicket.T_phoneProperty = ""

            oneTicket.T_abnProperty = ""

            ' Unlike the merge notice, the staff name comes from the stored order, not from the
            ' current user.
            oneTicket.ServerByProperty = "Updated by: " & oneOrder.t_staffStringProperty

            oneTicket.LineGapProperty = "======================================="

            ' Both the literal four-character text \r\n and a real CRLF become spaces, so the item
            ' name stays on one line. The message then appends its own literal \r\n text, because
            ' VB does not treat backslash sequences as escapes.
            itemName = itemName.Replace("\r\n", " ").Replace(vbCrLf, " ")
            ' For example, oldCount 3 and newCount 0 give "** REMOVED ** Qty from 3 to 0", while 3
            ' and 1 give "Quantity changes from 3 to 1.".
            If newCount = 0 Then
                oneTicket.TheLineProperty = itemName.Replace("'", "''") & ".\r\n** REMOVED ** Qty from " & oldCount & " to 0"
            Else
                oneTicket.TheLineProperty = itemName.Replace("'", "''") & ".\r\nQuantity changes from " & oldCount & " to " & newCount & "."
            End If
            
            oneTicket.TheLinePriceProperty = "" 'new order price

            oneTicket.LineGap1Property = ""
            oneTicket.T_totalProperty = ""


            oneTicket.LineGap2Property = ""
            oneTicket.T_paymentProperty = ""
            oneTicket.T_changeDueProperty = ""

            ' The order's stored date is used, so the time shown is when the order was placed, not
            ' when the notice printed.
            oneTicket.T_dateProperty = "Date: " & Format(oneOrder.t_dateProperty, "dddd, dd MMM yyyy") & " at " & oneOrder.t_dateProperty.ToString("HH:mm") & ""

            oneTicket.T_gstProperty = ""

            oneTicket.T_adjustmentProperty = ""

            ' VB's Trim returns an empty string for Nothing, so null or blank notes print nothing;
            ' any other notes get a "Re:" prefix.
            If Trim(oneOrder.t_orderNotesProperty) = "" Then
                oneTicket.T_notesProperty = ""
            Else
                oneTicket.T_notesProperty = "Re:" & oneOrder.t_orderNotesProperty
            End If

            newListOfTickets.Add(oneTicket)

            '****************************************************************************


        Catch ex As Exception

            pos.insertError("F1 " & ex.Message)

        End Try

        ' The list holds this single ticket, or is empty if an exception was logged before it was
        ' added.
        Return newListOfTickets

    End Function

End Class
End Namespace
