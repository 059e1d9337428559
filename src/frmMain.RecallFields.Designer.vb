Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents t_name_DiscountNote As System.Windows.Forms.TextBox
    Friend WithEvents lblInformation_DiscountNote As System.Windows.Forms.Label
    Friend WithEvents btnApply_DiscountNote As System.Windows.Forms.Button
    Friend WithEvents xPanel_SelectUsual As System.Windows.Forms.Panel
    Friend WithEvents inner_SelectUsual As System.Windows.Forms.Panel
    Friend WithEvents btnCancelSelectUsual As System.Windows.Forms.Button
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents dgAll_SelectUsual As System.Windows.Forms.DataGridView
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents btnSkip_SelectUsual As System.Windows.Forms.Button
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents lblTotal_SelectUsual As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents lblProduct_SelectUsual As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents lblSelect_SelectUsual As System.Windows.Forms.Label
    Friend WithEvents btnReCallOrder_Main As System.Windows.Forms.Button
    Friend WithEvents btnTillExpenses_Main As System.Windows.Forms.Button
    Friend WithEvents btnTillReport_Main As System.Windows.Forms.Button
    Friend WithEvents xPanel_Recall As System.Windows.Forms.Panel
    Friend WithEvents inner_Recall As System.Windows.Forms.Panel
    Friend WithEvents btnCancelRecall As System.Windows.Forms.Button
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents btn_recall_pro_31 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_30 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_29 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_28 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_27 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_26 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_25 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_24 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_23 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_22 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_21 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_20 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_19 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_18 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_17 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_16 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_15 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_14 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_13 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_12 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_11 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_10 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_9 As System.Windows.Forms.Button
    Friend WithEvents btn_recall_pro_8 As System.Windows.Forms.Button

End Class
