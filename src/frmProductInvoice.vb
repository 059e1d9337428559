Imports JALRATIX.DAO.Product

''' <summary>
''' Edits the description a product has on the customer's receipt. The product screen sets
''' theID and the stored theDescription before ShowDialog.
''' </summary>
Public Class frmProductInvoice

    ''' <summary>
    ''' Set by the caller before ShowDialog. Save passes it to updateProductCustomerText as the
    ''' product to change.
    ''' </summary>
    Public Shared theID As Integer = 0
    ''' <summary>
    ''' Read on Load to fill the box and overwritten on Save, so the caller can read the saved text
    ''' after the dialog closes. Cancel or Escape leaves it unchanged.
    ''' </summary>
    Public Shared theDescription As String = ""

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmProductInvoice_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmProductInvoice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The stored description is shown so the user edits it instead of starting from a blank
        ' box.
        t_description.Text = theDescription
        t_description.Select()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim productDAO As New ProductDAOImpl
        ' The text is saved as typed, without trimming; an empty box saves an empty description.
        productDAO.updateProductCustomerText(t_description.Text, theID)
        theDescription = t_description.Text
        Me.Close()
    End Sub
End Class
