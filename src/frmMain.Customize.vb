' Drives the customize overlay on the main form. doLoadCustomize brings the overlay on screen over
' a disabled main panel and decides whether the price field and free button can be used.
' doHideCustomize moves the overlay off screen, then acts on two shared flags: the save flag
' updates the cart line and the delete flag removes it. While the overlay is open, an on-screen
' keyboard types into the price or product field, chosen by the str field that each field's Enter
' handler sets, and every input handler calls enterKeyPressed instead of its normal action when
' barcodeFlag is 1. hideTables separately hides the fifty table buttons.
Imports Tyro.Integ.DBLayer
Imports System.Data.SqlClient
Imports JALRATIX.mainFunctions
Imports JALRATIX.sqlQueries
Imports JALRATIX.DAO.entry
Imports JALRATIX.Common
Imports JALRATIX.Common.Constants
Imports JALRATIX.Common.Constants.protectedE
Imports JALRATIX.DTO
Imports JALRATIX.DTO.Invoice
Imports JALRATIX.DTO.Invoice.invoiceDetailDTO
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides tbl1 through tbl50 by mapping each loop index to its button and setting it invisible.
    ''' Every index from 1 to 50 has a branch, so each pass hides exactly one button. A button
    ''' beyond tbl50 would need both a new branch and a larger loop bound.
    ''' </summary>
    Public Sub hideTables()
        Dim tblName As New System.Windows.Forms.Button
        For i = 1 To 50
            If i = 1 Then
                tblName = tbl1
            ElseIf i = 2 Then
                tblName = tbl2
            ElseIf i = 3 Then
                tblName = tbl3
            ElseIf i = 4 Then
                tblName = tbl4
            ElseIf i = 5 Then
                tblName = tbl5
            ElseIf i = 6 Then
                tblName = tbl6
            ElseIf i = 7 Then
                tblName = tbl7
            ElseIf i = 8 Then
                tblName = tbl8
            ElseIf i = 9 Then
                tblName = tbl9
            ElseIf i = 10 Then
                tblName = tbl10
            ElseIf i = 11 Then
                tblName = tbl11
            ElseIf i = 12 Then
                tblName = tbl12
            ElseIf i = 13 Then
                tblName = tbl13
            ElseIf i = 14 Then
                tblName = tbl14
            ElseIf i = 15 Then
                tblName = tbl15
            ElseIf i = 16 Then
                tblName = tbl16
            ElseIf i = 17 Then
                tblName = tbl17
            ElseIf i = 18 Then
                tblName = tbl18
            ElseIf i = 19 Then
                tblName = tbl19
            ElseIf i = 20 Then
                tblName = tbl20
            ElseIf i = 21 Then
                tblName = tbl21
            ElseIf i = 22 Then
                tblName = tbl22
            ElseIf i = 23 Then
                tblName = tbl23
            ElseIf i = 24 Then
                tblName = tbl24
            ElseIf i = 25 Then
                tblName = tbl25
            ElseIf i = 26 Then
                tblName = tbl26
            ElseIf i = 27 Then
                tblName = tbl27
            ElseIf i = 28 Then
                tblName = tbl28
            ElseIf i = 29 Then
                tblName = tbl29
            ElseIf i = 30 Then
                tblName = tbl30
            ElseIf i = 31 Then
                tblName = tbl31
            ElseIf i = 32 Then
                tblName = tbl32
            ElseIf i = 33 Then
                tblName = tbl33
            ElseIf i = 34 Then
                tblName = tbl34
            ElseIf i = 35 Then
                tblName = tbl35
            ElseIf i = 36 Then
                tblName = tbl36
            ElseIf i = 37 Then
                tblName = tbl37
            ElseIf i = 38 Then
                tblName = tbl38
            ElseIf i = 39 Then
                tblName = tbl39
            ElseIf i = 40 Then
                tblName = tbl40
            ElseIf i = 41 Then
                tblName = tbl41
            ElseIf i = 42 Then
                tblName = tbl42
            ElseIf i = 43 Then
                tblName = tbl43
            ElseIf i = 44 Then
                tblName = tbl44
            ElseIf i = 45 Then
                tblName = tbl45
            ElseIf i = 46 Then
                tblName = tbl46
            ElseIf i = 47 Then
                tblName = tbl47
            ElseIf i = 48 Then
                tblName = tbl48
            ElseIf i = 49 Then
                tblName = tbl49
            ElseIf i = 50 Then
                tblName = tbl50
            End If

            tblName.Visible = False
        Next i
    End Sub
    ''' <summary>
    ''' Opens the overlay. It refreshes the button lists, clears the outcome flags, applies the
    ''' price and free-button rules, then disables the main panel, positions the overlay and focuses
    ''' the product field.
    ''' </summary>
    Public Sub doLoadCustomize()

        Dim pDTO As List(Of DTO.Product.productDTO)
        ' When the position-enable button is hidden, the P buttons are rebuilt for the current
        ' cart row, whose position in dgCart comes from IndexOf.
        If btnEnablePositionPanel.Visible = False Then
            refreshPs()
            populatePbuttons(dgCart.Rows.IndexOf(dgCart.CurrentRow))
        End If
        refreshMainsDesserts()


        ' Both outcome flags are cleared on each open, so a Cancel, which sets neither, makes
        ' doHideCustomize only close the overlay.
        customize_saveButtonClicked = 0
        customize_doDelete = 0


        ' Price editing is allowed only when isAdmin is not 0. The business-name checks below can
        ' still turn it off.
        If isAdmin = 0 Then
            customize_t_sellingPrice.Enabled = False
        Else
            customize_t_sellingPrice.Enabled = True
        End If

        ' Each rule is a substring test on the upper-cased business name, so one name can match
        ' several rules, and later rules override earlier ones for the free button. Any exception
        ' here is ignored and loading continues with the settings made so far.
        Try

            If UCase(invoiceDTO.t_businessNameProperty).Contains("BLUE FLAME") Then
                customize_t_sellingPrice.Enabled = False
                customize_btnFree.Enabled = False
            End If

            If UCase(invoiceDTO.t_businessNameProperty).Contains("CALLAVIA") Then
                customize_btnFree.Enabled = False
            End If

            If UCase(invoiceDTO.t_businessNameProperty).Contains("DALVAVAN") Then
                'FREEBUTTON DISABLED
                customize_btnFree.Enabled = False
            End If

            ' For this name the free button follows admin status: isAdmin = 1 enables it and any
            ' other value disables it, overriding an earlier rule.
            If UCase(invoiceDTO.t_businessNameProperty).Contains("DOWNTOWN") Then
                'FREEBUTTON DISABLED
                If isAdmin = 1 Then
                    customize_btnFree.Enabled = True
                Else
                    customize_btnFree.Enabled = False
                End If
            End If
        Catch ex As Exception

        End Try

        Dim cache1 As New DAO.Cache.cacheDAOImpl

        pDTO = New List(Of DTO.Product.productDTO)

        pDTO = cache1.getProductCache(customize_t_productID)

        ' The main panel stays disabled while the overlay sits at (147, 68). doHideCustomize
        ' re-enables it and moves the overlay away.
        xPanel_Main.Enabled = False
        xPanel_Customize.Location = New Point(147, 68)

        ' Focusing the product field fires its Enter handler, which sets str to "2", so keyboard
        ' presses go to the product text first.
        customize_t_product.Select()

        doVisibleCustomize()
    End Sub

    ''' <summary>
    ''' Closes the overlay and applies the recorded outcome. The save flag is checked first, so if
    ''' both flags are 1 only the save runs.
    ''' </summary>
    Public Sub doHideCustomize()

        Dim gType As Integer

        ' The covering panel is shown while the cart is changed and hidden again at the end by
        ' doVisibleCustomize.
        doInvisibleCustomize()

        If customize_saveButtonClicked = 1 Then
            ' The course type comes from the first category button whose back color is gray:
            ' entree 1, main 2, sides 3, dessert 4, none 0. For example, if main and sides are
            ' both gray, gType is 2.
            If btn_entree.BackColor = Color.Gray Then
                gType = 1
            ElseIf btn_main.BackColor = Color.Gray Then
                gType = 2
            ElseIf btn_sides.BackColor = Color.Gray Then
                gType = 3
            ElseIf btn_desssert.BackColor = Color.Gray Then
                gType = 4
            Else
                gType = 0
            End If
            ' t_qty must hold a whole number here, because CInt converts it with no catch around
            ' the call.
            addFromUpdateCart(t_old_description.Text, CInt(t_qty.Text), customize_t_sellingPrice.Text, gType)
            ' A promotion runs only when the cart is not empty, customerID is above 1001 and the
            ' quantity is above 1. For example, customer 1002 with quantity 2 runs doPromotion,
            ' while customer 1001 never does. And does not short-circuit, so all three parts are
            ' evaluated.
            If cartDTO.Count > 0 And customerID > 1001 And CInt(t_qty.Text) > 1 Then
                doPromotion()
            End If
        ElseIf customize_doDelete = 1 Then
            ' Uses the first selected grid row: the value in its column 8, minus one, is the index
            ' into cartDTO. A cell value of 3 removes cartDTO(2). populateDatagridBG then redraws
            ' the grid from the list.
            cartDTO.RemoveAt(dgCart.SelectedRows(0).Cells(8).Value - 1)
            populateDatagridBG()
        End If
        xPanel_Main.Enabled = True
        ' The overlay is parked at (5000, 5000), off the visible form, rather than hidden.
        ' doLoadCustomize brings it back by setting its location again.
        xPanel_Customize.Location = New Point(5000, 5000)

        ' Focus returns to the product field, which also resets str to "2".
        customize_t_product.Select()

        doVisibleCustomize()
    End Sub

    ''' <summary>
    ''' Shows pnlHideKeyboardCustomize, and doVisibleCustomize hides it. The method names describe
    ''' the on-screen keyboard, which is the opposite of the panel's own visibility.
    ''' </summary>
    Public Sub doInvisibleCustomize()
        pnlHideKeyboardCustomize.Visible = True

    End Sub
    Public Sub doVisibleCustomize()
        pnlHideKeyboardCustomize.Visible = False
    End Sub

    ''' <summary>
    ''' In normal mode, clicking the product field removes the covering panel so the keyboard can be
    ''' used.
    ''' </summary>
    Private Sub customize_t_product_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customize_t_product.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            doVisibleCustomize()
        End If


    End Sub

    ''' <summary>
    ''' str records which field the keyboard types into: "1" for price, "2" for product. It is set
    ''' on Enter, so it keeps the last field entered even while a keyboard button has focus.
    ''' </summary>
    Private Sub customize_t_sellingPrice_Focus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customize_t_sellingPrice.Enter
        str = "1"
    End Sub
    Private Sub customize_t_product_Focus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customize_t_product.Enter
        str = "2"
    End Sub

    ''' <summary>
    ''' One handler serves every on-screen key and decides what to do from the clicked button's
    ''' Text.
    ''' </summary>
    Private Sub customize_KeyboardClick(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles customize_Button1.Click, customize_Button40.Click, customize_Button41.Click, customize_Button21.Click, customize_Button22.Click, customize_Button23.Click, customize_Button7.Click, customize_Button8.Click, customize_Button20.Click, customize_Button24.Click, customize_Button6.Click, customize_Button9.Click, customize_Button19.Click, customize_Button16.Click, customize_Button5.Click, customize_Button10.Click, customize_Button18.Click, customize_Button15.Click, customize_Button4.Click, customize_Button11.Click, customize_Button17.Click, customize_Button14.Click, customize_Button3.Click, customize_Button12.Click, customize_Button26.Click, customize_Button25.Click, customize_Button27.Click, _
    customize_Button28.Click, customize_Button38.Click, customize_Button37.Click, customize_Button36.Click, customize_Button35.Click, customize_Button34.Click, customize_Button33.Click, customize_Button32.Click, customize_Button31.Click, customize_Button13.Click, customize_Button39.Click, Button2.Click, Button43.Click

        Dim btnSender1 As Button
        Dim btnSender2 As Button
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Any exception is swallowed, including one from assigning a sender that is not a
            ' Button.
            Try
                ' Price mode accepts only digits, one decimal point and Backspace. Letter keys
                ' match no branch and only refocus the field.
                If str = "1" Then
                    btnSender1 = sender

                    If btnSender1.Text = "0" Then
                        customize_t_sellingPrice.Text += "0"
                    ElseIf btnSender1.Text = "1" Then
                        customize_t_sellingPrice.Text += "1"
                    ElseIf btnSender1.Text = "2" Then
                        customize_t_sellingPrice.Text += "2"
                    ElseIf btnSender1.Text = "3" Then
                        customize_t_sellingPrice.Text += "3"
                    ElseIf btnSender1.Text = "4" Then
                        customize_t_sellingPrice.Text += "4"
                    ElseIf btnSender1.Text = "5" Then
                        customize_t_sellingPrice.Text += "5"
                    ElseIf btnSender1.Text = "6" Then
                        customize_t_sellingPrice.Text += "6"
                    ElseIf btnSender1.Text = "7" Then
                        customize_t_sellingPrice.Text += "7"
                    ElseIf btnSender1.Text = "8" Then
                        customize_t_sellingPrice.Text += "8"
                    ElseIf btnSender1.Text = "9" Then
                        customize_t_sellingPrice.Text += "9"
                    ElseIf btnSender1.Text = "." Then
                        ' A point is added only after at least one non-blank character and only
                        ' once. For example, "12" becomes "12.", and a second point leaves it
                        ' unchanged; on an empty field the point is ignored.
                        If customize_t_sellingPrice.Text.Trim <> "" Then
                            If Not customize_t_sellingPrice.Text.Contains(".") Then
                                customize_t_sellingPrice.Text += "."
                            End If
                        End If

                    ElseIf btnSender1.Text = "&Backspace" Then
                        ' The Trim test means a field of only spaces is left as it is rather than
                        ' shortened.
                        If customize_t_sellingPrice.Text.Trim <> "" Then
                            customize_t_sellingPrice.Text = customize_t_sellingPrice.Text.Substring(0, customize_t_sellingPrice.Text.Length - 1)
                        End If
                    End If

                    ' Refocusing the field fires its GotFocus handler, which selects all text.
                    ' Sending Right clears that selection and leaves the caret after the text.
                    customize_t_sellingPrice.Select()
                    SendKeys.Send("{RIGHT}")
                ElseIf str = "2" Then
                    btnSender2 = sender

                    ' Product mode accepts A to Z, digits, ".", "-", SPACE (typed as a blank) and
                    ' Backspace. Matching is on the exact button text, so the backspace key's text
                    ' includes its ampersand.
                    If btnSender2.Text = "A" Then
                        customize_t_product.Text += "A"
                    ElseIf btnSender2.Text = "B" Then
                        customize_t_product.Text += "B"
                    ElseIf btnSender2.Text = "C" Then
                        customize_t_product.Text += "C"
                    ElseIf btnSender2.Text = "D" Then
                        customize_t_product.Text += "D"
                    ElseIf btnSender2.Text = "E" Then
                        customize_t_product.Text += "E"
                    ElseIf btnSender2.Text = "F" Then
                        customize_t_product.Text += "F"
                    ElseIf btnSender2.Text = "G" Then
                        customize_t_product.Text += "G"
                    ElseIf btnSender2.Text = "H" Then
                        customize_t_product.Text += "H"
                    ElseIf btnSender2.Text = "I" Then
                        customize_t_product.Text += "I"
                    ElseIf btnSender2.Text = "J" Then
                        customize_t_product.Text += "J"
                    ElseIf btnSender2.Text = "K" Then
                        customize_t_product.Text += "K"
                    ElseIf btnSender2.Text = "L" Then
                        customize_t_product.Text += "L"
                    ElseIf btnSender2.Text = "M" Then
                        customize_t_product.Text += "M"
                    ElseIf btnSender2.Text = "N" Then
                        customize_t_product.Text += "N"
                    ElseIf btnSender2.Text = "O" Then
                        customize_t_product.Text += "O"
                    ElseIf btnSender2.Text = "P" Then
                        customize_t_product.Text += "P"
                    ElseIf btnSender2.Text = "Q" Then
                        customize_t_product.Text += "Q"
                    ElseIf btnSender2.Text = "R" Then
                        customize_t_product.Text += "R"
                    ElseIf btnSender2.Text = "S" Then
                        customize_t_product.Text += "S"
                    ElseIf btnSender2.Text = "T" Then
                        customize_t_product.Text += "T"
                    ElseIf btnSender2.Text = "U" Then
                        customize_t_product.Text += "U"
                    ElseIf btnSender2.Text = "V" Then
                        customize_t_product.Text += "V"
                    ElseIf btnSender2.Text = "W" Then
                        customize_t_product.Text += "W"
                    ElseIf btnSender2.Text = "X" Then
                        customize_t_product.Text += "X"
                    ElseIf btnSender2.Text = "Y" Then
                        customize_t_product.Text += "Y"
                    ElseIf btnSender2.Text = "Z" Then
                        customize_t_product.Text += "Z"
                    ElseIf btnSender2.Text = "0" Then
                        customize_t_product.Text += "0"
                    ElseIf btnSender2.Text = "1" Then
                        customize_t_product.Text += "1"
                    ElseIf btnSender2.Text = "2" Then
                        customize_t_product.Text += "2"
                    ElseIf btnSender2.Text = "3" Then
                        customize_t_product.Text += "3"
                    ElseIf btnSender2.Text = "4" Then
                        customize_t_product.Text += "4"
                    ElseIf btnSender2.Text = "5" Then
                        customize_t_product.Text += "5"
                    ElseIf btnSender2.Text = "6" Then
                        customize_t_product.Text += "6"
                    ElseIf btnSender2.Text = "7" Then
                        customize_t_product.Text += "7"
                    ElseIf btnSender2.Text = "8" Then
                        customize_t_product.Text += "8"
                    ElseIf btnSender2.Text = "9" Then
                        customize_t_product.Text += "9"
                    ElseIf btnSender2.Text = "." Then
                        customize_t_product.Text += "."
                    ElseIf btnSender2.Text = "SPACE" Then
                        customize_t_product.Text += " "
                    ElseIf btnSender2.Text = "-" Then
                        customize_t_product.Text += "-"
                    ElseIf btnSender2.Text = "&Backspace" Then
                        ' Unlike the price field, there is no Trim here, so trailing spaces are
                        ' removed one by one too.
                        If customize_t_product.Text <> "" Then
                            customize_t_product.Text = customize_t_product.Text.Substring(0, customize_t_product.Text.Length - 1)
                        End If
                    End If
                    customize_t_product.Select()
                    SendKeys.Send("{RIGHT}")
                End If
            Catch ex As Exception

            End Try


        End If


    End Sub

    ''' <summary>
    ''' In normal mode, typed keys in the price field are passed to checkIfNumberIsDouble with the
    ''' event.
    ''' </summary>
    Private Sub t_sellingPrice_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles customize_t_sellingPrice.KeyPress
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            checkIfNumberIsDouble(sender, e)
        End If

    End Sub


    ''' <summary>
    ''' In normal mode, typed keys in the quantity field are passed to checkIfNumberIsIntegerMinus
    ''' with the event.
    ''' </summary>
    Private Sub t_qty_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_qty.KeyPress
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            checkIfNumberIsIntegerMinus(sender, e)
        End If

    End Sub


    ''' <summary>
    ''' The focused field gets the highlight color (0, 173, 238) and t_qty returns to gray 135.
    ''' SelectAll means the next typed key replaces the whole product text.
    ''' </summary>
    Private Sub t_product_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customize_t_product.GotFocus
        t_qty.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        customize_t_product.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        customize_t_product.SelectAll()
    End Sub

    Private Sub t_product_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customize_t_product.LostFocus
        customize_t_product.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
    End Sub


    ''' <summary>
    ''' Same highlight as the product field, with all price text selected so typing replaces it.
    ''' </summary>
    Private Sub t_sellingPrice_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customize_t_sellingPrice.GotFocus
        t_qty.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        customize_t_sellingPrice.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        customize_t_sellingPrice.SelectAll()
    End Sub

    ''' <summary>
    ''' Price reverts to gray 43, darker than the 135 used for the product and quantity fields.
    ''' </summary>
    Private Sub t_sellingPrice_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customize_t_sellingPrice.LostFocus
        customize_t_sellingPrice.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
    End Sub


    ''' <summary>
    ''' Highlights the quantity field and selects its text so a new quantity overwrites the old one.
    ''' </summary>
    Private Sub t_qty_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_qty.GotFocus
        t_qty.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        t_qty.SelectAll()
    End Sub

    Private Sub t_qty_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_qty.LostFocus
        t_qty.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
    End Sub


    ''' <summary>
    ''' Sets the delete flag before closing, so doHideCustomize removes the selected cart line.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customize_btnDelete.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            customize_doDelete = 1
            doHideCustomize()
        End If
    End Sub

    ''' <summary>
    ''' Closes without setting a flag. With both flags still 0 from doLoadCustomize, the cart is
    ''' left unchanged.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customize_btnCancel.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            doHideCustomize()
        End If
    End Sub

End Class
