''' <summary>
''' Edits the docket offer settings. On load, it reads a docketOffersDTO through optionDAO and fills
''' the value, message, expiry combo and enabled checkbox from it. OK builds a new DTO from the
''' controls, saves it through the same DAO and closes the form. The enabled checkbox controls
''' whether the value and message boxes can be edited, both on load and whenever it changes. Escape,
''' Cancel and OK all close the form, and closing disposes it.
''' </summary>
Public Class frmDocketOffers

    Dim optionDAO As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
    ''' <summary>
    ''' Holds the settings as loaded. btnOK never reads it back and instead saves a freshly built
    ''' DTO.
    ''' </summary>
    Dim docketOffer As New DTO.SimplyTouchForTakeaway.docketOffersDTO
    Dim mainFunctions As New Common.mainFunctions

    Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            ' Marking the key handled stops Escape from being processed further once the form is
            ' closing.
            e.Handled = True
            Me.Close()
            Exit Sub
        End If

    End Sub

    Private Sub frmMaintainClients_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Disposing on close means the form cannot be shown again; a new instance is needed each
        ' time.
        Me.Dispose()
    End Sub

    Private Sub t_networkPrinter_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_value.GotFocus
        t_value.BackColor = Color.FromArgb(0, 173, 238)
        ' Selecting all on focus lets typing replace the stored value rather than append to it.
        t_value.SelectAll()
    End Sub
    Private Sub t_networkPrinter_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_value.LostFocus
        t_value.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

    Private Sub t_message_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_message.GotFocus
        t_message.BackColor = Color.FromArgb(0, 173, 238)
        t_message.SelectAll()
    End Sub
    Private Sub t_message_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_message.LostFocus
        t_message.BackColor = Color.FromArgb(135, 135, 135)
    End Sub


    Private Sub t_value_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_value.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A failure to load the icon is swallowed so that the settings still load.
        Try
            Dim CommonFunctions As New Common.mainFunctions
            Me.Icon = CommonFunctions.doReturnIconForBackOffice()
        Catch ex As Exception
        End Try
        docketOffer = optionDAO.getDocketInformation

        ' The stored expiry code is used directly as the combo index, so the list items must be in
        ' the same order as the codes btnOK assigns: Never=0 through 1 year=9.
        cboExpires.SelectedIndex = 0
        t_value.Text = docketOffer.t_valueProperty
        t_message.Text = docketOffer.t_messageProperty

        'Expires
        cboExpires.SelectedIndex = docketOffer.t_expiryProperty

        ' Only 1 counts as enabled; any other stored value leaves both fields disabled.
        If docketOffer.isEnabledProperty = 1 Then
            isEnabled.Checked = True

            t_value.Enabled = True
            t_message.Enabled = True

        Else
            isEnabled.Checked = False

            t_value.Enabled = False
            t_message.Enabled = False

        End If

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Dim docket As New DTO.SimplyTouchForTakeaway.docketOffersDTO

        If isEnabled.Checked = True Then
            docket.isEnabledProperty = 1
        Else
            docket.isEnabledProperty = 0
        End If

        docket.t_messageProperty = t_message.Text
        ' Relies on t_value holding a number; CDbl raises an exception on text it cannot convert,
        ' and then nothing is saved. An empty field is saved as 0.
        If t_value.Text.Trim() = "" Then
            docket.t_valueProperty = 0
        Else
            docket.t_valueProperty = CDbl(t_value.Text)
        End If


        ' Converts the chosen text back to the code that load uses as an index. For example, "2
        ' weeks" saves 3, which reopens as SelectedIndex 3. Text matching no case saves 0, the
        ' same as Never.
        Select Case cboExpires.Text
            Case "Never"
                docket.t_expiryProperty = 0
            Case "1 day"
                docket.t_expiryProperty = 1
            Case "1 week"
                docket.t_expiryProperty = 2
            Case "2 weeks"
                docket.t_expiryProperty = 3
            Case "3 weeks"
                docket.t_expiryProperty = 4
            Case "4 weeks"
                docket.t_expiryProperty = 5
            Case "1 month"
                docket.t_expiryProperty = 6
            Case "2 months"
                docket.t_expiryProperty = 7
            Case "6 months"
                docket.t_expiryProperty = 8
            Case "1 year"
                docket.t_expiryProperty = 9
            Case Else
                docket.t_expiryProperty = 0
        End Select

        ' This is reached only if the CDbl conversion above succeeded. Otherwise the exception
        ' skips both the save and the close.
        optionDAO.saveDocketInformation(docket)

        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub


    Private Sub isEnabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles isEnabled.CheckedChanged
        ' Repeats the load-time rule so that the fields follow the checkbox as the user toggles
        ' it.
        If isEnabled.Checked = True Then
            t_value.Enabled = True
            t_message.Enabled = True
        Else
            t_value.Enabled = False
            t_message.Enabled = False
        End If
    End Sub
End Class
