Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The EFTPOS signature slip: one productDTO row whose product text is the whole slip.
''' </summary>
Public Class tyroReceipt
    Inherits ReportClass

    Public Sub New()
        AddFieldObject("tproductProperty1", "t_productProperty")
    End Sub
End Class
