' Runs the customer maintenance form: opening it, handling keys, highlighting the focused field,
' searching and moving between records. A scan is captured as keystrokes between a "~" and Enter.
' While a scan is being captured, every button click calls enterKeyPressed in place of the
' button's own action. Load and Search both turn customerID into a customerDTO through getCustomer
' and show it with populateFields. freshLoad clears the form when no customer is chosen. Closing
' the form refreshes the customer cache and sets customerID back to 0.
Imports System.IO
Imports JALRATIX.DTO.Customer
Imports JALRATIX.DAO.Customer
Imports JALRATIX.DAO.Cache
Imports JALRATIX.Common

Partial Public Class frmMaintainCustomers
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared, so every instance of the form sees the same value. Load clears it, and it is passed
    ''' to frmChangePicture as the starting picture.
    ''' </summary>
    Public Shared picture As String = ""
    Public Shared returnItem As String = ""

    ''' <summary>
    ''' Escape (Chr(27)) is checked first and closes the form whether or not a scan is in progress.
    ''' A "~" starts capture by clearing barcodeData and setting barcodeFlag to 1. Each later key is
    ''' added to the buffer and marked handled until Enter ends the capture. For example, the keys
    ''' ~,1,2,3,Enter leave barcodeData as "123" and call enterKeyPressed once.
    ''' </summary>
    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(27) Then
            e.Handled = True
            Me.Close()
        End If
        Try
            If e.KeyChar.ToString = "~" Then
                barcodeData = ""
                barcodeFlag = 1
            ElseIf e.KeyChar = Chr(13) And barcodeFlag = 1 Then
                ' The flag is cleared before the check at the bottom of this method, so the Enter
                ' key itself is never added to barcodeData.
                barcodeFlag = 0
                e.Handled = True
                ' If "~" is followed straight away by Enter, capture ends with an empty buffer and
                ' enterKeyPressed is not called.
                If Not barcodeData = "" Then
                    enterKeyPressed()
                End If
            End If
        Catch ex As Exception
        End Try
        If barcodeFlag = 1 Then
            ' The starting "~" is marked handled but kept out of the buffer. Every other key
            ' during capture is added, and handling it stops it from acting as normal input.
            If Not e.KeyChar.ToString.Equals("~") Then barcodeData &= e.KeyChar.ToString()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' F5 saves without clicking the button. F1 runs the Search click handler directly, so it
    ''' follows the same barcode check and search flow.
    ''' </summary>
    Private Sub frmMaintainClients_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F5 Then
            e.Handled = True
            savecustomer()
        ElseIf e.KeyCode = Keys.F1 Then
            btnSearch_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the customer cache through doCustomers, so other screens see any edits. It then
    ''' sets customerID to 0, which Load treats as "no customer selected".
    ''' </summary>
    Private Sub frmMaintainClients_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim customerDAO = New cacheDAOImpl
        customerDAO.doCustomers()

        customerID = 0
        t_salut.Select()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Every text box below uses the same pair of handlers: a highlight colour on focus and grey on
    ''' leaving. SelectAll makes typing replace the current value instead of adding to it.
    ''' </summary>
    Private Sub t_company_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_company.GotFocus
        t_company.BackColor = Color.FromArgb(0, 173, 238)
        t_company.SelectAll()
    End Sub

    Private Sub t_company_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_company.LostFocus
        t_company.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_salut_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_salut.GotFocus
        t_salut.BackColor = Color.FromArgb(0, 173, 238)
        t_salut.SelectAll()
    End Sub

    Private Sub t_salut_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_salut.LostFocus
        t_salut.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_name_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_name.GotFocus
        t_name.BackColor = Color.FromArgb(0, 173, 238)
        t_name.SelectAll()
    End Sub

    Private Sub t_name_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_name.LostFocus
        t_name.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_surname_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_surname.GotFocus
        t_surname.BackColor = Color.FromArgb(0, 173, 238)
        t_surname.SelectAll()
    End Sub

    Private Sub t_surname_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_surname.LostFocus
        t_surname.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_phone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_phone.GotFocus
        t_phone.BackColor = Color.FromArgb(0, 173, 238)
        t_phone.SelectAll()
    End Sub

    Private Sub t_phone_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_phone.LostFocus
        t_phone.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_mobile_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_mobile.GotFocus
        t_mobile.BackColor = Color.FromArgb(0, 173, 238)
        t_mobile.SelectAll()
    End Sub

    Private Sub t_mobile_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_mobile.LostFocus
        t_mobile.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_email_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_email.GotFocus
        t_email.BackColor = Color.FromArgb(0, 173, 238)
        t_email.SelectAll()
    End Sub

    Private Sub t_email_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_email.LostFocus
        t_email.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_add1_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_add1_1.GotFocus
        t_add1_1.BackColor = Color.FromArgb(0, 173, 238)
        t_add1_1.SelectAll()
    End Sub

    Private Sub t_add1_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_add1_1.LostFocus
        t_add1_1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_add2_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_add2_1.GotFocus
        t_add2_1.BackColor = Color.FromArgb(0, 173, 238)
        t_add2_1.SelectAll()
    End Sub

    Private Sub t_add2_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_add2_1.LostFocus
        t_add2_1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_add3_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_add3_1.GotFocus
        t_add3_1.BackColor = Color.FromArgb(0, 173, 238)
        t_add3_1.SelectAll()
    End Sub

    Private Sub t_add3_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_add3_1.LostFocus
        t_add3_1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_city_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_city_1.GotFocus
        t_city_1.BackColor = Color.FromArgb(0, 173, 238)
        t_city_1.SelectAll()
    End Sub

    Private Sub t_city_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_city_1.LostFocus
        t_city_1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_postcode_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_postcode_1.GotFocus
        t_postcode_1.BackColor = Color.FromArgb(0, 173, 238)
        t_postcode_1.SelectAll()
    End Sub

    Private Sub t_postcode_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_postcode_1.LostFocus
        t_postcode_1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_region_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_region_1.GotFocus
        t_region_1.BackColor = Color.FromArgb(0, 173, 238)
        t_region_1.SelectAll()
    End Sub

    Private Sub t_region_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_region_1.LostFocus
        t_region_1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_country_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_country_1.GotFocus
        t_country_1.BackColor = Color.FromArgb(0, 173, 238)
        t_country_1.SelectAll()
    End Sub

    Private Sub t_country_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_country_1.LostFocus
        t_country_1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_loyaltyID_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_loyaltyID.GotFocus
        t_loyaltyID.BackColor = Color.FromArgb(0, 173, 238)
        t_loyaltyID.SelectAll()
    End Sub

    Private Sub t_loyaltyID_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_loyaltyID.LostFocus
        t_loyaltyID.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_loyaltyDiscount_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_loyaltyDiscount.GotFocus
        t_loyaltyDiscount.BackColor = Color.FromArgb(0, 173, 238)
        t_loyaltyDiscount.SelectAll()
    End Sub

    Private Sub t_loyaltyDiscount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_loyaltyDiscount.LostFocus
        t_loyaltyDiscount.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Key filtering is passed to mainFunctions. The discount box uses the integer check, while the
    ''' loyalty ID box below uses the double check.
    ''' </summary>
    Private Sub t_loyaltyDiscount_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_loyaltyDiscount.KeyPress
        mainFunctions.checkIfNumberIsInteger(sender, e)
    End Sub

    Private Sub t_loyaltyID_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_loyaltyID.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub frmMaintaincustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If setting the icon fails, the error is ignored so the form still opens.
        Try
            Dim mainFunct = New mainFunctions
            Me.Icon = mainFunct.doReturnIconForBackOffice
        Catch ex As Exception
        End Try

        ' If a scan was still being captured when the form opened, the scan is handed to
        ' enterKeyPressed and the rest of the setup below is skipped.
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            picture = ""

            ' The extra button appears when either the marker file exists or Constants.iTakeOut is
            ' positive. In both cases an existing customer must be loaded.
            If File.Exists("C:\JalraTix\iTakeOut\itakeout.txt") Or Constants.iTakeOut > 0 Then
                If Not customerID = 0 Then
                    btniTakeOut.Visible = True
                End If
            End If

            ' A customerID of 0 opens a blank form. The duplicate link is hidden and group boxes 1
            ' to 3 stay disabled.
            If customerID = 0 Then
                lnkDuplicate.Visible = False

                freshLoad()
                GroupBox1.Enabled = False
                GroupBox2.Enabled = False
                GroupBox3.Enabled = False
            Else
                lnkDuplicate.Visible = True

                Dim customerResult As New List(Of customerDTO)
                Dim customer As New customerDTO()
                ' Looks up by "customer ID" and uses the first match. If nothing matches, the
                ' empty customerDTO made above is passed to populateFields, so the fields show its
                ' default values.
                customerResult = customerDAO.getCustomer(customerID, "customer ID", 0, 0)
                If customerResult.Count > 0 Then
                    customer = customerResult(0)
                End If

                populateFields(customer)

            End If

            ' In car wash mode the address block is reused for vehicle details: the extra address
            ' lines and their labels are hidden, and two labels are renamed.
            If Constants.isCarWash = 1 Then
                GroupBox5.Text = "Car Details"

                t_add2_1.Visible = False
                t_add3_1.Visible = False
                t_postcode_1.Visible = False
                t_region_1.Visible = False
                t_country_1.Visible = False
                Label15.Visible = False
                Label14.Visible = False
                Label6.Visible = False

                Label18.Text = "Make / Model"
                Label17.Text = "Rego"
            End If

            t_company.Select()

            ' Selects the first entry, so t_since must have at least one item or setting
            ' SelectedIndex throws.
            t_since.SelectedIndex = 0

        End If
    End Sub

    ''' <summary>
    ''' Like every button below, this runs enterKeyPressed while a scan is in progress and only
    ''' saves when no scan is pending.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            savecustomer()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            Me.Close()
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' The form is cleared before the modal search opens, so if the search selects nothing
            ' the form stays empty and is not left showing the previous record.
            freshLoad()
            ' Tells the shared search form to look up customers before it is shown modally.
            frmSearch.isCustomer = 1
            frmSearch.ShowDialog()

            ' Checked after the dialog closes. A value above 0 is taken as the chosen customer and
            ' loaded with its own CustomerDAOImpl.
            If customerID > 0 Then
                Dim customerDAO As New CustomerDAOImpl
                Dim customerResult As New List(Of customerDTO)
                Dim customer As New customerDTO()
                customerResult = customerDAO.getCustomer(customerID, "customer ID", 0, 0)
                If customerResult.Count > 0 Then
                    customer = customerResult(0)
                End If

                populateFields(customer)
                t_salut.SelectAll()
                ' The status label is hidden once a record has been loaded by search.
                lblStatus.Visible = False
            End If
        End If
    End Sub

    Private Sub lnkChangePicture_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' When Constants.isServer is 1, a message is shown in place of the picture editor.
            ' Otherwise the editor opens with the form's current picture.
            If Constants.isServer = 1 Then
                frmInformation.lblInformation.Text = "You cannot modify Picture Settings" & _
                " when running a Client copy " & vbCrLf & _
                " of ELRODEX POS."
                frmInformation.ShowDialog()
            Else
                frmChangePicture.initialPicture = picture
                frmChangePicture.ShowDialog()
            End If
        End If
    End Sub

    Private Sub btnFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirst.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' nextPrevious takes a direction code: 1 here for First, 2 for Previous, 3 for Next
            ' and 4 for Last in the handlers below.
            nextPrevious(1)
        End If
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            nextPrevious(2)
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            nextPrevious(3)
        End If
    End Sub

    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            nextPrevious(4)
        End If
    End Sub


End Class
