' Shows up to 31 invoice entries from getLastPaidTables as buttons and lets the user reopen one
' after a confirmation dialog. Load calls doLoadRecall, which calls doRefresh_Recall. That method
' queries the DAO with the current recallLevel, resets every button, and fills one button per
' returned entry in list order. Each button keeps its order ID in its Name property, and its click
' handler passes that ID to reOpenInvoice and then refreshes. The More button raises recallLevel
' and refreshes. Escape, the Close button, or an empty query result closes the form.
Imports System.Data.SqlClient
Public Class frmRecallTA
    Private orderDAO_Recall As New DAO.Order.orderDAOImpl
    Private comingFromRecall As Integer = 0
    ''' <summary>
    ''' Paging level passed as the first argument to getLastPaidTables. Each More click raises it by
    ''' one. Nothing in this form lowers it or resets it, so refreshes after a reopen still query at
    ''' the raised level.
    ''' </summary>
    Private recallLevel As Integer = 0

    ''' <summary>
    ''' Character 27 is Escape, so pressing Escape closes the form. e.Handled stops the key from
    ''' being processed any further. Other keys pass through untouched.
    ''' </summary>
    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(27) Then
            e.Handled = True
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Places the form at a fixed point every time it loads, then fills the buttons. Because the
    ''' refresh can call Close when the query returns nothing, the form may close during its own
    ''' load.
    ''' </summary>
    Private Sub floorPlan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Location = New Point(147, 68)
        doLoadRecall()
    End Sub

    ''' <summary>
    ''' Routes through doHideRecall, so the Close button and an empty query result end the form the
    ''' same way.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        doHideRecall()
    End Sub


    ''' <summary>
    ''' Public entry point that simply runs a refresh. Other code can call it to repopulate the
    ''' buttons without reloading the form.
    ''' </summary>
    Public Sub doLoadRecall()
        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Closes the form instead of hiding it, despite the method name. Every shown exit path, the
    ''' Close button and an empty refresh result, ends here.
    ''' </summary>
    Public Sub doHideRecall()
        Close()
    End Sub

    Public Sub doRefresh_Recall()
        ' Any exception from the query or the fill is reported in a message box. The buttons stay
        ' in whatever state they had reached, which can be all hidden with the form still open.
        Try


            ' Clears every caption before the query so no text from an earlier refresh survives.
            ' This matters after More or a reopen, when the list can be shorter than before.
            btn_recall_pro_1.Text = ""
            btn_recall_pro_2.Text = ""
            btn_recall_pro_3.Text = ""
            btn_recall_pro_4.Text = ""
            btn_recall_pro_5.Text = ""
            btn_recall_pro_6.Text = ""
            btn_recall_pro_7.Text = ""
            btn_recall_pro_8.Text = ""
            btn_recall_pro_9.Text = ""
            btn_recall_pro_10.Text = ""
            btn_recall_pro_11.Text = ""
            btn_recall_pro_12.Text = ""
            btn_recall_pro_13.Text = ""
            btn_recall_pro_14.Text = ""
            btn_recall_pro_15.Text = ""
            btn_recall_pro_16.Text = ""
            btn_recall_pro_17.Text = ""
            btn_recall_pro_18.Text = ""
            btn_recall_pro_19.Text = ""
            btn_recall_pro_20.Text = ""
            btn_recall_pro_21.Text = ""
            btn_recall_pro_22.Text = ""
            btn_recall_pro_23.Text = ""
            btn_recall_pro_24.Text = ""
            btn_recall_pro_25.Text = ""
            btn_recall_pro_26.Text = ""
            btn_recall_pro_27.Text = ""
            btn_recall_pro_28.Text = ""
            btn_recall_pro_29.Text = ""
            btn_recall_pro_30.Text = ""
            btn_recall_pro_31.Text = ""


            ' Hides every slot. Only slots that receive an entry below become visible again.
            ' Hidden buttons keep their old Name, but since they cannot be clicked, a stale order
            ' ID is never sent to reOpenInvoice.
            btn_recall_pro_1.Visible = False
            btn_recall_pro_2.Visible = False
            btn_recall_pro_3.Visible = False
            btn_recall_pro_4.Visible = False
            btn_recall_pro_5.Visible = False
            btn_recall_pro_6.Visible = False
            btn_recall_pro_7.Visible = False
            btn_recall_pro_8.Visible = False
            btn_recall_pro_9.Visible = False
            btn_recall_pro_10.Visible = False
            btn_recall_pro_11.Visible = False
            btn_recall_pro_12.Visible = False
            btn_recall_pro_13.Visible = False
            btn_recall_pro_14.Visible = False
            btn_recall_pro_15.Visible = False
            btn_recall_pro_16.Visible = False
            btn_recall_pro_17.Visible = False
            btn_recall_pro_18.Visible = False
            btn_recall_pro_19.Visible = False
            btn_recall_pro_20.Visible = False
            btn_recall_pro_21.Visible = False
            btn_recall_pro_22.Visible = False
            btn_recall_pro_23.Visible = False
            btn_recall_pro_24.Visible = False
            btn_recall_pro_25.Visible = False
            btn_recall_pro_26.Visible = False
            btn_recall_pro_27.Visible = False
            btn_recall_pro_28.Visible = False
            btn_recall_pro_29.Visible = False
            btn_recall_pro_30.Visible = False
            btn_recall_pro_31.Visible = False

            Dim invoicerecall As New List(Of DTO.Order.reCallTableDTO)
            ' A fresh DAO instance is created for each refresh. The list it returns replaces the
            ' empty list declared just above.
            Dim ordersDAO_repty As New DAO.Order.orderDAOImpl

            ' The first argument is the paging level. The second is always the constant 1. Entries
            ' come back in the order the DAO supplies, and that order decides which button each
            ' entry lands on.
            invoicerecall = ordersDAO_repty.getLastPaidTables(recallLevel, 1)
            ' No entries means nothing to show, so the form closes. All buttons were already
            ' hidden above, so nothing stale is displayed in the meantime.
            If invoicerecall.Count = 0 Then
                doHideRecall()
                Exit Sub
            Else
                ' The label shows the Table value of the first entry only, whatever the rest of
                ' the list contains.
                lblSelect_Recall.Text = invoicerecall(0).Table
            End If


            ' Entry index a goes to button number a + 1, so index 0 fills btn_recall_pro_1 and
            ' index 30 fills btn_recall_pro_31. A list of 3 entries lights up buttons 1 to 3 and
            ' leaves 4 to 31 hidden.
            For a As Integer = 0 To invoicerecall.Count - 1

                If a = 0 Then
                    ' Caption is the table, a line break, then "#: ", the order ID, a space and
                    ' the payment method. For example, Table "12", OrderID 305 and Paid_How "Cash"
                    ' give "12", then "#: 305 Cash" on the second line.
                    btn_recall_pro_1.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    ' The order ID is stored in the button's Name so the click handler can read it
                    ' back. Renaming the control at runtime does not unhook its Click handler,
                    ' because Handles binds to the field, not to the Name string.
                    btn_recall_pro_1.Name = invoicerecall(a).OrderID
                    btn_recall_pro_1.Visible = True
                ElseIf a = 1 Then
                    btn_recall_pro_2.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_2.Name = invoicerecall(a).OrderID
                    btn_recall_pro_2.Visible = True
                ElseIf a = 2 Then
                    btn_recall_pro_3.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_3.Name = invoicerecall(a).OrderID
                    btn_recall_pro_3.Visible = True
                ElseIf a = 3 Then
                    btn_recall_pro_4.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_4.Name = invoicerecall(a).OrderID
                    btn_recall_pro_4.Visible = True
                ElseIf a = 4 Then
                    btn_recall_pro_5.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_5.Name = invoicerecall(a).OrderID
                    btn_recall_pro_5.Visible = True
                ElseIf a = 5 Then
                    btn_recall_pro_6.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_6.Name = invoicerecall(a).OrderID
                    btn_recall_pro_6.Visible = True
                ElseIf a = 6 Then
                    btn_recall_pro_7.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_7.Name = invoicerecall(a).OrderID
                    btn_recall_pro_7.Visible = True
                ElseIf a = 7 Then
                    btn_recall_pro_8.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_8.Name = invoicerecall(a).OrderID
                    btn_recall_pro_8.Visible = True
                ElseIf a = 8 Then
                    btn_recall_pro_9.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_9.Name = invoicerecall(a).OrderID
                    btn_recall_pro_9.Visible = True
                ElseIf a = 9 Then
                    btn_recall_pro_10.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_10.Name = invoicerecall(a).OrderID
                    btn_recall_pro_10.Visible = True
                ElseIf a = 10 Then
                    btn_recall_pro_11.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_11.Name = invoicerecall(a).OrderID
                    btn_recall_pro_11.Visible = True
                ElseIf a = 11 Then
                    btn_recall_pro_12.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_12.Name = invoicerecall(a).OrderID
                    btn_recall_pro_12.Visible = True
                ElseIf a = 12 Then
                    btn_recall_pro_13.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_13.Name = invoicerecall(a).OrderID
                    btn_recall_pro_13.Visible = True
                ElseIf a = 13 Then
                    btn_recall_pro_14.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_14.Name = invoicerecall(a).OrderID
                    btn_recall_pro_14.Visible = True
                ElseIf a = 14 Then
                    btn_recall_pro_15.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_15.Name = invoicerecall(a).OrderID
                    btn_recall_pro_15.Visible = True
                ElseIf a = 15 Then
                    btn_recall_pro_16.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_16.Name = invoicerecall(a).OrderID
                    btn_recall_pro_16.Visible = True
                ElseIf a = 16 Then
                    btn_recall_pro_17.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_17.Name = invoicerecall(a).OrderID
                    btn_recall_pro_17.Visible = True
                ElseIf a = 17 Then
                    btn_recall_pro_18.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_18.Name = invoicerecall(a).OrderID
                    btn_recall_pro_18.Visible = True
                ElseIf a = 18 Then
                    btn_recall_pro_19.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_19.Name = invoicerecall(a).OrderID
                    btn_recall_pro_19.Visible = True
                ElseIf a = 19 Then
                    btn_recall_pro_20.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_20.Name = invoicerecall(a).OrderID
                    btn_recall_pro_20.Visible = True
                ElseIf a = 20 Then
                    btn_recall_pro_21.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_21.Name = invoicerecall(a).OrderID
                    btn_recall_pro_21.Visible = True
                ElseIf a = 21 Then
                    btn_recall_pro_22.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_22.Name = invoicerecall(a).OrderID
                    btn_recall_pro_22.Visible = True
                ElseIf a = 22 Then
                    btn_recall_pro_23.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_23.Name = invoicerecall(a).OrderID
                    btn_recall_pro_23.Visible = True
                ElseIf a = 23 Then
                    btn_recall_pro_24.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_24.Name = invoicerecall(a).OrderID
                    btn_recall_pro_24.Visible = True
                ElseIf a = 24 Then
                    btn_recall_pro_25.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_25.Name = invoicerecall(a).OrderID
                    btn_recall_pro_25.Visible = True
                ElseIf a = 25 Then
                    btn_recall_pro_26.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_26.Name = invoicerecall(a).OrderID
                    btn_recall_pro_26.Visible = True
                ElseIf a = 26 Then
                    btn_recall_pro_27.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_27.Name = invoicerecall(a).OrderID
                    btn_recall_pro_27.Visible = True
                ElseIf a = 27 Then
                    btn_recall_pro_28.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_28.Name = invoicerecall(a).OrderID
                    btn_recall_pro_28.Visible = True
                ElseIf a = 28 Then
                    btn_recall_pro_29.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_29.Name = invoicerecall(a).OrderID
                    btn_recall_pro_29.Visible = True
                ElseIf a = 29 Then
                    btn_recall_pro_30.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_30.Name = invoicerecall(a).OrderID
                    btn_recall_pro_30.Visible = True
                ElseIf a = 30 Then
                    ' Last slot. An entry at index 31 or above matches no branch, so it gets no
                    ' button and cannot be reopened from this page.
                    btn_recall_pro_31.Text = "" + invoicerecall(a).Table + vbNewLine & "#: " & invoicerecall(a).OrderID & " " & invoicerecall(a).Paid_How
                    btn_recall_pro_31.Name = invoicerecall(a).OrderID
                    btn_recall_pro_31.Visible = True
                End If
            Next


        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub btn_recall_pro_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_1.Click
        ' The confirmation text must be set before ShowDialog, because the dialog displays
        ' whatever its label holds when it opens. The message names the order ID taken from this
        ' button's Name.
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_1.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        ' ShowDialog blocks until the dialog closes. Only then is returnClick read, so the check
        ' below sees the user's answer.
        frmError.ShowDialog()
        ' A returnClick of 2 cancels, leaving the invoice untouched and the buttons unrefreshed.
        ' Any other value goes on to the reopen.
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        ' Reopens the order whose ID the refresh stored in this button's Name, which is the list
        ' entry at index 0.
        reOpen.reOpenInvoice(btn_recall_pro_1.Name)

        ' Re-queries at the current recallLevel so the buttons reflect the data after the reopen.
        ' If the query now returns nothing, the form closes.
        doRefresh_Recall()

    End Sub

    ''' <summary>
    ''' Same confirm, reopen and refresh sequence as the first button, for the entry at index 1.
    ''' </summary>
    Private Sub btn_recall_pro_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_2.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_2.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        ' After the refresh, this slot may show a different order or be hidden, depending on what
        ' the query now returns.
        reOpen.reOpenInvoice(btn_recall_pro_2.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 2, using the order ID the last refresh wrote into this button's
    ''' Name.
    ''' </summary>
    Private Sub btn_recall_pro_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_3.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_3.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_3.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 3. Cancelling the dialog leaves the form exactly as it was.
    ''' </summary>
    Private Sub btn_recall_pro_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_4.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_4.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_4.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 4, with the same confirm, reopen and refresh steps.
    ''' </summary>
    Private Sub btn_recall_pro_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_5.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_5.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_5.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 5.
    ''' </summary>
    Private Sub btn_recall_pro_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_6.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_6.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_6.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 6.
    ''' </summary>
    Private Sub btn_recall_pro_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_7.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_7.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_7.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 7.
    ''' </summary>
    Private Sub btn_recall_pro_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_8.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_8.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_8.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 8.
    ''' </summary>
    Private Sub btn_recall_pro_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_9.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_9.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_9.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 9, the first two-digit button.
    ''' </summary>
    Private Sub btn_recall_pro_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_10.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_10.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_10.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 10.
    ''' </summary>
    Private Sub btn_recall_pro_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_11.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_11.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_11.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 11.
    ''' </summary>
    Private Sub btn_recall_pro_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_12.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_12.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_12.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 12.
    ''' </summary>
    Private Sub btn_recall_pro_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_13.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_13.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_13.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 13.
    ''' </summary>
    Private Sub btn_recall_pro_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_14.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_14.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_14.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 14.
    ''' </summary>
    Private Sub btn_recall_pro_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_15.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_15.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_15.Name)

        doRefresh_Recall()

    End Sub

    ''' <summary>
    ''' Handles the entry at index 15.
    ''' </summary>
    Private Sub btn_recall_pro_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_16.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_16.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_16.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 16.
    ''' </summary>
    Private Sub btn_recall_pro_17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_17.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_17.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_17.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 17.
    ''' </summary>
    Private Sub btn_recall_pro_18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_18.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_18.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_18.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 18.
    ''' </summary>
    Private Sub btn_recall_pro_19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_19.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_19.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_19.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 19.
    ''' </summary>
    Private Sub btn_recall_pro_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_20.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_20.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_20.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 20.
    ''' </summary>
    Private Sub btn_recall_pro_21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_21.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_21.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_21.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 21.
    ''' </summary>
    Private Sub btn_recall_pro_22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_22.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_22.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_22.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 22.
    ''' </summary>
    Private Sub btn_recall_pro_23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_23.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_23.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_23.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 23.
    ''' </summary>
    Private Sub btn_recall_pro_24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_24.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_24.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_24.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 24.
    ''' </summary>
    Private Sub btn_recall_pro_25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_25.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_25.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_25.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 25.
    ''' </summary>
    Private Sub btn_recall_pro_26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_26.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_26.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_26.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 26.
    ''' </summary>
    Private Sub btn_recall_pro_27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_27.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_27.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_27.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 27.
    ''' </summary>
    Private Sub btn_recall_pro_28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_28.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_28.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_28.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 28.
    ''' </summary>
    Private Sub btn_recall_pro_29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_29.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_29.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_29.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 29.
    ''' </summary>
    Private Sub btn_recall_pro_30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_30.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_30.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_30.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Handles the entry at index 30, the last one this form can show. It is visible only when the
    ''' query returned at least 31 entries.
    ''' </summary>
    Private Sub btn_recall_pro_31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_31.Click
        frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_31.Name & vbNewLine & vbNewLine & "Are you sure you wish to continue?"
        frmError.ShowDialog()
        If frmError.returnClick = 2 Then Exit Sub

        Dim reOpen As New DAO.Order.orderDAOImpl
        reOpen.reOpenInvoice(btn_recall_pro_31.Name)

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Moves to the next level and re-queries. If that level returns no entries, the refresh closes
    ''' the form, and there is no control here for stepping back.
    ''' </summary>
    Private Sub btnRecallMore_Click(sender As System.Object, e As System.EventArgs) Handles btnRecallMore.Click
        recallLevel += 1
        doRefresh_Recall()
    End Sub
End Class
