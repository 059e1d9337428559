' Handles saving, navigating and editing one product on a maintenance form: saveProduct checks the
' inputs, copies the form's fields into a product DTO and inserts or updates it through
' productDAO, then refreshes the main product list and the home-screen entries. The form-level
' ProductID drives everything: 0 means an unsaved new product, and nextPrevious, delete and
' duplicate move it to other records. Other forms are used through their default instances as
' shared state: frmQuickSetup return IDs, frmQuestion and frmError returnClick values, and the
' t_productID fields of the pizza dialogs all pass data in and out. Each button handler first
' checks barcodeFlag and, while it is 1, runs enterKeyPressed instead of the button's own action.
Partial Public Class frmMaintainProduts
    Inherits System.Windows.Forms.Form


    Sub saveProduct()
        ' Blocks saving before anything is written, since a CR/LF pair inside the description is
        ' refused outright.
        If t_product.Text.Contains(vbCrLf) = True Then
            frmInformation.lblInformation.Text = "You cannot have a New Line in Product Description." & vbCrLf & "Please remove the Line Gap then try again."
            frmInformation.ShowDialog()
            lblStatus.Text = ""
            Exit Sub
        End If

        ' For pizza products, a default "Standard" base and "Regular" size at cost 0 are inserted
        ' when none exist. At least one topping is still required, so the save stops without
        ' writing the product if the topping list is empty.
        If chkIsPizza.Checked = True Then
            Dim pizzaDAOObject As New DAO.Pizza.pizzaDAOImpl
            Dim pizzaDTOList As New List(Of DTO.Product.customProducts)

            pizzaDTOList = pizzaDAOObject.getPizzaBase(ProductID)

            If pizzaDTOList.Count = 0 Then
                Dim newBase As New DTO.Product.customProducts
                newBase.productIDProperty = ProductID
                newBase.t_itemProperty = "Standard"
                newBase.t_itemCostProperty = 0

                pizzaDAOObject.addPizzaBase(newBase)
            End If

            pizzaDTOList = pizzaDAOObject.getPizzaSize(ProductID)

            If pizzaDTOList.Count = 0 Then
                Dim newSize As New DTO.Product.customProducts
                newSize.productIDProperty = ProductID
                newSize.t_itemProperty = "Regular"
                newSize.t_itemCostProperty = 0

                pizzaDAOObject.addPizzaSize(newSize)
            End If

            pizzaDTOList = pizzaDAOObject.getPizzaTopping(ProductID)

            If pizzaDTOList.Count = 0 Then
                frmInformation.lblInformation.Text = "Please enter at least 1 Topping (or untick is Sandwich/Pizza)."
                frmInformation.ShowDialog()
                ' Leaves the method before the general validation, so lblStatus keeps whatever it
                ' showed before.
                Return
            End If
        End If

        ' Created outside the Try so the Catch block can log the error through it.
        Dim simplyDAOObject As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        Try

            ' And binds tighter than Or, so the check reads (stock blank and stock not ignored) or
            ' description blank or category blank. A blank stock passes when Ignore Stock is
            ' ticked.
            lblStatus.Visible = False
            'change on the 01/10/2012
            If Trim(t_stock.Text) = "" And Not (t_ignoreStock.Checked) Or Trim(t_product.Text) = "" Or Trim(t_category.Text) = "" Then

                frmError.btnCancel.Visible = False
                frmError.lblError.Text = "Please enter at least a Product Description, Category & Stock Quantity!"
                frmError.ShowDialog()


                lblStatus.Text = "-- missing --"
                lblStatus.Visible = True
                Exit Sub
            End If

            ' Set early and replaced later by "Added!", "Updated!" or "ERROR!!", depending on the
            ' outcome.
            lblStatus.Text = "Saved!"

            Dim productDTOObject As New DTO.Product.productDTO
            productDTOObject.t_productProperty = t_product.Text
            productDTOObject.t_barcodeProperty = t_barcode.Text
            productDTOObject.t_line1Property = t_line1.Text
            productDTOObject.t_line2Property = t_line2.Text
            productDTOObject.t_categoryProperty = t_category.Text
            productDTOObject.t_locationProperty = t_location.Text
            ' Each numeric box below follows the same rule: exactly "" becomes 0, and any other
            ' text goes to the property as typed. A box holding only spaces is not treated as
            ' empty, because these checks do not trim.
            If t_half.Text = "" Then
                productDTOObject.t_halfProperty = 0
            Else
                productDTOObject.t_halfProperty = t_half.Text
            End If

            ' A chosen popup is stored by the ID that getpopupID looks up from its name; no
            ' selection stores 0. The import link and its label are shown only when a popup is
            ' set.
            If cbopopup.SelectedItem <> "" Then
                Dim popupDAO As New DAO.Popups.popupDAOImpl
                productDTOObject.t_popupIDProperty = popupDAO.getpopupID(0, 0, cbopopup.SelectedItem)
                lnkImport.Visible = True
                Label50.Visible = True
            Else
                productDTOObject.t_popupIDProperty = 0
                lnkImport.Visible = False
                Label50.Visible = False
            End If


            If t_stock.Text = "" Then
                productDTOObject.t_stockProperty = 0
            Else
                productDTOObject.t_stockProperty = t_stock.Text
            End If

            If t_notify.Text = "" Then
                productDTOObject.t_notifyProperty = 0
            Else
                productDTOObject.t_notifyProperty = t_notify.Text
            End If

            If t_Tax_c.Text = "" Then
                productDTOObject.t_Tax_cProperty = 0
            Else
                productDTOObject.t_Tax_cProperty = t_Tax_c.Text
            End If

            If t_ExTax_c.Text = "" Then
                productDTOObject.t_ExTax_cProperty = 0
            Else
                productDTOObject.t_ExTax_cProperty = t_ExTax_c.Text
            End If

            If t_IncTax_c.Text = "" Then
                productDTOObject.t_IncTax_cProperty = 0
            Else
                productDTOObject.t_IncTax_cProperty = t_IncTax_c.Text
            End If

            If t_Tax_s.Text = "" Then
                productDTOObject.t_Tax_sProperty = 0
            Else
                productDTOObject.t_Tax_sProperty = t_Tax_s.Text
            End If
            If t_ExTax_s.Text = "" Then
                productDTOObject.t_ExTax_sProperty = 0
            Else
                productDTOObject.t_ExTax_sProperty = t_ExTax_s.Text
            End If
            If t_IncTax_s.Text = "" Then
                productDTOObject.t_IncTax_sProperty = 0
            Else
                productDTOObject.t_IncTax_sProperty = t_IncTax_s.Text
            End If


            ' A blank long description is filled from the short one, and the text box is updated
            ' too, so the form shows the value that was saved.
            If t_product_long.Text.Trim = "" Then
                t_product_long.Text = t_product.Text
            End If
            productDTOObject.t_product_longProperty = t_product_long.Text


            If t_Tax_h.Text = "" Then
                productDTOObject.t_Tax_hProperty = 0
            Else
                productDTOObject.t_Tax_hProperty = t_Tax_h.Text
            End If
            If t_ExTax_h.Text = "" Then
                productDTOObject.t_ExTax_hProperty = 0
            Else
                productDTOObject.t_ExTax_hProperty = t_ExTax_h.Text
            End If
            If t_IncTax_h.Text = "" Then
                productDTOObject.t_IncTax_hProperty = 0
            Else
                productDTOObject.t_IncTax_hProperty = t_IncTax_h.Text
            End If

            If t_IncTax_hh.Text = "" Then
                productDTOObject.t_IncTax_hhProperty = 0
            Else
                productDTOObject.t_IncTax_hhProperty = t_IncTax_hh.Text
            End If


            If t_Tax_takeouts.Text = "" Then
                productDTOObject.t_Tax_takeoutsProperty = 0
            Else
                productDTOObject.t_Tax_takeoutsProperty = t_Tax_takeouts.Text
            End If
            If t_ExTax_takeouts.Text = "" Then
                productDTOObject.t_ExTax_takeoutsProperty = 0
            Else
                productDTOObject.t_ExTax_takeoutsProperty = t_ExTax_takeouts.Text
            End If
            If t_IncTax_takeouts.Text = "" Then
                productDTOObject.t_IncTax_takeoutsProperty = 0
            Else
                productDTOObject.t_IncTax_takeoutsProperty = t_IncTax_takeouts.Text
            End If
            ' Check boxes are stored as 1 for ticked and 0 for unticked.
            If t_ignoreStock.Checked = True Then
                productDTOObject.t_ignoreStockProperty = 1
            Else
                productDTOObject.t_ignoreStockProperty = 0
            End If


            If Me.chkDiscount.Checked Then
                productDTOObject.doNotDiscountProperty = 1
            Else
                productDTOObject.doNotDiscountProperty = 0
            End If

            If chkScale.Checked = True Then
                productDTOObject.t_scaleProperty = 1
            Else
                productDTOObject.t_scaleProperty = 0
            End If

            If chkPrinter.Checked = True Then
                productDTOObject.t_sentToPrinterProperty = 1
            Else
                productDTOObject.t_sentToPrinterProperty = 0
            End If

            If chkBarPrinter.Checked = True Then
                productDTOObject.T_sentToPrinterBarProperty = 1
            Else
                productDTOObject.T_sentToPrinterBarProperty = 0
            End If

            If chkPizzaPrinter.Checked = True Then
                productDTOObject.T_sentToPrinterPizzaProperty = 1
            Else
                productDTOObject.T_sentToPrinterPizzaProperty = 0
            End If

            If chkIsPizza.Checked = True Then
                productDTOObject.isPizzaProperty = 1
            Else
                productDTOObject.isPizzaProperty = 0
            End If
            productDTOObject.t_pictureProperty = picture

            If chkA.Checked = True Then
                productDTOObject.chkAProperty = 1
            Else
                productDTOObject.chkAProperty = 0
            End If


            If chkB.Checked = True Then
                productDTOObject.chkBProperty = 1
            Else
                productDTOObject.chkBProperty = 0
            End If

            If chkC.Checked = True Then
                productDTOObject.chkCProperty = 1
            Else
                productDTOObject.chkCProperty = 0
            End If

            If chkD.Checked = True Then
                productDTOObject.chkDProperty = 1
            Else
                productDTOObject.chkDProperty = 0
            End If
            If chkE.Checked = True Then
                productDTOObject.chkEProperty = 1
            Else
                productDTOObject.chkEProperty = 0
            End If

            ' Only the first checked radio button counts; if none is checked,
            ' t_itemCategoryProperty keeps the DTO's default value.
            If t_itemCategory_0.Checked = True Then
                productDTOObject.t_itemCategoryProperty = 0
            ElseIf t_itemCategory_1.Checked = True Then
                productDTOObject.t_itemCategoryProperty = 1
            ElseIf t_itemCategory_2.Checked = True Then
                productDTOObject.t_itemCategoryProperty = 2
            ElseIf t_itemCategory_3.Checked = True Then
                productDTOObject.t_itemCategoryProperty = 3
            ElseIf t_itemCategory_4.Checked = True Then
                productDTOObject.t_itemCategoryProperty = 4
            End If

            ' ProductID 0 means the record is new and is inserted; otherwise the ID is copied into
            ' the DTO and the row is updated. Only a return value of 1 counts as success.
            Dim success As Integer = 0
            If ProductID = 0 Then
                'add new entry
                success = productDAO.addProduct(productDTOObject, cboSupplier.Text)
            Else
                'this is an update
                productDTOObject.t_productIDProperty = ProductID
                success = productDAO.updateProduct(productDTOObject, cboSupplier.Text)
            End If


            If success = 1 Then
                ' Writes the current picture to every product sharing this description, then
                ' reloads the product list on the main form.
                productDAO.updateAllProductPictures(t_product.Text, picture)
                frmMain.populateAllProducts()
                If ProductID = 0 Then
                    lblStatus.Text = "Added!"
                Else
                    ' On an update whose description changed, home-screen slots are searched so
                    ' their caption can follow the new name.
                    If oldDescription <> "" Then
                        If t_product.Text.Trim <> oldDescription Then
                            Dim quickIDS As New List(Of String)
                            Dim a As Integer = 1
                            ' Tries slots 1 to 24 and stops at the first one for which
                            ' returnQuickProductID returns exactly two strings. The slot number is
                            ' then appended, so a hit at slot 7 gives the list (id, old text,
                            ' "7").
                            While a < 25
                                quickIDS = productDAO.returnQuickProductID(ProductID, a)
                                If quickIDS.Count = 2 Then
                                    quickIDS.Add(a)
                                    Exit While
                                End If
                                a = a + 1
                            End While
                            ' Only a found slot has three entries. returnClick is preset to 2, and
                            ' only a Yes that sets it to 1 rewrites the caption, using entry 0 and
                            ' the slot in entry 2.
                            If quickIDS.Count = 3 Then
                                frmQuestion.returnClick = 2
                                frmQuestion.lblQuestion.Text = "Your product description has changed!" & vbCrLf & vbCrLf & "Would you like to update homescreen text from:" & vbCrLf & "'" & quickIDS(1).ToString & "' to '" & t_product.Text & "'."
                                frmQuestion.ShowDialog()
                                If frmQuestion.returnClick = 1 Then
                                    'yes, update to this ID
                                    productDAO.updateHomepageText(quickIDS(0), quickIDS(2), t_product.Text)

                                End If
                            End If

                        End If
                    End If
                    lblStatus.Text = "Updated!"
                End If
                lblStatus.Visible = True
                ' A new product is reloaded as the most recent record so the form shows its stored
                ' values. The quick-product step below reads its ID from t_productID.Text, so it
                ' must run after populateFields.
                If ProductID = 0 Then
                    Dim productDTO As New DTO.Product.productDTO
                    productDTO = productDAO.getLastProduct
                    populateFields(productDTO)


                    ' Runs only when a home-screen location was picked through btnLocation before
                    ' saving, which leaves both frmQuickSetup IDs above 0.
                    If frmQuickSetup.returnCategoryID > 0 And frmQuickSetup.returnReturnID > 0 Then

                        Dim quickDAO As New DAO.Product.ProductDAOImpl
                        Dim quickDTO As New DTO.Product.quickProductsDTO
                        quickDTO.colorProperty = LCase("GRAY")
                        If t_product.Text.Trim = "" Then
                            quickDTO.descriptionProperty = "unknown"
                        Else
                            quickDTO.descriptionProperty = t_product.Text
                        End If
                        quickDTO.pictureProperty = ""
                        quickDTO.productIDProperty = t_productID.Text
                        quickDTO.t_showProperty = 1
                        'makes sure that the quick product is deleted first.
                        Dim quickDAOObject As New DAO.Quick.quickDAOImpl
                        ' Any existing entry for this description and category is removed first,
                        ' so the following update does not leave a second button.
                        quickDAOObject.deleteLocation(t_product.Text, t_category.Text)
                        'updates the quick product based on the information provided.
                        quickDAO.updateQuickProduct(quickDTO, frmQuickSetup.returnReturnID, frmQuickSetup.returnCategoryID)
                        btnLocation.Text = "Change Location"
                        btnLocation.Visible = False

                    End If

                End If

                ' After any successful save the form is in edit mode: Duplicate is offered, the
                ' pizza box can be changed, and the "add first" hint is hidden.
                btnExtras.Visible = False
                lnkDuplicate.Visible = True
                chkIsPizza.Enabled = True
                lblAddFirst.Visible = False


            Else
                ' Reached when the DAO returned anything other than 1; the form stays open so the
                ' user can retry.
                frmError.btnCancel.Visible = False
                frmError.lblError.Text = "An error has occurred while trying to save your Product"
                frmError.ShowDialog()
                lblStatus.Text = "ERROR!!"
                lblStatus.Visible = True
            End If

        Catch ex As Exception
            ' Any exception during the save is logged with the "G3 " prefix. A message is shown
            ' and the form is closed.
            simplyDAOObject.insertError("G3 " & ex.Message)
            frmError.btnCancel.Visible = False
            frmError.lblError.Text = "Your product has been added."
            frmError.ShowDialog()
            Me.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Loads the record that getProduct returns for the current ID and a direction code, and makes
    ''' it the current product. The quick-setup location is cleared first so it does not carry over
    ''' to the next product.
    ''' </summary>
    Sub nextPrevious(ByVal direction As Integer)

        frmQuickSetup.returnCategoryID = 0
        frmQuickSetup.returnReturnID = 0
        Dim productDAOObject As New DAO.Product.ProductDAOImpl
        Dim productDTOList As New List(Of DTO.Product.productDTO)
        Dim productDTOObject As New DTO.Product.productDTO
        productDTOList = productDAOObject.getProduct(ProductID, "", ProductID, direction)
        ' When nothing comes back, the method calls itself with direction 4. The code comment
        ' above describes this as moving to the previous entry.
        If productDTOList.Count > 0 Then
            ProductID = productDTOList(0).t_productIDProperty
            productDTOObject = productDTOList(0)
            populateFields(productDTOObject)
            t_product.SelectAll()
            lblStatus.Visible = False
            btnExtras.Visible = False
            btnLocation.Visible = False
            lnkDuplicate.Visible = True
            chkIsPizza.Enabled = True
            lblAddFirst.Visible = False
        Else
            'There is no next entry so go to previous
            nextPrevious(4)
        End If
    End Sub

    ''' <summary>
    ''' Clears barcodeFlag and copies any captured scan into the barcode box. The button handlers
    ''' call this instead of their own action while a scan is pending.
    ''' </summary>
    Public Sub enterKeyPressed()
        'called when barcodeflag is 1 after a barcode is scanned
        barcodeFlag = 0
        If barcodeData <> "" Then
            t_barcode.Text = barcodeData
        End If
    End Sub

    ''' <summary>
    ''' Returns a value from MinNumber up to but not including MaxNumber, since Random.Next excludes
    ''' its upper bound. Reversed bounds are swapped, so (10, 3) yields 3 to 9; equal bounds return
    ''' that value.
    ''' </summary>
    Public Function RandomNumber(ByVal MaxNumber As Integer, Optional ByVal MinNumber As Integer = 0) As Integer
        ' The seed is only the current millisecond (0 to 999), so instances created within the
        ' same millisecond give the same sequence.
        Dim r As New Random(DateTime.Now.Millisecond)
        If MinNumber > MaxNumber Then
            Dim t As Integer = MinNumber
            MinNumber = MaxNumber
            MaxNumber = t
        End If
        Return r.Next(MinNumber, MaxNumber)
    End Function

    Private Sub lnkAddNew_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkAddNew.LinkClicked
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Sets addNew before closing, so whatever opened this form can tell that a new product
            ' was requested.
            addNew = 1
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Adds a received quantity to the stock box; a negative entry lowers it. Cancelling the
    ''' InputBox returns "", which leaves the stock unchanged.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim quantity As String
        Dim amount As Integer
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            quantity = ""
            quantity = InputBox("Please enter the received quantity:" & vbCrLf & "Tip: use (-) to decrease stock!", "Received Quantity", "1")
            Try
                ' Non-numeric input shows a message and leaves amount at 0, so the addition below
                ' changes nothing. CInt rounds fractions, so "2.5" becomes 2.
                amount = CInt(quantity)
            Catch ex As Exception
                MsgBox("Please enter a number.")
            End Try
            If quantity <> "" Then
                ' A blank stock box is set to "0" first. VB's + then adds the string and the
                ' integer as numbers: "5" plus -2 gives 3.
                If t_stock.Text.Trim = "" Then
                    t_stock.Text = "0"
                End If
                t_stock.Text += amount
            End If
        End If
    End Sub

    Private Sub btnExtras_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExtras.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' The dialog reads the product to edit from its t_productID field, so that field must
            ' be set before ShowDialog. The same pattern is used by the size, base, additional,
            ' condiments and topping buttons below.
            frmCustomProduct.t_productID = ProductID
            frmCustomProduct.ShowDialog()
        End If
    End Sub

    Private Sub btnLocation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLocation.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Clears the previous choice before the dialog opens, so the check afterwards only
            ' sees IDs picked this time. saveProduct later uses these IDs for a new product.
            frmQuickSetup.returnCategoryID = 0
            frmQuickSetup.returnReturnID = 0
            frmQuickSetup.returnLocation = 1
            frmQuickSetup.ShowDialog()
            If frmQuickSetup.returnCategoryID > 0 And frmQuickSetup.returnReturnID > 0 Then
                btnLocation.Text = "Change Location"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the current product under a new description and then moves to the last record. A
    ''' cancelled or empty InputBox ends the handler; reusing the same name appends " (copy)".
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDuplicate.LinkClicked
        Dim isPizza As Integer
        Dim newProductID As Integer
        Dim newDescription As String
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            newDescription = ""
            newDescription = InputBox("Please enter new product description", "New Description", t_product.Text)
            Try
                If newDescription = "" Then
                    Exit Sub
                End If
                If newDescription = t_product.Text Then
                    newDescription = t_product.Text & " (copy)"
                End If
            Catch ex As Exception
                newDescription = t_product.Text & " (copy)"
            End Try
            isPizza = 0
            If chkIsPizza.Checked Then
                isPizza = 1
            End If
            ' A new ID above 0 means the copy succeeded. Pizza products then also copy their
            ' additional, base, condiment, size and topping rows to the new ID. Any other result
            ' closes the form.
            newProductID = productDAO.duplicateProduct(newDescription, t_productID.Text, isPizza, cboSupplier.Text)
            If newProductID > 0 Then
                If chkIsPizza.Checked Then
                    productDAO.duplicatePizzaAdditional(newProductID, t_productID.Text)
                    productDAO.duplicatePizzaBase(newProductID, t_productID.Text)
                    productDAO.duplicatePizzaCondiments(newProductID, t_productID.Text)
                    productDAO.duplicatePizzaSize(newProductID, t_productID.Text)
                    productDAO.duplicatePizzaToppings(newProductID, t_productID.Text)
                End If
                frmInformation.lblInformation.Text = "Your product has been duplicated"
                frmInformation.ShowDialog()
                btnLast_Click(sender, e)
            Else
                Me.Close()
            End If
        End If
    End Sub

    Private Sub lnkPopups_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPopups.LinkClicked
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Preselects the current popup in the popup editor and clears the selection again when
            ' the dialog closes.
            If cbopopup.Text.Trim <> "" Then
                frmMaintainPopups.selectPopup = cbopopup.Text.Trim
            End If
            frmMaintainPopups.ShowDialog()
            frmMaintainPopups.selectPopup = ""
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' Deletion is refused for items sold today and for the last remaining product. The
            ' delete check runs before the ProductID check.
            If productDAO.wasItemSoldToday(ProductID) > 0 Then
                frmError.lblError.Text = "This item was sold today, you can delete it tomorrow!"
                frmError.ShowDialog()
            Else
                If ProductID > 0 Then
                    frmError.lblError.Text = "You are about to delete " & t_product.Text & ". Are you sure?"
                    frmError.ShowDialog()
                    ' frmError doubles as the confirmation dialog, and a returnClick of 1 means
                    ' confirmed. After a confirmation the form moves on with direction 3, even
                    ' when the delete was refused as the last product.
                    If frmError.returnClick = 1 Then
                        If productDAO.getProductCount() > 1 Then
                            productDAO.deleteProduct(ProductID)
                        Else
                            frmInformation.lblInformation.Text = "This is the last product in the database. You can't delete it. Try editing?"
                            frmInformation.ShowDialog()
                        End If
                        nextPrevious(3)
                    End If
                Else
                    MsgBox("No ID was sent, form will close now!")
                    Me.Close()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ticking the pizza box enables the five pizza editors and the half field; unticking disables
    ''' them. The stored flag changes only when the product is saved.
    ''' </summary>
    Private Sub chkIsPizza_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkIsPizza.CheckedChanged
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            If chkIsPizza.Checked Then
                btnSize.Enabled = True
                btnBase.Enabled = True
                btnToppings.Enabled = True
                btnAdditional.Enabled = True
                btnCondiments.Enabled = True
                t_half.Enabled = True
            Else
                btnSize.Enabled = False
                btnBase.Enabled = False
                btnToppings.Enabled = False
                btnAdditional.Enabled = False
                btnCondiments.Enabled = False
                t_half.Enabled = False
            End If
        End If
    End Sub

    Private Sub btnSize_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSize.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            frmPizzaSize.t_productID = ProductID
            frmPizzaSize.ShowDialog()
        End If
    End Sub

    Private Sub btnBase_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBase.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            frmPizzaBase.t_productID = ProductID
            ' Calls Me.Show both before and after the modal base dialog, so this form is shown
            ' around it.
            Me.Show()
            frmPizzaBase.ShowDialog()
            Me.Show()
        End If
    End Sub

    Private Sub btnAdditional_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdditional.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            frmPizzaAdditional.t_productID = ProductID
            frmPizzaAdditional.ShowDialog()
        End If
    End Sub

    Private Sub btnCondiments_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCondiments.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            frmPizzaCondiments.t_productID = ProductID
            frmPizzaCondiments.ShowDialog()
        End If
    End Sub

    Private Sub btnToppings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnToppings.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            frmPizzaTopping.t_productID = ProductID
            frmPizzaTopping.ShowDialog()
        End If
    End Sub

    Private Sub lnkIncrease_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkIncrease.LinkClicked
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' isAdmin values 0, 2 and 3 are refused; any other value may apply a price increase.
            If Common.Constants.isAdmin = 0 Or Common.Constants.isAdmin = 2 Or Common.Constants.isAdmin = 3 Then
                frmInformation.lblInformation.Text = "Option available to Managers Only!"
                frmInformation.ShowDialog()
            Else
                ' increaseBy is reset so that cancelling the dialog leaves it at 0. A positive
                ' value multiplies t_IncTax_s into t_IncTax_h: 4.50 with 1.1 gives 4.95. Nothing
                ' is saved until saveProduct runs.
                increaseBy = 0
                frmIncreasePrices.ShowDialog()
                If increaseBy > 0 And t_IncTax_s.Text.Trim <> "" Then
                    t_IncTax_h.Text = CDbl(t_IncTax_s.Text) * increaseBy
                End If
            End If
        End If
    End Sub

End Class
