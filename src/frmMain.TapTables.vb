' Drives a floor of fifty table buttons numbered 101 to 150 on the main form. populateTap first
' resets every button to its own number and one of three greys, chosen by number range. It then
' turns a button blue and adds elapsed minutes when an open restaurant order names that table. The
' shared click handler finds the focused button and stores its number in TableTakeawaySelected. It
' then reads the colour populateTap left on that button: a grey table goes to login or showTap,
' and any other colour goes to selectTableTakeaway. The click branch is only meaningful after
' populateTap has coloured the buttons.
Imports JALRATIX.DAO.Order
Imports JALRATIX.DTO
Partial Public Class frmMain

#Region "Select Table"

#Disable Warning
    ''' <summary>
    ''' One handler serves all fifty buttons, and the Handles list is not in numeric order. The code
    ''' does not use sender to find the clicked table. It asks which button holds focus, since a
    ''' clicked button takes focus.
    ''' </summary>
    Private Sub tbl101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbl101.Click, _
        tbl130.Click, tbl129.Click, tbl128.Click, tbl114.Click, tbl102.Click, tbl140.Click, tbl127.Click, _
        tbl139.Click, tbl103.Click, tbl113.Click, tbl126.Click, tbl115.Click, tbl150.Click, tbl141.Click, _
        tbl125.Click, tbl138.Click, tbl104.Click, tbl112.Click, tbl124.Click, tbl116.Click, tbl149.Click, _
        tbl142.Click, tbl123.Click, tbl137.Click, tbl105.Click, tbl111.Click, tbl131.Click, tbl117.Click, _
        tbl148.Click, tbl143.Click, tbl122.Click, tbl136.Click, tbl106.Click, tbl110.Click, tbl132.Click, _
        tbl118.Click, tbl147.Click, tbl144.Click, tbl121.Click, tbl135.Click, tbl107.Click, tbl109.Click, tbl133.Click, _
        tbl119.Click, tbl146.Click, tbl145.Click, tbl120.Click, tbl134.Click, tbl108.Click
#Enable Warning
        ' When barcodeFlag is 1 the click is passed to enterKeyPressed and no table is selected,
        ' so TableTakeawaySelected keeps its previous value.
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' tblButton starts as a new, unattached Button so it is never Nothing. The focus chain
            ' below replaces it with the matched control.
            Dim tblButton As New Windows.Forms.Button
            ' tableNumb stays 0 only on the Else path at the end of the chain, and that path exits
            ' the method. Any code after the chain therefore sees a number from 101 to 150.
            Dim tableNumb As Integer = 0
            ' Buttons are tested in order 101 to 150, and the first one found focused wins. Adding
            ' a table means adding a branch here, another in the Select below, more in both loops
            ' of populateTap, and the control in the Handles list.
            If tbl101.Focused Then
                tblButton = tbl101 : tableNumb = 101
            ElseIf tbl102.Focused Then
                tblButton = tbl102 : tableNumb = 102
            ElseIf tbl103.Focused Then
                tblButton = tbl103 : tableNumb = 103
            ElseIf tbl104.Focused Then
                tblButton = tbl104 : tableNumb = 104
            ElseIf tbl105.Focused Then
                tblButton = tbl105 : tableNumb = 105
            ElseIf tbl106.Focused Then
                tblButton = tbl106 : tableNumb = 106
            ElseIf tbl107.Focused Then
                tblButton = tbl107 : tableNumb = 107
            ElseIf tbl108.Focused Then
                tblButton = tbl108 : tableNumb = 108
            ElseIf tbl109.Focused Then
                tblButton = tbl109 : tableNumb = 109
            ElseIf tbl110.Focused Then
                tblButton = tbl110 : tableNumb = 110
            ElseIf tbl111.Focused Then
                tblButton = tbl111 : tableNumb = 111
            ElseIf tbl112.Focused Then
                tblButton = tbl112 : tableNumb = 112
            ElseIf tbl113.Focused Then
                tblButton = tbl113 : tableNumb = 113
            ElseIf tbl114.Focused Then
                tblButton = tbl114 : tableNumb = 114
            ElseIf tbl115.Focused Then
                tblButton = tbl115 : tableNumb = 115
            ElseIf tbl116.Focused Then
                tblButton = tbl116 : tableNumb = 116
            ElseIf tbl117.Focused Then
                tblButton = tbl117 : tableNumb = 117
            ElseIf tbl118.Focused Then
                tblButton = tbl118 : tableNumb = 118
            ElseIf tbl119.Focused Then
                tblButton = tbl119 : tableNumb = 119
            ElseIf tbl120.Focused Then
                tblButton = tbl120 : tableNumb = 120
            ElseIf tbl121.Focused Then
                tblButton = tbl121 : tableNumb = 121
            ElseIf tbl122.Focused Then
                tblButton = tbl122 : tableNumb = 122
            ElseIf tbl123.Focused Then
                tblButton = tbl123 : tableNumb = 123
            ElseIf tbl124.Focused Then
                tblButton = tbl124 : tableNumb = 124
            ElseIf tbl125.Focused Then
                tblButton = tbl125 : tableNumb = 125
            ElseIf tbl126.Focused Then
                tblButton = tbl126 : tableNumb = 126
            ElseIf tbl127.Focused Then
                tblButton = tbl127 : tableNumb = 127
            ElseIf tbl128.Focused Then
                tblButton = tbl128 : tableNumb = 128
            ElseIf tbl129.Focused Then
                tblButton = tbl129 : tableNumb = 129
            ElseIf tbl130.Focused Then
                tblButton = tbl130 : tableNumb = 130
            ElseIf tbl131.Focused Then
                tblButton = tbl131 : tableNumb = 131
            ElseIf tbl132.Focused Then
                tblButton = tbl132 : tableNumb = 132
            ElseIf tbl133.Focused Then
                tblButton = tbl133 : tableNumb = 133
            ElseIf tbl134.Focused Then
                tblButton = tbl134 : tableNumb = 134
            ElseIf tbl135.Focused Then
                tblButton = tbl135 : tableNumb = 135
            ElseIf tbl136.Focused Then
                tblButton = tbl136 : tableNumb = 136
            ElseIf tbl137.Focused Then
                tblButton = tbl137 : tableNumb = 137
            ElseIf tbl138.Focused Then
                tblButton = tbl138 : tableNumb = 138
            ElseIf tbl139.Focused Then
                tblButton = tbl139 : tableNumb = 139
            ElseIf tbl140.Focused Then
                tblButton = tbl140 : tableNumb = 140
            ElseIf tbl141.Focused Then
                tblButton = tbl141 : tableNumb = 141
            ElseIf tbl142.Focused Then
                tblButton = tbl142 : tableNumb = 142
            ElseIf tbl143.Focused Then
                tblButton = tbl143 : tableNumb = 143
            ElseIf tbl144.Focused Then
                tblButton = tbl144 : tableNumb = 144
            ElseIf tbl145.Focused Then
                tblButton = tbl145 : tableNumb = 145
            ElseIf tbl146.Focused Then
                tblButton = tbl146 : tableNumb = 146
            ElseIf tbl147.Focused Then
                tblButton = tbl147 : tableNumb = 147
            ElseIf tbl148.Focused Then
                tblButton = tbl148 : tableNumb = 148
            ElseIf tbl149.Focused Then
                tblButton = tbl149 : tableNumb = 149
            ElseIf tbl150.Focused Then
                tblButton = tbl150 : tableNumb = 150
            Else
                ' This branch is reached when none of the fifty buttons reports focus. The message
                ' text is set on frmError before hideThenShow(0) is called. The method then
                ' returns without touching TableTakeawaySelected or the floor panels.
                frmError.lblError.Text = _
                    "Oops! ELRODEX POS has detected that more than 1 table were selected." & vbCrLf & _
                    "Please select 1 table, touch screen is too sensitive :("
                hideThenShow(0)
                Exit Sub
            End If

            ' The number is stored in the shared field before branching. Both the login or showTap
            ' path and the selectTableTakeaway path run with it already set.
            TableTakeawaySelected = tableNumb


            ' tableNumb is always 101 to 150 here because the Else above exits, so exactly one
            ' case matches. tblButton ends up as the same control the focus chain chose.
            Select Case tableNumb
                Case 101
                    tblButton = tbl101
                Case 102
                    tblButton = tbl102
                Case 103
                    tblButton = tbl103
                Case 104
                    tblButton = tbl104
                Case 105
                    tblButton = tbl105
                Case 106
                    tblButton = tbl106
                Case 107
                    tblButton = tbl107
                Case 108
                    tblButton = tbl108
                Case 109
                    tblButton = tbl109
                Case 110
                    tblButton = tbl110
                Case 111
                    tblButton = tbl111
                Case 112
                    tblButton = tbl112
                Case 113
                    tblButton = tbl113
                Case 114
                    tblButton = tbl114
                Case 115
                    tblButton = tbl115
                Case 116
                    tblButton = tbl116
                Case 117
                    tblButton = tbl117
                Case 118
                    tblButton = tbl118
                Case 119
                    tblButton = tbl119
                Case 120
                    tblButton = tbl120
                Case 121
                    tblButton = tbl121
                Case 122
                    tblButton = tbl122
                Case 123
                    tblButton = tbl123
                Case 124
                    tblButton = tbl124
                Case 125
                    tblButton = tbl125
                Case 126
                    tblButton = tbl126
                Case 127
                    tblButton = tbl127
                Case 128
                    tblButton = tbl128
                Case 129
                    tblButton = tbl129
                Case 130
                    tblButton = tbl130
                Case 131
                    tblButton = tbl131
                Case 132
                    tblButton = tbl132
                Case 133
                    tblButton = tbl133
                Case 134
                    tblButton = tbl134
                Case 135
                    tblButton = tbl135
                Case 136
                    tblButton = tbl136
                Case 137
                    tblButton = tbl137
                Case 138
                    tblButton = tbl138
                Case 139
                    tblButton = tbl139
                Case 140
                    tblButton = tbl140
                Case 141
                    tblButton = tbl141
                Case 142
                    tblButton = tbl142
                Case 143
                    tblButton = tbl143
                Case 144
                    tblButton = tbl144
                Case 145
                    tblButton = tbl145
                Case 146
                    tblButton = tbl146
                Case 147
                    tblButton = tbl147
                Case 148
                    tblButton = tbl148
                Case 149
                    tblButton = tbl149
                Case 150
                    tblButton = tbl150
            End Select

            ' The three greys are exactly the ones populateTap assigns by range: (64,64,64) for
            ' 101–120, (74,74,74) for 121–140 and (92,92,92) for 141–150. For example, table 125
            ' with no open order is (74,74,74) and takes this branch. A table populateTap turned
            ' blue (0,173,238) matches none of them and goes to the Else. If the colours in
            ' populateTap change, this test must change with them.
            If tblButton.BackColor = Color.FromArgb(64, 64, 64) Or _
               tblButton.BackColor = Color.FromArgb(74, 74, 74) Or _
               tblButton.BackColor = Color.FromArgb(92, 92, 92) Then
                ' When isLoggedIn is 0, goBackAfterLogin is set to 15 and the login screen is
                ' shown instead of showTap. The chosen table is already held in
                ' TableTakeawaySelected.
                If Common.Constants.isLoggedIn = 0 Then
                    goBackAfterLogin = 15
                    showLogin()
                Else
                    showTap()
                End If
            Else
                ' panelToHideFloor is sized to the floor panel's width and height, and the floor
                ' panel is hidden. Both happen before selectTableTakeaway runs.
                panelToHideFloor.Size = New Point(xPanel_Floor.Width, xPanel_Floor.Height)
                xPanel_Floor.Visible = False
                selectTableTakeaway()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the fifty buttons from the order store. It calls hideTables first, then makes two
    ''' passes: one resets every button, and one marks the tables that have open orders.
    ''' </summary>
    Sub populateTap()
        hideTables()
        ' The same orderDAOImpl instance also supplies getTapDetails for each matched table in the
        ' second pass.
        Dim orderOBJ As New orderDAOImpl
        Dim openOrders As New List(Of DTO.Order.openOrders)
        ' The list created on the line above is replaced by the returned one. If the returned list
        ' is empty, the second pass does not run and every button stays grey.
        openOrders = orderOBJ.getOpenRestaurantOrders

        ' One variable is reused through both loops. Because table_Id only runs from 101 to 150,
        ' every iteration's Select matches a case and retargets it.
        Dim tblButton As New Windows.Forms.Button
        ' First pass: every button gets its number as text and a grey by range. For example, table
        ' 130 shows "130" on (74,74,74), and table 145 shows "145" on (92,92,92).
        For table_Id As Integer = 101 To 150
            Select Case table_Id
                Case 101
                    tblButton = tbl101
                Case 102
                    tblButton = tbl102
                Case 103
                    tblButton = tbl103
                Case 104
                    tblButton = tbl104
                Case 105
                    tblButton = tbl105
                Case 106
                    tblButton = tbl106
                Case 107
                    tblButton = tbl107
                Case 108
                    tblButton = tbl108
                Case 109
                    tblButton = tbl109
                Case 110
                    tblButton = tbl110
                Case 111
                    tblButton = tbl111
                Case 112
                    tblButton = tbl112
                Case 113
                    tblButton = tbl113
                Case 114
                    tblButton = tbl114
                Case 115
                    tblButton = tbl115
                Case 116
                    tblButton = tbl116
                Case 117
                    tblButton = tbl117
                Case 118
                    tblButton = tbl118
                Case 119
                    tblButton = tbl119
                Case 120
                    tblButton = tbl120
                Case 121
                    tblButton = tbl121
                Case 122
                    tblButton = tbl122
                Case 123
                    tblButton = tbl123
                Case 124
                    tblButton = tbl124
                Case 125
                    tblButton = tbl125
                Case 126
                    tblButton = tbl126
                Case 127
                    tblButton = tbl127
                Case 128
                    tblButton = tbl128
                Case 129
                    tblButton = tbl129
                Case 130
                    tblButton = tbl130
                Case 131
                    tblButton = tbl131
                Case 132
                    tblButton = tbl132
                Case 133
                    tblButton = tbl133
                Case 134
                    tblButton = tbl134
                Case 135
                    tblButton = tbl135
                Case 136
                    tblButton = tbl136
                Case 137
                    tblButton = tbl137
                Case 138
                    tblButton = tbl138
                Case 139
                    tblButton = tbl139
                Case 140
                    tblButton = tbl140
                Case 141
                    tblButton = tbl141
                Case 142
                    tblButton = tbl142
                Case 143
                    tblButton = tbl143
                Case 144
                    tblButton = tbl144
                Case 145
                    tblButton = tbl145
                Case 146
                    tblButton = tbl146
                Case 147
                    tblButton = tbl147
                Case 148
                    tblButton = tbl148
                Case 149
                    tblButton = tbl149
                Case 150
                    tblButton = tbl150
            End Select
            ' An Integer is assigned to a String property here, which depends on VB's implicit
            ' conversion.
            tblButton.Text = table_Id

            ' The bands are 101–120, 121–140 and 141–150, and the last one falls through to the
            ' Else. These exact ARGB values are what the click handler compares against to decide
            ' its branch.
            If table_Id >= 101 And table_Id < 121 Then
                tblButton.BackColor = Color.FromArgb(64, 64, 64)
            ElseIf table_Id >= 121 And table_Id < 141 Then
                tblButton.BackColor = Color.FromArgb(74, 74, 74)
            Else
                tblButton.BackColor = Color.FromArgb(92, 92, 92)
            End If
        Next

        ' Second pass: for each open order, every one of the fifty buttons is checked. A list of N
        ' orders costs 50 × N comparisons. An order whose table name matches no button changes
        ' nothing. If two orders name the same table, the later one in the list sets the final
        ' text and Name.
        For i = 0 To openOrders.Count - 1
            For table_Id As Integer = 101 To 150
                Select Case table_Id
                    Case 101
                        tblButton = tbl101
                    Case 102
                        tblButton = tbl102
                    Case 103
                        tblButton = tbl103
                    Case 104
                        tblButton = tbl104
                    Case 105
                        tblButton = tbl105
                    Case 106
                        tblButton = tbl106
                    Case 107
                        tblButton = tbl107
                    Case 108
                        tblButton = tbl108
                    Case 109
                        tblButton = tbl109
                    Case 110
                        tblButton = tbl110
                    Case 111
                        tblButton = tbl111
                    Case 112
                        tblButton = tbl112
                    Case 113
                        tblButton = tbl113
                    Case 114
                        tblButton = tbl114
                    Case 115
                        tblButton = tbl115
                    Case 116
                        tblButton = tbl116
                    Case 117
                        tblButton = tbl117
                    Case 118
                        tblButton = tbl118
                    Case 119
                        tblButton = tbl119
                    Case 120
                        tblButton = tbl120
                    Case 121
                        tblButton = tbl121
                    Case 122
                        tblButton = tbl122
                    Case 123
                        tblButton = tbl123
                    Case 124
                        tblButton = tbl124
                    Case 125
                        tblButton = tbl125
                    Case 126
                        tblButton = tbl126
                    Case 127
                        tblButton = tbl127
                    Case 128
                        tblButton = tbl128
                    Case 129
                        tblButton = tbl129
                    Case 130
                        tblButton = tbl130
                    Case 131
                        tblButton = tbl131
                    Case 132
                        tblButton = tbl132
                    Case 133
                        tblButton = tbl133
                    Case 134
                        tblButton = tbl134
                    Case 135
                        tblButton = tbl135
                    Case 136
                        tblButton = tbl136
                    Case 137
                        tblButton = tbl137
                    Case 138
                        tblButton = tbl138
                    Case 139
                        tblButton = tbl139
                    Case 140
                        tblButton = tbl140
                    Case 141
                        tblButton = tbl141
                    Case 142
                        tblButton = tbl142
                    Case 143
                        tblButton = tbl143
                    Case 144
                        tblButton = tbl144
                    Case 145
                        tblButton = tbl145
                    Case 146
                        tblButton = tbl146
                    Case 147
                        tblButton = tbl147
                    Case 148
                        tblButton = tbl148
                    Case 149
                        tblButton = tbl149
                    Case 150
                        tblButton = tbl150
                End Select
                ' The match is an exact string comparison against "TABLE: " plus the number, such
                ' as "TABLE: 107". A different case, spacing or format in TableNameProperty will
                ' not match, and the button stays grey.
                If openOrders.Item(i).TableNameProperty = "TABLE: " & table_Id Then
                    Dim suffix As String = ""
                    ' Blue (0,173,238) is none of the three greys, so clicking this table later
                    ' leads to selectTableTakeaway rather than login or showTap.
                    tblButton.BackColor = Color.FromArgb(0, 173, 238)
                    suffix = "Min."
                    ' getTapDetails is called once for each matched table. Its trimmed result
                    ' decides the first text line: a blank result shows the table number,
                    ' otherwise the returned text is shown. For example, table 107 with blank
                    ' details and MinuteDifferenceProperty 12 shows "107", a line break, then
                    ' "12Min.".
                    Dim sDisplay As String = orderOBJ.getTapDetails(table_Id, 1)
                    If sDisplay.Trim = "" Then
                        tblButton.Text = table_Id & vbCrLf & openOrders.Item(i).MinuteDifferenceProperty & suffix
                    Else
                        tblButton.Text = sDisplay & vbCrLf & openOrders.Item(i).MinuteDifferenceProperty & suffix
                    End If
                    ' The control's Name is overwritten, for example to "TABLE 107" plus a line
                    ' break and "12Min.". The form's fields still reach the control, because they
                    ' hold the object itself rather than looking it up by Name. The first pass
                    ' never resets Name, so it keeps this value on later refreshes until another
                    ' match overwrites it.
                    tblButton.Name = "TABLE " & table_Id & vbCrLf & openOrders.Item(i).MinuteDifferenceProperty & suffix
                End If
            Next
        Next

    End Sub

#End Region

End Class
