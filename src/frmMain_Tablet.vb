' Rearranges the main form's controls for two fixed width values passed in by the caller; this
' part of frmMain holds only that one routine. For 1366 or 1280 it maximizes the window, widens
' four full-width panels, moves the cart column, totals and payment buttons to the right, lays the
' 35 product buttons out in five columns, and narrows the popup panels while repositioning their
' inner content. Any other value leaves the form untouched, not even maximized. The 1366 branch
' moves several buttons relative to where they stand when called, so its result depends on the
' layout at that moment, while the 1280 branch mostly sets absolute X values.
Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Only the exact values 1366 and 1280 are handled. Every repositioned control keeps its
    ''' current Y and gets a new X, with each New Size(x, y) serving as the new location's X and Y.
    ''' </summary>
    Public Sub resizeForTablet(ByVal theWidth As Integer)
        If theWidth = 1366 Then
            Me.WindowState = FormWindowState.Maximized

            ' 1342 is 1366 minus 24, the same margin the 1280 branch uses (1256). Most absolute X
            ' values in this branch are 86 larger than their counterparts in the 1280 branch,
            ' matching 1366 - 1280 = 86; for example, dgCart is at 1053 here and 967 there.
            xPanel_Main.Width = 1342
            xPanel_Floor.Width = 1342
            xPanel_TableOptions.Width = 1342
            xPanel_PayTable.Width = 1342

            ' panelEmailTop and dgCart share X 1053, so they line up as one right-hand column.
            panelEmailTop.Location = New Size(1053, panelEmailTop.Location.Y)
            dgCart.Location = New Size(1053, dgCart.Location.Y)
            ' This move and the other +342 moves in this branch add to the current X rather than
            ' setting it. A second call with 1366 shifts these five buttons another 342 pixels
            ' while the absolute moves stay put, so this branch expects the layout it was built
            ' against.
            btn_print_half_way.Location = New Size(btn_print_half_way.Location.X + 342, btn_print_half_way.Location.Y)
            btnCash_2.Location = New Size(btnCash_2.Location.X + 342, btnCash_2.Location.Y)
            ' This reads btnCash_2's X after the line above has moved it, so btn_show_pay lands
            ' 160 pixels left of btnCash_2's new position. If the two lines were swapped, it would
            ' be placed from the old X.
            btn_show_pay.Location = New Size(btnCash_2.Location.X - 160, btn_show_pay.Location.Y)
            btnSendThenPay.Location = New Size(btnSendThenPay.Location.X + 342, btnSendThenPay.Location.Y)
            ' This uses dgCart's X after it was set to 1053, so the button ends up left-aligned
            ' with the cart.
            btnAppendTakeaway.Location = New Size(dgCart.Location.X, btnAppendTakeaway.Location.Y)

            btnEftpos_2.Location = New Size(btnEftpos_2.Location.X + 342, btnEftpos_2.Location.Y)
            btnAccount_2.Location = New Size(btnAccount_2.Location.X + 342, btnAccount_2.Location.Y)

            ' lblTot sits 10 pixels right of the cart's left edge (1053 + 10 = 1063), and lblTotal
            ' sits 74 further (1137). The 1280 branch keeps the same offsets (967, 977, 1051).
            lblTot.Location = New Size(1063, lblTot.Location.Y)
            lblTotal.Location = New Size(1137, lblTotal.Location.Y)

            ' The two last-order labels are 61 pixels apart in both branches (1287 - 1226 and 1201
            ' - 1140).
            lblLastOrder.Location = New Size(1226, lblLastOrder.Location.Y)
            lblLastOrderTotal.Location = New Size(1287, lblLastOrderTotal.Location.Y)

            ' These three controls get fixed X values that again differ by exactly 86 from the
            ' 1280 branch (800 vs 714, 869 vs 783, 892 vs 806).
            btnDelivery.Location = New Size(800, btnDelivery.Location.Y)
            btnMyCustomer.Location = New Size(869, btnMyCustomer.Location.Y)
            lnkCustomerStatement.Location = New Size(892, lnkCustomerStatement.Location.Y)

            ' The 35 product buttons are picked one by one from the index and handled in groups of
            ' five consecutive indexes. The first of each group (1, 6, 11, … 31) keeps its current
            ' X. The other four go to 316, 499, 682 and 865, a pitch of 183 that leaves a 1-pixel
            ' gap between 182-wide buttons. For example, i = 13 is the third in its group (11–15),
            ' so its X becomes 499.
            Dim currentPro As Button = New Button
            ' Every i from 1 to 35 matches exactly one branch of the chain, so currentPro always
            ' refers to the right button before its Width is set.
            For i = 1 To 35

                If i = 1 Then
                    currentPro = btn_pro_1
                ElseIf i = 2 Then
                    currentPro = btn_pro_2
                    currentPro.Location = New Size(316, currentPro.Location.Y)
                ElseIf i = 3 Then
                    currentPro = btn_pro_3
                    currentPro.Location = New Size(499, currentPro.Location.Y)
                ElseIf i = 4 Then
                    currentPro = btn_pro_4
                    currentPro.Location = New Size(682, currentPro.Location.Y)
                ElseIf i = 5 Then
                    currentPro = btn_pro_5
                    currentPro.Location = New Size(865, currentPro.Location.Y)
                ElseIf i = 6 Then
                    currentPro = btn_pro_6
                ElseIf i = 7 Then
                    currentPro = btn_pro_7
                    currentPro.Location = New Size(316, currentPro.Location.Y)
                ElseIf i = 8 Then
                    currentPro = btn_pro_8
                    currentPro.Location = New Size(499, currentPro.Location.Y)
                ElseIf i = 9 Then
                    currentPro = btn_pro_9
                    currentPro.Location = New Size(682, currentPro.Location.Y)
                ElseIf i = 10 Then
                    currentPro = btn_pro_10
                    currentPro.Location = New Size(865, currentPro.Location.Y)
                ElseIf i = 11 Then
                    currentPro = btn_pro_11
                ElseIf i = 12 Then
                    currentPro = btn_pro_12
                    currentPro.Location = New Size(316, currentPro.Location.Y)
                ElseIf i = 13 Then
                    currentPro = btn_pro_13
                    currentPro.Location = New Size(499, currentPro.Location.Y)
                ElseIf i = 14 Then
                    currentPro = btn_pro_14
                    currentPro.Location = New Size(682, currentPro.Location.Y)
                ElseIf i = 15 Then
                    currentPro = btn_pro_15
                    currentPro.Location = New Size(865, currentPro.Location.Y)
                ElseIf i = 16 Then
                    currentPro = btn_pro_16
                ElseIf i = 17 Then
                    currentPro = btn_pro_17
                    currentPro.Location = New Size(316, currentPro.Location.Y)
                ElseIf i = 18 Then
                    currentPro = btn_pro_18
                    currentPro.Location = New Size(499, currentPro.Location.Y)
                ElseIf i = 19 Then
                    currentPro = btn_pro_19
                    currentPro.Location = New Size(682, currentPro.Location.Y)
                ElseIf i = 20 Then
                    currentPro = btn_pro_20
                    currentPro.Location = New Size(865, currentPro.Location.Y)
                ElseIf i = 21 Then
                    currentPro = btn_pro_21
                ElseIf i = 22 Then
                    currentPro = btn_pro_22
                    currentPro.Location = New Size(316, currentPro.Location.Y)
                ElseIf i = 23 Then
                    currentPro = btn_pro_23
                    currentPro.Location = New Size(499, currentPro.Location.Y)
                ElseIf i = 24 Then
                    currentPro = btn_pro_24
                    currentPro.Location = New Size(682, currentPro.Location.Y)
                ElseIf i = 25 Then
                    currentPro = btn_pro_25
                    currentPro.Location = New Size(865, currentPro.Location.Y)
                ElseIf i = 26 Then
                    currentPro = btn_pro_26
                ElseIf i = 27 Then
                    currentPro = btn_pro_27
                    currentPro.Location = New Size(316, currentPro.Location.Y)
                ElseIf i = 28 Then
                    currentPro = btn_pro_28
                    currentPro.Location = New Size(499, currentPro.Location.Y)
                ElseIf i = 29 Then
                    currentPro = btn_pro_29
                    currentPro.Location = New Size(682, currentPro.Location.Y)
                ElseIf i = 30 Then
                    currentPro = btn_pro_30
                    currentPro.Location = New Size(865, currentPro.Location.Y)
                ElseIf i = 31 Then
                    currentPro = btn_pro_31
                ElseIf i = 32 Then
                    currentPro = btn_pro_32
                    currentPro.Location = New Size(316, currentPro.Location.Y)
                ElseIf i = 33 Then
                    currentPro = btn_pro_33
                    currentPro.Location = New Size(499, currentPro.Location.Y)
                ElseIf i = 34 Then
                    currentPro = btn_pro_34
                    currentPro.Location = New Size(682, currentPro.Location.Y)
                ElseIf i = 35 Then
                    currentPro = btn_pro_35
                    currentPro.Location = New Size(865, currentPro.Location.Y)
                End If

                ' In this branch every product button is 182 wide. The fifth column at 865 then
                ' ends at 1047, leaving 6 pixels before the cart column at 1053.
                currentPro.Width = 182
            Next

            ' Each popup is an outer xPanel_ of width 920 with its inner_ content placed at X 45,
            ' Y 0. Each pair changes together, and the 1280 branch repeats the same pairs with 835
            ' and X 2, so a new popup needs its pair added in both branches.
            xPanel_popup.Width = 920
            inner_Popup.Location = New Point(45, 0)

            xPanel_Customize.Width = 920
            inner_Customize.Location = New Point(45, 0)

            xPanel_Append.Width = 920
            inner_Append.Location = New Point(45, 0)

            xPanel_Delivery.Width = 920
            inner_Delivery.Location = New Point(45, 0)

            xPanel_Customer.Width = 920
            inner_Customer.Location = New Point(45, 0)

            xPanel_Misc.Width = 920
            inner_Misc.Location = New Point(45, 0)

            xPanel_PrinterPreview.Width = 920
            inner_PrinterPreview.Location = New Point(45, 0)

            xPanel_BarcodeSearch.Width = 920
            inner_BarcodeSearch.Location = New Point(45, 0)

            xPanel_Discount.Width = 920
            inner_Discount.Location = New Point(45, 0)

            xPanel_PayTakeaway.Width = 920
            inner_PayTakeaway.Location = New Point(45, 0)

            xPanel_Information.Width = 920
            inner_Information.Location = New Point(45, 0)

            xPanel_Pizza.Width = 920
            inner_Pizza.Location = New Point(45, 0)

            xPanel_Usuals.Width = 920
            inner_Usuals.Location = New Point(45, 0)

            xPanel_DiscoutNote.Width = 920
            inner_DiscoutNote.Location = New Point(45, 0)

            xPanel_SelectUsual.Width = 920
            inner_SelectUsual.Location = New Point(45, 0)

            xPanel_OnlineLogs.Width = 920
            inner_OnlineLogs.Location = New Point(45, 0)

            xPanel_AddCustomer.Width = 920
            inner_AddCustomer.Location = New Point(45, 0)

            xPanel_InviteSMS.Width = 920
            inner_InviteSMS.Location = New Point(45, 0)

            xPanel_SMSPro.Width = 920
            inner_SMSPro.Location = New Point(45, 0)

            xPanel_Separators.Width = 920
            inner_Separators.Location = New Point(45, 0)

            xPanel_PayiTakeOut.Width = 920
            inner_PayiTakeOut.Location = New Point(45, 0)

            ' Only the width changes for this panel; no inner control is repositioned here.
            xPanel_Change.Width = 920

            ' Panel2 is kept 28 pixels narrower than floorPlanTakeaway (920 - 892), the same
            ' difference the 1280 branch uses (835 - 807).
            floorPlanTakeaway.Width = 920
            floorPlanTakeaway.Panel2.Width = 892

        ElseIf theWidth = 1280 Then
            ' This branch follows the same steps as the 1366 branch. Here the buttons that branch
            ' shifted by +342 get fixed X values, so calling it again yields the same layout.
            Me.WindowState = FormWindowState.Maximized

            ' 1256 is 1280 minus the same 24-pixel margin used in the 1366 branch.
            xPanel_Main.Width = 1256
            xPanel_Floor.Width = 1256
            xPanel_TableOptions.Width = 1256
            xPanel_PayTable.Width = 1256

            panelEmailTop.Location = New Size(967, panelEmailTop.Location.Y)
            dgCart.Location = New Size(967, dgCart.Location.Y)
            btn_print_half_way.Location = New Size(1163, btn_print_half_way.Location.Y)
            ' btnCash_2 and btnSendThenPay both share the cart's X of 967 rather than being
            ' shifted relative to their old position.
            btnCash_2.Location = New Size(967, btnCash_2.Location.Y)
            ' As in the 1366 branch, this must come after btnCash_2 is moved; with btnCash_2 at
            ' 967, btn_show_pay lands at 807.
            btn_show_pay.Location = New Size(btnCash_2.Location.X - 160, btn_show_pay.Location.Y)
            btnSendThenPay.Location = New Size(967, btnSendThenPay.Location.Y)
            ' This reads dgCart's X after it was set to 967, so this button aligns with the cart.
            btnAppendTakeaway.Location = New Size(dgCart.Location.X, btnAppendTakeaway.Location.Y)

            ' btnEftpos_2 and btnAccount_2 get absolute X values here, whereas the 1366 branch
            ' shifts them by 342.
            btnEftpos_2.Location = New Size(1075, btnEftpos_2.Location.Y)
            btnAccount_2.Location = New Size(1142, btnAccount_2.Location.Y)

            lblTot.Location = New Size(977, lblTot.Location.Y)
            lblTotal.Location = New Size(1051, lblTotal.Location.Y)

            lblLastOrder.Location = New Size(1140, lblLastOrder.Location.Y)
            lblLastOrderTotal.Location = New Size(1201, lblLastOrderTotal.Location.Y)

            btnDelivery.Location = New Size(714, btnDelivery.Location.Y)
            btnMyCustomer.Location = New Size(783, btnMyCustomer.Location.Y)
            lnkCustomerStatement.Location = New Size(806, lnkCustomerStatement.Location.Y)

            Dim currentPro As Button = New Button
            ' The column X values are identical to the 1366 branch rather than 86 smaller, so the
            ' grid stays in the same place and only the fifth column's width changes.
            For i = 1 To 35

                If i = 1 Then
                    currentPro = btn_pro_1
                ElseIf i = 2 Then
                    currentPro = btn_pro_2
                    currentPro.Location = New Size(316, currentPro.Location.Y)
                ElseIf i = 3 Then
                    currentPro = btn_pro_3
                    currentPro.Location = New Size(499, currentPro.Location.Y)
                ElseIf i = 4 Then
                    currentPro = btn_pro_4
                    currentPro.Location = New Size(682, currentPro.Location.Y)
                ElseIf i = 5 Then
                    currentPro = btn_pro_5
                    currentPro.Location = New Size(865, currentPro.Location.Y)
                ElseIf i = 6 Then
                    currentPro = btn_pro_6
                ElseIf i = 7 Then
                    currentPro = btn_pro_7
                    currentPro.Location = New Size(316, currentPro.Location.Y)
                ElseIf i = 8 Then
                    currentPro = btn_pro_8
                    currentPro.Location = New Size(499, currentPro.Location.Y)
                ElseIf i = 9 Then
                    currentPro = btn_pro_9
                    currentPro.Location = New Size(682, currentPro.Location.Y)
                ElseIf i = 10 Then
                    currentPro = btn_pro_10
                    currentPro.Location = New Size(865, currentPro.Location.Y)
                ElseIf i = 11 Then
                    currentPro = btn_pro_11
                ElseIf i = 12 Then
                    currentPro = btn_pro_12
                    currentPro.Location = New Size(316, currentPro.Location.Y)
                ElseIf i = 13 Then
                    currentPro = btn_pro_13
                    currentPro.Location = New Size(499, currentPro.Location.Y)
                ElseIf i = 14 Then
                    currentPro = btn_pro_14
                    currentPro.Location = New Size(682, currentPro.Location.Y)
                ElseIf i = 15 Then
                    currentPro = btn_pro_15
                    currentPro.Location = New Size(865, currentPro.Location.Y)
                ElseIf i = 16 Then
                    currentPro = btn_pro_16
                ElseIf i = 17 Then
                    currentPro = btn_pro_17
                    currentPro.Location = New Size(316, currentPro.Location.Y)
                ElseIf i = 18 Then
                    currentPro = btn_pro_18
                    currentPro.Location = New Size(499, currentPro.Location.Y)
                ElseIf i = 19 Then
                    currentPro = btn_pro_19
                    currentPro.Location = New Size(682, currentPro.Location.Y)
                ElseIf i = 20 Then
                    currentPro = btn_pro_20
                    currentPro.Location = New Size(865, currentPro.Location.Y)
                ElseIf i = 21 Then
                    currentPro = btn_pro_21
                ElseIf i = 22 Then
                    currentPro = btn_pro_22
                    currentPro.Location = New Size(316, currentPro.Location.Y)
                ElseIf i = 23 Then
                    currentPro = btn_pro_23
                    currentPro.Location = New Size(499, currentPro.Location.Y)
                ElseIf i = 24 Then
                    currentPro = btn_pro_24
                    currentPro.Location = New Size(682, currentPro.Location.Y)
                ElseIf i = 25 Then
                    currentPro = btn_pro_25
                    currentPro.Location = New Size(865, currentPro.Location.Y)
                ElseIf i = 26 Then
                    currentPro = btn_pro_26
                ElseIf i = 27 Then
                    currentPro = btn_pro_27
                    currentPro.Location = New Size(316, currentPro.Location.Y)
                ElseIf i = 28 Then
                    currentPro = btn_pro_28
                    currentPro.Location = New Size(499, currentPro.Location.Y)
                ElseIf i = 29 Then
                    currentPro = btn_pro_29
                    currentPro.Location = New Size(682, currentPro.Location.Y)
                ElseIf i = 30 Then
                    currentPro = btn_pro_30
                    currentPro.Location = New Size(865, currentPro.Location.Y)
                ElseIf i = 31 Then
                    currentPro = btn_pro_31
                ElseIf i = 32 Then
                    currentPro = btn_pro_32
                    currentPro.Location = New Size(316, currentPro.Location.Y)
                ElseIf i = 33 Then
                    currentPro = btn_pro_33
                    currentPro.Location = New Size(499, currentPro.Location.Y)
                ElseIf i = 34 Then
                    currentPro = btn_pro_34
                    currentPro.Location = New Size(682, currentPro.Location.Y)
                ElseIf i = 35 Then
                    currentPro = btn_pro_35
                    currentPro.Location = New Size(865, currentPro.Location.Y)
                End If

                ' These indexes are the multiples of 5, meaning the fifth column at X 865. At
                ' width 96 it ends at 961, keeping the same 6-pixel gap before the cart at 967. At
                ' the full width of 182 it would reach 1047 and run under the cart.
                If i = 5 Or i = 10 Or i = 15 Or i = 20 Or i = 25 Or i = 30 Or i = 35 Then
                    currentPro.Width = 96
                Else
                    currentPro.Width = 182
                End If

            Next

            ' The popups here are 835 wide, 85 narrower than in the 1366 branch rather than 86,
            ' and their inner content is placed at X 2 instead of 45.
            xPanel_popup.Width = 835
            inner_Popup.Location = New Point(2, 0)

            xPanel_Customize.Width = 835
            inner_Customize.Location = New Point(2, 0)

            xPanel_Append.Width = 835
            inner_Append.Location = New Point(2, 0)

            xPanel_Delivery.Width = 835
            inner_Delivery.Location = New Point(2, 0)

            xPanel_Customer.Width = 835
            inner_Customer.Location = New Point(2, 0)

            xPanel_Misc.Width = 835
            inner_Misc.Location = New Point(2, 0)

            xPanel_PrinterPreview.Width = 835
            inner_PrinterPreview.Location = New Point(2, 0)

            xPanel_BarcodeSearch.Width = 835
            inner_BarcodeSearch.Location = New Point(2, 0)

            xPanel_Discount.Width = 835
            inner_Discount.Location = New Point(2, 0)

            xPanel_PayTakeaway.Width = 835
            inner_PayTakeaway.Location = New Point(2, 0)

            xPanel_Information.Width = 835
            inner_Information.Location = New Point(2, 0)

            xPanel_Pizza.Width = 835
            inner_Pizza.Location = New Point(2, 0)

            xPanel_Usuals.Width = 835
            inner_Usuals.Location = New Point(2, 0)

            xPanel_DiscoutNote.Width = 835
            inner_DiscoutNote.Location = New Point(2, 0)

            xPanel_SelectUsual.Width = 835
            inner_SelectUsual.Location = New Point(2, 0)

            xPanel_OnlineLogs.Width = 835
            inner_OnlineLogs.Location = New Point(2, 0)

            xPanel_AddCustomer.Width = 835
            inner_AddCustomer.Location = New Point(2, 0)

            xPanel_InviteSMS.Width = 835
            inner_InviteSMS.Location = New Point(2, 0)

            xPanel_SMSPro.Width = 835
            inner_SMSPro.Location = New Point(2, 0)

            xPanel_Separators.Width = 835
            inner_Separators.Location = New Point(2, 0)

            xPanel_PayiTakeOut.Width = 835
            inner_PayiTakeOut.Location = New Point(2, 0)

            ' As in the 1366 branch, this panel only has its width changed.
            xPanel_Change.Width = 835

            ' This keeps Panel2 28 pixels narrower than its container, the same difference as in
            ' the 1366 branch.
            floorPlanTakeaway.Width = 835
            floorPlanTakeaway.Panel2.Width = 807
        End If
    End Sub

End Class
