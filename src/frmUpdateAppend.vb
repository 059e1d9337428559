''' <summary>
''' Collects an append item's name, additional cost, show flag and color, and hands the result back
''' through frmManageAppends.appendDTO before the form closes. OK builds a filled appendDTO from the
''' controls, while Cancel and Escape store a new empty appendDTO instead, so every way out replaces
''' that field. The two show checkboxes act as a mutually exclusive pair. The color list opens at
''' the index held in the shared bgColor.
''' </summary>
Public Class frmUpdateAppend
    Public Shared bgColor As Integer
    Public Shared t_show As Integer

    Dim mainFunctions As New Common.mainFunctions

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            e.Handled = True
            ' Escape does the same as Cancel, so nothing typed here is returned.
            frmManageAppends.appendDTO = New DTO.Product.appendDTO()

            Me.Close()

        End If
    End Sub

    Private Sub t_cost_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_cost.GotFocus
        ' Selecting the existing text on focus lets typing replace it; LostFocus puts the gray
        ' back.
        t_cost.BackColor = Color.FromArgb(0, 173, 238)
        t_cost.SelectAll()

    End Sub

    Private Sub t_cost_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_cost.LostFocus
        t_cost.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_item_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item.GotFocus
        t_item.BackColor = Color.FromArgb(0, 173, 238)
        t_item.SelectAll()

    End Sub

    Private Sub t_item_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_item.LostFocus
        t_item.BackColor = Color.FromArgb(135, 135, 135)
    End Sub


    Private Sub t_cost_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_cost.KeyPress
        Try
            ' Each keystroke goes through checkIfNumberIsDouble, and any exception it throws is
            ' ignored so typing carries on.
            mainFunctions.checkIfNumberIsDouble(sender, e)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Set to 1 while chk3_1's handler changes chk3_2, so that chk3_2's handler setting chk3_1 back
    ''' does not run chk3_1's color logic a second time.
    ''' </summary>
    Dim goThroughCheck As Integer = 0

    Private Sub chk3_1CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk3_1.CheckedChanged
        If goThroughCheck = 0 Then
            If chk3_1.Checked = True Then
                goThroughCheck = 1
                chk3_1.ForeColor = Color.FromArgb(0, 173, 238)
                chk3_2.ForeColor = Color.White
                chk3_2.Checked = False
                goThroughCheck = 0
            Else
                goThroughCheck = 1
                chk3_1.ForeColor = Color.White
                chk3_2.ForeColor = Color.FromArgb(0, 173, 238)
                chk3_2.Checked = True
                goThroughCheck = 0

            End If

        End If

    End Sub

    Private Sub chk3_2CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk3_2.CheckedChanged
        ' Keeps chk3_1 the inverse of chk3_2, and chk3_1's handler then sets the colors. For
        ' example, checking chk3_2 unchecks chk3_1, whose Else branch turns chk3_2's text blue.
        If chk3_2.Checked = True Then
            chk3_1.Checked = False

        Else
            chk3_1.Checked = True

        End If


    End Sub

    Private Sub frmUpdateCategory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            Dim iconFunctions As New Common.mainFunctions
            Me.Icon = iconFunctions.doReturnIconForBackOffice()

        Catch ex As Exception

        End Try


        ' bgColor has to be a valid index in t_color. chk3_1 starts checked, so a new append
        ' defaults to a show value of 1.
        t_color.SelectedIndex = bgColor
        chk3_1.Checked = True

        t_item.Select()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Dim apppDTO As New DTO.Product.appendDTO
        apppDTO.IDProperty = 1
        ' Single quotes are doubled, which is the SQL escape for a quote inside a string literal.
        apppDTO.t_itemProperty = t_item.Text.Replace("'", "''")

        ' A blank cost is saved as 0. Text that CDbl cannot parse, such as "abc", shows a message
        ' and is also saved as 0.
        If t_cost.Text.Trim = "" Then
            apppDTO.t_costProperty = 0
        Else
            Try
                apppDTO.t_costProperty = CDbl(t_cost.Text)
            Catch ex As Exception
                My.Forms.frmInformation.lblInformation.Text = "Additional Cost is not a number, ELRODEX POS will save it as 0."

                My.Forms.frmInformation.ShowDialog()

                apppDTO.t_costProperty = 0
            End Try

        End If

        If chk3_1.Checked = True Then
            apppDTO.t_showProperty = 1
        Else
            apppDTO.t_showProperty = 0
        End If

        ' The color names map to codes 0 to 5 in this order. Any other text leaves t_colorProperty
        ' unset.
        If t_color.Text = "Gray" Then
            apppDTO.t_colorProperty = 0
        ElseIf t_color.Text = "Red" Then
            apppDTO.t_colorProperty = 1
        ElseIf t_color.Text = "Blue" Then
            apppDTO.t_colorProperty = 2
        ElseIf t_color.Text = "Green" Then
            apppDTO.t_colorProperty = 3
        ElseIf t_color.Text = "Orange" Then
            apppDTO.t_colorProperty = 4
        ElseIf t_color.Text = "Olive" Then
            apppDTO.t_colorProperty = 5
        End If


        frmManageAppends.appendDTO = apppDTO
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        frmManageAppends.appendDTO = New DTO.Product.appendDTO()
        Me.Close()

    End Sub
End Class
