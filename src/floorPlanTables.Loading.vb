' Drives a restaurant floor-plan form built from fifty fixed buttons, tbl1 to tbl50. On load it
' places the form, captions the four level tabs from otherSettings, runs the first tab's click
' handler and then calls populateTables. doLoad reads the saved layout records and positions,
' sizes, shapes and shows or hides each button by its index and the current levelSelected.
' populateTables first resets every button to a grey default with its table name, then marks
' tables that have open restaurant orders through fixBtn. Both passes map a number i to button
' tbli with the same if-chain, so record i always drives tbli.
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Point
Imports ADODB
Imports JALRATIX.Common.Constants
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports JALRATIX.DTO.SimplyTouchForTakeaway
Imports JALRATIX.DTO.Order
Imports JALRATIX.DAO.Order
Imports JALRATIX.Common

Partial Public Class floorPlanTables
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared, so it holds one value for every instance of this form; closing any instance resets
    ''' it to 0.
    ''' </summary>
    Public Shared FllorMapTableSelected As Integer = 0
    ''' <summary>
    ''' Shared like the field above, but nothing in this file resets it on close, so it keeps its
    ''' value between openings of the form.
    ''' </summary>
    Public Shared tableToMerge As Integer = 0

    ''' <summary>
    ''' Character 27 is Escape; marking the key handled before closing stops it from being processed
    ''' further.
    ''' </summary>
    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(27) Then
            e.Handled = True
            Close()
        End If
    End Sub

	''' <summary>
	''' Replacing lastClickedBtn with a new, unplaced Button and zeroing the shared selection makes
	''' the next opening start with no remembered table.
	''' </summary>
	Private Sub frmMaintainClients_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		lastClickedBtn = New Button
        FllorMapTableSelected = 0
    End Sub

    Private Sub floorPlan_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' doLoad moves buttons to (5000, 5000) to take them off screen, and this check reads an X
        ' of 5000 or more the same way; the form then falls back to the fixed point (15, 20)
        ' instead of following the panel.
        If frmMain.xPanel_TableOptions.Location.X < 5000 Then
            Me.Location = New Point(frmMain.xPanel_TableOptions.Location.X, frmMain.xPanel_TableOptions.Location.Y)
        Else
            Me.Location = New Point(15, 20)
        End If

        ' The four level tabs take their captions from settings rather than from the designer.
        btn1.Text = otherSettings.t_insideProperty

        btn2.Text = otherSettings.t_outsideProperty

        btn3.Text = otherSettings.t_upstairsProperty

        btn4.Text = otherSettings.t_downstairsProperty

        ' The level tab click runs before populateTables. An exception from either call ends the
        ' load with a message and the form still opens.
        Try
            btn1_Click_1(sender, e)
            populateTables()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Public Sub doLoad()
        ' When btn5 has this red back colour, the form shows pnlTab and skips the layout entirely,
        ' so the buttons keep whatever placement they last had.
        If btn5.BackColor = Color.FromArgb(243, 73, 74) Then
            pnlTab.Visible = True
        Else
            pnlTab.Visible = False
            Try
                ' The list order sets the mapping: record 0 drives tbl1, record 1 drives tbl2, and
                ' so on. With fewer than 50 records, the remaining buttons are left as they were.
                ' An empty list skips the loop.
                Dim floormapDAO As New simplyTouchDAOImpl
                Dim theFloorMapTables As New List(Of floorMapDTO)
                theFloorMapTables = floormapDAO.getFloorMap

                ' One 60x60 ellipse is built before the loop and used for every round table. It is
                ' disposed only after the loop ends.
                Dim ellipse As System.Drawing.Drawing2D.GraphicsPath = New System.Drawing.Drawing2D.GraphicsPath
                ellipse.AddEllipse(New Rectangle(New Point(0, 0), New Size(60, 60)))

                ' This placeholder is replaced on the first pass. Past 50 records no branch
                ' matches, so theBtn still points at tbl50, and each later record is applied to
                ' tbl50 again.
                Dim theBtn As New Button
                For i As Integer = 1 To theFloorMapTables.Count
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
                    Elseif i = 31 Then
                        theBtn = tbl31
                    Elseif i = 32 Then
                        theBtn = tbl32
                    Elseif i = 33 Then
                        theBtn = tbl33
                    Elseif i = 34 Then
                        theBtn = tbl34
                    Elseif i = 35 Then
                        theBtn = tbl35
                    Elseif i = 36 Then
                        theBtn = tbl36
                    Elseif i = 37 Then
                        theBtn = tbl37
                    Elseif i = 38 Then
                        theBtn = tbl38
                    Elseif i = 39 Then
                        theBtn = tbl39
                    Elseif i = 40 Then
                        theBtn = tbl40
                    Elseif i = 41 Then
                        theBtn = tbl41
                    Elseif i = 42 Then
                        theBtn = tbl42
                    Elseif i = 43 Then
                        theBtn = tbl43
                    Elseif i = 44 Then
                        theBtn = tbl44
                    Elseif i = 45 Then
                        theBtn = tbl45
                    Elseif i = 46 Then
                        theBtn = tbl46
                    Elseif i = 47 Then
                        theBtn = tbl47
                    Elseif i = 48 Then
                        theBtn = tbl48
                    Elseif i = 49 Then
                        theBtn = tbl49
                    Elseif i = 50 Then
                        theBtn = tbl50
                    End If

                    ' The record's X and Y give the button's top-left corner on the form.
                    theBtn.Location = New Size(theFloorMapTables(i - 1).theXProperty, theFloorMapTables(i - 1).theYProperty)
                    ' Style codes choose size and shape: 0 is 60x49, 1 is a 60x60 circle clipped
                    ' by the ellipse region, 2 is 120x49, 3 is 60x98 and 4 is 120x98. Setting
                    ' Region to Nothing clears a circle clip left from an earlier layout. Any
                    ' other code leaves size and region unchanged.
                    If theFloorMapTables(i - 1).t_styleProperty = 0 Then
                        theBtn.Size = New Point(60, 49)
                        theBtn.Region = Nothing
                    ElseIf theFloorMapTables(i - 1).t_styleProperty = 1 Then
                        theBtn.Size = New Point(60, 60)
                        theBtn.Region = New Region(ellipse)
                    ElseIf theFloorMapTables(i - 1).t_styleProperty = 2 Then
                        theBtn.Size = New Point(120, 49)
                        theBtn.Region = Nothing
                    ElseIf theFloorMapTables(i - 1).t_styleProperty = 3 Then
                        theBtn.Size = New Point(60, 98)
                        theBtn.Region = Nothing
                    ElseIf theFloorMapTables(i - 1).t_styleProperty = 4 Then
                        theBtn.Size = New Point(120, 98)
                        theBtn.Region = Nothing
                    End If

                    ' Only tables whose stored level equals levelSelected stay visible. For
                    ' example, with levelSelected = 2, a record with level 3 hides its button. A
                    ' levelSelected outside 1 to 4 leaves visibility as it was.
                    If levelSelected = 1 Then
                        If theFloorMapTables(i - 1).t_levelProperty <> 1 Then
                            theBtn.Visible = False
                        Else
                            theBtn.Visible = True
                        End If
                    ElseIf levelSelected = 2 Then
                        If theFloorMapTables(i - 1).t_levelProperty <> 2 Then
                            theBtn.Visible = False
                        Else
                            theBtn.Visible = True
                        End If
                    ElseIf levelSelected = 3 Then
                        If theFloorMapTables(i - 1).t_levelProperty <> 3 Then
                            theBtn.Visible = False
                        Else
                            theBtn.Visible = True
                        End If
                    ElseIf levelSelected = 4 Then
                        If theFloorMapTables(i - 1).t_levelProperty <> 4 Then
                            theBtn.Visible = False
                        Else
                            theBtn.Visible = True
                        End If
                    End If

                    ' A stored X of exactly 612 moves the button to (5000, 5000), off the form.
                    ' This overrides the location set above, whatever visibility the level check
                    ' chose.
                    If theFloorMapTables(i - 1).theXProperty = 612 Then
                        theBtn.Location = New Size(5000, 5000)
                    End If
                Next
                ellipse.Dispose()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the occupancy display from scratch on each call, so a table whose order has closed
    ''' goes back to grey.
    ''' </summary>
    Public Sub populateTables()
        Dim orderDao As New orderDAOImpl
        Dim theTables As New List(Of openOrders)
        theTables = orderDao.getOpenRestaurantOrders
        Dim theBtn As New Button
        ' The first pass covers all 50 buttons, whether or not doLoad placed them. Each button's
        ' text is its name from frmMain.getTableName, and its Name is that name prefixed with
        ' "Table ".
        For i As Integer = 1 To 50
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
            Elseif i = 31 Then
                theBtn = tbl31
            Elseif i = 32 Then
                theBtn = tbl32
            Elseif i = 33 Then
                theBtn = tbl33
            Elseif i = 34 Then
                theBtn = tbl34
            Elseif i = 35 Then
                theBtn = tbl35
            Elseif i = 36 Then
                theBtn = tbl36
            Elseif i = 37 Then
                theBtn = tbl37
            Elseif i = 38 Then
                theBtn = tbl38
            Elseif i = 39 Then
                theBtn = tbl39
            Elseif i = 40 Then
                theBtn = tbl40
            Elseif i = 41 Then
                theBtn = tbl41
            Elseif i = 42 Then
                theBtn = tbl42
            Elseif i = 43 Then
                theBtn = tbl43
            Elseif i = 44 Then
                theBtn = tbl44
            Elseif i = 45 Then
                theBtn = tbl45
            Elseif i = 46 Then
                theBtn = tbl46
            Elseif i = 47 Then
                theBtn = tbl47
            Elseif i = 48 Then
                theBtn = tbl48
            Elseif i = 49 Then
                theBtn = tbl49
            Elseif i = 50 Then
                theBtn = tbl50
            End If

            theBtn.BackColor = System.Drawing.Color.FromArgb(51, 51, 51)
            theBtn.Text = frmMain.getTableName(i)
            theBtn.Name = "Table " & frmMain.getTableName(i)
        Next

        ' Every open order is checked against all 50 table names. A match needs the order's table
        ' name to equal "TABLE: " followed by the table name; for a table named "5", that is
        ' "TABLE: 5". If two orders match the same table, fixBtn runs twice and the later order's
        ' minutes are shown.
        For j As Integer = 0 To theTables.Count - 1
            For k As Integer = 1 To 50
                If k = 1 Then
                    theBtn = tbl1
                ElseIf k = 2 Then
                    theBtn = tbl2
                ElseIf k = 3 Then
                    theBtn = tbl3
                ElseIf k = 4 Then
                    theBtn = tbl4
                ElseIf k = 5 Then
                    theBtn = tbl5
                ElseIf k = 6 Then
                    theBtn = tbl6
                ElseIf k = 7 Then
                    theBtn = tbl7
                ElseIf k = 8 Then
                    theBtn = tbl8
                ElseIf k = 9 Then
                    theBtn = tbl9
                ElseIf k = 10 Then
                    theBtn = tbl10
                ElseIf k = 11 Then
                    theBtn = tbl11
                ElseIf k = 12 Then
                    theBtn = tbl12
                ElseIf k = 13 Then
                    theBtn = tbl13
                ElseIf k = 14 Then
                    theBtn = tbl14
                ElseIf k = 15 Then
                    theBtn = tbl15
                ElseIf k = 16 Then
                    theBtn = tbl16
                ElseIf k = 17 Then
                    theBtn = tbl17
                ElseIf k = 18 Then
                    theBtn = tbl18
                ElseIf k = 19 Then
                    theBtn = tbl19
                ElseIf k = 20 Then
                    theBtn = tbl20
                ElseIf k = 21 Then
                    theBtn = tbl21
                ElseIf k = 22 Then
                    theBtn = tbl22
                ElseIf k = 23 Then
                    theBtn = tbl23
                ElseIf k = 24 Then
                    theBtn = tbl24
                ElseIf k = 25 Then
                    theBtn = tbl25
                ElseIf k = 26 Then
                    theBtn = tbl26
                ElseIf k = 27 Then
                    theBtn = tbl27
                ElseIf k = 28 Then
                    theBtn = tbl28
                ElseIf k = 29 Then
                    theBtn = tbl29
                ElseIf k = 30 Then
                    theBtn = tbl30
                Elseif k = 31 Then
                    theBtn = tbl31
                Elseif k = 32 Then
                    theBtn = tbl32
                Elseif k = 33 Then
                    theBtn = tbl33
                Elseif k = 34 Then
                    theBtn = tbl34
                Elseif k = 35 Then
                    theBtn = tbl35
                Elseif k = 36 Then
                    theBtn = tbl36
                Elseif k = 37 Then
                    theBtn = tbl37
                Elseif k = 38 Then
                    theBtn = tbl38
                Elseif k = 39 Then
                    theBtn = tbl39
                Elseif k = 40 Then
                    theBtn = tbl40
                Elseif k = 41 Then
                    theBtn = tbl41
                Elseif k = 42 Then
                    theBtn = tbl42
                Elseif k = 43 Then
                    theBtn = tbl43
                Elseif k = 44 Then
                    theBtn = tbl44
                Elseif k = 45 Then
                    theBtn = tbl45
                Elseif k = 46 Then
                    theBtn = tbl46
                Elseif k = 47 Then
                    theBtn = tbl47
                Elseif k = 48 Then
                    theBtn = tbl48
                Elseif k = 49 Then
                    theBtn = tbl49
                Elseif k = 50 Then
                    theBtn = tbl50
                End If
                ' An order whose name matches none of the 50 tables changes nothing on the plan.
                If theTables(j).TableNameProperty = "TABLE: " & frmMain.getTableName(k) Then
                    fixBtn(theBtn, theTables(j).MinuteDifferenceProperty, k)
                End If
            Next
        Next

        theTables = New List(Of openOrders)
        theTables = orderDao.getOpenTakeawayOrders
        theBtn = New Button
    End Sub

    ''' <summary>
    ''' Marks one button as occupied by giving it a blue back colour and two lines of text: the
    ''' table name, then the minutes from diff. For table "7" with diff = 12, the text is "7", a
    ''' newline, then "12 Min.". The unit is " Min." for every value, including 1.
    ''' </summary>
    Public Sub fixBtn(ByVal theBtn As Button, ByVal diff As Integer, ByVal btnNumber As Integer)
        Dim minOrMins As String = ""
        theBtn.BackColor = System.Drawing.Color.FromArgb(0, 173, 238)
        minOrMins = " Min."

        theBtn.Text = frmMain.getTableName(btnNumber) & vbNewLine & diff & minOrMins
        ' Name is set to "TABLE " plus the same two-line text, so an occupied button's Name
        ' differs from the "Table " name set in the reset pass. Code that looks buttons up by Name
        ' must allow for both forms.
        theBtn.Name = "TABLE " & frmMain.getTableName(btnNumber) & vbNewLine & diff & minOrMins
    End Sub

End Class
