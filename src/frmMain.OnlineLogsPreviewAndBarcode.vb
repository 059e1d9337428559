' Drives three overlay panels on the main form: a four-slot page of online orders, a four-slot
' printer preview, and a barcode product search. Each panel is shown by moving it to (147, 68) and
' hidden by moving it to (5000, 5000), and xPanel_Main is disabled while the preview or search
' panel is up. Every handler first checks the shared barcodeFlag, and while it is 1 it forwards
' the event to enterKeyPressed instead of acting. The order slots read per-slot form state:
' idForBox1 to idForBox4 give the order ids and note1 to note4 the dates. theIndex_OnlineLogs is
' the offset that doRefresh_OnlineLogs pages by.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Drawing.Printing
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resends slot 1's order text to the kitchen printer shown in that slot, after a yes/no
    ''' confirmation.
    ''' </summary>
    Private Sub btnReprint_1_OnlineLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReprint_1_OnlineLogs.Click
        ' While barcodeFlag is 1 the click is forwarded to enterKeyPressed and nothing is printed.
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            ' The logs panel is disabled while the shared confirmation form is open, so its
            ' buttons cannot be pressed behind the dialog.
            xPanel_OnlineLogs.Enabled = False
            frmError.lblError.Text = "You are about to resend this order to the " & lbl_printer_1_OnlineLogs.Text & " Printer." & vbNewLine & "Are you sure?"
            frmError.ShowDialog()
            xPanel_OnlineLogs.Enabled = True
            ' A returnClick of 2 from the confirmation form cancels the resend; any other value
            ' goes on to print.
            If frmError.returnClick = 2 Then
                Exit Sub
            End If
            Dim labelID As New Label
            ' The label holds the printer number as text and VB converts it implicitly, so "3"
            ' gives index 2; text that is not a number throws here.
            Dim printerID As Integer = lbl_printer_id_1_OnlineLogs.Text - 1
            labelID = lbl_1_OnlineLogs

            Dim theDTOList_Receipt As New List(Of DTO.Printing.printOrderSmallDTO)
            Dim DTO_Receipt As New DTO.Printing.printOrderSmallDTO

            DTO_Receipt.ServerByProperty = "Reprinted by: " & theStaffName & ""
            ' "HH:mm tt" mixes a 24-hour hour with the AM/PM marker, so 2:05 in the afternoon
            ' prints as "14:05 PM".
            DTO_Receipt.T_notesProperty = "Reprinted: " & Now.ToString("HH:mm tt")
            DTO_Receipt.LineGapProperty = ""
            ' Real line breaks become the literal four characters \r\n and each single quote is
            ' doubled, so the order text "2 x Steak" then "Chips" becomes 2 x Steak\r\nChips\r\n.
            DTO_Receipt.TheLineProperty = (labelID.Text.Replace(vbNewLine, "\r\n").Replace("'", "''") & "\r\n")
            DTO_Receipt.T_dateProperty = note1
            theDTOList_Receipt.Add(DTO_Receipt)

            ' printReceipt_DTO must be set before printReceipt_Kitchen is called, because the
            ' print call takes its lines from that shared property rather than from a parameter.
            Common.doPrint.printReceipt_DTO = theDTOList_Receipt
            Common.doPrint.printReceipt_Kitchen(printerID)


        End If
    End Sub

    ''' <summary>
    ''' Slot 2 version of the reprint; it uses slot 2's labels and note2.
    ''' </summary>
    Private Sub btnReprint_2_OnlineLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReprint_2_OnlineLogs.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            xPanel_OnlineLogs.Enabled = False
            frmError.lblError.Text = "You are about to resend this order to the " & lbl_printer_2_OnlineLogs.Text & " Printer." & vbNewLine & "Are you sure?"
            frmError.ShowDialog()
            xPanel_OnlineLogs.Enabled = True
            If frmError.returnClick = 2 Then
                Exit Sub
            End If

            Dim labelID As New Label
            Dim printerID As Integer = lbl_printer_id_2_OnlineLogs.Text - 1
            labelID = lbl_2_OnlineLogs

            Dim theDTOList_Receipt As New List(Of DTO.Printing.printOrderSmallDTO)
            Dim DTO_Receipt As New DTO.Printing.printOrderSmallDTO

            DTO_Receipt.ServerByProperty = "Reprinted by: " & theStaffName & ""
            DTO_Receipt.T_notesProperty = "Reprinted: " & Now.ToString("HH:mm tt")
            DTO_Receipt.LineGapProperty = ""
            DTO_Receipt.TheLineProperty = (labelID.Text.Replace(vbNewLine, "\r\n").Replace("'", "''") & "\r\n")
            DTO_Receipt.T_dateProperty = note2
            theDTOList_Receipt.Add(DTO_Receipt)

            Common.doPrint.printReceipt_DTO = theDTOList_Receipt
            Common.doPrint.printReceipt_Kitchen(printerID)

        End If
    End Sub

    ''' <summary>
    ''' Slot 3 version of the reprint; it uses slot 3's labels and note3.
    ''' </summary>
    Private Sub btnReprint_3_OnlineLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReprint_3_OnlineLogs.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            xPanel_OnlineLogs.Enabled = False
            frmError.lblError.Text = "You are about to resend this order to the " & lbl_printer_3_OnlineLogs.Text & " Printer." & vbNewLine & "Are you sure?"
            frmError.ShowDialog()
            xPanel_OnlineLogs.Enabled = True
            If frmError.returnClick = 2 Then
                Exit Sub
            End If

            Dim labelID As New Label
            Dim printerID As Integer = lbl_printer_id_3_OnlineLogs.Text - 1
            labelID = lbl_3_OnlineLogs

            Dim theDTOList_Receipt As New List(Of DTO.Printing.printOrderSmallDTO)
            Dim DTO_Receipt As New DTO.Printing.printOrderSmallDTO

            DTO_Receipt.ServerByProperty = "Reprinted by: " & theStaffName & ""
            DTO_Receipt.T_notesProperty = "Reprinted: " & Now.ToString("HH:mm tt")
            DTO_Receipt.LineGapProperty = ""
            DTO_Receipt.TheLineProperty = (labelID.Text.Replace(vbNewLine, "\r\n").Replace("'", "''") & "\r\n")
            DTO_Receipt.T_dateProperty = note3
            theDTOList_Receipt.Add(DTO_Receipt)

            Common.doPrint.printReceipt_DTO = theDTOList_Receipt
            Common.doPrint.printReceipt_Kitchen(printerID)

        End If
    End Sub

    ''' <summary>
    ''' Slot 4 version of the reprint; it uses slot 4's labels and note4.
    ''' </summary>
    Private Sub btnReprint_4_OnlineLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReprint_4_OnlineLogs.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            xPanel_OnlineLogs.Enabled = False
            frmError.lblError.Text = "You are about to resend this order to the " & lbl_printer_4_OnlineLogs.Text & " Printer." & vbNewLine & "Are you sure?"
            frmError.ShowDialog()
            xPanel_OnlineLogs.Enabled = True
            If frmError.returnClick = 2 Then
                Exit Sub
            End If

            Dim labelID As New Label
            Dim printerID As Integer = lbl_printer_id_4_OnlineLogs.Text - 1
            labelID = lbl_4_OnlineLogs

            Dim theDTOList_Receipt As New List(Of DTO.Printing.printOrderSmallDTO)
            Dim DTO_Receipt As New DTO.Printing.printOrderSmallDTO

            DTO_Receipt.ServerByProperty = "Reprinted by: " & theStaffName & ""
            DTO_Receipt.T_notesProperty = "Reprinted: " & Now.ToString("HH:mm tt")
            DTO_Receipt.LineGapProperty = ""
            DTO_Receipt.TheLineProperty = (labelID.Text.Replace(vbNewLine, "\r\n").Replace("'", "''") & "\r\n")
            DTO_Receipt.T_dateProperty = note4
            theDTOList_Receipt.Add(DTO_Receipt)

            Common.doPrint.printReceipt_DTO = theDTOList_Receipt
            Common.doPrint.printReceipt_Kitchen(printerID)

        End If
    End Sub

    ''' <summary>
    ''' Sends the SMS for slot 4's order, then disables the button. The button is disabled even when
    ''' sending fails, because sendSMS reports its own errors and never throws.
    ''' </summary>
    Private Sub btnPrint_4_OnlineLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint_4_OnlineLogs.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            sendSMS(idForBox4)
            btnPrint_4_OnlineLogs.Enabled = False
        End If
    End Sub

    Private Sub btnPrint_3_OnlineLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint_3_OnlineLogs.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            sendSMS(idForBox3)
            btnPrint_3_OnlineLogs.Enabled = False

        End If

    End Sub

    Private Sub btnPrint_2_OnlineLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint_2_OnlineLogs.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            sendSMS(idForBox2)
            btnPrint_2_OnlineLogs.Enabled = False

        End If
    End Sub

    Private Sub btnPrint_1_OnlineLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint_1_OnlineLogs.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            sendSMS(idForBox1)
            btnPrint_1_OnlineLogs.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' boxID must be set before doLoadPayiTakeOut runs, since the id is passed to it through that
    ''' shared field; slots 3, 2 and 1 below do the same with their own ids.
    ''' </summary>
    Private Sub btnPrintOrder_4_OnlineLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintOrder_4_OnlineLogs.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            boxID = idForBox4
            Call doLoadPayiTakeOut()
        End If
    End Sub

    Private Sub btnPrintOrder_3_OnlineLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintOrder_3_OnlineLogs.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            boxID = idForBox3
            Call doLoadPayiTakeOut()
        End If
    End Sub

    Private Sub btnPrintOrder_2_OnlineLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintOrder_2_OnlineLogs.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            boxID = idForBox2
            Call doLoadPayiTakeOut()
        End If
    End Sub

    Private Sub btnPrintOrder_1_OnlineLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintOrder_1_OnlineLogs.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            boxID = idForBox1
            Call doLoadPayiTakeOut()
        End If
    End Sub

    ''' <summary>
    ''' Pages forward by four orders, so an index of 0 becomes 4.
    ''' </summary>
    Private Sub btnNext_OnlineLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext_OnlineLogs.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            ' A disabled fourth reprint button blocks paging forward; the index stays as it is and
            ' nothing is refreshed.
            If btnReprint_4_OnlineLogs.Enabled = False Then
                Exit Sub
            Else
                theIndex_OnlineLogs = theIndex_OnlineLogs + 4
                Call doRefresh_OnlineLogs()
            End If
        End If
    End Sub

    Private Sub btnPrevious_OnlineLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious_OnlineLogs.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            ' The guard keeps the index from going below zero, so 8 becomes 4 and 0 stays 0; the
            ' page is refreshed in either case.
            If theIndex_OnlineLogs >= 4 Then
                theIndex_OnlineLogs = theIndex_OnlineLogs - 4
            End If
            Call doRefresh_OnlineLogs()
        End If
    End Sub

    ''' <summary>
    ''' Returns to the first page of four orders.
    ''' </summary>
    Private Sub btnFirst_OnlineLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirst_OnlineLogs.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            theIndex_OnlineLogs = 0
            Call doRefresh_OnlineLogs()
        End If
    End Sub

    ''' <summary>
    ''' Closes the online-order logs.
    ''' </summary>
    Private Sub btnClose_OnlineLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose_OnlineLogs.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            Call doHideOnlineOrderingLogs()
        End If
    End Sub

    ''' <summary>
    ''' Opens the service's public web page in the browser through openWebPage.
    ''' </summary>
    Private Sub lnkiTakeOut_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkiTakeOut.LinkClicked
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            Common.mainFunctions.openWebPage("http://itakeout.com.au/")
        End If

    End Sub

    ''' <summary>
    ''' Opens a sample online ordering page.
    ''' </summary>
    Private Sub lnkiTakeOutSample_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkiTakeOutSample.LinkClicked
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            Common.mainFunctions.openWebPage("http://itakeout.com.au/order/itakeout-steakhouse-north-sydney/")
        End If

    End Sub

    Private Sub btnCloseiTakeOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseiTakeOut.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            Call doHideOnlineOrderingLogs()
        End If
    End Sub

    ''' <summary>
    ''' Fetches the phone number and message for an order, sends them through the web service, and
    ''' then marks the order as SMS-sent.
    ''' </summary>
    Public Sub sendSMS(ByVal orderID As Integer)
        Try
            Dim onlineDAO As New DAO.OnlineOrdering.onlineOrderingDAOImpl
            Dim tempDTO = New List(Of String)

            ' The service is called only when the DAO returns exactly two strings, used in order
            ' as the two text arguments. Any other count does nothing and raises no message.
            tempDTO = onlineDAO.getOrderSMSandContent(orderID)

            If tempDTO.Count = 2 Then

                ' The client is closed in the Finally block even when the call throws, and the
                ' exception still passes on to the outer Catch.
                Dim client As New renvelixWS.JALRATIX_WSSoapClient
                Try
                    ' The call blocks the UI thread for at most the binding's send timeout
                    ' (App.config; one minute when it sets none).
                    client.InnerChannel.OperationTimeout = client.Endpoint.Binding.SendTimeout
                    client.iTakeOutUpdateV1(124123, tempDTO(0), tempDTO(1), orderID, Common.Constants.iTakeOut)
                Finally
                    ' A faulted WCF channel throws if Close is called on it, so it is aborted
                    ' instead.
                    If client.State = System.ServiceModel.CommunicationState.Faulted Then
                        client.Abort()
                    Else
                        client.Close()
                    End If
                End Try

                ' This line is reached only when the service call returned without an exception,
                ' so a failed send leaves the order unmarked and it can be sent again.
                onlineDAO.setOrderAsSMSSent(orderID)

            End If

        Catch ex As Exception
            ' Every failure, from the lookup, the service or the marking, ends here as one message
            ' box; nothing is rethrown to the button handlers.
            MsgBox("The SMS could not be sent: " & ex.Message)
        End Try
    End Sub

    Private Sub btnInviteSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInviteSMS.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            ' The logs panel is moved off screen before the SMS invite screen is loaded.
            Me.xPanel_OnlineLogs.Location = New Point(5000, 5000)
            Call doLoadSMSInvite()
        End If
    End Sub

    ''' <summary>
    ''' Main panel is disabled and the preview panel brought on screen before its four slots are
    ''' filled.
    ''' </summary>
    Public Sub doLoadPrinterPreview()
        Me.xPanel_Main.Enabled = False
        Me.xPanel_PrinterPreview.Location = New Point(147, 68)

        Call doRefresh_PrinterPreview()
    End Sub

    ''' <summary>
    ''' The panel is moved away before xPanel_Main is enabled again, reversing doLoadPrinterPreview.
    ''' </summary>
    Public Sub doHidePrinterPreview()
        Me.xPanel_PrinterPreview.Location = New Point(5000, 5000)
        Me.xPanel_Main.Enabled = True
    End Sub

    Private Sub btnClose_PrinterPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose_PrinterPreview.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            Call doHidePrinterPreview()
        End If
    End Sub

    Private Sub lbl_1_PrinterPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_1_PrinterPreview.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            ' Shows slot 1's text in a message box. Each line break followed by a space is joined
            ' into a single space, and each pair of line breaks is reduced to one.
            MsgBox(lbl_1_PrinterPreview.Text.Replace(vbNewLine & " ", " ").Replace(vbNewLine & vbNewLine, vbNewLine))
        End If

    End Sub

    Private Sub lbl_2_PrinterPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_2_PrinterPreview.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            MsgBox(lbl_2_PrinterPreview.Text.Replace(vbNewLine & " ", " ").Replace(vbNewLine & vbNewLine, vbNewLine))
        End If
    End Sub

    Private Sub lbl_3_PrinterPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_3_PrinterPreview.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            MsgBox(lbl_3_PrinterPreview.Text.Replace(vbNewLine & " ", " ").Replace(vbNewLine & vbNewLine, vbNewLine))
        End If
    End Sub

    Private Sub lbl_4_PrinterPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_4_PrinterPreview.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            MsgBox(lbl_4_PrinterPreview.Text.Replace(vbNewLine & " ", " ").Replace(vbNewLine & vbNewLine, vbNewLine))
        End If
    End Sub

    ''' <summary>
    ''' Fills the four preview slots from allDTO_PrinterPreview(0) to (3), so that list must hold at
    ''' least four entries.
    ''' </summary>
    Public Sub doRefresh_PrinterPreview()
        ' Clearing every slot first means that a slot whose entry has empty order items shows
        ' blank, not the previous contents.
        Call resetScreen_PrinterPreview()

        If (allDTO_PrinterPreview(0).orderItemsProperty <> "") Then
            ' The items are upper-cased before the line-break text is replaced, so the literal
            ' \r\n has already become \R\N. For example "2x steak\r\nchips" turns into "2X STEAK"
            ' and "CHIPS" on separate lines.
            lbl_1_PrinterPreview.Text = allDTO_PrinterPreview(0).tableNameProperty & vbNewLine & "=====================" & vbNewLine & allDTO_PrinterPreview(0).orderItemsProperty.ToUpper.ToString.Replace("\R\N", vbNewLine)
            lbl_inv_1_PrinterPreview.Text = "N/A"
            lbl_time_1_PrinterPreview.Text = allDTO_PrinterPreview(0).dateNowProperty.ToString("HH:mm tt")
            lbl_sent_by_1_PrinterPreview.Text = allDTO_PrinterPreview(0).staffNameProperty
            Call displayPrinter_PrinterPreview(allDTO_PrinterPreview(0).t_monitorProperty, 1)
            ' The 14-character check matches the tail of the 21-character rule. When the items do
            ' not already start with a blank line, one is added under the rule.
            If (lbl_1_PrinterPreview.Text.Contains("==============" & vbNewLine & vbNewLine) = False) Then
                lbl_1_PrinterPreview.Text = lbl_1_PrinterPreview.Text.Replace("==============" & vbNewLine, "==============" & vbNewLine & vbNewLine)
            End If
        End If

        If (allDTO_PrinterPreview(1).orderItemsProperty <> "") Then
            lbl_2_PrinterPreview.Text = allDTO_PrinterPreview(1).tableNameProperty & vbNewLine & "=====================" & vbNewLine & allDTO_PrinterPreview(1).orderItemsProperty.ToUpper.ToString.Replace("\R\N", vbNewLine)
            lbl_inv_2_PrinterPreview.Text = "N/A"
            lbl_time_2_PrinterPreview.Text = allDTO_PrinterPreview(1).dateNowProperty.ToString("HH:mm tt")
            lbl_sent_by_2_PrinterPreview.Text = allDTO_PrinterPreview(1).staffNameProperty
            Call displayPrinter_PrinterPreview(allDTO_PrinterPreview(1).t_monitorProperty, 2)
            If (lbl_2_PrinterPreview.Text.Contains("==============" & vbNewLine & vbNewLine) = False) Then
                lbl_2_PrinterPreview.Text = lbl_2_PrinterPreview.Text.Replace("==============" & vbNewLine, "==============" & vbNewLine & vbNewLine)
            End If
        End If

        If (allDTO_PrinterPreview(2).orderItemsProperty <> "") Then
            lbl_3_PrinterPreview.Text = allDTO_PrinterPreview(2).tableNameProperty & vbNewLine & "=====================" & vbNewLine & allDTO_PrinterPreview(2).orderItemsProperty.ToUpper.ToString.Replace("\R\N", vbNewLine)
            lbl_inv_3_PrinterPreview.Text = "N/A"
            lbl_time_3_PrinterPreview.Text = allDTO_PrinterPreview(2).dateNowProperty.ToString("HH:mm tt")
            lbl_sent_by_3_PrinterPreview.Text = allDTO_PrinterPreview(2).staffNameProperty
            Call displayPrinter_PrinterPreview(allDTO_PrinterPreview(2).t_monitorProperty, 3)
            If (lbl_3_PrinterPreview.Text.Contains("==============" & vbNewLine & vbNewLine) = False) Then
                lbl_3_PrinterPreview.Text = lbl_3_PrinterPreview.Text.Replace("==============" & vbNewLine, "==============" & vbNewLine & vbNewLine)
            End If
        End If

        If (allDTO_PrinterPreview(3).orderItemsProperty <> "") Then
            lbl_4_PrinterPreview.Text = allDTO_PrinterPreview(3).tableNameProperty & vbNewLine & "=====================" & vbNewLine & allDTO_PrinterPreview(3).orderItemsProperty.ToUpper.ToString.Replace("\R\N", vbNewLine)
            lbl_inv_4_PrinterPreview.Text = "N/A"
            lbl_time_4_PrinterPreview.Text = allDTO_PrinterPreview(3).dateNowProperty.ToString("HH:mm tt")
            lbl_sent_by_4_PrinterPreview.Text = allDTO_PrinterPreview(3).staffNameProperty
            Call displayPrinter_PrinterPreview(allDTO_PrinterPreview(3).t_monitorProperty, 4)
            If (lbl_4_PrinterPreview.Text.Contains("==============" & vbNewLine & vbNewLine) = False) Then
                lbl_4_PrinterPreview.Text = lbl_4_PrinterPreview.Text.Replace("==============" & vbNewLine, "==============" & vbNewLine & vbNewLine)
            End If
        End If


    End Sub

    ''' <summary>
    ''' Empties all five labels in each of the four preview slots.
    ''' </summary>
    Public Sub resetScreen_PrinterPreview()
        lbl_inv_1_PrinterPreview.Text = ""
        lbl_1_PrinterPreview.Text = ""
        lbl_time_1_PrinterPreview.Text = ""
        lbl_sent_by_1_PrinterPreview.Text = ""
        lbl_printer_1_PrinterPreview.Text = ""

        lbl_inv_2_PrinterPreview.Text = ""
        lbl_2_PrinterPreview.Text = ""
        lbl_time_2_PrinterPreview.Text = ""
        lbl_sent_by_2_PrinterPreview.Text = ""
        lbl_printer_2_PrinterPreview.Text = ""

        lbl_inv_3_PrinterPreview.Text = ""
        lbl_3_PrinterPreview.Text = ""
        lbl_time_3_PrinterPreview.Text = ""
        lbl_sent_by_3_PrinterPreview.Text = ""
        lbl_printer_3_PrinterPreview.Text = ""

        lbl_inv_4_PrinterPreview.Text = ""
        lbl_4_PrinterPreview.Text = ""
        lbl_time_4_PrinterPreview.Text = ""
        lbl_sent_by_4_PrinterPreview.Text = ""
        lbl_printer_4_PrinterPreview.Text = ""
    End Sub

    ''' <summary>
    ''' Writes the name of printer 0 to 3 from Common.Constants.printerNames into the printer label
    ''' of box 1 to 4.
    ''' </summary>
    Public Sub displayPrinter_PrinterPreview(ByVal printerID As Integer, ByVal fromBox As Integer)
        Dim theLabel As New Label
        ' For a box number outside 1 to 4, theLabel stays a new Label that is not on the form, so
        ' the text written to it is never shown.
        If fromBox = 1 Then
            theLabel = lbl_printer_1_PrinterPreview
        ElseIf fromBox = 2 Then
            theLabel = lbl_printer_2_PrinterPreview
        ElseIf fromBox = 3 Then
            theLabel = lbl_printer_3_PrinterPreview
        ElseIf fromBox = 4 Then
            theLabel = lbl_printer_4_PrinterPreview
        End If

        ' Only printer ids 0 to 3 are handled. Any other id leaves the label as
        ' resetScreen_PrinterPreview left it, which is empty.
        Select Case printerID
            Case 0
                theLabel.Text = Common.Constants.printerNames(0).ToString
            Case 1
                theLabel.Text = Common.Constants.printerNames(1).ToString
            Case 2
                theLabel.Text = Common.Constants.printerNames(2).ToString
            Case 3
                theLabel.Text = Common.Constants.printerNames(3).ToString
        End Select

    End Sub

#Region "Barcode Search "

    ''' <summary>
    ''' The Skip button starts hidden and appears only once a search returns rows.
    ''' </summary>
    Public Sub doLoadBarcodeSearch()
        Me.btnSkip_BarcodeSearch.Visible = False
        ' Selecting the text box raises GotFocus, which highlights it and selects its text.
        Me.t_barcode_BarcodeSearch.Select()
        Me.xPanel_Main.Enabled = False
        Me.xPanel_BarcodeSearch.Location = New Point(147, 68)
    End Sub

    Public Sub doHideBarcodeSearch()
        Me.xPanel_BarcodeSearch.Location = New Point(5000, 5000)
        Me.xPanel_Main.Enabled = True
    End Sub

    ''' <summary>
    ''' The blue background marks the box as active, and SelectAll makes the next scan or typed text
    ''' replace the old value.
    ''' </summary>
    Private Sub t_barcode_BarcodeSearch_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_barcode_BarcodeSearch.GotFocus
        Me.t_barcode_BarcodeSearch.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_barcode_BarcodeSearch.SelectAll()
    End Sub

    ''' <summary>
    ''' Returns the box to grey when it loses focus.
    ''' </summary>
    Private Sub t_barcode_BarcodeSearch_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_barcode_BarcodeSearch.LostFocus
        Me.t_barcode_BarcodeSearch.BackColor = Color.FromArgb(135, 135, 135)
    End Sub


    ''' <summary>
    ''' Runs on every text change and lists the products matching the barcode text in the grid.
    ''' </summary>
    Public Sub doSearch_BarcodeSearch()
        Dim theBarcodeResults As New List(Of DTO.Product.productBarcodeSearch)
        ' Binding an empty list first clears any earlier rows, so empty text or a search with no
        ' match leaves the grid blank and Skip hidden.
        dg_BarcodeSearch.DataSource = theBarcodeResults
        btnSkip_BarcodeSearch.Visible = False

        If t_barcode_BarcodeSearch.Text.Length > 0 Then
            Dim daoProduct As New DAO.Product.ProductDAOImpl
            ' The checkbox picks the second argument to searchByBarcode: 1 when it is checked and
            ' 0 when it is not.
            If cboProduct_BarcodeSearch.Checked Then
                theBarcodeResults = daoProduct.searchByBarcode(t_barcode_BarcodeSearch.Text, 1)
            Else
                theBarcodeResults = daoProduct.searchByBarcode(t_barcode_BarcodeSearch.Text, 0)
            End If

            If theBarcodeResults.Count > 0 Then
                dg_BarcodeSearch.DataSource = theBarcodeResults

                ' No row is left selected, so the user must pick one before Skip can take a
                ' product.
                dg_BarcodeSearch.ClearSelection()
                ' Column 0 is hidden but is still read by the Skip button as the product value.
                dg_BarcodeSearch.Columns(0).Visible = False
                dg_BarcodeSearch.Columns(1).Width = "100"
                ' With eight or more results the third column is set 17 pixels narrower, 451
                ' instead of 468.
                If theBarcodeResults.Count < 8 Then
                    dg_BarcodeSearch.Columns(2).Width = "468"
                Else
                    dg_BarcodeSearch.Columns(2).Width = "451"
                End If

                btnSkip_BarcodeSearch.Visible = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Adds the selected search result to the cart and closes the search panel.
    ''' </summary>
    Private Sub btnSkip_BarcodeSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSkip_BarcodeSearch.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            Try
                ' With no row selected, SelectedRows(0) throws and the handler returns early,
                ' leaving the panel open.
                theBarcodeProduct = dg_BarcodeSearch.SelectedRows(0).Cells(0).Value
            Catch ex As Exception
                Exit Sub
            End Try

            ' Only a positive value from the hidden column is added to the cart; the panel still
            ' closes when the value is not positive.
            If theBarcodeProduct > 0 Then
                Call updateCart(theBarcodeProduct, "", 0)
            End If

            Call doHideBarcodeSearch()
        End If
    End Sub

    ''' <summary>
    ''' Closes the search without adding anything.
    ''' </summary>
    Private Sub btnCancel_BarcodeSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel_BarcodeSearch.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            Call doHideBarcodeSearch()
        End If
    End Sub

    ''' <summary>
    ''' Searches again on every change to the text, so each typed or scanned character re-queries
    ''' the DAO.
    ''' </summary>
    Private Sub t_barcode_BarcodeSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_barcode_BarcodeSearch.TextChanged
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            Call doSearch_BarcodeSearch()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Toggling the mode only returns focus to the barcode box; the new mode takes effect on the
    ''' next text change.
    ''' </summary>
    Private Sub cboProduct_BarcodeSearch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboProduct_BarcodeSearch.CheckedChanged
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
        Else
            Me.t_barcode_BarcodeSearch.Select()
        End If
    End Sub

End Class
