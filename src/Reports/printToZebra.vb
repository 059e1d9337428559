Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The item label for a label printer (printOrderSmallDTO rows): the item ("2* Burger") and the
''' table or delivery address.
''' </summary>
Public Class printToZebra
    Inherits ReportClass

    Public Sub New()
        AddFieldObject("TbusinessNameProperty1", "T_businessNameProperty")
        AddFieldObject("TaddressProperty1", "T_addressProperty")
    End Sub
End Class
