' Edits one staff record in a Windows form, with the shared staffID deciding the mode: 0 means a
' new record, and any other value is loaded through the staff DAO. That happens on load or after
' the search dialog returns. freshLoad resets every control to its defaults, and populateFields
' copies a DTO into the controls and sets staffID. saveStaff reverses that mapping, then adds or
' updates the record depending on staffID. Escape closes the form, F5 saves and F1 searches.
' Closing refreshes the staff cache and clears staffID so the next opening starts blank.
Imports JALRATIX.DAO
Imports JALRATIX.Common

Public Class frmMaintainStaff

    ''' <summary>
    ''' Form-level DAO shared by load, save and delete; the search handler creates its own local
    ''' instance instead.
    ''' </summary>
    Dim staffDAO As DAO.Staff.staffDAOImpl = New DAO.Staff.staffDAOImpl

    'Begin Global Variables
    Public Shared staffID As Integer
    'End Global Variables

    Dim mainFunctions As mainFunctions = New mainFunctions

    ''' <summary>
    ''' Escape closes the form, which also runs the FormClosing cleanup.
    ''' </summary>
    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' The KeyEventArgs is passed through as the click's EventArgs; btnSearch_Click never reads its
    ''' arguments.
    ''' </summary>
    Private Sub frmMaintainClients_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F5 Then
            e.Handled = True
            saveStaff()
        ElseIf e.KeyCode = Keys.F1 Then
            Call btnSearch_Click(sender, e)
        End If
    End Sub


    ''' <summary>
    ''' Refreshes the cached staff data, then resets staffID to 0 so the next Load takes the
    ''' new-record path.
    ''' </summary>
    Private Sub frmMaintainClients_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim cacheDAO As New Cache.cacheDAOImpl
        cacheDAO.doStaff()
        staffID = Nothing
        t_name.Select()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' KeyPress runs before the typed character is inserted, so Text is still the old value here.
    ''' If it is the lone "0" that saveStaff writes into empty fields, it is cleared so the
    ''' keystroke replaces it. For example, "0" plus typing 5 gives "5", not "05".
    ''' </summary>
    Private Sub t_pass_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_pass.KeyPress
        mainFunctions.checkIfNumberIsInteger(sender, e)
        If Trim(t_pass.Text).Length = 1 Then
            If Trim(t_pass.Text) = "0" Then
                t_pass.Text = ""
            End If
        End If

    End Sub
    ''' <summary>
    ''' Same placeholder-zero clearing as the password box, but allowing decimal input for wages.
    ''' </summary>
    Private Sub tt_wages_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles t_wages.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
        If Trim(t_wages.Text).Length = 1 Then
            If Trim(t_wages.Text) = "0" Then
                t_wages.Text = ""
            End If
        End If
    End Sub


    ''' <summary>
    ''' Each field gets the same focus pattern: GotFocus paints it blue and selects all text, and
    ''' LostFocus restores grey.
    ''' </summary>
    Private Sub t_name_GotFocus(sender As Object, e As System.EventArgs) Handles t_name.GotFocus
        t_name.BackColor = Color.FromArgb(0, 173, 238)
        t_name.SelectAll()
    End Sub

    Private Sub t_name_LostFocus(sender As Object, e As System.EventArgs) Handles t_name.LostFocus
        t_name.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_position_GotFocus(sender As Object, e As System.EventArgs) Handles t_position.GotFocus
        t_position.BackColor = Color.FromArgb(0, 173, 238)
        t_position.SelectAll()
    End Sub

    Private Sub t_position_LostFocus(sender As Object, e As System.EventArgs) Handles t_position.LostFocus
        t_position.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_pass_GotFocus(sender As Object, e As System.EventArgs) Handles t_pass.GotFocus
        t_pass.BackColor = Color.FromArgb(0, 173, 238)
        t_pass.SelectAll()
    End Sub

    Private Sub t_pass_LostFocus(sender As Object, e As System.EventArgs) Handles t_pass.LostFocus
        t_pass.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_wages_GotFocus(sender As Object, e As System.EventArgs) Handles t_wages.GotFocus
        t_wages.BackColor = Color.FromArgb(0, 173, 238)
        t_wages.SelectAll()
    End Sub

    Private Sub t_wages_LostFocus(sender As Object, e As System.EventArgs) Handles t_wages.LostFocus
        t_wages.BackColor = Color.FromArgb(135, 135, 135)
    End Sub


    ''' <summary>
    ''' For the combo box, SelectAll selects its editable text, matching the text boxes.
    ''' </summary>
    Private Sub cboPriority_GotFocus(sender As Object, e As System.EventArgs) Handles cboPriority.GotFocus
        cboPriority.BackColor = Color.FromArgb(0, 173, 238)
        cboPriority.SelectAll()
    End Sub

    Private Sub cboPriority_LostFocus(sender As Object, e As System.EventArgs) Handles cboPriority.LostFocus
        cboPriority.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_phone_GotFocus(sender As Object, e As System.EventArgs) Handles t_phone.GotFocus
        t_phone.BackColor = Color.FromArgb(0, 173, 238)
        t_phone.SelectAll()
    End Sub

    Private Sub t_phone_LostFocus(sender As Object, e As System.EventArgs) Handles t_phone.LostFocus
        t_phone.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub frmMaintainStaff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A failure to get the icon is ignored so the form still opens.
        Try
            Dim mainFunctions As New mainFunctions
            Me.Icon = mainFunctions.doReturnIconForBackOffice()
        Catch ex As Exception
            ' do nothing
        End Try
        If staffID = Nothing Then
            freshLoad()
            t_name.ReadOnly = False
        Else
            Dim theStaff As DTO.Staff.staffDTO = New DTO.Staff.staffDTO
            Dim theStaffList As New List(Of DTO.Staff.staffDTO)
            theStaffList = staffDAO.getStaff(staffID, "Staff ID")
            ' If no row matches the ID, the newly constructed DTO is shown instead.
            If theStaffList.Count > 0 Then
                theStaff = theStaffList(0)
            End If
            populateFields(theStaff)
            ' The name can only be typed for new records; existing staff keep their name locked.
            t_name.ReadOnly = True
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        saveStaff()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ' Clears the controls but not staffID, so the record is reloaded only if staffID is
        ' positive once the modal search returns.
        freshLoad()
        frmSearch.isStaff = 1
        frmSearch.ShowDialog()
        If staffID > 0 Then
            t_name.ReadOnly = True
            Dim staffDAO As DAO.Staff.staffDAOImpl = New DAO.Staff.staffDAOImpl
            Dim theStaff As DTO.Staff.staffDTO = New DTO.Staff.staffDTO
            Dim theStaffList As New List(Of DTO.Staff.staffDTO)
            theStaffList = staffDAO.getStaff(staffID, "Staff ID")
            If theStaffList.Count > 0 Then
                theStaff = theStaffList(0)
            End If
            populateFields(theStaff)
            t_name.SelectAll()
            lblStatus.Visible = False
        End If

    End Sub


    ''' <summary>
    ''' Maps a DTO onto the controls and makes its ID current; callers ignore the Integer result.
    ''' Combo indexes are stored values minus an offset, e.g. day 1 gives index 0 and year 1985
    ''' gives index 45.
    ''' </summary>
    Function populateFields(oneStaff As DTO.Staff.staffDTO) As Integer
        staffID = oneStaff.t_staffIDProperty
        t_staffID.Text = oneStaff.t_staffIDProperty
        t_name.Text = oneStaff.t_nameProperty
        t_position.Text = oneStaff.t_positionProperty
        t_wages.Text = oneStaff.t_wagesProperty
        t_pass.Text = oneStaff.T_passProperty
        ' Stored access 1 selects index 0, 2 selects 2, 3 selects 3, and anything else selects 1.
        ' saveStaff maps back by the item text, so the combo's item order must agree with these
        ' indexes.
        If oneStaff.t_adminProperty = 1 Then
            cboAccessLevel.SelectedIndex = 0
        ElseIf oneStaff.t_adminProperty = 2 Then
            cboAccessLevel.SelectedIndex = 2
        ElseIf oneStaff.t_adminProperty = 3 Then
            cboAccessLevel.SelectedIndex = 3
        Else
            cboAccessLevel.SelectedIndex = 1
        End If
        btnDelete.Visible = True
        If oneStaff.t_geniusProperty = 1 Then
            chkPosition.Checked = True
        Else
            chkPosition.Checked = False
        End If
        t_phone.Text = oneStaff.t_phoneProperty
        ' A stored value below the offset produces a negative index, which the combo rejects with
        ' an exception.
        cboPriority.SelectedIndex = oneStaff.t_priorityProperty - 1
        t_day.SelectedIndex = oneStaff.t_dayProperty - 1
        t_month.SelectedIndex = oneStaff.t_monthProperty - 1
        t_year.SelectedIndex = oneStaff.t_yearProperty - 1940
        t_cat.SelectedIndex = oneStaff.t_catProperty - 1
        t_sub_cat.SelectedIndex = oneStaff.t_sub_catProperty - 1
        t_cat_2.SelectedIndex = oneStaff.t_cat_2Property - 1
        t_sub_cat_2.SelectedIndex = oneStaff.t_sub_cat_2Property - 1
        ' Hours are stored as whole numbers and shown with ":00", e.g. 9 becomes "9:00"; saveStaff
        ' parses back the part before the colon.
        t_from.Text = oneStaff.t_fromProperty & ":00"
        t_until.Text = oneStaff.t_untilProperty & ":00"
        t_from_2.Text = oneStaff.t_from_2Property & ":00"
        t_until_2.Text = oneStaff.t_until_2Property & ":00"

    End Function
    ''' <summary>
    ''' Resets the form for a new record; access index 1 matches the fallback access code 0, and
    ''' priority index 4 is saved as priority 5.
    ''' </summary>
    Sub freshLoad()
        lblStatus.Visible = False
        t_name.Text = ""
        t_position.Text = ""
        t_wages.Text = ""
        t_pass.Text = ""
        t_staffID.Text = "NEW"
        cboAccessLevel.SelectedIndex = 1
        btnDelete.Visible = False
        t_phone.Text = ""
        cboPriority.SelectedIndex = 4
        t_day.SelectedIndex = 0
        t_month.SelectedIndex = 0
        t_year.SelectedIndex = 0
        t_cat.SelectedIndex = 0
        t_sub_cat.SelectedIndex = 0
        t_cat_2.SelectedIndex = 0
        t_sub_cat_2.SelectedIndex = 0
        t_from.SelectedIndex = 0
        t_from_2.SelectedIndex = 7
        t_until.SelectedIndex = 6
        t_until_2.SelectedIndex = 11
        chkPosition.Checked = False


    End Sub
    Sub saveStaff()
        lblStatus.Visible = False
        ' A name is the only required field; nothing is saved without it.
        If Trim(t_name.Text) = "" Then
            frmError.btnCancel.Visible = False
            frmError.lblError.Text = "Please enter at least the Person's name."
            frmError.ShowDialog()
            lblStatus.Visible = False
        Else
            ' Empty numeric boxes are written back as "0" so CInt and CDbl below get a number.
            If t_pass.Text = "" Then
                t_pass.Text = "0"
            End If
            If t_wages.Text = "" Then
                t_wages.Text = "0"
            End If
            Dim theStaff As DTO.Staff.staffDTO = New DTO.Staff.staffDTO
            theStaff.t_nameProperty = t_name.Text
            theStaff.t_positionProperty = t_position.Text
            theStaff.t_wagesProperty = CDbl(t_wages.Text)
            theStaff.T_passProperty = CInt(t_pass.Text)
            ' Inverse of populateFields' access mapping, matched by item text; any other text is
            ' saved as code 0.
            If cboAccessLevel.Text = "Manager" Then
                theStaff.t_adminProperty = 1
            ElseIf cboAccessLevel.Text = "Employee with Discount" Then
                theStaff.t_adminProperty = 2
            ElseIf cboAccessLevel.Text = "Employee with Till Access" Then
                theStaff.t_adminProperty = 3
            Else
                theStaff.t_adminProperty = 0
            End If
            ' Always 1, so the setDefault call below runs before every add and update.
            theStaff.t_defaultProperty = 1
            theStaff.t_phoneProperty = t_phone.Text.Trim
            theStaff.t_priorityProperty = cboPriority.SelectedIndex + 1
            theStaff.t_dayProperty = t_day.SelectedIndex + 1
            theStaff.t_monthProperty = t_month.SelectedIndex + 1
            ' Year index plus 1940, e.g. index 45 is saved as 1985.
            theStaff.t_yearProperty = t_year.SelectedIndex + 1940
            theStaff.t_catProperty = t_cat.SelectedIndex + 1
            theStaff.t_sub_catProperty = t_sub_cat.SelectedIndex + 1
            theStaff.t_cat_2Property = t_cat_2.SelectedIndex + 1
            theStaff.t_sub_cat_2Property = t_sub_cat_2.SelectedIndex + 1
            ' The hour is the text before the colon, e.g. "14:00" has the colon at 2, giving "14"
            ' and then 14. Text without a colon makes IndexOf return -1 and Substring throw.
            theStaff.t_fromProperty = CInt(t_from.Text.Substring(0, t_from.Text.IndexOf(":")))
            theStaff.t_from_2Property = CInt(t_from_2.Text.Substring(0, t_from_2.Text.IndexOf(":")))
            theStaff.t_untilProperty = CInt(t_until.Text.Substring(0, t_until.Text.IndexOf(":")))
            theStaff.t_until_2Property = CInt(t_until_2.Text.Substring(0, t_until_2.Text.IndexOf(":")))
            If chkPosition.Checked = True Then
                theStaff.t_geniusProperty = 1
            Else
                theStaff.t_geniusProperty = 0
            End If
            ' The DAO signals success by returning 1; any other value takes the error branch.
            Dim insertSuccessfull As Integer = 0
            If theStaff.t_defaultProperty = 1 Then staffDAO.setDefault()
            ' 0 means the record was never saved, so insert; otherwise the loaded ID is attached
            ' and the row is updated.
            If staffID = Nothing Then
                insertSuccessfull = staffDAO.addStaff(theStaff)
            Else
                theStaff.t_staffIDProperty = staffID
                insertSuccessfull = staffDAO.updateStaff(theStaff)
            End If
            If insertSuccessfull = 1 Then
                If staffID = Nothing Then
                    lblStatus.Text = "Added!"
                Else
                    ' Keeps the main form's logged-in name current when users edit their own
                    ' record.
                    If staffID = frmMain.theStaffID Then
                        frmMain.theStaffName = t_name.Text
                    End If
                    lblStatus.Text = "Updated!"
                End If
                lblStatus.Visible = True
                ' staffID is still 0 after an add, so the newest row is reloaded to show its ID.
                ' The "Added!" check then closes the form, whose closing handler resets staffID
                ' again.
                If staffID = Nothing Then
                    Dim returnStaff As DTO.Staff.staffDTO = New DTO.Staff.staffDTO
                    returnStaff = staffDAO.getLastStaff()
                    populateFields(returnStaff)
                End If
                If lblStatus.Text = "Added!" Then
                    Me.Close()
                End If
            Else
                MsgBox("An error has occurred while trying to save your staff")
                lblStatus.Text = "ERROR!!"
                lblStatus.Visible = True
            End If
        End If
    End Sub


    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Only a loaded record can be deleted, and never the record matching the main form's
        ' logged-in staff ID.
        If staffID > 0 Then
            If frmMain.theStaffID = staffID Then
                frmInformation.lblInformation.Text = "You cannot delete your own login " & t_name.Text & "!"
                frmInformation.ShowDialog()
            Else
                Dim intQuestion As MsgBoxResult = MsgBox("You are about to delete " & t_name.Text & ". Are you sure?", MsgBoxStyle.YesNo)
                If intQuestion = MsgBoxResult.Yes Then
                    staffDAO.deleteStaff(staffID)
                    ' Cleared before closing so the form holds no stale ID while it shuts down.
                    staffID = Nothing
                    freshLoad()
                    Me.Close()
                End If
            End If
        Else
            MsgBox("No ID was sent, form will close now!")
            Me.Close()
        End If
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub lnkAdvancedWages_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkAdvancedWages.LinkClicked
        ' Advanced wages need a saved record; for a new one the link does nothing.
        If staffID = Nothing Then Return
        Dim parentLocationX As Integer = Me.Location.X
        Dim parentLocationY As Integer = Me.Location.Y
        ' Moves this form off-screen while the modal wages dialog is open, then restores its
        ' position once the dialog returns.
        Me.Location = New Point(5000, 5000)
        frmAdvancesWages.staffID = staffID
        frmAdvancesWages.ShowDialog()
        Me.Location = New Point(parentLocationX, parentLocationY)
    End Sub
End Class
