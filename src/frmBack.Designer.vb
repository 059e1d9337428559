<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBack
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBack))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.GeneralToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdatePOSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AddVoucherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifyVoucherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SendSMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitEscToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StaffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.AdjustClockInToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportClockInToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripSeparator()
        Me.RosterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifyToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IngrredientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.SetupHomepageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.PopupsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SimplePopupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifiersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.PromotionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReprintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReservationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripSeparator()
        Me.ChefsReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.POSOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.RenameTablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FloorMapSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator()
        Me.DocketOffersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripSeparator()
        Me.OnlineReservationAppToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmergencyUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GeneralToolStripMenuItem, Me.ToolStripMenuItem10, Me.StaffToolStripMenuItem, Me.CustomerToolStripMenuItem, Me.ProductToolStripMenuItem, Me.ToolStripMenuItem9, Me.OrderToolStripMenuItem, Me.ReportToolStripMenuItem, Me.ToolStripMenuItem11, Me.ToolsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1008, 29)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'GeneralToolStripMenuItem
        '
        Me.GeneralToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UpdatePOSToolStripMenuItem, Me.EmergencyUpdateToolStripMenuItem, Me.BackupToolStripMenuItem, Me.ToolStripMenuItem1, Me.AddVoucherToolStripMenuItem, Me.ModifyVoucherToolStripMenuItem, Me.ToolStripMenuItem2, Me.SendSMSToolStripMenuItem, Me.ToolStripMenuItem18, Me.ExitEscToolStripMenuItem})
        Me.GeneralToolStripMenuItem.Name = "GeneralToolStripMenuItem"
        Me.GeneralToolStripMenuItem.Size = New System.Drawing.Size(76, 25)
        Me.GeneralToolStripMenuItem.Text = "General"
        '
        'UpdatePOSToolStripMenuItem
        '
        Me.UpdatePOSToolStripMenuItem.Name = "UpdatePOSToolStripMenuItem"
        Me.UpdatePOSToolStripMenuItem.Size = New System.Drawing.Size(211, 26)
        Me.UpdatePOSToolStripMenuItem.Text = "Update"
        '
        'BackupToolStripMenuItem
        '
        Me.BackupToolStripMenuItem.Name = "BackupToolStripMenuItem"
        Me.BackupToolStripMenuItem.Size = New System.Drawing.Size(211, 26)
        Me.BackupToolStripMenuItem.Text = "Backup"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(208, 6)
        '
        'AddVoucherToolStripMenuItem
        '
        Me.AddVoucherToolStripMenuItem.Name = "AddVoucherToolStripMenuItem"
        Me.AddVoucherToolStripMenuItem.Size = New System.Drawing.Size(211, 26)
        Me.AddVoucherToolStripMenuItem.Text = "Add Voucher"
        '
        'ModifyVoucherToolStripMenuItem
        '
        Me.ModifyVoucherToolStripMenuItem.Name = "ModifyVoucherToolStripMenuItem"
        Me.ModifyVoucherToolStripMenuItem.Size = New System.Drawing.Size(211, 26)
        Me.ModifyVoucherToolStripMenuItem.Text = "Modify Voucher"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(208, 6)
        '
        'SendSMSToolStripMenuItem
        '
        Me.SendSMSToolStripMenuItem.Name = "SendSMSToolStripMenuItem"
        Me.SendSMSToolStripMenuItem.Size = New System.Drawing.Size(211, 26)
        Me.SendSMSToolStripMenuItem.Text = "Send SMS"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(208, 6)
        '
        'ExitEscToolStripMenuItem
        '
        Me.ExitEscToolStripMenuItem.Name = "ExitEscToolStripMenuItem"
        Me.ExitEscToolStripMenuItem.Size = New System.Drawing.Size(211, 26)
        Me.ExitEscToolStripMenuItem.Text = "&Exit (Esc)"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(26, 25)
        Me.ToolStripMenuItem10.Text = "|"
        '
        'StaffToolStripMenuItem
        '
        Me.StaffToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddToolStripMenuItem, Me.ModifyToolStripMenuItem, Me.ToolStripMenuItem3, Me.AdjustClockInToolStripMenuItem, Me.ExportClockInToolStripMenuItem, Me.ToolStripMenuItem17, Me.RosterToolStripMenuItem})
        Me.StaffToolStripMenuItem.Name = "StaffToolStripMenuItem"
        Me.StaffToolStripMenuItem.Size = New System.Drawing.Size(54, 25)
        Me.StaffToolStripMenuItem.Text = "Staff"
        '
        'AddToolStripMenuItem
        '
        Me.AddToolStripMenuItem.Name = "AddToolStripMenuItem"
        Me.AddToolStripMenuItem.Size = New System.Drawing.Size(236, 26)
        Me.AddToolStripMenuItem.Text = "Add"
        '
        'ModifyToolStripMenuItem
        '
        Me.ModifyToolStripMenuItem.Name = "ModifyToolStripMenuItem"
        Me.ModifyToolStripMenuItem.Size = New System.Drawing.Size(236, 26)
        Me.ModifyToolStripMenuItem.Text = "Modify"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(233, 6)
        '
        'AdjustClockInToolStripMenuItem
        '
        Me.AdjustClockInToolStripMenuItem.Name = "AdjustClockInToolStripMenuItem"
        Me.AdjustClockInToolStripMenuItem.Size = New System.Drawing.Size(236, 26)
        Me.AdjustClockInToolStripMenuItem.Text = "Adjust Clock-In"
        '
        'ExportClockInToolStripMenuItem
        '
        Me.ExportClockInToolStripMenuItem.Name = "ExportClockInToolStripMenuItem"
        Me.ExportClockInToolStripMenuItem.Size = New System.Drawing.Size(236, 26)
        Me.ExportClockInToolStripMenuItem.Text = "Export Clock-In Report"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(233, 6)
        '
        'RosterToolStripMenuItem
        '
        Me.RosterToolStripMenuItem.Name = "RosterToolStripMenuItem"
        Me.RosterToolStripMenuItem.Size = New System.Drawing.Size(236, 26)
        Me.RosterToolStripMenuItem.Text = "Roster"
        '
        'CustomerToolStripMenuItem
        '
        Me.CustomerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddToolStripMenuItem1, Me.ModifyToolStripMenuItem1})
        Me.CustomerToolStripMenuItem.Name = "CustomerToolStripMenuItem"
        Me.CustomerToolStripMenuItem.Size = New System.Drawing.Size(90, 25)
        Me.CustomerToolStripMenuItem.Text = "Customer"
        '
        'AddToolStripMenuItem1
        '
        Me.AddToolStripMenuItem1.Name = "AddToolStripMenuItem1"
        Me.AddToolStripMenuItem1.Size = New System.Drawing.Size(129, 26)
        Me.AddToolStripMenuItem1.Text = "Add"
        '
        'ModifyToolStripMenuItem1
        '
        Me.ModifyToolStripMenuItem1.Name = "ModifyToolStripMenuItem1"
        Me.ModifyToolStripMenuItem1.Size = New System.Drawing.Size(129, 26)
        Me.ModifyToolStripMenuItem1.Text = "Modify"
        '
        'ProductToolStripMenuItem
        '
        Me.ProductToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddToolStripMenuItem2, Me.ModifyToolStripMenuItem2, Me.IngrredientToolStripMenuItem, Me.ToolStripMenuItem5, Me.SetupHomepageToolStripMenuItem, Me.ToolStripMenuItem6, Me.PopupsToolStripMenuItem, Me.SimplePopupToolStripMenuItem, Me.ModifiersToolStripMenuItem, Me.ToolStripMenuItem7, Me.PromotionsToolStripMenuItem})
        Me.ProductToolStripMenuItem.Name = "ProductToolStripMenuItem"
        Me.ProductToolStripMenuItem.Size = New System.Drawing.Size(76, 25)
        Me.ProductToolStripMenuItem.Text = "Product"
        '
        'AddToolStripMenuItem2
        '
        Me.AddToolStripMenuItem2.Name = "AddToolStripMenuItem2"
        Me.AddToolStripMenuItem2.Size = New System.Drawing.Size(207, 26)
        Me.AddToolStripMenuItem2.Text = "Add"
        '
        'ModifyToolStripMenuItem2
        '
        Me.ModifyToolStripMenuItem2.Name = "ModifyToolStripMenuItem2"
        Me.ModifyToolStripMenuItem2.Size = New System.Drawing.Size(207, 26)
        Me.ModifyToolStripMenuItem2.Text = "Modify"
        '
        'IngrredientToolStripMenuItem
        '
        Me.IngrredientToolStripMenuItem.Name = "IngrredientToolStripMenuItem"
        Me.IngrredientToolStripMenuItem.Size = New System.Drawing.Size(207, 26)
        Me.IngrredientToolStripMenuItem.Text = "Ingredient Control"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(204, 6)
        '
        'SetupHomepageToolStripMenuItem
        '
        Me.SetupHomepageToolStripMenuItem.Name = "SetupHomepageToolStripMenuItem"
        Me.SetupHomepageToolStripMenuItem.Size = New System.Drawing.Size(207, 26)
        Me.SetupHomepageToolStripMenuItem.Text = "Setup Homepage"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(204, 6)
        '
        'PopupsToolStripMenuItem
        '
        Me.PopupsToolStripMenuItem.Name = "PopupsToolStripMenuItem"
        Me.PopupsToolStripMenuItem.Size = New System.Drawing.Size(207, 26)
        Me.PopupsToolStripMenuItem.Text = "Popups"
        '
        'SimplePopupToolStripMenuItem
        '
        Me.SimplePopupToolStripMenuItem.Name = "SimplePopupToolStripMenuItem"
        Me.SimplePopupToolStripMenuItem.Size = New System.Drawing.Size(207, 26)
        Me.SimplePopupToolStripMenuItem.Text = "Simple Popup"
        '
        'ModifiersToolStripMenuItem
        '
        Me.ModifiersToolStripMenuItem.Name = "ModifiersToolStripMenuItem"
        Me.ModifiersToolStripMenuItem.Size = New System.Drawing.Size(207, 26)
        Me.ModifiersToolStripMenuItem.Text = "Modifiers"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(204, 6)
        '
        'PromotionsToolStripMenuItem
        '
        Me.PromotionsToolStripMenuItem.Name = "PromotionsToolStripMenuItem"
        Me.PromotionsToolStripMenuItem.Size = New System.Drawing.Size(207, 26)
        Me.PromotionsToolStripMenuItem.Text = "Promotions"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(26, 25)
        Me.ToolStripMenuItem9.Text = "|"
        '
        'OrderToolStripMenuItem
        '
        Me.OrderToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewOrderToolStripMenuItem, Me.DeleteToolStripMenuItem, Me.ToolStripMenuItem8, Me.ReprintToolStripMenuItem})
        Me.OrderToolStripMenuItem.Name = "OrderToolStripMenuItem"
        Me.OrderToolStripMenuItem.Size = New System.Drawing.Size(63, 25)
        Me.OrderToolStripMenuItem.Text = "Order"
        '
        'ViewOrderToolStripMenuItem
        '
        Me.ViewOrderToolStripMenuItem.Name = "ViewOrderToolStripMenuItem"
        Me.ViewOrderToolStripMenuItem.Size = New System.Drawing.Size(131, 26)
        Me.ViewOrderToolStripMenuItem.Text = "View"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(131, 26)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(128, 6)
        '
        'ReprintToolStripMenuItem
        '
        Me.ReprintToolStripMenuItem.Name = "ReprintToolStripMenuItem"
        Me.ReprintToolStripMenuItem.Size = New System.Drawing.Size(131, 26)
        Me.ReprintToolStripMenuItem.Text = "Reprint"
        '
        'ReportToolStripMenuItem
        '
        Me.ReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportReportsToolStripMenuItem, Me.StockToolStripMenuItem, Me.ToolStripMenuItem14, Me.ReservationToolStripMenuItem, Me.ToolStripMenuItem16, Me.ChefsReportToolStripMenuItem})
        Me.ReportToolStripMenuItem.Name = "ReportToolStripMenuItem"
        Me.ReportToolStripMenuItem.Size = New System.Drawing.Size(69, 25)
        Me.ReportToolStripMenuItem.Text = "Report"
        '
        'ExportReportsToolStripMenuItem
        '
        Me.ExportReportsToolStripMenuItem.Name = "ExportReportsToolStripMenuItem"
        Me.ExportReportsToolStripMenuItem.Size = New System.Drawing.Size(174, 26)
        Me.ExportReportsToolStripMenuItem.Text = "Sales"
        '
        'StockToolStripMenuItem
        '
        Me.StockToolStripMenuItem.Name = "StockToolStripMenuItem"
        Me.StockToolStripMenuItem.Size = New System.Drawing.Size(174, 26)
        Me.StockToolStripMenuItem.Text = "Stock"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(171, 6)
        '
        'ReservationToolStripMenuItem
        '
        Me.ReservationToolStripMenuItem.Name = "ReservationToolStripMenuItem"
        Me.ReservationToolStripMenuItem.Size = New System.Drawing.Size(174, 26)
        Me.ReservationToolStripMenuItem.Text = "Reservation"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(171, 6)
        '
        'ChefsReportToolStripMenuItem
        '
        Me.ChefsReportToolStripMenuItem.Name = "ChefsReportToolStripMenuItem"
        Me.ChefsReportToolStripMenuItem.Size = New System.Drawing.Size(174, 26)
        Me.ChefsReportToolStripMenuItem.Text = "Chef's Report"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(26, 25)
        Me.ToolStripMenuItem11.Text = "|"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InvoiceToolStripMenuItem, Me.POSOptionsToolStripMenuItem, Me.ToolStripMenuItem12, Me.RenameTablesToolStripMenuItem, Me.FloorMapSetupToolStripMenuItem, Me.ToolStripMenuItem13, Me.DocketOffersToolStripMenuItem, Me.ToolStripMenuItem15, Me.OnlineReservationAppToolStripMenuItem1, Me.ActivateToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(59, 25)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'InvoiceToolStripMenuItem
        '
        Me.InvoiceToolStripMenuItem.Name = "InvoiceToolStripMenuItem"
        Me.InvoiceToolStripMenuItem.Size = New System.Drawing.Size(244, 26)
        Me.InvoiceToolStripMenuItem.Text = "Invoice"
        '
        'POSOptionsToolStripMenuItem
        '
        Me.POSOptionsToolStripMenuItem.Name = "POSOptionsToolStripMenuItem"
        Me.POSOptionsToolStripMenuItem.Size = New System.Drawing.Size(244, 26)
        Me.POSOptionsToolStripMenuItem.Text = "POS Options"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(241, 6)
        '
        'RenameTablesToolStripMenuItem
        '
        Me.RenameTablesToolStripMenuItem.Name = "RenameTablesToolStripMenuItem"
        Me.RenameTablesToolStripMenuItem.Size = New System.Drawing.Size(244, 26)
        Me.RenameTablesToolStripMenuItem.Text = "Rename Tables"
        '
        'FloorMapSetupToolStripMenuItem
        '
        Me.FloorMapSetupToolStripMenuItem.Name = "FloorMapSetupToolStripMenuItem"
        Me.FloorMapSetupToolStripMenuItem.Size = New System.Drawing.Size(244, 26)
        Me.FloorMapSetupToolStripMenuItem.Text = "Floor Map Setup"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(241, 6)
        '
        'DocketOffersToolStripMenuItem
        '
        Me.DocketOffersToolStripMenuItem.Name = "DocketOffersToolStripMenuItem"
        Me.DocketOffersToolStripMenuItem.Size = New System.Drawing.Size(244, 26)
        Me.DocketOffersToolStripMenuItem.Text = "Docket Offers"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(241, 6)
        '
        'OnlineReservationAppToolStripMenuItem1
        '
        Me.OnlineReservationAppToolStripMenuItem1.Name = "OnlineReservationAppToolStripMenuItem1"
        Me.OnlineReservationAppToolStripMenuItem1.Size = New System.Drawing.Size(244, 26)
        Me.OnlineReservationAppToolStripMenuItem1.Text = "Online Reservation App"
        '
        'ActivateToolStripMenuItem
        '
        Me.ActivateToolStripMenuItem.Name = "ActivateToolStripMenuItem"
        Me.ActivateToolStripMenuItem.Size = New System.Drawing.Size(244, 26)
        Me.ActivateToolStripMenuItem.Text = "Activate"
        '
        'EmergencyUpdateToolStripMenuItem
        '
        Me.EmergencyUpdateToolStripMenuItem.Name = "EmergencyUpdateToolStripMenuItem"
        Me.EmergencyUpdateToolStripMenuItem.Size = New System.Drawing.Size(211, 26)
        Me.EmergencyUpdateToolStripMenuItem.Text = "Emergency Update"
        '
        'frmBack
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1008, 692)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmBack"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ELRODEX POS Back Office"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents GeneralToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdatePOSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddVoucherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifyVoucherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SendSMSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StaffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AdjustClockInToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportClockInToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProductToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifyToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SetupHomepageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PopupsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifiersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PromotionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewOrderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReprintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents POSOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RenameTablesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FloorMapSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DocketOffersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IngrredientToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReservationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OnlineReservationAppToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RosterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitEscToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ChefsReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimplePopupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmergencyUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
