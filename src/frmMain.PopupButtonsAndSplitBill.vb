' Drives the product-options popup and the split-bill screen of the main form. The option buttons
' and the Skip, Back and Restart buttons add to, trim or reset the shared allClicks list and then
' call doEngine. The position in allClicks is also used as an index into allpopups, and a popup
' marked to loop is copied into allpopups a second time so that it is asked again. doEnd folds
' allClicks into a description and a price total, which a scale weighing can replace, and passes
' them to updateCart before hiding the popup. For split billing, populateSplitBill rebuilds
' theMainDG and the four per-bill lists from the table's order items, moves items that already
' have a partial-pay record into bill 1, and uses populateTableDGForSplit to show theMainDG.
Imports System.Xml.XPath
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Threading.Thread
Imports System.Management
Imports System.Security.Cryptography
Imports Microsoft.SqlServer.Management.Smo
Imports System.Net.Mail
Imports AxCSDEFTLib.AxCSD
Imports System.Math
Imports CrystalDecisions.ReportSource
Imports System.Data.OleDb
Imports Tyro.Integ
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports JALRATIX.Common


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ends the option popup and sends the chosen product to the cart through updateCart. Example:
    ''' the clicks "Large" (extra 2.0) and "__ Cheese" (extra 0.5) give a total of 2.5 and the text
    ''' " (Large)" followed by a new line " • Cheese".
    ''' </summary>
    Sub doEnd()
        Dim total As Double
        Dim products As String = ""
        ' Clicks with a blank name are skipped entirely, so the entries added by Skip add nothing
        ' to the text or the total.
        For i = 0 To allClicks.Count - 1 Step 1
            If allClicks(i).t_nameProperty.Trim <> "" Then
                total = allClicks(i).t_extraProperty + total
                ' Substring(3) removes the first three characters, so "__ Cheese" becomes
                ' "Cheese". This assumes the marker is at the start of the name.
                If allClicks(i).t_nameProperty.Contains("__ ") Then
                    products = products + vbNewLine + " • " + allClicks(i).t_nameProperty.Substring(3, allClicks(i).t_nameProperty.Length - 3)
                Else
                    ' The first click normally goes in brackets after the product, as in "
                    ' (Large)". For the three business names checked here it becomes its own
                    ' bullet line instead. The Catch falls back to brackets when the business name
                    ' cannot be read.
                    If i = 0 Then
                        Try
                            If (invoiceDTO.t_businessNameProperty.ToUpper.Contains("JALMEDOR") Or invoiceDTO.t_businessNameProperty.ToUpper.Contains("BELLATRO") Or invoiceDTO.t_businessNameProperty.ToUpper.Contains("SOLMEREL")) Then
                                products = products + vbNewLine + " • " + allClicks(i).t_nameProperty
                            Else
                                products = products + " (" + allClicks(i).t_nameProperty + ")"
                            End If
                        Catch ex As Exception
                            products = products + " (" + allClicks(i).t_nameProperty + ")"
                        End Try

                    Else
                        products = products + vbNewLine + " • " + allClicks(i).t_nameProperty
                    End If
                End If
            End If
        Next
        Dim found As Integer = 0
        ' For a scale product the weighed result replaces the option total rather than adding to
        ' it, while the option text stays in front of the weighed text.
        If isScaleEnabled = 1 Then
            Dim pDAO As New DAO.Product.ProductDAOImpl
            If pDAO.isProductScale(t_productID) = 1 Then
                Me.Hide()
                Dim weightin As New DTO.Product.productWeightDTO
                weightin = getWeight(t_productID, t_productDescription, t_originalPrice)
                ' If the weighing returns no product, found stays 0 and the option text and total
                ' are added below. The form has already been hidden by this point.
                If weightin.Product <> "" Then
                    found = 1
                    products = products + vbTab + weightin.Product
                    total = weightin.Total
                    updateCart(t_productID, products, total)
                End If
            End If
        End If
        If found = 0 Then
            updateCart(t_productID, products, total)
        End If
        ' Runs on both the scale path and the plain path.
        hidePopup()
    End Sub

    ''' <summary>
    ''' Clears the text of the option buttons from index fromID upward and hides them, where index 0
    ''' is x_btn_pro_1 and index 34 is x_btn_pro_35. Indices 35 and 36 match no branch, so v stays
    ''' the new Button created at the top of that pass.
    ''' </summary>
    Sub resetButtons(ByVal fromID As Integer)
        For i = fromID To 36 Step 1
            Dim v As New Button
            If i = 0 Then
                v = x_btn_pro_1
            ElseIf i = 1 Then
                v = x_btn_pro_2
            ElseIf i = 2 Then
                v = x_btn_pro_3
            ElseIf i = 3 Then
                v = x_btn_pro_4
            ElseIf i = 4 Then
                v = x_btn_pro_5
            ElseIf i = 5 Then
                v = x_btn_pro_6
            ElseIf i = 6 Then
                v = x_btn_pro_7
            ElseIf i = 7 Then
                v = x_btn_pro_8
            ElseIf i = 8 Then
                v = x_btn_pro_9
            ElseIf i = 9 Then
                v = x_btn_pro_10
            ElseIf i = 10 Then
                v = x_btn_pro_11
            ElseIf i = 11 Then
                v = x_btn_pro_12
            ElseIf i = 12 Then
                v = x_btn_pro_13
            ElseIf i = 13 Then
                v = x_btn_pro_14
            ElseIf i = 14 Then
                v = x_btn_pro_15
            ElseIf i = 15 Then
                v = x_btn_pro_16
            ElseIf i = 16 Then
                v = x_btn_pro_17
            ElseIf i = 17 Then
                v = x_btn_pro_18
            ElseIf i = 18 Then
                v = x_btn_pro_19
            ElseIf i = 19 Then
                v = x_btn_pro_20
            ElseIf i = 20 Then
                v = x_btn_pro_21
            ElseIf i = 21 Then
                v = x_btn_pro_22
            ElseIf i = 22 Then
                v = x_btn_pro_23
            ElseIf i = 23 Then
                v = x_btn_pro_24
            ElseIf i = 24 Then
                v = x_btn_pro_25
            ElseIf i = 25 Then
                v = x_btn_pro_26
            ElseIf i = 26 Then
                v = x_btn_pro_27
            ElseIf i = 27 Then
                v = x_btn_pro_28
            ElseIf i = 28 Then
                v = x_btn_pro_29
            ElseIf i = 29 Then
                v = x_btn_pro_30
            ElseIf i = 30 Then
                v = x_btn_pro_31
            ElseIf i = 31 Then
                v = x_btn_pro_32
            ElseIf i = 32 Then
                v = x_btn_pro_33
            ElseIf i = 33 Then
                v = x_btn_pro_34
            ElseIf i = 34 Then
                v = x_btn_pro_35
            End If

            If v.Text <> "" Then
                v.Text = ""
            End If

            If v.Visible = True Then
                v.Visible = False
            End If

        Next
    End Sub

    Private Sub btnSkip_Click(sender As System.Object, e As System.EventArgs) Handles btnSkip.Click
        ' While barcodeFlag is 1 the click is treated as an Enter key press and the popup is left
        ' alone.
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        If xPanel_Main.Visible = True Then
            ' Skip records a blank click with zero extra. This moves the position in allClicks on
            ' to the next popup, and doEnd leaves the entry out of the text and the total.
            Dim a As New DTO.Popups.popupDTO
            a.t_extraProperty = 0.0
            a.t_nameProperty = ""
            allClicks.Add(a)
            doEngine()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub btnSkipAll_Click(sender As System.Object, e As System.EventArgs) Handles btnSkipAll.Click
        ' Does nothing while the floor panel is showing.
        If xPanel_Floor.Visible = True Then
            Exit Sub
        End If
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        Try
            ' For this business Skip All is ignored. The empty Catch lets the finish go ahead when
            ' the business name cannot be read.
            If invoiceDTO.t_businessNameProperty.ToUpper.Contains("VELNEBEX") Then
                Exit Sub
            End If
        Catch ex As Exception

        End Try

        ' Finishes with only the clicks made so far. doEnd has no entries for the popups that
        ' remain.
        doEnd()
    End Sub

    Private Sub btnRestart_Click(sender As System.Object, e As System.EventArgs) Handles btnRestart.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        doRestartPopup()
    End Sub

    Private Sub btnPopupBack_Click(sender As System.Object, e As System.EventArgs) Handles btnPopupBack.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        ' Removing the last click returns the position to the previous popup. With no clicks the
        ' button does nothing.
        If allClicks.Count > 0 Then
            allClicks.RemoveAt(allClicks.Count - 1)
            doEngine()
        End If
    End Sub

    Private Sub btn_pro_Click(sender As System.Object, e As System.EventArgs) _
 Handles x_btn_pro_1.Click, x_btn_pro_4.Click, x_btn_pro_7.Click,
 x_btn_pro_10.Click, x_btn_pro_13.Click, x_btn_pro_16.Click, x_btn_pro_19.Click, x_btn_pro_22.Click, x_btn_pro_25.Click,
 x_btn_pro_28.Click, x_btn_pro_31.Click, x_btn_pro_34.Click, _
 x_btn_pro_2.Click, x_btn_pro_5.Click, x_btn_pro_8.Click, x_btn_pro_11.Click, x_btn_pro_14.Click, _
 x_btn_pro_17.Click, x_btn_pro_20.Click, x_btn_pro_23.Click, x_btn_pro_26.Click, x_btn_pro_29.Click, _
 x_btn_pro_32.Click, x_btn_pro_35.Click, _
 x_btn_pro_3.Click, x_btn_pro_6.Click, x_btn_pro_9.Click, _
 x_btn_pro_12.Click, x_btn_pro_15.Click, x_btn_pro_18.Click, _
 x_btn_pro_21.Click, x_btn_pro_24.Click, x_btn_pro_27.Click, x_btn_pro_30.Click, x_btn_pro_33.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        Dim a As Button
        a = New Button
        ' The clicked button is found through keyboard focus rather than sender, because a clicked
        ' Button takes focus.
        If x_btn_pro_1.Focused Then
            a = x_btn_pro_1
        ElseIf x_btn_pro_2.Focused Then
            a = x_btn_pro_2
        ElseIf x_btn_pro_3.Focused Then
            a = x_btn_pro_3
        ElseIf x_btn_pro_4.Focused Then
            a = x_btn_pro_4
        ElseIf x_btn_pro_5.Focused Then
            a = x_btn_pro_5
        ElseIf x_btn_pro_6.Focused Then
            a = x_btn_pro_6
        ElseIf x_btn_pro_7.Focused Then
            a = x_btn_pro_7
        ElseIf x_btn_pro_8.Focused Then
            a = x_btn_pro_8
        ElseIf x_btn_pro_9.Focused Then
            a = x_btn_pro_9
        ElseIf x_btn_pro_10.Focused Then
            a = x_btn_pro_10
        ElseIf x_btn_pro_11.Focused Then
            a = x_btn_pro_11
        ElseIf x_btn_pro_12.Focused Then
            a = x_btn_pro_12
        ElseIf x_btn_pro_13.Focused Then
            a = x_btn_pro_13
        ElseIf x_btn_pro_14.Focused Then
            a = x_btn_pro_14
        ElseIf x_btn_pro_15.Focused Then
            a = x_btn_pro_15
        ElseIf x_btn_pro_16.Focused Then
            a = x_btn_pro_16
        ElseIf x_btn_pro_17.Focused Then
            a = x_btn_pro_17
        ElseIf x_btn_pro_18.Focused Then
            a = x_btn_pro_18
        ElseIf x_btn_pro_19.Focused Then
            a = x_btn_pro_19
        ElseIf x_btn_pro_20.Focused Then
            a = x_btn_pro_20
        ElseIf x_btn_pro_21.Focused Then
            a = x_btn_pro_21
        ElseIf x_btn_pro_22.Focused Then
            a = x_btn_pro_22
        ElseIf x_btn_pro_23.Focused Then
            a = x_btn_pro_23
        ElseIf x_btn_pro_24.Focused Then
            a = x_btn_pro_24
        ElseIf x_btn_pro_25.Focused Then
            a = x_btn_pro_25
        ElseIf x_btn_pro_26.Focused Then
            a = x_btn_pro_26
        ElseIf x_btn_pro_27.Focused Then
            a = x_btn_pro_27
        ElseIf x_btn_pro_28.Focused Then
            a = x_btn_pro_28
        ElseIf x_btn_pro_29.Focused Then
            a = x_btn_pro_29
        ElseIf x_btn_pro_30.Focused Then
            a = x_btn_pro_30
        ElseIf x_btn_pro_31.Focused Then
            a = x_btn_pro_31
        ElseIf x_btn_pro_32.Focused Then
            a = x_btn_pro_32
        ElseIf x_btn_pro_33.Focused Then
            a = x_btn_pro_33
        ElseIf x_btn_pro_34.Focused Then
            a = x_btn_pro_34
        ElseIf x_btn_pro_35.Focused Then
            a = x_btn_pro_35
        End If

        Dim t_name As String = ""
        ' The button's Name holds the option's extra price as text, and the implicit conversion
        ' turns it into a Double.
        Dim t_extra As Double = a.Name

        ' Removes the price suffix from the caption, so "Large ($2.00)" becomes "Large". If the
        ' parse fails, t_name stays empty and doEnd later skips the click.
        If a.Text.Contains("$") And a.Text.Contains(" ($") And a.Text.Contains(")") Then
            Try
                t_name = a.Text.Substring(0, a.Text.IndexOf(" ($"))
            Catch ex As Exception

            End Try

        Else
            t_name = a.Text
        End If
        Dim b As New DTO.Popups.popupDTO
        b.t_extraProperty = t_extra
        b.t_nameProperty = t_name
        ' On holidays, for this business, the extra price is raised by 10%, so 2.00 becomes 2.2.
        If isHoliday = 1 Then
            If invoiceDTO.t_businessNameProperty.ToUpper.Contains("CALLAVIA") Then
                b.t_extraProperty = t_extra * 1.1
            End If
        End If
        allClicks.Add(b)
        ' Clears the previous returned cart before the engine runs again.
        x_returnedCartDTO = New DTO.Product.cartDTO
        ' allClicks.Count - 1 is the popup that was just answered. If it loops, it is inserted
        ' again right after itself. Example: [A, B(loop), C] with two clicks becomes [A, B, B, C],
        ' so the next step shows B again.
        If allpopups(allClicks.Count - 1).t_loopProperty = 1 Then
            Dim p As New List(Of DTO.Popups.popupDTO)
            For ixx = 0 To allpopups.Count - 1 Step 1
                Dim ppTEMP As New DTO.Popups.popupDTO
                ppTEMP.IDProperty = allpopups(ixx).IDProperty
                ppTEMP.t_extraProperty = allpopups(ixx).t_extraProperty
                ppTEMP.t_extraStringProperty = allpopups(ixx).t_extraStringProperty
                ppTEMP.t_nameProperty = allpopups(ixx).t_nameProperty
                ppTEMP.t_loopProperty = allpopups(ixx).t_loopProperty
                p.Add(ppTEMP)
                If ixx = allClicks.Count - 1 Then
                    p.Add(ppTEMP)
                End If
            Next
            ' The second pass gives every entry its own DTO, including the two B entries, which
            ' are the same object in p.
            allpopups = New List(Of DTO.Popups.popupDTO)
            For iy = 0 To p.Count - 1 Step 1
                Dim ppTEMP As New DTO.Popups.popupDTO
                ppTEMP.IDProperty = p(iy).IDProperty
                ppTEMP.t_extraProperty = p(iy).t_extraProperty
                ppTEMP.t_extraStringProperty = p(iy).t_extraStringProperty
                ppTEMP.t_nameProperty = p(iy).t_nameProperty
                ppTEMP.t_loopProperty = p(iy).t_loopProperty
                allpopups.Add(ppTEMP)
            Next
        End If
        doEngine()
        Exit Sub
    End Sub

    Sub populateTableDGForSplit()

        Dim counter As Integer = 0
        Dim counterScroll As Integer = 0

        Dim nowCartItems As New List(Of DTO.Product.splitTableCartDTO)
        ' Binding an empty list first means the grid has its columns even when the table has no
        ' items, so the column setup below can run.
        dgSplitMain.DataSource = nowCartItems

        If theMainDG.Count > 0 Then
            counter = 1
            ' A copy is bound: Mono's grid keeps the row position of a list it was bound to before,
            ' which is past the end once an item has moved out of it.
            dgSplitMain.DataSource = theMainDG.ToList()
        End If
        ' With more than five rows, column 3 is set 17 pixels narrower, at 53 instead of 70.
        If theMainDG.Count > 5 Then counterScroll = 1

        dgSplitMain.Columns(1).DefaultCellStyle.WrapMode = DataGridViewTriState.True
        ' Columns 0 and 4 are hidden. They are fields of the bound DTO that are not displayed.
        dgSplitMain.Columns(0).Visible = False
        dgSplitMain.Columns(1).Width = "179"
        dgSplitMain.Columns(2).Width = "29"
        If counterScroll = 1 Then dgSplitMain.Columns(3).Width = "53" Else dgSplitMain.Columns(3).Width = "70"
        dgSplitMain.Columns(4).Visible = False

        'Alternate Rows
        Dim rowCounter As Integer = 0
        ' checkee starts at 0 and is flipped after each row, so the rows alternate white and
        ' Gainsboro starting with white. The assignments inside the cell loops leave it unchanged.
        Dim checkee As Integer = 0
        If dgSplitMain.ColumnCount <> 0 Then
            For Each row As DataGridViewRow In dgSplitMain.Rows
                If checkee = 0 Then
                    For Each cell As DataGridViewCell In row.Cells
                        cell.Style.BackColor = ColorTranslator.FromHtml("#ffffff")
                        checkee = 0
                    Next
                Else
                    For Each cell As DataGridViewCell In row.Cells
                        cell.Style.BackColor = Color.Gainsboro
                        checkee = 1
                    Next
                End If
                If checkee = 0 Then checkee = 1 Else checkee = 0
                rowCounter = rowCounter + 1
            Next
        End If
        If theMainDG.Count > 0 Then
            ' Clears the automatic selection of the first row after binding.
            dgSplitMain.Rows(0).Selected = False
        End If
        ' Scrolls to the last item. Any exception from the grid is ignored, so the scroll position
        ' may simply stay where it was.
        Try
            If theMainDG.Count > 0 Then
                dgSplitMain.FirstDisplayedScrollingRowIndex = theMainDG.Count - 1
            End If
        Catch ex As Exception

        End Try
    End Sub

    Sub populateSplitBill()
        ' Every split list and the split payments are reset, so each call starts from the database
        ' state.
        theMainDG = New List(Of DTO.Product.splitTableCartDTO)
        theMainDG1 = New List(Of DTO.Product.splitTableCartDTO)
        theMainDG2 = New List(Of DTO.Product.splitTableCartDTO)
        theMainDG3 = New List(Of DTO.Product.splitTableCartDTO)
        theMainDG4 = New List(Of DTO.Product.splitTableCartDTO)

        splitPay = New List(Of DTO.Order.splitPayDTO)
        Dim oDAO As New DAO.Order.orderDAOImpl

        Dim paid As List(Of DTO.Order.paymentRestaurantDTO)
        paid = New List(Of DTO.Order.paymentRestaurantDTO)
        ' Table items are loaded only when this query for the table returns at least one record.
        ' Otherwise an error message is set and the pay-table screen is shown.
        paid = oDAO.getRestaurantTotalOrder("TABLE: " + getTableName(TableTakeawaySelected), 0)

        Dim anOrder As List(Of DTO.Order.orderItemsDTO)
        anOrder = New List(Of DTO.Order.orderItemsDTO)

        If paid.Count > 0 Then
            anOrder = oDAO.getOrderItemsByTable(getTableName(TableTakeawaySelected))

            Dim nowCartItems As New List(Of DTO.Product.splitTableCartDTO)
            For i = 0 To anOrder.Count - 1 Step 1
                Dim a As New DTO.Product.splitTableCartDTO
                ' t_indexProperty is the item's row position in its list and is kept contiguous
                ' after items move.
                a.t_indexProperty = i
                a.t_productProperty = anOrder(i).t_dscaProperty.Trim
                a.t_qanaProperty = anOrder(i).t_qanaProperty
                a.t_amtaIncGSTProperty = anOrder(i).t_amtaIncGst_Property
                a.t_orderItemIDProperty = anOrder(i).P1_Property
                nowCartItems.Add(a)
            Next

            theMainDG = nowCartItems
            populateTableDGForSplit()

            ' Shows the table total as currency.
            lblSplitOrderTotal.Text = String.Format("{0:C}", getTableTotal(TableTakeawaySelected, ""))

        Else
            frmError.lblError.Text = "Oops, error while getting Table Items"
            showPayTableOrder()
        End If

        ' Refreshes the four small bill views from the lists that were just emptied.
        populateSplitSmall(1)
        populateSplitSmall(2)
        populateSplitSmall(3)
        populateSplitSmall(4)

        splitLevelSelected = 1

        btnBill_1.Text = "Bill 1"
        btnBill_2.Text = "Bill 2"
        btnBill_3.Text = "Bill 3"
        btnBill_4.Text = "Bill 4"

        btnBill_1.Visible = True
        btnBill_2.Visible = True
        btnBill_3.Visible = True
        btnBill_4.Visible = True

        ' Bill 1 starts as the selected bill and is shown in red, while the others are shown in
        ' dark grey.
        btnBill_1.BackColor = Color.FromArgb(243, 73, 74)
        btnBill_2.BackColor = Color.FromArgb(64, 64, 64)
        btnBill_3.BackColor = Color.FromArgb(64, 64, 64)
        btnBill_4.BackColor = Color.FromArgb(64, 64, 64)

        ' The card and cash buttons for the split start disabled.
        btnVisa_Split.Enabled = False
        btnMasterCard_Split.Enabled = False
        btnAMEX_Split.Enabled = False
        btnEFTPOS_Split.Enabled = False
        btnCASH_Split.Enabled = False

        lblLocked.Visible = True
        Dim lstCartIDS As List(Of Integer)
        lstCartIDS = New List(Of Integer)
        ' Items with a partial-pay record are moved into bill 1 (YYdoClear has counted them paid);
        ' when no table items were loaded this loop does nothing.
        For i = 0 To anOrder.Count - 1 Step 1
            Dim q = oDAO.isPartialPayIDExist(anOrder(i).P1_Property)
            If q > 0 Then
                lstCartIDS.Add(anOrder(i).P1_Property)
                Dim xxx = i
                Dim a As New DTO.Product.splitTableCartDTO
                ' The index given here is only temporary. The loop below renumbers theMainDG1 from
                ' 0 after each item is added.
                a.t_indexProperty = 1
                a.t_amtaIncGSTProperty = anOrder(i).t_amtaIncGst_Property
                a.t_productProperty = anOrder(i).t_dscaProperty.Trim
                a.t_qanaProperty = anOrder(i).t_qanaProperty
                a.t_orderItemIDProperty = anOrder(i).P1_Property
                theMainDG1.Add(a)

                For ix = 0 To theMainDG1.Count - 1 Step 1
                    theMainDG1(ix).t_indexProperty = ix
                Next
            End If
        Next

        If lstCartIDS.Count > 0 Then
            For i = 0 To lstCartIDS.Count - 1 Step 1
                ' Only the first item with a matching ID is removed. Exit For is needed because
                ' RemoveAt shifts the later items and the loop bound was fixed when the loop
                ' began.
                For c = 0 To theMainDG.Count - 1 Step 1
                    If theMainDG(c).t_orderItemIDProperty = lstCartIDS(i) Then
                        theMainDG.RemoveAt(c)
                        Exit For
                    End If
                Next
            Next
            splitLevelSelected = 1
            ' Bill 1 and the main grid are redrawn only after the paid items have been moved.
            populateSplitSmall(1)
            populateTableDGForSplit()

            ' Renumbers the remaining items from 0 to n-1 after the removals.
            For i = 0 To theMainDG.Count - 1 Step 1
                theMainDG(i).t_indexProperty = i
            Next
            ' Once part of the table has been paid, the partial-pay buttons and Label71 are
            ' hidden, and Bill 1 is marked PAID in green.
            btnPartialPay.Visible = False
            btnPartialPayVisa.Visible = False
            btnPartialPayMastercard.Visible = False
            btnPartialPayAmex.Visible = False
            btnPartialPayEftpos.Visible = False


            Label71.Visible = False
            btnBill_1.Text = "PAID"
            btnBill_1.BackColor = Color.FromArgb(132, 196, 71)

        End If
    End Sub

End Class
