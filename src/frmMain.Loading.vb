' Sets up the main form's grids and floor map, and runs a timed background refresh.
' doOnlyOnceOnLoad styles the reservation, cart, table-cart and search grids, trims the cart
' columns and then places the table buttons from the cached floor map. OnLoad creates a
' BackgroundWorker and starts Timer2. On each tick with no run in progress and a positive staff
' ID, the current panel positions are read on the UI thread and handed to WorkerDoWork, which
' fills the shared veryHeavy lists from the database. WorkerCompleted repeats the position test
' before calling the table and reservation colour routines.
Imports JALRATIX.Common
Imports System.Windows.Forms
Imports System.Drawing
Imports JALRATIX.DTO
Imports JALRATIX.DAO
Imports JALRATIX.SYSLibrary
Imports JALRATIX.DTO.Order
Imports System.ComponentModel

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by every frmMain instance; Timer2_Tick starts no refresh while this is zero or
    ''' negative, so a positive value must be set before periodic fetching begins.
    ''' </summary>
    Public Shared theStaffID As Integer

    ''' <summary>
    ''' Resting position of xPanel_LoginFirst; the tick and completion handlers compare the panel's
    ''' Location to this point to decide whether the login screen is showing.
    ''' </summary>
    Dim loginFirstX, loginFirstY As Integer
    ''' <summary>
    ''' Timer2_Tick reads IsBusy on this, which is why OnLoad creates it before starting the timer.
    ''' </summary>
    Dim _worker As BackgroundWorker

    ''' <summary>
    ''' Written by WorkerDoWork on the worker thread and read on the UI thread after completion;
    ''' because ticks and the completion handler both run on the UI thread, no new run can start
    ''' while the results are being applied.
    ''' </summary>
    Private veryHeavyOpenOrderDTO As List(Of DTO.Order.openOrders)
    ''' <summary>
    ''' Integers from getBookedTablesSoon; this keeps its previous value on passes outside the 07:00
    ''' to 23:30 window.
    ''' </summary>
    Private veryHeavyAllTables As List(Of Integer)
    ''' <summary>
    ''' Refreshed only on passes where dgReservations was visible when the run started.
    ''' </summary>
    Private veryHeavyAllReservations As List(Of DTO.Reservations.reservationPanelHomepageDTO)

    ''' <summary>
    ''' Floor level whose table buttons are shown; drawFloorMapOnlyOnce sets it to 1, so the first
    ''' draw always shows level 1.
    ''' </summary>
    Dim levelSelected As Integer
    Private mainFunctions As Common.mainFunctions

    Friend WithEvents dgCart As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Every grid gets the same read-only, header-less, full-row-select settings and no user
    ''' adding, deleting or resizing; only the background colours differ.
    ''' </summary>
    Public Sub doOnlyOnceOnLoad()
        If Constants.isTrial = False Then
            frmBack.ActivateToolStripMenuItem.Visible = True
        Else
            frmBack.ActivateToolStripMenuItem.Visible = False
        End If

        ' Background and default row colour use the same dark value, so empty grid space and rows
        ' blend together.
        dgReservations.BackgroundColor = Color.FromArgb(51, 51, 51)
        dgReservations.RowsDefaultCellStyle.BackColor = Color.FromArgb(51, 51, 51)
        dgReservations.BorderStyle = BorderStyle.None
        dgReservations.CellBorderStyle = DataGridViewCellBorderStyle.None
        dgReservations.ColumnHeadersVisible = False
        dgReservations.RowHeadersVisible = False
        dgReservations.AllowDrop = True
        dgReservations.AllowUserToAddRows = False
        dgReservations.AllowUserToDeleteRows = False
        dgReservations.AllowUserToOrderColumns = True
        dgReservations.AllowUserToResizeColumns = False
        dgReservations.AllowUserToResizeRows = False
        dgReservations.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        dgReservations.ReadOnly = True
        dgReservations.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        dgCart.BackgroundColor = Color.LightGray
        dgCart.BorderStyle = BorderStyle.None
        dgCart.ColumnHeadersVisible = False
        dgCart.RowHeadersVisible = False
        dgCart.AllowDrop = True
        dgCart.AllowUserToAddRows = False
        dgCart.AllowUserToDeleteRows = False
        dgCart.AllowUserToOrderColumns = True
        dgCart.AllowUserToResizeColumns = False
        dgCart.AllowUserToResizeRows = False
        dgCart.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        dgCart.ReadOnly = True
        dgCart.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        dgTableCart.BackgroundColor = Color.FromArgb(64, 64, 64)
        dgTableCart.BorderStyle = BorderStyle.None
        dgTableCart.ColumnHeadersVisible = False
        dgTableCart.RowHeadersVisible = False
        dgTableCart.AllowDrop = True
        dgTableCart.AllowUserToAddRows = False
        dgTableCart.AllowUserToDeleteRows = False
        dgTableCart.AllowUserToOrderColumns = True
        dgTableCart.AllowUserToResizeColumns = False
        dgTableCart.AllowUserToResizeRows = False
        dgTableCart.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        dgTableCart.ReadOnly = True
        dgTableCart.SelectionMode = DataGridViewSelectionMode.FullRowSelect


        ' dgCart must already be bound to a source with at least 42 columns here, because
        ' setCartColumns indexes up to column 41.
        setCartColumns()

        ' The search grids of frmSearch and frmSearchReservation are styled from here through
        ' their default instances, matching dgReservations.
        frmSearch.dg_Search.BackgroundColor = Color.FromArgb(51, 51, 51)
        frmSearch.dg_Search.RowsDefaultCellStyle.BackColor = Color.FromArgb(51, 51, 51)
        frmSearch.dg_Search.BorderStyle = BorderStyle.None
        frmSearch.dg_Search.CellBorderStyle = DataGridViewCellBorderStyle.None
        frmSearch.dg_Search.ColumnHeadersVisible = False
        frmSearch.dg_Search.RowHeadersVisible = False
        frmSearch.dg_Search.AllowDrop = True
        frmSearch.dg_Search.AllowUserToAddRows = False
        frmSearch.dg_Search.AllowUserToDeleteRows = False
        frmSearch.dg_Search.AllowUserToOrderColumns = True
        frmSearch.dg_Search.AllowUserToResizeColumns = False
        frmSearch.dg_Search.AllowUserToResizeRows = False
        frmSearch.dg_Search.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        frmSearch.dg_Search.ReadOnly = True
        frmSearch.dg_Search.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        frmSearchReservation.dg_Search.BackgroundColor = Color.FromArgb(51, 51, 51)
        frmSearchReservation.dg_Search.RowsDefaultCellStyle.BackColor = Color.FromArgb(51, 51, 51)
        frmSearchReservation.dg_Search.BorderStyle = BorderStyle.None
        frmSearchReservation.dg_Search.CellBorderStyle = DataGridViewCellBorderStyle.None
        frmSearchReservation.dg_Search.ColumnHeadersVisible = False
        frmSearchReservation.dg_Search.RowHeadersVisible = False
        frmSearchReservation.dg_Search.AllowDrop = True
        frmSearchReservation.dg_Search.AllowUserToAddRows = False
        frmSearchReservation.dg_Search.AllowUserToDeleteRows = False
        frmSearchReservation.dg_Search.AllowUserToOrderColumns = True
        frmSearchReservation.dg_Search.AllowUserToResizeColumns = False
        frmSearchReservation.dg_Search.AllowUserToResizeRows = False
        frmSearchReservation.dg_Search.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        frmSearchReservation.dg_Search.ReadOnly = True
        frmSearchReservation.dg_Search.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        dg_Search.BackgroundColor = Color.FromArgb(51, 51, 51)
        dg_Search.RowsDefaultCellStyle.BackColor = Color.FromArgb(51, 51, 51)
        dg_Search.BorderStyle = BorderStyle.None
        dg_Search.CellBorderStyle = DataGridViewCellBorderStyle.None
        dg_Search.ColumnHeadersVisible = False
        dg_Search.RowHeadersVisible = False
        dg_Search.AllowDrop = True
        dg_Search.AllowUserToAddRows = False
        dg_Search.AllowUserToDeleteRows = False
        dg_Search.AllowUserToOrderColumns = True
        dg_Search.AllowUserToResizeColumns = False
        dg_Search.AllowUserToResizeRows = False
        dg_Search.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        dg_Search.ReadOnly = True
        dg_Search.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        btn5.TextAlign = ContentAlignment.BottomRight
        ' ToUpper makes the match case-insensitive; a business name containing the marker relabels
        ' btn5, and every other name gets the generic label.
        If Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("RALMENEX") Then
            btn5.Text = "Bar/Deck"
        Else
            btn5.Text = "Tab"
        End If
        btnRefresh.BackgroundImage = My.Resources.Resources.reload
        btnGetTakeaway.BackgroundImage = My.Resources.Resources.ta
        btnRefresh.TextAlign = ContentAlignment.MiddleRight

        ' The floor map is drawn last, after all grids are configured.
        drawFloorMapOnlyOnce()
    End Sub

    ' Binding a new list to dgCart rebuilds its columns, so each binding sets them again.
    Public Sub setCartColumns()
        ' Only columns 1, 5 and 6 stay visible: 1 wraps its text at 179 pixels, 5 is fixed at 29
        ' pixels, and 6 keeps the width it already had. The width strings are converted to Integer
        ' by VB.
        dgCart.Columns(1).DefaultCellStyle.WrapMode = DataGridViewTriState.True
        dgCart.Columns(1).Width = "179"
        dgCart.Columns(5).Width = "29"

        ' A missing index anywhere from 0 to 41 raises ArgumentOutOfRangeException and stops the
        ' remaining settings.
        dgCart.Columns(2).Visible = False
        dgCart.Columns(3).Visible = False
        dgCart.Columns(4).Visible = False
        dgCart.Columns(0).Visible = False
        dgCart.Columns(7).Visible = False
        dgCart.Columns(8).Visible = False
        dgCart.Columns(9).Visible = False
        dgCart.Columns(10).Visible = False
        dgCart.Columns(11).Visible = False
        dgCart.Columns(12).Visible = False
        dgCart.Columns(13).Visible = False
        dgCart.Columns(14).Visible = False
        dgCart.Columns(15).Visible = False
        dgCart.Columns(16).Visible = False
        dgCart.Columns(17).Visible = False
        dgCart.Columns(18).Visible = False
        dgCart.Columns(19).Visible = False
        dgCart.Columns(20).Visible = False
        dgCart.Columns(21).Visible = False
        dgCart.Columns(22).Visible = False
        dgCart.Columns(23).Visible = False
        dgCart.Columns(24).Visible = False
        dgCart.Columns(25).Visible = False
        dgCart.Columns(26).Visible = False
        dgCart.Columns(27).Visible = False
        dgCart.Columns(28).Visible = False
        dgCart.Columns(29).Visible = False
        dgCart.Columns(30).Visible = False
        dgCart.Columns(31).Visible = False
        dgCart.Columns(32).Visible = False
        dgCart.Columns(33).Visible = False
        dgCart.Columns(34).Visible = False
        dgCart.Columns(35).Visible = False
        dgCart.Columns(36).Visible = False
        dgCart.Columns(37).Visible = False
        dgCart.Columns(38).Visible = False
        dgCart.Columns(39).Visible = False
        dgCart.Columns(40).Visible = False
        dgCart.Columns(41).Visible = False
    End Sub

    ''' <summary>
    ''' Resets to level 1 and positions the table buttons from the floor map cache, with entry i-1
    ''' driving button tbl i; for example, the third cached entry moves tbl3 to its stored X and Y.
    ''' </summary>
    Public Sub drawFloorMapOnlyOnce()
        levelSelected = 1
        ' btn1 gets the red highlight and btn2 to btn5 the blue, matching levelSelected = 1.
        btn1.BackColor = Color.FromArgb(243, 73, 74)
        btn2.BackColor = Color.FromArgb(0, 173, 238)
        btn3.BackColor = Color.FromArgb(0, 173, 238)
        btn4.BackColor = Color.FromArgb(0, 173, 238)
        btn5.BackColor = Color.FromArgb(0, 173, 238)

        Dim cacheDAOImpl As New DAO.Cache.cacheDAOImpl
        Dim floorMapDTO As New List(Of DTO.SimplyTouchForTakeaway.floorMapDTO)
        ' The cache order decides which button each entry drives, so reordering the cache
        ' reassigns tables to buttons.
        floorMapDTO = cacheDAOImpl.getFloorMapCache()

        Dim theButton As New Button()

        ' An empty cache runs the loop zero times and leaves every button where the designer
        ' placed it.
        For i As Integer = 1 To floorMapDTO.Count
            If i = 1 Then
                theButton = tbl1
            ElseIf i = 2 Then
                theButton = tbl2
            ElseIf i = 3 Then
                theButton = tbl3
            ElseIf i = 4 Then
                theButton = tbl4
            ElseIf i = 5 Then
                theButton = tbl5
            ElseIf i = 6 Then
                theButton = tbl6
            ElseIf i = 7 Then
                theButton = tbl7
            ElseIf i = 8 Then
                theButton = tbl8
            ElseIf i = 9 Then
                theButton = tbl9
            ElseIf i = 10 Then
                theButton = tbl10
            ElseIf i = 11 Then
                theButton = tbl11
            ElseIf i = 12 Then
                theButton = tbl12
            ElseIf i = 13 Then
                theButton = tbl13
            ElseIf i = 14 Then
                theButton = tbl14
            ElseIf i = 15 Then
                theButton = tbl15
            ElseIf i = 16 Then
                theButton = tbl16
            ElseIf i = 17 Then
                theButton = tbl17
            ElseIf i = 18 Then
                theButton = tbl18
            ElseIf i = 19 Then
                theButton = tbl19
            ElseIf i = 20 Then
                theButton = tbl20
            ElseIf i = 21 Then
                theButton = tbl21
            ElseIf i = 22 Then
                theButton = tbl22
            ElseIf i = 23 Then
                theButton = tbl23
            ElseIf i = 24 Then
                theButton = tbl24
            ElseIf i = 25 Then
                theButton = tbl25
            ElseIf i = 26 Then
                theButton = tbl26
            ElseIf i = 27 Then
                theButton = tbl27
            ElseIf i = 28 Then
                theButton = tbl28
            ElseIf i = 29 Then
                theButton = tbl29
            ElseIf i = 30 Then
                theButton = tbl30
            ElseIf i = 31 Then
                theButton = tbl31
            ElseIf i = 32 Then
                theButton = tbl32
            ElseIf i = 33 Then
                theButton = tbl33
            ElseIf i = 34 Then
                theButton = tbl34
            ElseIf i = 35 Then
                theButton = tbl35
            ElseIf i = 36 Then
                theButton = tbl36
            ElseIf i = 37 Then
                theButton = tbl37
            ElseIf i = 38 Then
                theButton = tbl38
            ElseIf i = 39 Then
                theButton = tbl39
            ElseIf i = 40 Then
                theButton = tbl40
            ElseIf i = 41 Then
                theButton = tbl41
            ElseIf i = 42 Then
                theButton = tbl42
            ElseIf i = 43 Then
                theButton = tbl43
            ElseIf i = 44 Then
                theButton = tbl44
            ElseIf i = 45 Then
                theButton = tbl45
            ElseIf i = 46 Then
                theButton = tbl46
            ElseIf i = 47 Then
                theButton = tbl47
            ElseIf i = 48 Then
                theButton = tbl48
            ElseIf i = 49 Then
                theButton = tbl49
            ElseIf i = 50 Then
                theButton = tbl50
            End If

            ' The position comes straight from the cached X and Y; the Size built here is
            ' converted to the Point that Location takes.
            theButton.Location = New Size(floorMapDTO(i - 1).theXProperty, floorMapDTO(i - 1).theYProperty)

            ' floorMapAlreadySet is 1 after the loop whenever the cache held at least one entry.
            floorMapAlreadySet = 1

            ' t_styleProperty picks the shape: 0 is a 60 by 49 rectangle, 2 doubles its width, 3
            ' doubles its height and 4 doubles both. Region is cleared in these cases, so a button
            ' that was round before becomes rectangular again. Any other style value leaves size
            ' and region as they were.
            If floorMapDTO(i - 1).t_styleProperty = 0 Then
                theButton.Size = New Point(60, 49)
                theButton.Region = Nothing
                theButton.FlatAppearance.BorderColor = Color.FromArgb(64, 64, 64)
                theButton.FlatAppearance.BorderSize = 1
            ElseIf floorMapDTO(i - 1).t_styleProperty = 1 Then
                Dim theRound As New Drawing2D.GraphicsPath

                ' Style 1 is a 60 by 60 button clipped to an ellipse that starts 2 pixels above
                ' and left of the button and ends at its right and bottom edges.
                theRound.AddEllipse(New Rectangle(New Point(-2, -2), New Size(62, 62)))
                theButton.Size = New Point(60, 60)
                theButton.Region = New Region(theRound)
                theButton.FlatAppearance.BorderColor = Color.FromArgb(64, 64, 64)
                theButton.FlatAppearance.BorderSize = 1
            ElseIf floorMapDTO(i - 1).t_styleProperty = 2 Then
                theButton.Size = New Point(120, 49)
                theButton.Region = Nothing
                theButton.FlatAppearance.BorderColor = Color.FromArgb(64, 64, 64)
                theButton.FlatAppearance.BorderSize = 1
            ElseIf floorMapDTO(i - 1).t_styleProperty = 3 Then
                theButton.Size = New Point(60, 98)
                theButton.Region = Nothing
                theButton.FlatAppearance.BorderColor = Color.FromArgb(64, 64, 64)
                theButton.FlatAppearance.BorderSize = 1
            ElseIf floorMapDTO(i - 1).t_styleProperty = 4 Then
                theButton.Size = New Point(120, 98)
                theButton.Region = Nothing
                theButton.FlatAppearance.BorderColor = Color.FromArgb(64, 64, 64)
                theButton.FlatAppearance.BorderSize = 1
            End If

            ' Whatever colour the style branch set, the border always ends up Silver.
            If theButton.FlatAppearance.BorderColor <> Color.Silver Then
                theButton.FlatAppearance.BorderColor = Color.Silver
            End If

            ' Only the branch for the current level runs: a button is shown when its cached level
            ' equals levelSelected and hidden otherwise. A levelSelected outside 1 to 4 leaves
            ' visibility unchanged.
            If levelSelected = 1 Then
                If floorMapDTO(i - 1).t_levelProperty <> 1 Then

                    If theButton.Visible = True Then
                        theButton.Visible = False
                    End If
                Else

                    If theButton.Visible = False Then
                        theButton.Visible = True
                    End If
                End If
            ElseIf levelSelected = 2 Then
                If floorMapDTO(i - 1).t_levelProperty <> 2 Then

                    If theButton.Visible = True Then
                        theButton.Visible = False
                    End If
                Else

                    If theButton.Visible = False Then
                        theButton.Visible = True
                    End If
                End If
            ElseIf levelSelected = 3 Then
                If floorMapDTO(i - 1).t_levelProperty <> 3 Then

                    If theButton.Visible = True Then
                        theButton.Visible = False
                    End If
                Else

                    If theButton.Visible = False Then
                        theButton.Visible = True
                    End If
                End If
            ElseIf levelSelected = 4 Then
                If floorMapDTO(i - 1).t_levelProperty <> 4 Then

                    If theButton.Visible = True Then
                        theButton.Visible = False
                    End If
                Else

                    If theButton.Visible = False Then
                        theButton.Visible = True
                    End If
                End If
            End If

            ' An entry stored at exactly (612, 602) is hidden on every level, overriding the level
            ' check above.
            If floorMapDTO(i - 1).theXProperty = 612 And floorMapDTO(i - 1).theYProperty = 602 Then
                If theButton.Visible = True Then
                    theButton.Visible = False
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Reads the iTakeOut value from a LocalMachine key opened read-only and stores it in
    ''' Constants.iTakeOut for other code. A missing key makes OpenSubKey return Nothing, so
    ''' GetValue throws and the catch stores 0. The function returns 1 when the stored value is
    ''' positive; otherwise it ends without a Return and yields Integer's default 0.
    ''' </summary>
    Public Function checkIfiTakeOutEnabled() As Integer
        Dim mainFunctions As New mainFunctions
        Try
            Using regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\POS Inc.", False)
                Constants.iTakeOut = regKey.GetValue("iTakeOut")
            End Using
        Catch ex As Exception
            Constants.iTakeOut = 0
            Exit Try
        End Try

        If Constants.iTakeOut > 0 Then
            Return 1
        End If
    End Function

    ' everything's cool, but there's a chance with bad timing that this method could pick 
    'up the open order list AFTER being placed but BEFORE being processed, thus
    'still showing as open in this DTO list. The false negative states of whether a user can delete an order will
    'at worst results in this scenarion. The results of which, is that an order which has 
    'been sent to AND processed by the kitchen, however not fully processed in SASS, will 
    'not be allowed to be deleted (or modified in any way). Hence this 'condition is a trivial case.

    Protected Overrides Sub OnLoad(e As EventArgs)
        ' Base OnLoad runs first, so Load event handlers finish before refreshing is wired up.
        MyBase.OnLoad(e)

        _worker = New BackgroundWorker()

        AddHandler _worker.DoWork, AddressOf WorkerDoWork
        AddHandler _worker.RunWorkerCompleted, AddressOf WorkerCompleted
        ' From here refreshes repeat at Timer2's interval, with at most one run at a time.
        Timer2.Start()

    End Sub

    Private Sub WorkerDoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs)

        ' This runs on the worker thread, so panel positions and visibility are read by Timer2_Tick
        ' on the UI thread and passed in. Data is
        ' fetched only while the login panel sits at the stored loginFirstX/loginFirstY point, or
        ' while the floor panel is visible at (15, 20). Otherwise none of the three lists change
        ' on this pass.
        Dim uiState As Boolean() = CType(e.Argument, Boolean())
        ' When the screen gate computed in Timer2_Tick is False, the pass returns with nothing
        ' fetched.
        If uiState(0) Then

            Dim orderDAOImpl As New DAO.Order.orderDAOImpl
            ' Open orders are refreshed on every gated pass before the hour check, so they stay
            ' current even outside the booking window.
            veryHeavyOpenOrderDTO = orderDAOImpl.getOpenRestaurantOrders()

            'it's at this point, it should be possible to proceed to check for modifications to this order
            If Now.Hour < 7 Or (Now.Hour = 23 And Now.Minute >= 30) Then
                ' Before 07:00 or from 23:30 on, the booked-table and reservation lists keep their
                ' last values.
                Exit Sub
            End If

            'could be an issue if two or more reservations have the same table/maintable, 
            'use case ...when someone creates general test bookings for various tables, but not 
            'actually assigned, different use case to the actual assigned table for a person, must assume one table will only have 1 reservation
            'purposly left biggin at 22:30 for 23:00, just in case.
            'does not include current reservations coming up (at alerttime)

            Dim reservationDAOImpl As New DAO.Reservations.reservationDAOImpl
            Dim strSQLHour As String = ""
            ' Builds a condition over slot columns named t_H and t_H_half. At 19:45 it gives
            ' "t_19_half = 1 or t_20 = 1", the current half hour and the next hour; at 19:10 it
            ' gives "t_19 = 1 or t_19_half = 1". The 23:30 exit above keeps Hour + 1 at 23 or
            ' below.
            If Now.Minute >= 30 Then 'the last person who dines from 23 to 23:59 should be fine, restaurant closes at 23:00
                strSQLHour = "t_" + CStr(Now.Hour) + "_half = 1 or t_" + CStr(Now.Hour + 1) + " = 1"
            Else
                'must be the entire hour, in case fractional results are used in SQL for half hour e. see alertReservationTablesDAOImpl
                strSQLHour = "t_" + CStr(Now.Hour) + " = 1 or t_" + CStr(Now.Hour) + "_half = 1"
            End If

            veryHeavyAllTables = reservationDAOImpl.getBookedTablesSoon(strSQLHour)

            ' Today's reservations are fetched by year, month and day only when the grid was
            ' showing at the tick.
            If uiState(1) Then
                veryHeavyAllReservations = reservationDAOImpl.getReservationsHomepage(Now.Year, Now.Month, Now.Day)
            End If
        End If

    End Sub

    Private Sub WorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs)

        ' BackgroundWorker delivers any exception thrown in WorkerDoWork here as e.Error; it is
        ' written to the trace, and nothing is applied, so the screen keeps its last colours.
        If e.Error IsNot Nothing Then
            System.Diagnostics.Trace.WriteLine(e.Error.ToString())
            Exit Sub
        End If

        ' This runs on the UI thread and repeats the position test made when the run started. If the
        ' screen changed while the fetch ran, the fetched lists are kept but not applied.
        If xPanel_LoginFirst.Location = New Point(loginFirstX, loginFirstY) Or (xPanel_Floor.Location = New Point(15, 20) And xPanel_Floor.Visible) Then

            ' The table routine runs before the reservation routine.
            doColorAndMinuteTablesAndReservationColors()

            doReservationColorsAndLists()

        End If

    End Sub

    ''' <summary>
    ''' Runs on the UI thread, so control positions and visibility are read here and not in
    ''' WorkerDoWork. The IsBusy check keeps RunWorkerAsync from throwing InvalidOperationException
    ''' while a run is in progress.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        If Not _worker.IsBusy AndAlso (theStaffID > 0) Then
            ' This is the same test WorkerCompleted repeats. A run still starts when it is False,
            ' but WorkerDoWork then fetches nothing.
            Dim shouldFetch As Boolean = (xPanel_LoginFirst.Location = New Point(loginFirstX, loginFirstY) Or (xPanel_Floor.Location = New Point(15, 20) And xPanel_Floor.Visible))
            ' Index 0 carries the screen gate and index 1 whether dgReservations is visible;
            ' WorkerDoWork reads them in that order.
            _worker.RunWorkerAsync(New Boolean() {shouldFetch, dgReservations.Visible})
        End If

    End Sub
End Class
