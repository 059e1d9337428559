' Drives a weekly roster screen: it labels a Monday-to-Sunday week, highlights one of five level
' buttons and resets a grid of day buttons before createInnerButtons runs. Two form fields carry
' the state. startDate is a day offset from today that the Next and Previous buttons move by
' seven, and levelSelected is a level from 1 to 5 set on load and by btn_1 to btn_5. Every one of
' those events ends in doMain, which clears dates, highlights, level-button visibility and the day
' buttons in that order, and only then calls createInnerButtons.
Imports System.Data.SqlClient

Imports System.Math
Imports System.Drawing.Printing
Imports System.Xml.Serialization
Imports Microsoft.Office.Interop

Partial Public Class frmRoster
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Escape closes the form from any key press that reaches it. Handled is set before Close so
    ''' the character is not processed further.
    ''' </summary>
    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Dispose is called as soon as closing starts, so the instance is released however the close
    ''' begins: Escape, btnClose or the window frame.
    ''' </summary>
    Private Sub frmMaintainClients_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dispose()
    End Sub

    Private Sub frmRoster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure while loading the icon is swallowed by the empty Catch, which leaves the
        ' default icon and lets the load go on to build the roster.
        Try
            Dim theMainFunctions As New Common.mainFunctions
            Me.Icon = theMainFunctions.doReturnIconForBackOffice
        Catch ex As Exception

        End Try

        ' Each opening starts on level 1. startDate is not reset here, so the week shown comes
        ' from whatever offset the field already holds.
        levelSelected = 1
        doMain()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Each level button only records its number and redraws everything through doMain. The
    ''' highlight colour then follows from levelSelected inside doClearMain.
    ''' </summary>
    Private Sub btn_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_1.Click
        levelSelected = 1
        doMain()
    End Sub

    Private Sub btn_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_2.Click
        levelSelected = 2
        doMain()
    End Sub

    Private Sub btn_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_3.Click
        levelSelected = 3
        doMain()
    End Sub

    Private Sub btn_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_4.Click
        levelSelected = 4
        doMain()
    End Sub

    Private Sub btn_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_5.Click
        levelSelected = 5
        doMain()
    End Sub

    ''' <summary>
    ''' startDate counts days from today, so adding 7 moves the shown week forward by one.
    ''' levelSelected is untouched, so the same level stays selected.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        startDate = startDate + 7
        doMain()
    End Sub

    ''' <summary>
    ''' Mirror of btnNext. A startDate of -7 makes doClearDates work from a date one week before
    ''' today.
    ''' </summary>
    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        startDate = startDate - 7
        doMain()
    End Sub

    ''' <summary>
    ''' Order matters: every clearing step runs before createInnerButtons, so that call starts from
    ''' hidden, blank buttons and labels rather than from the previous week or level.
    ''' </summary>
    Sub doMain()
        doClearDates()
        doClearMain()
        ' Passing 0 leaves only btn_1 visible. btn_2 to btn_5 appear again only if a later call
        ' passes a larger count.
        doClearLevelButtons(0)
        doClearSubButtons()
        createInnerButtons()

    End Sub

    ''' <summary>
    ''' Only writes the week labels. The week shown is the Monday-to-Sunday span containing today
    ''' shifted by startDate days.
    ''' </summary>
    Sub doClearDates()
        Dim dow1 As Integer
        Dim startDay As Date
        Dim theDateSelected As Date = Date.Today.AddDays(startDate)

        ' DayOfWeek numbers Sunday as 0, so adding 6 and taking the remainder by 7 counts days
        ' since Monday. For a Wednesday, dow1 is 2 and the week starts two days earlier.
        dow1 = (theDateSelected.DayOfWeek + 6) Mod 7

        ' Worked example: if today shifted by startDate falls on a Sunday, dow1 is 6, so startDay
        ' is the Monday six days earlier and the span still ends on that Sunday.
        startDay = theDateSelected.AddDays(-dow1)

        ' Only day numbers and culture-formatted month abbreviations are shown. A week starting on
        ' day 29 of a 31-day month ends on day 4, and each end is labelled with its own month.
        lblDate.Text = startDay.Day & " " & startDay.ToString("MMM") & " ~ " & startDay.AddDays(6).Day & " " & startDay.AddDays(6).ToString("MMM")
        ' Weekday names are fixed text in Monday-first order, which matches startDay being a
        ' Monday. The parenthesised concatenation is already a String, so ToString changes
        ' nothing.
        lblDate_1.Text = ("MON - " & startDay.Day).ToString
        lblDate_2.Text = ("TUE - " & startDay.AddDays(1).Day).ToString
        lblDate_3.Text = ("WED - " & startDay.AddDays(2).Day).ToString
        lblDate_4.Text = ("THU - " & startDay.AddDays(3).Day).ToString
        lblDate_5.Text = ("FRI - " & startDay.AddDays(4).Day).ToString
        lblDate_6.Text = ("SAT - " & startDay.AddDays(5).Day).ToString
        lblDate_7.Text = ("SUN - " & startDay.AddDays(6).Day).ToString

    End Sub

    ''' <summary>
    ''' Resets the main grid. The selected level button turns blue (0, 173, 238) and the other four
    ''' turn dark grey (64, 64, 64).
    ''' </summary>
    Sub doClearMain()
        ' A levelSelected outside 1 to 5 matches no branch and leaves all five colours as they
        ' were.
        If levelSelected = 1 Then
            btn_1.BackColor = Color.FromArgb(0, 173, 238)
            btn_2.BackColor = Color.FromArgb(64, 64, 64)
            btn_3.BackColor = Color.FromArgb(64, 64, 64)
            btn_4.BackColor = Color.FromArgb(64, 64, 64)
            btn_5.BackColor = Color.FromArgb(64, 64, 64)
        ElseIf levelSelected = 2 Then
            btn_2.BackColor = Color.FromArgb(0, 173, 238)
            btn_1.BackColor = Color.FromArgb(64, 64, 64)
            btn_3.BackColor = Color.FromArgb(64, 64, 64)
            btn_4.BackColor = Color.FromArgb(64, 64, 64)
            btn_5.BackColor = Color.FromArgb(64, 64, 64)
        ElseIf levelSelected = 3 Then
            btn_3.BackColor = Color.FromArgb(0, 173, 238)
            btn_1.BackColor = Color.FromArgb(64, 64, 64)
            btn_2.BackColor = Color.FromArgb(64, 64, 64)
            btn_4.BackColor = Color.FromArgb(64, 64, 64)
            btn_5.BackColor = Color.FromArgb(64, 64, 64)
        ElseIf levelSelected = 4 Then
            btn_4.BackColor = Color.FromArgb(0, 173, 238)
            btn_1.BackColor = Color.FromArgb(64, 64, 64)
            btn_2.BackColor = Color.FromArgb(64, 64, 64)
            btn_3.BackColor = Color.FromArgb(64, 64, 64)
            btn_5.BackColor = Color.FromArgb(64, 64, 64)
        ElseIf levelSelected = 5 Then
            btn_5.BackColor = Color.FromArgb(0, 173, 238)
            btn_1.BackColor = Color.FromArgb(64, 64, 64)
            btn_2.BackColor = Color.FromArgb(64, 64, 64)
            btn_3.BackColor = Color.FromArgb(64, 64, 64)
            btn_4.BackColor = Color.FromArgb(64, 64, 64)
        End If

        ' All ten table buttons are hidden and their ten titles blanked. Nothing in this method
        ' shows them again.
        btnTable_1.Visible = False
        btnTable_2.Visible = False
        btnTable_3.Visible = False
        btnTable_4.Visible = False
        btnTable_5.Visible = False
        btnTable_6.Visible = False
        btnTable_7.Visible = False
        btnTable_8.Visible = False
        btnTable_9.Visible = False
        btnTable_10.Visible = False

        lblTitle_1.Text = ""
        lblTitle_2.Text = ""
        lblTitle_3.Text = ""
        lblTitle_4.Text = ""
        lblTitle_5.Text = ""
        lblTitle_6.Text = ""
        lblTitle_7.Text = ""
        lblTitle_8.Text = ""
        lblTitle_9.Text = ""
        lblTitle_10.Text = ""

        ' Only seven total labels exist, and they are cleared along with the titles.
        lbl_total_1.Text = ""
        lbl_total_2.Text = ""
        lbl_total_3.Text = ""
        lbl_total_4.Text = ""
        lbl_total_5.Text = ""
        lbl_total_6.Text = ""
        lbl_total_7.Text = ""


    End Sub

    ''' <summary>
    ''' Shows one level button for each block of ten in theCount, and btn_1 stays visible in every
    ''' branch.
    ''' </summary>
    Sub doClearLevelButtons(theCount As Integer)

        ' The ranges are: 0 to 10 shows one button, 11 to 20 two, 21 to 30 three and 31 to 40
        ' four. For a theCount of 25, the third branch shows btn_1 to btn_3.
        If theCount >= 0 And theCount <= 10 Then
            btn_1.Visible = True
            btn_2.Visible = False
            btn_3.Visible = False
            btn_4.Visible = False
            btn_5.Visible = False

        ElseIf theCount > 10 And theCount <= 20 Then
            btn_1.Visible = True
            btn_2.Visible = True
            btn_3.Visible = False
            btn_4.Visible = False
            btn_5.Visible = False
        ElseIf theCount > 20 And theCount <= 30 Then
            btn_1.Visible = True
            btn_2.Visible = True
            btn_3.Visible = True
            btn_4.Visible = False
            btn_5.Visible = False

        ElseIf theCount > 30 And theCount <= 40 Then
            btn_1.Visible = True
            btn_2.Visible = True
            btn_3.Visible = True
            btn_4.Visible = True
            btn_5.Visible = False

        Else
            ' Any count above 40 lands here and shows all five. A negative count fails every
            ' earlier test, so it also shows all five.
            btn_1.Visible = True
            btn_2.Visible = True
            btn_3.Visible = True
            btn_4.Visible = True
            btn_5.Visible = True

        End If

    End Sub


    ''' <summary>
    ''' Blanks and hides all 70 day buttons. They are named btn_day_ followed by the day from 1 to 7
    ''' and the row from 1 to 10, and each block below handles one row across the seven days.
    ''' </summary>
    Sub doClearSubButtons()
        For i As Integer = 1 To 7
            ' The new Button is never used. The If chain covers every i from 1 to 7, so theButton
            ' is always replaced by the designer control for that day.
            Dim theButton As New Button
            If i = 1 Then
                theButton = btn_day_1_1
            ElseIf i = 2 Then
                theButton = btn_day_2_1
            ElseIf i = 3 Then
                theButton = btn_day_3_1
            ElseIf i = 4 Then
                theButton = btn_day_4_1
            ElseIf i = 5 Then
                theButton = btn_day_5_1
            ElseIf i = 6 Then
                theButton = btn_day_6_1
            ElseIf i = 7 Then
                theButton = btn_day_7_1
            End If

            ' Text is cleared as well as visibility, so a button made visible again without new
            ' text shows no stale label.
            theButton.Text = ""
            theButton.Visible = False
        Next

        'Level 2

        For i As Integer = 1 To 7
            Dim theButton As New Button
            If i = 1 Then
                theButton = btn_day_1_2
            ElseIf i = 2 Then
                theButton = btn_day_2_2
            ElseIf i = 3 Then
                theButton = btn_day_3_2
            ElseIf i = 4 Then
                theButton = btn_day_4_2
            ElseIf i = 5 Then
                theButton = btn_day_5_2
            ElseIf i = 6 Then
                theButton = btn_day_6_2
            ElseIf i = 7 Then
                theButton = btn_day_7_2
            End If

            theButton.Text = ""
            theButton.Visible = False
        Next

        'Level 3

        For i As Integer = 1 To 7
            Dim theButton As New Button
            If i = 1 Then
                theButton = btn_day_1_3
            ElseIf i = 2 Then
                theButton = btn_day_2_3
            ElseIf i = 3 Then
                theButton = btn_day_3_3
            ElseIf i = 4 Then
                theButton = btn_day_4_3
            ElseIf i = 5 Then
                theButton = btn_day_5_3
            ElseIf i = 6 Then
                theButton = btn_day_6_3
            ElseIf i = 7 Then
                theButton = btn_day_7_3
            End If

            theButton.Text = ""
            theButton.Visible = False
        Next

        'Level 4

        For i As Integer = 1 To 7
            Dim theButton As New Button
            If i = 1 Then
                theButton = btn_day_1_4
            ElseIf i = 2 Then
                theButton = btn_day_2_4
            ElseIf i = 3 Then
                theButton = btn_day_3_4
            ElseIf i = 4 Then
                theButton = btn_day_4_4
            ElseIf i = 5 Then
                theButton = btn_day_5_4
            ElseIf i = 6 Then
                theButton = btn_day_6_4
            ElseIf i = 7 Then
                theButton = btn_day_7_4
            End If

            theButton.Text = ""
            theButton.Visible = False
        Next

        'Level 5

        For i As Integer = 1 To 7
            Dim theButton As New Button
            If i = 1 Then
                theButton = btn_day_1_5
            ElseIf i = 2 Then
                theButton = btn_day_2_5
            ElseIf i = 3 Then
                theButton = btn_day_3_5
            ElseIf i = 4 Then
                theButton = btn_day_4_5
            ElseIf i = 5 Then
                theButton = btn_day_5_5
            ElseIf i = 6 Then
                theButton = btn_day_6_5
            ElseIf i = 7 Then
                theButton = btn_day_7_5
            End If

            theButton.Text = ""
            theButton.Visible = False
        Next

        'Level 6

        For i As Integer = 1 To 7
            Dim theButton As New Button
            If i = 1 Then
                theButton = btn_day_1_6
            ElseIf i = 2 Then
                theButton = btn_day_2_6
            ElseIf i = 3 Then
                theButton = btn_day_3_6
            ElseIf i = 4 Then
                theButton = btn_day_4_6
            ElseIf i = 5 Then
                theButton = btn_day_5_6
            ElseIf i = 6 Then
                theButton = btn_day_6_6
            ElseIf i = 7 Then
                theButton = btn_day_7_6
            End If

            theButton.Text = ""
            theButton.Visible = False
        Next

        'Level 7

        For i As Integer = 1 To 7
            Dim theButton As New Button
            If i = 1 Then
                theButton = btn_day_1_7
            ElseIf i = 2 Then
                theButton = btn_day_2_7
            ElseIf i = 3 Then
                theButton = btn_day_3_7
            ElseIf i = 4 Then
                theButton = btn_day_4_7
            ElseIf i = 5 Then
                theButton = btn_day_5_7
            ElseIf i = 6 Then
                theButton = btn_day_6_7
            ElseIf i = 7 Then
                theButton = btn_day_7_7
            End If

            theButton.Text = ""
            theButton.Visible = False
        Next


        'Level 8

        For i As Integer = 1 To 7
            Dim theButton As New Button
            If i = 1 Then
                theButton = btn_day_1_8
            ElseIf i = 2 Then
                theButton = btn_day_2_8
            ElseIf i = 3 Then
                theButton = btn_day_3_8
            ElseIf i = 4 Then
                theButton = btn_day_4_8
            ElseIf i = 5 Then
                theButton = btn_day_5_8
            ElseIf i = 6 Then
                theButton = btn_day_6_8
            ElseIf i = 7 Then
                theButton = btn_day_7_8
            End If

            theButton.Text = ""
            theButton.Visible = False
        Next

        'Level 9

        For i As Integer = 1 To 7
            Dim theButton As New Button
            If i = 1 Then
                theButton = btn_day_1_9
            ElseIf i = 2 Then
                theButton = btn_day_2_9
            ElseIf i = 3 Then
                theButton = btn_day_3_9
            ElseIf i = 4 Then
                theButton = btn_day_4_9
            ElseIf i = 5 Then
                theButton = btn_day_5_9
            ElseIf i = 6 Then
                theButton = btn_day_6_9
            ElseIf i = 7 Then
                theButton = btn_day_7_9
            End If

            theButton.Text = ""
            theButton.Visible = False
        Next

        'Level 10

        For i As Integer = 1 To 7
            Dim theButton As New Button
            If i = 1 Then
                theButton = btn_day_1_10
            ElseIf i = 2 Then
                theButton = btn_day_2_10
            ElseIf i = 3 Then
                theButton = btn_day_3_10
            ElseIf i = 4 Then
                theButton = btn_day_4_10
            ElseIf i = 5 Then
                theButton = btn_day_5_10
            ElseIf i = 6 Then
                theButton = btn_day_6_10
            ElseIf i = 7 Then
                theButton = btn_day_7_10
            End If

            ' After this final row no day button is left visible, so when this runs from doMain,
            ' only createInnerButtons, which runs next, can show any.
            theButton.Text = ""
            theButton.Visible = False
        Next
    End Sub

End Class
