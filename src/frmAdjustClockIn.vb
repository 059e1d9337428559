' A dialog for shifting a staff member's recorded clock time backward or forward by up to 120
' minutes. It has two parallel sections: one driven by the shared allStaff list and cboAllStaff,
' the other by allStaffOut and cboAllStaff2. Callers fill both lists before the form loads, and
' Load turns them into combo entries. Each Go button validates the minutes, applies a sign based
' on the direction combo, calls updateClockIn with the chosen staff ID, and closes the form.
Imports JALRATIX.DTO.Staff
Imports JALRATIX.DAO.Staff
Imports JALRATIX.Common


Public Class frmAdjustClockIn
    ''' <summary>
    ''' Item i of cboAllStaff is built from item i of this list, so the combo's SelectedIndex is
    ''' used directly as an index into it.
    ''' </summary>
    Public Shared allStaff As New List(Of staffDTO)
    Public Shared allStaffOut As New List(Of staffDTO)
    ''' <summary>
    ''' Used by both minutes boxes to filter keystrokes through checkIfNumberIsInteger.
    ''' </summary>
    Dim mainFunctions As New mainFunctions

    Private Sub t_minutes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_minutes.KeyPress
        Try
            mainFunctions.checkIfNumberIsInteger(sender, e)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub t_minutes2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_minutes2.KeyPress
        Try
            mainFunctions.checkIfNumberIsInteger(sender, e)
        Catch ex As Exception

        End Try
    End Sub

    Public Sub me_KeyPress(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.KeyPressEventArgs) _
            Handles Me.KeyPress
        ' Marking the key handled stops Escape from being processed further before the form
        ' closes.
        If (e.KeyChar = Chr(Keys.Escape)) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub btnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub cboAllStaff_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAllStaff.SelectedIndexChanged
        ' The detail panel shows only when a real staff entry is chosen, and the placeholder hides
        ' it.
        If cboAllStaff.Text <> "Select Staff" Then
            Panel2.Visible = True
        Else
            Panel2.Visible = False
        End If
    End Sub

    Private Sub cboAllStaff2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAllStaff2.SelectedIndexChanged
        If cboAllStaff2.Text <> "Select Staff" Then
            Panel22.Visible = True
        Else
            Panel22.Visible = False
        End If
    End Sub

    Private Sub frmAdjustClockIn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim objComFuncts As New Common.mainFunctions
            Me.Icon = objComFuncts.doReturnIconForBackOffice
        Catch ex As Exception

        End Try

        cboAllStaff.Items.Clear()
        ' Index 0 is the direction that the buttons turn into a negative offset.
        cboBackOrForward.SelectedIndex = 0

        For i As Integer = 0 To allStaff.Count - 1
            ' Each entry shows the name and the value of t_phoneProperty converted to a date, in
            ' short time format.
            cboAllStaff.Items.Add(allStaff(i).t_nameProperty & " @:" & CDate(allStaff(i).t_phoneProperty).ToString("t"))
        Next

        ' The placeholder goes after all staff entries. With 3 staff, entries sit at 0–2 and the
        ' placeholder at 3, so selecting index Count picks it.
        cboAllStaff.Items.Add("Select Staff")
        cboAllStaff.SelectedIndex = allStaff.Count


        cboAllStaff2.Items.Clear()
        cboBackOrForward2.SelectedIndex = 0

        For i As Integer = 0 To allStaffOut.Count - 1
            cboAllStaff2.Items.Add(allStaffOut(i).t_nameProperty & " @:" & CDate(allStaffOut(i).t_phoneProperty).ToString("t"))
        Next

        cboAllStaff2.Items.Add("Select Staff")
        cboAllStaff2.SelectedIndex = allStaffOut.Count
    End Sub

    Private Sub btnPrintReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintReport.Click
        ' This guard keeps the placeholder index, which has no list entry, from reaching allStaff.
        If cboAllStaff.Text = "Select Staff" Then
            Exit Sub
        End If

        Dim mins As Integer
        Try
            ' The implicit string-to-Integer conversion throws on empty or non-numeric text, and
            ' the user is then asked to enter the minutes.
            mins = t_minutes.Text
        Catch ex As Exception
            MsgBox("Please enter the number of minutes")
            Return
        End Try

        ' Only the upper bound is checked here. For example, 90 passes and 150 is rejected.
        If mins > 120 Then
            MsgBox("Maximum of 2 hour is allowed")
            Return
        End If

        Dim staffDAOImpl As New staffDAOImpl

        ' With direction index 0, 15 minutes is sent as -15; any other direction sends +15.
        If cboBackOrForward.SelectedIndex = 0 Then
            staffDAOImpl.updateClockIn(allStaff(cboAllStaff.SelectedIndex).t_staffIDProperty, mins * -1)
        Else
            staffDAOImpl.updateClockIn(allStaff(cboAllStaff.SelectedIndex).t_staffIDProperty, mins)
        End If

        ' The form closes only after the update call returns.
        Me.Close()
    End Sub

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        If cboAllStaff2.Text = "Select Staff" Then
            Exit Sub
        End If

        Dim mins As Integer
        Try
            ' This uses the same conversion and prompt as the first section, but reads t_minutes2.
            mins = t_minutes2.Text
        Catch ex As Exception
            MsgBox("Please enter the number of minutes")
            Return
        End Try

        If mins > 120 Then
            MsgBox("Maximum of 2 hour is allowed")
            Return
        End If

        Dim staffDAOImpl As New staffDAOImpl

        ' The second section follows the same sign rule, indexing allStaffOut with cboAllStaff2's
        ' selection.
        If cboBackOrForward2.SelectedIndex = 0 Then
            staffDAOImpl.updateClockIn(allStaffOut(cboAllStaff2.SelectedIndex).t_staffIDProperty, mins * -1)
        Else
            staffDAOImpl.updateClockIn(allStaffOut(cboAllStaff2.SelectedIndex).t_staffIDProperty, mins)
        End If

        Me.Close()
    End Sub
End Class
