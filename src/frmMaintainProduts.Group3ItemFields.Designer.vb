Partial Class frmMaintainProduts
    Inherits System.Windows.Forms.Form

    Friend WithEvents t_itemExtra_4_5 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_4_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_4_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_4_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_4_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_4_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_4_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_4_1 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_4_1 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_3_10 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_3_10 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_3_9 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_3_9 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_3_8 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_3_8 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_3_7 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_3_7 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_3_6 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_3_6 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_3_5 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_3_5 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_3_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_3_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_3_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_3_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_3_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_3_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_3_1 As System.Windows.Forms.TextBox
End Class
