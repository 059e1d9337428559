' Loads and saves the add-reservation form. On load it fills the table lists, picks a default
' duration and shows the chosen table, start time and date. On save it checks the name and any
' extra tables for duplicates and time conflicts before writing anything. It then writes one
' reservation per table, with matching contact and time rows, optionally adds a customer record
' and, for certain business names, sends a text notification through a web service client. The
' form state read here (tableID, t_day, t_month, t_year, t_starting_time) must be set before the
' form loads.
Imports JALRATIX.DTO.simplyTouchForTakeaway
Imports JALRATIX.Common
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports JALRATIX.DTO.Reservations
Imports JALRATIX.DAO.Reservations
Imports JALRATIX.DTO.Customer
Imports JALRATIX.DAO.Customer

Partial Public Class frmAddReservation
    Inherits System.Windows.Forms.Form



#Region "Settings"

    ''' <summary>
    ''' Highlights the general notes box and selects its text so typing replaces it. It also stores
    ''' the box in the shared txt field, which records the notes box that last gained focus.
    ''' </summary>
    Private Sub t_notes_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_notes.GotFocus
        t_notes.BackColor = Color.FromArgb(0, 173, 238)
        t_notes.SelectAll()
        txt = t_notes

    End Sub

    ''' <summary>
    ''' Only the colour is restored when focus leaves, so txt keeps pointing at this box until
    ''' another notes box takes focus.
    ''' </summary>
    Private Sub t_notes_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_notes.LostFocus
        t_notes.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    ''' <summary>
    ''' Does the same for the kitchen notes box, making it the target held in txt.
    ''' </summary>
    Private Sub t_kitchenNotes_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_kitchenNotes.GotFocus
        t_kitchenNotes.BackColor = Color.FromArgb(0, 173, 238)
        t_kitchenNotes.SelectAll()
        txt = t_kitchenNotes

    End Sub

    Private Sub t_kitchenNotes_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_kitchenNotes.LostFocus
        t_kitchenNotes.BackColor = Color.FromArgb(135, 135, 135)
    End Sub


#End Region

    ''' <summary>
    ''' Returns "Unallocated" for 0. IDs above 100 come back as the number itself, implicitly
    ''' converted to text. Other IDs index Constants.tableNames from zero, so ID 5 reads element 4.
    ''' Any exception, such as an ID past the end of the list, falls back to the numeric text.
    ''' </summary>
    Public Shared Function getTableName(ByVal tableID As Integer) As String
        If tableID = 0 Then
            Return "Unallocated"
        ElseIf tableID > 100 Then
            Return tableID
        Else
            Try
                Dim table As New tableNamesDTO
                table = Constants.tableNames(tableID - 1)
                Return table.tableNameProperty
            Catch ex As Exception
                Return tableID
            End Try
        End If
    End Function

    ''' <summary>
    ''' The table list and the delivery-hiding step run before the labels are filled, and the
    ''' delivery-showing step runs last.
    ''' </summary>
    Private Sub frmTableLevel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = New Point(15, 20)
        doTableList()
        doInvisbleDelivery()

        ' When the business name contains one specific marker, the first duration entry is the
        ' default; otherwise the fourth entry is used. The catch also gives the fourth entry if
        ' the invoice data or its business name cannot be read.
        Try
            If Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("LORVIVIK") Then
                t_duration.SelectedIndex = 0
            Else
                t_duration.SelectedIndex = 3

            End If

        Catch ex As Exception
            t_duration.SelectedIndex = 3
        End Try

        ' The label shows the raw table ID, and the next label shows the resolved name. The date
        ' is built as day, abbreviated month name, then year.
        lblCurrent.Text = tableID
        lblTableName.Text = getTableName(tableID)
        lblStarting.Text = t_starting_time
        ' Covers default to 2, and the cursor starts in the contact field.
        t_covers.Text = "2"
        lblFullDate.Text = t_day & " " & MonthName(t_month, True) & " " & t_year
        t_contact.Select()
        doVisbleDelivery()
    End Sub


    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click


        'CHECK IF ALL THE FIELDS ARE ENTERED:
        If t_name.Text.Trim() = "" Then
            ' A name that is empty or only spaces stops the save. The form hides while the modal
            ' message is open and reappears afterwards; the same pattern is used for every message
            ' below.
            frmInformation.lblInformation.Text = ("At least a Name must be entered.")
            Me.Hide()
            frmInformation.ShowDialog()
            Me.Show()
            Exit Sub
        End If

        'end checks

        Dim insertStr As String = String.Empty
        ' The customer insert is only built here. It runs after the reservation has been saved.
        ' "Walk-In" is refused as a customer name. Single quotes are doubled inside the literals,
        ' the contact text goes into the mobile column, and fixed placeholder day, month and year
        ' values are stored.
        If chAddToCustomers.Checked Then
            If t_name.Text.Trim = "" Or t_name.Text.Trim() = "Walk-In" Then
                frmInformation.lblInformation.Text = ("Please enter a name before saving to Customers Database!")
                Me.Hide()
                frmInformation.ShowDialog()
                Me.Show()
                Exit Sub
            End If
            insertStr = ("insert into customers (t_day, t_month, t_year, t_company, t_name, t_surname, t_account, t_date, t_show, [t_salut],[t_phone],[t_mobile],[t_email],[t_add1_1],[t_add2_1],[t_add3_1],[t_city_1],[t_postcode_1],[t_region_1],[t_country_1], t_loyaltyID, t_loyaltyDiscount) values " & _
                         "(1, 1, 1940, N'', N'" & t_name.Text.Trim().Replace("'", "''") & "', N'', 1, {fn now()}, 1, '', '', '" & t_contact.Text.Trim().Replace("'", "''") & "', '" & t_email.Text.Trim().Replace("'", "''") & "', '', '', '', '', '', '', '', 0, 0)")
        End If
        Dim resDB As New reservationDAOImpl
        Dim newTbl1, newTbl2, newTbl3, newTblID As Integer
        newTblID = tableID
        ' The label text "-- none selected --" means no extra table. Selected names are turned
        ' into IDs through getTableIDfromName, and slots left unselected stay 0.
        If lbl_tbl2.Text <> ("-- none selected --") Then
            Dim simpDb As New simplyTouchDAOImpl
            If lbl_tbl2.Text <> ("-- none selected --") Then newTbl1 = simpDb.getTableIDfromName(lbl_tbl2.Text)
            If lbl_tbl3.Text <> ("-- none selected --") Then newTbl2 = simpDb.getTableIDfromName(lbl_tbl3.Text)
            If lbl_tbl4.Text <> ("-- none selected --") Then newTbl3 = simpDb.getTableIDfromName(lbl_tbl4.Text)
            Dim samerror As Integer = 0

            ' The duplicate test depends on the highest filled slot. With a third table, every
            ' pair among the four IDs is compared; with a second, the three IDs are compared; with
            ' only the first, it is compared with the main table. For example, a main table of 4
            ' with an extra table that resolves to 4 sets samerror.
            If newTbl3 > 0 Then
                If newTblID = newTbl1 Or newTblID = newTbl2 Or newTblID = newTbl3 Or newTbl1 = newTbl2 Or newTbl1 = newTbl3 Or newTbl2 = newTbl3 Then
                    samerror = 1
                End If
            ElseIf newTbl2 > 0 Then
                If newTblID = newTbl1 Or newTblID = newTbl2 Or newTbl1 = newTbl2 Then
                    samerror = 1
                End If
            ElseIf newTbl1 > 0 Then
                If newTblID = newTbl1 Then
                    samerror = 1
                End If
            End If

            If samerror = 1 Then
                frmError.lblError.Text = "Please make sure your table and the newly allocated tables are different!"
                Me.Hide()
                frmError.ShowDialog()
                Me.Show()
                Exit Sub
            End If

            ' Each extra table is checked for the same date and the time range built by returnSQL,
            ' where a result of 1 means a clash. The first clash stops the save before any row is
            ' written.
            If newTbl1 > 0 Then
                If (resDB.isAvailable(t_year, t_month, t_day, newTbl1, returnSQL()) = 1) Then
                    frmInformation.lblInformation.Text = "Selected time for table: " & lbl_tbl2.Text & " conflicts with another reservation." & vbCrLf & "Please select a different table!"
                    Me.Hide()
                    frmInformation.ShowDialog()
                    Me.Show()
                    Exit Sub
                End If

            End If
            If newTbl2 > 0 Then
                If (resDB.isAvailable(t_year, t_month, t_day, newTbl2, returnSQL()) = 1) Then
                    frmInformation.lblInformation.Text = "Selected time for table: " & lbl_tbl3.Text & " conflicts with another reservation." & vbCrLf & "Please select a different table!"
                    Me.Hide()
                    frmInformation.ShowDialog()
                    Me.Show()
                    Exit Sub
                End If
            End If
            If newTbl3 > 0 Then
                If (resDB.isAvailable(t_year, t_month, t_day, newTbl3, returnSQL()) = 1) Then
                    frmInformation.lblInformation.Text = "Selected time for table: " & lbl_tbl4.Text & " conflicts with another reservation." & vbCrLf & "Please select a different table!"
                    Me.Hide()
                    frmInformation.ShowDialog()
                    Me.Show()
                    Exit Sub
                End If
            End If
        End If
        ' The main table is only checked when it is allocated; tableID 0 skips the availability
        ' test entirely.
        If tableID > 0 Then
            If (resDB.isAvailable(t_year, t_month, t_day, tableID, returnSQL()) = 1) Then
                frmInformation.lblInformation.Text = "Selected time conflicts with another reservation." & vbCrLf & "Please select a different duration!"
                Me.Hide()
                frmInformation.ShowDialog()
                Me.Show()
                Exit Sub

            End If
        End If
        ' One reservation DTO is filled once and reused for every table, with only its table ID
        ' changed later.
        Dim res As New reservationDTO
        Dim resc As New reservationContactDTO
        res.t_staffIDProperty = frmMain.theStaffID
        res.tableIDProperty = tableID
        res.t_yearProperty = t_year
        res.t_monthProperty = t_month
        res.t_dayProperty = t_day
        res.t_notesProperty = t_notes.Text
        res.t_KitchenNotesProperty = t_kitchenNotes.Text.Trim
        ' Maps the duration text to hours, so "1.5 Hours" gives 1.5. Text outside these six
        ' choices leaves the property at its default.
        If t_duration.Text = "30 Minutes" Then
            res.t_durationProperty = 0.5
        ElseIf t_duration.Text = "1 Hour" Then
            res.t_durationProperty = 1
        ElseIf t_duration.Text = "1.5 Hours" Then
            res.t_durationProperty = 1.5
        ElseIf t_duration.Text = "2 Hours" Then
            res.t_durationProperty = 2
        ElseIf t_duration.Text = "2.5 Hours" Then
            res.t_durationProperty = 2.5
        ElseIf t_duration.Text = "3 Hours" Then
            res.t_durationProperty = 3
        End If

        Dim resID, resID1, resID2, resID3 As Integer
        ' The main reservation is written first, and a positive ID means it succeeded. Only then
        ' are copies added for the extra tables, each returning its own ID.
        resID = resDB.addReservation(res)
        Dim sql As String
        If resID > 0 Then
            If lbl_tbl2.Text <> ("-- none selected --") Then
                If newTbl1 > 0 Then
                    res.tableIDProperty = newTbl1
                    resID1 = resDB.addReservation(res)
                End If
                If newTbl2 > 0 Then
                    res.tableIDProperty = newTbl2
                    resID2 = resDB.addReservation(res)
                End If
                If newTbl3 > 0 Then
                    res.tableIDProperty = newTbl3
                    resID3 = resDB.addReservation(res)
                End If
            End If

            ' One contact DTO is written for the main reservation. Its reservation ID is then
            ' swapped for each extra reservation that was created, so every table carries the same
            ' contact details.
            resc.reservationIDProperty = resID
            resc.t_contactProperty = t_contact.Text
            resc.t_coversProperty = t_covers.Text
            resc.t_emailProperty = t_email.Text
            resc.t_nameProperty = t_name.Text
            resDB.addReservationContact(resc)

            If resID1 > 0 Then
                resc.reservationIDProperty = resID1
                resDB.addReservationContact(resc)
            End If

            If resID2 > 0 Then
                resc.reservationIDProperty = resID2
                resDB.addReservationContact(resc)
            End If
            If resID3 > 0 Then
                resc.reservationIDProperty = resID3
                resDB.addReservationContact(resc)
            End If

            ' The column list begins here and returnInsertSQL supplies the rest of the statement
            ' for the given ID. One time row is written per created reservation.
            sql = "insert into reservationTime (reservationID," & returnInsertSQL(resID)

            resDB.addReservationTime(sql)


            If resID1 > 0 Then
                sql = "insert into reservationTime (reservationID," & returnInsertSQL(resID1)
                resDB.addReservationTime(sql)
            End If

            If resID2 > 0 Then
                sql = "insert into reservationTime (reservationID," & returnInsertSQL(resID2)
                resDB.addReservationTime(sql)
            End If
            If resID3 > 0 Then
                sql = "insert into reservationTime (reservationID," & returnInsertSQL(resID3)
                resDB.addReservationTime(sql)
            End If
            ' The customer row is only added after a successful reservation. The customerDTO
            ' passed in is empty, because all the data comes from insertStr.
            If insertStr <> "" Then
                Dim cusdb As New CustomerDAOImpl
                'added to customers
                Dim cus As New customerDTO
                cusdb.addCustomer(cus, insertStr)
            End If

            Try
                ' The business name selects the message text. A message is sent only when the
                ' trimmed contact is exactly 10 characters. Substring(1, 9) drops the first
                ' character, so a ten-digit number with a leading zero sends its remaining nine
                ' digits.
                If Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("LORRAVIK") Then

                    If t_contact.Text.Trim.Length = 10 Then
                        Dim msg As String = ("Thank you for making a reservation at Harbour Table for the " & t_day & " " & MonthName(t_month, True) & " " & t_year & " at " & lblStarting.Text & " for " & t_covers.Text _
                                            & " people. For any changes please contact the restaurant on 02 5550 1001. This is an automated message.")
                        Dim cl As New renvelixWS.JALRATIX_WSSoapClient
                        Try
                            ' The operation timeout is set to five hours. On failure the client is
                            ' aborted and the error rethrown, and the outer empty catch swallows
                            ' it, so the form still closes.
                            cl.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)
                            cl.sendNotification(56685, msg, t_contact.Text.Trim.Substring(1, 9), 25052, "Sam Taylor")
                            cl.Close()
                        Catch
                            cl.Abort()
                            Throw
                        End Try
                    End If
                ElseIf Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("SPICE OF LIFE") Then
                    If t_contact.Text.Trim.Length = 10 Then
                        Dim msg As String = ("Thank you for making a reservation at Corner Kitchen for the " & t_day & " " & MonthName(t_month, True) & " " & t_year & " at " & lblStarting.Text & " for " & t_covers.Text _
                                            & " people. For any changes please contact the restaurant on 02 5550 1002. This is an automated message.")
                        Dim cl As New renvelixWS.JALRATIX_WSSoapClient
                        Try
                            cl.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)
                            cl.sendNotification(56685, msg, t_contact.Text.Trim.Substring(1, 9), 25052, "Sam Taylor")
                            cl.Close()
                        Catch
                            cl.Abort()
                            Throw
                        End Try
                    End If

                ElseIf Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("CALLAVIA") Then

                    If t_contact.Text.Trim.Length = 10 Then
                        Dim msg As String = ("Thanks for your booking at Seabreeze Restaurant, this confirms your reservation on " & t_day & " " & MonthName(t_month, True) & " " & t_year & " at " & lblStarting.Text & " for " & t_covers.Text _
                                            & " people. Booking duration is 1.5 hours for breakfast, 2 hours for lunch & dinner. To alter your booking please call us on 5550 1003. SMS replies are not monitored.")
                        Dim cl As New renvelixWS.JALRATIX_WSSoapClient
                        ' In this branch the timeout is set before the Try, so only the send and
                        ' close are covered by the abort.
                        cl.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)
                        Try
                            cl.sendNotification(56685, msg, t_contact.Text.Trim.Substring(1, 9), 25062, "Seabreeze")
                            cl.Close()
                        Catch
                            cl.Abort()
                            Throw
                        End Try
                    End If

                End If

            Catch ex As Exception

            End Try
        Else
            ' When the main insert does not return a positive ID, nothing else is written and only
            ' the error is shown.
            frmError.lblError.Text = ("ERROR. We can't add your booking at this time!")
            Me.Hide()
            frmError.ShowDialog()
            Me.Show()
        End If
        ' The form closes after both the success and the failure path; the earlier validation
        ' exits leave it open.
        Me.Close()

    End Sub


End Class
