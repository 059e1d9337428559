' Loads and navigates the product maintenance form. The Load handler configures the form from
' global settings (scale, takeout, waiter POS, printer names, culture currency) and then either
' clears the form for a new product through freshLoad or fills it from the database through
' populateFields. The search, navigation and generate handlers share the form-level barcodeFlag,
' ProductID and isWaiterPOSEnabled values, and each of them defers to enterKeyPressed while
' barcodeFlag is 1. populateFields and freshLoad both rebuild the category and popup lists before
' setting field values.
Imports JALRATIX.Common
Imports JALRATIX.Services
Imports JALRATIX.DTO
Imports JALRATIX.DAO
Imports System.Globalization.CultureInfo
Partial Public Class frmMaintainProduts
    Inherits System.Windows.Forms.Form

    Private Sub frmMaintainProduct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A failure to load the icon is swallowed, so the form keeps its default icon and loading
        ' continues.
        Try

            Dim mainFunctions As New Common.mainFunctions
            Me.Icon = mainFunctions.doReturnIconForBackOffice()

        Catch ex As Exception

        End Try

        addNew = 0
        picture = ""

        ' The five extra printer boxes start enabled; the block below may still hide any of them,
        ' depending on the configured names.
        chkA.Enabled = True
        chkB.Enabled = True
        chkC.Enabled = True
        chkD.Enabled = True
        chkE.Enabled = True

        ' The scale checkbox, the weight label, the weight box and its update button are shown or
        ' hidden together, only when the scale setting is exactly 1.
        If (Common.Constants.isScaleEnabled = 1) Then
            chkScale.Visible = True
            Label32.Visible = True
            t_weight.Visible = True
            updateWeight.Visible = True

        Else
            chkScale.Visible = False
            Label32.Visible = False
            t_weight.Visible = False
            updateWeight.Visible = False

        End If

        If (Common.Constants.optionsDTO.t_isTakeoutProperty = 1) Then

            pnlTakeout.Visible = True

        Else

            pnlTakeout.Visible = False

        End If

        ' When waiter POS is off, TabPage4 is removed and the flag stays 0, so btnSave_Click skips
        ' doSaveWaiterPOS and populateFields skips doLoadWaiterPOSPopup.
        If (productDAO.isWaiterPOSEnabled() = 0) Then
            isWaiterPOSEnabled = 0
            TabControl1.TabPages.Remove(TabPage4)
        Else
            isWaiterPOSEnabled = 1
        End If

        ' Captions are taken from printerNames only when it holds exactly eight entries; with any
        ' other count every printer checkbox keeps its designer text and stays visible.
        If (Common.Constants.printerNames.Count = 8) Then


            Try

                ' Entries 0 to 2 name the three dedicated printers and entries 3 to 7 name boxes A
                ' to E, in that order.
                chkPrinter.Text = Common.Constants.printerNames(0).ToString()
                chkBarPrinter.Text = Common.Constants.printerNames(1).ToString()
                chkPizzaPrinter.Text = Common.Constants.printerNames(2).ToString()

                Try
                    ' A name made only of spaces is trimmed to blank here, so that dedicated
                    ' printer box is hidden.
                    If chkPrinter.Text.Trim = "" Then
                        chkPrinter.Visible = False
                    Else
                        chkPrinter.Visible = True
                    End If
                    If chkBarPrinter.Text.Trim = "" Then
                        chkBarPrinter.Visible = False
                    Else
                        chkBarPrinter.Visible = True
                    End If
                    If chkPizzaPrinter.Text.Trim = "" Then
                        chkPizzaPrinter.Visible = False
                    Else
                        chkPizzaPrinter.Visible = True
                    End If

                Catch ex As Exception

                End Try


                chkA.Text = Common.Constants.printerNames(3).ToString()
                chkB.Text = Common.Constants.printerNames(4).ToString()
                chkC.Text = Common.Constants.printerNames(5).ToString()
                chkD.Text = Common.Constants.printerNames(6).ToString()
                chkE.Text = Common.Constants.printerNames(7).ToString()

                ' These five checks compare the untrimmed text, so a name of only spaces leaves
                ' its box visible; only a truly empty name hides it.
                If chkA.Text = "" Then
                    chkA.Visible = False
                End If
                If chkB.Text = "" Then
                    chkB.Visible = False
                End If
                If chkC.Text = "" Then
                    chkC.Visible = False
                End If
                If chkD.Text = "" Then
                    chkD.Visible = False
                End If
                If chkE.Text = "" Then
                    chkE.Visible = False
                End If

            Catch ex As Exception

            End Try


        End If

        ' Only ja-JP and ar-AE replace the six currency labels; any other culture keeps the
        ' designer text. For ar-AE, each label gets the symbol used for that culture.
        If (Common.Constants.defaultCulture = "ja-JP") Then

            lblCurrency_1.Text = "¥"
            lblCurrency_2.Text = "¥"
            lblCurrency_3.Text = "¥"
            lblCurrency_4.Text = "¥"
            lblCurrency_5.Text = "¥"
            lblCurrency_6.Text = "¥"

        ElseIf (Common.Constants.defaultCulture = "ar-AE") Then

            lblCurrency_1.Text = "د.إ"
            lblCurrency_2.Text = "د.إ"
            lblCurrency_3.Text = "د.إ"
            lblCurrency_4.Text = "د.إ"
            lblCurrency_5.Text = "د.إ"
            lblCurrency_6.Text = "د.إ"

        End If


        ' A ProductID of 0 means a product that has not been saved yet, so duplicating, adding
        ' extras and marking it as a pizza stay unavailable until it exists.
        If (ProductID = 0) Then

            btnExtras.Visible = False

            If (t_product.Text = "") Then
                freshLoad()

            Else
                t_line1.Select()
            End If


            lnkDuplicate.Visible = False
            btnLocation.Visible = True
            btnAdd.Visible = False
            chkIsPizza.Enabled = False
            lblAddFirst.Visible = True

        Else

            btnExtras.Visible = False

            Dim products As New List(Of DTO.Product.productDTO)
            Dim oneProduct As New DTO.Product.productDTO

            ' If the lookup returns no rows, populateFields receives a freshly constructed, empty
            ' DTO instead of a stored product.
            products = productDAO.getProduct(ProductID, "Product ID", 0, 0)
            If products.Count > 0 Then
                oneProduct = products.Item(0)
            End If

            populateFields(oneProduct)

            lnkDuplicate.Visible = True
            btnLocation.Visible = False
            btnAdd.Visible = True
            chkIsPizza.Enabled = True
            lblAddFirst.Visible = False

        End If

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' While barcodeFlag is 1, this button and every other handler below run enterKeyPressed
        ' instead of their own action.
        If barcodeFlag = 1 Then
            enterKeyPressed()

        Else

            saveProduct()

            ' The waiter POS data is saved after the product, and only when the tab was kept at
            ' load time.
            If (isWaiterPOSEnabled = 1) Then
                doSaveWaiterPOS()
            End If
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Close()

    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()

        Else

            ' The form is cleared before the dialog opens. freshLoad does not reset ProductID, so
            ' whatever value the field holds after the dialog decides whether a product is loaded.
            freshLoad()

            frmSearch.isProduct = 1
            frmSearch.ShowDialog()

            If (ProductID > 0) Then

                ' This local productDAO hides the form-level field of the same name inside this
                ' block.
                Dim productDAO As New DAO.Product.ProductDAOImpl()
                Dim products As New List(Of DTO.Product.productDTO)
                Dim oneProduct As New DTO.Product.productDTO

                products = productDAO.getProduct(ProductID, "Product ID", 0, 0)
                If products.Count > 0 Then
                    oneProduct = products.Item(0)
                End If

                populateFields(oneProduct)
                t_product.SelectAll()
                lblStatus.Visible = False

            End If


        End If
    End Sub

    Private Sub lnkGenerate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkGenerate.LinkClicked

        If barcodeFlag = 1 Then
            enterKeyPressed()

        Else

            Dim dupBarcode As Integer
            Dim newBarcode As String = ""
            Dim i As Integer = 0
            ' Candidates are drawn until checkBarcode returns 0 or until 20 attempts are made;
            ' after the 20th, the last candidate is used even if checkBarcode did not return 0 for
            ' it.
            While (True)

                dupBarcode = 1
                i = i + 1
                ' RandomNumber's result is assigned to a String, so VB converts it implicitly
                ' before the barcode check.
                newBarcode = RandomNumber(100000000, 1000000)

                dupBarcode = productDAO.checkBarcode(newBarcode)

                If dupBarcode = 0 Then
                    Exit While
                End If

                If i = 20 Then
                    Exit While
                End If
            End While

            t_barcode.Text = newBarcode
        End If

    End Sub

    ''' <summary>
    ''' The four navigation buttons pass codes to nextPrevious: 1 for first, 2 for previous, 3 for
    ''' next and 4 for last.
    ''' </summary>
    Private Sub btnFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirst.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()

        Else

            nextPrevious(1)
        End If

    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()

        Else


            nextPrevious(2)
        End If

    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()

        Else


            nextPrevious(3)
        End If

    End Sub

    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()

        Else

            nextPrevious(4)
        End If

    End Sub

    Private Sub MyTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        ' Index 1 is the tab whose weight box is refreshed here. A new product has the ID text
        ' "NEW", so CInt throws, the error is swallowed and the weight text stays as it was.
        If TabControl1.SelectedIndex = 1 Then

            Try
                t_weight.Text = productDAO.getInitialWeight(CInt(t_productID.Text))
            Catch ex As Exception
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Fills every control from one product DTO and records it as the current product. It sets the
    ''' form-level ProductID, oldDescription and picture, and reloads the waiter POS popup when that
    ''' feature is on. No value is assigned to the function result, so callers get the Integer
    ''' default.
    ''' </summary>
    Function populateFields(ByVal oneProduct As DTO.Product.productDTO) As Integer


        ' The lists are rebuilt on every call, so categories, popups and suppliers added since the
        ' last load appear in the drop-downs.
        Dim allCategories As New List(Of String)()
        allCategories = productDAO.getAllCategories()

        t_category.Items.Clear()

        For i = 0 To allCategories.Count - 1

            t_category.Items.Add(allCategories(i).ToString())

        Next

        Dim allpopups As New List(Of String)()

        Dim popupDAO As New DAO.Popups.popupDAOImpl()

        allpopups = popupDAO.getAllpopups()
        ' The blank entry is appended after the stored names, so a product can be given no popup.
        allpopups.Add("")
        cbopopup.Items.Clear()

        For i = 0 To allpopups.Count - 1
            cbopopup.Items.Add(allpopups(i).ToString())
        Next


        Dim allSuppliers As New List(Of String)()
        allSuppliers = productDAO.getAllSuppliers()

        cboSupplier.Items.Clear()


        For i = 0 To allSuppliers.Count - 1
            cboSupplier.Items.Add(allSuppliers(i).ToString())
        Next

        Dim suppliertext As String = String.Empty
        ' The supplier is looked up by product ID; for an empty DTO this is whatever ID value the
        ' DTO holds by default.
        suppliertext = productDAO.getSupplierForProduct(oneProduct.t_productIDProperty)

        If suppliertext.ToString().Trim() <> "" Then
            cboSupplier.Text = suppliertext

        Else
            cboSupplier.Text = ""

        End If


        ' The trimmed original name is kept in oldDescription, so later code can compare it with
        ' an edited name.
        oldDescription = oneProduct.t_productProperty.Trim()
        ProductID = oneProduct.t_productIDProperty
        t_productID.Text = oneProduct.t_productIDProperty
        t_product.Text = oneProduct.t_productProperty
        t_barcode.Text = oneProduct.t_barcodeProperty
        t_line1.Text = oneProduct.t_line1Property
        t_line2.Text = oneProduct.t_line2Property
        t_category.Text = oneProduct.t_categoryProperty
        t_location.Text = oneProduct.t_locationProperty
        t_stock.Text = oneProduct.t_stockProperty
        t_notify.Text = oneProduct.t_notifyProperty
        t_Tax_c.Text = oneProduct.t_Tax_cProperty
        t_ExTax_c.Text = oneProduct.t_ExTax_cProperty
        t_IncTax_c.Text = oneProduct.t_IncTax_cProperty
        t_Tax_s.Text = oneProduct.t_Tax_sProperty
        t_ExTax_s.Text = oneProduct.t_ExTax_sProperty
        t_IncTax_s.Text = oneProduct.t_IncTax_sProperty
        t_product_long.Text = oneProduct.t_product_longProperty
        t_Tax_h.Text = oneProduct.t_Tax_hProperty
        t_ExTax_h.Text = oneProduct.t_ExTax_hProperty
        t_IncTax_h.Text = oneProduct.t_IncTax_hProperty
        t_IncTax_hh.Text = oneProduct.t_IncTax_hhProperty
        t_Tax_takeouts.Text = oneProduct.t_Tax_takeoutsProperty
        t_ExTax_takeouts.Text = oneProduct.t_ExTax_takeoutsProperty
        t_IncTax_takeouts.Text = oneProduct.t_IncTax_takeoutsProperty
        txtCurrentProduct.Text = oneProduct.t_productProperty
        txtCurrentProduct2.Text = oneProduct.t_productProperty
        lblCurrentProduct.Visible = True
        t_half.Text = oneProduct.t_halfProperty

        ' A popup ID of 0 means no popup: the combo is blanked and the import link and its label
        ' are hidden; any other ID is turned into its name through popupDAO.
        If (oneProduct.t_popupIDProperty = 0) Then
            cbopopup.Text = ""

            lnkImport.Visible = False

            Label50.Visible = False
        Else
            cbopopup.Text = popupDAO.getpopupName(oneProduct.t_popupIDProperty)
            lnkImport.Visible = True
            Label50.Visible = True
        End If

        If oneProduct.t_pictureProperty.Trim() <> "" Then
            picture = oneProduct.t_pictureProperty
        Else
            picture = ""
        End If


        Dim quickDAO As New DAO.Quick.quickDAOImpl
        ' Location existence is checked by product name, not ID, and only the button caption
        ' changes.
        If quickDAO.doesLocationExist(oneProduct.t_productProperty) = 1 Then
            btnLocation.Text = "Change Location"
        Else
            btnLocation.Text = "Select Location"
        End If


        ' Each stored flag maps to a checkbox that is ticked only when the flag is exactly 1; any
        ' other value clears it.
        If oneProduct.t_ignoreStockProperty = 1 Then
            t_ignoreStock.Checked = True
        Else
            t_ignoreStock.Checked = False
        End If

        If oneProduct.doNotDiscountProperty = 1 Then
            chkDiscount.Checked = True
        Else
            chkDiscount.Checked = False
        End If

        If oneProduct.t_scaleProperty = 1 Then
            chkScale.Checked = True
        Else
            chkScale.Checked = False
        End If


        If oneProduct.t_sentToPrinterProperty = 1 Then
            chkPrinter.Checked = True
        Else
            chkPrinter.Checked = False

        End If

        If oneProduct.T_sentToPrinterBarProperty = 1 Then
            chkBarPrinter.Checked = True
        Else
            chkBarPrinter.Checked = False

        End If

        If oneProduct.T_sentToPrinterPizzaProperty = 1 Then
            chkPizzaPrinter.Checked = True
        Else
            chkPizzaPrinter.Checked = False

        End If

        'doNotDiscountProperty
        If oneProduct.doNotDiscountProperty = 1 Then
            chkDiscount.Checked = True
        Else
            chkDiscount.Checked = False
        End If


        If oneProduct.chkAProperty = 1 Then
            chkA.Checked = True
        Else
            chkA.Checked = False
        End If

        If oneProduct.chkBProperty = 1 Then
            chkB.Checked = True
        Else
            chkB.Checked = False
        End If

        If oneProduct.chkCProperty = 1 Then
            chkC.Checked = True
        Else
            chkC.Checked = False
        End If

        If oneProduct.chkDProperty = 1 Then
            chkD.Checked = True
        Else
            chkD.Checked = False
        End If

        If oneProduct.chkEProperty = 1 Then
            chkE.Checked = True
        Else
            chkE.Checked = False
        End If

        If oneProduct.isPizzaProperty = 1 Then
            chkIsPizza.Checked = True
        Else
            chkIsPizza.Checked = False
        End If

        ' Item categories 0 to 4 each select their own radio button; any other value leaves the
        ' radio group unchanged.
        If oneProduct.t_itemCategoryProperty = 0 Then
            t_itemCategory_0.Checked = True
        ElseIf oneProduct.t_itemCategoryProperty = 1 Then
            t_itemCategory_1.Checked = True
        ElseIf oneProduct.t_itemCategoryProperty = 2 Then
            t_itemCategory_2.Checked = True
        ElseIf oneProduct.t_itemCategoryProperty = 3 Then
            t_itemCategory_3.Checked = True
        ElseIf oneProduct.t_itemCategoryProperty = 4 Then
            t_itemCategory_4.Checked = True
        End If

        btnDelete.Visible = True

        ' The weight is refreshed here too, because switching products while the weight tab is
        ' open does not raise SelectedIndexChanged.
        If TabControl1.SelectedIndex = 1 Then
            Try
                t_weight.Text = productDAO.getInitialWeight(CInt(t_productID.Text))
            Catch ex As Exception
            End Try
        End If

        Try
            If isWaiterPOSEnabled = 1 Then
                ' ProductID is read back from the text box here; a failed conversion or popup load
                ' is swallowed, so the rest of the form stays filled.
                ProductID = CInt(t_productID.Text)
                doLoadWaiterPOSPopup(ProductID)
            End If
        Catch ex As Exception

        End Try


    End Function

    ''' <summary>
    ''' Clears the form for a new product, shows "NEW" as the ID and rebuilds the category and popup
    ''' lists. chkIsPizza, the item-category radios, the supplier combo, ProductID and picture are
    ''' not touched here.
    ''' </summary>
    Sub freshLoad()

        lblStatus.Visible = False
        t_productID.Text = "NEW"
        t_product.Text = ""
        t_barcode.Text = ""
        t_line1.Text = ""

        t_line2.Text = ""
        t_category.Text = ""
        t_location.Text = ""
        t_stock.Text = ""
        t_notify.Text = ""
        t_Tax_c.Text = ""
        t_ExTax_c.Text = ""
        t_IncTax_c.Text = ""
        t_Tax_s.Text = ""
        t_ExTax_s.Text = ""
        t_IncTax_s.Text = ""
        ' These two defaults run after the blanking above, so a new product starts with 10 in both
        ' the t_Tax_c and t_Tax_s boxes.
        t_Tax_c.Text = 10
        t_Tax_s.Text = 10
        t_Tax_h.Text = ""
        t_ExTax_h.Text = ""
        t_IncTax_h.Text = ""
        t_IncTax_hh.Text = ""

        t_Tax_takeouts.Text = ""
        t_ExTax_takeouts.Text = ""
        t_IncTax_takeouts.Text = ""


        t_product_long.Text = ""
        t_ignoreStock.Checked = False
        chkDiscount.Checked = False

        chkScale.Checked = False

        chkPrinter.Checked = False
        chkBarPrinter.Checked = False
        chkPizzaPrinter.Checked = False

        ' Delete is hidden because nothing has been saved yet; populateFields shows it again.
        btnDelete.Visible = False


        txtCurrentProduct.Text = ""
        txtCurrentProduct2.Text = ""
        lblCurrentProduct.Visible = False
        ' The integer 0 is converted implicitly to the text "0".
        t_half.Text = 0

        chkA.Checked = False
        chkB.Checked = False
        chkC.Checked = False
        chkD.Checked = False
        chkE.Checked = False


        Dim allCategories As New List(Of String)()
        allCategories = productDAO.getAllCategories()
        t_category.Items.Clear()

        For i = 0 To allCategories.Count - 1

            t_category.Items.Add(allCategories(i).ToString())

        Next


        ' The popup list is rebuilt the same way as in populateFields, including the trailing
        ' blank choice, but no popup is selected.
        Dim allpopups As New List(Of String)()
        Dim popupDAO As New DAO.Popups.popupDAOImpl()

        allpopups = popupDAO.getAllpopups()
        allpopups.Add("")

        cbopopup.Items.Clear()

        For i = 0 To allpopups.Count - 1

            cbopopup.Items.Add(allpopups(i).ToString())

        Next

        ' With no popup selected, the import link and its label are hidden, matching the popup ID
        ' 0 case in populateFields.
        lnkImport.Visible = False

        Label50.Visible = False

    End Sub

End Class
