Partial Class frmMaintainProduts
    Inherits System.Windows.Forms.Form

    Friend WithEvents t_item_3_1 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_2_10 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_2_10 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_2_9 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_2_9 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_2_8 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_2_8 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_2_7 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_2_7 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_2_6 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_2_6 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_2_5 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_2_5 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_2_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_2_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_2_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_2_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_2_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_2_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_2_1 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_2_1 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_10 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_10 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_9 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_9 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_8 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_8 As System.Windows.Forms.TextBox
    Friend WithEvents t_itemExtra_7 As System.Windows.Forms.TextBox
    Friend WithEvents t_item_7 As System.Windows.Forms.TextBox
End Class
