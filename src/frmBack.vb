Imports System
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports JALRATIX.DTO.Ingredients
Imports JALRATIX.DAO.Ingredients
Imports JALRATIX.DTO.Staff
Imports JALRATIX.DAO.Staff
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports System.Management

''' <summary>
''' MDI parent form for the back office. Its menu handlers open child forms and dialogs, and it
''' carries its own update path: an FTP download of a version file, a version comparison, then
''' launching an updater program.
''' </summary>
Public Class frmBack
    ''' <summary>
    ''' Chosen by the two update menu handlers just before they call checkForUpdates: 0 runs the
    ''' version check, 1 runs the emergency updater without any check. F12 reuses whatever value was
    ''' last set, and the field starts at 0.
    ''' </summary>
    Dim whatToUpdate As Integer
    ''' <summary>
    ''' Holds the FTP control connection after a login. FTPDownLoad calls ftpLogin first and then
    ''' keeps writing commands to ResponseStream, so that stream must stay open for the whole
    ''' download.
    ''' </summary>
    Public Class ftpCreate
        Private ftpTcpClient As TcpClient
        Public ResponseStream As NetworkStream
        Public ReturnNameMessage As String
        Public ReturnPwdMessage As String
        ''' <summary>
        ''' Connects to hostname on the port read from the "updatePort" app setting. It sends USER
        ''' and then PASS, and after each command it does one Read for the reply. On a
        ''' SocketException only ReturnPwdMessage is set, and ResponseStream stays Nothing if the
        ''' connection itself failed.
        ''' </summary>
        Public Sub ftpLogin(ByVal strName As String, ByVal strPWD As String, ByVal hostname As String)
            Try
                ' Declares variables. '
                Dim port As Integer
                ' The same buffer is reused to send each command and to receive each reply.
                Dim sendBuffer() As Byte   '数据发送缓冲区'
                Dim strCommand As String   '命令字符串'
                ' Connect to the FTP Host Server. '
                Dim ftpTcpClient As TcpClient = New TcpClient(hostname, CInt(System.Configuration.ConfigurationManager.AppSettings("updatePort")))
                ' This is the control channel. All later commands and replies, including PASV,
                ' TYPE and RETR in FTPDownLoad, go over this stream.
                ResponseStream = ftpTcpClient.GetStream()
                ' The server sends an acknowledgement after a connection has been made. '
                ' but the acknowledgement is not handled in this sample '
                ' Deal with User First '
                strCommand = "USER " + strName + vbCrLf
                sendBuffer = System.Text.Encoding.ASCII.GetBytes(strCommand)
                ResponseStream.Write(sendBuffer, 0, sendBuffer.Length)
                ' Receive response from server.The response counts in bytes '
                ' if the high-order byte is a 3, the command was successful, '
                ' but if it is a 5, an error occurred '
                port = ftpTcpClient.ReceiveBufferSize
                ' ReceiveBufferSize was stored in port, and VB's ReDim takes an upper bound. A
                ' size of 8192 therefore gives 8193 bytes, and one Read fills only as much of that
                ' as has arrived.
                ReDim sendBuffer(port)
                ResponseStream.Read(sendBuffer, 0, port)
                ' strmessage This variable contains the return response in ASCII format. '
                Dim mssage As String = System.Text.Encoding.ASCII.GetString(sendBuffer) + "/ "
                ' The USER line as sent is kept together with the server's reply to it.
                ReturnNameMessage = strCommand + mssage
                'Dealing with Password '
                strCommand = "PASS " + strPWD + vbCrLf
                Array.Clear(sendBuffer, 0, sendBuffer.Length)
                sendBuffer = System.Text.Encoding.ASCII.GetBytes(strCommand)
                ResponseStream.Write(sendBuffer, 0, sendBuffer.Length)
                ' Receive response from server.The response counts in bytes '
                ' if the high-order byte is a 3, the command was successful, '
                ' but if it is a 5, an error occurred '
                port = ftpTcpClient.ReceiveBufferSize
                ' The buffer is sized again from the current ReceiveBufferSize, so the PASS reply
                ' gets a fresh, zero-filled buffer.
                ReDim sendBuffer(port)
                ResponseStream.Read(sendBuffer, 0, port)
                ' strmessage This variable contains the return response in ASCII format. '
                mssage = System.Text.Encoding.ASCII.GetString(sendBuffer) + "/ "
                ' This holds the PASS line as sent, then the reply, then a trailing CRLF.
                ReturnPwdMessage = strCommand + mssage + vbCrLf
            Catch e As SocketException
                ' ReturnNameMessage keeps whatever it held before, which may be Nothing if the
                ' failure came during the connection.
                ReturnPwdMessage = e.Message
            End Try
        End Sub
    End Class

    Sub FTPDownLoad(ByVal strFilePath As String, ByVal strFtpPath As String, ByRef pstrReturnMessage As String, ByVal username As String, ByVal password As String, ByVal hostname As String)
        Dim ftp As New ftpCreate
        Dim ByteRead As Long
        Dim Bytes As Byte()
        ftp.ftpLogin(username, password, hostname)
        ' FileMode.Create truncates any existing local file before the transfer begins, so a
        ' failed transfer can leave it empty or partial.
        Dim fsIn As New FileStream(strFilePath, FileMode.Create)
        Dim netStream As NetworkStream = ftp.ResponseStream 'Command Stream
        Dim strCommand As String = ""
        FTPCommands(netStream, "PASV", strCommand)
        'Set the Data Type (Ascii/Binary)
        FTPCommands(netStream, "TYPE I", strCommand)
        'Pass the FTPCommands message to the connection function
        Dim connection As NetworkStream = GetConnectTcpClient(strCommand)
        ' RETR has to be sent before reading from the data connection. The server only starts
        ' writing the file to it after this command.
        FTPCommands(netStream, "RETR " + strFtpPath, strCommand)
        ' Only the RETR reply is appended to the caller's message. The PASV and TYPE replies are
        ' not included.
        pstrReturnMessage = pstrReturnMessage + strCommand
        ' An upper bound of 1024 gives 1025 bytes, while each Read asks for at most 1024.
        ReDim Bytes(1024)

        ' Do...Loop While writes every chunk, including the final zero-length one, and stops once
        ' Read returns 0. That happens when the server closes the data connection.
        Do
            ByteRead = connection.Read(Bytes, 0, 1024)
            fsIn.Write(Bytes, 0, CInt(ByteRead))
        Loop While ByteRead > 0

        fsIn.Close()
        connection.Close()
    End Sub

    ''' <summary>
    ''' Parses the FTP passive-mode form "(h1,h2,h3,h4,p1,p2)" found after the first "(" in the
    ''' reply. The first four numbers become a dotted IP, the last two become the port, and the
    ''' function returns the stream of a new connection to that endpoint.
    ''' </summary>
    Private Function GetConnectTcpClient(ByVal respMessage As String) As NetworkStream
        'Obtain the number of the available port
        Dim ip As String = respMessage.Substring(respMessage.IndexOf("(")).Replace("(", "")
        Dim addressSpl() As String = ip.Split(",")
        ip = ""
        ' The first four comma-separated parts are joined with dots, which leaves one extra dot at
        ' the end.
        For j As Integer = 0 To 3
            ip = ip + addressSpl(j) + "."
        Next
        ' This drops the trailing dot that the loop added.
        Dim ipAddressText As String = ip.Substring(0, ip.Length - 1)
        ' The port is p1*256+p2. For parts 19 and 137, that is 19*256+137 = 5001. The last part
        ' still carries ")" and any text after it, so it is cut at ")" before parsing.
        Dim port As Integer = Integer.Parse(addressSpl(4)) * 256 + Integer.Parse(addressSpl(5).Substring(0, addressSpl(5).IndexOf(")")))
        Dim tc As New TcpClient()
        Dim d As New IPEndPoint(IPAddress.Parse(ipAddressText), port)
        tc.Connect(d)
        Return tc.GetStream()
    End Function
    ''' <summary>
    ''' Sends strCommand plus CRLF, then does a single Read of up to 360000 bytes for the reply. Any
    ''' exception is swallowed, and strMessage then keeps its previous value.
    ''' </summary>
    Private Function FTPCommands(ByVal ftpStream As NetworkStream, ByVal strCommand As String, ByRef strMessage As String) As Integer
        Dim Message As String
        Dim sendBuffer As Byte()
        Try
            sendBuffer = System.Text.Encoding.ASCII.GetBytes(strCommand + vbCrLf)
            ftpStream.Write(sendBuffer, 0, sendBuffer.Length)
            ' The upper bound 360000 gives 360001 bytes, all decoded below. Unfilled bytes show up
            ' as null characters in the message.
            ReDim sendBuffer(360000)
            ftpStream.Read(sendBuffer, 0, 360000)
            Message = System.Text.Encoding.ASCII.GetString(sendBuffer)
            strMessage = Message
        Catch ex As Exception
        End Try
    End Function

    Public Sub me_KeyPress _
   (ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
   Handles Me.KeyPress
        ' Chr(27) is Esc. Closing raises FormClosing, which cancels the close and shows the login
        ' form instead.
        If e.KeyChar = Chr(27) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    ' 1.1.8 - Check for updates on keypress
    Private Sub frmMain_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F12 runs the same check as the menu, with the current whatToUpdate value.
        If e.KeyCode = System.Windows.Forms.Keys.F12 Then
            checkForUpdates()
        End If
    End Sub
    ''' <summary>
    ''' Every close request is cancelled, including Esc and the Exit menu. The login form is shown
    ''' as an MDI child of this form, so this form stays alive behind it.
    ''' </summary>
    Private Sub frmBack_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmBackLogin.MdiParent = Me
        frmBackLogin.Show()
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' A failure loading the icon is ignored so the dashboard still opens as the first MDI child.
    ''' </summary>
    Private Sub frmBack_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        Try
            Dim mainF As New Common.mainFunctions
            Me.Icon = mainF.doReturnIconForBackOffice
        Catch ex As Exception
        End Try
        frmDashboard.MdiParent = Me
        frmDashboard.Show()


    End Sub

    Private Sub UpdatePOSToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UpdatePOSToolStripMenuItem.Click
        ' returnClick is preset to 2 so that only an explicit Yes, which sets 1, starts the
        ' update. Any other way of closing the dialog leaves 2.
        frmQuestion.returnClick = 2
        frmQuestion.lblQuestion.Text = "ELRODEX POS Back Office will check for new updates." + vbNewLine + _
                                       "Click Yes to confirm then wait a few minutes."
        frmQuestion.ShowDialog()
        If frmQuestion.returnClick = 1 Then
            whatToUpdate = 0
            checkForUpdates()
        End If
    End Sub

    Private Sub EmergencyUpdateToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EmergencyUpdateToolStripMenuItem.Click
        ' This follows the same confirm pattern, but it selects the emergency updater, which runs
        ' with no version check.
        frmQuestion.returnClick = 2
        frmQuestion.lblQuestion.Text = "If you're having problems with this version of ELRODEX Back Office, use this option to" + vbNewLine + _
                                       "install the latest - stable - version." + vbNewLine + _
                                       vbNewLine + _
                                       "Would you like to continue?"
        frmQuestion.ShowDialog()
        If frmQuestion.returnClick = 1 Then
            whatToUpdate = 1
            checkForUpdates()
        End If
    End Sub


    Private Sub BackupToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BackupToolStripMenuItem.Click
        frmMain.backupDB()
    End Sub

    Private Sub AddVoucherToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AddVoucherToolStripMenuItem.Click
        frmMaintainGiftVouchers.MdiParent = Me
        frmMaintainGiftVouchers.Show()
    End Sub

    Private Sub ModifyVoucherToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ModifyVoucherToolStripMenuItem.Click
        ' frmSearch is shown modally with the voucher flag set. A positive voucherID on the
        ' maintenance form afterwards is treated as a chosen record to edit.
        frmSearch.isVoucher = 1
        frmSearch.ShowDialog()
        If frmMaintainGiftVouchers.voucherID > 0 Then
            frmMaintainGiftVouchers.MdiParent = Me
            frmMaintainGiftVouchers.Show()
        End If
    End Sub

    Private Sub SendSMSToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SendSMSToolStripMenuItem.Click

        frmSMSPro.MdiParent = Me
        frmSMSPro.Show()
    End Sub

    Private Sub ExitEscToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitEscToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub AddToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AddToolStripMenuItem.Click
        frmMaintainStaff.MdiParent = Me
        frmMaintainStaff.Show()
    End Sub

    Private Sub ModifyToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ModifyToolStripMenuItem.Click
        ' Same pattern as vouchers: a positive staffID after the search means a staff member was
        ' picked.
        frmSearch.isStaff = 1
        frmSearch.ShowDialog()
        If frmMaintainStaff.staffID > 0 Then
            frmMaintainStaff.MdiParent = Me
            frmMaintainStaff.Show()
        End If
    End Sub

    Private Sub AdjustClockInToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AdjustClockInToolStripMenuItem.Click
        Dim staffDAO As New staffDAOImpl
        Dim allStaff As New List(Of staffDTO)
        ' The list of clocked-in staff decides the path. With an empty list only an information
        ' dialog is shown. Otherwise both the clocked-in and clocked-out lists are handed to
        ' frmAdjustClockIn before it is shown.
        allStaff = staffDAO.getAllClockedIn
        If allStaff.Count = 0 Then
            frmInformation.lblInformation.Text = "No staff has clocked in yet!"
            frmInformation.ShowDialog()
        Else
            Dim allStaffOut As New List(Of staffDTO)
            allStaffOut = staffDAO.getAllClockedOut
            frmAdjustClockIn.MdiParent = Me
            frmAdjustClockIn.allStaff = allStaff
            frmAdjustClockIn.allStaffOut = allStaffOut
            frmAdjustClockIn.Show()
        End If


    End Sub

    Private Sub ExportClockInToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExportClockInToolStripMenuItem.Click
        frmStaffClockReport.MdiParent = Me
        frmStaffClockReport.Show()
    End Sub

    Private Sub RosterToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RosterToolStripMenuItem.Click
        frmRoster.ShowDialog()
    End Sub

    Private Sub AddToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles AddToolStripMenuItem1.Click
        frmMaintainCustomers.MdiParent = Me
        frmMaintainCustomers.Show()
    End Sub

    Private Sub ModifyToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ModifyToolStripMenuItem1.Click
        ' A positive customerID after the search dialog means a customer was picked for editing.
        frmSearch.isCustomer = 1
        frmSearch.ShowDialog()
        If frmMaintainCustomers.customerID > 0 Then
            frmMaintainCustomers.MdiParent = Me
            frmMaintainCustomers.Show()
        End If
    End Sub

    Private Sub AddToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles AddToolStripMenuItem2.Click
        frmMaintainProduts.MdiParent = Me
        frmMaintainProduts.Show()
    End Sub

    Private Sub ModifyToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles ModifyToolStripMenuItem2.Click
        ' After a product is picked, its values are copied from Common.duplicateProducts into the
        ' form's controls.
        frmSearch.isProduct = 1
        frmSearch.ShowDialog()
        If frmMaintainProduts.ProductID > 0 Then
            Try

                frmMaintainProduts.t_product.Text = Common.duplicateProducts.t_product
                frmMaintainProduts.t_line1.Text = Common.duplicateProducts.t_line1
                frmMaintainProduts.t_line2.Text = Common.duplicateProducts.t_line2
                frmMaintainProduts.t_category.Text = Common.duplicateProducts.t_category
                frmMaintainProduts.t_location.Text = Common.duplicateProducts.t_location
                frmMaintainProduts.t_stock.Text = Common.duplicateProducts.t_stock
                frmMaintainProduts.t_notify.Text = Common.duplicateProducts.t_notify
                ' Each integer flag maps to a checkbox: 1 checks it, and any other value unchecks
                ' it.
                If Common.duplicateProducts.t_ignoreStock = 1 Then
                    frmMaintainProduts.t_ignoreStock.Checked = True
                Else
                    frmMaintainProduts.t_ignoreStock.Checked = False
                End If
                If Common.duplicateProducts.chkPrinter = 1 Then
                    frmMaintainProduts.chkPrinter.Checked = True
                Else
                    frmMaintainProduts.chkPrinter.Checked = False
                End If
                If Common.duplicateProducts.chkBarPrinter = 1 Then
                    frmMaintainProduts.chkBarPrinter.Checked = True
                Else
                    frmMaintainProduts.chkBarPrinter.Checked = False
                End If
                If Common.duplicateProducts.chkPizzaPrinter = 1 Then
                    frmMaintainProduts.chkPizzaPrinter.Checked = True
                Else
                    frmMaintainProduts.chkPizzaPrinter.Checked = False
                End If

                frmMaintainProduts.t_Tax_c.Text = Common.duplicateProducts.t_Tax_c
                frmMaintainProduts.t_ExTax_c.Text = Common.duplicateProducts.t_ExTax_c
                frmMaintainProduts.t_IncTax_c.Text = Common.duplicateProducts.t_IncTax_c
                frmMaintainProduts.t_Tax_s.Text = Common.duplicateProducts.t_Tax_s
                frmMaintainProduts.t_ExTax_s.Text = Common.duplicateProducts.t_ExTax_s
                frmMaintainProduts.t_IncTax_s.Text = Common.duplicateProducts.t_IncTax_s

            Catch ex As Exception
            End Try
            ' The form is shown even if copying the fields threw part way, so some controls may
            ' keep earlier values.
            frmMaintainProduts.MdiParent = Me
            frmMaintainProduts.Show()
        End If
    End Sub

    Private Sub IngrredientToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IngrredientToolStripMenuItem.Click
        frmIngredientMain.ShowDialog()
    End Sub

    Private Sub SetupHomepageToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SetupHomepageToolStripMenuItem.Click
        frmQuickSetup.MdiParent = Me
        frmQuickSetup.returnLocation = 0
        frmQuickSetup.Show()
    End Sub

    Private Sub PopupsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PopupsToolStripMenuItem.Click
        frmMaintainPopups.MdiParent = Me
        frmMaintainPopups.Show()
    End Sub

    Private Sub SimplePopupToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SimplePopupToolStripMenuItem.Click
        frmSimplePopup.MdiParent = Me
        frmSimplePopup.Show()
    End Sub

    Private Sub ModifiersToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ModifiersToolStripMenuItem.Click
        frmManageAppends.MdiParent = Me
        frmManageAppends.Show()
    End Sub

    Private Sub PromotionsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PromotionsToolStripMenuItem.Click
        frmPromotions.MdiParent = Me
        frmPromotions.Show()
    End Sub

    Private Sub ViewOrderToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ViewOrderToolStripMenuItem.Click
        ' doDelete is cleared so the order search opens in view mode, even if a delete search left
        ' it set.
        frmSearch.doDelete = 0
        frmSearch.isOrder = 1
        frmSearch.ShowDialog()
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        frmSearch.doDelete = 1
        frmSearch.isOrder = 1
        frmSearch.ShowDialog()
        ' The delete flag is reset after the modal search closes, so later order searches from
        ' elsewhere do not delete.
        frmSearch.doDelete = 0

    End Sub

    Private Sub ReprintToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReprintToolStripMenuItem.Click
        frmSearch.reprintTable = 1
        frmSearch.ShowDialog()
    End Sub

    Private Sub ChefsReportToolStripMenuItem_Click_1(sender As System.Object, e As System.EventArgs) Handles ChefsReportToolStripMenuItem.Click

        Dim chefsReports As New List(Of chefReportDTO)
        Dim ingredientDAO As New ingredientDAOImpl
        ' The report is built for the current date and time, then handed to printController before
        ' it is shown.
        chefsReports = ingredientDAO.getChefsReport(Now)
        printController.chefsReport = chefsReports
        printController.formNumber = 16
        printController.ShowDialog()
    End Sub

    Private Sub ExportReportsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExportReportsToolStripMenuItem.Click
        frmReports.MdiParent = Me
        frmReports.Show()
    End Sub

    Private Sub StockToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles StockToolStripMenuItem.Click
        frmStockReport.MdiParent = Me
        frmStockReport.Show()
    End Sub


    Private Sub ReservationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReservationToolStripMenuItem.Click
        frmReservationReports.MdiParent = Me
        frmReservationReports.Show()
    End Sub

    Private Sub InvoiceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles InvoiceToolStripMenuItem.Click
        frmInvoice.MdiParent = Me
        frmInvoice.Show()
    End Sub

    Private Sub POSOptionsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles POSOptionsToolStripMenuItem.Click
        frmOptions.MdiParent = Me
        frmOptions.Show()
    End Sub

    Private Sub RenameTablesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RenameTablesToolStripMenuItem.Click
        frmRenameTables.MdiParent = Me
        frmRenameTables.Show()
    End Sub


    Private Sub FloorMapSetupToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FloorMapSetupToolStripMenuItem.Click

        frmFloorMap.MdiParent = Me
        frmFloorMap.Show()
    End Sub

    Private Sub DocketOffersToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DocketOffersToolStripMenuItem.Click
        frmDocketOffers.MdiParent = Me
        frmDocketOffers.Show()
    End Sub

    Private Sub OnlineReservationAppToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles OnlineReservationAppToolStripMenuItem1.Click
        frmOnlineBooking.ShowDialog()
    End Sub

    Private Sub ActivateToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ActivateToolStripMenuItem.Click
        frmActivate.dontEnd = 1
        frmActivate.ShowDialog()
    End Sub


    ''' <summary>
    ''' Trial installations are recognised by one fixed connection string and only get a message.
    ''' Otherwise the chosen updater is copied into UpdateTemp on the system drive and launched
    ''' elevated, and End terminates this program. Any exception is logged with an "X3 " prefix and
    ''' leaves the program running.
    ''' </summary>
    Public Sub checkForUpdates()
        If Common.Constants.dbConnectionString = "Data Source=203.0.113.10\SQLExpress,8888;Initial Catalog=simplypo_demo;Persist Security Info=True;User ID=demo_user;Password=YOUR_DB_PASSWORD" Then
            frmInformation.lblInformation.Text = "This option is not available to ""trial"" users."
            frmInformation.ShowDialog()
        Else
            Dim simplyTouchDAO As New simplyTouchDAOImpl
            Try
                If whatToUpdate = 1 Then
                    ' The drive letter is the text before ":" in the system folder path. For
                    ' example, "C:\Windows\system32" gives "C".
                    Dim startArray As String() = Split(Environment.GetFolderPath(Environment.SpecialFolder.System), ":")
                    Dim driveLetter = startArray(0)
                    ' The source is a relative path, so it resolves against the current directory.
                    ' True overwrites an earlier copy left in UpdateTemp.
                    File.Copy("updateJalraTixBack-emergency.exe", driveLetter + ":\JalraTix\UpdateTemp\updateJalraTixBack-emergency.exe", True)
                    ' If the elevation prompt is declined, Process.Start throws before End is
                    ' reached. The error is then logged and the program stays open.
                    runProcessWithElevatedPriv(driveLetter + ":\JalraTix\UpdateTemp\updateJalraTixBack-emergency.exe", "")
                    End
                Else
                    ' The argument 1 makes checkNewerFile show the text of any exception it
                    ' catches.
                    If checkNewerFile(1) = False Then
                        frmInformation.lblInformation.Text = "Elrodex POS Back Office is up to date!"
                        frmInformation.ShowDialog()
                    Else
                        Dim startArray As String() = Split(Environment.GetFolderPath(Environment.SpecialFolder.System), ":")
                        Dim driveLetter = startArray(0)
                        ' This mirrors the emergency branch, but it only runs when checkNewerFile
                        ' reports a difference.
                        File.Copy("updateJalraTixBack.exe", driveLetter + ":\JalraTix\UpdateTemp\updateJalraTixBack.exe", True)
                        runProcessWithElevatedPriv(driveLetter + ":\JalraTix\UpdateTemp\updateJalraTixBack.exe", "")
                        End
                    End If
                End If
            Catch ex As Exception
                simplyTouchDAO.insertError("X3 " + ex.Message)
            End Try
        End If

    End Sub

    Public Function checkNewerFile(ByVal doDisplayError As Integer) As Boolean
        Try
            ' Returns True when the installed version text differs from the downloaded one, or
            ' when any step throws. False means the two texts matched exactly.
            Dim startArray As String() = Split(Environment.GetFolderPath(Environment.SpecialFolder.System), ":")
            Dim driveLetter = startArray(0)
            ' UpdateTemp is created first because the download below writes its file there.
            If Not System.IO.Directory.Exists(driveLetter + ":\JalraTix\UpdateTemp") Then
                ' "/" so that the folder is the one the file calls below reach under Mono too.
                System.IO.Directory.CreateDirectory((driveLetter + ":\JalraTix\UpdateTemp").Replace("\", "/"))
            End If

            Dim pstrReturnMessage As String = ""
            Try
                ' A failed download is ignored. In that case a copy of the version file left in
                ' UpdateTemp by an earlier run is compared instead.
                FTPDownLoad(driveLetter + ":\JalraTix\UpdateTemp\versionHospitalityBack.txt", "versionHospitalityBack.txt", pstrReturnMessage, "YOUR_FTP_USER", "YOUR_FTP_PASSWORD", System.Configuration.ConfigurationManager.AppSettings("updateServer"))
            Catch ex As Exception
            End Try

            Dim thisVersion As String = ""
            Dim currentVersion As String = ""

            Try
                ' The installed version is looked for under Program Files first, then under
                ' Program Files (x86).
                thisVersion = File.ReadAllText(driveLetter + ":\Program Files\Elrodex POS Systems\Elrodex POS Back Office\.includes\versionHospitalityBack.txt")
            Catch ex As Exception
                Try
                    thisVersion = File.ReadAllText(driveLetter + ":\Program Files (x86)\Elrodex POS Systems\Elrodex POS Back Office\.includes\versionHospitalityBack.txt")
                Catch ex2 As Exception
                    ' When neither location exists, a fixed version string is assumed. Unless the
                    ' downloaded text equals it, the result is True and the update proceeds.
                    thisVersion = "1.121"
                    MsgBox("The version directory doesnt exist? We will try and update the software anyway.")
                End Try

            End Try

            ' If no downloaded copy exists, this throws and the outer catch returns True.
            currentVersion = File.ReadAllText(driveLetter + ":\JalraTix\UpdateTemp\versionHospitalityBack.txt")

            ' This is exact string equality, so a difference in trailing newline or whitespace
            ' alone counts as a newer version.
            If thisVersion = currentVersion Then
                Return False
            Else
                Return True
            End If

        Catch ex As Exception
            ' Only callers passing 1 see the message, but every caller still gets True.
            If doDisplayError = 1 Then
                MsgBox(ex.Message)
            End If
            Return True
        End Try
    End Function

    'check to see if a process is active.
    Function checkProcessIsActive(ByVal name As String) As Boolean
        Try
            ' Lists running processes through WMI and compares each Caption with name, ignoring
            ' case.
            Dim mgtClass As New System.Management.ManagementClass("Win32_process")
            For Each mgtObj As System.Management.ManagementObject In mgtClass.GetInstances
                Dim processName As String = mgtObj.GetPropertyValue("Caption").ToString.Trim
                ' Captions are compared whole. For example, "notepad.exe" matches "NOTEPAD.EXE"
                ' but not "notepad".
                If processName.ToUpper = name.ToUpper Then
                    Return True
                End If
            Next
            ' This is reached only when no process matched. After an exception, the function falls
            ' through and returns False, the Boolean default.
            Return False
        Catch ex As Exception

        End Try
    End Function

    'run a process with elevated perviliges.
    Function runProcessWithElevatedPriv(ByVal programName As String, ByVal parameters As String) As String

        'Creating the new process 
        Dim runningProcess As New ProcessStartInfo()
        'Setting the property for the new process
        runningProcess.UseShellExecute = True
        ' These settings build a ProcessStartInfo that launches programName through the shell with
        ' the "runas" verb. The Verb only takes effect because UseShellExecute is True.
        runningProcess.CreateNoWindow = True
        ' The working directory is the caller's current directory, not the folder of the launched
        ' program.
        runningProcess.WorkingDirectory = Environment.CurrentDirectory
        runningProcess.FileName = programName
        runningProcess.Arguments = parameters

        'Setting the elevated Operator
        runningProcess.Verb = "runas"

        'running the process
        Dim runningProcessExecution As Process = System.Diagnostics.Process.Start(runningProcess)

        ' The call does not wait for the started process, and the returned string is always empty.
        ' Start failures surface as exceptions to the caller instead.
        Dim errorMessage As String = ""

        Return errorMessage
    End Function

End Class
