' Lays out up to fifty table buttons on a floor map and lets the user move a chosen table, saving
' each move as it happens. On load the form sets its icon, captions the four level buttons and
' fills the map list from the DAO, then calls btn1_Click. doLoad reads the floor-map rows in order
' and gives row i-1 to button tbl{i}, setting its caption, position, size, shape and visibility. A
' click on a table stores its number in the form-level buttonSelected, which the arrow handlers
' then resolve back to a button through getTableSelected. A double click on tables 1 to 3 opens
' frmTableLevel for that table and then calls doLoad again so any change shows.
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports JALRATIX.DTO.SimplyTouchForTakeaway
Imports JALRATIX.Common
Imports System.Drawing.Drawing2D
Partial Public Class frmFloorMap
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves the selected table down by one pixel per click and saves the new position. A table
    ''' number of 0 means nothing has been picked yet. The table will not move once its top edge
    ''' reaches 452.
    ''' </summary>
    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
        ' buttonSelected stays 0 until one of the tbl*_Click handlers sets it, so this guard stops
        ' the handler from working on a table that does not exist.
        If buttonSelected = 0 Then
            frmInformation.lblInformation.Text = "Please select a table from the list on the left"
            frmInformation.ShowDialog()
            Exit Sub
        End If

        Dim tableToMove As New Button
        ' For 1 to 50 this returns the form's own button, so changing its Location moves the table
        ' on screen. The new Button made on the line above is replaced here.
        tableToMove = getTableSelected()

        ' 452 is the lowest top edge allowed. Example: from Y = 451 one press moves the table to
        ' 452, and the next press only shows the message.
        If tableToMove.Location.Y >= 452 Then
            frmInformation.lblInformation.Text = "Table " + frmMain.getTableName(buttonSelected) + " can't be moved down!"
            frmInformation.ShowDialog()
            Exit Sub
        End If
        ' The form assigns a Size where Location expects a Point and relies on VB's conversion
        ' between them, so Width becomes X and Height becomes Y. Each click moves the table one
        ' pixel.
        tableToMove.Location = New Size(tableToMove.Location.X, tableToMove.Location.Y + 1)
        ' Every single step goes to storage straight away, so holding the table at a new spot
        ' needs no separate save.
        optionDAO.updateFloorMap(buttonSelected, tableToMove.Location.X, tableToMove.Location.Y)
    End Sub

    ''' <summary>
    ''' Moves the selected table right by one pixel per click and saves each step. At the right-hand
    ''' limit the result depends on the row: a table on the bottom row (Y = 452) jumps straight to X
    ''' = 612, and a table on any other row is refused.
    ''' </summary>
    Private Sub btnRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRight.Click
        If buttonSelected = 0 Then
            frmInformation.lblInformation.Text = "Please select a table from the list on the left"
            frmInformation.ShowDialog()
            Exit Sub
        End If
        Dim tableToMove As New Button
        tableToMove = getTableSelected()
        ' 551 is the right-hand limit for normal steps. Example: from X = 550 one press gives 551.
        ' The next press shows the message if Y is 300, but if Y is 452 the table lands at (612,
        ' 452).
        If tableToMove.Location.X >= 551 Then
            If tableToMove.Location.Y = 452 Then
                ' The jump is to a fixed point, not one pixel on. It is saved at once, the same
                ' way as a normal step.
                tableToMove.Location = New Size(612, 452)
                optionDAO.updateFloorMap(buttonSelected, tableToMove.Location.X, tableToMove.Location.Y)
            Else
                frmInformation.lblInformation.Text = "Table " + frmMain.getTableName(buttonSelected) + " can't be moved right!"
                frmInformation.ShowDialog()
                Exit Sub
            End If
        Else
            If tableToMove.Location.X = 612 And tableToMove.Location.Y = 452 Then 'Can just go down after this point now..
                Exit Sub
            Else
                ' A normal step of one pixel to the right, again converting Size to Point,
                ' followed by an immediate save of the new coordinates.
                tableToMove.Location = New Size(tableToMove.Location.X + 1, tableToMove.Location.Y)
                optionDAO.updateFloorMap(buttonSelected, tableToMove.Location.X, tableToMove.Location.Y)
                Exit Sub
            End If
        End If

    End Sub

    ''' <summary>
    ''' Turns the number stored in buttonSelected into the matching button, tbl1 to tbl50. For any
    ''' other value, including 0, it returns the new Button made below, which is not on the form, so
    ''' changes to its position are not visible. Both arrow handlers depend on this numbering
    ''' matching the numbers set by the tbl*_Click handlers.
    ''' </summary>
    Function getTableSelected() As Button
        Dim tableToMove As New Button
        If buttonSelected = 1 Then
            tableToMove = tbl1
        ElseIf buttonSelected = 2 Then
            tableToMove = tbl2
        ElseIf buttonSelected = 3 Then
            tableToMove = tbl3
        ElseIf buttonSelected = 4 Then
            tableToMove = tbl4
        ElseIf buttonSelected = 5 Then
            tableToMove = tbl5
        ElseIf buttonSelected = 6 Then
            tableToMove = tbl6
        ElseIf buttonSelected = 7 Then
            tableToMove = tbl7
        ElseIf buttonSelected = 8 Then
            tableToMove = tbl8
        ElseIf buttonSelected = 9 Then
            tableToMove = tbl9
        ElseIf buttonSelected = 10 Then
            tableToMove = tbl10
        ElseIf buttonSelected = 11 Then
            tableToMove = tbl11
        ElseIf buttonSelected = 12 Then
            tableToMove = tbl12
        ElseIf buttonSelected = 13 Then
            tableToMove = tbl13
        ElseIf buttonSelected = 14 Then
            tableToMove = tbl14
        ElseIf buttonSelected = 15 Then
            tableToMove = tbl15
        ElseIf buttonSelected = 16 Then
            tableToMove = tbl16
        ElseIf buttonSelected = 17 Then
            tableToMove = tbl17
        ElseIf buttonSelected = 18 Then
            tableToMove = tbl18
        ElseIf buttonSelected = 19 Then
            tableToMove = tbl19
        ElseIf buttonSelected = 20 Then
            tableToMove = tbl20
        ElseIf buttonSelected = 21 Then
            tableToMove = tbl21
        ElseIf buttonSelected = 22 Then
            tableToMove = tbl22
        ElseIf buttonSelected = 23 Then
            tableToMove = tbl23
        ElseIf buttonSelected = 24 Then
            tableToMove = tbl24
        ElseIf buttonSelected = 25 Then
            tableToMove = tbl25
        ElseIf buttonSelected = 26 Then
            tableToMove = tbl26
        ElseIf buttonSelected = 27 Then
            tableToMove = tbl27
        ElseIf buttonSelected = 28 Then
            tableToMove = tbl28
        ElseIf buttonSelected = 29 Then
            tableToMove = tbl29
        ElseIf buttonSelected = 30 Then
            tableToMove = tbl30
        ElseIf buttonSelected = 31 Then
            tableToMove = tbl31
        ElseIf buttonSelected = 32 Then
            tableToMove = tbl32
        ElseIf buttonSelected = 33 Then
            tableToMove = tbl33
        ElseIf buttonSelected = 34 Then
            tableToMove = tbl34
        ElseIf buttonSelected = 35 Then
            tableToMove = tbl35
        ElseIf buttonSelected = 36 Then
            tableToMove = tbl36
        ElseIf buttonSelected = 37 Then
            tableToMove = tbl37
        ElseIf buttonSelected = 38 Then
            tableToMove = tbl38
        ElseIf buttonSelected = 39 Then
            tableToMove = tbl39
        ElseIf buttonSelected = 40 Then
            tableToMove = tbl40
        ElseIf buttonSelected = 41 Then
            tableToMove = tbl41
        ElseIf buttonSelected = 42 Then
            tableToMove = tbl42
        ElseIf buttonSelected = 43 Then
            tableToMove = tbl43
        ElseIf buttonSelected = 44 Then
            tableToMove = tbl44
        ElseIf buttonSelected = 45 Then
            tableToMove = tbl45
        ElseIf buttonSelected = 46 Then
            tableToMove = tbl46
        ElseIf buttonSelected = 47 Then
            tableToMove = tbl47
        ElseIf buttonSelected = 48 Then
            tableToMove = tbl48
        ElseIf buttonSelected = 49 Then
            tableToMove = tbl49
        ElseIf buttonSelected = 50 Then
            tableToMove = tbl50
        End If
        ' Returns a reference to the existing control, not a copy, so the caller's changes act on
        ' the button that is on the form.
        Return tableToMove
    End Function

    ''' <summary>
    ''' Prepares the form before it is shown: the window icon, the level button captions and the map
    ''' list. It ends by running btn1_Click, so the form opens in the same state as a press of the
    ''' first level button.
    ''' </summary>
    Private Sub frmFloorMap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If fetching the icon throws, the empty Catch swallows the error and the form keeps its
        ' default icon instead of failing to open.
        Try
            Dim theMainF As New mainFunctions
            Me.Icon = theMainF.doReturnIconForBackOffice()
        Catch ex As Exception
        End Try
        ' The four level buttons take their captions from settings. Their order matches the level
        ' numbers doLoad checks: 1 inside, 2 outside, 3 upstairs, 4 downstairs.
        btn1.Text = Constants.otherSettings.t_insideProperty
        btn2.Text = Constants.otherSettings.t_outsideProperty
        btn3.Text = Constants.otherSettings.t_upstairsProperty
        btn4.Text = Constants.otherSettings.t_downstairsProperty

        Dim theMaps As New List(Of String)
        Dim theDAO As New simplyTouchDAOImpl
        ' The DAO's list replaces the empty list made above, so theMaps is whatever getAllMaps
        ' returns.
        theMaps = theDAO.getAllMaps()
        ' With no maps a placeholder entry is added, so the combo always has at least one item.
        ' That matters because setting SelectedIndex to 0 on an empty bound list raises an
        ' exception.
        If theMaps.Count = 0 Then
            theMaps.Add("None available")
        Else

        End If
        ' Binding through DataSource shows the strings in list order, and the first one is then
        ' selected explicitly.
        cboMaps.DataSource = theMaps
        cboMaps.SelectedIndex = 0
        ' The handler is called directly with the Load event's sender and args rather than through
        ' a real click.
        btn1_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Rebuilds the on-screen map from storage. It runs for the rows returned, so with 12 rows only
    ''' tbl1 to tbl12 are touched and the rest keep their designer state. The row's position in the
    ''' list, not any field inside it, decides which button it drives. The double-click handlers
    ''' call this method again after the level dialog closes.
    ''' </summary>
    Sub doLoad()
        Dim theDAO As New simplyTouchDAOImpl
        Dim theFloorMap As New List(Of floorMapDTO)
        theFloorMap = theDAO.getFloorMap()
        ' One 60 by 60 circle at the origin serves as the clip shape for every round table. A
        ' Region uses the control's own coordinates, so the same path fits any button.
        Dim tables2 As New GraphicsPath
        tables2.AddEllipse(New Rectangle(New Point(0, 0), New Size(60, 60)))

        Dim tbl As New Button
        ' i counts from 1 to match the button names and table numbers, while the row list is
        ' zero-based, hence theFloorMap(i - 1) below.
        For i = 1 To theFloorMap.Count
            If i = 1 Then
                tbl = tbl1
            ElseIf i = 2 Then
                tbl = tbl2
            ElseIf i = 3 Then
                tbl = tbl3
            ElseIf i = 4 Then
                tbl = tbl4
            ElseIf i = 5 Then
                tbl = tbl5
            ElseIf i = 6 Then
                tbl = tbl6
            ElseIf i = 7 Then
                tbl = tbl7
            ElseIf i = 8 Then
                tbl = tbl8
            ElseIf i = 9 Then
                tbl = tbl9
            ElseIf i = 10 Then
                tbl = tbl10
            ElseIf i = 11 Then
                tbl = tbl11
            ElseIf i = 12 Then
                tbl = tbl12
            ElseIf i = 13 Then
                tbl = tbl13
            ElseIf i = 14 Then
                tbl = tbl14
            ElseIf i = 15 Then
                tbl = tbl15
            ElseIf i = 16 Then
                tbl = tbl16
            ElseIf i = 17 Then
                tbl = tbl17
            ElseIf i = 18 Then
                tbl = tbl18
            ElseIf i = 19 Then
                tbl = tbl19
            ElseIf i = 20 Then
                tbl = tbl20
            ElseIf i = 21 Then
                tbl = tbl21
            ElseIf i = 22 Then
                tbl = tbl22
            ElseIf i = 23 Then
                tbl = tbl23
            ElseIf i = 24 Then
                tbl = tbl24
            ElseIf i = 25 Then
                tbl = tbl25
            ElseIf i = 26 Then
                tbl = tbl26
            ElseIf i = 27 Then
                tbl = tbl27
            ElseIf i = 28 Then
                tbl = tbl28
            ElseIf i = 29 Then
                tbl = tbl29
            ElseIf i = 30 Then
                tbl = tbl30
            ElseIf i = 31 Then
                tbl = tbl31
            ElseIf i = 32 Then
                tbl = tbl32
            ElseIf i = 33 Then
                tbl = tbl33
            ElseIf i = 34 Then
                tbl = tbl34
            ElseIf i = 35 Then
                tbl = tbl35
            ElseIf i = 36 Then
                tbl = tbl36
            ElseIf i = 37 Then
                tbl = tbl37
            ElseIf i = 38 Then
                tbl = tbl38
            ElseIf i = 39 Then
                tbl = tbl39
            ElseIf i = 40 Then
                tbl = tbl40
            ElseIf i = 41 Then
                tbl = tbl41
            ElseIf i = 42 Then
                tbl = tbl42
            ElseIf i = 43 Then
                tbl = tbl43
            ElseIf i = 44 Then
                tbl = tbl44
            ElseIf i = 45 Then
                tbl = tbl45
            ElseIf i = 46 Then
                tbl = tbl46
            ElseIf i = 47 Then
                tbl = tbl47
            ElseIf i = 48 Then
                tbl = tbl48
            ElseIf i = 49 Then
                tbl = tbl49
            ElseIf i = 50 Then
                tbl = tbl50
            End If
            ' The caption comes from frmMain by table number, and the control's Name is set to
            ' that number as text. For example, table 7 gets the Name "7".
            tbl.Text = frmMain.getTableName(i)
            tbl.Name = i
            ' The stored X and Y become the button's top-left corner, again through the Size to
            ' Point conversion.
            tbl.Location = New Size(theFloorMap(i - 1).theXProperty, theFloorMap(i - 1).theYProperty)
            ' The style code picks the shape. 0 is 60x49, 1 is a 60x60 circle, 2 is 120x49, 3 is
            ' 60x98 and 4 is 120x98. Any other code leaves the size and shape from the previous
            ' load.
            If theFloorMap(i - 1).t_styleProperty = 0 Then
                tbl.Size = New Point(60, 49)
                ' Setting Region to Nothing removes any circular clip left from an earlier load
                ' when the style was 1. Without it, a table changed from round to square would
                ' still be drawn as a circle.
                tbl.Region = Nothing
            ElseIf theFloorMap(i - 1).t_styleProperty = 1 Then
                tbl.Size = New Point(60, 60)
                ' Each round table gets its own Region built from the shared path, which is why
                ' the path can be disposed after the loop.
                tbl.Region = New Region(tables2)
            ElseIf theFloorMap(i - 1).t_styleProperty = 2 Then
                tbl.Size = New Point(120, 49)
                tbl.Region = Nothing
            ElseIf theFloorMap(i - 1).t_styleProperty = 3 Then
                tbl.Size = New Point(60, 98)
                tbl.Region = Nothing
            ElseIf theFloorMap(i - 1).t_styleProperty = 4 Then
                tbl.Size = New Point(120, 98)
                tbl.Region = Nothing
            End If
            ' Only tables whose stored level equals levelSelected are shown; all others are
            ' hidden. For example, with levelSelected = 3, a table stored at level 1 is hidden and
            ' one stored at level 3 is shown. If levelSelected is outside 1 to 4, visibility is
            ' left as it was.
            If levelSelected = 1 Then 'Inside
                If Not theFloorMap(i - 1).t_levelProperty = 1 Then
                    tbl.Visible = False
                Else
                    tbl.Visible = True
                End If
            ElseIf levelSelected = 2 Then 'Outside
                If Not theFloorMap(i - 1).t_levelProperty = 2 Then
                    tbl.Visible = False
                Else
                    tbl.Visible = True
                End If
            ElseIf levelSelected = 3 Then 'Upstairs
                If Not theFloorMap(i - 1).t_levelProperty = 3 Then
                    tbl.Visible = False
                Else
                    tbl.Visible = True
                End If
            ElseIf levelSelected = 4 Then 'Downstairs
                If Not theFloorMap(i - 1).t_levelProperty = 4 Then
                    tbl.Visible = False
                Else
                    tbl.Visible = True
                End If
            End If

        Next
        ' The path is released once, after every Region that needs it has been built from it.
        tables2.Dispose()
    End Sub

    ''' <summary>
    ''' Selecting a table stores its number for the arrow buttons and highlights it. resetAllTables
    ''' runs before the colour is set, so this button's highlight is applied after the reset and is
    ''' not cleared by it. Handlers tbl2_Click to tbl50_Click below follow the same steps with their
    ''' own number.
    ''' </summary>
    Private Sub tbl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl1.Click
        ' The number written here must match the branch for this button in getTableSelected, or
        ' the arrow keys would move a different table.
        buttonSelected = 1
        resetAllTables()
        ' The pink colour marks which table the arrow buttons will act on.
        tbl1.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl2.Click
        buttonSelected = 2
        resetAllTables()
        tbl2.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl3.Click
        buttonSelected = 3
        resetAllTables()
        tbl3.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl4.Click
        buttonSelected = 4
        resetAllTables()
        tbl4.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl5.Click
        buttonSelected = 5
        resetAllTables()
        tbl5.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl6.Click
        buttonSelected = 6
        resetAllTables()
        tbl6.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl7.Click
        buttonSelected = 7
        resetAllTables()
        tbl7.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl8.Click
        buttonSelected = 8
        resetAllTables()
        tbl8.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl9.Click
        buttonSelected = 9
        resetAllTables()
        tbl9.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl10.Click
        buttonSelected = 10
        resetAllTables()
        tbl10.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl11.Click
        buttonSelected = 11
        resetAllTables()
        tbl11.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl12.Click
        buttonSelected = 12
        resetAllTables()
        tbl12.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl13.Click
        buttonSelected = 13
        resetAllTables()
        tbl13.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl14.Click
        buttonSelected = 14
        resetAllTables()
        tbl14.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl15.Click
        buttonSelected = 15
        resetAllTables()
        tbl15.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl16.Click
        buttonSelected = 16
        resetAllTables()
        tbl16.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl17.Click
        buttonSelected = 17
        resetAllTables()
        tbl17.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl18.Click
        buttonSelected = 18
        resetAllTables()
        tbl18.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl19.Click
        buttonSelected = 19
        resetAllTables()
        tbl19.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl20.Click
        buttonSelected = 20
        resetAllTables()
        tbl20.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl21.Click
        buttonSelected = 21
        resetAllTables()
        tbl21.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl22.Click
        buttonSelected = 22
        resetAllTables()
        tbl22.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl23.Click
        buttonSelected = 23
        resetAllTables()
        tbl23.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl24.Click
        buttonSelected = 24
        resetAllTables()
        tbl24.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl25.Click
        buttonSelected = 25
        resetAllTables()
        tbl25.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl26.Click
        buttonSelected = 26
        resetAllTables()
        tbl26.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl27.Click
        buttonSelected = 27
        resetAllTables()
        tbl27.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl28.Click
        buttonSelected = 28
        resetAllTables()
        tbl28.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl29.Click
        buttonSelected = 29
        resetAllTables()
        tbl29.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl30.Click
        buttonSelected = 30
        resetAllTables()
        tbl30.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl31.Click
        buttonSelected = 31
        resetAllTables()
        tbl31.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl32.Click
        buttonSelected = 32
        resetAllTables()
        tbl32.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl33.Click
        buttonSelected = 33
        resetAllTables()
        tbl33.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl34.Click
        buttonSelected = 34
        resetAllTables()
        tbl34.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl35.Click
        buttonSelected = 35
        resetAllTables()
        tbl35.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl36.Click
        buttonSelected = 36
        resetAllTables()
        tbl36.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl37.Click
        buttonSelected = 37
        resetAllTables()
        tbl37.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl38.Click
        buttonSelected = 38
        resetAllTables()
        tbl38.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl39.Click
        buttonSelected = 39
        resetAllTables()
        tbl39.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl40.Click
        buttonSelected = 40
        resetAllTables()
        tbl40.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl41.Click
        buttonSelected = 41
        resetAllTables()
        tbl41.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl42.Click
        buttonSelected = 42
        resetAllTables()
        tbl42.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl43.Click
        buttonSelected = 43
        resetAllTables()
        tbl43.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl44.Click
        buttonSelected = 44
        resetAllTables()
        tbl44.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl45.Click
        buttonSelected = 45
        resetAllTables()
        tbl45.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl46.Click
        buttonSelected = 46
        resetAllTables()
        tbl46.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl47.Click
        buttonSelected = 47
        resetAllTables()
        tbl47.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl48.Click
        buttonSelected = 48
        resetAllTables()
        tbl48.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl49.Click
        buttonSelected = 49
        resetAllTables()
        tbl49.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    Private Sub tbl50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl50.Click
        ' 50 is the highest number any handler sets, the same upper bound getTableSelected and
        ' doLoad map to buttons.
        buttonSelected = 50
        resetAllTables()
        tbl50.BackColor = Color.FromArgb(255, 192, 192)
    End Sub

    ''' <summary>
    ''' A mouse-down that reports two clicks is treated as a double click on table 1. The handler
    ''' passes the table number to frmTableLevel, opens it as a modal dialog and then reloads the
    ''' map. The plain Click handler still records the selection for the earlier click.
    ''' </summary>
    Private Sub tbl1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl1.MouseDown
        If e.Clicks = 2 Then
            ' currentTable must be set before ShowDialog, because the dialog is shared and would
            ' otherwise act on whichever table was set last.
            frmTableLevel.currentTable = 1
            ' ShowDialog blocks until the dialog closes, so doLoad on the next line sees whatever
            ' the dialog saved.
            frmTableLevel.ShowDialog()
            ' The whole map is reloaded rather than just this button, so a level change can hide
            ' the table, or a style change can reshape it, straight away.
            doLoad()
        End If
    End Sub
    ''' <summary>
    ''' Same double-click path for table 2. In this file only tables 1 to 3 have a MouseDown
    ''' handler, so double-clicking any other table only selects it.
    ''' </summary>
    Private Sub tbl2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl2.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 2
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub
    ''' <summary>
    ''' Same double-click path for table 3, passing 3 to the dialog before the modal call and
    ''' reloading the map afterwards.
    ''' </summary>
    Private Sub tbl3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbl3.MouseDown
        If e.Clicks = 2 Then
            frmTableLevel.currentTable = 3
            frmTableLevel.ShowDialog()
            doLoad()
        End If
    End Sub
End Class
