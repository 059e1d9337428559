' Shows today's sales figures for the back office and builds a store menu on the parent form
' frmBack. When the form loads, the Load handler sets the icon and calls checkHeadOffice. A
' BackgroundWorker then fetches several things for today through dashboardDAOImpl into the form's
' fields: the sales totals, sales by payment type, top products, top categories and the discount.
' Timer1 restarts that worker whenever it is idle, and WorkerCompleted styles the labels and grids
' once before copying the fields onto them through doPopulateDashboard. A head office ID kept in
' the registry, which F11 can store through headOfficeKey, decides whether checkHeadOffice adds a
' "Head Office" menu listing several stores or an "Other Stores" menu with only this business.
' Picking an entry from that menu opens frmHeadOffice with the store's address taken from
' doReturnHeadOffice.
Imports JALRATIX.DAO
Imports JALRATIX.DTO.Page1
Imports JALRATIX.DTO
Imports Microsoft.Win32

Public Class frmDashboard
    ''' <summary>
    ''' Filled by WorkerDoWork and read by doPopulateDashboard, which uses it only when it holds
    ''' exactly three values, taken in order as sales, profit and GST.
    ''' </summary>
    Dim todaySales As New List(Of mainIntegerDTO)
    ''' <summary>
    ''' Today's sales per payment type; doPopulateDashboard folds these into the cash, card and
    ''' other totals.
    ''' </summary>
    Dim allPaymentTypes As New List(Of TopSalesByType)
    ''' <summary>
    ''' Today's product rows, bound directly as the product grid's DataSource.
    ''' </summary>
    Dim allRecords As New List(Of page1TopProduct)
    ''' <summary>
    ''' Today's category rows, bound directly as the category grid's DataSource.
    ''' </summary>
    Dim allRecordsCategory As New List(Of page1TopCategory)
    Dim totalDiscount As Double
    Public _worker As ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Set to 1 by the first WorkerCompleted so that doReset runs only once, before the first
    ''' population.
    ''' </summary>
    Dim isAlreadyDone As Integer
    ''' <summary>
    ''' Set by checkHeadOffice from the registry; it is 0 when nothing is stored or the read fails,
    ''' and it selects the store list in doReturnHeadOffice.
    ''' </summary>
    Dim headOfficeID As Integer

    Public Sub me_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' &H1B is the Escape character, so Escape closes the dashboard; marking it handled stops
        ' further processing of the key.
        If Asc(e.KeyChar) = &H1B Then
            e.Handled = True
            Close()
        End If
    End Sub

    Private Sub frmMain_KeyDown(ByVal sender As Object,
                                ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles Me.KeyDown
        ' F11 offers head office activation, but only while no head office ID is stored.
        If e.KeyCode = Keys.F11 Then
            Dim isHead As Integer
            Try
                Dim theKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\POS Inc.", False)
                ' If the key or value is missing, the exception is swallowed and isHead stays 0,
                ' so the prompt is shown.
                isHead = theKey.GetValue("isHead")
                theKey.Close()
            Catch ex As Exception

            End Try
            If isHead = 0 Then
                Dim id As String = ""
                ' InputBox returns an empty string on Cancel, which skips both the error message
                ' and the activation below.
                id = InputBox("Please enter Head Office ID:" & vbCrLf & "Tip: lick cancel to ignore." _
                              , "Head Office Activation")
                Dim integerID As Integer
                Try
                    ' The implicit String-to-Integer conversion throws for non-numeric text;
                    ' integerID then stays 0, which headOfficeKey rejects.
                    integerID = id
                Catch ex As Exception
                    If id <> "" Then MsgBox("Only numbers are allowed.")
                End Try

                If id <> "" Then
                    ' headOfficeKey returns 1 only after storing a recognised ID, and
                    ' checkHeadOffice then swaps the existing menu for the head office one.
                    If (headOfficeKey(integerID) > 0) Then
                        checkHeadOffice()
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub frmBack_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' When the dashboard closes, the back office menu is hidden and the login form comes back
        ' as an MDI child of frmBack.
        frmBack.MenuStrip1.Visible = False
        frmBackLogin.MdiParent = frmBack
        frmBackLogin.Show()
    End Sub

    Private Sub frmBack_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            Dim main As New Common.mainFunctions
            ' Icon failures are ignored so the dashboard still opens.
            Me.Icon = main.doReturnIconForBackOffice
        Catch ex As Exception

        End Try

        ' Runs while MyBase.OnLoad executes inside the OnLoad override, so the menu is built
        ' before the first background fetch starts.
        checkHeadOffice()
    End Sub

    Public Sub doPopulateDashboard()
        ' Must run on the UI thread after WorkerDoWork has filled the fields; WorkerCompleted is
        ' the caller shown here.
        Me.Text = "Dashboard | " & frmMain.theStaffName
        ' The three totals are shown only when exactly three values came back; otherwise the
        ' labels keep their earlier text.
        If (todaySales.Count = 3) Then
            lblSales.Text = String.Format("{0:C}", todaySales.Item(0).t_nameProperty)
            lblProfit.Text = String.Format("{0:C}", todaySales.Item(1).t_nameProperty)
            lblGST.Text = String.Format("{0:C}", todaySales.Item(2).t_nameProperty)
        End If

        lblDiscount.Text = String.Format("{0:C}", totalDiscount)

        If (allPaymentTypes.Count > 0) Then
            Dim tempOut As Double = 0.0
            Dim tempBet As Double = 0.0
            Dim tempOther As Double = 0.0
            ' Example: CASH 100, Visa 40, Amex 10 and Voucher 5 give cash 100, card 50 and other
            ' 5; ToUpper makes the type match case-insensitive.
            For int As Integer = 0 To allPaymentTypes.Count - 1
                If (allPaymentTypes.Item(int).t_typeProperty.ToUpper = "CASH") Then
                    tempOut += allPaymentTypes.Item(int).t_salesProperty
                ElseIf (allPaymentTypes.Item(int).t_typeProperty.ToUpper = "EFTPOS" Or allPaymentTypes.Item(int).t_typeProperty.ToUpper = "MASTERCARD" Or allPaymentTypes.Item(int).t_typeProperty.ToUpper = "VISA" Or allPaymentTypes.Item(int).t_typeProperty.ToUpper = "AMEX") Then
                    tempBet += allPaymentTypes.Item(int).t_salesProperty
                Else
                    tempOther += allPaymentTypes.Item(int).t_salesProperty
                End If
            Next
            lblCash.Text = String.Format("{0:C}", tempOut)
            lblEftpos.Text = String.Format("{0:C}", tempBet)
            lblOther.Text = String.Format("{0:C}", tempOther)
        End If

        dgProduct_Search()
        dgCategory_Search()
    End Sub

    ''' <summary>
    ''' Sets every figure label back to $0.00 and gives both grids the same dark, header-less,
    ''' read-only, full-row style; WorkerCompleted calls it once, before the first population.
    ''' </summary>
    Public Sub doReset()
        Me.Text = "ELRODEX Dashboard"
        lblSales.Text = "$0.00"
        lblProfit.Text = "$0.00"
        lblGST.Text = "$0.00"
        lblDiscount.Text = "$0.00"

        lblCash.Text = "$0.00"
        lblEftpos.Text = "$0.00"
        lblOther.Text = "$0.00"

        dg_Product.BackgroundColor = Color.FromArgb(51, 51, 51)
        dg_Product.RowsDefaultCellStyle.BackColor = Color.FromArgb(51, 51, 51)
        dg_Product.BorderStyle = BorderStyle.None
        dg_Product.CellBorderStyle = DataGridViewCellBorderStyle.None
        dg_Product.ColumnHeadersVisible = False
        dg_Product.RowHeadersVisible = False
        dg_Product.AllowDrop = True
        dg_Product.AllowUserToAddRows = False
        dg_Product.AllowUserToDeleteRows = False
        dg_Product.AllowUserToOrderColumns = True
        dg_Product.AllowUserToResizeColumns = False
        dg_Product.AllowUserToResizeRows = False
        dg_Product.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        dg_Product.ReadOnly = True
        dg_Product.SelectionMode = DataGridViewSelectionMode.FullRowSelect


        dg_Category.BackgroundColor = Color.FromArgb(51, 51, 51)
        dg_Category.RowsDefaultCellStyle.BackColor = Color.FromArgb(51, 51, 51)
        dg_Category.BorderStyle = BorderStyle.None
        dg_Category.CellBorderStyle = DataGridViewCellBorderStyle.None
        dg_Category.ColumnHeadersVisible = False
        dg_Category.RowHeadersVisible = False
        dg_Category.AllowDrop = True
        dg_Category.AllowUserToAddRows = False
        dg_Category.AllowUserToDeleteRows = False
        dg_Category.AllowUserToOrderColumns = True
        dg_Category.AllowUserToResizeColumns = False
        dg_Category.AllowUserToResizeRows = False
        dg_Category.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        dg_Category.ReadOnly = True
        dg_Category.SelectionMode = DataGridViewSelectionMode.FullRowSelect

    End Sub

    Public Sub dgProduct_Search()
        Dim page1Dao As New dashboardDAOImpl()
        ' The list is bound even when it is empty, so an empty result clears the grid; column
        ' widths are set only when rows came back.
        dg_Product.DataSource = allRecords

        If allRecords.Count > 0 Then
            dg_Product.Columns.Item(0).Width = "175"
            dg_Product.Columns.Item(1).Width = "100"
            ' With more than 10 rows the third column is made 17 pixels narrower (82 instead of
            ' 99), the same rule dgCategory_Search applies through hasScroll.
            If (allRecords.Count > 10) Then
                dg_Product.Columns.Item(2).Width = "82"
            Else
                dg_Product.Columns.Item(2).Width = "99"
            End If
        End If
    End Sub

    Public Sub dgCategory_Search()
        Dim firstPopulated As Integer = 0
        Dim hasScroll As Integer = 0
        Dim page1Dao As New dashboardDAOImpl()
        ' Unlike the product grid, an empty result leaves the previous binding in place, so the
        ' categories shown earlier stay visible.
        If allRecordsCategory.Count > 0 Then
            firstPopulated = 1
            dg_Category.DataSource = allRecordsCategory

        End If
        If (allRecordsCategory.Count > 10) Then
            hasScroll = 1
        End If
        If firstPopulated = 1 Then
            dg_Category.Columns.Item(0).Width = "175"
            dg_Category.Columns.Item(1).Width = "100"
            If hasScroll = 1 Then
                dg_Category.Columns.Item(2).Width = "82"
            Else
                dg_Category.Columns.Item(2).Width = "99"
            End If
        Else

        End If
    End Sub

    Public Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Starts another fetch only when the previous one has finished; _worker is created in
        ' OnLoad, so this relies on OnLoad having run with the form visible.
        If (_worker.IsBusy <> True) Then
            ' Start the asynchronous operation.
            _worker.RunWorkerAsync()
        End If
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        ' The base OnLoad, which raises Load, and the worker setup both run only when the form is
        ' visible at load time.
        If (Me.Visible) Then
            MyBase.OnLoad(e)
            _worker = New ComponentModel.BackgroundWorker
            AddHandler _worker.DoWork, AddressOf WorkerDoWork
            AddHandler _worker.RunWorkerCompleted, AddressOf WorkerCompleted

            ' Start the asynchronous operation.
            _worker.RunWorkerAsync()
        End If

    End Sub

    ''' <summary>
    ''' Runs on a worker thread and only replaces the five fields, touching no controls, so all
    ''' display work is left to WorkerCompleted. Each query gets today's day, month and year, with
    ''' an empty first argument.
    ''' </summary>
    Public Sub WorkerDoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Dim page1Dao As New dashboardDAOImpl()
        Dim today As Date = DateAndTime.Now
        todaySales = page1Dao.getPage1SalesTop("", today.Day, today.Month, today.Year)
        allPaymentTypes = page1Dao.getPage1TypeSalesByType("", today.Day, today.Month, today.Year)
        allRecords = page1Dao.getPage1TypeSalesByProduct("", today.Day, today.Month, today.Year)
        allRecordsCategory = page1Dao.getPage1TypeSalesByCategory("", today.Day, today.Month, today.Year)
        totalDiscount = page1Dao.getTotalDiscount("", today.Day, today.Month, today.Year)
    End Sub

    Public Sub WorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        If (isAlreadyDone = 0) Then
            isAlreadyDone = 1
            doReset()
        End If
        ' After a failed fetch the error text goes into the title bar and the labels keep their
        ' last values.
        If e.Error IsNot Nothing Then
            Me.Text = "Dashboard | " & e.Error.Message
            Return
        End If
        doPopulateDashboard()
    End Sub

    ''' <summary>
    ''' Reads the stored head office ID and uses the shared flag
    ''' Common.Constants.isHeadOfficeMenuCreated so that later calls do not add a second store menu
    ''' to frmBack.
    ''' </summary>
    Public Sub checkHeadOffice()
        'Check if this is a head office. If yes, populate other stores.
        Try
            Dim theKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\POS Inc.", False)
            headOfficeID = theKey.GetValue("isHead")
            theKey.Close()
        Catch ex As Exception

        End Try

        ' A store menu built before a head office ID was stored is replaced by the head office menu.
        If headOfficeID > 0 AndAlso Common.Constants.isHeadOfficeMenuCreated = 1 AndAlso doReturnHeadOffice(headOfficeID, 1, "").Count > 0 Then
            Dim otherStores As ToolStripItem = Nothing
            ' Only an "Other Stores" menu is searched for; if the existing menu is already "Head
            ' Office", nothing is found, the flag stays 1 and the menu is left alone.
            For Each item As ToolStripItem In frmBack.MenuStrip1.Items
                If item.Text = "Other Stores" Then otherStores = item
            Next
            If otherStores IsNot Nothing Then
                Dim at As Integer = frmBack.MenuStrip1.Items.IndexOf(otherStores)
                frmBack.MenuStrip1.Items.Remove(otherStores)
                ' The "|" item added before the menu is an ordinary menu item, so it is found by
                ' its text and removed together with the menu.
                If at > 0 AndAlso frmBack.MenuStrip1.Items(at - 1).Text = "|" Then frmBack.MenuStrip1.Items.RemoveAt(at - 1)
                JALRATIX.Common.Constants.isHeadOfficeMenuCreated = 0
            End If
        End If

        If Common.Constants.isHeadOfficeMenuCreated = 0 Then
            If (headOfficeID > 0) Then
                Dim stringFinal As New List(Of String)
                stringFinal = doReturnHeadOffice(headOfficeID, 1, "")
                ' If the ID gives no store names, nothing is added and the flag stays 0, so a
                ' later call tries again.
                If stringFinal.Count > 0 Then
                    Dim separator As New ToolStripMenuItem
                    separator.Text = "|"
                    frmBack.MenuStrip1.Items.Add(separator)
                    Dim HeadOffice As New ToolStripMenuItem
                    HeadOffice.Text = "Head Office"
                    For int As Integer = 0 To stringFinal.Count - 1
                        HeadOffice.DropDownItems.Add(stringFinal.Item(int).ToString)
                    Next
                    frmBack.MenuStrip1.Items.Add(HeadOffice)
                    AddHandler HeadOffice.DropDownItemClicked, AddressOf headOffice_click
                    JALRATIX.Common.Constants.isHeadOfficeMenuCreated = 1
                End If

            Else
                ' Without a head office ID, the menu lists only this business, and
                ' doReturnHeadOffice resolves that entry to the server address.
                Dim separator As New ToolStripMenuItem
                separator.Text = "|"
                frmBack.MenuStrip1.Items.Add(separator)
                Dim HeadOffice As New ToolStripMenuItem
                HeadOffice.Text = "Other Stores"
                HeadOffice.DropDownItems.Add(Common.Constants.invoiceDTO.t_businessNameProperty)
                frmBack.MenuStrip1.Items.Add(HeadOffice)
                AddHandler HeadOffice.DropDownItemClicked, AddressOf headOffice_click
                JALRATIX.Common.Constants.isHeadOfficeMenuCreated = 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the ID in the registry as isHead and returns 1 only when it is one of the two IDs
    ''' accepted here; any other ID writes nothing and returns 0. The key is opened writable under
    ''' LocalMachine.
    ''' </summary>
    Public Function headOfficeKey(ByVal theID As Integer) As Integer
        Dim isDone As Integer
        If theID = 159332 Then
            isDone = 1
            Dim theKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\POS Inc.", True)
            theKey.SetValue("isHead", 159332)
            theKey.Close()
        ElseIf theID = 95423 Then
            isDone = 1
            Dim theKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\POS Inc.", True)
            theKey.SetValue("isHead", 95423)
            theKey.Close()
        End If
        Return isDone
    End Function

    Private Sub headOffice_click(sender As Object, e As ToolStripItemClickedEventArgs)
        Dim stringFinal As New List(Of String)
        ' Asks for the address of the clicked store; an unknown name gives an empty list and
        ' nothing opens.
        stringFinal = doReturnHeadOffice(headOfficeID, 0, e.ClickedItem.Text)
        If stringFinal.Count > 0 Then
            lblHeadOffice.Text = ""
            frmHeadOffice.storeIP = stringFinal.Item(0)
            ' An address containing a dot gets the fixed port 43279 and is cut at its first comma,
            ' so "x.y,z" becomes "x.y"; an address with no dot keeps its full text and gets port
            ' 0.
            If stringFinal.Item(0).ToString.Contains(".") Then
                If stringFinal.Item(0).ToString.Contains(",") Then
                    frmHeadOffice.storeIP = stringFinal.Item(0).Substring(0, stringFinal.Item(0).IndexOf(","))
                    frmHeadOffice.storePortNumber = 43279
                Else
                    frmHeadOffice.storePortNumber = 43279
                End If
            Else
                frmHeadOffice.storePortNumber = 0
            End If
            frmHeadOffice.storeName = e.ClickedItem.Text
            JALRATIX.frmHeadOffice.MdiParent = JALRATIX.frmBack
            JALRATIX.frmHeadOffice.Show()
        End If
    End Sub

    ''' <summary>
    ''' With ipOrName 1, returns the store names for the head office ID. Otherwise it returns a
    ''' one-item list with the address of the store whose name matches storeName, or an empty list.
    ''' Any ID other than the two listed here and 0 gives an empty list.
    ''' </summary>
    Public Function doReturnHeadOffice(ByVal index As Integer, ByVal ipOrName As Integer, ByVal storeName As String) As List(Of String)
        Dim stringFinal As New List(Of String)
        If index = 159332 Then
            If ipOrName = 1 Then
                stringFinal.Add("Harbour Kitchen")
                stringFinal.Add("Northside Espresso")
                stringFinal.Add("Lantern Bistro")
            Else
                If storeName = "Northside Espresso" Then
                    stringFinal.Add("203.0.113.10")
                ElseIf storeName = "Harbour Kitchen" Then
                    stringFinal.Add("203.0.113.11")
                ElseIf storeName = "Lantern Bistro" Then
                    stringFinal.Add("203.0.113.12")
                End If
            End If
        ElseIf index = 95423 Then
            If ipOrName = 1 Then
                stringFinal.Add("Riverbend Diner")
                stringFinal.Add("Maple Corner")
                stringFinal.Add("Copper Pot")
                stringFinal.Add("Seaview Grill East")
                stringFinal.Add("Seaview Grill West")
                stringFinal.Add("Green Fig")
                stringFinal.Add("Blue Door Bakery")
                stringFinal.Add("Parkside Eatery")
            Else
                If storeName = "Riverbend Diner" Then
                    stringFinal.Add("203.0.113.20")
                ElseIf storeName = "Maple Corner" Then
                    stringFinal.Add("203.0.113.21")
                ElseIf storeName = "Copper Pot" Then
                    stringFinal.Add("203.0.113.22")
                ElseIf storeName = "Seaview Grill East" Then
                    stringFinal.Add("203.0.113.23")
                ElseIf storeName = "Seaview Grill West" Then
                    stringFinal.Add("203.0.113.24")
                ElseIf storeName = "Green Fig" Then
                    stringFinal.Add("203.0.113.25")
                ElseIf storeName = "Blue Door Bakery" Then
                    stringFinal.Add("203.0.113.26")
                ElseIf storeName = "Parkside Eatery" Then
                    stringFinal.Add("203.0.113.27")
                End If
            End If
        ElseIf index = 0 Then
            If ipOrName = 1 Then
                stringFinal.Add(Common.Constants.invoiceDTO.t_businessNameProperty)
            Else
                If storeName = Common.Constants.invoiceDTO.t_businessNameProperty Then
                    stringFinal.Add(Common.Constants.serverIP)
                End If
            End If
        End If
        Return stringFinal
    End Function

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the reports app's store page in the browser; LinkLabel3 opens the same page.
        Common.mainFunctions.openWebPage("https://itunes.apple.com/ca/app/elrodex-pos-reports/idYOUR_IOS_APP_ID")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Opens the Android store page of the reports app.
        Common.mainFunctions.openWebPage("https://play.google.com/store/apps/details?id=YOUR_ANDROID_APP_ID")
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Common.mainFunctions.openWebPage("https://itunes.apple.com/ca/app/elrodex-pos-reports/idYOUR_IOS_APP_ID")
    End Sub
End Class
