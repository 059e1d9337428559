Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The chef's report (chefReportDTO rows).
''' </summary>
Public Class chefsReport
    Inherits ReportClass

    Public Sub New()
        AddTextObject("Text1", "Chef's Report")
    End Sub
End Class
