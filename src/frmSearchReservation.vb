' Runs one search window in three modes (gift vouchers, customers or reservations), chosen by
' shared flags that the caller sets before showing the form. Load builds the labels and search
' options for the mode, and doSearch_Search queries the matching DAO, binds the list to dg_Search
' and sets column widths and visibility by position. A barcode scan is caught at form level as a
' "~"-prefixed burst of keys ending in Enter, and enterKeyPressed replays it as a search. While
' barcodeFlag is 1, every button, grid or option handler finishes the scan instead of doing its
' own action. doRefresh can run on keepRefreshing to repeat "Show All" searches on the UI thread
' until the form closes.
Imports System.Threading
Imports JALRATIX.DAO.Customer
Imports JALRATIX.DAO.Reservations
Imports JALRATIX.DTO.Reservations
Imports JALRATIX.DTO.Customer

Public Class frmSearchReservation

    ''' <summary>
    ''' One of three mode flags, along with isVoucher and isReservation. Any value above zero picks
    ''' the mode, the form reads them on Load and every search, and FormClosing sets them back to 0.
    ''' </summary>
    Public Shared isCustomerReservation As Integer
    ''' <summary>
    ''' Holds the characters typed between a "~" and the next Enter; cleared each time a new "~"
    ''' arrives.
    ''' </summary>
    Private barcodeData As String
    ''' <summary>
    ''' Set to 1 while a scan is in progress. enterKeyPressed sets it back to 0 before doing
    ''' anything else, so the handlers it sets off in turn do not re-enter it.
    ''' </summary>
    Private barcodeFlag = 0

    ''' <summary>
    ''' Signature used by openMeLogin to call itself again on the UI thread.
    ''' </summary>
    Public Delegate Sub delOpenMeLogin()

    Public Shared searchFromMainWindow As Integer
    ''' <summary>
    ''' Holds the refresh thread. FormClosing aborts it and ignores any error, including when no
    ''' thread was ever assigned.
    ''' </summary>
    Public Shared keepRefreshing As Thread

    Public Shared doDelete As Integer
    Public Shared fromHomepage As Integer
    Public Shared doMerge As Integer
    Public Shared printOrderNow As Integer
    Public Shared isVoucher, isReservation As Integer

    Public Shared newCustomerID As Integer

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the
        ' InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Form-level key handling: Escape closes, Enter in the search box searches, and "~"…Enter
    ''' sequences are collected as a scan. For example, keys "~","1","2","3",Enter give barcodeData
    ''' "123", and enterKeyPressed runs once.
    ''' </summary>
    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        'bc scanner handling:
        If e.KeyChar = Chr(Keys.Escape) Then

            e.Handled = True
            Me.Close()

        ElseIf e.KeyChar = Chr(Keys.Enter) Then 'a normal enter push, to do a search

            ' If a scan is in progress, btnSearch_Click finishes it through enterKeyPressed, which
            ' already clears the flag, so the Enter check below does not run it a second time.
            If Me.t_search_customer.Focused = True Then
                Me.btnSearch_Click(sender, e)
            End If

        End If

        'need this first bit in case they first scan the order (where the order's zAdd event sets the flag to 1
        'and doesn't drop out after processing)
        Try

            ' A "~" starts a new scan and throws away any half-collected data.
            If e.KeyChar.ToString = "~" Then
                barcodeData = ""
                barcodeFlag = 1

            ElseIf e.KeyChar = Chr(Keys.Enter) And barcodeFlag = 1 Then

                ' Reached when Enter ends a scan that the search-box path above did not already
                ' handle; an empty scan is dropped without searching.
                barcodeFlag = 0
                e.Handled = True

                If barcodeData <> "" Then
                    Me.enterKeyPressed()
                End If

            End If

        Catch ex As Exception

        End Try

        ' While scanning, each key goes into barcodeData and is marked handled so it never reaches
        ' the focused control; the "~" itself is not kept.
        If barcodeFlag = 1 Then

            If Not e.KeyChar.ToString.Equals("~") Then
                barcodeData = barcodeData + e.KeyChar.ToString
            End If

            e.Handled = True
        End If
        'end bc scanner handling

    End Sub

    ''' <summary>
    ''' Clears the mode flags so the next opening starts with no mode chosen, then stops the refresh
    ''' loop, which otherwise never ends.
    ''' </summary>
    Private Sub frmMaintainClients_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        isVoucher = 0
        isReservation = 0
        searchFromMainWindow = 0
        isCustomerReservation = 0
        Try
            keepRefreshing.Abort()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Focus styling for the option box and search box: blue while focused, grey on leaving, with
    ''' the text selected so typing replaces it.
    ''' </summary>
    Private Sub cboSearchOption_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSearchOption_customer.GotFocus
        Me.cboSearchOption_customer.BackColor = Color.FromArgb(0, 173, 238)
        Me.cboSearchOption_customer.SelectAll()
    End Sub
    Private Sub cboSearchOption_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSearchOption_customer.LostFocus
        Me.cboSearchOption_customer.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_search_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_search_customer.GotFocus
        Me.t_search_customer.BackColor = Color.FromArgb(0, 173, 238)
        Me.t_search_customer.SelectAll()
    End Sub
    Private Sub t_search_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_search_customer.LostFocus
        Me.t_search_customer.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Sets up the form for whichever mode flag is set, runs any search that is due at once, and
    ''' auto-selects a single result when the caller filled in the search text beforehand.
    ''' </summary>
    Private Sub frmSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Fixed screen position, in pixels, for the window.
        Location = New System.Drawing.Point(27, 115)

        Try

            'populate what we can search on, drop
            cboSearchOption_customer.Items.Clear()

            ' Checked in this order, so if isVoucher and isReservation are both set, the voucher
            ' layout wins, and a search follows the same order.
            If isVoucher > 0 Then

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
                ' Setting SelectedIndex raises SelectedIndexChanged. That handler sees "Show All",
                ' runs a search and hides the search box, before the grid-hiding lines below run.
                cboSearchOption_customer.SelectedIndex = 2

            ElseIf isCustomerReservation > 0 Then

                Me.Text = "Search Customers | ELRODEX POS"
                Label1_customer.Text = "Search Customers:"

                lbl1_customer_Search.Text = "Customer ID"
                lbl2_customer_Search.Text = "Company"
                lbl3_customer_Search.Text = "Name"
                lbl4_customer_Search.Text = "Email"
                lbl5_customer_Search.Text = "Mobile"

                cboSearchOption_customer.Items.Add("Name / Phone Number")
                cboSearchOption_customer.Items.Add("Loyalty Card Number")
                cboSearchOption_customer.Items.Add("Show All")
                cboSearchOption_customer.SelectedIndex = 2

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
                cboSearchOption_customer.SelectedIndex = 1

            End If


            'hide DG initially
            lblPleaseSearch_customer.Visible = True
            ' This hides the grid that the SelectedIndex change may have just filled, so the "Show
            ' All" check further down has to search again to bring it back.
            dg_Search.Visible = False
            btnSelect_Search.Visible = False

            'focus on top search textbox
            t_search_customer.Select()

            ' Text placed in t_search_customer by the caller before showing causes an immediate
            ' search.
            If t_search_customer.Text <> "" Then

                Me.btnSearch_Click(sender, e)

                ' Exactly one hit is selected as if the user had picked it, which closes this form
                ' in reservation or customer mode.
                If dg_Search.RowCount = 1 Then

                    'performs the select action:
                    dg_Search.CurrentCell = dg_Search.Rows(0).Cells(0)
                    Me.btnSelectdg_Search_Click(sender, e)

                End If

            End If

            ' Runs the search again to show the default "Show All" list, which the lines above
            ' hid.
            If cboSearchOption_customer.Text = "Show All" Then
                Me.btnSearch_Click(sender, e)
            End If

            If isCustomerReservation > 0 Then
                ' Customer mode starts on "Show All" to fill the grid, then switches to "Name /
                ' Phone Number". The SelectedIndexChanged handler shows the search box again but
                ' leaves the grid as it is.
                cboSearchOption_customer.SelectedIndex = 0
            End If

        Catch ex As Exception

            ' Any failure during setup leaves the prompt showing and reports the message through
            ' the shared frmError dialog.
            lblPleaseSearch_customer.Visible = True
            dg_Search.Visible = False
            btnSelect_Search.Visible = False

            frmError.btnCancel.Visible = False
            frmError.lblError.Text = "The search could not be loaded: " & ex.Message
            frmError.ShowDialog()

            t_search_customer.Select()

        End Try

    End Sub

    ''' <summary>
    ''' During a scan the click finishes the scan; otherwise it searches with the current option and
    ''' text.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch_customer.Click

        If Me.barcodeFlag = 1 Then
            Me.enterKeyPressed()
        Else

            Me.doSearch_Search()

        End If

    End Sub

    ''' <summary>
    ''' Checks the input, queries the DAO for the current mode, binds the results and lays out the
    ''' grid. The barcode check here also covers calls from TextChanged and openMeLogin.
    ''' </summary>
    Sub doSearch_Search()

        If Me.barcodeFlag = 1 Then
            Me.enterKeyPressed()

        Else

            lblPleaseSearch_customer.Text = "Please enter your search query, then click the search icon..."
            btnSelect_Search.Visible = False

            ' A blank query is allowed only for "Show All"; otherwise the prompt stays and no DAO
            ' call is made.
            If t_search_customer.Text = "" And cboSearchOption_customer.Text <> "Show All" Then

                lblPleaseSearch_customer.Visible = True
                dg_Search.Visible = False

                t_search_customer.Focus()

            Else

                lblPleaseSearch_customer.Visible = False
                dg_Search.Visible = True

                ' The numeric check below runs only when the option text equals tempString. CDbl
                ' failing on the search text shows an error and stops the search.
                Dim tempString As String = ""

                'number checking for specific cases only
                If cboSearchOption_customer.Text = tempString Then
                    Try
                        Dim x As Double = CDbl(t_search_customer.Text)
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
                '-----

                Dim orderCount As Integer = 0

                ' orderCount becomes 1 when any rows come back. totalRecordCount becomes 1 when
                ' more than 10 rows come back, and only changes one column width.
                Dim totalRecordCount As Integer = 0

                If isVoucher > 0 Then

                    Dim cusDAO As CustomerDAOImpl = New CustomerDAOImpl
                    Dim voucherList As New List(Of giftVoucherDTO)

                    If cboSearchOption_customer.Text = "Show All" Then
                        ' Option text maps to searchVoucher's first argument: "Show All" is 3 with
                        ' an empty query, "Voucher ID" is 1, and any other option ("Customer
                        ' Name") is 2.
                        voucherList = cusDAO.searchVoucher(3, "")
                    ElseIf cboSearchOption_customer.Text = "Voucher ID" Then
                        voucherList = cusDAO.searchVoucher(1, t_search_customer.Text)
                    Else
                        voucherList = cusDAO.searchVoucher(2, t_search_customer.Text)
                    End If

                    If voucherList.Count > 0 Then
                        orderCount = 1
                        dg_Search.DataSource = voucherList
                    End If

                    ' For example, 11 vouchers narrow column 7 to 82 pixels, while 10 or fewer
                    ' keep it at 99.
                    If voucherList.Count > 10 Then
                        totalRecordCount = 1
                    End If

                ElseIf isCustomerReservation > 0 Then

                    Dim cusDAO As CustomerDAOImpl = New CustomerDAOImpl
                    Dim customerList As New List(Of customerDTO)

                    If cboSearchOption_customer.Text = "Show All" Then
                        ' The option text itself goes to getCustomer as the search kind, with an
                        ' empty query for "Show All".
                        customerList = cusDAO.getCustomer("", "Show All", 0, 0)
                    Else
                        customerList = cusDAO.getCustomer(t_search_customer.Text, cboSearchOption_customer.Text, 0, 0)
                    End If

                    If customerList.Count > 0 Then
                        orderCount = 1
                        dg_Search.DataSource = customerList
                    End If

                    If customerList.Count > 10 Then
                        totalRecordCount = 1
                    End If

                ElseIf isReservation > 0 Then

                    Dim resDAO As reservationDAOImpl = New reservationDAOImpl
                    Dim reservationList As New List(Of searchReservationDTO)

                    If cboSearchOption_customer.Text = "Show All" Then
                        ' Reservations take a single query string, which is empty for "Show All".
                        reservationList = resDAO.searchReservations("")
                    Else
                        reservationList = resDAO.searchReservations(t_search_customer.Text)
                    End If

                    If reservationList.Count > 0 Then
                        orderCount = 1
                        dg_Search.DataSource = reservationList
                    End If

                    If reservationList.Count > 10 Then
                        totalRecordCount = 1
                    End If

                End If

                ' DataSource is only replaced when rows come back. With zero rows the grid is
                ' hidden, and the no-results message is shown instead.
                If orderCount = 1 Then

                    'populate datagridview

                    If isVoucher > 0 Then

                        ' Column indexes are positional and must match the columns the grid builds
                        ' from the bound DTO type. If that type's property order changes, the
                        ' wrong columns show.
                        dg_Search.Columns(1).Width = "99"
                        dg_Search.Columns(2).Width = "150"
                        dg_Search.Columns(3).Width = "170"
                        dg_Search.Columns(4).Width = "230"

                        ' Width strings such as "82" are turned into integers by VB's implicit
                        ' conversion when they are assigned.
                        If totalRecordCount = 1 Then
                            dg_Search.Columns(7).Width = "82"
                        Else
                            dg_Search.Columns(7).Width = "99"
                        End If

                        dg_Search.Columns(1).Visible = True
                        dg_Search.Columns(2).Visible = True
                        dg_Search.Columns(3).Visible = True
                        dg_Search.Columns(4).Visible = True
                        dg_Search.Columns(7).Visible = True

                        ' Voucher columns 0, 5, 6 and 8–11 are hidden, so 12 columns must exist or
                        ' indexing throws.
                        dg_Search.Columns(0).Visible = False
                        dg_Search.Columns(5).Visible = False
                        dg_Search.Columns(6).Visible = False
                        dg_Search.Columns(8).Visible = False
                        dg_Search.Columns(9).Visible = False
                        dg_Search.Columns(10).Visible = False
                        dg_Search.Columns(11).Visible = False

                        btnSelect_Search.Visible = True

                    ElseIf isCustomerReservation > 0 Then

                        ' Customer layout shows columns 0, 1, 2, 14 and 15 and hides the rest of
                        ' 0–23. doSelect_Search reads column 0 as the value handed to
                        ' frmAddReservation.
                        dg_Search.Columns(0).Width = "99"
                        dg_Search.Columns(1).Width = "150"
                        dg_Search.Columns(2).Width = "170"
                        dg_Search.Columns(14).Width = "230"

                        If totalRecordCount = 1 Then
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

                    ElseIf isReservation > 0 Then

                        ' Reservation layout shows columns 0–4. Hidden columns 5–7 still hold the
                        ' year, month and day that doSelect_Search reads.
                        dg_Search.Columns(0).Width = "99"
                        dg_Search.Columns(1).Width = "150"
                        dg_Search.Columns(2).Width = "170"
                        dg_Search.Columns(3).Width = "230"

                        If totalRecordCount = 1 Then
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

                    ' Zero rows: the message replaces the prompt text, and focus goes back to the
                    ' search box.
                    lblPleaseSearch_customer.Text = "Your search did not return any results, please try again."
                    lblPleaseSearch_customer.Visible = True
                    dg_Search.Visible = False
                    btnSelect_Search.Visible = False
                    t_search_customer.Focus()

                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' A double-click on a row works like the Select button unless a scan is in progress.
    ''' </summary>
    Private Sub dg_Search_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dg_Search.CellMouseDoubleClick
        If Me.barcodeFlag = 1 Then
            Me.enterKeyPressed()
        Else
            Me.btnSelectdg_Search_Click(sender, e)
        End If

    End Sub

    ''' <summary>
    ''' Turns collected scan data into a search, and selects the result at once when exactly one row
    ''' comes back.
    ''' </summary>
    Public Sub enterKeyPressed()

        ' Cleared first, because the text and option changes below set off handlers that would
        ' otherwise call this method again.
        Me.barcodeFlag = 0

        If Me.barcodeData <> "" Then

            't_search is now a customer card number...
            Me.t_search_customer.Text = Me.barcodeData

            ' In customer mode a scan is treated as a loyalty card number (option index 1). CInt
            ' changes "000123" to "123", and any non-numeric scan becomes "0".
            If isCustomerReservation > 0 Then
                Me.cboSearchOption_customer.SelectedIndex = 1

                Try
                    Me.t_search_customer.Text = CInt(Me.t_search_customer.Text)
                Catch ex As Exception
                    Me.t_search_customer.Text = "0"
                End Try

            End If

            'replicate pressing the search button:
            Me.doSearch_Search()
            t_search_customer.Select()

            ' Auto-select only when the search left the grid visible with a single row; a hidden
            ' grid may still hold old rows.
            If Me.dg_Search.Visible AndAlso Me.dg_Search.RowCount = 1 Then

                Me.doSelect_Search()
            End If

        End If

    End Sub

    ''' <summary>
    ''' "Show All" searches at once and hides the search box, its label and the search button. Other
    ''' options bring them back, and only some of them move focus to the box.
    ''' </summary>
    Private Sub cboSearchOption_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSearchOption_customer.SelectedIndexChanged

        If Me.barcodeFlag = 1 Then
            Me.enterKeyPressed()

        Else

            If cboSearchOption_customer.Text = "Show All" Then

                btnSearch_Click(sender, e)
                t_search_customer.Visible = False
                Label2_customer.Visible = False
                btnSearch_customer.Visible = False
            Else

                ' The "Order Notes" option starts the box with a "TABLE: " prefix, which also sets
                ' off a search through TextChanged.
                If cboSearchOption_customer.Text = "Order Notes" Then
                    t_search_customer.Text = "TABLE: "
                End If

                t_search_customer.Visible = True
                Label2_customer.Visible = True
                btnSearch_customer.Visible = True

                If cboSearchOption_customer.Text = "Product Description" Or _
                    cboSearchOption_customer.Text = "Customer Name" Or _
                    cboSearchOption_customer.Text = "Order Notes" Then
                    t_search_customer.Select()
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Loops forever, refreshing every 5000 ms; it ends only when keepRefreshing is aborted on
    ''' FormClosing.
    ''' </summary>
    Public Sub doRefresh()
        Do
            Me.openMeLogin()
            Thread.Sleep(5000)
        Loop
    End Sub

    ''' <summary>
    ''' Called from the refresh thread. When off the UI thread it calls itself again through Invoke,
    ''' so the grid is only touched on the UI thread.
    ''' </summary>
    Sub openMeLogin()
        If Me.InvokeRequired = True Then
            Dim x As New delOpenMeLogin(AddressOf openMeLogin)
            Me.Invoke(x)
        Else

            ' Only the "Show All" list refreshes; the compare ignores case through UCase.
            If UCase(cboSearchOption_customer.Text) = "SHOW ALL" Then
                Me.doSearch_Search()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Cancel closes the form, except during a scan, when it finishes the scan instead.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel_Search.Click

        If barcodeFlag = 1 Then
            Me.enterKeyPressed()
        Else
            Me.Close()
        End If

    End Sub

    Private Sub btnSelectdg_Search_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect_Search.Click
        Me.doSelect_Search()
    End Sub

    ''' <summary>
    ''' Acts on the current grid row: reservation mode opens that booking for update, and customer
    ''' mode passes the customer column back to frmAddReservation. Voucher mode takes no action
    ''' here.
    ''' </summary>
    Public Sub doSelect_Search()

        If Me.barcodeFlag = 1 Then
            Me.enterKeyPressed()

        Else

            ' IndexOf returns -1 when there is no current row, so nothing happens without a
            ' selection.
            If dg_Search.Rows.IndexOf(dg_Search.CurrentRow) > -1 Then

                If isReservation > 0 Then

                    ' Cells 0, 1, 5, 6 and 7 supply booking ID, table, year, month and day. The
                    ' empty startingTime is set just before the form opens.
                    frmUpdateReservation.bookingID = dg_Search.CurrentRow.Cells(0).Value
                    frmUpdateReservation.tableName = dg_Search.CurrentRow.Cells(1).Value
                    frmUpdateReservation.theYear = dg_Search.CurrentRow.Cells(5).Value
                    frmUpdateReservation.theMonth = dg_Search.CurrentRow.Cells(6).Value
                    frmUpdateReservation.theDay = dg_Search.CurrentRow.Cells(7).Value
                    frmUpdateReservation.startingTime = ""

                    frmUpdateReservation.ShowDialog()

                    ' This form closes only after the modal update form returns.
                    Me.Close()

                ElseIf isCustomerReservation > 0 Then

                    ' Cell 0 of the customer layout is written to
                    ' frmAddReservation.t_customer_search, then this form closes.
                    frmAddReservation.t_customer_search = dg_Search.CurrentRow.Cells(0).Value
                    Me.Close()

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Searches on every change that leaves non-blank text, so typing refines the results as you
    ''' go. Any error shows a message in place of the grid instead of a dialog.
    ''' </summary>
    Private Sub t_search_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_search_customer.TextChanged
        Try
            If t_search_customer.Text.Trim.Length > 0 Then
                Me.doSearch_Search()
            End If
        Catch ex As Exception
            lblPleaseSearch_customer.Text = "Your search could not be completed, please try again."
            lblPleaseSearch_customer.Visible = True
            dg_Search.Visible = False
            btnSelect_Search.Visible = False
        End Try
    End Sub

End Class
