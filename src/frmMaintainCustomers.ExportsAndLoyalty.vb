' Opens reports, exports, loyalty-point and take-out account dialogs for the customer currently
' loaded on the maintenance form, and can duplicate or delete data for that customer. Each link or
' button handler wired with Handles, except the loyalty-delete link, first checks barcodeFlag.
' When barcodeFlag equals 1, the click is passed to enterKeyPressed and nothing else runs. The
' handlers read the form-level customerID, customerDAO and text fields, so a customer must already
' be loaded. After the points dialog closes, the customer is read again and the fields are
' repopulated.
Partial Public Class frmMaintainCustomers
    Inherits System.Windows.Forms.Form

    Private Sub lnkExportCompany_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkExportCompany.LinkClicked
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Return
        End If
        Dim test As New List(Of DTO.Printing.printSalesReportDTO)
        Dim customerDAO As New DAO.Customer.CustomerDAOImpl
        ' Fetches the owing rows for this customer and the company text. The rows and formNumber
        ' are set on printController before ShowDialog, so the dialog has them when it opens.
        test = customerDAO.getCustomerOwingsBigReport(customerID, t_company.Text)
        printController.saleDTO = test
        printController.formNumber = 15
        printController.ShowDialog()

        'company report. export from company.
    End Sub

    Private Sub lnkExportAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)


    End Sub

    Private Sub btnPoints_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPoints.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
            Return
        End If
        ' The remaining points are passed as the label's text, exactly as displayed.
        frmCustomerPoints.pointRemaining = lblPoints.Text
        frmCustomerPoints.customerID = customerID
        frmCustomerPoints.ShowDialog()

        Dim maintainCustomerDAO As New DAO.Customer.CustomerDAOImpl()

        Dim customerList As New List(Of DTO.Customer.customerDTO)
        Dim customerMatch As New DTO.Customer.customerDTO
        ' Re-reads the customer after the dialog so that changes made there are shown. If no row
        ' matches, populateFields receives an empty new customerDTO.
        customerList = maintainCustomerDAO.getCustomer(customerID, "customer ID", 0, 0)

        If customerList.Count > 0 Then
            customerMatch = customerList.Item(0)
        End If

        populateFields(customerMatch)
        t_salut.SelectAll()
        lblStatus.Visible = False

    End Sub

    Private Sub lnkPointReport_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPointReport.LinkClicked
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Return
        End If
        Common.mainFunctions.printCustomerPoints(customerID, t_name.Text, lblPoints.Text)
    End Sub

    Private Sub lnkExportCompanyExcel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkExportCompanyExcel.LinkClicked
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Return
        End If
        Dim myReport As New List(Of DTO.Customer.customerStatement)
        myReport = customerDAO.exportCustomerStatement(customerID)
        Dim excelObj As New clsExcelReport
        Try
            ' The statement rows are bound to the dgSales grid because openExcelReport takes the
            ' grid. Errors from binding or exporting are shown in a message box.
            dgSales.DataSource = myReport
            excelObj.openExcelReport(dgSales, False, True)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Export", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    Private Sub lnkDuplicate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDuplicate.LinkClicked
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Return
        End If
        Dim newName As String
        newName = ""
        ' A cancelled or cleared InputBox yields an empty string, which aborts. A name left
        ' unchanged gets " (copy)" appended, so "Ann" becomes "Ann (copy)".
        newName = InputBox("Please enter new customer name (first name):", "New Customer", t_name.Text)
        Try
            If newName = "" Then
                Return
            End If
            If newName = t_name.Text Then
                newName = t_name.Text & " (copy)"
            End If

        Catch ex As Exception
            newName = t_name.Text & " (copy)"
        End Try
        Dim result As Integer = customerDAO.duplicateCustomer(newName, CInt(t_customerID.Text))

        ' A positive result confirms the copy and then runs the Last button's handler. Any other
        ' result closes the form.
        If result > 0 Then
            frmInformation.lblInformation.Text = "Your customer has been duplicated"
            frmInformation.ShowDialog()
            btnLast_Click(sender, e)

        Else
            Me.Close()

        End If

    End Sub

    Private Sub btniTakeOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniTakeOut.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Return
        End If

        frmUpdateiTakeOut.localID = t_customerID.Text
        frmUpdateiTakeOut.currentAccount = lblRemaining.Text
        frmUpdateiTakeOut.ShowDialog()

    End Sub

    Private Sub lnkLastOrderLoyalty_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLastOrderLoyalty.LinkClicked
        frmError.btnCancel.Visible = True
        frmError.lblError.Text = "You are about to delete a loyalty transaction (cannot be undone). Are you really sure?"
        frmError.ShowDialog()

        ' returnClick equal to 1 means the user confirmed in frmError. Any other value leaves the
        ' transaction untouched.
        If frmError.returnClick = 1 Then
            customerDAO.deleteLastOrderIDLoyalty(customerID)
            ' Clears and hides the link so the deleted transaction cannot be chosen again.
            lnkLastOrderLoyalty.Text = ""
            lnkLastOrderLoyalty.Visible = False
        End If
    End Sub

End Class
