Partial Class frmMaintainProduts
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.TabPage4.Controls.Add(Me.t_itemExtra_4_3)
        Me.TabPage4.Controls.Add(Me.t_item_4_2)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_4_2)
        Me.TabPage4.Controls.Add(Me.t_item_4_1)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_4_1)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_3_10)
        Me.TabPage4.Controls.Add(Me.t_item_3_10)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_3_9)
        Me.TabPage4.Controls.Add(Me.t_item_3_9)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_3_8)
        Me.TabPage4.Controls.Add(Me.t_item_3_8)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_3_7)
        Me.TabPage4.Controls.Add(Me.t_item_3_7)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_3_6)
        Me.TabPage4.Controls.Add(Me.t_item_3_6)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_3_5)
        Me.TabPage4.Controls.Add(Me.t_item_3_5)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_3_4)
        Me.TabPage4.Controls.Add(Me.t_item_3_4)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_3_3)
        Me.TabPage4.Controls.Add(Me.t_item_3_3)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_3_2)
        Me.TabPage4.Controls.Add(Me.t_item_3_2)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_3_1)
        Me.TabPage4.Controls.Add(Me.t_item_3_1)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_2_10)
        Me.TabPage4.Controls.Add(Me.t_item_2_10)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_2_9)
        Me.TabPage4.Controls.Add(Me.t_item_2_9)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_2_8)
        Me.TabPage4.Controls.Add(Me.t_item_2_8)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_2_7)
        Me.TabPage4.Controls.Add(Me.t_item_2_7)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_2_6)
        Me.TabPage4.Controls.Add(Me.t_item_2_6)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_2_5)
        Me.TabPage4.Controls.Add(Me.t_item_2_5)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_2_4)
        Me.TabPage4.Controls.Add(Me.t_item_2_4)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_2_3)
        Me.TabPage4.Controls.Add(Me.t_item_2_3)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_2_2)
        Me.TabPage4.Controls.Add(Me.t_item_2_2)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_2_1)
        Me.TabPage4.Controls.Add(Me.t_item_2_1)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_10)
        Me.TabPage4.Controls.Add(Me.t_item_10)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_9)
        Me.TabPage4.Controls.Add(Me.t_item_9)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_8)
        Me.TabPage4.Controls.Add(Me.t_item_8)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_7)
        Me.TabPage4.Controls.Add(Me.t_item_7)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_6)
        Me.TabPage4.Controls.Add(Me.t_item_6)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_5)
        Me.TabPage4.Controls.Add(Me.t_item_5)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_4)
        Me.TabPage4.Controls.Add(Me.t_item_4)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_3)
        Me.TabPage4.Controls.Add(Me.t_item_3)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_2)
        Me.TabPage4.Controls.Add(Me.t_item_2)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_1)
        Me.TabPage4.Controls.Add(Me.t_item_1)
        Me.TabPage4.Controls.Add(Me.t_price_5)
        Me.TabPage4.Controls.Add(Me.t_size_5)
        Me.TabPage4.Controls.Add(Me.t_price_4)
        Me.TabPage4.Controls.Add(Me.t_size_4)
        Me.TabPage4.Controls.Add(Me.t_price_3)
        Me.TabPage4.Controls.Add(Me.t_size_3)
        Me.TabPage4.Controls.Add(Me.t_price_2)
        Me.TabPage4.Controls.Add(Me.t_size_2)
        Me.TabPage4.Controls.Add(Me.t_price_1)
        Me.TabPage4.Controls.Add(Me.t_size_1)
        Me.TabPage4.Controls.Add(Me.t_typeDescription_4)
        Me.TabPage4.Controls.Add(Me.t_typeDescription_3)
        Me.TabPage4.Controls.Add(Me.t_typeDescription_2)
        Me.TabPage4.Controls.Add(Me.t_typeDescription_1)
        Me.TabPage4.Controls.Add(Me.Label44)
        Me.TabPage4.Controls.Add(Me.Label45)
        Me.TabPage4.Controls.Add(Me.Label46)
        Me.TabPage4.Controls.Add(Me.Label41)
        Me.TabPage4.Controls.Add(Me.Label42)
        Me.TabPage4.Controls.Add(Me.Label43)
        Me.TabPage4.Controls.Add(Me.Label38)
        Me.TabPage4.Controls.Add(Me.Label39)
        Me.TabPage4.Controls.Add(Me.Label40)
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.Label29)
        Me.TabPage4.Controls.Add(Me.Label30)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Location = New System.Drawing.Point(4, 26)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(852, 435)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Waiter POS Popup"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(24, 223)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(127, 17)
        Me.Label50.TabIndex = 835
        Me.Label50.Text = "(remember to save!)"
        '
        'lnkImport
        '
        Me.lnkImport.AutoSize = True
        Me.lnkImport.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lnkImport.LinkColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lnkImport.Location = New System.Drawing.Point(23, 205)
        Me.lnkImport.Name = "lnkImport"
        Me.lnkImport.Size = New System.Drawing.Size(127, 17)
        Me.lnkImport.TabIndex = 834
        Me.lnkImport.TabStop = True
        Me.lnkImport.Text = "Import from Popups"
        Me.lnkImport.Visible = False
        '
        't_itemExtra_4_16
        '
        Me.t_itemExtra_4_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_4_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_4_16.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_itemExtra_4_16.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_4_16.Location = New System.Drawing.Point(791, 413)
        Me.t_itemExtra_4_16.Name = "t_itemExtra_4_16"
        Me.t_itemExtra_4_16.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_4_16.TabIndex = 833
        '
        't_item_4_16
        '
        Me.t_item_4_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_4_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_4_16.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_item_4_16.ForeColor = System.Drawing.Color.White
        Me.t_item_4_16.Location = New System.Drawing.Point(729, 413)
        Me.t_item_4_16.Name = "t_item_4_16"
        Me.t_item_4_16.Size = New System.Drawing.Size(61, 25)
        Me.t_item_4_16.TabIndex = 832
        '
        't_itemExtra_3_16
        '
        Me.t_itemExtra_3_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_3_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_3_16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_3_16.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_3_16.Location = New System.Drawing.Point(616, 414)
        Me.t_itemExtra_3_16.Name = "t_itemExtra_3_16"
        Me.t_itemExtra_3_16.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_3_16.TabIndex = 831
        '
        't_item_3_16
        '
        Me.t_item_3_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_3_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_3_16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_3_16.ForeColor = System.Drawing.Color.White
        Me.t_item_3_16.Location = New System.Drawing.Point(554, 414)
        Me.t_item_3_16.Name = "t_item_3_16"
        Me.t_item_3_16.Size = New System.Drawing.Size(61, 25)
        Me.t_item_3_16.TabIndex = 830
        '
        't_itemExtra_2_16
        '
        Me.t_itemExtra_2_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_2_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_2_16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_2_16.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_2_16.Location = New System.Drawing.Point(437, 413)
        Me.t_itemExtra_2_16.Name = "t_itemExtra_2_16"
        Me.t_itemExtra_2_16.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_2_16.TabIndex = 829
        '
        't_item_2_16
        '
        Me.t_item_2_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_2_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_2_16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_2_16.ForeColor = System.Drawing.Color.White
        Me.t_item_2_16.Location = New System.Drawing.Point(375, 413)
        Me.t_item_2_16.Name = "t_item_2_16"
        Me.t_item_2_16.Size = New System.Drawing.Size(61, 25)
        Me.t_item_2_16.TabIndex = 828
        '
        't_itemExtra_16
        '
        Me.t_itemExtra_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_16.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_16.Location = New System.Drawing.Point(262, 414)
        Me.t_itemExtra_16.Name = "t_itemExtra_16"
        Me.t_itemExtra_16.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_16.TabIndex = 827
        '
        't_item_16
        '
        Me.t_item_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_16.ForeColor = System.Drawing.Color.White
        Me.t_item_16.Location = New System.Drawing.Point(200, 414)
        Me.t_item_16.Name = "t_item_16"
        Me.t_item_16.Size = New System.Drawing.Size(61, 25)
        Me.t_item_16.TabIndex = 826
        '
        't_item_4_15
        '
        Me.t_item_4_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_4_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_4_15.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_item_4_15.ForeColor = System.Drawing.Color.White
        Me.t_item_4_15.Location = New System.Drawing.Point(729, 387)
        Me.t_item_4_15.Name = "t_item_4_15"
        Me.t_item_4_15.Size = New System.Drawing.Size(61, 25)
        Me.t_item_4_15.TabIndex = 824
        '
        't_itemExtra_4_15
        '
        Me.t_itemExtra_4_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_4_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_4_15.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_itemExtra_4_15.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_4_15.Location = New System.Drawing.Point(791, 387)
        Me.t_itemExtra_4_15.Name = "t_itemExtra_4_15"
        Me.t_itemExtra_4_15.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_4_15.TabIndex = 825
        '
        't_item_4_14
        '
        Me.t_item_4_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_4_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_4_14.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_item_4_14.ForeColor = System.Drawing.Color.White
        Me.t_item_4_14.Location = New System.Drawing.Point(729, 361)
        Me.t_item_4_14.Name = "t_item_4_14"
        Me.t_item_4_14.Size = New System.Drawing.Size(61, 25)
        Me.t_item_4_14.TabIndex = 822
        '
        't_itemExtra_4_14
        '
        Me.t_itemExtra_4_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_4_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_4_14.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_itemExtra_4_14.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_4_14.Location = New System.Drawing.Point(791, 361)
        Me.t_itemExtra_4_14.Name = "t_itemExtra_4_14"
        Me.t_itemExtra_4_14.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_4_14.TabIndex = 823
        '
        't_item_4_13
        '
        Me.t_item_4_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_4_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_4_13.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_item_4_13.ForeColor = System.Drawing.Color.White
        Me.t_item_4_13.Location = New System.Drawing.Point(729, 335)
        Me.t_item_4_13.Name = "t_item_4_13"
        Me.t_item_4_13.Size = New System.Drawing.Size(61, 25)
        Me.t_item_4_13.TabIndex = 820
        '
        't_itemExtra_4_13
        '
        Me.t_itemExtra_4_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_4_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_4_13.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_itemExtra_4_13.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_4_13.Location = New System.Drawing.Point(791, 335)
        Me.t_itemExtra_4_13.Name = "t_itemExtra_4_13"
        Me.t_itemExtra_4_13.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_4_13.TabIndex = 821
        '
        't_itemExtra_3_15
        '
        Me.t_itemExtra_3_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_3_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_3_15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_3_15.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_3_15.Location = New System.Drawing.Point(616, 388)
        Me.t_itemExtra_3_15.Name = "t_itemExtra_3_15"
        Me.t_itemExtra_3_15.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_3_15.TabIndex = 819
        '
        't_item_3_15
        '
        Me.t_item_3_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_3_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_3_15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_3_15.ForeColor = System.Drawing.Color.White
        Me.t_item_3_15.Location = New System.Drawing.Point(554, 388)
        Me.t_item_3_15.Name = "t_item_3_15"
        Me.t_item_3_15.Size = New System.Drawing.Size(61, 25)
        Me.t_item_3_15.TabIndex = 818
        '
        't_itemExtra_3_14
        '
        Me.t_itemExtra_3_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_3_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_3_14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_3_14.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_3_14.Location = New System.Drawing.Point(616, 362)
        Me.t_itemExtra_3_14.Name = "t_itemExtra_3_14"
        Me.t_itemExtra_3_14.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_3_14.TabIndex = 817
        '
        't_item_3_14
        '
        Me.t_item_3_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_3_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_3_14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_3_14.ForeColor = System.Drawing.Color.White
        Me.t_item_3_14.Location = New System.Drawing.Point(554, 362)
        Me.t_item_3_14.Name = "t_item_3_14"
        Me.t_item_3_14.Size = New System.Drawing.Size(61, 25)
        Me.t_item_3_14.TabIndex = 816
        '
        't_itemExtra_3_13
        '
        Me.t_itemExtra_3_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_3_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_3_13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_3_13.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_3_13.Location = New System.Drawing.Point(616, 336)
        Me.t_itemExtra_3_13.Name = "t_itemExtra_3_13"
        Me.t_itemExtra_3_13.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_3_13.TabIndex = 815
        '
        't_item_3_13
        '
        Me.t_item_3_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_3_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_3_13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_3_13.ForeColor = System.Drawing.Color.White
        Me.t_item_3_13.Location = New System.Drawing.Point(554, 336)
        Me.t_item_3_13.Name = "t_item_3_13"
        Me.t_item_3_13.Size = New System.Drawing.Size(61, 25)
        Me.t_item_3_13.TabIndex = 814
        '
        't_itemExtra_3_12
        '
        Me.t_itemExtra_3_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_3_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_3_12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_3_12.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_3_12.Location = New System.Drawing.Point(616, 310)
        Me.t_itemExtra_3_12.Name = "t_itemExtra_3_12"
        Me.t_itemExtra_3_12.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_3_12.TabIndex = 813
        '
        't_item_3_12
        '
        Me.t_item_3_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_3_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_3_12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_3_12.ForeColor = System.Drawing.Color.White
        Me.t_item_3_12.Location = New System.Drawing.Point(554, 310)
        Me.t_item_3_12.Name = "t_item_3_12"
        Me.t_item_3_12.Size = New System.Drawing.Size(61, 25)
        Me.t_item_3_12.TabIndex = 812
        '
        't_itemExtra_3_11
        '
        Me.t_itemExtra_3_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_3_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_3_11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_3_11.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_3_11.Location = New System.Drawing.Point(616, 284)
        Me.t_itemExtra_3_11.Name = "t_itemExtra_3_11"
        Me.t_itemExtra_3_11.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_3_11.TabIndex = 811
        '
        't_item_3_11
        '
        Me.t_item_3_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_3_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_3_11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_3_11.ForeColor = System.Drawing.Color.White
        Me.t_item_3_11.Location = New System.Drawing.Point(554, 284)
        Me.t_item_3_11.Name = "t_item_3_11"
        Me.t_item_3_11.Size = New System.Drawing.Size(61, 25)
        Me.t_item_3_11.TabIndex = 810
        '
        't_itemExtra_2_15
        '
        Me.t_itemExtra_2_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_2_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_2_15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_2_15.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_2_15.Location = New System.Drawing.Point(437, 387)
        Me.t_itemExtra_2_15.Name = "t_itemExtra_2_15"
        Me.t_itemExtra_2_15.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_2_15.TabIndex = 809
        '
        't_item_2_15
        '
        Me.t_item_2_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_2_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_2_15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_2_15.ForeColor = System.Drawing.Color.White
        Me.t_item_2_15.Location = New System.Drawing.Point(375, 387)
        Me.t_item_2_15.Name = "t_item_2_15"
        Me.t_item_2_15.Size = New System.Drawing.Size(61, 25)
        Me.t_item_2_15.TabIndex = 808
        '
        't_itemExtra_2_14
        '
        Me.t_itemExtra_2_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_2_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_2_14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_2_14.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_2_14.Location = New System.Drawing.Point(437, 361)
        Me.t_itemExtra_2_14.Name = "t_itemExtra_2_14"
        Me.t_itemExtra_2_14.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_2_14.TabIndex = 807
        '
        't_item_2_14
        '
        Me.t_item_2_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_2_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_2_14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_2_14.ForeColor = System.Drawing.Color.White
        Me.t_item_2_14.Location = New System.Drawing.Point(375, 361)
        Me.t_item_2_14.Name = "t_item_2_14"
        Me.t_item_2_14.Size = New System.Drawing.Size(61, 25)
        Me.t_item_2_14.TabIndex = 806
        '
        't_itemExtra_2_13
        '
        Me.t_itemExtra_2_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_2_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_2_13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_2_13.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_2_13.Location = New System.Drawing.Point(437, 335)
        Me.t_itemExtra_2_13.Name = "t_itemExtra_2_13"
        Me.t_itemExtra_2_13.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_2_13.TabIndex = 805
        '
        't_item_2_13
        '
        Me.t_item_2_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_2_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_2_13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_2_13.ForeColor = System.Drawing.Color.White
        Me.t_item_2_13.Location = New System.Drawing.Point(375, 335)
        Me.t_item_2_13.Name = "t_item_2_13"
        Me.t_item_2_13.Size = New System.Drawing.Size(61, 25)
        Me.t_item_2_13.TabIndex = 804
        '
        't_itemExtra_2_12
        '
        Me.t_itemExtra_2_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_2_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_2_12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_2_12.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_2_12.Location = New System.Drawing.Point(437, 309)
        Me.t_itemExtra_2_12.Name = "t_itemExtra_2_12"
        Me.t_itemExtra_2_12.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_2_12.TabIndex = 803
        '
        't_item_2_12
        '
        Me.t_item_2_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_2_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_2_12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_2_12.ForeColor = System.Drawing.Color.White
        Me.t_item_2_12.Location = New System.Drawing.Point(375, 309)
        Me.t_item_2_12.Name = "t_item_2_12"
        Me.t_item_2_12.Size = New System.Drawing.Size(61, 25)
        Me.t_item_2_12.TabIndex = 802
        '
        't_itemExtra_2_11
        '
        Me.t_itemExtra_2_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_2_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_2_11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_2_11.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_2_11.Location = New System.Drawing.Point(437, 283)
        Me.t_itemExtra_2_11.Name = "t_itemExtra_2_11"
        Me.t_itemExtra_2_11.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_2_11.TabIndex = 801
        '
        't_item_2_11
        '
        Me.t_item_2_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_2_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_2_11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_2_11.ForeColor = System.Drawing.Color.White
        Me.t_item_2_11.Location = New System.Drawing.Point(375, 283)
        Me.t_item_2_11.Name = "t_item_2_11"
        Me.t_item_2_11.Size = New System.Drawing.Size(61, 25)
        Me.t_item_2_11.TabIndex = 800
        '
        't_itemExtra_15
        '
        Me.t_itemExtra_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_15.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_15.Location = New System.Drawing.Point(262, 388)
        Me.t_itemExtra_15.Name = "t_itemExtra_15"
        Me.t_itemExtra_15.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_15.TabIndex = 799
        '
        't_item_15
        '
        Me.t_item_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_15.ForeColor = System.Drawing.Color.White
        Me.t_item_15.Location = New System.Drawing.Point(200, 388)
        Me.t_item_15.Name = "t_item_15"
        Me.t_item_15.Size = New System.Drawing.Size(61, 25)
        Me.t_item_15.TabIndex = 798
        '
        't_itemExtra_14
        '
        Me.t_itemExtra_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_14.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_14.Location = New System.Drawing.Point(262, 362)
        Me.t_itemExtra_14.Name = "t_itemExtra_14"
        Me.t_itemExtra_14.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_14.TabIndex = 797
        '
        't_item_14
        '
        Me.t_item_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_14.ForeColor = System.Drawing.Color.White
        Me.t_item_14.Location = New System.Drawing.Point(200, 362)
        Me.t_item_14.Name = "t_item_14"
        Me.t_item_14.Size = New System.Drawing.Size(61, 25)
        Me.t_item_14.TabIndex = 796
        '
        't_itemExtra_13
        '
        Me.t_itemExtra_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_13.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_13.Location = New System.Drawing.Point(262, 336)
        Me.t_itemExtra_13.Name = "t_itemExtra_13"
        Me.t_itemExtra_13.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_13.TabIndex = 795
        '
        't_item_13
        '
        Me.t_item_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_13.ForeColor = System.Drawing.Color.White
        Me.t_item_13.Location = New System.Drawing.Point(200, 336)
        Me.t_item_13.Name = "t_item_13"
        Me.t_item_13.Size = New System.Drawing.Size(61, 25)
        Me.t_item_13.TabIndex = 794
        '
        't_itemExtra_12
        '
        Me.t_itemExtra_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_12.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_12.Location = New System.Drawing.Point(262, 310)
        Me.t_itemExtra_12.Name = "t_itemExtra_12"
        Me.t_itemExtra_12.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_12.TabIndex = 793
        '
        't_item_12
        '
        Me.t_item_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_12.ForeColor = System.Drawing.Color.White
        Me.t_item_12.Location = New System.Drawing.Point(200, 310)
        Me.t_item_12.Name = "t_item_12"
        Me.t_item_12.Size = New System.Drawing.Size(61, 25)
        Me.t_item_12.TabIndex = 792
        '
        't_itemExtra_11
        '
        Me.t_itemExtra_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_itemExtra_11.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_11.Location = New System.Drawing.Point(262, 284)
        Me.t_itemExtra_11.Name = "t_itemExtra_11"
        Me.t_itemExtra_11.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_11.TabIndex = 791
        '
        't_item_11
        '
        Me.t_item_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_item_11.ForeColor = System.Drawing.Color.White
        Me.t_item_11.Location = New System.Drawing.Point(200, 284)
        Me.t_item_11.Name = "t_item_11"
        Me.t_item_11.Size = New System.Drawing.Size(61, 25)
        Me.t_item_11.TabIndex = 790
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.DimGray
        Me.Label48.Location = New System.Drawing.Point(30, 272)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(103, 17)
        Me.Label48.TabIndex = 789
        Me.Label48.Text = "Current Product:"
        '
        'txtCurrentProduct2
        '
        Me.txtCurrentProduct2.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.txtCurrentProduct2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCurrentProduct2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurrentProduct2.ForeColor = System.Drawing.Color.White
        Me.txtCurrentProduct2.Location = New System.Drawing.Point(9, 294)
        Me.txtCurrentProduct2.Multiline = True
        Me.txtCurrentProduct2.Name = "txtCurrentProduct2"
        Me.txtCurrentProduct2.ReadOnly = True
        Me.txtCurrentProduct2.Size = New System.Drawing.Size(169, 56)
        Me.txtCurrentProduct2.TabIndex = 788
        '
        'lnkPopulatePopup
        '
        Me.lnkPopulatePopup.AutoSize = True
        Me.lnkPopulatePopup.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lnkPopulatePopup.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkPopulatePopup.Location = New System.Drawing.Point(30, 406)
        Me.lnkPopulatePopup.Name = "lnkPopulatePopup"
        Me.lnkPopulatePopup.Size = New System.Drawing.Size(130, 17)
        Me.lnkPopulatePopup.TabIndex = 765
        Me.lnkPopulatePopup.TabStop = True
        Me.lnkPopulatePopup.Text = "Delete then populate"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.DimGray
        Me.Label51.Location = New System.Drawing.Point(23, 353)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(144, 17)
        Me.Label51.TabIndex = 764
        Me.Label51.Text = "Populate from product:"
        '
        'cboPopulatePopup
        '
        Me.cboPopulatePopup.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.cboPopulatePopup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPopulatePopup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboPopulatePopup.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPopulatePopup.ForeColor = System.Drawing.Color.White
        Me.cboPopulatePopup.FormattingEnabled = True
        Me.cboPopulatePopup.Location = New System.Drawing.Point(25, 377)
        Me.cboPopulatePopup.Name = "cboPopulatePopup"
        Me.cboPopulatePopup.Size = New System.Drawing.Size(142, 25)
        Me.cboPopulatePopup.TabIndex = 763
        '
        't_item_4_12
        '
        Me.t_item_4_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_4_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_4_12.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_item_4_12.ForeColor = System.Drawing.Color.White
        Me.t_item_4_12.Location = New System.Drawing.Point(729, 309)
        Me.t_item_4_12.Name = "t_item_4_12"
        Me.t_item_4_12.Size = New System.Drawing.Size(61, 25)
        Me.t_item_4_12.TabIndex = 664
        '
        't_itemExtra_4_12
        '
        Me.t_itemExtra_4_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_4_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_4_12.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_itemExtra_4_12.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_4_12.Location = New System.Drawing.Point(791, 309)
        Me.t_itemExtra_4_12.Name = "t_itemExtra_4_12"
        Me.t_itemExtra_4_12.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_4_12.TabIndex = 665
        '
        't_item_4_11
        '
        Me.t_item_4_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_4_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_4_11.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_item_4_11.ForeColor = System.Drawing.Color.White
        Me.t_item_4_11.Location = New System.Drawing.Point(729, 283)
        Me.t_item_4_11.Name = "t_item_4_11"
        Me.t_item_4_11.Size = New System.Drawing.Size(61, 25)
        Me.t_item_4_11.TabIndex = 662
        '
        't_itemExtra_4_11
        '
        Me.t_itemExtra_4_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_4_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_4_11.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_itemExtra_4_11.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_4_11.Location = New System.Drawing.Point(791, 283)
        Me.t_itemExtra_4_11.Name = "t_itemExtra_4_11"
        Me.t_itemExtra_4_11.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_4_11.TabIndex = 663
        '
        't_item_4_10
        '
        Me.t_item_4_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_4_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_4_10.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_item_4_10.ForeColor = System.Drawing.Color.White
        Me.t_item_4_10.Location = New System.Drawing.Point(729, 257)
        Me.t_item_4_10.Name = "t_item_4_10"
        Me.t_item_4_10.Size = New System.Drawing.Size(61, 25)
        Me.t_item_4_10.TabIndex = 660
        '
        't_itemExtra_4_10
        '
        Me.t_itemExtra_4_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_4_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_4_10.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_itemExtra_4_10.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_4_10.Location = New System.Drawing.Point(791, 257)
        Me.t_itemExtra_4_10.Name = "t_itemExtra_4_10"
        Me.t_itemExtra_4_10.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_4_10.TabIndex = 661
        '
        't_item_4_9
        '
        Me.t_item_4_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_4_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_4_9.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_item_4_9.ForeColor = System.Drawing.Color.White
        Me.t_item_4_9.Location = New System.Drawing.Point(729, 231)
        Me.t_item_4_9.Name = "t_item_4_9"
        Me.t_item_4_9.Size = New System.Drawing.Size(61, 25)
        Me.t_item_4_9.TabIndex = 658
        '
        't_itemExtra_4_9
        '
        Me.t_itemExtra_4_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_4_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_4_9.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_itemExtra_4_9.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_4_9.Location = New System.Drawing.Point(791, 231)
        Me.t_itemExtra_4_9.Name = "t_itemExtra_4_9"
        Me.t_itemExtra_4_9.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_4_9.TabIndex = 659
        '
        't_item_4_8
        '
        Me.t_item_4_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_4_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_4_8.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_item_4_8.ForeColor = System.Drawing.Color.White
        Me.t_item_4_8.Location = New System.Drawing.Point(729, 205)
        Me.t_item_4_8.Name = "t_item_4_8"
        Me.t_item_4_8.Size = New System.Drawing.Size(61, 25)
        Me.t_item_4_8.TabIndex = 656
        '
        't_itemExtra_4_8
        '
        Me.t_itemExtra_4_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_4_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_4_8.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_itemExtra_4_8.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_4_8.Location = New System.Drawing.Point(791, 205)
        Me.t_itemExtra_4_8.Name = "t_itemExtra_4_8"
        Me.t_itemExtra_4_8.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_4_8.TabIndex = 657
        '
        't_item_4_7
        '
        Me.t_item_4_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_4_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_4_7.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_item_4_7.ForeColor = System.Drawing.Color.White
        Me.t_item_4_7.Location = New System.Drawing.Point(729, 179)
        Me.t_item_4_7.Name = "t_item_4_7"
        Me.t_item_4_7.Size = New System.Drawing.Size(61, 25)
        Me.t_item_4_7.TabIndex = 654
        '
        't_itemExtra_4_7
        '
        Me.t_itemExtra_4_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_4_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_4_7.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_itemExtra_4_7.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_4_7.Location = New System.Drawing.Point(791, 179)
        Me.t_itemExtra_4_7.Name = "t_itemExtra_4_7"
        Me.t_itemExtra_4_7.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_4_7.TabIndex = 655
        '
        't_item_4_6
        '
        Me.t_item_4_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_4_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_4_6.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_item_4_6.ForeColor = System.Drawing.Color.White
        Me.t_item_4_6.Location = New System.Drawing.Point(729, 153)
        Me.t_item_4_6.Name = "t_item_4_6"
        Me.t_item_4_6.Size = New System.Drawing.Size(61, 25)
        Me.t_item_4_6.TabIndex = 652
        '
        't_itemExtra_4_6
        '
        Me.t_itemExtra_4_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_4_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_4_6.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_itemExtra_4_6.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_4_6.Location = New System.Drawing.Point(791, 153)
        Me.t_itemExtra_4_6.Name = "t_itemExtra_4_6"
        Me.t_itemExtra_4_6.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_4_6.TabIndex = 653
        '
        't_item_4_5
        '
        Me.t_item_4_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_4_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_4_5.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_item_4_5.ForeColor = System.Drawing.Color.White
        Me.t_item_4_5.Location = New System.Drawing.Point(729, 127)
        Me.t_item_4_5.Name = "t_item_4_5"
        Me.t_item_4_5.Size = New System.Drawing.Size(61, 25)
        Me.t_item_4_5.TabIndex = 650
        '
        't_itemExtra_4_5
        '
        Me.t_itemExtra_4_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_4_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_4_5.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_itemExtra_4_5.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_4_5.Location = New System.Drawing.Point(791, 127)
        Me.t_itemExtra_4_5.Name = "t_itemExtra_4_5"
        Me.t_itemExtra_4_5.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_4_5.TabIndex = 651
        '
        't_item_4_4
        '
        Me.t_item_4_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_4_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_4_4.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_item_4_4.ForeColor = System.Drawing.Color.White
        Me.t_item_4_4.Location = New System.Drawing.Point(729, 101)
        Me.t_item_4_4.Name = "t_item_4_4"
        Me.t_item_4_4.Size = New System.Drawing.Size(61, 25)
        Me.t_item_4_4.TabIndex = 648
        '
        't_itemExtra_4_4
        '
        Me.t_itemExtra_4_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_4_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_4_4.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_itemExtra_4_4.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_4_4.Location = New System.Drawing.Point(791, 101)
        Me.t_itemExtra_4_4.Name = "t_itemExtra_4_4"
        Me.t_itemExtra_4_4.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_4_4.TabIndex = 649
        '
        't_item_4_3
        '
        Me.t_item_4_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_4_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_4_3.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_item_4_3.ForeColor = System.Drawing.Color.White
        Me.t_item_4_3.Location = New System.Drawing.Point(729, 75)
        Me.t_item_4_3.Name = "t_item_4_3"
        Me.t_item_4_3.Size = New System.Drawing.Size(61, 25)
        Me.t_item_4_3.TabIndex = 646
        '
        't_itemExtra_4_3
        '
        Me.t_itemExtra_4_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_4_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_4_3.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_itemExtra_4_3.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_4_3.Location = New System.Drawing.Point(791, 75)
        Me.t_itemExtra_4_3.Name = "t_itemExtra_4_3"
        Me.t_itemExtra_4_3.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_4_3.TabIndex = 647
        '
        't_item_4_2
        '
        Me.t_item_4_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_4_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_4_2.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_item_4_2.ForeColor = System.Drawing.Color.White
        Me.t_item_4_2.Location = New System.Drawing.Point(729, 49)
        Me.t_item_4_2.Name = "t_item_4_2"
        Me.t_item_4_2.Size = New System.Drawing.Size(61, 25)
        Me.t_item_4_2.TabIndex = 644
        '
        't_itemExtra_4_2
        '
        Me.t_itemExtra_4_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_4_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_4_2.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_itemExtra_4_2.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_4_2.Location = New System.Drawing.Point(791, 49)
        Me.t_itemExtra_4_2.Name = "t_itemExtra_4_2"
        Me.t_itemExtra_4_2.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_4_2.TabIndex = 645
        '
        't_item_4_1
        '
        Me.t_item_4_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_item_4_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_item_4_1.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_item_4_1.ForeColor = System.Drawing.Color.White
        Me.t_item_4_1.Location = New System.Drawing.Point(729, 23)
        Me.t_item_4_1.Name = "t_item_4_1"
        Me.t_item_4_1.Size = New System.Drawing.Size(61, 25)
        Me.t_item_4_1.TabIndex = 642
        '
        't_itemExtra_4_1
        '
        Me.t_itemExtra_4_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_itemExtra_4_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_itemExtra_4_1.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.t_itemExtra_4_1.ForeColor = System.Drawing.Color.White
        Me.t_itemExtra_4_1.Location = New System.Drawing.Point(791, 23)
        Me.t_itemExtra_4_1.Name = "t_itemExtra_4_1"
        Me.t_itemExtra_4_1.Size = New System.Drawing.Size(45, 25)
        Me.t_itemExtra_4_1.TabIndex = 643
        '
        't_itemExtra_3_10
        '
        Me.t_itemExtra_3_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
    End Sub
End Class
