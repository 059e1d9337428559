' Drives an on-screen keyboard and a set of cover-count buttons that fill in a tab's name, number
' and head count. Every click or Enter handler first checks barcodeFlag. When it equals 1, the
' handler calls enterKeyPressed and does none of its own work. Otherwise the focus handlers
' recolour the two text boxes, KeyboardClick appends the clicked key's label to the box chosen by
' nameOrNumberSelected, and each cover button stores its count in numberOfPeople and moves focus
' to t_name. btnGo copies both boxes into tapName and tapNumber, then calls showTap_Hide.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses which text box the on-screen keyboard writes to: 1 means t_name, and any other
    ''' nonzero value means t_number. It starts at 0, and while it is 0 KeyboardClick ignores every
    ''' key. In this file only t_number_Enter assigns it, with the value 2.
    ''' </summary>
    Private nameOrNumberSelected As Integer

#Region "Control Form Events"

#Region "Operations Component Events"

    ''' <summary>
    ''' Enter fires when focus moves into t_number. In barcode mode the event is turned into
    ''' enterKeyPressed and the target is left unchanged. Otherwise the number box becomes the
    ''' keyboard's target, so later key clicks append to t_number.
    ''' </summary>
    Private Sub t_number_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_number.Enter

        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            nameOrNumberSelected = 2
        End If


    End Sub
    ''' <summary>
    ''' Highlights the name box while it has focus. SelectAll only marks the existing text;
    ''' on-screen key clicks still append to Text rather than replacing the selection.
    ''' </summary>
    Private Sub t_name_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_name.GotFocus
        t_name.BackColor = Color.FromArgb(0, 173, 238)
        t_name.SelectAll()
    End Sub

    ''' <summary>
    ''' Restores the grey background when focus leaves. Together with the GotFocus handler, this
    ''' keeps only the focused box blue.
    ''' </summary>
    Private Sub t_name_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_name.LostFocus
        t_name.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Applies the same blue highlight and select-all to the number box. These run on every focus
    ''' change, including the one caused when t_number_Enter fires.
    ''' </summary>
    Private Sub t_number_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_number.GotFocus
        t_number.BackColor = Color.FromArgb(0, 173, 238)
        t_number.SelectAll()
    End Sub

    ''' <summary>
    ''' Returns the number box to grey when it loses focus, matching the name box's behaviour.
    ''' </summary>
    Private Sub t_number_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_number.LostFocus
        t_number.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' One handler serves every key on the on-screen keyboard. It chooses the action from the
    ''' clicked button's Text, not from its control name, so renaming a button is harmless but
    ''' relabelling it changes or removes its effect. Example: with nameOrNumberSelected = 2 and
    ''' t_number holding "12", clicking the button labelled "3" leaves t_number as "123".
    ''' </summary>
    Private Sub KeyboardClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button13.Click, Button14.Click, Button15.Click, Button16.Click, Button17.Click, Button18.Click, Button19.Click, Button20.Click, Button21.Click, Button22.Click, Button23.Click, Button24.Click, Button25.Click, Button26.Click, Button27.Click, Button28.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click, Button12.Click, Button4.Click, Button3.Click, Button39.Click, Button38.Click, Button37.Click, Button36.Click, Button35.Click, Button34.Click, Button33.Click, Button32.Click, Button31.Click, Button40.Click, Button41.Click, Button1.Click
        ' Barcode mode takes precedence here as well, so a key click only triggers enterKeyPressed
        ' and types nothing.
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            ' For an Integer, Nothing compares as 0. This exits when neither box has been chosen
            ' as the target, and no character is lost anywhere else.
            If nameOrNumberSelected = Nothing Then
                Exit Sub
            End If

            Dim clickedButton As Button
            ' The assignment converts sender to Button implicitly, so every control listed in the
            ' Handles clause must be a Button. Any other control type would throw an
            ' InvalidCastException here.
            clickedButton = sender
            ' Comparisons are exact and case-sensitive. A button whose Text matches none of the
            ' branches falls through and does nothing. Each letter and digit branch appends
            ' exactly the character shown on its label.
            If clickedButton.Text = "A" Then
                ' The target test is repeated in every branch. Only 1 selects t_name, and every
                ' other nonzero value, not just 2, goes to t_number.
                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "A"
                Else
                    t_number.Text = t_number.Text & "A"
                End If
            ElseIf clickedButton.Text = "B" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "B"
                Else
                    t_number.Text = t_number.Text & "B"
                End If
            ElseIf clickedButton.Text = "C" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "C"
                Else
                    t_number.Text = t_number.Text & "C"
                End If
            ElseIf clickedButton.Text = "D" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "D"
                Else
                    t_number.Text = t_number.Text & "D"
                End If
            ElseIf clickedButton.Text = "E" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "E"
                Else
                    t_number.Text = t_number.Text & "E"
                End If
            ElseIf clickedButton.Text = "F" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "F"
                Else
                    t_number.Text = t_number.Text & "F"
                End If
            ElseIf clickedButton.Text = "G" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "G"
                Else
                    t_number.Text = t_number.Text & "G"
                End If
            ElseIf clickedButton.Text = "H" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "H"
                Else
                    t_number.Text = t_number.Text & "H"
                End If
            ElseIf clickedButton.Text = "I" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "I"
                Else
                    t_number.Text = t_number.Text & "I"
                End If
            ElseIf clickedButton.Text = "J" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "J"
                Else
                    t_number.Text = t_number.Text & "J"
                End If
            ElseIf clickedButton.Text = "K" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "K"
                Else
                    t_number.Text = t_number.Text & "K"
                End If
            ElseIf clickedButton.Text = "L" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "L"
                Else
                    t_number.Text = t_number.Text & "L"
                End If
            ElseIf clickedButton.Text = "M" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "M"
                Else
                    t_number.Text = t_number.Text & "M"
                End If
            ElseIf clickedButton.Text = "N" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "N"
                Else
                    t_number.Text = t_number.Text & "N"
                End If
            ElseIf clickedButton.Text = "O" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "O"
                Else
                    t_number.Text = t_number.Text & "O"
                End If
            ElseIf clickedButton.Text = "P" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "P"
                Else
                    t_number.Text = t_number.Text & "P"
                End If
            ElseIf clickedButton.Text = "Q" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "Q"
                Else
                    t_number.Text = t_number.Text & "Q"
                End If
            ElseIf clickedButton.Text = "R" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "R"
                Else
                    t_number.Text = t_number.Text & "R"
                End If
            ElseIf clickedButton.Text = "S" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "S"
                Else
                    t_number.Text = t_number.Text & "S"
                End If
            ElseIf clickedButton.Text = "T" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "T"
                Else
                    t_number.Text = t_number.Text & "T"
                End If
            ElseIf clickedButton.Text = "U" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "U"
                Else
                    t_number.Text = t_number.Text & "U"
                End If
            ElseIf clickedButton.Text = "V" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "V"
                Else
                    t_number.Text = t_number.Text & "V"
                End If
            ElseIf clickedButton.Text = "W" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "W"
                Else
                    t_number.Text = t_number.Text & "W"
                End If
            ElseIf clickedButton.Text = "X" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "X"
                Else
                    t_number.Text = t_number.Text & "X"
                End If
            ElseIf clickedButton.Text = "Y" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "Y"
                Else
                    t_number.Text = t_number.Text & "Y"
                End If
            ElseIf clickedButton.Text = "Z" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "Z"
                Else
                    t_number.Text = t_number.Text & "Z"
                End If
            ElseIf clickedButton.Text = "0" Then

                ' The digit keys follow the same pattern as the letters. A digit can go into
                ' either box, because nothing here limits t_number to numeric characters.
                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "0"
                Else
                    t_number.Text = t_number.Text & "0"
                End If
            ElseIf clickedButton.Text = "1" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "1"
                Else
                    t_number.Text = t_number.Text & "1"
                End If
            ElseIf clickedButton.Text = "2" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "2"
                Else
                    t_number.Text = t_number.Text & "2"
                End If
            ElseIf clickedButton.Text = "3" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "3"
                Else
                    t_number.Text = t_number.Text & "3"
                End If
            ElseIf clickedButton.Text = "4" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "4"
                Else
                    t_number.Text = t_number.Text & "4"
                End If
            ElseIf clickedButton.Text = "5" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "5"
                Else
                    t_number.Text = t_number.Text & "5"
                End If
            ElseIf clickedButton.Text = "6" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "6"
                Else
                    t_number.Text = t_number.Text & "6"
                End If
            ElseIf clickedButton.Text = "7" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "7"
                Else
                    t_number.Text = t_number.Text & "7"
                End If
            ElseIf clickedButton.Text = "8" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "8"
                Else
                    t_number.Text = t_number.Text & "8"
                End If
            ElseIf clickedButton.Text = "9" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & "9"
                Else
                    t_number.Text = t_number.Text & "9"
                End If
            ElseIf clickedButton.Text = "SPACE" Then

                If nameOrNumberSelected = 1 Then
                    t_name.Text = t_name.Text & " "
                Else
                    t_number.Text = t_number.Text & " "
                End If
            ElseIf clickedButton.Text = "&Backspace" Then

                If nameOrNumberSelected = 1 Then
                    ' Substring(0, Length - 1) on an empty string would ask for length -1 and
                    ' throw an ArgumentOutOfRangeException, so an empty box is left alone.
                    ' Example: "AB" becomes "A", then "", and further presses do nothing.
                    If Not t_name.Text = "" Then
                        t_name.Text = t_name.Text.Substring(0, t_name.Text.Length - 1)
                    End If
                Else
                    If Not t_number.Text = "" Then
                        t_number.Text = t_number.Text.Substring(0, t_number.Text.Length - 1)
                    End If
                End If
            End If

        End If
    End Sub
#End Region

#Region "Click Events For Start Buttons"

    ''' <summary>
    ''' Commits the entry. Both boxes are copied before showTap_Hide runs, so that call sees the
    ''' text as it stands at this click. numberOfPeople is not touched here and keeps whatever the
    ''' last cover button set, or its prior value if no cover button was pressed.
    ''' </summary>
    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            tapName = t_name.Text
            tapNumber = t_number.Text
            showTap_Hide()
        End If
    End Sub


    ''' <summary>
    ''' Every cover button follows this pattern. resetTabBackground runs first so the grey applied
    ''' to the clicked button comes after it. numberOfPeople is set to the number in the button's
    ''' name, and focus moves to t_name, whose GotFocus handler highlights it and selects its text.
    ''' </summary>
    Private Sub btnCovers_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCovers_1.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            resetTabBackground()
            btnCovers_1.BackColor = Color.Gray
            numberOfPeople = 1
            ' Select gives t_name focus but does not change nameOrNumberSelected, so the
            ' keyboard's target is whatever was last set.
            t_name.Select()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as btnCovers_1, recording a party of 4.
    ''' </summary>
    Private Sub btnCovers_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCovers_4.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            resetTabBackground()
            btnCovers_4.BackColor = Color.Gray
            numberOfPeople = 4
            t_name.Select()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, recording 11. Only the greyed button and the count differ between these
    ''' handlers.
    ''' </summary>
    Private Sub btnCovers_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCovers_11.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            resetTabBackground()
            btnCovers_11.BackColor = Color.Gray
            numberOfPeople = 11
            t_name.Select()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, recording 12.
    ''' </summary>
    Private Sub btnCovers_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCovers_12.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            resetTabBackground()
            btnCovers_12.BackColor = Color.Gray
            numberOfPeople = 12
            t_name.Select()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, recording 5.
    ''' </summary>
    Private Sub btnCovers_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCovers_5.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            resetTabBackground()
            btnCovers_5.BackColor = Color.Gray
            numberOfPeople = 5
            t_name.Select()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, recording 9.
    ''' </summary>
    Private Sub btnCovers_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCovers_9.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            resetTabBackground()
            btnCovers_9.BackColor = Color.Gray
            numberOfPeople = 9
            t_name.Select()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, recording 10.
    ''' </summary>
    Private Sub btnCovers_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCovers_10.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            resetTabBackground()
            btnCovers_10.BackColor = Color.Gray
            numberOfPeople = 10
            t_name.Select()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, recording 6.
    ''' </summary>
    Private Sub btnCovers_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCovers_6.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            resetTabBackground()
            btnCovers_6.BackColor = Color.Gray
            numberOfPeople = 6
            t_name.Select()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, recording 8.
    ''' </summary>
    Private Sub btnCovers_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCovers_8.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            resetTabBackground()
            btnCovers_8.BackColor = Color.Gray
            numberOfPeople = 8
            t_name.Select()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, recording 3.
    ''' </summary>
    Private Sub btnCovers_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCovers_3.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            resetTabBackground()
            btnCovers_3.BackColor = Color.Gray
            numberOfPeople = 3
            t_name.Select()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, recording 7.
    ''' </summary>
    Private Sub btnCovers_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCovers_7.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            resetTabBackground()
            btnCovers_7.BackColor = Color.Gray
            numberOfPeople = 7
            t_name.Select()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, recording 2. As with the others, in barcode mode the count and highlight are
    ''' left unchanged and only enterKeyPressed runs.
    ''' </summary>
    Private Sub btnCovers_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCovers_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            resetTabBackground()
            btnCovers_2.BackColor = Color.Gray
            numberOfPeople = 2
            t_name.Select()
        End If
    End Sub

#End Region

#End Region


End Class
