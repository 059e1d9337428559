' Runs the main form's order search overlay and the small information and pizza overlays.
' doSearch_Search fills the dg_Search grid according to the form-level isOrder mode and lays out
' its columns and buttons. doSelect_Search, btnDeleteOrder_Search_Click and btnPrint_Search_Click
' then act on the selected row, and each reads the order ID from cell 0. Every button handler
' first checks barcodeFlag; when it is 1, the click is turned into enterKeyPressed and does
' nothing else. The overlays are panels that are shown and hidden by moving them on and off screen
' while xPanel_Main is disabled.
Imports JALRATIX.DAO.Order
Imports JALRATIX.DTO.Order
Imports JALRATIX.DTO.Printing

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills dg_Search for the current isOrder mode. Modes 1, 3 and 4 list every order, mode 5
    ''' lists orders for customerID, and any other value lists reprint records. The grid is then
    ''' shown with five sized columns when rows exist, or the grid and its buttons are hidden when
    ''' nothing is found.
    ''' </summary>
    Public Sub doSearch_Search()
        ' found and manyRows are 0/1 flags. They carry the row-count result from the data branch
        ' into the layout branch below.
        Dim found As Integer = 0
        Dim manyRows As Integer = 0

        If isOrder = 1 Or isOrder = 3 Or isOrder = 4 Then
            Dim dao As New orderDAOImpl
            Dim theOrders As New List(Of orderDTO)
            theOrders = dao.searchOrder("", "Show All")
            If theOrders.Count > 0 Then
                found = 1
                dg_Search.DataSource = theOrders
            End If
            ' With 17 or more rows the fifth visible column shrinks from 99 to 82. The five widths
            ' then total 731 instead of 748.
            If theOrders.Count > 16 Then manyRows = 1
        ElseIf isOrder = 5 Then
            Dim dao As New orderDAOImpl
            Dim theOrders As New List(Of orderDTO)
            theOrders = dao.searchCustomerOrders("", "Show All", customerID, 0)
            If theOrders.Count > 0 Then
                found = 1
                dg_Search.DataSource = theOrders
            End If
            If theOrders.Count > 16 Then manyRows = 1
        Else
            Dim dao As New orderDAOImpl
            Dim theReprints As New List(Of rePrintDTO)
            theReprints = dao.searchReprint()
            If theReprints.Count > 0 Then
                found = 1
                dg_Search.DataSource = theReprints
            End If
            If theReprints.Count > 16 Then manyRows = 1
        End If

        If found = 1 Then
            dg_Search.Visible = True
            ' The column layout repeats the mode test from the data step, because each mode binds
            ' a different DTO. The indexes below assume orderDTO exposes at least 25 columns, so 0
            ' to 24 all exist.
            If isOrder = 1 Or isOrder = 3 Or isOrder = 4 Then
                dg_Search.Columns(0).Width = CInt("99")
                dg_Search.Columns(1).Width = CInt("150")
                dg_Search.Columns(2).Width = CInt("170")
                dg_Search.Columns(3).Width = CInt("230")
                If manyRows = 1 Then
                    dg_Search.Columns(4).Width = CInt("82")
                Else
                    dg_Search.Columns(4).Width = CInt("99")
                End If
                dg_Search.Columns(0).Visible = True
                dg_Search.Columns(1).Visible = True
                dg_Search.Columns(2).Visible = True
                dg_Search.Columns(3).Visible = True
                dg_Search.Columns(4).Visible = True
                dg_Search.Columns(5).Visible = False
                dg_Search.Columns(6).Visible = False
                dg_Search.Columns(7).Visible = False
                dg_Search.Columns(8).Visible = False
                dg_Search.Columns(9).Visible = False
                dg_Search.Columns(10).Visible = False
                dg_Search.Columns(11).Visible = False
                dg_Search.Columns(12).Visible = False
                dg_Search.Columns(13).Visible = False
                dg_Search.Columns(14).Visible = False
                dg_Search.Columns(15).Visible = False
                dg_Search.Columns(16).Visible = False
                dg_Search.Columns(17).Visible = False
                dg_Search.Columns(18).Visible = False
                dg_Search.Columns(19).Visible = False
                dg_Search.Columns(20).Visible = False
                dg_Search.Columns(21).Visible = False
                dg_Search.Columns(22).Visible = False
                dg_Search.Columns(23).Visible = False
                dg_Search.Columns(24).Visible = False
                btnSelect_Search.Visible = True
            ElseIf isOrder = 5 Then
                dg_Search.Columns(0).Width = CInt("99")
                dg_Search.Columns(1).Width = CInt("150")
                dg_Search.Columns(3).Width = CInt("170")
                dg_Search.Columns(4).Width = CInt("230")
                If manyRows = 1 Then
                    dg_Search.Columns(5).Width = CInt("82")
                Else
                    dg_Search.Columns(5).Width = CInt("99")
                End If
                dg_Search.Columns(0).Visible = True
                dg_Search.Columns(1).Visible = True
                dg_Search.Columns(5).Visible = True
                dg_Search.Columns(3).Visible = True
                dg_Search.Columns(4).Visible = True
                dg_Search.Columns(2).Visible = False
                dg_Search.Columns(6).Visible = False
                dg_Search.Columns(7).Visible = False
                dg_Search.Columns(8).Visible = False
                dg_Search.Columns(9).Visible = False
                dg_Search.Columns(10).Visible = False
                dg_Search.Columns(11).Visible = False
                dg_Search.Columns(12).Visible = False
                dg_Search.Columns(13).Visible = False
                dg_Search.Columns(14).Visible = False
                dg_Search.Columns(15).Visible = False
                dg_Search.Columns(16).Visible = False
                dg_Search.Columns(17).Visible = False
                dg_Search.Columns(18).Visible = False
                dg_Search.Columns(19).Visible = False
                dg_Search.Columns(20).Visible = False
                dg_Search.Columns(21).Visible = False
                dg_Search.Columns(22).Visible = False
                dg_Search.Columns(23).Visible = False
                dg_Search.Columns(24).Visible = False
                btnSelect_Search.Visible = True
            Else
                dg_Search.Columns(0).Width = CInt("99")
                dg_Search.Columns(1).Width = CInt("150")
                dg_Search.Columns(2).Width = CInt("170")
                dg_Search.Columns(3).Width = CInt("230")
                If manyRows = 1 Then
                    dg_Search.Columns(4).Width = CInt("82")
                Else
                    dg_Search.Columns(4).Width = CInt("99")
                End If
                dg_Search.Columns(0).Visible = True
                dg_Search.Columns(1).Visible = True
                dg_Search.Columns(2).Visible = True
                dg_Search.Columns(3).Visible = True
                dg_Search.Columns(4).Visible = True
                btnSelect_Search.Visible = True
            End If
        Else
            dg_Search.Visible = False
            btnSelect_Search.Visible = False
        End If

        ' Mode 3 is the delete mode: when rows exist, the delete button replaces the select
        ' button. In every other case the delete button is hidden, including a mode 3 search that
        ' finds nothing.
        If isOrder = 3 And found = 1 Then
            btnSelect_Search.Visible = False
            btnDeleteOrder_Search.Visible = True
        Else
            btnDeleteOrder_Search.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Acts on the highlighted row according to isOrder. Modes 1 and 5 open a receipt preview, mode
    ''' 4 moves the order to another table, and mode 2 prints a combined reprint. Other modes do
    ''' nothing here.
    ''' </summary>
    Public Sub doSelect_Search()
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        ' IndexOf returns -1 when the current row is not in the grid, so every action below needs
        ' a highlighted row.
        If dg_Search.Rows.IndexOf(dg_Search.CurrentRow) > -1 Then
            If isOrder = 1 Or isOrder = 5 Then
                Try
                    Dim theReceiptToPrint As New List(Of printOrderSmallDTO)
                    Dim dao As New orderDAOImpl
                    ' The payment method is fetched first because printSmallReceipt takes it as an
                    ' input for the same order ID.
                    Dim paymentType As String = dao.getPaymentMethod(CInt(dg_Search.SelectedRows(0).Cells(0).Value), 1)

                    theReceiptToPrint = JALRATIX.Common.mainFunctions.printSmallReceipt(CInt(dg_Search.SelectedRows(0).Cells(0).Value), paymentType, "", 0)

                    printController.receiptToPrint = theReceiptToPrint
                    printController.formNumber = 1
                    printController.ShowDialog()
                Catch ex As Exception
                End Try
            ElseIf isOrder = 4 Then
                MsgBox("Please select the table you wish to merge this order to:")
                ' tableToMerge is reset to 0 before the picker opens. If the picker closes without
                ' a choice, it stays 0 and the order is left untouched.
                floorPlanTables.tableToMerge = 0
                floorPlanTables.ShowDialog()
                If floorPlanTables.tableToMerge > 0 Then
                    Dim dao As New orderDAOImpl
                    dao.updateTableNumber(CInt(dg_Search.SelectedRows(0).Cells(0).Value), floorPlanTables.tableToMerge)
                    Me.doHideSearch()
                End If
            ElseIf isOrder = 2 Then
                ' A reprint ID of 0 or less is skipped, and the search stays open.
                If dg_Search.SelectedRows(0).Cells(0).Value > 0 Then
                    Dim invoiceIDs As New List(Of Integer)
                    Dim dao As New orderDAOImpl
                    invoiceIDs = dao.getReprintByID(CInt(dg_Search.SelectedRows(0).Cells(0).Value))
                    Dim invoiceText As String = ""
                    ' Builds the label from the invoice IDs as "Inv#: first, second, ...". For
                    ' example, IDs 12 and 15 give "Inv#: 12, 15". When the business name matches
                    ' the check below, the label is reset to the first ID on every pass, so only
                    ' "Inv#: 12" is left.
                    For x As Integer = 0 To invoiceIDs.Count - 1
                        If x = 0 Then
                            invoiceText = "Inv#: " & CStr(invoiceIDs(x))
                        Else
                            invoiceText = invoiceText & ", " & CStr(invoiceIDs(x))
                        End If
                        If JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("CALLAVIA") Then
                            invoiceText = "Inv#: " & CStr(invoiceIDs(0))
                        End If
                    Next
                    Dim theReceiptToPrint As New List(Of printOrderSmallDTO)
                    theReceiptToPrint = JALRATIX.Common.mainFunctions.printMultiSmallReceipt(CStr(0), invoiceIDs, "", 1, invoiceText, 0)
                    ' The receipt goes straight to the printer through the shared printReceipt_DTO
                    ' field, which must be set before printReceipt is called. No preview dialog is
                    ' shown.
                    JALRATIX.Common.doPrint.printReceipt_DTO = theReceiptToPrint
                    JALRATIX.Common.doPrint.printReceipt()
                    Me.doHideSearch()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected order. It first checks the role and password, then sends cancellation
    ''' notices to kitchen or bar printers while the order is still active. Only then does it delete
    ''' the order, write a log entry, and for some businesses send a remote notification.
    ''' </summary>
    Private Sub btnDeleteOrder_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteOrder_Search.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        If isOrder > 0 Then
            Try
                ' For one business name, only users with isAdmin = 1 may delete. Any error while
                ' reading the name is ignored, and deletion continues.
                If JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty.ToString().ToUpper().Contains("CONCOURSE CAFE") Then
                    If Not JALRATIX.Common.Constants.isAdmin = 1 Then
                        frmError.lblError.Text = "Only managers can perform this task."
                        frmError.ShowDialog()
                        Exit Sub
                    End If
                End If
            Catch ex As Exception
            End Try

            If dg_Search.Rows.IndexOf(dg_Search.CurrentRow) > -1 Then
                ' The search panel is disabled while each modal dialog is open and enabled again
                ' afterwards. The confirmation result is stored in frmError.returnClick and read
                ' further down.
                xPanel_Search.Enabled = False
                frmError.lblError.Text = "You are about to delete Order ID " & dg_Search.SelectedRows(0).Cells(0).Value & vbCrLf & "Are you sure?"
                frmError.ShowDialog()
                xPanel_Search.Enabled = True

                ' Non-admin users must re-enter reportPassword through frmAdminPass unless it
                ' equals one fixed value. A wrong entry ends the method before anything is
                ' deleted.
                If JALRATIX.Common.Constants.isAdmin = 0 Then
                    If JALRATIX.Common.Constants.reportPassword <> "54321" Then
                        Dim thePass As String = ""
                        xPanel_Search.Enabled = False
                        frmAdminPass.ShowDialog()
                        xPanel_Search.Enabled = True
                        thePass = frmAdminPass.thePass
                        If thePass <> JALRATIX.Common.Constants.reportPassword Then
                            Exit Sub
                        End If
                    End If
                End If

                ' A returnClick of 1 from the confirmation dialog means the user confirmed.
                If frmError.returnClick = 1 Then
                    deletedNote = "Deleted from Front Office"
                    Dim dao As New orderDAOImpl
                    Dim skipKitchen As Integer = 0
                    Try
                        ' For one business name, kitchen notices are skipped entirely. If reading
                        ' the name fails, notices are still sent.
                        If JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty.ToString().ToUpper().Contains("DORNERIA") Then
                            skipKitchen = 1
                        End If
                    Catch ex As Exception
                        skipKitchen = 0
                    End Try

                    If skipKitchen = 0 Then
                        Try
                            ' Notices are only needed for active orders. The query runs before
                            ' deleteOrder, while the order still exists.
                            If dao.isOrderActive(CInt(dg_Search.SelectedRows(0).Cells(0).Value)) = 1 Then
                                Dim printersAffected As New List(Of Integer)
                                printersAffected = dao.listOfPrintersAffected(CInt(dg_Search.SelectedRows(0).Cells(0).Value))
                                ' The list is indexed by printer slot, and a value of 1 means that
                                ' printer received items from this order. Only slots 0, 1 and 2
                                ' are printed. A notice built for a higher slot is stored in
                                ' receiptToPrintNetwork but not sent to any kitchen printer.
                                For i As Integer = 0 To printersAffected.Count - 1
                                    If CDbl(printersAffected(i).ToString()) = 1 Then
                                        Dim theNotice As New List(Of printOrderSmallDTO)
                                        theNotice = JALRATIX.Common.mainFunctions.printCancelationOrderNotice(CInt(dg_Search.SelectedRows(0).Cells(0).Value), i)
                                        printController.receiptToPrintNetwork = theNotice
                                        Try
                                            If i = 0 Then
                                                JALRATIX.Common.doPrint.printReceipt_DTO = theNotice
                                                JALRATIX.Common.doPrint.printReceipt_Kitchen(0)
                                            ElseIf i = 1 Then
                                                JALRATIX.Common.doPrint.printReceipt_DTO = theNotice
                                                JALRATIX.Common.doPrint.printReceipt_Kitchen(1)
                                            ElseIf i = 2 Then
                                                JALRATIX.Common.doPrint.printReceipt_DTO = theNotice
                                                JALRATIX.Common.doPrint.printReceipt_Kitchen(2)
                                            End If
                                        Catch ex As Exception
                                            MsgBox("An error occurred while trying to print to Kitchen/Bar printer(s)")
                                        End Try
                                    End If
                                Next
                            End If
                        Catch ex As Exception
                            MsgBox("An error occurred while trying to print to Kitchen/Bar printer(s)")
                        End Try
                    End If

                    ' The delete always runs once confirmed, even if the kitchen notices failed.
                    ' The log entry uses the same cell-0 ID and the deletedNote set above.
                    dao.deleteOrder(CInt(dg_Search.SelectedRows(0).Cells(0).Value))
                    dao.recordDeleteLog(CInt(dg_Search.SelectedRows(0).Cells(0).Value), deletedNote)
                    t_search_customer.Text = ""

                    Try
                        If JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("BLU GINGER") Then
                            ' The message reads the row's ID and its total from cell 4 on the UI
                            ' thread, before the work is queued. The total is formatted with the
                            ' current culture's currency format, so 12.5 shows as "$12.50" under
                            ' en-US.
                            Dim theMessage As String = "Staff: " & theStaffName & " at Northgate Diner has just deleted Order ID: " & dg_Search.SelectedRows(0).Cells(0).Value & ". Order total was: " & String.Format("{0:C}", CDbl(dg_Search.SelectedRows(0).Cells(4).Value))
                            Dim ws As New renvelixWS.JALRATIX_WSSoapClient()
                            ' The operation timeout is set to five hours. The call runs on a
                            ' thread-pool thread, so the form never waits for it.
                            ws.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)
                            Threading.ThreadPool.QueueUserWorkItem(Sub(state)
                                                                       Try
                                                                           ws.sendNotification(56685, theMessage, "400000000", 25052, "Alex Morgan")
                                                                           ' Close is used after a successful call, and Abort
                                                                           ' is used when it fails. Calling Close on a faulted
                                                                           ' client channel would itself throw.
                                                                           ws.Close()
                                                                       Catch ex As Exception
                                                                           ws.Abort()
                                                                       End Try
                                                                   End Sub)
                        ElseIf JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("SPICE OF LIFE") Then
                            ' Same notification as above for the second business name, using
                            ' separate variables for the message and client.
                            Dim theMessage2 As String = "Staff: " & theStaffName & " at Eastside Grill has just deleted Order ID: " & dg_Search.SelectedRows(0).Cells(0).Value & ". Order total was: " & String.Format("{0:C}", CDbl(dg_Search.SelectedRows(0).Cells(4).Value))
                            Dim ws2 As New renvelixWS.JALRATIX_WSSoapClient()
                            ws2.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)
                            Threading.ThreadPool.QueueUserWorkItem(Sub(state)
                                                                       Try
                                                                           ws2.sendNotification(56685, theMessage2, "400000000", 25052, "Alex Morgan")
                                                                           ws2.Close()
                                                                       Catch ex As Exception
                                                                           ws2.Abort()
                                                                       End Try
                                                                   End Sub)
                        End If
                    Catch ex As Exception
                    End Try

                    ' The overlay closes only after a confirmed delete. If the user declines or
                    ' the password check fails, it stays open.
                    Me.doHideSearch()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Prints a receipt for the selected order without a preview. It also stores the receipt in
    ''' printController.receiptToPrint, just as the preview path in doSelect_Search does.
    ''' </summary>
    Private Sub btnPrint_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint_Search.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        If isOrder > 0 Then
            If dg_Search.Rows.IndexOf(dg_Search.CurrentRow) > -1 Then
                Dim theReceiptToPrint As New List(Of printOrderSmallDTO)

                Dim dao As New orderDAOImpl
                ' Unlike doSelect_Search, the cell value is passed without CInt. It relies on
                ' Visual Basic's implicit conversion of the Object value.
                Dim paymentType As String = dao.getPaymentMethod(dg_Search.SelectedRows(0).Cells(0).Value, 1)

                theReceiptToPrint = JALRATIX.Common.mainFunctions.printSmallReceipt(Me.dg_Search.SelectedRows(0).Cells(0).Value, paymentType, "", 0)

                printController.receiptToPrint = theReceiptToPrint

                JALRATIX.Common.doPrint.printReceipt_DTO = theReceiptToPrint
                JALRATIX.Common.doPrint.printReceipt()

            End If
        End If
    End Sub

    Private Sub btnCloseSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseSearch.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        Me.doHideSearch()
    End Sub


    Private Sub btnSelect_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect_Search.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        ' The select button and its keyboard path share doSelect_Search, so any mode logic lives
        ' in one place.
        Me.doSelect_Search()
    End Sub

    ''' <summary>
    ''' The information panel is shown by moving it to (147, 68) and disabling xPanel_Main, so only
    ''' the overlay can take input.
    ''' </summary>
    Public Sub doLoadInformation()
        Me.xPanel_Main.Enabled = False
        Me.xPanel_Information.Location = New Point(147, 68)
    End Sub

    Public Sub doHideInformation()
        ' The panel is hidden by moving it far off screen to (5000, 5000) rather than setting
        ' Visible. Then the main panel is enabled again.
        Me.xPanel_Information.Location = New Point(5000, 5000)
        Me.xPanel_Main.Enabled = True
    End Sub

    Private Sub btnOkInformation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOkInformation.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        Me.doHideInformation()
    End Sub

    Private Sub btnCloseInformation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseInformation.Click
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        End If
        Me.doHideInformation()
    End Sub

    ''' <summary>
    ''' freshLoad_CustomPizza runs first, so the pizza panel is reset before it moves on screen at
    ''' the same spot as the information panel.
    ''' </summary>
    Public Sub doLoadPizza()
        Call freshLoad_CustomPizza()
        Me.xPanel_Main.Enabled = False
        Me.xPanel_Pizza.Location = New Point(147, 68)
    End Sub

End Class
