' Lets the cashier attach extra notes and charges to the last cart line, and opens and closes the
' miscellaneous-amount panel. doLoadAppend shows the append panel and doRefreshAppend fills its 61
' tiles from the cached append list, one page at a time. Each tile click adds its text and cost to
' the shared appendItem and appendCost, with a prefix set by the mode buttons. doHideAppend then
' writes that text and cost into the last cart line and rebuilds it through addFromUpdateCart.
' Panels are shown by moving them to (147, 68) and hidden by moving them to (5000, 5000), and the
' main panel is disabled while one is open.
Imports System.Data.SqlClient
Imports System.Management
Imports System.ServiceModel
Imports CrystalDecisions.Shared
Imports System.Globalization
Imports JALRATIX.Common

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Like every handler here, this one passes the click to enterKeyPressed when barcodeFlag is 1
    ''' and skips its own action.
    ''' </summary>
    Private Sub btnTillExpenses_Main_Click(sender As System.Object, e As System.EventArgs) Handles btnTillExpenses_Main.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Sets the flag before the load call so doLoadTillExpenses and later code can tell the
            ' screen was opened from this button.
            comingFromTillExpenses = 1
            doLoadTillExpenses()
        End If
    End Sub

    ''' <summary>
    ''' Opens the append panel. It sets the mode to 1, then refreshes the tiles, then locks the main
    ''' panel so only the append panel takes input.
    ''' </summary>
    Sub doLoadAppend()
        isSelectedAppend = 1
        doRefreshAppend()
        xPanel_Main.Enabled = False
        ' Moving the panel onto the visible area is how it is shown; doHideAppend moves it back
        ' off-screen.
        xPanel_Append.Location = New Point(147, 68)
    End Sub

    ''' <summary>
    ''' Closes the append panel. If any append text was built up, it first merges that text into the
    ''' last cart line.
    ''' </summary>
    Sub doHideAppend()
        If appendItem.Trim <> "" Then
            Dim savedProduct As Object = Nothing
            Dim savedPrice As Object = Nothing
            Dim restoreLast As Boolean = False
            ' Any exception in these steps is caught and shown to the user, and the last item's
            ' name and price are put back if its cart line was not rebuilt. The panel below still
            ' re-enables the main panel and hides itself either way.
            Try
                ' The last line's name and price are saved before they are changed. restoreLast
                ' turns True only after both values are saved, so the catch block restores them
                ' only when there is something to put back.
                savedProduct = cartDTO(cartDTO.Count - 1).t_productProperty
                savedPrice = cartDTO(cartDTO.Count - 1).t_sellingPriceProperty
                restoreLast = True
                ' The append text goes on a new line under the product name, and its summed cost
                ' is added to the line's selling price. For example, "Burger" at 5.00 with
                ' appendItem "EX: Cheese" and appendCost 0.50 becomes "Burger" / "EX: Cheese" at
                ' 5.50.
                cartDTO(cartDTO.Count - 1).t_productProperty &= vbNewLine & appendItem
                cartDTO(cartDTO.Count - 1).t_sellingPriceProperty += appendCost
                ' Rebuilds the cart line from the updated fields. Quantity is passed as Integer,
                ' price as String, and category unchanged.
                addFromUpdateCart(cartDTO(cartDTO.Count - 1).t_productProperty, CInt(cartDTO(cartDTO.Count - 1).t_qtyProperty), CStr(cartDTO(cartDTO.Count - 1).t_sellingPriceProperty), cartDTO(cartDTO.Count - 1).t_itemCategoryProperty)
                ' Once the rebuild succeeds the change is kept. An error in doPromotion after this
                ' point is still reported but does not undo the append.
                restoreLast = False
                ' The promotion runs only when customerID is above 1001 and the last line's
                ' quantity is more than 1.
                If cartDTO.Count > 0 And customerID > 1001 And CInt(cartDTO(cartDTO.Count - 1).t_qtyProperty) > 1 Then
                    doPromotion()
                End If
            Catch ex As Exception
                ' If the cart is empty, reading the last line throws before restoreLast is set, so
                ' nothing is restored and only the message is shown.
                If restoreLast Then
                    cartDTO(cartDTO.Count - 1).t_productProperty = savedProduct
                    cartDTO(cartDTO.Count - 1).t_sellingPriceProperty = savedPrice
                End If
                lblInformation.Text = "The append items could not be added to the last item." & vbNewLine & ex.Message
                doLoadInformation()

            End Try
        End If
        xPanel_Main.Enabled = True
        xPanel_Append.Location = New Point(5000, 5000)
    End Sub
    ''' <summary>
    ''' Redraws the tiles for the current page and clears the mode borders. The page is chosen by
    ''' levelSelectedAppend, where 2 means the second page and any other value means the first.
    ''' </summary>
    Sub doRefreshAppend()
        btnExtraAppend.FlatAppearance.BorderSize = 0
        btnTakeOutAppend.FlatAppearance.BorderSize = 0
        btnAllergyAppend.FlatAppearance.BorderSize = 0
        btnOnlyAppend.FlatAppearance.BorderSize = 0
        btnSideAppend.FlatAppearance.BorderSize = 0
        ' The mode goes back to 0, matching the cleared borders, so a tile picked now adds its
        ' plain name and its cost.
        isSelectedAppend = 0
        Dim cacheDAO As New DAO.Cache.cacheDAOImpl
        Dim q As New List(Of DTO.Product.appendDTO)
        ' The append definitions come from the local cache rather than a fresh database query.
        q = cacheDAO.getAllAppendsCache
        Dim ctr As Integer
        ctr = 0
        Dim btn As New Button
        Dim level As Integer
        level = 0
        ' On page 2 the index is offset by 61, so btn_append_pro_1 shows q(61) instead of q(0),
        ' and btn_append_pro_61 shows q(121).
        If levelSelectedAppend = 2 Then
            level = 61
        End If
        ' The branches below map index level + n to tile n + 1, so the same 61 buttons are reused
        ' for both pages.
        For i As Integer = 0 To level + 60
            If i = level + 0 Then
                btn = btn_append_pro_1
            ElseIf i = level + 1 Then
                btn = btn_append_pro_2
            ElseIf i = level + 2 Then
                btn = btn_append_pro_3
            ElseIf i = level + 3 Then
                btn = btn_append_pro_4
            ElseIf i = level + 4 Then
                btn = btn_append_pro_5
            ElseIf i = level + 5 Then
                btn = btn_append_pro_6
            ElseIf i = level + 6 Then
                btn = btn_append_pro_7
            ElseIf i = level + 7 Then
                btn = btn_append_pro_8
            ElseIf i = level + 8 Then
                btn = btn_append_pro_9
            ElseIf i = level + 9 Then
                btn = btn_append_pro_10
            ElseIf i = level + 10 Then
                btn = btn_append_pro_11
            ElseIf i = level + 11 Then
                btn = btn_append_pro_12
            ElseIf i = level + 12 Then
                btn = btn_append_pro_13
            ElseIf i = level + 13 Then
                btn = btn_append_pro_14
            ElseIf i = level + 14 Then
                btn = btn_append_pro_15
            ElseIf i = level + 15 Then
                btn = btn_append_pro_16
            ElseIf i = level + 16 Then
                btn = btn_append_pro_17
            ElseIf i = level + 17 Then
                btn = btn_append_pro_18
            ElseIf i = level + 18 Then
                btn = btn_append_pro_19
            ElseIf i = level + 19 Then
                btn = btn_append_pro_20
            ElseIf i = level + 20 Then
                btn = btn_append_pro_21
            ElseIf i = level + 21 Then
                btn = btn_append_pro_22
            ElseIf i = level + 22 Then
                btn = btn_append_pro_23
            ElseIf i = level + 23 Then
                btn = btn_append_pro_24
            ElseIf i = level + 24 Then
                btn = btn_append_pro_25
            ElseIf i = level + 25 Then
                btn = btn_append_pro_26
            ElseIf i = level + 26 Then
                btn = btn_append_pro_27
            ElseIf i = level + 27 Then
                btn = btn_append_pro_28
            ElseIf i = level + 28 Then
                btn = btn_append_pro_29
            ElseIf i = level + 29 Then
                btn = btn_append_pro_30
            ElseIf i = level + 30 Then
                btn = btn_append_pro_31
            ElseIf i = level + 31 Then
                btn = btn_append_pro_32
            ElseIf i = level + 32 Then
                btn = btn_append_pro_33
            ElseIf i = level + 33 Then
                btn = btn_append_pro_34
            ElseIf i = level + 34 Then
                btn = btn_append_pro_35
            ElseIf i = level + 35 Then
                btn = btn_append_pro_36
            ElseIf i = level + 36 Then
                btn = btn_append_pro_37
            ElseIf i = level + 37 Then
                btn = btn_append_pro_38
            ElseIf i = level + 38 Then
                btn = btn_append_pro_39
            ElseIf i = level + 39 Then
                btn = btn_append_pro_40
            ElseIf i = level + 40 Then
                btn = btn_append_pro_41
            ElseIf i = level + 41 Then
                btn = btn_append_pro_42
            ElseIf i = level + 42 Then
                btn = btn_append_pro_43
            ElseIf i = level + 43 Then
                btn = btn_append_pro_44
            ElseIf i = level + 44 Then
                btn = btn_append_pro_45
            ElseIf i = level + 45 Then
                btn = btn_append_pro_46
            ElseIf i = level + 46 Then
                btn = btn_append_pro_47
            ElseIf i = level + 47 Then
                btn = btn_append_pro_48
            ElseIf i = level + 48 Then
                btn = btn_append_pro_49
            ElseIf i = level + 49 Then
                btn = btn_append_pro_50
            ElseIf i = level + 50 Then
                btn = btn_append_pro_51
            ElseIf i = level + 51 Then
                btn = btn_append_pro_52
            ElseIf i = level + 52 Then
                btn = btn_append_pro_53
            ElseIf i = level + 53 Then
                btn = btn_append_pro_54
            ElseIf i = level + 54 Then
                btn = btn_append_pro_55
            ElseIf i = level + 55 Then
                btn = btn_append_pro_56
            ElseIf i = level + 56 Then
                btn = btn_append_pro_57
            ElseIf i = level + 57 Then
                btn = btn_append_pro_58
            ElseIf i = level + 58 Then
                btn = btn_append_pro_59
            ElseIf i = level + 59 Then
                btn = btn_append_pro_60
            ElseIf i = level + 60 Then
                btn = btn_append_pro_61
            End If
            ' Each tile is reset to empty, gray, enabled and visible before it is filled. This
            ' clears the text, color and disabled state left from a previous page or selection.
            btn.Enabled = True
            btn.Text = ""
            btn.BackColor = Color.Gray
            btn.Visible = True
            ' Only entries with t_showProperty equal to 1 get a visible tile; any other value
            ' hides the tile.
            If q(i).t_showProperty = 1 Then
                ctr = 1
                btn.Visible = True
                btn.Text = q(i).t_itemProperty
                ' The tile's Name holds the cost string, and btn_append_pro_Click reads it back as
                ' the price of the append.
                btn.Name = q(i).t_costProperty
                ' Color codes 1 to 5 map to fixed colors, and any other code falls back to gray.
                If q(i).t_colorProperty = 1 Then
                    btn.BackColor = Color.FromArgb(243, 73, 74)
                ElseIf q(i).t_colorProperty = 2 Then
                    btn.BackColor = Color.FromArgb(0, 173, 238)
                ElseIf q(i).t_colorProperty = 3 Then
                    btn.BackColor = Color.FromArgb(132, 196, 71)
                ElseIf q(i).t_colorProperty = 4 Then
                    btn.BackColor = Color.FromArgb(238, 178, 64)
                ElseIf q(i).t_colorProperty = 5 Then
                    btn.BackColor = Color.Olive
                Else
                    btn.BackColor = Color.Gray
                End If
            Else
                btn.Visible = False
            End If
        Next
        ' Scans both pages, up to 122 entries, regardless of which page is drawn. Math.Min keeps
        ' the index inside the list when the cache holds fewer entries.
        For i As Integer = 0 To Math.Min(121, q.Count - 1)
            If q(i).t_showProperty = 1 Then
                ctr = 1
            End If
        Next
        ' ctr stays 0 when no entry on either page is shown. The user is told how to add appends,
        ' and the panel closes. doHideAppend also applies any pending appendItem.
        If ctr = 0 Then
            lblInformation.Text = "You do not have any Append Items yet." & vbNewLine & "To add one, Select 'Manage Appends' from the Menu tab."
            doLoadInformation()
            doHideAppend()
        End If
    End Sub
    ''' <summary>
    ''' Handles every append tile. It adds the clicked tile's text to appendItem and its cost to
    ''' appendCost, according to the mode chosen by isSelectedAppend.
    ''' </summary>
    Private Sub btn_append_pro_Click(sender As Object, e As EventArgs) Handles btn_append_pro_1.Click, btn_append_pro_10.Click, btn_append_pro_11.Click, btn_append_pro_12.Click, btn_append_pro_13.Click, btn_append_pro_14.Click, btn_append_pro_15.Click, btn_append_pro_16.Click, btn_append_pro_17.Click, btn_append_pro_18.Click, btn_append_pro_19.Click, btn_append_pro_2.Click, btn_append_pro_20.Click, btn_append_pro_21.Click, btn_append_pro_22.Click, btn_append_pro_23.Click, btn_append_pro_24.Click, btn_append_pro_25.Click, btn_append_pro_26.Click, btn_append_pro_27.Click, btn_append_pro_28.Click, btn_append_pro_29.Click, btn_append_pro_3.Click, btn_append_pro_30.Click, btn_append_pro_31.Click, btn_append_pro_32.Click, btn_append_pro_33.Click, btn_append_pro_34.Click, btn_append_pro_35.Click, btn_append_pro_36.Click, btn_append_pro_37.Click, btn_append_pro_38.Click, btn_append_pro_39.Click, btn_append_pro_4.Click, btn_append_pro_40.Click, btn_append_pro_41.Click, btn_append_pro_42.Click, btn_append_pro_43.Click, btn_append_pro_44.Click, btn_append_pro_45.Click, btn_append_pro_46.Click, btn_append_pro_47.Click, btn_append_pro_48.Click, btn_append_pro_49.Click, btn_append_pro_5.Click, btn_append_pro_50.Click, btn_append_pro_51.Click, btn_append_pro_52.Click, btn_append_pro_53.Click, btn_append_pro_54.Click, btn_append_pro_55.Click, btn_append_pro_56.Click, btn_append_pro_57.Click, btn_append_pro_58.Click, btn_append_pro_59.Click, btn_append_pro_6.Click, btn_append_pro_60.Click, btn_append_pro_61.Click, btn_append_pro_7.Click, btn_append_pro_8.Click, btn_append_pro_9.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            Dim btn As New Button
            ' The clicked tile is found by which of the 61 tiles has focus, since clicking a
            ' button gives it focus.
            If btn_append_pro_1.Focused = True Then
                btn = btn_append_pro_1
            ElseIf btn_append_pro_2.Focused = True Then
                btn = btn_append_pro_2
            ElseIf btn_append_pro_3.Focused = True Then
                btn = btn_append_pro_3
            ElseIf btn_append_pro_4.Focused = True Then
                btn = btn_append_pro_4
            ElseIf btn_append_pro_5.Focused = True Then
                btn = btn_append_pro_5
            ElseIf btn_append_pro_6.Focused = True Then
                btn = btn_append_pro_6
            ElseIf btn_append_pro_7.Focused = True Then
                btn = btn_append_pro_7
            ElseIf btn_append_pro_8.Focused = True Then
                btn = btn_append_pro_8
            ElseIf btn_append_pro_9.Focused = True Then
                btn = btn_append_pro_9
            ElseIf btn_append_pro_10.Focused = True Then
                btn = btn_append_pro_10
            ElseIf btn_append_pro_11.Focused = True Then
                btn = btn_append_pro_11
            ElseIf btn_append_pro_12.Focused = True Then
                btn = btn_append_pro_12
            ElseIf btn_append_pro_13.Focused = True Then
                btn = btn_append_pro_13
            ElseIf btn_append_pro_14.Focused = True Then
                btn = btn_append_pro_14
            ElseIf btn_append_pro_15.Focused = True Then
                btn = btn_append_pro_15
            ElseIf btn_append_pro_16.Focused = True Then
                btn = btn_append_pro_16
            ElseIf btn_append_pro_17.Focused = True Then
                btn = btn_append_pro_17
            ElseIf btn_append_pro_18.Focused = True Then
                btn = btn_append_pro_18
            ElseIf btn_append_pro_19.Focused = True Then
                btn = btn_append_pro_19
            ElseIf btn_append_pro_20.Focused = True Then
                btn = btn_append_pro_20
            ElseIf btn_append_pro_21.Focused = True Then
                btn = btn_append_pro_21
            ElseIf btn_append_pro_22.Focused = True Then
                btn = btn_append_pro_22
            ElseIf btn_append_pro_23.Focused = True Then
                btn = btn_append_pro_23
            ElseIf btn_append_pro_24.Focused = True Then
                btn = btn_append_pro_24
            ElseIf btn_append_pro_25.Focused = True Then
                btn = btn_append_pro_25
            ElseIf btn_append_pro_26.Focused = True Then
                btn = btn_append_pro_26
            ElseIf btn_append_pro_27.Focused = True Then
                btn = btn_append_pro_27
            ElseIf btn_append_pro_28.Focused = True Then
                btn = btn_append_pro_28
            ElseIf btn_append_pro_29.Focused = True Then
                btn = btn_append_pro_29
            ElseIf btn_append_pro_30.Focused = True Then
                btn = btn_append_pro_30
            ElseIf btn_append_pro_31.Focused = True Then
                btn = btn_append_pro_31
            ElseIf btn_append_pro_32.Focused = True Then
                btn = btn_append_pro_32
            ElseIf btn_append_pro_33.Focused = True Then
                btn = btn_append_pro_33
            ElseIf btn_append_pro_34.Focused = True Then
                btn = btn_append_pro_34
            ElseIf btn_append_pro_35.Focused = True Then
                btn = btn_append_pro_35
            ElseIf btn_append_pro_36.Focused = True Then
                btn = btn_append_pro_36
            ElseIf btn_append_pro_37.Focused = True Then
                btn = btn_append_pro_37
            ElseIf btn_append_pro_38.Focused = True Then
                btn = btn_append_pro_38
            ElseIf btn_append_pro_39.Focused = True Then
                btn = btn_append_pro_39
            ElseIf btn_append_pro_40.Focused = True Then
                btn = btn_append_pro_40
            ElseIf btn_append_pro_41.Focused = True Then
                btn = btn_append_pro_41
            ElseIf btn_append_pro_42.Focused = True Then
                btn = btn_append_pro_42
            ElseIf btn_append_pro_43.Focused = True Then
                btn = btn_append_pro_43
            ElseIf btn_append_pro_44.Focused = True Then
                btn = btn_append_pro_44
            ElseIf btn_append_pro_45.Focused = True Then
                btn = btn_append_pro_45
            ElseIf btn_append_pro_46.Focused = True Then
                btn = btn_append_pro_46
            ElseIf btn_append_pro_47.Focused = True Then
                btn = btn_append_pro_47
            ElseIf btn_append_pro_48.Focused = True Then
                btn = btn_append_pro_48
            ElseIf btn_append_pro_49.Focused = True Then
                btn = btn_append_pro_49
            ElseIf btn_append_pro_50.Focused = True Then
                btn = btn_append_pro_50
            ElseIf btn_append_pro_51.Focused = True Then
                btn = btn_append_pro_51
            ElseIf btn_append_pro_52.Focused = True Then
                btn = btn_append_pro_52
            ElseIf btn_append_pro_53.Focused = True Then
                btn = btn_append_pro_53
            ElseIf btn_append_pro_54.Focused = True Then
                btn = btn_append_pro_54
            ElseIf btn_append_pro_55.Focused = True Then
                btn = btn_append_pro_55
            ElseIf btn_append_pro_56.Focused = True Then
                btn = btn_append_pro_56
            ElseIf btn_append_pro_57.Focused = True Then
                btn = btn_append_pro_57
            ElseIf btn_append_pro_58.Focused = True Then
                btn = btn_append_pro_58
            ElseIf btn_append_pro_59.Focused = True Then
                btn = btn_append_pro_59
            ElseIf btn_append_pro_60.Focused = True Then
                btn = btn_append_pro_60
            ElseIf btn_append_pro_61.Focused = True Then
                btn = btn_append_pro_61
            End If
            ' Disabling the tile stops it from being added twice. doRefreshAppend enables it again
            ' on the next redraw.
            btn.Enabled = False
            ' An empty appendItem means this is the first pick, so there is no leading line break.
            ' Modes 0 and 1 (plain and "EX:") carry the tile's cost. Modes 2 to 5 ("NO:", "ALG:",
            ' "ONLY:", "ON SIDE:") add text only, at zero cost.
            If appendItem = "" Then
                If isSelectedAppend = 0 Then
                    appendItem = btn.Text
                    appendCost = btn.Name
                ElseIf isSelectedAppend = 1 Then
                    appendItem = "EX: " & btn.Text
                    appendCost = btn.Name
                ElseIf isSelectedAppend = 2 Then
                    appendItem = "NO: " & btn.Text
                    appendCost = 0
                ElseIf isSelectedAppend = 3 Then
                    appendItem = "ALG: " & btn.Text
                    appendCost = 0
                ElseIf isSelectedAppend = 4 Then
                    appendItem = "ONLY: " & btn.Text
                    appendCost = 0
                ElseIf isSelectedAppend = 5 Then
                    appendItem = "ON SIDE: " & btn.Text
                    appendCost = 0
                End If
            Else
                ' Later picks are added on new lines and their cost is added to the total. For
                ' example, "EX: Cheese" at 0.50 followed by a mode-2 pick of "Onion" gives "EX:
                ' Cheese" / "NO: Onion" with the cost still 0.50.
                If isSelectedAppend = 0 Then
                    appendItem &= vbNewLine & btn.Text
                    appendCost += CDbl(btn.Name)
                ElseIf isSelectedAppend = 1 Then
                    appendItem &= vbNewLine & "EX: " & btn.Text
                    appendCost += CDbl(btn.Name)
                ElseIf isSelectedAppend = 2 Then
                    appendItem &= vbNewLine & "NO: " & btn.Text
                    appendCost += 0
                ElseIf isSelectedAppend = 3 Then
                    appendItem &= vbNewLine & "ALG: " & btn.Text
                    appendCost += 0
                ElseIf isSelectedAppend = 4 Then
                    appendItem &= vbNewLine & "ONLY: " & btn.Text
                    appendCost += 0
                ElseIf isSelectedAppend = 5 Then
                    appendItem &= vbNewLine & "ON SIDE: " & btn.Text
                    appendCost += 0
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sets mode 1 ("EX:", charged). A border of 1 on this button and 0 on the other four marks
    ''' which mode is active. The four handlers below follow the same pattern for modes 2 to 5.
    ''' </summary>
    Private Sub btnExtra_Click_1(sender As Object, e As EventArgs) Handles btnExtraAppend.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            isSelectedAppend = 1
            btnExtraAppend.FlatAppearance.BorderSize = 1
            btnTakeOutAppend.FlatAppearance.BorderSize = 0
            btnAllergyAppend.FlatAppearance.BorderSize = 0
            btnOnlyAppend.FlatAppearance.BorderSize = 0
            btnSideAppend.FlatAppearance.BorderSize = 0
        End If
    End Sub
    ''' <summary>
    ''' Sets mode 2, which adds a "NO:" prefix and no charge.
    ''' </summary>
    Private Sub btnTakeOut_Click_1(sender As Object, e As EventArgs) Handles btnTakeOutAppend.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            isSelectedAppend = 2
            btnTakeOutAppend.FlatAppearance.BorderSize = 1
            btnExtraAppend.FlatAppearance.BorderSize = 0
            btnAllergyAppend.FlatAppearance.BorderSize = 0
            btnOnlyAppend.FlatAppearance.BorderSize = 0
            btnSideAppend.FlatAppearance.BorderSize = 0
        End If
    End Sub
    ''' <summary>
    ''' Sets mode 3, which adds an "ALG:" prefix and no charge.
    ''' </summary>
    Private Sub btnAllergy_Click_1(sender As Object, e As EventArgs) Handles btnAllergyAppend.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            isSelectedAppend = 3
            btnTakeOutAppend.FlatAppearance.BorderSize = 0
            btnExtraAppend.FlatAppearance.BorderSize = 0
            btnAllergyAppend.FlatAppearance.BorderSize = 1
            btnOnlyAppend.FlatAppearance.BorderSize = 0
            btnSideAppend.FlatAppearance.BorderSize = 0
        End If
    End Sub
    ''' <summary>
    ''' Sets mode 4, which adds an "ONLY:" prefix and no charge.
    ''' </summary>
    Private Sub btnOnly_Click_1(sender As Object, e As EventArgs) Handles btnOnlyAppend.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            isSelectedAppend = 4
            btnTakeOutAppend.FlatAppearance.BorderSize = 0
            btnExtraAppend.FlatAppearance.BorderSize = 0
            btnAllergyAppend.FlatAppearance.BorderSize = 0
            btnOnlyAppend.FlatAppearance.BorderSize = 1
            btnSideAppend.FlatAppearance.BorderSize = 0
        End If
    End Sub
    ''' <summary>
    ''' Sets mode 5, which adds an "ON SIDE:" prefix and no charge.
    ''' </summary>
    Private Sub btnSideAppend_Click(sender As Object, e As EventArgs) Handles btnSideAppend.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            isSelectedAppend = 5
            btnTakeOutAppend.FlatAppearance.BorderSize = 0
            btnExtraAppend.FlatAppearance.BorderSize = 0
            btnAllergyAppend.FlatAppearance.BorderSize = 0
            btnOnlyAppend.FlatAppearance.BorderSize = 0
            btnSideAppend.FlatAppearance.BorderSize = 1
        End If
    End Sub
    ''' <summary>
    ''' Switches to page 1 and lightens its button while darkening the page-2 button. The redraw
    ''' also clears the mode borders and resets the mode to 0.
    ''' </summary>
    Private Sub btn1Append_Click(sender As Object, e As EventArgs) Handles btn1Append.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            levelSelectedAppend = 1
            btn1Append.BackColor = Color.Gray
            btn2Append.BackColor = Color.FromArgb(64, 64, 64)
            doRefreshAppend()
        End If
    End Sub
    ''' <summary>
    ''' Switches to page 2, where the tiles show cache entries 61 to 121. It then redraws.
    ''' </summary>
    Private Sub btn2Append_Click(sender As Object, e As EventArgs) Handles btn2Append.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            levelSelectedAppend = 2
            btn1Append.BackColor = Color.FromArgb(64, 64, 64)
            btn2Append.BackColor = Color.Gray
            doRefreshAppend()
        End If
    End Sub

    ''' <summary>
    ''' Cancelling goes through doHideAppend, so any append text already picked is still applied to
    ''' the last cart line.
    ''' </summary>
    Private Sub btnCancelAppend_Click(sender As Object, e As EventArgs) Handles btnCancelAppend.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            doHideAppend()
        End If
    End Sub


    ''' <summary>
    ''' Opens the miscellaneous-amount panel with the entered amount cleared. Both the numeric value
    ''' and the typed digit string are reset to zero and empty.
    ''' </summary>
    Public Sub doLoadMisc()
        theFullAmountToReturn = 0
        theFullAmount = ""
        ' Formats the amount as currency in the app's default culture. Passing False for
        ' useUserOverride makes the display ignore the user's own regional settings.
        lblAmount_Misc.Text = (theFullAmountToReturn).ToString("c", New CultureInfo(Common.Constants.defaultCulture, False))
        xPanel_Main.Enabled = False
        xPanel_Misc.Location = New Point(147, 68)
        ' Focus goes to the Go button when the panel opens.
        btnGo_Misc.Select()
    End Sub

    ''' <summary>
    ''' Closes the panel and acts on miscPrice. A positive value is added to the cart under
    ''' miscProductID at that price, and zero just closes the panel. A negative value is still sent
    ''' to updateCart, but with the price 0.0, so -3 becomes updateCart(miscProductID, "", 0.0).
    ''' </summary>
    Public Sub doHideMisc()
        xPanel_Main.Enabled = True
        If miscPrice > 0 Then
            updateCart(miscProductID, "", miscPrice)
            xPanel_Misc.Location = New Point(5000, 5000)
        ElseIf miscPrice = 0 Then
            xPanel_Misc.Location = New Point(5000, 5000)
        Else
            updateCart(miscProductID, "", 0.0)
            xPanel_Misc.Location = New Point(5000, 5000)
        End If
    End Sub
End Class
