' Collects up to two shift time ranges for one staff member on one date and saves each one as a
' roster entry. Before the form is shown, the caller sets the shared fields t_staffID, t_staff,
' t_date and theDate. The load handler displays them and presets the four time boxes. Save turns
' each time into an integer, checks it, then calls addRoster once or twice.
Imports JALRATIX.Common.mainFunctions
Public Class frmAddRoster
    Public Shared t_staffID As Integer
    Public Shared t_staff As String
    Public Shared t_date As String
    Public Shared theDate As Date

    ''' <summary>
    ''' Escape closes the form without saving, after setting frmMain.modifyQuantity to -1.
    ''' </summary>
    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            frmMain.modifyQuantity = -1
            Me.Close()
        End If
    End Sub

    Private Sub frmMaintainClients_FormClosing(ByVal sender As System.Object, ByVal e As _
  System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Each time box turns blue on focus and grey on leave, and its text is selected so typing
    ''' replaces it.
    ''' </summary>
    Private Sub cboFrom_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFrom_1.GotFocus
        cboFrom_1.BackColor = Color.FromArgb(0, 173, 238)
        cboFrom_1.SelectAll()
    End Sub

    Private Sub cboFrom_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFrom_1.LostFocus
        cboFrom_1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub cboFrom_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFrom_2.GotFocus
        cboFrom_2.BackColor = Color.FromArgb(0, 173, 238)
        cboFrom_2.SelectAll()
    End Sub

    Private Sub cboFrom_2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFrom_2.LostFocus
        cboFrom_2.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub cboTo_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTo_1.GotFocus
        cboTo_1.BackColor = Color.FromArgb(0, 173, 238)
        cboTo_1.SelectAll()
    End Sub

    Private Sub cboTo_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTo_1.LostFocus
        cboTo_1.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub cboTo_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTo_2.GotFocus
        cboTo_2.BackColor = Color.FromArgb(0, 173, 238)
        cboTo_2.SelectAll()
    End Sub

    Private Sub cboTo_2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTo_2.LostFocus
        cboTo_2.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub frmTableLevel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If loading the icon fails, the error is ignored and the form keeps its default icon.
        Try
            Dim m As New Common.mainFunctions
            Me.Icon = m.doReturnIconForBackOffice()
        Catch ex As Exception

        End Try

        ' All four boxes start at item 48, so shift 2 stays at whatever value that item holds
        ' unless it is changed.
        cboFrom_1.SelectedIndex = 48
        cboFrom_2.SelectedIndex = 48
        cboTo_1.SelectedIndex = 48
        cboTo_2.SelectedIndex = 48
        lblDate.Text = t_date
        lblName.Text = t_staff
        cboFrom_1.Select()


    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Removing the colons turns a time into a comparable integer, for example "09:30" becomes
        ' 930 and "17:00" becomes 1700. So the box text must contain only digits and colons.
        Dim t1 As Integer = cboFrom_1.Text.Replace(":", "")
        Dim t2 As Integer = cboTo_1.Text.Replace(":", "")
        Dim t3 As Integer = cboFrom_2.Text.Replace(":", "")
        Dim t4 As Integer = cboTo_2.Text.Replace(":", "")

        ' A shift must end after it starts. From 1700 to 930 is rejected, and equal times are
        ' rejected too.
        If t1 >= t2 Then
            frmInformation.lblInformation.Text = "Shift 1 times aren't correct."
            frmInformation.ShowDialog()
        Else
            ' Shift 2 is checked and saved only when neither of its times is 1200. If either one
            ' is 1200, shift 2 is skipped completely, so only shift 1 is stored.
            If Not t3 = 1200 And Not t4 = 1200 Then
                If t3 >= t4 Then
                    frmInformation.lblInformation.Text = "Shift 2 times aren't correct."
                    frmInformation.ShowDialog()
                    Exit Sub
                End If
            End If


            ' Each valid shift becomes its own addRoster call for the same staff ID and date.
            Dim clientsDAO = New DAO.Staff.staffDAOImpl

            clientsDAO.addRoster(t_staffID, t1, t2, theDate)

            If Not t3 = 1200 And Not t4 = 1200 Then
                clientsDAO.addRoster(t_staffID, t3, t4, theDate)
            End If

            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
