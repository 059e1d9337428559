''' <summary>
''' Lets the user write a text message and send it to customers picked from two lists, one of
''' customers and one of booking customers, through a SOAP web service client. On load the form
''' reads the account number from the local machine registry, fills both lists with every row
''' selected, asks the service for the remaining credit and then resets the input box. The credit
''' query is skipped while the account number is still zero, so the activation check has to run
''' first. Any selection change in either list updates a running recipient count, which the send
''' button checks against the credit and the message length. Activation creates an account on the
''' service and stores the returned number in the registry.
''' </summary>
Public Class frmSMSPro
    ''' <summary>
    ''' Zero means the account is not activated. The value comes from the registry on load or from
    ''' the activation call, and it must be positive before credit is queried.
    ''' </summary>
    Dim smsProID As Integer
    ''' <summary>
    ''' Set only by checkRemainingCredit. It stays zero if that call fails or is skipped, and then
    ''' any send with recipients fails the credit check.
    ''' </summary>
    Dim remainingCredit As Integer
    Dim wordCount As Integer

    Dim mainFunctions As New Common.mainFunctions()

    ''' <summary>
    ''' Selected rows in ListBox1 plus selected rows in ListBox2, kept current by
    ''' recalculateCustomerCount. Each recipient costs one credit.
    ''' </summary>
    Dim customerCount As Integer

    Dim customerDAO As New DAO.Customer.CustomerDAOImpl()

    Public Sub me_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyClass.KeyPress
        ' Marking the key handled stops Escape from going any further before the form closes.
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub t_sms_GotFocus(sender As Object, e As EventArgs) Handles t_sms.GotFocus
        t_sms.BackColor = Color.FromArgb(0, 173, 238)
        ' Selecting everything on entry means typing replaces the old text.
        t_sms.SelectAll()
    End Sub

    Private Sub t_sms_LostFocus(sender As Object, e As EventArgs) Handles t_sms.LostFocus
        t_sms.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_sms_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_sms.KeyPress
        ' The shared helper decides which characters are allowed and may mark the key as handled.
        mainFunctions.checkIfNormalTextSMS(sender, e)
    End Sub

    Private Sub t_sms_KeyUp1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_sms.KeyUp
        Dim isOver140 As Integer
        ' Focus() also asks for focus, and the label is updated only when that succeeds. Length is
        ' measured on trimmed text, the same way the send checks measure it, so 145 trimmed
        ' characters show "(145/140)" in red.
        If t_sms.Focus() = True Then
            If t_sms.Text.Trim.Length > 140 Then
                isOver140 = 1
            End If
            lblWordCount.Text = "Character count (" & t_sms.Text.Trim.Length & "/140)"
            If isOver140 = 1 Then
                lblWordCount.ForeColor = Color.Red
            Else
                lblWordCount.ForeColor = Color.Gray
            End If
        End If
    End Sub

    Private Sub frmSMSPro_Leave(sender As Object, e As EventArgs) Handles Me.Leave
        Me.Dispose()
    End Sub

    Private Sub frmSMSPro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' If the icon cannot be loaded, the error is ignored and the form still opens.
            Dim mainFunctions As New Common.mainFunctions()
            Me.Icon = mainFunctions.doReturnIconForBackOffice()
        Catch ex As Exception

        End Try

        checkIfAccountActivated()
        populateCustomers()
        populateBookingCustomers()
        checkRemainingCredit()
        ' This runs last so the credit label shows the value that was just fetched.
        setInitials()
    End Sub

    Sub populateCustomers()
        ' Binding an empty list first replaces any earlier binding before the data access result
        ' is bound.
        ListBox1.DataSource = New List(Of String)
        ListBox1.DataSource = customerDAO.getSMSCustomers()

        ' Selecting every row makes all customers recipients by default. Each selection raises
        ' SelectedIndexChanged, which recounts recipients.
        For a As Integer = 0 To ListBox1.Items.Count - 1
            ListBox1.SetSelected(a, True)
        Next
    End Sub

    Sub populateBookingCustomers()
        ListBox2.DataSource = New List(Of String)
        ListBox2.DataSource = customerDAO.getSMSCustomersBookings()

        For a As Integer = 0 To ListBox2.Items.Count - 1
            ListBox2.SetSelected(a, True)
        Next
    End Sub

    Sub setInitials()
        t_sms.Text = ""
        lblRemaining.Text = remainingCredit
        t_sms.Select()
    End Sub

    Sub checkIfAccountActivated()
        Dim key As Microsoft.Win32.RegistryKey
        Dim valueOfSMSProID

        ' If the value is missing, the account counts as not activated: a placeholder number is
        ' shown and the activation button appears.
        valueOfSMSProID = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\POS Inc.", True).GetValue("smsPro")
        If valueOfSMSProID Is Nothing Then
            lblCustomerID.Text = "000000"
            btnActivateSMSPro.Visible = True
        Else

            key = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\POS Inc.", False)
            Try
                ' If the stored value does not convert to Integer, the catch shows the
                ' not-activated state and smsProID stays zero.
                smsProID = key.GetValue("smsPro")
                lblCustomerID.Text = smsProID

                btnActivateSMSPro.Visible = False
            Catch ex As Exception
                lblCustomerID.Text = "000000"
                btnActivateSMSPro.Visible = True
            End Try
        End If

    End Sub

    Sub checkRemainingCredit()
        If smsProID > 0 Then
            Try
                Dim client As New renvelixWS.JALRATIX_WSSoapClient()
                ' The call may wait up to five hours. The first argument is the same fixed number
                ' passed in every service call on this form.
                client.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)
                remainingCredit = client.getUserCredit(56685, smsProID)
                client.Close()
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub btnSendSMS_Click(sender As Object, e As EventArgs) Handles btnSendSMS.Click
        ' Checks run in this order. For example, with 3 recipients and 2 credits the user sees the
        ' credit message; with 15 trimmed characters, the too-short message. Only trimmed lengths
        ' from 20 to 140 get through.
        If smsProID = 0 Then
            MsgBox("Please activate your account first!")
        ElseIf customerCount > remainingCredit Then
            MsgBox("Not enough credit in your account.")
        ElseIf customerCount = 0 Then
            MsgBox("Please select at least one customer.")
        ElseIf t_sms.Text.Trim.Length > 140 Then
            MsgBox("SMS is too long; maximum characters allowed: 140.")
        ElseIf t_sms.Text.Trim.Length < 20 Then
            MsgBox("SMS is too short; minimum characters allowed: 20.")
        Else
            Dim errorOnServer As Integer

            Dim listOfCustomers As New renvelixWS.ArrayOfMainDTO()

            Try
                For a As Integer = 0 To ListBox1.SelectedItems.Count - 1
                    Dim customerInfo As New renvelixWS.mainDTO()
                    ' The first ten characters of each selected row are taken as the number. A row
                    ' shorter than ten characters throws, and the whole send stops with a message.
                    customerInfo.t_nameProperty = ListBox1.SelectedItems(a).ToString.Substring(0, 10)
                    listOfCustomers.Add(customerInfo)
                Next
            Catch ex As Exception
                MsgBox("ERROR while adding mobile number 1! Please contact ELRODEX. More info: " & ex.Message)
                Exit Sub
            End Try

            Try
                For a As Integer = 0 To ListBox2.SelectedItems.Count - 1
                    Dim customerInfo As New renvelixWS.mainDTO()
                    customerInfo.t_nameProperty = ListBox2.SelectedItems(a).ToString.Substring(0, 10)
                    listOfCustomers.Add(customerInfo)
                Next
            Catch ex As Exception
                MsgBox("ERROR while adding mobile number 2! Please contact ELRODEX. More info: " & ex.Message)
                Exit Sub
            End Try
            ' Credit is checked again against the list that was actually built.
            If listOfCustomers.Count > remainingCredit Then
                MsgBox("Not enough credit in your account.")
            Else
                Try
                    Dim client As New renvelixWS.JALRATIX_WSSoapClient()
                    client.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)
                    ' The text is sent untrimmed, even though the length checks used trimmed text.
                    client.doProcessLoyalty(56685, listOfCustomers, smsProID, t_sms.Text)
                    client.Close()
                Catch ex As Exception
                    errorOnServer = 1
                End Try

                ' The form closes either way. On failure the user first sees a message and the
                ' support page opens.
                If errorOnServer = 0 Then
                    Me.Close()
                Else
                    MsgBox("Error while sending messages please contact ELRODEX Support")
                    Common.mainFunctions.openWebPage("https://elrodex.com.au/support/")
                    Me.Close()
                End If
            End If
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnActivateSMSPro_Click(sender As Object, e As EventArgs) Handles btnActivateSMSPro.Click
        Dim errorOnServer As Integer
        Dim returnResults As Integer
        Try
            Dim client As New renvelixWS.JALRATIX_WSSoapClient()
            client.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)
            ' The business name and ABN come from the shared invoice DTO.
            returnResults = client.createAccount(56685, Common.Constants.invoiceDTO.t_businessNameProperty, Common.Constants.invoiceDTO.t_abnProperty)
        Catch ex As Exception
            errorOnServer = 1
        End Try

        ' A zero result counts as failure, and that includes the case where the call threw and
        ' returnResults kept its default.
        If returnResults = 0 Then
            MsgBox("Sorry, we could not connect to the Internet to activate your account.")
            errorOnServer = 1
        End If

        If errorOnServer = 0 Then
            Dim key As Microsoft.Win32.RegistryKey
            ' Saving the number in the registry means the next load treats the account as
            ' activated.
            key = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\POS Inc.", True)

            key.SetValue("smsPro", returnResults)
            key.Close()
            smsProID = returnResults
            lblCustomerID.Text = smsProID


            btnActivateSMSPro.Visible = False
        End If
    End Sub

    Private Sub lnkRecharge_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkRecharge.LinkClicked
        Common.mainFunctions.openWebPage("https://elrodex.com.au/smspro/index.asp")
    End Sub

    ''' <summary>
    ''' btnSelect1 selects every row of ListBox1 and btnSelect2 clears them all. btnSelect3 and
    ''' btnSelect4 do the same for ListBox2.
    ''' </summary>
    Private Sub btnSelect1_Click(sender As Object, e As EventArgs) Handles btnSelect1.Click
        For a As Integer = 0 To ListBox1.Items.Count - 1
            ListBox1.SetSelected(a, True)
        Next
    End Sub

    Private Sub btnSelect2_Click(sender As Object, e As EventArgs) Handles btnSelect2.Click
        For a As Integer = 0 To ListBox1.Items.Count - 1
            ListBox1.SetSelected(a, False)
        Next
    End Sub

    Private Sub btnSelect3_Click(sender As Object, e As EventArgs) Handles btnSelect3.Click
        For a As Integer = 0 To ListBox2.Items.Count - 1
            ListBox2.SetSelected(a, True)
        Next
    End Sub

    Private Sub btnSelect4_Click(sender As Object, e As EventArgs) Handles btnSelect4.Click
        For a As Integer = 0 To ListBox2.Items.Count - 1
            ListBox2.SetSelected(a, False)
        Next
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox2.SelectedIndexChanged
        recalculateCustomerCount()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        recalculateCustomerCount()
    End Sub

    Sub recalculateCustomerCount()
        ' For example, 4 rows selected in ListBox1 and 3 in ListBox2 show 7 in lblCostNow, one
        ' credit per message.
        customerCount = 0

        For a As Integer = 0 To ListBox1.SelectedItems.Count - 1
            customerCount = customerCount + 1
        Next

        For a As Integer = 0 To ListBox2.SelectedItems.Count - 1
            customerCount = customerCount + 1
        Next

        lblCostNow.Text = customerCount
    End Sub
End Class
