' Moves an existing reservation to another day and start time while keeping its stored length. The
' caller sets the shared reservationID and theOriginalDate before showing the form. Load puts the
' original date into the picker and selects the first start-time item. On Save, the click handler
' turns the chosen start text into a 24-hour decimal in t_hour, reads the stored duration through
' the reservations DAO and maps it to a label in theDuration, then makes three DAO calls: write
' the picked year, month and day, call deleteReservationTime, and add a new reservationTime row
' whose column list comes from returnInsertSQL. That function reads the t_hour and theDuration
' fields, so Save must set both before calling it.
Imports System.Data.SqlClient
''' <summary>
''' Escape, Cancel and a completed Save all close the form, and FormClosing disposes it on every
''' path, so each instance handles one edit.
''' </summary>
Public Class frmChangeDateReservation
    ''' <summary>
    ''' Shared, so a single value serves every instance and outlives each form. Save passes it to
    ''' every DAO call and writes it as the first value of the generated INSERT, so the caller must
    ''' assign it before showing the form.
    ''' </summary>
    Public Shared reservationID As Integer
    Public Shared duration As String
    ''' <summary>
    ''' Only Load reads this value, to position the picker. Save takes the new date from the
    ''' picker's text, so this value is never written back by this form.
    ''' </summary>
    Public Shared theOriginalDate As String
    ''' <summary>
    ''' Start time in hours on a 24-hour clock in half-hour steps, so "1:30 PM" is 13.5. Save sets
    ''' it and returnInsertSQL reads it to choose the first slot column.
    ''' </summary>
    Private t_hour As Double
    ''' <summary>
    ''' Holds the duration label chosen in Save from the stored length. returnInsertSQL compares it
    ''' against the same exact strings, so a label spelled differently in one place reaches no
    ''' branch there and yields empty column text.
    ''' </summary>
    Dim theDuration As String = String.Empty

    ''' <summary>
    ''' Chr(Keys.Escape) is the ESC character, code 27, so only that key closes the form here. The
    ''' form's own KeyPress sees keys typed into its child controls only when the form's KeyPreview
    ''' property is on.
    ''' </summary>
    Public Sub me_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Handles the escape button
        If e.KeyChar = Chr(Keys.Escape) Then
            ' Marking the key handled stops the ESC character from being processed further as a
            ' typed character before the close starts.
            e.Handled = True
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Runs on every close path, including Escape, Cancel and the end of a successful Save.
    ''' </summary>
    Private Sub frmMaintainClients_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' After Dispose this instance cannot be shown again, so the caller needs a new form for
        ' each edit. The shared fields are not reset here, so a later instance still sees the last
        ' reservationID until the caller assigns a new one.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Closes without calling the DAO, so nothing is written unless Save runs.
    ''' </summary>
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmChangeDateReservation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' theOriginalDate must be a date CDate can parse under the current culture.
        ' The picker then opens on the reservation's existing day.
        dateFrom.Value = CDate(theOriginalDate)
        ' Index 0 selects the first item in the start-time list, so the form opens on that time
        ' rather than on the reservation's current start. With an empty list this assignment
        ' throws.
        t_time.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Writes the move through the DAO, always using the shared reservationID: read the stored
    ''' duration, update the date to the picked day, call deleteReservationTime, then add a
    ''' reservationTime row built from the new start and the same length. There is no Try block, so
    ''' an exception from any DAO call leaves the handler before Me.Close. Calls made before the
    ''' failure have already run, and the form stays open.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' A new DAO object is created on each click and nothing from it is kept after the handler
        ' returns.
        Dim rDao As New DAO.Reservations.reservationDAOImpl
        ' Length in hours as returned by the DAO, for example 1.5 for ninety minutes. The exact
        ' equality tests below work because half-hour multiples are exact in a Double.
        Dim minDuration As Double

        ' Holds the complete INSERT statement text passed to addReservationTime, not a date value.
        Dim theDate As String

        ' Collect information that will be used in creating the next reservation
        Dim newY As Integer = CDate(Me.dateFrom.Text).Year
        ' Each part parses the picker's Text again with CDate under the current culture. Only
        ' year, month and day go to the DAO; the time of day comes from t_time instead.
        Dim newM As Integer = CDate(Me.dateFrom.Text).Month
        Dim newD As Integer = CDate(Me.dateFrom.Text).Day

        ' Maps the chosen text to hours by exact string match, so list items must be spelled
        ' exactly as here. For example, "2:30 PM" gives 14.5 and "7:00 AM" gives 7. Matched values
        ' run from 7 to 22.5.
        If t_time.Text = "7:00 AM" Then
            t_hour = 7
        ElseIf t_time.Text = "7:30 AM" Then
            t_hour = 7.5
        ElseIf t_time.Text = "8:00 AM" Then
            t_hour = 8
        ElseIf t_time.Text = "8:30 AM" Then
            t_hour = 8.5
        ElseIf t_time.Text = "9:00 AM" Then
            t_hour = 9
        ElseIf t_time.Text = "9:30 AM" Then
            t_hour = 9.5
        ElseIf t_time.Text = "10:00 AM" Then
            t_hour = 10
        ElseIf t_time.Text = "10:30 AM" Then
            t_hour = 10.5
        ElseIf t_time.Text = "11:00 AM" Then
            t_hour = 11
        ElseIf t_time.Text = "11:30 AM" Then
            t_hour = 11.5
        ElseIf t_time.Text = "12:00 PM" Then
            ' Noon stays 12 and 12:30 PM stays 12.5. From 1:00 PM on, 12 is added to the clock
            ' hour.
            t_hour = 12
        ElseIf t_time.Text = "12:30 PM" Then
            t_hour = 12.5
        ElseIf t_time.Text = "1:00 PM" Then
            ' 1:00 PM becomes 13, which lets later code order afternoon starts after morning ones
            ' with plain numbers.
            t_hour = 13
        ElseIf t_time.Text = "1:30 PM" Then
            t_hour = 13.5
        ElseIf t_time.Text = "2:00 PM" Then
            t_hour = 14
        ElseIf t_time.Text = "2:30 PM" Then
            t_hour = 14.5
        ElseIf t_time.Text = "3:00 PM" Then
            t_hour = 15
        ElseIf t_time.Text = "3:30 PM" Then
            t_hour = 15.5
        ElseIf t_time.Text = "4:00 PM" Then
            t_hour = 16
        ElseIf t_time.Text = "4:30 PM" Then
            t_hour = 16.5
        ElseIf t_time.Text = "5:00 PM" Then
            t_hour = 17
        ElseIf t_time.Text = "5:30 PM" Then
            t_hour = 17.5
        ElseIf t_time.Text = "6:00 PM" Then
            t_hour = 18
        ElseIf t_time.Text = "6:30 PM" Then
            t_hour = 18.5
        ElseIf t_time.Text = "7:00 PM" Then
            t_hour = 19
        ElseIf t_time.Text = "7:30 PM" Then
            t_hour = 19.5
        ElseIf t_time.Text = "8:00 PM" Then
            t_hour = 20
        ElseIf t_time.Text = "8:30 PM" Then
            t_hour = 20.5
        ElseIf t_time.Text = "9:00 PM" Then
            t_hour = 21
        ElseIf t_time.Text = "9:30 PM" Then
            t_hour = 21.5
        ElseIf t_time.Text = "10:00 PM" Then
            t_hour = 22
        ElseIf t_time.Text = "10:30 PM" Then
            ' 22.5 is the latest start mapped here. Any duration from this start runs into the
            ' t_23_half cap in returnInsertSQL, except 30 minutes.
            t_hour = 22.5
        Else
            ' Text outside the list above, such as a time typed into the box, falls back to 7 AM
            ' instead of raising an error.
            t_hour = 7
        End If


        ' Check the duration...
        minDuration = rDao.getReservationDuration(frmChangeDateReservation.reservationID)

        ' Six lengths from 0.5 to 3 hours, in half-hour steps, map to the labels returnInsertSQL
        ' tests. For example, 2.5 gives "2.5 Hours", which later fills five slot columns.
        If minDuration = 0.5 Then
            ' This text must equal the string returnInsertSQL tests. "30 Minutes" selects its
            ' one-column branch.
            theDuration = "30 Minutes"
        ElseIf minDuration = 1 Then
            theDuration = "1 Hour"
        ElseIf minDuration = 1.5 Then
            theDuration = "1.5 Hours"
        ElseIf minDuration = 2 Then
            theDuration = "2 Hours"
        ElseIf minDuration = 2.5 Then
            theDuration = "2.5 Hours"
        ElseIf minDuration = 3 Then
            theDuration = "3 Hours"
        Else
            ' Any other stored length, such as 0.75 or 4, is treated as one hour, so the new row
            ' gets two slot columns, or fewer near the end of the day.
            theDuration = "1 Hour"
        End If

        ' change the reservation date
        rDao.updateReservationBeforeDelete(frmChangeDateReservation.reservationID, newY, newM, newD)

        ' Receives the same ID as the date update before it and the insert after it. The new slot
        ' row is added only after this call returns.
        rDao.deleteReservationTime(frmChangeDateReservation.reservationID)
        ' The fixed head lists reservationID and ends in a comma, and returnInsertSQL supplies the
        ' remaining column names, the closing parenthesis and the values. Example: ID 42 starting
        ' at 9.5 with "1 Hour" gives insert into reservationTime (reservationID,t_9_half, t_10)
        ' values (42, 1,1).
        theDate = "insert into reservationTime (reservationID," & Me.returnInsertSQL(frmChangeDateReservation.reservationID)

        ' Add that time
        rDao.addReservationTime(theDate)


        ' Reached only when every DAO call returned without throwing. Closing then disposes the
        ' form through FormClosing.
        Me.Close()
    End Sub
    ''' <summary>
    ''' Builds the tail of an INSERT from the t_hour and theDuration fields. newID is used only as
    ''' the first value. Column t_N stands for the half hour starting at N:00 and t_N_half for the
    ''' one starting at N:30. Consecutive columns are named from the start slot, one per half hour
    ''' of the duration, and each is given the value 1. The declaration has no As clause, so the
    ''' return is typed Object; the caller joins it with &amp;.
    ''' </summary>
    Function returnInsertSQL(ByVal newID As Integer)
        ' Stays empty when theDuration or t_hour matches no branch, and the empty string is then
        ' returned.
        Dim SQL_NewTime As String = ""


        ' One column. For example, t_hour 15.5 gives "t_15_half) values (ID, 1)", marking only
        ' 3:30 to 4:00 PM.
        If theDuration = "30 Minutes" Then
            ' We need to add 1 for the half hour duration
            If t_hour = 7.0 Then
                ' The text begins with a column name, not a comma, because the caller's head
                ' already ends with "reservationID,".
                SQL_NewTime = "t_7) values (" + CStr(newID) + ", 1)"
            ElseIf t_hour = 7.5 Then
                SQL_NewTime = "t_7_half) values (" + CStr(newID) + ", 1)"
            ElseIf t_hour = 8.0 Then
                SQL_NewTime = "t_8) values (" + CStr(newID) + ", 1)"
            ElseIf t_hour = 8.5 Then
                SQL_NewTime = "t_8_half) values (" + CStr(newID) + ", 1)"
            ElseIf t_hour = 9.0 Then
                SQL_NewTime = "t_9) values (" + CStr(newID) + ", 1)"
            ElseIf t_hour = 9.5 Then
                SQL_NewTime = "t_9_half) values (" + CStr(newID) + ", 1)"
            ElseIf t_hour = 10.0 Then
                SQL_NewTime = "t_10) values (" + CStr(newID) + ", 1)"
            ElseIf t_hour = 10.5 Then
                SQL_NewTime = "t_10_half) values (" + CStr(newID) + ", 1)"
            ElseIf t_hour = 11.0 Then
                SQL_NewTime = "t_11) values (" + CStr(newID) + ", 1)"
            ElseIf t_hour = 11.5 Then
                SQL_NewTime = "t_11_half) values (" + CStr(newID) + ", 1)"
                ' NOON
            ElseIf t_hour = 12.0 Then
                ' Noon maps to t_12 and 12:30 PM to t_12_half. Afternoon columns use 24-hour
                ' numbers, such as t_13 for 1 PM.
                SQL_NewTime = "t_12) values (" + CStr(newID) + ", 1)"
            ElseIf t_hour = 12.5 Then
                SQL_NewTime = "t_12_half) values (" + CStr(newID) + ", 1)"
                ' 1 PM
            ElseIf t_hour = 13.0 Then
                SQL_NewTime = "t_13) values (" + CStr(newID) + ", 1)"
            ElseIf t_hour = 13.5 Then
                SQL_NewTime = "t_13_half) values (" + CStr(newID) + ", 1)"
                ' 2 PM
            ElseIf t_hour = 14.0 Then
                SQL_NewTime = "t_14) values (" + CStr(newID) + ", 1)"
            ElseIf t_hour = 14.5 Then
                SQL_NewTime = "t_14_half) values (" + CStr(newID) + ", 1)"
                ' 3 PM
            ElseIf t_hour = 15.0 Then
                SQL_NewTime = "t_15) values (" + CStr(newID) + ", 1)"
            ElseIf t_hour = 15.5 Then
                SQL_NewTime = "t_15_half) values (" + CStr(newID) + ", 1)"
                ' 4 PM
            ElseIf t_hour = 16.0 Then
                SQL_NewTime = "t_16) values (" + CStr(newID) + ", 1)"
            ElseIf t_hour = 16.5 Then
                SQL_NewTime = "t_16_half) values (" + CStr(newID) + ", 1)"
                ' 5 PM
            ElseIf t_hour = 17.0 Then
                SQL_NewTime = "t_17) values (" + CStr(newID) + ", 1)"
            ElseIf t_hour = 17.5 Then
                SQL_NewTime = "t_17_half) values (" + CStr(newID) + ", 1)"
                ' 6 PM
            ElseIf t_hour = 18.0 Then
                SQL_NewTime = "t_18) values (" + CStr(newID) + ", 1)"
            ElseIf t_hour = 18.5 Then
                SQL_NewTime = "t_18_half) values (" + CStr(newID) + ", 1)"
                ' 7 PM
            ElseIf t_hour = 19.0 Then
                SQL_NewTime = "t_19) values (" + CStr(newID) + ", 1)"
            ElseIf t_hour = 19.5 Then
                SQL_NewTime = "t_19_half) values (" + CStr(newID) + ", 1)"
                ' 8 PM
            ElseIf t_hour = 20.0 Then
                SQL_NewTime = "t_20) values (" + CStr(newID) + ", 1)"
            ElseIf t_hour = 20.5 Then
                SQL_NewTime = "t_20_half) values (" + CStr(newID) + ", 1)"
                ' 9 PM
            ElseIf t_hour = 21.0 Then
                SQL_NewTime = "t_21) values (" + CStr(newID) + ", 1)"
            ElseIf t_hour = 21.5 Then
                SQL_NewTime = "t_21_half) values (" + CStr(newID) + ", 1)"
                ' 10 PM
            ElseIf t_hour = 22.0 Then
                SQL_NewTime = "t_22) values (" + CStr(newID) + ", 1)"
            ElseIf t_hour = 22.5 Then
                SQL_NewTime = "t_22_half) values (" + CStr(newID) + ", 1)"
                ' 11 PM
            ElseIf t_hour = 23.0 Then
                SQL_NewTime = "t_23) values (" + CStr(newID) + ", 1)"
            ElseIf t_hour = 23.5 Then
                SQL_NewTime = "t_23_half) values (" + CStr(newID) + ", 1)"
            End If

        ElseIf theDuration = "1 Hour" Then
            ' We need to add 2 for the 1 hour duration
            If t_hour = 7.0 Then
                ' A whole-hour start pairs t_N with t_N_half, and a half-hour start pairs t_N_half
                ' with t_(N+1). For example, 7.5 gives t_7_half, t_8.
                SQL_NewTime = "t_7, t_7_half) values (" + CStr(newID) + ", 1,1)"
            ElseIf t_hour = 7.5 Then
                SQL_NewTime = "t_7_half, t_8) values (" + CStr(newID) + ", 1,1)"
            ElseIf t_hour = 8.0 Then
                SQL_NewTime = "t_8, t_8_half) values (" + CStr(newID) + ", 1,1)"
            ElseIf t_hour = 8.5 Then
                SQL_NewTime = "t_8_half, t_9) values (" + CStr(newID) + ", 1,1)"
            ElseIf t_hour = 9.0 Then
                SQL_NewTime = "t_9, t_9_half) values (" + CStr(newID) + ", 1,1)"
            ElseIf t_hour = 9.5 Then
                SQL_NewTime = "t_9_half, t_10) values (" + CStr(newID) + ", 1,1)"
            ElseIf t_hour = 10.0 Then
                SQL_NewTime = "t_10, t_10_half) values (" + CStr(newID) + ", 1,1)"
            ElseIf t_hour = 10.5 Then
                SQL_NewTime = "t_10_half, t_11) values (" + CStr(newID) + ", 1,1)"
            ElseIf t_hour = 11.0 Then
                SQL_NewTime = "t_11, t_11_half) values (" + CStr(newID) + ", 1,1)"
            ElseIf t_hour = 11.5 Then
                SQL_NewTime = "t_11_half, t_12) values (" + CStr(newID) + ", 1,1)"
                ' NOON
            ElseIf t_hour = 12.0 Then
                SQL_NewTime = "t_12, t_12_half) values (" + CStr(newID) + ", 1,1)"
            ElseIf t_hour = 12.5 Then
                SQL_NewTime = "t_12_half, t_13) values (" + CStr(newID) + ", 1,1)"
                ' 1 PM
            ElseIf t_hour = 13.0 Then
                SQL_NewTime = "t_13, t_13_half) values (" + CStr(newID) + ", 1,1)"
            ElseIf t_hour = 13.5 Then
                SQL_NewTime = "t_13_half, t_14) values (" + CStr(newID) + ", 1,1)"
                ' 2 PM
            ElseIf t_hour = 14.0 Then
                SQL_NewTime = "t_14, t_14_half) values (" + CStr(newID) + ", 1,1)"
            ElseIf t_hour = 14.5 Then
                SQL_NewTime = "t_14_half, t_15) values (" + CStr(newID) + ", 1,1)"
                ' 3 PM
            ElseIf t_hour = 15.0 Then
                SQL_NewTime = "t_15, t_15_half) values (" + CStr(newID) + ", 1,1)"
            ElseIf t_hour = 15.5 Then
                SQL_NewTime = "t_15_half, t_16) values (" + CStr(newID) + ", 1,1)"
                ' 4 PM
            ElseIf t_hour = 16.0 Then
                SQL_NewTime = "t_16, t_16_half) values (" + CStr(newID) + ", 1,1)"
            ElseIf t_hour = 16.5 Then
                SQL_NewTime = "t_16_half, t_17) values (" + CStr(newID) + ", 1,1)"
                ' 5 PM
            ElseIf t_hour = 17.0 Then
                SQL_NewTime = "t_17, t_17_half) values (" + CStr(newID) + ", 1,1)"
            ElseIf t_hour = 17.5 Then
                SQL_NewTime = "t_17_half, t_18) values (" + CStr(newID) + ", 1,1)"
                ' 6 PM
            ElseIf t_hour = 18.0 Then
                SQL_NewTime = "t_18, t_18_half) values (" + CStr(newID) + ", 1,1)"
            ElseIf t_hour = 18.5 Then
                SQL_NewTime = "t_18_half, t_19) values (" + CStr(newID) + ", 1,1)"
                ' 7 PM
            ElseIf t_hour = 19.0 Then
                SQL_NewTime = "t_19, t_19_half) values (" + CStr(newID) + ", 1,1)"
            ElseIf t_hour = 19.5 Then
                SQL_NewTime = "t_19_half, t_20) values (" + CStr(newID) + ", 1,1)"
                ' 8 PM
            ElseIf t_hour = 20.0 Then
                SQL_NewTime = "t_20, t_20_half) values (" + CStr(newID) + ", 1,1)"
            ElseIf t_hour = 20.5 Then
                SQL_NewTime = "t_20_half, t_21) values (" + CStr(newID) + ", 1,1)"
                ' 9 PM
            ElseIf t_hour = 21.0 Then
                SQL_NewTime = "t_21, t_21_half) values (" + CStr(newID) + ", 1,1)"
            ElseIf t_hour = 21.5 Then
                SQL_NewTime = "t_21_half, t_22) values (" + CStr(newID) + ", 1,1)"
                ' 10 PM
            ElseIf t_hour = 22.0 Then
                SQL_NewTime = "t_22, t_22_half) values (" + CStr(newID) + ", 1,1)"
            ElseIf t_hour = 22.5 Then
                SQL_NewTime = "t_22_half,t_23) values (" + CStr(newID) + ", 1,1)"
                ' 11 PM
            ElseIf t_hour = 23.0 Then
                ' The count of values after newID must equal the column count. This branch has two
                ' of each.
                SQL_NewTime = "t_23, t_23_half) values (" + CStr(newID) + ", 1, 1)"
            ElseIf t_hour = 23.5 Then
                ' At 23.5 only t_23_half remains, so a one-hour booking is written as a single
                ' slot column.
                SQL_NewTime = "t_23_half) values (" + CStr(newID) + ", 1)"
            End If
        ElseIf theDuration = "1.5 Hours" Then
            ' Three columns. For example, 12.5 gives t_12_half, t_13, t_13_half, covering 12:30 PM
            ' to 2:00 PM.
            If t_hour = 7.0 Then
                SQL_NewTime = "t_7, t_7_half, t_8) values (" + CStr(newID) + ", 1,1,1)"
            ElseIf t_hour = 7.5 Then
                SQL_NewTime = "t_7_half, t_8, t_8_half) values (" + CStr(newID) + ", 1,1,1)"
            ElseIf t_hour = 8.0 Then
                SQL_NewTime = "t_8, t_8_half, t_9) values (" + CStr(newID) + ", 1,1,1)"
            ElseIf t_hour = 8.5 Then
                SQL_NewTime = "t_8_half, t_9, t_9_half) values (" + CStr(newID) + ", 1,1,1)"
            ElseIf t_hour = 9.0 Then
                SQL_NewTime = "t_9, t_9_half, t_10) values (" + CStr(newID) + ", 1,1,1)"
            ElseIf t_hour = 9.5 Then
                SQL_NewTime = "t_9_half, t_10, t_10_half) values (" + CStr(newID) + ", 1,1,1)"
            ElseIf t_hour = 10.0 Then
                SQL_NewTime = "t_10, t_10_half, t_11) values (" + CStr(newID) + ", 1,1,1)"
            ElseIf t_hour = 10.5 Then
                SQL_NewTime = "t_10_half, t_11, t_11_half) values (" + CStr(newID) + ", 1,1,1)"
            ElseIf t_hour = 11.0 Then
                SQL_NewTime = "t_11, t_11_half, t_12) values (" + CStr(newID) + ", 1,1,1)"
            ElseIf t_hour = 11.5 Then
                SQL_NewTime = "t_11_half, t_12, t_12_half) values (" + CStr(newID) + ", 1,1,1)"
                ' NOON
            ElseIf t_hour = 12.0 Then
                SQL_NewTime = "t_12, t_12_half, t_13) values (" + CStr(newID) + ", 1,1,1)"
            ElseIf t_hour = 12.5 Then
                SQL_NewTime = "t_12_half, t_13, t_13_half) values (" + CStr(newID) + ", 1,1,1)"
                ' 1 PM
            ElseIf t_hour = 13.0 Then
                SQL_NewTime = "t_13, t_13_half, t_14) values (" + CStr(newID) + ", 1,1,1)"
            ElseIf t_hour = 13.5 Then
                SQL_NewTime = "t_13_half, t_14, t_14_half) values (" + CStr(newID) + ", 1,1,1)"
                ' 2 PM
            ElseIf t_hour = 14.0 Then
                SQL_NewTime = "t_14, t_14_half, t_15) values (" + CStr(newID) + ", 1,1,1)"
            ElseIf t_hour = 14.5 Then
                SQL_NewTime = "t_14_half, t_15, t_15_half) values (" + CStr(newID) + ", 1,1,1)"
                ' 3 PM
            ElseIf t_hour = 15.0 Then
                SQL_NewTime = "t_15, t_15_half, t_16) values (" + CStr(newID) + ", 1,1,1)"
            ElseIf t_hour = 15.5 Then
                SQL_NewTime = "t_15_half, t_16, t_16_half) values (" + CStr(newID) + ", 1,1,1)"
                ' 4 PM
            ElseIf t_hour = 16.0 Then
                SQL_NewTime = "t_16, t_16_half, t_17) values (" + CStr(newID) + ", 1,1,1)"
            ElseIf t_hour = 16.5 Then
                SQL_NewTime = "t_16_half, t_17, t_17_half) values (" + CStr(newID) + ", 1,1,1)"
                ' 5 PM
            ElseIf t_hour = 17.0 Then
                SQL_NewTime = "t_17, t_17_half, t_18) values (" + CStr(newID) + ", 1,1,1)"
            ElseIf t_hour = 17.5 Then
                SQL_NewTime = "t_17_half, t_18, t_18_half) values (" + CStr(newID) + ", 1,1,1)"
                ' 6 PM
            ElseIf t_hour = 18.0 Then
                SQL_NewTime = "t_18, t_18_half, t_19) values (" + CStr(newID) + ", 1,1,1)"
            ElseIf t_hour = 18.5 Then
                SQL_NewTime = "t_18_half, t_19, t_19_half) values (" + CStr(newID) + ", 1,1,1)"
                ' 7 PM
            ElseIf t_hour = 19.0 Then
                SQL_NewTime = "t_19, t_19_half, t_20) values (" + CStr(newID) + ", 1,1,1)"
            ElseIf t_hour = 19.5 Then
                SQL_NewTime = "t_19_half, t_20, t_20_half) values (" + CStr(newID) + ", 1,1,1)"
                ' 8 PM
            ElseIf t_hour = 20.0 Then
                SQL_NewTime = "t_20, t_20_half, t_21) values (" + CStr(newID) + ", 1,1,1)"
            ElseIf t_hour = 20.5 Then
                SQL_NewTime = "t_20_half, t_21, t_21_half) values (" + CStr(newID) + ", 1,1,1)"
                ' 9 PM
            ElseIf t_hour = 21.0 Then
                SQL_NewTime = "t_21, t_21_half, t_22) values (" + CStr(newID) + ", 1,1,1)"
            ElseIf t_hour = 21.5 Then
                SQL_NewTime = "t_21_half, t_22, t_22_half) values (" + CStr(newID) + ", 1,1,1)"
                ' 10 PM
            ElseIf t_hour = 22.0 Then
                SQL_NewTime = "t_22, t_22_half, t_23) values (" + CStr(newID) + ", 1,1,1)"
            ElseIf t_hour = 22.5 Then
                SQL_NewTime = "t_22_half,t_23, t_23_half) values (" + CStr(newID) + ", 1,1,1)"
                ' 11 PM
            ElseIf t_hour = 23.0 Then
                ' The column list stops at t_23_half, so a 1.5-hour booking starting at 23.0 is
                ' written with two columns instead of three.
                SQL_NewTime = "t_23, t_23_half) values (" + CStr(newID) + ", 1, 1)"
            ElseIf t_hour = 23.5 Then
                SQL_NewTime = "t_23_half) values (" + CStr(newID) + ", 1)"
            End If
        ElseIf theDuration = "2 Hours" Then
            ' Four columns, one per half hour. For example, 16.0 gives t_16, t_16_half, t_17,
            ' t_17_half, ending at 6:00 PM.
            If t_hour = 7.0 Then
                SQL_NewTime = "t_7, t_7_half, t_8, t_8_half) values (" + CStr(newID) + ", 1,1,1,1)"
            ElseIf t_hour = 7.5 Then
                SQL_NewTime = "t_7_half, t_8, t_8_half, t_9) values (" + CStr(newID) + ", 1,1,1,1)"
            ElseIf t_hour = 8.0 Then
                SQL_NewTime = "t_8, t_8_half, t_9, t_9_half) values (" + CStr(newID) + ", 1,1,1,1)"
            ElseIf t_hour = 8.5 Then
                SQL_NewTime = "t_8_half, t_9, t_9_half, t_10) values (" + CStr(newID) + ", 1,1,1,1)"
            ElseIf t_hour = 9.0 Then
                SQL_NewTime = "t_9, t_9_half, t_10, t_10_half) values (" + CStr(newID) + ", 1,1,1,1)"
            ElseIf t_hour = 9.5 Then
                SQL_NewTime = "t_9_half, t_10, t_10_half, t_11) values (" + CStr(newID) + ", 1,1,1,1)"
            ElseIf t_hour = 10.0 Then
                SQL_NewTime = "t_10, t_10_half, t_11, t_11_half) values (" + CStr(newID) + ", 1,1,1,1)"
            ElseIf t_hour = 10.5 Then
                SQL_NewTime = "t_10_half, t_11, t_11_half, t_12) values (" + CStr(newID) + ", 1,1,1,1)"
            ElseIf t_hour = 11.0 Then
                SQL_NewTime = "t_11, t_11_half, t_12, t_12_half) values (" + CStr(newID) + ", 1,1,1,1)"
            ElseIf t_hour = 11.5 Then
                SQL_NewTime = "t_11_half, t_12, t_12_half, t_13) values (" + CStr(newID) + ", 1,1,1,1)"
                ' NOON
            ElseIf t_hour = 12.0 Then
                SQL_NewTime = "t_12, t_12_half, t_13, t_13_half) values (" + CStr(newID) + ", 1,1,1,1)"
            ElseIf t_hour = 12.5 Then
                SQL_NewTime = "t_12_half, t_13, t_13_half, t_14) values (" + CStr(newID) + ", 1,1,1,1)"
                ' 1 PM
            ElseIf t_hour = 13.0 Then
                SQL_NewTime = "t_13, t_13_half, t_14, t_14_half) values (" + CStr(newID) + ", 1,1,1,1)"
            ElseIf t_hour = 13.5 Then
                SQL_NewTime = "t_13_half, t_14, t_14_half, t_15) values (" + CStr(newID) + ", 1,1,1,1)"
                ' 2 PM
            ElseIf t_hour = 14.0 Then
                SQL_NewTime = "t_14, t_14_half, t_15, t_15_half) values (" + CStr(newID) + ", 1,1,1,1)"
            ElseIf t_hour = 14.5 Then
                SQL_NewTime = "t_14_half, t_15, t_15_half, t_16) values (" + CStr(newID) + ", 1,1,1,1)"
                ' 3 PM
            ElseIf t_hour = 15.0 Then
                SQL_NewTime = "t_15, t_15_half, t_16, t_16_half) values (" + CStr(newID) + ", 1,1,1,1)"
            ElseIf t_hour = 15.5 Then
                SQL_NewTime = "t_15_half, t_16, t_16_half, t_17) values (" + CStr(newID) + ", 1,1,1,1)"
                ' 4 PM
            ElseIf t_hour = 16.0 Then
                SQL_NewTime = "t_16, t_16_half, t_17, t_17_half) values (" + CStr(newID) + ", 1,1,1,1)"
            ElseIf t_hour = 16.5 Then
                SQL_NewTime = "t_16_half, t_17, t_17_half, t_18) values (" + CStr(newID) + ", 1,1,1,1)"
                ' 5 PM
            ElseIf t_hour = 17.0 Then
                SQL_NewTime = "t_17, t_17_half, t_18, t_18_half) values (" + CStr(newID) + ", 1,1,1,1)"
            ElseIf t_hour = 17.5 Then
                SQL_NewTime = "t_17_half, t_18, t_18_half, t_19) values (" + CStr(newID) + ", 1,1,1,1)"
                ' 6 PM
            ElseIf t_hour = 18.0 Then
                SQL_NewTime = "t_18, t_18_half, t_19, t_19_half) values (" + CStr(newID) + ", 1,1,1,1)"
            ElseIf t_hour = 18.5 Then
                SQL_NewTime = "t_18_half, t_19, t_19_half, t_20) values (" + CStr(newID) + ", 1,1,1,1)"
                ' 7 PM
            ElseIf t_hour = 19.0 Then
                SQL_NewTime = "t_19, t_19_half, t_20, t_20_half) values (" + CStr(newID) + ", 1,1,1,1)"
            ElseIf t_hour = 19.5 Then
                SQL_NewTime = "t_19_half, t_20, t_20_half, t_21) values (" + CStr(newID) + ", 1,1,1,1)"
                ' 8 PM
            ElseIf t_hour = 20.0 Then
                SQL_NewTime = "t_20, t_20_half, t_21, t_21_half) values (" + CStr(newID) + ", 1,1,1,1)"
            ElseIf t_hour = 20.5 Then
                SQL_NewTime = "t_20_half, t_21, t_21_half, t_22) values (" + CStr(newID) + ", 1,1,1,1)"
                ' 9 PM
            ElseIf t_hour = 21.0 Then
                SQL_NewTime = "t_21, t_21_half, t_22, t_22_half) values (" + CStr(newID) + ", 1,1,1,1)"
            ElseIf t_hour = 21.5 Then
                SQL_NewTime = "t_21_half, t_22, t_22_half, t_23) values (" + CStr(newID) + ", 1,1,1,1)"
                ' 10 PM
            ElseIf t_hour = 22.0 Then
                SQL_NewTime = "t_22, t_22_half, t_23, t_23_half) values (" + CStr(newID) + ", 1,1,1,1)"
            ElseIf t_hour = 22.5 Then
                ' From 22.5 the list stops at t_23_half, so three columns are written instead of
                ' four, and the values list shrinks to match.
                SQL_NewTime = "t_22_half,t_23, t_23_half) values (" + CStr(newID) + ", 1,1,1)"
                ' 11 PM
            ElseIf t_hour = 23.0 Then
                SQL_NewTime = "t_23, t_23_half) values (" + CStr(newID) + ", 1, 1)"
            ElseIf t_hour = 23.5 Then
                SQL_NewTime = "t_23_half) values (" + CStr(newID) + ", 1)"
            End If
        ElseIf theDuration = "2.5 Hours" Then
            ' Five columns. For example, 10.5 gives t_10_half, t_11, t_11_half, t_12, t_12_half,
            ' covering 10:30 AM to 1:00 PM.
            If t_hour = 7.0 Then
                SQL_NewTime = "t_7, t_7_half, t_8, t_8_half, t_9) values (" + CStr(newID) + ", 1,1,1,1,1)"
            ElseIf t_hour = 7.5 Then
                SQL_NewTime = "t_7_half, t_8, t_8_half, t_9, t_9_half) values (" + CStr(newID) + ", 1,1,1,1,1)"
            ElseIf t_hour = 8.0 Then
                SQL_NewTime = "t_8, t_8_half, t_9, t_9_half, t_10) values (" + CStr(newID) + ", 1,1,1,1,1)"
            ElseIf t_hour = 8.5 Then
                SQL_NewTime = "t_8_half, t_9, t_9_half, t_10, t_10_half) values (" + CStr(newID) + ", 1,1,1,1,1)"
            ElseIf t_hour = 9.0 Then
                SQL_NewTime = "t_9, t_9_half, t_10, t_10_half, t_11) values (" + CStr(newID) + ", 1,1,1,1,1)"
            ElseIf t_hour = 9.5 Then
                SQL_NewTime = "t_9_half, t_10, t_10_half, t_11, t_11_half) values (" + CStr(newID) + ", 1,1,1,1,1)"
            ElseIf t_hour = 10.0 Then
                SQL_NewTime = "t_10, t_10_half, t_11, t_11_half, t_12) values (" + CStr(newID) + ", 1,1,1,1,1)"
            ElseIf t_hour = 10.5 Then
                SQL_NewTime = "t_10_half, t_11, t_11_half, t_12, t_12_half) values (" + CStr(newID) + ", 1,1,1,1,1)"
            ElseIf t_hour = 11.0 Then
                SQL_NewTime = "t_11, t_11_half, t_12, t_12_half, t_13) values (" + CStr(newID) + ", 1,1,1,1,1)"
            ElseIf t_hour = 11.5 Then
                SQL_NewTime = "t_11_half, t_12, t_12_half, t_13, t_13_half) values (" + CStr(newID) + ", 1,1,1,1,1)"
                ' NOON
            ElseIf t_hour = 12.0 Then
                SQL_NewTime = "t_12, t_12_half, t_13, t_13_half, t_14) values (" + CStr(newID) + ", 1,1,1,1,1)"
            ElseIf t_hour = 12.5 Then
                SQL_NewTime = "t_12_half, t_13, t_13_half, t_14, t_14_half) values (" + CStr(newID) + ", 1,1,1,1,1)"
                ' 1 PM
            ElseIf t_hour = 13.0 Then
                SQL_NewTime = "t_13, t_13_half, t_14, t_14_half, t_15) values (" + CStr(newID) + ", 1,1,1,1,1)"
            ElseIf t_hour = 13.5 Then
                SQL_NewTime = "t_13_half, t_14, t_14_half, t_15, t_15_half) values (" + CStr(newID) + ", 1,1,1,1,1)"
                ' 2 PM
            ElseIf t_hour = 14.0 Then
                SQL_NewTime = "t_14, t_14_half, t_15, t_15_half, t_16) values (" + CStr(newID) + ", 1,1,1,1,1)"
            ElseIf t_hour = 14.5 Then
                SQL_NewTime = "t_14_half, t_15, t_15_half, t_16, t_16_half) values (" + CStr(newID) + ", 1,1,1,1,1)"
                ' 3 PM
            ElseIf t_hour = 15.0 Then
                SQL_NewTime = "t_15, t_15_half, t_16, t_16_half, t_17) values (" + CStr(newID) + ", 1,1,1,1,1)"
            ElseIf t_hour = 15.5 Then
                SQL_NewTime = "t_15_half, t_16, t_16_half, t_17, t_17_half) values (" + CStr(newID) + ", 1,1,1,1,1)"
                ' 4 PM
            ElseIf t_hour = 16.0 Then
                SQL_NewTime = "t_16, t_16_half, t_17, t_17_half, t_18) values (" + CStr(newID) + ", 1,1,1,1,1)"
            ElseIf t_hour = 16.5 Then
                SQL_NewTime = "t_16_half, t_17, t_17_half, t_18, t_18_half) values (" + CStr(newID) + ", 1,1,1,1,1)"
                ' 5 PM
            ElseIf t_hour = 17.0 Then
                SQL_NewTime = "t_17, t_17_half, t_18, t_18_half, t_19) values (" + CStr(newID) + ", 1,1,1,1,1)"
            ElseIf t_hour = 17.5 Then
                SQL_NewTime = "t_17_half, t_18, t_18_half, t_19, t_19_half) values (" + CStr(newID) + ", 1,1,1,1,1)"
                ' 6 PM
            ElseIf t_hour = 18.0 Then
                SQL_NewTime = "t_18, t_18_half, t_19, t_19_half, t_20) values (" + CStr(newID) + ", 1,1,1,1,1)"
            ElseIf t_hour = 18.5 Then
                SQL_NewTime = "t_18_half, t_19, t_19_half, t_20, t_20_half) values (" + CStr(newID) + ", 1,1,1,1,1)"
                ' 7 PM
            ElseIf t_hour = 19.0 Then
                SQL_NewTime = "t_19, t_19_half, t_20, t_20_half, t_21) values (" + CStr(newID) + ", 1,1,1,1,1)"
            ElseIf t_hour = 19.5 Then
                SQL_NewTime = "t_19_half, t_20, t_20_half, t_21, t_21_half) values (" + CStr(newID) + ", 1,1,1,1,1)"
                ' 8 PM
            ElseIf t_hour = 20.0 Then
                SQL_NewTime = "t_20, t_20_half, t_21, t_21_half, t_22) values (" + CStr(newID) + ", 1,1,1,1,1)"
            ElseIf t_hour = 20.5 Then
                SQL_NewTime = "t_20_half, t_21, t_21_half, t_22, t_22_half) values (" + CStr(newID) + ", 1,1,1,1,1)"
                ' 9 PM
            ElseIf t_hour = 21.0 Then
                SQL_NewTime = "t_21, t_21_half, t_22, t_22_half, t_23) values (" + CStr(newID) + ", 1,1,1,1,1)"
            ElseIf t_hour = 21.5 Then
                SQL_NewTime = "t_21_half, t_22, t_22_half, t_23, t_23_half) values (" + CStr(newID) + ", 1,1,1,1,1)"
                ' 10 PM
            ElseIf t_hour = 22.0 Then
                ' From 22.0 on, the cap at t_23_half leaves fewer than five columns: four at 22.0,
                ' three at 22.5, two at 23.0 and one at 23.5.
                SQL_NewTime = "t_22, t_22_half, t_23, t_23_half) values (" + CStr(newID) + ", 1,1,1,1)"
            ElseIf t_hour = 22.5 Then
                SQL_NewTime = "t_22_half, t_23, t_23_half) values (" + CStr(newID) + ", 1,1,1)"
                ' 11 PM
            ElseIf t_hour = 23.0 Then
                SQL_NewTime = "t_23, t_23_half) values (" + CStr(newID) + ", 1,1)"
            ElseIf t_hour = 23.5 Then
                ' At 23.5 every duration branch returns the same single t_23_half column with one
                ' value.
                SQL_NewTime = "t_23_half) values (" + CStr(newID) + ", 1)"
            End If
        ElseIf theDuration = "3 Hours" Then
            ' Six columns. For example, 18.0 gives t_18 through t_20_half, covering 6:00 PM to
            ' 9:00 PM.
            If t_hour = 7.0 Then
                SQL_NewTime = "t_7, t_7_half, t_8, t_8_half, t_9, t_9_half) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
            ElseIf t_hour = 7.5 Then
                SQL_NewTime = "t_7_half, t_8, t_8_half, t_9, t_9_half, t_10) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
            ElseIf t_hour = 8.0 Then
                SQL_NewTime = "t_8, t_8_half, t_9, t_9_half, t_10, t_10_half) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
            ElseIf t_hour = 8.5 Then
                SQL_NewTime = "t_8_half, t_9, t_9_half, t_10, t_10_half, t_11) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
            ElseIf t_hour = 9.0 Then
                SQL_NewTime = "t_9, t_9_half, t_10, t_10_half, t_11, t_11_half) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
            ElseIf t_hour = 9.5 Then
                SQL_NewTime = "t_9_half, t_10, t_10_half, t_11, t_11_half, t_12) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
            ElseIf t_hour = 10.0 Then
                SQL_NewTime = "t_10, t_10_half, t_11, t_11_half, t_12, t_12_half) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
            ElseIf t_hour = 10.5 Then
                SQL_NewTime = "t_10_half, t_11, t_11_half, t_12, t_12_half, t_13) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
            ElseIf t_hour = 11.0 Then
                SQL_NewTime = "t_11, t_11_half, t_12, t_12_half, t_13, t_13_half) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
            ElseIf t_hour = 11.5 Then
                SQL_NewTime = "t_11_half, t_12, t_12_half, t_13, t_13_half, t_14) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
                ' NOON
            ElseIf t_hour = 12.0 Then
                SQL_NewTime = "t_12, t_12_half, t_13, t_13_half, t_14, t_14_half) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
            ElseIf t_hour = 12.5 Then
                SQL_NewTime = "t_12_half, t_13, t_13_half, t_14, t_14_half, t_15) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
                ' 1 PM
            ElseIf t_hour = 13.0 Then
                SQL_NewTime = "t_13, t_13_half, t_14, t_14_half, t_15, t_15_half) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
            ElseIf t_hour = 13.5 Then
                SQL_NewTime = "t_13_half, t_14, t_14_half, t_15, t_15_half, t_16) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
                ' 2 PM
            ElseIf t_hour = 14.0 Then
                SQL_NewTime = "t_14, t_14_half, t_15, t_15_half, t_16, t_16_half) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
            ElseIf t_hour = 14.5 Then
                SQL_NewTime = "t_14_half, t_15, t_15_half, t_16, t_16_half, t_17) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
                ' 3 PM
            ElseIf t_hour = 15.0 Then
                SQL_NewTime = "t_15, t_15_half, t_16, t_16_half, t_17, t_17_half) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
            ElseIf t_hour = 15.5 Then
                SQL_NewTime = "t_15_half, t_16, t_16_half, t_17, t_17_half, t_18) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
                ' 4 PM
            ElseIf t_hour = 16.0 Then
                SQL_NewTime = "t_16, t_16_half, t_17, t_17_half, t_18, t_18_half) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
            ElseIf t_hour = 16.5 Then
                SQL_NewTime = "t_16_half, t_17, t_17_half, t_18, t_18_half, t_19) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
                ' 5 PM
            ElseIf t_hour = 17.0 Then
                SQL_NewTime = "t_17, t_17_half, t_18, t_18_half, t_19, t_19_half) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
            ElseIf t_hour = 17.5 Then
                SQL_NewTime = "t_17_half, t_18, t_18_half, t_19, t_19_half, t_20) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
                ' 6 PM
            ElseIf t_hour = 18.0 Then
                SQL_NewTime = "t_18, t_18_half, t_19, t_19_half, t_20, t_20_half) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
            ElseIf t_hour = 18.5 Then
                SQL_NewTime = "t_18_half, t_19, t_19_half, t_20, t_20_half, t_21) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
                ' 7 PM
            ElseIf t_hour = 19.0 Then
                SQL_NewTime = "t_19, t_19_half, t_20, t_20_half, t_21, t_21_half) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
            ElseIf t_hour = 19.5 Then
                SQL_NewTime = "t_19_half, t_20, t_20_half, t_21, t_21_half, t_22) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
                ' 8 PM
            ElseIf t_hour = 20.0 Then
                SQL_NewTime = "t_20, t_20_half, t_21, t_21_half, t_22, t_22_half) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
            ElseIf t_hour = 20.5 Then
                SQL_NewTime = "t_20_half, t_21, t_21_half, t_22, t_22_half, t_23) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
                ' 9 PM
            ElseIf t_hour = 21.0 Then
                SQL_NewTime = "t_21, t_21_half, t_22, t_22_half, t_23, t_23_half) values (" + CStr(newID) + ", 1,1,1,1,1,1)"
            ElseIf t_hour = 21.5 Then
                ' From 21.5 the six half hours would pass t_23_half, so the list is cut to five
                ' columns here, then four, three, two and one for the later starts.
                SQL_NewTime = "t_21_half, t_22, t_22_half, t_23, t_23_half) values (" + CStr(newID) + ", 1,1,1,1,1)"
                ' 10 PM
            ElseIf t_hour = 22.0 Then
                SQL_NewTime = "t_22, t_22_half, t_23, t_23_half) values (" + CStr(newID) + ", 1,1,1,1)"
            ElseIf t_hour = 22.5 Then
                SQL_NewTime = "t_22_half, t_23, t_23_half) values (" + CStr(newID) + ", 1,1,1)"
                ' 11 PM
            ElseIf t_hour = 23.0 Then
                ' At 23.0 every duration of one hour or more writes the same two columns, t_23 and
                ' t_23_half.
                SQL_NewTime = "t_23, t_23_half) values (" + CStr(newID) + ", 1,1)"
            ElseIf t_hour = 23.5 Then
                SQL_NewTime = "t_23_half) values (" + CStr(newID) + ", 1)"
            End If
        End If

        ' Returns only the part after "reservationID,". On its own this is not a complete
        ' statement, and btnSave prepends the INSERT head.
        Return SQL_NewTime
    End Function
End Class
