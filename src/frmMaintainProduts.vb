' Declares the designer-managed controls of a Windows form and the state its logic shares. The
' controls are paired item and item-extra text boxes in numbered sets, plus a tax text box, an
' import link and a label. The helper and DAO objects are created once for each form instance when
' it is constructed. The Shared fields hold one value for the whole application, so every copy of
' the form and any other class read and write the same ProductID, addNew and increaseBy.
Imports System.Security.AccessControl
Imports JALRATIX.DAO.Product
Imports System.ServiceModel
Imports Tyro.Integ

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMaintainProduts
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in this class attach to these controls with Handles clauses, and
    ''' Friend lets other code in the same assembly reach the boxes directly.
    ''' </summary>
    Friend WithEvents t_Tax_takeouts As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_15 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Boxes come in t_item and t_itemExtra pairs with the same suffix; the _2_ and _3_ sets cover
    ''' 11 to 16 and the _4_ set covers 13 to 16.
    ''' </summary>
    Friend WithEvents t_item_15 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_14 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_14 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_13 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_13 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_12 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_12 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_11 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_11 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_4_16 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_4_16 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_3_16 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_3_16 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_2_16 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_2_16 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_16 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_16 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_4_15 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_4_15 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_4_14 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_4_14 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_4_13 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_4_13 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_3_15 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_3_15 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_3_14 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_3_14 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_3_13 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_3_13 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_3_12 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_3_12 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_3_11 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_3_11 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_2_15 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_2_15 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_2_14 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_2_14 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_2_13 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_2_13 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_2_12 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_2_12 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_2_11 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_2_11 As System.Windows.Forms.TextBox
    Friend WithEvents lnkImport As System.Windows.Forms.LinkLabel
    Friend WithEvents Label50 As System.Windows.Forms.Label

    ''' <summary>
    ''' A class-level Dim is private to this class. It is created with the form.
    ''' </summary>
    Dim mainFunctions As New JALRATIX.Common.mainFunctions

    ''' <summary>
    ''' Private and created with the form, like mainFunctions; the form's data access goes
    ''' through it.
    ''' </summary>
    Dim productDAO As New JALRATIX.DAO.Product.ProductDAOImpl

    ''' <summary>
    ''' Shared, so this is one value for the application, reachable as frmMaintainProduts.ProductID
    ''' without an instance and kept after the form closes; an Integer starts at 0 until assigned.
    ''' </summary>
    Public Shared ProductID As Integer
    Dim barcodeData As String
    Dim barcodeFlag
    ''' <summary>
    ''' Shared like ProductID, so a value set by one caller is seen by every instance; it starts at
    ''' 0.
    ''' </summary>
    Public Shared addNew As Integer

    ' on WPOS
    Dim isWaiterPOSEnabled As Integer

    ''' <summary>
    ''' Per instance and Nothing until assigned, so code that reads it must handle the unset case.
    ''' </summary>
    Dim oldDescription As String

    ''' <summary>
    ''' Shared Double that starts at 0.0, so until something sets it, anything that adds or
    ''' multiplies by it sees zero.
    ''' </summary>
    Public Shared increaseBy As Double

End Class
