' Splits a table's order into up to four sub-bills and takes payment on them. theMainDG holds the
' items not yet assigned and feeds dgSplitMain, while theMainDG1 to theMainDG4 hold the sub-bills,
' and the one chosen by splitLevelSelected is shown in dgSplitSmall by populateSplitSmall. A click
' on either grid is deferred with BeginInvoke, then moves one item between theMainDG and the
' selected sub-bill, and both grids are redrawn. The split payment buttons unlock only once
' theMainDG is empty, and a sub-bill whose button reads "PAID" takes no further moves. Every list
' keeps each item's t_indexProperty equal to its position, because the move code removes items by
' that value.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Which sub-bill (1 to 4) is active. Only the btnBill_n click handlers set it, and every move
    ''' and partial-pay check branches on it.
    ''' </summary>
    Private splitLevelSelected As Int32
    ''' <summary>
    ''' Items still on the main bill, shown in dgSplitMain. Each item's t_indexProperty must equal
    ''' its position in the list, because the click handler passes that value to RemoveAt.
    ''' </summary>
    Dim theMainDG As List(Of JALRATIX.DTO.Product.splitTableCartDTO)

    ''' <summary>
    ''' The four sub-bill lists, one per btnBill_n. The same position rule applies to each of them,
    ''' and populateSplitSmall reads them directly.
    ''' </summary>
    Dim theMainDG1 As List(Of JALRATIX.DTO.Product.splitTableCartDTO)
    Dim theMainDG2 As List(Of JALRATIX.DTO.Product.splitTableCartDTO)
    Dim theMainDG3 As List(Of JALRATIX.DTO.Product.splitTableCartDTO)
    Dim theMainDG4 As List(Of JALRATIX.DTO.Product.splitTableCartDTO)

    ''' <summary>
    ''' Redraws dgSplitSmall and lblSplitSelectedBill for one sub-bill. It sums the bill, binds a
    ''' copy of the list, sets up the columns, stripes the rows and scrolls to the last item.
    ''' </summary>
    Sub populateSplitSmall(theIndex As Int32)
        Dim tempRunningTotal As Double
        Dim theCurrentDG As New List(Of JALRATIX.DTO.Product.splitTableCartDTO)

        ' An index of 1, 2 or 3 picks that bill. Any other value, including 0, shows bill 4.
        If theIndex = 1 Then
            theCurrentDG = theMainDG1
        ElseIf theIndex = 2 Then
            theCurrentDG = theMainDG2
        ElseIf theIndex = 3 Then
            theCurrentDG = theMainDG3
        Else
            theCurrentDG = theMainDG4
        End If

        ' The total is the plain sum of t_amtaIncGSTProperty, formatted as currency in the current
        ' culture. For example, items of 12.50 and 7.25 show as 19.75 in that format, and an empty
        ' bill shows 0.
        If theCurrentDG.Count > 0 Then
            For marker As Integer = 0 To theCurrentDG.Count - 1
                tempRunningTotal = tempRunningTotal + theCurrentDG(marker).t_amtaIncGSTProperty
            Next
            lblSplitSelectedBill.Text = [String].Format("{0:C}", tempRunningTotal)
        Else
            lblSplitSelectedBill.Text = [String].Format("{0:C}", 0)
        End If

        Dim LoadWithEmptyList As Integer = 0
        Dim LoadWithInfo As Integer = 0
        ' An empty list of the DTO type is bound first, so the grid gets its columns from the
        ' DTO's properties even when the bill has no items. The column settings below need columns
        ' 0 to 4 to exist.
        Dim theDS As New List(Of JALRATIX.DTO.Product.splitTableCartDTO)
        dgSplitSmall.DataSource = theDS

        If theCurrentDG.Count > 0 Then
            LoadWithInfo = 1
            ' A copy is bound, as for the main bill (populateTableDGForSplit).
            dgSplitSmall.DataSource = theCurrentDG.ToList()
        End If

        ' With five or more items, column 3 is set to 53 instead of 70, which makes it 17
        ' narrower.
        If theCurrentDG.Count > 4 Then
            LoadWithEmptyList = 1
        End If
        dgSplitSmall.Columns(1).DefaultCellStyle.WrapMode = DataGridViewTriState.[True]
        dgSplitSmall.Columns(0).Visible = False
        ' The widths are given as strings, and Visual Basic converts them to Integer when they are
        ' assigned.
        dgSplitSmall.Columns(1).Width = "179"
        dgSplitSmall.Columns(2).Width = "29"
        If LoadWithEmptyList = 1 Then
            dgSplitSmall.Columns(3).Width = "53"
        Else
            dgSplitSmall.Columns(3).Width = "70"
        End If

        dgSplitSmall.Columns(4).Visible = False


        ' Rows alternate white and Gainsboro, starting with white. For row 0 the counter is 0, so
        ' the row is white and the counter flips to 1. Row 1 is Gainsboro and the counter flips
        ' back to 0, and row 2 is white again. The assignments inside the cell loops set the value
        ' the branch already had, so the flip at the end of each row is what alternates the
        ' colours.
        Dim rowCounter As Integer = 0
        Dim RowCount As Integer = 0
        If dgSplitSmall.ColumnCount <> 0 Then
            For Each theRow As DataGridViewRow In dgSplitSmall.Rows
                If rowCounter = 0 Then
                    For Each theCell As DataGridViewCell In theRow.Cells
                        theCell.Style.BackColor = ColorTranslator.FromHtml("#ffffff")
                        rowCounter = 0
                    Next

                Else
                    For Each theCell As DataGridViewCell In theRow.Cells
                        theCell.Style.BackColor = Color.Gainsboro
                        rowCounter = 1
                    Next
                End If

                If rowCounter = 0 Then
                    rowCounter = 1
                Else
                    rowCounter = 0
                End If

                RowCount += 1
            Next
        End If

        ' The grid selects row 0 on binding. Clearing it means no row looks chosen until the user
        ' clicks one.
        If theCurrentDG.Count > 0 Then
            dgSplitSmall.Rows(0).Selected = False
        End If

        ' Scrolls so the most recently added item, which is last in the list, is in view. Any
        ' exception from setting the scroll position is swallowed, so the redraw still finishes.
        Try
            If theCurrentDG.Count > 0 Then
                dgSplitSmall.FirstDisplayedScrollingRowIndex = theCurrentDG.Count - 1
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dgSplitMain_Clicked(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgSplitMain.CellMouseClick
        ' Mono's grid reads the clicked cell after CellMouseClick, so the move runs once the click is handled.
        BeginInvoke(New DataGridViewCellMouseEventHandler(AddressOf dgSplitMain_CellMouseClick), sender, e)
    End Sub

    ''' <summary>
    ''' Moves the clicked main-bill item onto the selected sub-bill. It finds the item by its index,
    ''' copies it into a new DTO, removes the original, appends the copy, renumbers both lists and
    ''' redraws both grids.
    ''' </summary>
    Private Sub dgSplitMain_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
        ' While barcodeFlag is 1, the click is handled as an Enter key press and nothing is moved.
        ' Every handler below uses the same guard.
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        If dgSplitMain.Rows.IndexOf(dgSplitMain.CurrentRow) > -1 Then
            ' A sub-bill marked PAID cannot receive more items, so the click is ignored.
            If splitLevelSelected = 1 And btnBill_1.Text = "PAID" Then
                Exit Sub
            ElseIf splitLevelSelected = 2 And btnBill_2.Text = "PAID" Then
                Exit Sub
            ElseIf splitLevelSelected = 3 And btnBill_3.Text = "PAID" Then
                Exit Sub
            ElseIf splitLevelSelected = 4 And btnBill_4.Text = "PAID" Then
                Exit Sub
            End If

            Dim indexForOI As Int32
            ' The first cell of the selected row holds the item's t_indexProperty. Column 0 is the
            ' one populateSplitSmall hides in the small grid.
            indexForOI = CInt(dgSplitMain.SelectedRows(0).Cells(0).Value)

            Dim tempCart As New JALRATIX.DTO.Product.splitTableCartDTO
            ' t_indexProperty is used here as a found flag: 0 means no match, and 1 means the four
            ' fields were copied. The renumbering below replaces it with the item's real position.
            tempCart.t_indexProperty = 0

            For marker As Int32 = 0 To theMainDG.Count - 1
                If theMainDG(marker).t_indexProperty = indexForOI Then
                    tempCart.t_indexProperty = 1
                    tempCart.t_amtaIncGSTProperty = theMainDG(marker).t_amtaIncGSTProperty
                    tempCart.t_productProperty = theMainDG(marker).t_productProperty
                    tempCart.t_qanaProperty = theMainDG(marker).t_qanaProperty
                    tempCart.t_orderItemIDProperty = theMainDG(marker).t_orderItemIDProperty
                End If
            Next

            If tempCart.t_indexProperty = 1 Then
                ' The index is used as a position, which holds only because every move renumbers
                ' the lists. For example, with items indexed 0, 1 and 2, clicking index 1 removes
                ' position 1, and after renumbering the remaining items become 0 and 1.
                theMainDG.RemoveAt(indexForOI)

                ' The copy is appended to the selected bill and shown, then that bill is
                ' renumbered, so the new item gets Count - 1.
                If splitLevelSelected = 1 Then
                    theMainDG1.Add(tempCart)
                    populateSplitSmall(1)
                    For marker As Integer = 0 To theMainDG1.Count - 1
                        theMainDG1(marker).t_indexProperty = marker
                    Next
                ElseIf splitLevelSelected = 2 Then
                    theMainDG2.Add(tempCart)
                    populateSplitSmall(2)
                    For marker As Integer = 0 To theMainDG2.Count - 1
                        theMainDG2(marker).t_indexProperty = marker
                    Next
                ElseIf splitLevelSelected = 3 Then
                    theMainDG3.Add(tempCart)
                    populateSplitSmall(3)
                    For marker As Integer = 0 To theMainDG3.Count - 1
                        theMainDG3(marker).t_indexProperty = marker
                    Next
                ElseIf splitLevelSelected = 4 Then
                    theMainDG4.Add(tempCart)
                    populateSplitSmall(4)
                    For marker As Integer = 0 To theMainDG4.Count - 1
                        theMainDG4(marker).t_indexProperty = marker
                    Next
                End If

                ' The main grid is rebuilt after the removal, then theMainDG is renumbered to
                ' close the gap left by the removed item.
                populateTableDGForSplit()


                For marker As Int32 = 0 To theMainDG.Count - 1
                    theMainDG(marker).t_indexProperty = marker
                Next


            End If

            ' Once every item has been assigned, sub-bills left empty are hidden and the split
            ' payment buttons are unlocked. lblLocked disappears at the same time.
            If theMainDG.Count = 0 Then

                If theMainDG1.Count = 0 Then
                    btnBill_1.Visible = False
                End If
                If theMainDG2.Count = 0 Then
                    btnBill_2.Visible = False
                End If
                If theMainDG3.Count = 0 Then
                    btnBill_3.Visible = False
                End If
                If theMainDG4.Count = 0 Then
                    btnBill_4.Visible = False
                End If

                btnVisa_Split.Enabled = True
                btnMasterCard_Split.Enabled = True
                btnAMEX_Split.Enabled = True
                btnEFTPOS_Split.Enabled = True
                btnCASH_Split.Enabled = True

                lblLocked.Visible = False
            End If

            ' The partial-pay controls are shown after any main-grid click that has a current row,
            ' even when no item moved.
            btnPartialPay.Visible = True
            btnPartialPayVisa.Visible = True
            btnPartialPayMastercard.Visible = True
            btnPartialPayAmex.Visible = True
            btnPartialPayEftpos.Visible = True

            Label71.Visible = True

        End If
    End Sub

    Private Sub dgSplitSmall_Clicked(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgSplitSmall.CellMouseClick
        ' Mono's grid reads the clicked cell after CellMouseClick, so the move runs once the click is handled.
        BeginInvoke(New DataGridViewCellMouseEventHandler(AddressOf dgSplitSmall_CellMouseClick), sender, e)
    End Sub

    ''' <summary>
    ''' Moves the clicked item from the selected sub-bill back to the main bill. Afterwards the
    ''' split payment buttons are locked again, because theMainDG is no longer empty.
    ''' </summary>
    Private Sub dgSplitSmall_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        If dgSplitSmall.Rows.IndexOf(dgSplitSmall.CurrentRow) > -1 Then
            ' whoIshallUse refers to the selected theMainDGn list itself, so removing from it
            ' changes that sub-bill. If splitLevelSelected is not 1 to 4, it stays an empty new
            ' list, the search finds nothing and no item moves.
            Dim whoIshallUse As New List(Of JALRATIX.DTO.Product.splitTableCartDTO)
            If splitLevelSelected = 1 Then
                If btnBill_1.Text = "PAID" Then
                    Exit Sub
                Else
                    whoIshallUse = theMainDG1
                End If

            ElseIf splitLevelSelected = 2 Then
                If btnBill_2.Text = "PAID" Then
                    Exit Sub
                Else
                    whoIshallUse = theMainDG2
                End If
            ElseIf splitLevelSelected = 3 Then
                If btnBill_3.Text = "PAID" Then
                    Exit Sub
                Else
                    whoIshallUse = theMainDG3
                End If
            ElseIf splitLevelSelected = 4 Then
                If btnBill_4.Text = "PAID" Then
                    Exit Sub
                Else
                    whoIshallUse = theMainDG4
                End If
            End If

            ' Once any bill is PAID, no item may go back to the main bill. The user is told to
            ' cancel and start over, and hideThenShow(1) is called.
            If btnBill_1.Text = "PAID" Or btnBill_2.Text = "PAID" Or btnBill_3.Text = "PAID" Or btnBill_4.Text = "PAID" Then
                frmInformation.lblInformation.Text = "This action can't be done because 1 of the bills is marked as Paid!" & vbNewLine & "Try clicking Cancel then start over?"
                hideThenShow(1)
                Exit Sub
            End If

            Dim indexForOI As Int32
            indexForOI = CInt(dgSplitSmall.SelectedRows(0).Cells(0).Value)

            Dim tempCart As New JALRATIX.DTO.Product.splitTableCartDTO
            tempCart.t_indexProperty = 0

            For marker As Int32 = 0 To whoIshallUse.Count - 1
                If whoIshallUse(marker).t_indexProperty = indexForOI Then
                    tempCart.t_indexProperty = 1
                    tempCart.t_amtaIncGSTProperty = whoIshallUse(marker).t_amtaIncGSTProperty
                    tempCart.t_productProperty = whoIshallUse(marker).t_productProperty
                    tempCart.t_qanaProperty = whoIshallUse(marker).t_qanaProperty
                    tempCart.t_orderItemIDProperty = whoIshallUse(marker).t_orderItemIDProperty
                End If
            Next

            If tempCart.t_indexProperty = 1 Then
                ' Removal by position relies on the same index rule as in the main-grid handler,
                ' and the branch below renumbers the bill so it stays true.
                whoIshallUse.RemoveAt(indexForOI)

                If splitLevelSelected = 1 Then
                    populateSplitSmall(1)
                    For marker As Integer = 0 To theMainDG1.Count - 1
                        theMainDG1(marker).t_indexProperty = marker
                    Next
                ElseIf splitLevelSelected = 2 Then
                    populateSplitSmall(2)
                    For marker As Integer = 0 To theMainDG2.Count - 1
                        theMainDG2(marker).t_indexProperty = marker
                    Next
                ElseIf splitLevelSelected = 3 Then
                    populateSplitSmall(3)
                    For marker As Integer = 0 To theMainDG3.Count - 1
                        theMainDG3(marker).t_indexProperty = marker
                    Next
                ElseIf splitLevelSelected = 4 Then
                    populateSplitSmall(4)
                    For marker As Integer = 0 To theMainDG4.Count - 1
                        theMainDG4(marker).t_indexProperty = marker
                    Next
                End If


                ' The item returns to the end of theMainDG, and the renumbering gives it index
                ' Count - 1.
                theMainDG.Add(tempCart)
                populateTableDGForSplit()


                For marker As Int32 = 0 To theMainDG.Count - 1
                    theMainDG(marker).t_indexProperty = marker
                Next

                ' With items back on the main bill, split payment is locked until every item is
                ' assigned again.
                btnVisa_Split.Enabled = False
                btnMasterCard_Split.Enabled = False
                btnAMEX_Split.Enabled = False
                btnEFTPOS_Split.Enabled = False
                btnCASH_Split.Enabled = False
                lblLocked.Visible = True
            End If

        End If

        ' The partial-pay controls are hidden first, then shown again only if the selected
        ' sub-bill still holds items. A bill emptied by this click therefore loses them.
        btnPartialPay.Visible = False
        btnPartialPayVisa.Visible = False
        btnPartialPayMastercard.Visible = False
        btnPartialPayAmex.Visible = False
        btnPartialPayEftpos.Visible = False
        Label71.Visible = False
        If splitLevelSelected = 1 Then
            If theMainDG1.Count > 0 Then
                btnPartialPay.Visible = True
                btnPartialPayVisa.Visible = True
                btnPartialPayMastercard.Visible = True
                btnPartialPayAmex.Visible = True
                btnPartialPayEftpos.Visible = True

                Label71.Visible = True
            End If
        ElseIf splitLevelSelected = 2 Then
            If theMainDG2.Count > 0 Then
                btnPartialPay.Visible = True
                btnPartialPayVisa.Visible = True
                btnPartialPayMastercard.Visible = True
                btnPartialPayAmex.Visible = True
                btnPartialPayEftpos.Visible = True

                Label71.Visible = True
            End If
        ElseIf splitLevelSelected = 3 Then
            If theMainDG3.Count > 0 Then
                btnPartialPay.Visible = True
                btnPartialPayVisa.Visible = True
                btnPartialPayMastercard.Visible = True
                btnPartialPayAmex.Visible = True
                btnPartialPayEftpos.Visible = True

                Label71.Visible = True
            End If
        ElseIf splitLevelSelected = 4 Then
            If theMainDG4.Count > 0 Then
                btnPartialPay.Visible = True
                btnPartialPayVisa.Visible = True
                btnPartialPayMastercard.Visible = True
                btnPartialPayAmex.Visible = True
                btnPartialPayEftpos.Visible = True

                Label71.Visible = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Leaves the split screen through showPayTableOrder. Nothing in the split lists is changed
    ''' here.
    ''' </summary>
    Private Sub btnCloseSplitBill_Click(sender As System.Object, e As System.EventArgs) Handles btnCloseSplitBill.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        showPayTableOrder()
    End Sub

    ''' <summary>
    ''' Makes bill 1 the active sub-bill, shows it in dgSplitSmall, recolours the bill buttons and
    ''' sets whether partial pay is offered.
    ''' </summary>
    Private Sub btnBill_1_Click(sender As System.Object, e As System.EventArgs) Handles btnBill_1.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        splitLevelSelected = 1
        ' The active bill is drawn red (243, 73, 74) and the others dark grey. Bills marked PAID
        ' are then drawn green, except the active one, which stays red even if it is paid.
        btnBill_1.BackColor = Color.FromArgb(243, 73, 74)
        btnBill_2.BackColor = Color.FromArgb(64, 64, 64)
        btnBill_3.BackColor = Color.FromArgb(64, 64, 64)
        btnBill_4.BackColor = Color.FromArgb(64, 64, 64)

        populateSplitSmall(1)
        If btnBill_2.Text = "PAID" Then
            btnBill_2.BackColor = Color.FromArgb(132, 196, 71)
        End If
        If btnBill_3.Text = "PAID" Then
            btnBill_3.BackColor = Color.FromArgb(132, 196, 71)
        End If
        If btnBill_4.Text = "PAID" Then
            btnBill_4.BackColor = Color.FromArgb(132, 196, 71)
        End If

        ' Partial pay is offered only when the bill has items and is not PAID.
        If theMainDG1.Count > 0 Then
            If btnBill_1.Text = "PAID" Then
                btnPartialPay.Visible = False
                btnPartialPayVisa.Visible = False
                btnPartialPayMastercard.Visible = False
                btnPartialPayAmex.Visible = False
                btnPartialPayEftpos.Visible = False
                Label71.Visible = False
            Else
                btnPartialPay.Visible = True
                btnPartialPayVisa.Visible = True
                btnPartialPayMastercard.Visible = True
                btnPartialPayAmex.Visible = True
                btnPartialPayEftpos.Visible = True
                Label71.Visible = True
            End If
        Else
            btnPartialPay.Visible = False
            btnPartialPayVisa.Visible = False
            btnPartialPayMastercard.Visible = False
            btnPartialPayAmex.Visible = False
            btnPartialPayEftpos.Visible = False
            Label71.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Makes bill 2 active. It uses the same colouring and partial-pay rules as the bill 1 handler.
    ''' </summary>
    Private Sub btnBill_2_Click(sender As System.Object, e As System.EventArgs) Handles btnBill_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        splitLevelSelected = 2
        btnBill_2.BackColor = Color.FromArgb(243, 73, 74)
        btnBill_1.BackColor = Color.FromArgb(64, 64, 64)
        btnBill_3.BackColor = Color.FromArgb(64, 64, 64)
        btnBill_4.BackColor = Color.FromArgb(64, 64, 64)

        populateSplitSmall(2)
        If btnBill_1.Text = "PAID" Then
            btnBill_1.BackColor = Color.FromArgb(132, 196, 71)
        End If
        If btnBill_3.Text = "PAID" Then
            btnBill_3.BackColor = Color.FromArgb(132, 196, 71)
        End If
        If btnBill_4.Text = "PAID" Then
            btnBill_4.BackColor = Color.FromArgb(132, 196, 71)
        End If
        If theMainDG2.Count > 0 Then

            If btnBill_2.Text = "PAID" Then
                btnPartialPay.Visible = False
                btnPartialPayVisa.Visible = False
                btnPartialPayMastercard.Visible = False
                btnPartialPayAmex.Visible = False
                btnPartialPayEftpos.Visible = False
                Label71.Visible = False
            Else
                btnPartialPay.Visible = True
                btnPartialPayVisa.Visible = True
                btnPartialPayMastercard.Visible = True
                btnPartialPayAmex.Visible = True
                btnPartialPayEftpos.Visible = True
                Label71.Visible = True
            End If

        Else
            btnPartialPay.Visible = False
            btnPartialPayVisa.Visible = False
            btnPartialPayMastercard.Visible = False
            btnPartialPayAmex.Visible = False
            btnPartialPayEftpos.Visible = False
            Label71.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Makes bill 3 active. It uses the same colouring and partial-pay rules as the bill 1 handler.
    ''' </summary>
    Private Sub btnBill_3_Click(sender As System.Object, e As System.EventArgs) Handles btnBill_3.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        splitLevelSelected = 3
        btnBill_3.BackColor = Color.FromArgb(243, 73, 74)
        btnBill_2.BackColor = Color.FromArgb(64, 64, 64)
        btnBill_1.BackColor = Color.FromArgb(64, 64, 64)
        btnBill_4.BackColor = Color.FromArgb(64, 64, 64)

        populateSplitSmall(3)
        If btnBill_1.Text = "PAID" Then
            btnBill_1.BackColor = Color.FromArgb(132, 196, 71)
        End If
        If btnBill_2.Text = "PAID" Then
            btnBill_2.BackColor = Color.FromArgb(132, 196, 71)
        End If
        If btnBill_4.Text = "PAID" Then
            btnBill_4.BackColor = Color.FromArgb(132, 196, 71)
        End If
        If theMainDG3.Count > 0 Then
            If btnBill_3.Text = "PAID" Then
                btnPartialPay.Visible = False
                btnPartialPayVisa.Visible = False
                btnPartialPayMastercard.Visible = False
                btnPartialPayAmex.Visible = False
                btnPartialPayEftpos.Visible = False
                Label71.Visible = False
            Else
                btnPartialPay.Visible = True
                btnPartialPayVisa.Visible = True
                btnPartialPayMastercard.Visible = True
                btnPartialPayAmex.Visible = True
                btnPartialPayEftpos.Visible = True
                Label71.Visible = True
            End If

        Else
            btnPartialPay.Visible = False
            btnPartialPayVisa.Visible = False
            btnPartialPayMastercard.Visible = False
            btnPartialPayAmex.Visible = False
            btnPartialPayEftpos.Visible = False
            Label71.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Makes bill 4 active. It uses the same colouring and partial-pay rules as the bill 1 handler.
    ''' </summary>
    Private Sub btnBill_4_Click(sender As System.Object, e As System.EventArgs) Handles btnBill_4.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        splitLevelSelected = 4
        btnBill_4.BackColor = Color.FromArgb(243, 73, 74)
        btnBill_2.BackColor = Color.FromArgb(64, 64, 64)
        btnBill_3.BackColor = Color.FromArgb(64, 64, 64)
        btnBill_1.BackColor = Color.FromArgb(64, 64, 64)

        populateSplitSmall(4)
        If btnBill_1.Text = "PAID" Then
            btnBill_1.BackColor = Color.FromArgb(132, 196, 71)
        End If
        If btnBill_2.Text = "PAID" Then
            btnBill_2.BackColor = Color.FromArgb(132, 196, 71)
        End If
        If btnBill_3.Text = "PAID" Then
            btnBill_3.BackColor = Color.FromArgb(132, 196, 71)
        End If
        If theMainDG4.Count > 0 Then
            If btnBill_4.Text = "PAID" Then
                btnPartialPay.Visible = False
                btnPartialPayVisa.Visible = False
                btnPartialPayMastercard.Visible = False
                btnPartialPayAmex.Visible = False
                btnPartialPayEftpos.Visible = False
                Label71.Visible = False
            Else
                btnPartialPay.Visible = True
                btnPartialPayVisa.Visible = True
                btnPartialPayMastercard.Visible = True
                btnPartialPayAmex.Visible = True
                btnPartialPayEftpos.Visible = True
                Label71.Visible = True
            End If

        Else
            btnPartialPay.Visible = False
            btnPartialPayVisa.Visible = False
            btnPartialPayMastercard.Visible = False
            btnPartialPayAmex.Visible = False
            btnPartialPayEftpos.Visible = False
            Label71.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Each payment button passes doSplitPay a method name: "Visa", "MasterCard", "Amex", "Eftpos"
    ''' or "Cash". These buttons are enabled only once the main bill is empty.
    ''' </summary>
    Private Sub btnVisa_Split_Click(sender As System.Object, e As System.EventArgs) Handles btnVisa_Split.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        doSplitPay("Visa")
    End Sub

    Private Sub btnMasterCard_Split_Click(sender As System.Object, e As System.EventArgs) Handles btnMasterCard_Split.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        doSplitPay("MasterCard")
    End Sub

    Private Sub btnAMEX_Split_Click(sender As System.Object, e As System.EventArgs) Handles btnAMEX_Split.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        doSplitPay("Amex")
    End Sub

    Private Sub btnEFTPOS_Split_Click(sender As System.Object, e As System.EventArgs) Handles btnEFTPOS_Split.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        doSplitPay("Eftpos")
    End Sub

    Private Sub btnCASH_Split_Click(sender As System.Object, e As System.EventArgs) Handles btnCASH_Split.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        ' For cash, the drawer is opened before the split payment is recorded.
        mainFunctions.opendrawer()
        doSplitPay("Cash")
    End Sub
End Class
