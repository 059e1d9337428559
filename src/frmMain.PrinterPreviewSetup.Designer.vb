Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.tbl17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl17.UseVisualStyleBackColor = False
        '
        'tbl48
        '
        Me.tbl48.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl48.FlatAppearance.BorderSize = 0
        Me.tbl48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl48.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl48.ForeColor = System.Drawing.Color.Transparent
        Me.tbl48.Location = New System.Drawing.Point(61, 150)
        Me.tbl48.Name = "tbl48"
        Me.tbl48.Size = New System.Drawing.Size(60, 49)
        Me.tbl48.TabIndex = 743
        Me.tbl48.Text = " 48"
        Me.tbl48.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl48.UseVisualStyleBackColor = False
        '
        'tbl43
        '
        Me.tbl43.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl43.FlatAppearance.BorderSize = 0
        Me.tbl43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl43.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl43.ForeColor = System.Drawing.Color.Transparent
        Me.tbl43.Location = New System.Drawing.Point(61, 150)
        Me.tbl43.Name = "tbl43"
        Me.tbl43.Size = New System.Drawing.Size(60, 49)
        Me.tbl43.TabIndex = 738
        Me.tbl43.Text = " 43"
        Me.tbl43.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl43.UseVisualStyleBackColor = False
        '
        'tbl22
        '
        Me.tbl22.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl22.FlatAppearance.BorderSize = 0
        Me.tbl22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl22.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl22.ForeColor = System.Drawing.Color.Transparent
        Me.tbl22.Location = New System.Drawing.Point(61, 150)
        Me.tbl22.Name = "tbl22"
        Me.tbl22.Size = New System.Drawing.Size(60, 49)
        Me.tbl22.TabIndex = 32
        Me.tbl22.Text = " 22"
        Me.tbl22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl22.UseVisualStyleBackColor = False
        '
        'tbl36
        '
        Me.tbl36.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl36.FlatAppearance.BorderSize = 0
        Me.tbl36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl36.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl36.ForeColor = System.Drawing.Color.Transparent
        Me.tbl36.Location = New System.Drawing.Point(61, 150)
        Me.tbl36.Name = "tbl36"
        Me.tbl36.Size = New System.Drawing.Size(60, 49)
        Me.tbl36.TabIndex = 56
        Me.tbl36.Text = " 36"
        Me.tbl36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl36.UseVisualStyleBackColor = False
        '
        'tbl6
        '
        Me.tbl6.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl6.FlatAppearance.BorderSize = 0
        Me.tbl6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl6.ForeColor = System.Drawing.Color.Transparent
        Me.tbl6.Location = New System.Drawing.Point(0, 150)
        Me.tbl6.Name = "tbl6"
        Me.tbl6.Size = New System.Drawing.Size(60, 49)
        Me.tbl6.TabIndex = 16
        Me.tbl6.Text = " 6"
        Me.tbl6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl6.UseVisualStyleBackColor = False
        '
        'tbl10
        '
        Me.tbl10.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl10.FlatAppearance.BorderSize = 0
        Me.tbl10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl10.ForeColor = System.Drawing.Color.Transparent
        Me.tbl10.Location = New System.Drawing.Point(0, 150)
        Me.tbl10.Name = "tbl10"
        Me.tbl10.Size = New System.Drawing.Size(60, 49)
        Me.tbl10.TabIndex = 20
        Me.tbl10.Text = " 10"
        Me.tbl10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl10.UseVisualStyleBackColor = False
        '
        'tbl32
        '
        Me.tbl32.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl32.FlatAppearance.BorderSize = 0
        Me.tbl32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl32.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl32.ForeColor = System.Drawing.Color.Transparent
        Me.tbl32.Location = New System.Drawing.Point(61, 150)
        Me.tbl32.Name = "tbl32"
        Me.tbl32.Size = New System.Drawing.Size(60, 49)
        Me.tbl32.TabIndex = 52
        Me.tbl32.Text = " 32"
        Me.tbl32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl32.UseVisualStyleBackColor = False
        '
        'tbl18
        '
        Me.tbl18.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl18.FlatAppearance.BorderSize = 0
        Me.tbl18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl18.ForeColor = System.Drawing.Color.Transparent
        Me.tbl18.Location = New System.Drawing.Point(61, 150)
        Me.tbl18.Name = "tbl18"
        Me.tbl18.Size = New System.Drawing.Size(60, 49)
        Me.tbl18.TabIndex = 28
        Me.tbl18.Text = " 18"
        Me.tbl18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl18.UseVisualStyleBackColor = False
        '
        'tbl47
        '
        Me.tbl47.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl47.FlatAppearance.BorderSize = 0
        Me.tbl47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl47.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl47.ForeColor = System.Drawing.Color.Transparent
        Me.tbl47.Location = New System.Drawing.Point(61, 150)
        Me.tbl47.Name = "tbl47"
        Me.tbl47.Size = New System.Drawing.Size(60, 49)
        Me.tbl47.TabIndex = 742
        Me.tbl47.Text = " 47"
        Me.tbl47.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl47.UseVisualStyleBackColor = False
        '
        'tbl44
        '
        Me.tbl44.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl44.FlatAppearance.BorderSize = 0
        Me.tbl44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl44.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl44.ForeColor = System.Drawing.Color.Transparent
        Me.tbl44.Location = New System.Drawing.Point(61, 150)
        Me.tbl44.Name = "tbl44"
        Me.tbl44.Size = New System.Drawing.Size(60, 49)
        Me.tbl44.TabIndex = 739
        Me.tbl44.Text = " 44"
        Me.tbl44.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl44.UseVisualStyleBackColor = False
        '
        'tbl21
        '
        Me.tbl21.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl21.FlatAppearance.BorderSize = 0
        Me.tbl21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl21.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl21.ForeColor = System.Drawing.Color.Transparent
        Me.tbl21.Location = New System.Drawing.Point(122, 150)
        Me.tbl21.Name = "tbl21"
        Me.tbl21.Size = New System.Drawing.Size(60, 49)
        Me.tbl21.TabIndex = 31
        Me.tbl21.Text = " 21"
        Me.tbl21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl21.UseVisualStyleBackColor = False
        '
        'tbl35
        '
        Me.tbl35.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl35.FlatAppearance.BorderSize = 0
        Me.tbl35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl35.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl35.ForeColor = System.Drawing.Color.Transparent
        Me.tbl35.Location = New System.Drawing.Point(61, 150)
        Me.tbl35.Name = "tbl35"
        Me.tbl35.Size = New System.Drawing.Size(60, 49)
        Me.tbl35.TabIndex = 55
        Me.tbl35.Text = " 35"
        Me.tbl35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl35.UseVisualStyleBackColor = False
        '
        'tbl7
        '
        Me.tbl7.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl7.FlatAppearance.BorderSize = 0
        Me.tbl7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl7.ForeColor = System.Drawing.Color.Transparent
        Me.tbl7.Location = New System.Drawing.Point(0, 150)
        Me.tbl7.Name = "tbl7"
        Me.tbl7.Size = New System.Drawing.Size(60, 49)
        Me.tbl7.TabIndex = 17
        Me.tbl7.Text = " 7"
        Me.tbl7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl7.UseVisualStyleBackColor = False
        '
        'tbl9
        '
        Me.tbl9.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl9.FlatAppearance.BorderSize = 0
        Me.tbl9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl9.ForeColor = System.Drawing.Color.Transparent
        Me.tbl9.Location = New System.Drawing.Point(0, 150)
        Me.tbl9.Name = "tbl9"
        Me.tbl9.Size = New System.Drawing.Size(60, 49)
        Me.tbl9.TabIndex = 19
        Me.tbl9.Text = " 9"
        Me.tbl9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl9.UseVisualStyleBackColor = False
        '
        'tbl33
        '
        Me.tbl33.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl33.FlatAppearance.BorderSize = 0
        Me.tbl33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl33.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl33.ForeColor = System.Drawing.Color.Transparent
        Me.tbl33.Location = New System.Drawing.Point(61, 150)
        Me.tbl33.Name = "tbl33"
        Me.tbl33.Size = New System.Drawing.Size(60, 49)
        Me.tbl33.TabIndex = 53
        Me.tbl33.Text = "33"
        Me.tbl33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl33.UseVisualStyleBackColor = False
        '
        'tbl19
        '
        Me.tbl19.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl19.FlatAppearance.BorderSize = 0
        Me.tbl19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl19.ForeColor = System.Drawing.Color.Transparent
        Me.tbl19.Location = New System.Drawing.Point(61, 150)
        Me.tbl19.Name = "tbl19"
        Me.tbl19.Size = New System.Drawing.Size(60, 49)
        Me.tbl19.TabIndex = 29
        Me.tbl19.Text = " 19"
        Me.tbl19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl19.UseVisualStyleBackColor = False
        '
        'tbl46
        '
        Me.tbl46.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl46.FlatAppearance.BorderSize = 0
        Me.tbl46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl46.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl46.ForeColor = System.Drawing.Color.Transparent
        Me.tbl46.Location = New System.Drawing.Point(61, 150)
        Me.tbl46.Name = "tbl46"
        Me.tbl46.Size = New System.Drawing.Size(60, 49)
        Me.tbl46.TabIndex = 741
        Me.tbl46.Text = " 46"
        Me.tbl46.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl46.UseVisualStyleBackColor = False
        '
        'tbl45
        '
        Me.tbl45.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl45.FlatAppearance.BorderSize = 0
        Me.tbl45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl45.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl45.ForeColor = System.Drawing.Color.Transparent
        Me.tbl45.Location = New System.Drawing.Point(61, 150)
        Me.tbl45.Name = "tbl45"
        Me.tbl45.Size = New System.Drawing.Size(60, 49)
        Me.tbl45.TabIndex = 740
        Me.tbl45.Text = " 45"
        Me.tbl45.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl45.UseVisualStyleBackColor = False
        '
        'tbl20
        '
        Me.tbl20.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl20.FlatAppearance.BorderSize = 0
        Me.tbl20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl20.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl20.ForeColor = System.Drawing.Color.Transparent
        Me.tbl20.Location = New System.Drawing.Point(61, 150)
        Me.tbl20.Name = "tbl20"
        Me.tbl20.Size = New System.Drawing.Size(60, 49)
        Me.tbl20.TabIndex = 30
        Me.tbl20.Text = " 20"
        Me.tbl20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl20.UseVisualStyleBackColor = False
        '
        'tbl34
        '
        Me.tbl34.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl34.FlatAppearance.BorderSize = 0
        Me.tbl34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl34.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl34.ForeColor = System.Drawing.Color.Transparent
        Me.tbl34.Location = New System.Drawing.Point(61, 150)
        Me.tbl34.Name = "tbl34"
        Me.tbl34.Size = New System.Drawing.Size(60, 49)
        Me.tbl34.TabIndex = 54
        Me.tbl34.Text = "34"
        Me.tbl34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl34.UseVisualStyleBackColor = False
        '
        'tbl8
        '
        Me.tbl8.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl8.FlatAppearance.BorderSize = 0
        Me.tbl8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl8.ForeColor = System.Drawing.Color.Transparent
        Me.tbl8.Location = New System.Drawing.Point(0, 150)
        Me.tbl8.Name = "tbl8"
        Me.tbl8.Size = New System.Drawing.Size(60, 49)
        Me.tbl8.TabIndex = 18
        Me.tbl8.Text = " 8"
        Me.tbl8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl8.UseVisualStyleBackColor = False
        '
        'xPanel_PrinterPreview
        '
        Me.xPanel_PrinterPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_PrinterPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_PrinterPreview.Controls.Add(Me.inner_PrinterPreview)
        Me.xPanel_PrinterPreview.Controls.Add(Me.TextBox4)
        Me.xPanel_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.xPanel_PrinterPreview.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_PrinterPreview.Name = "xPanel_PrinterPreview"
        Me.xPanel_PrinterPreview.Size = New System.Drawing.Size(858, 630)
        Me.xPanel_PrinterPreview.TabIndex = 900
        '
        'inner_PrinterPreview
        '
        Me.inner_PrinterPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_PrinterPreview.Controls.Add(Me.Panel10_PrinterPreview)
        Me.inner_PrinterPreview.Controls.Add(Me.Panel8_PrinterPreview)
        Me.inner_PrinterPreview.Controls.Add(Me.Panel6_PrinterPreview)
        Me.inner_PrinterPreview.Controls.Add(Me.Panel4_PrinterPreview)
        Me.inner_PrinterPreview.Controls.Add(Me.btnClose_PrinterPreview)
        Me.inner_PrinterPreview.Location = New System.Drawing.Point(14, 0)
        Me.inner_PrinterPreview.Name = "inner_PrinterPreview"
        Me.inner_PrinterPreview.Size = New System.Drawing.Size(830, 630)
        Me.inner_PrinterPreview.TabIndex = 967
        '
        'Panel10_PrinterPreview
        '
        Me.Panel10_PrinterPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10_PrinterPreview.Controls.Add(Me.Panel11_PrinterPreview)
        Me.Panel10_PrinterPreview.Controls.Add(Me.lbl_inv_4_PrinterPreview)
        Me.Panel10_PrinterPreview.Controls.Add(Me.lbl_4_PrinterPreview)
        Me.Panel10_PrinterPreview.Location = New System.Drawing.Point(630, 0)
        Me.Panel10_PrinterPreview.Name = "Panel10_PrinterPreview"
        Me.Panel10_PrinterPreview.Size = New System.Drawing.Size(200, 630)
        Me.Panel10_PrinterPreview.TabIndex = 768
        '
        'Panel11_PrinterPreview
        '
        Me.Panel11_PrinterPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel11_PrinterPreview.Controls.Add(Me.lbl_printer_id_4_PrinterPreview)
        Me.Panel11_PrinterPreview.Controls.Add(Me.lbl_time_4_PrinterPreview)
        Me.Panel11_PrinterPreview.Controls.Add(Me.lbl_sent_by_4_PrinterPreview)
        Me.Panel11_PrinterPreview.Controls.Add(Me.lbl_printer_4_PrinterPreview)
        Me.Panel11_PrinterPreview.Controls.Add(Me.Label96)
        Me.Panel11_PrinterPreview.Controls.Add(Me.Label97)
        Me.Panel11_PrinterPreview.Controls.Add(Me.Label98)
        Me.Panel11_PrinterPreview.Location = New System.Drawing.Point(-1, 528)
        Me.Panel11_PrinterPreview.Name = "Panel11_PrinterPreview"
        Me.Panel11_PrinterPreview.Size = New System.Drawing.Size(200, 100)
        Me.Panel11_PrinterPreview.TabIndex = 765
        '
        'lbl_printer_id_4_PrinterPreview
        '
        Me.lbl_printer_id_4_PrinterPreview.AutoSize = True
        Me.lbl_printer_id_4_PrinterPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_id_4_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_printer_id_4_PrinterPreview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_id_4_PrinterPreview.Location = New System.Drawing.Point(132, 79)
        Me.lbl_printer_id_4_PrinterPreview.Name = "lbl_printer_id_4_PrinterPreview"
        Me.lbl_printer_id_4_PrinterPreview.Size = New System.Drawing.Size(62, 17)
        Me.lbl_printer_id_4_PrinterPreview.TabIndex = 13
        Me.lbl_printer_id_4_PrinterPreview.Text = "Printer ID"
        Me.lbl_printer_id_4_PrinterPreview.Visible = False
        '
        'lbl_time_4_PrinterPreview
        '
        Me.lbl_time_4_PrinterPreview.AutoSize = True
        Me.lbl_time_4_PrinterPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_time_4_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_time_4_PrinterPreview.ForeColor = System.Drawing.Color.White
        Me.lbl_time_4_PrinterPreview.Location = New System.Drawing.Point(108, 61)
        Me.lbl_time_4_PrinterPreview.Name = "lbl_time_4_PrinterPreview"
        Me.lbl_time_4_PrinterPreview.Size = New System.Drawing.Size(62, 17)
        Me.lbl_time_4_PrinterPreview.TabIndex = 10
        Me.lbl_time_4_PrinterPreview.Text = "10:32 PM"
        '
        'lbl_sent_by_4_PrinterPreview
        '
        Me.lbl_sent_by_4_PrinterPreview.AutoSize = True
        Me.lbl_sent_by_4_PrinterPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_sent_by_4_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_sent_by_4_PrinterPreview.ForeColor = System.Drawing.Color.White
        Me.lbl_sent_by_4_PrinterPreview.Location = New System.Drawing.Point(108, 36)
        Me.lbl_sent_by_4_PrinterPreview.Name = "lbl_sent_by_4_PrinterPreview"
        Me.lbl_sent_by_4_PrinterPreview.Size = New System.Drawing.Size(36, 17)
        Me.lbl_sent_by_4_PrinterPreview.TabIndex = 9
        Me.lbl_sent_by_4_PrinterPreview.Text = "Sam"
        '
        'lbl_printer_4_PrinterPreview
        '
        Me.lbl_printer_4_PrinterPreview.AutoSize = True
        Me.lbl_printer_4_PrinterPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_4_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_printer_4_PrinterPreview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_4_PrinterPreview.Location = New System.Drawing.Point(108, 11)
        Me.lbl_printer_4_PrinterPreview.Name = "lbl_printer_4_PrinterPreview"
        Me.lbl_printer_4_PrinterPreview.Size = New System.Drawing.Size(50, 17)
        Me.lbl_printer_4_PrinterPreview.TabIndex = 8
        Me.lbl_printer_4_PrinterPreview.Text = "Kitchen"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label96.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Silver
        Me.Label96.Location = New System.Drawing.Point(15, 61)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(68, 17)
        Me.Label96.TabIndex = 7
        Me.Label96.Text = "Time Sent:"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label97.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Silver
        Me.Label97.Location = New System.Drawing.Point(15, 36)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(54, 17)
        Me.Label97.TabIndex = 6
        Me.Label97.Text = "Sent by:"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label98.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Silver
        Me.Label98.Location = New System.Drawing.Point(15, 11)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(88, 17)
        Me.Label98.TabIndex = 5
        Me.Label98.Text = "Printer Name:"
        '
        'lbl_inv_4_PrinterPreview
        '
        Me.lbl_inv_4_PrinterPreview.AutoSize = True
        Me.lbl_inv_4_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_inv_4_PrinterPreview.ForeColor = System.Drawing.Color.Yellow
        Me.lbl_inv_4_PrinterPreview.Location = New System.Drawing.Point(163, -3)
        Me.lbl_inv_4_PrinterPreview.Name = "lbl_inv_4_PrinterPreview"
        Me.lbl_inv_4_PrinterPreview.Size = New System.Drawing.Size(38, 21)
        Me.lbl_inv_4_PrinterPreview.TabIndex = 5
        Me.lbl_inv_4_PrinterPreview.Text = "N/A"
        '
        'lbl_4_PrinterPreview
        '
        Me.lbl_4_PrinterPreview.AutoSize = True
        Me.lbl_4_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.lbl_4_PrinterPreview.ForeColor = System.Drawing.Color.White
        Me.lbl_4_PrinterPreview.Location = New System.Drawing.Point(3, 11)
        Me.lbl_4_PrinterPreview.Name = "lbl_4_PrinterPreview"
        Me.lbl_4_PrinterPreview.Size = New System.Drawing.Size(167, 140)
        Me.lbl_4_PrinterPreview.TabIndex = 4
        Me.lbl_4_PrinterPreview.Text = "1X CYO WRAP (WHITE)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • LAMB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • DOUBLE " & _
            "MEAT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • SCHNITZEL\r\n" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "**" & _
            "**** DESSERTS ******" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1X CHILLI BEEF (WHITE)"
        '
        'Panel8_PrinterPreview
        '
        Me.Panel8_PrinterPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8_PrinterPreview.Controls.Add(Me.Panel9_PrinterPreview)
        Me.Panel8_PrinterPreview.Controls.Add(Me.lbl_inv_3_PrinterPreview)
        Me.Panel8_PrinterPreview.Controls.Add(Me.lbl_3_PrinterPreview)
        Me.Panel8_PrinterPreview.Location = New System.Drawing.Point(420, 0)
        Me.Panel8_PrinterPreview.Name = "Panel8_PrinterPreview"
        Me.Panel8_PrinterPreview.Size = New System.Drawing.Size(200, 630)
        Me.Panel8_PrinterPreview.TabIndex = 767
        '
        'Panel9_PrinterPreview
        '
        Me.Panel9_PrinterPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel9_PrinterPreview.Controls.Add(Me.lbl_printer_id_3_PrinterPreview)
        Me.Panel9_PrinterPreview.Controls.Add(Me.lbl_time_3_PrinterPreview)
        Me.Panel9_PrinterPreview.Controls.Add(Me.lbl_sent_by_3_PrinterPreview)
        Me.Panel9_PrinterPreview.Controls.Add(Me.lbl_printer_3_PrinterPreview)
        Me.Panel9_PrinterPreview.Controls.Add(Me.Label93)
        Me.Panel9_PrinterPreview.Controls.Add(Me.Label94)
        Me.Panel9_PrinterPreview.Controls.Add(Me.Label95)
        Me.Panel9_PrinterPreview.Location = New System.Drawing.Point(-1, 528)
        Me.Panel9_PrinterPreview.Name = "Panel9_PrinterPreview"
        Me.Panel9_PrinterPreview.Size = New System.Drawing.Size(200, 100)
        Me.Panel9_PrinterPreview.TabIndex = 765
        '
        'lbl_printer_id_3_PrinterPreview
        '
        Me.lbl_printer_id_3_PrinterPreview.AutoSize = True
        Me.lbl_printer_id_3_PrinterPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_id_3_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_printer_id_3_PrinterPreview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_id_3_PrinterPreview.Location = New System.Drawing.Point(133, 79)
        Me.lbl_printer_id_3_PrinterPreview.Name = "lbl_printer_id_3_PrinterPreview"
        Me.lbl_printer_id_3_PrinterPreview.Size = New System.Drawing.Size(62, 17)
        Me.lbl_printer_id_3_PrinterPreview.TabIndex = 13
        Me.lbl_printer_id_3_PrinterPreview.Text = "Printer ID"
        Me.lbl_printer_id_3_PrinterPreview.Visible = False
        '
        'lbl_time_3_PrinterPreview
        '
        Me.lbl_time_3_PrinterPreview.AutoSize = True
        Me.lbl_time_3_PrinterPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_time_3_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_time_3_PrinterPreview.ForeColor = System.Drawing.Color.White
        Me.lbl_time_3_PrinterPreview.Location = New System.Drawing.Point(107, 61)
        Me.lbl_time_3_PrinterPreview.Name = "lbl_time_3_PrinterPreview"
        Me.lbl_time_3_PrinterPreview.Size = New System.Drawing.Size(62, 17)
        Me.lbl_time_3_PrinterPreview.TabIndex = 10
        Me.lbl_time_3_PrinterPreview.Text = "10:32 PM"
        '
        'lbl_sent_by_3_PrinterPreview
        '
        Me.lbl_sent_by_3_PrinterPreview.AutoSize = True
        Me.lbl_sent_by_3_PrinterPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_sent_by_3_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_sent_by_3_PrinterPreview.ForeColor = System.Drawing.Color.White
        Me.lbl_sent_by_3_PrinterPreview.Location = New System.Drawing.Point(107, 36)
        Me.lbl_sent_by_3_PrinterPreview.Name = "lbl_sent_by_3_PrinterPreview"
        Me.lbl_sent_by_3_PrinterPreview.Size = New System.Drawing.Size(36, 17)
        Me.lbl_sent_by_3_PrinterPreview.TabIndex = 9
        Me.lbl_sent_by_3_PrinterPreview.Text = "Sam"
        '
        'lbl_printer_3_PrinterPreview
        '
        Me.lbl_printer_3_PrinterPreview.AutoSize = True
        Me.lbl_printer_3_PrinterPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_3_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_printer_3_PrinterPreview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_3_PrinterPreview.Location = New System.Drawing.Point(107, 11)
        Me.lbl_printer_3_PrinterPreview.Name = "lbl_printer_3_PrinterPreview"
        Me.lbl_printer_3_PrinterPreview.Size = New System.Drawing.Size(50, 17)
        Me.lbl_printer_3_PrinterPreview.TabIndex = 8
        Me.lbl_printer_3_PrinterPreview.Text = "Kitchen"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label93.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Silver
        Me.Label93.Location = New System.Drawing.Point(15, 61)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(68, 17)
        Me.Label93.TabIndex = 7
        Me.Label93.Text = "Time Sent:"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label94.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Silver
        Me.Label94.Location = New System.Drawing.Point(15, 36)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(54, 17)
        Me.Label94.TabIndex = 6
        Me.Label94.Text = "Sent by:"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label95.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Silver
        Me.Label95.Location = New System.Drawing.Point(15, 11)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(88, 17)
        Me.Label95.TabIndex = 5
        Me.Label95.Text = "Printer Name:"
        '
        'lbl_inv_3_PrinterPreview
        '
        Me.lbl_inv_3_PrinterPreview.AutoSize = True
        Me.lbl_inv_3_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_inv_3_PrinterPreview.ForeColor = System.Drawing.Color.Yellow
        Me.lbl_inv_3_PrinterPreview.Location = New System.Drawing.Point(163, -3)
        Me.lbl_inv_3_PrinterPreview.Name = "lbl_inv_3_PrinterPreview"
        Me.lbl_inv_3_PrinterPreview.Size = New System.Drawing.Size(38, 21)
        Me.lbl_inv_3_PrinterPreview.TabIndex = 5
        Me.lbl_inv_3_PrinterPreview.Text = "N/A"
        '
        'lbl_3_PrinterPreview
        '
        Me.lbl_3_PrinterPreview.AutoSize = True
        Me.lbl_3_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.lbl_3_PrinterPreview.ForeColor = System.Drawing.Color.White
        Me.lbl_3_PrinterPreview.Location = New System.Drawing.Point(3, 11)
        Me.lbl_3_PrinterPreview.Name = "lbl_3_PrinterPreview"
        Me.lbl_3_PrinterPreview.Size = New System.Drawing.Size(167, 140)
        Me.lbl_3_PrinterPreview.TabIndex = 4
        Me.lbl_3_PrinterPreview.Text = "1X CYO WRAP (WHITE)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • LAMB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • DOUBLE " & _
            "MEAT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • SCHNITZEL\r\n" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "**" & _
            "**** DESSERTS ******" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1X CHILLI BEEF (WHITE)"
        '
        'Panel6_PrinterPreview
        '
        Me.Panel6_PrinterPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6_PrinterPreview.Controls.Add(Me.Panel7_PrinterPreview)
        Me.Panel6_PrinterPreview.Controls.Add(Me.lbl_inv_2_PrinterPreview)
        Me.Panel6_PrinterPreview.Controls.Add(Me.lbl_2_PrinterPreview)
        Me.Panel6_PrinterPreview.Location = New System.Drawing.Point(209, 0)
        Me.Panel6_PrinterPreview.Name = "Panel6_PrinterPreview"
        Me.Panel6_PrinterPreview.Size = New System.Drawing.Size(200, 630)
        Me.Panel6_PrinterPreview.TabIndex = 766
        '
        'Panel7_PrinterPreview
        '
        Me.Panel7_PrinterPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel7_PrinterPreview.Controls.Add(Me.lbl_printer_id_2_PrinterPreview)
        Me.Panel7_PrinterPreview.Controls.Add(Me.lbl_time_2_PrinterPreview)
        Me.Panel7_PrinterPreview.Controls.Add(Me.lbl_sent_by_2_PrinterPreview)
        Me.Panel7_PrinterPreview.Controls.Add(Me.lbl_printer_2_PrinterPreview)
        Me.Panel7_PrinterPreview.Controls.Add(Me.Label90)
        Me.Panel7_PrinterPreview.Controls.Add(Me.Label91)
        Me.Panel7_PrinterPreview.Controls.Add(Me.Label92)
        Me.Panel7_PrinterPreview.Location = New System.Drawing.Point(-1, 528)
        Me.Panel7_PrinterPreview.Name = "Panel7_PrinterPreview"
        Me.Panel7_PrinterPreview.Size = New System.Drawing.Size(200, 100)
        Me.Panel7_PrinterPreview.TabIndex = 765
        '
        'lbl_printer_id_2_PrinterPreview
        '
        Me.lbl_printer_id_2_PrinterPreview.AutoSize = True
        Me.lbl_printer_id_2_PrinterPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_id_2_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_printer_id_2_PrinterPreview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_id_2_PrinterPreview.Location = New System.Drawing.Point(135, 80)
        Me.lbl_printer_id_2_PrinterPreview.Name = "lbl_printer_id_2_PrinterPreview"
        Me.lbl_printer_id_2_PrinterPreview.Size = New System.Drawing.Size(62, 17)
        Me.lbl_printer_id_2_PrinterPreview.TabIndex = 12
        Me.lbl_printer_id_2_PrinterPreview.Text = "Printer ID"
        Me.lbl_printer_id_2_PrinterPreview.Visible = False
        '
        'lbl_time_2_PrinterPreview
        '
        Me.lbl_time_2_PrinterPreview.AutoSize = True
        Me.lbl_time_2_PrinterPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_time_2_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_time_2_PrinterPreview.ForeColor = System.Drawing.Color.White
        Me.lbl_time_2_PrinterPreview.Location = New System.Drawing.Point(109, 61)
        Me.lbl_time_2_PrinterPreview.Name = "lbl_time_2_PrinterPreview"
        Me.lbl_time_2_PrinterPreview.Size = New System.Drawing.Size(62, 17)
        Me.lbl_time_2_PrinterPreview.TabIndex = 10
        Me.lbl_time_2_PrinterPreview.Text = "10:32 PM"
        '
        'lbl_sent_by_2_PrinterPreview
        '
        Me.lbl_sent_by_2_PrinterPreview.AutoSize = True
        Me.lbl_sent_by_2_PrinterPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_sent_by_2_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_sent_by_2_PrinterPreview.ForeColor = System.Drawing.Color.White
        Me.lbl_sent_by_2_PrinterPreview.Location = New System.Drawing.Point(109, 36)
        Me.lbl_sent_by_2_PrinterPreview.Name = "lbl_sent_by_2_PrinterPreview"
        Me.lbl_sent_by_2_PrinterPreview.Size = New System.Drawing.Size(36, 17)
        Me.lbl_sent_by_2_PrinterPreview.TabIndex = 9
        Me.lbl_sent_by_2_PrinterPreview.Text = "Sam"
        '
        'lbl_printer_2_PrinterPreview
        '
        Me.lbl_printer_2_PrinterPreview.AutoSize = True
        Me.lbl_printer_2_PrinterPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_2_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_printer_2_PrinterPreview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_2_PrinterPreview.Location = New System.Drawing.Point(109, 11)
        Me.lbl_printer_2_PrinterPreview.Name = "lbl_printer_2_PrinterPreview"
        Me.lbl_printer_2_PrinterPreview.Size = New System.Drawing.Size(27, 17)
        Me.lbl_printer_2_PrinterPreview.TabIndex = 8
        Me.lbl_printer_2_PrinterPreview.Text = "Bar"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label90.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Silver
        Me.Label90.Location = New System.Drawing.Point(15, 61)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(68, 17)
        Me.Label90.TabIndex = 7
        Me.Label90.Text = "Time Sent:"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label91.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Silver
        Me.Label91.Location = New System.Drawing.Point(15, 36)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(54, 17)
        Me.Label91.TabIndex = 6
        Me.Label91.Text = "Sent by:"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label92.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Silver
        Me.Label92.Location = New System.Drawing.Point(15, 11)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(88, 17)
        Me.Label92.TabIndex = 5
        Me.Label92.Text = "Printer Name:"
        '
        'lbl_inv_2_PrinterPreview
        '
        Me.lbl_inv_2_PrinterPreview.AutoSize = True
        Me.lbl_inv_2_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_inv_2_PrinterPreview.ForeColor = System.Drawing.Color.Yellow
        Me.lbl_inv_2_PrinterPreview.Location = New System.Drawing.Point(163, -3)
        Me.lbl_inv_2_PrinterPreview.Name = "lbl_inv_2_PrinterPreview"
        Me.lbl_inv_2_PrinterPreview.Size = New System.Drawing.Size(38, 21)
        Me.lbl_inv_2_PrinterPreview.TabIndex = 5
        Me.lbl_inv_2_PrinterPreview.Text = "N/A"
        '
        'lbl_2_PrinterPreview
        '
        Me.lbl_2_PrinterPreview.AutoSize = True
        Me.lbl_2_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.lbl_2_PrinterPreview.ForeColor = System.Drawing.Color.White
        Me.lbl_2_PrinterPreview.Location = New System.Drawing.Point(3, 11)
        Me.lbl_2_PrinterPreview.Name = "lbl_2_PrinterPreview"
        Me.lbl_2_PrinterPreview.Size = New System.Drawing.Size(167, 140)
        Me.lbl_2_PrinterPreview.TabIndex = 4
        Me.lbl_2_PrinterPreview.Text = "1X CYO WRAP (WHITE)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • LAMB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • DOUBLE " & _
            "MEAT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • SCHNITZEL\r\n" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "**" & _
            "**** DESSERTS ******" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1X CHILLI BEEF (WHITE)"
        '
        'Panel4_PrinterPreview
        '
        Me.Panel4_PrinterPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4_PrinterPreview.Controls.Add(Me.Panel5_PrinterPreview)
        Me.Panel4_PrinterPreview.Controls.Add(Me.lbl_inv_1_PrinterPreview)
        Me.Panel4_PrinterPreview.Controls.Add(Me.lbl_1_PrinterPreview)
        Me.Panel4_PrinterPreview.Location = New System.Drawing.Point(0, 42)
        Me.Panel4_PrinterPreview.Name = "Panel4_PrinterPreview"
        Me.Panel4_PrinterPreview.Size = New System.Drawing.Size(200, 588)
        Me.Panel4_PrinterPreview.TabIndex = 765
        '
        'Panel5_PrinterPreview
        '
        Me.Panel5_PrinterPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel5_PrinterPreview.Controls.Add(Me.lbl_printer_id_1_PrinterPreview)
        Me.Panel5_PrinterPreview.Controls.Add(Me.lbl_time_1_PrinterPreview)
        Me.Panel5_PrinterPreview.Controls.Add(Me.lbl_sent_by_1_PrinterPreview)
        Me.Panel5_PrinterPreview.Controls.Add(Me.lbl_printer_1_PrinterPreview)
        Me.Panel5_PrinterPreview.Controls.Add(Me.Label99)
        Me.Panel5_PrinterPreview.Controls.Add(Me.Label100)
        Me.Panel5_PrinterPreview.Controls.Add(Me.Label101)
        Me.Panel5_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel5_PrinterPreview.Location = New System.Drawing.Point(-1, 486)
        Me.Panel5_PrinterPreview.Name = "Panel5_PrinterPreview"
        Me.Panel5_PrinterPreview.Size = New System.Drawing.Size(200, 100)
        Me.Panel5_PrinterPreview.TabIndex = 6
        '
        'lbl_printer_id_1_PrinterPreview
        '
        Me.lbl_printer_id_1_PrinterPreview.AutoSize = True
        Me.lbl_printer_id_1_PrinterPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_id_1_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_printer_id_1_PrinterPreview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_id_1_PrinterPreview.Location = New System.Drawing.Point(136, 80)
        Me.lbl_printer_id_1_PrinterPreview.Name = "lbl_printer_id_1_PrinterPreview"
        Me.lbl_printer_id_1_PrinterPreview.Size = New System.Drawing.Size(62, 17)
        Me.lbl_printer_id_1_PrinterPreview.TabIndex = 11
        Me.lbl_printer_id_1_PrinterPreview.Text = "Printer ID"
        Me.lbl_printer_id_1_PrinterPreview.Visible = False
        '
        'lbl_time_1_PrinterPreview
        '
        Me.lbl_time_1_PrinterPreview.AutoSize = True
        Me.lbl_time_1_PrinterPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_time_1_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_time_1_PrinterPreview.ForeColor = System.Drawing.Color.White
        Me.lbl_time_1_PrinterPreview.Location = New System.Drawing.Point(109, 62)
        Me.lbl_time_1_PrinterPreview.Name = "lbl_time_1_PrinterPreview"
        Me.lbl_time_1_PrinterPreview.Size = New System.Drawing.Size(62, 17)
        Me.lbl_time_1_PrinterPreview.TabIndex = 10
        Me.lbl_time_1_PrinterPreview.Text = "10:32 PM"
        '
        'lbl_sent_by_1_PrinterPreview
        '
        Me.lbl_sent_by_1_PrinterPreview.AutoSize = True
        Me.lbl_sent_by_1_PrinterPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_sent_by_1_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_sent_by_1_PrinterPreview.ForeColor = System.Drawing.Color.White
        Me.lbl_sent_by_1_PrinterPreview.Location = New System.Drawing.Point(109, 37)
        Me.lbl_sent_by_1_PrinterPreview.Name = "lbl_sent_by_1_PrinterPreview"
        Me.lbl_sent_by_1_PrinterPreview.Size = New System.Drawing.Size(36, 17)
        Me.lbl_sent_by_1_PrinterPreview.TabIndex = 9
        Me.lbl_sent_by_1_PrinterPreview.Text = "Sam"
        '
        'lbl_printer_1_PrinterPreview
        '
        Me.lbl_printer_1_PrinterPreview.AutoSize = True
        Me.lbl_printer_1_PrinterPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_printer_1_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_printer_1_PrinterPreview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_printer_1_PrinterPreview.Location = New System.Drawing.Point(109, 12)
        Me.lbl_printer_1_PrinterPreview.Name = "lbl_printer_1_PrinterPreview"
        Me.lbl_printer_1_PrinterPreview.Size = New System.Drawing.Size(50, 17)
        Me.lbl_printer_1_PrinterPreview.TabIndex = 8
        Me.lbl_printer_1_PrinterPreview.Text = "Kitchen"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label99.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Silver
        Me.Label99.Location = New System.Drawing.Point(15, 62)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(68, 17)
        Me.Label99.TabIndex = 7
        Me.Label99.Text = "Time Sent:"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label100.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Silver
        Me.Label100.Location = New System.Drawing.Point(15, 37)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(54, 17)
        Me.Label100.TabIndex = 6
        Me.Label100.Text = "Sent by:"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label101.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Silver
        Me.Label101.Location = New System.Drawing.Point(15, 12)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(88, 17)
        Me.Label101.TabIndex = 5
        Me.Label101.Text = "Printer Name:"
        '
        'lbl_inv_1_PrinterPreview
        '
        Me.lbl_inv_1_PrinterPreview.AutoSize = True
        Me.lbl_inv_1_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_inv_1_PrinterPreview.ForeColor = System.Drawing.Color.Yellow
        Me.lbl_inv_1_PrinterPreview.Location = New System.Drawing.Point(163, -3)
        Me.lbl_inv_1_PrinterPreview.Name = "lbl_inv_1_PrinterPreview"
        Me.lbl_inv_1_PrinterPreview.Size = New System.Drawing.Size(38, 21)
        Me.lbl_inv_1_PrinterPreview.TabIndex = 5
        Me.lbl_inv_1_PrinterPreview.Text = "N/A"
        '
        'lbl_1_PrinterPreview
        '
        Me.lbl_1_PrinterPreview.AutoSize = True
        Me.lbl_1_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.lbl_1_PrinterPreview.ForeColor = System.Drawing.Color.White
        Me.lbl_1_PrinterPreview.Location = New System.Drawing.Point(3, 11)
        Me.lbl_1_PrinterPreview.Name = "lbl_1_PrinterPreview"
        Me.lbl_1_PrinterPreview.Size = New System.Drawing.Size(167, 140)
        Me.lbl_1_PrinterPreview.TabIndex = 4
        Me.lbl_1_PrinterPreview.Text = "1X CYO WRAP (WHITE)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • LAMB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • DOUBLE " & _
            "MEAT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     • SCHNITZEL\r\n" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "**" & _
            "**** DESSERTS ******" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1X CHILLI BEEF (WHITE)"
        '
        'btnClose_PrinterPreview
        '
        Me.btnClose_PrinterPreview.BackColor = System.Drawing.Color.White
        Me.btnClose_PrinterPreview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnClose_PrinterPreview.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnClose_PrinterPreview.FlatAppearance.BorderSize = 0
        Me.btnClose_PrinterPreview.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnClose_PrinterPreview.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnClose_PrinterPreview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose_PrinterPreview.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose_PrinterPreview.ForeColor = System.Drawing.Color.Black
        Me.btnClose_PrinterPreview.Location = New System.Drawing.Point(0, -1)
        Me.btnClose_PrinterPreview.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnClose_PrinterPreview.Name = "btnClose_PrinterPreview"
        Me.btnClose_PrinterPreview.Size = New System.Drawing.Size(200, 43)
        Me.btnClose_PrinterPreview.TabIndex = 764
        Me.btnClose_PrinterPreview.Text = "&Close"
        Me.btnClose_PrinterPreview.UseVisualStyleBackColor = False
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.TextBox4.Location = New System.Drawing.Point(3000, 22)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(348, 152)
        Me.TextBox4.TabIndex = 958
        '
        'xPanel_PayTable
        '
        Me.xPanel_PayTable.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_PayTable.Controls.Add(Me.panelToHidePayTable)
        Me.xPanel_PayTable.Controls.Add(Me.lblPrinterLogsRightByTablePay)
        Me.xPanel_PayTable.Controls.Add(Me.Panel24)
        Me.xPanel_PayTable.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_PayTable.Name = "xPanel_PayTable"
        Me.xPanel_PayTable.Size = New System.Drawing.Size(1000, 723)
        Me.xPanel_PayTable.TabIndex = 866
        '
        'panelToHidePayTable
        '
        Me.panelToHidePayTable.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.panelToHidePayTable.Location = New System.Drawing.Point(0, 0)
        Me.panelToHidePayTable.Name = "panelToHidePayTable"
        Me.panelToHidePayTable.Size = New System.Drawing.Size(0, 0)
        Me.panelToHidePayTable.TabIndex = 875
        '
        'lblPrinterLogsRightByTablePay
        '
        Me.lblPrinterLogsRightByTablePay.AutoSize = True
        Me.lblPrinterLogsRightByTablePay.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.lblPrinterLogsRightByTablePay.ForeColor = System.Drawing.Color.White
        Me.lblPrinterLogsRightByTablePay.Location = New System.Drawing.Point(1004, 11)
        Me.lblPrinterLogsRightByTablePay.Name = "lblPrinterLogsRightByTablePay"
        Me.lblPrinterLogsRightByTablePay.Size = New System.Drawing.Size(0, 20)
        Me.lblPrinterLogsRightByTablePay.TabIndex = 928
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel24.Controls.Add(Me.btn100Dollars_2)
        Me.Panel24.Controls.Add(Me.btn_7_2)
        Me.Panel24.Controls.Add(Me.btn5Cents_2)
        Me.Panel24.Controls.Add(Me.Label7)
        Me.Panel24.Controls.Add(Me.btn10Cents_2)
        Me.Panel24.Controls.Add(Me.txtAmountEntered_2)
        Me.Panel24.Controls.Add(Me.btn20Cents_2)
    End Sub

End Class
