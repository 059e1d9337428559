Imports System.Data.SqlClient
Imports JALRATIX.DTO.Popups
Namespace DAO.Popups
''' <summary>
''' Popups are the questions the till asks when a product is sold (e.g. "Coffee Popup"). Level 0 is
''' the popup itself (table popups), level 1 its categories (popupCategories, e.g. "Milk", with the
''' keep-open flag t_loop) and level 2 the options of a category (popupSubCategories, e.g. "Skim",
''' with an extra charge, a colour and a product). The maintain form lists categories as
''' "ID: 12; Milk" and reads the ID from the fifth character up to "; ".
''' </summary>
Public Class popupDAOImpl
    Implements popupDAO

    Private Function readNames(ByVal code As String, ByVal sql As String, ByVal ParamArray values() As Object) As List(Of String)
        Dim names As New List(Of String)
        daoCommand.read(code, sql, Sub(r) names.Add(CStr(r(0))), values)
        Return names
    End Function

    Public Function getpopupList(ByVal t_integer As Integer, ByVal t_popupID As Integer) As List(Of String) Implements popupDAO.getpopupList
        If t_integer = 0 Then
            Return getAllpopups()
        ElseIf t_integer = 1 Then
            Return readNames("PO1", "select 'ID: ' + CAST(ID AS varchar(20)) + '; ' + isnull(t_name, '') from popupCategories where popupID = @p0 order by ID asc", t_popupID)
        End If
        Return readNames("PO2", "select isnull(t_name, '') from popupSubCategories where popupCatID = @p0 order by ID asc", t_popupID)
    End Function

    Public Function createpopup(ByVal t_popup As String) As Integer Implements popupDAO.createpopup
        Return daoCommand.execute("PO3", "insert into popups (t_name) values (@p0)", If(t_popup, "").Trim)
    End Function

    ''' <summary>Deletes a popup (level 0, by name) with its categories and options, or one option
    ''' of a category (level 2), or a category of a popup (level 1) with its options.</summary>
    Public Function deletepopup(ByVal t_integer As Integer, ByVal t_popupID As Integer, ByVal t_name As String) As Integer Implements popupDAO.deletepopup
        If t_integer = 0 Then
            Return daoCommand.execute("PO4", "delete from popupSubCategories where popupCatID in (select ID from popupCategories where popupID in (select ID from popups where t_name = @p0)); " & _
                "delete from popupCategories where popupID in (select ID from popups where t_name = @p0); delete from popups where t_name = @p0", If(t_name, ""))
        ElseIf t_integer = 1 Then
            Return daoCommand.execute("PO5", "delete from popupSubCategories where popupCatID in (select ID from popupCategories where popupID = @p0 and t_name = @p1); " & _
                "delete from popupCategories where popupID = @p0 and t_name = @p1", t_popupID, If(t_name, ""))
        End If
        Return daoCommand.execute("PO6", "delete from popupSubCategories where popupCatID = @p0 and t_name = @p1", t_popupID, If(t_name, ""))
    End Function

    ''' <summary>The ID of the popup (level 0), of the category of popup t_popupID (level 1) or of
    ''' the option of category t_popupID (level 2) with that name; 0 when there is none.</summary>
    Public Function getpopupID(ByVal t_integer As Integer, ByVal t_popupID As Integer, ByVal t_name As String) As Integer Implements popupDAO.getpopupID
        Dim ID As Object
        If t_integer = 0 Then
            ID = daoCommand.value("PO7", "select top 1 ID from popups where t_name = @p0 order by ID asc", If(t_name, ""))
        ElseIf t_integer = 1 Then
            ID = daoCommand.value("PO8", "select top 1 ID from popupCategories where popupID = @p0 and t_name = @p1 order by ID asc", t_popupID, If(t_name, ""))
        Else
            ID = daoCommand.value("PO9", "select top 1 ID from popupSubCategories where popupCatID = @p0 and t_name = @p1 order by ID asc", t_popupID, If(t_name, ""))
        End If
        If ID Is Nothing Then Return 0
        Return CInt(ID)
    End Function

    ''' <summary>Adds a popup (level 0), a category under popup t_popupID (level 1) or an option
    ''' under category t_popupID (level 2) with its extra charge and product.</summary>
    Public Function insetIntopopup(ByVal t_integer As Integer, ByVal t_popupID As Integer, ByVal t_name As String, ByVal t_extraCharge As Double, ByVal t_productID As Integer) As Integer Implements popupDAO.insetIntopopup
        If t_integer = 0 Then
            Return createpopup(t_name)
        ElseIf t_integer = 1 Then
            Return daoCommand.execute("PO10", "insert into popupCategories (popupID, t_name, t_loop) values (@p0, @p1, 0)", t_popupID, If(t_name, "").Trim)
        End If
        Return daoCommand.execute("PO11", "insert into popupSubCategories (popupCatID, t_name, t_extraCharge, t_productID, t_color) values (@p0, @p1, @p2, @p3, 0)", t_popupID, If(t_name, "").Trim, t_extraCharge, t_productID)
    End Function

    Public Function getAllpopups() As List(Of String) Implements popupDAO.getAllpopups
        Return readNames("PO12", "select isnull(t_name, '') from popups order by t_name asc")
    End Function

    Public Function getpopupName(ByVal popupID As Integer) As String Implements popupDAO.getpopupName
        Return CStr(daoCommand.value("PO13", "select isnull(t_name, '') from popups where ID = @p0", popupID))
    End Function

    ''' <summary>1 when the category of the popup asks its question again after an answer.</summary>
    Public Function getPopupLoop(ByVal popupID As Integer, ByVal t_name As String) As Integer Implements popupDAO.getPopupLoop
        Return CInt(If(daoCommand.value("PO14", "select isnull(t_loop, 0) from popupCategories where popupID = @p0 and t_name = @p1", popupID, If(t_name, "")), 0))
    End Function

    Public Function updatePopupLoop(ByVal popupID As Integer, ByVal t_name As String, ByVal t_loop As Integer) As Integer Implements popupDAO.updatePopupLoop
        Return daoCommand.execute("PO15", "update popupCategories set t_loop = @p2 where popupID = @p0 and t_name = @p1", popupID, If(t_name, ""), t_loop)
    End Function

    Public Function getPopupProductID(ByVal popupCatID As Integer, ByVal t_name As String) As Integer Implements popupDAO.getPopupProductID
        Return CInt(If(daoCommand.value("PO16", "select isnull(t_productID, 0) from popupSubCategories where popupCatID = @p0 and t_name = @p1", popupCatID, If(t_name, "")), 0))
    End Function

    Public Function updatePopupProductID(ByVal popupCatID As Integer, ByVal t_name As String, ByVal t_productID As Integer) As Integer Implements popupDAO.updatePopupProductID
        Return daoCommand.execute("PO17", "update popupSubCategories set t_productID = @p2 where popupCatID = @p0 and t_name = @p1", popupCatID, If(t_name, ""), t_productID)
    End Function

    ''' <summary>The maintain form calls this after "You are about to delete category ID: n": it
    ''' deletes the category with that ID and its options.</summary>
    Public Function getPopupByID(ByVal popupID As Integer) As Integer Implements popupDAO.getPopupByID
        Return daoCommand.execute("PO18", "delete from popupSubCategories where popupCatID = @p0; delete from popupCategories where ID = @p0", popupID)
    End Function

    ''' <summary>The number of popups (level 0), categories of popup t_popCatID (level 1) or options
    ''' of category t_popCatID (level 2) with that name.</summary>
    Public Function checkIfNameExists(ByVal t_integer As Integer, ByVal category As String, ByVal t_popCatID As Integer) As Integer Implements popupDAO.checkIfNameExists
        Dim found As Object
        If t_integer = 0 Then
            found = daoCommand.value("PO19", "select count(*) from popups where t_name = @p0", If(category, "").Trim)
        ElseIf t_integer = 1 Then
            found = daoCommand.value("PO20", "select count(*) from popupCategories where popupID = @p1 and t_name = @p0", If(category, "").Trim, t_popCatID)
        Else
            found = daoCommand.value("PO21", "select count(*) from popupSubCategories where popupCatID = @p1 and t_name = @p0", If(category, "").Trim, t_popCatID)
        End If
        Return CInt(If(found, 0))
    End Function

    Private Function readOptions(ByVal code As String, ByVal sql As String, ByVal ParamArray values() As Object) As List(Of popupDTO)
        Dim options As New List(Of popupDTO)
        daoCommand.read(code, sql, _
            Sub(r)
                Dim theOption As New popupDTO
                theOption.IDProperty = r("ID")
                theOption.t_nameProperty = r("t_name")
                theOption.t_extraProperty = r("t_extraCharge")
                theOption.t_extraStringProperty = String.Format("{0:C}", CDbl(r("t_extraCharge")))
                theOption.t_colorProperty = r("t_color")
                ' The duplicate copies t_loop back as the option's product.
                theOption.t_loopProperty = r("t_productID")
                options.Add(theOption)
            End Sub, values)
        Return options
    End Function

    Private Const optionColumns As String = "select ID, isnull(t_name, '') as t_name, isnull(t_extraCharge, 0) as t_extraCharge, isnull(t_color, 0) as t_color, isnull(t_productID, 0) as t_productID from popupSubCategories"

    ''' <summary>The options of a category, in order, for copying them to another category.</summary>
    Public Function getSubSubForDuplicate(ByVal t_popupID As Integer) As List(Of popupDTO) Implements popupDAO.getSubSubForDuplicate
        Return readOptions("PO22", optionColumns & " where popupCatID = @p0 order by ID asc", t_popupID)
    End Function

    ''' <summary>The ID of the category added last.</summary>
    Public Function getLastAddedID() As Integer Implements popupDAO.getLastAddedID
        Return CInt(If(daoCommand.value("PO23", "select isnull(max(ID), 0) from popupCategories"), 0))
    End Function

    Public Function savePopupColor(ByVal popupCatID As Integer, ByVal t_name As String, ByVal t_color_id As Integer) As Integer Implements popupDAO.savePopupColor
        Return daoCommand.execute("PO24", "update popupSubCategories set t_color = @p2 where popupCatID = @p0 and t_name = @p1", popupCatID, If(t_name, ""), t_color_id)
    End Function

    Public Function savePopupPrice(ByVal popupCatID As Integer, ByVal t_name As String, ByVal t_price As Double) As Integer Implements popupDAO.savePopupPrice
        Return daoCommand.execute("PO25", "update popupSubCategories set t_extraCharge = @p2 where popupCatID = @p0 and t_name = @p1", popupCatID, If(t_name, ""), t_price)
    End Function

    Public Function getPopupColor(ByVal popupCatID As Integer, ByVal t_name As String) As Integer Implements popupDAO.getPopupColor
        Return CInt(If(daoCommand.value("PO26", "select isnull(t_color, 0) from popupSubCategories where popupCatID = @p0 and t_name = @p1", popupCatID, If(t_name, "")), 0))
    End Function

    Public Function getPopupPrice(ByVal popupCatID As Integer, ByVal t_name As String) As Double Implements popupDAO.getPopupPrice
        Return CDbl(If(daoCommand.value("PO27", "select isnull(t_extraCharge, 0) from popupSubCategories where popupCatID = @p0 and t_name = @p1", popupCatID, If(t_name, "")), 0))
    End Function

    ''' <summary>Renames the option and sets its extra charge.</summary>
    Public Function savePopupName(ByVal popupCatID As Integer, ByVal t_name As String, ByVal t_price As Double, ByVal t_name_new As String) As Integer Implements popupDAO.savePopupName
        Return daoCommand.execute("PO28", "update popupSubCategories set t_name = @p3, t_extraCharge = @p2 where popupCatID = @p0 and t_name = @p1", popupCatID, If(t_name, ""), t_price, If(t_name_new, "").Trim)
    End Function

    ''' <summary>The option to move to the end of its category; IDProperty stays 0 when there is
    ''' none.</summary>
    Public Function moveToLast(ByVal catID As Integer, ByVal theName As String) As popupDTO Implements popupDAO.moveToLast
        Dim found As List(Of popupDTO) = readOptions("PO29", optionColumns & " where popupCatID = @p0 and t_name = @p1 order by ID asc", catID, If(theName, ""))
        If found.Count = 0 Then Return New popupDTO
        Return found(0)
    End Function

    Public Function moveTolastDelete(ByVal catID As Integer, ByVal theName As String) As Integer Implements popupDAO.moveTolastDelete
        Return deletepopup(2, catID, theName)
    End Function

    ''' <summary>Adds the option again under the category; its new ID puts it last.</summary>
    Public Function moveTolastAdd(ByVal theDTO As popupDTO, ByVal theCatID As Integer) As Integer Implements popupDAO.moveTolastAdd
        Return daoCommand.execute("PO30", "insert into popupSubCategories (popupCatID, t_name, t_extraCharge, t_productID, t_color) values (@p0, @p1, @p2, @p3, @p4)", theCatID, If(theDTO.t_nameProperty, ""), theDTO.t_extraProperty, theDTO.t_loopProperty, theDTO.t_colorProperty)
    End Function
End Class
End Namespace
