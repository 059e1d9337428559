' Handles the course buttons, the quantity and price customize panel, and the position toggle
' buttons for the selected cart line on the main form. Every click handler here first checks
' barcodeFlag; when it is 1, the click is passed to enterKeyPressed and nothing else runs. The
' course and digit buttons, and OK, raise customize_saveButtonClicked and then call
' doHideCustomize. Position buttons keep their state in their BackColor: refreshPs whitens them
' all, populatePbuttons greys those whose flag is 1 in the cart item, and each P click flips both
' the color and the matching cartDTO flag. cartDTO is shared state, indexed by grid row position
' in some methods and by cell 8 minus one in others.
Imports JALRATIX.frmMain
Imports JALRATIX.DataHelper
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shades the course button that matches the current cart item's category grey and sets the
    ''' other three to dark grey (51,51,51). Category 0 leaves all four dark. A value outside 0 to 4
    ''' matches no branch, so the colors stay as they were.
    ''' </summary>
    Public Sub refreshMainsDesserts()
        ' The grid position of the current row is used directly as the cartDTO index, so this only
        ' picks the right item when cartDTO is in the same order as the dgCart rows.
        Dim curRowIndex As Integer = dgCart.Rows.IndexOf(dgCart.CurrentRow)
        '1 = entree , 2 = main , 3 = side 4 = dessert


        If cartDTO.Item(curRowIndex).t_itemCategoryProperty = 0 Then
            ' Category 0 means no course has been chosen, so no button is highlighted.
            btn_main.BackColor = Color.FromArgb(51, 51, 51)
            btn_entree.BackColor = Color.FromArgb(51, 51, 51)
            btn_desssert.BackColor = Color.FromArgb(51, 51, 51)
            btn_sides.BackColor = Color.FromArgb(51, 51, 51)
        ElseIf cartDTO.Item(curRowIndex).t_itemCategoryProperty = 1 Then
            ''entree
            btn_entree.BackColor = System.Drawing.Color.Gray
            btn_main.BackColor = Color.FromArgb(51, 51, 51)
            btn_desssert.BackColor = Color.FromArgb(51, 51, 51)
            btn_sides.BackColor = Color.FromArgb(51, 51, 51)
        ElseIf cartDTO.Item(curRowIndex).t_itemCategoryProperty = 2 Then
            'main 
            btn_entree.BackColor = Color.FromArgb(51, 51, 51)
            btn_main.BackColor = System.Drawing.Color.Gray
            btn_desssert.BackColor = Color.FromArgb(51, 51, 51)
            btn_sides.BackColor = Color.FromArgb(51, 51, 51)
        ElseIf cartDTO.Item(curRowIndex).t_itemCategoryProperty = 3 Then
            btn_entree.BackColor = Color.FromArgb(51, 51, 51)
            btn_main.BackColor = Color.FromArgb(51, 51, 51)
            btn_desssert.BackColor = Color.FromArgb(51, 51, 51)
            btn_sides.BackColor = System.Drawing.Color.Gray

        ElseIf cartDTO.Item(curRowIndex).t_itemCategoryProperty = 4 Then
            btn_entree.BackColor = Color.FromArgb(51, 51, 51)
            btn_main.BackColor = Color.FromArgb(51, 51, 51)
            btn_desssert.BackColor = System.Drawing.Color.Gray
            btn_sides.BackColor = Color.FromArgb(51, 51, 51)
        End If

    End Sub


    ''' <summary>
    ''' Highlights the main-course button. All four are first reset to dark and then one is set
    ''' grey, so exactly one stays highlighted whatever the previous state was. The save flag is set
    ''' before doHideCustomize is called.
    ''' </summary>
    Private Sub btn_main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_main.Click

        ' Barcode guard. While barcodeFlag is 1, the click is treated as an Enter press, and the
        ' colors and panel are left untouched.
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        btn_main.BackColor = Color.FromArgb(51, 51, 51)
        btn_entree.BackColor = Color.FromArgb(51, 51, 51)
        btn_desssert.BackColor = Color.FromArgb(51, 51, 51)
        btn_sides.BackColor = Color.FromArgb(51, 51, 51)
        btn_main.BackColor = System.Drawing.Color.Gray
        customize_saveButtonClicked = 1
        doHideCustomize()


    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to btn_entree.Click and highlights the entree
    ''' button.
    ''' </summary>
    Private Sub btn_desserts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_entree.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        btn_main.BackColor = Color.FromArgb(51, 51, 51)
        btn_entree.BackColor = Color.FromArgb(51, 51, 51)
        btn_desssert.BackColor = Color.FromArgb(51, 51, 51)
        btn_sides.BackColor = Color.FromArgb(51, 51, 51)
        btn_entree.BackColor = System.Drawing.Color.Gray
        customize_saveButtonClicked = 1
        doHideCustomize()

    End Sub


    ''' <summary>
    ''' Same reset-then-highlight sequence as the main button, for the sides button.
    ''' </summary>
    Private Sub btn_sides_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sides.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        btn_main.BackColor = Color.FromArgb(51, 51, 51)
        btn_entree.BackColor = Color.FromArgb(51, 51, 51)
        btn_desssert.BackColor = Color.FromArgb(51, 51, 51)
        btn_sides.BackColor = Color.FromArgb(51, 51, 51)
        btn_sides.BackColor = System.Drawing.Color.Gray
        customize_saveButtonClicked = 1
        doHideCustomize()

    End Sub

    ''' <summary>
    ''' Same reset-then-highlight sequence, for the button named btn_desssert.
    ''' </summary>
    Private Sub btn_desssert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_desssert.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        btn_main.BackColor = Color.FromArgb(51, 51, 51)
        btn_entree.BackColor = Color.FromArgb(51, 51, 51)
        btn_desssert.BackColor = Color.FromArgb(51, 51, 51)
        btn_sides.BackColor = Color.FromArgb(51, 51, 51)
        btn_desssert.BackColor = System.Drawing.Color.Gray
        customize_saveButtonClicked = 1
        doHideCustomize()
    End Sub

    ''' <summary>
    ''' Opens the position panel for the current row. refreshPs must run first so that all twenty
    ''' buttons are white and visible. populatePbuttons then greys only the flagged ones, and the
    ''' enable button is hidden.
    ''' </summary>
    Private Sub btnEnablePositionPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnablePositionPanel.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        refreshPs()
        ' The cartDTO index here is the grid row position, not the cell 8 value that the P click
        ' handlers use.
        populatePbuttons(dgCart.Rows.IndexOf(dgCart.CurrentRow))
        btnEnablePositionPanel.Visible = False

    End Sub

    Private Sub customize_btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customize_btnOK.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        ' On success the quantity and price are stored in customize_qty and customize_sellingPrice
        ' as Doubles, so a quantity such as "1.5" is kept as entered.
        Try
            customize_saveButtonClicked = 1

            ' If CDbl fails on the price or the quantity, the user is told and doHideCustomize is
            ' skipped, so the panel stays open. The description has not been extended yet.
            customize_sellingPrice = CDbl(customize_t_sellingPrice.Text)
            customize_qty = CDbl(t_qty.Text)

            ' A non-blank product note is added to the description on a new line, prefixed with "
            ' •• ", after removeSpecialCharacters. For example, "Burger" becomes "Burger", CRLF, "
            ' •• " and the cleaned note. Blank or whitespace-only text leaves the description as
            ' it was.
            If customize_t_product.Text.Trim <> "" Then
                t_old_description.Text = t_old_description.Text & vbCrLf & " •• " & Common.mainFunctions.removeSpecialCharacters(customize_t_product.Text)

            Else
                t_old_description.Text = t_old_description.Text
            End If

            ' Reached only when both conversions and the append succeed.
            doHideCustomize()


        Catch ex As InvalidCastException
            ' Any exception other than InvalidCastException falls to the next Catch. It is dropped
            ' with no message, and the panel also stays open.
            System.Windows.Forms.MessageBox.Show("Please enter a valid price and quantity.")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Adds one to the quantity text. The box is first tinted blue (0,173,238), and that happens
    ''' even when parsing fails.
    ''' </summary>
    Private Sub btnPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customize_btnPlus.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        t_qty.BackColor = Color.FromArgb(0, 173, 238)


        Try
            Dim value As Integer
            ' CInt rounds rather than truncates, using banker's rounding. For example, "2.5"
            ' becomes 2, so the box then shows 3.
            value = CInt(t_qty.Text)
            value = value + 1
            t_qty.Text = value
        Catch ex As Exception
            ' Text that cannot be read as an integer, such as "" or "abc", resets the quantity to
            ' 1 instead of incrementing it.
            t_qty.Text = 1
        End Try

    End Sub

    ''' <summary>
    ''' Subtracts one from the quantity text, with no lower bound: "0" becomes -1. Neither plus nor
    ''' minus writes customize_qty; OK later reads it back from t_qty.
    ''' </summary>
    Private Sub btnMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customize_btnMinus.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        t_qty.BackColor = Color.FromArgb(0, 173, 238)

        Try
            Dim value As Integer
            value = CInt(t_qty.Text)
            value = value - 1
            t_qty.Text = value
        Catch ex As Exception
            ' Unreadable text resets the quantity to 0 here, not to 1 as the plus button does.
            t_qty.Text = 0
        End Try
    End Sub

    ''' <summary>
    ''' Each digit button from 1 to 9 passes its own digit to numberButtonSelected. The handlers
    ''' appear in no particular order.
    ''' </summary>
    Private Sub customize_btn_7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles customize_btn_7.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        numberButtonSelected(7)
    End Sub

    Private Sub customize_btn_2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles customize_btn_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        numberButtonSelected(2)
    End Sub

    Private Sub customize_btn_1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles customize_btn_1.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        numberButtonSelected(1)
    End Sub

    Private Sub customize_btn_4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles customize_btn_4.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        numberButtonSelected(4)
    End Sub

    Private Sub customize_btn_5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles customize_btn_5.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        numberButtonSelected(5)
    End Sub

    Private Sub customize_btn_9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles customize_btn_9.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        numberButtonSelected(9)
    End Sub

    Private Sub customize_btn_6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles customize_btn_6.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        numberButtonSelected(6)
    End Sub

    Private Sub customize_btn_3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles customize_btn_3.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        numberButtonSelected(3)
    End Sub

    Private Sub customize_btn_8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles customize_btn_8.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        numberButtonSelected(8)
    End Sub

    ''' <summary>
    ''' A digit replaces the quantity rather than appending to it. Pressing 3 sets t_qty to "3" and
    ''' customize_qty to 3, then closes the panel. The price is validated first. If it fails, a
    ''' message is shown and the method exits with the quantity unchanged, although the save flag
    ''' has already been set to 1.
    ''' </summary>
    Sub numberButtonSelected(ByVal qtys As Integer)
        customize_saveButtonClicked = 1
        Try
            customize_sellingPrice = CDbl(customize_t_sellingPrice.Text)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show("Please enter a valid price.")
            Exit Sub
        End Try
        t_qty.Text = qtys
        customize_qty = qtys
        doHideCustomize()
    End Sub
    ''' <summary>
    ''' Resets every position button, P1 to P20, to white and visible. White is the color the P
    ''' click handlers test to decide that a flag is off, so this reset has to come before
    ''' populatePbuttons paints the real state.
    ''' </summary>
    Sub refreshPs()

        btn_P1.BackColor = Color.White
        btn_P2.BackColor = Color.White
        btn_P3.BackColor = Color.White
        btn_P4.BackColor = Color.White
        btn_P5.BackColor = Color.White
        btn_P6.BackColor = Color.White
        btn_P7.BackColor = Color.White
        btn_P8.BackColor = Color.White
        btn_P9.BackColor = Color.White
        btn_P10.BackColor = Color.White
        btn_P11.BackColor = Color.White
        btn_P12.BackColor = Color.White
        btn_P13.BackColor = Color.White
        btn_P14.BackColor = Color.White
        btn_P15.BackColor = Color.White
        btn_P16.BackColor = Color.White
        btn_P17.BackColor = Color.White
        btn_P18.BackColor = Color.White
        btn_P19.BackColor = Color.White
        btn_P20.BackColor = Color.White
        btn_P1.Visible = True
        btn_P2.Visible = True
        btn_P3.Visible = True
        btn_P4.Visible = True

        btn_P5.Visible = True

        btn_P6.Visible = True

        btn_P7.Visible = True
        btn_P8.Visible = True

        btn_P9.Visible = True

        btn_P10.Visible = True

        btn_P11.Visible = True

        btn_P12.Visible = True

        btn_P13.Visible = True

        btn_P14.Visible = True

        btn_P15.Visible = True

        btn_P16.Visible = True

        btn_P17.Visible = True

        btn_P18.Visible = True

        btn_P19.Visible = True

        btn_P20.Visible = True

    End Sub
    ''' <summary>
    ''' Paints position buttons P1 to P20 from the cart item at theIndex. A flag equal to 1 gives
    ''' grey, and any other value, including 0, gives white. The caller supplies the grid row
    ''' position as theIndex.
    ''' </summary>
    Sub populatePbuttons(ByVal theIndex As Integer)
        If cartDTO.Item(theIndex).P1_Property = 1 Then
            btn_P1.BackColor = Color.Gray
        Else : btn_P1.BackColor = Color.White
        End If
        If cartDTO.Item(theIndex).P2_Property = 1 Then
            btn_P2.BackColor = Color.Gray
        Else : btn_P2.BackColor = Color.White
        End If
        If cartDTO.Item(theIndex).P3_Property = 1 Then
            btn_P3.BackColor = Color.Gray
        Else : btn_P3.BackColor = Color.White
        End If
        If cartDTO.Item(theIndex).P4_Property = 1 Then
            btn_P4.BackColor = Color.Gray
        Else : btn_P4.BackColor = Color.White
        End If
        If cartDTO.Item(theIndex).P5_Property = 1 Then
            btn_P5.BackColor = Color.Gray
        Else : btn_P5.BackColor = Color.White
        End If
        If cartDTO.Item(theIndex).P6_Property = 1 Then
            btn_P6.BackColor = Color.Gray
        Else : btn_P6.BackColor = Color.White
        End If
        If cartDTO.Item(theIndex).P7_Property = 1 Then
            btn_P7.BackColor = Color.Gray
        Else : btn_P7.BackColor = Color.White
        End If
        If cartDTO.Item(theIndex).P8_Property = 1 Then
            btn_P8.BackColor = Color.Gray
        Else : btn_P8.BackColor = Color.White
        End If
        If cartDTO.Item(theIndex).P9_Property = 1 Then
            btn_P9.BackColor = Color.Gray
        Else : btn_P9.BackColor = Color.White
        End If
        If cartDTO.Item(theIndex).P10_Property = 1 Then
            btn_P10.BackColor = Color.Gray
        Else : btn_P10.BackColor = Color.White
        End If
        If cartDTO.Item(theIndex).P11_Property = 1 Then
            btn_P11.BackColor = Color.Gray
        Else : btn_P11.BackColor = Color.White
        End If
        If cartDTO.Item(theIndex).P12_Property = 1 Then
            btn_P12.BackColor = Color.Gray
        Else : btn_P12.BackColor = Color.White
        End If
        If cartDTO.Item(theIndex).P13_Property = 1 Then
            btn_P13.BackColor = Color.Gray
        Else : btn_P13.BackColor = Color.White
        End If
        If cartDTO.Item(theIndex).P14_Property = 1 Then
            btn_P14.BackColor = Color.Gray
        Else : btn_P14.BackColor = Color.White
        End If
        If cartDTO.Item(theIndex).P15_Property = 1 Then
            btn_P15.BackColor = Color.Gray
        Else : btn_P15.BackColor = Color.White
        End If
        If cartDTO.Item(theIndex).P16_Property = 1 Then
            btn_P16.BackColor = Color.Gray
        Else : btn_P16.BackColor = Color.White
        End If
        If cartDTO.Item(theIndex).P17_Property = 1 Then
            btn_P17.BackColor = Color.Gray
        Else : btn_P17.BackColor = Color.White
        End If
        If cartDTO.Item(theIndex).P18_Property = 1 Then
            btn_P18.BackColor = Color.Gray
        Else : btn_P18.BackColor = Color.White
        End If
        If cartDTO.Item(theIndex).P19_Property = 1 Then
            btn_P19.BackColor = Color.Gray
        Else : btn_P19.BackColor = Color.White
        End If
        If cartDTO.Item(theIndex).P20_Property = 1 Then
            btn_P20.BackColor = Color.Gray
        Else : btn_P20.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' Toggles position 1 for the selected cart line. The button's current color is the state that
    ''' gets flipped: white writes 1 to P1_Property and turns grey, anything else writes 0 and turns
    ''' white. The colors must therefore have been painted for the same row by populatePbuttons.
    ''' </summary>
    Private Sub btn_P1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_P1.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        Try
            ' Probes for a selected row. With nothing selected, the SelectedRows(0) indexer
            ' throws, and the catch exits before any cartDTO write.
            If dgCart.SelectedRows(0) Is Nothing Then
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        ''check if row exists
        If dgCart.Rows.IndexOf(dgCart.SelectedRows(0)) > -1 Then
            ' The cartDTO index is cell 8 of the selected row minus one, so cell 8 holds a 1-based
            ' line number. For example, a value of 3 updates cartDTO item 2. This differs from
            ' populatePbuttons, which is given the grid position.
            If btn_P1.BackColor = Color.White Then
                ''if white
                'save to cartDTO position
                cartDTO.Item(dgCart.SelectedRows(0).Cells(8).Value - 1).P1_Property = 1
                btn_P1.BackColor = Color.Gray

            Else

                'save to cartDTO position
                cartDTO.Item(dgCart.SelectedRows(0).Cells(8).Value - 1).P1_Property = 0
                btn_P1.BackColor = Color.White

            End If

        End If
    End Sub

    ''' <summary>
    ''' Same toggle as P1, writing P2_Property and recoloring btn_P2.
    ''' </summary>
    Private Sub btn_P2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_P2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        Try
            If dgCart.SelectedRows(0) Is Nothing Then
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        ''check if row exists
        If dgCart.Rows.IndexOf(dgCart.SelectedRows(0)) > -1 Then
            If btn_P2.BackColor = Color.White Then
                ''if white
                'save to cartDTO position
                cartDTO.Item(dgCart.SelectedRows(0).Cells(8).Value - 1).P2_Property = 1
                btn_P2.BackColor = Color.Gray
            Else
                'save to cartDTO position
                cartDTO.Item(dgCart.SelectedRows(0).Cells(8).Value - 1).P2_Property = 0
                btn_P2.BackColor = Color.White

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as P1, writing P3_Property and recoloring btn_P3.
    ''' </summary>
    Private Sub btn_P3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_P3.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        Try
            If dgCart.SelectedRows(0) Is Nothing Then
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        ''check if row exists
        If dgCart.Rows.IndexOf(dgCart.SelectedRows(0)) > -1 Then
            If btn_P3.BackColor = Color.White Then
                ''if white
                'save to cartDTO position
                cartDTO.Item(dgCart.SelectedRows(0).Cells(8).Value - 1).P3_Property = 1
                btn_P3.BackColor = Color.Gray
            Else
                'save to cartDTO position
                cartDTO.Item(dgCart.SelectedRows(0).Cells(8).Value - 1).P3_Property = 0
                btn_P3.BackColor = Color.White

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as P1, writing P4_Property and recoloring btn_P4.
    ''' </summary>
    Private Sub btn_P4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_P4.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        Try
            If dgCart.SelectedRows(0) Is Nothing Then
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        ''check if row exists
        If dgCart.Rows.IndexOf(dgCart.SelectedRows(0)) > -1 Then
            If btn_P4.BackColor = Color.White Then
                ''if white
                'save to cartDTO position
                cartDTO.Item(dgCart.SelectedRows(0).Cells(8).Value - 1).P4_Property = 1
                btn_P4.BackColor = Color.Gray
            Else
                'save to cartDTO position
                cartDTO.Item(dgCart.SelectedRows(0).Cells(8).Value - 1).P4_Property = 0
                btn_P4.BackColor = Color.White

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as P1, writing P5_Property and recoloring btn_P5.
    ''' </summary>
    Private Sub btn_P5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_P5.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        Try
            If dgCart.SelectedRows(0) Is Nothing Then
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        ''check if row exists
        If dgCart.Rows.IndexOf(dgCart.SelectedRows(0)) > -1 Then
            If btn_P5.BackColor = Color.White Then
                ''if white
                'save to cartDTO position
                cartDTO.Item(dgCart.SelectedRows(0).Cells(8).Value - 1).P5_Property = 1
                btn_P5.BackColor = Color.Gray
            Else
                'save to cartDTO position
                cartDTO.Item(dgCart.SelectedRows(0).Cells(8).Value - 1).P5_Property = 0
                btn_P5.BackColor = Color.White

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as P1, writing P6_Property and recoloring btn_P6.
    ''' </summary>
    Private Sub btn_P6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_P6.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        Try
            If dgCart.SelectedRows(0) Is Nothing Then
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        ''check if row exists
        If dgCart.Rows.IndexOf(dgCart.SelectedRows(0)) > -1 Then
            If btn_P6.BackColor = Color.White Then
                ''if white
                'save to cartDTO position
                cartDTO.Item(dgCart.SelectedRows(0).Cells(8).Value - 1).P6_Property = 1
                btn_P6.BackColor = Color.Gray
            Else
                'save to cartDTO position
                cartDTO.Item(dgCart.SelectedRows(0).Cells(8).Value - 1).P6_Property = 0
                btn_P6.BackColor = Color.White

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as P1, writing P7_Property and recoloring btn_P7.
    ''' </summary>
    Private Sub btn_P7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_P7.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        Try
            If dgCart.SelectedRows(0) Is Nothing Then
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        ''check if row exists
        If dgCart.Rows.IndexOf(dgCart.SelectedRows(0)) > -1 Then
            If btn_P7.BackColor = Color.White Then
                ''if white
                'save to cartDTO position
                cartDTO.Item(dgCart.SelectedRows(0).Cells(8).Value - 1).P7_Property = 1
                btn_P7.BackColor = Color.Gray
            Else
                'save to cartDTO position
                cartDTO.Item(dgCart.SelectedRows(0).Cells(8).Value - 1).P7_Property = 0
                btn_P7.BackColor = Color.White

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as P1, writing P8_Property and recoloring btn_P8.
    ''' </summary>
    Private Sub btn_P8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_P8.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        Try
            If dgCart.SelectedRows(0) Is Nothing Then
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        ''check if row exists
        If dgCart.Rows.IndexOf(dgCart.SelectedRows(0)) > -1 Then
            If btn_P8.BackColor = Color.White Then
                ''if white
                'save to cartDTO position
                cartDTO.Item(dgCart.SelectedRows(0).Cells(8).Value - 1).P8_Property = 1
                btn_P8.BackColor = Color.Gray
            Else
                'save to cartDTO position
                cartDTO.Item(dgCart.SelectedRows(0).Cells(8).Value - 1).P8_Property = 0
                btn_P8.BackColor = Color.White

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as P1, writing P9_Property and recoloring btn_P9. The flag value written depends
    ''' only on the button color at the moment of the click.
    ''' </summary>
    Private Sub btn_P9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_P9.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        Try
            If dgCart.SelectedRows(0) Is Nothing Then
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        ''check if row exists
        If dgCart.Rows.IndexOf(dgCart.SelectedRows(0)) > -1 Then
            If btn_P9.BackColor = Color.White Then
                ''if white
                'save to cartDTO position
                cartDTO.Item(dgCart.SelectedRows(0).Cells(8).Value - 1).P9_Property = 1
                btn_P9.BackColor = Color.Gray
            Else
                'save to cartDTO position
                cartDTO.Item(dgCart.SelectedRows(0).Cells(8).Value - 1).P9_Property = 0
                btn_P9.BackColor = Color.White

            End If
        End If
    End Sub

End Class
