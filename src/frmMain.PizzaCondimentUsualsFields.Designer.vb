Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents chk_additional_CustomPizza_1 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents chk_condiments_CustomPizza_25 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_24 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_23 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_22 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_21 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_20 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_19 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_18 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_17 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_16 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_15 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_14 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_13 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_12 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_11 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_10 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_9 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_8 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_7 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_6 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_5 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_4 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_3 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_2 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_condiments_CustomPizza_1 As System.Windows.Forms.CheckBox
    Friend WithEvents rd6_CustomPizza As System.Windows.Forms.RadioButton
    Friend WithEvents cboQty_CustomPizza As System.Windows.Forms.ComboBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents btnDelete_CustomPizza As System.Windows.Forms.Button
    Friend WithEvents xPanel_Usuals As System.Windows.Forms.Panel
    Friend WithEvents inner_Usuals As System.Windows.Forms.Panel
    Friend WithEvents btnCancel_Usuals As System.Windows.Forms.Button
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents t_name_Usuals As System.Windows.Forms.TextBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents btnSave_Usuals As System.Windows.Forms.Button
    Friend WithEvents lblInformation_Usuals As System.Windows.Forms.Label
    Friend WithEvents xPanel_DiscoutNote As System.Windows.Forms.Panel
    Friend WithEvents inner_DiscoutNote As System.Windows.Forms.Panel
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
End Class
