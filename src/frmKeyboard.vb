''' <summary>
''' An on-screen keyboard for touch screens. theForm says which text box receives the typed text:
''' 2 is the notes of the custom pizza screen on frmMain. The text box's current text is the
''' starting text, and OK writes the result back.
''' </summary>
Public Class frmKeyboard

    ''' <summary>
    ''' Shared, so the caller sets it on the class before opening the keyboard. Only 2 is handled;
    ''' any other value starts with an empty box and OK writes nothing back.
    ''' </summary>
    Public Shared theForm As Integer = 0

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmKeyboard_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The letter keys are laid out here in four rows, each key typing its own caption.
    ''' </summary>
    Private Sub frmKeyboard_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each character becomes one key. Column c sits at x = 5 + 73c and row r at y = 3 + 54r,
        ' so a 68 by 50 key has a 5 pixel gap across and 4 down; "A" lands at (5, 111).
        Dim rows() As String = {"1234567890", "QWERTYUIOP", "ASDFGHJKL-", "ZXCVBNM,.?"}
        For r As Integer = 0 To rows.Length - 1
            For c As Integer = 0 To rows(r).Length - 1
                Dim key As New Button
                key.BackColor = Color.FromArgb(0, 173, 238)
                key.FlatStyle = FlatStyle.Flat
                key.FlatAppearance.BorderSize = 0
                key.ForeColor = Color.White
                key.Font = New Font("Segoe UI", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                key.Size = New Size(68, 50)
                key.Location = New Point(5 + c * 73, 3 + r * 54)
                key.Text = rows(r).Substring(c, 1)
                ' Keys take no tab focus, so Tab never stops on them.
                key.TabStop = False
                AddHandler key.Click, AddressOf key_Click
                pnlKeys.Controls.Add(key)
            Next
        Next

        If theForm = 2 Then
            t_text.Text = frmMain.t_notes_CustomPizza.Text
        End If
        t_text.Select()
        ' The caret starts at the end, so the first key press appends to the existing text.
        t_text.SelectionStart = t_text.Text.Length
    End Sub

    Private Sub key_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' SelectedText replaces the selection, or inserts at the caret when there is none. Select
        ' gives focus back, because clicking the key took it.
        t_text.SelectedText = CType(sender, Button).Text
        t_text.Select()
    End Sub

    Private Sub btnSpace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpace.Click
        t_text.SelectedText = " "
        t_text.Select()
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' With no selection, the character before the caret is selected and then deleted. With a
        ' selection, only the selection is removed, and at position 0 nothing happens.
        If t_text.SelectionLength = 0 And t_text.SelectionStart > 0 Then
            t_text.SelectionStart = t_text.SelectionStart - 1
            t_text.SelectionLength = 1
        End If
        t_text.SelectedText = ""
        t_text.Select()
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        t_text.Text = ""
        t_text.Select()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Only target 2 is written back. Cancel and Escape close without changing frmMain.
        If theForm = 2 Then
            frmMain.t_notes_CustomPizza.Text = t_text.Text
        End If
        Me.Close()
    End Sub
End Class
