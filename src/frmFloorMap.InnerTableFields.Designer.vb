Partial Class frmFloorMap
    Inherits System.Windows.Forms.Form

    Friend WithEvents tbl41 As System.Windows.Forms.Button
    Friend WithEvents tbl13 As System.Windows.Forms.Button
    Friend WithEvents tbl40 As System.Windows.Forms.Button
    Friend WithEvents tbl14 As System.Windows.Forms.Button
    Friend WithEvents tbl39 As System.Windows.Forms.Button
    Friend WithEvents tbl15 As System.Windows.Forms.Button
    Friend WithEvents tbl38 As System.Windows.Forms.Button
    Friend WithEvents tbl16 As System.Windows.Forms.Button
    Friend WithEvents tbl37 As System.Windows.Forms.Button
    Friend WithEvents tbl17 As System.Windows.Forms.Button
    Friend WithEvents tbl36 As System.Windows.Forms.Button
    Friend WithEvents tbl18 As System.Windows.Forms.Button
    Friend WithEvents tbl35 As System.Windows.Forms.Button
    Friend WithEvents tbl19 As System.Windows.Forms.Button
    Friend WithEvents tbl34 As System.Windows.Forms.Button
    Friend WithEvents tbl20 As System.Windows.Forms.Button
    Friend WithEvents tbl33 As System.Windows.Forms.Button
    Friend WithEvents tbl21 As System.Windows.Forms.Button
    Friend WithEvents tbl32 As System.Windows.Forms.Button
    Friend WithEvents tbl22 As System.Windows.Forms.Button
    Friend WithEvents tbl31 As System.Windows.Forms.Button
End Class
