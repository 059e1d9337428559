' Shows one of two pages of 61 append buttons, loaded through the product DAO, and lets the user
' edit one slot at a time through frmUpdateAppend. doRefresh writes each slot's item into the
' button text, its cost into the button Name and its color code as a BackColor. The click handler
' reads those three values back, passes them to the dialog and saves the slot by its 1-based
' position when the dialog leaves a positive IDProperty on the shared appendDTO. Closing the form
' calls doAppends on a cache DAO.
Imports JALRATIX.DTO.Product

Public Class frmManageAppends

    ''' <summary>
    ''' Shared so the dialog can work on it. The click handler replaces it just before opening
    ''' frmUpdateAppend and reads its IDProperty afterwards to decide whether to save.
    ''' </summary>
    Public Shared appendDTO As JALRATIX.DTO.Product.appendDTO
    ''' <summary>
    ''' Current page, 1 or 2. Page 2 shifts list indexes and saved positions by 61.
    ''' </summary>
    Dim levelSelected As Integer = 1

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        ' Escape closes the form, which also runs the FormClosing handler below.
        If e.KeyChar = ChrW(System.Windows.Forms.Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmMaintainClients_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' doAppends runs on every close, whether through Escape, Cancel or the window itself.
        Dim cd As New JALRATIX.DAO.Cache.cacheDAOImpl
        cd.doAppends()
        ' Disposes the form on close, so a later use gets a fresh form that reloads in Load.
        Me.Dispose()
    End Sub

    Private Sub frmSelectpopup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A failure to load the icon is swallowed and the default icon stays.
        Try
            Dim ic As New JALRATIX.Common.mainFunctions
            Me.Icon = ic.doReturnIconForBackOffice()
        Catch ex As Exception

        End Try

        ' Every load starts on page 1, whatever page was open last time.
        levelSelected = 1
        Me.doRefresh()
    End Sub

    Private Sub btn_pro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_pro_1.Click, btn_pro_3.Click, btn_pro_2.Click, btn_pro_8.Click, btn_pro_7.Click, btn_pro_6.Click, btn_pro_5.Click, btn_pro_4.Click, btn_pro_9.Click, btn_pro_21.Click, btn_pro_20.Click, btn_pro_19.Click, btn_pro_18.Click, btn_pro_17.Click, btn_pro_16.Click, btn_pro_15.Click, btn_pro_14.Click, btn_pro_13.Click, btn_pro_12.Click, btn_pro_11.Click, btn_pro_10.Click, btn_pro_29.Click, btn_pro_28.Click, btn_pro_27.Click, btn_pro_26.Click, btn_pro_25.Click, btn_pro_24.Click, btn_pro_23.Click, btn_pro_22.Click, btn_pro_35.Click, btn_pro_34.Click, btn_pro_33.Click, btn_pro_32.Click, btn_pro_31.Click, btn_pro_30.Click, btn_pro_49.Click, btn_pro_48.Click, btn_pro_47.Click, btn_pro_46.Click, btn_pro_45.Click, btn_pro_44.Click, btn_pro_43.Click, btn_pro_42.Click, btn_pro_41.Click, btn_pro_40.Click, btn_pro_39.Click, btn_pro_38.Click, btn_pro_61.Click, btn_pro_60.Click, btn_pro_59.Click, btn_pro_58.Click, btn_pro_57.Click, btn_pro_56.Click, btn_pro_55.Click, btn_pro_54.Click, btn_pro_53.Click, btn_pro_52.Click, btn_pro_51.Click, btn_pro_50.Click, btn_pro_37.Click, btn_pro_36.Click
        ' Stays as this unattached button if no listed button has focus. line then stays 0, or 61
        ' on page 2.
        Dim btn As New System.Windows.Forms.Button
        Dim line As Integer = 0
        ' Finds the clicked slot by whichever button has focus, since clicking a button focuses
        ' it. line becomes its 1-based position on the page.
        If btn_pro_1.Focused Then : btn = btn_pro_1 : line = 1
        ElseIf btn_pro_2.Focused Then : btn = btn_pro_2 : line = 2
        ElseIf btn_pro_3.Focused Then : btn = btn_pro_3 : line = 3
        ElseIf btn_pro_4.Focused Then : btn = btn_pro_4 : line = 4
        ElseIf btn_pro_5.Focused Then : btn = btn_pro_5 : line = 5
        ElseIf btn_pro_6.Focused Then : btn = btn_pro_6 : line = 6
        ElseIf btn_pro_7.Focused Then : btn = btn_pro_7 : line = 7
        ElseIf btn_pro_8.Focused Then : btn = btn_pro_8 : line = 8
        ElseIf btn_pro_9.Focused Then : btn = btn_pro_9 : line = 9
        ElseIf btn_pro_10.Focused Then : btn = btn_pro_10 : line = 10
        ElseIf btn_pro_11.Focused Then : btn = btn_pro_11 : line = 11
        ElseIf btn_pro_12.Focused Then : btn = btn_pro_12 : line = 12
        ElseIf btn_pro_13.Focused Then : btn = btn_pro_13 : line = 13
        ElseIf btn_pro_14.Focused Then : btn = btn_pro_14 : line = 14
        ElseIf btn_pro_15.Focused Then : btn = btn_pro_15 : line = 15
        ElseIf btn_pro_16.Focused Then : btn = btn_pro_16 : line = 16
        ElseIf btn_pro_17.Focused Then : btn = btn_pro_17 : line = 17
        ElseIf btn_pro_18.Focused Then : btn = btn_pro_18 : line = 18
        ElseIf btn_pro_19.Focused Then : btn = btn_pro_19 : line = 19
        ElseIf btn_pro_20.Focused Then : btn = btn_pro_20 : line = 20
        ElseIf btn_pro_21.Focused Then : btn = btn_pro_21 : line = 21
        ElseIf btn_pro_22.Focused Then : btn = btn_pro_22 : line = 22
        ElseIf btn_pro_23.Focused Then : btn = btn_pro_23 : line = 23
        ElseIf btn_pro_24.Focused Then : btn = btn_pro_24 : line = 24
        ElseIf btn_pro_25.Focused Then : btn = btn_pro_25 : line = 25
        ElseIf btn_pro_26.Focused Then : btn = btn_pro_26 : line = 26
        ElseIf btn_pro_27.Focused Then : btn = btn_pro_27 : line = 27
        ElseIf btn_pro_28.Focused Then : btn = btn_pro_28 : line = 28
        ElseIf btn_pro_29.Focused Then : btn = btn_pro_29 : line = 29
        ElseIf btn_pro_30.Focused Then : btn = btn_pro_30 : line = 30
        ElseIf btn_pro_31.Focused Then : btn = btn_pro_31 : line = 31
        ElseIf btn_pro_32.Focused Then : btn = btn_pro_32 : line = 32
        ElseIf btn_pro_33.Focused Then : btn = btn_pro_33 : line = 33
        ElseIf btn_pro_34.Focused Then : btn = btn_pro_34 : line = 34
        ElseIf btn_pro_35.Focused Then : btn = btn_pro_35 : line = 35
        ElseIf btn_pro_36.Focused Then : btn = btn_pro_36 : line = 36
        ElseIf btn_pro_37.Focused Then : btn = btn_pro_37 : line = 37
        ElseIf btn_pro_38.Focused Then : btn = btn_pro_38 : line = 38
        ElseIf btn_pro_39.Focused Then : btn = btn_pro_39 : line = 39
        ElseIf btn_pro_40.Focused Then : btn = btn_pro_40 : line = 40
        ElseIf btn_pro_41.Focused Then : btn = btn_pro_41 : line = 41
        ElseIf btn_pro_42.Focused Then : btn = btn_pro_42 : line = 42
        ElseIf btn_pro_43.Focused Then : btn = btn_pro_43 : line = 43
        ElseIf btn_pro_44.Focused Then : btn = btn_pro_44 : line = 44
        ElseIf btn_pro_45.Focused Then : btn = btn_pro_45 : line = 45
        ElseIf btn_pro_46.Focused Then : btn = btn_pro_46 : line = 46
        ElseIf btn_pro_47.Focused Then : btn = btn_pro_47 : line = 47
        ElseIf btn_pro_48.Focused Then : btn = btn_pro_48 : line = 48
        ElseIf btn_pro_49.Focused Then : btn = btn_pro_49 : line = 49
        ElseIf btn_pro_50.Focused Then : btn = btn_pro_50 : line = 50
        ElseIf btn_pro_51.Focused Then : btn = btn_pro_51 : line = 51
        ElseIf btn_pro_52.Focused Then : btn = btn_pro_52 : line = 52
        ElseIf btn_pro_53.Focused Then : btn = btn_pro_53 : line = 53
        ElseIf btn_pro_54.Focused Then : btn = btn_pro_54 : line = 54
        ElseIf btn_pro_55.Focused Then : btn = btn_pro_55 : line = 55
        ElseIf btn_pro_56.Focused Then : btn = btn_pro_56 : line = 56
        ElseIf btn_pro_57.Focused Then : btn = btn_pro_57 : line = 57
        ElseIf btn_pro_58.Focused Then : btn = btn_pro_58 : line = 58
        ElseIf btn_pro_59.Focused Then : btn = btn_pro_59 : line = 59
        ElseIf btn_pro_60.Focused Then : btn = btn_pro_60 : line = 60
        ElseIf btn_pro_61.Focused Then : btn = btn_pro_61 : line = 61
        End If

        ' Page 2 continues the numbering, so button 5 saves as position 5 + 61 = 66, the slot
        ' doRefresh fills from obj(65).
        If levelSelected = 2 Then line = line + 61

        appendDTO = New JALRATIX.DTO.Product.appendDTO()
        ' Name holds the cost written by doRefresh, not the designer name. Handlers are wired
        ' through the WithEvents fields, so renaming does not detach them.
        frmUpdateAppend.t_cost.Text = btn.Name

        ' Must match the placeholder text doRefresh writes for hidden slots. An empty slot opens
        ' with no item and t_show 0.
        If btn.Text = "** empty **" Then
            frmUpdateAppend.t_item.Text = ""
            frmUpdateAppend.t_show = 0
        Else
            frmUpdateAppend.t_item.Text = btn.Text
            frmUpdateAppend.t_show = 1
        End If

        ' Reverse of the color mapping in doRefresh, so each code survives a round trip through
        ' the dialog. Any other color, including Gray, becomes 0. Both mappings must be changed
        ' together.
        If btn.BackColor = Color.FromArgb(243, 73, 74) Then
            frmUpdateAppend.bgColor = 1
        ElseIf btn.BackColor = Color.FromArgb(0, 173, 238) Then
            frmUpdateAppend.bgColor = 2
        ElseIf btn.BackColor = Color.FromArgb(132, 196, 71) Then
            frmUpdateAppend.bgColor = 3
        ElseIf btn.BackColor = Color.FromArgb(238, 178, 64) Then
            frmUpdateAppend.bgColor = 4
        ElseIf btn.BackColor = Color.Olive Then
            frmUpdateAppend.bgColor = 5
        Else
            frmUpdateAppend.bgColor = 0
        End If

        ' ShowDialog blocks until the dialog closes, so the check below sees whatever it left in
        ' appendDTO.
        frmUpdateAppend.ShowDialog()

        ' The DTO was replaced above. If the dialog leaves IDProperty at zero or below, nothing is
        ' saved and the grid is not reloaded.
        If appendDTO.IDProperty > 0 Then
            Dim dao As New JALRATIX.DAO.Product.ProductDAOImpl()
            dao.updateAppend(line, appendDTO)
            Me.doRefresh()
        End If
    End Sub

    ''' <summary>
    ''' Reloads all appends and paints the 61 buttons of the current page from list entries start
    ''' through start + 60.
    ''' </summary>
    Public Sub doRefresh()
        Dim dao As New JALRATIX.DAO.Product.ProductDAOImpl()
        Dim obj As New List(Of DTO.Product.appendDTO)
        ' The list is indexed from 0. Page 1 needs at least 61 entries and page 2 at least 122, or
        ' obj(j) is out of range.
        obj = dao.getAllAppends()

        Dim btn As New System.Windows.Forms.Button
        Dim start As Integer = 0

        If levelSelected = 2 Then start = 61

        ' The loop always starts at 0, not at start, so on page 2 it covers j = 0 to 121.
        For j As Integer = 0 To (start + 60)
            ' j is compared with start + k. On page 2 no branch matches for j below 61, so btn
            ' keeps the unattached button from above: those entries are read but never painted on
            ' the form. For example, j = 65 on page 2 gives k = 4, so btn_pro_5.
            If j = start + 0 Then : btn = btn_pro_1
            ElseIf j = start + 1 Then : btn = btn_pro_2
            ElseIf j = start + 2 Then : btn = btn_pro_3
            ElseIf j = start + 3 Then : btn = btn_pro_4
            ElseIf j = start + 4 Then : btn = btn_pro_5
            ElseIf j = start + 5 Then : btn = btn_pro_6
            ElseIf j = start + 6 Then : btn = btn_pro_7
            ElseIf j = start + 7 Then : btn = btn_pro_8
            ElseIf j = start + 8 Then : btn = btn_pro_9
            ElseIf j = start + 9 Then : btn = btn_pro_10
            ElseIf j = start + 10 Then : btn = btn_pro_11
            ElseIf j = start + 11 Then : btn = btn_pro_12
            ElseIf j = start + 12 Then : btn = btn_pro_13
            ElseIf j = start + 13 Then : btn = btn_pro_14
            ElseIf j = start + 14 Then : btn = btn_pro_15
            ElseIf j = start + 15 Then : btn = btn_pro_16
            ElseIf j = start + 16 Then : btn = btn_pro_17
            ElseIf j = start + 17 Then : btn = btn_pro_18
            ElseIf j = start + 18 Then : btn = btn_pro_19
            ElseIf j = start + 19 Then : btn = btn_pro_20
            ElseIf j = start + 20 Then : btn = btn_pro_21
            ElseIf j = start + 21 Then : btn = btn_pro_22
            ElseIf j = start + 22 Then : btn = btn_pro_23
            ElseIf j = start + 23 Then : btn = btn_pro_24
            ElseIf j = start + 24 Then : btn = btn_pro_25
            ElseIf j = start + 25 Then : btn = btn_pro_26
            ElseIf j = start + 26 Then : btn = btn_pro_27
            ElseIf j = start + 27 Then : btn = btn_pro_28
            ElseIf j = start + 28 Then : btn = btn_pro_29
            ElseIf j = start + 29 Then : btn = btn_pro_30
            ElseIf j = start + 30 Then : btn = btn_pro_31
            ElseIf j = start + 31 Then : btn = btn_pro_32
            ElseIf j = start + 32 Then : btn = btn_pro_33
            ElseIf j = start + 33 Then : btn = btn_pro_34
            ElseIf j = start + 34 Then : btn = btn_pro_35
            ElseIf j = start + 35 Then : btn = btn_pro_36
            ElseIf j = start + 36 Then : btn = btn_pro_37
            ElseIf j = start + 37 Then : btn = btn_pro_38
            ElseIf j = start + 38 Then : btn = btn_pro_39
            ElseIf j = start + 39 Then : btn = btn_pro_40
            ElseIf j = start + 40 Then : btn = btn_pro_41
            ElseIf j = start + 41 Then : btn = btn_pro_42
            ElseIf j = start + 42 Then : btn = btn_pro_43
            ElseIf j = start + 43 Then : btn = btn_pro_44
            ElseIf j = start + 44 Then : btn = btn_pro_45
            ElseIf j = start + 45 Then : btn = btn_pro_46
            ElseIf j = start + 46 Then : btn = btn_pro_47
            ElseIf j = start + 47 Then : btn = btn_pro_48
            ElseIf j = start + 48 Then : btn = btn_pro_49
            ElseIf j = start + 49 Then : btn = btn_pro_50
            ElseIf j = start + 50 Then : btn = btn_pro_51
            ElseIf j = start + 51 Then : btn = btn_pro_52
            ElseIf j = start + 52 Then : btn = btn_pro_53
            ElseIf j = start + 53 Then : btn = btn_pro_54
            ElseIf j = start + 54 Then : btn = btn_pro_55
            ElseIf j = start + 55 Then : btn = btn_pro_56
            ElseIf j = start + 56 Then : btn = btn_pro_57
            ElseIf j = start + 57 Then : btn = btn_pro_58
            ElseIf j = start + 58 Then : btn = btn_pro_59
            ElseIf j = start + 59 Then : btn = btn_pro_60
            ElseIf j = start + 60 Then : btn = btn_pro_61
            End If

            ' Resets the button before filling it, so nothing from the other page remains.
            btn.Text = ""
            btn.BackColor = Color.Gray
            btn.Visible = True

            ' Only t_show = 1 puts the stored item and cost on the button. Any other value shows
            ' the placeholder.
            If obj(j).t_showProperty = 1 Then
                btn.Text = obj(j).t_itemProperty
                btn.Name = obj(j).t_costProperty

                ' Color codes 1 to 5 select the five slot colors. Any other code falls back to
                ' Gray, which the click handler reads back as 0.
                If obj(j).t_colorProperty = 1 Then
                    btn.BackColor = Color.FromArgb(243, 73, 74)
                ElseIf obj(j).t_colorProperty = 2 Then
                    btn.BackColor = Color.FromArgb(0, 173, 238)
                ElseIf obj(j).t_colorProperty = 3 Then
                    btn.BackColor = Color.FromArgb(132, 196, 71)
                ElseIf obj(j).t_colorProperty = 4 Then
                    btn.BackColor = Color.FromArgb(238, 178, 64)
                ElseIf obj(j).t_colorProperty = 5 Then
                    btn.BackColor = Color.Olive
                Else
                    btn.BackColor = Color.Gray
                End If
            Else
                btn.Text = "** empty **"
                ' The integer becomes the string "0", so an empty slot gives the dialog a cost of
                ' "0".
                btn.Name = 0
                btn.BackColor = Color.Gray
            End If
        Next j

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closing here still runs the FormClosing handler, so doAppends runs even when nothing was
        ' edited.
        Me.Close()
    End Sub

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        ' Selects page 1. The active tab button turns gray and the other dark gray.
        levelSelected = 1
        btn1.BackColor = Color.Gray
        btn2.BackColor = Color.FromArgb(64, 64, 64)
        Me.doRefresh()
    End Sub

    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        ' Selects page 2, so the grid shows list entries 61 to 121, and clicks save positions 62
        ' to 122.
        levelSelected = 2
        btn1.BackColor = Color.FromArgb(64, 64, 64)
        btn2.BackColor = Color.Gray
        Me.doRefresh()
    End Sub

End Class
