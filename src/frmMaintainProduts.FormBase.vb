Partial Public Class frmMaintainProduts
    Inherits System.Windows.Forms.Form


End Class
