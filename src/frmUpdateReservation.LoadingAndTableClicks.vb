' Fills a form with one existing reservation and lets the user pick a table for it from a floor
' plan of up to 50 table buttons spread over four levels. Load reads the booking by bookingID into
' the text boxes, then selects level 1. Selecting a level runs doLoad, which places, shapes and
' shows or hides each button from the floor map, and then doLoadTimes, which appends that day's
' booked times to each table button. Clicking a table stores its number in tableNumber, calls
' doAdd and closes the form. The handlers share state through bookingID, levelSelected, theYear,
' theMonth, theDay, timeSelected, tableNumber and the shared tableName, so the values these hold
' when Load runs decide what is shown.
Imports JALRATIX.Common.Constants
Imports JALRATIX.Common.Enums
Imports JALRATIX.DTO.Reservations
Imports JALRATIX.DTO.Common
Imports JALRATIX.DTO.SimplyTouchForTakeaway
Imports JALRATIX.DAO.Reservations
Partial Public Class frmUpdateReservation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared across every instance of the form. Load copies it into lblTableName, and doLoadTimes
    ''' matches it against each button's whole text to pick timeSelected.
    ''' </summary>
    Public Shared tableName As String = String.Empty
    Public Shared startingTime As String = String.Empty
    ''' <summary>
    ''' Chr(27) is the Escape character. Marking the key handled stops it from being processed
    ''' further before the form closes.
    ''' </summary>
    Sub me_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(27) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Every close path, including the Escape key, btnCancel, each table click and the early exit
    ''' in Load, passes through here, so closing also disposes the form and its controls.
    ''' </summary>
    Private Sub frmMaintainClients_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Each of the five text boxes gets the same pair of handlers. Gaining focus switches to the
    ''' highlight colour and selects the whole text, so typing replaces the old value instead of
    ''' adding to it. Losing focus restores the grey.
    ''' </summary>
    Private Sub t_name_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_name.GotFocus
        t_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        t_name.SelectAll()
    End Sub

    ''' <summary>
    ''' Restores the grey that every text box shows while it is not focused.
    ''' </summary>
    Private Sub t_name_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_name.LostFocus
        t_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
    End Sub

    ''' <summary>
    ''' Same focus behaviour as t_name: the highlight colour plus select-all.
    ''' </summary>
    Private Sub t_email_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_email.GotFocus
        t_email.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        t_email.SelectAll()
    End Sub

    Private Sub t_email_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_email.LostFocus
        t_email.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
    End Sub

    ''' <summary>
    ''' Same focus behaviour as t_name, applied to the contact box.
    ''' </summary>
    Private Sub t_contact_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_contact.GotFocus
        t_contact.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        t_contact.SelectAll()
    End Sub

    Private Sub t_contact_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_contact.LostFocus
        t_contact.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
    End Sub

    ''' <summary>
    ''' Same focus behaviour as t_name. Select-all matters here because a covers count is usually
    ''' retyped whole.
    ''' </summary>
    Private Sub t_covers_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_covers.GotFocus
        t_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        t_covers.SelectAll()
    End Sub

    Private Sub t_covers_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_covers.LostFocus
        t_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
    End Sub

    ''' <summary>
    ''' Same focus behaviour as t_name, applied to the notes box.
    ''' </summary>
    Private Sub t_notes_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_notes.GotFocus
        t_notes.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        t_notes.SelectAll()
    End Sub

    Private Sub t_notes_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_notes.LostFocus
        t_notes.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
    End Sub

    ''' <summary>
    ''' Fixes the form at screen position (15, 20), then loads the booking and the floor plan. The
    ''' steps run in a set order: the level captions must be set before btn1_Click_1 draws level 1,
    ''' and the labels read shared values only after doLoad and doLoadTimes have run.
    ''' </summary>
    Private Sub frmTableLevel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = New Point(15, 20)
        ' Close does not leave this handler, so it returns straight after closing when bookingID
        ' is zero.
        If bookingID = 0 Then
            Me.Close()
            Exit Sub
        End If
        ' The empty reservationViewDTO created next is replaced at once by whatever
        ' getReservationForUpdate returns for bookingID.
        Dim theReservationDAOImpl As reservationDAOImpl = New reservationDAOImpl
        Dim theBooking As reservationViewDTO = New reservationViewDTO
        theBooking = theReservationDAOImpl.getReservationForUpdate(bookingID)

        ' The four level buttons take their captions from otherSettings, so each level can be
        ' renamed without changing this code.
        btn1.Text = otherSettings.t_insideProperty
        btn2.Text = otherSettings.t_outsideProperty
        btn3.Text = otherSettings.t_upstairsProperty
        btn4.Text = otherSettings.t_downstairsProperty

        ' A name equal to the marker "nothingf" leaves every field blank and disables
        ' btnUpdateBooking, so no update can be started from this form for that booking.
        If theBooking.t_nameProperty <> "nothingf" Then
            t_name.Text = theBooking.t_nameProperty
            t_contact.Text = theBooking.t_contactProperty
            t_covers.Text = theBooking.t_coversProperty
            t_notes.Text = theBooking.t_notesProperty
            t_email.Text = theBooking.t_emailProperty
            lblBookedBy.Text = theBooking.t_staffProperty
            ' lblBookedDate is filled from t_durationProperty, not from a date property of the
            ' booking.
            lblBookedDate.Text = theBooking.t_durationProperty
        Else
            Me.btnUpdateBooking.Enabled = False
        End If
        ' Calling the level-1 handler directly makes level 1 the starting view. It sets
        ' levelSelected, colours the level buttons and runs doLoad, and through it doLoadTimes.
        btn1_Click_1(sender, e)
        ' The table name comes from the shared tableName field, not from the booking that was just
        ' read.
        lblTableName.Text = tableName
        ' Builds the date label from the shared day, month and year. For example, theDay 7 and
        ' theMonth 11 give "7 Nov " followed by theYear.
        lblBookingDate.Text = theDay & " " & returnMonth(theMonth) & " " & theYear
        lblTheBookingTime.Text = ""
        ' Any exception from returnSecondBestTime is swallowed, so the label keeps the empty text
        ' set just above.
        Try
            lblTheBookingTime.Text = returnSecondBestTime()
        Catch ex As Exception

        End Try
        ' An empty result and a failed call both end up showing "N/A".
        If lblTheBookingTime.Text = "" Then
            lblTheBookingTime.Text = "N/A"
        End If


    End Sub
    ''' <summary>
    ''' Maps 1 to 12 onto three-letter English month names. Any other value, including 0 and
    ''' negatives, gives "--" rather than an error.
    ''' </summary>
    Function returnMonth(ByVal ID As Integer) As String
        If ID = 1 Then
            Return "Jan"
        ElseIf ID = 2 Then
            Return "Feb"
        ElseIf ID = 3 Then
            Return "Mar"
        ElseIf ID = 4 Then
            Return "Apr"
        ElseIf ID = 5 Then
            Return "May"
        ElseIf ID = 6 Then
            Return "Jun"
        ElseIf ID = 7 Then
            Return "Jul"
        ElseIf ID = 8 Then
            Return "Aug"
        ElseIf ID = 9 Then
            Return "Sep"
        ElseIf ID = 10 Then
            Return "Oct"
        ElseIf ID = 11 Then
            Return "Nov"
        ElseIf ID = 12 Then
            Return "Dec"
        Else
            Return "--"
        End If
    End Function
    ''' <summary>
    ''' Marks the booked tables for the shared day. For each reservation returned by
    ''' getReservations, it walks all 50 buttons and appends the reservation's time to every button
    ''' whose first text line equals the reservation's table name. A table with reservations at
    ''' "18:00:00" and "20:30:00" ends up showing "T4", "18:00" and "20:30" on three lines, in the
    ''' order the reservations were returned. It relies on doLoad having just reset each button's
    ''' text to its bare name.
    ''' </summary>
    Sub doLoadTimes()

        Dim reservationDAOImp As New reservationDAOImpl
        Dim theReservations As New List(Of reservationPanelDTO)
        theReservations = reservationDAOImp.getReservations(theYear, theMonth, theDay)
        For x As Integer = 0 To theReservations.Count - 1
            ' The new Button is only a placeholder. It is replaced on the first pass of the inner
            ' loop, and every value of y from 1 to 50 assigns a real button.
            Dim tbl As New Button
            For y As Integer = 1 To 50
                If y = 1 Then
                    tbl = tbl1
                ElseIf y = 2 Then
                    tbl = tbl2
                ElseIf y = 3 Then
                    tbl = tbl3
                ElseIf y = 4 Then
                    tbl = tbl4
                ElseIf y = 5 Then
                    tbl = tbl5
                ElseIf y = 6 Then
                    tbl = tbl6
                ElseIf y = 7 Then
                    tbl = tbl7
                ElseIf y = 8 Then
                    tbl = tbl8
                ElseIf y = 9 Then
                    tbl = tbl9
                ElseIf y = 10 Then
                    tbl = tbl10
                ElseIf y = 11 Then
                    tbl = tbl11
                ElseIf y = 12 Then
                    tbl = tbl12
                ElseIf y = 13 Then
                    tbl = tbl13
                ElseIf y = 14 Then
                    tbl = tbl14
                ElseIf y = 15 Then
                    tbl = tbl15
                ElseIf y = 16 Then
                    tbl = tbl16
                ElseIf y = 17 Then
                    tbl = tbl17
                ElseIf y = 18 Then
                    tbl = tbl18
                ElseIf y = 19 Then
                    tbl = tbl19
                ElseIf y = 20 Then
                    tbl = tbl20
                ElseIf y = 21 Then
                    tbl = tbl21
                ElseIf y = 22 Then
                    tbl = tbl22
                ElseIf y = 23 Then
                    tbl = tbl23
                ElseIf y = 24 Then
                    tbl = tbl24
                ElseIf y = 25 Then
                    tbl = tbl25
                ElseIf y = 26 Then
                    tbl = tbl26
                ElseIf y = 27 Then
                    tbl = tbl27
                ElseIf y = 28 Then
                    tbl = tbl28
                ElseIf y = 29 Then
                    tbl = tbl29
                ElseIf y = 30 Then
                    tbl = tbl30
                ElseIf y = 31 Then
                    tbl = tbl31
                ElseIf y = 32 Then
                    tbl = tbl32
                ElseIf y = 33 Then
                    tbl = tbl33
                ElseIf y = 34 Then
                    tbl = tbl34
                ElseIf y = 35 Then
                    tbl = tbl35
                ElseIf y = 36 Then
                    tbl = tbl36
                ElseIf y = 37 Then
                    tbl = tbl37
                ElseIf y = 38 Then
                    tbl = tbl38
                ElseIf y = 39 Then
                    tbl = tbl39
                ElseIf y = 40 Then
                    tbl = tbl40
                ElseIf y = 41 Then
                    tbl = tbl41
                ElseIf y = 42 Then
                    tbl = tbl42
                ElseIf y = 43 Then
                    tbl = tbl43
                ElseIf y = 44 Then
                    tbl = tbl44
                ElseIf y = 45 Then
                    tbl = tbl45
                ElseIf y = 46 Then
                    tbl = tbl46
                ElseIf y = 47 Then
                    tbl = tbl47
                ElseIf y = 48 Then
                    tbl = tbl48
                ElseIf y = 49 Then
                    tbl = tbl49
                ElseIf y = 50 Then
                    tbl = tbl50
                End If
                ' vbNewLine's characters are CR and LF, so element 0 of the split is the text up
                ' to the first line break, which is the table name even after times have been
                ' appended. Both sides are trimmed before comparing.
                If tbl.Text.Split(vbNewLine.ToCharArray())(0).Trim = theReservations(x).t_tableProperty.Trim Then
                    ' This compares the whole button text, not just its first line. It can only
                    ' match before any time has been appended, so timeSelected takes the first of
                    ' that table's reservations in the returned order.
                    If tableName.Trim = tbl.Text.Trim Then
                        ' The time's string form must be at least 8 characters long, or Substring
                        ' throws. doLoad calls this method outside its Try, so such an exception
                        ' leaves doLoad.
                        timeSelected = theReservations(x).t_timeProperty.ToString.Substring(0, 8)
                    End If
                    ' Only the first five characters are shown, so a value such as "19:30:00"
                    ' appears as "19:30".
                    tbl.Text &= vbNewLine & theReservations(x).t_timeProperty.ToString.Substring(0, 5)
                    tbl.ForeColor = System.Drawing.Color.Aqua
                End If
            Next
        Next

    End Sub
    ''' <summary>
    ''' Lays out the table buttons for the current levelSelected. Entry x-1 of the floor map drives
    ''' button tbl{x}, so the list order fixes which button stands for which table. Any exception
    ''' during the fetch or the layout is swallowed, and buttons not yet reached keep their earlier
    ''' layout. doLoadTimes still runs afterwards.
    ''' </summary>
    Sub doLoad()
        Try
            Dim simplyTouchDAOImpl As DAO.simplyTouchForTakeaway.simplyTouchDAOImpl = New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
            Dim floorMapList As List(Of floorMapDTO) = New List(Of floorMapDTO)
            floorMapList = simplyTouchDAOImpl.getFloorMap()
            ' One 60 by 60 ellipse path is built before the loop and used for every round table,
            ' then disposed once the loop ends.
            Dim path As System.Drawing.Drawing2D.GraphicsPath = New System.Drawing.Drawing2D.GraphicsPath
            path.AddEllipse(New Rectangle(New Point(0, 0), New Size(60, 60)))
            Dim tbl As New Button
            For x As Integer = 1 To floorMapList.Count
                If x = 1 Then
                    tbl = tbl1
                ElseIf x = 2 Then
                    tbl = tbl2
                ElseIf x = 3 Then
                    tbl = tbl3
                ElseIf x = 4 Then
                    tbl = tbl4
                ElseIf x = 5 Then
                    tbl = tbl5
                ElseIf x = 6 Then
                    tbl = tbl6
                ElseIf x = 7 Then
                    tbl = tbl7
                ElseIf x = 8 Then
                    tbl = tbl8
                ElseIf x = 9 Then
                    tbl = tbl9
                ElseIf x = 10 Then
                    tbl = tbl10
                ElseIf x = 11 Then
                    tbl = tbl11
                ElseIf x = 12 Then
                    tbl = tbl12
                ElseIf x = 13 Then
                    tbl = tbl13
                ElseIf x = 14 Then
                    tbl = tbl14
                ElseIf x = 15 Then
                    tbl = tbl15
                ElseIf x = 16 Then
                    tbl = tbl16
                ElseIf x = 17 Then
                    tbl = tbl17
                ElseIf x = 18 Then
                    tbl = tbl18
                ElseIf x = 19 Then
                    tbl = tbl19
                ElseIf x = 20 Then
                    tbl = tbl20
                ElseIf x = 21 Then
                    tbl = tbl21
                ElseIf x = 22 Then
                    tbl = tbl22
                ElseIf x = 23 Then
                    tbl = tbl23
                ElseIf x = 24 Then
                    tbl = tbl24
                ElseIf x = 25 Then
                    tbl = tbl25
                ElseIf x = 26 Then
                    tbl = tbl26
                ElseIf x = 27 Then
                    tbl = tbl27
                ElseIf x = 28 Then
                    tbl = tbl28
                ElseIf x = 29 Then
                    tbl = tbl29
                ElseIf x = 30 Then
                    tbl = tbl30
                ElseIf x = 31 Then
                    tbl = tbl31
                ElseIf x = 32 Then
                    tbl = tbl32
                ElseIf x = 33 Then
                    tbl = tbl33
                ElseIf x = 34 Then
                    tbl = tbl34
                ElseIf x = 35 Then
                    tbl = tbl35
                ElseIf x = 36 Then
                    tbl = tbl36
                ElseIf x = 37 Then
                    tbl = tbl37
                ElseIf x = 38 Then
                    tbl = tbl38
                ElseIf x = 39 Then
                    tbl = tbl39
                ElseIf x = 40 Then
                    tbl = tbl40
                ElseIf x = 41 Then
                    tbl = tbl41
                ElseIf x = 42 Then
                    tbl = tbl42
                ElseIf x = 43 Then
                    tbl = tbl43
                ElseIf x = 44 Then
                    tbl = tbl44
                ElseIf x = 45 Then
                    tbl = tbl45
                ElseIf x = 46 Then
                    tbl = tbl46
                ElseIf x = 47 Then
                    tbl = tbl47
                ElseIf x = 48 Then
                    tbl = tbl48
                ElseIf x = 49 Then
                    tbl = tbl49
                ElseIf x = 50 Then
                    tbl = tbl50
                End If
                ' Positions the button at the floor-map coordinates. The index is x - 1 because x
                ' counts from 1 to match the button numbers, so the third entry positions tbl3.
                tbl.Location = New Size(floorMapList(x - 1).theXProperty, floorMapList(x - 1).theYProperty)
                ' Resetting the text to the table name also clears any times appended by an
                ' earlier doLoadTimes run. doLoadTimes needs this, because it matches on the first
                ' text line.
                tbl.Text = getTableName(x)
                ' The old region is kept so it can be disposed once the shape code replaces it.
                Dim oldRegion As Region = tbl.Region
                ' Style picks the shape. 0 is 60x49, 1 is a 60x60 circle clipped by the ellipse
                ' region, 2 is 120x49, 3 is 60x98 and 4 is 120x98, with every style except 1
                ' clearing the region. Any other style value leaves the size and region from
                ' before.
                If floorMapList(x - 1).t_styleProperty = 0 Then
                    tbl.Size = New Point(60, 49)
                    tbl.Region = Nothing
                ElseIf floorMapList(x - 1).t_styleProperty = 1 Then
                    tbl.Size = New Point(60, 60)
                    tbl.Region = New Region(path)
                ElseIf floorMapList(x - 1).t_styleProperty = 2 Then
                    tbl.Size = New Point(120, 49)
                    tbl.Region = Nothing
                ElseIf floorMapList(x - 1).t_styleProperty = 3 Then
                    tbl.Size = New Point(60, 98)
                    tbl.Region = Nothing
                ElseIf floorMapList(x - 1).t_styleProperty = 4 Then
                    tbl.Size = New Point(120, 98)
                    tbl.Region = Nothing
                End If
                ' The old region is disposed only when a different region or Nothing replaced it.
                ' With a style outside 0 to 4, the region is unchanged and stays in use.
                If oldRegion IsNot Nothing AndAlso tbl.Region IsNot oldRegion Then
                    oldRegion.Dispose()
                End If

                ' A button is visible only when its floor-map level equals levelSelected. If
                ' levelSelected is outside 1 to 4, visibility is left as it was.
                If levelSelected = 1 Then
                    If floorMapList(x - 1).t_levelProperty <> 1 Then
                        tbl.Visible = False
                    Else
                        tbl.Visible = True
                    End If
                ElseIf levelSelected = 2 Then
                    If floorMapList(x - 1).t_levelProperty <> 2 Then
                        tbl.Visible = False
                    Else
                        tbl.Visible = True
                    End If
                ElseIf levelSelected = 3 Then
                    If floorMapList(x - 1).t_levelProperty <> 3 Then
                        tbl.Visible = False
                    Else
                        tbl.Visible = True
                    End If
                ElseIf levelSelected = 4 Then
                    If floorMapList(x - 1).t_levelProperty <> 4 Then
                        tbl.Visible = False
                    Else
                        tbl.Visible = True
                    End If
                End If
                ' An entry whose X coordinate is exactly 612 is moved to (5000, 5000) after its
                ' visibility is set, overriding the floor-map position and the level check's
                ' placement.
                If floorMapList(x - 1).theXProperty = 612 Then
                    tbl.Location = New Size(5000, 5000)
                End If
            Next
            path.Dispose()

        Catch ex As Exception

        End Try

        doLoadTimes()
    End Sub
    ''' <summary>
    ''' Shared, so it works without a form instance. IDs above 100 come back as their own number in
    ''' text form, for example 150 gives "150". IDs up to 100 are looked up at tableNames(tableID -
    ''' 1), so 3 reads the third entry. If that lookup throws, for example for 0 or an index past
    ''' the end, the number itself is returned instead.
    ''' </summary>
    Public Shared Function getTableName(ByVal tableID As Integer) As String
        If tableID > 100 Then
            Return tableID
        End If
        Try
            Dim theTable As New tableNamesDTO
            theTable = tableNames(tableID - 1)
            Return theTable.tableNameProperty
        Catch ex As Exception
            Return tableID
        End Try
    End Function
    ''' <summary>
    ''' Selects level 1. The chosen button gets the highlight colour and the other three the blue
    ''' that focused text boxes use. doLoad then redraws the plan for that level. Load also calls
    ''' this handler directly.
    ''' </summary>
    Private Sub btn1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        levelSelected = 1
        btn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        btn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btn3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Call doLoad()
    End Sub

    ''' <summary>
    ''' Same as the level-1 handler, but for level 2, so only level-2 tables remain visible.
    ''' </summary>
    Private Sub btn2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        levelSelected = 2
        btn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        btn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btn3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Call doLoad()
    End Sub


    ''' <summary>
    ''' Same as the level-1 handler, but for level 3.
    ''' </summary>
    Private Sub btn3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        levelSelected = 3
        btn3.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        btn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Call doLoad()
    End Sub

    ''' <summary>
    ''' Same as the level-1 handler, but for level 4.
    ''' </summary>
    Private Sub btn4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        levelSelected = 4
        btn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        btn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btn3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Call doLoad()
    End Sub


    ''' <summary>
    ''' Closing here runs the FormClosing handler, which disposes the form without calling doAdd.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Each table handler stores its button's fixed number, not the name shown on the button, then
    ''' calls doAdd, which reads tableNumber, and closes the form. The number equals the floor-map
    ''' position doLoad used, so tbl8 is the eighth floor-map entry.
    ''' </summary>
    Private Sub tbl8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl8.Click
        tableNumber = 8
        Call doAdd()
        Me.Close()
    End Sub
    ''' <summary>
    ''' tableNumber must be set before doAdd runs. Closing happens only after doAdd returns.
    ''' </summary>
    Private Sub tbl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl1.Click
        tableNumber = 1
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl2.Click
        tableNumber = 2
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl3.Click
        tableNumber = 3
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl4.Click
        tableNumber = 4
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl5.Click
        tableNumber = 5
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl6.Click
        tableNumber = 6
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl7.Click
        tableNumber = 7
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl9.Click
        tableNumber = 9
        Call doAdd()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Same pattern as the other table handlers. A table hidden by the level filter or moved off to
    ''' (5000, 5000) cannot be clicked here.
    ''' </summary>
    Private Sub tbl10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl10.Click
        tableNumber = 10
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl11.Click
        tableNumber = 11
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl12.Click
        tableNumber = 12
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl13.Click
        tableNumber = 13
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl14.Click
        tableNumber = 14
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl15.Click
        tableNumber = 15
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl16.Click
        tableNumber = 16
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl17.Click
        tableNumber = 17
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl18.Click
        tableNumber = 18
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl19.Click
        tableNumber = 19
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl20.Click
        tableNumber = 20
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl21.Click
        tableNumber = 21
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl22.Click
        tableNumber = 22
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl23.Click
        tableNumber = 23
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl24.Click
        tableNumber = 24
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl25.Click
        tableNumber = 25
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl26.Click
        tableNumber = 26
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl27.Click
        tableNumber = 27
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl28.Click
        tableNumber = 28
        Call doAdd()
        Me.Close()
    End Sub
    Private Sub tbl29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl29.Click
        tableNumber = 29
        Call doAdd()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same pattern as the other table handlers: store the number, call doAdd, then close.
    ''' </summary>
    Private Sub tbl30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl30.Click
        tableNumber = 30
        Call doAdd()
        Me.Close()
    End Sub

    Private Sub tbl31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl31.Click
        tableNumber = 31
        Call doAdd()
        Me.Close()
    End Sub

    Private Sub tbl32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl32.Click
        tableNumber = 32
        Call doAdd()
        Me.Close()
    End Sub

    Private Sub tbl33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl33.Click
        tableNumber = 33
        Call doAdd()
        Me.Close()
    End Sub

    Private Sub tbl34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl34.Click
        tableNumber = 34
        Call doAdd()
        Me.Close()
    End Sub

    Private Sub tbl35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl35.Click
        tableNumber = 35
        Call doAdd()
        Me.Close()
    End Sub

    Private Sub tbl36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl36.Click
        tableNumber = 36
        Call doAdd()
        Me.Close()
    End Sub

    Private Sub tbl37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl37.Click
        tableNumber = 37
        Call doAdd()
        Me.Close()
    End Sub

    Private Sub tbl38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl38.Click
        tableNumber = 38
        Call doAdd()
        Me.Close()
    End Sub

    Private Sub tbl39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl39.Click
        tableNumber = 39
        Call doAdd()
        Me.Close()
    End Sub

    Private Sub tbl40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl40.Click
        tableNumber = 40
        Call doAdd()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The last table handler follows the same order: store the number, call doAdd, then close and
    ''' dispose the form.
    ''' </summary>
    Private Sub tbl41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl41.Click
        tableNumber = 41
        Call doAdd()
        Me.Close()
    End Sub

End Class
