Partial Class frmMaintainProduts
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents lnkCustomerInvoiceText As System.Windows.Forms.LinkLabel
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents t_weight As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents updateWeight As System.Windows.Forms.LinkLabel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents cboSupplier As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents t_typeDescription_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_typeDescription_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_typeDescription_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_typeDescription_1 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_4_12 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_4_12 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_4_11 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_4_11 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_4_10 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_4_10 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_4_9 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_4_9 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_4_8 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_4_8 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_4_7 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_4_7 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_4_6 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_4_6 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_4_5 As System.Windows.Forms.TextBox
End Class
