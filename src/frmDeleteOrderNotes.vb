''' <summary>
''' Collects a free-text note through an on-screen keyboard and hands it back to frmMain as
''' deletedNote. Load places the form over frmMain's search panel, clears t_name and focuses it,
''' which also points txt at t_name. Each keyboard button appends to txt and then returns focus to
''' t_name. The print button escapes the text, stores it on frmMain and closes; Escape closes
''' without storing anything.
''' </summary>
Public Class frmDeleteOrderNotes
    ''' <summary>
    ''' Target box for the on-screen keys, reassigned to t_name in its GotFocus handler, which Load
    ''' triggers through t_name.Select().
    ''' </summary>
    Dim txt As TextBox = t_name
    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Chr(27) is the Escape key; marking it handled stops further processing before the form
        ' closes, and frmMain.deletedNote is left unchanged.
        If e.KeyChar = Chr(27) Then
            '''close the form
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub t_name_GotFocus(sender As System.Object, e As System.EventArgs) Handles t_name.GotFocus
        t_name.BackColor = Color.FromArgb(0, 173, 238)
        t_name.SelectAll()
        ' Keeps the on-screen keyboard writing into this box whenever it gains focus.
        txt = t_name
    End Sub

    Private Sub t_name_LostFocus(sender As System.Object, e As System.EventArgs) Handles t_name.LostFocus
        t_name.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub frm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Takes the search panel's location and size, so the form covers the same area the panel
        ' occupies.
        Me.Location = New Point(frmMain.xPanel_Search.Location.X, frmMain.xPanel_Search.Location.Y)
        Me.Width = frmMain.xPanel_Search.Width
        Me.Height = frmMain.xPanel_Search.Height
        t_name.Text = ""
        ' Selecting the box raises GotFocus, which applies the highlight colour, selects all text
        ' and sets txt.
        t_name.Select()
    End Sub

    Private Sub btnPrintReport_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintReport.Click
        ' Line breaks become spaces and each single quote is doubled, the escaping used in
        ' single-quoted SQL literals; for example "Bob's" + CrLf + "note" becomes "Bob''s note".
        frmMain.deletedNote = t_name.Text.Replace(vbCrLf, " ").Replace("'", "''")
        Me.Close()
    End Sub

    Private Sub delivery_KeyboardClick(sender As System.Object, e As System.EventArgs) Handles Button2.Click, delivery_Button41.Click, delivery_Button40.Click, delivery_Button22.Click, delivery_Button21.Click, delivery_Button23.Click, delivery_Button7.Click, delivery_Button8.Click, delivery_Button20.Click, delivery_Button24.Click, delivery_Button6.Click, delivery_Button9.Click, delivery_Button19.Click, delivery_Button1.Click, delivery_Button16.Click, delivery_Button31.Click, delivery_Button5.Click, delivery_Button32.Click, delivery_Button10.Click, delivery_Button33.Click, delivery_Button18.Click, delivery_Button34.Click, delivery_Button15.Click, delivery_Button35.Click, delivery_Button4.Click, delivery_Button36.Click, delivery_Button11.Click, delivery_Button37.Click, delivery_Button17.Click, delivery_Button38.Click, delivery_Button14.Click, delivery_Button39.Click, delivery_Button3.Click, delivery_Button28.Click, delivery_Button12.Click, delivery_Button27.Click, delivery_Button26.Click, delivery_Button25.Click, delivery_Button13.Click
        Try
            ' The button's caption decides the character; captions that match no branch append
            ' nothing, and letters are only ever appended in upper case.
            Dim myb As Button = CType(sender, Button)
            If myb.Text = "A" Then
                txt.Text &= "A"
            ElseIf myb.Text = "B" Then
                txt.Text &= "B"
            ElseIf myb.Text = "C" Then
                txt.Text &= "C"
            ElseIf myb.Text = "D" Then
                txt.Text &= "D"
            ElseIf myb.Text = "E" Then
                txt.Text &= "E"
            ElseIf myb.Text = "F" Then
                txt.Text &= "F"
            ElseIf myb.Text = "G" Then
                txt.Text &= "G"
            ElseIf myb.Text = "H" Then
                txt.Text &= "H"
            ElseIf myb.Text = "I" Then
                txt.Text &= "I"
            ElseIf myb.Text = "J" Then
                txt.Text &= "J"
            ElseIf myb.Text = "K" Then
                txt.Text &= "K"
            ElseIf myb.Text = "L" Then
                txt.Text &= "L"
            ElseIf myb.Text = "M" Then
                txt.Text &= "M"
            ElseIf myb.Text = "N" Then
                txt.Text &= "N"
            ElseIf myb.Text = "O" Then
                txt.Text &= "O"
            ElseIf myb.Text = "P" Then
                txt.Text &= "P"
            ElseIf myb.Text = "Q" Then
                txt.Text &= "Q"
            ElseIf myb.Text = "R" Then
                txt.Text &= "R"
            ElseIf myb.Text = "S" Then
                txt.Text &= "S"
            ElseIf myb.Text = "T" Then
                txt.Text &= "T"
            ElseIf myb.Text = "U" Then
                txt.Text &= "U"
            ElseIf myb.Text = "V" Then
                txt.Text &= "V"
            ElseIf myb.Text = "W" Then
                txt.Text &= "W"
            ElseIf myb.Text = "X" Then
                txt.Text &= "X"
            ElseIf myb.Text = "Y" Then
                txt.Text &= "Y"
            ElseIf myb.Text = "Z" Then
                txt.Text &= "Z"

            ElseIf myb.Text = "@" Then
                txt.Text &= "@"
            ElseIf myb.Text = "." Then
                txt.Text &= "."

            ElseIf myb.Text = "0" Then
                txt.Text &= "0"
            ElseIf myb.Text = "1" Then
                txt.Text &= "1"
            ElseIf myb.Text = "2" Then
                txt.Text &= "2"
            ElseIf myb.Text = "3" Then
                txt.Text &= "3"
            ElseIf myb.Text = "4" Then
                txt.Text &= "4"
            ElseIf myb.Text = "5" Then
                txt.Text &= "5"
            ElseIf myb.Text = "6" Then
                txt.Text &= "6"
            ElseIf myb.Text = "7" Then
                txt.Text &= "7"
            ElseIf myb.Text = "8" Then
                txt.Text &= "8"
            ElseIf myb.Text = "9" Then
                txt.Text &= "9"

            ElseIf myb.Text = "SPACE" Then
                txt.Text &= " "
            ElseIf myb.Text = "&Backspace" Then
                ' Without this guard an empty box would make Substring receive a length of -1 and
                ' throw.
                If txt.Text <> "" Then
                    txt.Text = txt.Text.Substring(0, txt.Text.Length - 1)
                End If
            End If
            ' Clicking a key moves focus onto the button, so focus and the highlight are handed
            ' back to t_name after every press.
            If txt.Name = t_name.Name Then
                t_name_GotFocus(sender, e)
                t_name.Select()
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
