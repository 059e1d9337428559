Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Sales by payment method (printPaymentTypeReportDTO rows).
''' </summary>
Public Class paymentTypeReport
    Inherits ReportClass

    Public Sub New()
        AddTextObject("Text1", "Payment Type Report")
    End Sub
End Class
