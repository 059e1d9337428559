Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Customer sales (printSalesReportDTO rows).
''' </summary>
Public Class customerReport
    Inherits ReportClass

    Public Sub New()
        AddTextObject("Text1", "Customer Report")
    End Sub
End Class
