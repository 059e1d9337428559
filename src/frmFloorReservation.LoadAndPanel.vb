' Loads the floor reservation form and fills it with the reservations for one day. The load
' handler positions the form, labels the four area buttons from shared settings, applies
' adjustments based on the business name, and then calls doReservationPanel. That method fetches
' the reservations for the date in cboDate and binds them to dgReservations. It then resets the
' fifty table buttons tbl1 to tbl50 to their names, appends each booked time to the matching
' button, sums covers into three meal totals and colours each grid row by a hidden column. Closing
' the form, by Escape or any other way, resets the shared FllorMapTableSelected to 0 and disposes
' the form.
Imports JALRATIX.DTO.Reservations
Imports JALRATIX.DAO
Imports JALRATIX.Common

Partial Public Class frmFloorReservation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by every instance of the form, so its value outlives any one window; the closing
    ''' handler puts it back to 0, which is also its starting value.
    ''' </summary>
    Public Shared FllorMapTableSelected As Integer = 0

    ''' <summary>
    ''' Character 27 is Escape; marking the key handled stops further processing of it, and Close
    ''' then runs the FormClosing handler below.
    ''' </summary>
    Sub me_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(27) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Runs on every close, including the Escape path above, so the shared selection is cleared
    ''' before the form is disposed whichever way the form was closed.
    ''' </summary>
    Private Sub frmMaintainClients_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FllorMapTableSelected = 0
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Sets the form's position to 15,20, takes the captions of btn1 to btn4 from the shared
    ''' settings object, applies the business-name checks, and fills the reservation panel last.
    ''' </summary>
    Private Sub floorPlan_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Location = New Point(15, 20)
        btn1.Text = Constants.otherSettings.t_insideProperty
        btn2.Text = Constants.otherSettings.t_outsideProperty
        btn3.Text = Constants.otherSettings.t_upstairsProperty
        btn4.Text = Constants.otherSettings.t_downstairsProperty

        ' The business name is upper-cased before the test, so the match ignores case and also
        ' hits any name that merely contains the text; a match hides six buttons.
        If (Constants.invoiceDTO.t_businessNameProperty.ToString.ToUpper.Contains("BLUEHARBOUR")) Then
            Button18.Visible = False
            Button17.Visible = False
            Button29.Visible = False
            Button30.Visible = False
            Button31.Visible = False
            Button32.Visible = False
        End If

        ' Tested separately from the check above, so a name containing both texts gets both
        ' treatments.
        If (Constants.invoiceDTO.t_businessNameProperty.ToString.ToUpper.Contains("REDLANTERN")) Then
            blockSomeTables()
        End If

        ' Calls the btn1 click handler directly, passing on the load event's own sender and
        ' arguments, before the reservation panel is filled.
        btn1_Click_1(sender, e)

        doReservationPanel()

    End Sub
    ''' <summary>
    ''' Public so it can be run again; each call begins by restoring all fifty table buttons, so
    ''' times from a previous call do not pile up on them.
    ''' </summary>
    Public Sub doReservationPanel()
        Dim dtos As List(Of reservationPanelDTO)
        Dim reservationDao As New DAO.Reservations.reservationDAOImpl
        dtos = New List(Of reservationPanelDTO)

        ' Binding the empty list first gives the grid its columns even when the day has no
        ' reservations, so the column settings below always find them.
        dgReservations.DataSource = dtos
        ' cboDate.Text goes through CDate once for each of year, month and day, and the DAO
        ' receives them as three separate numbers; text that is not a date makes CDate throw
        ' before getReservations is called.
        dtos = reservationDao.getReservations(CDate(cboDate.Text).Year, CDate(cboDate.Text).Month, CDate(cboDate.Text).Day)

        ' With no reservations the grid keeps the empty list bound above, and the loops below do
        ' nothing, leaving every meal total at 0.
        If (dtos.Count > 0) Then
            dgReservations.DataSource = dtos
        End If

        ' The widths are strings that are converted to integers. The visible columns 0 to 4 add up
        ' to 47+120+20+80+81 = 348 pixels, or 331 when column 4 is narrowed.
        dgReservations.Columns(0).Width = "47"
        dgReservations.Columns(1).Width = "120"
        dgReservations.Columns(2).Width = "20"
        dgReservations.Columns(3).Width = "80"
        ' Column 4 narrows only above 14 rows: 15 reservations give it 64, while 14 give it 81.
        If (dtos.Count > 14) Then
            dgReservations.Columns(4).Width = "64"
        Else
            dgReservations.Columns(4).Width = "81"
        End If

        ' These indexes require reservationPanelDTO to produce at least ten bound columns, or
        ' these lines throw; column 7 stays in the grid while hidden and is read by the row
        ' colouring at the end.
        dgReservations.Columns(5).Visible = False
        dgReservations.Columns(6).Visible = False
        dgReservations.Columns(7).Visible = False
        dgReservations.Columns(8).Visible = False
        dgReservations.Columns(9).Visible = False

        Dim tblname As Button, table As Button

        tblname = New Button
        ' Restores each of tbl1 to tbl50 to its bare name from getTableName and a white
        ' foreground, wiping the times and aqua colour left by an earlier call; the matching loop
        ' below starts from this state.
        For i As Integer = 1 To 50

            If (i = 1) Then
                tblname = tbl1
            ElseIf (i = 2) Then
                tblname = tbl2
            ElseIf (i = 3) Then
                tblname = tbl3
            ElseIf (i = 4) Then
                tblname = tbl4
            ElseIf (i = 5) Then
                tblname = tbl5
            ElseIf (i = 6) Then
                tblname = tbl6
            ElseIf (i = 7) Then
                tblname = tbl7
            ElseIf (i = 8) Then
                tblname = tbl8
            ElseIf (i = 9) Then
                tblname = tbl9
            ElseIf (i = 10) Then
                tblname = tbl10
            ElseIf (i = 11) Then
                tblname = tbl11
            ElseIf (i = 12) Then
                tblname = tbl12
            ElseIf (i = 13) Then
                tblname = tbl13
            ElseIf (i = 14) Then
                tblname = tbl14
            ElseIf (i = 15) Then
                tblname = tbl15
            ElseIf (i = 16) Then
                tblname = tbl16
            ElseIf (i = 17) Then
                tblname = tbl17
            ElseIf (i = 18) Then
                tblname = tbl18
            ElseIf (i = 19) Then
                tblname = tbl19
            ElseIf (i = 20) Then
                tblname = tbl20
            ElseIf (i = 21) Then
                tblname = tbl21
            ElseIf (i = 22) Then
                tblname = tbl22
            ElseIf (i = 23) Then
                tblname = tbl23
            ElseIf (i = 24) Then
                tblname = tbl24
            ElseIf (i = 25) Then
                tblname = tbl25
            ElseIf (i = 26) Then
                tblname = tbl26
            ElseIf (i = 27) Then
                tblname = tbl27
            ElseIf (i = 28) Then
                tblname = tbl28
            ElseIf (i = 29) Then
                tblname = tbl29
            ElseIf (i = 30) Then
                tblname = tbl30
            ElseIf (i = 31) Then
                tblname = tbl31
            ElseIf (i = 32) Then
                tblname = tbl32
            ElseIf (i = 33) Then
                tblname = tbl33
            ElseIf (i = 34) Then
                tblname = tbl34
            ElseIf (i = 35) Then
                tblname = tbl35
            ElseIf (i = 36) Then
                tblname = tbl36
            ElseIf (i = 37) Then
                tblname = tbl37
            ElseIf (i = 38) Then
                tblname = tbl38
            ElseIf (i = 39) Then
                tblname = tbl39
            ElseIf (i = 40) Then
                tblname = tbl40
            ElseIf (i = 41) Then
                tblname = tbl41
            ElseIf (i = 42) Then
                tblname = tbl42
            ElseIf (i = 43) Then
                tblname = tbl43
            ElseIf (i = 44) Then
                tblname = tbl44
            ElseIf (i = 45) Then
                tblname = tbl45
            ElseIf (i = 46) Then
                tblname = tbl46
            ElseIf (i = 47) Then
                tblname = tbl47
            ElseIf (i = 48) Then
                tblname = tbl48
            ElseIf (i = 49) Then
                tblname = tbl49
            ElseIf (i = 50) Then
                tblname = tbl50
            End If

            tblname.Text = getTableName(i)
            tblname.ForeColor = Color.White

        Next


        ' Each reservation is tested against all fifty buttons in turn, and its times are added in
        ' the order the DAO returned them. A reservation whose table name matches none of the
        ' fifty buttons changes nothing.
        For q As Integer = 0 To dtos.Count - 1

            For i As Integer = 1 To 50
                table = New Button


                If (i = 1) Then
                    table = tbl1
                ElseIf (i = 2) Then
                    table = tbl2
                ElseIf (i = 3) Then
                    table = tbl3
                ElseIf (i = 4) Then
                    table = tbl4
                ElseIf (i = 5) Then
                    table = tbl5
                ElseIf (i = 6) Then
                    table = tbl6
                ElseIf (i = 7) Then
                    table = tbl7
                ElseIf (i = 8) Then
                    table = tbl8
                ElseIf (i = 9) Then
                    table = tbl9
                ElseIf (i = 10) Then
                    table = tbl10
                ElseIf (i = 11) Then
                    table = tbl11
                ElseIf (i = 12) Then
                    table = tbl12
                ElseIf (i = 13) Then
                    table = tbl13
                ElseIf (i = 14) Then
                    table = tbl14
                ElseIf (i = 15) Then
                    table = tbl15
                ElseIf (i = 16) Then
                    table = tbl16
                ElseIf (i = 17) Then
                    table = tbl17
                ElseIf (i = 18) Then
                    table = tbl18
                ElseIf (i = 19) Then
                    table = tbl19
                ElseIf (i = 20) Then
                    table = tbl20
                ElseIf (i = 21) Then
                    table = tbl21
                ElseIf (i = 22) Then
                    table = tbl22
                ElseIf (i = 23) Then
                    table = tbl23
                ElseIf (i = 24) Then
                    table = tbl24
                ElseIf (i = 25) Then
                    table = tbl25
                ElseIf (i = 26) Then
                    table = tbl26
                ElseIf (i = 27) Then
                    table = tbl27
                ElseIf (i = 28) Then
                    table = tbl28
                ElseIf (i = 29) Then
                    table = tbl29
                ElseIf (i = 30) Then
                    table = tbl30
                ElseIf (i = 31) Then
                    table = tbl31
                ElseIf (i = 32) Then
                    table = tbl32
                ElseIf (i = 33) Then
                    table = tbl33
                ElseIf (i = 34) Then
                    table = tbl34
                ElseIf (i = 35) Then
                    table = tbl35
                ElseIf (i = 36) Then
                    table = tbl36
                ElseIf (i = 37) Then
                    table = tbl37
                ElseIf (i = 38) Then
                    table = tbl38
                ElseIf (i = 39) Then
                    table = tbl39
                ElseIf (i = 40) Then
                    table = tbl40
                ElseIf (i = 41) Then
                    table = tbl41
                ElseIf (i = 42) Then
                    table = tbl42
                ElseIf (i = 43) Then
                    table = tbl43
                ElseIf (i = 44) Then
                    table = tbl44
                ElseIf (i = 45) Then
                    table = tbl45
                ElseIf (i = 46) Then
                    table = tbl46
                ElseIf (i = 47) Then
                    table = tbl47
                ElseIf (i = 48) Then
                    table = tbl48
                ElseIf (i = 49) Then
                    table = tbl49
                ElseIf (i = 50) Then
                    table = tbl50
                End If


                ' Matching trims both sides and compares against the bare table name, so every
                ' reservation for a table adds its time, even after an earlier time was appended.
                If (getTableName(i).Trim = dtos(q).t_tableProperty.Trim) Then
                    ' Only the first five characters of the time's text are shown, so a text such
                    ' as "19:30:00" becomes "19:30"; a text shorter than five characters makes
                    ' Substring throw.
                    table.Text = table.Text + vbNewLine + dtos(q).t_timeProperty.ToString.Substring(0, 5)
                    table.ForeColor = Color.Aqua
                End If
            Next
        Next

        ' Covers are summed into three totals by t_startingProperty: 0 counts nowhere, anything
        ' else up to 1130 is breakfast, up to 1600 is lunch, and higher is dinner. For example,
        ' 1130 goes to breakfast, 1131 and 1600 to lunch, and 1601 to dinner; a negative value
        ' lands in breakfast.
        Dim lunch As Integer = 0, dinner As Integer = 0, breakfast As Integer = 0

        Dim table1 As Button
        For q As Integer = 0 To dtos.Count - 1

            ' The empty branch is what keeps a starting value of 0 out of all three totals.
            If (dtos(q).t_startingProperty = 0) Then
            ElseIf (dtos(q).t_startingProperty <= 1130) Then
                breakfast += dtos(q).t_coversProperty
            ElseIf (dtos(q).t_startingProperty <= 1600) Then
                lunch += dtos(q).t_coversProperty
            Else
                dinner += dtos(q).t_coversProperty
            End If

            table1 = New Button
            For i As Integer = 1 To 50

                If (i = 1) Then
                    table1 = tbl1
                ElseIf (i = 2) Then
                    table1 = tbl2
                ElseIf (i = 3) Then
                    table1 = tbl3
                ElseIf (i = 4) Then
                    table1 = tbl4
                ElseIf (i = 5) Then
                    table1 = tbl5
                ElseIf (i = 6) Then
                    table1 = tbl6
                ElseIf (i = 7) Then
                    table1 = tbl7
                ElseIf (i = 8) Then
                    table1 = tbl8
                ElseIf (i = 9) Then
                    table1 = tbl9
                ElseIf (i = 10) Then
                    table1 = tbl10
                ElseIf (i = 11) Then
                    table1 = tbl11
                ElseIf (i = 12) Then
                    table1 = tbl12
                ElseIf (i = 13) Then
                    table1 = tbl13
                ElseIf (i = 14) Then
                    table1 = tbl14
                ElseIf (i = 15) Then
                    table1 = tbl15
                ElseIf (i = 16) Then
                    table1 = tbl16
                ElseIf (i = 17) Then
                    table1 = tbl17
                ElseIf (i = 18) Then
                    table1 = tbl18
                ElseIf (i = 19) Then
                    table1 = tbl19
                ElseIf (i = 20) Then
                    table1 = tbl20
                ElseIf (i = 21) Then
                    table1 = tbl21
                ElseIf (i = 22) Then
                    table1 = tbl22
                ElseIf (i = 23) Then
                    table1 = tbl23
                ElseIf (i = 24) Then
                    table1 = tbl24
                ElseIf (i = 25) Then
                    table1 = tbl25
                ElseIf (i = 26) Then
                    table1 = tbl26
                ElseIf (i = 27) Then
                    table1 = tbl27
                ElseIf (i = 28) Then
                    table1 = tbl28
                ElseIf (i = 29) Then
                    table1 = tbl29
                ElseIf (i = 30) Then
                    table1 = tbl30
                ElseIf (i = 31) Then
                    table1 = tbl31
                ElseIf (i = 32) Then
                    table1 = tbl32
                ElseIf (i = 33) Then
                    table1 = tbl33
                ElseIf (i = 34) Then
                    table1 = tbl34
                ElseIf (i = 35) Then
                    table1 = tbl35
                ElseIf (i = 36) Then
                    table1 = tbl36
                ElseIf (i = 37) Then
                    table1 = tbl37
                ElseIf (i = 38) Then
                    table1 = tbl38
                ElseIf (i = 39) Then
                    table1 = tbl39
                ElseIf (i = 40) Then
                    table1 = tbl40
                ElseIf (i = 41) Then
                    table1 = tbl41
                ElseIf (i = 42) Then
                    table1 = tbl42
                ElseIf (i = 43) Then
                    table1 = tbl43
                ElseIf (i = 44) Then
                    table1 = tbl44
                ElseIf (i = 45) Then
                    table1 = tbl45
                ElseIf (i = 46) Then
                    table1 = tbl46
                ElseIf (i = 47) Then
                    table1 = tbl47
                ElseIf (i = 48) Then
                    table1 = tbl48
                ElseIf (i = 49) Then
                    table1 = tbl49
                ElseIf (i = 50) Then
                    table1 = tbl50
                End If


                ' Unlike the trimmed test in the loop above, this compares the button's current
                ' text with the table value exactly, and it skips any button whose back colour is
                ' the orange 245,152,41.
                If (table1.Text = dtos(q).t_tableProperty) Then
                    If (Not (table1.BackColor = Color.FromArgb(245, 152, 41))) Then
                        table1.Text = table1.Text + vbNewLine + dtos(q).t_timeProperty.ToString.Substring(0, 5)
                        table1.ForeColor = Color.Aqua
                    End If
                End If
            Next
        Next

        ' The integer totals are converted to label text implicitly; lblReservation1 shows
        ' breakfast, lblReservation2 lunch and lblReservation3 dinner.
        lblReservation1.Text = breakfast
        lblReservation2.Text = lunch
        lblReservation3.Text = dinner

        'do this last
        Dim stat As Int32

        ' ColumnCount is an integer used as a condition, so any nonzero count counts as true. The
        ' styles are set after binding because assigning DataSource again rebuilds the rows and
        ' drops per-cell styles.
        If dgReservations.ColumnCount Then
            For Each row As System.Windows.Forms.DataGridViewRow In dgReservations.Rows

                ' A hidden column 7 value equal to "1" gives every cell of the row a dark grey
                ' back and light red text; any other value gives the darker back and cyan text.
                If row.Cells(7).Value = "1" Then
                    stat = 0
                Else
                    stat = 1
                End If

                If (stat = 0) Then

                    For Each cell As System.Windows.Forms.DataGridViewCell In row.Cells

                        cell.Style.BackColor = Color.FromArgb(64, 64, 64)
                        cell.Style.ForeColor = Color.FromArgb(255, 128, 128)
                    Next

                Else
                    For Each cell As System.Windows.Forms.DataGridViewCell In row.Cells
                        cell.Style.BackColor = Color.FromArgb(43, 43, 43)
                        cell.Style.ForeColor = Color.Cyan
                    Next
                End If
            Next

        End If

        ' Scrolls to the last reservation so the latest rows are in view. An empty day has no row
        ' to scroll to.
        If dtos.Count > 0 Then dgReservations.FirstDisplayedScrollingRowIndex = dtos.Count - 1
        ' Clears the cell selection left after binding, so no row shows the selection highlight
        ' over the colours just set.
        dgReservations.ClearSelection()
    End Sub

End Class
