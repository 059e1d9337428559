' Produces reservation reports for a date range picked on the form, either as a receipt-style
' printout through printController or as an Excel sheet through clsExcelReport, and separately
' exports reservation contacts. The export buttons start disabled and are enabled only when
' btnNext moves to TabPage3, so the dates are expected to be picked first. Both report paths read
' dateFromReal as the start and dateFrom as the end, and build text bounds that cover whole days.
' They pass those bounds to reservationDAOImpl. The list that comes back is either formatted into
' receipt lines or bound to the hidden grid dgSales for Excel.
Imports System.Data.SqlClient
Imports JALRATIX.DTO
Imports JALRATIX.DTO.Printing
Imports JALRATIX.DTO.Reservations
Imports JALRATIX.DAO
Imports JALRATIX.DAO.Reservations
Imports JALRATIX.DAO.Printing
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports Microsoft.Office.Interop

Public Class frmReservationReports

    ''' <summary>
    ''' Escape closes the form, and setting e.Handled stops the key from being processed further.
    ''' Any other key is left untouched.
    ''' </summary>
    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Select Case e.KeyChar
            Case Chr(Keys.Escape)
                e.Handled = True
                Me.Close()
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Disposing while closing means a closed instance cannot be shown again, so callers need a new
    ''' form each time.
    ''' </summary>
    Private Sub frmReports_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' A failure to load the back-office icon is ignored, and the default icon stays. Both exports
    ''' stay disabled until btnNext is pressed.
    ''' </summary>
    Private Sub frmReports_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim mf As New Common.mainFunctions
            Me.Icon = mf.doReturnIconForBackOffice()
        Catch ex As Exception
        End Try
        Me.bt_export_pdf.Enabled = False
        Me.bt_export_excel.Enabled = False
    End Sub

    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Me.mainTab.SelectedTab = Me.TabPage3
        Me.bt_export_pdf.Enabled = True
        Me.bt_export_excel.Enabled = True
    End Sub

    ''' <summary>
    ''' Prints the reservation report. It uses the one-day query when start and end fall on the same
    ''' calendar day, and the range query otherwise.
    ''' </summary>
    Private Sub bt_export_pdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_export_pdf.Click
        Dim printDAO As New printDAOImpl, reservationDAO As reservationDAOImpl, theDTO_Reservations As List(Of reservationReportDTO)
        Dim theDTO As New List(Of printSalesReportDTO)
        Dim touchDAO As New simplyTouchDAOImpl
        Dim dateInt As Integer = 0

        ' getSQLDate's result sets the order of day and month in the bound strings. A result of 1
        ' gives month/day/year, and anything else gives day/month/year. For example, day 5 of
        ' month 3 becomes "3/5/Y" or "5/3/Y".
        dateInt = touchDAO.getSQLDate("DECLARE @dt DATETIME SET @dt = '1/31/2011' SELECT @dt as test")
        Dim dateFromW As String = ""
        Dim dateToW As String = ""
        ' Each picker's Text is converted to Date implicitly. dateFrom holds the end of the range.
        Dim dateFromQ As Date = Me.dateFromReal.Text ' getting date from DATATIMEPICKER
        Dim dateToQ As Date = Me.dateFrom.Text

        If dateInt = 1 Then
            dateFromW = Microsoft.VisualBasic.Month(dateFromQ) & "/" & dateFromQ.Day & "/" & Microsoft.VisualBasic.Year(dateFromQ)
            dateToW = Microsoft.VisualBasic.Month(dateToQ) & "/" & dateToQ.Day & "/" & Microsoft.VisualBasic.Year(dateToQ)
        Else
            dateFromW = dateFromQ.Day & "/" & Microsoft.VisualBasic.Month(dateFromQ) & "/" & Microsoft.VisualBasic.Year(dateFromQ)
            dateToW = dateToQ.Day & "/" & Microsoft.VisualBasic.Month(dateToQ) & "/" & Microsoft.VisualBasic.Year(dateToQ)
        End If
        ' Padding the start to midnight and the end to the last millisecond makes the bounds
        ' include both whole days. If start and end are the same day, the result is "d
        ' 00:00:00.000" to "d 23:59:59.999".
        Dim addStartTIme As String = " 00:00:00.000"
        Dim finishTIme As String = " 23:59:59.999"
        dateFromW = dateFromW + addStartTIme
        dateToW = dateToW + finishTIme
        ''''''''''''''''''''' end of first date manipulations!

        reservationDAO = New reservationDAOImpl
        theDTO_Reservations = New List(Of reservationReportDTO)


        Dim year As Integer = Microsoft.VisualBasic.Year(dateFromQ)
        Dim month As Integer = Microsoft.VisualBasic.Month(dateFromQ)
        Dim day As Integer = dateFromQ.Day

        Dim printed As Boolean = False
        Try
            ' The padded strings are parsed back with CDate so their calendar parts can be
            ' compared. If parsing or the one-day query throws, printed is still False, so the
            ' Catch reruns the range query.
            If Microsoft.VisualBasic.Year(dateFromW) = Microsoft.VisualBasic.Year(dateToW) And Microsoft.VisualBasic.Month(dateFromW) = Microsoft.VisualBasic.Month(dateToW) And CDate(dateFromW).Day = CDate(dateToW).Day Then
                theDTO_Reservations = reservationDAO.getReservationReportForOneDay(dateFromW, dateToW)
                ' printed is set before printing. An exception raised by
                ' printOnReceipt_Reservations is then only shown, and the query is not run again.
                printed = True
                printOnReceipt_Reservations(theDTO_Reservations)
            Else
                theDTO_Reservations = reservationDAO.getReservationReport(dateFromW, dateToW)

                printed = True
                printOnReceipt_Reservations(theDTO_Reservations)
            End If
        Catch ex As Exception
            ' A failure before printing reruns the range query and prints; a failure once printing
            ' has started is reported instead.
            If printed Then
                MessageBox.Show(ex.Message)
            Else
                Try
                    theDTO_Reservations = reservationDAO.getReservationReport(dateFromW, dateToW)

                    printOnReceipt_Reservations(theDTO_Reservations)
                Catch ex2 As Exception
                    MessageBox.Show(ex2.Message)
                End Try
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Builds the receipt as a list of strings: two blank lines, the business name, the staff name,
    ''' the title and underline, one more blank line, and finally a single string. That string holds
    ''' every reservation as two text lines followed by a separator, and ends with the run time. An
    ''' empty list prints only the header and run time. The list and formNumber 8 are handed to
    ''' printController, which is shown modally.
    ''' </summary>
    Public Sub printOnReceipt_Reservations(ByVal theDTO As List(Of reservationReportDTO))
        Dim receiptToPrint As New List(Of String)
        receiptToPrint.Add("")
        receiptToPrint.Add("")
        receiptToPrint.Add(Common.Constants.invoiceDTO.t_businessNameProperty)
        receiptToPrint.Add("Created By: " + frmMain.theStaffName)
        receiptToPrint.Add("Reservation Report")
        receiptToPrint.Add("===============")
        Dim productLine As String = ""
        For i As Integer = 0 To theDTO.Count - 1
            productLine = productLine + "Table: " + theDTO(i).Table + "(" + theDTO(i).Covers + "); " + theDTO(i).Customer + " " + theDTO(i).Contact + "\r\n"
            productLine = productLine + theDTO(i).Booking_Date + " @" + theDTO(i).Starting + " (" + theDTO(i).Duration + "). " + theDTO(i).Notes + "\r\n" + "\r\n"
        Next
        ' The run stamp is the weekday name, a two-digit day, the short month name and the year,
        ' followed by the 24-hour time.
        productLine = productLine + "\r\nReport Run: " + Format(Now, "dddd, dd MMM yyyy") + " at " + Now.ToString("HH:mm")
        receiptToPrint.Add("")
        receiptToPrint.Add(productLine)
        printController.receiptToPrintTill = receiptToPrint
        printController.formNumber = 8
        printController.ShowDialog()
    End Sub
    ''' <summary>
    ''' Exports the report to Excel through getReservationReportNew, which is called in one of two
    ''' ways. When both pickers show the same text, it gets empty bounds and the end date's year,
    ''' month and day. Otherwise it gets padded bounds built as in the print path, with zeros for
    ''' year, month and day. The DAO calls sit outside the Try, so their exceptions are not caught
    ''' here.
    ''' </summary>
    Private Sub bt_export_excel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_export_excel.Click
        Dim theDTO_reservations As New List(Of reservationReportNewDTO)
        If dateFromReal.Text = dateFrom.Text Then
            Dim printDAO As New printDAOImpl
            Dim theDTO As New List(Of printSalesReportDTO)
            Dim dateFromQ As Date = Me.dateFromReal.Text ' getting date from DATATIMEPICKER
            Dim dateToQ As Date = Me.dateFrom.Text
            Dim reservationDAO As New reservationDAOImpl
            theDTO_reservations = reservationDAO.getReservationReportNew("", "", Microsoft.VisualBasic.Year(dateToQ), Microsoft.VisualBasic.Month(dateToQ), dateToQ.Day)
        Else

            Dim printDAO As New printDAOImpl
            Dim theDTO As New List(Of printSalesReportDTO)


            Dim touchDAO As New simplyTouchDAOImpl
            Dim dateInt As Integer = 0

            ' The day and month order follows getSQLDate's result, in the same way as in the print
            ' path.
            dateInt = touchDAO.getSQLDate("DECLARE @dt DATETIME SET @dt = '1/31/2011' SELECT @dt as test")
            Dim dateFromW As String = ""
            Dim dateToW As String = ""
            Dim dateFromQ As Date = Me.dateFromReal.Text ' getting date from DATATIMEPICKER
            Dim dateToQ As Date = Me.dateFrom.Text

            If dateInt = 1 Then
                dateFromW = Microsoft.VisualBasic.Month(dateFromQ) & "/" & dateFromQ.Day & "/" & Microsoft.VisualBasic.Year(dateFromQ)
                dateToW = Microsoft.VisualBasic.Month(dateToQ) & "/" & dateToQ.Day & "/" & Microsoft.VisualBasic.Year(dateToQ)
            Else
                dateFromW = dateFromQ.Day & "/" & Microsoft.VisualBasic.Month(dateFromQ) & "/" & Microsoft.VisualBasic.Year(dateFromQ)
                dateToW = dateToQ.Day & "/" & Microsoft.VisualBasic.Month(dateToQ) & "/" & Microsoft.VisualBasic.Year(dateToQ)
            End If
            Dim addStartTIme As String = " 00:00:00.000"
            Dim finishTIme As String = " 23:59:59.999"
            dateFromW = dateFromW + addStartTIme
            dateToW = dateToW + finishTIme
            ''''''''''''''''''''' end of first date manipulations!

            Dim reservationDAO As New reservationDAOImpl


            Dim year As Integer = Microsoft.VisualBasic.Year(dateFromQ)
            Dim month As Integer = Microsoft.VisualBasic.Month(dateFromQ)
            Dim day As Integer = dateFromQ.Day
            theDTO_reservations = reservationDAO.getReservationReportNew(dateFromW, dateToW, 0, 0, 0)

        End If

        Dim excre As New clsExcelReport
        Try
            ' The hidden grid is only a carrier for the Excel export. A failed export shows its
            ' error message.
            Me.dgSales.DataSource = theDTO_reservations
            excre.openExcelReport(Me.dgSales, False, True)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Exports all reservation contacts from exportReservationContacts, regardless of the picked
    ''' dates. The export goes through the same hidden grid and Excel call. A failure in the DAO
    ''' call happens before the Try and is not caught here.
    ''' </summary>
    Private Sub btnExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Dim RESERVATIONS_EXPORTED As New List(Of reservationPanelHomeDTO)
        Dim reservationDAO As New reservationDAOImpl
        RESERVATIONS_EXPORTED = reservationDAO.exportReservationContacts()
        Dim excre As New clsExcelReport
        Try
            Me.dgSales.DataSource = RESERVATIONS_EXPORTED
            excre.openExcelReport(Me.dgSales, False, True)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
