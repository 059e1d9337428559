Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        
        'x_btn_pro_16
        Me.x_btn_pro_16.UseVisualStyleBackColor = False
        Me.x_btn_pro_16.Visible = False
        'btnSkipAll
        Me.btnSkipAll.BackColor = System.Drawing.SystemColors.Control
        Me.btnSkipAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSkipAll.FlatAppearance.BorderSize = 0
        Me.btnSkipAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSkipAll.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.btnSkipAll.ForeColor = System.Drawing.Color.Black
        Me.btnSkipAll.Location = New System.Drawing.Point(752, 0)
        Me.btnSkipAll.Name = "btnSkipAll"
        Me.btnSkipAll.Size = New System.Drawing.Size(76, 52)
        Me.btnSkipAll.TabIndex = 842
        Me.btnSkipAll.Text = "Skip &All"
        Me.btnSkipAll.UseVisualStyleBackColor = False
        'x_btn_pro_32
        Me.x_btn_pro_32.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_32.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_32.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_32.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_32.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_32.Location = New System.Drawing.Point(115, 492)
        Me.x_btn_pro_32.Name = "x_btn_pro_32"
        Me.x_btn_pro_32.Size = New System.Drawing.Size(114, 83)
        Me.x_btn_pro_32.TabIndex = 833
        Me.x_btn_pro_32.UseVisualStyleBackColor = False
        Me.x_btn_pro_32.Visible = False
        'lblStatic
        Me.lblStatic.AutoSize = True
        Me.lblStatic.BackColor = System.Drawing.Color.Transparent
        Me.lblStatic.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lblStatic.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblStatic.Location = New System.Drawing.Point(586, 66)
        Me.lblStatic.Name = "lblStatic"
        Me.lblStatic.Size = New System.Drawing.Size(96, 20)
        Me.lblStatic.TabIndex = 3
        Me.lblStatic.Text = "Please select:"
        'x_btn_pro_22
        Me.x_btn_pro_22.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_22.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_22.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_22.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_22.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_22.Location = New System.Drawing.Point(115, 328)
        Me.x_btn_pro_22.Name = "x_btn_pro_22"
        Me.x_btn_pro_22.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_22.TabIndex = 823
        Me.x_btn_pro_22.UseVisualStyleBackColor = False
        Me.x_btn_pro_22.Visible = False
        'lblSelect
        Me.lblSelect.AutoSize = True
        Me.lblSelect.BackColor = System.Drawing.Color.Transparent
        Me.lblSelect.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.lblSelect.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lblSelect.Location = New System.Drawing.Point(677, 66)
        Me.lblSelect.Name = "lblSelect"
        Me.lblSelect.Size = New System.Drawing.Size(49, 20)
        Me.lblSelect.TabIndex = 2
        Me.lblSelect.Text = "Select"
        'x_btn_pro_15
        Me.x_btn_pro_15.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_15.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_15.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_15.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_15.Location = New System.Drawing.Point(460, 164)
        Me.x_btn_pro_15.Name = "x_btn_pro_15"
        Me.x_btn_pro_15.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_15.TabIndex = 816
        Me.x_btn_pro_15.UseVisualStyleBackColor = False
        Me.x_btn_pro_15.Visible = False
        'btnSkip
        Me.btnSkip.BackColor = System.Drawing.SystemColors.Control
        Me.btnSkip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSkip.FlatAppearance.BorderSize = 0
        Me.btnSkip.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSkip.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.btnSkip.ForeColor = System.Drawing.Color.Black
        Me.btnSkip.Location = New System.Drawing.Point(696, 0)
        Me.btnSkip.Name = "btnSkip"
        Me.btnSkip.Size = New System.Drawing.Size(55, 52)
        Me.btnSkip.TabIndex = 840
        Me.btnSkip.Text = "&Next"
        Me.btnSkip.UseVisualStyleBackColor = False
        'x_btn_pro_23
        Me.x_btn_pro_23.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_23.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_23.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_23.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_23.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_23.Location = New System.Drawing.Point(230, 328)
        Me.x_btn_pro_23.Name = "x_btn_pro_23"
        Me.x_btn_pro_23.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_23.TabIndex = 824
        Me.x_btn_pro_23.UseVisualStyleBackColor = False
        Me.x_btn_pro_23.Visible = False
        'x_btn_pro_10
        Me.x_btn_pro_10.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_10.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_10.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_10.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_10.Location = New System.Drawing.Point(460, 82)
        Me.x_btn_pro_10.Name = "x_btn_pro_10"
        Me.x_btn_pro_10.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_10.TabIndex = 811
        Me.x_btn_pro_10.UseVisualStyleBackColor = False
        Me.x_btn_pro_10.Visible = False
        'x_btn_pro_6
        Me.x_btn_pro_6.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_6.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_6.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_6.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_6.Location = New System.Drawing.Point(0, 82)
        Me.x_btn_pro_6.Name = "x_btn_pro_6"
        Me.x_btn_pro_6.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_6.TabIndex = 807
        Me.x_btn_pro_6.UseVisualStyleBackColor = False
        Me.x_btn_pro_6.Visible = False
        'x_btn_pro_27
        Me.x_btn_pro_27.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_27.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_27.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_27.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_27.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_27.Location = New System.Drawing.Point(115, 410)
        Me.x_btn_pro_27.Name = "x_btn_pro_27"
        Me.x_btn_pro_27.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_27.TabIndex = 828
        Me.x_btn_pro_27.UseVisualStyleBackColor = False
        Me.x_btn_pro_27.Visible = False
        'x_btn_pro_14
        Me.x_btn_pro_14.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_14.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_14.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_14.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_14.Location = New System.Drawing.Point(345, 164)
        Me.x_btn_pro_14.Name = "x_btn_pro_14"
        Me.x_btn_pro_14.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_14.TabIndex = 815
        Me.x_btn_pro_14.UseVisualStyleBackColor = False
        Me.x_btn_pro_14.Visible = False
        'x_btn_pro_28
        Me.x_btn_pro_28.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_28.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_28.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_28.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_28.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_28.Location = New System.Drawing.Point(230, 410)
        Me.x_btn_pro_28.Name = "x_btn_pro_28"
        Me.x_btn_pro_28.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_28.TabIndex = 829
        Me.x_btn_pro_28.UseVisualStyleBackColor = False
        Me.x_btn_pro_28.Visible = False
        'x_btn_pro_31
        Me.x_btn_pro_31.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_31.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_31.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_31.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_31.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_31.Location = New System.Drawing.Point(0, 492)
        Me.x_btn_pro_31.Name = "x_btn_pro_31"
        Me.x_btn_pro_31.Size = New System.Drawing.Size(114, 83)
        Me.x_btn_pro_31.TabIndex = 832
        Me.x_btn_pro_31.UseVisualStyleBackColor = False
        Me.x_btn_pro_31.Visible = False
        'x_btn_pro_11
        Me.x_btn_pro_11.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_11.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_11.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_11.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_11.Location = New System.Drawing.Point(0, 164)
        Me.x_btn_pro_11.Name = "x_btn_pro_11"
        Me.x_btn_pro_11.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_11.TabIndex = 812
        Me.x_btn_pro_11.UseVisualStyleBackColor = False
        Me.x_btn_pro_11.Visible = False
        'x_btn_pro_24
        Me.x_btn_pro_24.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_24.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_24.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_24.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_24.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_24.Location = New System.Drawing.Point(345, 328)
        Me.x_btn_pro_24.Name = "x_btn_pro_24"
        Me.x_btn_pro_24.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_24.TabIndex = 825
        Me.x_btn_pro_24.UseVisualStyleBackColor = False
        Me.x_btn_pro_24.Visible = False
        'x_btn_pro_9
        Me.x_btn_pro_9.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_9.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_9.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_9.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_9.Location = New System.Drawing.Point(345, 82)
        Me.x_btn_pro_9.Name = "x_btn_pro_9"
        Me.x_btn_pro_9.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_9.TabIndex = 810
        Me.x_btn_pro_9.UseVisualStyleBackColor = False
        Me.x_btn_pro_9.Visible = False
        'x_btn_pro_7
        Me.x_btn_pro_7.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_7.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_7.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_7.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_7.Location = New System.Drawing.Point(115, 82)
        Me.x_btn_pro_7.Name = "x_btn_pro_7"
        Me.x_btn_pro_7.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_7.TabIndex = 808
        Me.x_btn_pro_7.UseVisualStyleBackColor = False
        Me.x_btn_pro_7.Visible = False
        'x_btn_pro_26
        Me.x_btn_pro_26.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_26.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_26.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_26.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_26.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_26.Location = New System.Drawing.Point(0, 410)
        Me.x_btn_pro_26.Name = "x_btn_pro_26"
        Me.x_btn_pro_26.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_26.TabIndex = 827
        Me.x_btn_pro_26.UseVisualStyleBackColor = False
        Me.x_btn_pro_26.Visible = False
        'x_btn_pro_13
        Me.x_btn_pro_13.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_13.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_13.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_13.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_13.Location = New System.Drawing.Point(230, 164)
        Me.x_btn_pro_13.Name = "x_btn_pro_13"
        Me.x_btn_pro_13.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_13.TabIndex = 814
        Me.x_btn_pro_13.UseVisualStyleBackColor = False
        Me.x_btn_pro_13.Visible = False
        'x_btn_pro_29
        Me.x_btn_pro_29.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_29.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_29.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_29.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_29.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_29.Location = New System.Drawing.Point(345, 410)
        Me.x_btn_pro_29.Name = "x_btn_pro_29"
        Me.x_btn_pro_29.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_29.TabIndex = 830
        Me.x_btn_pro_29.UseVisualStyleBackColor = False
        Me.x_btn_pro_29.Visible = False
        'x_btn_pro_30
        Me.x_btn_pro_30.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_30.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_30.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_30.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_30.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_30.Location = New System.Drawing.Point(460, 410)
        Me.x_btn_pro_30.Name = "x_btn_pro_30"
        Me.x_btn_pro_30.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_30.TabIndex = 831
        Me.x_btn_pro_30.UseVisualStyleBackColor = False
        Me.x_btn_pro_30.Visible = False
        'x_btn_pro_12
        Me.x_btn_pro_12.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_12.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_12.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_12.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_12.Location = New System.Drawing.Point(115, 164)
        Me.x_btn_pro_12.Name = "x_btn_pro_12"
        Me.x_btn_pro_12.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_12.TabIndex = 813
        Me.x_btn_pro_12.UseVisualStyleBackColor = False
        Me.x_btn_pro_12.Visible = False
        'x_btn_pro_25
        Me.x_btn_pro_25.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_25.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_25.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_25.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_25.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_25.Location = New System.Drawing.Point(460, 328)
        Me.x_btn_pro_25.Name = "x_btn_pro_25"
        Me.x_btn_pro_25.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_25.TabIndex = 826
        Me.x_btn_pro_25.UseVisualStyleBackColor = False
        Me.x_btn_pro_25.Visible = False
        'x_btn_pro_8
        Me.x_btn_pro_8.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_8.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_8.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_8.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_8.Location = New System.Drawing.Point(230, 82)
        Me.x_btn_pro_8.Name = "x_btn_pro_8"
        Me.x_btn_pro_8.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_8.TabIndex = 809
        Me.x_btn_pro_8.UseVisualStyleBackColor = False
        Me.x_btn_pro_8.Visible = False
        'xPanel_Main
        Me.xPanel_Main.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.xPanel_Main.Controls.Add(Me.panelToHideMainForm)
        Me.xPanel_Main.Controls.Add(Me.btnSeparators)
        Me.xPanel_Main.Controls.Add(Me.lnkCustomerStatement)
        Me.xPanel_Main.Controls.Add(Me.btnOnlineOrdering)
        Me.xPanel_Main.Controls.Add(Me.lblTimeNow)
        Me.xPanel_Main.Controls.Add(Me.btn_show_pay)
        Me.xPanel_Main.Controls.Add(Me.printerLink_Main)
        Me.xPanel_Main.Controls.Add(Me.printerName_Main)
        Me.xPanel_Main.Controls.Add(Me.printerStatus_Main)
        Me.xPanel_Main.Controls.Add(Me.btnSendThenPay)
        Me.xPanel_Main.Controls.Add(Me.btnPayTake)
        Me.xPanel_Main.Controls.Add(Me.btnBarcodeSearch)
        Me.xPanel_Main.Controls.Add(Me.btnShowFloor)
        Me.xPanel_Main.Controls.Add(Me.Panel9)
        Me.xPanel_Main.Controls.Add(Me.btn_left_cat_4)
        Me.xPanel_Main.Controls.Add(Me.btn_left_cat_3)
        Me.xPanel_Main.Controls.Add(Me.btn_left_cat_2)
        Me.xPanel_Main.Controls.Add(Me.btn_left_cat_1)
        Me.xPanel_Main.Controls.Add(Me.btnAppendTakeaway)
        Me.xPanel_Main.Controls.Add(Me.btnEftpos_2)
        Me.xPanel_Main.Controls.Add(Me.btnCash_2)
        Me.xPanel_Main.Controls.Add(Me.lblTot)
        Me.xPanel_Main.Controls.Add(Me.btnAccount_2)
        Me.xPanel_Main.Controls.Add(Me.btnAddDiscount)
        Me.xPanel_Main.Controls.Add(Me.btn_cat_1)
        Me.xPanel_Main.Controls.Add(Me.lblLastOrder)
        Me.xPanel_Main.Controls.Add(Me.panelEmailTop)
        Me.xPanel_Main.Controls.Add(Me.lblLastOrderTotal)
        Me.xPanel_Main.Controls.Add(Me.btnClearSale)
        Me.xPanel_Main.Controls.Add(Me.btnAppend)
        Me.xPanel_Main.Controls.Add(Me.txtDiscount)
        Me.xPanel_Main.Controls.Add(Me.dgCart)
        Me.xPanel_Main.Controls.Add(Me.btn_print_half_way)
        Me.xPanel_Main.Controls.Add(Me.btnSelectTable)
        Me.xPanel_Main.Controls.Add(Me.btnMyCustomer)
        Me.xPanel_Main.Controls.Add(Me.btnDelivery)
        Me.xPanel_Main.Controls.Add(Me.btn_cat_3)
        Me.xPanel_Main.Controls.Add(Me.btn_cat_5)
        Me.xPanel_Main.Controls.Add(Me.btn_cat_4)
        Me.xPanel_Main.Controls.Add(Me.btn_cat_6)
        Me.xPanel_Main.Controls.Add(Me.btn_cat_2)
        Me.xPanel_Main.Controls.Add(Me.btnExitEftpos)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_1)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_2)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_3)
        Me.xPanel_Main.Controls.Add(Me.btnFirstPage)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_4)
        Me.xPanel_Main.Controls.Add(Me.btnNextPage)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_6)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_35)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_7)
        Me.xPanel_Main.Controls.Add(Me.lblTotal)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_8)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_30)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_9)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_25)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_11)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_20)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_12)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_15)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_13)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_10)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_14)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_5)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_16)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_34)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_17)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_33)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_18)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_32)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_19)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_31)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_21)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_29)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_22)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_28)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_23)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_27)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_24)
        Me.xPanel_Main.Controls.Add(Me.btn_pro_26)
        Me.xPanel_Main.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_Main.Name = "xPanel_Main"
        Me.xPanel_Main.Size = New System.Drawing.Size(1000, 683)
        Me.xPanel_Main.TabIndex = 859
        'panelToHideMainForm
        Me.panelToHideMainForm.Location = New System.Drawing.Point(0, 0)
        Me.panelToHideMainForm.Name = "panelToHideMainForm"
        Me.panelToHideMainForm.Size = New System.Drawing.Size(0, 0)
        Me.panelToHideMainForm.TabIndex = 921
        'btnSeparators
        Me.btnSeparators.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnSeparators.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSeparators.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSeparators.Font = New System.Drawing.Font("Segoe UI", 8.55!)
        Me.btnSeparators.ForeColor = System.Drawing.Color.Transparent
        Me.btnSeparators.Location = New System.Drawing.Point(232, 597)
        Me.btnSeparators.Name = "btnSeparators"
        Me.btnSeparators.Size = New System.Drawing.Size(41, 75)
        Me.btnSeparators.TabIndex = 920
        Me.btnSeparators.Text = "****"
        Me.btnSeparators.UseVisualStyleBackColor = False
        Me.btnSeparators.Visible = False
        'lnkCustomerStatement
        Me.lnkCustomerStatement.AutoSize = True
        Me.lnkCustomerStatement.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.lnkCustomerStatement.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.lnkCustomerStatement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.lnkCustomerStatement.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkCustomerStatement.Location = New System.Drawing.Point(612, 25)
        Me.lnkCustomerStatement.Name = "lnkCustomerStatement"
        Me.lnkCustomerStatement.Size = New System.Drawing.Size(75, 21)
        Me.lnkCustomerStatement.TabIndex = 919
        Me.lnkCustomerStatement.TabStop = True
        Me.lnkCustomerStatement.Text = "Recharge"
        'btnOnlineOrdering
        Me.btnOnlineOrdering.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnOnlineOrdering.BackgroundImage = My.Resources.Resources.online_orders
        Me.btnOnlineOrdering.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnOnlineOrdering.FlatAppearance.BorderSize = 0
        Me.btnOnlineOrdering.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOnlineOrdering.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOnlineOrdering.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnOnlineOrdering.Location = New System.Drawing.Point(5000, 5000)
        Me.btnOnlineOrdering.Name = "btnOnlineOrdering"
        Me.btnOnlineOrdering.Size = New System.Drawing.Size(98, 32)
        Me.btnOnlineOrdering.TabIndex = 918
        Me.btnOnlineOrdering.UseVisualStyleBackColor = False
        'lblTimeNow
        Me.lblTimeNow.AutoSize = True
        Me.lblTimeNow.BackColor = System.Drawing.Color.Transparent
        Me.lblTimeNow.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.lblTimeNow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblTimeNow.Location = New System.Drawing.Point(334, 638)
        Me.lblTimeNow.Name = "lblTimeNow"
        Me.lblTimeNow.Size = New System.Drawing.Size(0, 37)
        Me.lblTimeNow.TabIndex = 916
        'btn_show_pay
        Me.btn_show_pay.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btn_show_pay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn_show_pay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_show_pay.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.btn_show_pay.ForeColor = System.Drawing.Color.Transparent
        Me.btn_show_pay.Image = My.Resources.Resources.pay_now
        Me.btn_show_pay.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_show_pay.Location = New System.Drawing.Point(553, 605)
        Me.btn_show_pay.Name = "btn_show_pay"
        Me.btn_show_pay.Size = New System.Drawing.Size(154, 72)
        Me.btn_show_pay.TabIndex = 860
        Me.btn_show_pay.Text = "&Pay Now!"
        Me.btn_show_pay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_show_pay.UseVisualStyleBackColor = False
        'printerLink_Main
        Me.printerLink_Main.AutoSize = True
        Me.printerLink_Main.LinkColor = System.Drawing.Color.DimGray
        Me.printerLink_Main.Location = New System.Drawing.Point(429, 21)
        Me.printerLink_Main.Name = "printerLink_Main"
        Me.printerLink_Main.Size = New System.Drawing.Size(62, 13)
        Me.printerLink_Main.TabIndex = 901
        Me.printerLink_Main.TabStop = True
        Me.printerLink_Main.Text = "1 in queue"
        Me.printerLink_Main.Visible = False
        'printerName_Main
        Me.printerName_Main.AutoSize = True
        Me.printerName_Main.ForeColor = System.Drawing.Color.White
        Me.printerName_Main.Location = New System.Drawing.Point(429, 6)
        Me.printerName_Main.Name = "printerName_Main"
        Me.printerName_Main.Size = New System.Drawing.Size(24, 13)
        Me.printerName_Main.TabIndex = 900
        Me.printerName_Main.Text = "Bar"
        Me.printerName_Main.Visible = False
        'printerStatus_Main
        Me.printerStatus_Main.Image = My.Resources.Resources.printerOffline
        Me.printerStatus_Main.Location = New System.Drawing.Point(397, 4)
        Me.printerStatus_Main.Name = "printerStatus_Main"
        Me.printerStatus_Main.Size = New System.Drawing.Size(32, 32)
        Me.printerStatus_Main.TabIndex = 899
        Me.printerStatus_Main.TabStop = False
        Me.printerStatus_Main.Visible = False
        'btnSendThenPay
        Me.btnSendThenPay.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnSendThenPay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnSendThenPay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendThenPay.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.btnSendThenPay.ForeColor = System.Drawing.Color.White
        Me.btnSendThenPay.Image = My.Resources.Resources.sendPay
        Me.btnSendThenPay.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSendThenPay.Location = New System.Drawing.Point(711, 604)
        Me.btnSendThenPay.Name = "btnSendThenPay"
        Me.btnSendThenPay.Size = New System.Drawing.Size(175, 72)
        Me.btnSendThenPay.TabIndex = 889
        Me.btnSendThenPay.Text = "&Send Order" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "then Pay"
        Me.btnSendThenPay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSendThenPay.UseVisualStyleBackColor = False
        Me.btnSendThenPay.Visible = False
        'btnPayTake
        Me.btnPayTake.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPayTake.BackgroundImage = My.Resources.Resources.PayTake
        Me.btnPayTake.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPayTake.FlatAppearance.BorderSize = 0
        Me.btnPayTake.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPayTake.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.btnPayTake.ForeColor = System.Drawing.Color.White
        Me.btnPayTake.Location = New System.Drawing.Point(132, 0)
        Me.btnPayTake.Name = "btnPayTake"
        Me.btnPayTake.Size = New System.Drawing.Size(41, 41)
        Me.btnPayTake.TabIndex = 888
        Me.btnPayTake.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPayTake.UseVisualStyleBackColor = False
        'btnBarcodeSearch
        Me.btnBarcodeSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnBarcodeSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnBarcodeSearch.FlatAppearance.BorderSize = 0
        Me.btnBarcodeSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBarcodeSearch.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.btnBarcodeSearch.ForeColor = System.Drawing.Color.Transparent
        Me.btnBarcodeSearch.Location = New System.Drawing.Point(2, 597)
        Me.btnBarcodeSearch.Name = "btnBarcodeSearch"
        Me.btnBarcodeSearch.Size = New System.Drawing.Size(129, 74)
        Me.btnBarcodeSearch.TabIndex = 887
        Me.btnBarcodeSearch.Text = "Barcode Search"
        Me.btnBarcodeSearch.UseVisualStyleBackColor = False
        'btnShowFloor
        Me.btnShowFloor.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnShowFloor.BackgroundImage = My.Resources.Resources.home
        Me.btnShowFloor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnShowFloor.FlatAppearance.BorderSize = 0
        Me.btnShowFloor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShowFloor.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.btnShowFloor.ForeColor = System.Drawing.Color.White
        Me.btnShowFloor.Location = New System.Drawing.Point(6, 0)
        Me.btnShowFloor.Name = "btnShowFloor"
        Me.btnShowFloor.Size = New System.Drawing.Size(115, 41)
        Me.btnShowFloor.TabIndex = 886
        Me.btnShowFloor.Text = "Home"
        Me.btnShowFloor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnShowFloor.UseVisualStyleBackColor = False
        'Panel9
        Me.Panel9.BackColor = System.Drawing.Color.DimGray
        Me.Panel9.Location = New System.Drawing.Point(131, 48)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(2, 548)
        Me.Panel9.TabIndex = 885
        'btn_left_cat_4
        Me.btn_left_cat_4.BackColor = System.Drawing.SystemColors.Control
        Me.btn_left_cat_4.FlatAppearance.BorderSize = 0
        Me.btn_left_cat_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_left_cat_4.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btn_left_cat_4.ForeColor = System.Drawing.Color.White
        Me.btn_left_cat_4.Location = New System.Drawing.Point(0, 459)
        Me.btn_left_cat_4.Name = "btn_left_cat_4"
        Me.btn_left_cat_4.Size = New System.Drawing.Size(30, 137)
        Me.btn_left_cat_4.TabIndex = 884
        Me.btn_left_cat_4.Text = "4"
        Me.btn_left_cat_4.UseVisualStyleBackColor = False
        'btn_left_cat_3
        Me.btn_left_cat_3.BackColor = System.Drawing.SystemColors.Control
        Me.btn_left_cat_3.FlatAppearance.BorderSize = 0
        Me.btn_left_cat_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_left_cat_3.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btn_left_cat_3.ForeColor = System.Drawing.Color.White
        Me.btn_left_cat_3.Location = New System.Drawing.Point(0, 321)
        Me.btn_left_cat_3.Name = "btn_left_cat_3"
        Me.btn_left_cat_3.Size = New System.Drawing.Size(30, 137)
        Me.btn_left_cat_3.TabIndex = 883
        Me.btn_left_cat_3.Text = "3"
        Me.btn_left_cat_3.UseVisualStyleBackColor = False
        'btn_left_cat_2
        Me.btn_left_cat_2.BackColor = System.Drawing.SystemColors.Control
        Me.btn_left_cat_2.FlatAppearance.BorderSize = 0
        Me.btn_left_cat_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_left_cat_2.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btn_left_cat_2.ForeColor = System.Drawing.Color.White
        Me.btn_left_cat_2.Location = New System.Drawing.Point(0, 185)
        Me.btn_left_cat_2.Name = "btn_left_cat_2"
        Me.btn_left_cat_2.Size = New System.Drawing.Size(30, 135)
        Me.btn_left_cat_2.TabIndex = 882
        Me.btn_left_cat_2.Text = "2"
        Me.btn_left_cat_2.UseVisualStyleBackColor = False
        'btn_left_cat_1
        Me.btn_left_cat_1.BackColor = System.Drawing.SystemColors.Control
        Me.btn_left_cat_1.FlatAppearance.BorderSize = 0
        Me.btn_left_cat_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_left_cat_1.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btn_left_cat_1.ForeColor = System.Drawing.Color.White
        Me.btn_left_cat_1.Location = New System.Drawing.Point(0, 48)
        Me.btn_left_cat_1.Name = "btn_left_cat_1"
        Me.btn_left_cat_1.Size = New System.Drawing.Size(30, 136)
        Me.btn_left_cat_1.TabIndex = 881
        Me.btn_left_cat_1.Text = "1"
        Me.btn_left_cat_1.UseVisualStyleBackColor = False
        'btnAppendTakeaway
        Me.btnAppendTakeaway.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnAppendTakeaway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnAppendTakeaway.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAppendTakeaway.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.btnAppendTakeaway.ForeColor = System.Drawing.Color.White
        Me.btnAppendTakeaway.Image = My.Resources.Resources.append
        Me.btnAppendTakeaway.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAppendTakeaway.Location = New System.Drawing.Point(711, 528)
        Me.btnAppendTakeaway.Name = "btnAppendTakeaway"
        Me.btnAppendTakeaway.Size = New System.Drawing.Size(197, 34)
        Me.btnAppendTakeaway.TabIndex = 879
        Me.btnAppendTakeaway.Text = "&Append"
        Me.btnAppendTakeaway.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAppendTakeaway.UseVisualStyleBackColor = False
        Me.btnAppendTakeaway.Visible = False
        'btnEftpos_2
        Me.btnEftpos_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnEftpos_2.BackgroundImage = My.Resources.Resources.eftpos
        Me.btnEftpos_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnEftpos_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEftpos_2.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.btnEftpos_2.ForeColor = System.Drawing.Color.White
        Me.btnEftpos_2.Location = New System.Drawing.Point(819, 604)
        Me.btnEftpos_2.Name = "btnEftpos_2"
        Me.btnEftpos_2.Size = New System.Drawing.Size(68, 72)
        Me.btnEftpos_2.TabIndex = 872
        Me.btnEftpos_2.Text = "Eftpos"
        Me.btnEftpos_2.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnEftpos_2.UseVisualStyleBackColor = False
        'btnCash_2
        Me.btnCash_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCash_2.BackgroundImage = My.Resources.Resources.payCash
        Me.btnCash_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCash_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCash_2.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.btnCash_2.ForeColor = System.Drawing.Color.White
        Me.btnCash_2.Location = New System.Drawing.Point(711, 604)
        Me.btnCash_2.Name = "btnCash_2"
        Me.btnCash_2.Size = New System.Drawing.Size(109, 72)
        Me.btnCash_2.TabIndex = 873
        Me.btnCash_2.Text = "Cash"
        Me.btnCash_2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCash_2.UseVisualStyleBackColor = False
        'lblTot
        Me.lblTot.AutoSize = True
        Me.lblTot.BackColor = System.Drawing.Color.Transparent
        Me.lblTot.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.lblTot.ForeColor = System.Drawing.Color.White
        Me.lblTot.Location = New System.Drawing.Point(799, 560)
        Me.lblTot.Name = "lblTot"
        Me.lblTot.Size = New System.Drawing.Size(83, 37)
        Me.lblTot.TabIndex = 862
        Me.lblTot.Text = "Total:"
        'btnAccount_2
        Me.btnAccount_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnAccount_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnAccount_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAccount_2.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.btnAccount_2.ForeColor = System.Drawing.Color.White
        Me.btnAccount_2.Image = My.Resources.Resources.process_now
        Me.btnAccount_2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAccount_2.Location = New System.Drawing.Point(886, 604)
        Me.btnAccount_2.Name = "btnAccount_2"
        Me.btnAccount_2.Size = New System.Drawing.Size(104, 72)
        Me.btnAccount_2.TabIndex = 861
        Me.btnAccount_2.Text = "&Send to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kitchen!"
        Me.btnAccount_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAccount_2.UseVisualStyleBackColor = False
        Me.btnAccount_2.Visible = False
        'btnAddDiscount
        Me.btnAddDiscount.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnAddDiscount.FlatAppearance.BorderSize = 0
        Me.btnAddDiscount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddDiscount.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.btnAddDiscount.ForeColor = System.Drawing.Color.White
        Me.btnAddDiscount.Location = New System.Drawing.Point(272, 597)
        Me.btnAddDiscount.Name = "btnAddDiscount"
        Me.btnAddDiscount.Size = New System.Drawing.Size(61, 49)
        Me.btnAddDiscount.TabIndex = 859
        Me.btnAddDiscount.Text = "Discount"
        Me.btnAddDiscount.UseVisualStyleBackColor = False
        Me.btnAddDiscount.Visible = False
        'btn_cat_1
        Me.btn_cat_1.BackColor = System.Drawing.SystemColors.Control
        Me.btn_cat_1.FlatAppearance.BorderSize = 0
        Me.btn_cat_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_cat_1.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.btn_cat_1.ForeColor = System.Drawing.Color.Transparent
        Me.btn_cat_1.Location = New System.Drawing.Point(31, 48)
        Me.btn_cat_1.Name = "btn_cat_1"
        Me.btn_cat_1.Size = New System.Drawing.Size(100, 90)
        Me.btn_cat_1.TabIndex = 794
        Me.btn_cat_1.Text = "Entree"
        Me.btn_cat_1.UseVisualStyleBackColor = False
        Me.btn_cat_1.Visible = False
        'lblLastOrder
        Me.lblLastOrder.AutoSize = True
        Me.lblLastOrder.BackColor = System.Drawing.Color.Transparent
        Me.lblLastOrder.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblLastOrder.ForeColor = System.Drawing.Color.DarkGray
        Me.lblLastOrder.Location = New System.Drawing.Point(708, 578)
        Me.lblLastOrder.Name = "lblLastOrder"
        Me.lblLastOrder.Size = New System.Drawing.Size(64, 15)
        Me.lblLastOrder.TabIndex = 858
        Me.lblLastOrder.Text = "Last Order:"
        Me.lblLastOrder.Visible = False
        'panelEmailTop
        Me.panelEmailTop.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.panelEmailTop.Controls.Add(Me.btnPreview)
        Me.panelEmailTop.Controls.Add(Me.Label17)
        Me.panelEmailTop.Controls.Add(Me.Label16)
        Me.panelEmailTop.Controls.Add(Me.Label13)
        Me.panelEmailTop.Controls.Add(Me.Label12)
        Me.panelEmailTop.Controls.Add(Me.Label11)
        Me.panelEmailTop.Controls.Add(Me.lblDesc)
        Me.panelEmailTop.Controls.Add(Me.Label10)
        Me.panelEmailTop.Location = New System.Drawing.Point(711, 1)
        Me.panelEmailTop.Name = "panelEmailTop"
        Me.panelEmailTop.Size = New System.Drawing.Size(279, 47)
        Me.panelEmailTop.TabIndex = 678
        'btnPreview
        Me.btnPreview.BackColor = System.Drawing.Color.Gray
        Me.btnPreview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnPreview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPreview.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.btnPreview.ForeColor = System.Drawing.Color.Transparent
        Me.btnPreview.Location = New System.Drawing.Point(180, 3)
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(95, 34)
        Me.btnPreview.TabIndex = 715
        Me.btnPreview.Text = "Preview"
        Me.btnPreview.UseVisualStyleBackColor = False
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(831, 10)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(11, 17)
        Me.Label17.TabIndex = 190
        Me.Label17.Text = "|"
        Me.Label17.Visible = False
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(791, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(11, 17)
        Me.Label16.TabIndex = 189
        Me.Label16.Text = "|"
        Me.Label16.Visible = False
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(808, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(86, 17)
        Me.Label13.TabIndex = 186
        Me.Label13.Text = "Sell (inc. GST)"
        Me.Label13.Visible = False
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(807, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 17)
        Me.Label12.TabIndex = 185
        Me.Label12.Text = "Stock"
        Me.Label12.Visible = False
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(831, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(42, 17)
        Me.Label11.TabIndex = 184
        Me.Label11.Text = "Line 1"
        Me.Label11.Visible = False
        'lblDesc
        Me.lblDesc.AutoSize = True
        Me.lblDesc.BackColor = System.Drawing.Color.Transparent
        Me.lblDesc.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.lblDesc.ForeColor = System.Drawing.Color.Black
        Me.lblDesc.Location = New System.Drawing.Point(4, 9)
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Size = New System.Drawing.Size(85, 20)
        Me.lblDesc.TabIndex = 183
        Me.lblDesc.Text = "Description"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(808, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 17)
        Me.Label10.TabIndex = 175
        Me.Label10.Text = "Picture"
        Me.Label10.Visible = False
        'lblLastOrderTotal
        Me.lblLastOrderTotal.AutoSize = True
        Me.lblLastOrderTotal.BackColor = System.Drawing.Color.Transparent
        Me.lblLastOrderTotal.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblLastOrderTotal.ForeColor = System.Drawing.Color.DarkGray
        
    End Sub
End Class
