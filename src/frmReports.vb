' Back-office reports screen. Each report button stores a numeric code in reportSelected, repaints
' the button row and enables only the output buttons that code supports. The three output handlers
' (printController views, Excel through a hidden grid, and receipt text) repeat the same steps in
' the same order. They first run a password check when the from date is not today, then probe the
' server's date order and build date and time strings. Last, they branch on reportSelected and
' call a printDAOImpl query. The printOnReceipt_ helpers turn receipt reports into a List(Of
' String) and hand it to printController with formNumber 8, while reportSelected is the only state
' the handlers share.
Imports JALRATIX.Common

Public Class frmReports
    ''' <summary>
    ''' Report code written by the report buttons. 0 means nothing chosen, and 1 to 18 each name one
    ''' report. The output handlers branch on this value, and doResert puts it back to 0.
    ''' </summary>
    Dim reportSelected As Integer

    ''' <summary>
    ''' Escape, character 27, closes the form. Setting Handled first keeps the key from being
    ''' processed any further.
    ''' </summary>
    Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        If e.KeyChar = Chr(27) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Disposing here releases the form and all its controls as it closes. Any later use of this
    ''' form needs a new instance, which starts with reportSelected at 0.
    ''' </summary>
    Private Sub frmReports_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Load sets the icon, sets the time pickers to their starting items and clears any selection.
    ''' A failure to get the icon is swallowed, so the form still opens with its default icon.
    ''' </summary>
    Private Sub frmReports_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim theInvoice As New Common.mainFunctions
            Me.Icon = theInvoice.doReturnIconForBackOffice()
        Catch ex As Exception
            Exit Try
        End Try

        ' The window starts at hour item 0 and minute item 0 and ends at hour item 24 and minute
        ' item 0. cboHr2 must hold at least 25 items, or setting index 24 throws
        ' ArgumentOutOfRangeException. If item 24 reads 24, the handlers below turn it into
        ' 11:59:59 PM.
        Me.cboHr1.SelectedIndex = 0
        Me.cboMin1.SelectedIndex = 0
        Me.cboHr2.SelectedIndex = 24
        Me.cboMin2.SelectedIndex = 0
        ' doResert runs last, so no report is highlighted and every output button stays disabled
        ' until the user picks a report.
        Me.doResert()
    End Sub

    ''' <summary>
    ''' Clears the selection. All eighteen report buttons return to the dark RGB 51,51,51 colour,
    ''' the code goes back to 0, and all three output buttons are disabled. Each report button calls
    ''' this before setting its own code, so at most one button is ever shown gray.
    ''' </summary>
    Sub doResert()
        Me.btn_report_product.BackColor = Color.FromArgb(51, 51, 51)
        Me.btn_report_staff.BackColor = Color.FromArgb(51, 51, 51)
        Me.btn_report_payment.BackColor = Color.FromArgb(51, 51, 51)
        Me.btn_report_category.BackColor = Color.FromArgb(51, 51, 51)
        Me.btn_report_customers.BackColor = Color.FromArgb(51, 51, 51)
        Me.btn_report_loyalty.BackColor = Color.FromArgb(51, 51, 51)
        Me.btn_report_product_r.BackColor = Color.FromArgb(51, 51, 51)
        Me.btn_report_driver.BackColor = Color.FromArgb(51, 51, 51)
        Me.btn_report_payment_type.BackColor = Color.FromArgb(51, 51, 51)
        Me.btn_report_category_r.BackColor = Color.FromArgb(51, 51, 51)
        Me.btn_report_hour.BackColor = Color.FromArgb(51, 51, 51)
        Me.btn_report_wages.BackColor = Color.FromArgb(51, 51, 51)
        Me.btn_report_discount_r.BackColor = Color.FromArgb(51, 51, 51)
        Me.btn_report_owner.BackColor = Color.FromArgb(51, 51, 51)
        Me.btn_report_daybyday.BackColor = Color.FromArgb(51, 51, 51)
        Me.btn_report_vouchers.BackColor = Color.FromArgb(51, 51, 51)
        Me.btn_report_deleted.BackColor = Color.FromArgb(51, 51, 51)
        Me.btn_report_transactions.BackColor = Color.FromArgb(51, 51, 51)
        ' No output branch in the handlers matches 0, so even a forced click would produce
        ' nothing.
        Me.reportSelected = 0
        Me.bt_export_pdf.Enabled = False
        Me.bt_export_excel.Enabled = False
        Me.bt_export_r.Enabled = False
    End Sub

    ''' <summary>
    ''' Each report button does the same three steps in order: clear every highlight and disable all
    ''' outputs, store its own code, then let doShowButtons gray it and enable its outputs. Without
    ''' doResert first, the previously chosen button would stay gray as well.
    ''' </summary>
    Private Sub btn_report_product_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_report_product.Click
        Me.doResert()
        Me.reportSelected = 1
        Me.doShowButtons()
    End Sub

    Private Sub btn_report_staff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_report_staff.Click
        Me.doResert()
        Me.reportSelected = 2
        Me.doShowButtons()
    End Sub

    Private Sub btn_report_payment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_report_payment.Click
        Me.doResert()
        Me.reportSelected = 3
        Me.doShowButtons()
    End Sub

    Private Sub btn_report_category_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_report_category.Click
        Me.doResert()
        Me.reportSelected = 4
        Me.doShowButtons()
    End Sub

    Private Sub btn_report_product_r_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_report_product_r.Click
        Me.doResert()
        Me.reportSelected = 5
        Me.doShowButtons()
    End Sub

    Private Sub btn_report_category_r_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_report_category_r.Click
        Me.doResert()
        Me.reportSelected = 6
        Me.doShowButtons()
    End Sub

    Private Sub btn_report_discount_r_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_report_discount_r.Click
        Me.doResert()
        Me.reportSelected = 7
        Me.doShowButtons()
    End Sub

    Private Sub btn_report_driver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_report_driver.Click
        Me.doResert()
        Me.reportSelected = 8
        Me.doShowButtons()
    End Sub

    Private Sub btn_report_hour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_report_hour.Click
        Me.doResert()
        Me.reportSelected = 9
        Me.doShowButtons()
    End Sub

    Private Sub btn_report_owner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_report_owner.Click
        Me.doResert()
        Me.reportSelected = 10
        Me.doShowButtons()
    End Sub

    Private Sub btn_report_customers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_report_customers.Click
        Me.doResert()
        Me.reportSelected = 11
        Me.doShowButtons()
    End Sub

    ''' <summary>
    ''' The loyalty button uses code 17, not the next number in button order. The codes are fixed
    ''' identifiers that doShowButtons and the export handlers match on, so they must not be
    ''' renumbered.
    ''' </summary>
    Private Sub btn_report_loyalty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_report_loyalty.Click
        Me.doResert()
        Me.reportSelected = 17
        Me.doShowButtons()
    End Sub

    ''' <summary>
    ''' Vouchers use code 12 and loyalty uses 17. Changing either value means changing the matching
    ''' branches in doShowButtons, bt_export_excel_Click and bt_export_r_Click together.
    ''' </summary>
    Private Sub btn_report_vouchers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_report_vouchers.Click
        Me.doResert()
        Me.reportSelected = 12
        Me.doShowButtons()
    End Sub

    Private Sub btn_report_deleted_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_report_deleted.Click
        Me.doResert()
        Me.reportSelected = 13
        Me.doShowButtons()
    End Sub

    Private Sub btn_report_payment_type_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_report_payment_type.Click
        Me.doResert()
        Me.reportSelected = 14
        Me.doShowButtons()
    End Sub

    Private Sub btn_report_wages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_report_wages.Click
        Me.doResert()
        Me.reportSelected = 15
        Me.doShowButtons()
    End Sub

    Private Sub btn_report_daybyday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_report_daybyday.Click
        Me.doResert()
        Me.reportSelected = 16
        Me.doShowButtons()
    End Sub

    ''' <summary>
    ''' Transactions use code 18, which only the Excel export handles.
    ''' </summary>
    Private Sub btn_report_transactions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_report_transactions.Click
        Me.doResert()
        Me.reportSelected = 18
        Me.doShowButtons()
    End Sub

    ''' <summary>
    ''' Runs right after doResert has cleared everything. The first chain grays the one button whose
    ''' code is stored. The second chain decides which of the PDF, Excel and receipt outputs that
    ''' code can use. A code outside 1 to 18 matches neither chain and leaves everything disabled.
    ''' </summary>
    Sub doShowButtons()
        If Me.reportSelected = 1 Then
            Me.btn_report_product.BackColor = Color.Gray
        ElseIf Me.reportSelected = 2 Then
            Me.btn_report_staff.BackColor = Color.Gray
        ElseIf Me.reportSelected = 3 Then
            Me.btn_report_payment.BackColor = Color.Gray
        ElseIf Me.reportSelected = 4 Then
            Me.btn_report_category.BackColor = Color.Gray
        ElseIf Me.reportSelected = 5 Then
            Me.btn_report_product_r.BackColor = Color.Gray
        ElseIf Me.reportSelected = 6 Then
            Me.btn_report_category_r.BackColor = Color.Gray
        ElseIf Me.reportSelected = 7 Then
            Me.btn_report_discount_r.BackColor = Color.Gray
        ElseIf Me.reportSelected = 8 Then
            Me.btn_report_driver.BackColor = Color.Gray
        ElseIf Me.reportSelected = 9 Then
            Me.btn_report_hour.BackColor = Color.Gray
        ElseIf Me.reportSelected = 10 Then
            Me.btn_report_owner.BackColor = Color.Gray
        ElseIf Me.reportSelected = 11 Then
            Me.btn_report_customers.BackColor = Color.Gray
        ElseIf Me.reportSelected = 12 Then
            Me.btn_report_vouchers.BackColor = Color.Gray
        ElseIf Me.reportSelected = 13 Then
            Me.btn_report_deleted.BackColor = Color.Gray
        ElseIf Me.reportSelected = 14 Then
            Me.btn_report_payment_type.BackColor = Color.Gray
        ElseIf Me.reportSelected = 15 Then
            Me.btn_report_wages.BackColor = Color.Gray
        ElseIf Me.reportSelected = 16 Then
            Me.btn_report_daybyday.BackColor = Color.Gray
        ElseIf Me.reportSelected = 17 Then
            Me.btn_report_loyalty.BackColor = Color.Gray
        ElseIf Me.reportSelected = 18 Then
            Me.btn_report_transactions.BackColor = Color.Gray
        End If
        ' The resulting table is as follows. PDF is enabled only for codes 1 to 4. Excel is
        ' enabled for 1, 2, 3, 4, 11, 13, 16, 17 and 18. The receipt button is enabled for 5
        ' through 16. Each enabled pair here must have a matching branch in the handler it
        ' unlocks.
        If Me.reportSelected = 1 Then
            Me.bt_export_pdf.Enabled = True
            Me.bt_export_excel.Enabled = True
            Me.bt_export_r.Enabled = False
        ElseIf Me.reportSelected = 2 Then
            Me.bt_export_pdf.Enabled = True
            Me.bt_export_excel.Enabled = True
            Me.bt_export_r.Enabled = False
        ElseIf Me.reportSelected = 3 Then
            Me.bt_export_pdf.Enabled = True
            Me.bt_export_excel.Enabled = True
            Me.bt_export_r.Enabled = False
        ElseIf Me.reportSelected = 4 Then
            Me.bt_export_pdf.Enabled = True
            Me.bt_export_excel.Enabled = True
            Me.bt_export_r.Enabled = False
        ElseIf Me.reportSelected = 5 Then
            Me.bt_export_pdf.Enabled = False
            Me.bt_export_excel.Enabled = False
            Me.bt_export_r.Enabled = True
        ElseIf Me.reportSelected = 6 Then
            Me.bt_export_pdf.Enabled = False
            Me.bt_export_excel.Enabled = False
            Me.bt_export_r.Enabled = True
        ElseIf Me.reportSelected = 7 Then
            Me.bt_export_pdf.Enabled = False
            Me.bt_export_excel.Enabled = False
            Me.bt_export_r.Enabled = True
        ElseIf Me.reportSelected = 8 Then
            Me.bt_export_pdf.Enabled = False
            Me.bt_export_excel.Enabled = False
            Me.bt_export_r.Enabled = True
        ElseIf Me.reportSelected = 9 Then
            Me.bt_export_pdf.Enabled = False
            Me.bt_export_excel.Enabled = False
            Me.bt_export_r.Enabled = True
        ElseIf Me.reportSelected = 10 Then
            Me.bt_export_pdf.Enabled = False
            Me.bt_export_excel.Enabled = False
            Me.bt_export_r.Enabled = True
        ElseIf Me.reportSelected = 11 Then
            ' Customers, code 11, enables both Excel and receipt output. Each of those handlers
            ' has its own code-11 branch with a different query.
            Me.bt_export_pdf.Enabled = False
            Me.bt_export_excel.Enabled = True
            Me.bt_export_r.Enabled = True
        ElseIf Me.reportSelected = 12 Then
            Me.bt_export_pdf.Enabled = False
            Me.bt_export_excel.Enabled = False
            Me.bt_export_r.Enabled = True
        ElseIf Me.reportSelected = 13 Then
            ' Deleted orders, code 13, gets Excel and receipt output, and so does day-by-day, code
            ' 16. Each goes through a different query in each handler.
            Me.bt_export_pdf.Enabled = False
            Me.bt_export_excel.Enabled = True
            Me.bt_export_r.Enabled = True
        ElseIf Me.reportSelected = 14 Then
            Me.bt_export_pdf.Enabled = False
            Me.bt_export_excel.Enabled = False
            Me.bt_export_r.Enabled = True
        ElseIf Me.reportSelected = 15 Then
            Me.bt_export_pdf.Enabled = False
            Me.bt_export_excel.Enabled = False
            Me.bt_export_r.Enabled = True
        ElseIf Me.reportSelected = 16 Then
            Me.bt_export_pdf.Enabled = False
            Me.bt_export_excel.Enabled = True
            Me.bt_export_r.Enabled = True
        ElseIf Me.reportSelected = 17 Then
            ' Loyalty and transactions, codes 17 and 18, can only be exported to Excel. Neither
            ' the PDF handler nor the receipt handler has a branch for them.
            Me.bt_export_pdf.Enabled = False
            Me.bt_export_excel.Enabled = True
            Me.bt_export_r.Enabled = False
        ElseIf Me.reportSelected = 18 Then
            Me.bt_export_pdf.Enabled = False
            Me.bt_export_excel.Enabled = True
            Me.bt_export_r.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Opens a printController view for codes 1 to 4. Any other code still runs the password check
    ''' and builds the date strings, then falls through all branches without showing anything.
    ''' </summary>
    Private Sub bt_export_pdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_export_pdf.Click
        Dim passReport As String = ""
        ' Only the product report (code 1) asks for a category. The picker opens before any
        ' password prompt. The chosen t_cat is read from the picker's default instance after
        ' ShowDialog returns. An empty t_cat means no category filter, as the branch below shows.
        If Me.reportSelected = 1 Then
            frmSelectReportCategory.ShowDialog()
            passReport = frmSelectReportCategory.t_cat
        End If

        Try
            ' Only a from date equal to the current date counts as today and skips the password.
            ' Any other from date needs the admin
            ' password, unless the configured report password equals the literal below. A from
            ' date that CDate cannot parse lands in the Catch and ends the click silently.
            If Not (CDate(Me.dateFrom.Text).Date = Now.Date) Then
                'if password dosent cahnged 
                If Not Common.Constants.reportPassword = "54321" Then
                    ' The admin prompt is a modal dialog, and its thePass value is read only after
                    ' it closes. Any text other than the configured password ends the click with
                    ' no message.
                    Dim passEntered As String = ""
                    frmAdminPassBack.ShowDialog()
                    passEntered = frmAdminPassBack.thePass
                    If Not passEntered = Common.Constants.reportPassword Then
                        Exit Sub
                    End If
                End If
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        ' These objects are created fresh on each click. Nothing in this form keeps query results
        ' between clicks.
        Dim thePrintingDao As New DAO.Printing.printDAOImpl
        Dim theSalesReportList As List(Of DTO.Printing.printSalesReportDTO) = New List(Of DTO.Printing.printSalesReportDTO)
        Dim theSimply As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl()
        ' getSQLDate runs the given T-SQL against the server. Its result picks the order in which
        ' day and month are written into the date strings sent to the queries.
        Dim globalNZDate As Integer = theSimply.getSQLDate("DECLARE @dt DATETIME SET @dt = '1/31/2011' SELECT @dt as test")

        'Will be the format needed in the SQL select statement.
        Dim theFrom As String = ""
        Dim theTo As String = ""

        'Next two lines will give you the raw date selected in calander.
        'Not considering the numerous date formations, we can solve this by -
        'using 1 for US format and anything else [2] for format List(1)/List(0)/List(2).

        Dim preFrom As Date = CDate(Me.dateFrom.Text)
        ' These CDate calls parse the picker text with the current culture. Unlike the check
        ' above, they are not inside a Try, so a text that cannot be parsed throws out of the
        ' handler.
        Dim preTo As Date = CDate(Me.dateUntil.Text)

        ' A result of 1 writes month first, and anything else writes day first. For example, day 5
        ' of month 3 becomes 3/5 followed by the year in the first case and 5/3 followed by the
        ' year in the second. The numbers are not zero-padded.
        If globalNZDate = 1 Then
            theFrom = Month(preFrom) & "/" & preFrom.Day & "/" & Year(preFrom)
            theTo = Month(preTo) & "/" & preTo.Day & "/" & Year(preTo)
        Else
            theFrom = preFrom.Day & "/" & Month(preFrom) & "/" & Year(preFrom)
            theTo = preTo.Day & "/" & Month(preTo) & "/" & Year(preTo)
        End If

        ' These defaults never reach a query. Each combo text falls into exactly one of the four
        ' branches below, so both strings are always overwritten.
        Dim theTimeFrom As String = " 00:00:01 AM"
        Dim theTimeTo As String = " 11:59:59 PM"

        ' The 24-hour picker value is turned into 12-hour text with an AM or PM suffix. Hour 9
        ' with minute 05 gives 9:05:01 AM, hour 12 gives 12:05:01 PM, and hour 15 gives 3:05:01
        ' PM. Hour 24 ignores the minute and becomes 11:59:59 PM. Hour text copied below 12 is
        ' used exactly as shown in the combo.
        If CDbl(Me.cboHr1.Text) < 12 Then
            theTimeFrom = Me.cboHr1.Text & ":" & Me.cboMin1.Text & ":01 AM"
        ElseIf CDbl(Me.cboHr1.Text) = 12 Then
            theTimeFrom = "12:" & Me.cboMin1.Text & ":01 PM"
        ElseIf CDbl(Me.cboHr1.Text) = 24 Then
            theTimeFrom = "11:59:59 PM"
        Else
            theTimeFrom = CDbl(Me.cboHr1.Text) - 12 & ":" & Me.cboMin1.Text & ":01 PM"
        End If

        ' The end time uses :59 seconds and the start uses :01. For example, hour 17 with minute
        ' 45 gives 5:45:59 PM. A to-hour of 24 gives 11:59:59 PM whatever minute is chosen.
        If CDbl(Me.cboHr2.Text) < 12 Then
            theTimeTo = Me.cboHr2.Text & ":" & Me.cboMin2.Text & ":59 AM"
        ElseIf CDbl(Me.cboHr2.Text) = 12 Then
            theTimeTo = "12:" & Me.cboMin2.Text & ":59 PM"
        ElseIf CDbl(Me.cboHr2.Text) = 24 Then
            theTimeTo = "11:59:59 PM"
        Else
            theTimeTo = CDbl(Me.cboHr2.Text) - 12 & ":" & Me.cboMin2.Text & ":59 PM"
        End If

        ' Each query receives date and time joined by a space. For example, this gives 3/5 plus
        ' the year, then a space, then 9:05:01 AM.
        If Me.reportSelected = 1 Or Me.reportSelected = 2 Then
            'Main DB querry for product/staff report (both are the same and getting identical DTOs)
            If Not passReport = "" Then
                ' reportSelected - 1 passes 0 for the product report and 1 for the staff report.
                ' passReport is only ever filled for code 1, so the staff report always takes the
                ' printSalesReport path.
                theSalesReportList = thePrintingDao.printSalesReportByCategory(theFrom & " " & theTimeFrom, theTo & " " & theTimeTo, Me.reportSelected - 1, passReport)
            Else
                theSalesReportList = thePrintingDao.printSalesReport(theFrom & " " & theTimeFrom, theTo & " " & theTimeTo, Me.reportSelected - 1)
            End If
            printController.saleDTO = theSalesReportList
            ' formNumber and the DTO list are assigned before ShowDialog so they are in place when
            ' the view opens. Sales and category reports share form 5, and payment type uses form
            ' 10.
            printController.formNumber = 5
            printController.ShowDialog()
        ElseIf Me.reportSelected = 3 Then
            'Make new call to Print table for PAYMENT TYPE !! (created a new table, to deflect either payment method or order type.)
            Dim thePaymentReportList As List(Of DTO.Printing.printPaymentTypeReportDTO) = New List(Of DTO.Printing.printPaymentTypeReportDTO)
            thePaymentReportList = thePrintingDao.printPaymentTypeReport(theFrom & " " & theTimeFrom, theTo & " " & theTimeTo)
            printController.formNumber = 10
            printController.paymentTypeDTO = thePaymentReportList
            printController.ShowDialog()
        ElseIf Me.reportSelected = 4 Then
            'Category Sales Report! // category Sales Report print all!!
            theSalesReportList = thePrintingDao.printSalesReportByCategory(theFrom & " " & theTimeFrom, theTo & " " & theTimeTo)
            printController.formNumber = 5
            printController.saleDTO = theSalesReportList
            printController.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Excel output. Each branch copies query rows into a list, binds it to the hidden dgSales
    ''' grid, and passes the grid to clsExcelReport.openExcelReport. Codes 4 and 3 return early. The
    ''' remaining codes are separate If blocks, but only the one matching reportSelected runs.
    ''' Unlike the PDF handler, no category picker is shown for the product report.
    ''' </summary>
    Private Sub bt_export_excel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_export_excel.Click
        Dim passEntered As String = ""
        Try
            ' This is the same date and password check as the PDF export. A from date that cannot
            ' be parsed ends the click silently here too.
            If Not (CDate(Me.dateFrom.Text).Date = Now.Date) Then
                'if password doesnt cahnged 
                If Not Common.Constants.reportPassword = "54321" Then
                    passEntered = ""
                    frmAdminPassBack.ShowDialog()
                    passEntered = frmAdminPassBack.thePass
                    If Not passEntered = Common.Constants.reportPassword Then
                        Exit Sub
                    End If
                End If
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        Dim thePrintingDao As New DAO.Printing.printDAOImpl
        Dim theSalesReportList As List(Of DTO.Printing.printSalesReportDTO) = New List(Of DTO.Printing.printSalesReportDTO)
        Dim theSimply As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl()
        Dim globalNZDate As Integer = theSimply.getSQLDate("DECLARE @dt DATETIME SET @dt = '1/31/2011' SELECT @dt as test")

        'Will be the format needed in the SQL select statement.
        Dim theFrom As String = ""
        Dim theTo As String = ""

        'Next two lines will give you the raw date selected in calander.
        'Not considering the numerous date formations, we can solve this by -
        'using 1 for US format and anything else [2] for format List(1)/List(0)/List(2).
        Dim preFrom As Date = CDate(Me.dateFrom.Text)
        Dim preTo As Date = CDate(Me.dateUntil.Text)

        If globalNZDate = 1 Then
            theFrom = Month(preFrom) & "/" & preFrom.Day & "/" & Year(preFrom)
            theTo = Month(preTo) & "/" & preTo.Day & "/" & Year(preTo)
        Else
            theFrom = preFrom.Day & "/" & Month(preFrom) & "/" & Year(preFrom)
            theTo = preTo.Day & "/" & Month(preTo) & "/" & Year(preTo)
        End If

        Dim theTimeFrom As String = " 00:00:01 AM"
        Dim theTimeTo As String = " 11:59:59 PM"

        If CDbl(Me.cboHr1.Text) < 12 Then
            theTimeFrom = Me.cboHr1.Text & ":" & Me.cboMin1.Text & ":01 AM"
        ElseIf CDbl(Me.cboHr1.Text) = 12 Then
            theTimeFrom = "12:" & Me.cboMin1.Text & ":01 PM"
        ElseIf CDbl(Me.cboHr1.Text) = 24 Then
            theTimeFrom = "11:59:59 PM"
        Else
            theTimeFrom = CDbl(Me.cboHr1.Text) - 12 & ":" & Me.cboMin1.Text & ":01 PM"
        End If

        If CDbl(Me.cboHr2.Text) < 12 Then
            theTimeTo = Me.cboHr2.Text & ":" & Me.cboMin2.Text & ":59 AM"
        ElseIf CDbl(Me.cboHr2.Text) = 12 Then
            theTimeTo = "12:" & Me.cboMin2.Text & ":59 PM"
        ElseIf CDbl(Me.cboHr2.Text) = 24 Then
            theTimeTo = "11:59:59 PM"
        Else
            theTimeTo = CDbl(Me.cboHr2.Text) - 12 & ":" & Me.cboMin2.Text & ":59 PM"
        End If

        ' Category report to Excel. The query is the same as the PDF category branch, but rows are
        ' copied into salesReportCategoryDTO objects with only five of their fields.
        If Me.reportSelected = 4 Then
            'Category Sales Report! // category Sales Report print all!!
            theSalesReportList = thePrintingDao.printSalesReportByCategory(theFrom & " " & theTimeFrom, theTo & " " & theTimeTo)

            ' The grid is bound to the Excel DTO type, not the printing DTO. The Excel DTO's
            ' properties therefore decide which values the grid holds for export.
            Dim theExportToListY As List(Of DTO.Excel.salesReportCategoryDTO) = New List(Of DTO.Excel.salesReportCategoryDTO)
            For i As Integer = 0 To theSalesReportList.Count - 1
                Dim theCurrentItem As New DTO.Excel.salesReportCategoryDTO
                theCurrentItem.GST = theSalesReportList(i).t_gstProperty
                theCurrentItem.Product = theSalesReportList(i).t_productProperty
                theCurrentItem.Profit = theSalesReportList(i).t_profitProperty
                theCurrentItem.Quantity = theSalesReportList(i).t_quantityProperty
                theCurrentItem.Value = theSalesReportList(i).t_valueProperty
                theExportToListY.Add(theCurrentItem)
            Next
            Dim theExcelReportY As New clsExcelReport
            Try
                ' dgSales is a hidden 24x22 grid. It exists only to hold the DataSource that
                ' openExcelReport reads. A failure while exporting is shown to the user.
                Me.dgSales.DataSource = theExportToListY
                theExcelReportY.openExcelReport(dgSales, False, True)
            Catch ex As Exception
                MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try


            ' Returns straight away after the export. The later branches test other codes and
            ' would not match 4 anyway.
            Exit Sub
        End If

        ' In payment-type rows, t_productProperty carries the payment type name and
        ' t_valueProperty carries its total. Only those two fields are exported.
        If Me.reportSelected = 3 Then
            'Make new call to Print table for PAYMENT TYPE !! (created a new table, to deflect either payment method or order type.)
            Dim thePaymentReportList As List(Of DTO.Printing.printPaymentTypeReportDTO) = New List(Of DTO.Printing.printPaymentTypeReportDTO)
            thePaymentReportList = thePrintingDao.printPaymentTypeReport(theFrom & " " & theTimeFrom, theTo & " " & theTimeTo)

            Dim theExportToListY As List(Of DTO.Excel.paymentReportDTO) = New List(Of DTO.Excel.paymentReportDTO)

            For i As Integer = 0 To thePaymentReportList.Count - 1
                Dim theCurrentItem As New DTO.Excel.paymentReportDTO
                theCurrentItem.Payment_Type = thePaymentReportList(i).t_productProperty
                theCurrentItem.Total = thePaymentReportList(i).t_valueProperty
                theExportToListY.Add(theCurrentItem)
            Next

            Dim theExcelReportY As New clsExcelReport
            Try
                Me.dgSales.DataSource = theExportToListY
                theExcelReportY.openExcelReport(dgSales, False, True)
            Catch ex As Exception
                MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            Exit Sub
        End If

        'Main DB querry for product/staff report (both are the same and getting identical DTOs)
        If Me.reportSelected = 1 Or Me.reportSelected = 2 Then
            ' Product and staff reports query without a category here. Mode 0 is product and 1 is
            ' staff, as in the PDF export.
            theSalesReportList = thePrintingDao.printSalesReport(theFrom & " " & theTimeFrom, theTo & " " & theTimeTo, Me.reportSelected - 1)


            Dim theExportToListY As List(Of DTO.Excel.salesReportDTO) = New List(Of DTO.Excel.salesReportDTO)

            For i As Integer = 0 To theSalesReportList.Count - 1
                Dim theCurrentItem As New DTO.Excel.salesReportDTO()
                theCurrentItem.GST = theSalesReportList(i).t_gstProperty
                theCurrentItem.Product = theSalesReportList(i).t_productProperty
                ' Profit is stored as text with a leading dollar sign. Gross_Sales is converted
                ' with CDbl, and that conversion throws out of the handler on non-numeric text
                ' because it is outside any Try.
                theCurrentItem.Profit = "$" & theSalesReportList(i).t_profitProperty
                theCurrentItem.Quantity = theSalesReportList(i).t_quantityProperty
                theCurrentItem.Gross_Sales = CDbl(theSalesReportList(i).t_valueProperty)
                theCurrentItem.Average_Sale = theSalesReportList(i).t_avgSaleProperty
                theCurrentItem.Percentage_Sale = theSalesReportList(i).t_perSaleProperty
                theCurrentItem.Average_Profit = theSalesReportList(i).t_avgProfitProperty
                theCurrentItem.Percentage_Profit = theSalesReportList(i).t_perProfitProperty
                theCurrentItem.Discount = theSalesReportList(i).t_discountProperty

                'On Mass changing NaN to zeros
                If theCurrentItem.Average_Sale = "NaN" Then
                    ' A value of "NaN" is replaced by zero formatted with {0:C}, so the text
                    ' follows the current culture's currency format. The percentage columns get
                    ' the literal 0.0% instead. In VB, comparing a Nothing string with "NaN" using
                    ' = gives False rather than throwing, so Nothing values pass these checks and
                    ' are handled below.
                    theCurrentItem.Average_Sale = String.Format("{0:C}", 0)
                End If
                If theCurrentItem.Average_Profit = "NaN" Then
                    theCurrentItem.Average_Profit = String.Format("{0:C}", 0)
                End If

                If theCurrentItem.Percentage_Sale = "NaN" Then
                    theCurrentItem.Percentage_Sale = "0.0%"
                End If

                If theCurrentItem.Percentage_Profit = "NaN" Then
                    theCurrentItem.Percentage_Profit = "0.0%"
                End If

                If theCurrentItem.Average_Sale = 0 Then
                    theCurrentItem.Average_Sale = 0.0
                End If

                If theCurrentItem.Average_Profit = 0 Then
                    theCurrentItem.Average_Profit = 0.0
                End If

                ' Percentages still Nothing after the NaN checks become 0.0%, so the exported
                ' percentage cells are never empty.
                If theCurrentItem.Percentage_Sale Is Nothing Then
                    theCurrentItem.Percentage_Sale = "0.0%"
                End If

                If theCurrentItem.Percentage_Profit Is Nothing Then
                    theCurrentItem.Percentage_Profit = "0.0%"
                End If

                theExportToListY.Add(theCurrentItem)
            Next

            Dim theExcelReportY As New clsExcelReport
            Try
                Me.dgSales.DataSource = theExportToListY
                theExcelReportY.openExcelReport(dgSales, False, True)
            Catch ex As Exception
                MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If

        ' The customer sales query for code 11 takes the same from and to strings.
        If Me.reportSelected = 11 Then
            Dim theCustomersList As List(Of DTO.Printing.printCustomerSalesReportDTO) = New List(Of DTO.Printing.printCustomerSalesReportDTO)
            theCustomersList = thePrintingDao.printCustomerSalesReport(theFrom & " " & theTimeFrom, theTo & " " & theTimeTo)
            ' Reuse class to export Customers List

            Dim theExportToListY As List(Of DTO.Printing.printCustomerSalesReportDTO) = New List(Of DTO.Printing.printCustomerSalesReportDTO)
            For i As Integer = 0 To theSalesReportList.Count - 1
                Dim theCurrentItem As New DTO.Printing.printCustomerSalesReportDTO()
                theCurrentItem.Name = theCustomersList(i).Name
                theCurrentItem.Surname = theCustomersList(i).Surname
                theCurrentItem.Email = theCustomersList(i).Email
                theCurrentItem.Phone = theCustomersList(i).Phone
                theCurrentItem.Mobile = theCustomersList(i).Mobile
                theCurrentItem.Total = theCustomersList(i).Total
                theExportToListY.Add(theCurrentItem)
            Next


            Dim theExcelReportY As New clsExcelReport
            Try
                ' The grid is bound to the list exactly as the customer query returned it.
                Me.dgSales.DataSource = theCustomersList
                theExcelReportY.openExcelReport(dgSales, False, True)
            Catch ex As Exception
                MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

        If Me.reportSelected = 13 Then
            ' The deleted-orders query returns printSalesReportDTO rows whose fields hold order
            ' data, not sales figures.
            theSalesReportList = thePrintingDao.printDeletedOrders(theFrom & " " & theTimeFrom, theTo & " " & theTimeTo)

            Dim theExportToListY As List(Of DTO.Order.deletedOrdersExcelDTO) = New List(Of DTO.Order.deletedOrdersExcelDTO)
            For i As Integer = 0 To theSalesReportList.Count - 1
                Dim theCurrentItem As New DTO.Order.deletedOrdersExcelDTO()
                ' Fields are reused with other meanings. t_profit_totalProperty holds the order
                ' ID, t_productProperty the staff member, PrintingStringProperty the order total,
                ' and CreatedByProperty the reason. These exported columns use different source
                ' fields than the receipt version in printOnReceipt_DeletedOrders.
                theCurrentItem.Order_ID = theSalesReportList(i).t_profit_totalProperty
                theCurrentItem.Staff = theSalesReportList(i).t_productProperty
                theCurrentItem.Order_Total = theSalesReportList(i).PrintingStringProperty
                theCurrentItem.Reason = theSalesReportList(i).CreatedByProperty

                theExportToListY.Add(theCurrentItem)
            Next

            Dim theExcelReportY As New clsExcelReport
            Try
                Me.dgSales.DataSource = theExportToListY
                theExcelReportY.openExcelReport(dgSales, False, True)
            Catch ex As Exception
                MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

        ' Day-by-day export. It ignores the time pickers and the from and to strings, and instead
        ' runs one printWeeklyReport query for each calendar day from the from date to the until
        ' date, both included.
        If Me.reportSelected = 16 Then
            ' Rebuilding from year, month and day drops any time part. Stepping back one day lets
            ' the loop add a day at the top of every pass, including the first.
            Dim theDate As New Date(Year(CDate(Me.dateFrom.Text)), Month(CDate(Me.dateFrom.Text)), CDate(Me.dateFrom.Text).Day)
            theDate = theDate.AddDays(-1)
            ' Days counts whole days between the two parsed dates. From day 10 to day 12 gives 2,
            ' so the loop runs for i = 0, 1 and 2 and queries days 10, 11 and 12. The same from
            ' and until date gives 0 and one pass.
            Dim theTimeSpan As TimeSpan = CDate(Me.dateUntil.Text) - CDate(Me.dateFrom.Text)
            ' An until date earlier than the from date gives a negative span. The user sees an
            ' error and nothing is exported.
            If theTimeSpan.Days < 0 Then
                frmError.lblError.Text = "Invalid dates, please select different dates!"
                frmError.ShowDialog()
                Exit Sub
            End If
            Dim tillWeeklyListing As List(Of DTO.Printing.printTillBalanceDTO) = New List(Of DTO.Printing.printTillBalanceDTO)
            Dim excelReportListing As List(Of DTO.Excel.salesByWeek) = New List(Of DTO.Excel.salesByWeek)

            Dim totalSalesPeriod As Double = 0

            'For each day selected in a MONTH DAY YEAR > MONTH DAY YEAR type of calander mode, 
            'call for weekly report to defect on exact day selected.
            For i As Integer = 0 To theTimeSpan.Days
                theDate = theDate.AddDays(1) 'always called from the 0 or 1st, so add one day later in code. (thats why set back to -1 day at start.)
                tillWeeklyListing = New List(Of DTO.Printing.printTillBalanceDTO)
                ' A fresh list is fetched for each day from that day's year, month and day.
                tillWeeklyListing = thePrintingDao.printWeeklyReport(Year(theDate), Month(theDate), theDate.Day)
                ' The first row is read without a count check, so the query must return at least
                ' one row for each day. A first row whose payment type contains the "No
                ' transactions for" text marks an empty day, and that day adds no rows.
                If Not tillWeeklyListing(0).PaymentTypeProperty.Contains("No transactions for") Then
                    'Loop through the items in the list 
                    For j As Integer = 0 To tillWeeklyListing.Count - 1
                        'First item of the day, grab the date for it.
                        If j = 0 Then
                            Dim theCurrentItem As New DTO.Excel.salesByWeek()
                            ' Only the first row of each day carries CashDrawerProperty as the
                            ' date. Later rows for the same day leave Report_Date blank, so each
                            ' date appears once above its payment types. Amounts are formatted as
                            ' currency text.
                            theCurrentItem.Report_Date = tillWeeklyListing(j).CashDrawerProperty
                            theCurrentItem.Payment_Type = tillWeeklyListing(j).PaymentTypeProperty
                            theCurrentItem.Amount_Expected = String.Format("{0:C}", tillWeeklyListing(j).ExpectedProperty)
                            excelReportListing.Add(theCurrentItem)
                        Else
                            Dim theCurrentItem As New DTO.Excel.salesByWeek()
                            theCurrentItem.Report_Date = ""
                            theCurrentItem.Payment_Type = tillWeeklyListing(j).PaymentTypeProperty
                            theCurrentItem.Amount_Expected = String.Format("{0:C}", tillWeeklyListing(j).ExpectedProperty)
                            excelReportListing.Add(theCurrentItem)
                        End If

                        totalSalesPeriod += CDbl(tillWeeklyListing(j).ExpectedProperty)
                    Next
                End If
            Next

            Dim theExcelReportY As New clsExcelReport
            Try
                Me.dgSales.DataSource = excelReportListing
                theExcelReportY.openExcelReport(dgSales, False, True)
            Catch ex As Exception
                MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If
        ' Loyalty export. Two queries over the same window are merged into one list of
        ' printCustomerLoyaltyReportDTO rows, and each row is copied field by field into a new
        ' object.
        If Me.reportSelected = 17 Then
            Dim theSalesListPoints As List(Of DTO.Printing.printCustomerLoyaltyReportDTO) = New List(Of DTO.Printing.printCustomerLoyaltyReportDTO)
            theSalesListPoints = thePrintingDao.printCustomerLoyaltyReport_1(theFrom & " " & theTimeFrom, theTo & " " & theTimeTo)
            Dim theSalesListkeywords As List(Of DTO.Printing.printCustomerLoyaltyReportDTO) = New List(Of DTO.Printing.printCustomerLoyaltyReportDTO)
            theSalesListkeywords = thePrintingDao.printCustomerLoyaltyReport_2(theFrom & " " & theTimeFrom, theTo & " " & theTimeTo)
            Dim theConsolidate As List(Of DTO.Printing.printCustomerLoyaltyReportDTO) = New List(Of DTO.Printing.printCustomerLoyaltyReportDTO)

            For i As Integer = 0 To theSalesListPoints.Count - 1
                Dim theCurrentLoyal As New DTO.Printing.printCustomerLoyaltyReportDTO
                theCurrentLoyal.Invoice = theSalesListPoints(i).Invoice
                theCurrentLoyal.Customer_ID = theSalesListPoints(i).Customer_ID
                theCurrentLoyal.Customer = theSalesListPoints(i).Customer
                theCurrentLoyal.Date_ = theSalesListPoints(i).Date_
                theCurrentLoyal.Action = theSalesListPoints(i).Action
                theCurrentLoyal.Amount = theSalesListPoints(i).Amount
                theConsolidate.Add(theCurrentLoyal)
            Next

            For j As Integer = 0 To theSalesListkeywords.Count - 1
                Dim theCurrentLoyal As New DTO.Printing.printCustomerLoyaltyReportDTO
                theCurrentLoyal.Invoice = theSalesListkeywords(j).Invoice
                theCurrentLoyal.Customer_ID = theSalesListkeywords(j).Customer_ID
                theCurrentLoyal.Customer = theSalesListkeywords(j).Customer
                theCurrentLoyal.Date_ = theSalesListkeywords(j).Date_
                theCurrentLoyal.Action = theSalesListkeywords(j).Action
                theCurrentLoyal.Amount = theSalesListkeywords(j).Amount
                theConsolidate.Add(theCurrentLoyal)
            Next

            ' Sorting runs after both lists are appended, so rows from the two queries are mixed
            ' into one order with the sortLoyalty comparer built for "Invoice". List.Sort is not
            ' stable, so rows the comparer treats as equal may come out in any order.
            theConsolidate.Sort(New sortLoyalty("Invoice"))

            Dim theExcelReportY As New clsExcelReport
            Try
                Me.dgSales.DataSource = theConsolidate
                theExcelReportY.openExcelReport(dgSales, False, True)
            Catch ex As Exception
                MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

        If Me.reportSelected = 18 Then
            Dim theTransactionsListPoints As List(Of DTO.Order.allTransactionsExcelDTO) = New List(Of DTO.Order.allTransactionsExcelDTO)
            ' printAllTransactions returns allTransactionsExcelDTO rows directly, so no copying
            ' step is needed before binding.
            theTransactionsListPoints = thePrintingDao.printAllTransactions(theFrom & " " & theTimeFrom, theTo & " " & theTimeTo)

            Dim theExcelReportY As New clsExcelReport
            Try
                Me.dgSales.DataSource = theTransactionsListPoints
                theExcelReportY.openExcelReport(dgSales, False, True)
            Catch ex As Exception
                MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Receipt-style output for codes 5 to 16. Most branches fetch printSalesReportDTO rows and
    ''' pass them to a printOnReceipt_ helper, which formats text and shows printController form 8.
    ''' The wages and day-by-day branches build their text list elsewhere and open printController
    ''' themselves.
    ''' </summary>
    Private Sub bt_export_r_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_export_r.Click
        Dim passReport As String = ""
        ' Only the product receipt (code 5) asks for a category, and it does so before the
        ' password prompt, as in the PDF handler.
        If Me.reportSelected = 5 Then
            frmSelectReportCategory.ShowDialog()
            passReport = frmSelectReportCategory.t_cat
        End If

        Try
            ' This is the same date and password check as the other two exports.
            If Not (CDate(Me.dateFrom.Text).Date = Now.Date) Then
                'if password dosent cahnged 
                If Not Common.Constants.reportPassword = "54321" Then
                    Dim passEntered As String = ""
                    frmAdminPassBack.ShowDialog()
                    passEntered = frmAdminPassBack.thePass
                    If Not passEntered = Common.Constants.reportPassword Then
                        Exit Sub
                    End If
                End If
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        ' Here the time strings are built before the date strings. The two do not depend on each
        ' other, so the order has no effect.
        Dim theTimeFrom As String = " 00:00:01 AM"
        Dim theTimeTo As String = " 11:59:59 PM"
        If CDbl(Me.cboHr1.Text) < 12 Then
            theTimeFrom = Me.cboHr1.Text & ":" & Me.cboMin1.Text & ":01 AM"
        ElseIf CDbl(Me.cboHr1.Text) = 12 Then
            theTimeFrom = "12:" & Me.cboMin1.Text & ":01 PM"
        ElseIf CDbl(Me.cboHr1.Text) = 24 Then
            theTimeFrom = "11:59:59 PM"
        Else
            theTimeFrom = CDbl(Me.cboHr1.Text) - 12 & ":" & Me.cboMin1.Text & ":01 PM"
        End If
        If CDbl(Me.cboHr2.Text) < 12 Then
            theTimeTo = Me.cboHr2.Text & ":" & Me.cboMin2.Text & ":59 AM"
        ElseIf CDbl(Me.cboHr2.Text) = 12 Then
            theTimeTo = "12:" & Me.cboMin2.Text & ":59 PM"
        ElseIf CDbl(Me.cboHr2.Text) = 24 Then
            theTimeTo = "11:59:59 PM"
        Else
            theTimeTo = CDbl(Me.cboHr2.Text) - 12 & ":" & Me.cboMin2.Text & ":59 PM"
        End If

        Dim thePrintingDao As New DAO.Printing.printDAOImpl
        Dim theSalesReportList As List(Of DTO.Printing.printSalesReportDTO) = New List(Of DTO.Printing.printSalesReportDTO)
        Dim theSimply As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl()
        Dim globalNZDate As Integer = theSimply.getSQLDate("DECLARE @dt DATETIME SET @dt = '1/31/2011' SELECT @dt as test")

        Dim theFrom As String = ""
        Dim theTo As String = ""

        Dim preFrom As Date = CDate(Me.dateFrom.Text)
        Dim preTo As Date = CDate(Me.dateUntil.Text)
        If globalNZDate = 1 Then
            theFrom = Month(preFrom) & "/" & preFrom.Day & "/" & Year(preFrom)
            theTo = Month(preTo) & "/" & preTo.Day & "/" & Year(preTo)
        Else
            theFrom = preFrom.Day & "/" & Month(preFrom) & "/" & Year(preFrom)
            theTo = preTo.Day & "/" & Month(preTo) & "/" & Year(preTo)
        End If

        ' Product receipt. Mode 0 is passed as for the product PDF report. A non-empty category
        ' switches to printSalesReportByCategory.
        If Me.reportSelected = 5 Then
            If Not passReport = "" Then
                theSalesReportList = thePrintingDao.printSalesReportByCategory(theFrom & " " & theTimeFrom, theTo & " " & theTimeTo, 0, passReport)
            Else
                theSalesReportList = thePrintingDao.printSalesReport(theFrom & " " & theTimeFrom, theTo & " " & theTimeTo, 0)
            End If
            printOnReceipt_Sales(theSalesReportList)
        ElseIf Me.reportSelected = 6 Then
            'category Sales Report!
            theSalesReportList = thePrintingDao.printSalesReportByCategory(theFrom & " " & theTimeFrom, theTo & " " & theTimeTo)
            ' printOnReceipt_Category reads row 0 for its header and totals, so an empty result
            ' ends in its generic error dialog.
            printOnReceipt_Category(theSalesReportList)
        ElseIf Me.reportSelected = 7 Then
            'Staff Discount Note report, huge desicion [previous was deleting the keyword?]!
            Dim theDiscountNoteList As List(Of DTO.Printing.printStaffDiscountDTO) = New List(Of DTO.Printing.printStaffDiscountDTO)
            ' Discount notes come back as printStaffDiscountDTO rows, which have their own receipt
            ' layout.
            theDiscountNoteList = thePrintingDao.printDiscountNotes(theFrom & " " & theTimeFrom, theTo & " " & theTimeTo)
            'Direct call to new receipt format.
            printOnReceipt_Discount(theDiscountNoteList)
        ElseIf Me.reportSelected = 8 Then
            'Delivery driver report.. (staggered)
            theSalesReportList = thePrintingDao.printSalesReportByDriver(theFrom & " " & theTimeFrom, theTo & " " & theTimeTo)
            ' For driver and hour reports, an empty list shows nothing. A first row holding the
            ' "No data within selection" text shows that text, calls doResert so the user must
            ' pick the report again, and returns.
            If theSalesReportList.Count > 0 Then
                If theSalesReportList(0).t_productProperty = "No data within selection, try a different time frame?" Then
                    frmInformation.lblInformation.Text = "No data within selection, try a different time frame?"
                    frmInformation.ShowDialog()
                    Me.doResert()
                    Exit Sub
                End If
                printOnReceipt_Driver(theSalesReportList)
            End If
        ElseIf Me.reportSelected = 9 Then
            'Hour by hour report..
            theSalesReportList = thePrintingDao.printSalesReportByHour(theFrom & " " & theTimeFrom, theTo & " " & theTimeTo)
            If theSalesReportList.Count > 0 Then
                If theSalesReportList(0).t_productProperty = "No data within selection, try a different time frame?" Then
                    frmInformation.lblInformation.Text = "No data within selection, try a different time frame?"
                    frmInformation.ShowDialog()
                    Me.doResert()
                    Exit Sub
                End If
                printOnReceipt_Hour(theSalesReportList)
            End If
        ElseIf Me.reportSelected = 10 Then
            'Owners report..
            theSalesReportList = thePrintingDao.printSalesReportForOwner_1(theFrom & " " & theTimeFrom, theTo & " " & theTimeTo)
            ' Codes 10 to 14 check the same first-row text but show their own message instead and
            ' keep the current selection. An empty list prints nothing.
            If theSalesReportList.Count > 0 Then
                If theSalesReportList(0).t_productProperty = "No data within selection, try a different time frame?" Then
                    frmInformation.lblInformation.Text = "No line discount found within current timeframe!"
                    frmInformation.ShowDialog()
                Else
                    printOnReceipt_Owner1(theSalesReportList)
                End If
            End If
        ElseIf Me.reportSelected = 11 Then
            'customers reports.
            theSalesReportList = thePrintingDao.printSalesReportByCustomer(theFrom & " " & theTimeFrom, theTo & " " & theTimeTo)
            If theSalesReportList.Count > 0 Then
                If theSalesReportList(0).t_productProperty = "No data within selection, try a different time frame?" Then
                    frmInformation.lblInformation.Text = "No data discount found within current timeframe!"
                    frmInformation.ShowDialog()
                Else
                    printOnReceipt_Customers(theSalesReportList)
                End If
            End If
        ElseIf Me.reportSelected = 12 Then
            theSalesReportList = thePrintingDao.printSalesReportGiftVoucher(theFrom & " " & theTimeFrom, theTo & " " & theTimeTo)
            If theSalesReportList.Count > 0 Then
                If theSalesReportList(0).t_productProperty = "No data within selection, try a different time frame?" Then
                    frmInformation.lblInformation.Text = "No line discount found within current timeframe!"
                    frmInformation.ShowDialog()
                Else
                    printOnReceipt_GiftVoucher(theSalesReportList)
                End If
            End If
        ElseIf Me.reportSelected = 13 Then
            theSalesReportList = thePrintingDao.printDeletedOrders(theFrom & " " & theTimeFrom, theTo & " " & theTimeTo)
            If theSalesReportList.Count > 0 Then
                If theSalesReportList(0).t_productProperty = "No data within selection, try a different time frame?" Then
                    frmInformation.lblInformation.Text = "No line discount found within current timeframe!"
                    frmInformation.ShowDialog()
                Else
                    printOnReceipt_DeletedOrders(theSalesReportList)
                End If
            End If
        ElseIf Me.reportSelected = 14 Then
            theSalesReportList = thePrintingDao.printPaymentType(theFrom & " " & theTimeFrom, theTo & " " & theTimeTo)
            If theSalesReportList.Count > 0 Then
                If theSalesReportList(0).t_productProperty = "No data within selection, try a different time frame?" Then
                    frmInformation.lblInformation.Text = "No data found within current timeframe!"
                    frmInformation.ShowDialog()
                Else
                    printOnReceipt_PaymentType(theSalesReportList)
                End If
            End If
        ElseIf Me.reportSelected = 15 Then
            'Specific report for Tills team. Get first few lines for wages result
            Dim tillwagesList As List(Of String) = New List(Of String)
            ' The wages function runs its own printTillWages query from the two date-time strings.
            ' The list passed as its first argument is the empty one created above and is not
            ' read.
            tillwagesList = printOnReceipt_TillWages(theSalesReportList, theFrom & " " & theTimeFrom, theTo & " " & theTimeTo)
            ' formNumber 8 is the view every receipt-style report in this form uses, with
            ' receiptToPrintTill holding the lines.
            printController.receiptToPrintTill = tillwagesList
            printController.formNumber = 8
            printController.ShowDialog()
        ElseIf Me.reportSelected = 16 Then
            'Weekly Sales Report.
            'set the date first
            Dim theDate As New Date(Year(CDate(Me.dateFrom.Text)), Month(CDate(Me.dateFrom.Text)), CDate(Me.dateFrom.Text).Day)
            theDate = theDate.AddDays(-1)
            ' This is the same reversed-date check as the Excel day-by-day export, run before any
            ' query.
            Dim theTimeSpan As TimeSpan = CDate(Me.dateUntil.Text) - CDate(Me.dateFrom.Text)
            If theTimeSpan.Days < 0 Then
                frmError.lblError.Text = "Invalid dates, please select different dates!"
                frmError.ShowDialog()
                Exit Sub
            End If
            Dim tillWeeklyListing As List(Of String) = New List(Of String)
            'For each day selected in a MONTH DAY YEAR > MONTH DAY YEAR type of calander mode, 
            'call for weekly report to defect on exact day selected.
            tillWeeklyListing = Common.mainFunctions.printWeeklyReport(Year(CDate(Me.dateFrom.Text)), Month(CDate(Me.dateFrom.Text)), CDate(Me.dateFrom.Text).Day, Me.dateFrom.Text, Me.dateUntil.Text)
            printController.receiptToPrintTill = tillWeeklyListing
            printController.formNumber = 8
            printController.ShowDialog()
        End If
    End Sub


#Region "Receipt Printing Reporting"

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Receipt layout shared by every printOnReceipt_ helper. It adds two blank lines, a header
    ''' line, CreatedByProperty from row 0, a title and an underline, then one long string built
    ''' with "\r\n" markers. The helper reads row 0 directly, so an empty list throws
    ''' ArgumentOutOfRangeException into the Catch and shows the generic error.
    ''' </summary>
    Sub printOnReceipt_Sales(ByVal theDTO As List(Of DTO.Printing.printSalesReportDTO))
        Try
            'Format the list to print out.
            Dim printingList As List(Of String) = New List(Of String)
            printingList.Add("")
            printingList.Add("")

            ' This report alone puts the date range in the header instead of the business name. An
            ' empty from date falls back to today for both ends of the range.
            If Me.dateFrom.Text = "" Then
                printingList.Add(FormatDateTime(Now, DateFormat.LongDate) & " to " & FormatDateTime(Now, DateFormat.LongDate))
            Else
                printingList.Add(FormatDateTime(CDate(Me.dateFrom.Text), DateFormat.LongDate) & " to " & FormatDateTime(CDate(Me.dateUntil.Text), DateFormat.LongDate))
            End If
            printingList.Add(theDTO(0).CreatedByProperty)
            printingList.Add("Product Report")
            printingList.Add("==============")
            'Add product etc..
            Dim theOutPut As String = ""
            For i As Integer = 0 To theDTO.Count - 1
                'Dont show if nothing sold!
                If Me.dateFrom.Text = "" Then
                    ' Zero-quantity products are dropped only when the from date text is empty.
                    ' Otherwise every row is printed. A quantity that is not numeric throws into
                    ' the Catch.
                    If Not CDbl(theDTO(i).t_quantityProperty) = 0 Then
                        ' VB string literals have no escape sequences, so "\r\n" here is literal
                        ' backslash text, not a line break. Whatever renders receiptToPrintTill
                        ' must treat it as one. "- " prefixes are removed from product names.
                        theOutPut = theOutPut & theDTO(i).t_productProperty.Replace("- ", "") & "\r\n"
                        theOutPut = theOutPut & "Sold: " & theDTO(i).t_quantityProperty & ", GST: " & theDTO(i).t_gstProperty & ", Profit: " & theDTO(i).t_profitProperty & ", Gross Sales: " & theDTO(i).t_valueProperty & "\r\n\r\n"
                    End If
                Else
                    theOutPut = theOutPut & theDTO(i).t_productProperty.Replace("- ", "") & "\r\n"
                    theOutPut = theOutPut & "Sold: " & theDTO(i).t_quantityProperty & ", GST: " & theDTO(i).t_gstProperty & ", Profit: " & theDTO(i).t_profitProperty & ", Gross Sales: " & theDTO(i).t_valueProperty & "\r\n\r\n"
                End If
            Next

            ' Totals and the discount come from row 0 only. The query is expected to repeat the
            ' period totals on that row rather than the lines being summed here.
            theOutPut &= "Total Sold: " & theDTO(0).t_quantity_totalProperty & "\r\n"
            theOutPut &= "Total GST: " & theDTO(0).t_gst_totalProperty & "\r\n"
            theOutPut &= "Total Profit: " & theDTO(0).t_profit_totalProperty & "\r\n"
            theOutPut &= "Total Value: " & theDTO(0).t_value_totalProperty & "\r\n\r\n"

            theOutPut &= "Total Discount: " & theDTO(0).t_discountProperty & "\r\n"
            ' The run stamp uses a long weekday, a two-digit day, a short month and a four-digit
            ' year, then the 24-hour time in HH:mm form.
            theOutPut = theOutPut & "\r\nReport Run: " & Format(Now, "dddd, dd MMM yyyy") & " at " & Now.ToString("HH:mm")
            printingList.Add("")
            printingList.Add(theOutPut)
            ' The list is handed over before ShowDialog, and ShowDialog blocks until the view
            ' closes, so the next report cannot start meanwhile.
            printController.receiptToPrintTill = printingList
            printController.formNumber = 8
            printController.ShowDialog()
        Catch ex As Exception
            ' Any failure in building or showing the receipt lands here, including an empty list
            ' or a failed numeric conversion, and the same message is shown whatever the cause.
            frmError.lblError.Text = "An error has occured?" & vbCrLf & vbCrLf & "Probably date/time settings."
            frmError.ShowDialog()
        End Try
    End Sub

    ''' <summary>
    ''' Same layout as the sales receipt, but with the business name in the header, no zero-quantity
    ''' filter and no removal of "- " from names.
    ''' </summary>
    Sub printOnReceipt_Category(ByVal theDTO As List(Of DTO.Printing.printSalesReportDTO))
        Try
            'Format the list to print out.
            Dim printingList As List(Of String) = New List(Of String)
            printingList.Add("")
            printingList.Add("")
            printingList.Add(Common.Constants.invoiceDTO.t_businessNameProperty)
            printingList.Add(theDTO(0).CreatedByProperty)
            printingList.Add("Category Report")
            printingList.Add("===============")
            'Add product etc..
            Dim theOutPut As String = ""
            For i As Integer = 0 To theDTO.Count - 1
                theOutPut = theOutPut & theDTO(i).t_productProperty & "\r\n"
                theOutPut = theOutPut & "Sold: " & theDTO(i).t_quantityProperty & ", GST: " & theDTO(i).t_gstProperty & ", Profit: " & theDTO(i).t_profitProperty & ", Value: " & theDTO(i).t_valueProperty & "\r\n\r\n"
            Next
            theOutPut &= "Total Sold: " & theDTO(0).t_quantity_totalProperty & "\r\n"
            theOutPut &= "Total GST: " & theDTO(0).t_gst_totalProperty & "\r\n"
            theOutPut &= "Total Profit: " & theDTO(0).t_profit_totalProperty & "\r\n"
            theOutPut &= "Total Value: " & theDTO(0).t_value_totalProperty & "\r\n\r\n"

            theOutPut &= "Total Discount: " & theDTO(0).t_discountProperty & "\r\n"
            theOutPut = theOutPut & "\r\nReport Run: " & Format(Now, "dddd, dd MMM yyyy") & " at " & Now.ToString("HH:mm")
            printingList.Add("")
            printingList.Add(theOutPut)
            printController.receiptToPrintTill = printingList
            printController.formNumber = 8
            printController.ShowDialog()
        Catch ex As Exception
            frmError.lblError.Text = "An error has occured?" & vbCrLf & vbCrLf & "Probably date/time settings."
            frmError.ShowDialog()
        End Try
    End Sub

    ''' <summary>
    ''' Staff discount receipt. Each row prints staff, invoice number, discount and its note. The
    ''' grand total comes from row 0.
    ''' </summary>
    Sub printOnReceipt_Discount(ByVal theDTO As List(Of DTO.Printing.printStaffDiscountDTO))
        Try
            'Format the list to print out.
            Dim printingList As List(Of String) = New List(Of String)
            printingList.Add("")
            printingList.Add("")

            printingList.Add(Common.Constants.invoiceDTO.t_businessNameProperty)
            printingList.Add(theDTO(0).CreatedByProperty)
            printingList.Add("Staff Discount Report")
            printingList.Add("================")
            'Add product etc..
            Dim theOutPut As String = ""

            For i As Integer = 0 To theDTO.Count - 1
                'not impute empty lines, if no data.
                If theDTO.Count = 1 And theDTO(i).t_nameProperty = "No data within timeframe!" Then
                    theOutPut = "No records found. Try changing your timeframe?"
                Else
                    theOutPut = theOutPut & "Staff: " & theDTO(i).t_nameProperty & ", Inv #: " & theDTO(i).t_invProperty & ", Discount: " & theDTO(i).t_discountProperty & "\r\nDiscount Note: " & theDTO(i).t_noteProperty & "\r\n\r\n"
                End If
            Next

            theOutPut = theOutPut & "\r\n\r\nTOTAL DISCOUNT: " & theDTO(0).t_discount_totalProperty & "\r\n\r\n"
            theOutPut = theOutPut & "Report Run: " & Format(Now, "dddd, dd MMM yyyy") & " at " & Now.ToString("HH:mm")
            printingList.Add("")
            printingList.Add(theOutPut)
            printController.receiptToPrintTill = printingList
            printController.formNumber = 8
            printController.ShowDialog()
        Catch ex As Exception
            frmError.lblError.Text = "An error has occured?" & vbCrLf & vbCrLf & "Probably date/time settings."
            frmError.ShowDialog()
        End Try
    End Sub

    Sub printOnReceipt_Driver(ByVal theDTO As List(Of DTO.Printing.printSalesReportDTO))
        Try
            'Format the list to print out.
            Dim printingList As List(Of String) = New List(Of String)
            printingList.Add("")
            printingList.Add("")

            printingList.Add(Common.Constants.invoiceDTO.t_businessNameProperty)
            printingList.Add(theDTO(0).CreatedByProperty)
            printingList.Add("Driver Report")
            printingList.Add("==========")
            'Add product etc..
            Dim theOutPut As String = ""
            Dim theDoubleArray As Double
            ' In driver rows t_valueProperty is printed as the heading, t_productProperty as the
            ' order ID, t_quantityProperty as the order total, and t_paidProperty as the date.
            ' Only non-empty totals are summed. A non-numeric total throws into the Catch.
            For i As Integer = 0 To theDTO.Count - 1
                theOutPut = theOutPut & theDTO(i).t_valueProperty & "\r\n"
                theOutPut = theOutPut & "Order ID: " & theDTO(i).t_productProperty & ", Total: " & theDTO(i).t_quantityProperty & ", Date: " & theDTO(i).t_paidProperty & "\r\n\r\n"
                If Not theDTO(i).t_quantityProperty = "" Then
                    theDoubleArray += CDbl(theDTO(i).t_quantityProperty)
                End If
            Next
            ' Only the non-empty totals are added. Rows with totals 12.50, an empty total and 7.50
            ' give 20, printed with {0:C} in the current culture's currency format.
            theOutPut = theOutPut & "\r\nOrders Total: " & String.Format("{0:C}", CDbl(theDoubleArray)) & "\r\n"

            theOutPut = theOutPut & "\r\nReport Run: " & Format(Now, "dddd, dd MMM yyyy") & " at " & Now.ToString("HH:mm")
            printingList.Add("")
            printingList.Add(theOutPut)
            printController.receiptToPrintTill = printingList
            printController.formNumber = 8
            printController.ShowDialog()
        Catch ex As Exception
            frmError.lblError.Text = "An error has occured?" & vbCrLf & vbCrLf & "Probably date/time settings."
            frmError.ShowDialog()
        End Try
    End Sub

    Sub printOnReceipt_Hour(ByVal theDTO As List(Of DTO.Printing.printSalesReportDTO))
        Try
            'Format the list to print out.
            Dim printingList As List(Of String) = New List(Of String)
            printingList.Add("")
            printingList.Add("")

            printingList.Add(Common.Constants.invoiceDTO.t_businessNameProperty)
            printingList.Add(theDTO(0).CreatedByProperty)
            printingList.Add("Sales By Hour")
            printingList.Add("===========")
            'Add product etc..
            Dim theOutPut As String = ""
            Dim theDoubleArray As Double
            ' In hourly rows, t_productProperty is the hour label and t_valueProperty its amount.
            ' Each line reads label: amount, and non-empty amounts are summed for the Orders Total
            ' line.
            For i As Integer = 0 To theDTO.Count - 1
                theOutPut = theOutPut & theDTO(i).t_productProperty & ": " & theDTO(i).t_valueProperty & "\r\n"
                If Not theDTO(i).t_valueProperty = "" Then
                    theDoubleArray += CDbl(theDTO(i).t_valueProperty)
                End If
            Next
            theOutPut = theOutPut & "\r\nOrders Total: " & String.Format("{0:C}", CDbl(theDoubleArray)) & "\r\n"

            theOutPut = theOutPut & "\r\nReport Run: " & Format(Now, "dddd, dd MMM yyyy") & " at " & Now.ToString("HH:mm")
            ' The staff name is read from frmMain's shared theStaffName at the time the receipt is
            ' built.
            theOutPut = theOutPut & "\r\nRun by: " & frmMain.theStaffName
            printingList.Add("")
            printingList.Add(theOutPut)
            printController.receiptToPrintTill = printingList
            printController.formNumber = 8
            printController.ShowDialog()
        Catch ex As Exception
            frmError.lblError.Text = "An error has occured?" & vbCrLf & vbCrLf & "Probably date/time settings."
            frmError.ShowDialog()
        End Try
    End Sub

    Sub printOnReceipt_Owner1(ByVal theDTO As List(Of DTO.Printing.printSalesReportDTO))
        Try
            'Format the list to print out.
            Dim printingList As List(Of String) = New List(Of String)
            printingList.Add("")
            printingList.Add("")

            printingList.Add(Common.Constants.invoiceDTO.t_businessNameProperty)
            printingList.Add(theDTO(0).CreatedByProperty)
            printingList.Add("Owner's Report by Staff/Item")
            printingList.Add("======================")
            'Add product etc..
            Dim theOutPut As String = ""
            For i As Integer = 0 To theDTO.Count - 1
                ' In owner rows, t_quantity_totalProperty, t_profit_totalProperty and
                ' t_productProperty fill the first line along with the discount from
                ' t_valueProperty. t_value_totalProperty leads the second line, followed by the
                ' original and sold values from t_quantityProperty and t_profitProperty.
                theOutPut = theOutPut & "#" & theDTO(i).t_quantity_totalProperty & ", " & theDTO(i).t_profit_totalProperty & " (ID: " & theDTO(i).t_productProperty & "), Disc: " & theDTO(i).t_valueProperty & "\r\n"
                theOutPut = theOutPut & theDTO(i).t_value_totalProperty & " (Orig: " & theDTO(i).t_quantityProperty & ", Sold: " & theDTO(i).t_profitProperty & ")\r\n\r\n"
            Next
            theOutPut = theOutPut & "\r\nReport Run: " & Format(Now, "dddd, dd MMM yyyy") & " at " & Now.ToString("HH:mm")
            printingList.Add("")
            printingList.Add(theOutPut)
            printController.receiptToPrintTill = printingList
            printController.formNumber = 8
            printController.ShowDialog()
        Catch ex As Exception
            frmError.lblError.Text = "An error has occured?" & vbCrLf & vbCrLf & "Probably date/time settings."
            frmError.ShowDialog()
        End Try
    End Sub

    Sub printOnReceipt_Owner2(ByVal theDTO As List(Of DTO.Printing.printSalesReportDTO))
        Try
            'Format the list to print out.
            Dim printingList As List(Of String) = New List(Of String)
            printingList.Add("")
            printingList.Add("")

            printingList.Add(Common.Constants.invoiceDTO.t_businessNameProperty)
            printingList.Add(theDTO(0).CreatedByProperty)
            printingList.Add("Owner's Report by Staff/Order")
            printingList.Add("=======================")
            'Add product etc..
            Dim theOutPut As String = ""
            Dim theDouble As Double
            Dim theNetTotal As Double
            For i As Integer = 0 To theDTO.Count - 1
                ' Only rows whose discount, t_profitProperty, is above zero after CInt are listed,
                ' but every row counts in both totals. Rows of 50 with discount 5 and 30 with
                ' discount 0 list only the first. They give Total Sales 80 and Actual Sales 75.
                If CInt(theDTO(i).t_profitProperty) > 0 Then
                    theOutPut = theOutPut & "#" & theDTO(i).t_productProperty & ", " & theDTO(i).t_quantity_totalProperty & " (ID: " & theDTO(i).t_profit_totalProperty & "), Disc: " & theDTO(i).t_profitProperty & "\r\n"
                    theOutPut = theOutPut & "Original Total: " & theDTO(i).t_quantityProperty & "\r\n\r\n"
                End If
                theDouble += CDbl(theDTO(i).t_quantityProperty)
                ' The discount text is subtracted from a Double through implicit conversion. A
                ' non-numeric discount throws into the Catch.
                theNetTotal += CDbl(theDTO(i).t_quantityProperty) - theDTO(i).t_profitProperty
            Next
            theOutPut &= "\r\n----------------------------\r\n"
            theOutPut = theOutPut & "Total Sales: " & String.Format("{0:C}", CDbl(theDouble)) & "\r\n"
            theOutPut = theOutPut & "Actual Sales: " & String.Format("{0:C}", CDbl(theNetTotal)) & "\r\n"

            theOutPut &= "----------------------------\r\n"
            theOutPut = theOutPut & "\r\nReport Run: " & Format(Now, "dddd, dd MMM yyyy") & " at " & Now.ToString("HH:mm")
            printingList.Add("")
            printingList.Add(theOutPut)
            printController.receiptToPrintTill = printingList
            printController.formNumber = 8
            printController.ShowDialog()
        Catch ex As Exception
            frmError.lblError.Text = "An error has occured?" & vbCrLf & vbCrLf & "Probably date/time settings."
            frmError.ShowDialog()
        End Try
    End Sub

    Sub printOnReceipt_GiftVoucher(ByVal theDTO As List(Of DTO.Printing.printSalesReportDTO))
        Try
            'Format the list to print out.
            Dim printingList As List(Of String) = New List(Of String)
            printingList.Add("")
            printingList.Add("")

            printingList.Add(Common.Constants.invoiceDTO.t_businessNameProperty)
            printingList.Add(theDTO(0).CreatedByProperty)
            printingList.Add("Gift Voucher Report")
            printingList.Add("===============")
            'Add product etc..
            Dim theOutPut As String = ""
            For i As Integer = 0 To theDTO.Count - 1
                ' Each voucher prints its code, its amount as currency and the order ID. A second
                ' line shows who created it. An amount that CDbl cannot convert throws into the
                ' Catch.
                theOutPut = theOutPut & "Voucher: " & theDTO(i).t_productProperty & ", Amount: " & String.Format("{0:C}", CDbl(theDTO(i).t_value_totalProperty)) & ", Order ID: " & theDTO(i).t_profit_totalProperty & "\r\n"
                theOutPut = theOutPut & "Voucher Created by: " & theDTO(i).t_quantity_totalProperty & "\r\n\r\n"
            Next
            theOutPut = theOutPut & "\r\nReport Run: " & Format(Now, "dddd, dd MMM yyyy") & " at " & Now.ToString("HH:mm")
            printingList.Add("")
            printingList.Add(theOutPut)
            printController.receiptToPrintTill = printingList
            printController.formNumber = 8
            printController.ShowDialog()
        Catch ex As Exception
            frmError.lblError.Text = "An error has occured?" & vbCrLf & vbCrLf & "Probably date/time settings."
            frmError.ShowDialog()
        End Try
    End Sub

    Sub printOnReceipt_Customers(ByVal theDTO As List(Of DTO.Printing.printSalesReportDTO))
        Try
            'Format the list to print out.
            Dim printingList As List(Of String) = New List(Of String)
            printingList.Add("")
            printingList.Add("")

            printingList.Add(Common.Constants.invoiceDTO.t_businessNameProperty)
            printingList.Add(theDTO(0).CreatedByProperty)
            printingList.Add("Customer Report")
            printingList.Add("=============")
            'Add product etc..
            Dim theOutPut As String = ""
            For i As Integer = 0 To theDTO.Count - 1
                ' Customer rows print one line each, taking the name from t_productProperty and
                ' the value from t_valueProperty.
                theOutPut = theOutPut & theDTO(i).t_productProperty & ", " & theDTO(i).t_valueProperty & "\r\n"
            Next
            theOutPut = theOutPut & "\r\nReport Run: " & Format(Now, "dddd, dd MMM yyyy") & " at " & Now.ToString("HH:mm")
            printingList.Add("")
            printingList.Add(theOutPut)
            printController.receiptToPrintTill = printingList
            printController.formNumber = 8
            printController.ShowDialog()
        Catch ex As Exception
            frmError.lblError.Text = "An error has occured?" & vbCrLf & vbCrLf & "Probably date/time settings."
            frmError.ShowDialog()
        End Try
    End Sub

    Sub printOnReceipt_DeletedOrders(ByVal theDTO As List(Of DTO.Printing.printSalesReportDTO))
        Try
            'Format the list to print out.
            Dim printingList As List(Of String) = New List(Of String)
            printingList.Add("")
            printingList.Add("")

            printingList.Add(Common.Constants.invoiceDTO.t_businessNameProperty)
            printingList.Add(theDTO(0).CreatedByProperty)
            printingList.Add("Deleted Orders Report")
            printingList.Add("===============")
            'Add product etc..
            Dim theOutPut As String = ""
            For i As Integer = 0 To theDTO.Count - 1
                ' For deleted orders, t_profit_totalProperty is the order ID, t_productProperty is
                ' who created it and t_value_totalProperty is who deleted it.
                theOutPut = theOutPut & "Order ID: " & theDTO(i).t_profit_totalProperty & ", Created By: " & theDTO(i).t_productProperty & ".\r\n"
                theOutPut = theOutPut & "Deleted By: " & theDTO(i).t_value_totalProperty & "\r\n\r\n"
            Next
            theOutPut = theOutPut & "\r\nReport Run: " & Format(Now, "dddd, dd MMM yyyy") & " at " & Now.ToString("HH:mm")
            printingList.Add("")
            printingList.Add(theOutPut)
            printController.receiptToPrintTill = printingList
            printController.formNumber = 8
            printController.ShowDialog()
        Catch ex As Exception
            frmError.lblError.Text = "An error has occured?" & vbCrLf & vbCrLf & "Probably date/time settings."
            frmError.ShowDialog()
        End Try
    End Sub

    Sub printOnReceipt_PaymentType(ByVal theDTO As List(Of DTO.Printing.printSalesReportDTO))
        Try
            'Format the list to print out.
            Dim printingList As List(Of String) = New List(Of String)
            printingList.Add("")
            printingList.Add("")

            printingList.Add(Common.Constants.invoiceDTO.t_businessNameProperty)
            printingList.Add(theDTO(0).CreatedByProperty)
            printingList.Add("Payment Type Report")
            printingList.Add("===============")
            'Add product etc..
            Dim theOutPut As String = ""
            For i As Integer = 0 To theDTO.Count - 1
                ' Each payment type line prints its label from t_valueProperty and its amount from
                ' t_value_totalProperty as currency.
                theOutPut = theOutPut & theDTO(i).t_valueProperty & ": " & String.Format("{0:C}", CDbl(theDTO(i).t_value_totalProperty)) & ".\r\n"
            Next
            theOutPut = theOutPut & "\r\nReport Run: " & Format(Now, "dddd, dd MMM yyyy") & " at " & Now.ToString("HH:mm")
            printingList.Add("")
            printingList.Add(theOutPut)
            printController.receiptToPrintTill = printingList
            printController.formNumber = 8
            printController.ShowDialog()
        Catch ex As Exception
            frmError.lblError.Text = "An error has occured?" & vbCrLf & vbCrLf & "Probably date/time settings."
            frmError.ShowDialog()
        End Try
    End Sub


    ''' <summary>
    ''' Builds the wages receipt lines and returns them rather than showing them. The caller passes
    ''' the list to printController. The list holds a header with business name, address and column
    ''' titles, then one string of amounts, then one string of names ending in the total.
    ''' </summary>
    Function printOnReceipt_TillWages(ByVal theDTO As List(Of DTO.Printing.printSalesReportDTO), ByVal fromDate As String, ByVal toDate As String) As List(Of String)
        Dim printingList As List(Of String) = New List(Of String)
        Dim theTotal As Double
        Dim theInvoice As New DTO.Printing.printOrderSmallDTO

        printingList.Add(Common.Constants.invoiceDTO.t_businessNameProperty)
        printingList.Add(Common.Constants.invoiceDTO.t_addressProperty)
        printingList.Add("")
        printingList.Add("Wages Report")
        printingList.Add("Note (Staff name)                                            Expected")
        printingList.Add("=============                                           ========")

        Dim theSalesReportList As List(Of DTO.Printing.printSalesReportDTO) = New List(Of DTO.Printing.printSalesReportDTO)
        Dim thePrintingDao As New DAO.Printing.printDAOImpl
        ' The from and to strings go straight to the wages query, in the same format the other
        ' receipt queries get.
        theSalesReportList = thePrintingDao.printTillWages(fromDate, toDate)

        Dim theBody As String = ""
        Dim theNoted As String = ""
        ' Names and amounts are collected into two separate strings, one row per "\r\n" marker.
        ' The amounts are also summed, so rows of 120 and 80 give TOTAL 200 formatted as currency.
        ' A non-numeric amount throws out of this function to its caller.
        For i As Integer = 0 To theSalesReportList.Count - 1
            theBody = theBody & theSalesReportList(i).t_valueProperty & "\r\n"
            theNoted = theNoted & theSalesReportList(i).t_value_totalProperty & "\r\n"
            theTotal += CDbl(theSalesReportList(i).t_value_totalProperty)
        Next


        theBody &= "\r\n\r\n============="
        theBody = theBody & "\r\nTOTAL: " & String.Format("{0:C}", theTotal)
        theBody = theBody & "\r\n============="


        ' The amounts string is added before the names-and-total string. The receipt view receives
        ' them as two separate list entries in that order.
        printingList.Add(theNoted)

        printingList.Add(theBody)
        Return printingList
    End Function

    ''' <summary>
    ''' Prints the list from mainFunctions.printCustomerReport through printController form 8. It
    ''' does not depend on reportSelected, the date pickers or the time pickers.
    ''' </summary>
    Private Sub btnOrganizeUsuals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrganizeUsuals.Click
        Dim theUsualList As List(Of String) = New List(Of String)
        theUsualList = mainFunctions.printCustomerReport(0, "")
        printController.receiptToPrintTill = theUsualList
        printController.formNumber = 8
        printController.ShowDialog()
    End Sub
#End Region


    ''' <summary>
    ''' Exports all customers' owings to Excel through the hidden grid, ignoring the selected date
    ''' range. Export failures are shown to the user.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Export all customers owings.
        Dim theCustomerDAO As New DAO.Customer.CustomerDAOImpl
        Dim theCustomerList As List(Of DTO.Customer.customerExcel) = New List(Of DTO.Customer.customerExcel)
        theCustomerList = theCustomerDAO.exportCustomers()
        'Do export!!!
        Dim theExcelReport As New clsExcelReport
        Try
            Me.dgSales.DataSource = theCustomerList
            theExcelReport.openExcelReport(dgSales, False, True)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Close raises FormClosing, whose handler disposes the form.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
