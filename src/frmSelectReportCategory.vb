Imports JALRATIX.DAO.Product

''' <summary>
''' Picks the category for the product sales report. The report reads t_cat after the dialog
''' closes; an empty t_cat means every category.
''' </summary>
Public Class frmSelectReportCategory

    ''' <summary>
    ''' Shared, so the report can still read it after this form has closed and been disposed.
    ''' </summary>
    Public Shared t_cat As String = ""

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmSelectReportCategory_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmSelectReportCategory_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cleared on each load so a category from an earlier opening is not reused; closing by
        ' Escape or Cancel therefore means every category.
        t_cat = ""
        Dim productDAO As New ProductDAOImpl
        ' Categories appear in the combo box in the order getAllCategories returns them.
        For Each category As String In productDAO.getAllCategories()
            cboCategory.Items.Add(category)
        Next
    End Sub

    Private Sub btnAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAll.Click
        t_cat = ""
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Pressing OK with no category chosen leaves t_cat empty, so the report covers every
        ' category, just as btnAll does.
        If cboCategory.SelectedIndex >= 0 Then
            t_cat = cboCategory.SelectedItem.ToString
        End If
        Me.Close()
    End Sub
End Class
