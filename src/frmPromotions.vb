Imports JALRATIX.DAO.Product

''' <summary>
''' Sets the loyalty promotion: a customer gets one item free after every so many items bought
''' from one category. Saving adds a new promotion row; the newest row is the one in force.
''' </summary>
Public Class frmPromotions

    Dim mainFunctions As New JALRATIX.Common.mainFunctions

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmPromotions_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmPromotions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If getting the icon throws, the empty Catch keeps the form's default icon and
            ' loading carries on.
            Me.Icon = mainFunctions.doReturnIconForBackOffice
        Catch ex As Exception
        End Try
        doLoad()
    End Sub

    ''' <summary>
    ''' getLastPromotion leaves t_every at 0 when there is no promotion yet.
    ''' </summary>
    Sub doLoad()
        Dim productDAO As New ProductDAOImpl
        ' Cleared first so reloading after a save does not list each category twice. Clearing also
        ' leaves no category selected until the code below picks one.
        cboCategory.Items.Clear()
        For Each category As String In productDAO.getAllCategories()
            cboCategory.Items.Add(category)
        Next

        ' The same DAO object serves the category list and the promotion lookup.
        Dim promotion As DTO.Product.promotionDTO = productDAO.getLastPromotion()
        ' A t_everyProperty of 0 or less is taken to mean there is no promotion yet.
        If promotion.t_everyProperty > 0 Then
            ' IIf evaluates both of its branches, both plain strings here. A t_showProperty of 1
            ' adds nothing, and any other value appends " (not active)" before the date.
            lblCurrent.Text = "Current: 1 free after every " & promotion.t_everyProperty & " items from '" & promotion.t_categoryProperty & "'" & _
                IIf(promotion.t_showProperty = 1, "", " (not active)") & ", since " & Format(promotion.t_dateProperty, "dd MMM yyyy") & "."
            t_every.Text = CStr(promotion.t_everyProperty)
            ' Only a t_showProperty of exactly 1 ticks the box; every other value leaves it
            ' unticked.
            chkActive.Checked = promotion.t_showProperty = 1
            ' A stored category that getAllCategories no longer returns is left unselected, so a
            ' later Save will ask for a category.
            If cboCategory.Items.Contains(promotion.t_categoryProperty) Then
                cboCategory.SelectedItem = promotion.t_categoryProperty
            End If
        Else
            lblCurrent.Text = "No promotion yet."
            ' On a first promotion the box starts ticked, so the first save is active unless the
            ' user unticks it.
            chkActive.Checked = True
        End If
    End Sub

    Private Sub t_every_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_every.KeyPress
        mainFunctions.checkIfNumberIsInteger(sender, e)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim t_everyValue As Integer = 0
        Try
            ' CInt rounds to a whole number, so "12" gives 12. Text that is empty, non-numeric or
            ' too large for Integer throws, and the empty Catch leaves 0, which the check below
            ' rejects.
            t_everyValue = CInt(t_every.Text)
        Catch ex As Exception
        End Try
        ' Or evaluates both sides. A missing category or a count of 0 or less blocks saving.
        If cboCategory.SelectedIndex < 0 Or t_everyValue <= 0 Then
            frmInformation.lblInformation.Text = "Please select a category and enter a number of items greater than 0."
            frmInformation.ShowDialog()
            Exit Sub
        End If

        Dim productDAO As New ProductDAOImpl
        ' The category text and count go to the DAO. IIf turns chkActive into 1 when ticked and 0
        ' when not, the same values doLoad reads back from t_showProperty.
        productDAO.createPromotion(t_everyValue, cboCategory.SelectedItem.ToString, IIf(chkActive.Checked, 1, 0))
        ' Reloading reads getLastPromotion again, so the Current label shows the values just saved
        ' before the confirmation appears.
        doLoad()
        frmInformation.lblInformation.Text = "The promotion has been saved."
        frmInformation.ShowDialog()
    End Sub
End Class
