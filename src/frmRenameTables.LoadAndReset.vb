' Lets the user rename up to fifty tabs, tab_1 to tab_50, and save those names. On load, the names
' returned by getTableNames are copied onto the tabs in list order. The reset button reads all
' fifty tab captions back in the same order, sends them to saveTableNames, shows an information
' dialog and closes the form. Because both directions use the same position-to-tab mapping,
' loading and then saving with no edits writes back the same names in the same order. Button1
' closes the form without saving, so any edits on screen are dropped.
Imports JALRATIX.Common
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports JALRATIX.DTO.SimplyTouchForTakeaway

Partial Public Class frmRenameTables
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the form loads. It sets the icon, selects the first tab and then overwrites tab
    ''' captions with the stored names, one per list position.
    ''' </summary>
    Private Sub frmFloorMap_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Any exception while getting the icon is caught and ignored, so a failure here leaves the
        ' form's existing icon in place and loading still goes on to fill the tab names.
        Try
            Dim functions As mainFunctions = New mainFunctions()
            Me.Icon = functions.doReturnIconForBackOffice()

        Catch ex As Exception

        End Try

        ' Selects tab_1 before the captions are filled in, so the first tab is the one selected
        ' when the form appears.
        tab_1.Select()

        ' The DAO is created locally for each load and is not kept on the form, so the reset
        ' handler creates its own instance.
        Dim simplyTouchDAOImpl As simplyTouchDAOImpl = New simplyTouchDAOImpl()
        Dim tableNames As List(Of tableNamesDTO) = New List(Of tableNamesDTO)
        ' The empty list built on the line above is replaced here by the list that getTableNames
        ' returns, so only the returned list is used.
        tableNames = simplyTouchDAOImpl.getTableNames()


        ' The loop uses i from 1 to Count and reads Item(i - 1), so list position 0 goes to tab_1.
        ' With three names, tab_1 to tab_3 get them and tab_4 to tab_50 keep the captions they
        ' already had. An empty list skips the loop. If there are more than fifty names, the extra
        ' ones match no branch and are ignored.
        For i As Integer = 1 To tableNames.Count

            ' Each tab is a separate control, so the index picks which one gets the caption. A new
            ' tab has to be added both here and in btnReset_Click, or load and save will stop
            ' matching.
            If i = 1 Then
                tab_1.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 2 Then
                tab_2.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 3 Then
                tab_3.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 4 Then
                tab_4.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 5 Then
                tab_5.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 6 Then
                tab_6.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 7 Then
                tab_7.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 8 Then
                tab_8.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 9 Then
                tab_9.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 10 Then
                tab_10.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 11 Then
                tab_11.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 12 Then
                tab_12.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 13 Then
                tab_13.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 14 Then
                tab_14.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 15 Then
                tab_15.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 16 Then
                tab_16.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 17 Then
                tab_17.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 18 Then
                tab_18.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 19 Then
                tab_19.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 20 Then
                tab_20.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 21 Then
                tab_21.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 22 Then
                tab_22.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 23 Then
                tab_23.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 24 Then
                tab_24.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 25 Then
                tab_25.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 26 Then
                tab_26.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 27 Then
                tab_27.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 28 Then
                tab_28.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 29 Then
                tab_29.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 30 Then
                tab_30.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 31 Then
                tab_31.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 32 Then
                tab_32.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 33 Then
                tab_33.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 34 Then
                tab_34.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 35 Then
                tab_35.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 36 Then
                tab_36.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 37 Then
                tab_37.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 38 Then
                tab_38.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 39 Then
                tab_39.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 40 Then
                tab_40.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 41 Then
                tab_41.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 42 Then
                tab_42.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 43 Then
                tab_43.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 44 Then
                tab_44.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 45 Then
                tab_45.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 46 Then
                tab_46.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 47 Then
                tab_47.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 48 Then
                tab_48.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 49 Then
                tab_49.Text = tableNames.Item(i - 1).tableNameProperty
            ElseIf i = 50 Then
                tab_50.Text = tableNames.Item(i - 1).tableNameProperty
            End If

        Next i


    End Sub


    ''' <summary>
    ''' Saves the current captions of all fifty tabs as the stored table names, whether or not they
    ''' were edited. It then tells the user and closes the form.
    ''' </summary>
    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click

        Dim simplyTouchDAOImpl As simplyTouchDAOImpl = New simplyTouchDAOImpl()
        ' The list is filled in tab order, so its position i - 1 always holds the caption of
        ' tab_i, the same mapping the load handler uses.
        Dim tableNames As List(Of tableNamesDTO) = New List(Of tableNamesDTO)

        ' The loop always runs exactly fifty times, so the list passed to saveTableNames has fifty
        ' entries even if fewer names were loaded. Tabs that got no stored name on load are saved
        ' with whatever caption they still show.
        For i As Integer = 1 To 50
            ' A fresh DTO is made on each pass, so every list entry is its own object and no name
            ' overwrites an earlier one.
            Dim tableNamesDTO As tableNamesDTO = New tableNamesDTO()

            ' Reads tab_i's current Text into the DTO. With i = 3, the caption of tab_3 becomes
            ' list entry 2.
            If i = 1 Then
                tableNamesDTO.tableNameProperty = tab_1.Text()
            ElseIf i = 2 Then
                tableNamesDTO.tableNameProperty = tab_2.Text()
            ElseIf i = 3 Then
                tableNamesDTO.tableNameProperty = tab_3.Text()
            ElseIf i = 4 Then
                tableNamesDTO.tableNameProperty = tab_4.Text()
            ElseIf i = 5 Then
                tableNamesDTO.tableNameProperty = tab_5.Text()
            ElseIf i = 6 Then
                tableNamesDTO.tableNameProperty = tab_6.Text()
            ElseIf i = 7 Then
                tableNamesDTO.tableNameProperty = tab_7.Text()
            ElseIf i = 8 Then
                tableNamesDTO.tableNameProperty = tab_8.Text()
            ElseIf i = 9 Then
                tableNamesDTO.tableNameProperty = tab_9.Text()
            ElseIf i = 10 Then
                tableNamesDTO.tableNameProperty = tab_10.Text()
            ElseIf i = 11 Then
                tableNamesDTO.tableNameProperty = tab_11.Text()
            ElseIf i = 12 Then
                tableNamesDTO.tableNameProperty = tab_12.Text()
            ElseIf i = 13 Then
                tableNamesDTO.tableNameProperty = tab_13.Text()
            ElseIf i = 14 Then
                tableNamesDTO.tableNameProperty = tab_14.Text()
            ElseIf i = 15 Then
                tableNamesDTO.tableNameProperty = tab_15.Text()
            ElseIf i = 16 Then
                tableNamesDTO.tableNameProperty = tab_16.Text()
            ElseIf i = 17 Then
                tableNamesDTO.tableNameProperty = tab_17.Text()
            ElseIf i = 18 Then
                tableNamesDTO.tableNameProperty = tab_18.Text()
            ElseIf i = 19 Then
                tableNamesDTO.tableNameProperty = tab_19.Text()
            ElseIf i = 20 Then
                tableNamesDTO.tableNameProperty = tab_20.Text()
            ElseIf i = 21 Then
                tableNamesDTO.tableNameProperty = tab_21.Text()
            ElseIf i = 22 Then
                tableNamesDTO.tableNameProperty = tab_22.Text()
            ElseIf i = 23 Then
                tableNamesDTO.tableNameProperty = tab_23.Text()
            ElseIf i = 24 Then
                tableNamesDTO.tableNameProperty = tab_24.Text()
            ElseIf i = 25 Then
                tableNamesDTO.tableNameProperty = tab_25.Text()
            ElseIf i = 26 Then
                tableNamesDTO.tableNameProperty = tab_26.Text()
            ElseIf i = 27 Then
                tableNamesDTO.tableNameProperty = tab_27.Text()
            ElseIf i = 28 Then
                tableNamesDTO.tableNameProperty = tab_28.Text()
            ElseIf i = 29 Then
                tableNamesDTO.tableNameProperty = tab_29.Text()
            ElseIf i = 30 Then
                tableNamesDTO.tableNameProperty = tab_30.Text()
            ElseIf i = 31 Then
                tableNamesDTO.tableNameProperty = tab_31.Text()
            ElseIf i = 32 Then
                tableNamesDTO.tableNameProperty = tab_32.Text()
            ElseIf i = 33 Then
                tableNamesDTO.tableNameProperty = tab_33.Text()
            ElseIf i = 34 Then
                tableNamesDTO.tableNameProperty = tab_34.Text()
            ElseIf i = 35 Then
                tableNamesDTO.tableNameProperty = tab_35.Text()
            ElseIf i = 36 Then
                tableNamesDTO.tableNameProperty = tab_36.Text()
            ElseIf i = 37 Then
                tableNamesDTO.tableNameProperty = tab_37.Text()
            ElseIf i = 38 Then
                tableNamesDTO.tableNameProperty = tab_38.Text()
            ElseIf i = 39 Then
                tableNamesDTO.tableNameProperty = tab_39.Text()
            ElseIf i = 40 Then
                tableNamesDTO.tableNameProperty = tab_40.Text()
            ElseIf i = 41 Then
                tableNamesDTO.tableNameProperty = tab_41.Text()
            ElseIf i = 42 Then
                tableNamesDTO.tableNameProperty = tab_42.Text()
            ElseIf i = 43 Then
                tableNamesDTO.tableNameProperty = tab_43.Text()
            ElseIf i = 44 Then
                tableNamesDTO.tableNameProperty = tab_44.Text()
            ElseIf i = 45 Then
                tableNamesDTO.tableNameProperty = tab_45.Text()
            ElseIf i = 46 Then
                tableNamesDTO.tableNameProperty = tab_46.Text()
            ElseIf i = 47 Then
                tableNamesDTO.tableNameProperty = tab_47.Text()
            ElseIf i = 48 Then
                tableNamesDTO.tableNameProperty = tab_48.Text()
            ElseIf i = 49 Then
                tableNamesDTO.tableNameProperty = tab_49.Text()
            ElseIf i = 50 Then
                tableNamesDTO.tableNameProperty = tab_50.Text()
            End If
            ' Adds the DTO after the branch, so the entry is appended even in the unlikely case
            ' that no branch matched.
            tableNames.Add(tableNamesDTO)
        Next i


        ' The whole list of fifty names goes to the DAO in one call, after every tab has been
        ' read.
        simplyTouchDAOImpl.saveTableNames(tableNames)

        ' The message goes into frmInformation's label before the dialog is shown, so the dialog
        ' opens with this text already in place.
        frmInformation.lblInformation.Text = "Floor Map updated." & vbCrLf & _
            "Please restart ELRODEX POS to view new changes."
        ' ShowDialog is modal, so the next line runs only after the user closes the information
        ' dialog.
        frmInformation.ShowDialog()

        ' The form closes only after saving and after the dialog is dismissed. Saving again means
        ' opening the form again, which reloads the names from storage.
        Me.Close()

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs)

        Me.Close()

    End Sub

    ''' <summary>
    ''' Closes the form without calling saveTableNames, so any captions changed since loading are
    ''' not stored.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
