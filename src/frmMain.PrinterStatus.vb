' Runs the main form's printer status strip: it watches eight configured printer slots, raises a
' single alert for a faulty printer and shows queued page counts per slot. checkPrinterStatus
' makes two WMI passes. The first reads Win32_Printer and shows the alert for the first displayed
' slot's printer whose status is not healthy. The second hides every slot through
' showHidePrinters, then reads Win32_PrintJob and shows each displayed slot that has a queued job.
' The slot link handlers open frmPrinterStatus for their printer and rebuild the floor map once it
' closes; the menu buttons set a mode flag before opening a screen, and every handler diverts to
' enterKeyPressed while barcodeFlag is 1.
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports System.Drawing.Printing
Imports System.Management
Imports System.Net.Sockets
Imports System.Math
Imports JALRATIX.Common
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports Tyro.Integ
Imports JALRATIX.TerminalMovement
Imports System.IO.File
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Slot 1 (index 0 in isPrinterDisplay and printerNames) opens the status dialog for
    ''' T_printerNameProperty. A link text of exactly "0" blocks it; checkPrinterStatus always
    ''' writes a number followed by "+", such as "0+", so text it sets never equals "0".
    ''' </summary>
    Private Sub printerStatusLink1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles printerStatusLink1.LinkClicked
        ' While barcodeFlag is 1 the click acts as an Enter key press and no dialog opens; every
        ' handler in this class checks this first.
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        If printerStatusLink1.Text <> "0" Then
            ' The floor panel is hidden before the modal dialog opens. Because ShowDialog blocks,
            ' doLoadFloorMap runs only after the dialog is closed and redraws the floor with
            ' current data.
            panelToHideFloor.Size = New Point(xPanel_Floor.Width, xPanel_Floor.Height)
            xPanel_Floor.Visible = False
            ' Set before ShowDialog so the dialog receives the name of the printer tied to this
            ' link.
            frmPrinterStatus.printerName = optionsDTO.T_printerNameProperty
            frmPrinterStatus.ShowDialog()
            doLoadFloorMap()
        End If
    End Sub

    ''' <summary>
    ''' Slot 2 (index 1) uses the same steps for T_sentToPrinterBarProperty.
    ''' </summary>
    Private Sub printerStatusLink2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles printerStatusLink2.LinkClicked
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        If printerStatusLink2.Text <> "0" Then
            panelToHideFloor.Size = New Point(xPanel_Floor.Width, xPanel_Floor.Height)
            xPanel_Floor.Visible = False
            frmPrinterStatus.printerName = optionsDTO.T_sentToPrinterBarProperty
            frmPrinterStatus.ShowDialog()
            doLoadFloorMap()

        End If
    End Sub

    ''' <summary>
    ''' Slot 3 (index 2) uses the same steps for T_sentToPrinterPizzaProperty.
    ''' </summary>
    Private Sub printerStatusLink3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles printerStatusLink3.LinkClicked
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        If printerStatusLink3.Text <> "0" Then
            panelToHideFloor.Size = New Point(xPanel_Floor.Width, xPanel_Floor.Height)
            xPanel_Floor.Visible = False
            frmPrinterStatus.printerName = optionsDTO.T_sentToPrinterPizzaProperty
            frmPrinterStatus.ShowDialog()
            doLoadFloorMap()
        End If
    End Sub

    ''' <summary>
    ''' Slot 4 (index 3) uses the same steps for t_printerAProperty.
    ''' </summary>
    Private Sub printerStatusLink4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles printerStatusLink4.LinkClicked
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        If printerStatusLink4.Text <> "0" Then
            panelToHideFloor.Size = New Point(xPanel_Floor.Width, xPanel_Floor.Height)
            xPanel_Floor.Visible = False
            frmPrinterStatus.printerName = optionsDTO.t_printerAProperty
            frmPrinterStatus.ShowDialog()
            doLoadFloorMap()
        End If
    End Sub

    ''' <summary>
    ''' Slot 5 (index 4) uses the same steps for t_printerBProperty.
    ''' </summary>
    Private Sub printerStatusLink5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles printerStatusLink5.LinkClicked

        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        If printerStatusLink5.Text <> "0" Then
            panelToHideFloor.Size = New Point(xPanel_Floor.Width, xPanel_Floor.Height)
            xPanel_Floor.Visible = False
            frmPrinterStatus.printerName = optionsDTO.t_printerBProperty
            frmPrinterStatus.ShowDialog()
            doLoadFloorMap()
        End If
    End Sub

    ''' <summary>
    ''' Slot 6 (index 5) uses the same steps for t_printerCProperty.
    ''' </summary>
    Private Sub printerStatusLink6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles printerStatusLink6.LinkClicked

        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        If printerStatusLink6.Text <> "0" Then
            panelToHideFloor.Size = New Point(xPanel_Floor.Width, xPanel_Floor.Height)
            xPanel_Floor.Visible = False
            frmPrinterStatus.printerName = optionsDTO.t_printerCProperty
            frmPrinterStatus.ShowDialog()
            doLoadFloorMap()
        End If
    End Sub

    ''' <summary>
    ''' Slot 7 (index 6) uses the same steps for t_printerDProperty.
    ''' </summary>
    Private Sub printerStatusLink7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles printerStatusLink7.LinkClicked

        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        If printerStatusLink7.Text <> "0" Then
            panelToHideFloor.Size = New Point(xPanel_Floor.Width, xPanel_Floor.Height)
            xPanel_Floor.Visible = False
            frmPrinterStatus.printerName = optionsDTO.t_printerDProperty
            frmPrinterStatus.ShowDialog()
            doLoadFloorMap()
        End If
    End Sub

    ''' <summary>
    ''' Slot 8 (index 7) uses the same steps for t_printerEProperty.
    ''' </summary>
    Private Sub printerStatusLink8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles printerStatusLink8.LinkClicked
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        If printerStatusLink8.Text <> "0" Then
            panelToHideFloor.Size = New Point(xPanel_Floor.Width, xPanel_Floor.Height)
            xPanel_Floor.Visible = False
            frmPrinterStatus.printerName = optionsDTO.t_printerEProperty
            frmPrinterStatus.ShowDialog()
            doLoadFloorMap()
        End If
    End Sub

    ''' <summary>
    ''' The link belongs to the single faulty-printer alert set in checkPrinterStatus. Clicking it
    ''' clears numberOfPeople to 0 and then shows the floor map.
    ''' </summary>
    Private Sub printerLink_Main_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles printerLink_Main.LinkClicked

        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        numberOfPeople = 0
        showFloorMap()
    End Sub

    ''' <summary>
    ''' Opens the kitchen preview unless a barcode is pending.
    ''' </summary>
    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        DoKitchenPreview()
    End Sub


    ''' <summary>
    ''' The view, reprint, delete and merge buttons share doLoadSearch and differ only in the
    ''' isOrder code they set first: 1, 2, 3 and 4. The code must be assigned before the call.
    ''' </summary>
    Private Sub btnViewOrder_Main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewOrder_Main.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        isOrder = 1

        doLoadSearch()


    End Sub

    Private Sub btnReprintTable_Main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReprintTable_Main.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        isOrder = 2
        doLoadSearch()

    End Sub

    Private Sub btnDeleteOrder_Main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteOrder_Main.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        isOrder = 3

        doLoadSearch()
    End Sub

    Private Sub btnMergeOrder_Main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMergeOrder_Main.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        isOrder = 4
        doLoadSearch()
    End Sub


    ''' <summary>
    ''' comingFromRecall is set to 1 before doLoadRecall so the code that follows can tell it was
    ''' reached from this button.
    ''' </summary>
    Private Sub btnReCallOrder_Main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReCallOrder_Main.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If

        comingFromRecall = 1
        doLoadRecall()

    End Sub

    ''' <summary>
    ''' comingFromTillReport is set to 1 before doLoadTillReport, in the same way as the recall
    ''' button.
    ''' </summary>
    Private Sub btnTillReport_Main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTillReport_Main.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        comingFromTillReport = 1

        doLoadTillReport()


    End Sub

    ''' <summary>
    ''' Refreshes the alert, the clock labels, the optional right-hand printer log and the eight
    ''' slot indicators. Calling it repeatedly is expected, since each call first hides what it may
    ''' later show.
    ''' </summary>
    Public Sub checkPrinterStatus()
        ' The alert starts hidden, so it stays visible only if this call finds a faulty printer.
        printerStatus_Main.Visible = False
        printerName_Main.Visible = False
        printerLink_Main.Visible = False
        Dim tempPrinter, allPrinters, objCol
        Dim tempPrinterStatus As String = String.Empty
        Dim strComputer = "winmgmts://localhost"
        ' GetObject on a WMI moniker returns a late-bound object, so InstancesOf and the
        ' properties read from it are resolved at run time.
        Dim objWMIService = GetObject(strComputer)
        allPrinters = objWMIService.InstancesOf("win32_Printer")

        For Each tempPrinter In allPrinters
            ' In Visual Basic And binds tighter than Or, so each line pairs one configured name
            ' with its own slot flag. A printer matches when its name equals any slot's name,
            ' compared without regard to case, and that slot's isPrinterDisplay entry is 0.
            If tempPrinter.Name.ToString.ToUpper = optionsDTO.T_printerNameProperty.ToUpper And isPrinterDisplay(0) = 0 Or
                tempPrinter.Name.ToString.ToUpper = optionsDTO.T_sentToPrinterBarProperty.ToUpper And isPrinterDisplay(1) = 0 Or
                tempPrinter.Name.ToString.ToUpper = optionsDTO.T_sentToPrinterPizzaProperty.ToUpper And isPrinterDisplay(2) = 0 Or
                tempPrinter.Name.ToString.ToUpper = optionsDTO.t_printerAProperty.ToUpper And isPrinterDisplay(3) = 0 Or
                tempPrinter.Name.ToString.ToUpper = optionsDTO.t_printerBProperty.ToUpper And isPrinterDisplay(4) = 0 Or
                tempPrinter.Name.ToString.ToUpper = optionsDTO.t_printerCProperty.ToUpper And isPrinterDisplay(5) = 0 Or
                tempPrinter.Name.ToString.ToUpper = optionsDTO.t_printerDProperty.ToUpper And isPrinterDisplay(6) = 0 Or
                tempPrinter.Name.ToString.ToUpper = optionsDTO.t_printerEProperty.ToUpper And isPrinterDisplay(7) = 0 Then

                ' The numeric PrinterStatus is turned into text. Only "Idle", "Printing" and
                ' "Warming Up" (codes 3, 4 and 5) count as healthy. For example, code 7 gives
                ' "Offline", which shows the alert with the upper-cased printer name and the link
                ' text "1+".
                tempPrinterStatus = returnError(tempPrinter.PrinterStatus)
                If tempPrinterStatus <> "Idle" And tempPrinterStatus <> "Printing" _
                And tempPrinterStatus <> "Warming Up" Then
                    printerStatus_Main.Visible = True
                    printerName_Main.Visible = True
                    printerLink_Main.Visible = True
                    printerName_Main.Text = tempPrinter.Name.ToString.ToUpper
                    printerLink_Main.Text = "1+"

                    ' Only the first faulty matching printer in WMI's enumeration order is
                    ' reported; any others are not checked on this call.
                    Exit For
                End If
            End If

        Next

        ' Both clock labels are updated on every call in 12-hour form with AM/PM, so the clock is
        ' only as current as the last status check.
        lblTimeNow.Text = Now.ToString("hh:mm tt")
        lblTimeNowFloor.Text = Now.ToString("hh:mm tt")
        ' The right-hand printer log refreshes only when screenSize is at least 1280; a value of
        ' 1024, for example, skips it.
        If screenSize >= 1280 Then
            refreshPrinterLogsRight()
        End If

        ' All slot controls must be hidden before the job loop runs. Without this, a slot shown on
        ' an earlier call would stay visible after its jobs leave the queue, because the loop
        ' below only ever makes controls visible.
        showHidePrinters()
        Dim name As String
        ' Win32_PrintJob names take the form of the printer name, a comma, then the job number.
        ' Cutting at the first comma leaves the printer name; for example, "KITCHEN, 12" becomes
        ' "KITCHEN". A name with no comma is kept whole.
        allPrinters = GetObject("winmgmts:").InstancesOf("Win32_PrintJob")
        For Each tempPrinter In allPrinters
            name = String.Empty
            name = tempPrinter.Name.ToString.ToUpper
            If name.Trim.Length > 0 Then
                If name.Contains(",") Then
                    name = name.Substring(0, name.IndexOf(","))
                End If
            End If

            ' Each job is tested against all eight slots, so a printer configured in two displayed
            ' slots lights both. When one printer has several jobs, each match overwrites the link
            ' text, so it shows the TotalPages of the last job enumerated, not a sum. For example,
            ' jobs of 3 and 5 pages in that order show "5+".
            If name = optionsDTO.T_printerNameProperty.ToUpper And isPrinterDisplay(0) = 0 Then
                ' The offline image is used for any slot with a queued job, whatever the printer's
                ' actual status.
                printerStatus1.Image = My.Resources.printerOffline
                printerStatusLink1.Text = tempPrinter.TotalPages & "+"
                printerStatus1.Visible = True
                printerStatusName1.Visible = True
                printerStatusLink1.Visible = True
                ' The slot label comes from printerNames at the same index as isPrinterDisplay,
                ' not from the WMI name, so both arrays must list slots in the same order.
                printerStatusName1.Text = printerNames(0).ToString
            End If


            If name = optionsDTO.T_sentToPrinterBarProperty.ToUpper And isPrinterDisplay(1) = 0 Then
                printerStatus2.Image = My.Resources.printerOffline
                printerStatusLink2.Text = tempPrinter.TotalPages & "+"
                printerStatus2.Visible = True
                printerStatusName2.Visible = True
                printerStatusLink2.Visible = True
                printerStatusName2.Text = printerNames(1).ToString
            End If


            If name = optionsDTO.T_sentToPrinterPizzaProperty.ToUpper And isPrinterDisplay(2) = 0 Then
                printerStatus3.Image = My.Resources.printerOffline
                printerStatusLink3.Text = tempPrinter.TotalPages & "+"
                printerStatus3.Visible = True
                printerStatusName3.Visible = True
                printerStatusLink3.Visible = True
                printerStatusName3.Text = printerNames(2).ToString
            End If


            If name = optionsDTO.t_printerAProperty.ToUpper And isPrinterDisplay(3) = 0 Then
                printerStatus4.Image = My.Resources.printerOffline
                printerStatusLink4.Text = tempPrinter.TotalPages & "+"
                printerStatus4.Visible = True
                printerStatusName4.Visible = True
                printerStatusLink4.Visible = True
                printerStatusName4.Text = printerNames(3).ToString
            End If


            If name = optionsDTO.t_printerBProperty.ToUpper And isPrinterDisplay(4) = 0 Then
                printerStatus5.Image = My.Resources.printerOffline
                printerStatusLink5.Text = tempPrinter.TotalPages & "+"
                printerStatus5.Visible = True
                printerStatusName5.Visible = True
                printerStatusLink5.Visible = True
                printerStatusName5.Text = printerNames(4).ToString
            End If


            If name = optionsDTO.t_printerCProperty.ToUpper And isPrinterDisplay(5) = 0 Then
                printerStatus6.Image = My.Resources.printerOffline
                printerStatusLink6.Text = tempPrinter.TotalPages & "+"
                printerStatus6.Visible = True
                printerStatusName6.Visible = True
                printerStatusLink6.Visible = True
                printerStatusName6.Text = printerNames(5).ToString
            End If


            If name = optionsDTO.t_printerDProperty.ToUpper And isPrinterDisplay(6) = 0 Then
                printerStatus7.Image = My.Resources.printerOffline
                printerStatusLink7.Text = tempPrinter.TotalPages & "+"
                printerStatus7.Visible = True
                printerStatusName7.Visible = True
                printerStatusLink7.Visible = True
                printerStatusName7.Text = printerNames(6).ToString
            End If


            If name = optionsDTO.t_printerEProperty.ToUpper And isPrinterDisplay(7) = 0 Then
                printerStatus8.Image = My.Resources.printerOffline
                printerStatusLink8.Text = tempPrinter.TotalPages & "+"
                printerStatus8.Visible = True
                printerStatusName8.Visible = True
                printerStatusLink8.Visible = True
                printerStatusName8.Text = printerNames(7).ToString
            End If

        Next
    End Sub
    ''' <summary>
    ''' Turns a Win32_Printer PrinterStatus code, passed as text, into a readable word for codes 1
    ''' to 18. Any other value returns String.Empty, which checkPrinterStatus treats like a fault
    ''' because it is none of the three healthy words. With no As clause, the function's return type
    ''' is Object.
    ''' </summary>
    Public Function returnError(ByVal errorID As String)
        Dim errorMessage As String = String.Empty
        Select Case errorID
            Case "1" : errorMessage = "Other"
            Case "2" : errorMessage = "Unknown"
            Case "3" : errorMessage = "Idle"
            Case "4" : errorMessage = "Printing"
            Case "5" : errorMessage = "Warming Up"
            Case "6" : errorMessage = "Stopped Printing"
            Case "7" : errorMessage = "Offline"
            Case "8" : errorMessage = "Paused"
            Case "9" : errorMessage = "Error"
            Case "10" : errorMessage = "Busy"
            Case "11" : errorMessage = "Not Available"
            Case "12" : errorMessage = "Waiting"
            Case "13" : errorMessage = "Processing"
            Case "14" : errorMessage = "Initialization"
            Case "15" : errorMessage = "Power Save"
            Case "16" : errorMessage = "Pending Deletion"
            Case "17" : errorMessage = "I/O Active"
            Case "18" : errorMessage = "Manual Feed"
        End Select
        Return errorMessage
    End Function

    ''' <summary>
    ''' Hides the image, name label and link of all eight slots, 24 controls in total.
    ''' checkPrinterStatus calls it before the job loop so that only slots with current jobs
    ''' reappear. Any exception raised while hiding is caught and ignored, so the controls after the
    ''' failing one stay as they were.
    ''' </summary>
    Public Sub showHidePrinters()
        Try
            printerStatus1.Visible = False
            printerStatusName1.Visible = False
            printerStatusLink1.Visible = False

            printerStatus2.Visible = False
            printerStatusName2.Visible = False
            printerStatusLink2.Visible = False

            printerStatus3.Visible = False
            printerStatusName3.Visible = False
            printerStatusLink3.Visible = False

            printerStatus4.Visible = False
            printerStatusName4.Visible = False
            printerStatusLink4.Visible = False

            printerStatus5.Visible = False
            printerStatusName5.Visible = False
            printerStatusLink5.Visible = False

            printerStatus6.Visible = False
            printerStatusName6.Visible = False
            printerStatusLink6.Visible = False

            printerStatus7.Visible = False
            printerStatusName7.Visible = False
            printerStatusLink7.Visible = False


            printerStatus8.Visible = False
            printerStatusName8.Visible = False
            printerStatusLink8.Visible = False

        Catch ex As Exception

        End Try
    End Sub


End Class
