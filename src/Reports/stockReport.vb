Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The stock report (printStockReportDTO rows). Text22 to Text24 head the three monthly sales
''' columns.
''' </summary>
Public Class stockReport
    Inherits ReportClass

    Public Sub New()
        AddTextObject("Text1", "Stock Report")
        AddTextObject("Text22", "")
        AddTextObject("Text23", "")
        AddTextObject("Text24", "")
    End Sub
End Class
