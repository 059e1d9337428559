' Lets a user text each staff member their roster for the week starting at theDate, checking SMS
' credit first. Load reads the week's roster, shows the date and message count, reads the store
' number from the local machine registry, and asks the web service how much credit that store has.
' If there is no store number or too little credit, the send button is disabled. Otherwise
' btnSave_Click rebuilds the roster and sends one message per staff member who has shifts. Each
' message uses getDateName to turn stored times into clock text, and the shown credit is lowered
' by the number of messages sent.
Imports JALRATIX.DTO.Staff
Imports System.ServiceModel
Imports JALRATIX.DAO.Staff

Public Class frmRosterSMS

    ''' <summary>
    ''' Shared start date of the week, which Load and btnSave_Click both read; it has to be set
    ''' before the form is shown.
    ''' </summary>
    Public Shared theDate As Date

    ''' <summary>
    ''' creditLeft holds the balance from the web service and is lowered after sending. storeID
    ''' stays 0 unless the credit check in Load passes, and only then is the send button left
    ''' enabled.
    ''' </summary>
    Private creditLeft, storeID As Integer

    Public Sub me_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        ' Key code 27 is Escape. It marks the key handled, sets frmMain.modifyQuantity to -1 and
        ' closes the form.
        If Asc(e.KeyChar) = 27 Then
            e.Handled = True
            frmMain.modifyQuantity = -1
            Me.Close()
        End If

    End Sub

    Private Sub frmMaintainClients_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Disposing on close releases this instance and its controls, so it cannot be shown again.
        Me.Dispose()

    End Sub

    Private Sub frmTableLevel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'Set the correct Icon for Stock
        Try
            'Set the correct Icon for Stock
            Dim theCommonFuncs As New Common.mainFunctions
            ' Any failure while loading the icon is swallowed, and the form keeps its default
            ' icon.
            Me.Icon = theCommonFuncs.doReturnIconForBackOffice
        Catch ex As Exception

        End Try

        Dim theList As New List(Of staffRosterDTO)
        Dim theDAO As New staffDAOImpl()
        theList = theDAO.getRosterForWeek(theDate)

        ' Builds the label from day number, the current culture's short month name and year, for
        ' example "5 Mar" followed by the year; the same text is later put into every message.
        lblDate.Text = theDate.Day & " " & theDate.ToString("MMM") & " " & theDate.Year
        ' The count is stored as label text and read back with CInt in the credit check below.
        lblSMSCount.Text = theList.Count

        If theList.Count = 0 Then
            frmInformation.lblInformation.Text = "There are no hours within time frame!"
            frmInformation.ShowDialog()
            ' Close does not leave Load by itself, so Load is left here after the
            ' empty-roster message.
            Me.Close()
            Exit Sub
        End If

        'Check how many credits in 
        Dim storeIDNumber As Integer = 0

        Try
            'Assign Store for Till
            Dim regKey As Microsoft.Win32.RegistryKey
            ' Holds the raw registry value, which is either Nothing or something CInt can convert.
            Dim passwordCheck As Object
            ' If the registry key is missing, OpenSubKey returns Nothing and GetValue throws. The
            ' outer Catch then leaves the store at 0. The key is opened read-only for this read.
            regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\POS Inc.")
            passwordCheck = regKey.GetValue("storeID")
            regKey.Close()


            ' When the value is absent, "0" is written back so the key exists next time. The store
            ' still counts as 0, so the no-credit path below is taken. Writing needs write access
            ' under LocalMachine, and any failure is ignored.
            If passwordCheck Is Nothing Then
                storeIDNumber = 0

                Try
                    ' Assign the corresponding Store for this Till in registry
                    regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\POS Inc.", True)
                    regKey.SetValue("storeID", "0")
                    regKey.Close()
                Catch ex As Exception

                End Try

            Else
                ' A value that CInt cannot convert throws, and the outer Catch turns it into 0.
                storeIDNumber = CInt(passwordCheck)

            End If
        Catch ex As Exception
            storeIDNumber = 0
        End Try


        ' Store 0 is treated as having no credit: the web service is never called and sending is
        ' blocked.
        If storeIDNumber = 0 Then
            frmError.lblError.Text = "You're out of SMS Credits." & vbNewLine & "Please contact ELRODEX POS for instant recharge."
            frmError.ShowDialog()

            creditLeft = 0

            btnSave.Enabled = False
        Else

            Dim ws1 As New renvelixWS.JALRATIX_WSSoapClient()

            ' TimeSpan(5, 0, 0) is five hours, so a slow service call waits that long before
            ' timing out.
            ws1.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)
            ' The first argument is a fixed number and the second is this till's store. The
            ' returned balance is compared against the number of roster entries; for example, 3
            ' entries with 2 credits fails the check.
            creditLeft = ws1.SMSremainingCredit(432798, storeIDNumber)
            ws1.Close()
            'Check that SMS credit has enough credit
            If creditLeft < CInt(lblSMSCount.Text) Then
                frmError.lblError.Text = "You do not have enough SMS credits for this." & vbNewLine & "Please contact ELRODEX POS to update your account."
                frmError.ShowDialog()
                Me.creditLeft = creditLeft
                btnSave.Enabled = False
            Else
                ' Only this path keeps btnSave enabled, so the send always uses a non-zero store
                ' number.
                Me.storeID = storeIDNumber
            End If
        End If

        ' Shows the balance; on the no-store path this is 0.
        lblRemaining.Text = "Remaining Credit: " & creditLeft

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        'Send SMSs out
        Dim theList As New List(Of staffRosterDTO)()
        Dim theDAO As New staffDAOImpl()
        ' The roster is fetched again here, not reused from Load.
        theList = theDAO.getRosterForWeek(theDate)
        Dim sentCount As Integer = 0

        For i As Integer = 0 To theList.Count - 1
            ' Each message starts with the staff name and the week label; the day lines are added
            ' after it.
            Dim contentOfSMS As String = "Dear " & theList(i).t_nameProperty & ", your Roster for week starting: " & lblDate.Text & ". "
            Dim theDays As String = String.Empty
            Dim rosterListForThisStaff As New List(Of staffRosterStaffDTO)()

            ' Offsets 0 to 6 cover seven days starting at theDate.
            For dates As Integer = 0 To 6
                rosterListForThisStaff = theDAO.getTodayRosterFor(theDate.AddDays(dates), theList(i).t_staffIDProperty)
                ' One shift gives a line like "Mon: 9:00 a.m. - 5:00 p.m. ". With two or more
                ' shifts, only the first two are written, joined by ", then:".
                If rosterListForThisStaff.Count = 1 Then
                    theDays &= theDate.AddDays(0).AddDays(dates).ToString("ddd") & ": " & getDateName(rosterListForThisStaff(0).t_fromProperty) & " - " & getDateName(rosterListForThisStaff(0).t_toProperty) & ". "
                ElseIf rosterListForThisStaff.Count > 1 Then
                    theDays &= theDate.AddDays(0).AddDays(dates).ToString("ddd") & ": " & getDateName(rosterListForThisStaff(0).t_fromProperty) & " - " & getDateName(rosterListForThisStaff(0).t_toProperty) & ", then: " & getDateName(rosterListForThisStaff(1).t_fromProperty) & " - " & getDateName(rosterListForThisStaff(1).t_toProperty) & ". "
                End If

            Next


            ' Staff with no shifts in the week get no message and do not count toward sentCount.
            If theDays <> "" Then
                'Send SMS
                Dim ws As New renvelixWS.JALRATIX_WSSoapClient()
                ws.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)

                Dim val As Integer
                Try
                    ' Spaces are removed from t_positionProperty and the rest is converted with
                    ' CInt. A non-numeric value throws inside this Try and counts as a failed
                    ' send, as does any service error.
                    val = ws.SMSsend(432798, Me.storeID, CInt(theList(i).t_positionProperty.Replace(" ", "")), contentOfSMS & theDays)
                Catch ex As Exception
                    val = 1
                End Try
                ' A faulted WCF channel throws if closed normally, so it is aborted instead.
                If ws.State = CommunicationState.Faulted Then ws.Abort() Else ws.Close()

                ' Only a return of 1 counts as failure; any other value counts as sent.
                If val = 1 Then
                    frmError.lblError.Text = "SMS to: " & theList(i).t_nameProperty & " could not be sent :("
                    frmError.ShowDialog()
                Else
                    sentCount += 1
                End If
            End If

        Next

        ' This message is shown after the loop whatever the individual results were.
        frmInformation.lblInformation.Text = "All SMSs have been sent out!"
        frmInformation.ShowDialog()

        ' One credit is subtracted for every message that was sent.
        Me.creditLeft -= sentCount
        ' Here the label shows only the number, without the "Remaining Credit:" prefix used in
        ' Load.
        lblRemaining.Text = creditLeft

        Me.Close()
    End Sub

    ''' <summary>
    ''' Converts a time stored as an hhmm integer in quarter-hour steps to 12-hour text. For
    ''' example, 1345 gives "1:45 p.m." and 0 gives "00:00 a.m.". Any value not listed, such as
    ''' 1310, returns an empty string, which then appears blank in the message.
    ''' </summary>
    Public Function getDateName(theTime As Integer) As String
        Dim timeName As String = ""

        Select Case theTime
            Case 0
                timeName = "00:00 a.m."
            Case 15
                timeName = "00:15 a.m."
            Case 30
                timeName = "00:30 a.m."
            Case 45
                timeName = "00:45 a.m."
            Case 100
                timeName = "1:00 a.m."
            Case 115
                timeName = "1:15 a.m."
            Case 130
                timeName = "1:30 a.m."
            Case 145
                timeName = "1:45 a.m."
            Case 200
                timeName = "2:00 a.m."
            Case 215
                timeName = "2:15 a.m."
            Case 230
                timeName = "2:30 a.m."
            Case 245
                timeName = "2:45 a.m."
            Case 300
                timeName = "3:00 a.m."
            Case 315
                timeName = "3:15 a.m."
            Case 330
                timeName = "3:30 a.m."
            Case 345
                timeName = "3:45 a.m."
            Case 400
                timeName = "4:00 a.m."
            Case 415
                timeName = "4:15 a.m."
            Case 430
                timeName = "4:30 a.m."
            Case 445
                timeName = "4:45 a.m."
            Case 500
                timeName = "5:00 a.m."
            Case 515
                timeName = "5:15 a.m."
            Case 530
                timeName = "5:30 a.m."
            Case 545
                timeName = "5:45 a.m."
            Case 600
                timeName = "6:00 a.m."
            Case 615
                timeName = "6:15 a.m."
            Case 630
                timeName = "6:30 a.m."
            Case 645
                timeName = "6:45 a.m."
            Case 700
                timeName = "7:00 a.m."
            Case 715
                timeName = "7:15 a.m."
            Case 730
                timeName = "7:30 a.m."
            Case 745
                timeName = "7:45 a.m."
            Case 800
                timeName = "8:00 a.m."
            Case 815
                timeName = "8:15 a.m."
            Case 830
                timeName = "8:30 a.m."
            Case 845
                timeName = "8:45 a.m."
            Case 900
                timeName = "9:00 a.m."
            Case 915
                timeName = "9:15 a.m."
            Case 930
                timeName = "9:30 a.m."
            Case 945
                timeName = "9:45 a.m."
            Case 1000
                timeName = "10:00 a.m."
            Case 1015
                timeName = "10:15 a.m."
            Case 1030
                timeName = "10:30 a.m."
            Case 1045
                timeName = "10:45 a.m."
            Case 1100
                timeName = "11:00 a.m."
            Case 1115
                timeName = "11:15 a.m."
            Case 1130
                timeName = "11:30 a.m."
            Case 1145
                timeName = "11:45 a.m."
            Case 1200
                timeName = "12:00 p.m."
            Case 1215
                timeName = "12:15 p.m."
            Case 1230
                timeName = "12:30 p.m."
            Case 1245
                timeName = "12:45 p.m."
            Case 1300
                timeName = "1:00 p.m."
            Case 1315
                timeName = "1:15 p.m."
            Case 1330
                timeName = "1:30 p.m."
            Case 1345
                timeName = "1:45 p.m."
            Case 1400
                timeName = "2:00 p.m."
            Case 1415
                timeName = "2:15 p.m."
            Case 1430
                timeName = "2:30 p.m."
            Case 1445
                timeName = "2:45 p.m."
            Case 1500
                timeName = "3:00 p.m."
            Case 1515
                timeName = "3:15 p.m."
            Case 1530
                timeName = "3:30 p.m."
            Case 1545
                timeName = "3:45 p.m."
            Case 1600
                timeName = "4:00 p.m."
            Case 1615
                timeName = "4:15 p.m."
            Case 1630
                timeName = "4:30 p.m."
            Case 1645
                timeName = "4:45 p.m."
            Case 1700
                timeName = "5:00 p.m."
            Case 1715
                timeName = "5:15 p.m."
            Case 1730
                timeName = "5:30 p.m."
            Case 1745
                timeName = "5:45 p.m."
            Case 1800
                timeName = "6:00 p.m."
            Case 1815
                timeName = "6:15 p.m."
            Case 1830
                timeName = "6:30 p.m."
            Case 1845
                timeName = "6:45 p.m."
            Case 1900
                timeName = "7:00 p.m."
            Case 1915
                timeName = "7:15 p.m."
            Case 1930
                timeName = "7:30 p.m."
            Case 1945
                timeName = "7:45 p.m."
            Case 2000
                timeName = "8:00 p.m."
            Case 2015
                timeName = "8:15 p.m."
            Case 2030
                timeName = "8:30 p.m."
            Case 2045
                timeName = "8:45 p.m."
            Case 2100
                timeName = "9:00 p.m."
            Case 2115
                timeName = "9:15 p.m."
            Case 2130
                timeName = "9:30 p.m."
            Case 2145
                timeName = "9:45 p.m."
            Case 2200
                timeName = "10:00 p.m."
            Case 2215
                timeName = "10:15 p.m."
            Case 2230
                timeName = "10:30 p.m."
            Case 2245
                timeName = "10:45 p.m."
            Case 2300
                timeName = "11:00 p.m."
            Case 2315
                timeName = "11:15 p.m."
            Case 2330
                timeName = "11:30 p.m."
            Case 2345
                timeName = "11:45 p.m."
        End Select

        Return timeName

    End Function

End Class
