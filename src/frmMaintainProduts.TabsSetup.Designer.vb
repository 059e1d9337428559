Partial Class frmMaintainProduts
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaintainProduts))
        Me.btnDelete.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnDelete.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnDelete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.Transparent
        Me.btnDelete.Location = New System.Drawing.Point(415, 18)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(123, 39)
        Me.btnDelete.TabIndex = 764
        Me.btnDelete.Text = "&Delete Product!"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'chkE
        '
        Me.chkE.AutoSize = True
        Me.chkE.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.chkE.Enabled = False
        Me.chkE.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkE.ForeColor = System.Drawing.Color.White
        Me.chkE.Location = New System.Drawing.Point(171, 87)
        Me.chkE.Name = "chkE"
        Me.chkE.Size = New System.Drawing.Size(76, 21)
        Me.chkE.TabIndex = 773
        Me.chkE.Text = "Printer E"
        Me.chkE.UseVisualStyleBackColor = False
        '
        'chkD
        '
        Me.chkD.AutoSize = True
        Me.chkD.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.chkD.Enabled = False
        Me.chkD.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkD.ForeColor = System.Drawing.Color.White
        Me.chkD.Location = New System.Drawing.Point(17, 87)
        Me.chkD.Name = "chkD"
        Me.chkD.Size = New System.Drawing.Size(78, 21)
        Me.chkD.TabIndex = 772
        Me.chkD.Text = "Printer D"
        Me.chkD.UseVisualStyleBackColor = False
        '
        'chkC
        '
        Me.chkC.AutoSize = True
        Me.chkC.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.chkC.Enabled = False
        Me.chkC.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkC.ForeColor = System.Drawing.Color.White
        Me.chkC.Location = New System.Drawing.Point(307, 58)
        Me.chkC.Name = "chkC"
        Me.chkC.Size = New System.Drawing.Size(77, 21)
        Me.chkC.TabIndex = 771
        Me.chkC.Text = "Printer C"
        Me.chkC.UseVisualStyleBackColor = False
        '
        'chkB
        '
        Me.chkB.AutoSize = True
        Me.chkB.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.chkB.Enabled = False
        Me.chkB.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkB.ForeColor = System.Drawing.Color.White
        Me.chkB.Location = New System.Drawing.Point(171, 59)
        Me.chkB.Name = "chkB"
        Me.chkB.Size = New System.Drawing.Size(76, 21)
        Me.chkB.TabIndex = 770
        Me.chkB.Text = "Printer B"
        Me.chkB.UseVisualStyleBackColor = False
        '
        'chkA
        '
        Me.chkA.AutoSize = True
        Me.chkA.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.chkA.Enabled = False
        Me.chkA.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkA.ForeColor = System.Drawing.Color.White
        Me.chkA.Location = New System.Drawing.Point(17, 59)
        Me.chkA.Name = "chkA"
        Me.chkA.Size = New System.Drawing.Size(77, 21)
        Me.chkA.TabIndex = 769
        Me.chkA.Text = "Printer A"
        Me.chkA.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TabControl1.Location = New System.Drawing.Point(0, 41)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(860, 465)
        Me.TabControl1.TabIndex = 774
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.btnDelete)
        Me.TabPage1.Controls.Add(Me.t_productID)
        Me.TabPage1.Controls.Add(Me.pnlTakeout)
        Me.TabPage1.Controls.Add(Me.Label49)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.btnSearch)
        Me.TabPage1.Controls.Add(Me.t_product)
        Me.TabPage1.Controls.Add(Me.t_ignoreStock)
        Me.TabPage1.Controls.Add(Me.t_stock)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.lnkDuplicate)
        Me.TabPage1.Controls.Add(Me.btnLocation)
        Me.TabPage1.Controls.Add(Me.btnExtras)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.btnAdd)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.t_category)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(852, 435)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        '
        'pnlTakeout
        '
        Me.pnlTakeout.Controls.Add(Me.Label52)
        Me.pnlTakeout.Controls.Add(Me.Label53)
        Me.pnlTakeout.Controls.Add(Me.Label54)
        Me.pnlTakeout.Controls.Add(Me.Label55)
        Me.pnlTakeout.Controls.Add(Me.Label56)
        Me.pnlTakeout.Controls.Add(Me.Label57)
        Me.pnlTakeout.Controls.Add(Me.t_IncTax_takeouts)
        Me.pnlTakeout.Controls.Add(Me.t_ExTax_takeouts)
        Me.pnlTakeout.Controls.Add(Me.t_Tax_takeouts)
        Me.pnlTakeout.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlTakeout.ForeColor = System.Drawing.Color.White
        Me.pnlTakeout.Location = New System.Drawing.Point(648, 74)
        Me.pnlTakeout.Name = "pnlTakeout"
        Me.pnlTakeout.Size = New System.Drawing.Size(192, 131)
        Me.pnlTakeout.TabIndex = 786
        Me.pnlTakeout.TabStop = False
        Me.pnlTakeout.Text = "Takeout Price"
        Me.pnlTakeout.Visible = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(88, 87)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(15, 17)
        Me.Label52.TabIndex = 28
        Me.Label52.Text = "$"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(88, 63)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(15, 17)
        Me.Label53.TabIndex = 27
        Me.Label53.Text = "$"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(134, 37)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(19, 17)
        Me.Label54.TabIndex = 24
        Me.Label54.Text = "%"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(16, 88)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(51, 17)
        Me.Label55.TabIndex = 22
        Me.Label55.Text = "Inc. Tax"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(16, 62)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(48, 17)
        Me.Label56.TabIndex = 21
        Me.Label56.Text = "Ex. Tax"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(16, 36)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(28, 17)
        Me.Label57.TabIndex = 20
        Me.Label57.Text = "Tax"
        '
        't_IncTax_takeouts
        '
        Me.t_IncTax_takeouts.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_IncTax_takeouts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_IncTax_takeouts.ForeColor = System.Drawing.Color.White
        Me.t_IncTax_takeouts.Location = New System.Drawing.Point(103, 83)
        Me.t_IncTax_takeouts.Name = "t_IncTax_takeouts"
        Me.t_IncTax_takeouts.Size = New System.Drawing.Size(71, 25)
        Me.t_IncTax_takeouts.TabIndex = 15
        '
        't_ExTax_takeouts
        '
        Me.t_ExTax_takeouts.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_ExTax_takeouts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_ExTax_takeouts.ForeColor = System.Drawing.Color.White
        Me.t_ExTax_takeouts.Location = New System.Drawing.Point(103, 57)
        Me.t_ExTax_takeouts.Name = "t_ExTax_takeouts"
        Me.t_ExTax_takeouts.Size = New System.Drawing.Size(71, 25)
        Me.t_ExTax_takeouts.TabIndex = 14
        '
        't_Tax_takeouts
        '
        Me.t_Tax_takeouts.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_Tax_takeouts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_Tax_takeouts.ForeColor = System.Drawing.Color.White
        Me.t_Tax_takeouts.Location = New System.Drawing.Point(103, 31)
        Me.t_Tax_takeouts.Name = "t_Tax_takeouts"
        Me.t_Tax_takeouts.Size = New System.Drawing.Size(29, 25)
        Me.t_Tax_takeouts.TabIndex = 13
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(16, 225)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(46, 17)
        Me.Label49.TabIndex = 785
        Me.Label49.Text = "Notes:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Gray
        Me.Label37.Location = New System.Drawing.Point(14, 244)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(317, 102)
        Me.Label37.TabIndex = 784
        Me.Label37.Text = resources.GetString("Label37.Text")
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(67, 130)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(13, 17)
        Me.Label35.TabIndex = 783
        Me.Label35.Text = "*"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.t_itemCategory_0)
        Me.GroupBox2.Controls.Add(Me.t_itemCategory_3)
        Me.GroupBox2.Controls.Add(Me.t_itemCategory_4)
        Me.GroupBox2.Controls.Add(Me.t_itemCategory_2)
        Me.GroupBox2.Controls.Add(Me.t_itemCategory_1)
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(415, 213)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(425, 81)
        Me.GroupBox2.TabIndex = 776
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Item Category (Printing Layout):"
        '
        't_itemCategory_0
        '
        Me.t_itemCategory_0.AutoSize = True
        Me.t_itemCategory_0.Checked = True
        Me.t_itemCategory_0.ForeColor = System.Drawing.Color.DarkGray
        Me.t_itemCategory_0.Location = New System.Drawing.Point(358, 34)
        Me.t_itemCategory_0.Name = "t_itemCategory_0"
        Me.t_itemCategory_0.Size = New System.Drawing.Size(59, 21)
        Me.t_itemCategory_0.TabIndex = 4
        Me.t_itemCategory_0.TabStop = True
        Me.t_itemCategory_0.Text = "Other"
        Me.t_itemCategory_0.UseVisualStyleBackColor = True
        '
        't_itemCategory_3
        '
        Me.t_itemCategory_3.AutoSize = True
        Me.t_itemCategory_3.Location = New System.Drawing.Point(154, 34)
        Me.t_itemCategory_3.Name = "t_itemCategory_3"
        Me.t_itemCategory_3.Size = New System.Drawing.Size(51, 21)
        Me.t_itemCategory_3.TabIndex = 3
        Me.t_itemCategory_3.Text = "Side"
        Me.t_itemCategory_3.UseVisualStyleBackColor = True
        '
        't_itemCategory_4
        '
        Me.t_itemCategory_4.AutoSize = True
        Me.t_itemCategory_4.Location = New System.Drawing.Point(217, 34)
        Me.t_itemCategory_4.Name = "t_itemCategory_4"
        Me.t_itemCategory_4.Size = New System.Drawing.Size(70, 21)
        Me.t_itemCategory_4.TabIndex = 2
        Me.t_itemCategory_4.Text = "Dessert"
        Me.t_itemCategory_4.UseVisualStyleBackColor = True
        '
        't_itemCategory_2
        '
        Me.t_itemCategory_2.AutoSize = True
        Me.t_itemCategory_2.Location = New System.Drawing.Point(89, 34)
        Me.t_itemCategory_2.Name = "t_itemCategory_2"
        Me.t_itemCategory_2.Size = New System.Drawing.Size(55, 21)
        Me.t_itemCategory_2.TabIndex = 1
        Me.t_itemCategory_2.Text = "Main"
        Me.t_itemCategory_2.UseVisualStyleBackColor = True
        '
        't_itemCategory_1
        '
        Me.t_itemCategory_1.AutoSize = True
        Me.t_itemCategory_1.Location = New System.Drawing.Point(17, 34)
        Me.t_itemCategory_1.Name = "t_itemCategory_1"
        Me.t_itemCategory_1.Size = New System.Drawing.Size(63, 21)
        Me.t_itemCategory_1.TabIndex = 0
        Me.t_itemCategory_1.Text = "Entree"
        Me.t_itemCategory_1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkPrinter)
        Me.GroupBox1.Controls.Add(Me.chkA)
        Me.GroupBox1.Controls.Add(Me.chkB)
        Me.GroupBox1.Controls.Add(Me.chkE)
        Me.GroupBox1.Controls.Add(Me.chkC)
        Me.GroupBox1.Controls.Add(Me.chkPizzaPrinter)
        Me.GroupBox1.Controls.Add(Me.chkD)
        Me.GroupBox1.Controls.Add(Me.chkBarPrinter)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(415, 295)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(425, 117)
        Me.GroupBox1.TabIndex = 775
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Print to:"
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.Color.Transparent
        Me.btnSearch.BackgroundImage = My.Resources.Resources.search
        Me.btnSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSearch.FlatAppearance.BorderSize = 0
        Me.btnSearch.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnSearch.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.Color.Transparent
        Me.btnSearch.Location = New System.Drawing.Point(349, 18)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(50, 50)
        Me.btnSearch.TabIndex = 19
        Me.btnSearch.Text = "F1"
        Me.btnSearch.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.BackgroundImage = My.Resources.Resources.plus1
        Me.btnAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAdd.FlatAppearance.BorderSize = 0
        Me.btnAdd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAdd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.ForeColor = System.Drawing.Color.Transparent
        Me.btnAdd.Location = New System.Drawing.Point(93, 170)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(26, 24)
        Me.btnAdd.TabIndex = 732
        Me.btnAdd.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.chkScale)
        Me.TabPage3.Controls.Add(Me.t_weight)
        Me.TabPage3.Controls.Add(Me.Label32)
        Me.TabPage3.Controls.Add(Me.updateWeight)
        Me.TabPage3.Controls.Add(Me.Label34)
        Me.TabPage3.Controls.Add(Me.chkDiscount)
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Controls.Add(Me.cboSupplier)
        Me.TabPage3.Controls.Add(Me.lnkCustomerInvoiceText)
        Me.TabPage3.Controls.Add(Me.t_product_long)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.t_location)
        Me.TabPage3.Controls.Add(Me.lnkPopups)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.Label36)
        Me.TabPage3.Controls.Add(Me.lnkChangePicture)
        Me.TabPage3.Controls.Add(Me.t_picture)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.t_notify)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.cbopopup)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.t_barcode)
        Me.TabPage3.Controls.Add(Me.lnkGenerate)
        Me.TabPage3.Controls.Add(Me.t_line1)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.t_line2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(852, 435)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Miscellaneous"
        '
        't_weight
        '
        Me.t_weight.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_weight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_weight.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_weight.ForeColor = System.Drawing.Color.White
        Me.t_weight.Location = New System.Drawing.Point(596, 167)
        Me.t_weight.Name = "t_weight"
        Me.t_weight.Size = New System.Drawing.Size(60, 25)
        Me.t_weight.TabIndex = 784
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(538, 175)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(52, 17)
        Me.Label32.TabIndex = 783
        Me.Label32.Text = "Weight:"
        '
        'updateWeight
        '
        Me.updateWeight.AutoSize = True
        Me.updateWeight.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updateWeight.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.updateWeight.Location = New System.Drawing.Point(662, 175)
        Me.updateWeight.Name = "updateWeight"
        Me.updateWeight.Size = New System.Drawing.Size(96, 17)
        Me.updateWeight.TabIndex = 782
        Me.updateWeight.TabStop = True
        Me.updateWeight.Text = "Update Weight"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(8, 300)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(56, 17)
        Me.Label34.TabIndex = 782
        Me.Label34.Text = "Supplier"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lblCurrency_4)
        Me.GroupBox7.Controls.Add(Me.Label31)
        Me.GroupBox7.Controls.Add(Me.t_IncTax_hh)
        Me.GroupBox7.Controls.Add(Me.TextBox2)
        Me.GroupBox7.Controls.Add(Me.TextBox3)
        Me.GroupBox7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.DarkGray
        Me.GroupBox7.Location = New System.Drawing.Point(598, 83)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(157, 57)
        Me.GroupBox7.TabIndex = 780
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Happy Hour"
        '
        'lblCurrency_4
        '
        Me.lblCurrency_4.AutoSize = True
        Me.lblCurrency_4.Location = New System.Drawing.Point(64, 27)
        Me.lblCurrency_4.Name = "lblCurrency_4"
        Me.lblCurrency_4.Size = New System.Drawing.Size(15, 17)
        Me.lblCurrency_4.TabIndex = 28
        Me.lblCurrency_4.Text = "$"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.DarkGray
        Me.Label31.Location = New System.Drawing.Point(8, 28)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(51, 17)
        Me.Label31.TabIndex = 22
        Me.Label31.Text = "Inc. Tax"
        '
        't_IncTax_hh
        '
        Me.t_IncTax_hh.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_IncTax_hh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_IncTax_hh.ForeColor = System.Drawing.Color.White
        Me.t_IncTax_hh.Location = New System.Drawing.Point(79, 23)
        Me.t_IncTax_hh.Name = "t_IncTax_hh"
        Me.t_IncTax_hh.Size = New System.Drawing.Size(71, 25)
        Me.t_IncTax_hh.TabIndex = 15
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.ForeColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(169, 21)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(1, 25)
        Me.TextBox2.TabIndex = 14
        Me.TextBox2.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.ForeColor = System.Drawing.Color.White
        Me.TextBox3.Location = New System.Drawing.Point(168, 21)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(1, 25)
        Me.TextBox3.TabIndex = 13
        Me.TextBox3.Visible = False
        '
        'cboSupplier
        '
        Me.cboSupplier.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.cboSupplier.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboSupplier.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSupplier.ForeColor = System.Drawing.Color.White
        Me.cboSupplier.FormattingEnabled = True
        Me.cboSupplier.Location = New System.Drawing.Point(124, 294)
        Me.cboSupplier.Name = "cboSupplier"
        Me.cboSupplier.Size = New System.Drawing.Size(142, 25)
        Me.cboSupplier.TabIndex = 781
        '
        'lnkCustomerInvoiceText
        '
        Me.lnkCustomerInvoiceText.AutoSize = True
        Me.lnkCustomerInvoiceText.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkCustomerInvoiceText.LinkColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lnkCustomerInvoiceText.Location = New System.Drawing.Point(122, 106)
        Me.lnkCustomerInvoiceText.Name = "lnkCustomerInvoiceText"
        Me.lnkCustomerInvoiceText.Size = New System.Drawing.Size(136, 17)
        Me.lnkCustomerInvoiceText.TabIndex = 781
        Me.lnkCustomerInvoiceText.TabStop = True
        Me.lnkCustomerInvoiceText.Text = "Customer Invoice Text"
        '
        't_product_long
        '
        Me.t_product_long.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_product_long.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_product_long.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_product_long.ForeColor = System.Drawing.Color.White
        Me.t_product_long.Location = New System.Drawing.Point(125, 21)
        Me.t_product_long.Multiline = True
        Me.t_product_long.Name = "t_product_long"
        Me.t_product_long.Size = New System.Drawing.Size(274, 84)
        Me.t_product_long.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lnkIncrease)
        Me.GroupBox3.Controls.Add(Me.lblCurrency_3)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.t_IncTax_h)
        Me.GroupBox3.Controls.Add(Me.t_ExTax_h)
        Me.GroupBox3.Controls.Add(Me.t_Tax_h)
        Me.GroupBox3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.DarkGray
        Me.GroupBox3.Location = New System.Drawing.Point(598, 21)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(157, 64)
        Me.GroupBox3.TabIndex = 777
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Holiday Prices"
        '
        'lnkIncrease
        '
        Me.lnkIncrease.AutoSize = True
        Me.lnkIncrease.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.lnkIncrease.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkIncrease.Location = New System.Drawing.Point(84, 15)
        Me.lnkIncrease.Name = "lnkIncrease"
        Me.lnkIncrease.Size = New System.Drawing.Size(63, 15)
        Me.lnkIncrease.TabIndex = 762
        Me.lnkIncrease.TabStop = True
        Me.lnkIncrease.Text = "increase %"
        '
        'lblCurrency_3
        '
        Me.lblCurrency_3.AutoSize = True
        Me.lblCurrency_3.Location = New System.Drawing.Point(64, 35)
        Me.lblCurrency_3.Name = "lblCurrency_3"
        Me.lblCurrency_3.Size = New System.Drawing.Size(15, 17)
        Me.lblCurrency_3.TabIndex = 28
        Me.lblCurrency_3.Text = "$"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.DarkGray
        Me.Label33.Location = New System.Drawing.Point(8, 36)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(51, 17)
        Me.Label33.TabIndex = 22
        Me.Label33.Text = "Inc. Tax"
        '
        't_IncTax_h
        '
        Me.t_IncTax_h.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_IncTax_h.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_IncTax_h.ForeColor = System.Drawing.Color.White
        Me.t_IncTax_h.Location = New System.Drawing.Point(79, 31)
        Me.t_IncTax_h.Name = "t_IncTax_h"
        Me.t_IncTax_h.Size = New System.Drawing.Size(71, 25)
        Me.t_IncTax_h.TabIndex = 15
        '
        't_ExTax_h
        '
        Me.t_ExTax_h.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_ExTax_h.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_ExTax_h.ForeColor = System.Drawing.Color.White
        Me.t_ExTax_h.Location = New System.Drawing.Point(169, 21)
        Me.t_ExTax_h.Name = "t_ExTax_h"
        Me.t_ExTax_h.Size = New System.Drawing.Size(1, 25)
        Me.t_ExTax_h.TabIndex = 14
        Me.t_ExTax_h.Visible = False
        '
        't_Tax_h
        '
        Me.t_Tax_h.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_Tax_h.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_Tax_h.ForeColor = System.Drawing.Color.White
        Me.t_Tax_h.Location = New System.Drawing.Point(168, 21)
        Me.t_Tax_h.Name = "t_Tax_h"
        Me.t_Tax_h.Size = New System.Drawing.Size(1, 25)
        Me.t_Tax_h.TabIndex = 13
        Me.t_Tax_h.Visible = False
        '
        'lnkPopups
        '
        Me.lnkPopups.AutoSize = True
        Me.lnkPopups.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkPopups.LinkColor = System.Drawing.Color.White
        Me.lnkPopups.Location = New System.Drawing.Point(269, 151)
        Me.lnkPopups.Name = "lnkPopups"
        Me.lnkPopups.Size = New System.Drawing.Size(104, 17)
        Me.lnkPopups.TabIndex = 774
        Me.lnkPopups.TabStop = True
        Me.lnkPopups.Text = "Manage Popups"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(9, 26)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(107, 17)
        Me.Label36.TabIndex = 779
        Me.Label36.Text = "Long Description"
        '
        't_picture
        '
        Me.t_picture.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.t_picture.Location = New System.Drawing.Point(604, 253)
        Me.t_picture.Name = "t_picture"
        Me.t_picture.Size = New System.Drawing.Size(151, 151)
        Me.t_picture.TabIndex = 716
        Me.t_picture.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.t_half)
        Me.TabPage2.Controls.Add(Me.txtCurrentProduct)
        Me.TabPage2.Controls.Add(Me.lblCurrentProduct)
        Me.TabPage2.Controls.Add(Me.lblAddFirst)
        Me.TabPage2.Controls.Add(Me.btnCondiments)
        Me.TabPage2.Controls.Add(Me.btnAdditional)
        Me.TabPage2.Controls.Add(Me.btnToppings)
        Me.TabPage2.Controls.Add(Me.btnBase)
        Me.TabPage2.Controls.Add(Me.btnSize)
        Me.TabPage2.Controls.Add(Me.chkIsPizza)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(852, 435)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Sandwich/Pizza"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(511, 187)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(126, 13)
        Me.Label27.TabIndex = 789
        Me.Label27.Text = "tip: enter 99 to disable!"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(360, 167)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(149, 17)
        Me.Label28.TabIndex = 788
        Me.Label28.Text = "Half && Half Additional $:"
        '
        't_half
        '
        Me.t_half.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_half.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_half.Enabled = False
        Me.t_half.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_half.ForeColor = System.Drawing.Color.White
        Me.t_half.Location = New System.Drawing.Point(511, 159)
        Me.t_half.Name = "t_half"
        Me.t_half.Size = New System.Drawing.Size(60, 25)
        Me.t_half.TabIndex = 787
        '
        'txtCurrentProduct
        '
        Me.txtCurrentProduct.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.txtCurrentProduct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCurrentProduct.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurrentProduct.ForeColor = System.Drawing.Color.White
        Me.txtCurrentProduct.Location = New System.Drawing.Point(135, 19)
        Me.txtCurrentProduct.Multiline = True
        Me.txtCurrentProduct.Name = "txtCurrentProduct"
        Me.txtCurrentProduct.ReadOnly = True
        Me.txtCurrentProduct.Size = New System.Drawing.Size(299, 70)
        Me.txtCurrentProduct.TabIndex = 786
        '
        'lblCurrentProduct
        '
        Me.lblCurrentProduct.AutoSize = True
        Me.lblCurrentProduct.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrentProduct.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentProduct.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblCurrentProduct.Location = New System.Drawing.Point(19, 18)
        Me.lblCurrentProduct.Name = "lblCurrentProduct"
        Me.lblCurrentProduct.Size = New System.Drawing.Size(103, 17)
        Me.lblCurrentProduct.TabIndex = 785
        Me.lblCurrentProduct.Text = "Current Product:"
        '
        'lblAddFirst
        '
        Me.lblAddFirst.AutoSize = True
        Me.lblAddFirst.BackColor = System.Drawing.Color.Transparent
        Me.lblAddFirst.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddFirst.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lblAddFirst.Location = New System.Drawing.Point(183, 360)
        Me.lblAddFirst.Name = "lblAddFirst"
        Me.lblAddFirst.Size = New System.Drawing.Size(132, 13)
        Me.lblAddFirst.TabIndex = 784
        Me.lblAddFirst.Text = "Please add product first!"
        '
        'btnCondiments
        '
        Me.btnCondiments.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCondiments.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCondiments.Enabled = False
        Me.btnCondiments.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnCondiments.FlatAppearance.BorderSize = 0
        Me.btnCondiments.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCondiments.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCondiments.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCondiments.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCondiments.ForeColor = System.Drawing.Color.White
        Me.btnCondiments.Location = New System.Drawing.Point(152, 316)
        Me.btnCondiments.Name = "btnCondiments"
        Me.btnCondiments.Size = New System.Drawing.Size(202, 36)
        Me.btnCondiments.TabIndex = 783
        Me.btnCondiments.Text = "Condiments"
        Me.btnCondiments.UseVisualStyleBackColor = False
        '
        'btnAdditional
        '
        Me.btnAdditional.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnAdditional.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnAdditional.Enabled = False
        Me.btnAdditional.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdditional.FlatAppearance.BorderSize = 0
        Me.btnAdditional.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnAdditional.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnAdditional.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdditional.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdditional.ForeColor = System.Drawing.Color.White
        Me.btnAdditional.Location = New System.Drawing.Point(152, 274)
        Me.btnAdditional.Name = "btnAdditional"
        Me.btnAdditional.Size = New System.Drawing.Size(202, 36)
        Me.btnAdditional.TabIndex = 782
        Me.btnAdditional.Text = "Additional"
        Me.btnAdditional.UseVisualStyleBackColor = False
        '
        'btnToppings
        '
        Me.btnToppings.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnToppings.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnToppings.Enabled = False
        Me.btnToppings.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnToppings.FlatAppearance.BorderSize = 0
        Me.btnToppings.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnToppings.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnToppings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnToppings.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnToppings.ForeColor = System.Drawing.Color.White
        Me.btnToppings.Location = New System.Drawing.Point(152, 232)
        Me.btnToppings.Name = "btnToppings"
        Me.btnToppings.Size = New System.Drawing.Size(202, 36)
        Me.btnToppings.TabIndex = 781
        Me.btnToppings.Text = "Toppings"
        Me.btnToppings.UseVisualStyleBackColor = False
        '
        'btnBase
        '
        Me.btnBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnBase.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnBase.Enabled = False
        Me.btnBase.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBase.FlatAppearance.BorderSize = 0
        Me.btnBase.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnBase.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnBase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBase.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBase.ForeColor = System.Drawing.Color.White
        Me.btnBase.Location = New System.Drawing.Point(152, 190)
        Me.btnBase.Name = "btnBase"
        Me.btnBase.Size = New System.Drawing.Size(202, 36)
        Me.btnBase.TabIndex = 780
        Me.btnBase.Text = "Base"
        Me.btnBase.UseVisualStyleBackColor = False
        '
        'btnSize
        '
        Me.btnSize.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSize.Enabled = False
        Me.btnSize.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnSize.FlatAppearance.BorderSize = 0
        Me.btnSize.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSize.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSize.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSize.ForeColor = System.Drawing.Color.White
        Me.btnSize.Location = New System.Drawing.Point(152, 148)
        Me.btnSize.Name = "btnSize"
        Me.btnSize.Size = New System.Drawing.Size(202, 36)
        Me.btnSize.TabIndex = 779
        Me.btnSize.Text = "Size"
        Me.btnSize.UseVisualStyleBackColor = False
        '
        'chkIsPizza
        '
        Me.chkIsPizza.AutoSize = True
        Me.chkIsPizza.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.chkIsPizza.Enabled = False
        Me.chkIsPizza.FlatAppearance.BorderSize = 0
        Me.chkIsPizza.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIsPizza.ForeColor = System.Drawing.Color.White
        Me.chkIsPizza.Location = New System.Drawing.Point(128, 112)
        Me.chkIsPizza.Name = "chkIsPizza"
        Me.chkIsPizza.Size = New System.Drawing.Size(225, 21)
        Me.chkIsPizza.TabIndex = 778
        Me.chkIsPizza.Text = "Is Sandwich or Pizza? (tick for yes)"
        Me.chkIsPizza.UseVisualStyleBackColor = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.Label50)
        Me.TabPage4.Controls.Add(Me.lnkImport)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_4_16)
        Me.TabPage4.Controls.Add(Me.t_item_4_16)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_3_16)
        Me.TabPage4.Controls.Add(Me.t_item_3_16)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_2_16)
        Me.TabPage4.Controls.Add(Me.t_item_2_16)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_16)
        Me.TabPage4.Controls.Add(Me.t_item_16)
        Me.TabPage4.Controls.Add(Me.t_item_4_15)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_4_15)
        Me.TabPage4.Controls.Add(Me.t_item_4_14)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_4_14)
        Me.TabPage4.Controls.Add(Me.t_item_4_13)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_4_13)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_3_15)
        Me.TabPage4.Controls.Add(Me.t_item_3_15)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_3_14)
        Me.TabPage4.Controls.Add(Me.t_item_3_14)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_3_13)
        Me.TabPage4.Controls.Add(Me.t_item_3_13)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_3_12)
        Me.TabPage4.Controls.Add(Me.t_item_3_12)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_3_11)
        Me.TabPage4.Controls.Add(Me.t_item_3_11)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_2_15)
        Me.TabPage4.Controls.Add(Me.t_item_2_15)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_2_14)
        Me.TabPage4.Controls.Add(Me.t_item_2_14)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_2_13)
        Me.TabPage4.Controls.Add(Me.t_item_2_13)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_2_12)
        Me.TabPage4.Controls.Add(Me.t_item_2_12)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_2_11)
        Me.TabPage4.Controls.Add(Me.t_item_2_11)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_15)
        Me.TabPage4.Controls.Add(Me.t_item_15)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_14)
        Me.TabPage4.Controls.Add(Me.t_item_14)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_13)
        Me.TabPage4.Controls.Add(Me.t_item_13)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_12)
        Me.TabPage4.Controls.Add(Me.t_item_12)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_11)
        Me.TabPage4.Controls.Add(Me.t_item_11)
        Me.TabPage4.Controls.Add(Me.Label48)
        Me.TabPage4.Controls.Add(Me.txtCurrentProduct2)
        Me.TabPage4.Controls.Add(Me.lnkPopulatePopup)
        Me.TabPage4.Controls.Add(Me.Label51)
        Me.TabPage4.Controls.Add(Me.cboPopulatePopup)
        Me.TabPage4.Controls.Add(Me.t_item_4_12)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_4_12)
        Me.TabPage4.Controls.Add(Me.t_item_4_11)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_4_11)
        Me.TabPage4.Controls.Add(Me.t_item_4_10)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_4_10)
        Me.TabPage4.Controls.Add(Me.t_item_4_9)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_4_9)
        Me.TabPage4.Controls.Add(Me.t_item_4_8)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_4_8)
        Me.TabPage4.Controls.Add(Me.t_item_4_7)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_4_7)
        Me.TabPage4.Controls.Add(Me.t_item_4_6)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_4_6)
        Me.TabPage4.Controls.Add(Me.t_item_4_5)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_4_5)
        Me.TabPage4.Controls.Add(Me.t_item_4_4)
        Me.TabPage4.Controls.Add(Me.t_itemExtra_4_4)
        Me.TabPage4.Controls.Add(Me.t_item_4_3)
    End Sub

End Class
