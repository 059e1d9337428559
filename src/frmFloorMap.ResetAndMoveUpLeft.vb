' Handles the floor-map editing window: it closes the window, resets the table colours and nudges
' the selected table one pixel up or left. Each move first checks that a table is selected and
' that the table is not already at the top or left edge. If either check fails, frmInformation
' shows a message and nothing moves. Otherwise the button is shifted and its new X and Y are saved
' through optionDAO.updateFloorMap, keyed by buttonSelected. Closing the window clears
' frmMain.floorMapAlreadySet and then runs doFloorMap on a new cache DAO.
Imports JALRATIX.DAO
Imports Excel = Microsoft.Office.Interop.Excel
Imports JALRATIX.DAO.simplyTouchForTakeaway
Partial Public Class frmFloorMap
    Inherits System.Windows.Forms.Form

    Private Sub frmFloorMap_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The flag is cleared before the cache call, so it is already 0 even if doFloorMap throws.
        frmMain.floorMapAlreadySet = 0
        Dim cacheDAO As New DAO.Cache.cacheDAOImpl()
        cacheDAO.doFloorMap()
    End Sub

    Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Escape closes the form, which raises FormClosing and so runs the flag and cache steps
        ' above. Setting Handled stops the key from being processed further.
        If e.KeyChar = ChrW(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Gives all fifty table buttons, tbl1 through tbl50, the same dark grey background (RGB 64,
    ''' 64, 64). The loop maps index a to the matching button, so a = 7 picks tbl7.
    ''' </summary>
    Public Sub resetAllTables()
        ' The new Button made here is replaced on the first pass, because a = 1 always matches the
        ' first branch.
        Dim tbl As New Button
        For a As Integer = 1 To 50
            If a = 1 Then
                tbl = tbl1
            ElseIf a = 2 Then
                tbl = tbl2
            ElseIf a = 3 Then
                tbl = tbl3
            ElseIf a = 4 Then
                tbl = tbl4
            ElseIf a = 5 Then
                tbl = tbl5
            ElseIf a = 6 Then
                tbl = tbl6
            ElseIf a = 7 Then
                tbl = tbl7
            ElseIf a = 8 Then
                tbl = tbl8
            ElseIf a = 9 Then
                tbl = tbl9
            ElseIf a = 10 Then
                tbl = tbl10
            ElseIf a = 11 Then
                tbl = tbl11
            ElseIf a = 12 Then
                tbl = tbl12
            ElseIf a = 13 Then
                tbl = tbl13
            ElseIf a = 14 Then
                tbl = tbl14
            ElseIf a = 15 Then
                tbl = tbl15
            ElseIf a = 16 Then
                tbl = tbl16
            ElseIf a = 17 Then
                tbl = tbl17
            ElseIf a = 18 Then
                tbl = tbl18
            ElseIf a = 19 Then
                tbl = tbl19
            ElseIf a = 20 Then
                tbl = tbl20
            ElseIf a = 21 Then
                tbl = tbl21
            ElseIf a = 22 Then
                tbl = tbl22
            ElseIf a = 23 Then
                tbl = tbl23
            ElseIf a = 24 Then
                tbl = tbl24
            ElseIf a = 25 Then
                tbl = tbl25
            ElseIf a = 26 Then
                tbl = tbl26
            ElseIf a = 27 Then
                tbl = tbl27
            ElseIf a = 28 Then
                tbl = tbl28
            ElseIf a = 29 Then
                tbl = tbl29
            ElseIf a = 30 Then
                tbl = tbl30
            ElseIf a = 31 Then
                tbl = tbl31
            ElseIf a = 32 Then
                tbl = tbl32
            ElseIf a = 33 Then
                tbl = tbl33
            ElseIf a = 34 Then
                tbl = tbl34
            ElseIf a = 35 Then
                tbl = tbl35
            ElseIf a = 36 Then
                tbl = tbl36
            ElseIf a = 37 Then
                tbl = tbl37
            ElseIf a = 38 Then
                tbl = tbl38
            ElseIf a = 39 Then
                tbl = tbl39
            ElseIf a = 40 Then
                tbl = tbl40
            ElseIf a = 41 Then
                tbl = tbl41
            ElseIf a = 42 Then
                tbl = tbl42
            ElseIf a = 43 Then
                tbl = tbl43
            ElseIf a = 44 Then
                tbl = tbl44
            ElseIf a = 45 Then
                tbl = tbl45
            ElseIf a = 46 Then
                tbl = tbl46
            ElseIf a = 47 Then
                tbl = tbl47
            ElseIf a = 48 Then
                tbl = tbl48
            ElseIf a = 49 Then
                tbl = tbl49
            ElseIf a = 50 Then
                tbl = tbl50
            End If
            ' This runs once for each index from 1 to 50, so only tbl1 through tbl50 are reset.
            tbl.BackColor = Color.FromArgb(64, 64, 64)
        Next
    End Sub

    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        ' A buttonSelected of 0 means no table is chosen, so nothing is moved or saved.
        If buttonSelected = 0 Then
            frmInformation.lblInformation.Text = "Please select a table from the list on the left"
            frmInformation.ShowDialog()
            Return
        End If
        Dim tbl As New Button
        tbl = getTableSelected()
        ' Y = 0 is the top edge. A table at Y = 0 stays where it is, while one at Y = 5 moves to Y
        ' = 4.
        If tbl.Location().Y <= 0 Then
            frmInformation.lblInformation.Text = "Table " & frmMain.getTableName(buttonSelected) & " can't be moved up!"
            frmInformation.ShowDialog()
            Return
        End If
        tbl.Location = New System.Drawing.Size(tbl.Location().X, tbl.Location().Y - 1)
        ' The position is saved right after each one-pixel step, so every click writes the new
        ' coordinates.
        optionDAO.updateFloorMap(buttonSelected, tbl.Location.X(), tbl.Location.Y())
    End Sub

    Private Sub btnLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeft.Click
        If buttonSelected = 0 Then
            frmInformation.lblInformation.Text = "Please select a table from the list on the left"
            frmInformation.ShowDialog()
            Return
        End If
        Dim tbl As New Button
        tbl = getTableSelected()
        ' This is the same edge test as moving up, but on X. A table at X = 0 is refused, and one
        ' at X = 12 moves to X = 11.
        If tbl.Location().X <= 0 Then
            frmInformation.lblInformation.Text = "Table " & frmMain.getTableName(buttonSelected) & " can't be moved left!"
            frmInformation.ShowDialog()
            Return
        End If
        tbl.Location = New System.Drawing.Size(tbl.Location().X - 1, tbl.Location().Y)
        ' Y is passed unchanged because only X has moved.
        optionDAO.updateFloorMap(buttonSelected, tbl.Location.X(), tbl.Location.Y())
    End Sub

End Class
