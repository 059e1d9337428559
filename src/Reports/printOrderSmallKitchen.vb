Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The kitchen, bar and station docket (printOrderSmallDTO rows). The item lines go to formula
''' field 0 (doPrint) or 1 (printController).
''' </summary>
Public Class printOrderSmallKitchen
    Inherits ReportClass

    Public Sub New()
        AddTextObject("txt7", "")
        AddFieldObject("TbusinessNameProperty1", "T_businessNameProperty")
        AddFieldObject("TdateProperty1", "T_dateProperty")
        AddFieldObject("ServerByProperty1")
        AddFieldObject("TnotesProperty1", "T_notesProperty")
        AddFieldObject("LineGapProperty1")
        AddFormulaField("theLines")
        AddFormulaField("theLinesNetwork")
    End Sub
End Class
