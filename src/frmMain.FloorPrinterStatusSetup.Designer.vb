Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        '
        'btn_7_covers
        '
        Me.btn_7_covers.ForeColor = System.Drawing.Color.White
        Me.btn_7_covers.Location = New System.Drawing.Point(27, 182)
        Me.btn_7_covers.Name = "btn_7_covers"
        Me.btn_7_covers.Size = New System.Drawing.Size(102, 70)
        Me.btn_7_covers.TabIndex = 754
        Me.btn_7_covers.Text = "7"
        Me.btn_7_covers.UseVisualStyleBackColor = False
        '
        'btn_3_covers
        '
        Me.btn_3_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_3_covers.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_3_covers.FlatAppearance.BorderSize = 0
        Me.btn_3_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_3_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_3_covers.ForeColor = System.Drawing.Color.White
        Me.btn_3_covers.Location = New System.Drawing.Point(233, 40)
        Me.btn_3_covers.Name = "btn_3_covers"
        Me.btn_3_covers.Size = New System.Drawing.Size(102, 70)
        Me.btn_3_covers.TabIndex = 762
        Me.btn_3_covers.Text = "3"
        Me.btn_3_covers.UseVisualStyleBackColor = False
        '
        'btn_14_covers
        '
        Me.btn_14_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_14_covers.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_14_covers.FlatAppearance.BorderSize = 0
        Me.btn_14_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_14_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_14_covers.ForeColor = System.Drawing.Color.White
        Me.btn_14_covers.Location = New System.Drawing.Point(130, 324)
        Me.btn_14_covers.Name = "btn_14_covers"
        Me.btn_14_covers.Size = New System.Drawing.Size(102, 70)
        Me.btn_14_covers.TabIndex = 767
        Me.btn_14_covers.Text = "14"
        Me.btn_14_covers.UseVisualStyleBackColor = False
        '
        'btn_1_covers
        '
        Me.btn_1_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_1_covers.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_1_covers.FlatAppearance.BorderSize = 0
        Me.btn_1_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_1_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_1_covers.ForeColor = System.Drawing.Color.White
        Me.btn_1_covers.Location = New System.Drawing.Point(27, 40)
        Me.btn_1_covers.Name = "btn_1_covers"
        Me.btn_1_covers.Size = New System.Drawing.Size(102, 70)
        Me.btn_1_covers.TabIndex = 760
        Me.btn_1_covers.Text = "1"
        Me.btn_1_covers.UseVisualStyleBackColor = False
        '
        'btn_8_covers
        '
        Me.btn_8_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_8_covers.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_8_covers.FlatAppearance.BorderSize = 0
        Me.btn_8_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_8_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_8_covers.ForeColor = System.Drawing.Color.White
        Me.btn_8_covers.Location = New System.Drawing.Point(130, 182)
        Me.btn_8_covers.Name = "btn_8_covers"
        Me.btn_8_covers.Size = New System.Drawing.Size(102, 70)
        Me.btn_8_covers.TabIndex = 755
        Me.btn_8_covers.Text = "8"
        Me.btn_8_covers.UseVisualStyleBackColor = False
        '
        'btn_6_covers
        '
        Me.btn_6_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_6_covers.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_6_covers.FlatAppearance.BorderSize = 0
        Me.btn_6_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_6_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_6_covers.ForeColor = System.Drawing.Color.White
        Me.btn_6_covers.Location = New System.Drawing.Point(233, 111)
        Me.btn_6_covers.Name = "btn_6_covers"
        Me.btn_6_covers.Size = New System.Drawing.Size(102, 70)
        Me.btn_6_covers.TabIndex = 759
        Me.btn_6_covers.Text = "6"
        Me.btn_6_covers.UseVisualStyleBackColor = False
        '
        'btn_13_covers
        '
        Me.btn_13_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_13_covers.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_13_covers.FlatAppearance.BorderSize = 0
        Me.btn_13_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_13_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_13_covers.ForeColor = System.Drawing.Color.White
        Me.btn_13_covers.Location = New System.Drawing.Point(27, 324)
        Me.btn_13_covers.Name = "btn_13_covers"
        Me.btn_13_covers.Size = New System.Drawing.Size(102, 70)
        Me.btn_13_covers.TabIndex = 766
        Me.btn_13_covers.Text = "13"
        Me.btn_13_covers.UseVisualStyleBackColor = False
        '
        'btn_10_covers
        '
        Me.btn_10_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_10_covers.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_10_covers.FlatAppearance.BorderSize = 0
        Me.btn_10_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_10_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_10_covers.ForeColor = System.Drawing.Color.White
        Me.btn_10_covers.Location = New System.Drawing.Point(27, 253)
        Me.btn_10_covers.Name = "btn_10_covers"
        Me.btn_10_covers.Size = New System.Drawing.Size(102, 70)
        Me.btn_10_covers.TabIndex = 763
        Me.btn_10_covers.Text = "10"
        Me.btn_10_covers.UseVisualStyleBackColor = False
        '
        'btn_9_covers
        '
        Me.btn_9_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_9_covers.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_9_covers.FlatAppearance.BorderSize = 0
        Me.btn_9_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_9_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_9_covers.ForeColor = System.Drawing.Color.White
        Me.btn_9_covers.Location = New System.Drawing.Point(233, 182)
        Me.btn_9_covers.Name = "btn_9_covers"
        Me.btn_9_covers.Size = New System.Drawing.Size(102, 70)
        Me.btn_9_covers.TabIndex = 756
        Me.btn_9_covers.Text = "9"
        Me.btn_9_covers.UseVisualStyleBackColor = False
        '
        'btn_5_covers
        '
        Me.btn_5_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_5_covers.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_5_covers.FlatAppearance.BorderSize = 0
        Me.btn_5_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_5_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_5_covers.ForeColor = System.Drawing.Color.White
        Me.btn_5_covers.Location = New System.Drawing.Point(130, 111)
        Me.btn_5_covers.Name = "btn_5_covers"
        Me.btn_5_covers.Size = New System.Drawing.Size(102, 70)
        Me.btn_5_covers.TabIndex = 758
        Me.btn_5_covers.Text = "5"
        Me.btn_5_covers.UseVisualStyleBackColor = False
        '
        'btn_12_covers
        '
        Me.btn_12_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_12_covers.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_12_covers.FlatAppearance.BorderSize = 0
        Me.btn_12_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_12_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_12_covers.ForeColor = System.Drawing.Color.White
        Me.btn_12_covers.Location = New System.Drawing.Point(233, 253)
        Me.btn_12_covers.Name = "btn_12_covers"
        Me.btn_12_covers.Size = New System.Drawing.Size(102, 70)
        Me.btn_12_covers.TabIndex = 765
        Me.btn_12_covers.Text = "12"
        Me.btn_12_covers.UseVisualStyleBackColor = False
        '
        'btn_11_covers
        '
        Me.btn_11_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_11_covers.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_11_covers.FlatAppearance.BorderSize = 0
        Me.btn_11_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_11_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_11_covers.ForeColor = System.Drawing.Color.White
        Me.btn_11_covers.Location = New System.Drawing.Point(130, 253)
        Me.btn_11_covers.Name = "btn_11_covers"
        Me.btn_11_covers.Size = New System.Drawing.Size(102, 70)
        Me.btn_11_covers.TabIndex = 764
        Me.btn_11_covers.Text = "11"
        Me.btn_11_covers.UseVisualStyleBackColor = False
        '
        'btn_4_covers
        '
        Me.btn_4_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_4_covers.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_4_covers.FlatAppearance.BorderSize = 0
        Me.btn_4_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_4_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_4_covers.ForeColor = System.Drawing.Color.White
        Me.btn_4_covers.Location = New System.Drawing.Point(27, 111)
        Me.btn_4_covers.Name = "btn_4_covers"
        Me.btn_4_covers.Size = New System.Drawing.Size(102, 70)
        Me.btn_4_covers.TabIndex = 757
        Me.btn_4_covers.Text = "4"
        Me.btn_4_covers.UseVisualStyleBackColor = False
        '
        'btn5
        '
        Me.btn5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn5.FlatAppearance.BorderSize = 2
        Me.btn5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn5.Font = New System.Drawing.Font("Segoe UI", 11.05!)
        Me.btn5.ForeColor = System.Drawing.Color.White
        Me.btn5.Location = New System.Drawing.Point(266, 44)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(85, 51)
        Me.btn5.TabIndex = 854
        Me.btn5.Text = "Tab"
        Me.btn5.UseVisualStyleBackColor = False
        '
        'btn4
        '
        Me.btn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn4.FlatAppearance.BorderSize = 2
        Me.btn4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn4.Font = New System.Drawing.Font("Segoe UI", 10.05!)
        Me.btn4.ForeColor = System.Drawing.Color.Transparent
        Me.btn4.Location = New System.Drawing.Point(266, 96)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(85, 51)
        Me.btn4.TabIndex = 853
        Me.btn4.Text = "Downstairs"
        Me.btn4.UseVisualStyleBackColor = False
        '
        'tbl102
        '
        Me.tbl102.BackColor = System.Drawing.SystemColors.Control
        Me.tbl102.FlatAppearance.BorderSize = 0
        Me.tbl102.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl102.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl102.ForeColor = System.Drawing.Color.Transparent
        Me.tbl102.Location = New System.Drawing.Point(1, 150)
        Me.tbl102.Name = "tbl102"
        Me.tbl102.Size = New System.Drawing.Size(120, 49)
        Me.tbl102.TabIndex = 867
        Me.tbl102.Text = "  102"
        Me.tbl102.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl102.UseVisualStyleBackColor = False
        Me.tbl102.Visible = False
        '
        'btn3
        '
        Me.btn3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn3.FlatAppearance.BorderSize = 2
        Me.btn3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn3.Font = New System.Drawing.Font("Segoe UI", 10.05!)
        Me.btn3.ForeColor = System.Drawing.Color.Transparent
        Me.btn3.Location = New System.Drawing.Point(177, 96)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(85, 51)
        Me.btn3.TabIndex = 852
        Me.btn3.Text = "Upstairs"
        Me.btn3.UseVisualStyleBackColor = False
        '
        'tbl140
        '
        Me.tbl140.BackColor = System.Drawing.SystemColors.Control
        Me.tbl140.FlatAppearance.BorderSize = 0
        Me.tbl140.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl140.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl140.ForeColor = System.Drawing.Color.Transparent
        Me.tbl140.Location = New System.Drawing.Point(365, 150)
        Me.tbl140.Name = "tbl140"
        Me.tbl140.Size = New System.Drawing.Size(120, 49)
        Me.tbl140.TabIndex = 905
        Me.tbl140.Text = " 140"
        Me.tbl140.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl140.UseVisualStyleBackColor = False
        Me.tbl140.Visible = False
        '
        'btn2
        '
        Me.btn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn2.FlatAppearance.BorderSize = 2
        Me.btn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn2.Font = New System.Drawing.Font("Segoe UI", 10.05!)
        Me.btn2.ForeColor = System.Drawing.Color.Transparent
        Me.btn2.Location = New System.Drawing.Point(88, 96)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(85, 51)
        Me.btn2.TabIndex = 851
        Me.btn2.Text = "Outside"
        Me.btn2.UseVisualStyleBackColor = False
        '
        'tbl127
        '
        Me.tbl127.BackColor = System.Drawing.SystemColors.Control
        Me.tbl127.FlatAppearance.BorderSize = 0
        Me.tbl127.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl127.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl127.ForeColor = System.Drawing.Color.Transparent
        Me.tbl127.Location = New System.Drawing.Point(244, 150)
        Me.tbl127.Name = "tbl127"
        Me.tbl127.Size = New System.Drawing.Size(120, 49)
        Me.tbl127.TabIndex = 892
        Me.tbl127.Text = " 127"
        Me.tbl127.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl127.UseVisualStyleBackColor = False
        Me.tbl127.Visible = False
        '
        'btn1
        '
        Me.btn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn1.FlatAppearance.BorderSize = 2
        Me.btn1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn1.Font = New System.Drawing.Font("Segoe UI", 10.05!)
        Me.btn1.ForeColor = System.Drawing.Color.Transparent
        Me.btn1.Location = New System.Drawing.Point(-1, 96)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(85, 51)
        Me.btn1.TabIndex = 850
        Me.btn1.Text = "Inside"
        Me.btn1.UseVisualStyleBackColor = False
        '
        'tbl139
        '
        Me.tbl139.BackColor = System.Drawing.SystemColors.Control
        Me.tbl139.FlatAppearance.BorderSize = 0
        Me.tbl139.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl139.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl139.ForeColor = System.Drawing.Color.Transparent
        Me.tbl139.Location = New System.Drawing.Point(365, 150)
        Me.tbl139.Name = "tbl139"
        Me.tbl139.Size = New System.Drawing.Size(120, 49)
        Me.tbl139.TabIndex = 904
        Me.tbl139.Text = " 139"
        Me.tbl139.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl139.UseVisualStyleBackColor = False
        Me.tbl139.Visible = False
        '
        'btnRefresh
        '
        Me.btnRefresh.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnRefresh.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefresh.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.btnRefresh.ForeColor = System.Drawing.Color.Transparent
        Me.btnRefresh.Location = New System.Drawing.Point(132, 0)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(42, 46)
        Me.btnRefresh.TabIndex = 842
        Me.btnRefresh.UseVisualStyleBackColor = False
        '
        'tbl103
        '
        Me.tbl103.BackColor = System.Drawing.SystemColors.Control
        Me.tbl103.FlatAppearance.BorderSize = 0
        Me.tbl103.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl103.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl103.ForeColor = System.Drawing.Color.Transparent
        Me.tbl103.Location = New System.Drawing.Point(1, 150)
        Me.tbl103.Name = "tbl103"
        Me.tbl103.Size = New System.Drawing.Size(120, 49)
        Me.tbl103.TabIndex = 868
        Me.tbl103.Text = " 103"
        Me.tbl103.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl103.UseVisualStyleBackColor = False
        Me.tbl103.Visible = False
        '
        'tbl113
        '
        Me.tbl113.BackColor = System.Drawing.SystemColors.Control
        Me.tbl113.FlatAppearance.BorderSize = 0
        Me.tbl113.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl113.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl113.ForeColor = System.Drawing.Color.Transparent
        Me.tbl113.Location = New System.Drawing.Point(122, 150)
        Me.tbl113.Name = "tbl113"
        Me.tbl113.Size = New System.Drawing.Size(120, 49)
        Me.tbl113.TabIndex = 878
        Me.tbl113.Text = " 113"
        Me.tbl113.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl113.UseVisualStyleBackColor = False
        Me.tbl113.Visible = False
        '
        'tbl126
        '
        Me.tbl126.BackColor = System.Drawing.SystemColors.Control
        Me.tbl126.FlatAppearance.BorderSize = 0
        Me.tbl126.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl126.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl126.ForeColor = System.Drawing.Color.Transparent
        Me.tbl126.Location = New System.Drawing.Point(244, 150)
        Me.tbl126.Name = "tbl126"
        Me.tbl126.Size = New System.Drawing.Size(120, 49)
        Me.tbl126.TabIndex = 891
        Me.tbl126.Text = " 126"
        Me.tbl126.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl126.UseVisualStyleBackColor = False
        Me.tbl126.Visible = False
        '
        'tbl115
        '
        Me.tbl115.BackColor = System.Drawing.SystemColors.Control
        Me.tbl115.FlatAppearance.BorderSize = 0
        Me.tbl115.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl115.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl115.ForeColor = System.Drawing.Color.Transparent
        Me.tbl115.Location = New System.Drawing.Point(122, 150)
        Me.tbl115.Name = "tbl115"
        Me.tbl115.Size = New System.Drawing.Size(120, 49)
        Me.tbl115.TabIndex = 880
        Me.tbl115.Text = " 115"
        Me.tbl115.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl115.UseVisualStyleBackColor = False
        Me.tbl115.Visible = False
        '
        'xPanel_PrinterStatus
        '
        Me.xPanel_PrinterStatus.BackColor = System.Drawing.Color.Transparent
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatusLink8)
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatusLink7)
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatusLink6)
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatusLink5)
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatusLink4)
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatusLink3)
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatusLink2)
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatusLink1)
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatusName8)
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatusName7)
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatusName6)
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatusName5)
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatusName4)
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatusName3)
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatusName2)
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatusName1)
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatus8)
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatus7)
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatus6)
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatus5)
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatus4)
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatus3)
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatus2)
        Me.xPanel_PrinterStatus.Controls.Add(Me.printerStatus1)
        Me.xPanel_PrinterStatus.Location = New System.Drawing.Point(192, 6)
        Me.xPanel_PrinterStatus.Name = "xPanel_PrinterStatus"
        Me.xPanel_PrinterStatus.Size = New System.Drawing.Size(381, 33)
        Me.xPanel_PrinterStatus.TabIndex = 893
        '
        'printerStatusLink8
        '
        Me.printerStatusLink8.AutoSize = True
        Me.printerStatusLink8.LinkColor = System.Drawing.Color.DimGray
        Me.printerStatusLink8.Location = New System.Drawing.Point(674, 21)
        Me.printerStatusLink8.Name = "printerStatusLink8"
        Me.printerStatusLink8.Size = New System.Drawing.Size(62, 13)
        Me.printerStatusLink8.TabIndex = 31
        Me.printerStatusLink8.TabStop = True
        Me.printerStatusLink8.Text = "1 in queue"
        '
        'printerStatusLink7
        '
        Me.printerStatusLink7.AutoSize = True
        Me.printerStatusLink7.LinkColor = System.Drawing.Color.DimGray
        Me.printerStatusLink7.Location = New System.Drawing.Point(359, 17)
        Me.printerStatusLink7.Name = "printerStatusLink7"
        Me.printerStatusLink7.Size = New System.Drawing.Size(13, 13)
        Me.printerStatusLink7.TabIndex = 30
        Me.printerStatusLink7.TabStop = True
        Me.printerStatusLink7.Text = "0"
        '
        'printerStatusLink6
        '
        Me.printerStatusLink6.AutoSize = True
        Me.printerStatusLink6.LinkColor = System.Drawing.Color.DimGray
        Me.printerStatusLink6.Location = New System.Drawing.Point(309, 17)
        Me.printerStatusLink6.Name = "printerStatusLink6"
        Me.printerStatusLink6.Size = New System.Drawing.Size(13, 13)
        Me.printerStatusLink6.TabIndex = 29
        Me.printerStatusLink6.TabStop = True
        Me.printerStatusLink6.Text = "0"
        '
        'printerStatusLink5
        '
        Me.printerStatusLink5.AutoSize = True
        Me.printerStatusLink5.LinkColor = System.Drawing.Color.DimGray
        Me.printerStatusLink5.Location = New System.Drawing.Point(259, 17)
        Me.printerStatusLink5.Name = "printerStatusLink5"
        Me.printerStatusLink5.Size = New System.Drawing.Size(13, 13)
        Me.printerStatusLink5.TabIndex = 28
        Me.printerStatusLink5.TabStop = True
        Me.printerStatusLink5.Text = "0"
        '
        'printerStatusLink4
        '
        Me.printerStatusLink4.AutoSize = True
        Me.printerStatusLink4.LinkColor = System.Drawing.Color.DimGray
        Me.printerStatusLink4.Location = New System.Drawing.Point(209, 17)
        Me.printerStatusLink4.Name = "printerStatusLink4"
        Me.printerStatusLink4.Size = New System.Drawing.Size(13, 13)
        Me.printerStatusLink4.TabIndex = 27
        Me.printerStatusLink4.TabStop = True
        Me.printerStatusLink4.Text = "0"
        '
        'printerStatusLink3
        '
        Me.printerStatusLink3.AutoSize = True
        Me.printerStatusLink3.LinkColor = System.Drawing.Color.DimGray
        Me.printerStatusLink3.Location = New System.Drawing.Point(152, 17)
        Me.printerStatusLink3.Name = "printerStatusLink3"
        Me.printerStatusLink3.Size = New System.Drawing.Size(13, 13)
        Me.printerStatusLink3.TabIndex = 26
        Me.printerStatusLink3.TabStop = True
        Me.printerStatusLink3.Text = "0"
        '
        'printerStatusLink2
        '
        Me.printerStatusLink2.AutoSize = True
        Me.printerStatusLink2.LinkColor = System.Drawing.Color.DimGray
        Me.printerStatusLink2.Location = New System.Drawing.Point(91, 17)
        Me.printerStatusLink2.Name = "printerStatusLink2"
        Me.printerStatusLink2.Size = New System.Drawing.Size(13, 13)
        Me.printerStatusLink2.TabIndex = 25
        Me.printerStatusLink2.TabStop = True
        Me.printerStatusLink2.Text = "0"
        '
        'printerStatusLink1
        '
        Me.printerStatusLink1.AutoSize = True
        Me.printerStatusLink1.LinkColor = System.Drawing.Color.DimGray
        Me.printerStatusLink1.Location = New System.Drawing.Point(30, 17)
        Me.printerStatusLink1.Name = "printerStatusLink1"
        Me.printerStatusLink1.Size = New System.Drawing.Size(13, 13)
        Me.printerStatusLink1.TabIndex = 24
        Me.printerStatusLink1.TabStop = True
        Me.printerStatusLink1.Text = "0"
        '
        'printerStatusName8
        '
        Me.printerStatusName8.AutoSize = True
        Me.printerStatusName8.ForeColor = System.Drawing.Color.White
        Me.printerStatusName8.Location = New System.Drawing.Point(674, 6)
        Me.printerStatusName8.Name = "printerStatusName8"
        Me.printerStatusName8.Size = New System.Drawing.Size(24, 13)
        Me.printerStatusName8.TabIndex = 22
        Me.printerStatusName8.Text = "Bar"
        '
        'printerStatusName7
        '
        Me.printerStatusName7.AutoSize = True
        Me.printerStatusName7.ForeColor = System.Drawing.Color.White
        Me.printerStatusName7.Location = New System.Drawing.Point(356, 2)
        Me.printerStatusName7.Name = "printerStatusName7"
        Me.printerStatusName7.Size = New System.Drawing.Size(24, 13)
        Me.printerStatusName7.TabIndex = 20
        Me.printerStatusName7.Text = "Bar"
        '
        'printerStatusName6
        '
        Me.printerStatusName6.AutoSize = True
        Me.printerStatusName6.ForeColor = System.Drawing.Color.White
        Me.printerStatusName6.Location = New System.Drawing.Point(306, 2)
        Me.printerStatusName6.Name = "printerStatusName6"
        Me.printerStatusName6.Size = New System.Drawing.Size(24, 13)
        Me.printerStatusName6.TabIndex = 18
        Me.printerStatusName6.Text = "Bar"
        '
        'printerStatusName5
        '
        Me.printerStatusName5.AutoSize = True
        Me.printerStatusName5.ForeColor = System.Drawing.Color.White
        Me.printerStatusName5.Location = New System.Drawing.Point(256, 2)
        Me.printerStatusName5.Name = "printerStatusName5"
        Me.printerStatusName5.Size = New System.Drawing.Size(24, 13)
        Me.printerStatusName5.TabIndex = 16
        Me.printerStatusName5.Text = "Bar"
        '
        'printerStatusName4
        '
        Me.printerStatusName4.AutoSize = True
        Me.printerStatusName4.ForeColor = System.Drawing.Color.White
        Me.printerStatusName4.Location = New System.Drawing.Point(206, 2)
        Me.printerStatusName4.Name = "printerStatusName4"
        Me.printerStatusName4.Size = New System.Drawing.Size(24, 13)
        Me.printerStatusName4.TabIndex = 14
        Me.printerStatusName4.Text = "Bar"
        '
        'printerStatusName3
        '
        Me.printerStatusName3.AutoSize = True
        Me.printerStatusName3.ForeColor = System.Drawing.Color.White
        Me.printerStatusName3.Location = New System.Drawing.Point(149, 2)
        Me.printerStatusName3.Name = "printerStatusName3"
        Me.printerStatusName3.Size = New System.Drawing.Size(24, 13)
        Me.printerStatusName3.TabIndex = 12
        Me.printerStatusName3.Text = "Bar"
        '
        'printerStatusName2
        '
        Me.printerStatusName2.AutoSize = True
        Me.printerStatusName2.ForeColor = System.Drawing.Color.White
        Me.printerStatusName2.Location = New System.Drawing.Point(88, 2)
        Me.printerStatusName2.Name = "printerStatusName2"
        Me.printerStatusName2.Size = New System.Drawing.Size(24, 13)
        Me.printerStatusName2.TabIndex = 10
        Me.printerStatusName2.Text = "Bar"
        '
        'printerStatusName1
        '
        Me.printerStatusName1.AutoSize = True
        Me.printerStatusName1.ForeColor = System.Drawing.Color.White
        Me.printerStatusName1.Location = New System.Drawing.Point(27, 2)
        Me.printerStatusName1.Name = "printerStatusName1"
        Me.printerStatusName1.Size = New System.Drawing.Size(24, 13)
        Me.printerStatusName1.TabIndex = 8
        Me.printerStatusName1.Text = "Bar"
        '
        'printerStatus8
        '
        Me.printerStatus8.Image = My.Resources.Resources.printerOffline
        Me.printerStatus8.Location = New System.Drawing.Point(643, 4)
        Me.printerStatus8.Name = "printerStatus8"
        Me.printerStatus8.Size = New System.Drawing.Size(32, 32)
        Me.printerStatus8.TabIndex = 7
        Me.printerStatus8.TabStop = False
        '
        'printerStatus7
        '
        Me.printerStatus7.Image = My.Resources.Resources.printerOnline
        Me.printerStatus7.Location = New System.Drawing.Point(328, 0)
        Me.printerStatus7.Name = "printerStatus7"
        Me.printerStatus7.Size = New System.Drawing.Size(32, 32)
        Me.printerStatus7.TabIndex = 6
        Me.printerStatus7.TabStop = False
        '
        'printerStatus6
        '
        Me.printerStatus6.Image = My.Resources.Resources.printerOnline
        Me.printerStatus6.Location = New System.Drawing.Point(278, 0)
        Me.printerStatus6.Name = "printerStatus6"
        Me.printerStatus6.Size = New System.Drawing.Size(32, 32)
        Me.printerStatus6.TabIndex = 5
        Me.printerStatus6.TabStop = False
        '
        'printerStatus5
        '
        Me.printerStatus5.Image = My.Resources.Resources.printerOnline
        Me.printerStatus5.Location = New System.Drawing.Point(228, 0)
        Me.printerStatus5.Name = "printerStatus5"
        Me.printerStatus5.Size = New System.Drawing.Size(32, 32)
        Me.printerStatus5.TabIndex = 4
        Me.printerStatus5.TabStop = False
        '
        'printerStatus4
        '
        Me.printerStatus4.Image = My.Resources.Resources.printerOnline
        Me.printerStatus4.Location = New System.Drawing.Point(178, 0)
        Me.printerStatus4.Name = "printerStatus4"
        Me.printerStatus4.Size = New System.Drawing.Size(32, 32)
        Me.printerStatus4.TabIndex = 3
        Me.printerStatus4.TabStop = False
        '
        'printerStatus3
        '
        Me.printerStatus3.Image = My.Resources.Resources.printerOnline
        Me.printerStatus3.Location = New System.Drawing.Point(121, 0)
        Me.printerStatus3.Name = "printerStatus3"
        Me.printerStatus3.Size = New System.Drawing.Size(32, 32)
        Me.printerStatus3.TabIndex = 2
        Me.printerStatus3.TabStop = False
        '
        'printerStatus2
        '
        Me.printerStatus2.Image = My.Resources.Resources.printerOnline
        Me.printerStatus2.Location = New System.Drawing.Point(60, 0)
        Me.printerStatus2.Name = "printerStatus2"
        Me.printerStatus2.Size = New System.Drawing.Size(32, 32)
        Me.printerStatus2.TabIndex = 1
        Me.printerStatus2.TabStop = False
        '
        'printerStatus1
        '
        Me.printerStatus1.Image = My.Resources.Resources.printerOnline
        Me.printerStatus1.Location = New System.Drawing.Point(-1, 0)
        Me.printerStatus1.Name = "printerStatus1"
        Me.printerStatus1.Size = New System.Drawing.Size(32, 32)
        Me.printerStatus1.TabIndex = 0
        Me.printerStatus1.TabStop = False
        '
        'tbl150
        '
        Me.tbl150.BackColor = System.Drawing.SystemColors.Control
        Me.tbl150.FlatAppearance.BorderSize = 0
        Me.tbl150.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl150.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl150.ForeColor = System.Drawing.Color.Transparent
        Me.tbl150.Location = New System.Drawing.Point(487, 150)
        Me.tbl150.Name = "tbl150"
        Me.tbl150.Size = New System.Drawing.Size(120, 49)
        Me.tbl150.TabIndex = 915
        Me.tbl150.Text = " 150"
        Me.tbl150.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl150.UseVisualStyleBackColor = False
        Me.tbl150.Visible = False
        '
        'tbl141
        '
        Me.tbl141.BackColor = System.Drawing.SystemColors.Control
        Me.tbl141.FlatAppearance.BorderSize = 0
        Me.tbl141.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl141.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl141.ForeColor = System.Drawing.Color.Transparent
        Me.tbl141.Location = New System.Drawing.Point(487, 150)
        Me.tbl141.Name = "tbl141"
        Me.tbl141.Size = New System.Drawing.Size(120, 49)
        Me.tbl141.TabIndex = 906
        Me.tbl141.Text = " 141"
        Me.tbl141.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl141.UseVisualStyleBackColor = False
        Me.tbl141.Visible = False
        '
        'tbl125
        '
        Me.tbl125.BackColor = System.Drawing.SystemColors.Control
        Me.tbl125.FlatAppearance.BorderSize = 0
        Me.tbl125.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl125.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl125.ForeColor = System.Drawing.Color.Transparent
        Me.tbl125.Location = New System.Drawing.Point(244, 150)
        Me.tbl125.Name = "tbl125"
        Me.tbl125.Size = New System.Drawing.Size(120, 49)
        Me.tbl125.TabIndex = 890
        Me.tbl125.Text = " 125"
        Me.tbl125.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl125.UseVisualStyleBackColor = False
        Me.tbl125.Visible = False
        '
        'tbl138
        '
        Me.tbl138.BackColor = System.Drawing.SystemColors.Control
        Me.tbl138.FlatAppearance.BorderSize = 0
        Me.tbl138.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl138.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl138.ForeColor = System.Drawing.Color.Transparent
        Me.tbl138.Location = New System.Drawing.Point(365, 150)
        Me.tbl138.Name = "tbl138"
        Me.tbl138.Size = New System.Drawing.Size(120, 49)
        Me.tbl138.TabIndex = 903
        Me.tbl138.Text = " 138"
        Me.tbl138.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl138.UseVisualStyleBackColor = False
        Me.tbl138.Visible = False
        '
        'tbl104
        '
        Me.tbl104.BackColor = System.Drawing.SystemColors.Control
        Me.tbl104.FlatAppearance.BorderSize = 0
        Me.tbl104.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl104.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl104.ForeColor = System.Drawing.Color.Transparent
        Me.tbl104.Location = New System.Drawing.Point(1, 150)
        Me.tbl104.Name = "tbl104"
        Me.tbl104.Size = New System.Drawing.Size(120, 49)
        Me.tbl104.TabIndex = 869
        Me.tbl104.Text = "  104"
        Me.tbl104.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl104.UseVisualStyleBackColor = False
        Me.tbl104.Visible = False
        '
        'tbl112
        '
        Me.tbl112.BackColor = System.Drawing.SystemColors.Control
        Me.tbl112.FlatAppearance.BorderSize = 0
        Me.tbl112.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl112.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl112.ForeColor = System.Drawing.Color.Transparent
        Me.tbl112.Location = New System.Drawing.Point(122, 150)
        Me.tbl112.Name = "tbl112"
        Me.tbl112.Size = New System.Drawing.Size(120, 49)
        Me.tbl112.TabIndex = 877
        Me.tbl112.Text = " 112"
        Me.tbl112.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl112.UseVisualStyleBackColor = False
        Me.tbl112.Visible = False
        '
        'tbl124
        '
        Me.tbl124.BackColor = System.Drawing.SystemColors.Control
        Me.tbl124.FlatAppearance.BorderSize = 0
        Me.tbl124.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl124.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl124.ForeColor = System.Drawing.Color.Transparent
        Me.tbl124.Location = New System.Drawing.Point(244, 150)
        Me.tbl124.Name = "tbl124"
        Me.tbl124.Size = New System.Drawing.Size(120, 49)
        Me.tbl124.TabIndex = 889
        Me.tbl124.Text = " 124"
        Me.tbl124.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl124.UseVisualStyleBackColor = False
        Me.tbl124.Visible = False
        '
        'tbl116
        '
        Me.tbl116.BackColor = System.Drawing.SystemColors.Control
        Me.tbl116.FlatAppearance.BorderSize = 0
        Me.tbl116.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl116.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl116.ForeColor = System.Drawing.Color.Transparent
        Me.tbl116.Location = New System.Drawing.Point(122, 150)
        Me.tbl116.Name = "tbl116"
        Me.tbl116.Size = New System.Drawing.Size(120, 49)
        Me.tbl116.TabIndex = 881
        Me.tbl116.Text = " 116"
        Me.tbl116.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl116.UseVisualStyleBackColor = False
        Me.tbl116.Visible = False
        '
        'tbl149
        '
        Me.tbl149.BackColor = System.Drawing.SystemColors.Control
        Me.tbl149.FlatAppearance.BorderSize = 0
        Me.tbl149.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl149.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl149.ForeColor = System.Drawing.Color.Transparent
        Me.tbl149.Location = New System.Drawing.Point(487, 150)
        Me.tbl149.Name = "tbl149"
        Me.tbl149.Size = New System.Drawing.Size(120, 49)
        Me.tbl149.TabIndex = 914
        Me.tbl149.Text = " 149"
        Me.tbl149.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl149.UseVisualStyleBackColor = False
        Me.tbl149.Visible = False
        '
        'tbl142
        '
        Me.tbl142.BackColor = System.Drawing.SystemColors.Control
        Me.tbl142.FlatAppearance.BorderSize = 0
        Me.tbl142.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl142.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl142.ForeColor = System.Drawing.Color.Transparent
        Me.tbl142.Location = New System.Drawing.Point(487, 150)
        Me.tbl142.Name = "tbl142"
        Me.tbl142.Size = New System.Drawing.Size(120, 49)
        Me.tbl142.TabIndex = 907
        Me.tbl142.Text = " 142"
        Me.tbl142.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl142.UseVisualStyleBackColor = False
        Me.tbl142.Visible = False
        '
        'tbl123
        '
        Me.tbl123.BackColor = System.Drawing.SystemColors.Control
        Me.tbl123.FlatAppearance.BorderSize = 0
        Me.tbl123.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl123.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl123.ForeColor = System.Drawing.Color.Transparent
        Me.tbl123.Location = New System.Drawing.Point(244, 150)
        Me.tbl123.Name = "tbl123"
        Me.tbl123.Size = New System.Drawing.Size(120, 49)
        Me.tbl123.TabIndex = 888
        Me.tbl123.Text = " 123"
        Me.tbl123.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl123.UseVisualStyleBackColor = False
        Me.tbl123.Visible = False
        '
        'tbl137
        '
        Me.tbl137.BackColor = System.Drawing.SystemColors.Control
        Me.tbl137.FlatAppearance.BorderSize = 0
        Me.tbl137.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl137.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl137.ForeColor = System.Drawing.Color.Transparent
        Me.tbl137.Location = New System.Drawing.Point(365, 150)
        Me.tbl137.Name = "tbl137"
        Me.tbl137.Size = New System.Drawing.Size(120, 49)
        Me.tbl137.TabIndex = 902
        Me.tbl137.Text = " 137"
        Me.tbl137.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl137.UseVisualStyleBackColor = False
        Me.tbl137.Visible = False
        '
        'tbl105
        '
        Me.tbl105.BackColor = System.Drawing.SystemColors.Control
        Me.tbl105.FlatAppearance.BorderSize = 0
        Me.tbl105.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl105.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl105.ForeColor = System.Drawing.Color.Transparent
        Me.tbl105.Location = New System.Drawing.Point(1, 150)
        Me.tbl105.Name = "tbl105"
        Me.tbl105.Size = New System.Drawing.Size(120, 49)
        Me.tbl105.TabIndex = 870
        Me.tbl105.Text = "  105"
        Me.tbl105.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl105.UseVisualStyleBackColor = False
        Me.tbl105.Visible = False
        '
        'tbl111
        '
        Me.tbl111.BackColor = System.Drawing.SystemColors.Control
        Me.tbl111.FlatAppearance.BorderSize = 0
        Me.tbl111.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl111.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl111.ForeColor = System.Drawing.Color.Transparent
        Me.tbl111.Location = New System.Drawing.Point(122, 150)
        Me.tbl111.Name = "tbl111"
        Me.tbl111.Size = New System.Drawing.Size(120, 49)
        Me.tbl111.TabIndex = 876
        Me.tbl111.Text = " 111"
        Me.tbl111.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl111.UseVisualStyleBackColor = False
        Me.tbl111.Visible = False
        '
        'btnLogoutFromFloor
        '
        Me.btnLogoutFromFloor.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnLogoutFromFloor.BackgroundImage = My.Resources.Resources.goBack
        Me.btnLogoutFromFloor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnLogoutFromFloor.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnLogoutFromFloor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLogoutFromFloor.Font = New System.Drawing.Font("Segoe UI", 9.05!)
        Me.btnLogoutFromFloor.ForeColor = System.Drawing.Color.White
        Me.btnLogoutFromFloor.Location = New System.Drawing.Point(0, 0)
        Me.btnLogoutFromFloor.Name = "btnLogoutFromFloor"
        Me.btnLogoutFromFloor.Size = New System.Drawing.Size(132, 46)
        Me.btnLogoutFromFloor.TabIndex = 896
        Me.btnLogoutFromFloor.Text = "Log&out / Exit"
        Me.btnLogoutFromFloor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLogoutFromFloor.UseVisualStyleBackColor = False
        '
        'tbl131
        '
        Me.tbl131.BackColor = System.Drawing.SystemColors.Control
        Me.tbl131.FlatAppearance.BorderSize = 0
        Me.tbl131.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl131.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl131.ForeColor = System.Drawing.Color.Transparent
        Me.tbl131.Location = New System.Drawing.Point(365, 150)
        Me.tbl131.Name = "tbl131"
        Me.tbl131.Size = New System.Drawing.Size(120, 49)
        Me.tbl131.TabIndex = 896
        Me.tbl131.Text = " 131"
        Me.tbl131.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl131.UseVisualStyleBackColor = False
        Me.tbl131.Visible = False
        '
        'tbl117
        '
        Me.tbl117.BackColor = System.Drawing.SystemColors.Control
        Me.tbl117.FlatAppearance.BorderSize = 0
        Me.tbl117.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl117.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl117.ForeColor = System.Drawing.Color.Transparent
        Me.tbl117.Location = New System.Drawing.Point(122, 150)
        Me.tbl117.Name = "tbl117"
        Me.tbl117.Size = New System.Drawing.Size(120, 49)
        Me.tbl117.TabIndex = 882
        Me.tbl117.Text = " 117"
        Me.tbl117.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl117.UseVisualStyleBackColor = False
        Me.tbl117.Visible = False
        '
        'tbl148
        '
        Me.tbl148.BackColor = System.Drawing.SystemColors.Control
        Me.tbl148.FlatAppearance.BorderSize = 0
        Me.tbl148.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl148.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl148.ForeColor = System.Drawing.Color.Transparent
        Me.tbl148.Location = New System.Drawing.Point(487, 150)
        Me.tbl148.Name = "tbl148"
        Me.tbl148.Size = New System.Drawing.Size(120, 49)
        Me.tbl148.TabIndex = 913
        Me.tbl148.Text = " 148"
        Me.tbl148.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl148.UseVisualStyleBackColor = False
        Me.tbl148.Visible = False
        '
        'tbl143
        '
        Me.tbl143.BackColor = System.Drawing.SystemColors.Control
        Me.tbl143.FlatAppearance.BorderSize = 0
        Me.tbl143.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl143.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl143.ForeColor = System.Drawing.Color.Transparent
        Me.tbl143.Location = New System.Drawing.Point(487, 150)
        Me.tbl143.Name = "tbl143"
        Me.tbl143.Size = New System.Drawing.Size(120, 49)
        Me.tbl143.TabIndex = 908
        Me.tbl143.Text = " 143"
        Me.tbl143.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl143.UseVisualStyleBackColor = False
        Me.tbl143.Visible = False
        '
        'tbl122
        '
        Me.tbl122.BackColor = System.Drawing.SystemColors.Control
        Me.tbl122.FlatAppearance.BorderSize = 0
        Me.tbl122.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl122.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl122.ForeColor = System.Drawing.Color.Transparent
        Me.tbl122.Location = New System.Drawing.Point(244, 150)
        Me.tbl122.Name = "tbl122"
        Me.tbl122.Size = New System.Drawing.Size(120, 49)
        Me.tbl122.TabIndex = 887
        Me.tbl122.Text = " 122"
        Me.tbl122.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl122.UseVisualStyleBackColor = False
        Me.tbl122.Visible = False
        '
        'tbl136
        '
        Me.tbl136.BackColor = System.Drawing.SystemColors.Control
        Me.tbl136.FlatAppearance.BorderSize = 0
        Me.tbl136.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl136.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl136.ForeColor = System.Drawing.Color.Transparent
        Me.tbl136.Location = New System.Drawing.Point(365, 150)
        Me.tbl136.Name = "tbl136"
        Me.tbl136.Size = New System.Drawing.Size(120, 49)
        Me.tbl136.TabIndex = 901
        Me.tbl136.Text = " 136"
        Me.tbl136.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl136.UseVisualStyleBackColor = False
        Me.tbl136.Visible = False
        '
        'tbl106
        '
        Me.tbl106.BackColor = System.Drawing.SystemColors.Control
        Me.tbl106.FlatAppearance.BorderSize = 0
        Me.tbl106.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl106.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl106.ForeColor = System.Drawing.Color.Transparent
        Me.tbl106.Location = New System.Drawing.Point(1, 150)
        Me.tbl106.Name = "tbl106"

    End Sub


End Class
