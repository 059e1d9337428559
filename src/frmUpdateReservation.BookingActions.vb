' Handles the actions on the update-reservation form: moving a booking to another table, setting
' the covers count, saving edited details, marking arrival or seating, deleting, changing the date
' and sending the guest a notification. Each database action builds a fresh reservationDAOImpl,
' passes it the form's bookingID and then closes the form, so those buttons end the edit session.
' Confirmations and validation errors go through the shared frmError dialog, and the code reads
' its returnClick once ShowDialog has returned. The three notification handlers choose the message
' text and sender arguments by searching the business name in Constants.invoiceDTO, then send
' through the renvelixWS SOAP client.
Imports JALRATIX.DAO.Reservations
Imports JALRATIX.Common
Partial Public Class frmUpdateReservation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each table button stores its number in tableNumber before calling doAdd, which reads it for
    ''' both the prompt and the update. The form closes afterwards whether or not the user confirmed
    ''' the move.
    ''' </summary>
    Private Sub tbl42_Click(sender As Object, e As EventArgs) Handles tbl42.Click
        Me.tableNumber = 42
        doAdd()
        Me.Close()
    End Sub

    Private Sub tbl43_Click(sender As Object, e As EventArgs) Handles tbl43.Click
        Me.tableNumber = 43
        doAdd()
        Me.Close()
    End Sub

    Private Sub tbl44_Click(sender As Object, e As EventArgs) Handles tbl44.Click
        Me.tableNumber = 44
        doAdd()
        Me.Close()
    End Sub

    Private Sub tbl45_Click(sender As Object, e As EventArgs) Handles tbl45.Click
        Me.tableNumber = 45
        doAdd()
        Me.Close()
    End Sub

    Private Sub tbl46_Click(sender As Object, e As EventArgs) Handles tbl46.Click
        Me.tableNumber = 46
        doAdd()
        Me.Close()
    End Sub

    Private Sub tbl47_Click(sender As Object, e As EventArgs) Handles tbl47.Click
        Me.tableNumber = 47
        doAdd()
        Me.Close()
    End Sub

    Private Sub tbl48_Click(sender As Object, e As EventArgs) Handles tbl48.Click
        Me.tableNumber = 48
        doAdd()
        Me.Close()
    End Sub

    Private Sub tbl49_Click(sender As Object, e As EventArgs) Handles tbl49.Click
        Me.tableNumber = 49
        doAdd()
        Me.Close()
    End Sub

    Private Sub tbl50_Click(sender As Object, e As EventArgs) Handles tbl50.Click
        Me.tableNumber = 50
        doAdd()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Asks for confirmation and, only if it is given, moves the booking to the table already
    ''' stored in tableNumber. It reads no arguments, so callers must set tableNumber first.
    ''' </summary>
    Sub doAdd()

        ' The form stays disabled while the modal confirmation is open and is re-enabled as soon
        ' as ShowDialog returns, before the answer is checked.
        Me.Enabled = False
        frmError.lblError.Text = "You are about to change booking to table: " & getTableName(Me.tableNumber) & ". Are you sure?"
        frmError.ShowDialog()
        Me.Enabled = True
        ' Only a returnClick of 1 counts as confirmation. Any other value leaves the booking on
        ' its current table.
        If frmError.returnClick = 1 Then
            'Construct the reservationDAO, the booking should already have all the required fields populated and
            'all that is left to do is to add the table. 
            Dim r1 As New reservationDAOImpl()
            ' This passes the new table with 0 as the third argument, while btnDelete passes table
            ' 0 with 1, so the same DAO call handles both moving and deleting.
            r1.updateReservation(bookingID, Me.tableNumber, 0)
        End If

    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Dim r1 As New reservationDAOImpl()
        ' Deletion goes through updateReservation with table 0 and a third argument of 1, and it
        ' runs without any confirmation prompt.
        r1.updateReservation(bookingID, 0, 1)
        Me.Close()
    End Sub

    Private Sub btnSeated_Click(sender As Object, e As EventArgs) Handles btnSeated.Click
        Dim r1 As New reservationDAOImpl()
        ' Only the seated flag is updated here. Edits typed into the form's fields are not saved
        ' by this button.
        r1.tickAsSeated(bookingID)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each covers button writes a fixed count into t_covers, and VB converts the Integer to text
    ''' implicitly. btn_1 to btn_12 give 1 to 12, while Button3 to Button14 give 13 to 24 in the
    ''' pairing shown; for example, Button9 gives 16 and Button3 gives 22.
    ''' </summary>
    Private Sub btn_1_Click(sender As Object, e As EventArgs) Handles btn_1.Click
        Me.t_covers.Text = 1
    End Sub

    Private Sub btn_2_Click(sender As Object, e As EventArgs) Handles btn_2.Click
        Me.t_covers.Text = 2
    End Sub

    Private Sub btn_3_Click(sender As Object, e As EventArgs) Handles btn_3.Click
        Me.t_covers.Text = 3
    End Sub

    Private Sub btn_4_Click(sender As Object, e As EventArgs) Handles btn_4.Click
        Me.t_covers.Text = 4
    End Sub

    Private Sub btn_5_Click(sender As Object, e As EventArgs) Handles btn_5.Click
        Me.t_covers.Text = 5
    End Sub

    Private Sub btn_6_Click(sender As Object, e As EventArgs) Handles btn_6.Click
        Me.t_covers.Text = 6
    End Sub

    Private Sub btn_7_Click(sender As Object, e As EventArgs) Handles btn_7.Click
        Me.t_covers.Text = 7
    End Sub

    Private Sub btn_8_Click(sender As Object, e As EventArgs) Handles btn_8.Click
        Me.t_covers.Text = 8
    End Sub

    Private Sub btn_9_Click(sender As Object, e As EventArgs) Handles btn_9.Click
        Me.t_covers.Text = 9
    End Sub

    Private Sub btn_10_Click(sender As Object, e As EventArgs) Handles btn_10.Click
        Me.t_covers.Text = 10
    End Sub

    Private Sub btn_11_Click(sender As Object, e As EventArgs) Handles btn_11.Click
        Me.t_covers.Text = 11
    End Sub

    Private Sub btn_12_Click(sender As Object, e As EventArgs) Handles btn_12.Click
        Me.t_covers.Text = 12
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Me.t_covers.Text = 13
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Me.t_covers.Text = 14
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Me.t_covers.Text = 15
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Me.t_covers.Text = 16
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.t_covers.Text = 17
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Me.t_covers.Text = 18
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Me.t_covers.Text = 19
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Me.t_covers.Text = 20
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Me.t_covers.Text = 21
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.t_covers.Text = 22
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.t_covers.Text = 23
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.t_covers.Text = 24
    End Sub

    Private Sub btnUpdateBooking_Click(sender As Object, e As EventArgs) Handles btnUpdateBooking.Click
        ' Covers is the only field converted before saving. Name, contact, email and notes are
        ' passed on exactly as typed.
        Dim covers As Integer
        Try
            ' The implicit string-to-Integer conversion throws when the text can't be read as a
            ' number, for example when the box is empty or holds letters. The Catch then shows the
            ' error and returns, so nothing is saved and the form stays open.
            covers = Me.t_covers.Text
        Catch ex As Exception
            frmError.lblError.Text = "Please enter a number in the covers section!"
            frmError.ShowDialog()
            Return
        End Try

        Dim r1 As New reservationDAOImpl()
        ' The details are saved in two separate calls, with notes written by the second. Nothing
        ' checks for a failure between them, and the form closes straight after.
        r1.updateReservationForUpdate1(bookingID, Me.t_name.Text, Me.t_contact.Text, _
                                       covers, Me.t_email.Text)
        r1.updateReservationForUpdate2(bookingID, Me.t_notes.Text)
        Me.Close()
    End Sub

    Private Sub btnArrived_Click(sender As Object, e As EventArgs) Handles btnArrived.Click
        Dim r1 As New reservationDAOImpl()
        ' Marks the booking as arrived and closes the form. Edits typed into the fields are not
        ' saved by this button.
        r1.tickAsArrived(bookingID)
        Me.Close()
    End Sub

    Private Sub btnRunningLate_Click(sender As Object, e As EventArgs) Handles btnRunningLate.Click
        ' A guest named exactly "Walk-In" is greeted as "Hi there". Any other name, including an
        ' empty one, goes into the greeting unchanged.
        Dim name As String = String.Empty
        If Me.t_name.Text = "Walk-In" Then
            name = "there"
        Else
            name = Me.t_name.Text
        End If
        ' Only the trimmed length is checked, so any ten characters pass. For example, "
        ' 0123456789 " trims to ten characters and is accepted.
        If Not Me.t_contact.Text.Trim.Length = 10 Then
            frmError.lblError.Text = "Mobile number isn't valid!"
            frmError.ShowDialog()
            Return
        End If
        ' The branches are tested in order and the first name fragment found wins. Upper-casing
        ' the business name makes the match ignore case.
        If Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("LORRAVIK") Then
            If Me.t_contact.Text.Trim.Length = 10 Then
                Dim message As String = "Hi " & name & ". You have a reservation at LorraVik. Are you still coming? For any changes please contact the restaurant on 02 5550 0101. NO REPLY."
                Dim elrodexWS As New renvelixWS.JALRATIX_WSSoapClient
                ' The SOAP operation timeout is set to five hours (5, 0, 0) before the call, and
                ' the client is closed right after sendNotification returns.
                elrodexWS.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)
                ' Substring(1, 9) drops the first character of the trimmed ten-character number
                ' and sends the other nine; for example, "0123456789" becomes "123456789".
                elrodexWS.sendNotification(56685, message, Me.t_contact.Text.Trim.Substring(1, 9), 25052, "Alex Morgan")
                elrodexWS.Close()
            End If
        ElseIf Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("ZALRATO") Then
            If Me.t_contact.Text.Trim.Length = 10 Then
                Dim message As String = "Hi " & name & ". You have a reservation at ZalraTo. Are you still coming? For any changes please contact the restaurant on 02 5550 0102. NO REPLY."
                Dim elrodexWS As New renvelixWS.JALRATIX_WSSoapClient
                elrodexWS.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)
                elrodexWS.sendNotification(56685, message, Me.t_contact.Text.Trim.Substring(1, 9), 25052, "Alex Morgan")
                elrodexWS.Close()
            End If
        ElseIf Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("CALLAVIA") Then
            If Me.t_contact.Text.Trim.Length = 10 Then
                Dim message As String = "Hi " & name & ". You have a reservation at Callavia Restaurant. Are you still coming? For any changes please contact the restaurant on 02 5550 0103. NO REPLY."
                Dim elrodexWS As New renvelixWS.JALRATIX_WSSoapClient
                elrodexWS.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)
                elrodexWS.sendNotification(56685, message, Me.t_contact.Text.Trim.Substring(1, 9), 25062, "Callavia")
                elrodexWS.Close()
            End If
        Else
            ' No notification is sent when the business name matches none of the fragments. Only
            ' the explanatory dialog appears.
            frmError.lblError.Text = "Option not available to your restaurant." & vbNewLine & "Please contact ELRODEX to activate it."
            frmError.ShowDialog()
        End If
    End Sub


    ''' <summary>
    ''' Uses the same validation, branch order and send steps as btnRunningLate; only the message
    ''' text differs. The form stays open after sending.
    ''' </summary>
    Private Sub btnTableReady_Click(sender As Object, e As EventArgs) Handles btnTableReady.Click
        Dim name As String = String.Empty
        If Me.t_name.Text = "Walk-In" Then
            name = "there"
        Else
            name = Me.t_name.Text
        End If
        If Not Me.t_contact.Text.Trim.Length = 10 Then
            frmError.lblError.Text = "Mobile number isn't valid!"
            frmError.ShowDialog()
            Return
        End If
        If Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("LORRAVIK") Then
            If Me.t_contact.Text.Trim.Length = 10 Then
                Dim message As String = "Hi " & name & ". Your table @ LorraVik is now ready! For any changes please contact the restaurant on 02 5550 0101."
                Dim elrodexWS As New renvelixWS.JALRATIX_WSSoapClient
                elrodexWS.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)
                elrodexWS.sendNotification(56685, message, Me.t_contact.Text.Trim.Substring(1, 9), 25052, "Alex Morgan")
                elrodexWS.Close()
            End If
        ElseIf Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("ZALRATO") Then
            If Me.t_contact.Text.Trim.Length = 10 Then
                Dim message As String = "Hi " & name & ". Your table @ ZalraTo is now ready! For any changes please contact the restaurant on 02 5550 0102."
                Dim elrodexWS As New renvelixWS.JALRATIX_WSSoapClient
                elrodexWS.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)
                elrodexWS.sendNotification(56685, message, Me.t_contact.Text.Trim.Substring(1, 9), 25052, "Alex Morgan")
                elrodexWS.Close()
            End If
        ElseIf Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("CALLAVIA") Then
            If Me.t_contact.Text.Trim.Length = 10 Then
                Dim message As String = "Hi " & name & ". Your table @ Callavia Restaurant is now ready! For any changes please contact the restaurant on 02 5550 0103. NO REPLY."
                Dim elrodexWS As New renvelixWS.JALRATIX_WSSoapClient
                elrodexWS.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)
                elrodexWS.sendNotification(56685, message, Me.t_contact.Text.Trim.Substring(1, 9), 25062, "Callavia")
                elrodexWS.Close()
            End If
        Else
            frmError.lblError.Text = "Option not available to your restaurant." & vbNewLine & "Please contact ELRODEX to activate it."
            frmError.ShowDialog()
        End If

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The date form receives the booking ID and the date shown on this form, and this form
        ' closes only after that dialog is dismissed.
        frmChangeDateReservation.reservationID = bookingID
        frmChangeDateReservation.theOriginalDate = Me.lblBookingDate.Text
        frmChangeDateReservation.ShowDialog()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds a booking summary from the date and time labels and the covers text as currently
    ''' typed. That text is not checked to be a number here, so whatever is in t_covers goes into
    ''' the message.
    ''' </summary>
    Private Sub btnTableSend_Click(sender As Object, e As EventArgs) Handles btnTableSend.Click
        Dim name As String = String.Empty
        If Me.t_name.Text = "Walk-In" Then
            name = "there"
        Else
            name = Me.t_name.Text
        End If
        If Not Me.t_contact.Text.Trim.Length = 10 Then
            frmError.lblError.Text = "Mobile number isn't valid!"
            frmError.ShowDialog()
            Return
        End If
        If Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("LORRAVIK") Then
            If Me.t_contact.Text.Trim.Length = 10 Then
                Dim message As String = "Hi " & name & ", you have a reservation at LorraVik Restaurant on the " & _
                     Me.lblBookedDate.Text & " at " & Me.lblTheBookingTime.Text & " for " & Me.t_covers.Text & _
                     " people.For any changes, please contact the restaurant on 02 5550 0101. NO REPLY."
                Dim elrodexWS As New renvelixWS.JALRATIX_WSSoapClient
                elrodexWS.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)
                elrodexWS.sendNotification(56685, message, Me.t_contact.Text.Trim.Substring(1, 9), 25052, "Alex Morgan")
                elrodexWS.Close()

            End If
        ElseIf Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("ZALRATO") Then
            If Me.t_contact.Text.Trim.Length = 10 Then
                Dim message As String = "Hi " & name & ", you have a reservation at ZalraTo on the " & _
                     Me.lblBookedDate.Text & " at " & Me.lblTheBookingTime.Text & " for " & Me.t_covers.Text & _
                     " people.For any changes, please contact the restaurant on 02 5550 0102. NO REPLY."
                Dim elrodexWS As New renvelixWS.JALRATIX_WSSoapClient
                elrodexWS.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)
                elrodexWS.sendNotification(56685, message, Me.t_contact.Text.Trim.Substring(1, 9), 25052, "Alex Morgan")
                elrodexWS.Close()

            End If
        ElseIf Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("CALLAVIA") Then
            If Me.t_contact.Text.Trim.Length = 10 Then
                Dim message As String = "Hi " & name & ", you have a reservation at Callavia Restaurant on the " & _
                     Me.lblBookingDate.Text & " at " & Me.lblTheBookingTime.Text & " for " & Me.t_covers.Text & _
                     " people.For any changes, please contact the restaurant on 02 5550 0103. NO REPLY."
                Dim elrodexWS As New renvelixWS.JALRATIX_WSSoapClient
                elrodexWS.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)
                elrodexWS.sendNotification(56685, message, Me.t_contact.Text.Trim.Substring(1, 9), 25062, "Callavia")
                elrodexWS.Close()

            End If
        Else
            frmError.lblError.Text = "Option not available to your restaurant." & vbNewLine & "Please contact ELRODEX to activate it."
            frmError.ShowDialog()
        End If
    End Sub


    ''' <summary>
    ''' Return the second best time occupied by the reservation.
    ''' </summary>
    Public Function returnSecondBestTime() As String
        ' VB string equality treats Nothing as equal to "", so startingTime falls back to
        ' timeSelected when it is either empty or Nothing.
        Dim time As String = String.Empty
        If Not startingTime = "" Then
            time = startingTime
        Else
            time = timeSelected
        End If
        Return time
    End Function

End Class
