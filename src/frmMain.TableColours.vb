' Repaints the fifty table buttons tbl1 to tbl50 from two collections, in three passes that must
' run in this order. The first pass resets every button to a dark idle look showing its name from
' getTableName. The second walks veryHeavyOpenOrderDTO and marks each button whose table has an
' open order with the elapsed minutes, switching printed orders to a leaving state. The third
' walks the table numbers in veryHeavyAllTables and tints listed buttons that are not in the
' open-order blue. Each pass maps a number to its button through its own copy of the same
' if-chain, so changing the number of tables means editing all three.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Sub doColorAndMinuteTablesAndReservationColors()
        ' Timer1 is turned off here and turned back on only by the last statement, so an exception
        ' anywhere in between leaves Timer1 off.
        Timer1.Enabled = False
        ' The New Button is only a placeholder. Every i from 1 to 50 hits a branch below, so
        ' currentTable is always one of the form's buttons when its properties are set in pass
        ' one.
        Dim currentTable As New Button

        ' Pass one has to come first because the later passes touch only buttons that match an
        ' order or a listed table. Without this reset, a button marked on an earlier call would
        ' keep its old colour and minutes after its order leaves the list.
        For i = 1 To 50
            If i = 1 Then
                currentTable = Me.tbl1
            ElseIf i = 2 Then
                currentTable = Me.tbl2
            ElseIf i = 3 Then
                currentTable = Me.tbl3
            ElseIf i = 4 Then
                currentTable = Me.tbl4
            ElseIf i = 5 Then
                currentTable = Me.tbl5
            ElseIf i = 6 Then
                currentTable = Me.tbl6
            ElseIf i = 7 Then
                currentTable = Me.tbl7
            ElseIf i = 8 Then
                currentTable = Me.tbl8
            ElseIf i = 9 Then
                currentTable = Me.tbl9
            ElseIf i = 10 Then
                currentTable = Me.tbl10
            ElseIf i = 11 Then
                currentTable = Me.tbl11
            ElseIf i = 12 Then
                currentTable = Me.tbl12
            ElseIf i = 13 Then
                currentTable = Me.tbl13
            ElseIf i = 14 Then
                currentTable = Me.tbl14
            ElseIf i = 15 Then
                currentTable = Me.tbl15
            ElseIf i = 16 Then
                currentTable = Me.tbl16
            ElseIf i = 17 Then
                currentTable = Me.tbl17
            ElseIf i = 18 Then
                currentTable = Me.tbl18
            ElseIf i = 19 Then
                currentTable = Me.tbl19
            ElseIf i = 20 Then
                currentTable = Me.tbl20
            ElseIf i = 21 Then
                currentTable = Me.tbl21
            ElseIf i = 22 Then
                currentTable = Me.tbl22
            ElseIf i = 23 Then
                currentTable = Me.tbl23
            ElseIf i = 24 Then
                currentTable = Me.tbl24
            ElseIf i = 25 Then
                currentTable = Me.tbl25
            ElseIf i = 26 Then
                currentTable = Me.tbl26
            ElseIf i = 27 Then
                currentTable = Me.tbl27
            ElseIf i = 28 Then
                currentTable = Me.tbl28
            ElseIf i = 29 Then
                currentTable = Me.tbl29
            ElseIf i = 30 Then
                currentTable = Me.tbl30
            ElseIf i = 31 Then
                currentTable = Me.tbl31
            ElseIf i = 32 Then
                currentTable = Me.tbl32
            ElseIf i = 33 Then
                currentTable = Me.tbl33
            ElseIf i = 34 Then
                currentTable = Me.tbl34
            ElseIf i = 35 Then
                currentTable = Me.tbl35
            ElseIf i = 36 Then
                currentTable = Me.tbl36
            ElseIf i = 37 Then
                currentTable = Me.tbl37
            ElseIf i = 38 Then
                currentTable = Me.tbl38
            ElseIf i = 39 Then
                currentTable = Me.tbl39
            ElseIf i = 40 Then
                currentTable = Me.tbl40
            ElseIf i = 41 Then
                currentTable = Me.tbl41
            ElseIf i = 42 Then
                currentTable = Me.tbl42
            ElseIf i = 43 Then
                currentTable = Me.tbl43
            ElseIf i = 44 Then
                currentTable = Me.tbl44
            ElseIf i = 45 Then
                currentTable = Me.tbl45
            ElseIf i = 46 Then
                currentTable = Me.tbl46
            ElseIf i = 47 Then
                currentTable = Me.tbl47
            ElseIf i = 48 Then
                currentTable = Me.tbl48
            ElseIf i = 49 Then
                currentTable = Me.tbl49
            ElseIf i = 50 Then
                currentTable = Me.tbl50
            End If

            ' The idle look is dark grey (51,51,51) with white text. Name is not reset here, so a
            ' Name written by pass two on an earlier call stays until pass two writes it again.
            currentTable.BackColor = Color.FromArgb(51, 51, 51)
            ' getTableName is called for every button on each repaint and again several times per
            ' match in pass two. It must return the same value for the same i during the repaint,
            ' or the name match and the caption will disagree.
            currentTable.Text = getTableName(i)
            currentTable.ForeColor = Color.White
        Next
        ' Pass two checks every order against all fifty buttons, so its work is the order count
        ' times 50. With an empty list, Count - 1 is -1 and the body never runs.
        For ASL = 0 To veryHeavyOpenOrderDTO.Count - 1
            For i = 1 To 50
                If i = 1 Then
                    currentTable = Me.tbl1
                ElseIf i = 2 Then
                    currentTable = Me.tbl2
                ElseIf i = 3 Then
                    currentTable = Me.tbl3
                ElseIf i = 4 Then
                    currentTable = Me.tbl4
                ElseIf i = 5 Then
                    currentTable = Me.tbl5
                ElseIf i = 6 Then
                    currentTable = Me.tbl6
                ElseIf i = 7 Then
                    currentTable = Me.tbl7
                ElseIf i = 8 Then
                    currentTable = Me.tbl8
                ElseIf i = 9 Then
                    currentTable = Me.tbl9
                ElseIf i = 10 Then
                    currentTable = Me.tbl10
                ElseIf i = 11 Then
                    currentTable = Me.tbl11
                ElseIf i = 12 Then
                    currentTable = Me.tbl12
                ElseIf i = 13 Then
                    currentTable = Me.tbl13
                ElseIf i = 14 Then
                    currentTable = Me.tbl14
                ElseIf i = 15 Then
                    currentTable = Me.tbl15
                ElseIf i = 16 Then
                    currentTable = Me.tbl16
                ElseIf i = 17 Then
                    currentTable = Me.tbl17
                ElseIf i = 18 Then
                    currentTable = Me.tbl18
                ElseIf i = 19 Then
                    currentTable = Me.tbl19
                ElseIf i = 20 Then
                    currentTable = Me.tbl20
                ElseIf i = 21 Then
                    currentTable = Me.tbl21
                ElseIf i = 22 Then
                    currentTable = Me.tbl22
                ElseIf i = 23 Then
                    currentTable = Me.tbl23
                ElseIf i = 24 Then
                    currentTable = Me.tbl24
                ElseIf i = 25 Then
                    currentTable = Me.tbl25
                ElseIf i = 26 Then
                    currentTable = Me.tbl26
                ElseIf i = 27 Then
                    currentTable = Me.tbl27
                ElseIf i = 28 Then
                    currentTable = Me.tbl28
                ElseIf i = 29 Then
                    currentTable = Me.tbl29
                ElseIf i = 30 Then
                    currentTable = Me.tbl30
                ElseIf i = 31 Then
                    currentTable = Me.tbl31
                ElseIf i = 32 Then
                    currentTable = Me.tbl32
                ElseIf i = 33 Then
                    currentTable = Me.tbl33
                ElseIf i = 34 Then
                    currentTable = Me.tbl34
                ElseIf i = 35 Then
                    currentTable = Me.tbl35
                ElseIf i = 36 Then
                    currentTable = Me.tbl36
                ElseIf i = 37 Then
                    currentTable = Me.tbl37
                ElseIf i = 38 Then
                    currentTable = Me.tbl38
                ElseIf i = 39 Then
                    currentTable = Me.tbl39
                ElseIf i = 40 Then
                    currentTable = Me.tbl40
                ElseIf i = 41 Then
                    currentTable = Me.tbl41
                ElseIf i = 42 Then
                    currentTable = Me.tbl42
                ElseIf i = 43 Then
                    currentTable = Me.tbl43
                ElseIf i = 44 Then
                    currentTable = Me.tbl44
                ElseIf i = 45 Then
                    currentTable = Me.tbl45
                ElseIf i = 46 Then
                    currentTable = Me.tbl46
                ElseIf i = 47 Then
                    currentTable = Me.tbl47
                ElseIf i = 48 Then
                    currentTable = Me.tbl48
                ElseIf i = 49 Then
                    currentTable = Me.tbl49
                ElseIf i = 50 Then
                    currentTable = Me.tbl50
                End If

                ' A match needs TableNameProperty to be the literal prefix "TABLE: " followed by
                ' getTableName(i). For a table named "7", the order must carry "TABLE: 7"; "TABLE
                ' 7" or "7" alone matches no button. When several orders name the same table, each
                ' overwrites the one before, so the last matching order in the list decides the
                ' colour and text.
                If veryHeavyOpenOrderDTO.Item(ASL).TableNameProperty = "TABLE: " & getTableName(i) Then
                    Dim buttonName As String = ""

                    currentTable.BackColor = Color.FromArgb(0, 173, 238)
                    buttonName = "Min."
                    ' The first line of Text is the table name, and the second is the minutes
                    ' followed directly by "Min.". With name "7" and MinuteDifferenceProperty 15,
                    ' the caption reads "7" over "15Min.", with no space before the suffix.
                    currentTable.Text = getTableName(i) & vbCrLf & veryHeavyOpenOrderDTO.Item(ASL).MinuteDifferenceProperty & buttonName
                    ' Name gets the same two-line value with "TABLE " in front, so the control's
                    ' Name changes whenever the minute count does.
                    currentTable.Name = "TABLE " & getTableName(i) & vbCrLf & veryHeavyOpenOrderDTO.Item(ASL).MinuteDifferenceProperty & buttonName

                    ' isPrintedProperty = 1 overrides the blue just set: the button turns
                    ' (255,120,124) and the minutes are dropped from Text. Any other value,
                    ' including 0, keeps the blue minute display.
                    If veryHeavyOpenOrderDTO.Item(ASL).isPrintedProperty = 1 Then
                        currentTable.BackColor = Color.FromArgb(255, 120, 124)
                        ' With the button's UseMnemonic at its default of True, the leading & is
                        ' not drawn. It makes the L an underlined access key, so the caption shows
                        ' as LEAVING- followed by the table name.
                        currentTable.Text = "&LEAVING-" & getTableName(i)
                    End If

                End If


            Next

        Next
        ' Pass three picks buttons by table number rather than by name, comparing each entry with
        ' 1 to 50. A number listed twice does no harm, because the second visit applies the same
        ' tint or finds it already there. An empty list skips the loop.
        For f = 1 To veryHeavyAllTables.Count
            Dim tableButton As Button = New Button

            ' f runs from 1 to Count, so f - 1 is the zero-based index. For example, with Count 3
            ' the items 0, 1 and 2 are read. A value outside 1 to 50 leaves tableButton as the detached
            ' new Button, and the colour change below shows nowhere.
            If veryHeavyAllTables.Item(f - 1) = 1 Then
                tableButton = Me.tbl1
            ElseIf veryHeavyAllTables.Item(f - 1) = 2 Then
                tableButton = Me.tbl2
            ElseIf veryHeavyAllTables.Item(f - 1) = 3 Then
                tableButton = Me.tbl3
            ElseIf veryHeavyAllTables.Item(f - 1) = 4 Then
                tableButton = Me.tbl4
            ElseIf veryHeavyAllTables.Item(f - 1) = 5 Then
                tableButton = Me.tbl5
            ElseIf veryHeavyAllTables.Item(f - 1) = 6 Then
                tableButton = Me.tbl6
            ElseIf veryHeavyAllTables.Item(f - 1) = 7 Then
                tableButton = Me.tbl7
            ElseIf veryHeavyAllTables.Item(f - 1) = 8 Then
                tableButton = Me.tbl8
            ElseIf veryHeavyAllTables.Item(f - 1) = 9 Then
                tableButton = Me.tbl9
            ElseIf veryHeavyAllTables.Item(f - 1) = 10 Then
                tableButton = Me.tbl10
            ElseIf veryHeavyAllTables.Item(f - 1) = 11 Then
                tableButton = Me.tbl11
            ElseIf veryHeavyAllTables.Item(f - 1) = 12 Then
                tableButton = Me.tbl12
            ElseIf veryHeavyAllTables.Item(f - 1) = 13 Then
                tableButton = Me.tbl13
            ElseIf veryHeavyAllTables.Item(f - 1) = 14 Then
                tableButton = Me.tbl14
            ElseIf veryHeavyAllTables.Item(f - 1) = 15 Then
                tableButton = Me.tbl15
            ElseIf veryHeavyAllTables.Item(f - 1) = 16 Then
                tableButton = Me.tbl16
            ElseIf veryHeavyAllTables.Item(f - 1) = 17 Then
                tableButton = Me.tbl17
            ElseIf veryHeavyAllTables.Item(f - 1) = 18 Then
                tableButton = Me.tbl18
            ElseIf veryHeavyAllTables.Item(f - 1) = 19 Then
                tableButton = Me.tbl19
            ElseIf veryHeavyAllTables.Item(f - 1) = 20 Then
                tableButton = Me.tbl20
            ElseIf veryHeavyAllTables.Item(f - 1) = 21 Then
                tableButton = Me.tbl21
            ElseIf veryHeavyAllTables.Item(f - 1) = 22 Then
                tableButton = Me.tbl22
            ElseIf veryHeavyAllTables.Item(f - 1) = 23 Then
                tableButton = Me.tbl23
            ElseIf veryHeavyAllTables.Item(f - 1) = 24 Then
                tableButton = Me.tbl24
            ElseIf veryHeavyAllTables.Item(f - 1) = 25 Then
                tableButton = Me.tbl25
            ElseIf veryHeavyAllTables.Item(f - 1) = 26 Then
                tableButton = Me.tbl26
            ElseIf veryHeavyAllTables.Item(f - 1) = 27 Then
                tableButton = Me.tbl27
            ElseIf veryHeavyAllTables.Item(f - 1) = 28 Then
                tableButton = Me.tbl28
            ElseIf veryHeavyAllTables.Item(f - 1) = 29 Then
                tableButton = Me.tbl29
            ElseIf veryHeavyAllTables.Item(f - 1) = 30 Then
                tableButton = Me.tbl30
            ElseIf veryHeavyAllTables.Item(f - 1) = 31 Then
                tableButton = Me.tbl31
            ElseIf veryHeavyAllTables.Item(f - 1) = 32 Then
                tableButton = Me.tbl32
            ElseIf veryHeavyAllTables.Item(f - 1) = 33 Then
                tableButton = Me.tbl33
            ElseIf veryHeavyAllTables.Item(f - 1) = 34 Then
                tableButton = Me.tbl34
            ElseIf veryHeavyAllTables.Item(f - 1) = 35 Then
                tableButton = Me.tbl35
            ElseIf veryHeavyAllTables.Item(f - 1) = 36 Then
                tableButton = Me.tbl36
            ElseIf veryHeavyAllTables.Item(f - 1) = 37 Then
                tableButton = Me.tbl37
            ElseIf veryHeavyAllTables.Item(f - 1) = 38 Then
                tableButton = Me.tbl38
            ElseIf veryHeavyAllTables.Item(f - 1) = 39 Then
                tableButton = Me.tbl39
            ElseIf veryHeavyAllTables.Item(f - 1) = 40 Then
                tableButton = Me.tbl40
            ElseIf veryHeavyAllTables.Item(f - 1) = 41 Then
                tableButton = Me.tbl41
            ElseIf veryHeavyAllTables.Item(f - 1) = 42 Then
                tableButton = Me.tbl42
            ElseIf veryHeavyAllTables.Item(f - 1) = 43 Then
                tableButton = Me.tbl43
            ElseIf veryHeavyAllTables.Item(f - 1) = 44 Then
                tableButton = Me.tbl44
            ElseIf veryHeavyAllTables.Item(f - 1) = 45 Then
                tableButton = Me.tbl45
            ElseIf veryHeavyAllTables.Item(f - 1) = 46 Then
                tableButton = Me.tbl46
            ElseIf veryHeavyAllTables.Item(f - 1) = 47 Then
                tableButton = Me.tbl47
            ElseIf veryHeavyAllTables.Item(f - 1) = 48 Then
                tableButton = Me.tbl48
            ElseIf veryHeavyAllTables.Item(f - 1) = 49 Then
                tableButton = Me.tbl49
            ElseIf veryHeavyAllTables.Item(f - 1) = 50 Then
                tableButton = Me.tbl50
            End If
            ' The tint (245,152,41) goes on every listed button except those whose colour is the
            ' open-order blue or (64,64,64). The leaving colour (255,120,124) from pass two is not
            ' excluded, so a listed table with a printed order takes this tint while keeping its
            ' LEAVING caption. Buttons that are not listed and have no order stay dark grey
            ' (51,51,51).
            If tableButton.BackColor <> Color.FromArgb(0, 173, 238) And tableButton.BackColor <> Color.FromArgb(64, 64, 64) Then
                tableButton.BackColor = Color.FromArgb(245, 152, 41)
            End If

        Next

        ' Timer1 runs again only after all three passes have finished, so the buttons are never
        ' left with some passes applied and others not when this line is reached.
        Timer1.Enabled = True

    End Sub

End Class
