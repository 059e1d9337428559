' Handles keyboard input and background loading for the takeaway floor plan form. Escape closes
' the form. Characters between a "~" and an Enter key are collected into barcodeData and passed to
' enterKeyPressed. A scan of the form "docket# <id>" finds that open takeaway order, opens its
' numbered table button and starts payment. On load, a BackgroundWorker reads the open takeaway
' orders into openOrderDTO, then populateTables runs once the read completes; barcodeData,
' barcodeFlag and lastClickedBtn are form state shared with the other parts of the class.
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports JALRATIX.DAO
Imports JALRATIX.DTO
Imports System.ComponentModel
Imports JALRATIX.DAO.Order
Imports JALRATIX.DTO.Order

Partial Public Class floorPlanTakeaway
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared, so one value is seen by every instance of the form and survives after an instance
    ''' closes; FormClosing puts it back to 0, and nothing in this file sets any other value.
    ''' </summary>
    Public Shared FllorMapTableSelected As Integer = 0

    ''' <summary>
    ''' Works as a small state machine driven by barcodeFlag: 0 means normal typing, 1 means a scan
    ''' is being captured. For an input of "~docket# 42" followed by Enter, barcodeData ends as
    ''' "docket# 42" and enterKeyPressed runs once.
    ''' </summary>
    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        ' Closing does not end this handler, so the barcode logic below still runs for the Escape
        ' character.
        If (e.KeyChar = ChrW(Keys.Escape)) Then
            e.Handled = True
            [Close]()
        End If

        Try

            ' A tilde starts a new capture and discards any partial data from an earlier scan.
            If e.KeyChar.ToString = "~" Then
                barcodeData = ""
                barcodeFlag = 1
            ElseIf (e.KeyChar = ChrW(13)) And (barcodeFlag = 1) Then
                ' The flag is cleared before the append step below, so the carriage return itself
                ' is never added to barcodeData. Handled stops the Enter from reaching the focused
                ' control.
                barcodeFlag = 0
                e.Handled = True
                If Not barcodeData = "" Then
                    enterKeyPressed()
                End If

            End If

        Catch ex As Exception
            ' Errors from the lookup and payment path in enterKeyPressed surface here as a message
            ' box instead of escaping the key handler.
            MessageBox.Show(ex.Message)
        End Try

        ' While capturing, every character except the starting tilde is appended, and each one is
        ' marked handled so the scanned text is not typed into controls on the form.
        If barcodeFlag = 1 Then
            If Not e.KeyChar.ToString.Equals("~") Then
                barcodeData &= e.KeyChar.ToString
            End If
            e.Handled = True
        End If

    End Sub

    Private Sub frmMaintainClients_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' A new, unparented Button replaces the reference so no table of this form stays recorded
        ' as the last one clicked.
        lastClickedBtn = New Button()
        FllorMapTableSelected = 0
    End Sub

    ''' <summary>
    ''' Can also be called directly, so it clears barcodeFlag itself to end any capture still in
    ''' progress. Scans without the docket prefix are ignored.
    ''' </summary>
    Public Sub enterKeyPressed()
        barcodeFlag = 0
        If Not barcodeData = "" Then
            If barcodeData.Contains("docket# ") Then
                Dim theDocketString As String = String.Empty
                ' Substring(8) drops the first eight characters, which is the length of "docket#
                ' ". A scan of "docket# 1234" therefore gives "1234".
                theDocketString = barcodeData.Substring(8, barcodeData.Length - 8)

                Dim daoImpl As New orderDAOImpl()
                Dim orderDTO As New List(Of openOrders)
                ' Reads the open takeaway orders again at scan time, so this lookup does not
                ' depend on the openOrderDTO snapshot taken when the form loaded.
                orderDTO = daoImpl.getOpenTakeawayOrders()

                Dim tableNr As String

                ' The loop does not stop at the first match. Every order whose id equals the
                ' scanned id is handled in turn.
                For i = 0 To orderDTO.Count - 1
                    If orderDTO(i).theOrderIDProperty = theDocketString Then
                        tableNr = orderDTO(i).TableNameProperty

                        ' Each table name "TAKEAWAY: N" for N from 51 to 100 maps to button tblN
                        ' and number N. For example, "TAKEAWAY: 57" calls openOrders(tbl57, 57).
                        ' Names outside that range match no branch, and nothing happens for that
                        ' order. lastClickedBtn is the same field FormClosing resets, so the
                        ' scanned table remains recorded until the form closes.
                        If tableNr = "TAKEAWAY: 51" Then
                            openOrders(Me.tbl51, 51)
                            lastClickedBtn = Me.tbl51
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 52" Then
                            openOrders(Me.tbl52, 52)
                            lastClickedBtn = Me.tbl52
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 53" Then
                            openOrders(Me.tbl53, 53)
                            lastClickedBtn = Me.tbl53
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 54" Then
                            openOrders(Me.tbl54, 54)
                            lastClickedBtn = Me.tbl54
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 55" Then
                            openOrders(Me.tbl55, 55)
                            lastClickedBtn = Me.tbl55
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 56" Then
                            openOrders(Me.tbl56, 56)
                            lastClickedBtn = Me.tbl56
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 57" Then
                            openOrders(Me.tbl57, 57)
                            lastClickedBtn = Me.tbl57
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 58" Then
                            openOrders(Me.tbl58, 58)
                            lastClickedBtn = Me.tbl58
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 59" Then
                            openOrders(Me.tbl59, 59)
                            lastClickedBtn = Me.tbl59
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 60" Then
                            openOrders(Me.tbl60, 60)
                            lastClickedBtn = Me.tbl60
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 61" Then
                            openOrders(Me.tbl61, 61)
                            lastClickedBtn = Me.tbl61
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 62" Then
                            openOrders(Me.tbl62, 62)
                            lastClickedBtn = Me.tbl62
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 63" Then
                            openOrders(Me.tbl63, 63)
                            lastClickedBtn = Me.tbl63
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 64" Then
                            openOrders(Me.tbl64, 64)
                            lastClickedBtn = Me.tbl64
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 65" Then
                            openOrders(Me.tbl65, 65)
                            lastClickedBtn = Me.tbl65
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 66" Then
                            openOrders(Me.tbl66, 66)
                            lastClickedBtn = Me.tbl66
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 67" Then
                            openOrders(Me.tbl67, 67)
                            lastClickedBtn = Me.tbl67
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 68" Then
                            openOrders(Me.tbl68, 68)
                            lastClickedBtn = Me.tbl68
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 69" Then
                            openOrders(Me.tbl69, 69)
                            lastClickedBtn = Me.tbl69
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 70" Then
                            openOrders(Me.tbl70, 70)
                            lastClickedBtn = Me.tbl70
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 71" Then
                            openOrders(Me.tbl71, 71)
                            lastClickedBtn = Me.tbl71
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 72" Then
                            openOrders(Me.tbl72, 72)
                            lastClickedBtn = Me.tbl72
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 73" Then
                            openOrders(Me.tbl73, 73)
                            lastClickedBtn = Me.tbl73
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 74" Then
                            openOrders(Me.tbl74, 74)
                            lastClickedBtn = Me.tbl74
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 75" Then
                            openOrders(Me.tbl75, 75)
                            lastClickedBtn = Me.tbl75
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 76" Then
                            openOrders(Me.tbl76, 76)
                            lastClickedBtn = Me.tbl76
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 77" Then
                            openOrders(Me.tbl77, 77)
                            lastClickedBtn = Me.tbl77
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 78" Then
                            openOrders(Me.tbl78, 78)
                            lastClickedBtn = Me.tbl78
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 79" Then
                            openOrders(Me.tbl79, 79)
                            lastClickedBtn = Me.tbl79
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 80" Then
                            openOrders(Me.tbl80, 80)
                            lastClickedBtn = Me.tbl80
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 81" Then
                            openOrders(Me.tbl81, 81)
                            lastClickedBtn = Me.tbl81
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 82" Then
                            openOrders(Me.tbl82, 82)
                            lastClickedBtn = Me.tbl82
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 83" Then
                            openOrders(Me.tbl83, 83)
                            lastClickedBtn = Me.tbl83
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 84" Then
                            openOrders(Me.tbl84, 84)
                            lastClickedBtn = Me.tbl84
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 85" Then
                            openOrders(Me.tbl85, 85)
                            lastClickedBtn = Me.tbl85
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 86" Then
                            openOrders(Me.tbl86, 86)
                            lastClickedBtn = Me.tbl86
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 87" Then
                            openOrders(Me.tbl87, 87)
                            lastClickedBtn = Me.tbl87
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 88" Then
                            openOrders(Me.tbl88, 88)
                            lastClickedBtn = Me.tbl88
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 89" Then
                            openOrders(Me.tbl89, 89)
                            lastClickedBtn = Me.tbl89
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 90" Then
                            openOrders(Me.tbl90, 90)
                            lastClickedBtn = Me.tbl90
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 91" Then
                            openOrders(Me.tbl91, 91)
                            lastClickedBtn = Me.tbl91
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 92" Then
                            openOrders(Me.tbl92, 92)
                            lastClickedBtn = Me.tbl92
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 93" Then
                            openOrders(Me.tbl93, 93)
                            lastClickedBtn = Me.tbl93
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 94" Then
                            openOrders(Me.tbl94, 94)
                            lastClickedBtn = Me.tbl94
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 95" Then
                            openOrders(Me.tbl95, 95)
                            lastClickedBtn = Me.tbl95
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 96" Then
                            openOrders(Me.tbl96, 96)
                            lastClickedBtn = Me.tbl96
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 97" Then
                            openOrders(Me.tbl97, 97)
                            lastClickedBtn = Me.tbl97
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 98" Then
                            openOrders(Me.tbl98, 98)
                            lastClickedBtn = Me.tbl98
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 99" Then
                            openOrders(Me.tbl99, 99)
                            lastClickedBtn = Me.tbl99
                            doPay()
                        ElseIf tableNr = "TAKEAWAY: 100" Then
                            openOrders(Me.tbl100, 100)
                            lastClickedBtn = Me.tbl100
                            doPay()

                        End If
                    End If
                Next
            End If
        End If
    End Sub

    Private Sub floorPlan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The pay and view-order buttons start hidden. Any exception while hiding them is
            ' discarded, so loading continues.
            Me.btnPay.Visible = False
            Me.btnViewOrder.Visible = False

        Catch ex As Exception

        End Try
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        ' MyBase.OnLoad raises the Load event, so floorPlan_Load has already hidden the buttons
        ' before the worker starts.
        MyBase.OnLoad(e)
        ' The worker is created on the UI thread. Its RunWorkerCompleted handler therefore runs
        ' back on the UI thread, where populateTables may safely touch controls.
        _worker = New BackgroundWorker
        AddHandler _worker.DoWork, AddressOf WorkerDoWork
        AddHandler _worker.RunWorkerCompleted, AddressOf WorkerCompleted
        ' Starting the worker returns at once, so the form appears before the orders are read.
        _worker.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread. An exception here is not thrown to the caller; it is handed to
    ''' WorkerCompleted through e.Error.
    ''' </summary>
    Private Sub WorkerDoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs)
        Dim orderImpl As New orderDAOImpl
        ' The database read happens off the UI thread, and its result is stored on the form for
        ' populateTables to use.
        Me.openOrderDTO = orderImpl.getOpenTakeawayOrders()
    End Sub

    Private Sub WorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs)
        ' If the read failed, only the error message is shown. populateTables is skipped, so the
        ' tables are not filled for this opening of the form.
        If e.Error IsNot Nothing Then
            MessageBox.Show(e.Error.Message)
            Return
        End If
        ' Reached only after a successful read, so openOrderDTO holds the list returned by
        ' getOpenTakeawayOrders.
        populateTables()
    End Sub

End Class
