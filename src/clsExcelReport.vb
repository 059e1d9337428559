''' <summary>
''' Exports what a grid shows to an Excel workbook: a bold header row of the visible column
''' headers, then one row per grid row, saved in the user's Documents folder as
''' [form]_[grid]_[date time].xlsx.
''' </summary>
Public Class clsExcelReport

    ''' <summary>
    ''' onlySelectedRows exports only the selected rows instead of all of them; showHeaders puts the
    ''' column headers in the first row.
    ''' </summary>
    Public Sub openExcelReport(ByVal theGrid As DataGridView, ByVal onlySelectedRows As Boolean, ByVal showHeaders As Boolean)
        Dim xlApp As Object
        Dim xlBook As Object
        Dim xlSheet As Object

        xlApp = CreateObject("Excel.Application")
        xlBook = xlApp.Workbooks.Add()
        xlSheet = xlBook.Worksheets(1)

        ' Visible columns, in the order the grid shows them.
        Dim theColumns As New List(Of DataGridViewColumn)
        For Each theColumn As DataGridViewColumn In theGrid.Columns
            If theColumn.Visible Then theColumns.Add(theColumn)
        Next
        theColumns.Sort(Function(a, b) a.DisplayIndex.CompareTo(b.DisplayIndex))

        Dim excelRow As Integer = 1
        If showHeaders Then
            For c As Integer = 0 To theColumns.Count - 1
                xlSheet.Cells(excelRow, c + 1).Value = theColumns(c).HeaderText
                xlSheet.Cells(excelRow, c + 1).Font.Bold = True
            Next
            excelRow += 1
        End If

        For Each theRow As DataGridViewRow In theGrid.Rows
            If theRow.IsNewRow Then Continue For
            If onlySelectedRows And Not theRow.Selected Then Continue For
            For c As Integer = 0 To theColumns.Count - 1
                xlSheet.Cells(excelRow, c + 1).Value = theRow.Cells(theColumns(c).Index).Value
            Next
            excelRow += 1
        Next

        xlSheet.Columns.AutoFit()

        Dim formName As String = ""
        If theGrid.FindForm() IsNot Nothing Then formName = theGrid.FindForm().Name & "_"
        Dim fileName As String = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), formName & theGrid.Name & "_" & Now.ToString("yyyyMMdd_HHmmss") & ".xlsx")
        System.IO.Directory.CreateDirectory(System.IO.Path.GetDirectoryName(fileName))
        xlBook.SaveAs(fileName)
        xlBook.Close()
        xlApp.Quit()
    End Sub

End Class
