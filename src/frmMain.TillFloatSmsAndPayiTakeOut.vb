' Runs several overlay panels on the main form: till float entry, the error prompt, the trial
' information tabs, the floor map, the SMS invite and a payment keypad for online orders. A panel
' is shown by moving it to an on-screen point and hidden by moving it to (5000, 5000). The SMS and
' payment panels also disable xPanel_Main so that only the open panel takes input. Most click
' handlers check barcodeFlag first and, when it is 1, pass the click to enterKeyPressed instead.
' The payment keypad builds the tendered amount in theLabel_i and AmountEntered_i, calling
' makeDouble_i after each change, and doHidePayiTakeOut then chooses between the change panel and
' the main panel.
Imports JALRATIX.Common
Imports JALRATIX.DTO.Order
Imports System.ServiceModel

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Confirms the typed float: it stores the textbox value in tillFloat_TillFloat and closes the
    ''' till float panel.
    ''' </summary>
    Private Sub btnOkTillFloat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOkTillFloat.Click

        ' When barcodeFlag is 1, the click is treated as the Enter key via enterKeyPressed, and
        ' the textbox is not read.
        If Not barcodeFlag = 1 Then

            ' An empty box is turned into 0 so that CDbl has something to convert. For example, ""
            ' becomes "0", which stores a float of 0.
            If t_float_TillFloat.Text = "" Then
                t_float_TillFloat.Text = 0
            End If

            tillFloat_TillFloat = CDbl(t_float_TillFloat.Text)
            Me.doHideTillFloat()

        Else

            Me.enterKeyPressed()
        End If

    End Sub

    Private Sub t_float_TillFloat_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_float_TillFloat.GotFocus

        '----- We highlight the textbox ------
        t_float_TillFloat.BackColor = Color.FromArgb(0, 173, 238)

        '---- We select all the number entered ------
        t_float_TillFloat.SelectAll()

    End Sub

    Private Sub t_float_TillFloat_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_float_TillFloat.LostFocus

        '----- We unhighlight the textbox ------
        t_float_TillFloat.BackColor = Color.FromArgb(135, 135, 135)

    End Sub

    ''' <summary>
    ''' Each key typed into the float box is passed with its event arguments to
    ''' checkIfNumberIsDouble, which decides what the entry may hold.
    ''' </summary>
    Private Sub t_float_TillFloat_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_float_TillFloat.KeyPress

        '------ We load our object ------
        Dim mainFunctions As New mainFunctions

        '------ We check if the number entered is a valid number ------
        mainFunctions.checkIfNumberIsDouble(sender, e)

    End Sub

    ''' <summary>
    ''' One handler serves every on-screen key of the float keypad and goes by the clicked button's
    ''' caption, so a new key only needs adding to the Handles list.
    ''' </summary>
    Private Sub Btn_TillFloat_KeyboardClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1_TillFloat.Click, customer_Button1_TillFloat.Click, customer_Button31_TillFloat.Click, customer_Button32_TillFloat.Click, customer_Button33_TillFloat.Click, customer_Button34_TillFloat.Click, customer_Button35_TillFloat.Click, customer_Button36_TillFloat.Click, customer_Button37_TillFloat.Click, customer_Button38_TillFloat.Click, customer_Button39_TillFloat.Click

        If Not barcodeFlag = 1 Then

            '------ we get the number behing clicked ------
            Dim myButton As Button = sender

            '------ if the textbox contains 0 ------
            If t_float_TillFloat.Text = "0" Then

                '---- if the number we click on is not a dot, we delete the 0 entered in the textbox -----
                If Not myButton.Text = "." Then
                    ' This clears a lone leading zero so that digits replace it. For example, "0"
                    ' then 5 gives "5", while "0" then "." gives "0.".
                    t_float_TillFloat.Text = ""
                End If
            End If

            ' Only captions 0 to 9 and "." append anything. A button with any other caption
            ' changes nothing except the highlight below.
            If myButton.Text = "0" Then
                t_float_TillFloat.Text = t_float_TillFloat.Text & "0"
            ElseIf myButton.Text = "1" Then
                t_float_TillFloat.Text = t_float_TillFloat.Text & "1"
            ElseIf myButton.Text = "2" Then
                t_float_TillFloat.Text = t_float_TillFloat.Text & "2"
            ElseIf myButton.Text = "3" Then
                t_float_TillFloat.Text = t_float_TillFloat.Text & "3"
            ElseIf myButton.Text = "4" Then
                t_float_TillFloat.Text = t_float_TillFloat.Text & "4"
            ElseIf myButton.Text = "5" Then
                t_float_TillFloat.Text = t_float_TillFloat.Text & "5"
            ElseIf myButton.Text = "6" Then
                t_float_TillFloat.Text = t_float_TillFloat.Text & "6"
            ElseIf myButton.Text = "7" Then
                t_float_TillFloat.Text = t_float_TillFloat.Text & "7"
            ElseIf myButton.Text = "8" Then
                t_float_TillFloat.Text = t_float_TillFloat.Text & "8"
            ElseIf myButton.Text = "9" Then
                t_float_TillFloat.Text = t_float_TillFloat.Text & "9"
            ElseIf myButton.Text = "." Then
                t_float_TillFloat.Text = t_float_TillFloat.Text & "."
            End If

            '------ We highlight the textbox ------
            t_float_TillFloat.BackColor = Color.FromArgb(0, 173, 238)

        Else

            Me.enterKeyPressed()
        End If

    End Sub

    ''' <summary>
    ''' Shows the error panel at the same on-screen spot that the floor panel uses.
    ''' </summary>
    Public Sub doLoadError()

        '------ we open the error panel ------
        xPanel_Error.Location = New Point(15, 20)

    End Sub

    ''' <summary>
    ''' Closes the error panel. When returnClick is 2 (Cancel), it only hides the panel. Otherwise
    ''' it records a till entry, resets the float and reopens the till float panel.
    ''' </summary>
    Public Sub doHideError()

        Dim orderIDError As Integer
        Dim paymentIDError As Integer

        ' returnClick must be set by the caller before this runs; the Cancel and OK handlers set
        ' it to 2 and 1.
        If returnClick = 2 Then
            xPanel_Error.Location = New Point(5000, 5000)
        Else
            Dim orderDAO As New DAO.Order.orderDAOImpl()
            Dim simplyTouchDAO As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl()
            Dim latestOrders As New List(Of orderDTO)
            orderIDError = 0

            latestOrders = orderDAO.getLatestOrders()
            ' Only the first entry of getLatestOrders is used, because the loop exits after one
            ' pass. An empty list leaves orderIDError at 0.
            For i As Integer = 0 To latestOrders.Count - 1
                orderIDError = latestOrders.Item(0).t_orderIDProperty
                Exit For
            Next

            'Second insert in table simplyTouchTill
            paymentIDError = orderDAO.getLastPaymentID()
            ' The order ID and the last payment ID are passed together to insertTill. If the list
            ' was empty, the order ID sent is 0.
            simplyTouchDAO.insertTill(orderIDError, paymentIDError)


            xPanel_Error.Location = New Point(5000, 5000)

            'Reset till and till float
            tillFloat_TillFloat = 0
            ' The float is zeroed before doLoadTillFloat, so the reopened panel starts from a
            ' cleared value.
            doLoadTillFloat()
        End If

    End Sub

    Private Sub btnCancel_Error_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel_Error.Click
        If Not barcodeFlag = 1 Then
            returnClick = 2
            doHideError()
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    Private Sub btnOk_Error_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk_Error.Click
        If Not barcodeFlag = 1 Then
            returnClick = 1
            doHideError()
        Else
            Me.enterKeyPressed()
        End If

    End Sub

    ''' <summary>
    ''' Opens the shop page in the browser through openWebPage, unless the barcode flag redirects
    ''' the click.
    ''' </summary>
    Private Sub lnkBuyNow_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkBuyNow.LinkClicked

        If Not barcodeFlag = 1 Then
            Common.mainFunctions.openWebPage("https://pos-vendor.example/shop/software/pos/restaurants/")
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    ''' <summary>
    ''' Dismisses the trial panel and runs the full mainLoad.
    ''' </summary>
    Private Sub btnOkayGotIt_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOkayGotIt.Click

        If Not barcodeFlag = 1 Then
            '------ we hide the trial panel ------
            xPanel_Trial.Location = New Point(5000, 5000)
            Call Me.mainLoad()
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    Private Sub btnInformation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInformation.Click

        If Not barcodeFlag = 1 Then
            Me.showInformation()
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    Private Sub btnBackoffice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackoffice.Click

        If Not barcodeFlag = 1 Then
            Me.showBackoffice()
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    ''' <summary>
    ''' Switches the trial panel to its information tab. The active tab button turns red and the
    ''' other turns blue, and only this tab shows panel_trial_2 and the buy link.
    ''' </summary>
    Public Sub showInformation()

        btnInformation.BackColor = Color.FromArgb(243, 73, 74)
        btnBackoffice.BackColor = Color.FromArgb(0, 173, 238)
        panel_trial_2.Visible = True
        lnkBuyNow.Visible = True
        panel_trial_1.Text = "Please note that this ""free"" version uses an online database. It is much slower than the live/activated version."

    End Sub

    ''' <summary>
    ''' The mirror of showInformation: the colours are swapped, and the extra panel and link are
    ''' hidden.
    ''' </summary>
    Public Sub showBackoffice()

        btnBackoffice.BackColor = Color.FromArgb(243, 73, 74)
        btnInformation.BackColor = Color.FromArgb(0, 173, 238)
        panel_trial_2.Visible = False
        lnkBuyNow.Visible = False
        panel_trial_1.Text = "Elrodex BackOffice is not included in this ""free"" version. Once activated, you will have access to BackOffice (Administrator) section of the software where you can add products, retrieve reports, end of day etc.."

    End Sub


    ''' <summary>
    ''' Chooses what opens at start-up. With the matching Constants.softwareName, the floor map is
    ''' shown. Otherwise an admin (isAdmin = 1) is sent to frmBack, and anyone else gets the numpad.
    ''' </summary>
    Public Sub doLoadFloorMap()

        '----- We check if it's not just a simple touch, if it is, we don't show the floor map -----
        If Constants.softwareName = "ELRODEX POS Front Office" Then

            '----- We check if the floor pianel is no already open -----
            If xPanel_Floor.Location.X <> 15 Then

                '----- we show the floor map only if the customer is not logged in -----
                If theStaffID > 0 Then

                    '------ we open the floor plan panel ------
                    xPanel_Floor.Location = New Point(15, 20)
                End If
            End If

            '----- we show the floor map -----
            If Not xPanel_Floor.Visible Then

                ' Collapsing panelToHideFloor to zero size uncovers the floor map. This happens
                ' only on the first showing, while the map is still invisible.
                xPanel_Floor.Visible = True
                panelToHideFloor.Size = New Point(0, 0)

            End If

        ElseIf Constants.isAdmin = 1 Then
            ' Hides this form instead of closing it, so it stays loaded while frmBack is open.
            Me.Hide()

            frmBack.Show()

        Else
            Me.showNumpad()
        End If

    End Sub

    ''' <summary>
    ''' Opens the SMS invite panel with an empty number and no error message. It also re-enables the
    ''' send button, which a previous send may have left disabled.
    ''' </summary>
    Public Sub doLoadSMSInvite()

        xPanel_Main.Enabled = False

        xPanel_InviteSMS.Location = New Point(147, 68)

        btnSendInviteSMS.Enabled = True
        lblInviteNumber.Text = ""
        lblInviteError.Text = ""

    End Sub

    ''' <summary>
    ''' Closes the invite panel, gives input back to xPanel_Main and then runs
    ''' doHideOnlineOrderingLogs.
    ''' </summary>
    Public Sub doHideSMSInvite()

        xPanel_Main.Enabled = True

        xPanel_InviteSMS.Location = New Point(5000, 5000)

        doHideOnlineOrderingLogs()

    End Sub

    Private Sub btnCancelInviteSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelInviteSMS.Click

        If Not barcodeFlag = 1 Then

            doHideSMSInvite()
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    ''' <summary>
    ''' These digit buttons have no barcodeFlag check. Each press clears the error text and appends
    ''' one digit without a length limit; btnSendInviteSMS checks the length.
    ''' </summary>
    Private Sub btn_Invite_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Invite_Clear.Click

        lblInviteError.Text = ""
        lblInviteNumber.Text = ""

    End Sub

    Private Sub btn_Invite_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Invite_9.Click

        lblInviteError.Text = ""
        lblInviteNumber.Text &= "9"

    End Sub

    Private Sub btn_Invite_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Invite_8.Click

        lblInviteError.Text = ""
        lblInviteNumber.Text &= "8"

    End Sub

    Private Sub btn_Invite_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Invite_7.Click

        lblInviteError.Text = ""
        lblInviteNumber.Text &= "7"

    End Sub

    Private Sub btn_Invite_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Invite_6.Click

        lblInviteError.Text = ""
        lblInviteNumber.Text &= "6"

    End Sub

    Private Sub btn_Invite_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Invite_5.Click

        lblInviteError.Text = ""
        lblInviteNumber.Text &= "5"

    End Sub

    Private Sub btn_Invite_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Invite_4.Click

        lblInviteError.Text = ""
        lblInviteNumber.Text &= "4"

    End Sub

    Private Sub btn_Invite_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Invite_3.Click

        lblInviteError.Text = ""
        lblInviteNumber.Text &= "3"

    End Sub

    Private Sub btn_Invite_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Invite_2.Click

        lblInviteError.Text = ""
        lblInviteNumber.Text &= "2"

    End Sub

    Private Sub btn_Invite_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Invite_1.Click

        lblInviteError.Text = ""
        lblInviteNumber.Text &= "1"

    End Sub

    Private Sub btn_Invite_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Invite_0.Click

        lblInviteError.Text = ""
        lblInviteNumber.Text &= "0"

    End Sub

    ''' <summary>
    ''' Checks the typed number and sends the invite through the web service, then reacts to the
    ''' integer result code.
    ''' </summary>
    Private Sub btnSendInviteSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendInviteSMS.Click

        Dim result As Integer

        lblInviteError.Text = ""

        ' The number must be exactly 10 characters after trimming and start with "04". Both
        ' failures show the same message.
        If lblInviteNumber.Text.Trim.Length <> 10 Then

            lblInviteError.Text = "Please enter a valid mobile number. E.g: 0491570156"

        Else
            If lblInviteNumber.Text.Substring(0, 2) <> "04" Then

                lblInviteError.Text = "Please enter a valid mobile number. E.g: 0491570156"

            Else
                ' The send button is disabled for the whole call so the invite cannot be sent
                ' twice by repeated clicks.
                btnSendInviteSMS.Enabled = False

                Dim pWS As New renvelixWS.JALRATIX_WSSoapClient
                ' TimeSpan(5, 0, 0) is five hours, so a slow service call blocks the form for a
                ' long time before timing out.
                pWS.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)

                Try
                    ' Substring(1, 9) drops the leading zero. For example, "0412345678" is sent as
                    ' "412345678".
                    result = pWS.iTakeOutInvite(0, Constants.iTakeOut, lblInviteNumber.Text.Substring(1, 9))
                    pWS.Close()
                Catch
                    ' On any exception the channel is aborted instead of closed and the error is
                    ' rethrown. The send button then stays disabled.
                    pWS.Abort()
                    Throw
                End Try

                ' Result 0 closes the panel. Result 1 shows a message and closes. Result 2 keeps
                ' the panel open and re-enables sending. Any other value changes nothing, so the
                ' button stays disabled.
                If result = 0 Then
                    doHideSMSInvite()

                ElseIf result = 1 Then

                    MsgBox("Sorry, but you can't send SMS from this POS. Please contact ELRODEX to enable this feature.")

                    doHideSMSInvite()

                ElseIf result = 2 Then

                    lblInviteError.Text = "There was an error while sending your SMS. Try a different number?"
                    btnSendInviteSMS.Enabled = True

                Else

                    'unknown error
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Shows the SMS Pro panel and disables the main panel behind it; doHideSMSPro undoes both.
    ''' </summary>
    Public Sub doLoadSMSPro()

        xPanel_Main.Enabled = False

        xPanel_SMSPro.Location = New Point(147, 68)

    End Sub

    Public Sub doHideSMSPro()

        xPanel_Main.Enabled = True

        xPanel_SMSPro.Location = New Point(5000, 5000)

    End Sub

    Private Sub btnCancelSMSPro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelSMSPro.Click

        If Not barcodeFlag = 1 Then

            doHideSMSPro()
        Else

            Me.enterKeyPressed()
        End If
    End Sub

    ''' <summary>
    ''' Opens the payment keypad for an online order. It loads that order's total for boxID, clears
    ''' the amount typed so far and calls makeDouble_i to refresh from the cleared state.
    ''' </summary>
    Public Sub doLoadPayiTakeOut()

        Dim onlineOrderingDAO As New DAO.OnlineOrdering.onlineOrderingDAOImpl

        orderTotal_i = onlineOrderingDAO.getOnlineOrderTotal(boxID) 'Show total of online order to pay

        AmountEntered_i = 0
        DotEntered_i = 0
        theLabel_i = ""
        makeDouble_i()

        xPanel_Main.Enabled = False

        xPanel_PayiTakeOut.Location = New Point(147, 68)

    End Sub

    ''' <summary>
    ''' Closes the payment keypad. A doOpenOrNot of 1 opens the cash drawer first. After that, a
    ''' positive change amount shows the change panel and any other amount returns to the main
    ''' panel.
    ''' </summary>
    Public Sub doHidePayiTakeOut(ByVal doOpenOrNot As Integer)

        '------ 1 is yes ------

        If doOpenOrNot = 1 Then
            mainFunctions.opendrawer()
        End If

        'If payment = valid and customer paid with cash, we show how much chsnge he needs to get ----
        If txtChange.Text > 0 Then

            ' txtChange holds text, so the comparison above and CDbl here both convert it to a
            ' number. The result is shown in currency format, for example 3.5 as the local form of
            ' 3.50.
            lblChange.Text = String.Format("{0:C}", CDbl(txtChange.Text))

            xPanel_OnlineLogs.Location = New Point(5000, 5000)
            xPanel_PayiTakeOut.Location = New Point(5000, 5000)

            ' xPanel_Main stays disabled here; it is re-enabled only when btnOK closes the change
            ' panel.
            xPanel_Change.Location = New Point(147, 68)

            ' Focus moves to btnOK so the change panel can be confirmed straight away.
            btnOK.Select()

        Else
            xPanel_Main.Enabled = True
            xPanel_PayiTakeOut.Location = New Point(5000, 5000)


        End If

    End Sub

    ''' <summary>
    ''' Closes the change panel, re-enables the main panel and brings the online logs panel back on
    ''' screen.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If Not barcodeFlag = 1 Then

            xPanel_Main.Enabled = True

            xPanel_OnlineLogs.Location = New Point(147, 68)

            xPanel_Change.Location = New Point(5000, 5000)

        Else

            Me.enterKeyPressed()
        End If

    End Sub

#Region "buttons keyboard for Pay iTakeOut"

    Private Sub btn_Dot_i_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Dot_i.Click

        If Not barcodeFlag = 1 Then

            ' DotEntered_i counts dot presses, so only the first press adds a dot. Later presses
            ' only rerun makeDouble_i.
            DotEntered_i += 1

            If DotEntered_i = 1 Then
                theLabel_i = theLabel_i & "."

                ' A lone "." is kept in theLabel_i but not copied to AmountEntered_i, since it is
                ' not a number. For example, "12" then "." sets "12." and an amount of 12.
                If Not theLabel_i = "." Then
                    AmountEntered_i = theLabel_i
                End If
            End If

            makeDouble_i()
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    Private Sub btn_0_i_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_0_i.Click

        If Not barcodeFlag = 1 Then

            ' Each digit is appended to theLabel_i, and the whole string is converted into
            ' AmountEntered_i. For example, pressing 1 then 2 gives "12" and 12.
            theLabel_i = theLabel_i & "0"
            AmountEntered_i = theLabel_i
            makeDouble_i()
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    Private Sub btnClearLast_i_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearLast_i.Click

        If Not barcodeFlag = 1 Then

            ' The clearing of the typed amount is left entirely to clearPay_i.
            clearPay_i()
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    Private Sub btn_1_i_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_1_i.Click

        If Not barcodeFlag = 1 Then

            theLabel_i = theLabel_i & "1"
            AmountEntered_i = theLabel_i
            makeDouble_i()
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    Private Sub btn_2_i_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_2_i.Click

        If Not barcodeFlag = 1 Then

            theLabel_i = theLabel_i & "2"
            AmountEntered_i = theLabel_i
            makeDouble_i()
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    Private Sub btn_3_i_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_3_i.Click

        If Not barcodeFlag = 1 Then

            theLabel_i = theLabel_i & "3"
            AmountEntered_i = theLabel_i
            makeDouble_i()
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    Private Sub btn_4_i_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_4_i.Click

        If Not barcodeFlag = 1 Then

            theLabel_i = theLabel_i & "4"
            AmountEntered_i = theLabel_i
            makeDouble_i()
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    Private Sub btn_5_i_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_5_i.Click

        If Not barcodeFlag = 1 Then

            theLabel_i = theLabel_i & "5"
            AmountEntered_i = theLabel_i
            makeDouble_i()
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    Private Sub btn_6_i_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_6_i.Click

        If Not barcodeFlag = 1 Then

            theLabel_i = theLabel_i & "6"
            AmountEntered_i = theLabel_i
            makeDouble_i()
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    Private Sub btn_7_i_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_7_i.Click

        If Not barcodeFlag = 1 Then

            theLabel_i = theLabel_i & "7"
            AmountEntered_i = theLabel_i
            makeDouble_i()
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    Private Sub btn_8_i_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_8_i.Click

        If Not barcodeFlag = 1 Then

            theLabel_i = theLabel_i & "8"
            AmountEntered_i = theLabel_i
            makeDouble_i()
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    Private Sub btn_9_i_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_9_i.Click

        If Not barcodeFlag = 1 Then

            theLabel_i = theLabel_i & "9"
            AmountEntered_i = theLabel_i
            makeDouble_i()
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    ''' <summary>
    ''' Quick-cash buttons add their face value to the amount so far. An empty label starts from the
    ''' value, for example "" gives 5 and "12.5" gives 17.5.
    ''' </summary>
    Private Sub btn5Dollars_i_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5Dollars_i.Click

        If Not barcodeFlag = 1 Then

            If theLabel_i = "" Then
                theLabel_i = 5
            Else
                ' CDbl turns the label into a number and the sum is stored back as text. Any
                ' trailing dot is lost, for example "12." plus 5 gives "17".
                theLabel_i = CDbl(theLabel_i) + 5
            End If

            AmountEntered_i = theLabel_i
            makeDouble_i()

            ' Once makeDouble_i has run, a change value of zero or more hands straight on to
            ' btnCash_i_Click. A single press that covers the total therefore completes a cash
            ' payment.
            If txtChange.Text >= 0 Then

                btnCash_i_Click(sender, e)

            End If
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    Private Sub btn10Dollars_i_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn10Dollars_i.Click

        If Not barcodeFlag = 1 Then

            If theLabel_i = "" Then
                theLabel_i = 10
            Else
                theLabel_i = CDbl(theLabel_i) + 10
            End If

            AmountEntered_i = theLabel_i
            makeDouble_i()

            If txtChange.Text >= 0 Then

                btnCash_i_Click(sender, e)

            End If
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    Private Sub btn20Dollars_i_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn20Dollars_i.Click

        If Not barcodeFlag = 1 Then

            If theLabel_i = "" Then
                theLabel_i = 20
            Else
                theLabel_i = CDbl(theLabel_i) + 20
            End If

            AmountEntered_i = theLabel_i
            makeDouble_i()

            If txtChange.Text >= 0 Then

                btnCash_i_Click(sender, e)

            End If
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    Private Sub btn50Dollars_i_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn50Dollars_i.Click

        If Not barcodeFlag = 1 Then

            If theLabel_i = "" Then
                theLabel_i = 50
            Else
                theLabel_i = CDbl(theLabel_i) + 50
            End If

            AmountEntered_i = theLabel_i
            makeDouble_i()

            If txtChange.Text >= 0 Then

                btnCash_i_Click(sender, e)

            End If
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    ''' <summary>
    ''' Same add-then-pay pattern as the other quick-cash buttons, with 2.
    ''' </summary>
    Private Sub btn2Dollars_i_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2Dollars_i.Click

        If Not barcodeFlag = 1 Then

            If theLabel_i = "" Then
                theLabel_i = 2
            Else
                theLabel_i = CDbl(theLabel_i) + 2
            End If

            AmountEntered_i = theLabel_i
            makeDouble_i()

            If txtChange.Text >= 0 Then

                btnCash_i_Click(sender, e)

            End If
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    Private Sub btn1Dollar_i_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1Dollar_i.Click

        If Not barcodeFlag = 1 Then

            If theLabel_i = "" Then
                theLabel_i = 1
            Else
                theLabel_i = CDbl(theLabel_i) + 1
            End If

            AmountEntered_i = theLabel_i
            makeDouble_i()

            If txtChange.Text >= 0 Then

                btnCash_i_Click(sender, e)

            End If
        Else

            Me.enterKeyPressed()
        End If

    End Sub

    ''' <summary>
    ''' Same pattern with 0.5. For example, "1" gives 1.5, and an empty label gives 0.5.
    ''' </summary>
    Private Sub btn50Cents_i_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn50Cents_i.Click

        If Not barcodeFlag = 1 Then

            If theLabel_i = "" Then
                theLabel_i = 0.5
            Else
                theLabel_i = CDbl(theLabel_i) + 0.5
            End If

            AmountEntered_i = theLabel_i
            makeDouble_i()

            If txtChange.Text >= 0 Then

                btnCash_i_Click(sender, e)

            End If
        Else

            Me.enterKeyPressed()
        End If

    End Sub

#End Region

End Class
