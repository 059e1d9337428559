Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports JALRATIX.Common

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 0 until checkAllOK has run once; it then stays 1.
    ''' </summary>
    Dim firstLoad As Integer = 0
    ''' <summary>
    ''' 1 disables the payment buttons in checkAllOK.
    ''' </summary>
    Dim isExpired As Integer = 0
    ''' <summary>
    ''' Where showNumpad puts the logo panel (Panel1_Login_New); mainLoad works it out from the screen.
    ''' </summary>
    Dim loginNewX, loginNewY As Integer
    ''' <summary>
    ''' 1 while openMeLogin reopens a table for payment, so that paying does not ask for a login again.
    ''' </summary>
    Dim dontAskForLoginAgain As Integer = 0
    ''' <summary>
    ''' Which customize field the shared keyboard types into ("1" price, "2" product name).
    ''' </summary>
    Dim str As String = ""
    Dim onlineDAO As New DAO.OnlineOrdering.onlineOrderingDAOImpl

    ''' <summary>
    ''' Digits typed on the first login keypad (xPanel_LoginFirst) and their value.
    ''' </summary>
    Dim theLabel_Login_New As String = ""
    Dim AmountEntered_Login_New As Integer = 0
    ''' <summary>
    ''' Digits typed on the login panel that showLogin opens (xPanel_Login) and their value.
    ''' </summary>
    Dim theLabel_login As String = ""
    Dim AmountEntered_login As Integer = 0

#Region "Start-up"

    ''' <summary>
    ''' Reads where the database is (App.config) and whether this till is a client of another
    ''' till (serverIP in the settings key that frmInstall writes).
    ''' </summary>
    Public Sub checkClientOrServer()
        Constants.dbConnectionString = System.Configuration.ConfigurationManager.AppSettings("dbConnectionString")

        Dim theServerIP As Object = Nothing
        Dim theReportPassword As Object = Nothing
        Try
            Dim regKey As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\POS Inc.", False)
            theServerIP = regKey.GetValue("serverIP")
            theReportPassword = regKey.GetValue("report")
            regKey.Close()
        Catch ex As Exception
        End Try

        If theServerIP Is Nothing Then
            Constants.serverIP = ""
        Else
            Constants.serverIP = theServerIP.ToString.Trim
        End If
        If theReportPassword IsNot Nothing Then
            Constants.reportPassword = theReportPassword.ToString
        End If

        ' A till that names a server is a client of that server.
        If Constants.serverIP <> "" Then
            Constants.isServer = 1
        Else
            Constants.isServer = 0
        End If
    End Sub

    ''' <summary>
    ''' activateSoftware records an activation by setting exe_path to "wilpldb.dll" in the settings
    ''' key (the install writes "wilplda.dll"). Without it this is the free version: isTrial is 1
    ''' and the trial notice is shown.
    ''' </summary>
    Public Sub checkIfTrial()
        Dim exePath As Object = Nothing
        Try
            Dim regKey As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\POS Inc.", False)
            exePath = regKey.GetValue("exe_path")
            regKey.Close()
        Catch ex As Exception
        End Try

        If exePath IsNot Nothing AndAlso exePath.ToString = "wilpldb.dll" Then
            Constants.isTrial = 0
        Else
            Constants.isTrial = 1
            showInformation()
            xPanel_Trial.Location = New Point(147, 68)
            xPanel_Trial.BringToFront()
        End If
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        resizeForTablet(Screen.PrimaryScreen.Bounds.Width)

        ' The cart grid's column numbers (doOnlyOnceOnLoad, startNewOrder) count the barcode image
        ' as column 0. Mono makes no column for a Byte() property when it binds, so it is made here.
        dgCart.Columns.Add(New DataGridViewImageColumn With {.DataPropertyName = "BarcodeByteProperty", .Name = "BarcodeByteProperty"})

        ' In the free version the trial notice comes first; its "Okay, got it" button runs mainLoad.
        checkIfTrial()
        If Constants.isTrial = 0 Then
            mainLoad()
        End If
    End Sub

    ''' <summary>
    ''' Loads the settings, starts a new order and shows the login keypad.
    ''' </summary>
    Public Sub mainLoad()
        Dim isFirstLoad As Boolean = (firstLoad = 0)
        ' Options, invoice details, other settings and printer names, all into Common.Constants.
        Dim scDAO As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        scDAO.setAllSettings()
        ' The happy hours (a row a day), the scale setting and the page buttons' names, as Settings saves them.
        Constants.happyHour = scDAO.getHappyHour(0)
        Constants.isScaleEnabled = scDAO.getScaleSettings().Select(Function(s) s.isActiveProperty).FirstOrDefault()
        showPageNames()
        checkAllOK()

        Constants.screenSize = Screen.PrimaryScreen.Bounds.Width

        ' The logo panel (490 wide) and the keypad panel (539 x 590) sit side by side, 36 pixels
        ' apart, in the middle of the form; the logo panel is 25 pixels higher.
        loginFirstX = Math.Max(0, (Me.ClientSize.Width - 1065) \ 2) + 526
        loginFirstY = Math.Max(25, (Me.ClientSize.Height - 590) \ 2)
        loginNewX = loginFirstX - 526
        loginNewY = loginFirstY - 25
        PictureBox2_Login_New.BackgroundImage = My.Resources.elrodex

        ' Online orders (and app bookings) are there only when iTakeOut is set up for this shop.
        btnOrderOnline_Login_New.Visible = (checkIfiTakeOutEnabled() = 1)

        showNumpad()

        ' The cart grid gets its columns in startNewOrder (showNumpad), and doOnlyOnceOnLoad styles them.
        If isFirstLoad Then
            doOnlyOnceOnLoad()
        End If

        If Constants.iTakeOut > 0 And Not BackgroundWorker1.IsBusy Then
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Each pass of BackgroundWorker1 checks the app bookings; new ones are offered while the floor
    ''' map is up, then the next pass starts.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If areThereNewAppBookings = 1 And xPanel_Floor.Location = New Point(15, 20) And xPanel_Floor.Visible Then
            ' frmAppBookings puts the floor back at 15,20 when it closes.
            xPanel_Floor.Location = New Point(5000, 5000)
            frmAppBookings.ShowDialog()
        End If

        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        checkPrinterStatus()
    End Sub

#End Region

#Region "Navigation"

    ''' <summary>
    ''' Shows one of the program's dialogs with this form disabled behind it: 0 error, 1
    ''' information, 4 search, 10 sub-product, 13 gift vouchers, 14 tips, 18 calculator.
    ''' </summary>
    Public Sub hideThenShow(ByVal whichForm As Integer)
        Me.Enabled = False
        If whichForm = 0 Then
            frmError.ShowDialog()
        ElseIf whichForm = 1 Then
            frmInformation.ShowDialog()
        ElseIf whichForm = 4 Then
            frmSearch.ShowDialog()
        ElseIf whichForm = 10 Then
            frmSelectSubProduct.ShowDialog()
        ElseIf whichForm = 13 Then
            frmGiftVouchers.ShowDialog()
        ElseIf whichForm = 14 Then
            frmTips.ShowDialog()
        ElseIf whichForm = 18 Then
            frmCalculator.ShowDialog()
        End If
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Opens the login panel over the current screen. goBackAfterLogin says what to carry on with
    ''' once a staff member has logged in.
    ''' </summary>
    Public Sub showLogin()
        theLabel_login = ""
        AmountEntered_login = 0
        lblNumberEntered.Text = ""
        lblWrongPass.Visible = False
        xPanel_Login.Location = New Point(147, 68)
        xPanel_Login.BringToFront()
    End Sub

    ''' <summary>
    ''' Covers and hides the floor map and shows the ordering panel.
    ''' </summary>
    Public Sub showMainPanel()
        panelToHideFloor.Size = New Point(xPanel_Floor.Width, xPanel_Floor.Height)
        xPanel_Floor.Visible = False
        xPanel_Login.Location = New Point(5000, 5000)
        xPanel_TableOptions.Location = New Point(5000, 5000)

        xPanel_Main.Location = New Point(15, 20)
        xPanel_Main.Visible = True
        ' Shrinking the covering panel to zero size uncovers the main form.
        panelToHideMainForm.Size = New Point(0, 0)
    End Sub

    ''' <summary>
    ''' Puts the covers buttons of the tab panel back to their blue.
    ''' </summary>
    Public Sub resetTabBackground()
        btnCovers_1.BackColor = Color.FromArgb(0, 173, 238)
        btnCovers_2.BackColor = Color.FromArgb(0, 173, 238)
        btnCovers_3.BackColor = Color.FromArgb(0, 173, 238)
        btnCovers_4.BackColor = Color.FromArgb(0, 173, 238)
        btnCovers_5.BackColor = Color.FromArgb(0, 173, 238)
        btnCovers_6.BackColor = Color.FromArgb(0, 173, 238)
        btnCovers_7.BackColor = Color.FromArgb(0, 173, 238)
        btnCovers_8.BackColor = Color.FromArgb(0, 173, 238)
        btnCovers_9.BackColor = Color.FromArgb(0, 173, 238)
        btnCovers_10.BackColor = Color.FromArgb(0, 173, 238)
        btnCovers_11.BackColor = Color.FromArgb(0, 173, 238)
        btnCovers_12.BackColor = Color.FromArgb(0, 173, 238)
    End Sub

    ''' <summary>
    ''' Puts a product's picture on its button above the caption, scaled so that its longer side
    ''' fits the button height less 25 pixels for the text. Client tills show the sample picture.
    ''' </summary>
    Public Sub resizePictureMain(ByVal picturePath As String, ByVal btnPro As Button)
        Try
            Dim objBitmap1 As Bitmap
            If Common.Constants.isServer = 1 Or picturePath = "sampleProduct" Then
                objBitmap1 = My.Resources.sampleProduct
            Else
                objBitmap1 = New Bitmap(picturePath)
            End If

            Dim maxSide As Integer = btnPro.Height - 25
            Dim val As Single = 1
            If objBitmap1.Width > objBitmap1.Height Then
                If objBitmap1.Width > maxSide Then val = maxSide / objBitmap1.Width
            Else
                If objBitmap1.Height > maxSide Then val = maxSide / objBitmap1.Height
            End If
            Dim objBitmap As New Bitmap(Math.Max(1, CInt(objBitmap1.Width * val)), Math.Max(1, CInt(objBitmap1.Height * val)))
            Dim objScreen As Graphics = Graphics.FromImage(objBitmap)
            objScreen.DrawImage(objBitmap1, 0, 0, objBitmap.Width + 1, objBitmap.Height + 1)
            objScreen.Dispose()
            objBitmap1.Dispose()
            btnPro.Image = objBitmap
        Catch ex As Exception
            ' A missing or unreadable file shows the no-picture image.
            btnPro.Image = My.Resources.noPicture
        End Try
        btnPro.ImageAlign = ContentAlignment.TopCenter
    End Sub

    ''' <summary>
    ''' Backs up the restaurant database (frmBack's Backup menu) into the database server's backup
    ''' folder, one file per backup.
    ''' </summary>
    Public Sub backupDB()
        Dim dbName As String = New SqlConnectionStringBuilder(Constants.dbConnectionString).InitialCatalog
        Dim fileName As String = dbName & "_" & Now.ToString("yyyyMMdd_HHmmss") & ".bak"

        Dim DBConnection As New SqlConnection(Constants.dbConnectionString)
        Dim objCmd As New SqlCommand("BACKUP DATABASE @dbName TO DISK = @fileName", DBConnection)
        objCmd.Parameters.AddWithValue("@dbName", dbName)
        objCmd.Parameters.AddWithValue("@fileName", fileName)
        Try
            DBConnection.Open()
            objCmd.ExecuteNonQuery()
            frmInformation.lblInformation.Text = "The database has been backed up to " & fileName & "."
        Catch ex As Exception
            frmInformation.lblInformation.Text = "The backup did not work: " & ex.Message
        Finally
            DBConnection.Close()
        End Try
        frmInformation.ShowDialog()
    End Sub

#End Region

#Region "Login"

    ''' <summary>
    ''' Logs a staff member in: the title, the rights and the page their staff record says to open
    ''' the menu on.
    ''' </summary>
    Sub setLoggedInStaff(ByVal theDTO As DTO.Staff.staffDTO)
        theStaffID = theDTO.t_staffIDProperty
        theStaffName = theDTO.t_nameProperty
        ' restrictAccess sets Constants.isAdmin and the buttons the staff member's level allows.
        Dim theMainFunctions As mainFunctions = New mainFunctions
        theMainFunctions.restrictAccess(theDTO.t_adminProperty)
        Constants.isLoggedIn = 1
        showStaffDefaultPage()
    End Sub

    ''' <summary>
    ''' getStaffDefaultPage gives menu, category, position panel, second menu, second category,
    ''' from, second from, until, second until. The first menu and category are used from "from"
    ''' until "until", the second ones in the second hours; outside both the first ones are used.
    ''' </summary>
    Public Sub showStaffDefaultPage()
        Dim staffDAO As New DAO.Staff.staffDAOImpl
        Dim pageDefaults As List(Of Integer) = staffDAO.getStaffDefaultPage(theStaffID)
        If pageDefaults.Count < 9 Then
            Exit Sub
        End If

        Dim theMenu As Integer = pageDefaults(0)
        Dim theCategory As Integer = pageDefaults(1)
        If Not isHourBetween(Now.Hour, pageDefaults(5), pageDefaults(7)) And isHourBetween(Now.Hour, pageDefaults(6), pageDefaults(8)) Then
            theMenu = pageDefaults(3)
            theCategory = pageDefaults(4)
        End If
        If theMenu < 1 Or theMenu > 4 Then theMenu = 1
        If theCategory < 1 Or theCategory > 6 Then theCategory = 1

        ' "Enable Position Panel" opens the seat buttons straight away.
        btnEnablePositionPanel.Visible = (pageDefaults(2) <> 1)

        Dim leftCategories() As Button = {btn_left_cat_1, btn_left_cat_2, btn_left_cat_3, btn_left_cat_4}
        For i As Integer = 0 To 3
            leftCategories(i).BackColor = Color.FromArgb(64, 64, 64)
        Next
        If otherSettings.t_page_4Property.ToUpper = "TAKEOUT" Then
            btn_left_cat_4.BackColor = Color.Brown
        End If
        leftCategories(theMenu - 1).BackColor = Color.DimGray

        catPage = theMenu
        categoryClicked = theCategory
        productPage = 1
        populateAllProducts()
        showFirstNextPageButtons(0)

        Dim categories() As Button = {btn_cat_1, btn_cat_2, btn_cat_3, btn_cat_4, btn_cat_5, btn_cat_6}
        For i As Integer = 0 To 5
            categories(i).BackColor = Color.FromArgb(64, 64, 64)
        Next
        categories(theCategory - 1).BackColor = Color.DimGray
    End Sub

    ''' <summary>
    ''' Hours from the staff screen; an "until" at or before "from" runs past midnight (e.g. 18 to 2).
    ''' </summary>
    Function isHourBetween(ByVal theHour As Integer, ByVal fromHour As Integer, ByVal untilHour As Integer) As Boolean
        If untilHour > fromHour Then
            Return theHour >= fromHour And theHour < untilHour
        End If
        Return theHour >= fromHour Or theHour < untilHour
    End Function

    ''' <summary>
    ''' Shows one asterisk per digit typed.
    ''' </summary>
    Sub PopulateLabel_Login_New()
        lblNumberEntered_Login_New.Text = New String("*"c, theLabel_Login_New.Length)
    End Sub

    Private Sub btn_0_Login_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_0_Login_New.Click, btn_1_Login_New.Click, btn_2_Login_New.Click, btn_3_Login_New.Click, btn_4_Login_New.Click, btn_5_Login_New.Click, btn_6_Login_New.Click, btn_7_Login_New.Click, btn_8_Login_New.Click, btn_9_Login_New.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            lblWrongPass_Login_New.Visible = False
            lblClock_Login_New.Text = ""
            ' The key's caption is the digit. Leading zeros are lost in the value, so "007" is 7.
            theLabel_Login_New += CType(sender, Button).Text
            ' A digit that would take the value above 2147483647 is dropped.
            Dim theValue As Integer
            If Integer.TryParse(theLabel_Login_New, theValue) Then
                AmountEntered_Login_New = theValue
            Else
                theLabel_Login_New = theLabel_Login_New.Substring(0, theLabel_Login_New.Length - 1)
            End If
            PopulateLabel_Login_New()
        End If
    End Sub

    Private Sub btnClear_Login_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear_Login_New.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            lblWrongPass_Login_New.Visible = False
            lblClock_Login_New.Text = ""
            theLabel_Login_New = ""
            AmountEntered_Login_New = 0
            PopulateLabel_Login_New()
        End If
    End Sub

    Private Sub btnLogin_Login_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin_Login_New.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            doLogin_Login_New(AmountEntered_Login_New)
        End If
    End Sub

    ''' <summary>
    ''' A staff PIN logs in and opens the floor map (or, outside the front office, back office or
    ''' the keypad again); a wrong PIN shows "Incorrect Password.". An empty entry is PIN 0.
    ''' </summary>
    Public Sub doLogin_Login_New(ByVal theID As Integer)
        lblNumberEntered_Login_New.Text = ""
        lblWrongPass_Login_New.Visible = False
        lblClock_Login_New.Text = ""
        theLabel_Login_New = ""
        AmountEntered_Login_New = 0

        Dim theDAO As New DAO.Staff.staffDAOImpl
        Dim theDTO As DTO.Staff.staffDTO = theDAO.staffLogin(theID)

        If theDTO.t_staffIDProperty > 0 Then
            setLoggedInStaff(theDTO)
            xPanel_LoginFirst.Location = New Point(5000, 5000)
            Panel1_Login_New.Location = New Point(5000, 5000)
            showFloorMap()
        Else
            lblWrongPass_Login_New.Visible = True
        End If
    End Sub

    Private Sub btnClockIn_Login_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClockIn_Login_New.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            doClock_Login_New(AmountEntered_Login_New, 1)
        End If
    End Sub

    Private Sub btnClockOut_Login_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClockOut_Login_New.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            doClock_Login_New(AmountEntered_Login_New, 2)
        End If
    End Sub

    ''' <summary>
    ''' Clocks the staff member whose PIN was typed in (inOut 1) or out (inOut 2) and says so under
    ''' the keypad. Nobody stays logged in.
    ''' </summary>
    Public Sub doClock_Login_New(ByVal theID As Integer, ByVal inOut As Integer)
        lblNumberEntered_Login_New.Text = ""
        lblWrongPass_Login_New.Visible = False
        lblClock_Login_New.Text = ""
        theLabel_Login_New = ""
        AmountEntered_Login_New = 0

        Dim theDAO As New DAO.Staff.staffDAOImpl
        Dim theDTO As DTO.Staff.staffDTO = theDAO.staffLogin(theID)
        If theDTO.t_staffIDProperty <= 0 Then
            lblWrongPass_Login_New.Visible = True
            Exit Sub
        End If

        ' ClockIn and ClockOut record the staff member held in theStaffID and theStaffName.
        theStaffID = theDTO.t_staffIDProperty
        theStaffName = theDTO.t_nameProperty
        Dim theName As String = StrConv(theDTO.t_nameProperty, vbProperCase)
        Dim lastClock As Integer = theDAO.checkClock(theStaffID)

        If inOut = 1 Then
            If lastClock = 1 Then
                lblClock_Login_New.Text = theName & " is already clocked in."
            ElseIf theDAO.ClockIn() > 0 Then
                lblClock_Login_New.Text = theName & " clocked in at " & Now.ToString("hh:mm tt") & "."
            End If
        Else
            If lastClock <> 1 Then
                lblClock_Login_New.Text = theName & " is not clocked in."
            ElseIf theDAO.ClockOut() > 0 Then
                lblClock_Login_New.Text = theName & " clocked out at " & Now.ToString("hh:mm tt") & "."
            End If
        End If

        theStaffID = 0
        theStaffName = ""
    End Sub

    ''' <summary>
    ''' Opens the online orders panel.
    ''' </summary>
    Private Sub btnOrderOnline_Login_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrderOnline_Login_New.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            doLoadOnlineOrdering()
            xPanel_OnlineLogs.BringToFront()
            xPanel_PayiTakeOut.BringToFront()
            xPanel_Change.BringToFront()
        End If
    End Sub

    Sub PopulateLabel_login()
        lblNumberEntered.Text = New String("*"c, theLabel_login.Length)
    End Sub

    Private Sub btn_0_login_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_0_login.Click, btn_1_login.Click, btn_2_login.Click, btn_3_login.Click, btn_4_login.Click, btn_5_login.Click, btn_6_login.Click, btn_7_login.Click, btn_8_login.Click, btn_9_login.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ' The Clear button blanks the label, which starts a new entry.
            If lblNumberEntered.Text = "" Then theLabel_login = ""
            lblWrongPass.Visible = False
            theLabel_login += CType(sender, Button).Text
            ' A digit that would take the value above 2147483647 is dropped.
            Dim theValue As Integer
            If Integer.TryParse(theLabel_login, theValue) Then
                AmountEntered_login = theValue
            Else
                theLabel_login = theLabel_login.Substring(0, theLabel_login.Length - 1)
            End If
            PopulateLabel_login()
        End If
    End Sub

    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            If lblNumberEntered.Text = "" Then theLabel_login = "" : AmountEntered_login = 0
            doLogin(AmountEntered_login)
        End If
    End Sub

    ''' <summary>
    ''' Logs in from the panel showLogin opened and carries on with what asked for the login
    ''' (goBackAfterLogin): 1 seat a table, 2 new takeaway, 9 tips, 10 table discount, 11 covers,
    ''' 12 order for a table, 13 change a table item, 14 merge a table, 15 open a tab.
    ''' </summary>
    Public Sub doLogin(ByVal theID As Integer)
        lblNumberEntered.Text = ""
        lblWrongPass.Visible = False
        theLabel_login = ""
        AmountEntered_login = 0

        Dim theDAO As New DAO.Staff.staffDAOImpl
        Dim theDTO As DTO.Staff.staffDTO = theDAO.staffLogin(theID)
        If theDTO.t_staffIDProperty <= 0 Then
            lblWrongPass.Visible = True
            Exit Sub
        End If

        setLoggedInStaff(theDTO)
        xPanel_Login.Location = New Point(5000, 5000)

        Dim goBackTo As Integer = goBackAfterLogin
        goBackAfterLogin = 0
        If goBackTo = 1 Then
            showCovers()
        ElseIf goBackTo = 2 Then
            btnGetTakeaway_Click(btnGetTakeaway, EventArgs.Empty)
        ElseIf goBackTo = 9 Then
            btnTableAddTips_Click(btnAddTips, EventArgs.Empty)
        ElseIf goBackTo = 10 Then
            btnDiscountOrder_Click(btnDiscountOrder, EventArgs.Empty)
        ElseIf goBackTo = 11 Then
            btnCovers_Click(btnCovers, EventArgs.Empty)
        ElseIf goBackTo = 12 Then
            btnAddToTable_Click(btnAddToTable, EventArgs.Empty)
        ElseIf goBackTo = 13 Then
            dgTableCart_DoubleClick(dgTableCart, EventArgs.Empty)
        ElseIf goBackTo = 14 Then
            btnMerge_Click(btnMerge, EventArgs.Empty)
        ElseIf goBackTo = 15 Then
            showTap()
        End If
    End Sub

    ''' <summary>
    ''' Closes the login panel and goes back to the floor map.
    ''' </summary>
    Private Sub btnCancel_Login_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel_Login.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            goBackAfterLogin = 0
            xPanel_Login.Location = New Point(5000, 5000)
            doLoadFloorMap()
        End If
    End Sub

#End Region

#Region "Buttons"

    ''' <summary>
    ''' Exit POS.
    ''' </summary>
    Private Sub btnEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnd.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            End
        End If
    End Sub

    ''' <summary>
    ''' Opens the POS options for administrators (the back office, which also opens them, takes only
    ''' administrators, see frmBackLogin).
    ''' </summary>
    Private Sub btnPOSSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPOSSettings.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        ElseIf Constants.isAdmin <> 1 Then
            frmInformation.lblInformation.Text = "Only Administrators can change the POS settings!"
            hideThenShow(1)
        Else
            Me.Enabled = False
            frmOptions.ShowDialog()
            Me.Enabled = True
        End If
    End Sub

    Private Sub btnUpdatePOSFront_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdatePOSFront.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            checkForUpdates()
        End If
    End Sub

    ''' <summary>
    ''' Opens the support contact page.
    ''' </summary>
    Private Sub btnHelp2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            Common.mainFunctions.openWebPage("https://support.example/contact/")
        End If
    End Sub

    ''' <summary>
    ''' The waiter app's store pages: iPad and iPhone (LinkLabel2, LinkLabel4) and Android (LinkLabel3).
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked, LinkLabel4.LinkClicked
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            Common.mainFunctions.openWebPage("https://itunes.apple.com/app/idYOUR_WAITER_IOS_APP_ID")
        End If
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            Common.mainFunctions.openWebPage("https://play.google.com/store/apps/details?id=YOUR_WAITER_ANDROID_APP_ID")
        End If
    End Sub

#End Region

End Class
