Imports JALRATIX.DAO.Reservations

''' <summary>
''' Settings of the online reservation app: one row per session with its name, its covers and a
''' tick for each half hour from 7:00 to 23:30 that can be booked, plus the message shown to
''' customers. Each row is saved under its own ID.
''' </summary>
Public Class frmOnlineBooking

    ''' <summary>
    ''' Column names of the half-hour slots, in the order they are shown.
    ''' </summary>
    Dim slotFields As New List(Of String)

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmOnlineBooking_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmOnlineBooking_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgSessions.Columns.Add("ID", "ID")
        dgSessions.Columns(0).Visible = False
        dgSessions.Columns.Add("t_session", "Session")
        dgSessions.Columns(1).Width = 120
        dgSessions.Columns.Add("t_covers", "Covers")
        dgSessions.Columns(2).Width = 55
        For hour As Integer = 7 To 23
            slotFields.Add("t_" & hour)
            slotFields.Add("t_" & hour & "_half")
        Next
        For Each field As String In slotFields
            Dim slot As New DataGridViewCheckBoxColumn
            slot.Name = field
            slot.HeaderText = field.Replace("t_", "").Replace("_half", ":30")
            If Not slot.HeaderText.Contains(":") Then slot.HeaderText = slot.HeaderText & ":00"
            slot.Width = 45
            dgSessions.Columns.Add(slot)
        Next

        Dim reservationDAO As New reservationDAOImpl
        For Each session As DTO.Reservations.onlineBookingDTO In reservationDAO.getOnlineBooking()
            Dim index As Integer = dgSessions.Rows.Add()
            dgSessions.Rows(index).Cells(0).Value = session.IDProperty
            dgSessions.Rows(index).Cells(1).Value = session.t_sessionProperty
            dgSessions.Rows(index).Cells(2).Value = session.t_coversProperty
            For Each field As String In slotFields
                dgSessions.Rows(index).Cells(field).Value = CInt(CallByName(session, field & "Property", CallType.Get)) = 1
            Next
            t_message.Text = session.t_messageProperty
        Next
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Covers that are not a whole number are saved as 0.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        dgSessions.EndEdit()
        Dim reservationDAO As New reservationDAOImpl
        For Each row As DataGridViewRow In dgSessions.Rows
            Dim ID As Integer = CInt(row.Cells(0).Value)
            Dim covers As Integer = 0
            Try
                covers = CInt(row.Cells(2).Value)
            Catch ex As Exception
            End Try
            reservationDAO.saveSessionName(CStr(If(row.Cells(1).Value, "")), ID)
            reservationDAO.saveCovers(covers, ID)
            For Each field As String In slotFields
                reservationDAO.saveTime(field, IIf(CBool(If(row.Cells(field).Value, False)), 1, 0), ID)
            Next
        Next
        reservationDAO.saveBookingMessage(t_message.Text)

        frmInformation.lblInformation.Text = "The online booking settings have been saved."
        frmInformation.ShowDialog()
    End Sub
End Class
