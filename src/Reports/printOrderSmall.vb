Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The customer receipt and bill (printOrderSmallDTO rows). Formula fields by position: 0 the
''' prices, 1 the item lines, 2 the docket offer, 3 the footer line.
''' </summary>
Public Class printOrderSmall
    Inherits ReportClass

    Public Sub New()
        AddFieldObject("TbusinessNameProperty1", "T_businessNameProperty")
        AddFieldObject("TaddressProperty1", "T_addressProperty")
        AddFieldObject("TphoneProperty1", "T_phoneProperty")
        AddFieldObject("TabnProperty1", "T_abnProperty")
        AddFieldObject("TdateProperty1", "T_dateProperty")
        ' Unlike its neighbours, this field is given no mapping name.
        AddFieldObject("ServerByProperty1")
        AddFieldObject("TtotalProperty1", "T_totalProperty")
        AddFieldObject("TgstProperty1", "T_gstProperty")
        AddFieldObject("TpaymentProperty1", "T_paymentProperty")
        AddFieldObject("TchangeDueProperty1", "T_changeDueProperty")
        AddFieldObject("TnotesProperty1", "T_notesProperty")
        AddFieldObject("TthanksProperty1", "T_thanksProperty")
        AddTextObject("txt7", "")
        AddTextObject("txt15", "")
        AddTextObject("Text1", "")
        ' This shows the docketOffer formula that is added further down, so that formula's name
        ' must stay in step with this string.
        AddFieldObject("t_dockerOffer", "{@docketOffer}")
        AddLineObject("Line1")
        ' These four are added in the order of the formula positions listed above, 0 to 3; moving
        ' a line here would no longer match that listing.
        AddFormulaField("thePrices")
        AddFormulaField("theLines")
        AddFormulaField("docketOffer")
        AddFormulaField("bottomLine")
    End Sub
End Class
