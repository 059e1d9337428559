' Saves the options screen and fills its happy-hour grid. btnOK_Click turns checkboxes and combo
' boxes into 0/1 flags on the shared optionDTO and stores it through optionDAO. It then runs the
' POS-mobile, holiday, happy-hour and other-setting updates, and stores the eight printer-display
' flags, the scale settings and the eight printer label names, in that order. After those writes
' it reloads the stored settings into Common.Constants, refreshes the main form's page names and
' closes. getHappyHour reads the stored happy-hour rows and ticks the matching day-by-half-hour
' checkboxes, while btnCancel_Click closes the form without writing anything.
Partial Public Class frmOptions
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order of the saves matters: optionDTO is written first, then each section follows in
    ''' turn. Only a failure in the scale block stops the chain. Anything written before that
    ''' failure stays stored, while the reload into Common.Constants and the page-name refresh at
    ''' the end do not run.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'update options

        'update stock reminder
        If chk2_1.Checked = True Then
            ' Every option flag in this handler uses the same convention: a ticked checkbox stores
            ' 1 and an unticked one stores 0, so this screen never writes another value into these
            ' flags.
            optionDTO.stockReminderProperty = 1
        Else
            optionDTO.stockReminderProperty = 0
        End If

        'update out of stock reminder
        If chk3_1.Checked = True Then
            optionDTO.outOfStockReminderProperty = 1
        Else
            optionDTO.outOfStockReminderProperty = 0
        End If

        'is takeout 
        If chk12_Takeout_1.Checked = True Then
            optionDTO.t_isTakeoutProperty = 1
        Else
            optionDTO.t_isTakeoutProperty = 0
        End If

        optionDTO.t_passProperty = "PASSWORD_PLACEHOLDER"

        'printer names
        optionDTO.T_printerNameProperty = t_networkPrinter.Text.Trim
        ' Trimmed so leading or trailing spaces typed around a printer name are not stored; a
        ' blank box stores an empty string.
        optionDTO.T_sentToPrinterBarProperty = t_barPrinter.Text.Trim
        optionDTO.T_sentToPrinterPizzaProperty = t_pizzaPrinter.Text.Trim
        optionDTO.T_cashDrawerProperty = t_cashDrawer.Text.Trim

        ' The five lettered printers A to E are trimmed the same way, unlike the eight numbered
        ' label names further down, which are stored exactly as typed.
        optionDTO.t_printerAProperty = txtPrinterA.Text.Trim
        optionDTO.t_printerBProperty = txtPrinterB.Text.Trim
        optionDTO.t_printerCProperty = txtPrinterC.Text.Trim
        optionDTO.t_printerDProperty = txtPrinterD.Text.Trim
        optionDTO.t_printerEProperty = txtPrinterE.Text.Trim

        'set value for tyro 
        If cboTyro.SelectedIndex = 0 Then
            ' Index 0 of the combo box means on. Any other index, including -1 when nothing is
            ' selected, stores 0.
            optionDTO.isTyroProperty = 1
        Else
            optionDTO.isTyroProperty = 0
        End If

        'set value for PC-EFTPOS
        If cboPCEftpos.SelectedIndex = 0 Then
            ' Same index rule as cboTyro: only index 0 stores 1 in isPCEftposProperty.
            optionDTO.isPCEftposProperty = 1
        Else
            optionDTO.isPCEftposProperty = 0
        End If

        'set value for takeout 
        If chk12_Takeout_1.Checked = True Then
            optionDTO.t_isTakeoutProperty = 1
        Else
            optionDTO.t_isTakeoutProperty = 0
        End If

        ' The two terminal flags are mutually exclusive, and isPCEftposProperty wins. With both
        ' combo boxes on index 0, both flags are 1, so isTyroProperty is reset to 0 and the user
        ' is told before the save goes on. The message box is modal, so the save pauses until it
        ' is dismissed. This check has to stay after both flags are set and before updateOptions,
        ' or the conflicting pair would be stored.
        If optionDTO.isPCEftposProperty = 1 And optionDTO.isTyroProperty = 1 Then
            optionDTO.isTyroProperty = 0
            frmInformation.lblInformation.Text = "Either Tyro or PC-EFTPOS can be ON, not both." & vbNewLine & "ELRODEX POS has disabled Tyro."
            frmInformation.ShowDialog()
        End If

        'set value for staff discount note
        If chk4_1.Checked = True Then
            optionDTO.staffDiscountNoteProperty = 1
        Else
            optionDTO.staffDiscountNoteProperty = 0
        End If

        ' The remaining checkboxes, chk5_1, chk7_1 and chk8_1, follow the same 1 or 0 rule for
        ' alwaysPrintProperty, reLogoutProperty and customerDisplayProperty.
        If chk5_1.Checked = True Then
            optionDTO.alwaysPrintProperty = 1
        Else
            optionDTO.alwaysPrintProperty = 0
        End If

        If chk7_1.Checked = True Then
            optionDTO.reLogoutProperty = 1
        Else
            optionDTO.reLogoutProperty = 0
        End If

        If chk8_1.Checked = True Then
            optionDTO.customerDisplayProperty = 1
        Else
            optionDTO.customerDisplayProperty = 0
        End If
        ' Stores every flag and printer name set above in one call. It runs before the scale
        ' block, so an exception caught there does not undo it.
        optionDAO.updateOptions(optionDTO)

        ' These four updates run after the main options are stored and before the scale block, so
        ' none of them waits on the scale save succeeding.
        updatePOSMobile()

        'update holiday
        updateHoliday()

        'update happyhour
        updateHappyHour()

        'update other settings
        updateOtherSettings()

        'update printer display
        Dim isPrinterDisplay As New List(Of Int32)
        ' Builds one flag per numbered printer in fixed order, starting with chkDisplay1. With
        ' only boxes 1 and 3 ticked, the list is [1, 0, 1, 0, 0, 0, 0, 0]. A flag's position in
        ' the list is what ties it to its printer, so the eight checks must keep this order.
        If chkDisplay1.Checked = True Then
            isPrinterDisplay.Add(1)
        Else
            isPrinterDisplay.Add(0)
        End If

        If chkDisplay2.Checked = True Then
            isPrinterDisplay.Add(1)
        Else
            isPrinterDisplay.Add(0)
        End If

        If chkDisplay3.Checked = True Then
            isPrinterDisplay.Add(1)
        Else
            isPrinterDisplay.Add(0)
        End If

        If chkDisplay4.Checked = True Then
            isPrinterDisplay.Add(1)
        Else
            isPrinterDisplay.Add(0)
        End If

        If chkDisplay5.Checked = True Then
            isPrinterDisplay.Add(1)
        Else
            isPrinterDisplay.Add(0)
        End If

        If chkDisplay6.Checked = True Then
            isPrinterDisplay.Add(1)
        Else
            isPrinterDisplay.Add(0)
        End If

        If chkDisplay7.Checked = True Then
            isPrinterDisplay.Add(1)
        Else
            isPrinterDisplay.Add(0)
        End If

        If chkDisplay8.Checked = True Then
            isPrinterDisplay.Add(1)
        Else
            isPrinterDisplay.Add(0)
        End If
        ' The same list object goes into Common.Constants and to the store, so the running session
        ' sees the new flags even before setAllSettings reloads them.
        Common.Constants.isPrinterDisplay = isPrinterDisplay
        optionDAO.updateIsPrinterDisplay(isPrinterDisplay)

        ' If this block throws, the error is shown and the form stays open. In that case the scale
        ' settings are not stored and the printer label names below are not saved.
        Try
            'update scale configuration
            Dim scaleDTO As New DTO.SimplyTouchForTakeaway.scaleSettingsDTO

            ' Common.Constants.isScaleEnabled is changed only after updateScaleSettings succeeds,
            ' so a failure in the save leaves the running session on the stored value.
            If cboScale.SelectedItem = "Yes" Then
                ' Only the exact item text Yes turns the scale on; any other selection stores 0.
                scaleDTO.isActiveProperty = 1
            Else
                scaleDTO.isActiveProperty = 0
            End If

            ' Parity is stored as a code: None gives 0, Odd gives 1 and Even gives 2. If the
            ' selection is none of these three texts, this block does not assign t_parityProperty,
            ' and it keeps whatever the new DTO holds.
            If t_parity.SelectedItem = "Odd" Then
                scaleDTO.t_parityProperty = 1

            ElseIf t_parity.SelectedItem = "Even" Then
                scaleDTO.t_parityProperty = 2

            ElseIf t_parity.SelectedItem = "None" Then
                scaleDTO.t_parityProperty = 0
            End If

            ' The serial-port fields are copied from the text boxes untrimmed. If these properties
            ' are numeric, text that cannot be converted throws here and lands in the Catch below.
            scaleDTO.t_portNameProperty = Me.t_portName.Text
            scaleDTO.t_baudRateProperty = t_baudRate.Text
            scaleDTO.t_dataBitsProperty = t_dataBits.Text
            scaleDTO.t_stopBitsProperty = t_stopBits.Text
            scaleDTO.t_readTimeoutProperty = t_readTimeout.Text
            scaleDTO.t_writeTimeoutProperty = t_writeTimeout.Text

            ' Called only after every field of scaleDTO is filled, so a conversion failure above
            ' means nothing reaches updateScaleSettings.
            optionDAO.updateScaleSettings(scaleDTO)
            Common.Constants.isScaleEnabled = scaleDTO.isActiveProperty
        Catch ex As Exception
            ' The exception message is appended under a fixed first line, so the user sees why the
            ' save stopped.
            frmInformation.lblInformation.Text = "Scale settings could not be saved." & vbNewLine & ex.Message
            frmInformation.ShowDialog()
            ' Returns before setAllSettings and the Common.Constants refresh, while every write
            ' made above this block remains stored.
            Exit Sub
        End Try

        ' Label names are collected in the same printer order as the display flags, with
        ' t_printer1 at index 0.
        Dim printerNames As List(Of String) = New List(Of String)
        printerNames.Add(t_printer1.Text)
        printerNames.Add(t_printer2.Text)
        printerNames.Add(t_printer3.Text)
        printerNames.Add(t_printer4.Text)
        printerNames.Add(t_printer5.Text)
        printerNames.Add(t_printer6.Text)
        printerNames.Add(t_printer7.Text)
        printerNames.Add(t_printer8.Text)
        optionDAO.updatePrinterLabelNames(printerNames)
        ' The settings in memory (and the happy hours) are read again as the program loads them at
        ' start, so the label names this screen shows next and the till's page names are the ones stored.
        optionDAO.setAllSettings()
        ' Re-read after setAllSettings, so Constants.happyHour holds the happy-hour rows as stored
        ' after this save; the 0 argument is the same one getHappyHour passes.
        Common.Constants.happyHour = optionDAO.getHappyHour(0)
        frmMain.showPageNames()
        ' optionsDTO now points at the object this form just filled, so code reading
        ' Common.Constants.optionsDTO sees the new flags, including an isTyroProperty reset made
        ' above.
        Common.Constants.optionsDTO = Nothing
        Common.Constants.optionsDTO = optionDTO
        ' Reached only on the success path; the one caught failure returns before this line.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without touching optionDTO, the DAO or Common.Constants, so nothing changed on screen
    ''' is stored.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Ticks the happy-hour grid from the stored rows. Each row's t_dayProperty, from 1 to 7, picks
    ''' the checkbox row chk_&lt;day&gt;_, and each slot flag equal to 1 ticks one column. A whole
    ''' hour h maps to column 2*(h-12)+1 and its half hour to 2*(h-12)+2, so t_12 is column 1,
    ''' t_16_half is column 10 and t_19 is column 15. Boxes are only ever set to True, never
    ''' cleared, so ticks already on the form stay, and several rows for the same day add up.
    ''' </summary>
    Public Sub getHappyHour()
        Dim happyHours As New List(Of DTO.SimplyTouchForTakeaway.happyHourDTO)
        ' Uses its own DAO instance rather than optionDAO; the argument 0 matches the one
        ' btnOK_Click passes when refreshing Common.Constants.happyHour.
        Dim happyHourDAO As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        happyHours = happyHourDAO.getHappyHour(0)

        ' An empty list leaves the grid untouched. A row whose day is outside 1 to 7 matches no
        ' branch and is skipped.
        For i As Int32 = 0 To happyHours.Count - 1
            If happyHours.Item(i).t_dayProperty = 1 Then
                ' Day 1 fills chk_1_1 to chk_1_15. The six branches below repeat this mapping for
                ' days 2 to 7, with only the row prefix changed.
                If happyHours.Item(i).t_12Property = 1 Then
                    Me.chk_1_1.Checked = True
                End If
                If happyHours.Item(i).t_12_halfProperty = 1 Then
                    Me.chk_1_2.Checked = True
                End If

                If happyHours.Item(i).t_13Property = 1 Then
                    Me.chk_1_3.Checked = True
                End If
                If happyHours.Item(i).t_13_halfProperty = 1 Then
                    Me.chk_1_4.Checked = True
                End If

                If happyHours.Item(i).t_14Property = 1 Then
                    Me.chk_1_5.Checked = True
                End If
                If happyHours.Item(i).t_14_halfProperty = 1 Then
                    Me.chk_1_6.Checked = True
                End If

                If happyHours.Item(i).t_15Property = 1 Then
                    Me.chk_1_7.Checked = True
                End If
                If happyHours.Item(i).t_15_halfProperty = 1 Then
                    Me.chk_1_8.Checked = True
                End If

                If happyHours.Item(i).t_16Property = 1 Then
                    Me.chk_1_9.Checked = True
                End If
                If happyHours.Item(i).t_16_halfProperty = 1 Then
                    Me.chk_1_10.Checked = True
                End If

                If happyHours.Item(i).t_17Property = 1 Then
                    Me.chk_1_11.Checked = True
                End If
                If happyHours.Item(i).t_17_halfProperty = 1 Then
                    Me.chk_1_12.Checked = True
                End If

                If happyHours.Item(i).t_18Property = 1 Then
                    Me.chk_1_13.Checked = True
                End If
                If happyHours.Item(i).t_18_halfProperty = 1 Then
                    Me.chk_1_14.Checked = True
                End If

                ' t_19 has no half-hour flag, so column 15 is the last one in each day's row.
                If happyHours.Item(i).t_19Property = 1 Then
                    Me.chk_1_15.Checked = True
                End If

            ElseIf happyHours.Item(i).t_dayProperty = 2 Then
                ' Day 2 uses the same slot-to-column mapping; for example, t_14_half gives
                ' 2*(14-12)+2 = 6 and ticks chk_2_6.
                If happyHours.Item(i).t_12Property = 1 Then
                    Me.chk_2_1.Checked = True
                End If
                If happyHours.Item(i).t_12_halfProperty = 1 Then
                    Me.chk_2_2.Checked = True
                End If

                If happyHours.Item(i).t_13Property = 1 Then
                    Me.chk_2_3.Checked = True
                End If
                If happyHours.Item(i).t_13_halfProperty = 1 Then
                    Me.chk_2_4.Checked = True
                End If

                If happyHours.Item(i).t_14Property = 1 Then
                    Me.chk_2_5.Checked = True
                End If
                If happyHours.Item(i).t_14_halfProperty = 1 Then
                    Me.chk_2_6.Checked = True
                End If

                If happyHours.Item(i).t_15Property = 1 Then
                    Me.chk_2_7.Checked = True
                End If
                If happyHours.Item(i).t_15_halfProperty = 1 Then
                    Me.chk_2_8.Checked = True
                End If

                If happyHours.Item(i).t_16Property = 1 Then
                    Me.chk_2_9.Checked = True
                End If
                If happyHours.Item(i).t_16_halfProperty = 1 Then
                    Me.chk_2_10.Checked = True
                End If

                If happyHours.Item(i).t_17Property = 1 Then
                    Me.chk_2_11.Checked = True
                End If
                If happyHours.Item(i).t_17_halfProperty = 1 Then
                    Me.chk_2_12.Checked = True
                End If

                If happyHours.Item(i).t_18Property = 1 Then
                    Me.chk_2_13.Checked = True
                End If
                If happyHours.Item(i).t_18_halfProperty = 1 Then
                    Me.chk_2_14.Checked = True
                End If

                If happyHours.Item(i).t_19Property = 1 Then
                    Me.chk_2_15.Checked = True
                End If

            ElseIf happyHours.Item(i).t_dayProperty = 3 Then
                If happyHours.Item(i).t_12Property = 1 Then
                    Me.chk_3_1.Checked = True
                End If
                If happyHours.Item(i).t_12_halfProperty = 1 Then
                    Me.chk_3_2.Checked = True
                End If

                If happyHours.Item(i).t_13Property = 1 Then
                    Me.chk_3_3.Checked = True
                End If
                If happyHours.Item(i).t_13_halfProperty = 1 Then
                    Me.chk_3_4.Checked = True
                End If

                If happyHours.Item(i).t_14Property = 1 Then
                    Me.chk_3_5.Checked = True
                End If
                If happyHours.Item(i).t_14_halfProperty = 1 Then
                    Me.chk_3_6.Checked = True
                End If

                If happyHours.Item(i).t_15Property = 1 Then
                    Me.chk_3_7.Checked = True
                End If
                If happyHours.Item(i).t_15_halfProperty = 1 Then
                    Me.chk_3_8.Checked = True
                End If

                If happyHours.Item(i).t_16Property = 1 Then
                    Me.chk_3_9.Checked = True
                End If
                If happyHours.Item(i).t_16_halfProperty = 1 Then
                    Me.chk_3_10.Checked = True
                End If

                If happyHours.Item(i).t_17Property = 1 Then
                    Me.chk_3_11.Checked = True
                End If
                If happyHours.Item(i).t_17_halfProperty = 1 Then
                    Me.chk_3_12.Checked = True
                End If

                If happyHours.Item(i).t_18Property = 1 Then
                    Me.chk_3_13.Checked = True
                End If
                If happyHours.Item(i).t_18_halfProperty = 1 Then
                    Me.chk_3_14.Checked = True
                End If

                If happyHours.Item(i).t_19Property = 1 Then
                    Me.chk_3_15.Checked = True
                End If

            ElseIf happyHours.Item(i).t_dayProperty = 4 Then
                ' Day 4: t_15Property gives 2*(15-12)+1 = 7, so it ticks chk_4_7.
                If happyHours.Item(i).t_12Property = 1 Then
                    Me.chk_4_1.Checked = True
                End If
                If happyHours.Item(i).t_12_halfProperty = 1 Then
                    Me.chk_4_2.Checked = True
                End If

                If happyHours.Item(i).t_13Property = 1 Then
                    Me.chk_4_3.Checked = True
                End If
                If happyHours.Item(i).t_13_halfProperty = 1 Then
                    Me.chk_4_4.Checked = True
                End If

                If happyHours.Item(i).t_14Property = 1 Then
                    Me.chk_4_5.Checked = True
                End If
                If happyHours.Item(i).t_14_halfProperty = 1 Then
                    Me.chk_4_6.Checked = True
                End If

                If happyHours.Item(i).t_15Property = 1 Then
                    Me.chk_4_7.Checked = True
                End If
                If happyHours.Item(i).t_15_halfProperty = 1 Then
                    Me.chk_4_8.Checked = True
                End If

                If happyHours.Item(i).t_16Property = 1 Then
                    Me.chk_4_9.Checked = True
                End If
                If happyHours.Item(i).t_16_halfProperty = 1 Then
                    Me.chk_4_10.Checked = True
                End If

                If happyHours.Item(i).t_17Property = 1 Then
                    Me.chk_4_11.Checked = True
                End If
                If happyHours.Item(i).t_17_halfProperty = 1 Then
                    Me.chk_4_12.Checked = True
                End If

                If happyHours.Item(i).t_18Property = 1 Then
                    Me.chk_4_13.Checked = True
                End If
                If happyHours.Item(i).t_18_halfProperty = 1 Then
                    Me.chk_4_14.Checked = True
                End If

                If happyHours.Item(i).t_19Property = 1 Then
                    Me.chk_4_15.Checked = True
                End If

            ElseIf happyHours.Item(i).t_dayProperty = 5 Then
                If happyHours.Item(i).t_12Property = 1 Then
                    Me.chk_5_1.Checked = True
                End If
                If happyHours.Item(i).t_12_halfProperty = 1 Then
                    Me.chk_5_2.Checked = True
                End If

                If happyHours.Item(i).t_13Property = 1 Then
                    Me.chk_5_3.Checked = True
                End If
                If happyHours.Item(i).t_13_halfProperty = 1 Then
                    Me.chk_5_4.Checked = True
                End If

                If happyHours.Item(i).t_14Property = 1 Then
                    Me.chk_5_5.Checked = True
                End If
                If happyHours.Item(i).t_14_halfProperty = 1 Then
                    Me.chk_5_6.Checked = True
                End If

                If happyHours.Item(i).t_15Property = 1 Then
                    Me.chk_5_7.Checked = True
                End If
                If happyHours.Item(i).t_15_halfProperty = 1 Then
                    Me.chk_5_8.Checked = True
                End If

                If happyHours.Item(i).t_16Property = 1 Then
                    Me.chk_5_9.Checked = True
                End If
                If happyHours.Item(i).t_16_halfProperty = 1 Then
                    Me.chk_5_10.Checked = True
                End If

                If happyHours.Item(i).t_17Property = 1 Then
                    Me.chk_5_11.Checked = True
                End If
                If happyHours.Item(i).t_17_halfProperty = 1 Then
                    Me.chk_5_12.Checked = True
                End If

                If happyHours.Item(i).t_18Property = 1 Then
                    Me.chk_5_13.Checked = True
                End If
                If happyHours.Item(i).t_18_halfProperty = 1 Then
                    Me.chk_5_14.Checked = True
                End If

                If happyHours.Item(i).t_19Property = 1 Then
                    Me.chk_5_15.Checked = True
                End If

            ElseIf happyHours.Item(i).t_dayProperty = 6 Then
                If happyHours.Item(i).t_12Property = 1 Then
                    Me.chk_6_1.Checked = True
                End If
                If happyHours.Item(i).t_12_halfProperty = 1 Then
                    Me.chk_6_2.Checked = True
                End If

                If happyHours.Item(i).t_13Property = 1 Then
                    Me.chk_6_3.Checked = True
                End If
                If happyHours.Item(i).t_13_halfProperty = 1 Then
                    Me.chk_6_4.Checked = True
                End If

                If happyHours.Item(i).t_14Property = 1 Then
                    Me.chk_6_5.Checked = True
                End If
                If happyHours.Item(i).t_14_halfProperty = 1 Then
                    Me.chk_6_6.Checked = True
                End If

                If happyHours.Item(i).t_15Property = 1 Then
                    Me.chk_6_7.Checked = True
                End If
                If happyHours.Item(i).t_15_halfProperty = 1 Then
                    Me.chk_6_8.Checked = True
                End If

                If happyHours.Item(i).t_16Property = 1 Then
                    Me.chk_6_9.Checked = True
                End If
                If happyHours.Item(i).t_16_halfProperty = 1 Then
                    Me.chk_6_10.Checked = True
                End If

                If happyHours.Item(i).t_17Property = 1 Then
                    Me.chk_6_11.Checked = True
                End If
                If happyHours.Item(i).t_17_halfProperty = 1 Then
                    Me.chk_6_12.Checked = True
                End If

                If happyHours.Item(i).t_18Property = 1 Then
                    Me.chk_6_13.Checked = True
                End If
                If happyHours.Item(i).t_18_halfProperty = 1 Then
                    Me.chk_6_14.Checked = True
                End If

                If happyHours.Item(i).t_19Property = 1 Then
                    Me.chk_6_15.Checked = True
                End If

            ElseIf happyHours.Item(i).t_dayProperty = 7 Then
                ' Day 7 is the last branch; for example, t_18Property gives 2*(18-12)+1 = 13 and
                ' ticks chk_7_13.
                If happyHours.Item(i).t_12Property = 1 Then
                    Me.chk_7_1.Checked = True
                End If
                If happyHours.Item(i).t_12_halfProperty = 1 Then
                    Me.chk_7_2.Checked = True
                End If

                If happyHours.Item(i).t_13Property = 1 Then
                    Me.chk_7_3.Checked = True
                End If
                If happyHours.Item(i).t_13_halfProperty = 1 Then
                    Me.chk_7_4.Checked = True
                End If

                If happyHours.Item(i).t_14Property = 1 Then
                    Me.chk_7_5.Checked = True
                End If
                If happyHours.Item(i).t_14_halfProperty = 1 Then
                    Me.chk_7_6.Checked = True
                End If

                If happyHours.Item(i).t_15Property = 1 Then
                    Me.chk_7_7.Checked = True
                End If
                If happyHours.Item(i).t_15_halfProperty = 1 Then
                    Me.chk_7_8.Checked = True
                End If

                If happyHours.Item(i).t_16Property = 1 Then
                    Me.chk_7_9.Checked = True
                End If
                If happyHours.Item(i).t_16_halfProperty = 1 Then
                    Me.chk_7_10.Checked = True
                End If

                If happyHours.Item(i).t_17Property = 1 Then
                    Me.chk_7_11.Checked = True
                End If
                If happyHours.Item(i).t_17_halfProperty = 1 Then
                    Me.chk_7_12.Checked = True
                End If

                If happyHours.Item(i).t_18Property = 1 Then
                    Me.chk_7_13.Checked = True
                End If
                If happyHours.Item(i).t_18_halfProperty = 1 Then
                    Me.chk_7_14.Checked = True
                End If

                If happyHours.Item(i).t_19Property = 1 Then
                    Me.chk_7_15.Checked = True
                End If
            End If
        Next

    End Sub

End Class
