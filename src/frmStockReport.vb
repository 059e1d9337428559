' Builds a stock report for the current calendar month and sends it either to a print preview
' through printController or to Excel through the dgSales grid. A pair of checkboxes, chk1_1 and
' chk1_2, act as mutually exclusive options and set a showStock flag of 1 or 0. A third checkbox,
' cboAll, is enabled only while chk1_1 is ticked, and it switches the Excel export to the wider
' "all" report. Both export handlers build the month's first and last dates as strings before
' calling printDAOImpl. The day and month order in those strings depends on the value getSQLDate
' returns.
Imports System.Data.SqlClient
Public Class frmStockReport
    ''' <summary>
    ''' Set to 1 while chk1_1's handler changes chk1_2, so that the CheckedChanged events this
    ''' triggers do not run chk1_1's logic again.
    ''' </summary>
    Dim goThroughCheck As Integer = 0

#Region "KEYEVENTS"
    ''' <summary>
    ''' Escape closes the form, and marking the key handled stops any further processing of it.
    ''' </summary>
    Sub me_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmMaintainClients_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.F1
        End Select
    End Sub

    ''' <summary>
    ''' Disposing here means the same instance cannot be shown again after it closes.
    ''' </summary>
    Private Sub frmMaintainClients_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub
#End Region

    Private Sub frmStockReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An icon that fails to load is ignored, and the form opens with its default icon.
        Try
            Dim objMainFunctions As New Common.mainFunctions
            Me.Icon = objMainFunctions.doReturnIconForBackOffice()
        Catch ex As Exception

        End Try
        Me.btnExportPDF.Select()
    End Sub

    ''' <summary>
    ''' Keeps exactly one of the pair ticked. For example, if the user ticks chk1_2, its handler
    ''' clears chk1_1, which lands in the Else branch here. That branch colours chk1_2 and disables
    ''' and clears cboAll.
    ''' </summary>
    Private Sub chk1_1CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk1_1.CheckedChanged
        If goThroughCheck = 0 Then
            If chk1_1.Checked = True Then
                ' Setting chk1_2 to False fires chk1_2's handler, which sets chk1_1 to True again.
                ' That causes no new event because chk1_1 is already True.
                goThroughCheck = 1
                chk1_1.ForeColor = Color.FromArgb(0, 173, 238)
                chk1_2.ForeColor = Color.White
                chk1_2.Checked = False
                goThroughCheck = 0
                cboAll.Enabled = True
                cboAll.Checked = False
            Else
                goThroughCheck = 1
                chk1_1.ForeColor = Color.White
                chk1_2.ForeColor = Color.FromArgb(0, 173, 238)
                chk1_2.Checked = True
                goThroughCheck = 0
                cboAll.Enabled = False
                cboAll.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unticking chk1_2 re-ticks chk1_1, so the user cannot leave both options unticked.
    ''' </summary>
    Private Sub chk2_2CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk1_2.CheckedChanged
        If chk1_2.Checked = True Then
            chk1_1.Checked = False
        Else
            chk1_1.Checked = True
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnExportPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportPDF.Click
        Dim objPrintDAO As New DAO.Printing.printDAOImpl
        Dim objstds As New List(Of JALRATIX.DTO.Printing.printStockReportDTO)
        Dim showStock As Integer

        Dim noOfDays As Integer
        ' noOfDays is the last day of the current month. February asks DaysInMonth so that leap
        ' years are handled, giving 29 in 2024 and 28 in 2023.
        Select Case Month(Now)
            Case 1
                noOfDays = 31 'Jan
            Case 2
                noOfDays = Date.DaysInMonth(Year(Now), 2) 'Feb
            Case 3
                noOfDays = 31 'Mar
            Case 4
                noOfDays = 30 'Apr
            Case 5
                noOfDays = 31 'May
            Case 6
                noOfDays = 30 'Jun
            Case 7
                noOfDays = 31 'July
            Case 8
                noOfDays = 31 'Aug
            Case 9
                noOfDays = 30 'Sept
            Case 10
                noOfDays = 31 'Oc
            Case 11
                noOfDays = 30 'Nov
            Case 12
                noOfDays = 31 'Dec
        End Select

        Dim objSimplyTouchDAO As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        ' The date-order choice rests on whatever integer getSQLDate returns for this fixed query
        ' with a date literal.
        Dim getMonthValue As Integer = objSimplyTouchDAO.getSQLDate("DECLARE @dt DATETIME SET @dt = '1/31/2011' SELECT @dt as test")
        Dim goneDate As String = ""
        Dim nowDate As String = ""
        ' When the value is 1, dates are month/day/year, so March 2024 gives "3/1/2024" to
        ' "3/31/2024". Any other value gives "1/3/2024" to "31/3/2024".
        If getMonthValue = 1 Then
            goneDate = Month(Now) & "/" & "1" & "/" & Year(Now)
            nowDate = Month(Now) & "/" & noOfDays & "/" & Year(Now)
        Else
            goneDate = "" & "1" & "/" & Month(Now) & "/" & Year(Now)
            nowDate = noOfDays & "/" & Month(Now) & "/" & Year(Now)
        End If

        ' showStock is 1 when chk1_1 is ticked, otherwise 0. The value is passed unchanged to the
        ' DAO.
        If Me.chk1_1.Checked = True Then
            showStock = 1
        Else
            showStock = 0
        End If

        objstds = objPrintDAO.printStockReport(goneDate, nowDate, showStock)
        ' The report date is the first of the current month. formNumber 4 is the value
        ' printController is given for this report, and ShowDialog blocks until the preview
        ' closes.
        Dim dteReportDate As New Date(Now.Year, Now.Month, 1)
        printController.stockFromDate = dteReportDate
        printController.formNumber = 4
        printController.stockDTO = objstds
        printController.ShowDialog()
    End Sub

    ''' <summary>
    ''' Repeats the date and flag logic from btnExportPDF_Click. If either copy changes, the other
    ''' must be kept in step or the two exports will cover different ranges.
    ''' </summary>
    Private Sub btnExportExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportExcel.Click
        Dim noOfDays As Integer
        Select Case Month(Now)
            Case 1
                noOfDays = 31 'Jan
            Case 2
                noOfDays = Date.DaysInMonth(Year(Now), 2) 'Feb
            Case 3
                noOfDays = 31 'Mar
            Case 4
                noOfDays = 30 'Apr
            Case 5
                noOfDays = 31 'May
            Case 6
                noOfDays = 30 'Jun
            Case 7
                noOfDays = 31 'July
            Case 8
                noOfDays = 31 'Aug
            Case 9
                noOfDays = 30 'Sept
            Case 10
                noOfDays = 31 'Oc
            Case 11
                noOfDays = 30 'Nov
            Case 12
                noOfDays = 31 'Dec
        End Select
        Dim objPrintDAO As New DAO.Printing.printDAOImpl
        Dim objSimplyTouchDAO As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        Dim getMonthValue As Integer = objSimplyTouchDAO.getSQLDate("DECLARE @dt DATETIME SET @dt = '1/31/2011' SELECT @dt as test")
        Dim goneDate As String = ""
        Dim nowDate As String = ""
        If getMonthValue = 1 Then
            goneDate = Month(Now) & "/" & "1" & "/" & Year(Now)
            nowDate = Month(Now) & "/" & noOfDays & "/" & Year(Now)
        Else
            goneDate = "" & "1" & "/" & Month(Now) & "/" & Year(Now)
            nowDate = noOfDays & "/" & Month(Now) & "/" & Year(Now)
        End If

        'export excel
        Dim objExcel As clsExcelReport
        Dim objstds As New List(Of JALRATIX.DTO.Printing.printStockReportDTO)
        Dim showStock As Integer
        If chk1_1.Checked = True Then
            showStock = 1
        Else
            showStock = 0
        End If
        ' cboAll can only be ticked while chk1_1 is ticked, because it is disabled otherwise. The
        ' "all" branch therefore always runs with showStock = 1.
        If cboAll.Checked = False Then
            ' This DAO call sits outside the Try, so any error it raises is not turned into the
            ' message box below.
            objstds = objPrintDAO.printStockReport(goneDate, nowDate, showStock)
            Dim objStock As New List(Of JALRATIX.DTO.Excel.StockDTO)
            ' Copies each row into the Excel DTO by position. The Jan, Feb and Mar properties
            ' become MonthOne, MonthTwo and MonthThree, and the stock value becomes Stock_Notify.
            For i = 0 To objstds.Count - 1
                Dim objstock1 = New JALRATIX.DTO.Excel.StockDTO
                objstock1.Product = objstds.Item(i).t_productProperty
                objstock1.MonthOne = objstds.Item(i).JanProperty
                objstock1.MonthTwo = objstds.Item(i).FebProperty
                objstock1.MonthThree = objstds.Item(i).MarProperty
                objstock1.Average = objstds.Item(i).AverageProperty
                objstock1.Stock_Notify = objstds.Item(i).t_stockProperty
                objStock.Add(objstock1)
            Next

            objExcel = New clsExcelReport
            Try
                ' The list is bound to the grid because openExcelReport takes the grid, not the
                ' list. Failures while binding or exporting are shown to the user.
                Me.dgSales.DataSource = objStock
                objExcel.openExcelReport(Me.dgSales, False, True)
            Catch ex As Exception
                MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            ' Same flow as the branch above, but with the wider DTO that also carries category,
            ' supplier, sale price and cost price.
            Dim objstdsAll As New List(Of JALRATIX.DTO.Printing.printStockAllReportDTO)
            objstdsAll = objPrintDAO.printStockAllReport(goneDate, nowDate, showStock)
            Dim objStockAll As New List(Of JALRATIX.DTO.Excel.StockAllDTO)
            For i = 0 To objstdsAll.Count - 1
                Dim objstockAll1 = New JALRATIX.DTO.Excel.StockAllDTO
                objstockAll1.Product = objstdsAll.Item(i).t_productProperty
                objstockAll1.Category = objstdsAll.Item(i).t_categoryProperty
                objstockAll1.Supplier = objstdsAll.Item(i).t_supplierProperty
                objstockAll1.Sale_Price = objstdsAll.Item(i).t_priceProperty
                objstockAll1.Cost_Price = objstdsAll.Item(i).t_costProperty
                objstockAll1.MonthOne = objstdsAll.Item(i).JanProperty
                objstockAll1.MonthTwo = objstdsAll.Item(i).FebProperty
                objstockAll1.MonthThree = objstdsAll.Item(i).MarProperty
                objstockAll1.Average = objstdsAll.Item(i).AverageProperty
                objstockAll1.Stock_Notify = objstdsAll.Item(i).t_stockProperty
                objStockAll.Add(objstockAll1)
            Next

            objExcel = New clsExcelReport
            Try
                Me.dgSales.DataSource = objStockAll
                objExcel.openExcelReport(Me.dgSales, False, True)
            Catch ex As Exception
                MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

End Class
