' Builds a staff clock-in/out report for the range typed into two date controls, and offers it
' either as an Excel export or as a text receipt for printing. Both export buttons call
' beforeExport. That method parses the two date texts and asks the staff data layer for report
' rows. The Excel path binds those rows to the grid before passing the grid to the Excel helper.
' The print path formats them into one text block for the print form.
Imports JALRATIX.Common
Imports JALRATIX.DAO.Customer
Imports JALRATIX.DAO.Product
Imports JALRATIX.DAO.Staff
Imports JALRATIX.DAO.Utility
Imports JALRATIX.DTO
Imports JALRATIX.DTO.Page5
Imports JALRATIX.Utility
Imports System.ServiceModel
Public Class frmStaffClockReport
    Public Sub me_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        ' Chr(27) is Escape, and marking it handled stops further processing of the key before the
        ' form closes.
        If e.KeyChar = Chr(27) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub
    Private Sub frmMaintainClients_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
        End If
    End Sub
    Private Sub frmMaintainClients_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Disposing on every close means this form instance cannot be shown again afterwards.
        Me.Dispose()
    End Sub
    Private Sub frmSelectReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim mainfunction As New mainFunctions()
            Me.Icon = mainfunction.doReturnIconForBackOffice
        Catch ex As Exception

        End Try
        ' Focus starts on the from date, so the user can type the range at once.
        dateFrom.Select()
    End Sub
    Private Sub dateFrom_GotFocus(sender As Object, e As EventArgs) Handles dateFrom.GotFocus
        ' The focused date control turns blue and goes back to grey when it loses focus.
        dateFrom.BackColor = Color.FromArgb(0, 173, 238)
    End Sub

    Private Sub dateFrom_LostFocus(sender As Object, e As EventArgs) Handles dateFrom.LostFocus
        dateFrom.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub dateUntil_GotFocus(sender As Object, e As EventArgs) Handles dateUntil.GotFocus
        dateUntil.BackColor = Color.FromArgb(0, 173, 238)
    End Sub

    Private Sub dateUntil_LostFocus(sender As Object, e As EventArgs) Handles dateUntil.LostFocus
        dateUntil.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()

    End Sub
    Private Sub btnExportExcel_Click(sender As Object, e As EventArgs) Handles btnExportExcel.Click
        Dim excelHelper As New clsExcelReport

        Try

            ' Each click runs a fresh query, so the export always reflects the dates currently
            ' entered. A bad date text raises an error here, which the Catch shows as a message.
            Me.dgSales.DataSource = Me.beforeExport
            excelHelper.openExcelReport(Me.dgSales, False, True)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Export to Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub bt_export_pdf_Click(sender As Object, e As EventArgs) Handles bt_export_pdf.Click
        Dim itemsToInsert As New List(Of page5StaffReport)

        itemsToInsert = Me.beforeExport

        ' An empty result skips printing entirely, and no message is shown.
        If itemsToInsert.Count > 0 Then

            Dim customerDAO As New CustomerDAOImpl

            Dim items As New List(Of String)
            items.Add("")
            items.Add(invoiceDTO.t_businessNameProperty)
            items.Add(invoiceDTO.t_addressProperty)
            items.Add("")
            items.Add("Clock In/Out Report")

            items.Add("")
            Dim itemList As String = ""
            For i = 0 To itemsToInsert.Count - 1 Step 1
                ' Rows whose Name is blank after trimming are left out. The \r\n sequences are
                ' literal text in Visual Basic strings and reach the print form exactly as
                ' written.
                If itemsToInsert.Item(i).Name.Trim <> "" Then
                    itemList += "\r\n" + itemsToInsert.Item(i).Name + ".\r\nIn: " + itemsToInsert.Item(i).Time_In + "\r\nOut: " + itemsToInsert.Item(i).Time_Out
                    itemList += "\r\nDuration: " + itemsToInsert.Item(i).Duration + "\r\n\r\n"
                End If

            Next
            itemList += "\r\n\r\n=========================="
            itemList += "\r\nPrinting Date: " + FormatDateTime(Now, DateFormat.LongDate)
            itemList += "\r\n=========================="


            items.Add("")
            items.Add(itemList)

            ' The receipt lines and form number 8 must both be set before ShowDialog opens the
            ' print form modally.
            printController.receiptToPrintTill = items
            printController.formNumber = 8
            printController.ShowDialog()

        End If

    End Sub
    Public Function beforeExport() As List(Of page5StaffReport)
        Dim fromDate As Date
        Dim wsql As String = ""
        Dim worderby As String = ""

        ' CDate throws on text it cannot parse. On the print path nothing catches this error.
        fromDate = CDate(dateFrom.Text)

        Dim toDate As Date = CDate(dateUntil.Text)
        Dim items As New List(Of page5StaffReport)
        Dim staffDAO As New staffDAOImpl
        ' The dates are passed as separate parts, so a from date of day 5, month 2 sends 5 and 2,
        ' followed by its year.
        items = staffDAO.getPage5StaffReport(fromDate.Day, fromDate.Month, fromDate.Year, toDate.Day, toDate.Month, toDate.Year)
        Return items
    End Function

End Class
