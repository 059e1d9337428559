' This partial form saves, reloads and deletes named layouts for fifty table buttons, tbl1 through
' tbl50. Save-as takes each button's position from the form but its level and style from the
' floorMap list, and writes them as detail rows under a newly created nickname record. Loading a
' nickname moves, resizes and shows or hides every button from the saved entries. It also writes
' those same values back into floorMap in one batch, so the active map matches what is shown.
' Deletion asks for confirmation through frmError's returnClick before removing the map and
' closing the form.
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports JALRATIX.DTO.SimplyTouchForTakeaway
Imports JALRATIX.DTO.SimplyTouchForTakeaway.floorMapDTO

Imports System.Drawing.Drawing2D

Partial Public Class frmFloorMap
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Saves the current layout under a new nickname. A blank or duplicate name leaves the form
    ''' open with nothing written. Otherwise it creates the name record, builds one string holding
    ''' all fifty insert statements, sends it in a single call, and closes the form.
    ''' </summary>
    Private Sub lnkSaveAs_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSaveAs.LinkClicked
        Dim theFloorNickName As String = ""
        ' InputBox returns an empty string when the user presses Cancel, so cancelling takes the
        ' same do-nothing path as a blank entry.
        theFloorNickName = InputBox("Please enter a nickname:", "Floor Map Nickname", "floor map new")
        ' Names made only of spaces count as blank. The untrimmed text is what gets checked for
        ' duplicates and stored.
        If theFloorNickName.Trim() = "" Then

        Else
            Dim floorDAO As New simplyTouchDAOImpl()

            ' doesFloorNameExit returns a count, and any positive value means the nickname is
            ' already taken. The form stays open so the user can try another name.
            If (floorDAO.doesFloorNameExit(theFloorNickName) > 0) Then
                MsgBox("Nickname already exist, please enter a different name!")
            Else
                ' The returned ID becomes the first column of every detail row, which links all
                ' fifty rows to this nickname.
                Dim theID As Integer = floorDAO.addFloorName(theFloorNickName)
                Dim sql_insert_floor_details As String = ""
                Dim listOfFloorMapDTO As New List(Of floorMapDTO)
                ' Level and style are read from this list, not from the buttons, using index i -
                ' 1, so entry 0 pairs with tbl1. The list needs at least fifty entries; a shorter
                ' list raises an out-of-range exception partway through the loop, before anything
                ' is sent.
                listOfFloorMapDTO = floorDAO.getFloorMap()

                ' Maps the loop counter to the matching designer button. Every value from 1 to 50
                ' hits a branch, so the new Button created above is always replaced.
                For i As Integer = 1 To 50
                    Dim theBtn As New Button
                    If i = 1 Then
                        theBtn = tbl1
                    ElseIf i = 2 Then
                        theBtn = tbl2
                    ElseIf i = 3 Then
                        theBtn = tbl3
                    ElseIf i = 4 Then
                        theBtn = tbl4
                    ElseIf i = 5 Then
                        theBtn = tbl5
                    ElseIf i = 6 Then
                        theBtn = tbl6
                    ElseIf i = 7 Then
                        theBtn = tbl7
                    ElseIf i = 8 Then
                        theBtn = tbl8
                    ElseIf i = 9 Then
                        theBtn = tbl9
                    ElseIf i = 10 Then
                        theBtn = tbl10
                    ElseIf i = 11 Then
                        theBtn = tbl11
                    ElseIf i = 12 Then
                        theBtn = tbl12
                    ElseIf i = 13 Then
                        theBtn = tbl13
                    ElseIf i = 14 Then
                        theBtn = tbl14
                    ElseIf i = 15 Then
                        theBtn = tbl15
                    ElseIf i = 16 Then
                        theBtn = tbl16
                    ElseIf i = 17 Then
                        theBtn = tbl17
                    ElseIf i = 18 Then
                        theBtn = tbl18
                    ElseIf i = 19 Then
                        theBtn = tbl19
                    ElseIf i = 20 Then
                        theBtn = tbl20
                    ElseIf i = 21 Then
                        theBtn = tbl21
                    ElseIf i = 22 Then
                        theBtn = tbl22
                    ElseIf i = 23 Then
                        theBtn = tbl23
                    ElseIf i = 24 Then
                        theBtn = tbl24
                    ElseIf i = 25 Then
                        theBtn = tbl25
                    ElseIf i = 26 Then
                        theBtn = tbl26
                    ElseIf i = 27 Then
                        theBtn = tbl27
                    ElseIf i = 28 Then
                        theBtn = tbl28
                    ElseIf i = 29 Then
                        theBtn = tbl29
                    ElseIf i = 30 Then
                        theBtn = tbl30
                    ElseIf i = 31 Then
                        theBtn = tbl31
                    ElseIf i = 32 Then
                        theBtn = tbl32
                    ElseIf i = 33 Then
                        theBtn = tbl33
                    ElseIf i = 34 Then
                        theBtn = tbl34
                    ElseIf i = 35 Then
                        theBtn = tbl35
                    ElseIf i = 36 Then
                        theBtn = tbl36
                    ElseIf i = 37 Then
                        theBtn = tbl37
                    ElseIf i = 38 Then
                        theBtn = tbl38
                    ElseIf i = 39 Then
                        theBtn = tbl39
                    ElseIf i = 40 Then
                        theBtn = tbl40
                    ElseIf i = 41 Then
                        theBtn = tbl41
                    ElseIf i = 42 Then
                        theBtn = tbl42
                    ElseIf i = 43 Then
                        theBtn = tbl43
                    ElseIf i = 44 Then
                        theBtn = tbl44
                    ElseIf i = 45 Then
                        theBtn = tbl45
                    ElseIf i = 46 Then
                        theBtn = tbl46
                    ElseIf i = 47 Then
                        theBtn = tbl47
                    ElseIf i = 48 Then
                        theBtn = tbl48
                    ElseIf i = 49 Then
                        theBtn = tbl49
                    ElseIf i = 50 Then
                        theBtn = tbl50
                    End If

                    ' Appends one semicolon-terminated insert per table. For example, theID 7, i
                    ' 3, tbl3 at (120, 45), level 1 and style 0 give "values (7, 3, 120, 45, 1,
                    ' 0); ". Only numbers are concatenated here; the nickname does not appear in
                    ' this string.
                    sql_insert_floor_details = sql_insert_floor_details & "insert into floorMapDetails (theID, tableNumber, theX, theY, t_level, t_style) values (" & theID & ", " & i & ", " & theBtn.Location.X & ", " & theBtn.Location.Y & ", " & listOfFloorMapDTO(i - 1).t_levelProperty & ", " & listOfFloorMapDTO(i - 1).t_styleProperty & "); "
                Next
                ' All fifty inserts go to the database in this one call.
                floorDAO.addFloorDetails(sql_insert_floor_details)

                ' The form closes only on this path, after both the name record and the details
                ' have been written.
                Me.Close()
            End If

        End If


    End Sub

    ''' <summary>
    ''' Loads the nickname chosen in cboMaps. It applies each saved entry to its button, then
    ''' batches matching updates into floorMap. The delete link is hidden first and shown again only
    ''' when a real nickname, not a placeholder entry, is selected.
    ''' </summary>
    Private Sub cboMaps_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMaps.SelectedIndexChanged
        lnkDeleteMap.Visible = False
        If cboMaps.Text <> "Select one..." And cboMaps.Text <> "None available" Then
            lnkDeleteMap.Visible = True
            Dim floorDAO As New simplyTouchDAOImpl()
            Dim listOfFloorMapDTO As New List(Of floorMapDTO)
            ' The layout is applied only when exactly fifty entries come back. Any other count
            ' leaves the buttons and floorMap unchanged, though the delete link stays visible.
            listOfFloorMapDTO = floorDAO.getFloorMapByNickname(cboMaps.Text)
            If listOfFloorMapDTO.Count = 50 Then
                Dim sql_query As String = String.Empty

                ' One 60 by 60 ellipse serves as the clipping shape for every round button (style
                ' 1). Its size matches the 60 by 60 size those buttons are given.
                Dim thePath As New GraphicsPath()
                thePath.AddEllipse(New Rectangle(New Point(0, 0), New Size(60, 60)))

                Dim theBtn As New Button
                ' The count is known to be fifty here, so i runs 1 to 50 and entry i - 1 belongs
                ' to button tbl(i).
                For i As Integer = 1 To listOfFloorMapDTO.Count
                    If i = 1 Then
                        theBtn = tbl1
                    ElseIf i = 2 Then
                        theBtn = tbl2
                    ElseIf i = 3 Then
                        theBtn = tbl3
                    ElseIf i = 4 Then
                        theBtn = tbl4
                    ElseIf i = 5 Then
                        theBtn = tbl5
                    ElseIf i = 6 Then
                        theBtn = tbl6
                    ElseIf i = 7 Then
                        theBtn = tbl7
                    ElseIf i = 8 Then
                        theBtn = tbl8
                    ElseIf i = 9 Then
                        theBtn = tbl9
                    ElseIf i = 10 Then
                        theBtn = tbl10
                    ElseIf i = 11 Then
                        theBtn = tbl11
                    ElseIf i = 12 Then
                        theBtn = tbl12
                    ElseIf i = 13 Then
                        theBtn = tbl13
                    ElseIf i = 14 Then
                        theBtn = tbl14
                    ElseIf i = 15 Then
                        theBtn = tbl15
                    ElseIf i = 16 Then
                        theBtn = tbl16
                    ElseIf i = 17 Then
                        theBtn = tbl17
                    ElseIf i = 18 Then
                        theBtn = tbl18
                    ElseIf i = 19 Then
                        theBtn = tbl19
                    ElseIf i = 20 Then
                        theBtn = tbl20
                    ElseIf i = 21 Then
                        theBtn = tbl21
                    ElseIf i = 22 Then
                        theBtn = tbl22
                    ElseIf i = 23 Then
                        theBtn = tbl23
                    ElseIf i = 24 Then
                        theBtn = tbl24
                    ElseIf i = 25 Then
                        theBtn = tbl25
                    ElseIf i = 26 Then
                        theBtn = tbl26
                    ElseIf i = 27 Then
                        theBtn = tbl27
                    ElseIf i = 28 Then
                        theBtn = tbl28
                    ElseIf i = 29 Then
                        theBtn = tbl29
                    ElseIf i = 30 Then
                        theBtn = tbl30
                    ElseIf i = 31 Then
                        theBtn = tbl31
                    ElseIf i = 32 Then
                        theBtn = tbl32
                    ElseIf i = 33 Then
                        theBtn = tbl33
                    ElseIf i = 34 Then
                        theBtn = tbl34
                    ElseIf i = 35 Then
                        theBtn = tbl35
                    ElseIf i = 36 Then
                        theBtn = tbl36
                    ElseIf i = 37 Then
                        theBtn = tbl37
                    ElseIf i = 38 Then
                        theBtn = tbl38
                    ElseIf i = 39 Then
                        theBtn = tbl39
                    ElseIf i = 40 Then
                        theBtn = tbl40
                    ElseIf i = 41 Then
                        theBtn = tbl41
                    ElseIf i = 42 Then
                        theBtn = tbl42
                    ElseIf i = 43 Then
                        theBtn = tbl43
                    ElseIf i = 44 Then
                        theBtn = tbl44
                    ElseIf i = 45 Then
                        theBtn = tbl45
                    ElseIf i = 46 Then
                        theBtn = tbl46
                    ElseIf i = 47 Then
                        theBtn = tbl47
                    ElseIf i = 48 Then
                        theBtn = tbl48
                    ElseIf i = 49 Then
                        theBtn = tbl49
                    ElseIf i = 50 Then
                        theBtn = tbl50
                    End If
                    ' Each update copies the saved entry into the floorMap row with the same
                    ' tableNumber. For example, entry index 4 with X 200, Y 80, level 2 and style
                    ' 1 yields "Update floorMap set theX = 200, theY = 80, t_level = 2, t_style =
                    ' 1 where tableNumber = 5; ".
                    sql_query = sql_query & _
                        "Update floorMap set theX = " & listOfFloorMapDTO(i - 1).theXProperty & _
                        ", theY = " & listOfFloorMapDTO(i - 1).theYProperty & _
                        ", t_level = " & listOfFloorMapDTO(i - 1).t_levelProperty & _
                        ", t_style = " & listOfFloorMapDTO(i - 1).t_styleProperty & _
                        " where tableNumber = " & i & "; "

                    ' The caption comes from frmMain.getTableName, while the control's Name is set
                    ' to the table number, such as "5".
                    theBtn.Text = frmMain.getTableName(i)
                    theBtn.Name = i

                    ' Moves the button to the saved coordinates.
                    theBtn.Location = New Point(listOfFloorMapDTO(i - 1).theXProperty, listOfFloorMapDTO(i - 1).theYProperty)
                    ' Sizes by style: 0 is 60x49, 1 is a 60x60 circle, 2 doubles the width to
                    ' 120x49, 3 doubles the height to 60x98, and 4 doubles both to 120x98.
                    ' Clearing Region on the non-round styles removes any circular clip left from
                    ' an earlier round layout. A style outside 0 to 4 keeps the button's previous
                    ' size and region.
                    If listOfFloorMapDTO(i - 1).t_styleProperty = 0 Then
                        'rectangle floor map
                        theBtn.Size = New Point(60, 49)
                        theBtn.Region = Nothing
                    ElseIf listOfFloorMapDTO(i - 1).t_styleProperty = 1 Then
                        'round floor map
                        theBtn.Size = New Point(60, 60)
                        theBtn.Region = New Region(thePath)
                    ElseIf listOfFloorMapDTO(i - 1).t_styleProperty = 2 Then
                        theBtn.Size = New Point(120, 49)
                        theBtn.Region = Nothing
                    ElseIf listOfFloorMapDTO(i - 1).t_styleProperty = 3 Then
                        theBtn.Size = New Point(60, 98)
                        theBtn.Region = Nothing
                    ElseIf listOfFloorMapDTO(i - 1).t_styleProperty = 4 Then
                        theBtn.Size = New Point(120, 98)
                        theBtn.Region = Nothing
                    End If

                    ' Shows only buttons whose saved level equals levelSelected and hides the
                    ' rest. If levelSelected is outside 1 to 4, every button keeps its current
                    ' visibility.
                    If levelSelected = 1 Then
                        If listOfFloorMapDTO(i - 1).t_levelProperty <> 1 Then
                            theBtn.Visible = False
                        Else
                            theBtn.Visible = True
                        End If
                    ElseIf levelSelected = 2 Then
                        If listOfFloorMapDTO(i - 1).t_levelProperty <> 2 Then
                            theBtn.Visible = False
                        Else
                            theBtn.Visible = True
                        End If
                    ElseIf levelSelected = 3 Then
                        If listOfFloorMapDTO(i - 1).t_levelProperty <> 3 Then
                            theBtn.Visible = False
                        Else
                            theBtn.Visible = True
                        End If
                    ElseIf levelSelected = 4 Then
                        If listOfFloorMapDTO(i - 1).t_levelProperty <> 4 Then
                            theBtn.Visible = False
                        Else
                            theBtn.Visible = True
                        End If
                    End If

                Next
                ' Disposed only after the loop, once every round button has built its region from
                ' the path.
                thePath.Dispose()
                ' The fifty floorMap updates are sent together, after all buttons have been
                ' changed on screen.
                floorDAO.updateFloorMap(sql_query)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected nickname after confirmation. The message is placed on frmError, which
    ''' is then shown modally. A returnClick of 1 means the user confirmed; the map named in cboMaps
    ''' is then deleted and the form closes. Any other value leaves everything as it is.
    ''' </summary>
    Private Sub lnkDeleteMap_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDeleteMap.LinkClicked
        frmError.lblError.Text = "You are about to delete this floor map?" & vbCrLf & "Are you sure?"
        frmError.ShowDialog()

        If frmError.returnClick = 1 Then
            optionDAO.deleteFloorMap(cboMaps.Text)
            Me.Close()
        End If

    End Sub

End Class
