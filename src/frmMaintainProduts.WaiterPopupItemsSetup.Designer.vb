Partial Class frmMaintainProduts
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        't_itemExtra_3_10
        '
        Me.t_itemExtra_3_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_3_10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_3_10.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_3_10.Location = New System.Drawing.Point(616, 258)
        Me.t_itemExtra_3_10.Name = "t_itemExtra_3_10"
        Me.t_itemExtra_3_10.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_3_10.TabIndex = 641
        '
        't_item_3_10
        '
        Me.t_item_3_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_3_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_3_10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_3_10.ForeColor = System.Drawing.Color.White
        Me.t_item_3_10.Location = New System.Drawing.Point(554, 258)
        Me.t_item_3_10.Name = "t_item_3_10"
        Me.t_item_3_10.Size = New System.Drawing.Size(61, 25)
        Me.t_item_3_10.TabIndex = 640
        '
        't_itemExtra_3_9
        '
        Me.t_itemExtra_3_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_3_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_3_9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_3_9.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_3_9.Location = New System.Drawing.Point(616, 232)
        Me.t_itemExtra_3_9.Name = "t_itemExtra_3_9"
        Me.t_itemExtra_3_9.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_3_9.TabIndex = 639
        '
        't_item_3_9
        '
        Me.t_item_3_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_3_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_3_9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_3_9.ForeColor = System.Drawing.Color.White
        Me.t_item_3_9.Location = New System.Drawing.Point(554, 232)
        Me.t_item_3_9.Name = "t_item_3_9"
        Me.t_item_3_9.Size = New System.Drawing.Size(61, 25)
        Me.t_item_3_9.TabIndex = 638
        '
        't_itemExtra_3_8
        '
        Me.t_itemExtra_3_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_3_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_3_8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_3_8.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_3_8.Location = New System.Drawing.Point(616, 206)
        Me.t_itemExtra_3_8.Name = "t_itemExtra_3_8"
        Me.t_itemExtra_3_8.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_3_8.TabIndex = 637
        '
        't_item_3_8
        '
        Me.t_item_3_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_3_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_3_8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_3_8.ForeColor = System.Drawing.Color.White
        Me.t_item_3_8.Location = New System.Drawing.Point(554, 206)
        Me.t_item_3_8.Name = "t_item_3_8"
        Me.t_item_3_8.Size = New System.Drawing.Size(61, 25)
        Me.t_item_3_8.TabIndex = 636
        '
        't_itemExtra_3_7
        '
        Me.t_itemExtra_3_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_3_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_3_7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_3_7.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_3_7.Location = New System.Drawing.Point(616, 180)
        Me.t_itemExtra_3_7.Name = "t_itemExtra_3_7"
        Me.t_itemExtra_3_7.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_3_7.TabIndex = 635
        '
        't_item_3_7
        '
        Me.t_item_3_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_3_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_3_7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_3_7.ForeColor = System.Drawing.Color.White
        Me.t_item_3_7.Location = New System.Drawing.Point(554, 180)
        Me.t_item_3_7.Name = "t_item_3_7"
        Me.t_item_3_7.Size = New System.Drawing.Size(61, 25)
        Me.t_item_3_7.TabIndex = 634
        '
        't_itemExtra_3_6
        '
        Me.t_itemExtra_3_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_3_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_3_6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_3_6.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_3_6.Location = New System.Drawing.Point(616, 154)
        Me.t_itemExtra_3_6.Name = "t_itemExtra_3_6"
        Me.t_itemExtra_3_6.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_3_6.TabIndex = 633
        '
        't_item_3_6
        '
        Me.t_item_3_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_3_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_3_6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_3_6.ForeColor = System.Drawing.Color.White
        Me.t_item_3_6.Location = New System.Drawing.Point(554, 154)
        Me.t_item_3_6.Name = "t_item_3_6"
        Me.t_item_3_6.Size = New System.Drawing.Size(61, 25)
        Me.t_item_3_6.TabIndex = 632
        '
        't_itemExtra_3_5
        '
        Me.t_itemExtra_3_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_3_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_3_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_3_5.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_3_5.Location = New System.Drawing.Point(616, 128)
        Me.t_itemExtra_3_5.Name = "t_itemExtra_3_5"
        Me.t_itemExtra_3_5.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_3_5.TabIndex = 631
        '
        't_item_3_5
        '
        Me.t_item_3_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_3_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_3_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_3_5.ForeColor = System.Drawing.Color.White
        Me.t_item_3_5.Location = New System.Drawing.Point(554, 128)
        Me.t_item_3_5.Name = "t_item_3_5"
        Me.t_item_3_5.Size = New System.Drawing.Size(61, 25)
        Me.t_item_3_5.TabIndex = 630
        '
        't_itemExtra_3_4
        '
        Me.t_itemExtra_3_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_3_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_3_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_3_4.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_3_4.Location = New System.Drawing.Point(616, 102)
        Me.t_itemExtra_3_4.Name = "t_itemExtra_3_4"
        Me.t_itemExtra_3_4.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_3_4.TabIndex = 629
        '
        't_item_3_4
        '
        Me.t_item_3_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_3_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_3_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_3_4.ForeColor = System.Drawing.Color.White
        Me.t_item_3_4.Location = New System.Drawing.Point(554, 102)
        Me.t_item_3_4.Name = "t_item_3_4"
        Me.t_item_3_4.Size = New System.Drawing.Size(61, 25)
        Me.t_item_3_4.TabIndex = 628
        '
        't_itemExtra_3_3
        '
        Me.t_itemExtra_3_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_3_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_3_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_3_3.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_3_3.Location = New System.Drawing.Point(616, 76)
        Me.t_itemExtra_3_3.Name = "t_itemExtra_3_3"
        Me.t_itemExtra_3_3.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_3_3.TabIndex = 627
        '
        't_item_3_3
        '
        Me.t_item_3_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_3_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_3_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_3_3.ForeColor = System.Drawing.Color.White
        Me.t_item_3_3.Location = New System.Drawing.Point(554, 76)
        Me.t_item_3_3.Name = "t_item_3_3"
        Me.t_item_3_3.Size = New System.Drawing.Size(61, 25)
        Me.t_item_3_3.TabIndex = 626
        '
        't_itemExtra_3_2
        '
        Me.t_itemExtra_3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_3_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_3_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_3_2.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_3_2.Location = New System.Drawing.Point(616, 50)
        Me.t_itemExtra_3_2.Name = "t_itemExtra_3_2"
        Me.t_itemExtra_3_2.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_3_2.TabIndex = 625
        '
        't_item_3_2
        '
        Me.t_item_3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_3_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_3_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_3_2.ForeColor = System.Drawing.Color.White
        Me.t_item_3_2.Location = New System.Drawing.Point(554, 50)
        Me.t_item_3_2.Name = "t_item_3_2"
        Me.t_item_3_2.Size = New System.Drawing.Size(61, 25)
        Me.t_item_3_2.TabIndex = 624
        '
        't_itemExtra_3_1
        '
        Me.t_itemExtra_3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_3_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_3_1.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_3_1.Location = New System.Drawing.Point(616, 24)
        Me.t_itemExtra_3_1.Name = "t_itemExtra_3_1"
        Me.t_itemExtra_3_1.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_3_1.TabIndex = 623
        '
        't_item_3_1
        '
        Me.t_item_3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_3_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_3_1.ForeColor = System.Drawing.Color.White
        Me.t_item_3_1.Location = New System.Drawing.Point(554, 24)
        Me.t_item_3_1.Name = "t_item_3_1"
        Me.t_item_3_1.Size = New System.Drawing.Size(61, 25)
        Me.t_item_3_1.TabIndex = 622
        '
        't_itemExtra_2_10
        '
        Me.t_itemExtra_2_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_2_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_2_10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_2_10.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_2_10.Location = New System.Drawing.Point(437, 257)
        Me.t_itemExtra_2_10.Name = "t_itemExtra_2_10"
        Me.t_itemExtra_2_10.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_2_10.TabIndex = 621
        '
        't_item_2_10
        '
        Me.t_item_2_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_2_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_2_10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_2_10.ForeColor = System.Drawing.Color.White
        Me.t_item_2_10.Location = New System.Drawing.Point(375, 257)
        Me.t_item_2_10.Name = "t_item_2_10"
        Me.t_item_2_10.Size = New System.Drawing.Size(61, 25)
        Me.t_item_2_10.TabIndex = 620
        '
        't_itemExtra_2_9
        '
        Me.t_itemExtra_2_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_2_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_2_9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_2_9.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_2_9.Location = New System.Drawing.Point(437, 231)
        Me.t_itemExtra_2_9.Name = "t_itemExtra_2_9"
        Me.t_itemExtra_2_9.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_2_9.TabIndex = 619
        '
        't_item_2_9
        '
        Me.t_item_2_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_2_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_2_9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_2_9.ForeColor = System.Drawing.Color.White
        Me.t_item_2_9.Location = New System.Drawing.Point(375, 231)
        Me.t_item_2_9.Name = "t_item_2_9"
        Me.t_item_2_9.Size = New System.Drawing.Size(61, 25)
        Me.t_item_2_9.TabIndex = 618
        '
        't_itemExtra_2_8
        '
        Me.t_itemExtra_2_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_2_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_2_8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_2_8.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_2_8.Location = New System.Drawing.Point(437, 205)
        Me.t_itemExtra_2_8.Name = "t_itemExtra_2_8"
        Me.t_itemExtra_2_8.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_2_8.TabIndex = 617
        '
        't_item_2_8
        '
        Me.t_item_2_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_2_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_2_8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_2_8.ForeColor = System.Drawing.Color.White
        Me.t_item_2_8.Location = New System.Drawing.Point(375, 205)
        Me.t_item_2_8.Name = "t_item_2_8"
        Me.t_item_2_8.Size = New System.Drawing.Size(61, 25)
        Me.t_item_2_8.TabIndex = 616
        '
        't_itemExtra_2_7
        '
        Me.t_itemExtra_2_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_2_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_2_7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_2_7.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_2_7.Location = New System.Drawing.Point(437, 179)
        Me.t_itemExtra_2_7.Name = "t_itemExtra_2_7"
        Me.t_itemExtra_2_7.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_2_7.TabIndex = 615
        '
        't_item_2_7
        '
        Me.t_item_2_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_2_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_2_7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_2_7.ForeColor = System.Drawing.Color.White
        Me.t_item_2_7.Location = New System.Drawing.Point(375, 179)
        Me.t_item_2_7.Name = "t_item_2_7"
        Me.t_item_2_7.Size = New System.Drawing.Size(61, 25)
        Me.t_item_2_7.TabIndex = 614
        '
        't_itemExtra_2_6
        '
        Me.t_itemExtra_2_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_2_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_2_6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_2_6.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_2_6.Location = New System.Drawing.Point(437, 153)
        Me.t_itemExtra_2_6.Name = "t_itemExtra_2_6"
        Me.t_itemExtra_2_6.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_2_6.TabIndex = 613
        '
        't_item_2_6
        '
        Me.t_item_2_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_2_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_2_6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_2_6.ForeColor = System.Drawing.Color.White
        Me.t_item_2_6.Location = New System.Drawing.Point(375, 153)
        Me.t_item_2_6.Name = "t_item_2_6"
        Me.t_item_2_6.Size = New System.Drawing.Size(61, 25)
        Me.t_item_2_6.TabIndex = 612
        '
        't_itemExtra_2_5
        '
        Me.t_itemExtra_2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_2_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_2_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_2_5.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_2_5.Location = New System.Drawing.Point(437, 127)
        Me.t_itemExtra_2_5.Name = "t_itemExtra_2_5"
        Me.t_itemExtra_2_5.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_2_5.TabIndex = 611
        '
        't_item_2_5
        '
        Me.t_item_2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_2_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_2_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_2_5.ForeColor = System.Drawing.Color.White
        Me.t_item_2_5.Location = New System.Drawing.Point(375, 127)
        Me.t_item_2_5.Name = "t_item_2_5"
        Me.t_item_2_5.Size = New System.Drawing.Size(61, 25)
        Me.t_item_2_5.TabIndex = 610
        '
        't_itemExtra_2_4
        '
        Me.t_itemExtra_2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_2_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_2_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_2_4.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_2_4.Location = New System.Drawing.Point(437, 101)
        Me.t_itemExtra_2_4.Name = "t_itemExtra_2_4"
        Me.t_itemExtra_2_4.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_2_4.TabIndex = 609
        '
        't_item_2_4
        '
        Me.t_item_2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_2_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_2_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_2_4.ForeColor = System.Drawing.Color.White
        Me.t_item_2_4.Location = New System.Drawing.Point(375, 101)
        Me.t_item_2_4.Name = "t_item_2_4"
        Me.t_item_2_4.Size = New System.Drawing.Size(61, 25)
        Me.t_item_2_4.TabIndex = 608
        '
        't_itemExtra_2_3
        '
        Me.t_itemExtra_2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_2_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_2_3.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_2_3.Location = New System.Drawing.Point(437, 75)
        Me.t_itemExtra_2_3.Name = "t_itemExtra_2_3"
        Me.t_itemExtra_2_3.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_2_3.TabIndex = 607
        '
        't_item_2_3
        '
        Me.t_item_2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_2_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_2_3.ForeColor = System.Drawing.Color.White
        Me.t_item_2_3.Location = New System.Drawing.Point(375, 75)
        Me.t_item_2_3.Name = "t_item_2_3"
        Me.t_item_2_3.Size = New System.Drawing.Size(61, 25)
        Me.t_item_2_3.TabIndex = 606
        '
        't_itemExtra_2_2
        '
        Me.t_itemExtra_2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_2_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_2_2.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_2_2.Location = New System.Drawing.Point(437, 49)
        Me.t_itemExtra_2_2.Name = "t_itemExtra_2_2"
        Me.t_itemExtra_2_2.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_2_2.TabIndex = 605
        '
        't_item_2_2
        '
        Me.t_item_2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_2_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_2_2.ForeColor = System.Drawing.Color.White
        Me.t_item_2_2.Location = New System.Drawing.Point(375, 49)
        Me.t_item_2_2.Name = "t_item_2_2"
        Me.t_item_2_2.Size = New System.Drawing.Size(61, 25)
        Me.t_item_2_2.TabIndex = 604
        '
        't_itemExtra_2_1
        '
        Me.t_itemExtra_2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_2_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_2_1.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_2_1.Location = New System.Drawing.Point(437, 23)
        Me.t_itemExtra_2_1.Name = "t_itemExtra_2_1"
        Me.t_itemExtra_2_1.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_2_1.TabIndex = 603
        '
        't_item_2_1
        '
        Me.t_item_2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_2_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_2_1.ForeColor = System.Drawing.Color.White
        Me.t_item_2_1.Location = New System.Drawing.Point(375, 23)
        Me.t_item_2_1.Name = "t_item_2_1"
        Me.t_item_2_1.Size = New System.Drawing.Size(61, 25)
        Me.t_item_2_1.TabIndex = 602
        '
        't_itemExtra_10
        '
        Me.t_itemExtra_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_10.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_10.Location = New System.Drawing.Point(262, 258)
        Me.t_itemExtra_10.Name = "t_itemExtra_10"
        Me.t_itemExtra_10.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_10.TabIndex = 601
        '
        't_item_10
        '
        Me.t_item_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_10.ForeColor = System.Drawing.Color.White
        Me.t_item_10.Location = New System.Drawing.Point(200, 258)
        Me.t_item_10.Name = "t_item_10"
        Me.t_item_10.Size = New System.Drawing.Size(61, 25)
        Me.t_item_10.TabIndex = 600
        '
        't_itemExtra_9
        '
        Me.t_itemExtra_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_9.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_9.Location = New System.Drawing.Point(262, 232)
        Me.t_itemExtra_9.Name = "t_itemExtra_9"
        Me.t_itemExtra_9.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_9.TabIndex = 599
        '
        't_item_9
        '
        Me.t_item_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_9.ForeColor = System.Drawing.Color.White
        Me.t_item_9.Location = New System.Drawing.Point(200, 232)
        Me.t_item_9.Name = "t_item_9"
        Me.t_item_9.Size = New System.Drawing.Size(61, 25)
        Me.t_item_9.TabIndex = 598
        '
        't_itemExtra_8
        '
        Me.t_itemExtra_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_8.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_8.Location = New System.Drawing.Point(262, 206)
        Me.t_itemExtra_8.Name = "t_itemExtra_8"
        Me.t_itemExtra_8.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_8.TabIndex = 597
        '
        't_item_8
        '
        Me.t_item_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_8.ForeColor = System.Drawing.Color.White
        Me.t_item_8.Location = New System.Drawing.Point(200, 206)
        Me.t_item_8.Name = "t_item_8"
        Me.t_item_8.Size = New System.Drawing.Size(61, 25)
        Me.t_item_8.TabIndex = 596
        '
        't_itemExtra_7
        '
        Me.t_itemExtra_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_7.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_7.Location = New System.Drawing.Point(262, 180)
        Me.t_itemExtra_7.Name = "t_itemExtra_7"
        Me.t_itemExtra_7.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_7.TabIndex = 595
        '
        't_item_7
        '
        Me.t_item_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_7.ForeColor = System.Drawing.Color.White
        Me.t_item_7.Location = New System.Drawing.Point(200, 180)
        Me.t_item_7.Name = "t_item_7"
        Me.t_item_7.Size = New System.Drawing.Size(61, 25)
        Me.t_item_7.TabIndex = 594
        '
        't_itemExtra_6
        '
        Me.t_itemExtra_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_6.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_6.Location = New System.Drawing.Point(262, 154)
        Me.t_itemExtra_6.Name = "t_itemExtra_6"
        Me.t_itemExtra_6.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_6.TabIndex = 593
        '
        't_item_6
        '
        Me.t_item_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_6.ForeColor = System.Drawing.Color.White
        Me.t_item_6.Location = New System.Drawing.Point(200, 154)
        Me.t_item_6.Name = "t_item_6"
        Me.t_item_6.Size = New System.Drawing.Size(61, 25)
        Me.t_item_6.TabIndex = 592
        '
        't_itemExtra_5
        '
        Me.t_itemExtra_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_5.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_5.Location = New System.Drawing.Point(262, 128)
        Me.t_itemExtra_5.Name = "t_itemExtra_5"
        Me.t_itemExtra_5.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_5.TabIndex = 591
        '
        't_item_5
        '
        Me.t_item_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_5.ForeColor = System.Drawing.Color.White
        Me.t_item_5.Location = New System.Drawing.Point(200, 128)
        Me.t_item_5.Name = "t_item_5"
        Me.t_item_5.Size = New System.Drawing.Size(61, 25)
        Me.t_item_5.TabIndex = 590
        '
        't_itemExtra_4
        '
        Me.t_itemExtra_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_4.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_4.Location = New System.Drawing.Point(262, 102)
        Me.t_itemExtra_4.Name = "t_itemExtra_4"
        Me.t_itemExtra_4.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_4.TabIndex = 589
        '
        't_item_4
        '
        Me.t_item_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_4.ForeColor = System.Drawing.Color.White
        Me.t_item_4.Location = New System.Drawing.Point(200, 102)
        Me.t_item_4.Name = "t_item_4"
        Me.t_item_4.Size = New System.Drawing.Size(61, 25)
        Me.t_item_4.TabIndex = 588
        '
        't_itemExtra_3
        '
        Me.t_itemExtra_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_3.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_3.Location = New System.Drawing.Point(262, 76)
        Me.t_itemExtra_3.Name = "t_itemExtra_3"
        Me.t_itemExtra_3.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_3.TabIndex = 587
        '
        't_item_3
        '
        Me.t_item_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_3.ForeColor = System.Drawing.Color.White
        Me.t_item_3.Location = New System.Drawing.Point(200, 76)
        Me.t_item_3.Name = "t_item_3"
        Me.t_item_3.Size = New System.Drawing.Size(61, 25)
        Me.t_item_3.TabIndex = 586
        '
        't_itemExtra_2
        '
        Me.t_itemExtra_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_2.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_2.Location = New System.Drawing.Point(262, 50)
        Me.t_itemExtra_2.Name = "t_itemExtra_2"
        Me.t_itemExtra_2.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_2.TabIndex = 585
        '
        't_item_2
        '
        Me.t_item_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_2.ForeColor = System.Drawing.Color.White
        Me.t_item_2.Location = New System.Drawing.Point(200, 50)
        Me.t_item_2.Name = "t_item_2"
        Me.t_item_2.Size = New System.Drawing.Size(61, 25)
        Me.t_item_2.TabIndex = 584
        '
        't_itemExtra_1
        '
        Me.t_itemExtra_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_1.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_1.Location = New System.Drawing.Point(262, 24)
        Me.t_itemExtra_1.Name = "t_itemExtra_1"
        Me.t_itemExtra_1.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_1.TabIndex = 583
        '
        't_item_1
        '
        Me.t_item_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_1.ForeColor = System.Drawing.Color.White
        Me.t_item_1.Location = New System.Drawing.Point(200, 24)
        Me.t_item_1.Name = "t_item_1"
        Me.t_item_1.Size = New System.Drawing.Size(61, 25)
        Me.t_item_1.TabIndex = 582
        '
        't_price_5
        '
        Me.t_price_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_price_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_price_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_price_5.ForeColor = System.Drawing.Color.White
        Me.t_price_5.Location = New System.Drawing.Point(73, 131)
        Me.t_price_5.Name = "t_price_5"
        Me.t_price_5.Size = New System.Drawing.Size(45, 25)
        Me.t_price_5.TabIndex = 581
        '
        't_size_5
        '
        Me.t_size_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_size_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_size_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_size_5.ForeColor = System.Drawing.Color.White
        Me.t_size_5.Location = New System.Drawing.Point(11, 131)
        Me.t_size_5.Name = "t_size_5"
        Me.t_size_5.Size = New System.Drawing.Size(61, 25)
        Me.t_size_5.TabIndex = 580
        '
        't_price_4
        '
        Me.t_price_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_price_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_price_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_price_4.ForeColor = System.Drawing.Color.White
        Me.t_price_4.Location = New System.Drawing.Point(73, 104)
        Me.t_price_4.Name = "t_price_4"
        Me.t_price_4.Size = New System.Drawing.Size(45, 25)
        Me.t_price_4.TabIndex = 579
        '
        't_size_4
        '
        Me.t_size_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_size_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_size_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_size_4.ForeColor = System.Drawing.Color.White
        Me.t_size_4.Location = New System.Drawing.Point(11, 104)
        Me.t_size_4.Name = "t_size_4"
        Me.t_size_4.Size = New System.Drawing.Size(61, 25)
        Me.t_size_4.TabIndex = 578
        '
        't_price_3
        '
        Me.t_price_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_price_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_price_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_price_3.ForeColor = System.Drawing.Color.White
        Me.t_price_3.Location = New System.Drawing.Point(73, 78)
        Me.t_price_3.Name = "t_price_3"
        Me.t_price_3.Size = New System.Drawing.Size(45, 25)
        Me.t_price_3.TabIndex = 577
        '
        't_size_3
        '
        Me.t_size_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_size_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_size_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_size_3.ForeColor = System.Drawing.Color.White
        Me.t_size_3.Location = New System.Drawing.Point(11, 78)
        Me.t_size_3.Name = "t_size_3"
        Me.t_size_3.Size = New System.Drawing.Size(61, 25)
        Me.t_size_3.TabIndex = 576
        '
        't_price_2
        '
        Me.t_price_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_price_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_price_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_price_2.ForeColor = System.Drawing.Color.White
        Me.t_price_2.Location = New System.Drawing.Point(73, 52)
        Me.t_price_2.Name = "t_price_2"
        Me.t_price_2.Size = New System.Drawing.Size(45, 25)
        Me.t_price_2.TabIndex = 575
        '
        't_size_2
        '
        Me.t_size_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_size_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_size_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_size_2.ForeColor = System.Drawing.Color.White
        Me.t_size_2.Location = New System.Drawing.Point(11, 52)
        Me.t_size_2.Name = "t_size_2"
        Me.t_size_2.Size = New System.Drawing.Size(61, 25)
        Me.t_size_2.TabIndex = 574
        '
        't_price_1
        '
        Me.t_price_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_price_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_price_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_price_1.ForeColor = System.Drawing.Color.White
        Me.t_price_1.Location = New System.Drawing.Point(73, 26)
        Me.t_price_1.Name = "t_price_1"
        Me.t_price_1.Size = New System.Drawing.Size(45, 25)
        Me.t_price_1.TabIndex = 573
        '
        't_size_1
        '
        Me.t_size_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_size_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_size_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_size_1.ForeColor = System.Drawing.Color.White
        Me.t_size_1.Location = New System.Drawing.Point(11, 26)
        Me.t_size_1.Name = "t_size_1"
        Me.t_size_1.Size = New System.Drawing.Size(61, 25)
        Me.t_size_1.TabIndex = 572
        '
        't_typeDescription_4
        '
        Me.t_typeDescription_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_typeDescription_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_typeDescription_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_typeDescription_4.ForeColor = System.Drawing.Color.White
        Me.t_typeDescription_4.Location = New System.Drawing.Point(667, 23)
        Me.t_typeDescription_4.Name = "t_typeDescription_4"
        Me.t_typeDescription_4.Size = New System.Drawing.Size(61, 25)
        Me.t_typeDescription_4.TabIndex = 553
        '
        't_typeDescription_3
        '
        Me.t_typeDescription_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_typeDescription_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_typeDescription_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_typeDescription_3.ForeColor = System.Drawing.Color.White
        Me.t_typeDescription_3.Location = New System.Drawing.Point(492, 24)
        Me.t_typeDescription_3.Name = "t_typeDescription_3"
        Me.t_typeDescription_3.Size = New System.Drawing.Size(61, 25)
        Me.t_typeDescription_3.TabIndex = 552
        '
        't_typeDescription_2
        '
        Me.t_typeDescription_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_typeDescription_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_typeDescription_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_typeDescription_2.ForeColor = System.Drawing.Color.White
        Me.t_typeDescription_2.Location = New System.Drawing.Point(313, 23)
        Me.t_typeDescription_2.Name = "t_typeDescription_2"
        Me.t_typeDescription_2.Size = New System.Drawing.Size(61, 25)
        Me.t_typeDescription_2.TabIndex = 551
        '
        't_typeDescription_1
        '
        Me.t_typeDescription_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_typeDescription_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_typeDescription_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_typeDescription_1.ForeColor = System.Drawing.Color.White
        Me.t_typeDescription_1.Location = New System.Drawing.Point(138, 24)
        Me.t_typeDescription_1.Name = "t_typeDescription_1"
        Me.t_typeDescription_1.Size = New System.Drawing.Size(61, 25)
        Me.t_typeDescription_1.TabIndex = 550
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(790, 4)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(48, 17)
        Me.Label44.TabIndex = 455
        Me.Label44.Text = "Extra $"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(728, 4)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(32, 17)
        Me.Label45.TabIndex = 453
        Me.Label45.Text = "Title"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
    End Sub

End Class
