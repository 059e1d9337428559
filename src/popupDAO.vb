' Declares the popup menu contract. It covers popup lists and names, and the entries inside a
' popup category with their loop setting, linked product ID, color, price and name. It also
' supports duplication and moving an entry to the end. Many members identify an entry by a popup
' category ID together with a name string rather than by a single ID.
Imports JALRATIX.DTO.Popups

Public Interface popupDAO
    ''' <summary>
    ''' getpopupList, deletepopup, getpopupID and insetIntopopup all start with the same t_integer
    ''' and t_popupID pair, and cacheDAO.getpopupIDCache repeats getpopupID's signature.
    ''' </summary>
    Function getpopupList(ByVal t_integer As Integer, ByVal t_popupID As Integer) As List(Of String)
    Function createpopup(ByVal t_popup As String) As Integer
    Function deletepopup(ByVal t_integer As Integer, ByVal t_popupID As Integer, ByVal t_name As String) As Integer

    Function getpopupID(ByVal t_integer As Integer, ByVal t_popupID As Integer, ByVal t_name As String) As Integer
    Function insetIntopopup(ByVal t_integer As Integer, ByVal t_popupID As Integer, ByVal t_name As String, ByVal t_extraCharge As Double, ByVal t_productID As Integer) As Integer
    Function getAllpopups() As List(Of String)
    Function getpopupName(ByVal popupID As Integer) As String
    Function getPopupLoop(ByVal popupID As Integer, ByVal t_name As String) As Integer
    Function updatePopupLoop(ByVal popupID As Integer, ByVal t_name As String, ByVal t_loop As Integer) As Integer
    Function getPopupProductID(ByVal popupCatID As Integer, ByVal t_name As String) As Integer
    Function updatePopupProductID(ByVal popupCatID As Integer, ByVal t_name As String, ByVal t_productID As Integer) As Integer
    Function getPopupByID(ByVal popupID As Integer) As Integer
    Function checkIfNameExists(ByVal t_integer As Integer, ByVal category As String, ByVal t_popCatID As Integer) As Integer
    Function getSubSubForDuplicate(ByVal t_popupID As Integer) As List(Of popupDTO)
    Function getLastAddedID() As Integer
    Function savePopupColor(ByVal popupCatID As Integer, ByVal t_name As String, ByVal t_color_id As Integer) As Integer
    Function savePopupPrice(ByVal popupCatID As Integer, ByVal t_name As String, ByVal t_price As Double) As Integer
    Function getPopupColor(ByVal popupCatID As Integer, ByVal t_name As String) As Integer
    Function getPopupPrice(ByVal popupCatID As Integer, ByVal t_name As String) As Double
    ''' <summary>
    ''' Takes both the current name t_name and the replacement t_name_new, plus a price.
    ''' </summary>
    Function savePopupName(ByVal popupCatID As Integer, ByVal t_name As String, ByVal t_price As Double, ByVal t_name_new As String) As Integer
    ''' <summary>
    ''' The three move members fit together by type. moveToLast returns a popupDTO for a category ID
    ''' and name, moveTolastDelete takes the same ID and name pair, and moveTolastAdd accepts a
    ''' popupDTO with a category ID.
    ''' </summary>
    Function moveToLast(ByVal catID As Integer, ByVal theName As String) As popupDTO
    Function moveTolastDelete(ByVal catID As Integer, ByVal theName As String) As Integer
    Function moveTolastAdd(ByVal theDTO As popupDTO, ByVal theCatID As Integer) As Integer
End Interface
