Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        Me.btnFirst_OnlineLogs.Name = "btnFirst_OnlineLogs"
        Me.btnFirst_OnlineLogs.Size = New System.Drawing.Size(38, 38)
        Me.btnFirst_OnlineLogs.TabIndex = 774
        Me.btnFirst_OnlineLogs.UseVisualStyleBackColor = False
        '
        'btnNext_OnlineLogs
        '
        Me.btnNext_OnlineLogs.BackColor = System.Drawing.Color.Transparent
        Me.btnNext_OnlineLogs.BackgroundImage = My.Resources.Resources.doNext
        Me.btnNext_OnlineLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNext_OnlineLogs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnNext_OnlineLogs.FlatAppearance.BorderSize = 2
        Me.btnNext_OnlineLogs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnNext_OnlineLogs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnNext_OnlineLogs.ForeColor = System.Drawing.Color.Transparent
        Me.btnNext_OnlineLogs.Location = New System.Drawing.Point(701, 587)
        Me.btnNext_OnlineLogs.Name = "btnNext_OnlineLogs"
        Me.btnNext_OnlineLogs.Size = New System.Drawing.Size(38, 38)
        Me.btnNext_OnlineLogs.TabIndex = 773
        Me.btnNext_OnlineLogs.UseVisualStyleBackColor = False
        '
        'btnPrevious_OnlineLogs
        '
        Me.btnPrevious_OnlineLogs.BackColor = System.Drawing.Color.Transparent
        Me.btnPrevious_OnlineLogs.BackgroundImage = My.Resources.Resources.doBack
        Me.btnPrevious_OnlineLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPrevious_OnlineLogs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnPrevious_OnlineLogs.FlatAppearance.BorderSize = 2
        Me.btnPrevious_OnlineLogs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnPrevious_OnlineLogs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnPrevious_OnlineLogs.ForeColor = System.Drawing.Color.Transparent
        Me.btnPrevious_OnlineLogs.Location = New System.Drawing.Point(663, 587)
        Me.btnPrevious_OnlineLogs.Name = "btnPrevious_OnlineLogs"
        Me.btnPrevious_OnlineLogs.Size = New System.Drawing.Size(38, 38)
        Me.btnPrevious_OnlineLogs.TabIndex = 772
        Me.btnPrevious_OnlineLogs.UseVisualStyleBackColor = False
        '
        'Panel10_OnlineLogs
        '
        Me.Panel10_OnlineLogs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10_OnlineLogs.Controls.Add(Me.btnPrintOrder_4_OnlineLogs)
        Me.Panel10_OnlineLogs.Controls.Add(Me.btnPrint_4_OnlineLogs)
        Me.Panel10_OnlineLogs.Controls.Add(Me.Panel11_OnlineLogs)
        Me.Panel10_OnlineLogs.Controls.Add(Me.btnReprint_4_OnlineLogs)
        Me.Panel10_OnlineLogs.Controls.Add(Me.lbl_inv_4_OnlineLogs)
        Me.Panel10_OnlineLogs.Controls.Add(Me.lbl_4_OnlineLogs)
        Me.Panel10_OnlineLogs.Location = New System.Drawing.Point(624, 6)
        Me.Panel10_OnlineLogs.Name = "Panel10_OnlineLogs"
        Me.Panel10_OnlineLogs.Size = New System.Drawing.Size(200, 576)
        Me.Panel10_OnlineLogs.TabIndex = 771
        '
        'btnPrintOrder_4_OnlineLogs
        '
        Me.btnPrintOrder_4_OnlineLogs.BackColor = System.Drawing.Color.Transparent
        Me.btnPrintOrder_4_OnlineLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPrintOrder_4_OnlineLogs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrintOrder_4_OnlineLogs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrintOrder_4_OnlineLogs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrintOrder_4_OnlineLogs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintOrder_4_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintOrder_4_OnlineLogs.ForeColor = System.Drawing.Color.Transparent
        Me.btnPrintOrder_4_OnlineLogs.Location = New System.Drawing.Point(-2, 439)
        Me.btnPrintOrder_4_OnlineLogs.Name = "btnPrintOrder_4_OnlineLogs"
        Me.btnPrintOrder_4_OnlineLogs.Size = New System.Drawing.Size(58, 36)
        Me.btnPrintOrder_4_OnlineLogs.TabIndex = 768
        Me.btnPrintOrder_4_OnlineLogs.Text = "Invoice"
        Me.btnPrintOrder_4_OnlineLogs.UseVisualStyleBackColor = False
        '
        'btnPrint_4_OnlineLogs
        '
        Me.btnPrint_4_OnlineLogs.BackColor = System.Drawing.Color.Transparent
        Me.btnPrint_4_OnlineLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPrint_4_OnlineLogs.Enabled = False
        Me.btnPrint_4_OnlineLogs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrint_4_OnlineLogs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrint_4_OnlineLogs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrint_4_OnlineLogs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint_4_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint_4_OnlineLogs.ForeColor = System.Drawing.Color.Transparent
        Me.btnPrint_4_OnlineLogs.Location = New System.Drawing.Point(141, 439)
        Me.btnPrint_4_OnlineLogs.Name = "btnPrint_4_OnlineLogs"
        Me.btnPrint_4_OnlineLogs.Size = New System.Drawing.Size(58, 36)
        Me.btnPrint_4_OnlineLogs.TabIndex = 767
        Me.btnPrint_4_OnlineLogs.Text = "SMS"
        Me.btnPrint_4_OnlineLogs.UseVisualStyleBackColor = False
        '
        'Panel11_OnlineLogs
        '
        Me.Panel11_OnlineLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel11_OnlineLogs.Controls.Add(Me.lbl_printer_id_4_OnlineLogs)
        Me.Panel11_OnlineLogs.Controls.Add(Me.lbl_time_4_OnlineLogs)
        Me.Panel11_OnlineLogs.Controls.Add(Me.lbl_sent_by_4_OnlineLogs)
        Me.Panel11_OnlineLogs.Controls.Add(Me.lbl_printer_4_OnlineLogs)
        Me.Panel11_OnlineLogs.Controls.Add(Me.Label140)
        Me.Panel11_OnlineLogs.Controls.Add(Me.Label141)
        Me.Panel11_OnlineLogs.Controls.Add(Me.Label142)
        Me.Panel11_OnlineLogs.Location = New System.Drawing.Point(-2, 475)
        Me.Panel11_OnlineLogs.Name = "Panel11_OnlineLogs"
        Me.Panel11_OnlineLogs.Size = New System.Drawing.Size(200, 100)
        Me.Panel11_OnlineLogs.TabIndex = 765
        '
        'lbl_printer_id_4_OnlineLogs
        '
        Me.lbl_printer_id_4_OnlineLogs.AutoSize = True
        Me.lbl_printer_id_4_OnlineLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_id_4_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_printer_id_4_OnlineLogs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_id_4_OnlineLogs.Location = New System.Drawing.Point(138, 82)
        Me.lbl_printer_id_4_OnlineLogs.Name = "lbl_printer_id_4_OnlineLogs"
        Me.lbl_printer_id_4_OnlineLogs.Size = New System.Drawing.Size(62, 17)
        Me.lbl_printer_id_4_OnlineLogs.TabIndex = 13
        Me.lbl_printer_id_4_OnlineLogs.Text = "Printer ID"
        Me.lbl_printer_id_4_OnlineLogs.Visible = False
        '
        'lbl_time_4_OnlineLogs
        '
        Me.lbl_time_4_OnlineLogs.AutoSize = True
        Me.lbl_time_4_OnlineLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_time_4_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_time_4_OnlineLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_time_4_OnlineLogs.Location = New System.Drawing.Point(106, 66)
        Me.lbl_time_4_OnlineLogs.Name = "lbl_time_4_OnlineLogs"
        Me.lbl_time_4_OnlineLogs.Size = New System.Drawing.Size(62, 17)
        Me.lbl_time_4_OnlineLogs.TabIndex = 10
        Me.lbl_time_4_OnlineLogs.Text = "10:32 PM"
        '
        'lbl_sent_by_4_OnlineLogs
        '
        Me.lbl_sent_by_4_OnlineLogs.AutoSize = True
        Me.lbl_sent_by_4_OnlineLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_sent_by_4_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_sent_by_4_OnlineLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_sent_by_4_OnlineLogs.Location = New System.Drawing.Point(106, 41)
        Me.lbl_sent_by_4_OnlineLogs.Name = "lbl_sent_by_4_OnlineLogs"
        Me.lbl_sent_by_4_OnlineLogs.Size = New System.Drawing.Size(36, 17)
        Me.lbl_sent_by_4_OnlineLogs.TabIndex = 9
        Me.lbl_sent_by_4_OnlineLogs.Text = "Chris"
        '
        'lbl_printer_4_OnlineLogs
        '
        Me.lbl_printer_4_OnlineLogs.AutoSize = True
        Me.lbl_printer_4_OnlineLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_4_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_printer_4_OnlineLogs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_4_OnlineLogs.Location = New System.Drawing.Point(106, 16)
        Me.lbl_printer_4_OnlineLogs.Name = "lbl_printer_4_OnlineLogs"
        Me.lbl_printer_4_OnlineLogs.Size = New System.Drawing.Size(50, 17)
        Me.lbl_printer_4_OnlineLogs.TabIndex = 8
        Me.lbl_printer_4_OnlineLogs.Text = "Kitchen"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label140.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label140.ForeColor = System.Drawing.Color.Silver
        Me.Label140.Location = New System.Drawing.Point(15, 66)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(68, 17)
        Me.Label140.TabIndex = 7
        Me.Label140.Text = "Time Sent:"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label141.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label141.ForeColor = System.Drawing.Color.Silver
        Me.Label141.Location = New System.Drawing.Point(15, 41)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(54, 17)
        Me.Label141.TabIndex = 6
        Me.Label141.Text = "Sent by:"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label142.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label142.ForeColor = System.Drawing.Color.Silver
        Me.Label142.Location = New System.Drawing.Point(15, 16)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(88, 17)
        Me.Label142.TabIndex = 5
        Me.Label142.Text = "Printer Name:"
        '
        'btnReprint_4_OnlineLogs
        '
        Me.btnReprint_4_OnlineLogs.BackColor = System.Drawing.Color.Transparent
        Me.btnReprint_4_OnlineLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReprint_4_OnlineLogs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_4_OnlineLogs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_4_OnlineLogs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_4_OnlineLogs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReprint_4_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReprint_4_OnlineLogs.ForeColor = System.Drawing.Color.Transparent
        Me.btnReprint_4_OnlineLogs.Location = New System.Drawing.Point(55, 439)
        Me.btnReprint_4_OnlineLogs.Name = "btnReprint_4_OnlineLogs"
        Me.btnReprint_4_OnlineLogs.Size = New System.Drawing.Size(87, 36)
        Me.btnReprint_4_OnlineLogs.TabIndex = 764
        Me.btnReprint_4_OnlineLogs.Text = "&Reprint"
        Me.btnReprint_4_OnlineLogs.UseVisualStyleBackColor = False
        '
        'lbl_inv_4_OnlineLogs
        '
        Me.lbl_inv_4_OnlineLogs.AutoSize = True
        Me.lbl_inv_4_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lbl_inv_4_OnlineLogs.ForeColor = System.Drawing.Color.Yellow
        Me.lbl_inv_4_OnlineLogs.Location = New System.Drawing.Point(68, -1)
        Me.lbl_inv_4_OnlineLogs.Name = "lbl_inv_4_OnlineLogs"
        Me.lbl_inv_4_OnlineLogs.Size = New System.Drawing.Size(57, 19)
        Me.lbl_inv_4_OnlineLogs.TabIndex = 5
        Me.lbl_inv_4_OnlineLogs.Text = "#10306"
        '
        'lbl_4_OnlineLogs
        '
        Me.lbl_4_OnlineLogs.AutoSize = True
        Me.lbl_4_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lbl_4_OnlineLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_4_OnlineLogs.Location = New System.Drawing.Point(-1, 18)
        Me.lbl_4_OnlineLogs.Name = "lbl_4_OnlineLogs"
        Me.lbl_4_OnlineLogs.Size = New System.Drawing.Size(143, 119)
        Me.lbl_4_OnlineLogs.TabIndex = 4
        Me.lbl_4_OnlineLogs.Text = "1X CYO WRAP (WHITE)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • LAMB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • " & _
            "DOUBLE MEAT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • SCHNITZEL\r\n" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "****** DESSERTS ******" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1X CHILLI BEEF (WH" & _
            "ITE)"
        '
        'Panel8_OnlineLogs
        '
        Me.Panel8_OnlineLogs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8_OnlineLogs.Controls.Add(Me.btnPrintOrder_3_OnlineLogs)
        Me.Panel8_OnlineLogs.Controls.Add(Me.btnPrint_3_OnlineLogs)
        Me.Panel8_OnlineLogs.Controls.Add(Me.Panel9_OnlineLogs)
        Me.Panel8_OnlineLogs.Controls.Add(Me.btnReprint_3_OnlineLogs)
        Me.Panel8_OnlineLogs.Controls.Add(Me.lbl_inv_3_OnlineLogs)
        Me.Panel8_OnlineLogs.Controls.Add(Me.lbl_3_OnlineLogs)
        Me.Panel8_OnlineLogs.Location = New System.Drawing.Point(418, 6)
        Me.Panel8_OnlineLogs.Name = "Panel8_OnlineLogs"
        Me.Panel8_OnlineLogs.Size = New System.Drawing.Size(200, 617)
        Me.Panel8_OnlineLogs.TabIndex = 770
        '
        'btnPrintOrder_3_OnlineLogs
        '
        Me.btnPrintOrder_3_OnlineLogs.BackColor = System.Drawing.Color.Transparent
        Me.btnPrintOrder_3_OnlineLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPrintOrder_3_OnlineLogs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrintOrder_3_OnlineLogs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrintOrder_3_OnlineLogs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrintOrder_3_OnlineLogs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintOrder_3_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintOrder_3_OnlineLogs.ForeColor = System.Drawing.Color.Transparent
        Me.btnPrintOrder_3_OnlineLogs.Location = New System.Drawing.Point(-2, 479)
        Me.btnPrintOrder_3_OnlineLogs.Name = "btnPrintOrder_3_OnlineLogs"
        Me.btnPrintOrder_3_OnlineLogs.Size = New System.Drawing.Size(58, 36)
        Me.btnPrintOrder_3_OnlineLogs.TabIndex = 768
        Me.btnPrintOrder_3_OnlineLogs.Text = "Invoice"
        Me.btnPrintOrder_3_OnlineLogs.UseVisualStyleBackColor = False
        '
        'btnPrint_3_OnlineLogs
        '
        Me.btnPrint_3_OnlineLogs.BackColor = System.Drawing.Color.Transparent
        Me.btnPrint_3_OnlineLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPrint_3_OnlineLogs.Enabled = False
        Me.btnPrint_3_OnlineLogs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrint_3_OnlineLogs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrint_3_OnlineLogs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrint_3_OnlineLogs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint_3_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint_3_OnlineLogs.ForeColor = System.Drawing.Color.Transparent
        Me.btnPrint_3_OnlineLogs.Location = New System.Drawing.Point(141, 479)
        Me.btnPrint_3_OnlineLogs.Name = "btnPrint_3_OnlineLogs"
        Me.btnPrint_3_OnlineLogs.Size = New System.Drawing.Size(58, 36)
        Me.btnPrint_3_OnlineLogs.TabIndex = 767
        Me.btnPrint_3_OnlineLogs.Text = "SMS"
        Me.btnPrint_3_OnlineLogs.UseVisualStyleBackColor = False
        '
        'Panel9_OnlineLogs
        '
        Me.Panel9_OnlineLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel9_OnlineLogs.Controls.Add(Me.lbl_printer_id_3_OnlineLogs)
        Me.Panel9_OnlineLogs.Controls.Add(Me.lbl_time_3_OnlineLogs)
        Me.Panel9_OnlineLogs.Controls.Add(Me.lbl_sent_by_3_OnlineLogs)
        Me.Panel9_OnlineLogs.Controls.Add(Me.lbl_printer_3_OnlineLogs)
        Me.Panel9_OnlineLogs.Controls.Add(Me.Label143)
        Me.Panel9_OnlineLogs.Controls.Add(Me.Label144)
        Me.Panel9_OnlineLogs.Controls.Add(Me.Label145)
        Me.Panel9_OnlineLogs.Location = New System.Drawing.Point(-2, 515)
        Me.Panel9_OnlineLogs.Name = "Panel9_OnlineLogs"
        Me.Panel9_OnlineLogs.Size = New System.Drawing.Size(200, 100)
        Me.Panel9_OnlineLogs.TabIndex = 765
        '
        'lbl_printer_id_3_OnlineLogs
        '
        Me.lbl_printer_id_3_OnlineLogs.AutoSize = True
        Me.lbl_printer_id_3_OnlineLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_id_3_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_printer_id_3_OnlineLogs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_id_3_OnlineLogs.Location = New System.Drawing.Point(138, 82)
        Me.lbl_printer_id_3_OnlineLogs.Name = "lbl_printer_id_3_OnlineLogs"
        Me.lbl_printer_id_3_OnlineLogs.Size = New System.Drawing.Size(62, 17)
        Me.lbl_printer_id_3_OnlineLogs.TabIndex = 13
        Me.lbl_printer_id_3_OnlineLogs.Text = "Printer ID"
        Me.lbl_printer_id_3_OnlineLogs.Visible = False
        '
        'lbl_time_3_OnlineLogs
        '
        Me.lbl_time_3_OnlineLogs.AutoSize = True
        Me.lbl_time_3_OnlineLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_time_3_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_time_3_OnlineLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_time_3_OnlineLogs.Location = New System.Drawing.Point(106, 66)
        Me.lbl_time_3_OnlineLogs.Name = "lbl_time_3_OnlineLogs"
        Me.lbl_time_3_OnlineLogs.Size = New System.Drawing.Size(62, 17)
        Me.lbl_time_3_OnlineLogs.TabIndex = 10
        Me.lbl_time_3_OnlineLogs.Text = "10:32 PM"
        '
        'lbl_sent_by_3_OnlineLogs
        '
        Me.lbl_sent_by_3_OnlineLogs.AutoSize = True
        Me.lbl_sent_by_3_OnlineLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_sent_by_3_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_sent_by_3_OnlineLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_sent_by_3_OnlineLogs.Location = New System.Drawing.Point(106, 41)
        Me.lbl_sent_by_3_OnlineLogs.Name = "lbl_sent_by_3_OnlineLogs"
        Me.lbl_sent_by_3_OnlineLogs.Size = New System.Drawing.Size(36, 17)
        Me.lbl_sent_by_3_OnlineLogs.TabIndex = 9
        Me.lbl_sent_by_3_OnlineLogs.Text = "Chris"
        '
        'lbl_printer_3_OnlineLogs
        '
        Me.lbl_printer_3_OnlineLogs.AutoSize = True
        Me.lbl_printer_3_OnlineLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_3_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_printer_3_OnlineLogs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_3_OnlineLogs.Location = New System.Drawing.Point(106, 16)
        Me.lbl_printer_3_OnlineLogs.Name = "lbl_printer_3_OnlineLogs"
        Me.lbl_printer_3_OnlineLogs.Size = New System.Drawing.Size(50, 17)
        Me.lbl_printer_3_OnlineLogs.TabIndex = 8
        Me.lbl_printer_3_OnlineLogs.Text = "Kitchen"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label143.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label143.ForeColor = System.Drawing.Color.Silver
        Me.Label143.Location = New System.Drawing.Point(15, 66)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(68, 17)
        Me.Label143.TabIndex = 7
        Me.Label143.Text = "Time Sent:"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label144.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label144.ForeColor = System.Drawing.Color.Silver
        Me.Label144.Location = New System.Drawing.Point(15, 41)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(54, 17)
        Me.Label144.TabIndex = 6
        Me.Label144.Text = "Sent by:"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label145.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label145.ForeColor = System.Drawing.Color.Silver
        Me.Label145.Location = New System.Drawing.Point(15, 16)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(88, 17)
        Me.Label145.TabIndex = 5
        Me.Label145.Text = "Printer Name:"
        '
        'btnReprint_3_OnlineLogs
        '
        Me.btnReprint_3_OnlineLogs.BackColor = System.Drawing.Color.Transparent
        Me.btnReprint_3_OnlineLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReprint_3_OnlineLogs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_3_OnlineLogs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_3_OnlineLogs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_3_OnlineLogs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReprint_3_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReprint_3_OnlineLogs.ForeColor = System.Drawing.Color.Transparent
        Me.btnReprint_3_OnlineLogs.Location = New System.Drawing.Point(55, 479)
        Me.btnReprint_3_OnlineLogs.Name = "btnReprint_3_OnlineLogs"
        Me.btnReprint_3_OnlineLogs.Size = New System.Drawing.Size(87, 36)
        Me.btnReprint_3_OnlineLogs.TabIndex = 764
        Me.btnReprint_3_OnlineLogs.Text = "&Reprint"
        Me.btnReprint_3_OnlineLogs.UseVisualStyleBackColor = False
        '
        'lbl_inv_3_OnlineLogs
        '
        Me.lbl_inv_3_OnlineLogs.AutoSize = True
        Me.lbl_inv_3_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lbl_inv_3_OnlineLogs.ForeColor = System.Drawing.Color.Yellow
        Me.lbl_inv_3_OnlineLogs.Location = New System.Drawing.Point(68, -1)
        Me.lbl_inv_3_OnlineLogs.Name = "lbl_inv_3_OnlineLogs"
        Me.lbl_inv_3_OnlineLogs.Size = New System.Drawing.Size(57, 19)
        Me.lbl_inv_3_OnlineLogs.TabIndex = 5
        Me.lbl_inv_3_OnlineLogs.Text = "#10306"
        '
        'lbl_3_OnlineLogs
        '
        Me.lbl_3_OnlineLogs.AutoSize = True
        Me.lbl_3_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lbl_3_OnlineLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_3_OnlineLogs.Location = New System.Drawing.Point(-1, 18)
        Me.lbl_3_OnlineLogs.Name = "lbl_3_OnlineLogs"
        Me.lbl_3_OnlineLogs.Size = New System.Drawing.Size(143, 119)
        Me.lbl_3_OnlineLogs.TabIndex = 4
        Me.lbl_3_OnlineLogs.Text = "1X CYO WRAP (WHITE)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • LAMB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • " & _
            "DOUBLE MEAT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • SCHNITZEL\r\n" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "****** DESSERTS ******" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1X CHILLI BEEF (WH" & _
            "ITE)"
        '
        'Panel6_OnlineLogs
        '
        Me.Panel6_OnlineLogs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6_OnlineLogs.Controls.Add(Me.btnPrintOrder_2_OnlineLogs)
        Me.Panel6_OnlineLogs.Controls.Add(Me.btnPrint_2_OnlineLogs)
        Me.Panel6_OnlineLogs.Controls.Add(Me.Panel7_OnlineLogs)
        Me.Panel6_OnlineLogs.Controls.Add(Me.btnReprint_2_OnlineLogs)
        Me.Panel6_OnlineLogs.Controls.Add(Me.lbl_inv_2_OnlineLogs)
        Me.Panel6_OnlineLogs.Controls.Add(Me.lbl_2_OnlineLogs)
        Me.Panel6_OnlineLogs.Location = New System.Drawing.Point(212, 6)
        Me.Panel6_OnlineLogs.Name = "Panel6_OnlineLogs"
        Me.Panel6_OnlineLogs.Size = New System.Drawing.Size(200, 617)
        Me.Panel6_OnlineLogs.TabIndex = 769
        '
        'btnPrintOrder_2_OnlineLogs
        '
        Me.btnPrintOrder_2_OnlineLogs.BackColor = System.Drawing.Color.Transparent
        Me.btnPrintOrder_2_OnlineLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPrintOrder_2_OnlineLogs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrintOrder_2_OnlineLogs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrintOrder_2_OnlineLogs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrintOrder_2_OnlineLogs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintOrder_2_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintOrder_2_OnlineLogs.ForeColor = System.Drawing.Color.Transparent
        Me.btnPrintOrder_2_OnlineLogs.Location = New System.Drawing.Point(-2, 479)
        Me.btnPrintOrder_2_OnlineLogs.Name = "btnPrintOrder_2_OnlineLogs"
        Me.btnPrintOrder_2_OnlineLogs.Size = New System.Drawing.Size(58, 36)
        Me.btnPrintOrder_2_OnlineLogs.TabIndex = 768
        Me.btnPrintOrder_2_OnlineLogs.Text = "Invoice"
        Me.btnPrintOrder_2_OnlineLogs.UseVisualStyleBackColor = False
        '
        'btnPrint_2_OnlineLogs
        '
        Me.btnPrint_2_OnlineLogs.BackColor = System.Drawing.Color.Transparent
        Me.btnPrint_2_OnlineLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPrint_2_OnlineLogs.Enabled = False
        Me.btnPrint_2_OnlineLogs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrint_2_OnlineLogs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrint_2_OnlineLogs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrint_2_OnlineLogs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint_2_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint_2_OnlineLogs.ForeColor = System.Drawing.Color.Transparent
        Me.btnPrint_2_OnlineLogs.Location = New System.Drawing.Point(141, 479)
        Me.btnPrint_2_OnlineLogs.Name = "btnPrint_2_OnlineLogs"
        Me.btnPrint_2_OnlineLogs.Size = New System.Drawing.Size(58, 36)
        Me.btnPrint_2_OnlineLogs.TabIndex = 767
        Me.btnPrint_2_OnlineLogs.Text = "SMS"
        Me.btnPrint_2_OnlineLogs.UseVisualStyleBackColor = False
        '
        'Panel7_OnlineLogs
        '
        Me.Panel7_OnlineLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel7_OnlineLogs.Controls.Add(Me.lbl_printer_id_2_OnlineLogs)
        Me.Panel7_OnlineLogs.Controls.Add(Me.lbl_time_2_OnlineLogs)
        Me.Panel7_OnlineLogs.Controls.Add(Me.lbl_sent_by_2_OnlineLogs)
        Me.Panel7_OnlineLogs.Controls.Add(Me.lbl_printer_2_OnlineLogs)
        Me.Panel7_OnlineLogs.Controls.Add(Me.Label147)
        Me.Panel7_OnlineLogs.Controls.Add(Me.Label148)
        Me.Panel7_OnlineLogs.Controls.Add(Me.Label149)
        Me.Panel7_OnlineLogs.Location = New System.Drawing.Point(-2, 515)
        Me.Panel7_OnlineLogs.Name = "Panel7_OnlineLogs"
        Me.Panel7_OnlineLogs.Size = New System.Drawing.Size(200, 100)
        Me.Panel7_OnlineLogs.TabIndex = 765
        '
        'lbl_printer_id_2_OnlineLogs
        '
        Me.lbl_printer_id_2_OnlineLogs.AutoSize = True
        Me.lbl_printer_id_2_OnlineLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_id_2_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_printer_id_2_OnlineLogs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_id_2_OnlineLogs.Location = New System.Drawing.Point(138, 82)
        Me.lbl_printer_id_2_OnlineLogs.Name = "lbl_printer_id_2_OnlineLogs"
        Me.lbl_printer_id_2_OnlineLogs.Size = New System.Drawing.Size(62, 17)
        Me.lbl_printer_id_2_OnlineLogs.TabIndex = 12
        Me.lbl_printer_id_2_OnlineLogs.Text = "Printer ID"
        Me.lbl_printer_id_2_OnlineLogs.Visible = False
        '
        'lbl_time_2_OnlineLogs
        '
        Me.lbl_time_2_OnlineLogs.AutoSize = True
        Me.lbl_time_2_OnlineLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_time_2_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_time_2_OnlineLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_time_2_OnlineLogs.Location = New System.Drawing.Point(106, 66)
        Me.lbl_time_2_OnlineLogs.Name = "lbl_time_2_OnlineLogs"
        Me.lbl_time_2_OnlineLogs.Size = New System.Drawing.Size(62, 17)
        Me.lbl_time_2_OnlineLogs.TabIndex = 10
        Me.lbl_time_2_OnlineLogs.Text = "10:32 PM"
        '
        'lbl_sent_by_2_OnlineLogs
        '
        Me.lbl_sent_by_2_OnlineLogs.AutoSize = True
        Me.lbl_sent_by_2_OnlineLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_sent_by_2_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_sent_by_2_OnlineLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_sent_by_2_OnlineLogs.Location = New System.Drawing.Point(106, 41)
        Me.lbl_sent_by_2_OnlineLogs.Name = "lbl_sent_by_2_OnlineLogs"
        Me.lbl_sent_by_2_OnlineLogs.Size = New System.Drawing.Size(36, 17)
        Me.lbl_sent_by_2_OnlineLogs.TabIndex = 9
        Me.lbl_sent_by_2_OnlineLogs.Text = "Chris"
        '
        'lbl_printer_2_OnlineLogs
        '
        Me.lbl_printer_2_OnlineLogs.AutoSize = True
        Me.lbl_printer_2_OnlineLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_2_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_printer_2_OnlineLogs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_2_OnlineLogs.Location = New System.Drawing.Point(106, 16)
        Me.lbl_printer_2_OnlineLogs.Name = "lbl_printer_2_OnlineLogs"
        Me.lbl_printer_2_OnlineLogs.Size = New System.Drawing.Size(27, 17)
        Me.lbl_printer_2_OnlineLogs.TabIndex = 8
        Me.lbl_printer_2_OnlineLogs.Text = "Bar"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label147.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label147.ForeColor = System.Drawing.Color.Silver
        Me.Label147.Location = New System.Drawing.Point(15, 66)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(68, 17)
        Me.Label147.TabIndex = 7
        Me.Label147.Text = "Time Sent:"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label148.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label148.ForeColor = System.Drawing.Color.Silver
        Me.Label148.Location = New System.Drawing.Point(15, 41)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(54, 17)
        Me.Label148.TabIndex = 6
        Me.Label148.Text = "Sent by:"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label149.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label149.ForeColor = System.Drawing.Color.Silver
        Me.Label149.Location = New System.Drawing.Point(15, 16)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(88, 17)
        Me.Label149.TabIndex = 5
        Me.Label149.Text = "Printer Name:"
        '
        'btnReprint_2_OnlineLogs
        '
        Me.btnReprint_2_OnlineLogs.BackColor = System.Drawing.Color.Transparent
        Me.btnReprint_2_OnlineLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReprint_2_OnlineLogs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_2_OnlineLogs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_2_OnlineLogs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_2_OnlineLogs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReprint_2_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReprint_2_OnlineLogs.ForeColor = System.Drawing.Color.Transparent
        Me.btnReprint_2_OnlineLogs.Location = New System.Drawing.Point(55, 479)
        Me.btnReprint_2_OnlineLogs.Name = "btnReprint_2_OnlineLogs"
        Me.btnReprint_2_OnlineLogs.Size = New System.Drawing.Size(87, 36)
        Me.btnReprint_2_OnlineLogs.TabIndex = 764
        Me.btnReprint_2_OnlineLogs.Text = "&Reprint"
        Me.btnReprint_2_OnlineLogs.UseVisualStyleBackColor = False
        '
        'lbl_inv_2_OnlineLogs
        '
        Me.lbl_inv_2_OnlineLogs.AutoSize = True
        Me.lbl_inv_2_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lbl_inv_2_OnlineLogs.ForeColor = System.Drawing.Color.Yellow
        Me.lbl_inv_2_OnlineLogs.Location = New System.Drawing.Point(68, -1)
        Me.lbl_inv_2_OnlineLogs.Name = "lbl_inv_2_OnlineLogs"
        Me.lbl_inv_2_OnlineLogs.Size = New System.Drawing.Size(57, 19)
        Me.lbl_inv_2_OnlineLogs.TabIndex = 5
        Me.lbl_inv_2_OnlineLogs.Text = "#10306"
        '
        'lbl_2_OnlineLogs
        '
        Me.lbl_2_OnlineLogs.AutoSize = True
        Me.lbl_2_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lbl_2_OnlineLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_2_OnlineLogs.Location = New System.Drawing.Point(-1, 18)
        Me.lbl_2_OnlineLogs.Name = "lbl_2_OnlineLogs"
        Me.lbl_2_OnlineLogs.Size = New System.Drawing.Size(143, 119)
        Me.lbl_2_OnlineLogs.TabIndex = 4
        Me.lbl_2_OnlineLogs.Text = "1X CYO WRAP (WHITE)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • LAMB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • " & _
            "DOUBLE MEAT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • SCHNITZEL\r\n" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "****** DESSERTS ******" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1X CHILLI BEEF (WH" & _
            "ITE)"
        '
        'btnRefresh_OnlineLogs
        '
        Me.btnRefresh_OnlineLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnRefresh_OnlineLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnRefresh_OnlineLogs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefresh_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefresh_OnlineLogs.ForeColor = System.Drawing.Color.White
        Me.btnRefresh_OnlineLogs.Location = New System.Drawing.Point(139, 6)
        Me.btnRefresh_OnlineLogs.Name = "btnRefresh_OnlineLogs"
        Me.btnRefresh_OnlineLogs.Size = New System.Drawing.Size(66, 42)
        Me.btnRefresh_OnlineLogs.TabIndex = 768
        Me.btnRefresh_OnlineLogs.Text = "&Refresh"
        Me.btnRefresh_OnlineLogs.UseVisualStyleBackColor = False
        '
        'Panel4_OnlineLogs
        '
        Me.Panel4_OnlineLogs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4_OnlineLogs.Controls.Add(Me.btnPrintOrder_1_OnlineLogs)
        Me.Panel4_OnlineLogs.Controls.Add(Me.btnPrint_1_OnlineLogs)
        Me.Panel4_OnlineLogs.Controls.Add(Me.Panel5_OnlineLogs)
        Me.Panel4_OnlineLogs.Controls.Add(Me.btnReprint_1_OnlineLogs)
        Me.Panel4_OnlineLogs.Controls.Add(Me.lbl_inv_1_OnlineLogs)
        Me.Panel4_OnlineLogs.Controls.Add(Me.lbl_1_OnlineLogs)
        Me.Panel4_OnlineLogs.Location = New System.Drawing.Point(6, 55)
        Me.Panel4_OnlineLogs.Name = "Panel4_OnlineLogs"
        Me.Panel4_OnlineLogs.Size = New System.Drawing.Size(200, 567)
        Me.Panel4_OnlineLogs.TabIndex = 767
        '
        'btnPrintOrder_1_OnlineLogs
        '
        Me.btnPrintOrder_1_OnlineLogs.BackColor = System.Drawing.Color.Transparent
        Me.btnPrintOrder_1_OnlineLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPrintOrder_1_OnlineLogs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrintOrder_1_OnlineLogs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrintOrder_1_OnlineLogs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrintOrder_1_OnlineLogs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintOrder_1_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintOrder_1_OnlineLogs.ForeColor = System.Drawing.Color.Transparent
        Me.btnPrintOrder_1_OnlineLogs.Location = New System.Drawing.Point(-1, 429)
        Me.btnPrintOrder_1_OnlineLogs.Name = "btnPrintOrder_1_OnlineLogs"
        Me.btnPrintOrder_1_OnlineLogs.Size = New System.Drawing.Size(58, 36)
        Me.btnPrintOrder_1_OnlineLogs.TabIndex = 767
        Me.btnPrintOrder_1_OnlineLogs.Text = "Invoice"
        Me.btnPrintOrder_1_OnlineLogs.UseVisualStyleBackColor = False
        '
        'btnPrint_1_OnlineLogs
        '
        Me.btnPrint_1_OnlineLogs.BackColor = System.Drawing.Color.Transparent
        Me.btnPrint_1_OnlineLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPrint_1_OnlineLogs.Enabled = False
        Me.btnPrint_1_OnlineLogs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrint_1_OnlineLogs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrint_1_OnlineLogs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrint_1_OnlineLogs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint_1_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint_1_OnlineLogs.ForeColor = System.Drawing.Color.Transparent
        Me.btnPrint_1_OnlineLogs.Location = New System.Drawing.Point(141, 429)
        Me.btnPrint_1_OnlineLogs.Name = "btnPrint_1_OnlineLogs"
        Me.btnPrint_1_OnlineLogs.Size = New System.Drawing.Size(58, 36)
        Me.btnPrint_1_OnlineLogs.TabIndex = 766
        Me.btnPrint_1_OnlineLogs.Text = "SMS"
        Me.btnPrint_1_OnlineLogs.UseVisualStyleBackColor = False
        '
        'Panel5_OnlineLogs
        '
        Me.Panel5_OnlineLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel5_OnlineLogs.Controls.Add(Me.lbl_printer_id_1_OnlineLogs)
        Me.Panel5_OnlineLogs.Controls.Add(Me.lbl_time_1_OnlineLogs)
        Me.Panel5_OnlineLogs.Controls.Add(Me.lbl_sent_by_1_OnlineLogs)
        Me.Panel5_OnlineLogs.Controls.Add(Me.lbl_printer_1_OnlineLogs)
        Me.Panel5_OnlineLogs.Controls.Add(Me.Label150)
        Me.Panel5_OnlineLogs.Controls.Add(Me.Label151)
        Me.Panel5_OnlineLogs.Controls.Add(Me.Label152)
        Me.Panel5_OnlineLogs.Location = New System.Drawing.Point(-2, 465)
        Me.Panel5_OnlineLogs.Name = "Panel5_OnlineLogs"
        Me.Panel5_OnlineLogs.Size = New System.Drawing.Size(200, 100)
        Me.Panel5_OnlineLogs.TabIndex = 765
        '
        'lbl_printer_id_1_OnlineLogs
        '
        Me.lbl_printer_id_1_OnlineLogs.AutoSize = True
        Me.lbl_printer_id_1_OnlineLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_id_1_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_printer_id_1_OnlineLogs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_id_1_OnlineLogs.Location = New System.Drawing.Point(138, 82)
        Me.lbl_printer_id_1_OnlineLogs.Name = "lbl_printer_id_1_OnlineLogs"
        Me.lbl_printer_id_1_OnlineLogs.Size = New System.Drawing.Size(62, 17)
        Me.lbl_printer_id_1_OnlineLogs.TabIndex = 11
        Me.lbl_printer_id_1_OnlineLogs.Text = "Printer ID"
        Me.lbl_printer_id_1_OnlineLogs.Visible = False
        '
        'lbl_time_1_OnlineLogs
        '
        Me.lbl_time_1_OnlineLogs.AutoSize = True
        Me.lbl_time_1_OnlineLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_time_1_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_time_1_OnlineLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_time_1_OnlineLogs.Location = New System.Drawing.Point(106, 66)
        Me.lbl_time_1_OnlineLogs.Name = "lbl_time_1_OnlineLogs"
        Me.lbl_time_1_OnlineLogs.Size = New System.Drawing.Size(62, 17)
        Me.lbl_time_1_OnlineLogs.TabIndex = 10
        Me.lbl_time_1_OnlineLogs.Text = "10:32 PM"
        '
        'lbl_sent_by_1_OnlineLogs
        '
        Me.lbl_sent_by_1_OnlineLogs.AutoSize = True
        Me.lbl_sent_by_1_OnlineLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_sent_by_1_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_sent_by_1_OnlineLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_sent_by_1_OnlineLogs.Location = New System.Drawing.Point(106, 41)
        Me.lbl_sent_by_1_OnlineLogs.Name = "lbl_sent_by_1_OnlineLogs"
        Me.lbl_sent_by_1_OnlineLogs.Size = New System.Drawing.Size(36, 17)
        Me.lbl_sent_by_1_OnlineLogs.TabIndex = 9
        Me.lbl_sent_by_1_OnlineLogs.Text = "Chris"
        '
        'lbl_printer_1_OnlineLogs
        '
        Me.lbl_printer_1_OnlineLogs.AutoSize = True
        Me.lbl_printer_1_OnlineLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_1_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lbl_printer_1_OnlineLogs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_1_OnlineLogs.Location = New System.Drawing.Point(106, 16)
        Me.lbl_printer_1_OnlineLogs.Name = "lbl_printer_1_OnlineLogs"
        Me.lbl_printer_1_OnlineLogs.Size = New System.Drawing.Size(50, 17)
        Me.lbl_printer_1_OnlineLogs.TabIndex = 8
        Me.lbl_printer_1_OnlineLogs.Text = "Kitchen"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label150.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label150.ForeColor = System.Drawing.Color.Silver
        Me.Label150.Location = New System.Drawing.Point(15, 66)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(68, 17)
        Me.Label150.TabIndex = 7
        Me.Label150.Text = "Time Sent:"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label151.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label151.ForeColor = System.Drawing.Color.Silver
        Me.Label151.Location = New System.Drawing.Point(15, 41)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(54, 17)
        Me.Label151.TabIndex = 6
        Me.Label151.Text = "Sent by:"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label152.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label152.ForeColor = System.Drawing.Color.Silver
        Me.Label152.Location = New System.Drawing.Point(15, 16)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(88, 17)
        Me.Label152.TabIndex = 5
        Me.Label152.Text = "Printer Name:"
        '
        'btnReprint_1_OnlineLogs
        '
        Me.btnReprint_1_OnlineLogs.BackColor = System.Drawing.Color.Transparent
        Me.btnReprint_1_OnlineLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReprint_1_OnlineLogs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_1_OnlineLogs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_1_OnlineLogs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnReprint_1_OnlineLogs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReprint_1_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReprint_1_OnlineLogs.ForeColor = System.Drawing.Color.Transparent
        Me.btnReprint_1_OnlineLogs.Location = New System.Drawing.Point(55, 429)
        Me.btnReprint_1_OnlineLogs.Name = "btnReprint_1_OnlineLogs"
        Me.btnReprint_1_OnlineLogs.Size = New System.Drawing.Size(87, 36)
        Me.btnReprint_1_OnlineLogs.TabIndex = 764
        Me.btnReprint_1_OnlineLogs.Text = "&Reprint"
        Me.btnReprint_1_OnlineLogs.UseVisualStyleBackColor = False
        '
        'lbl_inv_1_OnlineLogs
        '
        Me.lbl_inv_1_OnlineLogs.AutoSize = True
        Me.lbl_inv_1_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lbl_inv_1_OnlineLogs.ForeColor = System.Drawing.Color.Yellow
        Me.lbl_inv_1_OnlineLogs.Location = New System.Drawing.Point(68, -1)
        Me.lbl_inv_1_OnlineLogs.Name = "lbl_inv_1_OnlineLogs"
        Me.lbl_inv_1_OnlineLogs.Size = New System.Drawing.Size(57, 19)
        Me.lbl_inv_1_OnlineLogs.TabIndex = 5
        Me.lbl_inv_1_OnlineLogs.Text = "#10306"
        '
        'lbl_1_OnlineLogs
        '
        Me.lbl_1_OnlineLogs.AutoSize = True
        Me.lbl_1_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lbl_1_OnlineLogs.ForeColor = System.Drawing.Color.White
        Me.lbl_1_OnlineLogs.Location = New System.Drawing.Point(-1, 18)
        Me.lbl_1_OnlineLogs.Name = "lbl_1_OnlineLogs"
        Me.lbl_1_OnlineLogs.Size = New System.Drawing.Size(143, 119)
        Me.lbl_1_OnlineLogs.TabIndex = 4
        Me.lbl_1_OnlineLogs.Text = "1X CYO WRAP (WHITE)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • LAMB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • " & _
            "DOUBLE MEAT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • SCHNITZEL\r\n" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "****** DESSERTS ******" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1X CHILLI BEEF (WH" & _
            "ITE)"
        '
        'btnClose_OnlineLogs
        '
        Me.btnClose_OnlineLogs.BackColor = System.Drawing.Color.White
        Me.btnClose_OnlineLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnClose_OnlineLogs.FlatAppearance.BorderSize = 0
        Me.btnClose_OnlineLogs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose_OnlineLogs.ForeColor = System.Drawing.Color.Black
        Me.btnClose_OnlineLogs.Location = New System.Drawing.Point(6, 6)
        Me.btnClose_OnlineLogs.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnClose_OnlineLogs.Name = "btnClose_OnlineLogs"
        Me.btnClose_OnlineLogs.Size = New System.Drawing.Size(82, 42)
        Me.btnClose_OnlineLogs.TabIndex = 766
        Me.btnClose_OnlineLogs.Text = "&Close"
        Me.btnClose_OnlineLogs.UseVisualStyleBackColor = False
        '
        'btnCloseiTakeOut
        '
        Me.btnCloseiTakeOut.BackColor = System.Drawing.Color.White
        Me.btnCloseiTakeOut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCloseiTakeOut.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCloseiTakeOut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCloseiTakeOut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCloseiTakeOut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseiTakeOut.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCloseiTakeOut.ForeColor = System.Drawing.Color.Black
        Me.btnCloseiTakeOut.Location = New System.Drawing.Point(712, 565)
        Me.btnCloseiTakeOut.Name = "btnCloseiTakeOut"
        Me.btnCloseiTakeOut.Size = New System.Drawing.Size(103, 36)
        Me.btnCloseiTakeOut.TabIndex = 964
        Me.btnCloseiTakeOut.Text = "Close"
        Me.btnCloseiTakeOut.UseVisualStyleBackColor = False
        '
        'lnkiTakeOutSample
        '
        Me.lnkiTakeOutSample.AutoSize = True
        Me.lnkiTakeOutSample.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        Me.lnkiTakeOutSample.LinkColor = System.Drawing.Color.Black
        Me.lnkiTakeOutSample.Location = New System.Drawing.Point(53, 526)
        Me.lnkiTakeOutSample.Name = "lnkiTakeOutSample"
        Me.lnkiTakeOutSample.Size = New System.Drawing.Size(102, 23)
        Me.lnkiTakeOutSample.TabIndex = 962
        Me.lnkiTakeOutSample.TabStop = True
        Me.lnkiTakeOutSample.Text = "view sample"
        '
        'lnkiTakeOut
        '
        Me.lnkiTakeOut.AutoSize = True
        Me.lnkiTakeOut.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        Me.lnkiTakeOut.LinkColor = System.Drawing.Color.White
        Me.lnkiTakeOut.Location = New System.Drawing.Point(682, 529)
        Me.lnkiTakeOut.Name = "lnkiTakeOut"
        Me.lnkiTakeOut.Size = New System.Drawing.Size(138, 23)
        Me.lnkiTakeOut.TabIndex = 961
        Me.lnkiTakeOut.TabStop = True
        Me.lnkiTakeOut.Text = "onlineorders.example"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.new_online_ordering_system
        Me.PictureBox3.Location = New System.Drawing.Point(45, 147)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(770, 379)
        Me.PictureBox3.TabIndex = 766
        Me.PictureBox3.TabStop = False
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label154.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label154.Location = New System.Drawing.Point(146, 51)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(603, 80)
        Me.Label154.TabIndex = 960
        Me.Label154.Text = "ELRODEX have launched a new online ordering system (onlineorders.example) where custom" & _
            "ers " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "can place orders online, on their phone or tablet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "These orders are printed locally in your pre-set printer!"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Segoe UI", 23.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.White
        Me.Label153.Location = New System.Drawing.Point(99, 1)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(693, 42)
        Me.Label153.TabIndex = 959
        Me.Label153.Text = "Online Ordering is not enabled for your store!"
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox20.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.TextBox20.Location = New System.Drawing.Point(3000, 22)
        Me.TextBox20.Multiline = True
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(348, 152)
        Me.TextBox20.TabIndex = 958
        '
        'xPanel_AddCustomer
        '
        Me.xPanel_AddCustomer.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_AddCustomer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_AddCustomer.Controls.Add(Me.inner_AddCustomer)
        Me.xPanel_AddCustomer.Controls.Add(Me.TextBox21)
        Me.xPanel_AddCustomer.Font = New System.Drawing.Font("Segoe UI", 9.25!)
    End Sub

End Class
