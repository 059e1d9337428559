Partial Class frmMaintainProduts
    Inherits System.Windows.Forms.Form

    Friend WithEvents t_itemExtra_6 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_6 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_5 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_5 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_1 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_1 As System.Windows.Forms.TextBox
    Friend WithEvents t_price_5 As System.Windows.Forms.TextBox
    Friend WithEvents t_size_5 As System.Windows.Forms.TextBox
    Friend WithEvents t_price_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_size_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_price_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_size_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_price_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_size_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_price_1 As System.Windows.Forms.TextBox
    Friend WithEvents t_size_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents cboPopulatePopup As System.Windows.Forms.ComboBox
    Friend WithEvents lnkPopulatePopup As System.Windows.Forms.LinkLabel
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtCurrentProduct2 As TextBox
    Friend WithEvents Label37 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents pnlTakeout As GroupBox
    Friend WithEvents Label52 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents t_IncTax_takeouts As TextBox
    Friend WithEvents t_ExTax_takeouts As TextBox
End Class
