Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents delivery_Button43 As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button43 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button43 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button41 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button40 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button22 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button21 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button23 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button7 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button8 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button20 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button24 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button6 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button9 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button19 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button1 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button16 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button31 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button5 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button32 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button10 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button33 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button18 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button34 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button15 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button35 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button4 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button36 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button11 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button37 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button17 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button38 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button14 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button39 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button3 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button28 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button12 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button27 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button26 As System.Windows.Forms.Button
    Friend WithEvents tillExpenseNote_Button25 As System.Windows.Forms.Button
End Class
