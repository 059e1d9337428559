<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGiftVouchers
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGiftVouchers))
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnSend = New System.Windows.Forms.Button
        Me.lblLogs = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.delivery_Button1 = New System.Windows.Forms.Button
        Me.delivery_Button31 = New System.Windows.Forms.Button
        Me.delivery_Button32 = New System.Windows.Forms.Button
        Me.delivery_Button33 = New System.Windows.Forms.Button
        Me.delivery_Button34 = New System.Windows.Forms.Button
        Me.delivery_Button35 = New System.Windows.Forms.Button
        Me.delivery_Button36 = New System.Windows.Forms.Button
        Me.delivery_Button37 = New System.Windows.Forms.Button
        Me.delivery_Button38 = New System.Windows.Forms.Button
        Me.delivery_Button39 = New System.Windows.Forms.Button
        Me.delivery_Button28 = New System.Windows.Forms.Button
        Me.pnl_search = New System.Windows.Forms.Panel
        Me.lblCount = New System.Windows.Forms.Label
        Me.lbl_voucher_value = New System.Windows.Forms.Label
        Me.lbl_expiry = New System.Windows.Forms.Label
        Me.lbl_name = New System.Windows.Forms.Label
        Me.lblID = New System.Windows.Forms.Label
        Me.t_value = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnSearch = New System.Windows.Forms.Button
        Me.t_search = New System.Windows.Forms.TextBox
        Me.lblPreviousVouchers = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.pnl_search.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Location = New System.Drawing.Point(390, 378)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(99, 69)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnSend
        '
        Me.btnSend.BackColor = System.Drawing.Color.Transparent
        Me.btnSend.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSend.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSend.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSend.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSend.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btnSend.ForeColor = System.Drawing.Color.Transparent
        Me.btnSend.Location = New System.Drawing.Point(493, 336)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(156, 111)
        Me.btnSend.TabIndex = 0
        Me.btnSend.Text = "Save!"
        Me.btnSend.UseVisualStyleBackColor = False
        '
        'lblLogs
        '
        Me.lblLogs.AutoSize = True
        Me.lblLogs.BackColor = System.Drawing.Color.Transparent
        Me.lblLogs.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.lblLogs.ForeColor = System.Drawing.Color.White
        Me.lblLogs.Location = New System.Drawing.Point(33, 46)
        Me.lblLogs.Name = "lblLogs"
        Me.lblLogs.Size = New System.Drawing.Size(138, 19)
        Me.lblLogs.TabIndex = 712
        Me.lblLogs.Text = "Search by Voucher #:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(13, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 20)
        Me.Label1.TabIndex = 723
        Me.Label1.Text = "Gift Vouchers!"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Panel1.Controls.Add(Me.delivery_Button1)
        Me.Panel1.Controls.Add(Me.delivery_Button31)
        Me.Panel1.Controls.Add(Me.delivery_Button32)
        Me.Panel1.Controls.Add(Me.delivery_Button33)
        Me.Panel1.Controls.Add(Me.delivery_Button34)
        Me.Panel1.Controls.Add(Me.delivery_Button35)
        Me.Panel1.Controls.Add(Me.delivery_Button36)
        Me.Panel1.Controls.Add(Me.delivery_Button37)
        Me.Panel1.Controls.Add(Me.delivery_Button38)
        Me.Panel1.Controls.Add(Me.delivery_Button39)
        Me.Panel1.Controls.Add(Me.delivery_Button28)
        Me.Panel1.Controls.Add(Me.pnl_search)
        Me.Panel1.Controls.Add(Me.btnSearch)
        Me.Panel1.Controls.Add(Me.t_search)
        Me.Panel1.Controls.Add(Me.lblPreviousVouchers)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.btnSend)
        Me.Panel1.Controls.Add(Me.lblLogs)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Location = New System.Drawing.Point(12, 11)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(675, 459)
        Me.Panel1.TabIndex = 724
        '
        'delivery_Button1
        '
        Me.delivery_Button1.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button1.FlatAppearance.BorderSize = 0
        Me.delivery_Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button1.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button1.Location = New System.Drawing.Point(9, 392)
        Me.delivery_Button1.Name = "delivery_Button1"
        Me.delivery_Button1.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button1.TabIndex = 1098
        Me.delivery_Button1.Text = "0"
        Me.delivery_Button1.UseVisualStyleBackColor = False
        '
        'delivery_Button31
        '
        Me.delivery_Button31.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button31.FlatAppearance.BorderSize = 0
        Me.delivery_Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button31.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button31.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button31.Location = New System.Drawing.Point(171, 336)
        Me.delivery_Button31.Name = "delivery_Button31"
        Me.delivery_Button31.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button31.TabIndex = 1107
        Me.delivery_Button31.Text = "9"
        Me.delivery_Button31.UseVisualStyleBackColor = False
        '
        'delivery_Button32
        '
        Me.delivery_Button32.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button32.FlatAppearance.BorderSize = 0
        Me.delivery_Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button32.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button32.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button32.Location = New System.Drawing.Point(90, 336)
        Me.delivery_Button32.Name = "delivery_Button32"
        Me.delivery_Button32.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button32.TabIndex = 1106
        Me.delivery_Button32.Text = "8"
        Me.delivery_Button32.UseVisualStyleBackColor = False
        '
        'delivery_Button33
        '
        Me.delivery_Button33.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button33.FlatAppearance.BorderSize = 0
        Me.delivery_Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button33.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button33.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button33.Location = New System.Drawing.Point(9, 336)
        Me.delivery_Button33.Name = "delivery_Button33"
        Me.delivery_Button33.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button33.TabIndex = 1105
        Me.delivery_Button33.Text = "7"
        Me.delivery_Button33.UseVisualStyleBackColor = False
        '
        'delivery_Button34
        '
        Me.delivery_Button34.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button34.FlatAppearance.BorderSize = 0
        Me.delivery_Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button34.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button34.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button34.Location = New System.Drawing.Point(171, 280)
        Me.delivery_Button34.Name = "delivery_Button34"
        Me.delivery_Button34.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button34.TabIndex = 1104
        Me.delivery_Button34.Text = "6"
        Me.delivery_Button34.UseVisualStyleBackColor = False
        '
        'delivery_Button35
        '
        Me.delivery_Button35.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button35.FlatAppearance.BorderSize = 0
        Me.delivery_Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button35.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button35.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button35.Location = New System.Drawing.Point(90, 280)
        Me.delivery_Button35.Name = "delivery_Button35"
        Me.delivery_Button35.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button35.TabIndex = 1103
        Me.delivery_Button35.Text = "5"
        Me.delivery_Button35.UseVisualStyleBackColor = False
        '
        'delivery_Button36
        '
        Me.delivery_Button36.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button36.FlatAppearance.BorderSize = 0
        Me.delivery_Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button36.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button36.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button36.Location = New System.Drawing.Point(9, 280)
        Me.delivery_Button36.Name = "delivery_Button36"
        Me.delivery_Button36.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button36.TabIndex = 1102
        Me.delivery_Button36.Text = "4"
        Me.delivery_Button36.UseVisualStyleBackColor = False
        '
        'delivery_Button37
        '
        Me.delivery_Button37.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button37.FlatAppearance.BorderSize = 0
        Me.delivery_Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button37.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button37.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button37.Location = New System.Drawing.Point(171, 224)
        Me.delivery_Button37.Name = "delivery_Button37"
        Me.delivery_Button37.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button37.TabIndex = 1101
        Me.delivery_Button37.Text = "3"
        Me.delivery_Button37.UseVisualStyleBackColor = False
        '
        'delivery_Button38
        '
        Me.delivery_Button38.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button38.FlatAppearance.BorderSize = 0
        Me.delivery_Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button38.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button38.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button38.Location = New System.Drawing.Point(90, 224)
        Me.delivery_Button38.Name = "delivery_Button38"
        Me.delivery_Button38.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button38.TabIndex = 1100
        Me.delivery_Button38.Text = "2"
        Me.delivery_Button38.UseVisualStyleBackColor = False
        '
        'delivery_Button39
        '
        Me.delivery_Button39.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button39.FlatAppearance.BorderSize = 0
        Me.delivery_Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button39.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button39.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button39.Location = New System.Drawing.Point(9, 224)
        Me.delivery_Button39.Name = "delivery_Button39"
        Me.delivery_Button39.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button39.TabIndex = 1099
        Me.delivery_Button39.Text = "1"
        Me.delivery_Button39.UseVisualStyleBackColor = False
        '
        'delivery_Button28
        '
        Me.delivery_Button28.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button28.FlatAppearance.BorderSize = 0
        Me.delivery_Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button28.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button28.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button28.Location = New System.Drawing.Point(90, 392)
        Me.delivery_Button28.Name = "delivery_Button28"
        Me.delivery_Button28.Size = New System.Drawing.Size(161, 55)
        Me.delivery_Button28.TabIndex = 1097
        Me.delivery_Button28.Text = "&Backspace"
        Me.delivery_Button28.UseVisualStyleBackColor = False
        '
        'pnl_search
        '
        Me.pnl_search.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnl_search.Controls.Add(Me.lblCount)
        Me.pnl_search.Controls.Add(Me.lbl_voucher_value)
        Me.pnl_search.Controls.Add(Me.lbl_expiry)
        Me.pnl_search.Controls.Add(Me.lbl_name)
        Me.pnl_search.Controls.Add(Me.lblID)
        Me.pnl_search.Controls.Add(Me.t_value)
        Me.pnl_search.Controls.Add(Me.Label2)
        Me.pnl_search.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnl_search.Location = New System.Drawing.Point(60, 93)
        Me.pnl_search.Name = "pnl_search"
        Me.pnl_search.Size = New System.Drawing.Size(247, 118)
        Me.pnl_search.TabIndex = 729
        Me.pnl_search.Visible = False
        '
        'lblCount
        '
        Me.lblCount.AutoSize = True
        Me.lblCount.BackColor = System.Drawing.Color.Transparent
        Me.lblCount.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lblCount.ForeColor = System.Drawing.Color.Gray
        Me.lblCount.Location = New System.Drawing.Point(59, 97)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(134, 17)
        Me.lblCount.TabIndex = 733
        Me.lblCount.Text = "** 3 records found! **"
        '
        'lbl_voucher_value
        '
        Me.lbl_voucher_value.AutoSize = True
        Me.lbl_voucher_value.BackColor = System.Drawing.Color.Transparent
        Me.lbl_voucher_value.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.lbl_voucher_value.ForeColor = System.Drawing.Color.Silver
        Me.lbl_voucher_value.Location = New System.Drawing.Point(119, 72)
        Me.lbl_voucher_value.Name = "lbl_voucher_value"
        Me.lbl_voucher_value.Size = New System.Drawing.Size(0, 13)
        Me.lbl_voucher_value.TabIndex = 732
        '
        'lbl_expiry
        '
        Me.lbl_expiry.AutoSize = True
        Me.lbl_expiry.BackColor = System.Drawing.Color.Transparent
        Me.lbl_expiry.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.lbl_expiry.ForeColor = System.Drawing.Color.White
        Me.lbl_expiry.Location = New System.Drawing.Point(13, 31)
        Me.lbl_expiry.Name = "lbl_expiry"
        Me.lbl_expiry.Size = New System.Drawing.Size(0, 19)
        Me.lbl_expiry.TabIndex = 731
        '
        'lbl_name
        '
        Me.lbl_name.AutoSize = True
        Me.lbl_name.BackColor = System.Drawing.Color.Transparent
        Me.lbl_name.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.lbl_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lbl_name.Location = New System.Drawing.Point(13, 7)
        Me.lbl_name.Name = "lbl_name"
        Me.lbl_name.Size = New System.Drawing.Size(0, 19)
        Me.lbl_name.TabIndex = 730
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.BackColor = System.Drawing.Color.Transparent
        Me.lblID.Font = New System.Drawing.Font("Segoe UI", 7.25!)
        Me.lblID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblID.Location = New System.Drawing.Point(168, 3)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(0, 12)
        Me.lblID.TabIndex = 729
        '
        't_value
        '
        Me.t_value.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_value.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_value.ForeColor = System.Drawing.Color.White
        Me.t_value.Location = New System.Drawing.Point(27, 57)
        Me.t_value.Name = "t_value"
        Me.t_value.Size = New System.Drawing.Size(48, 25)
        Me.t_value.TabIndex = 727
        Me.t_value.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(12, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 19)
        Me.Label2.TabIndex = 728
        Me.Label2.Text = "$"
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnSearch.BackgroundImage = My.Resources.Resources.doSearch
        Me.btnSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSearch.FlatAppearance.BorderSize = 0
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.ForeColor = System.Drawing.Color.Transparent
        Me.btnSearch.Location = New System.Drawing.Point(203, 68)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(25, 25)
        Me.btnSearch.TabIndex = 726
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        't_search
        '
        Me.t_search.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_search.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_search.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_search.ForeColor = System.Drawing.Color.White
        Me.t_search.Location = New System.Drawing.Point(60, 68)
        Me.t_search.Name = "t_search"
        Me.t_search.Size = New System.Drawing.Size(137, 25)
        Me.t_search.TabIndex = 725
        '
        'lblPreviousVouchers
        '
        Me.lblPreviousVouchers.AutoSize = True
        Me.lblPreviousVouchers.BackColor = System.Drawing.Color.Transparent
        Me.lblPreviousVouchers.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lblPreviousVouchers.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lblPreviousVouchers.Location = New System.Drawing.Point(387, 27)
        Me.lblPreviousVouchers.Name = "lblPreviousVouchers"
        Me.lblPreviousVouchers.Size = New System.Drawing.Size(165, 34)
        Me.lblPreviousVouchers.TabIndex = 724
        Me.lblPreviousVouchers.Text = "There are no Gift Vouchers" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "used for this order yet!"
        Me.lblPreviousVouchers.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmGiftVouchers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(705, 486)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmGiftVouchers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gift Vouchers | ELRODEX POS"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnl_search.ResumeLayout(False)
        Me.pnl_search.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents lblLogs As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblPreviousVouchers As System.Windows.Forms.Label
    Friend WithEvents t_search As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents pnl_search As System.Windows.Forms.Panel
    Friend WithEvents lbl_expiry As System.Windows.Forms.Label
    Friend WithEvents lbl_name As System.Windows.Forms.Label
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents t_value As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_voucher_value As System.Windows.Forms.Label
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents delivery_Button1 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button31 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button32 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button33 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button34 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button35 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button36 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button37 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button38 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button39 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button28 As System.Windows.Forms.Button
End Class
