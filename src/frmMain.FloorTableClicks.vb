' Handles touches on the floor-map screen. All fifty table buttons share one handler. It finds the
' touched table and resolves it through returnTopTable to the table that is actually used. An
' empty table then has its reservations checked before moving to login or covers, and any other
' table goes to selectTableTakeaway. Every handler first checks barcodeFlag; when it is 1, the
' click is sent to enterKeyPressed and nothing else runs. showFloorMap resets the floor screen and
' parks every open overlay panel off-screen, and the shared flags it and the handlers use
' (isLoggedIn, goBackAfterLogin, TableTakeawaySelected, catPage) are fields of frmMain.
Imports Tyro.Integ
Imports System.Threading
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Imports System.Management
Imports JALRATIX.Common.Constants

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The sender argument is never read. The pressed button is found by which table button holds
    ''' focus, so the lookup below depends on the click having moved focus to that button.
    ''' </summary>
    Private Sub tbl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl1.Click, tbl2.Click, tbl3.Click, tbl50.Click, tbl4.Click, tbl49.Click, tbl5.Click, tbl48.Click, tbl6.Click, tbl47.Click, tbl7.Click, tbl46.Click, tbl8.Click, tbl45.Click, tbl9.Click, tbl44.Click, tbl10.Click, tbl43.Click, tbl11.Click, tbl42.Click, tbl12.Click, tbl41.Click, tbl13.Click, tbl40.Click, tbl14.Click, tbl39.Click, tbl15.Click, tbl38.Click, tbl16.Click, tbl37.Click, tbl17.Click, tbl36.Click, tbl18.Click, tbl35.Click, tbl19.Click, tbl34.Click, tbl20.Click, tbl33.Click, tbl21.Click, tbl32.Click, tbl22.Click, tbl31.Click, tbl23.Click, tbl24.Click, tbl25.Click, tbl26.Click, tbl27.Click, tbl28.Click, tbl29.Click, tbl30.Click
        ' While barcodeFlag is 1, a table touch acts as an Enter press, and no table, booking or
        ' panel state is touched.
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If

        ' tempNo is the number of the focused button. theTableNo is the number returned by
        ' returnTopTable, and it can differ from tempNo.
        Dim theTableNo As Integer
        Dim theTable As New Button
        Dim tempNo As Integer = 0

        'grabs the table number from the button (of pressed button)
        If (tbl1.Focused = True) Then
            theTable = tbl1
            tempNo = 1
        ElseIf (tbl2.Focused = True) Then
            theTable = tbl2
            tempNo = 2
        ElseIf (tbl3.Focused = True) Then
            theTable = tbl3
            tempNo = 3
        ElseIf (tbl4.Focused = True) Then
            theTable = tbl4
            tempNo = 4
        ElseIf (tbl5.Focused = True) Then
            theTable = tbl5
            tempNo = 5
        ElseIf (tbl6.Focused = True) Then
            theTable = tbl6
            tempNo = 6
        ElseIf (tbl7.Focused = True) Then
            theTable = tbl7
            tempNo = 7
        ElseIf (tbl8.Focused = True) Then
            theTable = tbl8
            tempNo = 8
        ElseIf (tbl9.Focused = True) Then
            theTable = tbl9
            tempNo = 9
        ElseIf (tbl10.Focused = True) Then
            theTable = tbl10
            tempNo = 10
        ElseIf (tbl11.Focused = True) Then
            theTable = tbl11
            tempNo = 11
        ElseIf (tbl12.Focused = True) Then
            theTable = tbl12
            tempNo = 12
        ElseIf (tbl13.Focused = True) Then
            theTable = tbl13
            tempNo = 13
        ElseIf (tbl14.Focused = True) Then
            theTable = tbl14
            tempNo = 14
        ElseIf (tbl15.Focused = True) Then
            theTable = tbl15
            tempNo = 15
        ElseIf (tbl16.Focused = True) Then
            theTable = tbl16
            tempNo = 16
        ElseIf (tbl17.Focused = True) Then
            theTable = tbl17
            tempNo = 17
        ElseIf (tbl18.Focused = True) Then
            theTable = tbl18
            tempNo = 18
        ElseIf (tbl19.Focused = True) Then
            theTable = tbl19
            tempNo = 19
        ElseIf (tbl20.Focused = True) Then
            theTable = tbl20
            tempNo = 20
        ElseIf (tbl21.Focused = True) Then
            theTable = tbl21
            tempNo = 21
        ElseIf (tbl22.Focused = True) Then
            theTable = tbl22
            tempNo = 22
        ElseIf (tbl23.Focused = True) Then
            theTable = tbl23
            tempNo = 23
        ElseIf (tbl24.Focused = True) Then
            theTable = tbl24
            tempNo = 24
        ElseIf (tbl25.Focused = True) Then
            theTable = tbl25
            tempNo = 25
        ElseIf (tbl26.Focused = True) Then
            theTable = tbl26
            tempNo = 26
        ElseIf (tbl27.Focused = True) Then
            theTable = tbl27
            tempNo = 27
        ElseIf (tbl28.Focused = True) Then
            theTable = tbl28
            tempNo = 28
        ElseIf (tbl29.Focused = True) Then
            theTable = tbl29
            tempNo = 29
        ElseIf (tbl30.Focused = True) Then
            theTable = tbl30
            tempNo = 30
        ElseIf (tbl31.Focused = True) Then
            theTable = tbl31
            tempNo = 31
        ElseIf (tbl32.Focused = True) Then
            theTable = tbl32
            tempNo = 32
        ElseIf (tbl33.Focused = True) Then
            theTable = tbl33
            tempNo = 33
        ElseIf (tbl34.Focused = True) Then
            theTable = tbl34
            tempNo = 34
        ElseIf (tbl35.Focused = True) Then
            theTable = tbl35
            tempNo = 35
        ElseIf (tbl36.Focused = True) Then
            theTable = tbl36
            tempNo = 36
        ElseIf (tbl37.Focused = True) Then
            theTable = tbl37
            tempNo = 37
        ElseIf (tbl38.Focused = True) Then
            theTable = tbl38
            tempNo = 38
        ElseIf (tbl39.Focused = True) Then
            theTable = tbl39
            tempNo = 39
        ElseIf (tbl40.Focused = True) Then
            theTable = tbl40
            tempNo = 40
        ElseIf (tbl41.Focused = True) Then
            theTable = tbl41
            tempNo = 41
        ElseIf (tbl42.Focused = True) Then
            theTable = tbl42
            tempNo = 42
        ElseIf (tbl43.Focused = True) Then
            theTable = tbl43
            tempNo = 43
        ElseIf (tbl44.Focused = True) Then
            theTable = tbl44
            tempNo = 44
        ElseIf (tbl45.Focused = True) Then
            theTable = tbl45
            tempNo = 45
        ElseIf (tbl46.Focused = True) Then
            theTable = tbl46
            tempNo = 46
        ElseIf (tbl47.Focused = True) Then
            theTable = tbl47
            tempNo = 47
        ElseIf (tbl48.Focused = True) Then
            theTable = tbl48
            tempNo = 48
        ElseIf (tbl49.Focused = True) Then
            theTable = tbl49
            tempNo = 49
        ElseIf (tbl50.Focused = True) Then
            theTable = tbl50
            tempNo = 50
        Else
            ' This branch runs when none of the fifty buttons holds focus. The message is set on
            ' frmError, hideThenShow(0) is called, and the handler returns before
            ' TableTakeawaySelected is changed.
            frmError.lblError.Text = "Oops! ELRODEX POS has detected that more than 1 table were selected." + ControlChars.NewLine + "Please select 1 table, touch screen is too sensitive :("
            Call hideThenShow(0)
            Exit Sub
        End If

        ' From here on only the returned number counts. If tbl7 is touched and returnTopTable
        ' returns 3, then TableTakeawaySelected becomes 3, tbl3's colour decides the path, and
        ' bookings are looked up for table 3.
        theTableNo = returnTopTable(theTable, tempNo)
        TableTakeawaySelected = theTableNo
        ' Maps the resolved number back to its button. A number outside 1 to 50 matches no branch,
        ' so theTable stays as the focused button from the first chain.
        If (theTableNo = 1) Then
            theTable = tbl1
        ElseIf (theTableNo = 2) Then
            theTable = tbl2
        ElseIf (theTableNo = 3) Then
            theTable = tbl3
        ElseIf (theTableNo = 4) Then
            theTable = tbl4
        ElseIf (theTableNo = 5) Then
            theTable = tbl5
        ElseIf (theTableNo = 6) Then
            theTable = tbl6
        ElseIf (theTableNo = 7) Then
            theTable = tbl7
        ElseIf (theTableNo = 8) Then
            theTable = tbl8
        ElseIf (theTableNo = 9) Then
            theTable = tbl9
        ElseIf (theTableNo = 10) Then
            theTable = tbl10
        ElseIf (theTableNo = 11) Then
            theTable = tbl11
        ElseIf (theTableNo = 12) Then
            theTable = tbl12
        ElseIf (theTableNo = 13) Then
            theTable = tbl13
        ElseIf (theTableNo = 14) Then
            theTable = tbl14
        ElseIf (theTableNo = 15) Then
            theTable = tbl15
        ElseIf (theTableNo = 16) Then
            theTable = tbl16
        ElseIf (theTableNo = 17) Then
            theTable = tbl17
        ElseIf (theTableNo = 18) Then
            theTable = tbl18
        ElseIf (theTableNo = 19) Then
            theTable = tbl19
        ElseIf (theTableNo = 20) Then
            theTable = tbl20
        ElseIf (theTableNo = 21) Then
            theTable = tbl21
        ElseIf (theTableNo = 22) Then
            theTable = tbl22
        ElseIf (theTableNo = 23) Then
            theTable = tbl23
        ElseIf (theTableNo = 24) Then
            theTable = tbl24
        ElseIf (theTableNo = 25) Then
            theTable = tbl25
        ElseIf (theTableNo = 26) Then
            theTable = tbl26
        ElseIf (theTableNo = 27) Then
            theTable = tbl27
        ElseIf (theTableNo = 28) Then
            theTable = tbl28
        ElseIf (theTableNo = 29) Then
            theTable = tbl29
        ElseIf (theTableNo = 30) Then
            theTable = tbl30
        ElseIf (theTableNo = 31) Then
            theTable = tbl31
        ElseIf (theTableNo = 32) Then
            theTable = tbl32
        ElseIf (theTableNo = 33) Then
            theTable = tbl33
        ElseIf (theTableNo = 34) Then
            theTable = tbl34
        ElseIf (theTableNo = 35) Then
            theTable = tbl35
        ElseIf (theTableNo = 36) Then
            theTable = tbl36
        ElseIf (theTableNo = 37) Then
            theTable = tbl37
        ElseIf (theTableNo = 38) Then
            theTable = tbl38
        ElseIf (theTableNo = 39) Then
            theTable = tbl39
        ElseIf (theTableNo = 40) Then
            theTable = tbl40
        ElseIf (theTableNo = 41) Then
            theTable = tbl41
        ElseIf (theTableNo = 42) Then
            theTable = tbl42
        ElseIf (theTableNo = 43) Then
            theTable = tbl43
        ElseIf (theTableNo = 44) Then
            theTable = tbl44
        ElseIf (theTableNo = 45) Then
            theTable = tbl45
        ElseIf (theTableNo = 46) Then
            theTable = tbl46
        ElseIf (theTableNo = 47) Then
            theTable = tbl47
        ElseIf (theTableNo = 48) Then
            theTable = tbl48
        ElseIf (theTableNo = 49) Then
            theTable = tbl49
        ElseIf (theTableNo = 50) Then
            theTable = tbl50
        End If

        ' Only the two colours (51,51,51) and (245,152,41) take the empty-table path. Any other
        ' colour on the resolved button goes straight to selectTableTakeaway with no booking
        ' checks.
        If (theTable.BackColor = Color.FromArgb(51, 51, 51) Or theTable.BackColor = Color.FromArgb(245, 152, 41)) Then
            'TABLES EMPTY!
            'check for bookings for this table, whether now or half an hour later
            Dim bookingDAO As New DAO.Reservations.reservationDAOImpl
            Dim bookingNow As String
            Dim bkTime As String
            Dim timeFlagToCheck As Integer

            ' Builds the booking column for the current half hour from the clock. At 21:10 it is
            ' "t_21", and at 21:34 it is "t_21_half".
            bkTime = "t_" & Hour(Now())
            If (Minute(Now()) >= 30) Then
                'e.g.   9.34pm + 0.30 = 10pm
                bkTime = bkTime & "_half"
            End If

            ' The flag starts at 1 so that the next-half-hour check runs. It is cleared only when
            ' staff choose to continue past a current booking, so a table already known to be
            ' booked is not warned about twice.
            timeFlagToCheck = 1
            ' isAvailableNow returns a string. Any non-empty result counts as a booking, and the
            ' same text is handed to frmTableBooked as the booking name.
            bookingNow = bookingDAO.isAvailableNow(theTableNo, bkTime)

            If (bookingNow <> "") Then
                Dim bkTimeM, bkName, suffix As String

                ' Converts the current time to a 12-hour label. At 21:34, bkTimeM becomes "9",
                ' bkName becomes ".30" and the label reads "9.30 pm". At 12:05 the hour is kept
                ' and the suffix becomes "pm", giving "12 pm".
                suffix = "am"
                bkName = ""
                ' bkTimeM is a String. The hour and the subtraction of 12 go through Visual
                ' Basic's implicit number-to-string conversion.
                bkTimeM = Hour(Now())
                If (Hour(Now()) > 12) Then
                    suffix = "pm"
                    bkTimeM = bkTimeM - 12
                ElseIf (Hour(Now()) = 12) Then
                    suffix = "pm"
                End If
                If (Minute(Now()) >= 30) Then
                    bkName = ".30"
                End If

                frmTableBooked.bookingTime = "" + bkTimeM + "" + bkName + " " + suffix + ""
                frmTableBooked.bookingName = bookingNow
                ' returnedValue is preset to 0 before the dialog opens. If the dialog closes
                ' without setting it, the result reads as a decline.
                frmTableBooked.returnedValue = 0
                ' The main form is disabled for the length of the modal dialog and re-enabled
                ' after, whichever way the dialog closes.
                Me.Enabled = False
                frmTableBooked.ShowDialog()
                Me.Enabled = True

                ' A result of 0 drops the selection. numberOfPeople is reset and the floor map is
                ' redrawn before leaving. Any other value lets the flow continue to login or
                ' covers.
                If (frmTableBooked.returnedValue = 0) Then
                    'starts all over again
                    'do not proceed
                    numberOfPeople = 0
                    showFloorMap()
                    Exit Sub
                Else
                    timeFlagToCheck = 0
                End If

            End If
            If (timeFlagToCheck = 1) Then
                Dim nextTimeFormat As String = "1.30pm"
                Dim nextTimeColumnHr As String = ""

                ' Before minute 30, the next slot is the same hour's half column. At 23:27 that
                ' gives "t_23_half", shown as "11.30 pm".
                If (Minute(Now()) < 30) Then
                    'e.g. 11.27pm
                    nextTimeColumnHr = "t_" & Hour(Now()) & "_half"
                    Dim myHour As Integer = Hour(Now())
                    Dim myFormat As String = "am"

                    If (Hour(Now()) > 12) Then
                        myHour = myHour - 12
                        myFormat = "pm"
                    ElseIf (Hour(Now()) = 12) Then
                        myFormat = "pm"
                    ElseIf (Hour(Now()) = 0) Then
                        myHour = 12
                    End If

                    nextTimeFormat = myHour & ".30 " & myFormat

                Else
                    'e.g. 11.34pm
                    nextTimeColumnHr = "t_" & ((Hour(Now()) + 1) Mod 24)
                    Dim myHour As Integer = (Hour(Now()) + 1) Mod 24
                    Dim myFormat As String = "am"

                    If (myHour > 12) Then
                        myHour = myHour - 12
                        myFormat = "pm"
                    ElseIf (myHour = 12) Then
                        myFormat = "pm"
                    ElseIf (myHour = 0) Then
                        myHour = 12
                    End If

                    nextTimeFormat = myHour & myFormat

                End If

                ' This lookup uses the same DAO and table number as the current-slot check, but
                ' with the next column name.
                bookingNow = bookingDAO.isAvailableNow(theTableNo, nextTimeColumnHr)
                ' An upcoming booking is only a notice. After frmTableIsBooked closes, the flow
                ' always goes on to login or covers.
                If (bookingNow <> "") Then
                    Me.Enabled = False
                    frmTableIsBooked.lblInformation.Text = "This table is booked" + ControlChars.NewLine + "for " + nextTimeFormat + "."
                    frmTableIsBooked.ShowDialog()
                    Me.Enabled = True
                End If

            End If

            ' goBackAfterLogin is set to 1 before showLogin. The takeaway button sets 2 for the
            ' same step, so the two entry points into login stay apart.
            If (isLoggedIn = 0) Then
                'join table not logged in
                panelToHideFloor.Size = New Point(xPanel_Floor.Width, xPanel_Floor.Height)
                xPanel_Floor.Visible = False
                goBackAfterLogin = 1
                showLogin()
            Else
                'join table logged in
                showCovers()
            End If
        Else
            selectTableTakeaway()
        End If
    End Sub

    ''' <summary>
    ''' A logged-out user gets goBackAfterLogin = 2 and the login screen. A logged-in user gets a
    ''' new takeaway id from getNextTakeawayID(0) and the main panel.
    ''' </summary>
    Private Sub btnGetTakeaway_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetTakeaway.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If

        If (isLoggedIn = 0) Then
            goBackAfterLogin = 2
            showLogin()
        Else
            getNextTakeawayID(0)
            showMainPanel()

            ' The setting is upper-cased before the comparison, so any casing of "takeout" on page
            ' 4 opens that page.
            If (otherSettings.t_page_4Property.ToUpper = "TAKEOUT") Then
                ' Page 4 is highlighted in DimGray and the other three page buttons are reset to
                ' (64,64,64). The same pattern is used below for the six category buttons, with
                ' btn_cat_1 selected.
                btn_left_cat_4.BackColor = Color.DimGray
                btn_left_cat_2.BackColor = Color.FromArgb(64, 64, 64)
                btn_left_cat_3.BackColor = Color.FromArgb(64, 64, 64)
                btn_left_cat_1.BackColor = Color.FromArgb(64, 64, 64)


                ' catPage, categoryClicked and productPage are all assigned before
                ' populateAllProducts and showFirstNextPageButtons(0) run.
                catPage = 4
                categoryClicked = 1

                productPage = 1
                populateAllProducts()
                showFirstNextPageButtons(0)
                btn_cat_1.BackColor = Color.DimGray
                btn_cat_2.BackColor = Color.FromArgb(64, 64, 64)
                btn_cat_3.BackColor = Color.FromArgb(64, 64, 64)
                btn_cat_4.BackColor = Color.FromArgb(64, 64, 64)
                btn_cat_5.BackColor = Color.FromArgb(64, 64, 64)
                btn_cat_6.BackColor = Color.FromArgb(64, 64, 64)

            End If
        End If

        ' Focus moves to btnShowFloor on every path that passes the barcode guard, including the
        ' login path. No table button keeps focus after a takeaway touch.
        btnShowFloor.Select()
        btnShowFloor.Focus()

    End Sub

    ''' <summary>
    ''' The only action here is the barcode guard. Outside barcode mode, a touch does nothing.
    ''' </summary>
    Private Sub btnPayTakeaway_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayTakeaway.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Outside barcode mode this handler just calls showNumpad. Its declaration has no Handles
    ''' clause, so it responds only where it is wired up by AddHandler.
    ''' </summary>
    Private Sub btnGetTakeaway_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        showNumpad()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If

        ' Refresh is ignored unless the floor panel is visible, so a touch from another screen
        ' cannot redraw the floor over it.
        If Not (xPanel_Floor.Visible) Then Exit Sub

        Call showFloorMap()

    End Sub

    Private Sub btnLogoutFromFloor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogoutFromFloor.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        ' After showNumpad, the floor view is restored by showing btnFloorMapDGVisible and hiding
        ' the reservation grid and its two scroll buttons.
        showNumpad()
        btnFloorMapDGVisible.Visible = True
        dgReservations.Visible = False
        btnReservationUp.Visible = False
        btnReservationDown.Visible = False
    End Sub

    Private Sub btnPrinterLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrinterLogs.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If
        ' Printer logs open only from the floor screen.
        If Not (xPanel_Floor.Visible) Then Exit Sub
        doLoadPrinterLogs()
    End Sub


    Private Sub btnOnlineOrdering_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOnlineOrdering.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
            Exit Sub
        End If

        ' Online ordering needs the main order panel visible, not the floor panel.
        If Not (xPanel_Main.Visible) Then Exit Sub
        doLoadOnlineOrdering()
    End Sub

    ''' <summary>
    ''' The four page buttons take their page names from otherSettings, as the floor buttons take their areas.
    ''' </summary>
    Public Sub showPageNames()
        btn_left_cat_1.Text = otherSettings.t_page_1Property
        btn_left_cat_2.Text = otherSettings.t_page_2Property
        btn_left_cat_3.Text = otherSettings.t_page_3Property
        btn_left_cat_4.Text = otherSettings.t_page_4Property
    End Sub

    ''' <summary>
    ''' Resets the floor screen. Area buttons and titles are set from otherSettings and the staff
    ''' name, background work and Timer1 are started, and the map is loaded. The main panel is then
    ''' hidden, and each overlay panel found on-screen is moved off it.
    ''' </summary>
    Public Sub showFloorMap()
        btn1.Text = otherSettings.t_insideProperty
        btn2.Text = otherSettings.t_outsideProperty
        btn3.Text = otherSettings.t_upstairsProperty
        btn4.Text = otherSettings.t_downstairsProperty

        ' StrConv with vbProperCase capitalises each word of the staff name for the window title
        ' and the greeting label.
        Me.Text = "ELRODEX POS | Welcome, " + StrConv(theStaffName, vbProperCase) + "."
        lbl_select_table.Text = "Welcome, " + StrConv(theStaffName, vbProperCase)
        lblDesc.Text = "Description"
        ' A new thread is started on every call. Its work is handed back to the UI thread by
        ' doAllAction, so repeated refreshes each add one short-lived thread.
        Dim threadVar As Thread = New Thread(New ThreadStart(AddressOf threadBrain))
        threadVar.Start()

        Timer1.Start()

        ' doLoadFloorMap runs after the thread and Timer1 are started and before the other panels
        ' are hidden.
        doLoadFloorMap()

        ' Before the main panel is hidden, panelToHideMainForm is sized to its full width and
        ' height.
        If (xPanel_Main.Visible = True) Then
            panelToHideMainForm.Size = New Point(xPanel_Main.Width, xPanel_Main.Height)
            xPanel_Main.Visible = False
        End If

        ' An overlay counts as showing when its Y is below 1000, and it is hidden by moving it to
        ' (5000, 5000) rather than clearing Visible. Any panel shown elsewhere must be placed at Y
        ' below 1000 for this reset to catch it.
        If (xPanel_PayTable.Location.Y < 1000) Then
            xPanel_PayTable.Location = New Point(5000, 5000)
        End If
        If (xPanel_TableOptions.Location.Y < 1000) Then
            xPanel_TableOptions.Location = New Point(5000, 5000)
        End If
        If (xPanel_popup.Location.Y < 1000) Then
            xPanel_popup.Location = New Point(5000, 5000)
        End If
        If (xPanel_Split.Location.Y < 1000) Then
            xPanel_Split.Location = New Point(5000, 5000)
        End If
        If (xPanel_Login.Location.Y < 1000) Then
            xPanel_Login.Location = New Point(5000, 5000)
        End If
        If (xPanel_covers.Location.Y < 1000) Then
            xPanel_covers.Location = New Point(5000, 5000)
        End If
        If (xPanel_Tap.Location.Y < 1000) Then
            xPanel_Tap.Location = New Point(5000, 5000)
        End If
        If (xPanel_Customize.Location.Y < 1000) Then
            xPanel_Customize.Location = New Point(5000, 5000)
        End If
        If (xPanel_Customer.Location.Y < 1000) Then
            xPanel_Customer.Location = New Point(5000, 5000)
        End If
        If (xPanel_Delivery.Location.Y < 1000) Then
            xPanel_Delivery.Location = New Point(5000, 5000)
        End If
    End Sub


    Private Sub threadBrain()
        doAllAction()
    End Sub
    ''' <summary>
    ''' When called from the worker thread, it re-invokes itself on the UI thread through an
    ''' AddTheText delegate and waits for that call. Only on the UI thread does it run populateTap,
    ''' and only when levelSelected is 5.
    ''' </summary>
    Private Sub doAllAction()
        If Me.InvokeRequired Then
            Dim d As New AddTheText(AddressOf doAllAction)
            Me.Invoke(d, New Object(0) {})
        Else
            If (levelSelected = 5) Then
                populateTap()
            End If
        End If
    End Sub

End Class
