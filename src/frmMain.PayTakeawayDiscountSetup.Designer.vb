Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Dim DataGridViewCellStyle132 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnCancel_BarcodeSearch.Location = New System.Drawing.Point(700, 548)
        Me.btnCancel_BarcodeSearch.Name = "btnCancel_BarcodeSearch"
        Me.btnCancel_BarcodeSearch.Size = New System.Drawing.Size(129, 80)
        Me.btnCancel_BarcodeSearch.TabIndex = 863
        Me.btnCancel_BarcodeSearch.Text = "Cancel"
        Me.btnCancel_BarcodeSearch.UseVisualStyleBackColor = False
        Me.dg_BarcodeSearch.AllowDrop = True
        Me.dg_BarcodeSearch.AllowUserToAddRows = False
        Me.dg_BarcodeSearch.AllowUserToDeleteRows = False
        Me.dg_BarcodeSearch.AllowUserToOrderColumns = True
        Me.dg_BarcodeSearch.AllowUserToResizeColumns = False
        Me.dg_BarcodeSearch.AllowUserToResizeRows = False
        Me.dg_BarcodeSearch.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.dg_BarcodeSearch.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dg_BarcodeSearch.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dg_BarcodeSearch.ColumnHeadersVisible = False
        DataGridViewCellStyle132.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle132.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        DataGridViewCellStyle132.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        DataGridViewCellStyle132.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle132.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle132.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle132.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dg_BarcodeSearch.DefaultCellStyle = DataGridViewCellStyle132
        Me.dg_BarcodeSearch.Location = New System.Drawing.Point(130, 125)
        Me.dg_BarcodeSearch.Name = "dg_BarcodeSearch"
        Me.dg_BarcodeSearch.ReadOnly = True
        Me.dg_BarcodeSearch.RowHeadersVisible = False
        Me.dg_BarcodeSearch.RowTemplate.Height = 40
        Me.dg_BarcodeSearch.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dg_BarcodeSearch.Size = New System.Drawing.Size(571, 336)
        Me.dg_BarcodeSearch.TabIndex = 860
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Label104.ForeColor = System.Drawing.Color.White
        Me.Label104.Location = New System.Drawing.Point(232, 98)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(72, 19)
        Me.Label104.TabIndex = 862
        Me.Label104.Text = "PRODUCT"
        Me.btnSkip_BarcodeSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSkip_BarcodeSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSkip_BarcodeSearch.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSkip_BarcodeSearch.FlatAppearance.BorderSize = 2
        Me.btnSkip_BarcodeSearch.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSkip_BarcodeSearch.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSkip_BarcodeSearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSkip_BarcodeSearch.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btnSkip_BarcodeSearch.ForeColor = System.Drawing.Color.Transparent
        Me.btnSkip_BarcodeSearch.Location = New System.Drawing.Point(130, 461)
        Me.btnSkip_BarcodeSearch.Name = "btnSkip_BarcodeSearch"
        Me.btnSkip_BarcodeSearch.Size = New System.Drawing.Size(571, 65)
        Me.btnSkip_BarcodeSearch.TabIndex = 859
        Me.btnSkip_BarcodeSearch.Text = "Select"
        Me.btnSkip_BarcodeSearch.UseVisualStyleBackColor = False
        Me.btnSkip_BarcodeSearch.Visible = False
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.TextBox5.Location = New System.Drawing.Point(3000, 22)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(348, 152)
        Me.TextBox5.TabIndex = 958
        Me.xPanel_Discount.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_Discount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_Discount.Controls.Add(Me.inner_Discount)
        Me.xPanel_Discount.Controls.Add(Me.TextBox6)
        Me.xPanel_Discount.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.xPanel_Discount.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_Discount.Name = "xPanel_Discount"
        Me.xPanel_Discount.Size = New System.Drawing.Size(858, 630)
        Me.xPanel_Discount.TabIndex = 902
        Me.inner_Discount.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_Discount.Controls.Add(Me.btn3_Discount)
        Me.inner_Discount.Controls.Add(Me.btnPlus_Discount)
        Me.inner_Discount.Controls.Add(Me.btnMinus_Discount)
        Me.inner_Discount.Controls.Add(Me.btn50_Discount)
        Me.inner_Discount.Controls.Add(Me.lblAmount_Discount)
        Me.inner_Discount.Controls.Add(Me.Label105)
        Me.inner_Discount.Controls.Add(Me.btn_7_Discount)
        Me.inner_Discount.Controls.Add(Me.btn35_Discount)
        Me.inner_Discount.Controls.Add(Me.btn_8_Discount)
        Me.inner_Discount.Controls.Add(Me.btn40_Discount)
        Me.inner_Discount.Controls.Add(Me.btn_9_Discount)
        Me.inner_Discount.Controls.Add(Me.btn30_Discount)
        Me.inner_Discount.Controls.Add(Me.btn_4_Discount)
        Me.inner_Discount.Controls.Add(Me.btn25_Discount)
        Me.inner_Discount.Controls.Add(Me.btn_5_Discount)
        Me.inner_Discount.Controls.Add(Me.btn20_Discount)
        Me.inner_Discount.Controls.Add(Me.btn_6_Discount)
        Me.inner_Discount.Controls.Add(Me.btn15_Discount)
        Me.inner_Discount.Controls.Add(Me.btn_1_Discount)
        Me.inner_Discount.Controls.Add(Me.btn10_Discount)
        Me.inner_Discount.Controls.Add(Me.btn_2_Discount)
        Me.inner_Discount.Controls.Add(Me.btn5_Discount)
        Me.inner_Discount.Controls.Add(Me.btn_3_Discount)
        Me.inner_Discount.Controls.Add(Me.btn1_Discount)
        Me.inner_Discount.Controls.Add(Me.btn_0_Discount)
        Me.inner_Discount.Controls.Add(Me.Label106)
        Me.inner_Discount.Controls.Add(Me.btn_Dot_Discount)
        Me.inner_Discount.Controls.Add(Me.btnOK_Discount)
        Me.inner_Discount.Controls.Add(Me.btnCancel_Discount)
        Me.inner_Discount.Location = New System.Drawing.Point(14, 0)
        Me.inner_Discount.Name = "inner_Discount"
        Me.inner_Discount.Size = New System.Drawing.Size(830, 630)
        Me.inner_Discount.TabIndex = 967
        Me.btn3_Discount.BackColor = System.Drawing.Color.DimGray
        Me.btn3_Discount.FlatAppearance.BorderSize = 0
        Me.btn3_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn3_Discount.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3_Discount.ForeColor = System.Drawing.Color.White
        Me.btn3_Discount.Location = New System.Drawing.Point(477, 227)
        Me.btn3_Discount.Name = "btn3_Discount"
        Me.btn3_Discount.Size = New System.Drawing.Size(70, 49)
        Me.btn3_Discount.TabIndex = 887
        Me.btn3_Discount.Text = "3%"
        Me.btn3_Discount.UseVisualStyleBackColor = False
        Me.btnPlus_Discount.BackColor = System.Drawing.Color.DimGray
        Me.btnPlus_Discount.FlatAppearance.BorderSize = 0
        Me.btnPlus_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPlus_Discount.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btnPlus_Discount.ForeColor = System.Drawing.Color.Black
        Me.btnPlus_Discount.Location = New System.Drawing.Point(615, 53)
        Me.btnPlus_Discount.Name = "btnPlus_Discount"
        Me.btnPlus_Discount.Size = New System.Drawing.Size(201, 40)
        Me.btnPlus_Discount.TabIndex = 886
        Me.btnPlus_Discount.Text = "+"
        Me.btnPlus_Discount.UseVisualStyleBackColor = False
        Me.btnMinus_Discount.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnMinus_Discount.FlatAppearance.BorderSize = 0
        Me.btnMinus_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMinus_Discount.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btnMinus_Discount.ForeColor = System.Drawing.Color.Black
        Me.btnMinus_Discount.Location = New System.Drawing.Point(615, 9)
        Me.btnMinus_Discount.Name = "btnMinus_Discount"
        Me.btnMinus_Discount.Size = New System.Drawing.Size(201, 40)
        Me.btnMinus_Discount.TabIndex = 885
        Me.btnMinus_Discount.Text = "-"
        Me.btnMinus_Discount.UseVisualStyleBackColor = False
        Me.btn50_Discount.BackColor = System.Drawing.Color.DimGray
        Me.btn50_Discount.FlatAppearance.BorderSize = 0
        Me.btn50_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn50_Discount.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn50_Discount.ForeColor = System.Drawing.Color.White
        Me.btn50_Discount.Location = New System.Drawing.Point(477, 277)
        Me.btn50_Discount.Name = "btn50_Discount"
        Me.btn50_Discount.Size = New System.Drawing.Size(284, 59)
        Me.btn50_Discount.TabIndex = 884
        Me.btn50_Discount.Text = "50%"
        Me.btn50_Discount.UseVisualStyleBackColor = False
        Me.lblAmount_Discount.AutoSize = True
        Me.lblAmount_Discount.BackColor = System.Drawing.Color.Transparent
        Me.lblAmount_Discount.Font = New System.Drawing.Font("Segoe UI", 34.25!)
        Me.lblAmount_Discount.ForeColor = System.Drawing.Color.White
        Me.lblAmount_Discount.Location = New System.Drawing.Point(352, 19)
        Me.lblAmount_Discount.Name = "lblAmount_Discount"
        Me.lblAmount_Discount.Size = New System.Drawing.Size(137, 62)
        Me.lblAmount_Discount.TabIndex = 872
        Me.lblAmount_Discount.Text = "$0.00"
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Label105.Location = New System.Drawing.Point(122, 339)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(143, 17)
        Me.Label105.TabIndex = 883
        Me.Label105.Text = "Enter amount: (E.g: 1.5)"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label105.Visible = False
        Me.btn_7_Discount.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_7_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_7_Discount.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_7_Discount.ForeColor = System.Drawing.Color.White
        Me.btn_7_Discount.Location = New System.Drawing.Point(117, 127)
        Me.btn_7_Discount.Name = "btn_7_Discount"
        Me.btn_7_Discount.Size = New System.Drawing.Size(96, 53)
        Me.btn_7_Discount.TabIndex = 861
        Me.btn_7_Discount.Text = "7"
        Me.btn_7_Discount.UseVisualStyleBackColor = False
        Me.btn35_Discount.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn35_Discount.FlatAppearance.BorderSize = 0
        Me.btn35_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn35_Discount.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn35_Discount.ForeColor = System.Drawing.Color.White
        Me.btn35_Discount.Location = New System.Drawing.Point(620, 127)
        Me.btn35_Discount.Name = "btn35_Discount"
        Me.btn35_Discount.Size = New System.Drawing.Size(141, 49)
        Me.btn35_Discount.TabIndex = 882
        Me.btn35_Discount.Text = "35%"
        Me.btn35_Discount.UseVisualStyleBackColor = False
        Me.btn_8_Discount.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_8_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_8_Discount.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_8_Discount.ForeColor = System.Drawing.Color.White
        Me.btn_8_Discount.Location = New System.Drawing.Point(212, 127)
        Me.btn_8_Discount.Name = "btn_8_Discount"
        Me.btn_8_Discount.Size = New System.Drawing.Size(96, 53)
        Me.btn_8_Discount.TabIndex = 862
        Me.btn_8_Discount.Text = "8"
        Me.btn_8_Discount.UseVisualStyleBackColor = False
        Me.btn40_Discount.BackColor = System.Drawing.Color.DimGray
        Me.btn40_Discount.FlatAppearance.BorderSize = 0
        Me.btn40_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn40_Discount.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn40_Discount.ForeColor = System.Drawing.Color.White
        Me.btn40_Discount.Location = New System.Drawing.Point(691, 227)
        Me.btn40_Discount.Name = "btn40_Discount"
        Me.btn40_Discount.Size = New System.Drawing.Size(70, 49)
        Me.btn40_Discount.TabIndex = 881
        Me.btn40_Discount.Text = "40%"
        Me.btn40_Discount.UseVisualStyleBackColor = False
        Me.btn_9_Discount.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_9_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_9_Discount.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_9_Discount.ForeColor = System.Drawing.Color.White
        Me.btn_9_Discount.Location = New System.Drawing.Point(307, 127)
        Me.btn_9_Discount.Name = "btn_9_Discount"
        Me.btn_9_Discount.Size = New System.Drawing.Size(96, 53)
        Me.btn_9_Discount.TabIndex = 863
        Me.btn_9_Discount.Text = "9"
        Me.btn_9_Discount.UseVisualStyleBackColor = False
        Me.btn30_Discount.BackColor = System.Drawing.Color.DimGray
        Me.btn30_Discount.FlatAppearance.BorderSize = 0
        Me.btn30_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn30_Discount.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn30_Discount.ForeColor = System.Drawing.Color.White
        Me.btn30_Discount.Location = New System.Drawing.Point(620, 227)
        Me.btn30_Discount.Name = "btn30_Discount"
        Me.btn30_Discount.Size = New System.Drawing.Size(70, 49)
        Me.btn30_Discount.TabIndex = 880
        Me.btn30_Discount.Text = "30%"
        Me.btn30_Discount.UseVisualStyleBackColor = False
        Me.btn_4_Discount.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_4_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_4_Discount.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_4_Discount.ForeColor = System.Drawing.Color.White
        Me.btn_4_Discount.Location = New System.Drawing.Point(117, 179)
        Me.btn_4_Discount.Name = "btn_4_Discount"
        Me.btn_4_Discount.Size = New System.Drawing.Size(96, 53)
        Me.btn_4_Discount.TabIndex = 864
        Me.btn_4_Discount.Text = "4"
        Me.btn_4_Discount.UseVisualStyleBackColor = False
        Me.btn25_Discount.BackColor = System.Drawing.Color.DimGray
        Me.btn25_Discount.FlatAppearance.BorderSize = 0
        Me.btn25_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn25_Discount.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn25_Discount.ForeColor = System.Drawing.Color.White
        Me.btn25_Discount.Location = New System.Drawing.Point(548, 227)
        Me.btn25_Discount.Name = "btn25_Discount"
        Me.btn25_Discount.Size = New System.Drawing.Size(71, 49)
        Me.btn25_Discount.TabIndex = 879
        Me.btn25_Discount.Text = "25%"
        Me.btn25_Discount.UseVisualStyleBackColor = False
        Me.btn_5_Discount.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_5_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_5_Discount.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_5_Discount.ForeColor = System.Drawing.Color.White
        Me.btn_5_Discount.Location = New System.Drawing.Point(212, 179)
        Me.btn_5_Discount.Name = "btn_5_Discount"
        Me.btn_5_Discount.Size = New System.Drawing.Size(96, 53)
        Me.btn_5_Discount.TabIndex = 865
        Me.btn_5_Discount.Text = "5"
        Me.btn_5_Discount.UseVisualStyleBackColor = False
        Me.btn20_Discount.BackColor = System.Drawing.Color.DimGray
        Me.btn20_Discount.FlatAppearance.BorderSize = 0
        Me.btn20_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn20_Discount.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn20_Discount.ForeColor = System.Drawing.Color.White
        Me.btn20_Discount.Location = New System.Drawing.Point(691, 177)
        Me.btn20_Discount.Name = "btn20_Discount"
        Me.btn20_Discount.Size = New System.Drawing.Size(70, 49)
        Me.btn20_Discount.TabIndex = 878
        Me.btn20_Discount.Text = "20%"
        Me.btn20_Discount.UseVisualStyleBackColor = False
        Me.btn_6_Discount.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_6_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_6_Discount.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_6_Discount.ForeColor = System.Drawing.Color.White
        Me.btn_6_Discount.Location = New System.Drawing.Point(307, 179)
        Me.btn_6_Discount.Name = "btn_6_Discount"
        Me.btn_6_Discount.Size = New System.Drawing.Size(96, 53)
        Me.btn_6_Discount.TabIndex = 866
        Me.btn_6_Discount.Text = "6"
        Me.btn_6_Discount.UseVisualStyleBackColor = False
        Me.btn15_Discount.BackColor = System.Drawing.Color.DimGray
        Me.btn15_Discount.FlatAppearance.BorderSize = 0
        Me.btn15_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn15_Discount.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn15_Discount.ForeColor = System.Drawing.Color.White
        Me.btn15_Discount.Location = New System.Drawing.Point(620, 177)
        Me.btn15_Discount.Name = "btn15_Discount"
        Me.btn15_Discount.Size = New System.Drawing.Size(70, 49)
        Me.btn15_Discount.TabIndex = 877
        Me.btn15_Discount.Text = "15%"
        Me.btn15_Discount.UseVisualStyleBackColor = False
        Me.btn_1_Discount.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_1_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_1_Discount.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_1_Discount.ForeColor = System.Drawing.Color.White
        Me.btn_1_Discount.Location = New System.Drawing.Point(117, 231)
        Me.btn_1_Discount.Name = "btn_1_Discount"
        Me.btn_1_Discount.Size = New System.Drawing.Size(96, 53)
        Me.btn_1_Discount.TabIndex = 867
        Me.btn_1_Discount.Text = "1"
        Me.btn_1_Discount.UseVisualStyleBackColor = False
        Me.btn10_Discount.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn10_Discount.FlatAppearance.BorderSize = 0
        Me.btn10_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn10_Discount.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn10_Discount.ForeColor = System.Drawing.Color.White
        Me.btn10_Discount.Location = New System.Drawing.Point(477, 127)
        Me.btn10_Discount.Name = "btn10_Discount"
        Me.btn10_Discount.Size = New System.Drawing.Size(142, 49)
        Me.btn10_Discount.TabIndex = 876
        Me.btn10_Discount.Text = "10%"
        Me.btn10_Discount.UseVisualStyleBackColor = False
        Me.btn_2_Discount.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_2_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_2_Discount.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_2_Discount.ForeColor = System.Drawing.Color.White
        Me.btn_2_Discount.Location = New System.Drawing.Point(212, 231)
        Me.btn_2_Discount.Name = "btn_2_Discount"
        Me.btn_2_Discount.Size = New System.Drawing.Size(96, 53)
        Me.btn_2_Discount.TabIndex = 868
        Me.btn_2_Discount.Text = "2"
        Me.btn_2_Discount.UseVisualStyleBackColor = False
        Me.btn5_Discount.BackColor = System.Drawing.Color.DimGray
        Me.btn5_Discount.FlatAppearance.BorderSize = 0
        Me.btn5_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn5_Discount.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5_Discount.ForeColor = System.Drawing.Color.White
        Me.btn5_Discount.Location = New System.Drawing.Point(548, 177)
        Me.btn5_Discount.Name = "btn5_Discount"
        Me.btn5_Discount.Size = New System.Drawing.Size(71, 49)
        Me.btn5_Discount.TabIndex = 875
        Me.btn5_Discount.Text = "5%"
        Me.btn5_Discount.UseVisualStyleBackColor = False
        Me.btn_3_Discount.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_3_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_3_Discount.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_3_Discount.ForeColor = System.Drawing.Color.White
        Me.btn_3_Discount.Location = New System.Drawing.Point(307, 231)
        Me.btn_3_Discount.Name = "btn_3_Discount"
        Me.btn_3_Discount.Size = New System.Drawing.Size(96, 53)
        Me.btn_3_Discount.TabIndex = 869
        Me.btn_3_Discount.Text = "3"
        Me.btn_3_Discount.UseVisualStyleBackColor = False
        Me.btn1_Discount.BackColor = System.Drawing.Color.DimGray
        Me.btn1_Discount.FlatAppearance.BorderSize = 0
        Me.btn1_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1_Discount.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1_Discount.ForeColor = System.Drawing.Color.White
        Me.btn1_Discount.Location = New System.Drawing.Point(477, 177)
        Me.btn1_Discount.Name = "btn1_Discount"
        Me.btn1_Discount.Size = New System.Drawing.Size(70, 49)
        Me.btn1_Discount.TabIndex = 874
        Me.btn1_Discount.Text = "1%"
        Me.btn1_Discount.UseVisualStyleBackColor = False
        Me.btn_0_Discount.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_0_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_0_Discount.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_0_Discount.ForeColor = System.Drawing.Color.White
        Me.btn_0_Discount.Location = New System.Drawing.Point(117, 283)
        Me.btn_0_Discount.Name = "btn_0_Discount"
        Me.btn_0_Discount.Size = New System.Drawing.Size(191, 53)
        Me.btn_0_Discount.TabIndex = 870
        Me.btn_0_Discount.Text = "0"
        Me.btn_0_Discount.UseVisualStyleBackColor = False
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.Label106.ForeColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Label106.Location = New System.Drawing.Point(426, 211)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(28, 21)
        Me.Label106.TabIndex = 873
        Me.Label106.Text = "Or"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label106.Visible = False
        Me.btn_Dot_Discount.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Dot_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Dot_Discount.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Dot_Discount.ForeColor = System.Drawing.Color.White
        Me.btn_Dot_Discount.Location = New System.Drawing.Point(307, 283)
        Me.btn_Dot_Discount.Name = "btn_Dot_Discount"
        Me.btn_Dot_Discount.Size = New System.Drawing.Size(96, 53)
        Me.btn_Dot_Discount.TabIndex = 871
        Me.btn_Dot_Discount.Text = "."
        Me.btn_Dot_Discount.UseVisualStyleBackColor = False
        Me.btnOK_Discount.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnOK_Discount.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnOK_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK_Discount.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.btnOK_Discount.ForeColor = System.Drawing.Color.Transparent
        Me.btnOK_Discount.Location = New System.Drawing.Point(268, 386)
        Me.btnOK_Discount.Name = "btnOK_Discount"
        Me.btnOK_Discount.Size = New System.Drawing.Size(365, 84)
        Me.btnOK_Discount.TabIndex = 859
        Me.btnOK_Discount.Text = "Go >>"
        Me.btnOK_Discount.UseVisualStyleBackColor = False
        Me.btnCancel_Discount.BackColor = System.Drawing.Color.White
        Me.btnCancel_Discount.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancel_Discount.FlatAppearance.BorderSize = 0
        Me.btnCancel_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel_Discount.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel_Discount.ForeColor = System.Drawing.Color.Black
        Me.btnCancel_Discount.Location = New System.Drawing.Point(700, 548)
        Me.btnCancel_Discount.Name = "btnCancel_Discount"
        Me.btnCancel_Discount.Size = New System.Drawing.Size(129, 80)
        Me.btnCancel_Discount.TabIndex = 860
        Me.btnCancel_Discount.Text = "Cancel (Esc)"
        Me.btnCancel_Discount.UseVisualStyleBackColor = False
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.TextBox6.Location = New System.Drawing.Point(3000, 22)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(348, 152)
        Me.TextBox6.TabIndex = 958
        Me.xPanel_OpenTill.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_OpenTill.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_OpenTill.Controls.Add(Me.inner_OpenTill)
        Me.xPanel_OpenTill.Controls.Add(Me.TextBox7)
        Me.xPanel_OpenTill.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.xPanel_OpenTill.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_OpenTill.Name = "xPanel_OpenTill"
        Me.xPanel_OpenTill.Size = New System.Drawing.Size(1000, 723)
        Me.xPanel_OpenTill.TabIndex = 903
        Me.inner_OpenTill.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_OpenTill.Controls.Add(Me.btnReasonTill_10)
        Me.inner_OpenTill.Controls.Add(Me.btnReasonTill_9)
        Me.inner_OpenTill.Controls.Add(Me.btnReasonTill_5)
        Me.inner_OpenTill.Controls.Add(Me.btnReasonTill_11)
        Me.inner_OpenTill.Controls.Add(Me.btnReasonTill_3)
        Me.inner_OpenTill.Controls.Add(Me.btnReasonTill_2)
        Me.inner_OpenTill.Controls.Add(Me.btnReasonTill_8)
        Me.inner_OpenTill.Controls.Add(Me.btnReasonTill_7)
        Me.inner_OpenTill.Controls.Add(Me.btnReasonTill_6)
        Me.inner_OpenTill.Controls.Add(Me.btnReasonTill_12)
        Me.inner_OpenTill.Controls.Add(Me.btnReasonTill_4)
        Me.inner_OpenTill.Controls.Add(Me.btnReasonTill_1)
        Me.inner_OpenTill.Controls.Add(Me.Label159)
        Me.inner_OpenTill.Controls.Add(Me.t_till_reason)
        Me.inner_OpenTill.Controls.Add(Me.Label107)
        Me.inner_OpenTill.Controls.Add(Me.btnNoSale)
        Me.inner_OpenTill.Controls.Add(Me.btnCancelOpenTill)
        Me.inner_OpenTill.Location = New System.Drawing.Point(14, 0)
        Me.inner_OpenTill.Name = "inner_OpenTill"
        Me.inner_OpenTill.Size = New System.Drawing.Size(969, 722)
        Me.inner_OpenTill.TabIndex = 967
        Me.btnReasonTill_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnReasonTill_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReasonTill_10.FlatAppearance.BorderSize = 0
        Me.btnReasonTill_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReasonTill_10.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.btnReasonTill_10.ForeColor = System.Drawing.Color.Transparent
        Me.btnReasonTill_10.Location = New System.Drawing.Point(748, 173)
        Me.btnReasonTill_10.Name = "btnReasonTill_10"
        Me.btnReasonTill_10.Size = New System.Drawing.Size(126, 37)
        Me.btnReasonTill_10.TabIndex = 885
        Me.btnReasonTill_10.Text = "Misc 2"
        Me.btnReasonTill_10.UseVisualStyleBackColor = False
        Me.btnReasonTill_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnReasonTill_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReasonTill_9.FlatAppearance.BorderSize = 0
        Me.btnReasonTill_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReasonTill_9.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.btnReasonTill_9.ForeColor = System.Drawing.Color.Transparent
        Me.btnReasonTill_9.Location = New System.Drawing.Point(748, 130)
        Me.btnReasonTill_9.Name = "btnReasonTill_9"
        Me.btnReasonTill_9.Size = New System.Drawing.Size(126, 37)
        Me.btnReasonTill_9.TabIndex = 884
        Me.btnReasonTill_9.Text = "Misc 1"
        Me.btnReasonTill_9.UseVisualStyleBackColor = False
        Me.btnReasonTill_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnReasonTill_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReasonTill_5.FlatAppearance.BorderSize = 0
        Me.btnReasonTill_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReasonTill_5.Font = New System.Drawing.Font("Segoe UI", 13.75!)
        Me.btnReasonTill_5.ForeColor = System.Drawing.Color.Transparent
        Me.btnReasonTill_5.Location = New System.Drawing.Point(321, 170)
        Me.btnReasonTill_5.Name = "btnReasonTill_5"
        Me.btnReasonTill_5.Size = New System.Drawing.Size(154, 92)
        Me.btnReasonTill_5.TabIndex = 883
        Me.btnReasonTill_5.Text = "Accidental"
        Me.btnReasonTill_5.UseVisualStyleBackColor = False
        Me.btnReasonTill_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnReasonTill_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReasonTill_11.FlatAppearance.BorderSize = 0
        Me.btnReasonTill_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReasonTill_11.Font = New System.Drawing.Font("Segoe UI", 13.75!)
        Me.btnReasonTill_11.ForeColor = System.Drawing.Color.Transparent
        Me.btnReasonTill_11.Location = New System.Drawing.Point(706, 229)
        Me.btnReasonTill_11.Name = "btnReasonTill_11"
        Me.btnReasonTill_11.Size = New System.Drawing.Size(154, 92)
        Me.btnReasonTill_11.TabIndex = 882
        Me.btnReasonTill_11.Text = "Not sure"
        Me.btnReasonTill_11.UseVisualStyleBackColor = False
        Me.btnReasonTill_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnReasonTill_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReasonTill_3.FlatAppearance.BorderSize = 0
        Me.btnReasonTill_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReasonTill_3.Font = New System.Drawing.Font("Segoe UI", 14.75!)
        Me.btnReasonTill_3.ForeColor = System.Drawing.Color.Transparent
        Me.btnReasonTill_3.Location = New System.Drawing.Point(110, 331)
        Me.btnReasonTill_3.Name = "btnReasonTill_3"
        Me.btnReasonTill_3.Size = New System.Drawing.Size(178, 84)
        Me.btnReasonTill_3.TabIndex = 881
        Me.btnReasonTill_3.Text = "Refunded Order"
        Me.btnReasonTill_3.UseVisualStyleBackColor = False
        Me.btnReasonTill_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnReasonTill_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReasonTill_2.FlatAppearance.BorderSize = 0
        Me.btnReasonTill_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReasonTill_2.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btnReasonTill_2.ForeColor = System.Drawing.Color.Transparent
        Me.btnReasonTill_2.Location = New System.Drawing.Point(139, 189)
        Me.btnReasonTill_2.Name = "btnReasonTill_2"
        Me.btnReasonTill_2.Size = New System.Drawing.Size(126, 59)
        Me.btnReasonTill_2.TabIndex = 880
        Me.btnReasonTill_2.Text = "Wrong Total Given"
        Me.btnReasonTill_2.UseVisualStyleBackColor = False
        Me.btnReasonTill_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnReasonTill_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReasonTill_8.FlatAppearance.BorderSize = 0
        Me.btnReasonTill_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReasonTill_8.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.btnReasonTill_8.ForeColor = System.Drawing.Color.Transparent
        Me.btnReasonTill_8.Location = New System.Drawing.Point(734, 41)
        Me.btnReasonTill_8.Name = "btnReasonTill_8"
        Me.btnReasonTill_8.Size = New System.Drawing.Size(140, 59)
        Me.btnReasonTill_8.TabIndex = 879
        Me.btnReasonTill_8.Text = "Change Exchange"
        Me.btnReasonTill_8.UseVisualStyleBackColor = False
        Me.btnReasonTill_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnReasonTill_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReasonTill_7.FlatAppearance.BorderSize = 0
        Me.btnReasonTill_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReasonTill_7.Font = New System.Drawing.Font("Segoe UI", 14.75!)
        Me.btnReasonTill_7.ForeColor = System.Drawing.Color.Transparent
        Me.btnReasonTill_7.Location = New System.Drawing.Point(522, 145)
        Me.btnReasonTill_7.Name = "btnReasonTill_7"
        Me.btnReasonTill_7.Size = New System.Drawing.Size(178, 84)
        Me.btnReasonTill_7.TabIndex = 878
        Me.btnReasonTill_7.Text = "Expenses"
        Me.btnReasonTill_7.UseVisualStyleBackColor = False
        Me.btnReasonTill_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnReasonTill_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReasonTill_6.FlatAppearance.BorderSize = 0
        Me.btnReasonTill_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReasonTill_6.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.btnReasonTill_6.ForeColor = System.Drawing.Color.Transparent
        Me.btnReasonTill_6.Location = New System.Drawing.Point(372, 310)
        Me.btnReasonTill_6.Name = "btnReasonTill_6"
        Me.btnReasonTill_6.Size = New System.Drawing.Size(140, 59)
        Me.btnReasonTill_6.TabIndex = 877
        Me.btnReasonTill_6.Text = "Manager Request"
        Me.btnReasonTill_6.UseVisualStyleBackColor = False
        Me.btnReasonTill_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnReasonTill_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReasonTill_12.FlatAppearance.BorderSize = 0
        Me.btnReasonTill_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReasonTill_12.Font = New System.Drawing.Font("Segoe UI", 19.75!)
        Me.btnReasonTill_12.ForeColor = System.Drawing.Color.Transparent
        Me.btnReasonTill_12.Location = New System.Drawing.Point(578, 349)
        Me.btnReasonTill_12.Name = "btnReasonTill_12"
        Me.btnReasonTill_12.Size = New System.Drawing.Size(296, 116)
        Me.btnReasonTill_12.TabIndex = 876
        Me.btnReasonTill_12.Text = "Other"
        Me.btnReasonTill_12.UseVisualStyleBackColor = False
        Me.btnReasonTill_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnReasonTill_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReasonTill_4.FlatAppearance.BorderSize = 0
        Me.btnReasonTill_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReasonTill_4.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.btnReasonTill_4.ForeColor = System.Drawing.Color.Transparent
        Me.btnReasonTill_4.Location = New System.Drawing.Point(444, 60)
        Me.btnReasonTill_4.Name = "btnReasonTill_4"
        Me.btnReasonTill_4.Size = New System.Drawing.Size(140, 59)
        Me.btnReasonTill_4.TabIndex = 875
        Me.btnReasonTill_4.Text = "Till Report"
        Me.btnReasonTill_4.UseVisualStyleBackColor = False
        Me.btnReasonTill_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnReasonTill_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReasonTill_1.FlatAppearance.BorderSize = 0
        Me.btnReasonTill_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReasonTill_1.Font = New System.Drawing.Font("Segoe UI", 19.75!)
        Me.btnReasonTill_1.ForeColor = System.Drawing.Color.Transparent
        Me.btnReasonTill_1.Location = New System.Drawing.Point(95, 30)
        Me.btnReasonTill_1.Name = "btnReasonTill_1"
        Me.btnReasonTill_1.Size = New System.Drawing.Size(236, 110)
        Me.btnReasonTill_1.TabIndex = 874
        Me.btnReasonTill_1.Text = "Need Change"
        Me.btnReasonTill_1.UseVisualStyleBackColor = False
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label159.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label159.Location = New System.Drawing.Point(832, 613)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(116, 20)
        Me.Label159.TabIndex = 861
        Me.Label159.Text = "(managers only)"
        Me.t_till_reason.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_till_reason.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_till_reason.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.t_till_reason.ForeColor = System.Drawing.Color.White
        Me.t_till_reason.Location = New System.Drawing.Point(161, 670)
        Me.t_till_reason.Name = "t_till_reason"
        Me.t_till_reason.Size = New System.Drawing.Size(534, 33)
        Me.t_till_reason.TabIndex = 859
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label107.ForeColor = System.Drawing.Color.White
        Me.Label107.Location = New System.Drawing.Point(158, 647)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(351, 20)
        Me.Label107.TabIndex = 860
        Me.Label107.Text = "Sam, please enter reason for opening till (optional):"
        Me.btnCancelOpenTill.BackColor = System.Drawing.Color.White
        Me.btnCancelOpenTill.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancelOpenTill.FlatAppearance.BorderSize = 0
        Me.btnCancelOpenTill.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancelOpenTill.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelOpenTill.ForeColor = System.Drawing.Color.Black
        Me.btnCancelOpenTill.Location = New System.Drawing.Point(19, 636)
        Me.btnCancelOpenTill.Name = "btnCancelOpenTill"
        Me.btnCancelOpenTill.Size = New System.Drawing.Size(129, 67)
        Me.btnCancelOpenTill.TabIndex = 858
        Me.btnCancelOpenTill.Text = "&Cancel (Esc)"
        Me.btnCancelOpenTill.UseVisualStyleBackColor = False
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.TextBox7.Location = New System.Drawing.Point(3000, 22)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(348, 152)
        Me.TextBox7.TabIndex = 958
        Me.xPanel_PayTakeaway.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_PayTakeaway.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_PayTakeaway.Controls.Add(Me.inner_PayTakeaway)
        Me.xPanel_PayTakeaway.Controls.Add(Me.TextBox8)
        Me.xPanel_PayTakeaway.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.xPanel_PayTakeaway.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_PayTakeaway.Name = "xPanel_PayTakeaway"
        Me.xPanel_PayTakeaway.Size = New System.Drawing.Size(858, 630)
        Me.xPanel_PayTakeaway.TabIndex = 904
        Me.inner_PayTakeaway.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_PayTakeaway.Controls.Add(Me.btn100Dollars)
        Me.inner_PayTakeaway.Controls.Add(Me.btnOnlinePayment)
        Me.inner_PayTakeaway.Controls.Add(Me.btn5Cents)
        Me.inner_PayTakeaway.Controls.Add(Me.btn10Cents)
        Me.inner_PayTakeaway.Controls.Add(Me.btn20Cents)
        Me.inner_PayTakeaway.Controls.Add(Me.btn50Cents)
        Me.inner_PayTakeaway.Controls.Add(Me.btn1Dollar)
        Me.inner_PayTakeaway.Controls.Add(Me.btn2Dollars)
        Me.inner_PayTakeaway.Controls.Add(Me.btnGiftVoucher2)
        Me.inner_PayTakeaway.Controls.Add(Me.btnCancelPayTakeaway)
        Me.inner_PayTakeaway.Controls.Add(Me.btn_7)
        Me.inner_PayTakeaway.Controls.Add(Me.lblTotal_2)
        Me.inner_PayTakeaway.Controls.Add(Me.Label27)
        Me.inner_PayTakeaway.Controls.Add(Me.btnClearLast)
        Me.inner_PayTakeaway.Controls.Add(Me.txtAmountEntered)
        Me.inner_PayTakeaway.Controls.Add(Me.btnLoyalty)
        Me.inner_PayTakeaway.Controls.Add(Me.txtChange)
        Me.inner_PayTakeaway.Controls.Add(Me.btn50Dollars)
        Me.inner_PayTakeaway.Controls.Add(Me.Label18)
        Me.inner_PayTakeaway.Controls.Add(Me.btn20Dollars)
        Me.inner_PayTakeaway.Controls.Add(Me.txtTotal)
        Me.inner_PayTakeaway.Controls.Add(Me.btn10Dollars)
        Me.inner_PayTakeaway.Controls.Add(Me.Label21)
        Me.inner_PayTakeaway.Controls.Add(Me.btn5Dollars)
        Me.inner_PayTakeaway.Controls.Add(Me.btnCash)
        Me.inner_PayTakeaway.Controls.Add(Me.lblAlreadyPaid)
        Me.inner_PayTakeaway.Controls.Add(Me.btnEftpos)
        Me.inner_PayTakeaway.Controls.Add(Me.btnVisa)
        Me.inner_PayTakeaway.Controls.Add(Me.btnAccount)
        Me.inner_PayTakeaway.Controls.Add(Me.btnMastercard)
        Me.inner_PayTakeaway.Controls.Add(Me.btn_Dot)
        Me.inner_PayTakeaway.Controls.Add(Me.btnAmex)
        Me.inner_PayTakeaway.Controls.Add(Me.btn_0)
        Me.inner_PayTakeaway.Controls.Add(Me.btn_3)
        Me.inner_PayTakeaway.Controls.Add(Me.btn_8)
        Me.inner_PayTakeaway.Controls.Add(Me.btn_2)
        Me.inner_PayTakeaway.Controls.Add(Me.btn_9)
        Me.inner_PayTakeaway.Controls.Add(Me.btn_1)
        Me.inner_PayTakeaway.Controls.Add(Me.btn_4)
        Me.inner_PayTakeaway.Controls.Add(Me.btn_6)
        Me.inner_PayTakeaway.Controls.Add(Me.btn_5)
        Me.inner_PayTakeaway.Location = New System.Drawing.Point(14, 0)
        Me.inner_PayTakeaway.Name = "inner_PayTakeaway"
        Me.inner_PayTakeaway.Size = New System.Drawing.Size(830, 630)
        Me.inner_PayTakeaway.TabIndex = 967
        Me.btn100Dollars.BackColor = System.Drawing.Color.Gray
        Me.btn100Dollars.BackgroundImage = My.Resources.Resources._1001
        Me.btn100Dollars.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn100Dollars.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn100Dollars.FlatAppearance.BorderSize = 0
        Me.btn100Dollars.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn100Dollars.ForeColor = System.Drawing.Color.White
        Me.btn100Dollars.Location = New System.Drawing.Point(269, 291)
        Me.btn100Dollars.Name = "btn100Dollars"
        Me.btn100Dollars.Size = New System.Drawing.Size(180, 74)
        Me.btn100Dollars.TabIndex = 881
        Me.btn100Dollars.UseVisualStyleBackColor = False
        Me.btnOnlinePayment.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnOnlinePayment.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnOnlinePayment.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnOnlinePayment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOnlinePayment.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOnlinePayment.ForeColor = System.Drawing.Color.White
        Me.btnOnlinePayment.Location = New System.Drawing.Point(756, 74)
        Me.btnOnlinePayment.Name = "btnOnlinePayment"
        Me.btnOnlinePayment.Size = New System.Drawing.Size(65, 55)
        Me.btnOnlinePayment.TabIndex = 880
        Me.btnOnlinePayment.Text = "Online"
        Me.btnOnlinePayment.UseVisualStyleBackColor = False
        Me.btn5Cents.BackgroundImage = My.Resources.Resources._5_cents
        Me.btn5Cents.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn5Cents.Location = New System.Drawing.Point(449, 283)
        Me.btn5Cents.Name = "btn5Cents"
        Me.btn5Cents.Size = New System.Drawing.Size(58, 58)
        Me.btn5Cents.TabIndex = 879
        Me.btn5Cents.TabStop = False
        Me.btn10Cents.BackgroundImage = My.Resources.Resources._10_cents
        Me.btn10Cents.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn10Cents.Location = New System.Drawing.Point(449, 227)
        Me.btn10Cents.Name = "btn10Cents"
        Me.btn10Cents.Size = New System.Drawing.Size(58, 58)
        Me.btn10Cents.TabIndex = 878
        Me.btn10Cents.TabStop = False
        Me.btn20Cents.BackgroundImage = My.Resources.Resources._20_cents
        Me.btn20Cents.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn20Cents.Location = New System.Drawing.Point(449, 170)
        Me.btn20Cents.Name = "btn20Cents"
        Me.btn20Cents.Size = New System.Drawing.Size(58, 58)
        Me.btn20Cents.TabIndex = 877
        Me.btn20Cents.TabStop = False
        Me.btn50Cents.BackgroundImage = My.Resources.Resources._50_cents
        Me.btn50Cents.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn50Cents.Location = New System.Drawing.Point(449, 113)
        Me.btn50Cents.Name = "btn50Cents"
        Me.btn50Cents.Size = New System.Drawing.Size(57, 57)
        Me.btn50Cents.TabIndex = 876
        Me.btn50Cents.TabStop = False
        Me.btn1Dollar.BackgroundImage = My.Resources.Resources._1_dollar
    End Sub
End Class
