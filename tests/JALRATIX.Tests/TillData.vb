Imports JALRATIX.DTO.Product

''' <summary>
''' Products, homepage buttons, popups and modifiers made through the program's DAO classes, as
''' the back office makes them (the seeded database holds the blank homepage and modifier slots).
''' </summary>
Public Module TillData
    ''' <summary>A product as the product screen saves it; returns its ID.</summary>
    Public Function NewProduct(ByVal name As String, ByVal category As String, ByVal price As Double, Optional ByVal popupID As Integer = 0) As Integer
        Dim p As New productDTO
        p.t_productProperty = name
        p.t_product_longProperty = name
        p.t_barcodeProperty = ""
        p.t_line1Property = ""
        p.t_line2Property = ""
        p.t_categoryProperty = category
        p.t_locationProperty = ""
        p.t_pictureProperty = ""
        p.t_IncTax_sProperty = price
        p.t_ExTax_sProperty = Math.Round(price / 1.1, 2)
        p.t_Tax_sProperty = 10
        p.t_IncTax_hProperty = price
        p.t_IncTax_hhProperty = price
        p.t_stockProperty = 1000
        p.t_ignoreStockProperty = 1
        p.t_popupIDProperty = popupID
        p.t_sentToPrinterProperty = 1
        Dim dao As New DAO.Product.ProductDAOImpl
        dao.addProduct(p, "")
        Return dao.getProductID(name, category)
    End Function

    ''' <summary>Puts the product on homepage category column cat (1 to 24), button slot.</summary>
    Public Sub PutOnButton(ByVal productID As Integer, ByVal name As String, ByVal cat As Integer, ByVal slot As Integer)
        Dim quick As New DAO.Quick.quickDAOImpl
        quick.updateCategory("Cat " & cat, cat)
        quick.updateProduct(slot, cat, productID, name)
    End Sub

    ''' <summary>A popup with one question and its options (name, extra charge); returns the popup ID.</summary>
    Public Function NewPopup(ByVal name As String, ByVal question As String, ParamArray options() As Object) As Integer
        Dim dao As New DAO.Popups.popupDAOImpl
        dao.createpopup(name)
        Dim popupID As Integer = dao.getpopupID(0, 0, name)
        dao.insetIntopopup(1, popupID, question, 0, 0)
        Dim catID As Integer = dao.getpopupID(1, popupID, question)
        For i As Integer = 0 To options.Length - 1 Step 2
            dao.insetIntopopup(2, catID, CStr(options(i)), CDbl(options(i + 1)), 0)
        Next
        Return popupID
    End Function

    ''' <summary>Modifier number line (1 to 122) as the modifiers screen saves it.</summary>
    Public Sub SetModifier(ByVal line As Integer, ByVal item As String, ByVal cost As Double)
        Dim a As New appendDTO
        a.t_itemProperty = item
        a.t_costProperty = cost
        a.t_showProperty = 1
        a.t_colorProperty = 1
        Dim dao As New DAO.Product.ProductDAOImpl
        dao.updateAppend(line, a)
    End Sub
End Module
