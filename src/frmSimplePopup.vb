' Lets the user build a named popup by collecting item names with costs into an in-memory list of
' simplePopupDTO entries shown in a list box. Add appends an entry unless a case-insensitive match
' exists, and double-clicking a row removes the entry at that position. refreshListBox redraws the
' box from the list after every change, so both stay in the same order. Save checks the nickname
' and the list, then writes the popup, an "Options" row and one row per item through popupDAOImpl
' before closing.
Imports System.Data.SqlClient
Imports JALRATIX.Common.mainFunctions
Imports JALRATIX.DAO.Pizza
Imports JALRATIX.DTO


Public Class frmSimplePopup

    Private mainFunctions As New Common.mainFunctions
    Private productDAO As New DAO.Pizza.pizzaDAOImpl
    Dim allDTO As New List(Of simplePopupDTO)

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        ' Character 27 is Escape; marking it handled stops further processing of the key before
        ' the form closes.
        If e.KeyChar = ChrW(27) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmMaintainClients_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        t_itemCost.Select()
    End Sub

    Private Sub t_sellingPrice_KeyPress(ByVal Sender As Object, ByVal e As KeyPressEventArgs) Handles t_itemCost.KeyPress
        mainFunctions.checkIfNumberIsDouble(Sender, e)
    End Sub

    Private Sub t_nickname_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_nickname.GotFocus
        ' A focused box turns blue with all its text selected, so typing replaces the old value,
        ' and it goes grey again on leaving; the other two boxes repeat this pattern.
        t_nickname.BackColor = Color.FromArgb(0, 173, 238)
        t_nickname.SelectAll()
    End Sub

    Private Sub t_nickname_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles t_nickname.LostFocus
        t_nickname.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_sellingPrice_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_itemCost.GotFocus
        t_itemCost.BackColor = Color.FromArgb(0, 173, 238)
        t_itemCost.SelectAll()
    End Sub

    Private Sub t_sellingPrice_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles t_itemCost.LostFocus
        t_itemCost.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item.GotFocus
        t_item.BackColor = Color.FromArgb(0, 173, 238)
        t_item.SelectAll()
    End Sub

    Private Sub t_item_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles t_item.LostFocus
        t_item.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub frmCustomProduct_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        'If the form already opened, move it to left
        If Application.OpenForms.OfType(Of frmBack).Any Then
            ' The form moves to a fixed position whenever any frmBack window is open; otherwise it
            ' keeps its designed location.
            Me.Location = New Point(195, 30)
        End If

        t_nickname.Text = ""
        ' The list is reset on each load, so a reopened form starts with an empty popup.
        allDTO = New List(Of simplePopupDTO)
        refreshListBox()

        t_item.Select()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' A blank or whitespace-only item name adds nothing and leaves both boxes as typed.
        If Trim(t_item.Text) = "" Then
            'do nothing

        Else
            Dim parsedCost As Double
            If Not Double.TryParse(Trim(t_itemCost.Text), parsedCost) Then
                ' A blank or non-numeric cost becomes 0 so the String-to-Double conversion below has
                ' a number to parse.
                t_itemCost.Text = 0
            End If

            Dim boolItemExists As Integer = 0

            ' For example, with "Ham" stored, entering " ham " trims and uppercases to "HAM" on
            ' both sides, so nothing is added, yet the boxes are still cleared below.
            For count As Integer = 0 To allDTO.Count - 1
                ' The input gets doubled apostrophes before comparing because stored names carry
                ' the same doubling from the add step below.
                If allDTO.Item(count).t_nameProperty.Trim.ToUpper = t_item.Text.Replace("'", "''").Trim.ToUpper Then
                    boolItemExists = 1
                    Exit For
                End If
            Next

            If boolItemExists = 0 Then
                Dim itemToAdd As New simplePopupDTO
                ' For example, a cost typed as "abc" was reset to 0 above and is stored as 0.
                itemToAdd.t_extraProperty = Trim(t_itemCost.Text)
                itemToAdd.t_nameProperty = t_item.Text.Replace("'", "''")
                allDTO.Add(itemToAdd)
            End If

            refreshListBox()

            t_item.Text = ""
            t_itemCost.Text = ""
            t_item.Select()
        End If
    End Sub

    Private Sub existingItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles existingItems.DoubleClick
        If existingItems.SelectedIndex = -1 Then

        Else
            ' Rows are rebuilt in list order, so the selected row index is also the entry's index
            ' in allDTO; -1 means no row is selected.
            allDTO.RemoveAt(existingItems.SelectedIndex)
            refreshListBox()
        End If
    End Sub

    Public Sub refreshListBox()
        existingItems.Items.Clear()
        For count As Integer = 0 To allDTO.Count - 1
            ' Each row reads "name:: amount" with the amount in the current culture's currency
            ' format, such as "Ham:: $2.50" under a US culture.
            existingItems.Items.Add(allDTO.Item(count).t_nameProperty & ":: " & String.Format("{0:C}", Convert.ToDouble(allDTO.Item(count).t_extraProperty)))
        Next


    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' All three checks return before any write, so a rejected save stores nothing.
        If t_nickname.Text.Trim = "" Then
            'Show information message
            frmInformation.lblInformation.Text = "Please try a nickname!"
            frmInformation.ShowDialog()
            Return
        End If

        Dim popupDAO As New DAO.Popups.popupDAOImpl
        If popupDAO.checkIfNameExists(0, t_nickname.Text.Trim, 0) Then
            'Show information message
            frmInformation.lblInformation.Text = t_nickname.Text.Trim & " already exists." & vbNewLine & _
                "Please try a different name?"
            frmInformation.ShowDialog()
            Return
        End If


        If allDTO.Count = 0 Then
            'Show information message
            frmInformation.lblInformation.Text = "Popup list is empty!"
            frmInformation.ShowDialog()
            Return
        End If


        ' The popup is created first, then looked up again by its trimmed nickname to get the ID
        ' passed to the Options insert and to updatePopupLoop.
        popupDAO.createpopup(t_nickname.Text.Trim)
        popupDAO.insetIntopopup(1, popupDAO.getpopupID(0, 0, t_nickname.Text.Trim), "Options", 0.0, 0) 'Options
        popupDAO.updatePopupLoop(popupDAO.getpopupID(0, 0, t_nickname.Text.Trim), "Options", 1)

        Dim LAI As String = String.Empty
        ' This value is read right after those writes and passed to every item insert in the
        ' position where the Options insert received the popup ID.
        LAI = popupDAO.getLastAddedID

        For count As Integer = 0 To allDTO.Count - 1
            ' The first argument is 2 for item rows, against 1 for the Options row, and items go
            ' in list order.
            popupDAO.insetIntopopup(2, LAI, allDTO.Item(count).t_nameProperty, allDTO.Item(count).t_extraProperty, 0) 'Items
        Next

        Me.Close()

    End Sub
End Class
