' Drives two overlay panels on the main form: a printer-log view whose buttons resend a shown
' kitchen ticket, and an online-order view that shows up to four downloaded orders at a time.
' Orders come from the online ordering DAO as a list of orders, each a list of item lines.
' doRefresh_OnlineLogs clears the four boxes and fills them from the position held in
' theIndex_OnlineLogs, and for each shown order not yet printed it calls printThenSetAsPrinted,
' which prints the box text and then marks the order printed. Every printing path sets
' Common.doPrint.printReceipt_DTO before calling printReceipt_Kitchen with a printer ID. Every
' click handler here first checks barcodeFlag and, when it is 1, passes the click to
' enterKeyPressed instead of acting.
Imports System.Data.SqlClient
Imports System.ServiceModel

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Printer Logs"

#Region "Methods"
    ''' <summary>
    ''' Resends the ticket text in printer-log box 2 to the printer whose ID is held in that box's
    ''' hidden ID label. A barcodeFlag of 1 means the click is routed to enterKeyPressed and nothing
    ''' is printed.
    ''' </summary>
    Private Sub btnReprint_2_PrinterLogs_Click(sender As System.Object, e As System.EventArgs) Handles btnReprint_2_PrinterLogs.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' The panel is disabled while the modal confirmation is open and re-enabled once it
            ' closes, whatever the answer.
            xPanel_PrinterLogs.Enabled = False
            frmError.lblError.Text = "You are about to resend this order to the " + lbl_printer_2_PrinterLogs.Text + " Printer." + vbNewLine + "Are you sure?"
            frmError.ShowDialog()
            xPanel_PrinterLogs.Enabled = True
            ' A returnClick of 2 is the cancel answer, and nothing is sent; any other value goes
            ' on to print.
            If frmError.returnClick = 2 Then
                Exit Sub
            Else
                Dim thePrinterID As Integer
                Dim theLineLbl As New Label
                ' The printer ID is used exactly as shown in the label, with no offset, unlike
                ' printThenSetAsPrinted, which subtracts one from the stored online-order printer
                ' ID.
                thePrinterID = CInt(lbl_printer_id_2_PrinterLogs.Text)
                theLineLbl = lbl_2_PrinterLogs

                Dim theList As New List(Of DTO.Printing.printOrderSmallDTO)
                Dim thePrintLine As New DTO.Printing.printOrderSmallDTO

                ' The staff name and time go into the server and notes fields, so the reprinted
                ' ticket shows who resent it and when.
                thePrintLine.ServerByProperty = "Reprinted by: " + theStaffName + ""
                ' The "HH:mm tt" format gives a 24-hour hour with an AM/PM marker, so 2:05 in the
                ' afternoon prints as "14:05 PM".
                thePrintLine.T_notesProperty = "Reprinted @: " + Now.ToString("HH:mm tt")
                thePrintLine.LineGapProperty = ""
                ' VB string literals have no escapes, so each line break in the label becomes the
                ' four characters backslash, r, backslash, n in the print text.
                thePrintLine.TheLineProperty = theLineLbl.Text.Replace(vbNewLine, "\r\n")
                thePrintLine.T_dateProperty = ""
                theList.Add(thePrintLine)

                ' printReceipt_Kitchen takes only a printer ID, so the one-line list is handed
                ' over through the shared printReceipt_DTO first; setting it after the call would
                ' print whatever list was left there before.
                Common.doPrint.printReceipt_DTO = theList
                Common.doPrint.printReceipt_Kitchen(thePrinterID)

            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the box 2 handler, but it reads box 3's printer name, printer ID label and
    ''' ticket text.
    ''' </summary>
    Private Sub btnReprint_3_PrinterLogs_Click(sender As System.Object, e As System.EventArgs) Handles btnReprint_3_PrinterLogs.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            xPanel_PrinterLogs.Enabled = False
            frmError.lblError.Text = "You are about to resend this order to the " + lbl_printer_3_PrinterLogs.Text + " Printer." + vbNewLine + "Are you sure?"
            frmError.ShowDialog()
            xPanel_PrinterLogs.Enabled = True
            If frmError.returnClick = 2 Then
                Exit Sub
            Else
                Dim thePrinterID As Integer
                Dim theLineLbl As New Label
                ' CInt throws if the hidden ID label holds text that is not a number.
                thePrinterID = CInt(lbl_printer_id_3_PrinterLogs.Text)
                theLineLbl = lbl_3_PrinterLogs

                Dim theList As New List(Of DTO.Printing.printOrderSmallDTO)
                Dim thePrintLine As New DTO.Printing.printOrderSmallDTO

                thePrintLine.ServerByProperty = "Reprinted by: " + theStaffName + ""
                thePrintLine.T_notesProperty = "Reprinted @: " + Now.ToString("HH:mm tt")
                thePrintLine.LineGapProperty = ""
                thePrintLine.TheLineProperty = theLineLbl.Text.Replace(vbNewLine, "\r\n")
                thePrintLine.T_dateProperty = ""
                theList.Add(thePrintLine)

                Common.doPrint.printReceipt_DTO = theList
                Common.doPrint.printReceipt_Kitchen(thePrinterID)

            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the box 2 handler, but it reads box 4's printer name, printer ID label and
    ''' ticket text.
    ''' </summary>
    Private Sub btnReprint_4_PrinterLogs_Click(sender As System.Object, e As System.EventArgs) Handles btnReprint_4_PrinterLogs.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            xPanel_PrinterLogs.Enabled = False
            frmError.lblError.Text = "You are about to resend this order to the " + lbl_printer_4_PrinterLogs.Text + " Printer." + vbNewLine + "Are you sure?"
            frmError.ShowDialog()
            xPanel_PrinterLogs.Enabled = True
            If frmError.returnClick = 2 Then
                Exit Sub
            Else
                Dim thePrinterID As Integer
                Dim theLineLbl As New Label
                thePrinterID = CInt(lbl_printer_id_4_PrinterLogs.Text)
                theLineLbl = lbl_4_PrinterLogs

                Dim theList As New List(Of DTO.Printing.printOrderSmallDTO)
                Dim thePrintLine As New DTO.Printing.printOrderSmallDTO

                thePrintLine.ServerByProperty = "Reprinted by: " + theStaffName + ""
                thePrintLine.T_notesProperty = "Reprinted @: " + Now.ToString("HH:mm tt")
                thePrintLine.LineGapProperty = ""
                thePrintLine.TheLineProperty = theLineLbl.Text.Replace(vbNewLine, "\r\n")
                thePrintLine.T_dateProperty = ""
                theList.Add(thePrintLine)

                Common.doPrint.printReceipt_DTO = theList
                Common.doPrint.printReceipt_Kitchen(thePrinterID)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Moves the printer-log position by -3 and redraws, for example from 5 to 2.
    ''' </summary>
    Private Sub btnNext_PrinterLogs_Click(sender As System.Object, e As System.EventArgs) Handles btnNext_PrinterLogs.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' A disabled box-4 reprint button means the fourth box is empty, so there is nothing
            ' further to page to and the index is left as it is.
            If Not btnReprint_4_PrinterLogs.Enabled Then
                Exit Sub
            End If
            theIndex_PrinterLogs = theIndex_PrinterLogs - 3
            doRefresh_PrinterLogs()
        End If
    End Sub
    ''' <summary>
    ''' Moves the printer-log position by +5 and redraws, for example from 2 to 7. Unlike the next
    ''' button, it has no guard.
    ''' </summary>
    Private Sub btnPrevious_PrinterLogs_Click(sender As System.Object, e As System.EventArgs) Handles btnPrevious_PrinterLogs.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            theIndex_PrinterLogs = theIndex_PrinterLogs + 5
            doRefresh_PrinterLogs()
        End If
    End Sub
    ''' <summary>
    ''' Resets the printer-log position to 0 and redraws.
    ''' </summary>
    Private Sub btnFirst_PrinterLogs_Click(sender As System.Object, e As System.EventArgs) Handles btnFirst_PrinterLogs.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            theIndex_PrinterLogs = 0
            doRefresh_PrinterLogs()
        End If
    End Sub
    ''' <summary>
    ''' Hides the printer-log panel through doHidePrinterLogs. The barcode check still comes first.
    ''' </summary>
    Private Sub btnClose_PrinterLogs_Click(sender As System.Object, e As System.EventArgs) Handles btnClose_PrinterLogs.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            doHidePrinterLogs()
        End If
    End Sub
#End Region

#End Region

#Region "Online Orders Logs"

    ''' <summary>
    ''' Opens the online-order panel by moving it into view, disables the main panel behind it, and
    ''' starts from the first order.
    ''' </summary>
    Public Sub doLoadOnlineOrdering()
        xPanel_Main.Enabled = False
        xPanel_OnlineLogs.Location = New Point(147, 68)
        ' The index is reset before the refresh, so the panel always opens at the first order
        ' returned by the DAO.
        theIndex_OnlineLogs = 0
        doRefresh_OnlineLogs()
    End Sub
    ''' <summary>
    ''' Closes the panel by moving it far off screen instead of hiding it, and re-enables the main
    ''' panel that doLoadOnlineOrdering disabled.
    ''' </summary>
    Public Sub doHideOnlineOrderingLogs()
        xPanel_Main.Enabled = True
        xPanel_OnlineLogs.Location = New Point(5000, 5000)
        xPanel_Main.Enabled = True
    End Sub

#Region "Methods"

    ''' <summary>
    ''' Fills up to four boxes from the DAO's order list, starting at theIndex_OnlineLogs. Every
    ''' shown order whose printed flag is 0 is printed automatically, so calling this can send
    ''' tickets to kitchen printers.
    ''' </summary>
    Public Sub doRefresh_OnlineLogs()
        ' When iTakeOut is 0, only the inner panel is hidden and no data is read. Any other value
        ' fills the boxes.
        If Common.Constants.iTakeOut = 0 Then
            If inner_OnlineLogs.Visible = True Then
                inner_OnlineLogs.Visible = False
            End If
        Else
            ' Clearing first ensures a box with no order at its position stays blank with its
            ' buttons disabled.
            Me.resetScreen_OnlineLogs()

            Dim theOnlineOrderDAO As New DAO.OnlineOrdering.onlineOrderingDAOImpl
            Dim theKitchenOrdersOnline As New List(Of List(Of DTO.OnlineOrdering.onlineKitchenLogDTO))
            ' Each outer entry is one order and each inner entry is one item line. Header fields
            ' such as ID, ETA and printer are read from the first line only.
            theKitchenOrdersOnline = theOnlineOrderDAO.getOnlineOrdersKitchenLogs

            ' Only positions theIndex to theIndex+3 match a branch, filling boxes 1 to 4. With
            ' index 0 and six orders, orders 0 to 3 fill the boxes and iterations 4 and 5 do
            ' nothing.
            For loopIndex = theIndex_OnlineLogs To theKitchenOrdersOnline.Count - 1
                ' A negative index leaves the method on the first pass, so the boxes stay as
                ' resetScreen_OnlineLogs left them.
                If Not theIndex_OnlineLogs >= 0 Then
                    Exit Sub
                End If

                If loopIndex = theIndex_OnlineLogs Then

                    Dim theOrder As String = ""
                    Dim onlineOrderID As String = ""
                    Dim notes As String = String.Empty
                    Dim isPrinted As Integer
                    For theLine = 0 To theKitchenOrdersOnline(loopIndex).Count - 1
                        Dim theOrderCollection As New List(Of DTO.OnlineOrdering.onlineKitchenLogDTO)
                        theOrderCollection = theKitchenOrdersOnline(loopIndex)

                        ' The header fields are set only once per order, from its first line.
                        If theLine = 0 Then
                            Me.lbl_inv_1_OnlineLogs.Text = "Online ID #:" & theOrderCollection(0).onlineOrderIDProperty
                            Me.lbl_1_OnlineLogs.Text = theOrderCollection(0).t_etaProperty + vbNewLine + "=====================" + vbNewLine
                            Me.lbl_sent_by_1_OnlineLogs.Text = theOrderCollection(0).t_firstnameProperty
                            Me.btnReprint_1_OnlineLogs.Enabled = True
                            ' The print button stays enabled only for orders whose processed flag
                            ' is 0.
                            Me.btnPrint_1_OnlineLogs.Enabled = theOrderCollection(0).t_isProcessedProperty = 0
                            Me.lbl_time_1_OnlineLogs.Text = theOrderCollection(0).t_onlineDateProperty
                            ' The printer name is resolved from the stored ID, which is one above
                            ' the printer's number.
                            displayPrinter_OnlineLogs(theOrderCollection(0).t_printerIDProperty, 1)
                            Me.lbl_printer_id_1_OnlineLogs.Text = theOrderCollection(0).t_printerIDProperty
                            onlineOrderID = theOrderCollection(0).onlineOrderIDProperty
                            isPrinted = theOrderCollection(0).t_isPrintedProperty
                            Me.idForBox1 = theOrderCollection(0).onlineOrderIDProperty
                            ' Notes are added only when non-empty, and note1 keeps the prefixed
                            ' text for this box.
                            If Not theOrderCollection(0).t_notesProperty = "" Then
                                Me.note1 = "Notes: " + theOrderCollection(0).t_notesProperty
                                notes = Me.note1 + vbNewLine
                            End If
                        End If

                        ' Each item adds two lines: quantity and product, then the extras indented
                        ' six spaces. Quantity 2, product "Pizza" and extras "Olives" give "2*
                        ' Pizza", then "      Olives".
                        theOrder = theOrder & theOrderCollection(theLine).t_qtyProperty & "* " + theOrderCollection(theLine).t_productProperty + vbNewLine + "      " + theOrderCollection(theLine).t_productExtrasProperty + vbNewLine
                    Next

                    ' The ticket text is the ETA header, the items, a blank line, any notes and
                    ' the order ID. It must be complete before the print below, because
                    ' printThenSetAsPrinted reads this label.
                    Me.lbl_1_OnlineLogs.Text = lbl_1_OnlineLogs.Text + theOrder + vbNewLine + notes + "Order ID#: " + onlineOrderID
                    ' Only unprinted orders are sent; printThenSetAsPrinted also marks the order
                    ' printed, so the next refresh does not print it again.
                    If isPrinted = 0 Then
                        printThenSetAsPrinted(1, CInt(onlineOrderID))
                    End If

                ElseIf loopIndex = theIndex_OnlineLogs + 1 Then
                    '********************************
                    '2nd Box populated...
                    '********************************

                    Dim theOrder As String = ""
                    ' Box 2 repeats the box 1 steps for the order at theIndex+1.
                    Dim onlineOrderID As String = ""
                    Dim notes As String = String.Empty
                    Dim isPrinted As Integer
                    For theLine = 0 To theKitchenOrdersOnline(loopIndex).Count - 1
                        Dim theOrderCollection As New List(Of DTO.OnlineOrdering.onlineKitchenLogDTO)
                        theOrderCollection = theKitchenOrdersOnline(loopIndex)

                        ' Header fields again come only from the order's first line.
                        If theLine = 0 Then
                            Me.lbl_inv_2_OnlineLogs.Text = "Online ID #:" & theOrderCollection(0).onlineOrderIDProperty
                            Me.lbl_2_OnlineLogs.Text = theOrderCollection(0).t_etaProperty + vbNewLine + "=====================" + vbNewLine
                            Me.lbl_sent_by_2_OnlineLogs.Text = theOrderCollection(0).t_firstnameProperty
                            Me.btnReprint_2_OnlineLogs.Enabled = True
                            Me.btnPrint_2_OnlineLogs.Enabled = theOrderCollection(0).t_isProcessedProperty = 0
                            Me.lbl_time_2_OnlineLogs.Text = theOrderCollection(0).t_onlineDateProperty
                            displayPrinter_OnlineLogs(theOrderCollection(0).t_printerIDProperty, 2)
                            Me.lbl_printer_id_2_OnlineLogs.Text = theOrderCollection(0).t_printerIDProperty
                            onlineOrderID = theOrderCollection(0).onlineOrderIDProperty
                            isPrinted = theOrderCollection(0).t_isPrintedProperty
                            Me.idForBox2 = theOrderCollection(0).onlineOrderIDProperty
                            If Not theOrderCollection(0).t_notesProperty = "" Then
                                Me.note2 = "Notes: " + theOrderCollection(0).t_notesProperty
                                notes = Me.note2 + vbNewLine
                            End If
                        End If

                        ' Same two-line item format as box 1.
                        theOrder = theOrder & theOrderCollection(theLine).t_qtyProperty & "* " + theOrderCollection(theLine).t_productProperty + vbNewLine + "      " + theOrderCollection(theLine).t_productExtrasProperty + vbNewLine
                    Next

                    ' The label must hold the full ticket before the auto-print reads it.
                    Me.lbl_2_OnlineLogs.Text = lbl_2_OnlineLogs.Text + theOrder + vbNewLine + notes + "Order ID#: " + onlineOrderID
                    ' Auto-print and mark box 2's order if its printed flag is 0.
                    If isPrinted = 0 Then
                        printThenSetAsPrinted(2, CInt(onlineOrderID))
                    End If

                ElseIf loopIndex = theIndex_OnlineLogs + 2 Then
                    '********************************
                    '3rd Box populated...
                    '********************************

                    Dim theOrder As String = ""
                    ' Box 3 repeats the box 1 steps for the order at theIndex+2.
                    Dim onlineOrderID As String = ""
                    Dim notes As String = String.Empty
                    Dim isPrinted As Integer
                    For theLine = 0 To theKitchenOrdersOnline(loopIndex).Count - 1
                        Dim theOrderCollection As New List(Of DTO.OnlineOrdering.onlineKitchenLogDTO)
                        theOrderCollection = theKitchenOrdersOnline(loopIndex)

                        ' Header fields come only from the order's first line.
                        If theLine = 0 Then
                            Me.lbl_inv_3_OnlineLogs.Text = "Online ID #:" & theOrderCollection(0).onlineOrderIDProperty
                            Me.lbl_3_OnlineLogs.Text = theOrderCollection(0).t_etaProperty + vbNewLine + "=====================" + vbNewLine
                            Me.lbl_sent_by_3_OnlineLogs.Text = theOrderCollection(0).t_firstnameProperty
                            Me.btnReprint_3_OnlineLogs.Enabled = True
                            Me.btnPrint_3_OnlineLogs.Enabled = theOrderCollection(0).t_isProcessedProperty = 0
                            Me.lbl_time_3_OnlineLogs.Text = theOrderCollection(0).t_onlineDateProperty
                            displayPrinter_OnlineLogs(theOrderCollection(0).t_printerIDProperty, 3)
                            Me.lbl_printer_id_3_OnlineLogs.Text = theOrderCollection(0).t_printerIDProperty
                            onlineOrderID = theOrderCollection(0).onlineOrderIDProperty
                            isPrinted = theOrderCollection(0).t_isPrintedProperty
                            Me.idForBox3 = theOrderCollection(0).onlineOrderIDProperty
                            If Not theOrderCollection(0).t_notesProperty = "" Then
                                Me.note3 = "Notes: " + theOrderCollection(0).t_notesProperty
                                notes = Me.note3 + vbNewLine
                            End If
                        End If

                        ' Same two-line item format as box 1.
                        theOrder = theOrder & theOrderCollection(theLine).t_qtyProperty & "* " + theOrderCollection(theLine).t_productProperty + vbNewLine + "      " + theOrderCollection(theLine).t_productExtrasProperty + vbNewLine
                    Next

                    ' Built before printing, since the print reads lbl_3_OnlineLogs.
                    Me.lbl_3_OnlineLogs.Text = lbl_3_OnlineLogs.Text + theOrder + vbNewLine + notes + "Order ID#: " + onlineOrderID
                    ' Auto-print and mark box 3's order if its printed flag is 0.
                    If isPrinted = 0 Then
                        printThenSetAsPrinted(3, CInt(onlineOrderID))
                    End If

                ElseIf loopIndex = theIndex_OnlineLogs + 3 Then
                    '********************************
                    '4th Box populated...
                    '********************************

                    Dim theOrder As String = ""
                    ' Box 4 repeats the box 1 steps for the order at theIndex+3. A filled fourth
                    ' box also enables its reprint button.
                    Dim onlineOrderID As String = ""
                    Dim notes As String = String.Empty
                    Dim isPrinted As Integer
                    For theLine = 0 To theKitchenOrdersOnline(loopIndex).Count - 1
                        Dim theOrderCollection As New List(Of DTO.OnlineOrdering.onlineKitchenLogDTO)
                        theOrderCollection = theKitchenOrdersOnline(loopIndex)

                        ' Header fields come only from the order's first line.
                        If theLine = 0 Then
                            Me.lbl_inv_4_OnlineLogs.Text = "Online ID #:" & theOrderCollection(0).onlineOrderIDProperty
                            Me.lbl_4_OnlineLogs.Text = theOrderCollection(0).t_etaProperty + vbNewLine + "=====================" + vbNewLine
                            Me.lbl_sent_by_4_OnlineLogs.Text = theOrderCollection(0).t_firstnameProperty
                            Me.btnReprint_4_OnlineLogs.Enabled = True
                            Me.btnPrint_4_OnlineLogs.Enabled = theOrderCollection(0).t_isProcessedProperty = 0
                            Me.lbl_time_4_OnlineLogs.Text = theOrderCollection(0).t_onlineDateProperty
                            displayPrinter_OnlineLogs(theOrderCollection(0).t_printerIDProperty, 4)
                            Me.lbl_printer_id_4_OnlineLogs.Text = theOrderCollection(0).t_printerIDProperty
                            onlineOrderID = theOrderCollection(0).onlineOrderIDProperty
                            isPrinted = theOrderCollection(0).t_isPrintedProperty
                            Me.idForBox4 = theOrderCollection(0).onlineOrderIDProperty
                            If Not theOrderCollection(0).t_notesProperty = "" Then
                                Me.note4 = "Notes: " + theOrderCollection(0).t_notesProperty
                                notes = Me.note4 + vbNewLine
                            End If
                        End If

                        ' Same two-line item format as box 1.
                        theOrder = theOrder & theOrderCollection(theLine).t_qtyProperty & "* " + theOrderCollection(theLine).t_productProperty + vbNewLine + "      " + theOrderCollection(theLine).t_productExtrasProperty + vbNewLine
                    Next

                    ' Built before printing, since the print reads lbl_4_OnlineLogs.
                    Me.lbl_4_OnlineLogs.Text = lbl_4_OnlineLogs.Text + theOrder + vbNewLine + notes + "Order ID#: " + onlineOrderID
                    ' Auto-print and mark box 4's order if its printed flag is 0.
                    If isPrinted = 0 Then
                        printThenSetAsPrinted(4, CInt(onlineOrderID))
                    End If
                End If
            Next

        End If
    End Sub
    ''' <summary>
    ''' Blanks the four boxes' notes, labels and printer names and disables their buttons, so boxes
    ''' left unfilled by a refresh show nothing stale.
    ''' </summary>
    Public Sub resetScreen_OnlineLogs()

        ' The per-box note fields are cleared as well, so a note from an earlier order does not
        ' carry over.
        Me.note1 = ""
        Me.note2 = ""
        Me.note3 = ""
        Me.note4 = ""

        Me.lbl_inv_1_OnlineLogs.Text = ""
        Me.lbl_1_OnlineLogs.Text = ""
        Me.lbl_time_1_OnlineLogs.Text = ""
        Me.lbl_sent_by_1_OnlineLogs.Text = ""
        Me.lbl_printer_1_OnlineLogs.Text = ""
        Me.btnReprint_1_OnlineLogs.Enabled = False
        Me.btnPrint_1_OnlineLogs.Enabled = False

        Me.lbl_inv_2_OnlineLogs.Text = ""
        Me.lbl_2_OnlineLogs.Text = ""
        Me.lbl_time_2_OnlineLogs.Text = ""
        Me.lbl_sent_by_2_OnlineLogs.Text = ""
        Me.lbl_printer_2_OnlineLogs.Text = ""
        Me.btnReprint_2_OnlineLogs.Enabled = False
        Me.btnPrint_2_OnlineLogs.Enabled = False

        Me.lbl_inv_3_OnlineLogs.Text = ""
        Me.lbl_3_OnlineLogs.Text = ""
        Me.lbl_time_3_OnlineLogs.Text = ""
        Me.lbl_sent_by_3_OnlineLogs.Text = ""
        Me.lbl_printer_3_OnlineLogs.Text = ""
        Me.btnReprint_3_OnlineLogs.Enabled = False
        Me.btnPrint_3_OnlineLogs.Enabled = False

        Me.lbl_inv_4_OnlineLogs.Text = ""
        Me.lbl_4_OnlineLogs.Text = ""
        Me.lbl_time_4_OnlineLogs.Text = ""
        Me.lbl_sent_by_4_OnlineLogs.Text = ""
        Me.lbl_printer_4_OnlineLogs.Text = ""
        Me.btnReprint_4_OnlineLogs.Enabled = False
        Me.btnPrint_4_OnlineLogs.Enabled = False

    End Sub
    ''' <summary>
    ''' Writes the printer name for a stored printer ID into the printer label of box 1 to 4.
    ''' </summary>
    Public Sub displayPrinter_OnlineLogs(printerID As Integer, fromBox As Integer)
        ' If fromBox is outside 1 to 4, this new, unattached label is what receives the text, so
        ' nothing on the form changes.
        Dim theLbl As New Label

        If fromBox = 1 Then
            theLbl = Me.lbl_printer_1_OnlineLogs
        ElseIf fromBox = 2 Then
            theLbl = Me.lbl_printer_2_OnlineLogs
        ElseIf fromBox = 3 Then
            theLbl = Me.lbl_printer_3_OnlineLogs
        ElseIf fromBox = 4 Then
            theLbl = Me.lbl_printer_4_OnlineLogs
        End If

        ' Stored IDs are one above the case values. Stored 1 becomes 0 and shows the main printer
        ' name, stored 3 becomes 2 and shows the pizza printer, and stored 0 becomes -1 and shows
        ' "LOCAL".
        printerID = printerID - 1

        ' IDs that fall outside -1 to 7 after the shift match no case, and the label keeps its
        ' current text, which is blank after a reset.
        Select Case printerID
            Case Is = -1
                theLbl.Text = "LOCAL"
            Case Is = 0
                theLbl.Text = Common.Constants.optionsDTO.T_printerNameProperty
            Case Is = 1
                theLbl.Text = Common.Constants.optionsDTO.T_sentToPrinterBarProperty
            Case Is = 2
                theLbl.Text = Common.Constants.optionsDTO.T_sentToPrinterPizzaProperty
            Case Is = 3
                theLbl.Text = Common.Constants.optionsDTO.t_printerAProperty
            Case Is = 4
                theLbl.Text = Common.Constants.optionsDTO.t_printerBProperty
            Case Is = 5
                theLbl.Text = Common.Constants.optionsDTO.t_printerCProperty
            Case Is = 6
                theLbl.Text = Common.Constants.optionsDTO.t_printerDProperty
            Case Is = 7
                theLbl.Text = Common.Constants.optionsDTO.t_printerEProperty
        End Select
    End Sub
    ''' <summary>
    ''' theIndex picks which box's label text and printer ID are printed. orderID travels in
    ''' ServerByProperty, where the reprint path puts the staff name. The stored printer ID is one
    ''' above the printer's number, as displayPrinter_OnlineLogs and downloadNewOrders read it.
    ''' </summary>
    Public Sub printThenSetAsPrinted(theIndex As Integer, orderID As Integer)

        ' Box 1 to 4 is chosen by theIndex. If theIndex matches none of them, nothing is printed,
        ' but the order is still marked printed at the end.
        Dim theOnlineOrderDAO As New DAO.OnlineOrdering.onlineOrderingDAOImpl
        If theIndex = 1 Then
            Dim thePrinterID As Integer
            Dim theLineLbl As New Label
            ' The one is subtracted here, so the printer number passed on matches the case values
            ' used in displayPrinter_OnlineLogs.
            thePrinterID = CInt(lbl_printer_id_1_OnlineLogs.Text) - 1
            theLineLbl = Me.lbl_1_OnlineLogs

            Dim theList As New List(Of DTO.Printing.printOrderSmallDTO)
            Dim thePrintLine As New DTO.Printing.printOrderSmallDTO

            thePrintLine.ServerByProperty = orderID
            ' Same time format as the reprint path, but labelled "Printed".
            thePrintLine.T_notesProperty = "Printed: " + Now.ToString("HH:mm tt")
            thePrintLine.LineGapProperty = ""
            ' Besides turning line breaks into the literal backslash sequence, each single quote
            ' is doubled, so "Joe's" is sent as "Joe''s". The printer-log reprint path does not do
            ' this.
            thePrintLine.TheLineProperty = theLineLbl.Text.Replace(vbNewLine, "\r\n").Replace("'", "''")
            thePrintLine.T_dateProperty = ""
            theList.Add(thePrintLine)

            ' The list has to be in place before printReceipt_Kitchen runs, since that call takes
            ' only the printer ID.
            Common.doPrint.printReceipt_DTO = theList
            Common.doPrint.printReceipt_Kitchen(thePrinterID)

        ElseIf theIndex = 2 Then
            Dim thePrinterID As Integer
            Dim theLineLbl As New Label
            ' Box 2 uses its own ID label, with the same offset of one.
            thePrinterID = CInt(lbl_printer_id_2_OnlineLogs.Text) - 1
            theLineLbl = Me.lbl_2_OnlineLogs

            Dim theList As New List(Of DTO.Printing.printOrderSmallDTO)
            Dim thePrintLine As New DTO.Printing.printOrderSmallDTO

            thePrintLine.ServerByProperty = orderID
            thePrintLine.T_notesProperty = "Printed: " + Now.ToString("HH:mm tt")
            thePrintLine.LineGapProperty = ""
            ' Same quote doubling as box 1.
            thePrintLine.TheLineProperty = theLineLbl.Text.Replace(vbNewLine, "\r\n").Replace("'", "''")
            thePrintLine.T_dateProperty = ""
            theList.Add(thePrintLine)

            Common.doPrint.printReceipt_DTO = theList
            Common.doPrint.printReceipt_Kitchen(thePrinterID)

        ElseIf theIndex = 3 Then
            Dim thePrinterID As Integer
            Dim theLineLbl As New Label
            ' Box 3 uses its own ID label, with the same offset of one.
            thePrinterID = CInt(lbl_printer_id_3_OnlineLogs.Text) - 1
            theLineLbl = Me.lbl_3_OnlineLogs

            Dim theList As New List(Of DTO.Printing.printOrderSmallDTO)
            Dim thePrintLine As New DTO.Printing.printOrderSmallDTO

            thePrintLine.ServerByProperty = orderID
            thePrintLine.T_notesProperty = "Printed: " + Now.ToString("HH:mm tt")
            thePrintLine.LineGapProperty = ""
            ' Same quote doubling as box 1.
            thePrintLine.TheLineProperty = theLineLbl.Text.Replace(vbNewLine, "\r\n").Replace("'", "''")
            thePrintLine.T_dateProperty = ""
            theList.Add(thePrintLine)

            Common.doPrint.printReceipt_DTO = theList
            Common.doPrint.printReceipt_Kitchen(thePrinterID)

        ElseIf theIndex = 4 Then
            Dim thePrinterID As Integer
            Dim theLineLbl As New Label
            ' Box 4 uses its own ID label, with the same offset of one.
            thePrinterID = CInt(lbl_printer_id_4_OnlineLogs.Text) - 1
            theLineLbl = Me.lbl_4_OnlineLogs

            Dim theList As New List(Of DTO.Printing.printOrderSmallDTO)
            Dim thePrintLine As New DTO.Printing.printOrderSmallDTO

            thePrintLine.ServerByProperty = orderID
            thePrintLine.T_notesProperty = "Printed: " + Now.ToString("HH:mm tt")
            thePrintLine.LineGapProperty = ""
            ' Same quote doubling as box 1.
            thePrintLine.TheLineProperty = theLineLbl.Text.Replace(vbNewLine, "\r\n").Replace("'", "''")
            thePrintLine.T_dateProperty = ""
            theList.Add(thePrintLine)

            Common.doPrint.printReceipt_DTO = theList
            Common.doPrint.printReceipt_Kitchen(thePrinterID)
        End If
        ' Marking happens after the print call, so the order is flagged even if no box matched
        ' theIndex.
        theOnlineOrderDAO.setOrderAsPrinted(orderID)

    End Sub
#End Region

#Region "Event Handlers"
    ''' <summary>
    ''' Fetches new orders and redisplays from the first order.
    ''' </summary>
    Private Sub btnRefresh_OnlineLogs_Click(sender As System.Object, e As System.EventArgs) Handles btnRefresh_OnlineLogs.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' The view goes back to the first order before the fetch.
            theIndex_OnlineLogs = 0
            Dim onlineOrderingDAO As New DAO.OnlineOrdering.onlineOrderingDAOImpl
            ' Downloading before the refresh means new unprinted orders that land in the four
            ' shown boxes are printed by doRefresh_OnlineLogs straight away.
            onlineOrderingDAO.downloadNewOrders()
            doRefresh_OnlineLogs()
        End If
    End Sub
#End Region

#End Region

End Class
