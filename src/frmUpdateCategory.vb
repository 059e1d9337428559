' Dialog that renames one quick category and sets whether it is shown, then saves both through
' ProductDAOImpl.updateQuickCategory. Callers set the shared categoryName and catID before opening
' the form. Load copies the name into t_category and checks chk3_1. The two check boxes act as an
' exclusive pair, where chk3_1 checked means show = 1. Escape or Cancel closes the form without
' saving.
Imports JALRATIX.DAO.Product
Imports JALRATIX.DTO.Product

Public Class frmUpdateCategory
    Public Shared categoryName As String = ""
    Public Shared catID As Integer = 0
    ''' <summary>
    ''' Set to 1 while chk3_1's handler changes chk3_2, so any call back into chk3_1CheckedChanged
    ''' during that change is ignored.
    ''' </summary>
    Dim goThroughCheck As Integer = 0

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Closes without saving, the same as Cancel.
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub chk3_1CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chk3_1.CheckedChanged
        If goThroughCheck = 0 Then
            If chk3_1.Checked Then
                goThroughCheck = 1
                chk3_1.ForeColor = Color.FromArgb(0, 173, 238)
                chk3_2.ForeColor = Color.White
                chk3_2.Checked = False
                goThroughCheck = 0
            Else
                goThroughCheck = 1
                chk3_1.ForeColor = Color.White
                chk3_2.ForeColor = Color.FromArgb(0, 173, 238)
                chk3_2.Checked = True
                goThroughCheck = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps chk3_1 as the opposite of chk3_2. The colours are set only by chk3_1's handler, which
    ''' runs when this actually changes chk3_1's value.
    ''' </summary>
    Private Sub chk3_2CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chk3_2.CheckedChanged
        If chk3_2.Checked Then
            chk3_1.Checked = False
        Else
            chk3_1.Checked = True
        End If
    End Sub

    Private Sub t_category_GotFocus(sender As System.Object, e As System.EventArgs) Handles t_category.GotFocus
        t_category.BackColor = Color.FromArgb(0, 173, 238)
        t_category.SelectAll()
    End Sub
    Private Sub t_category_LostFocus(sender As System.Object, e As System.EventArgs) Handles t_category.LostFocus
        t_category.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub frmUpdateCategory_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Dim main As New JALRATIX.Common.mainFunctions
            Me.Icon = main.doReturnIconForBackOffice
        Catch ex As Exception
        End Try
        t_category.Text = categoryName
        ' The form starts with show = 1 every time, whatever value was stored before.
        chk3_1.Checked = True
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim prodDaoImpl As New ProductDAOImpl

        Dim qc As New quickCategoriesDTO
        qc.categoryProperty = t_category.Text
        If chk3_1.Checked Then
            qc.t_showProperty = 1
        Else
            qc.t_showProperty = 0
        End If

        ' Saves the text exactly as typed, with no check for empty text. catID selects which
        ' category is updated.
        prodDaoImpl.updateQuickCategory(qc, catID)
        Me.Close()

    End Sub
End Class
