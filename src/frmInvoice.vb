Imports JALRATIX.DAO.simplyTouchForTakeaway

''' <summary>
''' Edits the business details printed at the top of every receipt. Saving stores them and also
''' puts them in Common.Constants.invoiceDTO, so the next receipt already shows them.
''' </summary>
Public Class frmInvoice

    Dim mainFunctions As New JALRATIX.Common.mainFunctions
    Dim theInvoice As New DTO.SimplyTouchForTakeaway.invoiceDTO

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmInvoice_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmInvoice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Icon = mainFunctions.doReturnIconForBackOffice
        Catch ex As Exception
        End Try
        Dim simplyTouchDAO As New simplyTouchDAOImpl
        theInvoice = simplyTouchDAO.getInvoiceDetails()
        t_businessName.Text = theInvoice.t_businessNameProperty
        t_abn.Text = theInvoice.t_abnProperty
        t_address.Text = theInvoice.t_addressProperty
        t_phone.Text = theInvoice.t_phoneProperty
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' t_school is not edited here; it is saved back as it was read.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        theInvoice.t_businessNameProperty = t_businessName.Text
        theInvoice.t_abnProperty = t_abn.Text
        theInvoice.t_addressProperty = t_address.Text
        theInvoice.t_phoneProperty = t_phone.Text
        If theInvoice.t_schoolProperty Is Nothing Then theInvoice.t_schoolProperty = ""

        Dim simplyTouchDAO As New simplyTouchDAOImpl
        simplyTouchDAO.updateInvoiceDetails(theInvoice)
        Common.Constants.invoiceDTO = theInvoice

        frmInformation.lblInformation.Text = "The receipt header has been saved."
        frmInformation.ShowDialog()
        Me.Close()
    End Sub
End Class
