' Maintains a three-level tree of popups, their categories and each category's sub-categories
' through popupDAOImpl, walking the user down one level at a time. setFirstpopup, setSecondpopup
' and setThirdpopup each enable one level's list, lock the levels above it and fill the list from
' getpopupList, so btn1 and btn2 advance the stage, and the add and delete handlers refresh a
' level by calling the same method again. Category list items carry an ID and a name joined by ';
' ', and the handlers slice both out of the selected text instead of keeping them in fields. The
' shared fields addNew and selectPopup carry state in and out of the form, and closing reloads the
' popup and product caches.
Imports JALRATIX.Common
Imports JALRATIX.DAO.Popups
Imports JALRATIX.DAO.Cache
Imports JALRATIX.DTO.Popups
Public Class frmMaintainPopups

    ''' <summary>
    ''' Set to 0 when the form is left by Escape or Cancel and to 1 after a successful duplicate, so
    ''' code that opened the form can read how it ended.
    ''' </summary>
    Public Shared addNew As Integer
    ''' <summary>
    ''' When not empty on load, the popup list item with exactly this text is selected and opened at
    ''' the category stage straight away.
    ''' </summary>
    Public Shared selectPopup As String

    Dim mainFunctions As New mainFunctions
    Dim popupDAO As New popupDAOImpl
    ''' <summary>
    ''' Guard for chkKeepOpen_CheckedChanged: it is 0 while lstCategory_SelectedIndexChanged sets
    ''' the checkbox from stored data, so that load does not write the value straight back through
    ''' updatePopupLoop, and 1 once the user can change it.
    ''' </summary>
    Dim doUpdate As Integer = 0

    Private Sub t_name_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_extra.GotFocus
        t_extra.BackColor = Color.FromArgb(0, 173, 238)
        t_extra.SelectAll()
    End Sub

    Private Sub t_name_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_extra.LostFocus
        t_extra.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_product_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_product.GotFocus
        t_product.BackColor = Color.FromArgb(0, 173, 238)
        t_product.SelectAll()
    End Sub

    Private Sub t_product_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_product.LostFocus
        t_product.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Escape closes the form with addNew reset to 0, the same outcome as btnCancel_Click; marking
    ''' the key handled stops it reaching other controls.
    ''' </summary>
    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            frmMaintainPopups.addNew = 0
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Every close path ends here, so the popup, category, sub-category and product caches are
    ''' rebuilt from the database after any edit made on this form.
    ''' </summary>
    Private Sub frmMaintainClients_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim cacheDAO As New cacheDAOImpl
        cacheDAO.doPopups()
        cacheDAO.doPopupCategory()
        cacheDAO.doPopupSubCategory()
        cacheDAO.doProducts()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Key filtering for the extra charge box is delegated to checkIfNumberIsDouble; any exception
    ''' it raises is ignored so typing is never interrupted.
    ''' </summary>
    Private Sub t_extra_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_extra.KeyPress
        Try
            mainFunctions.checkIfNumberIsDouble(sender, e)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmMaintainpopups_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Icon loading is wrapped on its own so a failure there leaves the rest of the load
            ' running.
            Dim doFunction As New mainFunctions
            Me.Icon = doFunction.doReturnIconForBackOffice()
        Catch ex As Exception

        End Try

        lblUpdated.Visible = False
        setFirstpopup()

        ' The index is stored as position plus one so that 0 can mean not found; a match at
        ' position 0 becomes 1 and is turned back into 0 before it is used. Opening goes through
        ' btn1_Click so the same checks and stage change apply as for a manual click.
        If Not frmMaintainPopups.selectPopup = "" Then
            Dim selectSelectedIndex As Integer = 0
            For f As Integer = 0 To lstMain.Items.Count - 1
                If lstMain.Items.Item(f).ToString = frmMaintainPopups.selectPopup Then
                    selectSelectedIndex = f + 1
                    Exit For
                End If
            Next

            If selectSelectedIndex > 0 Then
                selectSelectedIndex = selectSelectedIndex - 1
                lstMain.SelectedIndex = selectSelectedIndex
                btn1_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    ''' <summary>
    ''' Resets the form to the first stage: every category and sub-category control is disabled or
    ''' hidden and the popup list is reloaded from level 0.
    ''' </summary>
    Sub setFirstpopup()
        lstCategory.Enabled = False
        lstAddNewCategory.Enabled = False
        lstSubCategory.Enabled = False
        lnkAddSubCategory.Enabled = False
        btn2.Enabled = False
        chkKeepOpen.Visible = False
        cboColor.Visible = False
        btnMoveToLast.Visible = False
        lnkSaveColor.Visible = False
        lblExtra.Visible = False
        Label2.Visible = False
        t_extra.Visible = False
        t_product.Visible = False

        Dim popupList As New List(Of String)
        ' Arguments (0, 0) ask for the top level; an empty result gets the placeholder '--' so the
        ' list is never empty, and every handler that acts on a selection checks for that
        ' placeholder.
        popupList = popupDAO.getpopupList(0, 0)
        If popupList.Count = 0 Then
            popupList.Add("--")
        End If

        lstMain.DataSource = popupList
        ' Clearing the selection fires lstMain_SelectedIndexChanged, which disables btn1 until the
        ' user picks a popup again.
        lstMain.SelectedIndex = -1
    End Sub

    Private Sub lnkAddpopup_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkAddpopup.LinkClicked
        Dim popupName As String
        popupName = ""
        ' InputBox returns an empty string on Cancel, which the Trim test below treats the same as
        ' a blank name, so nothing is created.
        popupName = InputBox("Please enter a Popup Name.", "Popup Name", "Coffee Popup")
        If popupName.Trim <> "" Then
            ' Duplicate names are refused before createpopup is reached; only the trimmed name is
            ' checked, while the name passed to createpopup is the text as typed.
            If popupDAO.checkIfNameExists(0, popupName.Trim, 0) Then
                frmInformation.lblInformation.Text = popupName.Trim & " already exists." & vbCrLf & "Please try a different name?"
                frmInformation.ShowDialog()
            Else
                popupDAO.createpopup(popupName)
                lstMain.SelectedIndex = -1
                setFirstpopup()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking a popup deletes it, but only when frmError reports returnClick = 1; any
    ''' other value leaves the data unchanged.
    ''' </summary>
    Private Sub lstMain_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstMain.DoubleClick
        If lstMain.SelectedIndex <> -1 Then
            frmError.btnCancel.Visible = True
            frmError.lblError.Text = "You are about to delete Popup '" & lstMain.SelectedItem & "'. Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = 1 Then
                popupDAO.deletepopup(0, 0, lstMain.SelectedItem)
                setFirstpopup()
            End If
        End If
    End Sub

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        If lstMain.SelectedIndex <> -1 Then
            ' The '--' placeholder must not be opened, since getpopupID would be asked for a popup
            ' with that name.
            If lstMain.SelectedItem <> "--" Then
                setSecondpopup()
                lnkDuplicate.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any change of popup selection hides the duplicate link first and shows it again only for a
    ''' real popup, so it can never act on the placeholder or on no selection.
    ''' </summary>
    Private Sub lstMain_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstMain.SelectedIndexChanged
        lnkDuplicate.Visible = False
        If lstMain.SelectedIndex = -1 Then
            btn1.Enabled = False
            btn2.Enabled = False
            chkKeepOpen.Visible = False
        Else
            btn1.Enabled = True
            btn2.Enabled = False
            chkKeepOpen.Visible = False

            If lstMain.SelectedIndex <> -1 Then
                If lstMain.SelectedItem <> "--" Then
                    lnkDuplicate.Visible = True
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Second stage: the popup list is locked and the categories of the selected popup are loaded.
    ''' The popup ID is looked up by name each time, with getpopupID(0, 0, name) giving the
    ''' top-level ID that getpopupList(1, ...) needs.
    ''' </summary>
    Sub setSecondpopup()
        lstMain.Enabled = False
        lnkAddpopup.Enabled = False
        btn1.Enabled = False

        lstCategory.Enabled = True
        lstAddNewCategory.Enabled = True
        btn2.Enabled = True
        chkKeepOpen.Visible = True

        lblInfo.Text = "Select items for : " & lstMain.SelectedItem

        Dim popupList As New List(Of String)
        popupList = popupDAO.getpopupList(1, popupDAO.getpopupID(0, 0, lstMain.SelectedItem))
        If popupList.Count = 0 Then
            popupList.Add("--")
        End If

        lstCategory.DataSource = popupList
        lstCategory.SelectedIndex = -1

    End Sub

    Private Sub lstAddNewCategory_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lstAddNewCategory.LinkClicked
        Dim popupName As String
        popupName = ""
        popupName = InputBox("Please enter a category for: " & lstMain.SelectedItem, "Category", "e.g: Coffee Type")
        If popupName.Trim <> "" Then
            ' The new category is attached under the selected popup's ID; the trailing 0, 0 fill
            ' the extra charge and loop values used for sub-categories.
            popupDAO.insetIntopopup(1, popupDAO.getpopupID(0, 0, lstMain.SelectedItem), popupName, 0, 0)
            lstCategory.SelectedIndex = -1
            setSecondpopup()
        End If
    End Sub

    Private Sub lstCategory_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstCategory.DoubleClick
        ' Category items have the form prefix, ID, '; ', name, and the ID is the text between
        ' position 4 and '; '. For an item 'xxxx12; Coffee Type', IndexOf('; ') is 6, so
        ' Substring(4, 2) gives '12'. Items without '; ' cannot be parsed this way, so the
        ' placeholder is ruled out first.
        If lstCategory.SelectedIndex <> -1 AndAlso lstCategory.SelectedItem.ToString <> "--" Then
            Dim ID As Integer = lstCategory.SelectedItem.ToString.Substring(4, lstCategory.SelectedItem.ToString.IndexOf("; ") - 4)
            frmError.btnCancel.Visible = True
            frmError.lblError.Text = "You are about to delete category ID: " & ID & ". Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = 1 Then
                popupDAO.getPopupByID(ID)
                setSecondpopup()
            End If
        End If
    End Sub

    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        If lstCategory.SelectedIndex <> -1 Then
            If lstCategory.SelectedItem <> "--" Then
                setThirdpopup()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Picking a category reads its stored loop value into chkKeepOpen. The name after '; ' is
    ''' taken as Substring(index + 2, length - (index + 2)); for 'xxxx12; Coffee Type' that is
    ''' Substring(8, 11), giving 'Coffee Type'.
    ''' </summary>
    Private Sub lstCategory_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstCategory.SelectedIndexChanged
        btn1.Enabled = False
        If lstCategory.SelectedIndex = -1 Then
            btn2.Enabled = False
            chkKeepOpen.Visible = False
        Else
            Dim findCategory As String = lstCategory.SelectedItem.ToString.Substring(lstCategory.SelectedItem.ToString.IndexOf("; ") + 2, lstCategory.SelectedItem.ToString.Length - (lstCategory.SelectedItem.ToString.IndexOf("; ") + 2))
            Dim findLoop As Integer = popupDAO.getPopupLoop(popupDAO.getpopupID(0, 0, lstMain.SelectedItem), findCategory)
            doUpdate = 0
            ' Only a stored loop value of exactly 1 checks the box; any other value leaves it
            ' clear.
            If findLoop = 1 Then
                chkKeepOpen.Checked = True
            Else
                chkKeepOpen.Checked = False
            End If
            doUpdate = 1
            btn2.Enabled = True
            chkKeepOpen.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Third stage: both upper lists are locked and the sub-categories of the selected category are
    ''' loaded by its ID, which is parsed from the category text rather than looked up by name as in
    ''' setSecondpopup.
    ''' </summary>
    Sub setThirdpopup()
        lstMain.Enabled = False
        lnkAddpopup.Enabled = False
        btn1.Enabled = False

        lstCategory.Enabled = False
        lstAddNewCategory.Enabled = False
        btn2.Enabled = False
        chkKeepOpen.Visible = False

        lstSubCategory.Enabled = True
        lnkAddSubCategory.Enabled = True

        Dim categoryName As String = lstCategory.SelectedItem.ToString.Substring(lstCategory.SelectedItem.ToString.IndexOf("; ") + 2, lstCategory.SelectedItem.ToString.Length - (lstCategory.SelectedItem.ToString.IndexOf("; ") + 2))
        lblInfo.Text = "Select items for : " & lstMain.SelectedItem & ", " & categoryName

        Dim ID As String = lstCategory.SelectedItem.ToString.Substring(4, lstCategory.SelectedItem.ToString.IndexOf("; ") - 4)

        Dim subpopupList As New List(Of String)
        subpopupList = popupDAO.getpopupList(2, ID)
        If subpopupList.Count = 0 Then
            subpopupList.Add("--")
        End If

        lstSubCategory.DataSource = subpopupList
        lstSubCategory.SelectedIndex = -1

    End Sub

    ''' <summary>
    ''' Adding a sub-category takes two prompts, first the name and then the extra charge; the name
    ''' is checked for duplicates only inside the selected category, whose ID is found from the
    ''' popup name and category name.
    ''' </summary>
    Private Sub lnkAddSubCategory_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkAddSubCategory.LinkClicked
        Dim categoryName As String = lstCategory.SelectedItem.ToString.Substring(lstCategory.SelectedItem.ToString.IndexOf("; ") + 2, lstCategory.SelectedItem.ToString.Length - (lstCategory.SelectedItem.ToString.IndexOf("; ") + 2))
        Dim popupName As String
        popupName = ""
        popupName = InputBox("Please enter a sub category for: " & lstMain.SelectedItem & ", " & categoryName, "Sub Category", "e.g: Skim")

        If popupName.Trim <> "" Then
            If popupDAO.checkIfNameExists(2, popupName.Trim, popupDAO.getpopupID(1, popupDAO.getpopupID(0, 0, lstMain.SelectedItem), categoryName)) Then
                frmInformation.lblInformation.Text = popupName.Trim & " already exists. Please try a different name?"
                frmInformation.ShowDialog()
            Else
                Dim extraCharge As String
                extraCharge = ""
                extraCharge = InputBox("Please enter 'Extra Charges $' for: " & lstMain.SelectedItem & ", " & categoryName & ": " & popupName, "Extra Charges", "0.00")
                Dim extraMoney As Double = 0
                ' Text that CDbl cannot convert becomes -1, so a blank, cancelled or non-numeric
                ' charge skips the insert just like a negative one; '0.00' gives 0 and is
                ' accepted.
                Try
                    extraMoney = CDbl(extraCharge)
                Catch ex As Exception
                    extraMoney = -1
                End Try
                If extraMoney >= 0 Then
                    Dim ID As String = lstCategory.SelectedItem.ToString.Substring(4, lstCategory.SelectedItem.ToString.IndexOf("; ") - 4)
                    ' Unlike the duplicate check above, the insert uses the category ID parsed
                    ' from the list text, and the loop value passed is 0.
                    popupDAO.insetIntopopup(2, ID, popupName, extraMoney, 0)

                    ' The edit panel is hidden before reloading because it shows a single
                    ' sub-category's details and the selection is being cleared.
                    lstSubCategory.SelectedIndex = -1
                    cboColor.Visible = False
                    btnMoveToLast.Visible = False
                    lnkSaveColor.Visible = False
                    lblExtra.Visible = False
                    Label2.Visible = False
                    t_extra.Visible = False
                    t_product.Visible = False

                    setThirdpopup()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletion asks for confirmation and removes the sub-category by its name within the category
    ''' ID parsed from the list text, then hides the edit panel and reloads the third stage.
    ''' </summary>
    Private Sub lstSubCategory_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSubCategory.DoubleClick
        lblUpdated.Visible = False
        If lstSubCategory.SelectedIndex <> -1 Then
            frmError.btnCancel.Visible = True
            frmError.lblError.Text = "You are about to delete sub-category '" & lstSubCategory.SelectedItem & "'. Are you sure?"
            frmError.ShowDialog()
            If frmError.returnClick = 1 Then
                Dim categoryName As String = lstCategory.SelectedItem.ToString.Substring(lstCategory.SelectedItem.ToString.IndexOf("; ") + 2, lstCategory.SelectedItem.ToString.Length - (lstCategory.SelectedItem.ToString.IndexOf("; ") + 2))
                Dim ID As String = lstCategory.SelectedItem.ToString.Substring(4, lstCategory.SelectedItem.ToString.IndexOf("; ") - 4)
                popupDAO.deletepopup(2, ID, lstSubCategory.SelectedItem)

                cboColor.Visible = False
                btnMoveToLast.Visible = False
                lnkSaveColor.Visible = False
                lblExtra.Visible = False
                Label2.Visible = False
                t_extra.Visible = False
                t_product.Visible = False

                setThirdpopup()
            End If
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    ''' <summary>
    ''' Writes the checkbox state as 1 or 0 against the popup ID and category name, but only when
    ''' doUpdate is 1, so loading a category's stored value does not cause a write.
    ''' </summary>
    Private Sub chkKeepOpen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeepOpen.CheckedChanged
        If doUpdate = 1 Then
            Dim loopValue As Integer = 0
            If chkKeepOpen.Checked = True Then
                loopValue = 1
            Else
                loopValue = 0
            End If
            Dim categoryName As String = lstCategory.SelectedItem.ToString.Substring(lstCategory.SelectedItem.ToString.IndexOf("; ") + 2, lstCategory.SelectedItem.ToString.Length - (lstCategory.SelectedItem.ToString.IndexOf("; ") + 2))
            popupDAO.updatePopupLoop(popupDAO.getpopupID(0, 0, lstMain.SelectedItem), categoryName, loopValue)
        End If
    End Sub

    ''' <summary>
    ''' A click on a real sub-category opens the edit panel and fills it from three lookups that
    ''' each resolve the category ID from the popup and category names and then find the row by
    ''' sub-category name; t_product starts as the current name so it can be renamed.
    ''' </summary>
    Private Sub lstSubCategory_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSubCategory.MouseClick
        lblUpdated.Visible = False
        If lstSubCategory.SelectedItem = "--" Then
        Else
            cboColor.Visible = True
            btnMoveToLast.Visible = True
            lnkSaveColor.Visible = True
            lblExtra.Visible = True
            Label2.Visible = True
            t_extra.Visible = True
            t_product.Visible = True

            Dim ID As Integer
            Dim categoryName As String = lstCategory.SelectedItem.ToString.Substring(lstCategory.SelectedItem.ToString.IndexOf("; ") + 2, lstCategory.SelectedItem.ToString.Length - (lstCategory.SelectedItem.ToString.IndexOf("; ") + 2))
            ID = popupDAO.getPopupProductID(popupDAO.getpopupID(1, popupDAO.getpopupID(0, 0, lstMain.SelectedItem), categoryName), lstSubCategory.SelectedItem)

            ' The stored colour value is used directly as the combo box position, so it lines up
            ' with the order of the names matched in lnkSaveColor_LinkClicked.
            cboColor.SelectedIndex = popupDAO.getPopupColor(popupDAO.getpopupID(1, popupDAO.getpopupID(0, 0, lstMain.SelectedItem), categoryName), lstSubCategory.SelectedItem)
            t_extra.Text = popupDAO.getPopupPrice(popupDAO.getpopupID(1, popupDAO.getpopupID(0, 0, lstMain.SelectedItem), categoryName), lstSubCategory.SelectedItem)
            t_product.Text = lstSubCategory.SelectedItem

        End If
    End Sub

    ''' <summary>
    ''' Duplicating copies the selected popup under a new name: each category is inserted under the
    ''' new popup ID with its loop value copied, then each of its sub-categories is copied with
    ''' name, extra charge and loop value.
    ''' </summary>
    Private Sub lnkDuplicate_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDuplicate.LinkClicked
        If lstMain.SelectedIndex <> -1 Then
            If lstMain.SelectedItem <> "--" Then
                Dim originalPopupName As String = lstMain.SelectedItem
                Dim duplicatePopupName As String = ""
                'get the name here
                duplicatePopupName = InputBox("Please enter a new name", "Popup Name", "e.g: " & lstMain.SelectedItem & " -Copy")
                If duplicatePopupName.Trim <> "" Then
                    ' A name that exists already, or a blank or cancelled entry, ends the handler
                    ' before anything is created.
                    If popupDAO.checkIfNameExists(0, duplicatePopupName.Trim, 0) Then
                        'message with the same name exists
                        frmInformation.lblInformation.Text = duplicatePopupName.Trim & " already exists." & vbCrLf & "Please try a different name?"
                        frmInformation.ShowDialog()
                        Exit Sub
                    End If
                Else
                    Exit Sub
                End If

                'create new popup
                popupDAO.createpopup(duplicatePopupName)

                'load second
                Dim secondPopupList As New List(Of String)
                Dim categoryID As String = ""

                ' Both IDs are looked up by name after createpopup, so the new popup must be found
                ' under the same text that was passed to it.
                Dim originalPopupID As Integer = popupDAO.getpopupID(0, 0, originalPopupName)
                Dim duplicateDAOID As Integer = popupDAO.getpopupID(0, 0, duplicatePopupName)

                secondPopupList = popupDAO.getpopupList(1, originalPopupID)
                For i As Integer = 0 To secondPopupList.Count - 1
                    Dim secondCategory As String = secondPopupList(i).ToString.Substring(secondPopupList(i).ToString.IndexOf("; ") + 2, secondPopupList(i).ToString.Length - (secondPopupList(i).ToString.IndexOf("; ") + 2))
                    popupDAO.insetIntopopup(1, duplicateDAOID, secondCategory, 0, 0)
                    popupDAO.updatePopupLoop(duplicateDAOID, secondCategory, popupDAO.getPopupLoop(originalPopupID, secondCategory))
                    ' The original category's ID, parsed from its list text, is used to read the
                    ' sub-categories to copy.
                    categoryID = secondPopupList(i).ToString.Substring(4, secondPopupList(i).ToString.IndexOf("; ") - 4)

                    'get the sub-categories here
                    Dim subCategoryList As New List(Of popupDTO)
                    subCategoryList = popupDAO.getSubSubForDuplicate(categoryID)

                    ' The new category's ID is not returned by insetIntopopup, so it is taken from
                    ' getLastAddedID right after the category was inserted and its loop value
                    ' copied; this order keeps the sub-categories attached to the copy and not to
                    ' the original.
                    Dim lastID As Integer = popupDAO.getLastAddedID()
                    For c As Integer = 0 To subCategoryList.Count - 1
                        popupDAO.insetIntopopup(2, lastID, subCategoryList(c).t_nameProperty, subCategoryList(c).t_extraProperty, subCategoryList(c).t_loopProperty)
                    Next

                Next

                frmInformation.lblInformation.Text = "Your popup has been duplicated."
                frmInformation.ShowDialog()
                ' Closing after a duplicate sets addNew to 1, the only path that does so, and the
                ' FormClosing handler then reloads the caches.
                frmMaintainPopups.addNew = 1
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves the edit panel for the selected sub-category. A blank new name is refused before
    ''' anything is written.
    ''' </summary>
    Private Sub lnkSaveColor_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnkSaveColor.Click
        If t_product.Text.Trim = "" Then
            frmInformation.lblInformation.Text = "Please enter a name!"
            frmInformation.ShowDialog()
            Exit Sub
        End If

        Dim categoryName As String = lstCategory.SelectedItem.ToString.Substring(lstCategory.SelectedItem.ToString.IndexOf("; ") + 2, lstCategory.SelectedItem.ToString.Length - (lstCategory.SelectedItem.ToString.IndexOf("; ") + 2))
        Dim popupDAO As New popupDAOImpl
        Dim colIndex As Integer = 0
        ' Colour names map to indexes 0 to 5 in this order; text matching none of them keeps
        ' colIndex at 0, the same as Gray.
        If cboColor.Text = "Gray" Then
            colIndex = 0
        ElseIf cboColor.Text = "Red" Then
            colIndex = 1
        ElseIf cboColor.Text = "Blue" Then
            colIndex = 2
        ElseIf cboColor.Text = "Green" Then
            colIndex = 3
        ElseIf cboColor.Text = "Orange" Then
            colIndex = 4
        ElseIf cboColor.Text = "Olive" Then
            colIndex = 5
        End If

        ' A blank extra charge is stored as 0 so that CDbl below gets a number, for example an
        ' empty box saves a price of 0.
        If t_extra.Text.Trim = "" Then
            t_extra.Text = 0
        End If

        ' All three saves find the row by the sub-category name still selected in the list, so the
        ' rename in savePopupName runs last; doing it first would leave the colour and price calls
        ' looking for a name that no longer exists.
        popupDAO.savePopupColor(popupDAO.getpopupID(1, popupDAO.getpopupID(0, 0, lstMain.SelectedItem), categoryName), lstSubCategory.SelectedItem, colIndex)
        popupDAO.savePopupPrice(popupDAO.getpopupID(1, popupDAO.getpopupID(0, 0, lstMain.SelectedItem), categoryName), lstSubCategory.SelectedItem, CDbl(t_extra.Text))
        popupDAO.savePopupName(popupDAO.getpopupID(1, popupDAO.getpopupID(0, 0, lstMain.SelectedItem), categoryName), lstSubCategory.SelectedItem, CDbl(t_extra.Text), t_product.Text)
        lblUpdated.Visible = True

        cboColor.Visible = False
        btnMoveToLast.Visible = False
        lnkSaveColor.Visible = False
        lblExtra.Visible = False
        Label2.Visible = False
        t_extra.Visible = False
        t_product.Visible = False

        setThirdpopup()
    End Sub

    ''' <summary>
    ''' Moves the selected sub-category to the end of its category: moveToLast returns the record,
    ''' and only when its IDProperty is above 0 is the row deleted and the same record added again
    ''' under the category ID.
    ''' </summary>
    Private Sub btnMoveToLast_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMoveToLast.Click
        If lstSubCategory.SelectedIndex <> -1 Then
            Dim categoryName As String = lstCategory.SelectedItem.ToString.Substring(lstCategory.SelectedItem.ToString.IndexOf("; ") + 2, lstCategory.SelectedItem.ToString.Length - (lstCategory.SelectedItem.ToString.IndexOf("; ") + 2))
            Dim ID As String = lstCategory.SelectedItem.ToString.Substring(4, lstCategory.SelectedItem.ToString.IndexOf("; ") - 4)

            ' The parsed category ID must convert to a number above 0 before any change is made.
            If CDbl(ID) > 0 Then
                Dim returnObj As New popupDTO
                returnObj = popupDAO.moveToLast(ID, lstSubCategory.SelectedItem)

                If returnObj.IDProperty > 0 Then
                    'delete here
                    popupDAO.moveTolastDelete(ID, lstSubCategory.SelectedItem)
                    popupDAO.moveTolastAdd(returnObj, ID)

                    lstSubCategory.SelectedIndex = -1
                    cboColor.Visible = False
                    btnMoveToLast.Visible = False
                    lnkSaveColor.Visible = False
                    lblExtra.Visible = False
                    Label2.Visible = False
                    t_extra.Visible = False
                    t_product.Visible = False

                    setThirdpopup()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cancel closes with addNew set to 0, matching the Escape key, and the caches are still
    ''' reloaded by the FormClosing handler.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        frmMaintainPopups.addNew = 0
        Me.Close()
    End Sub

End Class
