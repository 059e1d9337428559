Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Me.btn_5_Misc.Location = New System.Drawing.Point(328, 237)
        Me.btn_5_Misc.Name = "btn_5_Misc"
        Me.btn_5_Misc.Size = New System.Drawing.Size(89, 68)
        Me.btn_5_Misc.TabIndex = 807
        Me.btn_5_Misc.Text = "5"
        Me.btn_5_Misc.UseVisualStyleBackColor = False
        '
        'btn_9_Misc
        '
        Me.btn_9_Misc.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_9_Misc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_9_Misc.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_9_Misc.FlatAppearance.BorderSize = 0
        Me.btn_9_Misc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_9_Misc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_9_Misc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_9_Misc.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_9_Misc.ForeColor = System.Drawing.Color.White
        Me.btn_9_Misc.Location = New System.Drawing.Point(423, 163)
        Me.btn_9_Misc.Name = "btn_9_Misc"
        Me.btn_9_Misc.Size = New System.Drawing.Size(89, 68)
        Me.btn_9_Misc.TabIndex = 811
        Me.btn_9_Misc.Text = "9"
        Me.btn_9_Misc.UseVisualStyleBackColor = False
        '
        'btn_6_Misc
        '
        Me.btn_6_Misc.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_6_Misc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_6_Misc.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_6_Misc.FlatAppearance.BorderSize = 0
        Me.btn_6_Misc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_6_Misc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_6_Misc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_6_Misc.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_6_Misc.ForeColor = System.Drawing.Color.White
        Me.btn_6_Misc.Location = New System.Drawing.Point(423, 237)
        Me.btn_6_Misc.Name = "btn_6_Misc"
        Me.btn_6_Misc.Size = New System.Drawing.Size(89, 68)
        Me.btn_6_Misc.TabIndex = 808
        Me.btn_6_Misc.Text = "6"
        Me.btn_6_Misc.UseVisualStyleBackColor = False
        '
        'btn_8_Misc
        '
        Me.btn_8_Misc.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_8_Misc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_8_Misc.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_8_Misc.FlatAppearance.BorderSize = 0
        Me.btn_8_Misc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_8_Misc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_8_Misc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_8_Misc.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_8_Misc.ForeColor = System.Drawing.Color.White
        Me.btn_8_Misc.Location = New System.Drawing.Point(328, 163)
        Me.btn_8_Misc.Name = "btn_8_Misc"
        Me.btn_8_Misc.Size = New System.Drawing.Size(89, 68)
        Me.btn_8_Misc.TabIndex = 810
        Me.btn_8_Misc.Text = "8"
        Me.btn_8_Misc.UseVisualStyleBackColor = False
        '
        'btn_7_Misc
        '
        Me.btn_7_Misc.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_7_Misc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_7_Misc.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_7_Misc.FlatAppearance.BorderSize = 0
        Me.btn_7_Misc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_7_Misc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_7_Misc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_7_Misc.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_7_Misc.ForeColor = System.Drawing.Color.White
        Me.btn_7_Misc.Location = New System.Drawing.Point(233, 163)
        Me.btn_7_Misc.Name = "btn_7_Misc"
        Me.btn_7_Misc.Size = New System.Drawing.Size(89, 68)
        Me.btn_7_Misc.TabIndex = 809
        Me.btn_7_Misc.Text = "7"
        Me.btn_7_Misc.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.TextBox2.Location = New System.Drawing.Point(3000, 22)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(348, 152)
        Me.TextBox2.TabIndex = 958
        '
        'xPanel_PrinterLogs
        '
        Me.xPanel_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_PrinterLogs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_PrinterLogs.Controls.Add(Me.inner_PrinterLogs)
        Me.xPanel_PrinterLogs.Controls.Add(Me.TextBox3)
        Me.xPanel_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.xPanel_PrinterLogs.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_PrinterLogs.Name = "xPanel_PrinterLogs"
        Me.xPanel_PrinterLogs.Size = New System.Drawing.Size(1000, 723)
        Me.xPanel_PrinterLogs.TabIndex = 899
        '
        'inner_PrinterLogs
        '
        Me.inner_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_PrinterLogs.Controls.Add(Me.Panel10_PrinterLogs)
        Me.inner_PrinterLogs.Controls.Add(Me.Panel8_PrinterLogs)
        Me.inner_PrinterLogs.Controls.Add(Me.Panel6_PrinterLogs)
        Me.inner_PrinterLogs.Controls.Add(Me.btnRefresh_PrinterLogs)
        Me.inner_PrinterLogs.Controls.Add(Me.Panel4_PrinterLogs)
        Me.inner_PrinterLogs.Controls.Add(Me.btnClose_PrinterLogs)
        Me.inner_PrinterLogs.Location = New System.Drawing.Point(20, 0)
        Me.inner_PrinterLogs.Name = "inner_PrinterLogs"
        Me.inner_PrinterLogs.Size = New System.Drawing.Size(960, 723)
        Me.inner_PrinterLogs.TabIndex = 967
        '
        'Panel10_PrinterLogs
        '
        Me.Panel10_PrinterLogs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10_PrinterLogs.Controls.Add(Me.Label89)
        Me.Panel10_PrinterLogs.Controls.Add(Me.Panel11_PrinterLogs)
        Me.Panel10_PrinterLogs.Controls.Add(Me.lblTimeNow_PrinterLogs)
        Me.Panel10_PrinterLogs.Controls.Add(Me.btnFirst_PrinterLogs)
        Me.Panel10_PrinterLogs.Controls.Add(Me.btnReprint_4_PrinterLogs)
        Me.Panel10_PrinterLogs.Controls.Add(Me.btnNext_PrinterLogs)
        Me.Panel10_PrinterLogs.Controls.Add(Me.lbl_inv_4_PrinterLogs)
        Me.Panel10_PrinterLogs.Controls.Add(Me.btnPrevious_PrinterLogs)
        Me.Panel10_PrinterLogs.Controls.Add(Me.lbl_4_PrinterLogs)
        Me.Panel10_PrinterLogs.Location = New System.Drawing.Point(677, 3)
        Me.Panel10_PrinterLogs.Name = "Panel10_PrinterLogs"
        Me.Panel10_PrinterLogs.Size = New System.Drawing.Size(200, 695)
        Me.Panel10_PrinterLogs.TabIndex = 771
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label89.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Location = New System.Drawing.Point(118, 654)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(82, 17)
        Me.Label89.TabIndex = 776
        Me.Label89.Text = "Last Refresh:"
        '
        'Panel11_PrinterLogs
        '
        Me.Panel11_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel11_PrinterLogs.Controls.Add(Me.lbl_printer_id_4_PrinterLogs)
        Me.Panel11_PrinterLogs.Controls.Add(Me.lbl_time_4_PrinterLogs)
        Me.Panel11_PrinterLogs.Controls.Add(Me.lbl_sent_by_4_PrinterLogs)
        Me.Panel11_PrinterLogs.Controls.Add(Me.lbl_printer_4_PrinterLogs)
        Me.Panel11_PrinterLogs.Controls.Add(Me.Label84)
        Me.Panel11_PrinterLogs.Controls.Add(Me.Label85)
        Me.Panel11_PrinterLogs.Controls.Add(Me.Label86)
        Me.Panel11_PrinterLogs.Location = New System.Drawing.Point(-2, 551)
        Me.Panel11_PrinterLogs.Name = "Panel11_PrinterLogs"
        Me.Panel11_PrinterLogs.Size = New System.Drawing.Size(200, 100)
        Me.Panel11_PrinterLogs.TabIndex = 765
        '
        'lbl_printer_id_4_PrinterLogs
        '
        Me.lbl_printer_id_4_PrinterLogs.AutoSize = True
        Me.lbl_printer_id_4_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_id_4_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_printer_id_4_PrinterLogs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_id_4_PrinterLogs.Location = New System.Drawing.Point(138, 82)
        Me.lbl_printer_id_4_PrinterLogs.Name = "lbl_printer_id_4_PrinterLogs"
        Me.lbl_printer_id_4_PrinterLogs.Size = New System.Drawing.Size(62, 17)
        Me.lbl_printer_id_4_PrinterLogs.TabIndex = 13
        Me.lbl_printer_id_4_PrinterLogs.Text = "Printer ID"
        Me.lbl_printer_id_4_PrinterLogs.Visible = False
        '
        'lbl_time_4_PrinterLogs
        '
        Me.lbl_time_4_PrinterLogs.AutoSize = True
        Me.lbl_time_4_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_time_4_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_time_4_PrinterLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_time_4_PrinterLogs.Location = New System.Drawing.Point(116, 66)
        Me.lbl_time_4_PrinterLogs.Name = "lbl_time_4_PrinterLogs"
        Me.lbl_time_4_PrinterLogs.Size = New System.Drawing.Size(62, 17)
        Me.lbl_time_4_PrinterLogs.TabIndex = 10
        Me.lbl_time_4_PrinterLogs.Text = "10:32 PM"
        '
        'lbl_sent_by_4_PrinterLogs
        '
        Me.lbl_sent_by_4_PrinterLogs.AutoSize = True
        Me.lbl_sent_by_4_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_sent_by_4_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_sent_by_4_PrinterLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_sent_by_4_PrinterLogs.Location = New System.Drawing.Point(116, 41)
        Me.lbl_sent_by_4_PrinterLogs.Name = "lbl_sent_by_4_PrinterLogs"
        Me.lbl_sent_by_4_PrinterLogs.Size = New System.Drawing.Size(36, 17)
        Me.lbl_sent_by_4_PrinterLogs.TabIndex = 9
        Me.lbl_sent_by_4_PrinterLogs.Text = "Chris"
        '
        'lbl_printer_4_PrinterLogs
        '
        Me.lbl_printer_4_PrinterLogs.AutoSize = True
        Me.lbl_printer_4_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_4_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_printer_4_PrinterLogs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_4_PrinterLogs.Location = New System.Drawing.Point(116, 16)
        Me.lbl_printer_4_PrinterLogs.Name = "lbl_printer_4_PrinterLogs"
        Me.lbl_printer_4_PrinterLogs.Size = New System.Drawing.Size(50, 17)
        Me.lbl_printer_4_PrinterLogs.TabIndex = 8
        Me.lbl_printer_4_PrinterLogs.Text = "Kitchen"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label84.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label84.ForeColor = System.Drawing.Color.Silver
        Me.Label84.Location = New System.Drawing.Point(15, 66)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(68, 17)
        Me.Label84.TabIndex = 7
        Me.Label84.Text = "Time Sent:"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label85.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label85.ForeColor = System.Drawing.Color.Silver
        Me.Label85.Location = New System.Drawing.Point(15, 41)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(54, 17)
        Me.Label85.TabIndex = 6
        Me.Label85.Text = "Sent by:"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label86.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label86.ForeColor = System.Drawing.Color.Silver
        Me.Label86.Location = New System.Drawing.Point(15, 16)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(88, 17)
        Me.Label86.TabIndex = 5
        Me.Label86.Text = "Printer Name:"
        '
        'lblTimeNow_PrinterLogs
        '
        Me.lblTimeNow_PrinterLogs.AutoSize = True
        Me.lblTimeNow_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.lblTimeNow_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lblTimeNow_PrinterLogs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblTimeNow_PrinterLogs.Location = New System.Drawing.Point(128, 672)
        Me.lblTimeNow_PrinterLogs.Name = "lblTimeNow_PrinterLogs"
        Me.lblTimeNow_PrinterLogs.Size = New System.Drawing.Size(63, 17)
        Me.lblTimeNow_PrinterLogs.TabIndex = 775
        Me.lblTimeNow_PrinterLogs.Text = "10:25 AM"
        '
        'btnFirst_PrinterLogs
        '
        Me.btnFirst_PrinterLogs.BackColor = System.Drawing.Color.Transparent
        Me.btnFirst_PrinterLogs.BackgroundImage = My.Resources.Resources.doFirst
        Me.btnFirst_PrinterLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnFirst_PrinterLogs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnFirst_PrinterLogs.FlatAppearance.BorderSize = 2
        Me.btnFirst_PrinterLogs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFirst_PrinterLogs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFirst_PrinterLogs.ForeColor = System.Drawing.Color.Transparent
        Me.btnFirst_PrinterLogs.Location = New System.Drawing.Point(1, 654)
        Me.btnFirst_PrinterLogs.Name = "btnFirst_PrinterLogs"
        Me.btnFirst_PrinterLogs.Size = New System.Drawing.Size(38, 38)
        Me.btnFirst_PrinterLogs.TabIndex = 774
        Me.btnFirst_PrinterLogs.UseVisualStyleBackColor = False
        '
        'btnReprint_4_PrinterLogs
        '
        Me.btnReprint_4_PrinterLogs.BackColor = System.Drawing.Color.Transparent
        Me.btnReprint_4_PrinterLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReprint_4_PrinterLogs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_4_PrinterLogs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_4_PrinterLogs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_4_PrinterLogs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReprint_4_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReprint_4_PrinterLogs.ForeColor = System.Drawing.Color.Transparent
        Me.btnReprint_4_PrinterLogs.Location = New System.Drawing.Point(-1, 515)
        Me.btnReprint_4_PrinterLogs.Name = "btnReprint_4_PrinterLogs"
        Me.btnReprint_4_PrinterLogs.Size = New System.Drawing.Size(200, 36)
        Me.btnReprint_4_PrinterLogs.TabIndex = 764
        Me.btnReprint_4_PrinterLogs.Text = "&Reprint"
        Me.btnReprint_4_PrinterLogs.UseVisualStyleBackColor = False
        '
        'btnNext_PrinterLogs
        '
        Me.btnNext_PrinterLogs.BackColor = System.Drawing.Color.Transparent
        Me.btnNext_PrinterLogs.BackgroundImage = My.Resources.Resources.doNext
        Me.btnNext_PrinterLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNext_PrinterLogs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnNext_PrinterLogs.FlatAppearance.BorderSize = 2
        Me.btnNext_PrinterLogs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnNext_PrinterLogs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnNext_PrinterLogs.ForeColor = System.Drawing.Color.Transparent
        Me.btnNext_PrinterLogs.Location = New System.Drawing.Point(78, 654)
        Me.btnNext_PrinterLogs.Name = "btnNext_PrinterLogs"
        Me.btnNext_PrinterLogs.Size = New System.Drawing.Size(38, 38)
        Me.btnNext_PrinterLogs.TabIndex = 773
        Me.btnNext_PrinterLogs.UseVisualStyleBackColor = False
        '
        'lbl_inv_4_PrinterLogs
        '
        Me.lbl_inv_4_PrinterLogs.AutoSize = True
        Me.lbl_inv_4_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lbl_inv_4_PrinterLogs.ForeColor = System.Drawing.Color.Yellow
        Me.lbl_inv_4_PrinterLogs.Location = New System.Drawing.Point(142, -3)
        Me.lbl_inv_4_PrinterLogs.Name = "lbl_inv_4_PrinterLogs"
        Me.lbl_inv_4_PrinterLogs.Size = New System.Drawing.Size(57, 19)
        Me.lbl_inv_4_PrinterLogs.TabIndex = 5
        Me.lbl_inv_4_PrinterLogs.Text = "#10306"
        '
        'btnPrevious_PrinterLogs
        '
        Me.btnPrevious_PrinterLogs.BackColor = System.Drawing.Color.Transparent
        Me.btnPrevious_PrinterLogs.BackgroundImage = My.Resources.Resources.doBack
        Me.btnPrevious_PrinterLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPrevious_PrinterLogs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnPrevious_PrinterLogs.FlatAppearance.BorderSize = 2
        Me.btnPrevious_PrinterLogs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnPrevious_PrinterLogs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnPrevious_PrinterLogs.ForeColor = System.Drawing.Color.Transparent
        Me.btnPrevious_PrinterLogs.Location = New System.Drawing.Point(40, 654)
        Me.btnPrevious_PrinterLogs.Name = "btnPrevious_PrinterLogs"
        Me.btnPrevious_PrinterLogs.Size = New System.Drawing.Size(38, 38)
        Me.btnPrevious_PrinterLogs.TabIndex = 772
        Me.btnPrevious_PrinterLogs.UseVisualStyleBackColor = False
        '
        'lbl_4_PrinterLogs
        '
        Me.lbl_4_PrinterLogs.AutoSize = True
        Me.lbl_4_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.lbl_4_PrinterLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_4_PrinterLogs.Location = New System.Drawing.Point(3, 11)
        Me.lbl_4_PrinterLogs.Name = "lbl_4_PrinterLogs"
        Me.lbl_4_PrinterLogs.Size = New System.Drawing.Size(167, 140)
        Me.lbl_4_PrinterLogs.TabIndex = 4
        Me.lbl_4_PrinterLogs.Text = "1X CYO WRAP (WHITE)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • LAMB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • DOUBLE MEAT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • SCHNITZEL\r\n" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "*" & _
            "***** DESSERTS ******" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1X CHILLI BEEF (WHITE)"
        '
        'Panel8_PrinterLogs
        '
        Me.Panel8_PrinterLogs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8_PrinterLogs.Controls.Add(Me.Panel9_PrinterLogs)
        Me.Panel8_PrinterLogs.Controls.Add(Me.btnReprint_3_PrinterLogs)
        Me.Panel8_PrinterLogs.Controls.Add(Me.lbl_inv_3_PrinterLogs)
        Me.Panel8_PrinterLogs.Controls.Add(Me.lbl_3_PrinterLogs)
        Me.Panel8_PrinterLogs.Location = New System.Drawing.Point(471, 3)
        Me.Panel8_PrinterLogs.Name = "Panel8_PrinterLogs"
        Me.Panel8_PrinterLogs.Size = New System.Drawing.Size(200, 695)
        Me.Panel8_PrinterLogs.TabIndex = 770
        '
        'Panel9_PrinterLogs
        '
        Me.Panel9_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel9_PrinterLogs.Controls.Add(Me.lbl_printer_id_3_PrinterLogs)
        Me.Panel9_PrinterLogs.Controls.Add(Me.lbl_time_3_PrinterLogs)
        Me.Panel9_PrinterLogs.Controls.Add(Me.lbl_sent_by_3_PrinterLogs)
        Me.Panel9_PrinterLogs.Controls.Add(Me.lbl_printer_3_PrinterLogs)
        Me.Panel9_PrinterLogs.Controls.Add(Me.Label70)
        Me.Panel9_PrinterLogs.Controls.Add(Me.Label82)
        Me.Panel9_PrinterLogs.Controls.Add(Me.Label83)
        Me.Panel9_PrinterLogs.Location = New System.Drawing.Point(-2, 595)
        Me.Panel9_PrinterLogs.Name = "Panel9_PrinterLogs"
        Me.Panel9_PrinterLogs.Size = New System.Drawing.Size(200, 100)
        Me.Panel9_PrinterLogs.TabIndex = 765
        '
        'lbl_printer_id_3_PrinterLogs
        '
        Me.lbl_printer_id_3_PrinterLogs.AutoSize = True
        Me.lbl_printer_id_3_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_id_3_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_printer_id_3_PrinterLogs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_id_3_PrinterLogs.Location = New System.Drawing.Point(138, 82)
        Me.lbl_printer_id_3_PrinterLogs.Name = "lbl_printer_id_3_PrinterLogs"
        Me.lbl_printer_id_3_PrinterLogs.Size = New System.Drawing.Size(62, 17)
        Me.lbl_printer_id_3_PrinterLogs.TabIndex = 13
        Me.lbl_printer_id_3_PrinterLogs.Text = "Printer ID"
        Me.lbl_printer_id_3_PrinterLogs.Visible = False
        '
        'lbl_time_3_PrinterLogs
        '
        Me.lbl_time_3_PrinterLogs.AutoSize = True
        Me.lbl_time_3_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_time_3_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_time_3_PrinterLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_time_3_PrinterLogs.Location = New System.Drawing.Point(116, 66)
        Me.lbl_time_3_PrinterLogs.Name = "lbl_time_3_PrinterLogs"
        Me.lbl_time_3_PrinterLogs.Size = New System.Drawing.Size(62, 17)
        Me.lbl_time_3_PrinterLogs.TabIndex = 10
        Me.lbl_time_3_PrinterLogs.Text = "10:32 PM"
        '
        'lbl_sent_by_3_PrinterLogs
        '
        Me.lbl_sent_by_3_PrinterLogs.AutoSize = True
        Me.lbl_sent_by_3_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_sent_by_3_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_sent_by_3_PrinterLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_sent_by_3_PrinterLogs.Location = New System.Drawing.Point(116, 41)
        Me.lbl_sent_by_3_PrinterLogs.Name = "lbl_sent_by_3_PrinterLogs"
        Me.lbl_sent_by_3_PrinterLogs.Size = New System.Drawing.Size(36, 17)
        Me.lbl_sent_by_3_PrinterLogs.TabIndex = 9
        Me.lbl_sent_by_3_PrinterLogs.Text = "Chris"
        '
        'lbl_printer_3_PrinterLogs
        '
        Me.lbl_printer_3_PrinterLogs.AutoSize = True
        Me.lbl_printer_3_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_3_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_printer_3_PrinterLogs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_3_PrinterLogs.Location = New System.Drawing.Point(116, 16)
        Me.lbl_printer_3_PrinterLogs.Name = "lbl_printer_3_PrinterLogs"
        Me.lbl_printer_3_PrinterLogs.Size = New System.Drawing.Size(50, 17)
        Me.lbl_printer_3_PrinterLogs.TabIndex = 8
        Me.lbl_printer_3_PrinterLogs.Text = "Kitchen"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label70.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label70.ForeColor = System.Drawing.Color.Silver
        Me.Label70.Location = New System.Drawing.Point(15, 66)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(68, 17)
        Me.Label70.TabIndex = 7
        Me.Label70.Text = "Time Sent:"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label82.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label82.ForeColor = System.Drawing.Color.Silver
        Me.Label82.Location = New System.Drawing.Point(15, 41)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(54, 17)
        Me.Label82.TabIndex = 6
        Me.Label82.Text = "Sent by:"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label83.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label83.ForeColor = System.Drawing.Color.Silver
        Me.Label83.Location = New System.Drawing.Point(15, 16)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(88, 17)
        Me.Label83.TabIndex = 5
        Me.Label83.Text = "Printer Name:"
        '
        'btnReprint_3_PrinterLogs
        '
        Me.btnReprint_3_PrinterLogs.BackColor = System.Drawing.Color.Transparent
        Me.btnReprint_3_PrinterLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReprint_3_PrinterLogs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_3_PrinterLogs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_3_PrinterLogs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_3_PrinterLogs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReprint_3_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReprint_3_PrinterLogs.ForeColor = System.Drawing.Color.Transparent
        Me.btnReprint_3_PrinterLogs.Location = New System.Drawing.Point(-1, 559)
        Me.btnReprint_3_PrinterLogs.Name = "btnReprint_3_PrinterLogs"
        Me.btnReprint_3_PrinterLogs.Size = New System.Drawing.Size(200, 36)
        Me.btnReprint_3_PrinterLogs.TabIndex = 764
        Me.btnReprint_3_PrinterLogs.Text = "&Reprint"
        Me.btnReprint_3_PrinterLogs.UseVisualStyleBackColor = False
        '
        'lbl_inv_3_PrinterLogs
        '
        Me.lbl_inv_3_PrinterLogs.AutoSize = True
        Me.lbl_inv_3_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lbl_inv_3_PrinterLogs.ForeColor = System.Drawing.Color.Yellow
        Me.lbl_inv_3_PrinterLogs.Location = New System.Drawing.Point(142, -3)
        Me.lbl_inv_3_PrinterLogs.Name = "lbl_inv_3_PrinterLogs"
        Me.lbl_inv_3_PrinterLogs.Size = New System.Drawing.Size(57, 19)
        Me.lbl_inv_3_PrinterLogs.TabIndex = 5
        Me.lbl_inv_3_PrinterLogs.Text = "#10306"
        '
        'lbl_3_PrinterLogs
        '
        Me.lbl_3_PrinterLogs.AutoSize = True
        Me.lbl_3_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.lbl_3_PrinterLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_3_PrinterLogs.Location = New System.Drawing.Point(3, 11)
        Me.lbl_3_PrinterLogs.Name = "lbl_3_PrinterLogs"
        Me.lbl_3_PrinterLogs.Size = New System.Drawing.Size(167, 140)
        Me.lbl_3_PrinterLogs.TabIndex = 4
        Me.lbl_3_PrinterLogs.Text = "1X CYO WRAP (WHITE)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • LAMB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • DOUBLE MEAT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • SCHNITZEL\r\n" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "*" & _
            "***** DESSERTS ******" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1X CHILLI BEEF (WHITE)"
        '
        'Panel6_PrinterLogs
        '
        Me.Panel6_PrinterLogs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6_PrinterLogs.Controls.Add(Me.Panel7_PrinterLogs)
        Me.Panel6_PrinterLogs.Controls.Add(Me.btnReprint_2_PrinterLogs)
        Me.Panel6_PrinterLogs.Controls.Add(Me.lbl_inv_2_PrinterLogs)
        Me.Panel6_PrinterLogs.Controls.Add(Me.lbl_2_PrinterLogs)
        Me.Panel6_PrinterLogs.Location = New System.Drawing.Point(265, 3)
        Me.Panel6_PrinterLogs.Name = "Panel6_PrinterLogs"
        Me.Panel6_PrinterLogs.Size = New System.Drawing.Size(200, 695)
        Me.Panel6_PrinterLogs.TabIndex = 769
        '
        'Panel7_PrinterLogs
        '
        Me.Panel7_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel7_PrinterLogs.Controls.Add(Me.lbl_printer_id_2_PrinterLogs)
        Me.Panel7_PrinterLogs.Controls.Add(Me.lbl_time_2_PrinterLogs)
        Me.Panel7_PrinterLogs.Controls.Add(Me.lbl_sent_by_2_PrinterLogs)
        Me.Panel7_PrinterLogs.Controls.Add(Me.lbl_printer_2_PrinterLogs)
        Me.Panel7_PrinterLogs.Controls.Add(Me.Label15)
        Me.Panel7_PrinterLogs.Controls.Add(Me.Label67)
        Me.Panel7_PrinterLogs.Controls.Add(Me.Label69)
        Me.Panel7_PrinterLogs.Location = New System.Drawing.Point(-2, 595)
        Me.Panel7_PrinterLogs.Name = "Panel7_PrinterLogs"
        Me.Panel7_PrinterLogs.Size = New System.Drawing.Size(200, 100)
        Me.Panel7_PrinterLogs.TabIndex = 765
        '
        'lbl_printer_id_2_PrinterLogs
        '
        Me.lbl_printer_id_2_PrinterLogs.AutoSize = True
        Me.lbl_printer_id_2_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_id_2_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_printer_id_2_PrinterLogs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_id_2_PrinterLogs.Location = New System.Drawing.Point(138, 82)
        Me.lbl_printer_id_2_PrinterLogs.Name = "lbl_printer_id_2_PrinterLogs"
        Me.lbl_printer_id_2_PrinterLogs.Size = New System.Drawing.Size(62, 17)
        Me.lbl_printer_id_2_PrinterLogs.TabIndex = 12
        Me.lbl_printer_id_2_PrinterLogs.Text = "Printer ID"
        Me.lbl_printer_id_2_PrinterLogs.Visible = False
        '
        'lbl_time_2_PrinterLogs
        '
        Me.lbl_time_2_PrinterLogs.AutoSize = True
        Me.lbl_time_2_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_time_2_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_time_2_PrinterLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_time_2_PrinterLogs.Location = New System.Drawing.Point(116, 66)
        Me.lbl_time_2_PrinterLogs.Name = "lbl_time_2_PrinterLogs"
        Me.lbl_time_2_PrinterLogs.Size = New System.Drawing.Size(62, 17)
        Me.lbl_time_2_PrinterLogs.TabIndex = 10
        Me.lbl_time_2_PrinterLogs.Text = "10:32 PM"
        '
        'lbl_sent_by_2_PrinterLogs
        '
        Me.lbl_sent_by_2_PrinterLogs.AutoSize = True
        Me.lbl_sent_by_2_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_sent_by_2_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_sent_by_2_PrinterLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_sent_by_2_PrinterLogs.Location = New System.Drawing.Point(116, 41)
        Me.lbl_sent_by_2_PrinterLogs.Name = "lbl_sent_by_2_PrinterLogs"
        Me.lbl_sent_by_2_PrinterLogs.Size = New System.Drawing.Size(36, 17)
        Me.lbl_sent_by_2_PrinterLogs.TabIndex = 9
        Me.lbl_sent_by_2_PrinterLogs.Text = "Chris"
        '
        'lbl_printer_2_PrinterLogs
        '
        Me.lbl_printer_2_PrinterLogs.AutoSize = True
        Me.lbl_printer_2_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_2_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_printer_2_PrinterLogs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_2_PrinterLogs.Location = New System.Drawing.Point(116, 16)
        Me.lbl_printer_2_PrinterLogs.Name = "lbl_printer_2_PrinterLogs"
        Me.lbl_printer_2_PrinterLogs.Size = New System.Drawing.Size(27, 17)
        Me.lbl_printer_2_PrinterLogs.TabIndex = 8
        Me.lbl_printer_2_PrinterLogs.Text = "Bar"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label15.ForeColor = System.Drawing.Color.Silver
        Me.Label15.Location = New System.Drawing.Point(15, 66)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(68, 17)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "Time Sent:"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label67.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label67.ForeColor = System.Drawing.Color.Silver
        Me.Label67.Location = New System.Drawing.Point(15, 41)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(54, 17)
        Me.Label67.TabIndex = 6
        Me.Label67.Text = "Sent by:"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label69.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label69.ForeColor = System.Drawing.Color.Silver
        Me.Label69.Location = New System.Drawing.Point(15, 16)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(88, 17)
        Me.Label69.TabIndex = 5
        Me.Label69.Text = "Printer Name:"
        '
        'btnReprint_2_PrinterLogs
        '
        Me.btnReprint_2_PrinterLogs.BackColor = System.Drawing.Color.Transparent
        Me.btnReprint_2_PrinterLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReprint_2_PrinterLogs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_2_PrinterLogs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_2_PrinterLogs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_2_PrinterLogs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReprint_2_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReprint_2_PrinterLogs.ForeColor = System.Drawing.Color.Transparent
        Me.btnReprint_2_PrinterLogs.Location = New System.Drawing.Point(-1, 559)
        Me.btnReprint_2_PrinterLogs.Name = "btnReprint_2_PrinterLogs"
        Me.btnReprint_2_PrinterLogs.Size = New System.Drawing.Size(200, 36)
        Me.btnReprint_2_PrinterLogs.TabIndex = 764
        Me.btnReprint_2_PrinterLogs.Text = "&Reprint"
        Me.btnReprint_2_PrinterLogs.UseVisualStyleBackColor = False
        '
        'lbl_inv_2_PrinterLogs
        '
        Me.lbl_inv_2_PrinterLogs.AutoSize = True
        Me.lbl_inv_2_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lbl_inv_2_PrinterLogs.ForeColor = System.Drawing.Color.Yellow
        Me.lbl_inv_2_PrinterLogs.Location = New System.Drawing.Point(142, -3)
        Me.lbl_inv_2_PrinterLogs.Name = "lbl_inv_2_PrinterLogs"
        Me.lbl_inv_2_PrinterLogs.Size = New System.Drawing.Size(57, 19)
        Me.lbl_inv_2_PrinterLogs.TabIndex = 5
        Me.lbl_inv_2_PrinterLogs.Text = "#10306"
        '
        'lbl_2_PrinterLogs
        '
        Me.lbl_2_PrinterLogs.AutoSize = True
        Me.lbl_2_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.lbl_2_PrinterLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_2_PrinterLogs.Location = New System.Drawing.Point(3, 11)
        Me.lbl_2_PrinterLogs.Name = "lbl_2_PrinterLogs"
        Me.lbl_2_PrinterLogs.Size = New System.Drawing.Size(167, 140)
        Me.lbl_2_PrinterLogs.TabIndex = 4
        Me.lbl_2_PrinterLogs.Text = "1X CYO WRAP (WHITE)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • LAMB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • DOUBLE MEAT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • SCHNITZEL\r\n" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "*" & _
            "***** DESSERTS ******" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1X CHILLI BEEF (WHITE)"
        '
        'btnRefresh_PrinterLogs
        '
        Me.btnRefresh_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnRefresh_PrinterLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnRefresh_PrinterLogs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefresh_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefresh_PrinterLogs.ForeColor = System.Drawing.Color.White
        Me.btnRefresh_PrinterLogs.Location = New System.Drawing.Point(139, 6)
        Me.btnRefresh_PrinterLogs.Name = "btnRefresh_PrinterLogs"
        Me.btnRefresh_PrinterLogs.Size = New System.Drawing.Size(119, 42)
        Me.btnRefresh_PrinterLogs.TabIndex = 768
        Me.btnRefresh_PrinterLogs.Text = "&Refresh"
        Me.btnRefresh_PrinterLogs.UseVisualStyleBackColor = False
        '
        'Panel4_PrinterLogs
        '
        Me.Panel4_PrinterLogs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4_PrinterLogs.Controls.Add(Me.Panel5_PrinterLogs)
        Me.Panel4_PrinterLogs.Controls.Add(Me.btnReprint_1_PrinterLogs)
        Me.Panel4_PrinterLogs.Controls.Add(Me.lbl_inv_1_PrinterLogs)
        Me.Panel4_PrinterLogs.Controls.Add(Me.lbl_1_PrinterLogs)
        Me.Panel4_PrinterLogs.Location = New System.Drawing.Point(59, 52)
        Me.Panel4_PrinterLogs.Name = "Panel4_PrinterLogs"
        Me.Panel4_PrinterLogs.Size = New System.Drawing.Size(200, 645)
        Me.Panel4_PrinterLogs.TabIndex = 767
        '
        'Panel5_PrinterLogs
        '
        Me.Panel5_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel5_PrinterLogs.Controls.Add(Me.lbl_printer_id_1_PrinterLogs)
        Me.Panel5_PrinterLogs.Controls.Add(Me.lbl_time_1_PrinterLogs)
        Me.Panel5_PrinterLogs.Controls.Add(Me.lbl_sent_by_1_PrinterLogs)
        Me.Panel5_PrinterLogs.Controls.Add(Me.lbl_printer_1_PrinterLogs)
        Me.Panel5_PrinterLogs.Controls.Add(Me.Label87)
        Me.Panel5_PrinterLogs.Controls.Add(Me.Label88)
        Me.Panel5_PrinterLogs.Controls.Add(Me.lbl_timer_2)
        Me.Panel5_PrinterLogs.Location = New System.Drawing.Point(-2, 541)
        Me.Panel5_PrinterLogs.Name = "Panel5_PrinterLogs"
        Me.Panel5_PrinterLogs.Size = New System.Drawing.Size(200, 100)
        Me.Panel5_PrinterLogs.TabIndex = 765
        '
        'lbl_printer_id_1_PrinterLogs
        '
        Me.lbl_printer_id_1_PrinterLogs.AutoSize = True
        Me.lbl_printer_id_1_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_id_1_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_printer_id_1_PrinterLogs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_id_1_PrinterLogs.Location = New System.Drawing.Point(138, 82)
        Me.lbl_printer_id_1_PrinterLogs.Name = "lbl_printer_id_1_PrinterLogs"
        Me.lbl_printer_id_1_PrinterLogs.Size = New System.Drawing.Size(62, 17)
        Me.lbl_printer_id_1_PrinterLogs.TabIndex = 11
        Me.lbl_printer_id_1_PrinterLogs.Text = "Printer ID"
        Me.lbl_printer_id_1_PrinterLogs.Visible = False
        '
        'lbl_time_1_PrinterLogs
        '
        Me.lbl_time_1_PrinterLogs.AutoSize = True
        Me.lbl_time_1_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_time_1_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_time_1_PrinterLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_time_1_PrinterLogs.Location = New System.Drawing.Point(116, 66)
        Me.lbl_time_1_PrinterLogs.Name = "lbl_time_1_PrinterLogs"
        Me.lbl_time_1_PrinterLogs.Size = New System.Drawing.Size(62, 17)
        Me.lbl_time_1_PrinterLogs.TabIndex = 10
        Me.lbl_time_1_PrinterLogs.Text = "10:32 PM"
        '
        'lbl_sent_by_1_PrinterLogs
        '
        Me.lbl_sent_by_1_PrinterLogs.AutoSize = True
        Me.lbl_sent_by_1_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_sent_by_1_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_sent_by_1_PrinterLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_sent_by_1_PrinterLogs.Location = New System.Drawing.Point(116, 41)
        Me.lbl_sent_by_1_PrinterLogs.Name = "lbl_sent_by_1_PrinterLogs"
        Me.lbl_sent_by_1_PrinterLogs.Size = New System.Drawing.Size(36, 17)
        Me.lbl_sent_by_1_PrinterLogs.TabIndex = 9
        Me.lbl_sent_by_1_PrinterLogs.Text = "Chris"
        '
        'lbl_printer_1_PrinterLogs
        '
        Me.lbl_printer_1_PrinterLogs.AutoSize = True
        Me.lbl_printer_1_PrinterLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_1_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_printer_1_PrinterLogs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_1_PrinterLogs.Location = New System.Drawing.Point(116, 16)
        Me.lbl_printer_1_PrinterLogs.Name = "lbl_printer_1_PrinterLogs"
        Me.lbl_printer_1_PrinterLogs.Size = New System.Drawing.Size(50, 17)
        Me.lbl_printer_1_PrinterLogs.TabIndex = 8
        Me.lbl_printer_1_PrinterLogs.Text = "Kitchen"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label87.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label87.ForeColor = System.Drawing.Color.Silver
        Me.Label87.Location = New System.Drawing.Point(15, 66)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(68, 17)
        Me.Label87.TabIndex = 7
        Me.Label87.Text = "Time Sent:"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label88.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label88.ForeColor = System.Drawing.Color.Silver
        Me.Label88.Location = New System.Drawing.Point(15, 41)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(54, 17)
        Me.Label88.TabIndex = 6
        Me.Label88.Text = "Sent by:"
        '
        'lbl_timer_2
        '
        Me.lbl_timer_2.AutoSize = True
        Me.lbl_timer_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_timer_2.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_timer_2.ForeColor = System.Drawing.Color.Silver
        Me.lbl_timer_2.Location = New System.Drawing.Point(15, 16)
        Me.lbl_timer_2.Name = "lbl_timer_2"
        Me.lbl_timer_2.Size = New System.Drawing.Size(88, 17)
        Me.lbl_timer_2.TabIndex = 5
        Me.lbl_timer_2.Text = "Printer Name:"
        '
        'btnReprint_1_PrinterLogs
        '
        Me.btnReprint_1_PrinterLogs.BackColor = System.Drawing.Color.Transparent
        Me.btnReprint_1_PrinterLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReprint_1_PrinterLogs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_1_PrinterLogs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_1_PrinterLogs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_1_PrinterLogs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReprint_1_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReprint_1_PrinterLogs.ForeColor = System.Drawing.Color.Transparent
        Me.btnReprint_1_PrinterLogs.Location = New System.Drawing.Point(-1, 505)
        Me.btnReprint_1_PrinterLogs.Name = "btnReprint_1_PrinterLogs"
        Me.btnReprint_1_PrinterLogs.Size = New System.Drawing.Size(200, 36)
        Me.btnReprint_1_PrinterLogs.TabIndex = 764
        Me.btnReprint_1_PrinterLogs.Text = "&Reprint"
        Me.btnReprint_1_PrinterLogs.UseVisualStyleBackColor = False
        '
        'lbl_inv_1_PrinterLogs
        '
        Me.lbl_inv_1_PrinterLogs.AutoSize = True
        Me.lbl_inv_1_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lbl_inv_1_PrinterLogs.ForeColor = System.Drawing.Color.Yellow
        Me.lbl_inv_1_PrinterLogs.Location = New System.Drawing.Point(142, -3)
        Me.lbl_inv_1_PrinterLogs.Name = "lbl_inv_1_PrinterLogs"
        Me.lbl_inv_1_PrinterLogs.Size = New System.Drawing.Size(57, 19)
        Me.lbl_inv_1_PrinterLogs.TabIndex = 5
        Me.lbl_inv_1_PrinterLogs.Text = "#10306"
        '
        'lbl_1_PrinterLogs
        '
        Me.lbl_1_PrinterLogs.AutoSize = True
        Me.lbl_1_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.lbl_1_PrinterLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_1_PrinterLogs.Location = New System.Drawing.Point(3, 11)
        Me.lbl_1_PrinterLogs.Name = "lbl_1_PrinterLogs"
        Me.lbl_1_PrinterLogs.Size = New System.Drawing.Size(167, 140)
        Me.lbl_1_PrinterLogs.TabIndex = 4
        Me.lbl_1_PrinterLogs.Text = "1X CYO WRAP (WHITE)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • LAMB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • DOUBLE MEAT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • SCHNITZEL\r\n" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "*" & _
            "***** DESSERTS ******" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1X CHILLI BEEF (WHITE)"
        '
        'btnClose_PrinterLogs
        '
        Me.btnClose_PrinterLogs.BackColor = System.Drawing.Color.White
        Me.btnClose_PrinterLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnClose_PrinterLogs.FlatAppearance.BorderSize = 0
        Me.btnClose_PrinterLogs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose_PrinterLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose_PrinterLogs.ForeColor = System.Drawing.Color.Black
        Me.btnClose_PrinterLogs.Location = New System.Drawing.Point(6, 6)
        Me.btnClose_PrinterLogs.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnClose_PrinterLogs.Name = "btnClose_PrinterLogs"
        Me.btnClose_PrinterLogs.Size = New System.Drawing.Size(127, 42)
        Me.btnClose_PrinterLogs.TabIndex = 766
        Me.btnClose_PrinterLogs.Text = "&Close"
        Me.btnClose_PrinterLogs.UseVisualStyleBackColor = False
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.TextBox3.Location = New System.Drawing.Point(3000, 22)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(348, 152)
        Me.TextBox3.TabIndex = 958
        '
        'xPanel_BarcodeSearch
        '
        Me.xPanel_BarcodeSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_BarcodeSearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_BarcodeSearch.Controls.Add(Me.inner_BarcodeSearch)
        Me.xPanel_BarcodeSearch.Controls.Add(Me.TextBox5)
        Me.xPanel_BarcodeSearch.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.xPanel_BarcodeSearch.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_BarcodeSearch.Name = "xPanel_BarcodeSearch"
        Me.xPanel_BarcodeSearch.Size = New System.Drawing.Size(858, 630)
        Me.xPanel_BarcodeSearch.TabIndex = 901
        '
        'inner_BarcodeSearch
        '
        Me.inner_BarcodeSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_BarcodeSearch.Controls.Add(Me.cboProduct_BarcodeSearch)
        Me.inner_BarcodeSearch.Controls.Add(Me.Panel11)
        Me.inner_BarcodeSearch.Controls.Add(Me.Label103)
        Me.inner_BarcodeSearch.Controls.Add(Me.btnCancel_BarcodeSearch)
        Me.inner_BarcodeSearch.Controls.Add(Me.dg_BarcodeSearch)
        Me.inner_BarcodeSearch.Controls.Add(Me.Label104)
        Me.inner_BarcodeSearch.Controls.Add(Me.btnSkip_BarcodeSearch)
        Me.inner_BarcodeSearch.Location = New System.Drawing.Point(14, 0)
        Me.inner_BarcodeSearch.Name = "inner_BarcodeSearch"
        Me.inner_BarcodeSearch.Size = New System.Drawing.Size(830, 630)
        Me.inner_BarcodeSearch.TabIndex = 967
        '
        'cboProduct_BarcodeSearch
        '
        Me.cboProduct_BarcodeSearch.AutoSize = True
        Me.cboProduct_BarcodeSearch.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.cboProduct_BarcodeSearch.ForeColor = System.Drawing.Color.White
        Me.cboProduct_BarcodeSearch.Location = New System.Drawing.Point(527, 3)
        Me.cboProduct_BarcodeSearch.Name = "cboProduct_BarcodeSearch"
        Me.cboProduct_BarcodeSearch.Size = New System.Drawing.Size(97, 42)
        Me.cboProduct_BarcodeSearch.TabIndex = 865
        Me.cboProduct_BarcodeSearch.Text = "Search by" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Description"
        Me.cboProduct_BarcodeSearch.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel11.Controls.Add(Me.Label102)
        Me.Panel11.Controls.Add(Me.t_barcode_BarcodeSearch)
        Me.Panel11.Location = New System.Drawing.Point(247, -1)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(274, 57)
        Me.Panel11.TabIndex = 864
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Label102.ForeColor = System.Drawing.Color.Gray
        Me.Label102.Location = New System.Drawing.Point(60, 37)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(151, 19)
        Me.Label102.TabIndex = 6
        Me.Label102.Text = "scan your barcode now"
        '
        't_barcode_BarcodeSearch
        '
        Me.t_barcode_BarcodeSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_barcode_BarcodeSearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_barcode_BarcodeSearch.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.t_barcode_BarcodeSearch.ForeColor = System.Drawing.Color.White
        Me.t_barcode_BarcodeSearch.Location = New System.Drawing.Point(27, 7)
        Me.t_barcode_BarcodeSearch.Name = "t_barcode_BarcodeSearch"
        Me.t_barcode_BarcodeSearch.Size = New System.Drawing.Size(221, 30)
        Me.t_barcode_BarcodeSearch.TabIndex = 3
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Label103.ForeColor = System.Drawing.Color.White
        Me.Label103.Location = New System.Drawing.Point(130, 98)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(71, 19)
        Me.Label103.TabIndex = 861
        Me.Label103.Text = "BARCODE"
        '
        'btnCancel_BarcodeSearch
        '
        Me.btnCancel_BarcodeSearch.BackColor = System.Drawing.Color.White
        Me.btnCancel_BarcodeSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancel_BarcodeSearch.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCancel_BarcodeSearch.FlatAppearance.BorderSize = 2
        Me.btnCancel_BarcodeSearch.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCancel_BarcodeSearch.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCancel_BarcodeSearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCancel_BarcodeSearch.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel_BarcodeSearch.ForeColor = System.Drawing.Color.Black
    End Sub

End Class
