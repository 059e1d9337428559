' Builds a panel of up to 31 recall buttons from recently paid orders and lets the user re-open
' one of them. doRefresh_Recall first blanks and hides every button. It then asks
' orderDAOImpl.getLastPaidTables for a list at the current recallLevel and fills one button per
' entry, in list order, storing each order ID in that button's Name. Each click handler reads that
' Name back, asks for confirmation through frmError, calls reOpenInvoice with it and then calls
' doRefresh_Recall so the buttons are rebuilt from the data. When barcodeFlag is 1, a click does
' none of this and is handed to enterKeyPressed instead.
Imports System.Windows.Forms
Imports JALRATIX.DTO.Stock
Imports JALRATIX.DTO.Setting
Imports JALRATIX.DAO.Setting
Imports JALRATIX.DAO.Staff
Imports JALRATIX.DAO.Stock
Imports JALRATIX.DTO.Staff
Imports System.Data.OleDb
Imports System.Collections.Generic
Imports JALRATIX.DAO.Member
Imports JALRATIX.DTO.Member
Imports JALRATIX.DAO.Order
Imports JALRATIX.DTO.Order
Imports JALRATIX.DAO.History
Imports JALRATIX.DTO.History


Partial Public Class frmMain

#Region " Private Functions and Subs "

    ' **********************************************************************
    ' ****************** START Private Subs and Functions ******************
    ' **********************************************************************

#Region " Recall "
    ' *******************************************************************
    ' *************** START Recall Function and Buttons *****************
    ' *******************************************************************

    Public Sub doRefresh_Recall()

        ' Every caption is cleared before the list is read, so a refresh that returns fewer
        ' entries than the previous one leaves no old text behind on the unused buttons.
        Try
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

            ' Hiding all 31 buttons means only those the loop below reaches end up visible. The
            ' Name of a hidden button is not reset and may still hold an old order ID, but a
            ' hidden button cannot be clicked, so that ID cannot be re-opened from it.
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

            Dim reCallList As New List(Of reCallTableDTO)
            ' The same DAO type supplies this list and, in the click handlers, the reOpenInvoice
            ' call.
            Dim daoReCall As New orderDAOImpl

            ' The list is fetched with the form's recallLevel and 0. The order the DAO returns
            ' decides which button each entry lands on.
            reCallList = daoReCall.getLastPaidTables(recallLevel, 0)

            ' If the DAO returned Nothing instead of a list, reading Count would throw and control
            ' would go straight to the Catch below.
            If reCallList.Count = 0 Then
                ' Reached only with an empty list. All buttons are already hidden at this point,
                ' and lblSelect_Recall keeps whatever text it had before.
                Call doHideRecall()
            Else
                ' The label shows the table of the first entry only, however many entries follow.
                lblSelect_Recall.Text = reCallList(0).Table


                ' Entry i goes to button i + 1, so entry 0 fills btn_recall_pro_1 and entry 30
                ' fills btn_recall_pro_31. No branch matches i of 31 or more. With 35 entries, for
                ' example, the last four are looped over but never shown.
                For i = 0 To reCallList.Count - 1

                    If i = 0 Then
                        ' The caption has two lines: the table, then "#: " followed by the order
                        ' ID, a space and Paid_How. An entry with Table "T5", OrderID 102 and
                        ' Paid_How "Cash" shows "T5" above "#: 102 Cash".
                        btn_recall_pro_1.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        ' The button's Name is used to hold the order ID, and the click handler
                        ' reads it back to pick the invoice. Because Name changes at run time, any
                        ' lookup of this button by its designer name will no longer match it.
                        btn_recall_pro_1.Name = reCallList(i).OrderID
                        ' A button becomes visible only once both its caption and its order ID are
                        ' set.
                        btn_recall_pro_1.Visible = True
                    ElseIf i = 1 Then
                        ' Each later branch repeats the same three steps on the next button in
                        ' sequence.
                        btn_recall_pro_2.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_2.Name = reCallList(i).OrderID
                        btn_recall_pro_2.Visible = True
                    ElseIf i = 2 Then
                        btn_recall_pro_3.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_3.Name = reCallList(i).OrderID
                        btn_recall_pro_3.Visible = True
                    ElseIf i = 3 Then
                        btn_recall_pro_4.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_4.Name = reCallList(i).OrderID
                        btn_recall_pro_4.Visible = True
                    ElseIf i = 4 Then
                        btn_recall_pro_5.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_5.Name = reCallList(i).OrderID
                        btn_recall_pro_5.Visible = True
                    ElseIf i = 5 Then
                        btn_recall_pro_6.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_6.Name = reCallList(i).OrderID
                        btn_recall_pro_6.Visible = True
                    ElseIf i = 6 Then
                        btn_recall_pro_7.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_7.Name = reCallList(i).OrderID
                        btn_recall_pro_7.Visible = True
                    ElseIf i = 7 Then
                        btn_recall_pro_8.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_8.Name = reCallList(i).OrderID
                        btn_recall_pro_8.Visible = True
                    ElseIf i = 8 Then
                        btn_recall_pro_9.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_9.Name = reCallList(i).OrderID
                        btn_recall_pro_9.Visible = True
                    ElseIf i = 9 Then
                        btn_recall_pro_10.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_10.Name = reCallList(i).OrderID
                        btn_recall_pro_10.Visible = True
                    ElseIf i = 10 Then
                        btn_recall_pro_11.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_11.Name = reCallList(i).OrderID
                        btn_recall_pro_11.Visible = True
                    ElseIf i = 11 Then
                        btn_recall_pro_12.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_12.Name = reCallList(i).OrderID
                        btn_recall_pro_12.Visible = True
                    ElseIf i = 12 Then
                        btn_recall_pro_13.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_13.Name = reCallList(i).OrderID
                        btn_recall_pro_13.Visible = True
                    ElseIf i = 13 Then
                        btn_recall_pro_14.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_14.Name = reCallList(i).OrderID
                        btn_recall_pro_14.Visible = True
                    ElseIf i = 14 Then
                        btn_recall_pro_15.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_15.Name = reCallList(i).OrderID
                        btn_recall_pro_15.Visible = True
                    ElseIf i = 15 Then
                        btn_recall_pro_16.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_16.Name = reCallList(i).OrderID
                        btn_recall_pro_16.Visible = True
                    ElseIf i = 16 Then
                        btn_recall_pro_17.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_17.Name = reCallList(i).OrderID
                        btn_recall_pro_17.Visible = True
                    ElseIf i = 17 Then
                        btn_recall_pro_18.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_18.Name = reCallList(i).OrderID
                        btn_recall_pro_18.Visible = True
                    ElseIf i = 18 Then
                        btn_recall_pro_19.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_19.Name = reCallList(i).OrderID
                        btn_recall_pro_19.Visible = True
                    ElseIf i = 19 Then
                        btn_recall_pro_20.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_20.Name = reCallList(i).OrderID
                        btn_recall_pro_20.Visible = True
                    ElseIf i = 20 Then
                        btn_recall_pro_21.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_21.Name = reCallList(i).OrderID
                        btn_recall_pro_21.Visible = True
                    ElseIf i = 21 Then
                        btn_recall_pro_22.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_22.Name = reCallList(i).OrderID
                        btn_recall_pro_22.Visible = True
                    ElseIf i = 22 Then
                        btn_recall_pro_23.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_23.Name = reCallList(i).OrderID
                        btn_recall_pro_23.Visible = True
                    ElseIf i = 23 Then
                        btn_recall_pro_24.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_24.Name = reCallList(i).OrderID
                        btn_recall_pro_24.Visible = True
                    ElseIf i = 24 Then
                        btn_recall_pro_25.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_25.Name = reCallList(i).OrderID
                        btn_recall_pro_25.Visible = True
                    ElseIf i = 25 Then
                        btn_recall_pro_26.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_26.Name = reCallList(i).OrderID
                        btn_recall_pro_26.Visible = True
                    ElseIf i = 26 Then
                        btn_recall_pro_27.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_27.Name = reCallList(i).OrderID
                        btn_recall_pro_27.Visible = True
                    ElseIf i = 27 Then
                        btn_recall_pro_28.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_28.Name = reCallList(i).OrderID
                        btn_recall_pro_28.Visible = True
                    ElseIf i = 28 Then
                        btn_recall_pro_29.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_29.Name = reCallList(i).OrderID
                        btn_recall_pro_29.Visible = True
                    ElseIf i = 29 Then
                        btn_recall_pro_30.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_30.Name = reCallList(i).OrderID
                        btn_recall_pro_30.Visible = True
                    ElseIf i = 30 Then
                        ' Button 31 is the last slot and is reached only when i is 30.
                        btn_recall_pro_31.Text = "" & reCallList(i).Table & vbCrLf & "#: " & reCallList(i).OrderID & " " & reCallList(i).Paid_How
                        btn_recall_pro_31.Name = reCallList(i).OrderID
                        btn_recall_pro_31.Visible = True
                    End If

                Next

            End If

        Catch ex As Exception
            ' Any exception raised while resetting, querying or filling ends up here and is shown
            ' with its message. Buttons changed before the failure keep their new state, so the
            ' panel can be left partly filled.
            MessageBox.Show("The recall list could not be loaded." & vbCrLf & vbCrLf & ex.Message)
        End Try
    End Sub

    ' *******************************************************************
    ' *************** END Recall Function and Buttons *****************
    ' *******************************************************************
#End Region

    ' **********************************************************************
    '='''' START Re-Opens the table which was close during last payment ****
    ' **********************************************************************
    Private Sub btn_recall_pro_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_1.Click
        ' While barcodeFlag is 1, a click on a recall button is treated as an Enter key press, and
        ' no dialog is shown and no invoice is touched.
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        Else

            ' The confirmation text names the invoice by the order ID that doRefresh_Recall stored
            ' in this button's Name.
            frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_1.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
            ' The recall panel is disabled while the modal dialog is open and re-enabled once
            ' ShowDialog returns, whichever choice the user made.
            xPanel_Recall.Enabled = False
            frmError.ShowDialog()
            xPanel_Recall.Enabled = True

            ' A returnClick of 2 from frmError abandons the re-open, and any other value lets it
            ' go ahead. The check runs after the panel has been re-enabled, so a cancel leaves the
            ' panel usable.
            If frmError.returnClick = 2 Then
                Exit Sub
            End If

            ' A new orderDAOImpl is created on each click; the form keeps no DAO of its own here.
            Dim daoOrder As New orderDAOImpl

            ' The invoice is re-opened using the button's Name, so this relies on the Name still
            ' holding the order ID set during the most recent refresh.
            daoOrder.reOpenInvoice(btn_recall_pro_1.Name)
            ' The panel is rebuilt from the DAO right after the re-open, so the buttons and the
            ' label reflect the data after the change. If reOpenInvoice throws, this handler does
            ' not catch it, and the refresh is skipped.
            Call doRefresh_Recall()

        End If
    End Sub

    ''' <summary>
    ''' Handles the second button with the same steps as the first, reading the order ID from
    ''' btn_recall_pro_2.Name.
    ''' </summary>
    Private Sub btn_recall_pro_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_2.Click
        ' The barcode check comes first here as well, so a click while barcodeFlag is 1 never
        ' reaches the confirmation.
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        Else

            frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_2.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
            ' The panel is locked for the modal confirmation exactly as in the first handler.
            xPanel_Recall.Enabled = False
            frmError.ShowDialog()
            xPanel_Recall.Enabled = True

            ' Any value other than 2 goes on to re-open the invoice.
            If frmError.returnClick = 2 Then
                Exit Sub
            End If

            Dim daoOrder As New orderDAOImpl

            ' The Name read here is the one doRefresh_Recall gave the second button, which holds
            ' the second entry of the last list.
            daoOrder.reOpenInvoice(btn_recall_pro_2.Name)
            ' The refresh repositions every remaining entry, so after a re-open the same order may
            ' appear on a different button.
            Call doRefresh_Recall()

        End If
    End Sub

    ''' <summary>
    ''' Handles the third button with the same steps, reading the order ID from
    ''' btn_recall_pro_3.Name.
    ''' </summary>
    Private Sub btn_recall_pro_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_3.Click
        ' As in the other handlers, barcode mode turns the click into an Enter key press.
        If barcodeFlag = 1 Then
            Call enterKeyPressed()
            Exit Sub
        Else

            frmError.lblError.Text = "You are about to re-open Invoice#: " & btn_recall_pro_3.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
            ' The panel stays disabled until the confirmation dialog closes.
            xPanel_Recall.Enabled = False
            frmError.ShowDialog()
            xPanel_Recall.Enabled = True

            ' Returning on 2 leaves the invoice unchanged and the buttons as they were.
            If frmError.returnClick = 2 Then
                Exit Sub
            End If

            Dim daoOrder As New orderDAOImpl

            ' The order ID comes from the Name set for the third list entry.
            daoOrder.reOpenInvoice(btn_recall_pro_3.Name)
            ' Reloading rebuilds all 31 buttons, not only this one.
            Call doRefresh_Recall()

        End If
    End Sub

    ' *******************************************************************
    ' *************** END grp_recall Panel Button Click *****************
    ' *******************************************************************

#End Region


End Class
