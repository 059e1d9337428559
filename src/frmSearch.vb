Imports System.Threading
Imports JALRATIX.DAO.Staff
Imports JALRATIX.DAO.Customer
Imports JALRATIX.DAO.Order
Imports JALRATIX.DAO.Ingredients
Imports JALRATIX.DAO.Product
Imports JALRATIX.DAO.Reservations
Imports JALRATIX.DTO.Order
Imports JALRATIX.DTO.Ingredients
Imports JALRATIX.DTO.Product
Imports JALRATIX.DTO.Staff
Imports JALRATIX.DTO.Customer
Imports JALRATIX.DTO.Reservations
Imports JALRATIX.DTO.Printing

''' <summary>
''' Runs one reusable Windows Forms search dialog that lists staff, products, orders, unprinted
''' orders, customers, gift vouchers, ingredients, products with labour and ingredient cost, table
''' reprints or reservations. The caller picks the list by setting one shared mode flag to a
''' positive value before opening the form. Load fills the option combo and column captions for that
''' mode, doSearch_Search queries the matching DAO and binds the result to dg_Search, and
''' doSelect_Search passes the chosen row's key back through a shared field on the requesting form
''' or prints, then closes. Keystrokes are watched for a scanner sequence that starts with a tilde
''' and ends with Enter; while that capture is open, every button, double-click and option change is
''' redirected to enterKeyPressed. The flags are Shared, so they outlive one opening until
''' FormClosing clears them, and a delete in order mode reruns Load to rebuild the listing.
''' </summary>
Public Class frmSearch
    ''' <summary>
    ''' Mode flags: a positive value selects the mode. Load and doSearch_Search test them in the
    ''' order staff, product, order, unprinted orders, customer, voucher, ingredient, item, reprint,
    ''' reservation, so if several are positive the first one tested wins. doSelect_Search tests
    ''' voucher and reservation before product, so a mixed setting can be shown in one mode and
    ''' acted on in another.
    ''' </summary>
    Public Shared isStaff As Integer
    Public Shared isProduct As Integer
    ''' <summary>
    ''' When 1 in product mode, choosing a row adds that product to frmMain's cart instead of
    ''' handing its ID to the product maintenance form.
    ''' </summary>
    Public Shared addCart As Integer
    Public Shared isOrder As Integer
    ''' <summary>
    ''' When 1 in product mode, Load preselects the Barcode search option.
    ''' </summary>
    Public Shared isBarcode As Integer
    Public Shared isUnprintedOrders As Integer
    Public Shared isCustomer As Integer
    ''' <summary>
    ''' When 1 in customer mode, the chosen customer ID goes to frmMain.selectCustomer; otherwise it
    ''' goes to frmMaintainCustomers.customerID. FormClosing does not reset it.
    ''' </summary>
    Public Shared isCustomerMain As Integer
    Public Shared reprintTable As Integer
    Public Shared isIngredient As Integer
    Public Shared isItem As Integer
    ''' <summary>
    ''' Characters captured from a scanner between the opening tilde and the closing Enter; a new
    ''' tilde empties it.
    ''' </summary>
    Dim barcodeData As String
    ''' <summary>
    ''' 1 while a scan is being captured and 0 otherwise. Local type inference does not apply to
    ''' fields, so this is an Object holding an Integer.
    ''' </summary>
    Dim barcodeFlag = 0
    ''' <summary>
    ''' When 1 in product mode, Load preselects Product Description and clears the flag at once, so
    ''' it affects only that one opening.
    ''' </summary>
    Public Shared searchFromMainWindow As Integer
    ''' <summary>
    ''' Thread that FormClosing aborts. If nothing was ever assigned, the failing call is caught
    ''' there and ignored.
    ''' </summary>
    Public Shared keepRefreshing As Thread
    ''' <summary>
    ''' When 1, order mode shows the delete button after a search returns rows. FormClosing does not
    ''' reset it.
    ''' </summary>
    Public Shared doDelete As Integer
    Public Shared fromHomepage As Integer
    ''' <summary>
    ''' When 1, choosing an order prints its receipt directly; otherwise the receipt is handed to
    ''' the printController dialog.
    ''' </summary>
    Public Shared printOrderNow As Integer
    Public Shared isVoucher As Integer
    Public Shared isReservation As Integer
    Public Shared newCustomerID As Integer

    ''' <summary>
    ''' Escape closes the form and Enter in the search box runs a search; then scanner input is
    ''' handled. A tilde opens a capture, later characters are appended and swallowed, and Enter
    ''' closes the capture and runs enterKeyPressed if anything was captured. If Enter arrives
    ''' during a capture while the search box has focus, the first branch already reaches
    ''' enterKeyPressed through btnSearch_Click, which clears barcodeFlag. The later Enter test then
    ''' sees 0 and does not run the scan a second time.
    ''' </summary>
    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(27) Then
            e.Handled = True
            Me.Close()
        ElseIf e.KeyChar = Chr(13) Then
            If t_search_customer.Focused Then
                btnSearch_Click(sender, e)
            End If
        End If

        Try
            ' A scan of ~4711 then Enter works this way: the tilde empties the buffer and sets the
            ' flag, 4, 7, 1 and 1 are appended, and Enter clears the flag and searches for 4711.
            If e.KeyChar.ToString() = "~" Then
                Me.barcodeData = ""
                barcodeFlag = 1
            ElseIf e.KeyChar = Chr(13) And barcodeFlag = 1 Then
                barcodeFlag = 0
                e.Handled = True
                If barcodeData <> "" Then
                    enterKeyPressed()
                End If
            End If
        Catch ex As Exception

        End Try

        ' This runs after the tilde test, so the tilde itself is marked handled and kept out of
        ' the focused control but is not added to the buffer. Every captured character is likewise
        ' kept from reaching the control with focus.
        If barcodeFlag = 1 Then
            If Not e.KeyChar.ToString().Equals("~") Then
                barcodeData += e.KeyChar.ToString()
            End If

            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Clears the mode flags so the next opening does not inherit this mode. isCustomerMain,
    ''' doDelete, printOrderNow, fromHomepage and newCustomerID keep their values.
    ''' </summary>
    Private Sub frmMaintainClients_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        addCart = 0
        isProduct = 0
        isStaff = 0
        isVoucher = 0
        isReservation = 0
        isOrder = 0
        isBarcode = 0
        isUnprintedOrders = 0
        searchFromMainWindow = 0
        isCustomer = 0
        isIngredient = 0
        isItem = 0
        reprintTable = 0

        Try
            ' If keepRefreshing is Nothing, the resulting exception is caught and closing
            ' continues.
            keepRefreshing.Abort()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The combo turns blue while focused and grey otherwise, like the search box. SelectAll lets a
    ''' new choice overwrite the current text.
    ''' </summary>
    Private Sub cboSearchOption_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSearchOption_customer.GotFocus
        cboSearchOption_customer.BackColor = Color.FromArgb(0, 173, 238)
        cboSearchOption_customer.SelectAll()
    End Sub

    Private Sub cboSearchOption_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSearchOption_customer.LostFocus
        cboSearchOption_customer.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Selecting all text on focus means the next typed characters replace the previous query
    ''' instead of being appended to it.
    ''' </summary>
    Private Sub t_search_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_search_customer.GotFocus
        t_search_customer.BackColor = Color.FromArgb(0, 173, 238)
        t_search_customer.SelectAll()
    End Sub

    Private Sub t_search_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_search_customer.LostFocus
        t_search_customer.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Sets the dialog up for the active mode with its captions, option list and default option,
    ''' then shows the prompt with the grid hidden. Setting SelectedIndex raises
    ''' cboSearchOption_SelectedIndexChanged, which for Show All already searches and hides the
    ''' query box, and the explicit Show All search below runs it again. The method is also called
    ''' again after an order is deleted.
    ''' </summary>
    Private Sub frmSearch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A failed icon lookup is ignored so the form still opens.
            Dim mainFunct As New Common.mainFunctions
            Me.Icon = mainFunct.doReturnIconForBackOffice()
        Catch ex As Exception

        End Try

        ' Export is hidden by default and shown again only in staff and voucher modes, the two
        ' cases bt_export_excel_Click handles.
        bt_export_excel.Visible = False

        Try
            ' Cleared first because Load can run again on the same form after a delete, which
            ' would otherwise duplicate every option.
            cboSearchOption_customer.Items.Clear()

            If isStaff > 0 Then
                Me.Text = "Search Staff | ELRODEX POS"
                Label1_customer.Text = "Search Staff:"
                lbl1_customer_Search.Text = "Staff ID"
                lbl2_customer_Search.Text = "Name"
                lbl3_customer_Search.Text = "Position"
                lbl4_customer_Search.Text = "Default"
                lbl5_customer_Search.Text = "Admin"

                cboSearchOption_customer.Items.Add("Staff ID")
                cboSearchOption_customer.Items.Add("Staff Name")
                cboSearchOption_customer.Items.Add("Show All")
                ' Index 2 is Show All, so the staff list loads at once.
                cboSearchOption_customer.SelectedIndex = 2
                bt_export_excel.Visible = True
            ElseIf isProduct > 0 Then
                Me.Text = "Search Products | ELRODEX POS"
                Label1_customer.Text = "Search Products:"
                lbl1_customer_Search.Text = "Product ID"
                lbl2_customer_Search.Text = "Description"
                lbl3_customer_Search.Text = "Category (Line 1)"
                lbl4_customer_Search.Text = "Selling"
                lbl5_customer_Search.Text = "Stock"

                cboSearchOption_customer.Items.Add("Product Description")
                cboSearchOption_customer.Items.Add("Product ID")
                cboSearchOption_customer.Items.Add("Barcode")
                cboSearchOption_customer.Items.Add("Show All")
                cboSearchOption_customer.Items.Add("By Category")
                ' A barcode opening takes precedence over one from the main window. Otherwise
                ' index 3, Show All, lists every product.
                If isBarcode = 1 Then
                    cboSearchOption_customer.SelectedIndex = 2
                ElseIf searchFromMainWindow = 1 Then
                    cboSearchOption_customer.SelectedIndex = 0
                    searchFromMainWindow = 0
                Else
                    cboSearchOption_customer.SelectedIndex = 3
                End If
            ElseIf isOrder > 0 Then
                Me.Text = "Search Orders | ELRODEX POS"
                Label1_customer.Text = "Search Orders:"
                lbl1_customer_Search.Text = "Order ID"
                lbl2_customer_Search.Text = "Staff"
                lbl3_customer_Search.Text = "Table # / Takeaway #"
                lbl4_customer_Search.Text = "Date Processed"
                lbl5_customer_Search.Text = "Order Total"

                cboSearchOption_customer.Items.Add("Customer Name")
                cboSearchOption_customer.Items.Add("Product Description")
                cboSearchOption_customer.Items.Add("Order ID")
                cboSearchOption_customer.Items.Add("Order Notes")
                cboSearchOption_customer.Items.Add("Show All")
                ' Index 4 is Show All, which fills the order list on opening and again after each
                ' delete reloads the form.
                cboSearchOption_customer.SelectedIndex = 4
            ElseIf isUnprintedOrders > 0 Then
                Me.Text = "Search Unprinted Orders | ELRODEX POS"
                Label1_customer.Text = "Search Orders:"
                lbl1_customer_Search.Text = "Order ID"
                lbl2_customer_Search.Text = "Staff"
                lbl3_customer_Search.Text = "Date Processed"
                lbl4_customer_Search.Text = "Order Total"
                lbl5_customer_Search.Text = "Remaining"

                cboSearchOption_customer.Items.Add("Order ID")
                cboSearchOption_customer.Items.Add("Order Notes")
                cboSearchOption_customer.Items.Add("Show All")
                cboSearchOption_customer.SelectedIndex = 2
            ElseIf isCustomer > 0 Then
                Me.Text = "Search Customers | ELRODEX POS"
                Label1_customer.Text = "Search Customers:"
                lbl1_customer_Search.Text = "Customer ID"
                lbl2_customer_Search.Text = "Company"
                lbl3_customer_Search.Text = "Name"
                lbl4_customer_Search.Text = "Email"
                lbl5_customer_Search.Text = "Mobile"

                ' These option texts are passed to the customer DAO as the filter name, and
                ' enterKeyPressed relies on index 1 being Loyalty Card Number.
                cboSearchOption_customer.Items.Add("Name / Phone Number")
                cboSearchOption_customer.Items.Add("Loyalty Card Number")
                cboSearchOption_customer.Items.Add("Show All")
                cboSearchOption_customer.SelectedIndex = 2
            ElseIf isVoucher > 0 Then
                Me.Text = "Search Gift Vouchers | ELRODEX POS"
                Label1_customer.Text = "Search Vouchers:"
                lbl1_customer_Search.Text = "Voucher ID"
                lbl2_customer_Search.Text = "Name"
                lbl3_customer_Search.Text = "Value"
                lbl4_customer_Search.Text = "Expiry Date"
                lbl5_customer_Search.Text = "Created By"

                cboSearchOption_customer.Items.Add("Voucher ID")
                cboSearchOption_customer.Items.Add("Customer Name")
                cboSearchOption_customer.Items.Add("Show All")
                cboSearchOption_customer.SelectedIndex = 2
                bt_export_excel.Visible = True
            ElseIf isIngredient > 0 Then
                Me.Text = "Search Ingredients | ELRODEX POS"
                Label1_customer.Text = "Search Ingredients:"
                lbl1_customer_Search.Text = "Ing. ID"
                lbl2_customer_Search.Text = "Name"
                lbl3_customer_Search.Text = "Price"
                lbl4_customer_Search.Text = "Per"
                lbl5_customer_Search.Text = "Stock"

                cboSearchOption_customer.Items.Add("Ingredient Name")
                cboSearchOption_customer.Items.Add("Show All")
                cboSearchOption_customer.SelectedIndex = 1
            ElseIf isItem > 0 Then
                Me.Text = "Search Products | ELRODEX POS"
                Label1_customer.Text = "Search Products:"
                lbl1_customer_Search.Text = "Product ID"
                lbl2_customer_Search.Text = "Product"
                lbl3_customer_Search.Text = "Labour"
                lbl4_customer_Search.Text = "Ing. Cost"
                lbl5_customer_Search.Text = "Selling"

                cboSearchOption_customer.Items.Add("Product Name")
                cboSearchOption_customer.Items.Add("Show All")
                cboSearchOption_customer.SelectedIndex = 1
            ElseIf reprintTable > 0 Then
                Me.Text = "Reprint Table Invoices | ELRODEX POS"
                Label1_customer.Text = "Search Orders:"
                lbl1_customer_Search.Text = "ID"
                lbl2_customer_Search.Text = "Staff"
                lbl3_customer_Search.Text = "Table"
                lbl4_customer_Search.Text = "Date"
                lbl5_customer_Search.Text = "Invoices"

                cboSearchOption_customer.Items.Add("Show All")
                ' Reprint mode offers only Show All, and doSearch_Search queries reprints only for
                ' that option.
                cboSearchOption_customer.SelectedIndex = 0
            ElseIf isReservation > 0 Then
                Me.Text = "Search Reservations | ELRODEX POS"
                Label1_customer.Text = "Search Reservations:"
                lbl1_customer_Search.Text = "Reservation ID"
                lbl2_customer_Search.Text = "Table"
                lbl3_customer_Search.Text = "Customer"
                lbl4_customer_Search.Text = "Contact"
                lbl5_customer_Search.Text = "Email"

                cboSearchOption_customer.Items.Add("Name or Contact")
                cboSearchOption_customer.Items.Add("Show All")
                ' Index 1 is Show All, and reservation searches otherwise match a name or contact.
                cboSearchOption_customer.SelectedIndex = 1
            End If

            ' Starts from the empty state; the searches below reveal the grid if any rows come
            ' back.
            lblPleaseSearch_customer.Visible = True
            dg_Search.Visible = False
            btnSelect_Search.Visible = False
            t_search_customer.Select()

            ' If the search box already holds text when the form loads, that query runs at once. A
            ' single hit is then chosen automatically, which closes the form in most modes.
            If Not t_search_customer.Text = "" Then
                btnSearch_Click(sender, e)
                If dg_Search.RowCount = 1 Then
                    ' CurrentCell is set so the IndexOf(CurrentRow) check in doSelect_Search finds
                    ' a row.
                    dg_Search.CurrentCell = dg_Search.Rows(0).Cells(0)
                    btnSelectdg_Search_Click(sender, e)
                End If
            End If

            ' Show All runs immediately so these modes open with a full list.
            If cboSearchOption_customer.Text = "Show All" Then
                btnSearch_Click(sender, e)
            End If

            ' After the initial full list, these four modes switch the combo to their first text
            ' option. The change event makes the query box visible again while the grid keeps the
            ' full list already shown. In product mode this also replaces a Barcode or Product
            ' Description preselection with index 0.
            If isProduct > 0 Or isIngredient > 0 Or isItem > 0 Or isCustomer > 0 Then
                cboSearchOption_customer.SelectedIndex = 0
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' During a scan, a click finishes the capture instead of searching for the typed text.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch_customer.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            doSearch_Search()
        End If
    End Sub

    ''' <summary>
    ''' Runs the query for the active mode, binds the returned list to dg_Search and then sets
    ''' column widths and visibility. Columns are addressed by position, so adding or reordering
    ''' properties in a bound DTO changes which fields appear. It is called by the search button,
    ''' typing, option changes, enterKeyPressed, Load and the refresh loop.
    ''' </summary>
    Sub doSearch_Search()
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            lblPleaseSearch_customer.Text = "Please enter your search query, then click the search icon..."
            btnSelect_Search.Visible = False

            ' An empty query is allowed only with Show All; otherwise the prompt stays up and
            ' nothing is queried.
            If t_search_customer.Text = "" And cboSearchOption_customer.Text <> "Show All" Then
                lblPleaseSearch_customer.Visible = True
                dg_Search.Visible = False
                t_search_customer.Focus()
            Else
                lblPleaseSearch_customer.Visible = False
                dg_Search.Visible = True

                ' Only the ID options of staff, product and order modes are checked as numbers.
                ' For example, 12a under Order ID fails CDbl, shows the error dialog and returns
                ' before any query. The loyalty card and voucher ID options are not checked here.
                Dim findSearchOption = ""
                If isStaff > 0 Then
                    findSearchOption = "Staff ID"
                ElseIf isProduct > 0 Then
                    findSearchOption = "Product ID"
                ElseIf isOrder > 0 Or isUnprintedOrders > 0 Then
                    findSearchOption = "Order ID"
                End If

                If cboSearchOption_customer.Text = findSearchOption Then
                    Dim i As Double

                    Try
                        i = CDbl(t_search_customer.Text)
                    Catch ex As Exception
                        frmError.btnCancel.Visible = False
                        frmError.lblError.Text = "Please enter a number in the search box. Try again."
                        frmError.ShowDialog()
                        lblPleaseSearch_customer.Visible = True
                        dg_Search.Visible = False
                        t_search_customer.Focus()
                        Exit Sub
                    End Try
                End If

                ' returnCount becomes 1 when the mode's query returns rows. validPrice becomes 1
                ' when the row count passes the mode's threshold, which is 16 for staff and 10 for
                ' the others; this later narrows the fifth shown column from 99 to 82.
                Dim returnCount As Integer = 0
                Dim validPrice As Integer = 0

                ' Every mode branch follows one pattern: create the DAO, call it with an empty
                ' query for Show All or with the box text and chosen option, then set the two
                ' flags from the row count.
                If isStaff > 0 Then
                    Dim staffDAO As staffDAOImpl = New staffDAOImpl()
                    Dim staff As List(Of staffDTO) = New List(Of staffDTO)

                    If cboSearchOption_customer.Text = "Show All" Then
                        staff = staffDAO.getStaff("", "Show All")
                    Else
                        staff = staffDAO.getStaff(t_search_customer.Text, cboSearchOption_customer.Text)
                    End If

                    ' Turns the admin and default flags into Yes or No text for the grid; any
                    ' value other than 1 shows No.
                    For i As Integer = 0 To staff.Count - 1
                        If staff(i).t_adminProperty = 1 Then
                            staff(i).t_adminStringProperty = "Yes"
                        Else
                            staff(i).t_adminStringProperty = "No"
                        End If
                        If staff(i).t_defaultProperty = 1 Then
                            staff(i).t_defaultStringProperty = "Yes"
                        Else
                            staff(i).t_defaultStringProperty = "No"
                        End If
                    Next

                    ' An empty list leaves DataSource unchanged, so the old rows stay bound but
                    ' are hidden by the no-results branch below.
                    If staff.Count > 0 Then
                        returnCount = 1
                        dg_Search.DataSource = staff
                    End If

                    If staff.Count > 16 Then
                        validPrice = 1
                    End If
                ElseIf isProduct > 0 Then
                    Dim productDAO As ProductDAOImpl = New ProductDAOImpl()
                    Dim Products As List(Of productDTO) = New List(Of productDTO)

                    If cboSearchOption_customer.Text = "Show All" Then
                        Products = productDAO.getProduct("", "Show All", 0, 0)
                    Else
                        Products = productDAO.getProduct(t_search_customer.Text, cboSearchOption_customer.Text, 0, 0)
                    End If

                    For i As Integer = 0 To Products.Count - 1
                        Products(i).SellingPriceStringProperty = String.Format("{0:C}", CDbl(Products(i).t_IncTax_sProperty))
                        If Not Products(i).t_line1Property = "" Then Products(i).t_categoryProperty += " (" & Products(i).t_line1Property & ")" Else Products(i).t_categoryProperty = Products(i).t_categoryProperty
                    Next

                    If Products.Count > 0 Then
                        returnCount = 1
                        dg_Search.DataSource = Products
                    End If

                    If Products.Count > 10 Then
                        validPrice = 1
                    End If
                ElseIf isOrder > 0 Then
                    Dim orders As orderDAOImpl = New orderDAOImpl()
                    Dim customer As List(Of orderDTO) = New List(Of orderDTO)

                    ' Order search passes the chosen option text, so Customer Name, Product
                    ' Description, Order ID and Order Notes each reach the DAO as the filter name.
                    If cboSearchOption_customer.Text = "Show All" Then
                        customer = orders.searchOrder("", "Show All")
                    Else
                        customer = orders.searchOrder(t_search_customer.Text, cboSearchOption_customer.Text)
                    End If

                    If customer.Count > 0 Then
                        returnCount = 1
                        dg_Search.DataSource = customer
                    End If

                    If customer.Count > 10 Then
                        validPrice = 1
                    End If
                ElseIf isUnprintedOrders > 0 Then
                    Dim orders As orderDAOImpl = New orderDAOImpl()
                    Dim customer As List(Of orderDTO) = New List(Of orderDTO)

                    ' Unprinted orders use their own DAO call with the same query and option
                    ' arguments as the order search.
                    If cboSearchOption_customer.Text = "Show All" Then
                        customer = orders.searchUnprintedOrders("", "Show All")
                    Else
                        customer = orders.searchUnprintedOrders(t_search_customer.Text, cboSearchOption_customer.Text)
                    End If

                    If customer.Count > 0 Then
                        returnCount = 1
                        dg_Search.DataSource = customer
                    End If

                    If customer.Count > 10 Then
                        validPrice = 1
                    End If
                ElseIf isCustomer > 0 Then
                    Dim customerDAO As CustomerDAOImpl = New CustomerDAOImpl()
                    Dim customer As List(Of customerDTO) = New List(Of customerDTO)

                    If cboSearchOption_customer.Text = "Show All" Then
                        customer = customerDAO.getCustomer("", "Show All", 0, 0)
                    Else
                        customer = customerDAO.getCustomer(t_search_customer.Text, cboSearchOption_customer.Text, 0, 0)
                    End If

                    If customer.Count > 0 Then
                        returnCount = 1
                        dg_Search.DataSource = customer
                    End If

                    If customer.Count > 10 Then
                        validPrice = 1
                    End If
                ElseIf isVoucher > 0 Then
                    ' Vouchers are searched with a numeric code: 1 for Voucher ID, 2 for Customer
                    ' Name, and 3 with an empty query for Show All.
                    Dim customerDAO As CustomerDAOImpl = New CustomerDAOImpl()
                    Dim vouchers As List(Of giftVoucherDTO) = New List(Of giftVoucherDTO)

                    If cboSearchOption_customer.Text = "Show All" Then
                        vouchers = customerDAO.searchVoucher(3, "")
                    Else
                        If cboSearchOption_customer.Text = "Voucher ID" Then
                            vouchers = customerDAO.searchVoucher(1, t_search_customer.Text)
                        Else
                            vouchers = customerDAO.searchVoucher(2, t_search_customer.Text)
                        End If
                    End If

                    If vouchers.Count > 0 Then
                        returnCount = 1
                        dg_Search.DataSource = vouchers
                    End If

                    If vouchers.Count > 10 Then
                        validPrice = 1
                    End If
                ElseIf isIngredient > 0 Then
                    Dim ingredientDAO As ingredientDAOImpl = New ingredientDAOImpl()
                    Dim ingredients As List(Of ingredientsDTO) = New List(Of ingredientsDTO)

                    ' Show All uses getIngredients(0), while any query text goes to
                    ' searchIngredients and ignores the option text.
                    If cboSearchOption_customer.Text = "Show All" Then
                        ingredients = ingredientDAO.getIngredients(0)
                    Else
                        ingredients = ingredientDAO.searchIngredients(t_search_customer.Text)
                    End If

                    If ingredients.Count > 0 Then
                        returnCount = 1
                        dg_Search.DataSource = ingredients
                    End If

                    If ingredients.Count > 10 Then
                        validPrice = 1
                    End If
                ElseIf isItem > 0 Then
                    Dim ingredientDAO As ingredientDAOImpl = New ingredientDAOImpl()
                    Dim items As List(Of itemsDTO) = New List(Of itemsDTO)

                    ' Item mode mirrors ingredient mode, using getItems(0) for Show All and
                    ' searchItems for text.
                    If cboSearchOption_customer.Text = "Show All" Then
                        items = ingredientDAO.getItems(0)
                    Else
                        items = ingredientDAO.searchItems(t_search_customer.Text)
                    End If

                    If items.Count > 0 Then
                        returnCount = 1
                        dg_Search.DataSource = items
                    End If

                    If items.Count > 10 Then
                        validPrice = 1
                    End If
                ElseIf reprintTable > 0 Then
                    Dim orderDAO As orderDAOImpl = New orderDAOImpl()
                    Dim orders As List(Of rePrintDTO) = New List(Of rePrintDTO)

                    ' Reprints are loaded only for Show All. With any other option the list stays
                    ' empty and the no-results message appears.
                    If cboSearchOption_customer.Text = "Show All" Then
                        orders = orderDAO.searchReprint()
                    End If

                    If orders.Count > 0 Then
                        returnCount = 1
                        dg_Search.DataSource = orders
                    End If

                    If orders.Count > 10 Then
                        validPrice = 1
                    End If
                ElseIf isReservation > 0 Then
                    Dim reservations As reservationDAOImpl = New reservationDAOImpl()
                    Dim reservs As List(Of searchReservationDTO) = New List(Of searchReservationDTO)

                    ' Show All passes an empty string to the same call used for a typed name or
                    ' contact.
                    If cboSearchOption_customer.Text = "Show All" Then
                        reservs = reservations.searchReservations("")
                    Else
                        reservs = reservations.searchReservations(t_search_customer.Text)
                    End If

                    If reservs.Count > 0 Then
                        returnCount = 1
                        dg_Search.DataSource = reservs
                    End If

                    If reservs.Count > 10 Then
                        validPrice = 1
                    End If
                End If

                ' The first four shown columns get widths 99, 150, 170 and 230, and the fifth gets
                ' 82 or 99. For example, 17 staff rows give validPrice 1 and a fifth column of 82.
                ' The widths are string literals that Visual Basic converts to Integer.
                If returnCount = 1 Then

                    If isStaff > 0 Then
                        dg_Search.Columns(0).Width = "99"
                        dg_Search.Columns(1).Width = "150"
                        dg_Search.Columns(2).Width = "170"
                        dg_Search.Columns(3).Width = "230"

                        If validPrice = 1 Then
                            dg_Search.Columns(4).Width = "82"
                        Else
                            dg_Search.Columns(4).Width = "99"
                        End If

                        dg_Search.Columns(0).Visible = True
                        dg_Search.Columns(1).Visible = True
                        dg_Search.Columns(2).Visible = True
                        dg_Search.Columns(3).Visible = True
                        dg_Search.Columns(4).Visible = True
                        ' Every staff column after the fifth is hidden; indexing a column that the
                        ' bound list does not have would throw here, with no handler in this
                        ' method.
                        dg_Search.Columns(5).Visible = False
                        dg_Search.Columns(6).Visible = False
                        dg_Search.Columns(7).Visible = False
                        dg_Search.Columns(8).Visible = False
                        dg_Search.Columns(9).Visible = False
                        dg_Search.Columns(10).Visible = False
                        dg_Search.Columns(11).Visible = False
                        dg_Search.Columns(12).Visible = False
                        dg_Search.Columns(13).Visible = False
                        dg_Search.Columns(14).Visible = False
                        dg_Search.Columns(15).Visible = False
                        dg_Search.Columns(16).Visible = False
                        dg_Search.Columns(17).Visible = False
                        dg_Search.Columns(18).Visible = False
                        dg_Search.Columns(19).Visible = False
                        dg_Search.Columns(20).Visible = False
                        dg_Search.Columns(21).Visible = False
                        dg_Search.Columns(22).Visible = False

                        btnSelect_Search.Visible = True
                    ElseIf isProduct > 0 Then
                        dg_Search.Columns(0).Width = "99"
                        dg_Search.Columns(1).Width = "150"
                        dg_Search.Columns(2).Width = "170"
                        dg_Search.Columns(3).Width = "230"

                        If validPrice = 1 Then
                            dg_Search.Columns(4).Width = "82"
                        Else
                            dg_Search.Columns(4).Width = "99"
                        End If

                        dg_Search.Columns(0).Visible = True
                        dg_Search.Columns(1).Visible = True
                        dg_Search.Columns(2).Visible = True
                        dg_Search.Columns(3).Visible = True
                        dg_Search.Columns(4).Visible = True
                        dg_Search.Columns(5).Visible = False
                        dg_Search.Columns(6).Visible = False
                        dg_Search.Columns(7).Visible = False
                        dg_Search.Columns(8).Visible = False
                        dg_Search.Columns(9).Visible = False
                        dg_Search.Columns(10).Visible = False
                        dg_Search.Columns(11).Visible = False
                        dg_Search.Columns(12).Visible = False
                        dg_Search.Columns(13).Visible = False
                        dg_Search.Columns(14).Visible = False
                        dg_Search.Columns(15).Visible = False
                        dg_Search.Columns(16).Visible = False
                        dg_Search.Columns(17).Visible = False
                        dg_Search.Columns(18).Visible = False
                        dg_Search.Columns(19).Visible = False
                        dg_Search.Columns(20).Visible = False
                        dg_Search.Columns(21).Visible = False
                        dg_Search.Columns(22).Visible = False
                        dg_Search.Columns(23).Visible = False
                        dg_Search.Columns(24).Visible = False
                        dg_Search.Columns(25).Visible = False
                        dg_Search.Columns(26).Visible = False
                        dg_Search.Columns(27).Visible = False
                        dg_Search.Columns(28).Visible = False
                        dg_Search.Columns(29).Visible = False
                        dg_Search.Columns(30).Visible = False
                        dg_Search.Columns(31).Visible = False
                        dg_Search.Columns(32).Visible = False
                        dg_Search.Columns(33).Visible = False
                        dg_Search.Columns(34).Visible = False
                        dg_Search.Columns(35).Visible = False
                        dg_Search.Columns(36).Visible = False
                        dg_Search.Columns(37).Visible = False
                        dg_Search.Columns(38).Visible = False
                        dg_Search.Columns(39).Visible = False
                        dg_Search.Columns(40).Visible = False
                        dg_Search.Columns(41).Visible = False
                        dg_Search.Columns(42).Visible = False

                        btnSelect_Search.Visible = True
                    ElseIf isOrder > 0 Then
                        dg_Search.Columns(0).Width = "99"
                        dg_Search.Columns(1).Width = "150"
                        dg_Search.Columns(2).Width = "170"
                        dg_Search.Columns(3).Width = "230"

                        If validPrice = 1 Then
                            dg_Search.Columns(4).Width = "82"
                        Else
                            dg_Search.Columns(4).Width = "99"
                        End If

                        dg_Search.Columns(0).Visible = True
                        dg_Search.Columns(1).Visible = True
                        dg_Search.Columns(2).Visible = True
                        dg_Search.Columns(3).Visible = True
                        dg_Search.Columns(4).Visible = True
                        dg_Search.Columns(5).Visible = False
                        dg_Search.Columns(6).Visible = False
                        dg_Search.Columns(7).Visible = False
                        dg_Search.Columns(8).Visible = False
                        dg_Search.Columns(9).Visible = False
                        dg_Search.Columns(10).Visible = False
                        dg_Search.Columns(11).Visible = False
                        dg_Search.Columns(12).Visible = False
                        dg_Search.Columns(13).Visible = False
                        dg_Search.Columns(14).Visible = False
                        dg_Search.Columns(15).Visible = False
                        dg_Search.Columns(16).Visible = False
                        dg_Search.Columns(17).Visible = False
                        dg_Search.Columns(18).Visible = False
                        dg_Search.Columns(19).Visible = False
                        dg_Search.Columns(20).Visible = False
                        dg_Search.Columns(21).Visible = False
                        dg_Search.Columns(22).Visible = False
                        dg_Search.Columns(23).Visible = False
                        dg_Search.Columns(24).Visible = False

                        btnSelect_Search.Visible = True
                    ElseIf isUnprintedOrders > 0 Then
                        dg_Search.Columns(0).Width = "99"
                        dg_Search.Columns(1).Width = "150"
                        dg_Search.Columns(2).Width = "170"
                        dg_Search.Columns(3).Width = "230"

                        If validPrice = 1 Then
                            dg_Search.Columns(4).Width = "82"
                        Else
                            dg_Search.Columns(4).Width = "99"
                        End If

                        dg_Search.Columns(0).Visible = True
                        dg_Search.Columns(1).Visible = True
                        dg_Search.Columns(2).Visible = True
                        dg_Search.Columns(3).Visible = True
                        dg_Search.Columns(4).Visible = True
                        dg_Search.Columns(5).Visible = False
                        dg_Search.Columns(6).Visible = False
                        dg_Search.Columns(7).Visible = False
                        dg_Search.Columns(8).Visible = False
                        dg_Search.Columns(9).Visible = False
                        dg_Search.Columns(10).Visible = False
                        dg_Search.Columns(11).Visible = False
                        dg_Search.Columns(12).Visible = False
                        dg_Search.Columns(13).Visible = False
                        dg_Search.Columns(14).Visible = False
                        dg_Search.Columns(15).Visible = False
                        dg_Search.Columns(16).Visible = False
                        dg_Search.Columns(17).Visible = False
                        dg_Search.Columns(18).Visible = False
                        dg_Search.Columns(19).Visible = False
                        dg_Search.Columns(20).Visible = False
                        dg_Search.Columns(21).Visible = False
                        dg_Search.Columns(22).Visible = False
                        dg_Search.Columns(23).Visible = False
                        dg_Search.Columns(24).Visible = False
                    ElseIf isCustomer > 0 Then
                        dg_Search.Columns(0).Width = "99"
                        dg_Search.Columns(1).Width = "150"
                        dg_Search.Columns(2).Width = "170"
                        dg_Search.Columns(14).Width = "230"
                        If validPrice = 1 Then
                            dg_Search.Columns(15).Width = "82"
                        Else
                            dg_Search.Columns(15).Width = "99"
                        End If

                        dg_Search.Columns(0).Visible = True
                        dg_Search.Columns(1).Visible = True
                        dg_Search.Columns(2).Visible = True
                        dg_Search.Columns(14).Visible = True
                        dg_Search.Columns(15).Visible = True
                        dg_Search.Columns(3).Visible = False
                        dg_Search.Columns(4).Visible = False
                        dg_Search.Columns(5).Visible = False
                        dg_Search.Columns(6).Visible = False
                        dg_Search.Columns(7).Visible = False
                        dg_Search.Columns(8).Visible = False
                        dg_Search.Columns(9).Visible = False
                        dg_Search.Columns(10).Visible = False
                        dg_Search.Columns(11).Visible = False
                        dg_Search.Columns(12).Visible = False
                        dg_Search.Columns(13).Visible = False
                        dg_Search.Columns(16).Visible = False
                        dg_Search.Columns(17).Visible = False
                        dg_Search.Columns(18).Visible = False
                        dg_Search.Columns(19).Visible = False
                        dg_Search.Columns(20).Visible = False
                        dg_Search.Columns(21).Visible = False
                        dg_Search.Columns(22).Visible = False
                        dg_Search.Columns(23).Visible = False

                        btnSelect_Search.Visible = True
                    ElseIf isVoucher > 0 Then
                        dg_Search.Columns(1).Width = "99"
                        dg_Search.Columns(2).Width = "150"
                        dg_Search.Columns(3).Width = "170"
                        dg_Search.Columns(4).Width = "230"
                        If validPrice = 1 Then
                            dg_Search.Columns(7).Width = "82"
                        Else
                            dg_Search.Columns(7).Width = "99"
                        End If

                        dg_Search.Columns(1).Visible = True
                        dg_Search.Columns(2).Visible = True
                        dg_Search.Columns(3).Visible = True
                        dg_Search.Columns(4).Visible = True
                        dg_Search.Columns(7).Visible = True
                        dg_Search.Columns(0).Visible = False
                        dg_Search.Columns(5).Visible = False
                        dg_Search.Columns(6).Visible = False
                        dg_Search.Columns(8).Visible = False
                        dg_Search.Columns(9).Visible = False
                        dg_Search.Columns(10).Visible = False
                        dg_Search.Columns(11).Visible = False

                        btnSelect_Search.Visible = True
                    ElseIf isIngredient > 0 Then
                        dg_Search.Columns(0).Width = "99"
                        dg_Search.Columns(1).Width = "150"
                        dg_Search.Columns(2).Width = "170"
                        dg_Search.Columns(3).Width = "230"

                        If validPrice = 1 Then
                            dg_Search.Columns(4).Width = "82"
                        Else
                            dg_Search.Columns(4).Width = "99"
                        End If
                        dg_Search.Columns(0).Visible = True
                        dg_Search.Columns(1).Visible = True
                        dg_Search.Columns(2).Visible = True
                        dg_Search.Columns(3).Visible = True
                        dg_Search.Columns(4).Visible = True

                        btnSelect_Search.Visible = True
                    ElseIf isItem > 0 Then
                        dg_Search.Columns(0).Width = "99"
                        dg_Search.Columns(1).Width = "150"
                        dg_Search.Columns(2).Width = "170"
                        dg_Search.Columns(3).Width = "230"

                        If validPrice = 1 Then
                            dg_Search.Columns(4).Width = "82"
                        Else
                            dg_Search.Columns(4).Width = "99"
                        End If
                        dg_Search.Columns(0).Visible = True
                        dg_Search.Columns(1).Visible = True
                        dg_Search.Columns(2).Visible = True
                        dg_Search.Columns(3).Visible = True
                        dg_Search.Columns(4).Visible = True

                        btnSelect_Search.Visible = True
                    ElseIf reprintTable > 0 Then
                        dg_Search.Columns(0).Width = "99"
                        dg_Search.Columns(1).Width = "150"
                        dg_Search.Columns(2).Width = "170"
                        dg_Search.Columns(3).Width = "230"

                        If validPrice = 1 Then
                            dg_Search.Columns(4).Width = "82"
                        Else
                            dg_Search.Columns(4).Width = "99"
                        End If

                        dg_Search.Columns(0).Visible = True
                        dg_Search.Columns(1).Visible = True
                        dg_Search.Columns(2).Visible = True
                        dg_Search.Columns(3).Visible = True
                        dg_Search.Columns(4).Visible = True

                        btnSelect_Search.Visible = True
                    ElseIf isReservation > 0 Then
                        dg_Search.Columns(0).Width = "99"
                        dg_Search.Columns(1).Width = "150"
                        dg_Search.Columns(2).Width = "170"
                        dg_Search.Columns(3).Width = "230"

                        If validPrice = 1 Then
                            dg_Search.Columns(4).Width = "82"
                        Else
                            dg_Search.Columns(4).Width = "99"
                        End If

                        dg_Search.Columns(0).Visible = True
                        dg_Search.Columns(1).Visible = True
                        dg_Search.Columns(2).Visible = True
                        dg_Search.Columns(3).Visible = True
                        dg_Search.Columns(4).Visible = True
                        dg_Search.Columns(5).Visible = False
                        dg_Search.Columns(6).Visible = False
                        dg_Search.Columns(7).Visible = False

                        btnSelect_Search.Visible = True
                    End If
                Else
                    ' No rows came back: the message replaces the prompt text and focus returns to
                    ' the query box for another try.
                    lblPleaseSearch_customer.Text = "Your search did not return any results, please try again."
                    lblPleaseSearch_customer.Visible = True
                    dg_Search.Visible = False
                    btnSelect_Search.Visible = False
                    t_search_customer.Focus()
                End If

                ' The delete button appears only for order searches that returned rows while
                ' doDelete is 1; every other case hides it.
                If isOrder > 0 And returnCount = 1 And doDelete = 1 Then
                    btnDeleteOrder_Search.Visible = True

                    If isOrder > 0 Then
                        If doDelete = 0 Then
                            btnDeleteOrder_Search.Visible = False
                        Else
                            btnDeleteOrder_Search.Visible = True
                        End If
                    End If
                Else
                    btnDeleteOrder_Search.Visible = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking a row acts like the select button unless a scan is in progress.
    ''' </summary>
    Private Sub dg_Search_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dg_Search.CellMouseDoubleClick
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            btnSelectdg_Search_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Completes a scan. The flag is cleared first so the handlers fired below take their normal
    ''' path instead of calling back into this method. Writing the scanned text fires
    ''' t_search_TextChanged, and changing the option fires cboSearchOption_SelectedIndexChanged,
    ''' before the explicit search; if exactly one row comes back, it is selected.
    ''' </summary>
    Sub enterKeyPressed()
        barcodeFlag = 0

        If barcodeData <> "" Then
            t_search_customer.Text = barcodeData
            If isProduct > 0 Then
                ' Product scans search by Barcode (index 2) and customer scans by Loyalty Card
                ' Number (index 1). Other modes keep their current option.
                cboSearchOption_customer.SelectedIndex = 2
            ElseIf isCustomer > 0 Then
                cboSearchOption_customer.SelectedIndex = 1
                Try
                    ' CInt turns the scan into a whole number, so 000457 becomes 457. Text that
                    ' cannot convert becomes 0, and the search then looks for card 0.
                    t_search_customer.Text = CInt(t_search_customer.Text)
                Catch ex As Exception
                    t_search_customer.Text = "0"
                End Try
            End If
            doSearch_Search()
            t_search_customer.Select()
            ' A single hit is picked at once. doSelect_Search checks for a current row first, so
            ' nothing happens if none is current.
            If dg_Search.RowCount = 1 Then
                doSelect_Search()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Show All searches at once and hides the query box, its label and the search button, since no
    ''' text is needed. Other options show them again. Order Notes seeds the box with TABLE: , which
    ''' fires t_search_TextChanged and searches for that prefix immediately.
    ''' </summary>
    Private Sub cboSearchOption_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSearchOption_customer.SelectedIndexChanged
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            If cboSearchOption_customer.Text = "Show All" Then
                btnSearch_Click(sender, e)
                t_search_customer.Visible = False
                Label2_customer.Visible = False
                btnSearch_customer.Visible = False
            Else
                If cboSearchOption_customer.Text = "Order Notes" Then
                    t_search_customer.Text = "TABLE: "
                End If

                t_search_customer.Visible = True
                Label2_customer.Visible = True
                btnSearch_customer.Visible = True

                ' Free-text options take focus right away; ID and card options leave focus where
                ' it is.
                If cboSearchOption_customer.Text = "Product Description" Or cboSearchOption_customer.Text = "Customer Name" Or cboSearchOption_customer.Text = "Order Notes" Then
                    t_search_customer.Select()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Signature used to marshal openMeLogin onto the form's UI thread.
    ''' </summary>
    Delegate Sub delOpenMeLogin()

    ''' <summary>
    ''' Loops with no exit: every 5000 ms (five seconds) it asks the UI thread to refresh the
    ''' listing. It stops only when its thread is aborted, as FormClosing does for keepRefreshing.
    ''' </summary>
    Sub doRefresh()
        While (True)

            openMeLogin()
            Thread.Sleep(5000)
        End While
    End Sub

    ''' <summary>
    ''' Controls may only be touched on the thread that created them, so a call from another thread
    ''' is reposted through Invoke, which waits until the UI thread runs it. Only a Show All listing
    ''' is refreshed, so a typed query's results are not replaced.
    ''' </summary>
    Sub openMeLogin()
        If Me.InvokeRequired Then
            Dim d As New delOpenMeLogin(AddressOf openMeLogin)

            Me.Invoke(d)
        Else
            If UCase(cboSearchOption_customer.Text) = "SHOW ALL" Then
                doSearch_Search()
            End If
        End If
    End Sub

    ''' <summary>
    ''' During a scan, Cancel finishes the capture instead of closing the form.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel_Search.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            Me.Close()
        End If
    End Sub

    Private Sub btnSelectdg_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect_Search.Click
        doSelect_Search()
    End Sub

    ''' <summary>
    ''' Acts on the selected row for the active mode. Most modes copy the row's key into a shared
    ''' field of the requesting form and close, so the caller reads that field after this dialog
    ''' returns. Order mode prints and stays open, and reprint mode prints and closes only when the
    ''' row's ID is above 0. The IndexOf test skips everything when no row is current, while the
    ''' values themselves come from SelectedRows(0).
    ''' </summary>
    Sub doSelect_Search()
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            If Me.dg_Search.Rows.IndexOf(dg_Search.CurrentRow) > -1 Then
                If isStaff > 0 Then
                    frmMaintainStaff.staffID = dg_Search.SelectedRows(0).Cells(0).Value
                    Me.Close()
                ElseIf isVoucher > 0 Then
                    frmMaintainGiftVouchers.voucherID = dg_Search.SelectedRows(0).Cells(0).Value
                    Me.Close()
                ElseIf isReservation > 0 Then
                    frmUpdateReservation.bookingID = dg_Search.SelectedRows(0).Cells(0).Value
                    frmUpdateReservation.tableName = dg_Search.SelectedRows(0).Cells(1).Value
                    ' Columns 5, 6 and 7 are the hidden date parts of the booking. The update
                    ' dialog is modal, so this form closes only after it returns.
                    frmUpdateReservation.theYear = dg_Search.SelectedRows(0).Cells(5).Value
                    frmUpdateReservation.theMonth = dg_Search.SelectedRows(0).Cells(6).Value
                    frmUpdateReservation.theDay = dg_Search.SelectedRows(0).Cells(7).Value
                    frmUpdateReservation.ShowDialog()
                    Me.Close()
                ElseIf isProduct > 0 Then
                    If addCart = 1 Then
                        frmMain.updateCart(dg_Search.SelectedRows(0).Cells(0).Value, "", 0)
                    Else
                        frmMaintainProduts.ProductID = dg_Search.SelectedRows(0).Cells(0).Value
                    End If
                    Me.Close()
                ElseIf isOrder > 0 Then
                    Try
                        Dim thePaymentMethods As List(Of printOrderSmallDTO) = New List(Of printOrderSmallDTO)
                        Dim orderDAO As orderDAOImpl = New orderDAOImpl()

                        ' The payment method is looked up first because the receipt builder takes
                        ' it as an argument. A failure in lookup, building or printing shows one
                        ' message and leaves the dialog open.
                        Dim payM As String = orderDAO.getPaymentMethod(dg_Search.SelectedRows(0).Cells(0).Value, 1)

                        thePaymentMethods = Common.mainFunctions.printSmallReceipt(dg_Search.SelectedRows(0).Cells(0).Value, payM, "", 0)

                        If printOrderNow = 1 Then
                            ' doPrint reads printReceipt_DTO, so it is assigned before
                            ' printReceipt is called.
                            Common.doPrint.printReceipt_DTO = thePaymentMethods
                            Common.doPrint.printReceipt()
                        Else
                            printController.receiptToPrint = thePaymentMethods
                            ' The receipt and formNumber are set before ShowDialog so
                            ' printController has them when it opens.
                            printController.formNumber = 1
                            printController.ShowDialog()
                        End If
                    Catch ex As Exception
                        MsgBox("An error occurred while trying to print the receipt")
                    End Try
                ElseIf isCustomer > 0 Then

                    If isCustomerMain = 1 Then
                        ' Looked up by column name rather than position, so a change in the
                        ' customer DTO's property order does not affect which value is returned.
                        frmMain.selectCustomer = dg_Search.SelectedRows(0).Cells("t_customerIDProperty").Value
                        Me.Close()
                    Else
                        frmMaintainCustomers.customerID = dg_Search.SelectedRows(0).Cells("t_customerIDProperty").Value
                    End If

                    Me.Close()
                ElseIf isIngredient > 0 Then
                    ' Ingredient and item modes both report to frmIngredientMain, but into
                    ' different fields.
                    frmIngredientMain.searchIngredientID = dg_Search.SelectedRows(0).Cells(0).Value
                    Me.Close()
                ElseIf isItem > 0 Then
                    frmIngredientMain.searchProductID = dg_Search.SelectedRows(0).Cells(0).Value
                    Me.Close()
                ElseIf reprintTable > 0 Then
                    ' A row ID of 0 or less does nothing, and the form stays open.
                    If dg_Search.SelectedRows(0).Cells(0).Value > 0 Then
                        Dim orderID As List(Of Integer) = New List(Of Integer)
                        Dim orderDAO As orderDAOImpl = New orderDAOImpl()
                        orderID = orderDAO.getReprintByID(dg_Search.SelectedRows(0).Cells(0).Value)

                        Dim invoiceText As String = ""

                        ' Builds the invoice line, so IDs 101, 102 and 103 give Inv#: 101, 102,
                        ' 103. For one business name, the text is reset to the first ID on every
                        ' pass, which leaves Inv#: 101. An empty list leaves the text empty.
                        For i As Integer = 0 To orderID.Count - 1
                            If i = 0 Then
                                invoiceText = "Inv#: " & orderID(i)
                            Else
                                invoiceText += ", " & orderID(i)
                            End If

                            If Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("WILLOWBROOK") Then
                                invoiceText = "Inv#: " & orderID(0)
                            End If
                        Next

                        Dim thePaymentMethods As List(Of printOrderSmallDTO) = New List(Of printOrderSmallDTO)

                        ' All orders in the group are printed as one combined receipt carrying the
                        ' invoice line.
                        thePaymentMethods = Common.mainFunctions.printMultiSmallReceipt(0, orderID, "", 1, invoiceText, 0)

                        Common.doPrint.printReceipt_DTO = thePaymentMethods
                        Common.doPrint.printReceipt()
                        Me.Close()
                    End If
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected order in order mode. For non-admins this follows a business-specific
    ''' admin check, a confirmation dialog and, where required, a password prompt. It then prints
    ''' cancellation notices for affected printers, deletes and logs the order, sends a notification
    ''' for some business names and reloads the form.
    ''' </summary>
    Private Sub btnDeleteOrder_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteOrder_Search.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            If isOrder > 0 Then
                Try
                    ' For one business name only admins may delete. An exception while reading the
                    ' name skips this check rather than blocking the delete.
                    If Common.Constants.invoiceDTO.t_businessNameProperty.ToString().ToUpper().Contains("MAPLE BISTRO") Then
                        If Not Common.Constants.isAdmin = 1 Then
                            frmError.lblError.Text = "Only managers can perform this task."
                            frmError.ShowDialog()
                            Exit Sub
                        End If
                    End If
                Catch ex As Exception

                End Try

                If Me.dg_Search.Rows.IndexOf(dg_Search.CurrentRow) > -1 Then
                    ' frmError serves as the confirmation dialog. Its returnClick is read only
                    ' after the password step, so a declined confirmation still passes through the
                    ' password prompt before it takes effect.
                    frmError.lblError.Text = "You are about to delete Order ID " & dg_Search.SelectedRows(0).Cells(0).Value & vbNewLine & "Are you sure?"
                    frmError.ShowDialog()

                    If Common.Constants.isAdmin = 0 Then
                        ' Non-admins are asked for the report password unless the stored report
                        ' password equals a built-in value. A wrong entry ends the delete without
                        ' a message.
                        If Not Common.Constants.reportPassword = "54321" Then
                            Dim enteredPass = ""
                            frmAdminPassBack.ShowDialog()
                            enteredPass = frmAdminPassBack.thePass
                            If Not enteredPass = Common.Constants.reportPassword Then
                                Exit Sub
                            End If
                        End If
                    End If

                    If frmError.returnClick = 1 Then
                        Dim orderDAO As orderDAOImpl = New orderDAOImpl()

                        Dim isDorneria = 0
                        Try
                            ' One business name skips the cancellation notices; failing to read
                            ' the name counts as not matching.
                            If Common.Constants.invoiceDTO.t_businessNameProperty.ToString().ToUpper().Contains("EMBERHOUSE") Then
                                isDorneria = 1
                            End If
                        Catch ex As Exception
                            isDorneria = 0
                        End Try

                        If isDorneria = 0 Then
                            Try
                                ' Notices are printed only for orders that are still active.
                                ' listOfPrintersAffected returns one entry per printer index,
                                ' where a 1 marks a printer that needs a notice. For example, 1,
                                ' 0, 1 prints to printers 0 and 2. Only indexes 0 to 2 are sent; a
                                ' 1 at a higher index builds the notice without printing it.
                                If orderDAO.isOrderActive(dg_Search.SelectedRows(0).Cells(0).Value) = 1 Then
                                    Dim bost As List(Of Integer) = New List(Of Integer)
                                    bost = orderDAO.listOfPrintersAffected(dg_Search.SelectedRows(0).Cells(0).Value)

                                    For i As Integer = 0 To bost.Count - 1
                                        Dim istr = bost(i)
                                        ' The entry's text is compared with the number 1, so
                                        ' Visual Basic converts between string and number for this
                                        ' test.
                                        If istr.ToString() = 1 Then
                                            Dim thePaymentMethods As List(Of printOrderSmallDTO) = New List(Of printOrderSmallDTO)
                                            thePaymentMethods = Common.mainFunctions.printCancelationOrderNotice(dg_Search.SelectedRows(0).Cells(0).Value, i)
                                            printController.receiptToPrintNetwork = thePaymentMethods

                                            Try
                                                If i = 0 Then
                                                    Common.doPrint.printReceipt_DTO = thePaymentMethods
                                                    Common.doPrint.printReceipt_Kitchen(0)
                                                ElseIf i = 1 Then
                                                    Common.doPrint.printReceipt_DTO = thePaymentMethods
                                                    Common.doPrint.printReceipt_Kitchen(1)
                                                ElseIf i = 2 Then
                                                    Common.doPrint.printReceipt_DTO = thePaymentMethods
                                                    Common.doPrint.printReceipt_Kitchen(2)
                                                End If
                                            Catch ex As Exception
                                                MsgBox("An error occurred while trying to print to Kitchen/Bar printer(s)")
                                            End Try
                                        End If
                                    Next
                                End If
                            Catch ex As Exception
                                MsgBox("An error occurred while trying to print to Kitchen/Bar printer(s)")
                            End Try
                        End If

                        ' The order is deleted even if printing a notice failed, then logged with
                        ' a fixed reason. Clearing the search box fires t_search_TextChanged,
                        ' which does nothing for empty text.
                        orderDAO.deleteOrder(dg_Search.SelectedRows(0).Cells(0).Value)
                        orderDAO.recordDeleteLog(dg_Search.SelectedRows(0).Cells(0).Value, "deleted from back office")
                        t_search_customer.Text = ""

                        'Pass info to the Notifier Class for SMS Notifications
                        Try
                            ' For two business names, a message naming the staff member and the
                            ' order ID is sent to a web service on a background thread. This keeps
                            ' the UI from waiting, and the thread does not keep the process alive.
                            ' The operation timeout TimeSpan(5, 0, 0) is five hours, and any send
                            ' error is ignored.
                            If Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("LOTUS GARDEN") Then
                                Dim passMessage As String = "Staff: " & frmMain.theStaffName & " at Lotus Garden has just deleted Order ID: " & dg_Search.SelectedRows(0).Cells(0).Value & "."
                                Dim passService As New renvelixWS.JALRATIX_WSSoapClient()
                                passService.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)
                                Dim notifyThread As New Thread(Sub()
                                                                   Try
                                                                       passService.sendNotification(0, passMessage, "400000000", 0, "Alex Morgan")
                                                                   Catch exNotify As Exception

                                                                   End Try
                                                               End Sub)
                                notifyThread.IsBackground = True
                                notifyThread.Start()
                            ElseIf Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("HARBOUR KITCHEN") Then
                                Dim passMessage As String = "Staff: " & frmMain.theStaffName & " at HARBOUR KITCHEN has just deleted Order ID: " & dg_Search.SelectedRows(0).Cells(0).Value & "."
                                Dim passService As New renvelixWS.JALRATIX_WSSoapClient()
                                passService.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)
                                Dim notifyThread As New Thread(Sub()
                                                                   Try
                                                                       passService.sendNotification(0, passMessage, "400000000", 0, "Alex Morgan")
                                                                   Catch exNotify As Exception

                                                                   End Try
                                                               End Sub)
                                notifyThread.IsBackground = True
                                notifyThread.Start()
                            End If
                        Catch ex As Exception

                        End Try

                        ' Reloading rebuilds the option list and, through the Show All default,
                        ' refreshes the order listing without the deleted row.
                        frmSearch_Load(sender, e)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Searches as the user types: every change to nonblank text reruns the query. Under an ID
    ''' option, a non-numeric keystroke therefore brings up the number prompt at once. Text made
    ''' only of spaces is ignored, and exceptions are swallowed.
    ''' </summary>
    Private Sub t_search_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_search_customer.TextChanged
        Try
            If t_search_customer.Text.Trim.Length > 0 Then
                doSearch_Search()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Staff mode exports staff logins for admins only. Any other mode exports vouchers, which,
    ''' given the visibility set in Load, means voucher mode. The list is bound to dgSales so that
    ''' clsExcelReport can read it from a grid.
    ''' </summary>
    Private Sub bt_export_excel_Click(sender As System.Object, e As System.EventArgs) Handles bt_export_excel.Click
        If isStaff > 0 Then
            If Common.Constants.isAdmin = 1 Then

                Dim exportSTAFFList As List(Of loginExportDTO) = New List(Of loginExportDTO)
                Dim staffDAO As staffDAOImpl = New staffDAOImpl()
                exportSTAFFList = staffDAO.exportStaffLogins()

                Dim excel As clsExcelReport = Nothing
                excel = New clsExcelReport()

                Try
                    ' A failure while binding or building the workbook shows one message and
                    ' leaves the search dialog as it was.
                    dgSales.DataSource = exportSTAFFList
                    excel.openExcelReport(dgSales, False, True)
                Catch ex As Exception
                    MsgBox("An error occurred while exporting to Excel")
                End Try
            Else
                frmInformation.lblInformation.Text = "This option is only available to Administrators!"
                frmInformation.ShowDialog()
            End If
        Else
            Dim exportVOUCHERList As List(Of voucherExportDTO) = New List(Of voucherExportDTO)
            Dim customerDAO As CustomerDAOImpl = New CustomerDAOImpl()

            exportVOUCHERList = customerDAO.exportVouchers()

            Dim excel As clsExcelReport = Nothing
            excel = New clsExcelReport()

            Try
                dgSales.DataSource = exportVOUCHERList
                excel.openExcelReport(dgSales, False, True)
            Catch ex As Exception
                MsgBox("An error occurred while exporting to Excel")
            End Try
        End If
    End Sub
End Class
