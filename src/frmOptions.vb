<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmOptions
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The four serial settings below (stop bits, data bits, baud rate, port name) are plain
    ''' TextBoxes, so each value arrives as a String with no range check from the control. Code that
    ''' uses them as numbers has to parse and validate them first, for example turning "9600" into
    ''' an Integer and rejecting an empty box.
    ''' </summary>
    Friend WithEvents t_stopBits As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents t_dataBits As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents t_baudRate As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents t_portName As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    ''' <summary>
    ''' chk4_1 and chk4_2 are ordinary CheckBoxes, not RadioButtons, so nothing in the control type
    ''' keeps only one of the pair ticked: both, one or neither can be Checked at once. The same
    ''' holds for the pairs chk5, chk7, chk8, chk9, chk10, chk11, chk12 and chk13.
    ''' </summary>
    Friend WithEvents chk4_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chk4_2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents chk5_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chk5_2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents chk7_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chk7_2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents chk8_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chk8_2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents chk9_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chk9_2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents chk10_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chk10_2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chk11_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chk11_2 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' TabPage3 is one page of a tab set. Controls placed on it show only while that tab is
    ''' selected, but code can read and set their values at any time.
    ''' </summary>
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    ''' <summary>
    ''' These 105 check boxes form a grid of seven rows, chk_1_* to chk_7_*, each running from 1 to
    ''' 15 and declared from 15 down to 1. Keep the row and column pattern intact when adding or
    ''' renaming a cell, so every row still has the same 15 columns.
    ''' </summary>
    Friend WithEvents chk_1_15 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' chk_1_14 down to chk_1_5 continue row 1. As separate fields they must be reached one by one
    ''' by name, because declaring them does not gather them into an array or collection.
    ''' </summary>
    Friend WithEvents chk_1_14 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_1_13 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_1_12 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_1_11 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_1_10 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_1_9 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_1_8 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_1_7 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_1_6 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_1_5 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Row 7 uses the same chk_&lt;row&gt;_&lt;column&gt; naming as row 1, with the row first and
    ''' the column last, so chk_7_3 is row 7, column 3.
    ''' </summary>
    Friend WithEvents chk_7_13 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_7_12 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_7_11 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_7_10 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_7_9 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_7_8 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_7_7 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_7_6 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_7_5 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_7_4 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_7_3 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_7_2 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_7_1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' TabPage5 is another page of the tab set, and its controls follow the same rule: they are
    ''' visible only on that tab but readable from code at any time.
    ''' </summary>
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents chk12_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chk12_2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents chk13_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chk13_2 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' cboFont reports SelectedIndex -1 and SelectedItem Nothing until the user or code picks an
    ''' entry, so reading the chosen font must cope with having no selection.
    ''' </summary>
    Friend WithEvents cboFont As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' These four TextBoxes hold free text. A blank box gives an empty String rather than Nothing,
    ''' so an emptiness test should check the length of the text, not compare it with Nothing.
    ''' </summary>
    Friend WithEvents t_upstairs As System.Windows.Forms.TextBox
    Friend WithEvents t_downstairs As System.Windows.Forms.TextBox
    Friend WithEvents t_outside As System.Windows.Forms.TextBox
    Friend WithEvents t_inside As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    ''' <summary>
    ''' chkDisplay2 is declared ahead of Label68 and the rest of its group. The order of fields in
    ''' the class has no effect on where the box appears or on its tab order, which come from its
    ''' Location and TabIndex.
    ''' </summary>
    Friend WithEvents chkDisplay2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    ''' <summary>
    ''' chkDisplay1 to chkDisplay8 also number eight, declared out of order like the printer boxes.
    ''' </summary>
    Friend WithEvents chkDisplay1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisplay8 As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisplay7 As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisplay6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisplay5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisplay4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisplay3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like cboFont, cboPCEftpos reports SelectedIndex -1 until an entry is chosen, so code that
    ''' reads it must handle the case with no selection.
    ''' </summary>
    Friend WithEvents cboPCEftpos As System.Windows.Forms.ComboBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The page boxes t_page_1 to t_page_4 are four fields, declared in the order 3, 4, 2, 1.
    ''' </summary>
    Friend WithEvents t_page_3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each page field is a TextBox whose Text is a String. A blank field gives an empty String, so
    ''' any numeric use must parse the text and deal with the empty case.
    ''' </summary>
    Friend WithEvents t_page_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_page_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_page_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    ''' <summary>
    ''' lnkActivate is a LinkLabel declared WithEvents, so a method with Handles
    ''' lnkActivate.LinkClicked runs when the link text is clicked. Assigning a new LinkLabel to
    ''' this field moves that handler onto the new control.
    ''' </summary>
    Friend WithEvents lnkActivate As System.Windows.Forms.LinkLabel
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    ''' <summary>
    ''' chk12_Takeout_1 and chk12_Takeout_2 are a pair of their own, separate from chk12_1 and
    ''' chk12_2. The shared 12 in the names does not link their state.
    ''' </summary>
    Friend WithEvents chk12_Takeout_1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' chk12_Takeout_2 is the second box of the takeout pair. Its Checked value is independent of
    ''' chk12_Takeout_1, just as with the numbered pairs.
    ''' </summary>
    Friend WithEvents chk12_Takeout_2 As System.Windows.Forms.CheckBox

#Region "For simplyTouch For Takeaway Option Table"

    ''' <summary>
    ''' optionDAO is created with the form. optionDTO is Nothing until Load reads the options.
    ''' </summary>
    Private optionDAO As New JALRATIX.DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
    ''' <summary>
    ''' Reading any member of optionDTO before it is assigned raises a NullReferenceException. Any
    ''' handler that may run before the options are loaded therefore needs an Is Nothing check
    ''' first.
    ''' </summary>
    Private optionDTO As JALRATIX.DTO.SimplyTouchForTakeaway.optionsDTO

    ''' <summary>
    ''' mainFunctions is likewise Nothing until assigned.
    ''' </summary>
    Private mainFunctions As JALRATIX.Common.mainFunctions
    ''' <summary>
    ''' An Integer field starts at 0, so beforeHoliday reads 0 until it is set.
    ''' </summary>
    Private beforeHoliday As Integer
#End Region

    ''' <summary>
    ''' goThroughCheck also starts at 0 until it is assigned.
    ''' </summary>
    Private goThroughCheck As Integer

End Class
