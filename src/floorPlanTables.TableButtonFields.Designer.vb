Partial Class floorPlanTables
    Inherits System.Windows.Forms.Form

#Region "floorPlanTables"
    Friend WithEvents tbl1 As System.Windows.Forms.Button
    Friend WithEvents tbl2 As System.Windows.Forms.Button
    Friend WithEvents tbl3 As System.Windows.Forms.Button
    Friend WithEvents tbl4 As System.Windows.Forms.Button
    Friend WithEvents tbl5 As System.Windows.Forms.Button
    Friend WithEvents tbl8 As System.Windows.Forms.Button
    Friend WithEvents tbl7 As System.Windows.Forms.Button
    Friend WithEvents tbl6 As System.Windows.Forms.Button
    Friend WithEvents tbl10 As System.Windows.Forms.Button
    Friend WithEvents tbl9 As System.Windows.Forms.Button
    Friend WithEvents tbl20 As System.Windows.Forms.Button
    Friend WithEvents tbl19 As System.Windows.Forms.Button
    Friend WithEvents tbl18 As System.Windows.Forms.Button
    Friend WithEvents tbl17 As System.Windows.Forms.Button
    Friend WithEvents tbl16 As System.Windows.Forms.Button
    Friend WithEvents tbl15 As System.Windows.Forms.Button
    Friend WithEvents tbl14 As System.Windows.Forms.Button
    Friend WithEvents tbl13 As System.Windows.Forms.Button
    Friend WithEvents tbl12 As System.Windows.Forms.Button
    Friend WithEvents tbl11 As System.Windows.Forms.Button
    Friend WithEvents tbl30 As System.Windows.Forms.Button
    Friend WithEvents tbl29 As System.Windows.Forms.Button
    Friend WithEvents tbl28 As System.Windows.Forms.Button
    Friend WithEvents tbl27 As System.Windows.Forms.Button
    Friend WithEvents tbl26 As System.Windows.Forms.Button
    Friend WithEvents tbl25 As System.Windows.Forms.Button
    Friend WithEvents tbl24 As System.Windows.Forms.Button
    Friend WithEvents tbl23 As System.Windows.Forms.Button
    Friend WithEvents tbl22 As System.Windows.Forms.Button
    Friend WithEvents tbl21 As System.Windows.Forms.Button
    Friend WithEvents tbl40 As System.Windows.Forms.Button
    Friend WithEvents tbl39 As System.Windows.Forms.Button
    Friend WithEvents tbl38 As System.Windows.Forms.Button
    Friend WithEvents tbl37 As System.Windows.Forms.Button
    Friend WithEvents tbl36 As System.Windows.Forms.Button
    Friend WithEvents tbl35 As System.Windows.Forms.Button
    Friend WithEvents tbl34 As System.Windows.Forms.Button
    Friend WithEvents tbl33 As System.Windows.Forms.Button
    Friend WithEvents tbl32 As System.Windows.Forms.Button
    Friend WithEvents tbl31 As System.Windows.Forms.Button
    Friend WithEvents tbl50 As System.Windows.Forms.Button
    Friend WithEvents tbl49 As System.Windows.Forms.Button
    Friend WithEvents tbl48 As System.Windows.Forms.Button
    Friend WithEvents tbl47 As System.Windows.Forms.Button
    Friend WithEvents tbl46 As System.Windows.Forms.Button
    Friend WithEvents tbl45 As System.Windows.Forms.Button
    Friend WithEvents tbl44 As System.Windows.Forms.Button
    Friend WithEvents tbl43 As System.Windows.Forms.Button
    Friend WithEvents tbl42 As System.Windows.Forms.Button
    Friend WithEvents tbl41 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btn4 As System.Windows.Forms.Button
#End Region
End Class
