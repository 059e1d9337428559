' Loads the stored options into this form when it opens, and keeps its paired option checkboxes
' consistent while the user edits them. The Load handler pulls values from optionDAO, the scale
' settings, the printer display flags, the printerNames list, the training-mode check and the
' Windows Run registry key, then calls getRestType, getHolidayOption, getOtherSettings and
' getHappyHour in that order. Sections that may throw sit in empty Catch blocks, so a failure
' there leaves those controls in their designer state and the rest of Load still runs. Each input
' box turns the accent colour and selects its text on focus, and turns grey on leaving. Each
' checkbox pair is kept opposite by CheckedChanged handlers that share the goThroughCheck flag,
' and the chk10 pair also writes or removes a startup value under HKLM Run when clicked.
Imports JALRATIX.Common.Constants
Imports Microsoft.SqlServer.Management
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.Win32


Partial Public Class frmOptions
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once as the form loads and copies stored settings into the controls top to bottom.
    ''' Checkbox assignments here raise CheckedChanged, so the pair handlers further down set the
    ''' partner box and the colours as each value lands. Steps outside a Try, such as the cboPOS
    ''' removal and the option reads, would end Load early if they threw, and every later section
    ''' would then be skipped.
    ''' </summary>
    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The icon is optional; if the helper throws, the form keeps its designer icon and loading
        ' continues.
        Try
            Dim mainFunc As New Common.mainFunctions
            Me.Icon = mainFunc.doReturnIconForBackOffice()
        Catch ex As Exception
        End Try

        Dim isPizaaWorld As Boolean
        ' True only when the upper-cased business name contains either of two fixed keywords, so
        ' the match ignores case; any other name gives False.
        isPizaaWorld = If((invoiceDTO.t_businessNameProperty.ToUpper.Contains("VOLCANO")) Or (invoiceDTO.t_businessNameProperty.ToUpper.Contains("DISTILLERY WOODFIRE")), True, False)

        If Not isPizaaWorld Then
            ' Removes the entry at index 3, the fourth item, for every other business. Later items
            ' shift down by one, so code that picks cboPOS items by index sees a different list in
            ' the two cases. This requires at least four items, and it is not inside a Try.
            cboPOS.Items.RemoveAt(3)
        End If


        'Get options info
        optionDTO = optionDAO.getOptions()

        'Stock reminder
        If optionDTO.stockReminderProperty = 1 Then
            ' optionDTO has just been reloaded from optionDAO, and the rest of Load reads it. Each
            ' flag here counts only exactly 1 as on, so 0, 2 or any other value unticks the box.
            ' Assigning False to a box that is already unticked raises no CheckedChanged, so in
            ' that case the partner box and the colours keep their designer state.
            chk2_1.Checked = True
        Else
            chk2_1.Checked = False
        End If

        'Stop ringing non-stock
        If optionDTO.outOfStockReminderProperty = 1 Then
            chk3_1.Checked = True
        Else
            chk3_1.Checked = False
        End If

        'Network printer
        t_networkPrinter.Text = optionDTO.T_printerNameProperty

        'Bar printer
        t_barPrinter.Text = optionDTO.T_sentToPrinterBarProperty

        't_pizzaPrinter
        t_pizzaPrinter.Text = optionDTO.T_sentToPrinterPizzaProperty


        'Cash drawer
        t_cashDrawer.Text = optionDTO.T_cashDrawerProperty

        'Check for subscription type
        If isTrial = 0 Then
            ' isTrial is not declared in this handler. A value of 0 shows the activation link, and
            ' any other value hides it.
            lnkActivate.Visible = True
        Else
            lnkActivate.Visible = False
        End If

        'Tyro
        Dim _isTyro As Integer = optionDTO.isTyroProperty
        If _isTyro = 1 Then
            ' Index 0 stands for a stored flag of 1 and index 1 for any other value, so the item
            ' order in cboTyro must keep that meaning.
            cboTyro.SelectedIndex = 0
        Else
            cboTyro.SelectedIndex = 1
        End If

        'PC EFTPOS
        Dim _isPCEftpos As Integer = optionDTO.isPCEftposProperty
        If _isPCEftpos = 1 Then
            ' Uses the same index mapping as cboTyro: a flag of 1 selects index 0 and anything
            ' else selects index 1.
            cboPCEftpos.SelectedIndex = 0
        Else
            cboPCEftpos.SelectedIndex = 1
        End If

        'Takeout option
        If optionDTO.t_isTakeoutProperty = 1 Then
            ' The takeout flag drives the chk12_Takeout pair, whose handlers keep chk12_Takeout_2
            ' opposite.
            chk12_Takeout_1.Checked = True
        Else
            chk12_Takeout_1.Checked = False
        End If

        'Get is printer display options data
        Dim _data As New List(Of Integer)
        ' The list allocated on the line above is replaced here by the one the DAO returns. Entry
        ' i is the display flag for printer i+1.
        _data = optionDAO.getIsPrinterDisplay()

        'Check that it returned with proper number
        If _data.Count = 8 Then
            'Printer 1
            If _data(0) = 1 Then
                ' Used only when exactly eight flags come back. Entry 0 maps to chkDisplay1
                ' through entry 7 to chkDisplay8, and only a value of 1 ticks a box. For example,
                ' {1,0,0,0,0,0,0,1} ticks printers 1 and 8 only.
                chkDisplay1.Checked = True
            Else
                chkDisplay1.Checked = False
            End If

            'Printer 2
            If _data(1) = 1 Then
                chkDisplay2.Checked = True
            Else
                chkDisplay2.Checked = False
            End If

            'Printer 3
            If _data(2) = 1 Then
                chkDisplay3.Checked = True
            Else
                chkDisplay3.Checked = False
            End If

            'Printer 4
            If _data(3) = 1 Then
                chkDisplay4.Checked = True
            Else
                chkDisplay4.Checked = False
            End If

            'Printer 5
            If _data(4) = 1 Then
                chkDisplay5.Checked = True
            Else
                chkDisplay5.Checked = False
            End If

            'Printer 6
            If _data(5) = 1 Then
                chkDisplay6.Checked = True
            Else
                chkDisplay6.Checked = False
            End If

            'Printer 7
            If _data(6) = 1 Then
                chkDisplay7.Checked = True
            Else
                chkDisplay7.Checked = False
            End If

            'Printer 8
            If _data(7) = 1 Then
                chkDisplay8.Checked = True
            Else
                chkDisplay8.Checked = False
            End If
        Else
            ' Any other count, empty included, unticks all eight boxes instead of guessing which
            ' printer a partial list refers to.
            chkDisplay1.Checked = False
            chkDisplay2.Checked = False
            chkDisplay3.Checked = False
            chkDisplay4.Checked = False
            chkDisplay5.Checked = False
            chkDisplay6.Checked = False
            chkDisplay7.Checked = False
            chkDisplay8.Checked = False
        End If

        'Staff discount note
        If optionDTO.staffDiscountNoteProperty = 1 Then
            ' The staff discount note, kitchen printing, logout and customer display flags below
            ' use the same rule: 1 ticks the first box of the pair, and any other value unticks
            ' it.
            chk4_1.Checked = True
        Else
            chk4_1.Checked = False
        End If

        'Kitchen Printing
        If optionDTO.alwaysPrintProperty = 1 Then
            chk5_1.Checked = True
        Else
            chk5_1.Checked = False
        End If

        'Logout after user complete the order (POS-441)
        If optionDTO.reLogoutProperty = 1 Then
            chk7_1.Checked = True
        Else
            chk7_1.Checked = False
        End If

        'Customer Display
        If optionDTO.customerDisplayProperty = 1 Then
            chk8_1.Checked = True
        Else
            chk8_1.Checked = False
        End If

        '---------- Scale Settings -----------
        Try
            'Get scale settings
            Dim _scaleSettings As New List(Of DTO.SimplyTouchForTakeaway.scaleSettingsDTO)
            ' Only the first record is used. An empty list makes index 0 throw, and the empty
            ' Catch then leaves every scale control in its designer state. A throw partway through
            ' keeps the values already assigned. After parity, the port, baud rate, data bits,
            ' stop bits and timeouts are copied as text.
            _scaleSettings = optionDAO.getScaleSettings()

            'isActive
            If _scaleSettings(0).isActiveProperty = 0 Then
                ' An isActive value of 0 selects index 1, and any other value selects index 0. So
                ' index 0 means active, and the parity choice below depends on that.
                cboScale.SelectedIndex = 1
            Else
                cboScale.SelectedIndex = 0
            End If

            'Parity
            If _scaleSettings(0).t_parityProperty = 2 Then
                'None not so None
                t_parity.SelectedIndex = 1
            Else
                ' A stored parity other than 2 is mapped using the active state chosen just above,
                ' so this must run after cboScale is set. Example: isActive 1 and parity 0 give
                ' cboScale 0 and t_parity 2, while isActive 0 and parity 0 give cboScale 1 and
                ' t_parity 0. A stored 2 always selects index 1.
                If cboScale.SelectedIndex = 0 Then
                    t_parity.SelectedIndex = 2
                Else
                    t_parity.SelectedIndex = 0
                End If
            End If

            'Port name
            t_portName.Text = _scaleSettings(0).t_portNameProperty

            'Baud rate
            t_baudRate.Text = _scaleSettings(0).t_baudRateProperty

            'Data bits
            t_dataBits.Text = _scaleSettings(0).t_dataBitsProperty

            'Stop bits
            t_stopBits.Text = _scaleSettings(0).t_stopBitsProperty

            'Read timeout
            t_readTimeout.Text = _scaleSettings(0).t_readTimeoutProperty

            't_writeTimeout
            t_writeTimeout.Text = _scaleSettings(0).t_writeTimeoutProperty
        Catch ex As Exception
        End Try


        'Get restaurant type
        getRestType()

        'Get holiday options
        getHolidayOption()

        'Get other settings
        getOtherSettings()

        'Get happy hour data
        getHappyHour()


        'Get printers name
        txtPrinterA.Text = optionDTO.t_printerAProperty
        ' The five letter printer names are copied straight from optionDTO with no check, so a
        ' blank stored name gives a blank box.
        txtPrinterB.Text = optionDTO.t_printerBProperty
        txtPrinterC.Text = optionDTO.t_printerCProperty
        txtPrinterD.Text = optionDTO.t_printerDProperty
        txtPrinterE.Text = optionDTO.t_printerEProperty

        '=================================
        '   Printer name and font size
        '=================================
        If printerNames.Count = 8 Then
            'Printer names
            Try
                ' printerNames is not declared in this handler and is used only when it holds
                ' exactly eight entries. A Nothing entry makes ToString throw, and the Catch then
                ' stops the copying, so boxes earlier in the list stay filled and the later ones
                ' keep their old text.
                t_printer1.Text = printerNames.Item(0).ToString
                t_printer2.Text = printerNames.Item(1).ToString
                t_printer3.Text = printerNames.Item(2).ToString
                t_printer4.Text = printerNames.Item(3).ToString
                t_printer5.Text = printerNames.Item(4).ToString
                t_printer6.Text = printerNames.Item(5).ToString
                t_printer7.Text = printerNames.Item(6).ToString
                t_printer8.Text = printerNames.Item(7).ToString
            Catch ex As Exception
            End Try

        End If

        'user training mode
        Dim userDAO As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        ' A result of 0 ticks chk9_2, the second box of its pair, and any other result unticks it.
        ' The meaning is therefore the reverse of the other settings, which tick the first box.
        If userDAO.checkTrainingMode() = 0 Then
            chk9_2.Checked = True
        Else
            chk9_2.Checked = False
        End If

        'Start up run registry for Simply POS
        Try
            ' Stays empty unless the Run value is found to be missing. If the key opens and
            ' GetValue returns an object, the value is still empty below and chk10_1 gets ticked.
            Dim _isStart As String = ""

            ' This opens HKLM for reading only. If the key
            ' cannot be opened, or a later call fails, the catch leaves chk10_1 unchanged.
            Using runkey As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", False)
                Dim v As Object
                ' GetValue returns Nothing when no value of that name exists under the key.
                v = runkey.GetValue("Simply POS")
                If v Is Nothing Then
                    _isStart = "NO"
                End If
            End Using

            ' This only ever ticks chk10_1; a missing value leaves the box as it was. Setting
            ' Checked here raises CheckedChanged but not Click, so loading never writes to the
            ' registry.
            If _isStart = "" Then
                chk10_1.Checked = True
            End If

        Catch ex As Exception
        End Try

        ' Gives chk2_1 the initial focus, so no text box starts out highlighted by its GotFocus
        ' handler.
        chk2_1.Select()

    End Sub

    ''' <summary>
    ''' Every input box below repeats this pair of handlers. On focus it takes the accent colour (0,
    ''' 173, 238) and selects its whole text, so typing replaces the old value.
    ''' </summary>
    Private Sub t_networkPrinter_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_networkPrinter.GotFocus
        t_networkPrinter.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_networkPrinter.SelectAll()
    End Sub
    ''' <summary>
    ''' Restores the grey (135, 135, 135) on leaving. The accent and grey values are written out in
    ''' each handler and in the checkbox pairs, so a colour change must be made in all of them.
    ''' </summary>
    Private Sub t_networkPrinter_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_networkPrinter.LostFocus
        t_networkPrinter.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_cashDrawer_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_cashDrawer.GotFocus
        t_cashDrawer.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_cashDrawer.SelectAll()
    End Sub
    Private Sub t_cashDrawer_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_cashDrawer.LostFocus
        t_cashDrawer.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_barPrinter_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_barPrinter.GotFocus
        t_barPrinter.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_barPrinter.SelectAll()
    End Sub
    Private Sub t_barPrinter_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_barPrinter.LostFocus
        t_barPrinter.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_pizzaPrinter_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_pizzaPrinter.GotFocus
        t_pizzaPrinter.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_pizzaPrinter.SelectAll()
    End Sub
    Private Sub t_pizzaPrinter_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_pizzaPrinter.LostFocus
        t_pizzaPrinter.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub txtPrinterA_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrinterA.GotFocus
        txtPrinterA.BackColor = Color.FromArgb(0, 173, 238)
        Me.txtPrinterA.SelectAll()
    End Sub
    Private Sub txtPrinterA_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrinterA.LostFocus
        txtPrinterA.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub txtPrinterB_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrinterB.GotFocus
        txtPrinterB.BackColor = Color.FromArgb(0, 173, 238)
        Me.txtPrinterB.SelectAll()
    End Sub
    Private Sub txtPrinterB_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrinterB.LostFocus
        txtPrinterB.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub txtPrinterC_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrinterC.GotFocus
        txtPrinterC.BackColor = Color.FromArgb(0, 173, 238)
        Me.txtPrinterC.SelectAll()
    End Sub
    Private Sub txtPrinterC_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrinterC.LostFocus
        txtPrinterC.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub txtPrinterD_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrinterD.GotFocus
        txtPrinterD.BackColor = Color.FromArgb(0, 173, 238)
        Me.txtPrinterD.SelectAll()
    End Sub
    Private Sub txtPrinterD_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrinterD.LostFocus
        txtPrinterD.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub txtPrinterE_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrinterE.GotFocus
        txtPrinterE.BackColor = Color.FromArgb(0, 173, 238)
        Me.txtPrinterE.SelectAll()
    End Sub
    Private Sub txtPrinterE_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrinterE.LostFocus
        txtPrinterE.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_printer1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_printer1.GotFocus
        t_printer1.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_printer1.SelectAll()
    End Sub
    Private Sub t_printer1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_printer1.LostFocus
        t_printer1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_printer2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_printer2.GotFocus
        t_printer2.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_printer2.SelectAll()
    End Sub
    Private Sub t_printer2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_printer2.LostFocus
        t_printer2.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_printer3_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_printer3.GotFocus
        t_printer3.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_printer3.SelectAll()
    End Sub
    Private Sub t_printer3_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_printer3.LostFocus
        t_printer3.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_printer4_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_printer4.GotFocus
        t_printer4.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_printer4.SelectAll()
    End Sub
    Private Sub t_printer4_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_printer4.LostFocus
        t_printer4.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_printer5_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_printer5.GotFocus
        t_printer5.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_printer5.SelectAll()
    End Sub
    Private Sub t_printer5_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_printer5.LostFocus
        t_printer5.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_printer6_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_printer6.GotFocus
        t_printer6.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_printer6.SelectAll()
    End Sub
    Private Sub t_printer6_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_printer6.LostFocus
        t_printer6.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_printer7_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_printer7.GotFocus
        t_printer7.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_printer7.SelectAll()
    End Sub
    Private Sub t_printer7_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_printer7.LostFocus
        t_printer7.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_printer8_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_printer8.GotFocus
        t_printer8.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_printer8.SelectAll()
    End Sub
    Private Sub t_printer8_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_printer8.LostFocus
        t_printer8.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' For a combo box, SelectAll selects the text in its edit portion; the colour behaviour
    ''' matches the text boxes.
    ''' </summary>
    Private Sub cboFont_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFont.GotFocus
        cboFont.BackColor = Color.FromArgb(0, 173, 238)
        Me.cboFont.SelectAll()
    End Sub
    Private Sub cboFont_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFont.LostFocus
        cboFont.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    'Inside
    Private Sub t_inside_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_inside.GotFocus
        ' The area name and page boxes from here down follow the same focus highlight pattern as
        ' the printer boxes above.
        t_inside.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_inside.SelectAll()
    End Sub
    Private Sub t_inside_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_inside.LostFocus
        t_inside.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    'Outside
    Private Sub t_outside_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_outside.GotFocus
        t_outside.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_outside.SelectAll()
    End Sub
    Private Sub t_outside_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_outside.LostFocus
        t_outside.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    'Upstairs
    Private Sub t_upstairs_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_upstairs.GotFocus
        t_upstairs.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_upstairs.SelectAll()
    End Sub
    Private Sub t_upstairs_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_upstairs.LostFocus
        t_upstairs.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    'Downstairs
    Private Sub t_downstairs_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_downstairs.GotFocus
        t_downstairs.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_downstairs.SelectAll()
    End Sub
    Private Sub t_downstairs_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_downstairs.LostFocus
        t_downstairs.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    'Page 1
    Private Sub t_page_1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_page_1.GotFocus
        ' The four page boxes use the same focus and leave colours as everything else, so this
        ' form shows one field as active at a time.
        t_page_1.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_page_1.SelectAll()
    End Sub
    Private Sub t_page_1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_page_1.LostFocus
        t_page_1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    'Page 2
    Private Sub t_page_2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_page_2.GotFocus
        t_page_2.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_page_2.SelectAll()
    End Sub
    Private Sub t_page_2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_page_2.LostFocus
        t_page_2.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    'Page 3
    Private Sub t_page_3_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_page_3.GotFocus
        t_page_3.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_page_3.SelectAll()
    End Sub
    Private Sub t_page_3_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_page_3.LostFocus
        t_page_3.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    'Page 4
    Private Sub t_page_4_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_page_4.GotFocus
        t_page_4.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_page_4.SelectAll()
    End Sub
    Private Sub t_page_4_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_page_4.LostFocus
        t_page_4.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' goThroughCheck is form-level state shared by every pair. While it is 1, all the _1 handlers
    ''' ignore changes, so only the outer change recolours. The _1 handler owns the colours for both
    ''' boxes: ticked gives the accent colour to _1 and white to _2, and unticked gives the reverse.
    ''' The partner is then set to the opposite state.
    ''' </summary>
    Private Sub chk2_1CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk2_1.CheckedChanged
        If goThroughCheck = 0 Then
            If chk2_1.Checked = True Then
                ' Setting chk2_2 raises its handler, which writes back the state chk2_1 already
                ' has, so no second change event follows. The flag is cleared again before the
                ' handler returns.
                goThroughCheck = 1
                chk2_1.ForeColor = Color.FromArgb(0, 173, 238)
                chk2_2.ForeColor = Color.White
                chk2_2.Checked = False
                goThroughCheck = 0
            Else
                ' Example: the user ticks chk2_2 while chk2_1 is ticked. The chk2_2 handler
                ' unticks chk2_1, this branch recolours both boxes, and chk2_2 is already ticked,
                ' so setting it changes nothing.
                goThroughCheck = 1
                chk2_1.ForeColor = Color.White
                chk2_2.ForeColor = Color.FromArgb(0, 173, 238)
                chk2_2.Checked = True
                goThroughCheck = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' This handler has no guard. Each change here is pushed into chk2_1 as the opposite value, and
    ''' chk2_1's handler then sets the colours for both boxes.
    ''' </summary>
    Private Sub chk2_2CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk2_2.CheckedChanged
        If chk2_2.Checked = True Then
            chk2_1.Checked = False
        Else
            chk2_1.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Uses the same exclusive-pair scheme as chk2_1 and chk2_2, here for the out-of-stock flag
    ''' that Load reads into chk3_1.
    ''' </summary>
    Private Sub chk3_1CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk3_1.CheckedChanged
        If goThroughCheck = 0 Then
            If chk3_1.Checked = True Then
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

    Private Sub chk3_2CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk3_2.CheckedChanged
        If chk3_2.Checked = True Then
            chk3_1.Checked = False
        Else
            chk3_1.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Uses the same pair scheme for the staff discount note flag set in Load.
    ''' </summary>
    Private Sub chk4_1CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk4_1.CheckedChanged
        If goThroughCheck = 0 Then
            If chk4_1.Checked = True Then
                goThroughCheck = 1
                chk4_1.ForeColor = Color.FromArgb(0, 173, 238)
                chk4_2.ForeColor = Color.White
                chk4_2.Checked = False
                goThroughCheck = 0
            Else
                goThroughCheck = 1
                chk4_1.ForeColor = Color.White
                chk4_2.ForeColor = Color.FromArgb(0, 173, 238)
                chk4_2.Checked = True
                goThroughCheck = 0
            End If
        End If
    End Sub

    Private Sub chk4_2CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk4_2.CheckedChanged
        If chk4_2.Checked = True Then
            chk4_1.Checked = False
        Else
            chk4_1.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Uses the same pair scheme for the kitchen printing flag set in Load.
    ''' </summary>
    Private Sub chk5_1CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk5_1.CheckedChanged
        If goThroughCheck = 0 Then
            If chk5_1.Checked = True Then
                goThroughCheck = 1
                chk5_1.ForeColor = Color.FromArgb(0, 173, 238)
                chk5_2.ForeColor = Color.White
                chk5_2.Checked = False
                goThroughCheck = 0
            Else
                goThroughCheck = 1
                chk5_1.ForeColor = Color.White
                chk5_2.ForeColor = Color.FromArgb(0, 173, 238)
                chk5_2.Checked = True
                goThroughCheck = 0
            End If
        End If
    End Sub

    Private Sub chk5_2CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk5_2.CheckedChanged
        If chk5_2.Checked = True Then
            chk5_1.Checked = False
        Else
            chk5_1.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Uses the same pair scheme for the logout-after-order flag set in Load.
    ''' </summary>
    Private Sub chk7_1CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk7_1.CheckedChanged
        If goThroughCheck = 0 Then
            If chk7_1.Checked = True Then
                goThroughCheck = 1
                chk7_1.ForeColor = Color.FromArgb(0, 173, 238)
                chk7_2.ForeColor = Color.White
                chk7_2.Checked = False
                goThroughCheck = 0
            Else
                goThroughCheck = 1
                chk7_1.ForeColor = Color.White
                chk7_2.ForeColor = Color.FromArgb(0, 173, 238)
                chk7_2.Checked = True
                goThroughCheck = 0
            End If
        End If
    End Sub

    Private Sub chk7_2CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk7_2.CheckedChanged
        If chk7_2.Checked = True Then
            chk7_1.Checked = False
        Else
            chk7_1.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the same pair scheme for the customer display flag set in Load.
    ''' </summary>
    Private Sub chk8_1CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk8_1.CheckedChanged
        If goThroughCheck = 0 Then
            If chk8_1.Checked = True Then
                goThroughCheck = 1
                chk8_1.ForeColor = Color.FromArgb(0, 173, 238)
                chk8_2.ForeColor = Color.White
                chk8_2.Checked = False
                goThroughCheck = 0
            Else
                goThroughCheck = 1
                chk8_1.ForeColor = Color.White
                chk8_2.ForeColor = Color.FromArgb(0, 173, 238)
                chk8_2.Checked = True
                goThroughCheck = 0
            End If
        End If
    End Sub

    Private Sub chk8_2CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk8_2.CheckedChanged
        If chk8_2.Checked = True Then
            chk8_1.Checked = False
        Else
            chk8_1.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the same pair scheme for the startup option. The registry itself changes only in the
    ''' Click handlers further down; this handler handles only the pairing and colours.
    ''' </summary>
    Private Sub chk10_1CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk10_1.CheckedChanged
        If goThroughCheck = 0 Then
            If chk10_1.Checked = True Then
                goThroughCheck = 1
                chk10_1.ForeColor = Color.FromArgb(0, 173, 238)
                chk10_2.ForeColor = Color.White
                chk10_2.Checked = False
                goThroughCheck = 0
            Else
                goThroughCheck = 1
                chk10_1.ForeColor = Color.White
                chk10_2.ForeColor = Color.FromArgb(0, 173, 238)
                chk10_2.Checked = True
                goThroughCheck = 0
            End If
        End If
    End Sub

    Private Sub chk10_2CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk10_2.CheckedChanged
        If chk10_2.Checked = True Then
            chk10_1.Checked = False
        Else
            chk10_1.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' A click that ticks chk10_1 writes the current executable path under the "Simply POS" Run
    ''' value, and a click that unticks it removes that value.
    ''' This requires write access to HKLM.
    ''' </summary>
    Private Sub chk10_1Click(sender As Object, e As EventArgs) Handles chk10_1.Click
        ' When Click is raised, Checked already holds the new state. So a tick writes the value
        ' and an untick removes it. If OpenSubKey returns Nothing, using runkey throws, and
        ' control passes to the Catch.
        Try
            Using runkey As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
                If chk10_1.Checked Then
                    ' Application.ExecutablePath is the full path of the running program, and
                    ' SetValue replaces any value already stored under that name.
                    runkey.SetValue("Simply POS", Application.ExecutablePath)
                Else
                    ' Passing False means no exception is thrown when the value is already absent,
                    ' so unticking an option that was never set still succeeds.
                    runkey.DeleteValue("Simply POS", False)
                End If
            End Using
        Catch ex As Exception
            ' On any failure, such as missing write access, the tick is undone so the box again
            ' matches the registry. This assignment raises CheckedChanged, which flips chk10_2
            ' back as well, but not Click, so no second write is attempted.
            chk10_1.Checked = Not chk10_1.Checked
        End Try
    End Sub

    Private Sub chk10_2Click(sender As Object, e As EventArgs) Handles chk10_2.Click
        ' A click that ticks chk10_2 removes the Run value, and a click that unticks it (which
        ' ticks chk10_1) writes it, as a click on chk10_1 does.
        Try
            ' Only the Click of the box the user actually pressed runs. chk10_1 changes through
            ' CheckedChanged and raises no Click, so each user action makes one registry call.
            Using runkey As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
                If chk10_2.Checked Then
                    runkey.DeleteValue("Simply POS", False)
                Else
                    runkey.SetValue("Simply POS", Application.ExecutablePath)
                End If
            End Using
        Catch ex As Exception
            ' Undoes the user's change after a failure. The chk10_2 handler then sets chk10_1 to
            ' the opposite state, so the pair is restored together.
            chk10_2.Checked = Not chk10_2.Checked
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same pair scheme as the others; Load in this file does not assign chk11_1.
    ''' </summary>
    Private Sub chk11_1CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk11_1.CheckedChanged
        If goThroughCheck = 0 Then
            If chk11_1.Checked = True Then
                goThroughCheck = 1
                chk11_1.ForeColor = Color.FromArgb(0, 173, 238)
                chk11_2.ForeColor = Color.White
                chk11_2.Checked = False
                goThroughCheck = 0
            Else
                goThroughCheck = 1
                chk11_1.ForeColor = Color.White
                chk11_2.ForeColor = Color.FromArgb(0, 173, 238)
                chk11_2.Checked = True
                goThroughCheck = 0
            End If
        End If
    End Sub

    Private Sub chk11_2CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk11_2.CheckedChanged
        If chk11_2.Checked = True Then
            chk11_1.Checked = False
        Else
            chk11_1.Checked = True
        End If
    End Sub
    Private Sub chk12_1CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk12_1.CheckedChanged
        If goThroughCheck = 0 Then
            If chk12_1.Checked = True Then
                goThroughCheck = 1
                chk12_1.ForeColor = Color.FromArgb(0, 173, 238)
                chk12_2.ForeColor = Color.White
                chk12_2.Checked = False
                goThroughCheck = 0
            Else
                goThroughCheck = 1
                chk12_1.ForeColor = Color.White
                chk12_2.ForeColor = Color.FromArgb(0, 173, 238)
                chk12_2.Checked = True
                goThroughCheck = 0
            End If
        End If
    End Sub

    Private Sub chk12_2CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk12_2.CheckedChanged
        If chk12_2.Checked = True Then
            chk12_1.Checked = False
        Else
            chk12_1.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Uses the same pair scheme for the takeout flag. Its names carry the extra _Takeout part, so
    ''' it is kept separate from the chk12_1 pair above.
    ''' </summary>
    Private Sub chk12_Takeout_1CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk12_Takeout_1.CheckedChanged
        If goThroughCheck = 0 Then
            If chk12_Takeout_1.Checked = True Then
                goThroughCheck = 1
                chk12_Takeout_1.ForeColor = Color.FromArgb(0, 173, 238)
                chk12_Takeout_2.ForeColor = Color.White
                chk12_Takeout_2.Checked = False
                goThroughCheck = 0
            Else
                goThroughCheck = 1
                chk12_Takeout_1.ForeColor = Color.White
                chk12_Takeout_2.ForeColor = Color.FromArgb(0, 173, 238)
                chk12_Takeout_2.Checked = True
                goThroughCheck = 0
            End If
        End If
    End Sub

    Private Sub chk12_Takeout_2CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk12_Takeout_2.CheckedChanged
        If chk12_Takeout_2.Checked = True Then
            chk12_Takeout_1.Checked = False
        Else
            chk12_Takeout_1.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' This is the last pair, built the same way: chk13_1 sets both colours and the opposite state
    ''' on chk13_2, under the shared guard.
    ''' </summary>
    Private Sub chk13_1CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk13_1.CheckedChanged
        If goThroughCheck = 0 Then
            If chk13_1.Checked = True Then
                goThroughCheck = 1
                chk13_1.ForeColor = Color.FromArgb(0, 173, 238)
                chk13_2.ForeColor = Color.White
                chk13_2.Checked = False
                goThroughCheck = 0
            Else
                goThroughCheck = 1
                chk13_1.ForeColor = Color.White
                chk13_2.ForeColor = Color.FromArgb(0, 173, 238)
                chk13_2.Checked = True
                goThroughCheck = 0
            End If
        End If
    End Sub

    Private Sub chk13_2CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk13_2.CheckedChanged
        If chk13_2.Checked = True Then
            chk13_1.Checked = False
        Else
            chk13_1.Checked = True
        End If
    End Sub

End Class
