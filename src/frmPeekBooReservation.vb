' A modal slot picker for one date and table. The caller sets the shared fields for year, month,
' day, table and day kind before showing the form, then reads theReturn after it closes. On load,
' the day kind picks either seven Saturday slots (codes 1–7) or five Sunday slots (codes 8–12).
' Each slot is checked once through the reservation DAO, and its button is enabled only when that
' check returns 0. Clicking a button stores that slot's code and closes the form, while Escape,
' Cancel or an unknown day kind leave 0.
Imports JALRATIX.DAO.Reservations

Public Class frmPeekBooReservation
    ''' <summary>
    ''' Result read by the caller after closing: 0 means nothing chosen, and 1–12 is the slot code
    ''' of the clicked button. Being Shared, it outlives each form instance.
    ''' </summary>
    Public Shared theReturn As Integer = 0
    Public Shared theYear As Integer = 0
    Public Shared theMonth As Integer = 0
    Public Shared theDay As Integer = 0
    Public Shared theTable As Integer = 0
    ''' <summary>
    ''' 1 selects the Saturday slots and 2 the Sunday slots. Any other value, including the default
    ''' 0, makes Load close the form at once.
    ''' </summary>
    Public Shared isSaturdayOrSunday As Integer

    ''' <summary>
    ''' Escape behaves like Cancel. Marking the key handled stops it being processed further before
    ''' the form closes with result 0.
    ''' </summary>
    Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            theReturn = 0
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The form is disposed as soon as it begins closing, so each showing needs a new instance.
    ''' </summary>
    Private Sub frmMaintainClients_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub
   
    ''' <summary>
    ''' Makes one availability query per slot of the selected day: seven calls for Saturday and five
    ''' for Sunday. All calls share the same date and table fields.
    ''' </summary>
    Private Sub frmPeekBooReservation_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If isSaturdayOrSunday = 1 Or isSaturdayOrSunday = 2 Then
            Dim DAO As reservationDAOImpl = New reservationDAOImpl()
            If isSaturdayOrSunday = 1 Then
                ' The other day's buttons are only greyed here. This code never changes their
                ' Enabled state.
                btn_sun_1.BackColor = Drawing.Color.Gray
                btn_sun_2.BackColor = Drawing.Color.Gray
                btn_sun_3.BackColor = Drawing.Color.Gray
                btn_sun_4.BackColor = Drawing.Color.Gray
                btn_sun_5.BackColor = Drawing.Color.Gray
                ' The first argument is the slot code, the same number the matching button later
                ' returns. A result of 0 counts as free. This code only ever sets Enabled to True.
                If (DAO.isAvailablePeekBoo(1, theYear, theMonth, theDay, theTable) = 0) Then
                    btn_sat_1.Enabled = True
                End If
                If (DAO.isAvailablePeekBoo(2, theYear, theMonth, theDay, theTable) = 0) Then
                    btn_sat_2.Enabled = True
                End If
                If (DAO.isAvailablePeekBoo(3, theYear, theMonth, theDay, theTable) = 0) Then
                    btn_sat_3.Enabled = True
                End If
                If (DAO.isAvailablePeekBoo(4, theYear, theMonth, theDay, theTable) = 0) Then
                    btn_sat_4.Enabled = True
                End If
                If (DAO.isAvailablePeekBoo(5, theYear, theMonth, theDay, theTable) = 0) Then
                    btn_sat_5.Enabled = True
                End If
                If (DAO.isAvailablePeekBoo(6, theYear, theMonth, theDay, theTable) = 0) Then
                    btn_sat_6.Enabled = True
                End If
                If (DAO.isAvailablePeekBoo(7, theYear, theMonth, theDay, theTable) = 0) Then
                    btn_sat_7.Enabled = True
                End If
            Else
                btn_sat_1.BackColor = Drawing.Color.Gray
                btn_sat_2.BackColor = Drawing.Color.Gray
                btn_sat_3.BackColor = Drawing.Color.Gray
                btn_sat_4.BackColor = Drawing.Color.Gray
                btn_sat_5.BackColor = Drawing.Color.Gray
                btn_sat_6.BackColor = Drawing.Color.Gray
                btn_sat_7.BackColor = Drawing.Color.Gray
                ' Sunday codes continue after Saturday's. For example, if the query for code 10
                ' returns 0, btn_sun_3 is enabled, and clicking it gives theReturn = 10.
                If (DAO.isAvailablePeekBoo(8, theYear, theMonth, theDay, theTable) = 0) Then
                    btn_sun_1.Enabled = True
                End If
                If (DAO.isAvailablePeekBoo(9, theYear, theMonth, theDay, theTable) = 0) Then
                    btn_sun_2.Enabled = True
                End If
                If (DAO.isAvailablePeekBoo(10, theYear, theMonth, theDay, theTable) = 0) Then
                    btn_sun_3.Enabled = True
                End If
                If (DAO.isAvailablePeekBoo(11, theYear, theMonth, theDay, theTable) = 0) Then
                    btn_sun_4.Enabled = True
                End If
                If (DAO.isAvailablePeekBoo(12, theYear, theMonth, theDay, theTable) = 0) Then
                    btn_sun_5.Enabled = True
                End If
            End If
        Else
            ' With no valid day kind there is nothing to offer. The form closes during Load with
            ' result 0.
            theReturn = 0
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Explicit cancel, which leaves theReturn at 0 so the caller sees no selection.
    ''' </summary>
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        theReturn = 0
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each Saturday button n returns code n (1–7), matching the code queried for it in Load.
    ''' </summary>
    Private Sub btn_sat_1_Click(sender As System.Object, e As System.EventArgs) Handles btn_sat_1.Click
        theReturn = 1
        Me.Close()
    End Sub

    Private Sub btn_sat_2_Click(sender As System.Object, e As System.EventArgs) Handles btn_sat_2.Click
        theReturn = 2
        Me.Close()
    End Sub

    Private Sub btn_sat_3_Click(sender As System.Object, e As System.EventArgs) Handles btn_sat_3.Click
        theReturn = 3
        Me.Close()
    End Sub

    Private Sub btn_sat_4_Click(sender As System.Object, e As System.EventArgs) Handles btn_sat_4.Click
        theReturn = 4
        Me.Close()
    End Sub

    Private Sub btn_sat_5_Click(sender As System.Object, e As System.EventArgs) Handles btn_sat_5.Click
        theReturn = 5
        Me.Close()
    End Sub

    Private Sub btn_sat_6_Click(sender As System.Object, e As System.EventArgs) Handles btn_sat_6.Click
        theReturn = 6
        Me.Close()
    End Sub

    Private Sub btn_sat_7_Click(sender As System.Object, e As System.EventArgs) Handles btn_sat_7.Click
        theReturn = 7
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each Sunday button n returns code n + 7 (8–12), matching the code queried for it in Load.
    ''' </summary>
    Private Sub btn_sun_1_Click(sender As System.Object, e As System.EventArgs) Handles btn_sun_1.Click
        theReturn = 8
        Me.Close()
    End Sub

    Private Sub btn_sun_2_Click(sender As System.Object, e As System.EventArgs) Handles btn_sun_2.Click
        theReturn = 9
        Me.Close()
    End Sub

    Private Sub btn_sun_3_Click(sender As System.Object, e As System.EventArgs) Handles btn_sun_3.Click
        theReturn = 10
        Me.Close()
    End Sub

    Private Sub btn_sun_4_Click(sender As System.Object, e As System.EventArgs) Handles btn_sun_4.Click
        theReturn = 11
        Me.Close()
    End Sub

    Private Sub btn_sun_5_Click(sender As System.Object, e As System.EventArgs) Handles btn_sun_5.Click
        theReturn = 12
        Me.Close()
    End Sub
End Class
