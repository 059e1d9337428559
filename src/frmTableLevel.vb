Imports JALRATIX.DAO.simplyTouchForTakeaway

''' <summary>
''' Sets the floor level and the button shape of one table on the floor map. The floor map sets
''' currentTable, shows this dialog and reloads the map afterwards.
''' </summary>
Public Class frmTableLevel

    ''' <summary>
    ''' The table number being edited, set by the floor map before ShowDialog.
    ''' </summary>
    Public Shared currentTable As Integer

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmTableLevel_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Level codes are 1 Inside, 2 Outside, 3 Upstairs, 4 Downstairs, named as in the POS options.
    ''' Style codes are 0 to 4, as the floor map draws them. A table with no level yet shows Inside.
    ''' </summary>
    Private Sub frmTableLevel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim simplyTouchDAO As New simplyTouchDAOImpl

        lblTable.Text = "Table " & currentTable
        Try
            If Common.Constants.otherSettings.t_insideProperty <> "" Then rdLevel1.Text = Common.Constants.otherSettings.t_insideProperty
            If Common.Constants.otherSettings.t_outsideProperty <> "" Then rdLevel2.Text = Common.Constants.otherSettings.t_outsideProperty
            If Common.Constants.otherSettings.t_upstairsProperty <> "" Then rdLevel3.Text = Common.Constants.otherSettings.t_upstairsProperty
            If Common.Constants.otherSettings.t_downstairsProperty <> "" Then rdLevel4.Text = Common.Constants.otherSettings.t_downstairsProperty
        Catch ex As Exception
        End Try

        Dim t_level As Integer = simplyTouchDAO.getTableFloor(currentTable)
        If t_level = 2 Then
            rdLevel2.Checked = True
        ElseIf t_level = 3 Then
            rdLevel3.Checked = True
        ElseIf t_level = 4 Then
            rdLevel4.Checked = True
        Else
            rdLevel1.Checked = True
        End If

        Dim t_style As Integer = simplyTouchDAO.getTableStyle(currentTable)
        If t_style = 1 Then
            rdStyle1.Checked = True
        ElseIf t_style = 2 Then
            rdStyle2.Checked = True
        ElseIf t_style = 3 Then
            rdStyle3.Checked = True
        ElseIf t_style = 4 Then
            rdStyle4.Checked = True
        Else
            rdStyle0.Checked = True
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim t_level As Integer = 1
        If rdLevel2.Checked Then
            t_level = 2
        ElseIf rdLevel3.Checked Then
            t_level = 3
        ElseIf rdLevel4.Checked Then
            t_level = 4
        End If

        Dim t_style As Integer = 0
        If rdStyle1.Checked Then
            t_style = 1
        ElseIf rdStyle2.Checked Then
            t_style = 2
        ElseIf rdStyle3.Checked Then
            t_style = 3
        ElseIf rdStyle4.Checked Then
            t_style = 4
        End If

        Dim simplyTouchDAO As New simplyTouchDAOImpl
        simplyTouchDAO.changeTableLevel(currentTable, t_level, t_style)
        Me.Close()
    End Sub
End Class
