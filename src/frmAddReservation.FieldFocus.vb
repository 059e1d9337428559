' Manages keyboard and focus behaviour for the reservation form's input boxes. Each box turns blue
' and selects its text on gaining focus, then returns to grey on losing it. The name, contact and
' email boxes also store themselves in the shared txt field when focused. Leaving the name box
' decides whether chAddToCustomers is shown, and leaving the contact box can run
' checkIfCustomerExist. Escape closes the form after setting frmMain.modifyQuantity to -1.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.IO.Ports
Imports System.Management
Partial Public Class frmAddReservation
    Inherits System.Windows.Forms.Form

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Chr(27) is Escape; setting Handled keeps the keystroke from being processed further.
        If e.KeyChar = Chr(27) Then
            e.Handled = True
            frmMain.modifyQuantity = -1

            Me.Close()
        End If
    End Sub
    Private Sub frmMaintainClients_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Disposing as the form closes frees its controls, so a new instance is needed to open it
        ' again.
        Me.Dispose()
    End Sub
    Private Sub t_name_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_name.GotFocus
        t_name.BackColor = Color.FromArgb(0, 173, 238)
        t_name.SelectAll()
        ' The covers and duration handlers do not set txt, so it keeps the last name, contact or
        ' email box.
        txt = t_name
    End Sub

    Private Sub t_name_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_name.LostFocus
        t_name.BackColor = Color.FromArgb(135, 135, 135)
        ' Here "And" evaluates both comparisons. The checkbox shows for any non-empty name except
        ' "Walk-In", so "Walk-In" or a cleared box hides it.
        If t_name.Text <> "" And t_name.Text <> "Walk-In" Then
            chAddToCustomers.Visible = True
        Else
            chAddToCustomers.Visible = False
        End If

    End Sub
    Private Sub t_contact_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_contact.GotFocus
        t_contact.BackColor = Color.FromArgb(0, 173, 238)
        t_contact.SelectAll()
        txt = t_contact
    End Sub
    Private Sub t_contact_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_contact.LostFocus
        t_contact.BackColor = Color.FromArgb(135, 135, 135)
        Try
            ' The trim check rejects blank text, but the length test counts the untrimmed text, so
            ' ten characters including spaces still trigger the lookup.
            If t_contact.Text.Trim() <> "" Then
                If t_contact.Text.Length = 10 Then
                    checkIfCustomerExist()
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub
    Private Sub t_email_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_email.GotFocus
        t_email.BackColor = Color.FromArgb(0, 173, 238)
        t_email.SelectAll()
        txt = t_email
    End Sub
    Private Sub t_email_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_email.LostFocus
        t_email.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub t_covers_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_covers.GotFocus
        t_covers.BackColor = Color.FromArgb(0, 173, 238)
        t_covers.SelectAll()
    End Sub
    Private Sub t_covers_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_covers.LostFocus
        t_covers.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
    Private Sub t_duration_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_duration.GotFocus
        t_duration.BackColor = Color.FromArgb(0, 173, 238)
        t_duration.SelectAll()
    End Sub
    Private Sub t_duration_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_duration.LostFocus
        t_duration.BackColor = Color.FromArgb(135, 135, 135)
    End Sub
End Class
