' Lays out up to fifty fixed table buttons on a floor plan from stored floor map records, shows
' only the tables on the chosen level, and turns a table click into a new reservation dialog.
' doLoad reads the floor map, pairs record N with button tblN, and sets each button's position,
' shape and visibility. The four level buttons set levelSelected and run doLoad again. Each table
' click stores its number in tableNumber and calls doAdd, which needs timeSelected and the date in
' cboDate to be set first. doAdd copies the time, date and table into frmAddReservation, shows it
' modally, then closes this form.
Imports JALRATIX.Common

Partial Public Class frmFloorReservation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the layout on every call, so it can run again after levelSelected changes without a
    ''' separate reset. A button keeps any property that its record's values do not overwrite.
    ''' </summary>
    Sub doLoad()
        Try
            ' A new data access object and a fresh read of the floor map on every call, so a level
            ' change always reflects the stored records rather than an earlier list.
            Dim theFloorMapDAO As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
            Dim theFloorMap As New List(Of DTO.SimplyTouchForTakeaway.floorMapDTO)
            ' The list's order decides placement: index 0 drives tbl1, index 1 drives tbl2, and so
            ' on, so reordering the records moves tables between buttons.
            theFloorMap = theFloorMapDAO.getFloorMap

            ' One 60 by 60 circle path serves every round table in this pass; each round button
            ' gets its own Region built from it.
            Dim circlePath As New System.Drawing.Drawing2D.GraphicsPath
            circlePath.AddEllipse(New Rectangle(New Point(0, 0), New Size(60, 60)))

            ' A placeholder that one of the designer buttons replaces on each pass numbered 1 to
            ' 50, before any property is set.
            Dim theButton As New Button

            ' An empty list skips the loop and leaves every button as it was. Any exception is
            ' reported by the Catch below, so a failure partway through leaves earlier buttons
            ' laid out and later ones unchanged.
            For counter = 1 To theFloorMap.Count

                ' Maps the loop counter to the button of the same number, so counter 7 selects
                ' tbl7 and lays it out from theFloorMap(6).
                If counter = 1 Then
                    theButton = tbl1
                ElseIf counter = 2 Then
                    theButton = tbl2
                ElseIf counter = 3 Then
                    theButton = tbl3
                ElseIf counter = 4 Then
                    theButton = tbl4
                ElseIf counter = 5 Then
                    theButton = tbl5
                ElseIf counter = 6 Then
                    theButton = tbl6
                ElseIf counter = 7 Then
                    theButton = tbl7
                ElseIf counter = 8 Then
                    theButton = tbl8
                ElseIf counter = 9 Then
                    theButton = tbl9
                ElseIf counter = 10 Then
                    theButton = tbl10
                ElseIf counter = 11 Then
                    theButton = tbl11
                ElseIf counter = 12 Then
                    theButton = tbl12
                ElseIf counter = 13 Then
                    theButton = tbl13
                ElseIf counter = 14 Then
                    theButton = tbl14
                ElseIf counter = 15 Then
                    theButton = tbl15
                ElseIf counter = 16 Then
                    theButton = tbl16
                ElseIf counter = 17 Then
                    theButton = tbl17
                ElseIf counter = 18 Then
                    theButton = tbl18
                ElseIf counter = 19 Then
                    theButton = tbl19
                ElseIf counter = 20 Then
                    theButton = tbl20
                ElseIf counter = 21 Then
                    theButton = tbl21
                ElseIf counter = 22 Then
                    theButton = tbl22
                ElseIf counter = 23 Then
                    theButton = tbl23
                ElseIf counter = 24 Then
                    theButton = tbl24
                ElseIf counter = 25 Then
                    theButton = tbl25
                ElseIf counter = 26 Then
                    theButton = tbl26
                ElseIf counter = 27 Then
                    theButton = tbl27
                ElseIf counter = 28 Then
                    theButton = tbl28
                ElseIf counter = 29 Then
                    theButton = tbl29
                ElseIf counter = 30 Then
                    theButton = tbl30
                ElseIf counter = 31 Then
                    theButton = tbl31
                ElseIf counter = 32 Then
                    theButton = tbl32
                ElseIf counter = 33 Then
                    theButton = tbl33
                ElseIf counter = 34 Then
                    theButton = tbl34
                ElseIf counter = 35 Then
                    theButton = tbl35
                ElseIf counter = 36 Then
                    theButton = tbl36
                ElseIf counter = 37 Then
                    theButton = tbl37
                ElseIf counter = 38 Then
                    theButton = tbl38
                ElseIf counter = 39 Then
                    theButton = tbl39
                ElseIf counter = 40 Then
                    theButton = tbl40
                ElseIf counter = 41 Then
                    theButton = tbl41
                ElseIf counter = 42 Then
                    theButton = tbl42
                ElseIf counter = 43 Then
                    theButton = tbl43
                ElseIf counter = 44 Then
                    theButton = tbl44
                ElseIf counter = 45 Then
                    theButton = tbl45
                ElseIf counter = 46 Then
                    theButton = tbl46
                ElseIf counter = 47 Then
                    theButton = tbl47
                ElseIf counter = 48 Then
                    theButton = tbl48
                ElseIf counter = 49 Then
                    theButton = tbl49
                ElseIf counter = 50 Then
                    theButton = tbl50
                End If

                ' X and Y come straight from the record in the parent's coordinates. The Size
                ' value is converted to the button's Point location, X first and then Y.
                theButton.Location = New Size(theFloorMap(counter - 1).theXProperty, theFloorMap(counter - 1).theYProperty)

                ' Keeps the previous clip region before the style branch may replace it, so that
                ' region can be released afterwards without freeing one the button still uses.
                Dim oldRegion As System.Drawing.Region = theButton.Region
                ' Style codes: 0 is 60 wide by 49 high, 1 is a 60 by 60 circle, 2 is double width
                ' at 120 by 49, 3 is double height at 60 by 98, and 4 is 120 by 98. Any other code
                ' leaves size and region as they were.
                If theFloorMap(counter - 1).t_styleProperty = 0 Then
                    'SQUARE
                    theButton.Size = New Point(60, 49)
                    ' Clearing the region restores the full rectangle, which undoes a circle left
                    ' from an earlier call when a table changes from round to square.
                    theButton.Region = Nothing
                ElseIf theFloorMap(counter - 1).t_styleProperty = 1 Then
                    'ROUND
                    theButton.Size = New Point(60, 60)

                    ' The circle's bounds match the 60 by 60 size set just above, so drawing and
                    ' mouse input are limited to exactly that circle.
                    theButton.Region = New System.Drawing.Region(circlePath)

                ElseIf theFloorMap(counter - 1).t_styleProperty = 2 Then
                    'RECTANGLE AND SQUARE
                    theButton.Size = New Point(120, 49)
                    theButton.Region = Nothing
                ElseIf theFloorMap(counter - 1).t_styleProperty = 3 Then
                    'RECTANGLE AND SQUARE
                    theButton.Size = New Point(60, 98)
                    theButton.Region = Nothing
                ElseIf theFloorMap(counter - 1).t_styleProperty = 4 Then
                    'RECTANGLE AND SQUARE
                    theButton.Size = New Point(120, 98)
                    theButton.Region = Nothing
                End If
                ' Worked cases: round to round disposes the old circle because a new Region object
                ' was assigned. Square to square leaves oldRegion as Nothing. An unknown style
                ' keeps the same object, and the identity test stops that region being disposed
                ' while it is still in use.
                If oldRegion IsNot Nothing AndAlso oldRegion IsNot theButton.Region Then oldRegion.Dispose()


                ' Shows a button only when its record's level equals levelSelected. If
                ' levelSelected is outside 1 to 4, no branch runs and each button keeps its
                ' previous visibility.
                If levelSelected = 1 Then
                    If theFloorMap(counter - 1).t_levelProperty = 1 Then
                        theButton.Visible = True
                    Else
                        theButton.Visible = False
                    End If


                ElseIf levelSelected = 2 Then

                    If theFloorMap(counter - 1).t_levelProperty = 2 Then
                        theButton.Visible = True
                    Else
                        theButton.Visible = False
                    End If

                ElseIf levelSelected = 3 Then

                    If theFloorMap(counter - 1).t_levelProperty = 3 Then
                        theButton.Visible = True
                    Else
                        theButton.Visible = False
                    End If

                ElseIf levelSelected = 4 Then

                    If theFloorMap(counter - 1).t_levelProperty = 4 Then
                        theButton.Visible = True
                    Else
                        theButton.Visible = False
                    End If

                End If

                'DO SPECIAL EFFECT HERE----------------------------------------************************------------------
                If theFloorMap(counter - 1).theXProperty = 612 Then
                    ' A record whose X is 612 is moved to (5000, 5000), overriding the location
                    ' set earlier in this pass. This check therefore has to stay after that
                    ' assignment.
                    theButton.Location = New Size(5000, 5000)
                End If

            Next counter
            ' Released once after the loop because every round button in this pass built its
            ' Region from this path.
            circlePath.Dispose()

        Catch ex As Exception
            ' Chr(13) + Chr(10) is a carriage return and line feed, which puts the exception text
            ' on its own line under the fixed message in the shared error form.
            frmError.lblError.Text = "The floor map could not be loaded." + Chr(13) + Chr(10) + ex.Message
            ' This form stays disabled while the error dialog is up and is enabled again once
            ' ShowDialog returns.
            Me.Enabled = False
            frmError.ShowDialog()
            Me.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Returns the display name for a table number and can be called without a form instance.
    ''' Numbers above 100 come back as their own digits, so 150 gives "150". Otherwise tableNames is
    ''' indexed by tableID - 1, so 3 reads tableNames(2). An index out of range, such as 0 giving
    ''' -1, or any other failure in the lookup falls back to the number as text.
    ''' </summary>
    Shared Function getTableName(ByVal tableID As Integer) As String
        If tableID > 100 Then
            Return tableID
        End If
        Try
            Dim t_dto As New DTO.SimplyTouchForTakeaway.tableNamesDTO
            t_dto = Common.Constants.tableNames(tableID - 1)
            Return t_dto.tableNameProperty
        Catch ex As Exception
            Return tableID
        End Try
    End Function


    ''' <summary>
    ''' Each tblN handler sets tableNumber to N before calling doAdd, because doAdd copies
    ''' tableNumber into the reservation form. A handler that skipped this step would reuse the
    ''' previous click's table.
    ''' </summary>
    Private Sub tbl1_Click(sender As Object, e As EventArgs) Handles tbl1.Click

        tableNumber = 1
        doAdd()
    End Sub

    Private Sub tbl2_Click(sender As Object, e As EventArgs) Handles tbl2.Click
        tableNumber = 2
        doAdd()
    End Sub

    Private Sub tbl3_Click(sender As Object, e As EventArgs) Handles tbl3.Click
        tableNumber = 3
        doAdd()
    End Sub

    Private Sub tbl4_Click(sender As Object, e As EventArgs) Handles tbl4.Click
        tableNumber = 4
        doAdd()
    End Sub

    Private Sub tbl5_Click(sender As Object, e As EventArgs) Handles tbl5.Click
        tableNumber = 5
        doAdd()
    End Sub

    Private Sub tbl6_Click(sender As Object, e As EventArgs) Handles tbl6.Click
        tableNumber = 6
        doAdd()
    End Sub

    Private Sub tbl7_Click(sender As Object, e As EventArgs) Handles tbl7.Click
        tableNumber = 7
        doAdd()
    End Sub

    Private Sub tbl8_Click(sender As Object, e As EventArgs) Handles tbl8.Click
        tableNumber = 8
        doAdd()
    End Sub

    Private Sub tbl9_Click(sender As Object, e As EventArgs) Handles tbl9.Click
        tableNumber = 9
        doAdd()
    End Sub

    Private Sub tbl10_Click(sender As Object, e As EventArgs) Handles tbl10.Click
        tableNumber = 10
        doAdd()
    End Sub

    Private Sub tbl11_Click(sender As Object, e As EventArgs) Handles tbl11.Click
        tableNumber = 11
        doAdd()
    End Sub

    Private Sub tbl12_Click(sender As Object, e As EventArgs) Handles tbl12.Click
        tableNumber = 12
        doAdd()
    End Sub

    Private Sub tbl13_Click(sender As Object, e As EventArgs) Handles tbl13.Click
        tableNumber = 13
        doAdd()
    End Sub

    Private Sub tbl14_Click(sender As Object, e As EventArgs) Handles tbl14.Click
        tableNumber = 14
        doAdd()
    End Sub

    Private Sub tbl15_Click(sender As Object, e As EventArgs) Handles tbl15.Click
        tableNumber = 15
        doAdd()
    End Sub

    Private Sub tbl16_Click(sender As Object, e As EventArgs) Handles tbl16.Click
        tableNumber = 16
        doAdd()
    End Sub

    Private Sub tbl17_Click(sender As Object, e As EventArgs) Handles tbl17.Click
        tableNumber = 17
        doAdd()
    End Sub

    Private Sub tbl18_Click(sender As Object, e As EventArgs) Handles tbl18.Click
        tableNumber = 18
        doAdd()
    End Sub

    Private Sub tbl19_Click(sender As Object, e As EventArgs) Handles tbl19.Click
        tableNumber = 19
        doAdd()
    End Sub

    Private Sub tbl20_Click(sender As Object, e As EventArgs) Handles tbl20.Click
        tableNumber = 20
        doAdd()
    End Sub

    Private Sub tbl21_Click(sender As Object, e As EventArgs) Handles tbl21.Click
        tableNumber = 21
        doAdd()
    End Sub

    Private Sub tbl22_Click(sender As Object, e As EventArgs) Handles tbl22.Click
        tableNumber = 22
        doAdd()
    End Sub

    Private Sub tbl23_Click(sender As Object, e As EventArgs) Handles tbl23.Click
        tableNumber = 23
        doAdd()
    End Sub

    Private Sub tbl24_Click(sender As Object, e As EventArgs) Handles tbl24.Click
        tableNumber = 24
        doAdd()
    End Sub

    Private Sub tbl25_Click(sender As Object, e As EventArgs) Handles tbl25.Click
        tableNumber = 25
        doAdd()
    End Sub

    Private Sub tbl26_Click(sender As Object, e As EventArgs) Handles tbl26.Click
        tableNumber = 26
        doAdd()
    End Sub

    Private Sub tbl27_Click(sender As Object, e As EventArgs) Handles tbl27.Click
        tableNumber = 27
        doAdd()
    End Sub

    Private Sub tbl28_Click(sender As Object, e As EventArgs) Handles tbl28.Click
        tableNumber = 28
        doAdd()
    End Sub

    Private Sub tbl29_Click(sender As Object, e As EventArgs) Handles tbl29.Click
        tableNumber = 29
        doAdd()
    End Sub

    Private Sub tbl30_Click(sender As Object, e As EventArgs) Handles tbl30.Click
        tableNumber = 30
        doAdd()
    End Sub

    Private Sub tbl31_Click(sender As Object, e As EventArgs) Handles tbl31.Click
        tableNumber = 31
        doAdd()
    End Sub

    Private Sub tbl32_Click(sender As Object, e As EventArgs) Handles tbl32.Click
        tableNumber = 32
        doAdd()
    End Sub

    Private Sub tbl33_Click(sender As Object, e As EventArgs) Handles tbl33.Click
        tableNumber = 33
        doAdd()
    End Sub

    Private Sub tbl34_Click(sender As Object, e As EventArgs) Handles tbl34.Click
        tableNumber = 34
        doAdd()
    End Sub

    Private Sub tbl35_Click(sender As Object, e As EventArgs) Handles tbl35.Click
        tableNumber = 35
        doAdd()
    End Sub

    Private Sub tbl36_Click(sender As Object, e As EventArgs) Handles tbl36.Click
        tableNumber = 36
        doAdd()
    End Sub

    Private Sub tbl37_Click(sender As Object, e As EventArgs) Handles tbl37.Click
        tableNumber = 37
        doAdd()
    End Sub

    Private Sub tbl38_Click(sender As Object, e As EventArgs) Handles tbl38.Click
        tableNumber = 38
        doAdd()
    End Sub

    Private Sub tbl39_Click(sender As Object, e As EventArgs) Handles tbl39.Click
        tableNumber = 39
        doAdd()
    End Sub

    Private Sub tbl40_Click(sender As Object, e As EventArgs) Handles tbl40.Click
        tableNumber = 40
        doAdd()
    End Sub

    Private Sub tbl41_Click(sender As Object, e As EventArgs) Handles tbl41.Click
        tableNumber = 41
        doAdd()
    End Sub

    Private Sub tbl42_Click(sender As Object, e As EventArgs) Handles tbl42.Click
        tableNumber = 42
        doAdd()
    End Sub

    Private Sub tbl43_Click(sender As Object, e As EventArgs) Handles tbl43.Click
        tableNumber = 43
        doAdd()
    End Sub

    Private Sub tbl44_Click(sender As Object, e As EventArgs) Handles tbl44.Click
        tableNumber = 44
        doAdd()
    End Sub

    Private Sub tbl45_Click(sender As Object, e As EventArgs) Handles tbl45.Click
        tableNumber = 45
        doAdd()
    End Sub

    Private Sub tbl46_Click(sender As Object, e As EventArgs) Handles tbl46.Click
        tableNumber = 46
        doAdd()
    End Sub

    Private Sub tbl47_Click(sender As Object, e As EventArgs) Handles tbl47.Click
        tableNumber = 47
        doAdd()
    End Sub

    Private Sub tbl48_Click(sender As Object, e As EventArgs) Handles tbl48.Click
        tableNumber = 48
        doAdd()
    End Sub

    Private Sub tbl49_Click(sender As Object, e As EventArgs) Handles tbl49.Click
        tableNumber = 49
        doAdd()
    End Sub

    ''' <summary>
    ''' tbl50 is the highest button doLoad positions, so the table numbers set by these handlers run
    ''' from 1 to 50.
    ''' </summary>
    Private Sub tbl50_Click(sender As Object, e As EventArgs) Handles tbl50.Click
        tableNumber = 50
        doAdd()
    End Sub

    ''' <summary>
    ''' Turns the selected half-hour slot into two values for the reservation form. t_hour is
    ''' decimal 24-hour time and t_starting_time is a short label. For "1:30 PM" that gives 13.5 and
    ''' "1.30pm", and "12:00 PM" gives 12. The slots run from 7:00 AM to 10:30 PM in 30-minute
    ''' steps.
    ''' </summary>
    Sub doAdd()

        ' The match is on exact text, so the value must read like "7:00 AM", with the space and
        ' capitals. Anything else, including no selection at all, falls to the Else branch.
        If timeSelected = "7:00 AM" Then
            frmAddReservation.t_hour = 7
            frmAddReservation.t_starting_time = "7am"
        ElseIf timeSelected = "7:30 AM" Then
            frmAddReservation.t_hour = 7.5
            frmAddReservation.t_starting_time = "7.30am"
        ElseIf timeSelected = "8:00 AM" Then
            frmAddReservation.t_hour = 8
            frmAddReservation.t_starting_time = "8am"
        ElseIf timeSelected = "8:30 AM" Then
            frmAddReservation.t_hour = 8.5
            frmAddReservation.t_starting_time = "8.30am"
        ElseIf timeSelected = "9:00 AM" Then
            frmAddReservation.t_hour = 9
            frmAddReservation.t_starting_time = "9am"
        ElseIf timeSelected = "9:30 AM" Then
            frmAddReservation.t_hour = 9.5
            frmAddReservation.t_starting_time = "9.30am"
        ElseIf timeSelected = "10:00 AM" Then
            frmAddReservation.t_hour = 10
            frmAddReservation.t_starting_time = "10am"
        ElseIf timeSelected = "10:30 AM" Then
            frmAddReservation.t_hour = 10.5
            frmAddReservation.t_starting_time = "10.30am"
        ElseIf timeSelected = "11:00 AM" Then
            frmAddReservation.t_hour = 11
            frmAddReservation.t_starting_time = "11am"
        ElseIf timeSelected = "11:30 AM" Then
            frmAddReservation.t_hour = 11.5
            frmAddReservation.t_starting_time = "11.30am"
        ElseIf timeSelected = "12:00 PM" Then
            frmAddReservation.t_hour = 12
            frmAddReservation.t_starting_time = "12pm"
        ElseIf timeSelected = "12:30 PM" Then
            frmAddReservation.t_hour = 12.5
            frmAddReservation.t_starting_time = "12.30pm"
        ElseIf timeSelected = "1:00 PM" Then
            frmAddReservation.t_hour = 13
            frmAddReservation.t_starting_time = "1pm"
        ElseIf timeSelected = "1:30 PM" Then
            frmAddReservation.t_hour = 13.5
            frmAddReservation.t_starting_time = "1.30pm"
        ElseIf timeSelected = "2:00 PM" Then
            frmAddReservation.t_hour = 14
            frmAddReservation.t_starting_time = "2pm"
        ElseIf timeSelected = "2:30 PM" Then
            frmAddReservation.t_hour = 14.5
            frmAddReservation.t_starting_time = "2.30pm"
        ElseIf timeSelected = "3:00 PM" Then
            frmAddReservation.t_hour = 15
            frmAddReservation.t_starting_time = "3pm"
        ElseIf timeSelected = "3:30 PM" Then
            frmAddReservation.t_hour = 15.5
            frmAddReservation.t_starting_time = "3.30pm"
        ElseIf timeSelected = "4:00 PM" Then
            frmAddReservation.t_hour = 16
            frmAddReservation.t_starting_time = "4pm"
        ElseIf timeSelected = "4:30 PM" Then
            frmAddReservation.t_hour = 16.5
            frmAddReservation.t_starting_time = "4.30pm"
        ElseIf timeSelected = "5:00 PM" Then
            frmAddReservation.t_hour = 17
            frmAddReservation.t_starting_time = "5pm"
        ElseIf timeSelected = "5:30 PM" Then
            frmAddReservation.t_hour = 17.5
            frmAddReservation.t_starting_time = "5.30pm"
        ElseIf timeSelected = "6:00 PM" Then
            frmAddReservation.t_hour = 18
            frmAddReservation.t_starting_time = "6pm"
        ElseIf timeSelected = "6:30 PM" Then
            frmAddReservation.t_hour = 18.5
            frmAddReservation.t_starting_time = "6.30pm"
        ElseIf timeSelected = "7:00 PM" Then
            frmAddReservation.t_hour = 19
            frmAddReservation.t_starting_time = "7pm"
        ElseIf timeSelected = "7:30 PM" Then
            frmAddReservation.t_hour = 19.5
            frmAddReservation.t_starting_time = "7.30pm"
        ElseIf timeSelected = "8:00 PM" Then
            frmAddReservation.t_hour = 20
            frmAddReservation.t_starting_time = "8pm"
        ElseIf timeSelected = "8:30 PM" Then
            frmAddReservation.t_hour = 20.5
            frmAddReservation.t_starting_time = "8.30pm"
        ElseIf timeSelected = "9:00 PM" Then
            frmAddReservation.t_hour = 21
            frmAddReservation.t_starting_time = "9pm"
        ElseIf timeSelected = "9:30 PM" Then
            frmAddReservation.t_hour = 21.5
            frmAddReservation.t_starting_time = "9.30pm"
        ElseIf timeSelected = "10:00 PM" Then
            frmAddReservation.t_hour = 22
            frmAddReservation.t_starting_time = "10pm"
        ElseIf timeSelected = "10:30 PM" Then
            frmAddReservation.t_hour = 22.5
            frmAddReservation.t_starting_time = "10.30pm"
        Else
            ' With no recognised time, the error is shown and Exit Sub returns before the table,
            ' date or reservation form is touched.
            frmError.lblError.Text = "You haven't selected a time yet!" + Chr(13) + Chr(10) + "Please click a time from the top menu."
            Me.Enabled = False
            frmError.ShowDialog()
            Me.Enabled = True
            Exit Sub
        End If

        Try
            ' Runs only for businesses whose name contains the given text, compared in upper case
            ' so letter case in the stored name does not matter. The Catch ignores every
            ' exception, so a business name of Nothing or a date that cannot be parsed skips this
            ' check without a message.
            If invoiceDTO.t_businessNameProperty.ToString.ToUpper.Contains("CALLAVIA") Then
                'ADDED FOR CADFE THAT ALLOWS RESERVATIONS
                Dim theReservationDAO As New DAO.Reservations.reservationDAOImpl

                Dim checkErrors As String = String.Empty

                ' Day, month and year are each parsed again from cboDate's text and passed
                ' separately. Any non-empty string returned is treated as a message for the user.
                checkErrors = theReservationDAO.returnedBlockedSessionsForDay(CDate(Me.cboDate.Text).Day, CDate(Me.cboDate.Text).Month, CDate(Me.cboDate.Text).Year)
                ' The message is only shown, and no Exit Sub follows, so the reservation form
                ' still opens after the user closes the error dialog.
                If checkErrors <> "" Then
                    frmError.lblError.Text = checkErrors
                    Me.Enabled = False
                    frmError.ShowDialog()
                    Me.Enabled = True
                End If
            End If

        Catch ex As Exception
            'do nothing
        End Try

        ' These assignments are outside the Try. CDate reads the text using the current culture's
        ' date format, and if that fails the exception leaves doAdd before the reservation form is
        ' shown.
        frmAddReservation.tableID = tableNumber
        frmAddReservation.t_year = CDate((Me.cboDate.Text)).Year
        frmAddReservation.t_month = CDate((Me.cboDate.Text)).Month
        frmAddReservation.t_day = CDate((Me.cboDate.Text)).Day
        ' ShowDialog blocks until the reservation form closes, so the Close below runs only
        ' afterwards.
        frmAddReservation.ShowDialog()

        ' Closes this form once the reservation dialog returns, whatever its outcome, so each
        ' table click ends the floor view.
        Me.Close()

    End Sub

    ''' <summary>
    ''' levelSelected is set before doLoad because doLoad reads it to decide visibility. The chosen
    ''' button takes the highlight colour and the other three go back to the normal colour.
    ''' </summary>
    Private Sub btn1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        levelSelected = 1
        btn1.BackColor = Color.FromArgb(243, 73, 74)

        ' Resetting the other three each time keeps exactly one level highlighted, whichever level
        ' was chosen before.
        btn2.BackColor = Color.FromArgb(0, 173, 238)
        btn3.BackColor = Color.FromArgb(0, 173, 238)
        btn4.BackColor = Color.FromArgb(0, 173, 238)
        ' The layout is rebuilt from a fresh read of the floor map on every level change.
        doLoad()
    End Sub

    Private Sub btn2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        levelSelected = 2
        btn2.BackColor = Color.FromArgb(243, 73, 74)

        btn1.BackColor = Color.FromArgb(0, 173, 238)
        btn3.BackColor = Color.FromArgb(0, 173, 238)
        btn4.BackColor = Color.FromArgb(0, 173, 238)
        doLoad()
    End Sub

    Private Sub btn3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        levelSelected = 3
        btn3.BackColor = Color.FromArgb(243, 73, 74)

        btn2.BackColor = Color.FromArgb(0, 173, 238)
        btn1.BackColor = Color.FromArgb(0, 173, 238)
        btn4.BackColor = Color.FromArgb(0, 173, 238)
        doLoad()
    End Sub

    ''' <summary>
    ''' Level 4 is the highest value that doLoad's visibility branches handle.
    ''' </summary>
    Private Sub btn4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        levelSelected = 4
        btn4.BackColor = Color.FromArgb(243, 73, 74)

        btn2.BackColor = Color.FromArgb(0, 173, 238)
        btn3.BackColor = Color.FromArgb(0, 173, 238)
        btn1.BackColor = Color.FromArgb(0, 173, 238)
        doLoad()
    End Sub
End Class
