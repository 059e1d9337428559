Partial Class floorPlanTakeaway
    Inherits System.Windows.Forms.Form

    Friend WithEvents tbl60 As System.Windows.Forms.Button
    Friend WithEvents tbl59 As System.Windows.Forms.Button
    Friend WithEvents tbl58 As System.Windows.Forms.Button
    Friend WithEvents tbl57 As System.Windows.Forms.Button
    Friend WithEvents tbl56 As System.Windows.Forms.Button
    Friend WithEvents tbl55 As System.Windows.Forms.Button
    Friend WithEvents tbl54 As System.Windows.Forms.Button
    Friend WithEvents tbl53 As System.Windows.Forms.Button
    Friend WithEvents tbl52 As System.Windows.Forms.Button
    Friend WithEvents tbl51 As System.Windows.Forms.Button
    Friend WithEvents btnPay As System.Windows.Forms.Button
    Friend WithEvents btnViewOrder As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents tbl70 As System.Windows.Forms.Button
    Friend WithEvents tbl69 As System.Windows.Forms.Button
    Friend WithEvents tbl68 As System.Windows.Forms.Button
    Friend WithEvents tbl67 As System.Windows.Forms.Button
    Friend WithEvents tbl66 As System.Windows.Forms.Button
    Friend WithEvents tbl65 As System.Windows.Forms.Button
    Friend WithEvents tbl64 As System.Windows.Forms.Button
    Friend WithEvents tbl63 As System.Windows.Forms.Button
    Friend WithEvents tbl61 As System.Windows.Forms.Button
    Friend WithEvents tbl62 As System.Windows.Forms.Button
    Friend WithEvents tbl100 As System.Windows.Forms.Button
    Friend WithEvents tbl99 As System.Windows.Forms.Button
    Friend WithEvents tbl98 As System.Windows.Forms.Button
    Friend WithEvents tbl97 As System.Windows.Forms.Button
    Friend WithEvents tbl96 As System.Windows.Forms.Button
    Friend WithEvents tbl95 As System.Windows.Forms.Button
    Friend WithEvents tbl94 As System.Windows.Forms.Button
    Friend WithEvents tbl93 As System.Windows.Forms.Button
    Friend WithEvents tbl91 As System.Windows.Forms.Button
    Friend WithEvents tbl92 As System.Windows.Forms.Button
    Friend WithEvents tbl80 As System.Windows.Forms.Button
    Friend WithEvents tbl79 As System.Windows.Forms.Button
    Friend WithEvents tbl78 As System.Windows.Forms.Button
    Friend WithEvents tbl77 As System.Windows.Forms.Button
    Friend WithEvents tbl76 As System.Windows.Forms.Button
    Friend WithEvents tbl74 As System.Windows.Forms.Button
    Friend WithEvents tbl73 As System.Windows.Forms.Button
    Friend WithEvents tbl72 As System.Windows.Forms.Button
    Friend WithEvents tbl71 As System.Windows.Forms.Button
    Friend WithEvents tbl90 As System.Windows.Forms.Button
    Friend WithEvents tbl89 As System.Windows.Forms.Button
    Friend WithEvents tbl88 As System.Windows.Forms.Button
    Friend WithEvents tbl87 As System.Windows.Forms.Button
    Friend WithEvents tbl86 As System.Windows.Forms.Button
    Friend WithEvents tbl85 As System.Windows.Forms.Button
    Friend WithEvents tbl84 As System.Windows.Forms.Button
    Friend WithEvents tbl83 As System.Windows.Forms.Button
    Friend WithEvents tbl81 As System.Windows.Forms.Button
    Friend WithEvents tbl82 As System.Windows.Forms.Button

End Class
