' Downloads one file over FTP in passive binary mode and drives the touch-screen category and
' product button grid of the main sales form. The left tabs pick a page of six categories
' (catPage), the category buttons pick one of them (categoryClicked), and the page buttons move
' through pages of 35 products (productPage). These three form fields combine into a flat category
' index: page 1 adds 0, page 3 adds 12, page 4 adds 18, and any other page adds 6. The cache DAO
' uses that index to fill buttons and to resolve clicks. Every click handler first checks
' barcodeFlag and hands off to enterKeyPressed when it is 1. A product click resolves the product
' and then branches to misc entry, sub-product choice, a popup, scale weighing or a plain cart
' update.
Imports JALRATIX.Common
Imports JALRATIX.DTO.Sales
Imports JALRATIX.DAO.Cache
Imports JALRATIX.DTO.Cache
Imports JALRATIX.Common.Utils
Imports JALRATIX.DAO.Product
Imports JALRATIX.DTO.Product
Imports JALRATIX.Common.Constants
Imports JALRATIX.DAO.Quick

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Logs in, switches the control connection to binary, asks for passive mode, opens the data
    ''' connection from that reply, sends RETR, and then copies the data stream into the local file.
    ''' Only the RETR reply is appended to pstrReturnMessage, because the TYPE and PASV replies are
    ''' overwritten in strResponse. The local file is created before any transfer, so a failed
    ''' download leaves an empty or partial file at strFilePath.
    ''' </summary>
    Public Sub FTPDownLoad(ByVal strFilePath As String, ByVal strFtpPath As String, ByRef pstrReturnMessage As String, ByVal username As String, ByVal password As String, ByVal hostname As String)
        Dim ftpClient As New ftpCreate
        ftpClient.ftpLogin(username, password, hostname)
        ' FileMode.Create replaces any existing file of that name with an empty one.
        Dim objFile As New System.IO.FileStream(strFilePath, IO.FileMode.Create)

        Dim objFtpDataStream, ftpStreamCommand As System.Net.Sockets.NetworkStream
        Try
            ftpStreamCommand = ftpClient.ResponseStream
            Dim strResponse As String = ""
            FTPCommands(ftpStreamCommand, "TYPE I", strResponse)

            Dim intbytesReadCount As Long
            ' PASV must come before RETR: its reply carries the host and port that the data
            ' connection is opened to.
            FTPCommands(ftpStreamCommand, "PASV", strResponse)

            ' The data socket is connected before RETR is sent, so the server has a listener ready
            ' for the transfer.
            objFtpDataStream = GetConnectTcpClient(strResponse)

            ' The reply read here is whatever a single Read returns on the control stream after
            ' RETR.
            FTPCommands(ftpStreamCommand, "RETR " & strFtpPath, strResponse)

            pstrReturnMessage = pstrReturnMessage & strResponse

            ' Declared with upper bound 1024, so the array holds 1025 bytes; only the first 1024
            ' are filled per read.
            Dim objBytes(1024) As Byte
            Do
                ' Read returns 0 once the server closes the data connection at end of file, which
                ' ends the loop; writing 0 bytes on that last pass changes nothing.
                intbytesReadCount = objFtpDataStream.Read(objBytes, 0, 1024)
                objFile.Write(objBytes, 0, CInt(intbytesReadCount))
            Loop While intbytesReadCount > 0
            objFtpDataStream.Close()
        Finally
            ' The file and the control stream are closed on both success and exception, so the
            ' handle on the local file is released either way.
            objFile.Close()
            ' ftpStreamCommand is still Nothing if the exception happened before ResponseStream
            ' was read.
            If ftpStreamCommand IsNot Nothing Then ftpStreamCommand.Close()
        End Try
    End Sub


    Private Function GetConnectTcpClient(ByVal respMessage As String) As System.Net.Sockets.NetworkStream
        ' Keeps everything after the opening parenthesis, so the last field still carries ")" and
        ' any trailing text.
        Dim ipandPort As String = respMessage.Substring(respMessage.IndexOf("(")).Replace("(", "")
        Dim aryIpandPort() As String = ipandPort.Split(New Char() {","c})
        Dim dataPortEndPoint As System.Net.IPEndPoint
        Dim objFtpTcpClient As System.Net.Sockets.TcpClient
        ipandPort = ""
        ' The first four fields are joined with dots; the extra trailing dot is removed on the
        ' next step.
        For intStr As Integer = 0 To 3
            ipandPort = ipandPort & aryIpandPort(intStr) & "."
        Next
        ipandPort = ipandPort.Substring(0, ipandPort.Length - 1)
        ' The port is high byte times 256 plus low byte; the last field is cut at ")" so that
        ' Integer.Parse sees digits only.
        Dim dataPort As Integer = (Integer.Parse(aryIpandPort(4)) * 256) + Integer.Parse(aryIpandPort(5).Substring(0, aryIpandPort(5).IndexOf(")")))
        objFtpTcpClient = New System.Net.Sockets.TcpClient()
        dataPortEndPoint = New System.Net.IPEndPoint(System.Net.IPAddress.Parse(ipandPort), dataPort)
        objFtpTcpClient.Connect(dataPortEndPoint)
        ' Only the stream is handed back; the TcpClient object stays unreferenced by the caller.
        Return objFtpTcpClient.GetStream()
    End Function

    ''' <summary>
    ''' Any exception is passed on to the caller, and strMessage then keeps the value it had. The return value is
    ''' never set, so it is always 0.
    ''' </summary>
    Private Function FTPCommands(ByVal ftpStream As System.Net.Sockets.NetworkStream, ByVal strCommand As String, ByRef strMessage As String) As Integer
        Try
            ' FTP commands end with CR LF; ASCII encoding suits the plain command text sent here.
            Dim commandBytes As Byte() = System.Text.Encoding.ASCII.GetBytes(strCommand & vbCr & vbLf)
            ftpStream.Write(commandBytes, 0, commandBytes.Length)
            ' Upper bound 1000*360 gives 360001 bytes. One Read may return part of a reply or
            ' several replies, and the text is taken as it arrives.
            Dim rpbytes(1000 * 360) As Byte
            ' Read blocks until the server sends at least some bytes on the control connection.
            Dim intReadCount As Integer = ftpStream.Read(rpbytes, 0, 1000 * 360)

            ' Only the bytes actually read are decoded.
            strMessage = System.Text.Encoding.ASCII.GetString(rpbytes, 0, intReadCount)
        Catch ex As Exception
            ' A bare Throw rethrows the same exception with its original stack trace.
            Throw
        End Try
    End Function


    ''' <summary>
    ''' Selects category page 1 from the left tabs: highlights this tab, sets catPage, and delegates
    ''' to btn_cat_1_Click. That call sets productPage to 1 and redraws, so switching tabs always
    ''' lands on the first category of the new page.
    ''' </summary>
    Private Sub btn_left_cat_1_Click(sender As System.Object, e As System.EventArgs) Handles btn_left_cat_1.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            btn_left_cat_1.BackColor = Color.DimGray
            btn_left_cat_2.BackColor = Color.FromArgb(64, 64, 64)
            btn_left_cat_3.BackColor = Color.FromArgb(64, 64, 64)
            btn_left_cat_4.BackColor = Color.FromArgb(64, 64, 64)
            ' In takeout mode tab 4 stays brown when not selected. Its DimGray colour when
            ' selected is read again in btn_pro_1_Click to apply takeout prices, so this colour
            ' acts as state.
            If otherSettings.t_page_4Property.ToUpper = "TAKEOUT" Then
                btn_left_cat_4.BackColor = Color.Brown
            End If

            catPage = 1
            ' btn_cat_1_Click also sets categoryClicked to 1, so the first category of the page is
            ' selected whatever was chosen before.
            categoryClicked = 1

            btn_cat_1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Same as tab 1, but selects category page 2, which maps to flat category indexes 7 to 12.
    ''' </summary>
    Private Sub btn_left_cat_2_Click(sender As System.Object, e As System.EventArgs) Handles btn_left_cat_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            btn_left_cat_2.BackColor = Color.DimGray
            btn_left_cat_1.BackColor = Color.FromArgb(64, 64, 64)
            btn_left_cat_3.BackColor = Color.FromArgb(64, 64, 64)
            btn_left_cat_4.BackColor = Color.FromArgb(64, 64, 64)
            If otherSettings.t_page_4Property.ToUpper = "TAKEOUT" Then
                btn_left_cat_4.BackColor = Color.Brown
            End If

            catPage = 2
            categoryClicked = 1
            btn_cat_1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Same as tab 1, but selects category page 3, which maps to flat category indexes 13 to 18.
    ''' </summary>
    Private Sub btn_left_cat_3_Click(sender As System.Object, e As System.EventArgs) Handles btn_left_cat_3.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            btn_left_cat_3.BackColor = Color.DimGray
            btn_left_cat_2.BackColor = Color.FromArgb(64, 64, 64)
            btn_left_cat_1.BackColor = Color.FromArgb(64, 64, 64)
            btn_left_cat_4.BackColor = Color.FromArgb(64, 64, 64)
            If otherSettings.t_page_4Property.ToUpper = "TAKEOUT" Then
                btn_left_cat_4.BackColor = Color.Brown
            End If

            catPage = 3
            categoryClicked = 1
            btn_cat_1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Tab 4 needs no brown branch because it is the tab being selected. Its DimGray colour marks
    ''' takeout pricing in btn_pro_1_Click when t_page_4 is TAKEOUT.
    ''' </summary>
    Private Sub btn_left_cat_4_Click(sender As System.Object, e As System.EventArgs) Handles btn_left_cat_4.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            btn_left_cat_4.BackColor = Color.DimGray
            btn_left_cat_2.BackColor = Color.FromArgb(64, 64, 64)
            btn_left_cat_3.BackColor = Color.FromArgb(64, 64, 64)
            btn_left_cat_1.BackColor = Color.FromArgb(64, 64, 64)

            catPage = 4
            categoryClicked = 1

            btn_cat_1_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Redraws the six category buttons for catPage and up to 35 product buttons for productPage
    ''' and the clicked category, reading both lists from the cache DAO. Buttons past the end of a
    ''' list are not touched, so they keep whatever text and visibility they already had.
    ''' </summary>
    Public Sub populateAllProducts()
        Dim quickCategories As New List(Of quickCategoriesDTO)
        Dim quickProducts As New List(Of quickProductsDTO)
        Dim cache As New cacheDAOImpl
        Dim proDAO As New ProductDAOImpl

        ''''''GET CATEGORY LIST FROM CACHE
        quickCategories = cache.getQuickCategoriesCache(catPage)

        Dim btnCat As New Button
        ' Entries map by position to btn_cat_1 through btn_cat_6.
        For inc As Integer = 1 To quickCategories.Count
            If inc = 1 Then
                btnCat = btn_cat_1
            ElseIf inc = 2 Then
                btnCat = btn_cat_2
            ElseIf inc = 3 Then
                btnCat = btn_cat_3
            ElseIf inc = 4 Then
                btnCat = btn_cat_4
            ElseIf inc = 5 Then
                btnCat = btn_cat_5
            ElseIf inc = 6 Then
                btnCat = btn_cat_6
            End If

            btnCat.Text = quickCategories(inc - 1).categoryProperty

            ' A t_show value of 1 shows the button; any other value hides it.
            If quickCategories(inc - 1).t_showProperty = 1 Then
                btnCat.Visible = True
            Else
                btnCat.Visible = False
            End If


        Next

        ''''''GET PRODUCTS FROM CACHE
        Dim catClickedIndex As Integer = 0
        ' Flat category index, for example catPage 3 with categoryClicked 2 gives 14, and catPage
        ' 2 with categoryClicked 2 gives 8. The same mapping is repeated in
        ' showFirstNextPageButtons and btn_pro_1_Click, so the three must change together.
        If catPage = 1 Then
            catClickedIndex = categoryClicked
        ElseIf catPage = 3 Then
            catClickedIndex = categoryClicked + 12
        ElseIf catPage = 4 Then
            catClickedIndex = categoryClicked + 18
        Else
            catClickedIndex = categoryClicked + 6
        End If

        ' Products for the current page and flat category, mapped by position to btn_pro_1 through
        ' btn_pro_35.
        quickProducts = cache.getQuickProductsCache(productPage, catClickedIndex)
        Dim btnPro As New Button
        For inc As Integer = 1 To quickProducts.Count
            ' The new Button is replaced at once by the matching form button. If a list holds more
            ' than 35 entries, the Else branch leaves the loop.
            btnPro = New Button

            If inc = 1 Then
                btnPro = btn_pro_1
            ElseIf inc = 2 Then
                btnPro = btn_pro_2
            ElseIf inc = 3 Then
                btnPro = btn_pro_3
            ElseIf inc = 4 Then
                btnPro = btn_pro_4
            ElseIf inc = 5 Then
                btnPro = btn_pro_5
            ElseIf inc = 6 Then
                btnPro = btn_pro_6
            ElseIf inc = 7 Then
                btnPro = btn_pro_7
            ElseIf inc = 8 Then
                btnPro = btn_pro_8
            ElseIf inc = 9 Then
                btnPro = btn_pro_9
            ElseIf inc = 10 Then
                btnPro = btn_pro_10
            ElseIf inc = 11 Then
                btnPro = btn_pro_11
            ElseIf inc = 12 Then
                btnPro = btn_pro_12
            ElseIf inc = 13 Then
                btnPro = btn_pro_13
            ElseIf inc = 14 Then
                btnPro = btn_pro_14
            ElseIf inc = 15 Then
                btnPro = btn_pro_15
            ElseIf inc = 16 Then
                btnPro = btn_pro_16
            ElseIf inc = 17 Then
                btnPro = btn_pro_17
            ElseIf inc = 18 Then
                btnPro = btn_pro_18
            ElseIf inc = 19 Then
                btnPro = btn_pro_19
            ElseIf inc = 20 Then
                btnPro = btn_pro_20
            ElseIf inc = 21 Then
                btnPro = btn_pro_21
            ElseIf inc = 22 Then
                btnPro = btn_pro_22
            ElseIf inc = 23 Then
                btnPro = btn_pro_23
            ElseIf inc = 24 Then
                btnPro = btn_pro_24
            ElseIf inc = 25 Then
                btnPro = btn_pro_25
            ElseIf inc = 26 Then
                btnPro = btn_pro_26
            ElseIf inc = 27 Then
                btnPro = btn_pro_27
            ElseIf inc = 28 Then
                btnPro = btn_pro_28
            ElseIf inc = 29 Then
                btnPro = btn_pro_29
            ElseIf inc = 30 Then
                btnPro = btn_pro_30
            ElseIf inc = 31 Then
                btnPro = btn_pro_31
            ElseIf inc = 32 Then
                btnPro = btn_pro_32
            ElseIf inc = 33 Then
                btnPro = btn_pro_33
            ElseIf inc = 34 Then
                btnPro = btn_pro_34
            ElseIf inc = 35 Then
                btnPro = btn_pro_35
            Else
                Exit For
            End If

            btnPro.Text = quickProducts(inc - 1).descriptionProperty

            ' Buttons 1 to 5 keep their designer position, and each later row of five is placed 82
            ' pixels lower (81 plus 1). Example: button 17 is in the row of 16 to 20, so its Y is
            ' 130+81+81+2 = 294. Button 35 gets 130+405+5 = 540. X is never changed.
            Dim fromTop As Integer = 130

            If inc > 5 And inc < 11 Then
                btnPro.Location = New Point(btnPro.Location.X, fromTop)
            ElseIf inc > 10 And inc < 16 Then
                btnPro.Location = New Point(btnPro.Location.X, fromTop + 81 + 1)
            ElseIf inc > 15 And inc < 21 Then
                btnPro.Location = New Point(btnPro.Location.X, fromTop + 81 + 81 + 2)
            ElseIf inc > 20 And inc < 26 Then
                btnPro.Location = New Point(btnPro.Location.X, fromTop + 81 + 81 + 81 + 3)
            ElseIf inc > 25 And inc < 31 Then
                btnPro.Location = New Point(btnPro.Location.X, fromTop + 81 + 81 + 81 + 81 + 4)
            ElseIf inc > 30 And inc < 36 Then
                btnPro.Location = New Point(btnPro.Location.X, fromTop + 81 + 81 + 81 + 81 + 81 + 5)
            End If
            ''''if there is a picture and background image = black
            If quickProducts(inc - 1).pictureProperty <> "" _
                And quickProducts(inc - 1).pictureProperty <> "0" Then
                resizePictureMain(quickProducts(inc - 1).pictureProperty, btnPro)

                btnPro.BackColor = Color.FromArgb(64, 64, 64)
                btnPro.TextAlign = ContentAlignment.BottomCenter
            Else
                If btnPro.Image IsNot Nothing Then
                    btnPro.Image = Nothing
                    btnPro.TextAlign = ContentAlignment.MiddleCenter
                End If
            End If

            ' Visibility is written only when it differs from the wanted value.
            If quickProducts(inc - 1).t_showProperty = 1 Then
                If btnPro.Visible = False Then
                    btnPro.Visible = True
                End If
            Else
                If btnPro.Visible = True Then
                    btnPro.Visible = False
                End If
            End If

            ' The product colour is applied last, only when there is text, and it overrides the
            ' dark gray set for picture buttons.
            If btnPro.Text <> "" Then
                btnPro.BackColor = returnColor(quickProducts(inc - 1).colorProperty)
            End If

        Next
    End Sub
    ''' <summary>
    ''' Moves back one product page. Passing 1 skips the check for more products, and the page
    ''' buttons are updated before the grid is redrawn.
    ''' </summary>
    Private Sub btnFirstPage_Click(sender As System.Object, e As System.EventArgs) Handles btnFirstPage.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            productPage = productPage - 1

            showFirstNextPageButtons(1)
            populateAllProducts()
        End If
    End Sub

    ''' <summary>
    ''' Moves forward one product page. Passing 0 lets showFirstNextPageButtons hide Next when the
    ''' cache reports nothing beyond this page.
    ''' </summary>
    Private Sub btnNextPage_Click(sender As System.Object, e As System.EventArgs) Handles btnNextPage.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            productPage = productPage + 1

            showFirstNextPageButtons(0)
            populateAllProducts()
        End If
    End Sub

    ''' <summary>
    ''' Sets the page buttons from productPage. Page 1 shows only Next, pages 2 and 3 show both, and
    ''' any other value shows only Back. maxProductInd counts the products up to the end of the
    ''' current page (35, 70 or 105). The value 200 on the last branch disables the lookup. When
    ''' moving forward or freshly selecting (isBackClicked 0) with Next visible, Next is hidden if
    ''' checkAnyMoreProductsCache returns 0 for the flat category past maxProductInd.
    ''' </summary>
    Public Sub showFirstNextPageButtons(ByVal isBackClicked As Integer)
        Dim cache As New cacheDAOImpl

        Dim maxProductInd As Integer = 0

        ' Example: from page 1, Next makes productPage 2, both buttons show, maxProductInd is 70,
        ' and Next stays only if the cache reports more products past 70.
        If productPage = 1 Then
            If btnFirstPage.Visible Then
                btnFirstPage.Visible = False
            End If
            If btnNextPage.Visible = False Then
                btnNextPage.Visible = True
            End If

            maxProductInd = 35
        ElseIf productPage = 2 Then
            If btnFirstPage.Visible = False Then
                btnFirstPage.Visible = True
            End If
            If btnNextPage.Visible = False Then
                btnNextPage.Visible = True
            End If

            maxProductInd = 70
        ElseIf productPage = 3 Then
            If btnFirstPage.Visible = False Then
                btnFirstPage.Visible = True
            End If
            If btnNextPage.Visible = False Then
                btnNextPage.Visible = True
            End If

            maxProductInd = 105
        Else
            If btnFirstPage.Visible = False Then
                btnFirstPage.Visible = True
            End If
            If btnNextPage.Visible Then
                btnNextPage.Visible = False
            End If

            maxProductInd = 200
        End If

        ''''IF PASSED MAXIMUM NO. OF PRODUCTS THEN DISPLAY NEXT PAGE
        If btnNextPage.Visible And isBackClicked = 0 And maxProductInd < 200 Then
            Dim quickDAO As New quickDAOImpl

            Dim catClicked As Integer = 0
            ' Same flat category mapping as populateAllProducts.
            If catPage = 1 Then
                catClicked = categoryClicked
            ElseIf catPage = 3 Then
                catClicked = categoryClicked + 12
            ElseIf catPage = 4 Then
                catClicked = categoryClicked + 18
            Else
                catClicked = categoryClicked + 6
            End If

            If cache.checkAnyMoreProductsCache(catClicked, maxProductInd) = 0 Then
                If btnNextPage.Visible Then
                    btnNextPage.Visible = False
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' One handler for all 35 product buttons. It refuses additions once a payment is recorded,
    ''' finds the clicked button and its product ID, then picks one route: misc price entry,
    ''' sub-product choice, option popup, scale weighing, or a direct cart add.
    ''' </summary>
    Private Sub btn_pro_1_Click(sender As Object, e As EventArgs) Handles btn_pro_1.Click, btn_pro_2.Click, btn_pro_3.Click, btn_pro_4.Click, btn_pro_5.Click, _
                                                   btn_pro_6.Click, btn_pro_7.Click, btn_pro_8.Click, btn_pro_9.Click, btn_pro_10.Click, _
                                                   btn_pro_11.Click, btn_pro_12.Click, btn_pro_13.Click, btn_pro_14.Click, btn_pro_15.Click, _
                                                   btn_pro_16.Click, btn_pro_17.Click, btn_pro_18.Click, btn_pro_19.Click, btn_pro_20.Click, _
                                                   btn_pro_21.Click, btn_pro_22.Click, btn_pro_23.Click, btn_pro_24.Click, btn_pro_25.Click, _
                                                   btn_pro_26.Click, btn_pro_27.Click, btn_pro_28.Click, btn_pro_29.Click, btn_pro_30.Click, _
                                                   btn_pro_31.Click, btn_pro_32.Click, btn_pro_33.Click, btn_pro_34.Click, btn_pro_35.Click

        Dim simplyTouchDAO As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl

        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            ''''once payment is paid i've decided to disallow adding more products to the cart.
            ''''this value is initialized to blank after completing an order (take a look into function nextOrder()). 
            ''''so if this label.text is not blank, it means an order has already been paid for. in this case if run dry, user should press clear pay button first
            If lblAlreadyPaid.Text <> "" Then
                frmInformation.lblInformation.Text = "Once payment is added to the order, you can't " & vbNewLine _
                                                        & "add any more products." & vbNewLine & vbNewLine _
                                                        & "Tip: Click 'Clear Pay' to enable adding more products."
                hideThenShow(1)
            Else
                doNotShowPopupAgain = 0

                ''''find out which product was clicked
                If btn_pro_1.Focused = True Then
                    productClicked = 1
                ElseIf btn_pro_2.Focused = True Then
                    productClicked = 2
                ElseIf btn_pro_3.Focused = True Then
                    productClicked = 3
                ElseIf btn_pro_4.Focused = True Then
                    productClicked = 4
                ElseIf btn_pro_5.Focused = True Then
                    productClicked = 5
                ElseIf btn_pro_6.Focused = True Then
                    productClicked = 6
                ElseIf btn_pro_7.Focused = True Then
                    productClicked = 7
                ElseIf btn_pro_8.Focused = True Then
                    productClicked = 8
                ElseIf btn_pro_9.Focused = True Then
                    productClicked = 9
                ElseIf btn_pro_10.Focused = True Then
                    productClicked = 10
                ElseIf btn_pro_11.Focused = True Then
                    productClicked = 11
                ElseIf btn_pro_12.Focused = True Then
                    productClicked = 12
                ElseIf btn_pro_13.Focused = True Then
                    productClicked = 13
                ElseIf btn_pro_14.Focused = True Then
                    productClicked = 14
                ElseIf btn_pro_15.Focused = True Then
                    productClicked = 15
                ElseIf btn_pro_16.Focused = True Then
                    productClicked = 16
                ElseIf btn_pro_17.Focused = True Then
                    productClicked = 17
                ElseIf btn_pro_18.Focused = True Then
                    productClicked = 18
                ElseIf btn_pro_19.Focused = True Then
                    productClicked = 19
                ElseIf btn_pro_20.Focused = True Then
                    productClicked = 20
                ElseIf btn_pro_21.Focused = True Then
                    productClicked = 21
                ElseIf btn_pro_22.Focused = True Then
                    productClicked = 22
                ElseIf btn_pro_23.Focused = True Then
                    productClicked = 23
                ElseIf btn_pro_24.Focused = True Then
                    productClicked = 24
                ElseIf btn_pro_25.Focused = True Then
                    productClicked = 25
                ElseIf btn_pro_26.Focused = True Then
                    productClicked = 26
                ElseIf btn_pro_27.Focused = True Then
                    productClicked = 27
                ElseIf btn_pro_28.Focused = True Then
                    productClicked = 28
                ElseIf btn_pro_29.Focused = True Then
                    productClicked = 29
                ElseIf btn_pro_30.Focused = True Then
                    productClicked = 30
                ElseIf btn_pro_31.Focused = True Then
                    productClicked = 31
                ElseIf btn_pro_32.Focused = True Then
                    productClicked = 32
                ElseIf btn_pro_33.Focused = True Then
                    productClicked = 33
                ElseIf btn_pro_34.Focused = True Then
                    productClicked = 34
                ElseIf btn_pro_35.Focused = True Then
                    productClicked = 35
                End If

                Dim t_cat As String = ""
                Dim t_product As String = ""
                Dim proDAO As New ProductDAOImpl
                Dim product As New List(Of productDTO)
                Dim catClickedIndex As Integer = 0
                If catPage = 1 Then
                    catClickedIndex = categoryClicked
                ElseIf catPage = 3 Then
                    catClickedIndex = categoryClicked + 12
                ElseIf catPage = 4 Then
                    catClickedIndex = categoryClicked + 18
                Else
                    catClickedIndex = 6 + categoryClicked
                End If

                Dim cache As New cacheDAOImpl
                Dim proID As Integer = 0
                ''''GET PRODUCTID CLICKED
                proID = cache.getProductByQuickCache(catClickedIndex, returnID)

                ''''get the description and category of the clicked product
                product = cache.getProductCache(proID)
                ' With no cached product row, t_product and t_cat stay empty strings, so neither
                ' misc name matches.
                If product.Count > 0 Then
                    t_product = product(0).t_productProperty
                    t_cat = product(0).t_categoryProperty
                End If


                If proID > 0 Then
                    ''''if MISC. then loadmisc 
                    If UCase(t_product.ToString) = "MISC." Then
                        miscPrice = 0
                        miscProductID = proID
                        doLoadMisc()
                        Exit Sub
                    End If
                    If UCase(t_product.ToString) = "MISC. GST FREE" Then
                        miscPrice = 0
                        miscProductID = proID
                        doLoadMisc()
                        Exit Sub
                    End If

                    Dim isDistinct As Integer = 0
                    '''''PRODUCT TYPE = chicken, potato, rice, etc
                    isDistinct = cache.isProductDistinctCache(t_product, t_cat)

                    ' More than one distinct product with this name and category opens the
                    ' sub-product chooser through hideThenShow(10), after passing it both names.
                    If isDistinct > 1 Then
                        frmSelectSubProduct.t_product = t_product
                        frmSelectSubProduct.t_cat = t_cat
                        hideThenShow(10)
                    Else
                        Dim productPopupID As Integer = 0
                        productPopupID = cache.getProductpopupIDCache(proID)
                        ' The price shown in the popup is chosen in order: the holiday price beats
                        ' the happy-hour price, then a positive takeout price beats both when tab
                        ' 4 is selected in takeout mode. Example: standard 10, holiday 12, takeout
                        ' 9 on a holiday with tab 4 selected gives 9.
                        If productPopupID > 0 Then
                            If isHoliday = 1 Then
                                product(0).t_IncTax_sProperty = product(0).t_IncTax_hProperty
                            ElseIf simplyTouchDAO.isHappyHourNow = 1 Then
                                product(0).t_IncTax_sProperty = product(0).t_IncTax_hhProperty
                            End If

                            If otherSettings.t_page_4Property.ToUpper = "TAKEOUT" Then
                                If btn_left_cat_4.BackColor = Color.DimGray Then
                                    If product(0).t_IncTax_takeoutsProperty > 0 Then product(0).t_IncTax_sProperty = product(0).t_IncTax_takeoutsProperty
                                End If
                            End If

                            ' The current and initial_ fields receive identical values here, just
                            ' before showPopup is called.
                            t_originalPrice = product(0).t_IncTax_sProperty
                            t_productDescription = t_product
                            popupID = productPopupID
                            t_productID = proID

                            initial_t_originalPrice = product(0).t_IncTax_sProperty
                            initial_t_productDescription = t_product
                            initial_popupID = productPopupID
                            initial_t_productID = proID

                            showPopup()
                        Else
                            Dim isWeightChecked As Integer = 0

                            ' Weighing applies only when scales are enabled and the product is
                            ' marked as a scale product. The price goes through the same holiday,
                            ' happy-hour and takeout rules before getWeight is called.
                            If isScaleEnabled = 1 Then
                                '''''check if the product uses scale
                                If proDAO.isProductScale(proID) = 1 Then
                                    Dim weightDTO As New productWeightDTO

                                    '''''original price might have to be changed if today is a holiday/happy hour
                                    If isHoliday = 1 Then
                                        product(0).t_IncTax_sProperty = product(0).t_IncTax_hProperty
                                    ElseIf simplyTouchDAO.isHappyHourNow = 1 Then
                                        product(0).t_IncTax_sProperty = product(0).t_IncTax_hhProperty
                                    End If

                                    If otherSettings.t_page_4Property.ToUpper = "TAKEOUT" Then
                                        If btn_left_cat_4.BackColor = Color.DimGray Then
                                            If product(0).t_IncTax_takeoutsProperty > 0 Then product(0).t_IncTax_sProperty = product(0).t_IncTax_takeoutsProperty
                                        End If
                                    End If

                                    weightDTO = getWeight(proID, t_product, product(0).t_IncTax_sProperty)

                                    ' A non-empty product from getWeight means a weight was taken.
                                    ' The cart line gets a tab-prefixed description and the
                                    ' weighed total, and the plain add below is skipped.
                                    If weightDTO.Product <> "" Then
                                        isWeightChecked = 1
                                        t_product = vbTab + weightDTO.Product

                                        updateCart(proID, t_product, weightDTO.Total)
                                    End If
                                End If
                            End If

                            ' The plain add passes an empty description and zero total. For a
                            ' pizza product, the selection moves from the first row to row
                            ' cartDTO.Count-1 and dgCart_Click runs on the new line.
                            If isWeightChecked = 0 Then
                                updateCart(proID, "", 0)

                                If dgCart.RowCount > 0 Then
                                    If cache.isProductPizzaCache(proID) > 0 Then
                                        dgCart.Rows(0).Selected = False
                                        dgCart.Rows(cartDTO.Count - 1).Selected = True
                                        dgCart_Click(sender, e)
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Selects category 1 of the current page and resets to product page 1. It redraws the grid,
    ''' then recomputes the page buttons with 0 so that Next is checked against the cache, and
    ''' highlights this button. The left tabs call this after setting catPage.
    ''' </summary>
    Private Sub btn_cat_1_Click(sender As System.Object, e As System.EventArgs) Handles btn_cat_1.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            categoryClicked = 1
            productPage = 1

            populateAllProducts()
            showFirstNextPageButtons(0)

            btn_cat_1.BackColor = Color.DimGray
            btn_cat_2.BackColor = Color.FromArgb(64, 64, 64)
            btn_cat_3.BackColor = Color.FromArgb(64, 64, 64)
            btn_cat_4.BackColor = Color.FromArgb(64, 64, 64)
            btn_cat_5.BackColor = Color.FromArgb(64, 64, 64)
            btn_cat_6.BackColor = Color.FromArgb(64, 64, 64)
        End If
    End Sub
    ''' <summary>
    ''' Same as category 1, for the second category of the current page.
    ''' </summary>
    Private Sub btn_cat_2_Click(sender As System.Object, e As System.EventArgs) Handles btn_cat_2.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            categoryClicked = 2
            productPage = 1

            populateAllProducts()
            showFirstNextPageButtons(0)

            btn_cat_2.BackColor = Color.DimGray
            btn_cat_1.BackColor = Color.FromArgb(64, 64, 64)
            btn_cat_3.BackColor = Color.FromArgb(64, 64, 64)
            btn_cat_4.BackColor = Color.FromArgb(64, 64, 64)
            btn_cat_5.BackColor = Color.FromArgb(64, 64, 64)
            btn_cat_6.BackColor = Color.FromArgb(64, 64, 64)
        End If
    End Sub
    ''' <summary>
    ''' Same as category 1, for the third category of the current page.
    ''' </summary>
    Private Sub btn_cat_3_Click(sender As System.Object, e As System.EventArgs) Handles btn_cat_3.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            categoryClicked = 3
            productPage = 1

            populateAllProducts()
            showFirstNextPageButtons(0)

            btn_cat_3.BackColor = Color.DimGray
            btn_cat_2.BackColor = Color.FromArgb(64, 64, 64)
            btn_cat_1.BackColor = Color.FromArgb(64, 64, 64)
            btn_cat_4.BackColor = Color.FromArgb(64, 64, 64)
            btn_cat_5.BackColor = Color.FromArgb(64, 64, 64)
            btn_cat_6.BackColor = Color.FromArgb(64, 64, 64)
        End If
    End Sub
End Class
