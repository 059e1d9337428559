Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The sales report (printSalesReportDTO rows).
''' </summary>
Public Class salesReport
    Inherits ReportClass

    Public Sub New()
        AddTextObject("Text1", "Sales Report")
    End Sub
End Class
