Partial Public Class frmOptions
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves seven rows of 15 half-hour slots each. There is no row field on the DTO, so list
    ''' position alone ties a row to chk_1_x through chk_7_x, and the DAO must read the list in that
    ''' order.
    ''' </summary>
    Public Sub updateHappyHour()
        ' Rows are added in order 1 to 7, and the whole list goes to the DAO in one call after the
        ' last row. Each row is built from its own DTO instance.
        Dim hhList As New List(Of DTO.SimplyTouchForTakeaway.happyHourDTO)
        ' Only the fifteen slot fields are assigned on each DTO in this method. No other member of
        ' happyHourDTO is set here.
        Dim hhDto As New DTO.SimplyTouchForTakeaway.happyHourDTO
        ' Slot k of each row is (k - 1) half-hours after 12. For example, chk_n_6 sets t_14_half
        ' and chk_n_15 sets t_19. Every slot is set to 0 or 1 explicitly, so cleared boxes are
        ' saved as 0.
        If chk_1_1.Checked = True Then hhDto.t_12Property = 1 Else hhDto.t_12Property = 0
        If chk_1_2.Checked = True Then hhDto.t_12_halfProperty = 1 Else hhDto.t_12_halfProperty = 0
        If chk_1_3.Checked = True Then hhDto.t_13Property = 1 Else hhDto.t_13Property = 0
        If chk_1_4.Checked = True Then hhDto.t_13_halfProperty = 1 Else hhDto.t_13_halfProperty = 0
        If chk_1_5.Checked = True Then hhDto.t_14Property = 1 Else hhDto.t_14Property = 0
        If chk_1_6.Checked = True Then hhDto.t_14_halfProperty = 1 Else hhDto.t_14_halfProperty = 0
        If chk_1_7.Checked = True Then hhDto.t_15Property = 1 Else hhDto.t_15Property = 0
        If chk_1_8.Checked = True Then hhDto.t_15_halfProperty = 1 Else hhDto.t_15_halfProperty = 0
        If chk_1_9.Checked = True Then hhDto.t_16Property = 1 Else hhDto.t_16Property = 0
        If chk_1_10.Checked = True Then hhDto.t_16_halfProperty = 1 Else hhDto.t_16_halfProperty = 0
        If chk_1_11.Checked = True Then hhDto.t_17Property = 1 Else hhDto.t_17Property = 0
        If chk_1_12.Checked = True Then hhDto.t_17_halfProperty = 1 Else hhDto.t_17_halfProperty = 0
        If chk_1_13.Checked = True Then hhDto.t_18Property = 1 Else hhDto.t_18Property = 0
        If chk_1_14.Checked = True Then hhDto.t_18_halfProperty = 1 Else hhDto.t_18_halfProperty = 0
        If chk_1_15.Checked = True Then hhDto.t_19Property = 1 Else hhDto.t_19Property = 0
        ' A new DTO is created right after each Add. That way the next row's checkboxes are
        ' written to a separate object and not to the one already in the list.
        hhList.Add(hhDto)
        ' Row 2 starts here. Rows 2 to 7 repeat row 1's pattern exactly, reading chk_n_1 to
        ' chk_n_15 into the same slot fields in the same order.
        hhDto = New DTO.SimplyTouchForTakeaway.happyHourDTO
        If chk_2_1.Checked = True Then hhDto.t_12Property = 1 Else hhDto.t_12Property = 0
        If chk_2_2.Checked = True Then hhDto.t_12_halfProperty = 1 Else hhDto.t_12_halfProperty = 0
        If chk_2_3.Checked = True Then hhDto.t_13Property = 1 Else hhDto.t_13Property = 0
        If chk_2_4.Checked = True Then hhDto.t_13_halfProperty = 1 Else hhDto.t_13_halfProperty = 0
        If chk_2_5.Checked = True Then hhDto.t_14Property = 1 Else hhDto.t_14Property = 0
        If chk_2_6.Checked = True Then hhDto.t_14_halfProperty = 1 Else hhDto.t_14_halfProperty = 0
        If chk_2_7.Checked = True Then hhDto.t_15Property = 1 Else hhDto.t_15Property = 0
        If chk_2_8.Checked = True Then hhDto.t_15_halfProperty = 1 Else hhDto.t_15_halfProperty = 0
        If chk_2_9.Checked = True Then hhDto.t_16Property = 1 Else hhDto.t_16Property = 0
        If chk_2_10.Checked = True Then hhDto.t_16_halfProperty = 1 Else hhDto.t_16_halfProperty = 0
        If chk_2_11.Checked = True Then hhDto.t_17Property = 1 Else hhDto.t_17Property = 0
        If chk_2_12.Checked = True Then hhDto.t_17_halfProperty = 1 Else hhDto.t_17_halfProperty = 0
        If chk_2_13.Checked = True Then hhDto.t_18Property = 1 Else hhDto.t_18Property = 0
        If chk_2_14.Checked = True Then hhDto.t_18_halfProperty = 1 Else hhDto.t_18_halfProperty = 0
        If chk_2_15.Checked = True Then hhDto.t_19Property = 1 Else hhDto.t_19Property = 0
        hhList.Add(hhDto)
        hhDto = New DTO.SimplyTouchForTakeaway.happyHourDTO
        If chk_3_1.Checked = True Then hhDto.t_12Property = 1 Else hhDto.t_12Property = 0
        If chk_3_2.Checked = True Then hhDto.t_12_halfProperty = 1 Else hhDto.t_12_halfProperty = 0
        If chk_3_3.Checked = True Then hhDto.t_13Property = 1 Else hhDto.t_13Property = 0
        If chk_3_4.Checked = True Then hhDto.t_13_halfProperty = 1 Else hhDto.t_13_halfProperty = 0
        If chk_3_5.Checked = True Then hhDto.t_14Property = 1 Else hhDto.t_14Property = 0
        If chk_3_6.Checked = True Then hhDto.t_14_halfProperty = 1 Else hhDto.t_14_halfProperty = 0
        If chk_3_7.Checked = True Then hhDto.t_15Property = 1 Else hhDto.t_15Property = 0
        If chk_3_8.Checked = True Then hhDto.t_15_halfProperty = 1 Else hhDto.t_15_halfProperty = 0
        If chk_3_9.Checked = True Then hhDto.t_16Property = 1 Else hhDto.t_16Property = 0
        If chk_3_10.Checked = True Then hhDto.t_16_halfProperty = 1 Else hhDto.t_16_halfProperty = 0
        If chk_3_11.Checked = True Then hhDto.t_17Property = 1 Else hhDto.t_17Property = 0
        If chk_3_12.Checked = True Then hhDto.t_17_halfProperty = 1 Else hhDto.t_17_halfProperty = 0
        If chk_3_13.Checked = True Then hhDto.t_18Property = 1 Else hhDto.t_18Property = 0
        If chk_3_14.Checked = True Then hhDto.t_18_halfProperty = 1 Else hhDto.t_18_halfProperty = 0
        If chk_3_15.Checked = True Then hhDto.t_19Property = 1 Else hhDto.t_19Property = 0
        hhList.Add(hhDto)
        hhDto = New DTO.SimplyTouchForTakeaway.happyHourDTO
        If chk_4_1.Checked = True Then hhDto.t_12Property = 1 Else hhDto.t_12Property = 0
        If chk_4_2.Checked = True Then hhDto.t_12_halfProperty = 1 Else hhDto.t_12_halfProperty = 0
        If chk_4_3.Checked = True Then hhDto.t_13Property = 1 Else hhDto.t_13Property = 0
        If chk_4_4.Checked = True Then hhDto.t_13_halfProperty = 1 Else hhDto.t_13_halfProperty = 0
        If chk_4_5.Checked = True Then hhDto.t_14Property = 1 Else hhDto.t_14Property = 0
        If chk_4_6.Checked = True Then hhDto.t_14_halfProperty = 1 Else hhDto.t_14_halfProperty = 0
        If chk_4_7.Checked = True Then hhDto.t_15Property = 1 Else hhDto.t_15Property = 0
        If chk_4_8.Checked = True Then hhDto.t_15_halfProperty = 1 Else hhDto.t_15_halfProperty = 0
        If chk_4_9.Checked = True Then hhDto.t_16Property = 1 Else hhDto.t_16Property = 0
        If chk_4_10.Checked = True Then hhDto.t_16_halfProperty = 1 Else hhDto.t_16_halfProperty = 0
        If chk_4_11.Checked = True Then hhDto.t_17Property = 1 Else hhDto.t_17Property = 0
        If chk_4_12.Checked = True Then hhDto.t_17_halfProperty = 1 Else hhDto.t_17_halfProperty = 0
        If chk_4_13.Checked = True Then hhDto.t_18Property = 1 Else hhDto.t_18Property = 0
        If chk_4_14.Checked = True Then hhDto.t_18_halfProperty = 1 Else hhDto.t_18_halfProperty = 0
        If chk_4_15.Checked = True Then hhDto.t_19Property = 1 Else hhDto.t_19Property = 0
        hhList.Add(hhDto)
        hhDto = New DTO.SimplyTouchForTakeaway.happyHourDTO
        If chk_5_1.Checked = True Then hhDto.t_12Property = 1 Else hhDto.t_12Property = 0
        If chk_5_2.Checked = True Then hhDto.t_12_halfProperty = 1 Else hhDto.t_12_halfProperty = 0
        If chk_5_3.Checked = True Then hhDto.t_13Property = 1 Else hhDto.t_13Property = 0
        If chk_5_4.Checked = True Then hhDto.t_13_halfProperty = 1 Else hhDto.t_13_halfProperty = 0
        If chk_5_5.Checked = True Then hhDto.t_14Property = 1 Else hhDto.t_14Property = 0
        If chk_5_6.Checked = True Then hhDto.t_14_halfProperty = 1 Else hhDto.t_14_halfProperty = 0
        If chk_5_7.Checked = True Then hhDto.t_15Property = 1 Else hhDto.t_15Property = 0
        If chk_5_8.Checked = True Then hhDto.t_15_halfProperty = 1 Else hhDto.t_15_halfProperty = 0
        If chk_5_9.Checked = True Then hhDto.t_16Property = 1 Else hhDto.t_16Property = 0
        If chk_5_10.Checked = True Then hhDto.t_16_halfProperty = 1 Else hhDto.t_16_halfProperty = 0
        If chk_5_11.Checked = True Then hhDto.t_17Property = 1 Else hhDto.t_17Property = 0
        If chk_5_12.Checked = True Then hhDto.t_17_halfProperty = 1 Else hhDto.t_17_halfProperty = 0
        If chk_5_13.Checked = True Then hhDto.t_18Property = 1 Else hhDto.t_18Property = 0
        If chk_5_14.Checked = True Then hhDto.t_18_halfProperty = 1 Else hhDto.t_18_halfProperty = 0
        If chk_5_15.Checked = True Then hhDto.t_19Property = 1 Else hhDto.t_19Property = 0
        hhList.Add(hhDto)
        hhDto = New DTO.SimplyTouchForTakeaway.happyHourDTO
        If chk_6_1.Checked = True Then hhDto.t_12Property = 1 Else hhDto.t_12Property = 0
        If chk_6_2.Checked = True Then hhDto.t_12_halfProperty = 1 Else hhDto.t_12_halfProperty = 0
        If chk_6_3.Checked = True Then hhDto.t_13Property = 1 Else hhDto.t_13Property = 0
        If chk_6_4.Checked = True Then hhDto.t_13_halfProperty = 1 Else hhDto.t_13_halfProperty = 0
        If chk_6_5.Checked = True Then hhDto.t_14Property = 1 Else hhDto.t_14Property = 0
        If chk_6_6.Checked = True Then hhDto.t_14_halfProperty = 1 Else hhDto.t_14_halfProperty = 0
        If chk_6_7.Checked = True Then hhDto.t_15Property = 1 Else hhDto.t_15Property = 0
        If chk_6_8.Checked = True Then hhDto.t_15_halfProperty = 1 Else hhDto.t_15_halfProperty = 0
        If chk_6_9.Checked = True Then hhDto.t_16Property = 1 Else hhDto.t_16Property = 0
        If chk_6_10.Checked = True Then hhDto.t_16_halfProperty = 1 Else hhDto.t_16_halfProperty = 0
        If chk_6_11.Checked = True Then hhDto.t_17Property = 1 Else hhDto.t_17Property = 0
        If chk_6_12.Checked = True Then hhDto.t_17_halfProperty = 1 Else hhDto.t_17_halfProperty = 0
        If chk_6_13.Checked = True Then hhDto.t_18Property = 1 Else hhDto.t_18Property = 0
        If chk_6_14.Checked = True Then hhDto.t_18_halfProperty = 1 Else hhDto.t_18_halfProperty = 0
        If chk_6_15.Checked = True Then hhDto.t_19Property = 1 Else hhDto.t_19Property = 0
        hhList.Add(hhDto)
        hhDto = New DTO.SimplyTouchForTakeaway.happyHourDTO
        If chk_7_1.Checked = True Then hhDto.t_12Property = 1 Else hhDto.t_12Property = 0
        If chk_7_2.Checked = True Then hhDto.t_12_halfProperty = 1 Else hhDto.t_12_halfProperty = 0
        If chk_7_3.Checked = True Then hhDto.t_13Property = 1 Else hhDto.t_13Property = 0
        If chk_7_4.Checked = True Then hhDto.t_13_halfProperty = 1 Else hhDto.t_13_halfProperty = 0
        If chk_7_5.Checked = True Then hhDto.t_14Property = 1 Else hhDto.t_14Property = 0
        If chk_7_6.Checked = True Then hhDto.t_14_halfProperty = 1 Else hhDto.t_14_halfProperty = 0
        If chk_7_7.Checked = True Then hhDto.t_15Property = 1 Else hhDto.t_15Property = 0
        If chk_7_8.Checked = True Then hhDto.t_15_halfProperty = 1 Else hhDto.t_15_halfProperty = 0
        If chk_7_9.Checked = True Then hhDto.t_16Property = 1 Else hhDto.t_16Property = 0
        If chk_7_10.Checked = True Then hhDto.t_16_halfProperty = 1 Else hhDto.t_16_halfProperty = 0
        If chk_7_11.Checked = True Then hhDto.t_17Property = 1 Else hhDto.t_17Property = 0
        If chk_7_12.Checked = True Then hhDto.t_17_halfProperty = 1 Else hhDto.t_17_halfProperty = 0
        If chk_7_13.Checked = True Then hhDto.t_18Property = 1 Else hhDto.t_18Property = 0
        If chk_7_14.Checked = True Then hhDto.t_18_halfProperty = 1 Else hhDto.t_18_halfProperty = 0
        If chk_7_15.Checked = True Then hhDto.t_19Property = 1 Else hhDto.t_19Property = 0
        ' After this seventh Add the list holds exactly seven entries: index 0 for row 1 through
        ' index 6 for row 7.
        hhList.Add(hhDto)
        ' A new DAO object is created for this save, separate from the form's optionDAO used in
        ' updateOtherSettings. Nothing here catches an exception from the update, so a failure
        ' reaches the caller.
        Dim takeawayDAO As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        takeawayDAO.updateHappyHour(hhList)
    End Sub

    ''' <summary>
    ''' Reads isMobile from the local-machine registry key and selects the matching cboPOS item.
    ''' updatePOSMobile writes the same value, so the two mappings must stay inverses: index 0 must
    ''' be the item whose text updatePOSMobile turns into "1", and indexes 2 and 3 the items it
    ''' turns into "2" and "3".
    ''' </summary>
    Public Sub getRestType()
        Try
            ' restType starts at 0. A stored value other than "0" to "3" never changes it and ends
            ' up at index 1.
            Dim restType As Integer = 0
            ' OpenSubKey returns Nothing when the key is absent, so GetValue then throws and the
            ' outer Catch selects index 1, the same as a stored "0".
            Dim value As Object = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\POS Inc.").GetValue("isMobile")
            ' Reaching here means the key exists but has no isMobile value.
            If value Is Nothing Then
                restType = 0
                Try
                    ' A missing value is written back as "0" so later reads find it. A failed
                    ' write is ignored and the screen still shows index 1.
                    Dim registry = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\POS Inc.", True)
                    ' Written as a string, matching the string comparisons used when it is read
                    ' back.
                    registry.SetValue("isMobile", "0")
                    registry.Close()
                Catch ex As Exception
                End Try
            Else
                ' value is an Object, so these comparisons are late-bound. Example: a stored "2"
                ' fails the first two tests, sets restType to 2 and then selects index 2.
                If value = "0" Then
                    restType = 0
                ElseIf value = "1" Then
                    restType = 1
                ElseIf value = "2" Then
                    restType = 2
                ElseIf value = "3" Then
                    restType = 3
                End If
            End If
            ' The combo index is not the stored number. Stored 1 shows index 0 and stored 0 shows
            ' index 1, while 2 and 3 keep their own index. Any unrecognised value falls through to
            ' index 1.
            If restType = 1 Then
                ' Example: a stored "1" gives restType 1 and index 0, which updatePOSMobile saves
                ' back as "1" when that item's text is "Order Only".
                cboPOS.SelectedIndex = 0
            ElseIf restType = 2 Then
                cboPOS.SelectedIndex = 2
            ElseIf restType = 3 Then
                cboPOS.SelectedIndex = 3
            Else
                cboPOS.SelectedIndex = 1
            End If
        Catch ex As Exception
            ' Any exception ends here, including one from assigning a SelectedIndex beyond the
            ' combo's item count. The combo then shows index 1.
            cboPOS.SelectedIndex = 1
        End Try
    End Sub

    ''' <summary>
    ''' Reads isHoliday from the same registry key and shows it in chk11_2. Unlike getRestType, it
    ''' never writes a missing value back.
    ''' </summary>
    Public Sub getHolidayOption()
        Try
            Dim isHoliday As Integer = 0
            ' If the key itself is absent, OpenSubKey returns Nothing and GetValue throws. The
            ' empty Catch below then leaves beforeHoliday and the checkbox untouched.
            Dim value As Object = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\POS Inc.").GetValue("isHoliday")
            If value Is Nothing Then
                ' A missing value counts as 0, the same as a stored "0". Any other text also
                ' leaves isHoliday at 0, because neither test below matches.
                isHoliday = 0
            Else
                If value = "0" Then
                    isHoliday = 0
                ElseIf value = "1" Then
                    isHoliday = 1
                End If
            End If
            ' Keeps the loaded value so updateHoliday writes only when the setting changed. If
            ' reading fails, beforeHoliday and the checkbox are left as they were.
            beforeHoliday = isHoliday
            ' Example: a stored "1" gives isHoliday 1 and beforeHoliday 1, and the checkbox is
            ' cleared.
            If isHoliday = 0 Then
                ' The checkbox is inverted: checked means isHoliday 0 and unchecked means 1.
                chk11_2.Checked = True
            Else
                chk11_2.Checked = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Turns the cboPOS text into a stored code, applies it to the running program through
    ''' changeRestType, then writes the same code to isMobile.
    ''' </summary>
    Public Sub updatePOSMobile()
        ' A fresh mainFunctions instance is used only for the changeRestType call in each branch.
        Dim functions As New Common.mainFunctions
        Dim value As String
        ' These texts must match the combo items exactly. Any other text, including the item that
        ' maps to 0, stores "0".
        If cboPOS.Text = "Order Only" Then
            value = "1"
            ' The running rest type changes here even if the registry write below fails. In that
            ' case the next getRestType shows the old value.
            functions.changeRestType(1)
        ElseIf cboPOS.Text = "Mobile Version" Then
            value = "2"
            functions.changeRestType(2)
        ElseIf cboPOS.Text = "Lenovo Waiter POS" Then
            value = "3"
            functions.changeRestType(3)
        Else
            ' Example: an empty or hand-edited combo text reaches this branch and stores "0",
            ' which getRestType later shows as index 1.
            value = "0"
            functions.changeRestType(0)
        End If
        Try
            ' OpenSubKey with True asks for write access. If the key is missing, registry is
            ' Nothing and SetValue throws. A refused write to the local-machine hive also throws.
            ' Either way the Catch shows the message.
            Dim registry = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\POS Inc.", True)
            registry.SetValue("isMobile", value)
            registry.Close()
        Catch ex As Exception
            ' This is the only registry write on this screen that tells the user it failed. The
            ' holiday writes fail silently.
            MessageBox.Show("The POS type could not be saved: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the holiday checkbox to Common.Constants.isHoliday. It writes to the registry and
    ''' shows a reminder only when the new value differs from the one getHolidayOption loaded.
    ''' </summary>
    Public Sub updateHoliday()
        Dim functions As New Common.mainFunctions
        Dim value As String
        ' Inverted as in getHolidayOption: a checked box gives value "0". Constants.isHoliday
        ' changes here at once, whether or not the registry writes below succeed.
        If chk11_2.Checked = True Then
            value = "0"
            Common.Constants.isHoliday = 0
        Else
            value = "1"
            Common.Constants.isHoliday = 1
        End If
        ' Requires getHolidayOption to have run first; otherwise the comparison is against
        ' whatever beforeHoliday already held.
        If beforeHoliday <> Common.Constants.isHoliday Then
            ' The business name match ignores case, and invoiceDTO must already be loaded. A
            ' failed registry write here is ignored and isHoliday is still written below.
            If Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("HARBOURLIGHT") Then
                Try
                    Dim registry = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\POS Inc.", True)
                    ' For the matching business only, isHolidayBy is kept equal to the new
                    ' isHoliday, as "1" or "0".
                    If Common.Constants.isHoliday = 1 Then
                        registry.SetValue("isHolidayBy", "1")
                    Else
                        registry.SetValue("isHolidayBy", "0")
                    End If
                    registry.Close()
                Catch ex As Exception
                End Try
            End If
            ' This write has its own Try, so a failed isHolidayBy write above cannot skip it. A
            ' failure here is silent too.
            Try
                Dim registry = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\POS Inc.", True)
                ' Example: getHolidayOption loaded "0", and the user clears the box. value becomes
                ' "1", 0 differs from 1, so "1" is stored and the reminder below appears.
                registry.SetValue("isHoliday", value)
                registry.Close()
            Catch ex As Exception
            End Try
            ' The reminder appears only when holiday prices are switched on, not when they are
            ' switched off.
            If Common.Constants.isHoliday = 1 Then
                ' Chr(13) + Chr(10) is a carriage return and line feed, which splits the message
                ' into two lines.
                frmInformation.lblInformation.Text = "Please remember to apply the 'Holiday Prices'" + Chr(13) + Chr(10) + "to All POS Systems, including any Waiter POS!"
                ' ShowDialog is modal, so updateHoliday returns only after the information form is
                ' closed.
                frmInformation.ShowDialog()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause, unlike lnkActivate_LinkClicked, so it runs only if attached to the
    ''' link's event with AddHandler. It opens a fixed web address through openWebPage.
    ''' </summary>
    Private Sub lnkTyro_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        Common.mainFunctions.openWebPage("http://www.tyro.com/")
    End Sub

    ''' <summary>
    ''' Copies Common.Constants.otherSettings into the controls, filling defaults into Constants
    ''' first when no row was loaded. updateOtherSettings reads the same controls back using the
    ''' reverse mapping.
    ''' </summary>
    Public Sub getOtherSettings()
        ' IDProperty 0 means no settings row was loaded. The defaults are stored in Constants so
        ' that updateOtherSettings and the rest of the program see the same values the screen
        ' shows.
        If Common.Constants.otherSettings.IDProperty = 0 Then
            ' ID 1 matches the fixed ID that updateOtherSettings saves, so these defaults become
            ' that single row on the next save.
            Common.Constants.otherSettings.IDProperty = 1
            ' A default size of 12 selects cboFont index 0 below.
            Common.Constants.otherSettings.t_fontProperty = 12
            Common.Constants.otherSettings.t_cash_drawerProperty = 1
            Common.Constants.otherSettings.t_orderOrTakeawayProperty = 0
            Common.Constants.otherSettings.t_insideProperty = "Inside"
            Common.Constants.otherSettings.t_outsideProperty = "Outside"
            Common.Constants.otherSettings.t_upstairsProperty = "Upstairs"
            Common.Constants.otherSettings.t_downstairsProperty = "Downstairs"
            Common.Constants.otherSettings.t_page_1Property = "1"
            Common.Constants.otherSettings.t_page_2Property = "2"
            Common.Constants.otherSettings.t_page_3Property = "3"
            Common.Constants.otherSettings.t_page_4Property = "4"
        End If
        ' Only 12, 14, 16, 18 and 20 map to an item, at index (size - 12) / 2. Any other size
        ' leaves cboFont at its previous selection.
        If Common.Constants.otherSettings.t_fontProperty = 12 Then
            ' Example: size 16 gives (16 - 12) / 2 = 2, so index 2 is selected.
            cboFont.SelectedIndex = 0
        ElseIf Common.Constants.otherSettings.t_fontProperty = 14 Then
            cboFont.SelectedIndex = 1
        ElseIf Common.Constants.otherSettings.t_fontProperty = 16 Then
            cboFont.SelectedIndex = 2
        ElseIf Common.Constants.otherSettings.t_fontProperty = 18 Then
            cboFont.SelectedIndex = 3
        ElseIf Common.Constants.otherSettings.t_fontProperty = 20 Then
            cboFont.SelectedIndex = 4
        End If
        ' Only exactly 1 checks the cash drawer box. Any other stored value, such as 2, shows
        ' unchecked and is saved back as 0.
        If Common.Constants.otherSettings.t_cash_drawerProperty = 1 Then
            chk12_1.Checked = True
        Else
            chk12_1.Checked = False
        End If
        ' Inverted like the holiday box: order/takeaway value 0 shows as checked.
        If Common.Constants.otherSettings.t_orderOrTakeawayProperty = 0 Then
            chk13_1.Checked = True
        Else
            chk13_1.Checked = False
        End If
        ' Names are shown exactly as stored, with no trimming and no check for empty text.
        t_inside.Text = Common.Constants.otherSettings.t_insideProperty
        t_outside.Text = Common.Constants.otherSettings.t_outsideProperty
        t_upstairs.Text = Common.Constants.otherSettings.t_upstairsProperty
        t_downstairs.Text = Common.Constants.otherSettings.t_downstairsProperty
        t_page_1.Text = Common.Constants.otherSettings.t_page_1Property
        t_page_2.Text = Common.Constants.otherSettings.t_page_2Property
        t_page_3.Text = Common.Constants.otherSettings.t_page_3Property
        t_page_4.Text = Common.Constants.otherSettings.t_page_4Property
    End Sub

    ''' <summary>
    ''' Builds a settings DTO from the controls, copies it into Common.Constants.otherSettings and
    ''' passes it to optionDAO. A checkbox value read by getOtherSettings and saved here unchanged
    ''' stays the same, because both methods apply the same inversion to chk13_1.
    ''' </summary>
    Public Sub updateOtherSettings()
        Dim settings As New DTO.SimplyTouchForTakeaway.otherSettingsDTO
        ' Always ID 1, so there is a single settings row that every save overwrites.
        settings.IDProperty = 1
        ' Example: a checked chk12_1 saves 1, which getOtherSettings shows as checked again.
        If chk12_1.Checked = True Then
            settings.t_cash_drawerProperty = 1
        Else
            settings.t_cash_drawerProperty = 0
        End If
        ' Checked saves 0, matching the inverted display in getOtherSettings.
        If chk13_1.Checked = True Then
            settings.t_orderOrTakeawayProperty = 0
        Else
            settings.t_orderOrTakeawayProperty = 1
        End If
        ' CInt needs numeric text in cboFont and throws otherwise. This happens before Constants
        ' or the database are touched.
        settings.t_fontProperty = CInt(cboFont.Text)
        ' Names are kept as typed; the DAO doubles their quotes in its SQL.
        settings.t_insideProperty = t_inside.Text
        ' Each text box maps to the DTO field of the same name, the reverse of the assignments in
        ' getOtherSettings.
        settings.t_outsideProperty = t_outside.Text
        settings.t_upstairsProperty = t_upstairs.Text
        settings.t_downstairsProperty = t_downstairs.Text
        settings.t_page_1Property = t_page_1.Text
        settings.t_page_2Property = t_page_2.Text
        settings.t_page_3Property = t_page_3.Text
        settings.t_page_4Property = t_page_4.Text

        ' Constants are updated before the DAO call; btnOK_Click reads them again from the database
        ' once every section is saved, so after a failed write it has the stored values again.
        Common.Constants.otherSettings.IDProperty = settings.IDProperty
        Common.Constants.otherSettings.t_fontProperty = settings.t_fontProperty
        Common.Constants.otherSettings.t_cash_drawerProperty = settings.t_cash_drawerProperty
        Common.Constants.otherSettings.t_orderOrTakeawayProperty = settings.t_orderOrTakeawayProperty
        Common.Constants.otherSettings.t_insideProperty = settings.t_insideProperty
        Common.Constants.otherSettings.t_outsideProperty = settings.t_outsideProperty
        Common.Constants.otherSettings.t_upstairsProperty = settings.t_upstairsProperty
        Common.Constants.otherSettings.t_downstairsProperty = settings.t_downstairsProperty
        ' The page names come straight from the text boxes and not from settings. Both hold the
        ' same text at this point, so the result is the same.
        Common.Constants.otherSettings.t_page_1Property = t_page_1.Text
        Common.Constants.otherSettings.t_page_2Property = t_page_2.Text
        Common.Constants.otherSettings.t_page_3Property = t_page_3.Text
        Common.Constants.otherSettings.t_page_4Property = t_page_4.Text

        ' optionDAO is not created in this method, so it must already be set on the form when this
        ' runs.
        optionDAO.updateOtherSettings(settings)
    End Sub

    ''' <summary>
    ''' frmActivate.dontEnd is set to 1 before that form is shown, so the flag is already in place
    ''' when it opens. ShowDialog is modal, and control returns here only after frmActivate closes.
    ''' </summary>
    Private Sub lnkActivate_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkActivate.LinkClicked
        frmActivate.dontEnd = 1
        frmActivate.ShowDialog()
    End Sub

End Class
