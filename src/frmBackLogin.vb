''' <summary>
''' Lets staff sign in to the back-office area with a numeric PIN, and lets only admin records
''' through. Digits come from on-screen buttons or from the keyboard's top-row and numpad keys. Each
''' digit handler appends to the typed string, SetAmount_Login_New parses it into the integer
''' amount, and PopulateLabel_Login_New masks it as asterisks. Enter or the login button passes the
''' amount to doLogin_Login_New, which looks up the staff record, opens the dashboard inside frmBack
''' on success and resets the entry on every path. Closing this form by any route ends the whole
''' application.
''' </summary>
Public Class frmBackLogin

    ''' <summary>
    ''' Integer value of the typed digits. It is 0 until a digit parses, and it is reset to 0 on
    ''' clear and after each login attempt.
    ''' </summary>
    Dim AmountEntered_Login_New As Integer
    ''' <summary>
    ''' Raw typed digits, kept as text so the masked label can show one asterisk per key press,
    ''' leading zeros included.
    ''' </summary>
    Dim theLabel_Login_New As String = ""


    Public Sub me_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress

        ' Escape closes the form, and FormClosing then ends the application rather than just this
        ' window.
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmMaintainClients_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F1 Then
        End If
    End Sub

    ''' <summary>
    ''' The End statement stops the process at once, so Escape, the End button and the window's
    ''' close box all quit the program.
    ''' </summary>
    Private Sub frmMaintainClients_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        'close all forms
        End

    End Sub

    Private Sub frmMain_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' Top-row and numpad digits go to the same click handlers as the on-screen buttons, so
        ' keyboard and mouse entry share one path. Focus then moves to the login button.
        If e.KeyCode = Keys.NumPad0 Or e.KeyCode = Keys.D0 Then
            btn_0_Login_New_Click(sender, e)
            btnLogin_Login_New.Select()
        ElseIf e.KeyCode = Keys.NumPad1 Or e.KeyCode = Keys.D1 Then
            btn_1_Login_New_Click(sender, e)
            btnLogin_Login_New.Select()
        ElseIf e.KeyCode = Keys.NumPad2 Or e.KeyCode = Keys.D2 Then
            btn_2_Login_New_Click(sender, e)
            btnLogin_Login_New.Select()
        ElseIf e.KeyCode = Keys.NumPad3 Or e.KeyCode = Keys.D3 Then
            btn_3_Login_New_Click(sender, e)
            btnLogin_Login_New.Select()
        ElseIf e.KeyCode = Keys.NumPad4 Or e.KeyCode = Keys.D4 Then
            btn_4_Login_New_Click(sender, e)
            btnLogin_Login_New.Select()
        ElseIf e.KeyCode = Keys.NumPad5 Or e.KeyCode = Keys.D5 Then
            btn_5_Login_New_Click(sender, e)
            btnLogin_Login_New.Select()
        ElseIf e.KeyCode = Keys.NumPad6 Or e.KeyCode = Keys.D6 Then
            btn_6_Login_New_Click(sender, e)
            btnLogin_Login_New.Select()
        ElseIf e.KeyCode = Keys.NumPad7 Or e.KeyCode = Keys.D7 Then
            btn_7_Login_New_Click(sender, e)
            btnLogin_Login_New.Select()
        ElseIf e.KeyCode = Keys.NumPad8 Or e.KeyCode = Keys.D8 Then
            btn_8_Login_New_Click(sender, e)
            btnLogin_Login_New.Select()
        ElseIf e.KeyCode = Keys.NumPad9 Or e.KeyCode = Keys.D9 Then
            btn_9_Login_New_Click(sender, e)
            btnLogin_Login_New.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            ' Enter submits whatever amount is parsed so far, which is 0 when nothing was typed.
            btnLogin_Login_New_Click(sender, e)
        End If

    End Sub

    Private Sub frmBackLogin_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        PictureBox2_Login_New.BackgroundImage = My.Resources.elrodex
        Panel1_Login_New.Location = New Point(0, 75)
        xPanel_LoginFirst.Location = New Point(526, 100)

    End Sub

    Private Sub btn_0_Login_New_Click(sender As System.Object, e As System.EventArgs) Handles btn_0_Login_New.Click
        lblWrongPass_Login_New.Visible = False
        theLabel_Login_New += "0"
        ' Leading zeros are lost, so "007" gives 7. A digit that would take the value above
        ' 2147483647 is dropped.
        SetAmount_Login_New()
        PopulateLabel_Login_New()
    End Sub

    Private Sub btn_1_Login_New_Click(sender As System.Object, e As System.EventArgs) Handles btn_1_Login_New.Click
        lblWrongPass_Login_New.Visible = False
        theLabel_Login_New += "1"
        SetAmount_Login_New()
        PopulateLabel_Login_New()
    End Sub

    Private Sub btn_2_Login_New_Click(sender As System.Object, e As System.EventArgs) Handles btn_2_Login_New.Click
        lblWrongPass_Login_New.Visible = False
        theLabel_Login_New += "2"
        SetAmount_Login_New()
        PopulateLabel_Login_New()
    End Sub

    Private Sub btn_3_Login_New_Click(sender As System.Object, e As System.EventArgs) Handles btn_3_Login_New.Click
        lblWrongPass_Login_New.Visible = False
        theLabel_Login_New += "3"
        SetAmount_Login_New()
        PopulateLabel_Login_New()
    End Sub

    Private Sub btn_4_Login_New_Click(sender As System.Object, e As System.EventArgs) Handles btn_4_Login_New.Click
        lblWrongPass_Login_New.Visible = False
        theLabel_Login_New += "4"
        SetAmount_Login_New()
        PopulateLabel_Login_New()
    End Sub

    Private Sub btn_5_Login_New_Click(sender As System.Object, e As System.EventArgs) Handles btn_5_Login_New.Click
        lblWrongPass_Login_New.Visible = False
        theLabel_Login_New += "5"
        SetAmount_Login_New()
        PopulateLabel_Login_New()
    End Sub

    Private Sub btn_6_Login_New_Click(sender As System.Object, e As System.EventArgs) Handles btn_6_Login_New.Click
        lblWrongPass_Login_New.Visible = False
        theLabel_Login_New += "6"
        SetAmount_Login_New()
        PopulateLabel_Login_New()
    End Sub

    Private Sub btn_7_Login_New_Click(sender As System.Object, e As System.EventArgs) Handles btn_7_Login_New.Click
        lblWrongPass_Login_New.Visible = False
        theLabel_Login_New += "7"
        SetAmount_Login_New()
        PopulateLabel_Login_New()
    End Sub

    Private Sub btn_8_Login_New_Click(sender As System.Object, e As System.EventArgs) Handles btn_8_Login_New.Click
        lblWrongPass_Login_New.Visible = False
        theLabel_Login_New += "8"
        SetAmount_Login_New()
        PopulateLabel_Login_New()
    End Sub

    Private Sub btn_9_Login_New_Click(sender As System.Object, e As System.EventArgs) Handles btn_9_Login_New.Click
        lblWrongPass_Login_New.Visible = False
        theLabel_Login_New += "9"
        SetAmount_Login_New()
        PopulateLabel_Login_New()
    End Sub

    Private Sub SetAmount_Login_New()
        Dim theValue As Integer
        ' This runs right after a digit is appended, so the string is never empty here and holds
        ' only digits, and TryParse can fail only on overflow. On failure the last digit is
        ' removed and the amount keeps its previous value: "2147483647" plus "5" fails and leaves
        ' 2147483647.
        If Integer.TryParse(theLabel_Login_New, theValue) Then
            AmountEntered_Login_New = theValue
        Else
            theLabel_Login_New = theLabel_Login_New.Substring(0, theLabel_Login_New.Length - 1)
        End If
    End Sub

    Private Sub btnClear_Login_New_Click(sender As System.Object, e As System.EventArgs) Handles btnClear_Login_New.Click

        ' Resets both the typed string and the parsed amount so the next digit starts a new PIN.
        lblNumberEntered_Login_New.Text = ""
        lblWrongPass_Login_New.Visible = False
        theLabel_Login_New = ""
        AmountEntered_Login_New = 0
        PopulateLabel_Login_New()
    End Sub


    Sub PopulateLabel_Login_New()
        lblNumberEntered_Login_New.Text = ""

        ' One asterisk per stored character, so "007" shows "***" although the parsed amount is 7.
        ' An empty string leaves the label blank.
        If theLabel_Login_New.Length > 0 Then
            For i As Integer = 0 To theLabel_Login_New.Count - 1
                lblNumberEntered_Login_New.Text = lblNumberEntered_Login_New.Text & "*"
            Next
        Else
        End If
    End Sub

    Private Sub btnLogin_Login_New_Click(sender As System.Object, e As System.EventArgs) Handles btnLogin_Login_New.Click
        doLogin_Login_New(AmountEntered_Login_New)
    End Sub

    Sub doLogin_Login_New(ByVal theID As Integer)

        lblNumberEntered_Login_New.Text = ""
        lblWrongPass_Login_New.Visible = False

        ' The amounts this form passes are never negative, so the lookup runs on every attempt.
        ' That includes ID 0 when Enter is pressed with nothing typed.
        If theID >= 0 Then

            Dim theDAO As New DAO.Staff.staffDAOImpl
            Dim theDTO As New DTO.Staff.staffDTO
            theDTO = theDAO.staffLogin(theID)

            ' The logged-in flag is set as soon as the lookup returns, before the staff ID or the
            ' admin flag is checked.
            Common.Constants.isLoggedIn = 1

            ' A staff ID above zero is taken as a matching record. Otherwise the wrong-password
            ' label is shown.
            If theDTO.t_staffIDProperty > 0 Then


                'login only for admin
                If theDTO.t_adminProperty = 1 Then
                    ' Reached only for admin records. A valid non-admin PIN shows the wrong-password
                    ' label, and the entry is still reset below.
                    frmMain.theStaffName = theDTO.t_nameProperty
                    frmMain.theStaffID = theDTO.t_staffIDProperty
                    frmBack.MenuStrip1.Visible = True
                    ' The dashboard opens as an MDI child of frmBack, whose menu strip is made
                    ' visible first.
                    frmDashboard.MdiParent = frmBack
                    frmDashboard.Show()
                    ' Hide rather than Close, because closing would run FormClosing and end the
                    ' program.
                    Me.Hide()
                Else
                    lblWrongPass_Login_New.Visible = True
                End If


            Else
                lblWrongPass_Login_New.Visible = True
            End If

        End If

        ' Runs on every path so the next attempt starts from an empty entry. The masked label was
        ' already cleared at the start of this method.
        theLabel_Login_New = ""
        AmountEntered_Login_New = 0

    End Sub

    Private Sub btn_End_Click(sender As System.Object, e As System.EventArgs) Handles btn_End.Click
        ' Same exit path as Escape: closing runs FormClosing, which ends the application.
        Me.Close()
    End Sub
End Class
