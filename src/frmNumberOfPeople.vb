''' <summary>
''' A modal-style picker for a party size that hands the chosen count to frmMain when it closes.
''' Buttons set counts 1 to 14, the keyboard digits 1 to 9 reuse those button handlers, and the
''' fifteenth button asks for any larger positive number through an input box. Every choice stores
''' the count in numberClicked_covers and closes the form. The closing handler then copies that
''' field into frmMain.numberOfPeople, so the value sent is whatever the field holds at close time.
''' </summary>
Public Class frmNumberOfPeople
    ''' <summary>
    ''' Starts at 1, so closing with Escape or the window's close box before any choice reports one
    ''' person; Cancel reports 0.
    ''' </summary>
    Dim numberClicked_covers As Integer = 1

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Escape closes without touching the count, so the current value (1 on a fresh form) is
        ' what reaches frmMain.
        If e.KeyChar = ChrW(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub
    Private Sub frmMaintainClients_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Only digits 1 to 9, on either the top row or the numeric keypad, are mapped; 0 and
        ' counts above 9 need the mouse or the input box.
        If e.KeyCode = Keys.NumPad1 Or e.KeyCode = Keys.D1 Then
            btn_1_covers_Click(sender, e)
        ElseIf e.KeyCode = Keys.NumPad2 Or e.KeyCode = Keys.D2 Then
            btn_2_covers_Click(sender, e)
        ElseIf e.KeyCode = Keys.NumPad3 Or e.KeyCode = Keys.D3 Then
            btn_3_covers_Click(sender, e)
        ElseIf e.KeyCode = Keys.NumPad4 Or e.KeyCode = Keys.D4 Then
            btn_4_covers_Click(sender, e)
        ElseIf e.KeyCode = Keys.NumPad5 Or e.KeyCode = Keys.D5 Then
            btn_5_covers_Click(sender, e)
        ElseIf e.KeyCode = Keys.NumPad6 Or e.KeyCode = Keys.D6 Then
            btn_6_covers_Click(sender, e)
        ElseIf e.KeyCode = Keys.NumPad7 Or e.KeyCode = Keys.D7 Then
            btn_7_covers_Click(sender, e)
        ElseIf e.KeyCode = Keys.NumPad8 Or e.KeyCode = Keys.D8 Then
            btn_8_covers_Click(sender, e)
        ElseIf e.KeyCode = Keys.NumPad9 Or e.KeyCode = Keys.D9 Then
            btn_9_covers_Click(sender, e)
        End If
    End Sub

    Private Sub frmMaintainClients_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Every way of closing passes through here, so this is the single place where the choice
        ' is handed over; the field is zeroed and the form disposed afterwards.
        frmMain.numberOfPeople = numberClicked_covers
        numberClicked_covers = 0
        Me.Dispose()
    End Sub

    Private Sub btn_1_covers_Click(sender As System.Object, e As System.EventArgs) Handles btn_1_covers.Click
        numberClicked_covers = 1
        Me.Close()
    End Sub

    Private Sub btn_2_covers_Click(sender As System.Object, e As System.EventArgs) Handles btn_2_covers.Click
        numberClicked_covers = 2
        Me.Close()
    End Sub

    Private Sub btn_3_covers_Click(sender As System.Object, e As System.EventArgs) Handles btn_3_covers.Click
        numberClicked_covers = 3
        Me.Close()
    End Sub

    Private Sub btn_4_covers_Click(sender As System.Object, e As System.EventArgs) Handles btn_4_covers.Click
        numberClicked_covers = 4
        Me.Close()
    End Sub

    Private Sub btn_5_covers_Click(sender As System.Object, e As System.EventArgs) Handles btn_5_covers.Click
        numberClicked_covers = 5
        Me.Close()
    End Sub

    Private Sub btn_6_covers_Click(sender As System.Object, e As System.EventArgs) Handles btn_6_covers.Click
        numberClicked_covers = 6
        Me.Close()
    End Sub

    Private Sub btn_7_covers_Click(sender As System.Object, e As System.EventArgs) Handles btn_7_covers.Click
        numberClicked_covers = 7
        Me.Close()
    End Sub

    Private Sub btn_8_covers_Click(sender As System.Object, e As System.EventArgs) Handles btn_8_covers.Click
        numberClicked_covers = 8
        Me.Close()
    End Sub

    Private Sub btn_9_covers_Click(sender As System.Object, e As System.EventArgs) Handles btn_9_covers.Click
        numberClicked_covers = 9
        Me.Close()
    End Sub

    Private Sub btn_10_covers_Click(sender As System.Object, e As System.EventArgs) Handles btn_10_covers.Click
        numberClicked_covers = 10
        Me.Close()
    End Sub

    Private Sub btn_11_covers_Click(sender As System.Object, e As System.EventArgs) Handles btn_11_covers.Click
        numberClicked_covers = 11
        Me.Close()
    End Sub

    Private Sub btn_12_covers_Click(sender As System.Object, e As System.EventArgs) Handles btn_12_covers.Click
        numberClicked_covers = 12
        Me.Close()
    End Sub

    Private Sub btn_13_covers_Click(sender As System.Object, e As System.EventArgs) Handles btn_13_covers.Click
        numberClicked_covers = 13
        Me.Close()
    End Sub

    Private Sub btn_14_covers_Click(sender As System.Object, e As System.EventArgs) Handles btn_14_covers.Click
        numberClicked_covers = 14
        Me.Close()
    End Sub
    Private Sub btn_15_covers_Click(sender As System.Object, e As System.EventArgs) Handles btn_15_covers.Click
        Dim number As String = ""
        ' InputBox returns an empty string if the user dismisses it, which then fails the
        ' conversion below.
        number = InputBox("Please enter a number:" & vbCrLf & "Tip: use number only!", "Covers", "15")

        Dim Num As Int32

        Try
            ' CInt rounds decimal text, so "7.6" gives 8; non-numeric text, including the empty
            ' string, throws, the message shows and Num stays 0.
            Num = CInt(number)
        Catch ex As Exception
            MsgBox("Please enter a number.")
        End Try
        ' Zero or negative results leave the dialog open with the count unchanged, so the user can
        ' choose again; no message is shown for them.
        If Num > 0 Then
            numberClicked_covers = Num
            Me.Close()
        End If
    End Sub
    Private Sub btnCancel_covers_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel_covers.Click
        ' 0 is the value frmMain receives to mean no party size was chosen.
        numberClicked_covers = 0 ' we cancelled
        Me.Close()
    End Sub
    Private Sub frmNumberOfPeople_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fixed screen coordinates, not relative to the main form's position.
        Me.Location = New Point(635, 22)
    End Sub
End Class
