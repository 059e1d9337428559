Partial Class frmFloorMap
    Inherits System.Windows.Forms.Form

    Friend WithEvents tbl1 As System.Windows.Forms.Button
    Friend WithEvents tbl2 As System.Windows.Forms.Button
    Friend WithEvents tbl3 As System.Windows.Forms.Button
    Friend WithEvents tbl50 As System.Windows.Forms.Button
    Friend WithEvents tbl4 As System.Windows.Forms.Button
    Friend WithEvents tbl49 As System.Windows.Forms.Button
    Friend WithEvents tbl5 As System.Windows.Forms.Button
    Friend WithEvents tbl48 As System.Windows.Forms.Button
    Friend WithEvents tbl6 As System.Windows.Forms.Button
    Friend WithEvents tbl47 As System.Windows.Forms.Button
    Friend WithEvents tbl7 As System.Windows.Forms.Button
    Friend WithEvents tbl46 As System.Windows.Forms.Button
    Friend WithEvents tbl8 As System.Windows.Forms.Button
    Friend WithEvents tbl45 As System.Windows.Forms.Button
    Friend WithEvents tbl9 As System.Windows.Forms.Button
    Friend WithEvents tbl44 As System.Windows.Forms.Button
    Friend WithEvents tbl10 As System.Windows.Forms.Button
    Friend WithEvents tbl43 As System.Windows.Forms.Button
    Friend WithEvents tbl11 As System.Windows.Forms.Button
    Friend WithEvents tbl42 As System.Windows.Forms.Button
    Friend WithEvents tbl12 As System.Windows.Forms.Button

End Class
