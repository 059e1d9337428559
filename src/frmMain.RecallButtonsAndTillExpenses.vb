' Handles the main form's recall buttons and its till-expenses panel. Each recall button stores an
' invoice number in its control Name. Clicking one asks for confirmation through the shared
' frmError dialog, re-opens that invoice through orderDAOImpl, and then rebuilds the button list
' with doRefresh_Recall. Every click handler first checks barcodeFlag; when it is 1, the click
' goes to enterKeyPressed and nothing else happens. The till-expenses part shows its panel by
' moving it on screen, resets the shared entry fields and formats the amount, and hides the panel
' by moving it off screen again.
Imports System.Data.SqlClient
Imports JALRATIX.Common
Imports JALRATIX.Cache
Imports System.Drawing.Color
Imports System.Dynamic
Imports System.Globalization
Imports CrystalDecisions.CrystalReports.Engine
Imports JALRATIX.Tyro
Imports JALRATIX.Entity.Orders
Imports JALRATIX.DAO.Order
Imports System.Management
Imports JALRATIX.Entity.Product
Imports JALRATIX.Common.Printer
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Data.OleDb

Partial Public Class frmMain

    ''' <summary>
    ''' Re-opens the invoice whose number is held in this button's Name, once the user confirms. The
    ''' Name must be text that CInt can turn into an Integer. Every btn_recall_pro_N handler below
    ''' repeats this same sequence with its own button.
    ''' </summary>
    Private Sub btn_recall_pro_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_4.Click
        ' While barcodeFlag is 1, the click is passed to enterKeyPressed and no invoice is
        ' re-opened. The same guard sits at the top of every handler in this file.
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        ' frmError is reused as a confirmation prompt by setting its label before ShowDialog. The
        ' number shown is the same Name value that is later converted and passed to the DAO.
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_4.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        ' The recall panel is disabled while the modal prompt is open and is enabled again as soon
        ' as it closes, whatever the answer.
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        ' A returnClick of 2 abandons the operation; any other value goes on to re-open the
        ' invoice.
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ' CInt converts the Name string: a button named "1052" re-opens invoice 1052. A
        ' non-numeric Name raises InvalidCastException here, before reOpenInvoice is reached.
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_4.Name))

        ' The list is rebuilt only after the DAO call returns, so the refresh reads data after the
        ' change. It is skipped when the user declines.
        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Same confirm-then-re-open flow as btn_recall_pro_4, reading the invoice number from
    ''' btn_recall_pro_5.Name.
    ''' </summary>
    Private Sub btn_recall_pro_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_5.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_5.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ' If this Name were "207", invoice 207 would be re-opened. The refresh below runs only if
        ' this call returns normally.
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_5.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Confirms and re-opens the invoice named by btn_recall_pro_6. Declining with returnClick 2
    ''' leaves the recall list as it was.
    ''' </summary>
    Private Sub btn_recall_pro_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_6.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_6.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_6.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Identical to the other recall handlers, except that it reads btn_recall_pro_7.Name for both
    ''' the prompt text and the CInt conversion.
    ''' </summary>
    Private Sub btn_recall_pro_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_7.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_7.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        ' Disabling xPanel_Recall around ShowDialog keeps the recall buttons inactive until the
        ' prompt closes.
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_7.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Recall handler for btn_recall_pro_8: barcode guard, confirmation, re-open by the numeric
    ''' Name, then refresh.
    ''' </summary>
    Private Sub btn_recall_pro_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_8.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_8.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_8.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Re-opens the invoice stored in btn_recall_pro_9.Name after confirmation, unless barcodeFlag
    ''' redirects the click to enterKeyPressed.
    ''' </summary>
    Private Sub btn_recall_pro_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_9.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_9.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        ' Only returnClick 2 stops here; the DAO is never created when the user declines.
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_9.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Same flow for btn_recall_pro_10. A new orderDAOImpl is created for each confirmed click, and
    ''' nothing is kept between clicks.
    ''' </summary>
    Private Sub btn_recall_pro_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_10.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_10.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_10.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Confirms and re-opens the invoice named by btn_recall_pro_11, then rebuilds the recall
    ''' buttons.
    ''' </summary>
    Private Sub btn_recall_pro_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_11.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_11.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        ' The panel is already enabled again by this point, so an early exit leaves the recall
        ' view usable.
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_11.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Recall handler for btn_recall_pro_12. The prompt text and the DAO argument both come from
    ''' its Name, so the two always agree.
    ''' </summary>
    Private Sub btn_recall_pro_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_12.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_12.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_12.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Same confirm-then-re-open sequence, using btn_recall_pro_13.Name as the invoice number.
    ''' </summary>
    Private Sub btn_recall_pro_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_13.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_13.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_13.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Re-opens the invoice held in btn_recall_pro_14.Name after the frmError prompt, then calls
    ''' doRefresh_Recall.
    ''' </summary>
    Private Sub btn_recall_pro_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_14.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_14.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_14.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Recall handler for btn_recall_pro_15, following the pattern described for btn_recall_pro_4.
    ''' </summary>
    Private Sub btn_recall_pro_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_15.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_15.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_15.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Same flow for btn_recall_pro_16; the barcode check runs before any prompt is shown.
    ''' </summary>
    Private Sub btn_recall_pro_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_16.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_16.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ' The Name is converted at the point of the call, so a Name changed by an earlier refresh
        ' is read fresh on each click.
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_16.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Confirms and re-opens the invoice whose number is btn_recall_pro_17.Name.
    ''' </summary>
    Private Sub btn_recall_pro_17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_17.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_17.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_17.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Recall handler for btn_recall_pro_18: guard, prompt, re-open, refresh.
    ''' </summary>
    Private Sub btn_recall_pro_18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_18.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_18.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_18.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Same sequence for btn_recall_pro_19, with its Name used as the invoice number.
    ''' </summary>
    Private Sub btn_recall_pro_19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_19.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_19.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_19.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Re-opens the invoice named by btn_recall_pro_20 once the user confirms.
    ''' </summary>
    Private Sub btn_recall_pro_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_20.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_20.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_20.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Recall handler for btn_recall_pro_21; declining returns before the DAO is created.
    ''' </summary>
    Private Sub btn_recall_pro_21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_21.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_21.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_21.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Same confirm-then-re-open flow, reading btn_recall_pro_22.Name.
    ''' </summary>
    Private Sub btn_recall_pro_22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_22.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_22.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_22.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Recall handler for btn_recall_pro_23, identical in structure to the others.
    ''' </summary>
    Private Sub btn_recall_pro_23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_23.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_23.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ' If CInt throws here, doRefresh_Recall below is not reached and the list keeps its
        ' current buttons.
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_23.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Confirms and re-opens the invoice held in btn_recall_pro_24.Name.
    ''' </summary>
    Private Sub btn_recall_pro_24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_24.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_24.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_24.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Same flow for btn_recall_pro_25.
    ''' </summary>
    Private Sub btn_recall_pro_25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_25.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_25.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_25.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Recall handler for btn_recall_pro_26: the prompt shows its Name, and CInt of that Name is
    ''' re-opened.
    ''' </summary>
    Private Sub btn_recall_pro_26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_26.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_26.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_26.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Same sequence, using btn_recall_pro_27.Name.
    ''' </summary>
    Private Sub btn_recall_pro_27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_27.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_27.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_27.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Re-opens the invoice named by btn_recall_pro_28 after confirmation, then refreshes.
    ''' </summary>
    Private Sub btn_recall_pro_28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_28.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_28.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_28.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Recall handler for btn_recall_pro_29, following the shared pattern.
    ''' </summary>
    Private Sub btn_recall_pro_29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_29.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_29.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_29.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Same confirm-then-re-open flow for btn_recall_pro_30.
    ''' </summary>
    Private Sub btn_recall_pro_30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_30.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_30.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ' The same integer shown in the prompt is the one re-opened; for example, a Name of "88"
        ' re-opens invoice 88.
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_30.Name))

        doRefresh_Recall()
    End Sub
    ''' <summary>
    ''' Last recall handler in the set, for btn_recall_pro_31, with the same guard, prompt, re-open
    ''' and refresh.
    ''' </summary>
    Private Sub btn_recall_pro_31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_recall_pro_31.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        frmError.lblError.Text = "You are about to re-open Invoice#: " & Me.btn_recall_pro_31.Name & vbCrLf & vbCrLf & "Are you sure you wish to continue?"
        Me.xPanel_Recall.Enabled = False
        frmError.ShowDialog()
        Me.xPanel_Recall.Enabled = True
        If frmError.returnClick = 2 Then Exit Sub

        Dim ODAO As orderDAOImpl = New orderDAOImpl
        ODAO.reOpenInvoice(CInt(Me.btn_recall_pro_31.Name))

        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Closes the recall view through doHideRecall, unless barcodeFlag is 1. In that case the click
    ''' is handled as enterKeyPressed and the view stays open.
    ''' </summary>
    Private Sub btnCancelRecall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelRecall.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        doHideRecall()
    End Sub

    ''' <summary>
    ''' Moves the recall list on by one level: the shared recallLevel is incremented before
    ''' doRefresh_Recall runs, so the refresh sees the new value. No upper limit is applied here.
    ''' </summary>
    Private Sub btnRecallMore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecallMore.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        recallLevel = recallLevel + 1
        doRefresh_Recall()
    End Sub

    ''' <summary>
    ''' Prepares and shows the till-expenses panel. When comingFromTillExpenses is 0, the main panel
    ''' is disabled and the till panel is centred horizontally at y 63. Otherwise the till panel is
    ''' placed at 15,20 and the main panel's state is left unchanged.
    ''' </summary>
    Public Sub doLoadTillExpenses()
        If comingFromTillExpenses = 0 Then
            Me.xPanel_Main.Enabled = False
            ' Centres a span of 816 pixels on the screen width: with a screenSize of 1366, x is
            ' 683 - 408 = 275.
            Me.xPanel_TillExpenses.Location = New Size((Common.Constants.screenSize / 2) - (816 / 2), 63)
        Else
            Me.xPanel_TillExpenses.Location = New Point(15, 20)
        End If
        '//clear layout for new
        Me.t_notes_TillExpenses.Text = ""
        ' Resets the shared entry state so that an earlier expense's decimal-point flag, label or
        ' amount cannot carry into the new entry.
        DotEntered_TillExpenses = 0
        theLabel_TillExpenses = ""
        theAmount_TillExpenses = 0
        ' Called after theAmount_TillExpenses is set to 0, so the amount label shows zero in
        ' currency form.
        makeDouble_TillExpenses()
        ' Select gives the notes box focus, which raises the GotFocus handler below to highlight
        ' the box and select its text.
        Me.t_notes_TillExpenses.Select()
    End Sub
    Public Sub doHideTillExpenses()
        ' When comingFromTillExpenses is 0, xPanel_Main is re-enabled, undoing what
        ' doLoadTillExpenses did. The panel is hidden in either case.
        If comingFromTillExpenses = 0 Then Me.xPanel_Main.Enabled = True
        ' Moving the panel to 5000,5000 places it off screen rather than hiding it;
        ' doLoadTillExpenses brings it back by setting Location again.
        Me.xPanel_TillExpenses.Location = New Point(5000, 5000)
    End Sub

    Private Sub btnCloseTillExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseTillExpenses.Click
        '//close without doing anything.. (hides)
        '//form remains in its previous state
        If barcodeFlag = 1 Then
            ' The barcode guard runs before the close, so a click while barcodeFlag is 1 goes to
            ' enterKeyPressed and the panel stays open.
            enterKeyPressed()
            Exit Sub
        End If
        doHideTillExpenses()
    End Sub

    Public Sub makeDouble_TillExpenses()
        ' Formats the amount with the "c" currency format of Common.Constants.defaultCulture.
        ' Passing False to CultureInfo ignores the Windows user's regional overrides, so the
        ' currency symbol and decimal places come from the culture itself.
        Me.lblAmount_TillExpenses.Text = theAmount_TillExpenses.ToString("c", New CultureInfo(Common.Constants.defaultCulture, False))
    End Sub

    Private Sub t_notes_TillExpenses_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_notes_TillExpenses.GotFocus
        ' Highlight colour while the notes box has focus; the LostFocus handler below sets it back
        ' to grey.
        Me.t_notes_TillExpenses.BackColor = Color.FromArgb(0, 173, 238)
        ' SelectAll means text typed right after focusing replaces the existing note instead of
        ' being appended to it.
        Me.t_notes_TillExpenses.SelectAll()
    End Sub

    Private Sub t_notes_TillExpenses_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_notes_TillExpenses.LostFocus
        ' Restores the grey background used when the notes box does not have focus.
        Me.t_notes_TillExpenses.BackColor = Color.FromArgb(135, 135, 135)
    End Sub

End Class
