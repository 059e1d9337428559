' Lets the user list, add and delete saved named order references ("usuals") for one customer,
' identified by the shared customerID field, which must be set before the form loads. On load, and
' after every successful save or confirmed delete, setFirstpopup reloads the list from the
' customer DAO and shows each entry as an "ID::name" string. Double-clicking an entry splits that
' string back into ID and name, asks for confirmation and deletes by ID. OK validates both text
' boxes, checks the order ID through the DAO, then saves and clears the inputs.
Imports JALRATIX.DAO.Customer

Public Class frmOrganizeUsuals
    ''' <summary>
    ''' Shared, so every instance of the form reads the same customer ID; the caller sets it before
    ''' showing the form.
    ''' </summary>
    Public Shared customerID As Integer
    Dim customerDAO As DAO.Customer.CustomerDAOImpl = New CustomerDAOImpl()

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Escape closes the form, and Handled stops any further processing of the key.
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub t_name_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_name.GotFocus
        ' The blue background marks the focused box, and the LostFocus handler restores grey.
        t_name.BackColor = Color.FromArgb(0, 173, 238)
        t_name.SelectAll()
    End Sub

    Private Sub t_name_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_name.LostFocus
        t_name.BackColor = Color.FromArgb(135, 135, 135)
    End Sub


    Private Sub t_orderID_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_orderID.GotFocus
        t_orderID.BackColor = Color.FromArgb(0, 173, 238)
        t_orderID.SelectAll()
    End Sub

    Private Sub t_orderID_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_orderID.LostFocus
        t_orderID.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub frmOrganizeUsuals_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any failure while setting the icon is ignored, so the form still loads.
        Try
            Dim cFu As New Common.mainFunctions
            Me.Icon = cFu.doReturnIconForBackOffice
        Catch ex As Exception

        End Try
        setFirstpopup()
        t_name.Select()
    End Sub

    Public Sub setFirstpopup()
        Dim listing As New List(Of DTO.Customer.usualDTO)

        listing = customerDAO.getAllUsuals(customerID)

        ' The binding is cleared first, so an empty result leaves the list empty instead of
        ' showing the old rows.
        lstUsuals.DataSource = Nothing

        If listing.Count > 0 Then
            Dim listOrderDescriptions As New List(Of String)

            For i As Integer = 0 To listing.Count - 1
                ' For example, ID 12 with the name "Friday lunch" gives "12::Friday lunch"; the
                ' double-click handler depends on this format.
                listOrderDescriptions.Add(listing.Item(i).IDProperty & "::" & listing.Item(i).t_nameProperty)
            Next
            lstUsuals.DataSource = listOrderDescriptions
        End If
    End Sub

    Private Sub lstUsuals_DoubleClick(sender As Object, e As System.EventArgs) Handles lstUsuals.DoubleClick
        If lstUsuals.SelectedIndex <> -1 Then
            ' The name is everything after the first "::". For "12::Friday lunch", IndexOf is 2,
            ' so the name starts at 4 and has length 16-4=12. A name that itself contains "::"
            ' still comes back whole.
            Dim selectedString As String = lstUsuals.SelectedItem.ToString.Substring(lstUsuals.SelectedItem.ToString.IndexOf("::") + 2, lstUsuals.SelectedItem.ToString.Length - (lstUsuals.SelectedItem.ToString.IndexOf("::") + 2))
            Dim selectedID As Integer = CInt(lstUsuals.SelectedItem.ToString.Substring(0, lstUsuals.SelectedItem.ToString.IndexOf("::")))

            frmError.lblError.Text = "You are about to delete '" & selectedString & "'. Are you sure?"
            frmError.ShowDialog()
            ' Only returnClick = 1 counts as confirmation; any other value keeps the entry.
            If frmError.returnClick = 1 Then
                customerDAO.deleteUsual(selectedID)
                setFirstpopup()
            End If
        End If

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If t_name.Text.Trim = "" Then
            frmInformation.lblInformation.Text = "Please enter a Friendly Name."
            frmInformation.ShowDialog()
        ElseIf t_orderID.Text.Trim = "" Then
            frmInformation.lblInformation.Text = "Please enter an Order ID Number."
            frmInformation.ShowDialog()
        Else
            Try
                ' This is only a parse test: non-numeric text throws, and the handler shows a
                ' message and exits.
                Dim iRes As Integer = CInt(t_orderID.Text)
            Catch ex As Exception
                frmInformation.lblInformation.Text = "Order Number must be a number."
                frmInformation.ShowDialog()
                Exit Sub
            End Try

            ' A result of 0 from checkOrderID is treated as an unknown order, and nothing is
            ' saved.
            If customerDAO.checkOrderID(CInt(t_orderID.Text)) = 0 Then
                frmInformation.lblInformation.Text = "Order ID is not valid!"
                frmInformation.ShowDialog()
            Else
                ' Single quotes in the name are doubled before it is passed to saveUsual.
                customerDAO.saveUsual(customerID, CInt(t_orderID.Text), t_name.Text.Replace("'", "''"))
                t_name.Text = ""
                t_orderID.Text = ""
                setFirstpopup()
            End If
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
