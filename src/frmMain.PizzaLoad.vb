' Fills the custom-pizza panel of the main form from cached option lists for the current product.
' freshLoad_CustomPizza first calls resizePicture_CustomPizza to show the product image scaled to
' fit within 151 pixels. It then sets the price labels, the half/half choice, the quantity, the
' extra-charges label and the notes. Last, it writes the size, base, topping, additional and
' condiment lists into fixed sets of radio buttons and check boxes. It depends on form-level
' values set before the call: t_productID_CustomPizza, t_sellingPrice_CustomPizza,
' t_qty_CustomPizza, picture_CustomPizza and comingFromMain_CustomPizza.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Windows.Forms
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Math
Imports System.Management
Imports System.Data.Odbc
Imports System.Management.ManagementObjectCollection
Imports Microsoft.SqlServer
Imports System.Collections.Generic
Imports System.Drawing.Printing
Imports System

Imports JALRATIX.Common
Imports JALRATIX.DAO
Imports JALRATIX.DAO.Cache
Imports JALRATIX.DAO.Others
Imports JALRATIX.DAO.Printer
Imports JALRATIX.DTO.Others
Imports JALRATIX.DTO.Printer
Imports JALRATIX.DTO.Cache
Imports JALRATIX.DTO.Product

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "PRIVATE FUNCTIONS"
    ''' <summary>
    ''' Resets and repopulates the custom-pizza controls for t_productID_CustomPizza. The picture is
    ''' resized first, then prices, half/half, quantity, notes and the five option groups are set.
    ''' The option loops only ever set Visible to True, so a control past the end of its list keeps
    ''' the text and visibility it had before the call. Only rd5 and the delete button are ever
    ''' hidden here. The half/half block must run before the size loop, because the size loop may
    ''' reuse rd5.
    ''' </summary>
    Public Sub freshLoad_CustomPizza()
        'resize picture
        Call resizePicture_CustomPizza(picture_CustomPizza)
        ' A value of 1 hides the delete button. Any other value leaves the button's visibility as
        ' it already was, since nothing here sets it back to True.
        If comingFromMain_CustomPizza = 1 Then
            btnDelete_CustomPizza.Visible = False
        End If
        ' This single cacheDAOImpl instance serves the half/half, size, base, topping, additional
        ' and condiment lookups below, and each lookup is keyed by t_productID_CustomPizza.
        Dim pizza_daoImpl As New cacheDAOImpl
        ' Both labels start at the plain selling price. Nothing has been chosen yet, so the total
        ' equals the original price, and the extra charges are shown as zero further down.
        lblOriginal_CustomPizza.Text = t_sellingPrice_CustomPizza
        lblTotal_CustomPizza.Text = t_sellingPrice_CustomPizza

        'half/half option
        Dim half As Double = pizza_daoImpl.getPizzaHalfCache(t_productID_CustomPizza)

        ' A return of 99 marks a product with no half/half price, and the rd5 option is hidden.
        ' Any other value is shown as currency in the current culture: with en-US, 2.5 gives
        ' "Half/Half ($2.50).".
        If half = 99 Then
            rd5_CustomPizza.Visible = False
        Else
            rd5_CustomPizza.Text = "Half/Half (" & String.Format("{0:C}", half) & ")."
            rd5_CustomPizza.Visible = True
        End If

        'quantity (for customer to choose)
        If t_qty_CustomPizza > 0 Then
            ' A quantity n from 1 to 9 selects index n - 1, so 3 selects index 2. A quantity of 10
            ' or more is clamped to index 8, the ninth entry, and zero or a negative value selects
            ' index 0. The combo box must hold at least nine items for these indexes to be valid.
            If t_qty_CustomPizza < 10 Then
                cboQty_CustomPizza.SelectedIndex = t_qty_CustomPizza - 1
            Else
                cboQty_CustomPizza.SelectedIndex = 8
            End If
        Else
            cboQty_CustomPizza.SelectedIndex = 0
        End If

        'default extra charges to 0
        lblExtraCharges_CustomPizza.Text = String.Format("{0:C}", 0)

        'notes
        t_notes_CustomPizza.Text = ""

        'pizza size
        Dim pizzaSize As New List(Of customProducts)
        ' Sizes fill rd1 to rd5 in the order the cache returns them, and entries after the fifth
        ' are ignored. Each caption reads name, then cost in brackets and a full stop: a size
        ' "Large" costing 12 shows as "Large ($12.00).".
        pizzaSize = pizza_daoImpl.getPizzaSizeCache(t_productID_CustomPizza)
        For i As Integer = 0 To pizzaSize.Count - 1
            If i = 0 Then
                ' The first size always goes to rd1. If the list is empty, the loop body never
                ' runs and no size button is touched.
                rd1_CustomPizza.Text = pizzaSize(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaSize(i).t_itemCostProperty) & ")."
                rd1_CustomPizza.Visible = True
            ElseIf i = 1 Then
                rd2_CustomPizza.Text = pizzaSize(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaSize(i).t_itemCostProperty) & ")."
                rd2_CustomPizza.Visible = True
            ElseIf i = 2 Then
                rd3_CustomPizza.Text = pizzaSize(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaSize(i).t_itemCostProperty) & ")."
                rd3_CustomPizza.Visible = True
            ElseIf i = 3 Then
                rd4_CustomPizza.Text = pizzaSize(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaSize(i).t_itemCostProperty) & ")."
                rd4_CustomPizza.Visible = True
            ElseIf i = 4 Then
                ' rd5 is the same radio button used for the half/half option above. When the
                ' product has five or more sizes, the fifth size replaces the half/half caption
                ' and makes the button visible even if half was 99.
                rd5_CustomPizza.Text = pizzaSize(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaSize(i).t_itemCostProperty) & ")."
                rd5_CustomPizza.Visible = True
            End If
        Next

        'pizza base
        Dim pizzaBase As New List(Of customProducts)
        ' Bases fill rd6 to rd10 in list order, with the same caption format as the sizes. Bases
        ' after the fifth are ignored, and an empty list leaves these buttons unchanged.
        pizzaBase = pizza_daoImpl.getPizzaBaseCache(t_productID_CustomPizza)
        For i As Integer = 0 To pizzaBase.Count - 1
            If i = 0 Then
                ' Each index is matched to its own named control because the buttons are separate
                ' designer fields. Adding a sixth base slot would need a new control and a new
                ' branch here.
                rd6_CustomPizza.Text = pizzaBase(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaBase(i).t_itemCostProperty) & ")."
                rd6_CustomPizza.Visible = True
            ElseIf i = 1 Then
                rd7_CustomPizza.Text = pizzaBase(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaBase(i).t_itemCostProperty) & ")."
                rd7_CustomPizza.Visible = True
            ElseIf i = 2 Then
                rd8_CustomPizza.Text = pizzaBase(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaBase(i).t_itemCostProperty) & ")."
                rd8_CustomPizza.Visible = True
            ElseIf i = 3 Then
                rd9_CustomPizza.Text = pizzaBase(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaBase(i).t_itemCostProperty) & ")."
                rd9_CustomPizza.Visible = True
            ElseIf i = 4 Then
                rd10_CustomPizza.Text = pizzaBase(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaBase(i).t_itemCostProperty) & ")."
                rd10_CustomPizza.Visible = True
            End If
        Next

        'pizza topping
        Dim pizzaTopping As New List(Of customProducts)
        ' Toppings fill check boxes 1 to 25 in list order and show only the item name, with no
        ' price, unlike the additional and condiment groups. Entries after the twenty-fifth are
        ' ignored.
        pizzaTopping = pizza_daoImpl.getPizzaToppingCache(t_productID_CustomPizza)
        For i As Integer = 0 To pizzaTopping.Count - 1
            If i = 0 Then
                ' Index 0 maps to check box 1, so check box number = index + 1. The topping at
                ' index 12, for example, lands in chk_topping_CustomPizza_13.
                chk_topping_CustomPizza_1.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_1.Visible = True
            ElseIf i = 1 Then
                chk_topping_CustomPizza_2.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_2.Visible = True
            ElseIf i = 2 Then
                chk_topping_CustomPizza_3.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_3.Visible = True
            ElseIf i = 3 Then
                chk_topping_CustomPizza_4.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_4.Visible = True
            ElseIf i = 4 Then
                chk_topping_CustomPizza_5.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_5.Visible = True
            ElseIf i = 5 Then
                chk_topping_CustomPizza_6.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_6.Visible = True
            ElseIf i = 6 Then
                chk_topping_CustomPizza_7.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_7.Visible = True
            ElseIf i = 7 Then
                chk_topping_CustomPizza_8.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_8.Visible = True
            ElseIf i = 8 Then
                chk_topping_CustomPizza_9.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_9.Visible = True
            ElseIf i = 9 Then
                chk_topping_CustomPizza_10.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_10.Visible = True
            ElseIf i = 10 Then
                chk_topping_CustomPizza_11.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_11.Visible = True
            ElseIf i = 11 Then
                chk_topping_CustomPizza_12.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_12.Visible = True
            ElseIf i = 12 Then
                chk_topping_CustomPizza_13.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_13.Visible = True
            ElseIf i = 13 Then
                chk_topping_CustomPizza_14.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_14.Visible = True
            ElseIf i = 14 Then
                chk_topping_CustomPizza_15.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_15.Visible = True
            ElseIf i = 15 Then
                chk_topping_CustomPizza_16.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_16.Visible = True
            ElseIf i = 16 Then
                chk_topping_CustomPizza_17.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_17.Visible = True
            ElseIf i = 17 Then
                chk_topping_CustomPizza_18.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_18.Visible = True
            ElseIf i = 18 Then
                chk_topping_CustomPizza_19.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_19.Visible = True
            ElseIf i = 19 Then
                chk_topping_CustomPizza_20.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_20.Visible = True
            ElseIf i = 20 Then
                chk_topping_CustomPizza_21.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_21.Visible = True
            ElseIf i = 21 Then
                chk_topping_CustomPizza_22.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_22.Visible = True
            ElseIf i = 22 Then
                chk_topping_CustomPizza_23.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_23.Visible = True
            ElseIf i = 23 Then
                chk_topping_CustomPizza_24.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_24.Visible = True
            ElseIf i = 24 Then
                chk_topping_CustomPizza_25.Text = pizzaTopping(i).t_itemProperty
                chk_topping_CustomPizza_25.Visible = True
            End If
        Next

        'pizza additional
        Dim pizzaAdditional As New List(Of customProducts)
        ' Additional items fill their own 25 check boxes in list order, each captioned with name
        ' and currency cost, the same as the sizes. Items after the twenty-fifth are ignored, and
        ' an empty list leaves all 25 boxes unchanged.
        pizzaAdditional = pizza_daoImpl.getPizzaAdditionalCache(t_productID_CustomPizza)
        For i As Integer = 0 To pizzaAdditional.Count - 1
            If i = 0 Then
                ' The cost is formatted per item with the current culture, so a cost of 1.5 reads
                ' "(\$1.50)." under en-US.
                chk_additional_CustomPizza_1.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_1.Visible = True
            ElseIf i = 1 Then
                chk_additional_CustomPizza_2.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_2.Visible = True
            ElseIf i = 2 Then
                chk_additional_CustomPizza_3.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_3.Visible = True
            ElseIf i = 3 Then
                chk_additional_CustomPizza_4.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_4.Visible = True
            ElseIf i = 4 Then
                chk_additional_CustomPizza_5.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_5.Visible = True
            ElseIf i = 5 Then
                chk_additional_CustomPizza_6.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_6.Visible = True
            ElseIf i = 6 Then
                chk_additional_CustomPizza_7.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_7.Visible = True
            ElseIf i = 7 Then
                chk_additional_CustomPizza_8.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_8.Visible = True
            ElseIf i = 8 Then
                chk_additional_CustomPizza_9.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_9.Visible = True
            ElseIf i = 9 Then
                chk_additional_CustomPizza_10.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_10.Visible = True
            ElseIf i = 10 Then
                chk_additional_CustomPizza_11.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_11.Visible = True
            ElseIf i = 11 Then
                chk_additional_CustomPizza_12.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_12.Visible = True
            ElseIf i = 12 Then
                chk_additional_CustomPizza_13.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_13.Visible = True
            ElseIf i = 13 Then
                chk_additional_CustomPizza_14.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_14.Visible = True
            ElseIf i = 14 Then
                chk_additional_CustomPizza_15.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_15.Visible = True
            ElseIf i = 15 Then
                chk_additional_CustomPizza_16.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_16.Visible = True
            ElseIf i = 16 Then
                chk_additional_CustomPizza_17.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_17.Visible = True
            ElseIf i = 17 Then
                chk_additional_CustomPizza_18.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_18.Visible = True
            ElseIf i = 18 Then
                chk_additional_CustomPizza_19.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_19.Visible = True
            ElseIf i = 19 Then
                chk_additional_CustomPizza_20.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_20.Visible = True
            ElseIf i = 20 Then
                chk_additional_CustomPizza_21.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_21.Visible = True
            ElseIf i = 21 Then
                chk_additional_CustomPizza_22.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_22.Visible = True
            ElseIf i = 22 Then
                chk_additional_CustomPizza_23.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_23.Visible = True
            ElseIf i = 23 Then
                chk_additional_CustomPizza_24.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_24.Visible = True
            ElseIf i = 24 Then
                chk_additional_CustomPizza_25.Text = pizzaAdditional(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaAdditional(i).t_itemCostProperty) & ")."
                chk_additional_CustomPizza_25.Visible = True
            End If
        Next

        'pizza condiments
        Dim pizzaCondiments As New List(Of customProducts)
        ' Condiments fill a third set of 25 check boxes, with the same mapping (box = index + 1),
        ' caption format and 25-entry limit as the additional items.
        pizzaCondiments = pizza_daoImpl.getPizzaCondimentsCache(t_productID_CustomPizza)
        For i As Integer = 0 To pizzaCondiments.Count - 1
            If i = 0 Then
                ' As in the other groups, the caption is the only place the price appears here,
                ' and this routine stores nothing else per check box.
                chk_condiments_CustomPizza_1.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_1.Visible = True
            ElseIf i = 1 Then
                chk_condiments_CustomPizza_2.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_2.Visible = True
            ElseIf i = 2 Then
                chk_condiments_CustomPizza_3.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_3.Visible = True
            ElseIf i = 3 Then
                chk_condiments_CustomPizza_4.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_4.Visible = True
            ElseIf i = 4 Then
                chk_condiments_CustomPizza_5.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_5.Visible = True
            ElseIf i = 5 Then
                chk_condiments_CustomPizza_6.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_6.Visible = True
            ElseIf i = 6 Then
                chk_condiments_CustomPizza_7.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_7.Visible = True
            ElseIf i = 7 Then
                chk_condiments_CustomPizza_8.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_8.Visible = True
            ElseIf i = 8 Then
                chk_condiments_CustomPizza_9.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_9.Visible = True
            ElseIf i = 9 Then
                chk_condiments_CustomPizza_10.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_10.Visible = True
            ElseIf i = 10 Then
                chk_condiments_CustomPizza_11.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_11.Visible = True
            ElseIf i = 11 Then
                chk_condiments_CustomPizza_12.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_12.Visible = True
            ElseIf i = 12 Then
                chk_condiments_CustomPizza_13.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_13.Visible = True
            ElseIf i = 13 Then
                chk_condiments_CustomPizza_14.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_14.Visible = True
            ElseIf i = 14 Then
                chk_condiments_CustomPizza_15.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_15.Visible = True
            ElseIf i = 15 Then
                chk_condiments_CustomPizza_16.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_16.Visible = True
            ElseIf i = 16 Then
                chk_condiments_CustomPizza_17.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_17.Visible = True
            ElseIf i = 17 Then
                chk_condiments_CustomPizza_18.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_18.Visible = True
            ElseIf i = 18 Then
                chk_condiments_CustomPizza_19.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_19.Visible = True
            ElseIf i = 19 Then
                chk_condiments_CustomPizza_20.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_20.Visible = True
            ElseIf i = 20 Then
                chk_condiments_CustomPizza_21.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_21.Visible = True
            ElseIf i = 21 Then
                chk_condiments_CustomPizza_22.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_22.Visible = True
            ElseIf i = 22 Then
                chk_condiments_CustomPizza_23.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_23.Visible = True
            ElseIf i = 23 Then
                chk_condiments_CustomPizza_24.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_24.Visible = True
            ElseIf i = 24 Then
                chk_condiments_CustomPizza_25.Text = pizzaCondiments(i).t_itemProperty & " (" & String.Format("{0:C}", pizzaCondiments(i).t_itemCostProperty) & ")."
                chk_condiments_CustomPizza_25.Visible = True
            End If
        Next
    End Sub

#Region "RESIZE PICTURE CUSTOM PIZZA"
    ''' <summary>
    ''' Shows the product image in t_picture_CustomPizza. On a server install it always uses the
    ''' sample resource. Otherwise it picks a resource or a file on disk, and file images are scaled
    ''' so that the longer side is at most 151 pixels while the aspect ratio is kept.
    ''' </summary>
    Public Sub resizePicture_CustomPizza(ByVal picturePath As String)
        ' With isServer equal to 1, the path is never read and no file is opened, so the sample
        ' image is shown whatever picturePath holds.
        If Common.Constants.isServer = 1 Then
            t_picture_CustomPizza.Image = My.Resources.sampleProduct
        Else
            Try
                ' The literal "sampleProduct" is treated as a resource name rather than a file
                ' path, so it selects the embedded sample image. The comparison is case-sensitive.
                If picturePath = "sampleProduct" Then
                    t_picture_CustomPizza.Image = My.Resources.sampleProduct
                Else
                    ' A path made only of spaces is treated as empty by Trim and shows the
                    ' no-picture resource without touching the disk.
                    If Trim(picturePath) = "" Then
                        t_picture_CustomPizza.Image = My.Resources.noPicture
                    Else
                        Dim objBitmap As Bitmap
                        Dim objBitmap1 As Bitmap
                        Dim objScreen As System.Drawing.Graphics
                        Dim val As Single = 0
                        ' Loading from the path throws if the file is missing or is not a readable
                        ' image. The Catch block below turns any such failure into the no-picture
                        ' image.
                        objBitmap1 = New Bitmap(picturePath)
                        Dim height As Integer = 0
                        Dim width As Integer = 0
                        ' The longer side decides the scale. Square images take the Else branch,
                        ' where height and width are equal. A side already under 151 pixels is
                        ' kept as it is, so small images are never enlarged.
                        If objBitmap1.Width > objBitmap1.Height Then
                            If objBitmap1.Width < 151 Then
                                height = objBitmap1.Height
                                width = objBitmap1.Width
                            Else
                                ' val scales the longer side to exactly 151. For a 302 x 200
                                ' image, val = 0.5, which gives width 151 and height 100. An image
                                ' exactly 151 wide also lands here, with val = 1.
                                val = 151 / objBitmap1.Width
                                ' CInt rounds halves to the nearest even number. A height that
                                ' works out to 75.5 becomes 76, and 74.5 becomes 74.
                                height = CInt(objBitmap1.Height * val)
                                width = CInt(objBitmap1.Width * val)
                            End If
                        Else
                            If objBitmap1.Height < 151 Then
                                height = objBitmap1.Height
                                width = objBitmap1.Width
                            Else
                                ' The tall or square case works the same way. For a 200 x 604
                                ' image, val = 151 / 604 = 0.25, which gives height 151 and width
                                ' 50.
                                val = 151 / objBitmap1.Height
                                height = CInt(objBitmap1.Height * val)
                                width = CInt(objBitmap1.Width * val)
                            End If
                        End If
                        ' The new bitmap is a separate in-memory image of the computed size, so
                        ' the form keeps no reference to the bitmap read from the file.
                        objBitmap = New Bitmap(width, height)
                        objScreen = Graphics.FromImage(objBitmap)
                        ' The source is drawn into a rectangle one pixel wider and taller than the
                        ' target bitmap. Anything beyond the bitmap's bounds is clipped by the
                        ' Graphics object.
                        objScreen.DrawImage(objBitmap1, 0, 0, objBitmap.Width + 1, objBitmap.Height + 1)
                        objScreen.Dispose()
                        ' Disposing the source bitmap releases the image file, because a Bitmap
                        ' built from a path holds the file open until it is disposed.
                        objBitmap1.Dispose()
                        t_picture_CustomPizza.Image = objBitmap
                    End If
                End If
            Catch ex As Exception
                ' Any exception in the Try block shows the no-picture resource instead. This
                ' includes a bad path, an unreadable image, or a width or height that CInt rounds
                ' to zero.
                t_picture_CustomPizza.Image = My.Resources.noPicture
            End Try
        End If
    End Sub


#End Region
#End Region

 End Class
