' Runs three overlay panels on the main form: a keypad for entering till expenses, the till
' report, and the till float entry. Digit and dot buttons build a text amount that is parsed into
' a number, and OK saves it through simplyTouchDAOImpl.insertTillExpense and opens the cash
' drawer. The till float is kept in the LocalMachine registry value tillFloat: getFloat_TillReport
' reads it for the report label, the printouts and the count summary, and doHideTillFloat writes
' it back. Every event handler here checks barcodeFlag first and, when it is 1, calls
' enterKeyPressed instead of doing its own action. Panels are hidden by moving them to (5000,
' 5000).
Imports Tyro.Integ
Imports JALRATIX.Common
Imports JALRATIX.DTO.SimplyTouch
Imports JALRATIX.DTO.SimplyTouchTill
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports JALRATIX.DTO.Order
Imports JALRATIX.DAO.Order
Imports JALRATIX.DAO.Staff
Imports JALRATIX.DTO.Smartcard
Imports JALRATIX.BLL.Payment
Imports JALRATIX.DAO.Payment
Imports JALRATIX.DAO.Printing
Imports JALRATIX.DTO.Printing
Imports JALRATIX.Common.configConstants
Imports JALRATIX.Common.Constants

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Parsed value of the typed expense text; OK only records an expense when this is greater than
    ''' zero.
    ''' </summary>
    Dim theAmount_TillExpenses As Double
    ''' <summary>
    ''' Counts dot presses; only the press that brings it to exactly 1 appends a decimal point, so
    ''' later presses add nothing.
    ''' </summary>
    Dim DotEntered_TillExpenses As Integer
    ''' <summary>
    ''' Raw text typed on the expense keypad, re-parsed with CDbl after every digit.
    ''' </summary>
    Dim theLabel_TillExpenses As String
    ''' <summary>
    ''' Zero means the till report opens centred with xPanel_Main disabled; any other value opens it
    ''' at (15, 20) and lets doHideTillReport move it off screen.
    ''' </summary>
    Dim comingFromTillReport As Integer
    ''' <summary>
    ''' Float read by getFloat_TillReport, or 0 when the registry value is missing, empty or not
    ''' numeric; it is reused by printing and the count summary.
    ''' </summary>
    Dim theFloat_TillReport As Double
    ''' <summary>
    ''' Float that doHideTillFloat saves to the registry; negative values are not saved.
    ''' </summary>
    Dim tillFloat_TillFloat As Double

    ''' <summary>
    ''' Appends one digit and re-parses the whole text, so typing 1, 2 and then 1 gives "121" and an
    ''' amount of 121.
    ''' </summary>
    Private Sub btn_1_TillExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_1_TillExpenses.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            theLabel_TillExpenses = theLabel_TillExpenses & "1"

            ' CDbl always parses the full text, not just the new digit, so "12." followed by 5
            ' becomes "12.5" and an amount of 12.5.
            theAmount_TillExpenses = CDbl(theLabel_TillExpenses)
            makeDouble_TillExpenses()
        End If
    End Sub

    ''' <summary>
    ''' Same digit-append pattern as the 1 key, for the digit 2.
    ''' </summary>
    Private Sub btn_2_TillExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_2_TillExpenses.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            theLabel_TillExpenses = theLabel_TillExpenses & "2"

            theAmount_TillExpenses = CDbl(theLabel_TillExpenses)
            makeDouble_TillExpenses()
        End If
    End Sub

    ''' <summary>
    ''' Same digit-append pattern, for the digit 3.
    ''' </summary>
    Private Sub btn_3_TillExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_3_TillExpenses.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            theLabel_TillExpenses = theLabel_TillExpenses & "3"

            theAmount_TillExpenses = CDbl(theLabel_TillExpenses)
            makeDouble_TillExpenses()
        End If
    End Sub

    Private Sub btn_4_TillExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_4_TillExpenses.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            theLabel_TillExpenses = theLabel_TillExpenses & "4"

            theAmount_TillExpenses = CDbl(theLabel_TillExpenses)
            makeDouble_TillExpenses()
        End If
    End Sub

    Private Sub btn_5_TillExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_5_TillExpenses.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            theLabel_TillExpenses = theLabel_TillExpenses & "5"

            theAmount_TillExpenses = CDbl(theLabel_TillExpenses)
            makeDouble_TillExpenses()
        End If
    End Sub

    Private Sub btn_6_TillExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_6_TillExpenses.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            theLabel_TillExpenses = theLabel_TillExpenses & "6"

            theAmount_TillExpenses = CDbl(theLabel_TillExpenses)
            makeDouble_TillExpenses()
        End If
    End Sub

    ''' <summary>
    ''' Same digit-append pattern, for the digit 7.
    ''' </summary>
    Private Sub btn_7_TillExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_7_TillExpenses.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            theLabel_TillExpenses = theLabel_TillExpenses & "7"

            theAmount_TillExpenses = CDbl(theLabel_TillExpenses)
            makeDouble_TillExpenses()
        End If
    End Sub

    Private Sub btn_8_TillExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_8_TillExpenses.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            theLabel_TillExpenses = theLabel_TillExpenses & "8"

            theAmount_TillExpenses = CDbl(theLabel_TillExpenses)
            makeDouble_TillExpenses()
        End If
    End Sub

    Private Sub btn_9_TillExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_9_TillExpenses.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            theLabel_TillExpenses = theLabel_TillExpenses & "9"

            theAmount_TillExpenses = CDbl(theLabel_TillExpenses)
            makeDouble_TillExpenses()
        End If
    End Sub

    ''' <summary>
    ''' A leading 0 is kept in the text, but the parsed amount ignores it, so "05" gives 5.
    ''' </summary>
    Private Sub btn_0_TillExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_0_TillExpenses.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            theLabel_TillExpenses = theLabel_TillExpenses & "0"

            theAmount_TillExpenses = CDbl(theLabel_TillExpenses)
            makeDouble_TillExpenses()
        End If
    End Sub

    ''' <summary>
    ''' Adds the decimal point at most once and keeps the amount in step with the text.
    ''' </summary>
    Private Sub btn_Dot_TillExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Dot_TillExpenses.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            DotEntered_TillExpenses = DotEntered_TillExpenses + 1
            If DotEntered_TillExpenses = 1 Then
                theLabel_TillExpenses = theLabel_TillExpenses & "."
                ' A lone "." cannot be parsed, so the amount is not updated until a digit follows
                ' it.
                If Not theLabel_TillExpenses = "." Then
                    Try
                        ' Any parse failure is swallowed, and the previous amount stays in place.
                        theAmount_TillExpenses = CDbl(theLabel_TillExpenses)
                    Catch ex As Exception

                    End Try
                End If

            End If
            ' Runs on every dot press, including the ignored repeat presses.
            makeDouble_TillExpenses()
        End If
    End Sub

    ''' <summary>
    ''' Records an expense only on a till with a cash drawer (restType 0), only with note text that
    ''' passes the character check, and only when the amount is positive.
    ''' </summary>
    Private Sub btnOK_TillExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK_TillExpenses.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            If restType <> 0 Then
                lblInformation.Text = "This is an Order Only POS. This action requires a Cash Drawer!"
                doLoadInformation()
            Else
                ' Notes that contain a line break, an apostrophe or an ampersand are refused, and
                ' the panel stays open for correction.
                If t_notes_TillExpenses.Text.Contains(vbNewLine) Or t_notes_TillExpenses.Text.Contains("'") Or t_notes_TillExpenses.Text.Contains("&") Then
                    lblInformation.Text = "Please do not use any special characters or new line here!"
                    doLoadInformation()
                Else
                    ' A zero amount writes nothing and does not open the drawer, but the panel is
                    ' still closed below.
                    If theAmount_TillExpenses > 0 Then
                        Dim simplyTouchDAOImpl As New simplyTouchDAOImpl
                        Dim type As Integer
                        ' The wages check box sets the stored expense type: 1 for wages, 0 for
                        ' anything else.
                        If chkWages_TillExpenses.Checked Then
                            type = 1
                        Else
                            type = 0
                        End If
                        simplyTouchDAOImpl.insertTillExpense(theStaffName, t_notes_TillExpenses.Text, theAmount_TillExpenses, type)
                        ' The drawer opens only after the insert call has returned, so a failed
                        ' insert never opens it.
                        mainFunctions.opendrawer()
                    End If
                    ' Reached both after a recorded expense and after a zero amount.
                    doHideTillExpenses()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Prepares and positions the till report panel, reading the float first so that the label and
    ''' any later print use the current registry value.
    ''' </summary>
    Public Sub doLoadTillReport()
        getFloat_TillReport()
        lblFloat_TillReport.Text = "Till Float: " & String.Format("{0:C}", theFloat_TillReport)

        ' Only admins (isAdmin not 0) can use the detailed spreadsheet export.
        If isAdmin = 0 Then
            btnDetailed_TillReport.Enabled = False
        Else
            btnDetailed_TillReport.Enabled = True
        End If

        Dim orderDAOImpl As New orderDAOImpl
        ' The open-orders link appears when at least one table or takeaway order is still open.
        If orderDAOImpl.getOpenTableCount > 0 Or orderDAOImpl.getOpenTakeawayCount > 0 Then
            lnkOpenTables_TillReport.Visible = True
        Else
            lnkOpenTables_TillReport.Visible = False
        End If

        If comingFromTillReport = 0 Then
            xPanel_Main.Enabled = False
            ' Centres the panel horizontally for an 816-pixel width; with a screenSize of 1024 the
            ' x position is 1024 / 2 - 408 = 104.
            xPanel_TillReport.Location = New System.Drawing.Size(screenSize / 2 - 408, 63)
        Else
            xPanel_TillReport.Location = New Point(15, 20)
        End If

    End Sub

    ''' <summary>
    ''' Moves the panel off screen only when comingFromTillReport is not zero; when it is zero this
    ''' method leaves the panel and xPanel_Main as they are.
    ''' </summary>
    Public Sub doHideTillReport()
        If comingFromTillReport <> 0 Then
            xPanel_TillReport.Location = New System.Drawing.Point(5000, 5000)
        End If
    End Sub

    ''' <summary>
    ''' Loads the float from HKLM\Software\POS Inc. as read-only; every failure path leaves
    ''' theFloat_TillReport at 0.
    ''' </summary>
    Public Sub getFloat_TillReport()
        Try
            Dim key As Microsoft.Win32.RegistryKey
            Dim eftString As String = "0"
            key = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\POS Inc.", False)
            Try
                ' If the subkey does not exist, key is Nothing, and this call throws and falls
                ' back to "0"; the later Close then throws too, and the outer Catch absorbs it.
                eftString = key.GetValue("tillFloat")
            Catch ex As Exception
                eftString = "0"
            End Try
            ' A missing value comes back as Nothing, which equals "" in a VB string comparison, so
            ' it also gives 0.
            If eftString = "" Or eftString = "0" Then
                theFloat_TillReport = 0
            Else
                Try
                    ' The stored text is parsed with the current culture, so "150.5" gives 150.5
                    ' where a dot is the decimal separator.
                    theFloat_TillReport = CDbl(eftString)
                Catch ex As Exception
                    theFloat_TillReport = 0
                End Try
            End If
            key.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Prints the till report twice, with a last argument of 1 and then 2, opens the drawer before
    ''' each modal print dialog, logs the print, and can then print every daily report.
    ''' </summary>
    Private Sub btnPrintReport_TillReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintReport_TillReport.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            Dim theString1 As List(Of String) = New List(Of String)
            Dim display As Integer = 0

            ' The Advanced box switches printTillReport to display mode 1; unchecked it stays 0.
            If chkAdvanced_TillReport.Checked = True Then
                display = 1
            End If
            theString1 = mainFunctions.printTillReport(display, theFloat_TillReport, 1)
            mainFunctions.opendrawer()
            printController.receiptToPrintTill = theString1
            ' Form number 8 is the same print mode that the other till receipt printouts in this
            ' file use.
            printController.formNumber = 8
            printController.ShowDialog()

            theString1 = mainFunctions.printTillReport(display, theFloat_TillReport, 2)
            mainFunctions.opendrawer()
            printController.receiptToPrintTill = theString1
            printController.formNumber = 8
            printController.ShowDialog()

            Dim staffDAO As New staffDAOImpl
            ' The log entry is written only after both print dialogs have closed.
            staffDAO.addPrintTillReportToLogs()

            If chkAllReport_TillReport.Checked = True Then
                printAllReports()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds a staff discount receipt: two blank lines, the business name, the creator taken from
    ''' the first entry, a title, a rule line, a blank line, and then one block of text for all
    ''' entries.
    ''' </summary>
    Public Sub printOnReceipt_TillReport_Discount(ByVal theDTO As List(Of printStaffDiscountDTO))
        Try
            Dim theString1 As String = ""
            Dim theList As List(Of String) = New List(Of String)
            theList.Add("")
            theList.Add("")
            theList.Add(invoiceDTO.t_businessNameProperty)
            ' An empty list fails here on theDTO(0), and the Catch below shows the error dialog.
            theList.Add(theDTO(0).CreatedByProperty)
            theList.Add("Staff Discount Report")
            theList.Add("================")
            theString1 = ""
            For i = 0 To theDTO.Count - 1
                ' A single placeholder row with the no-data text is replaced by a friendlier
                ' message instead of being printed as a staff line.
                If theDTO.Count = 1 And theDTO(i).t_nameProperty = "No data within timeframe!" Then
                    theString1 = "No records found. Try changing your timeframe?"
                Else
                    ' VB does not treat \r\n as an escape, so these four characters go into the
                    ' text as written.
                    theString1 = theString1 & "Staff: " & theDTO(i).t_nameProperty & ", Inv #: " & theDTO(i).t_invProperty & ", Discount: " & _
                    theDTO(i).t_discountProperty & "\r\nDiscount Note: " & theDTO(i).t_noteProperty & "\r\n\r\n"
                End If
            Next i
            ' The total comes from the first entry only, so each entry is expected to carry the
            ' same total.
            theString1 = theString1 & "\r\n\r\nTOTAL DISCOUNT: " & theDTO(0).t_discount_totalProperty & "\r\n\r\n"
            ' The run stamp uses the full weekday name, a two-digit day, the short month name and
            ' a four-digit year, followed by a 24-hour time.
            theString1 = theString1 & "Report Run: " & Format(Now, "dddd, dd MMM yyyy") & " at " & Now.ToString("HH:mm")
            theList.Add("")
            theList.Add(theString1)
            printController.receiptToPrintTill = theList
            printController.formNumber = 8
            printController.ShowDialog()
        Catch ex As Exception
            ' The panel is disabled while the modal error dialog is open and enabled again
            ' afterwards.
            xPanel_TillReport.Enabled = False
            frmError.lblError.Text = "An error has occured?" + vbNewLine + vbNewLine + "Probably date/time settings."
            frmError.ShowDialog()
            xPanel_TillReport.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Prints the sales, category, hourly, discount, owner and deleted-order reports for today's
    ''' whole day, each in its own Try so that one failing report does not stop the rest.
    ''' </summary>
    Public Sub printAllReports()

        Dim theStartTime As String = "00:00:01 AM"
        Dim theEndTime As String = "11:59:59 PM"
        Dim THISDTO As New printDAOImpl
        Dim theList As New List(Of printSalesReportDTO)
        Dim simplyTouchDAOImpl As New simplyTouchDAOImpl
        ' Queries the server with a fixed date literal to find out its date order; a result of 1
        ' is treated as month-first.
        Dim todayBeDate = simplyTouchDAOImpl.getSQLDate("DECLARE @dt DATETIME SET @dt = '1/31/2011' SELECT @dt as test")
        Dim theStartDate As String = ""
        Dim theEndDate As String = ""
        If todayBeDate = 1 Then
            ' With a month-first server, the 5th day of month 11 becomes 11/5/year; otherwise it
            ' becomes 5/11/year.
            theStartDate = Now.Month & "/" & Now.Day & "/" & Now.Year
            theEndDate = Now.Month & "/" & Now.Day & "/" & Now.Year
        Else
            theStartDate = Now.Day & "/" & Now.Month & "/" & Now.Year
            theEndDate = Now.Day & "/" & Now.Month & "/" & Now.Year
        End If

        Try
            theList = THISDTO.printSalesReport(theStartDate & " " & theStartTime, theEndDate & " " & theEndTime, 0)
            ' Sales, category and discount reports are printed even when they contain only a
            ' no-data row.
            frmReports.printOnReceipt_Sales(theList)
        Catch ex As Exception

        End Try

        Try
            theList = THISDTO.printSalesReportByCategory(theStartDate & " " & theStartTime, theEndDate & " " & theEndTime)
            frmReports.printOnReceipt_Category(theList)
        Catch ex As Exception

        End Try

        Try
            theList = THISDTO.printSalesReportByHour(theStartDate & " " & theStartTime, theEndDate & " " & theEndTime)
            ' The hourly, owner and deleted-order reports are skipped when they are empty or when
            ' their first row is the no-data placeholder.
            If theList.Count > 0 Then
                If Not theList(0).t_productProperty = "No data within selection, try a different time frame?" Then
                    frmReports.printOnReceipt_Hour(theList)
                End If
            End If
        Catch ex As Exception

        End Try

        Try
            Dim theList2 As New List(Of printStaffDiscountDTO)
            theList2 = THISDTO.printDiscountNotes(theStartDate & " " & theStartTime, theEndDate & " " & theEndTime)
            frmReports.printOnReceipt_Discount(theList2)
        Catch ex As Exception

        End Try

        Try
            theList = THISDTO.printSalesReportForOwner_1(theStartDate & " " & theStartTime, theEndDate & " " & theEndTime)
            If theList.Count > 0 Then
                If Not theList(0).t_productProperty = "No data within selection, try a different time frame?" Then
                    frmReports.printOnReceipt_Owner1(theList)
                End If
            End If
        Catch ex As Exception

        End Try

        Try
            theList = THISDTO.printDeletedOrders(theStartDate & " " & theStartTime, theEndDate & " " & theEndTime)
            If theList.Count > 0 Then
                If Not theList(0).t_productProperty = "No data within selection, try a different time frame?" Then
                    frmReports.printOnReceipt_DeletedOrders(theList)
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The Advanced state is only read when printing; this handler just sends the press on to
    ''' enterKeyPressed in barcode mode.
    ''' </summary>
    Private Sub chkAdvanced_TillReport_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAdvanced_TillReport.CheckedChanged
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
        End If
    End Sub

    ''' <summary>
    ''' The All Reports state is only read when printing; this handler does the same barcode
    ''' forwarding.
    ''' </summary>
    Private Sub chkAllReport_TillReport_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAllReport_TillReport.CheckedChanged
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Leads up to closing the till session: it is blocked in training mode, it warns about open
    ''' takeaways and then open tables, and it finally shows a confirmation through doLoadError
    ''' rather than closing the session itself.
    ''' </summary>
    Private Sub btnCloseSession_TillReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseSession_TillReport.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            Dim simplyTouchDAOImpl As New simplyTouchDAOImpl
            If simplyTouchDAOImpl.checkTrainingMode() <> 0 Then
                lblInformation.Text = "This option is disabled in 'Training Mode'."
                doLoadInformation()
            Else
                Dim orderDAOImpl As New orderDAOImpl
                If orderDAOImpl.getOpenTakeawayCount > 0 Then
                    xPanel_TillReport.Enabled = False
                    frmError.lblError.Text = "There are some unpaid takeaway orders in the system." + vbNewLine + "Are you sure you wish to continue?"
                    frmError.ShowDialog()
                    xPanel_TillReport.Enabled = True
                    ' A returnClick of 2 from either warning dialog cancels, and no further
                    ' prompts are shown.
                    If frmError.returnClick = 2 Then
                        Exit Sub
                    End If

                End If

                If orderDAOImpl.getOpenTableCount > 0 Then
                    xPanel_TillReport.Enabled = False
                    frmError.lblError.Text = "There are some unpaid tables in the system." + vbNewLine + "Are you sure you wish to continue?"
                    frmError.ShowDialog()
                    xPanel_TillReport.Enabled = True
                    If frmError.returnClick = 2 Then
                        Exit Sub
                    End If

                End If

                lblError_Error.Text = "You are about to close the Till Session! " & vbNewLine & vbNewLine & _
                                "Are you sure you wish to continue?"
                doLoadError()
            End If
        End If
    End Sub

    Private Sub lnkOpenTables_TillReport_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkOpenTables_TillReport.LinkClicked
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            Dim simplyTouchDAOImpl As New simplyTouchDAOImpl
            ' Shows the text returned by returnAllOpenOrders in a plain message box.
            MsgBox(simplyTouchDAOImpl.returnAllOpenOrders())
        End If
    End Sub

    Private Sub btnHelpCount_TillReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelpCount_TillReport.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' The ja-JP, en-US and ar-AE cultures get a message; every other culture opens the
            ' count summary, which receives the current float.
            If defaultCulture = "ja-JP" Or defaultCulture = "en-US" Or defaultCulture = "ar-AE" Then
                lblInformation.Text = "This option is only available to Australian Customers!"
                doLoadInformation()
            Else
                frmTillSummary.theFloat = theFloat_TillReport
                frmTillSummary.ShowDialog()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exports every transaction from the date of the last till record onwards into a spreadsheet,
    ''' going through the bound grid.
    ''' </summary>
    Private Sub btnDetailed_TillReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetailed_TillReport.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            Dim simplyTouchDAOImpl As New simplyTouchDAOImpl
            Dim theTill As New tillDTO
            theTill = simplyTouchDAOImpl.getLastTill()

            'to get date format if m/d/y (if any)
            Dim tempDAOImp As New simplyTouchDAOImpl
            ' Uses the same fixed-literal probe as printAllReports; 1 means the start date is
            ' built month-first.
            Dim whatDateType As Integer = tempDAOImp.getSQLDate("DECLARE @dt DATETIME SET @dt = '1/31/2011' SELECT @dt as test")

            Dim theStartDate As String = ""
            Dim theEndDate As String = ""

            Dim dateToCalculate As Date = theTill.t_dateProperty

            If whatDateType = 1 Then
                theStartDate = (dateToCalculate.Month & "/" & dateToCalculate.Day & "/" & Year(dateToCalculate))
                ' 1/1/2100 reads the same in either order because its day and month are both 1, so
                ' it needs no swap.
                theEndDate = ("1/1/2100")
            Else
                theStartDate = (dateToCalculate.Day & "/" & dateToCalculate.Month & "/" & Year(dateToCalculate))
                theEndDate = ("1/1/2100")
            End If

            Dim theStartTime As String = " 00:00:01 AM"
            Dim theEndTime As String = " 11:59:59 PM"
            Dim THISDTO As New printDAOImpl
            Dim theList As New List(Of allTransactionsExcelDTO)
            ' The start and end strings each get a time appended, covering from the start of the
            ' last till's day up to the fixed end date.
            theList = THISDTO.printAllTransactions(theStartDate & " " & theStartTime, theEndDate & " " & theEndTime)
            Dim myClsExcelReport As New clsExcelReport
            Try
                ' The grid is bound only to serve as the source for the spreadsheet export. Export
                ' errors are shown to the user, but printAllTransactions runs outside the Try and is
                ' not covered.
                dgSales_TillReport.DataSource = theList
                myClsExcelReport.openExcelReport(dgSales_TillReport, False, True)
            Catch ex As Exception
                lblInformation.Text = "The spreadsheet export could not be completed!"
                doLoadInformation()
            End Try
        End If
    End Sub

    Private Sub btnCloseTillReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseTillReport.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Hiding only takes effect when comingFromTillReport is not zero; see
            ' doHideTillReport.
            doHideTillReport()
        End If
    End Sub

    ''' <summary>
    ''' Only ja-JP and ar-AE set a currency symbol; for other cultures the label keeps its current
    ''' text.
    ''' </summary>
    Public Sub doLoadTillFloat()
        If defaultCulture = "ja-JP" Then
            lblCurrency.Text = "¥"
        ElseIf defaultCulture = "ar-AE" Then
            lblCurrency.Text = "د.إ"
        End If

        ' Resets the entry to "0" and gives it focus, so typing starts straight away.
        t_float_TillFloat.Text = "0"
        t_float_TillFloat.Select()

        xPanel_TillFloat.Location = New Point(15, 20)
    End Sub

    ''' <summary>
    ''' Saves the float to the same registry value that getFloat_TillReport reads, opening the key
    ''' for writing, and then hides both the float and report panels and shows the numpad again.
    ''' </summary>
    Public Sub doHideTillFloat()
        If tillFloat_TillFloat >= 0 Then
            Dim key As Microsoft.Win32.RegistryKey
            key = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\POS Inc.", True)
            ' SetValue stores a Double as a string value, which getFloat_TillReport later parses
            ' back with CDbl.
            key.SetValue("tillFloat", tillFloat_TillFloat)
            key.Close()
        End If

        xPanel_TillReport.Location = New System.Drawing.Point(5000, 5000)
        xPanel_TillFloat.Location = New System.Drawing.Point(5000, 5000)
        showNumpad()
    End Sub

    Private Sub btnCloseTillFloat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseTillFloat.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Closing the float panel always goes through doHideTillFloat, so any non-negative
            ' float is saved on close.
            doHideTillFloat()
        End If
    End Sub

End Class
