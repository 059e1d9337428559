Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.chk_condiments_CustomPizza_22.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_22.Location = New System.Drawing.Point(714, 74)
        Me.chk_condiments_CustomPizza_22.Name = "chk_condiments_CustomPizza_22"
        Me.chk_condiments_CustomPizza_22.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_22.TabIndex = 71
        Me.chk_condiments_CustomPizza_22.Text = "Topping"
        Me.chk_condiments_CustomPizza_22.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_22.Visible = False
        '
        'chk_condiments_CustomPizza_21
        '
        Me.chk_condiments_CustomPizza_21.AutoSize = True
        Me.chk_condiments_CustomPizza_21.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_21.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_21.Location = New System.Drawing.Point(714, 24)
        Me.chk_condiments_CustomPizza_21.Name = "chk_condiments_CustomPizza_21"
        Me.chk_condiments_CustomPizza_21.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_21.TabIndex = 70
        Me.chk_condiments_CustomPizza_21.Text = "Topping"
        Me.chk_condiments_CustomPizza_21.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_21.Visible = False
        '
        'chk_condiments_CustomPizza_20
        '
        Me.chk_condiments_CustomPizza_20.AutoSize = True
        Me.chk_condiments_CustomPizza_20.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_20.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_20.Location = New System.Drawing.Point(538, 224)
        Me.chk_condiments_CustomPizza_20.Name = "chk_condiments_CustomPizza_20"
        Me.chk_condiments_CustomPizza_20.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_20.TabIndex = 69
        Me.chk_condiments_CustomPizza_20.Text = "Topping"
        Me.chk_condiments_CustomPizza_20.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_20.Visible = False
        '
        'chk_condiments_CustomPizza_19
        '
        Me.chk_condiments_CustomPizza_19.AutoSize = True
        Me.chk_condiments_CustomPizza_19.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_19.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_19.Location = New System.Drawing.Point(538, 174)
        Me.chk_condiments_CustomPizza_19.Name = "chk_condiments_CustomPizza_19"
        Me.chk_condiments_CustomPizza_19.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_19.TabIndex = 68
        Me.chk_condiments_CustomPizza_19.Text = "Topping"
        Me.chk_condiments_CustomPizza_19.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_19.Visible = False
        '
        'chk_condiments_CustomPizza_18
        '
        Me.chk_condiments_CustomPizza_18.AutoSize = True
        Me.chk_condiments_CustomPizza_18.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_18.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_18.Location = New System.Drawing.Point(538, 124)
        Me.chk_condiments_CustomPizza_18.Name = "chk_condiments_CustomPizza_18"
        Me.chk_condiments_CustomPizza_18.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_18.TabIndex = 67
        Me.chk_condiments_CustomPizza_18.Text = "Topping"
        Me.chk_condiments_CustomPizza_18.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_18.Visible = False
        '
        'chk_condiments_CustomPizza_17
        '
        Me.chk_condiments_CustomPizza_17.AutoSize = True
        Me.chk_condiments_CustomPizza_17.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_17.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_17.Location = New System.Drawing.Point(538, 74)
        Me.chk_condiments_CustomPizza_17.Name = "chk_condiments_CustomPizza_17"
        Me.chk_condiments_CustomPizza_17.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_17.TabIndex = 66
        Me.chk_condiments_CustomPizza_17.Text = "Topping"
        Me.chk_condiments_CustomPizza_17.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_17.Visible = False
        '
        'chk_condiments_CustomPizza_16
        '
        Me.chk_condiments_CustomPizza_16.AutoSize = True
        Me.chk_condiments_CustomPizza_16.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_16.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_16.Location = New System.Drawing.Point(538, 24)
        Me.chk_condiments_CustomPizza_16.Name = "chk_condiments_CustomPizza_16"
        Me.chk_condiments_CustomPizza_16.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_16.TabIndex = 65
        Me.chk_condiments_CustomPizza_16.Text = "Topping"
        Me.chk_condiments_CustomPizza_16.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_16.Visible = False
        '
        'chk_condiments_CustomPizza_15
        '
        Me.chk_condiments_CustomPizza_15.AutoSize = True
        Me.chk_condiments_CustomPizza_15.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_15.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_15.Location = New System.Drawing.Point(363, 224)
        Me.chk_condiments_CustomPizza_15.Name = "chk_condiments_CustomPizza_15"
        Me.chk_condiments_CustomPizza_15.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_15.TabIndex = 64
        Me.chk_condiments_CustomPizza_15.Text = "Topping"
        Me.chk_condiments_CustomPizza_15.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_15.Visible = False
        '
        'chk_condiments_CustomPizza_14
        '
        Me.chk_condiments_CustomPizza_14.AutoSize = True
        Me.chk_condiments_CustomPizza_14.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_14.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_14.Location = New System.Drawing.Point(363, 174)
        Me.chk_condiments_CustomPizza_14.Name = "chk_condiments_CustomPizza_14"
        Me.chk_condiments_CustomPizza_14.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_14.TabIndex = 63
        Me.chk_condiments_CustomPizza_14.Text = "Topping"
        Me.chk_condiments_CustomPizza_14.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_14.Visible = False
        '
        'chk_condiments_CustomPizza_13
        '
        Me.chk_condiments_CustomPizza_13.AutoSize = True
        Me.chk_condiments_CustomPizza_13.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_13.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_13.Location = New System.Drawing.Point(363, 124)
        Me.chk_condiments_CustomPizza_13.Name = "chk_condiments_CustomPizza_13"
        Me.chk_condiments_CustomPizza_13.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_13.TabIndex = 62
        Me.chk_condiments_CustomPizza_13.Text = "Topping"
        Me.chk_condiments_CustomPizza_13.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_13.Visible = False
        '
        'chk_condiments_CustomPizza_12
        '
        Me.chk_condiments_CustomPizza_12.AutoSize = True
        Me.chk_condiments_CustomPizza_12.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_12.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_12.Location = New System.Drawing.Point(363, 74)
        Me.chk_condiments_CustomPizza_12.Name = "chk_condiments_CustomPizza_12"
        Me.chk_condiments_CustomPizza_12.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_12.TabIndex = 61
        Me.chk_condiments_CustomPizza_12.Text = "Topping"
        Me.chk_condiments_CustomPizza_12.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_12.Visible = False
        '
        'chk_condiments_CustomPizza_11
        '
        Me.chk_condiments_CustomPizza_11.AutoSize = True
        Me.chk_condiments_CustomPizza_11.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_11.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_11.Location = New System.Drawing.Point(363, 24)
        Me.chk_condiments_CustomPizza_11.Name = "chk_condiments_CustomPizza_11"
        Me.chk_condiments_CustomPizza_11.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_11.TabIndex = 60
        Me.chk_condiments_CustomPizza_11.Text = "Topping"
        Me.chk_condiments_CustomPizza_11.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_11.Visible = False
        '
        'chk_condiments_CustomPizza_10
        '
        Me.chk_condiments_CustomPizza_10.AutoSize = True
        Me.chk_condiments_CustomPizza_10.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_10.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_10.Location = New System.Drawing.Point(189, 224)
        Me.chk_condiments_CustomPizza_10.Name = "chk_condiments_CustomPizza_10"
        Me.chk_condiments_CustomPizza_10.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_10.TabIndex = 59
        Me.chk_condiments_CustomPizza_10.Text = "Topping"
        Me.chk_condiments_CustomPizza_10.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_10.Visible = False
        '
        'chk_condiments_CustomPizza_9
        '
        Me.chk_condiments_CustomPizza_9.AutoSize = True
        Me.chk_condiments_CustomPizza_9.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_9.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_9.Location = New System.Drawing.Point(189, 174)
        Me.chk_condiments_CustomPizza_9.Name = "chk_condiments_CustomPizza_9"
        Me.chk_condiments_CustomPizza_9.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_9.TabIndex = 58
        Me.chk_condiments_CustomPizza_9.Text = "Topping"
        Me.chk_condiments_CustomPizza_9.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_9.Visible = False
        '
        'chk_condiments_CustomPizza_8
        '
        Me.chk_condiments_CustomPizza_8.AutoSize = True
        Me.chk_condiments_CustomPizza_8.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_8.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_8.Location = New System.Drawing.Point(189, 124)
        Me.chk_condiments_CustomPizza_8.Name = "chk_condiments_CustomPizza_8"
        Me.chk_condiments_CustomPizza_8.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_8.TabIndex = 57
        Me.chk_condiments_CustomPizza_8.Text = "Topping"
        Me.chk_condiments_CustomPizza_8.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_8.Visible = False
        '
        'chk_condiments_CustomPizza_7
        '
        Me.chk_condiments_CustomPizza_7.AutoSize = True
        Me.chk_condiments_CustomPizza_7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_7.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_7.Location = New System.Drawing.Point(189, 74)
        Me.chk_condiments_CustomPizza_7.Name = "chk_condiments_CustomPizza_7"
        Me.chk_condiments_CustomPizza_7.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_7.TabIndex = 56
        Me.chk_condiments_CustomPizza_7.Text = "Topping"
        Me.chk_condiments_CustomPizza_7.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_7.Visible = False
        '
        'chk_condiments_CustomPizza_6
        '
        Me.chk_condiments_CustomPizza_6.AutoSize = True
        Me.chk_condiments_CustomPizza_6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_6.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_6.Location = New System.Drawing.Point(189, 24)
        Me.chk_condiments_CustomPizza_6.Name = "chk_condiments_CustomPizza_6"
        Me.chk_condiments_CustomPizza_6.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_6.TabIndex = 55
        Me.chk_condiments_CustomPizza_6.Text = "Topping"
        Me.chk_condiments_CustomPizza_6.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_6.Visible = False
        '
        'chk_condiments_CustomPizza_5
        '
        Me.chk_condiments_CustomPizza_5.AutoSize = True
        Me.chk_condiments_CustomPizza_5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_5.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_5.Location = New System.Drawing.Point(14, 224)
        Me.chk_condiments_CustomPizza_5.Name = "chk_condiments_CustomPizza_5"
        Me.chk_condiments_CustomPizza_5.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_5.TabIndex = 54
        Me.chk_condiments_CustomPizza_5.Text = "Topping"
        Me.chk_condiments_CustomPizza_5.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_5.Visible = False
        '
        'chk_condiments_CustomPizza_4
        '
        Me.chk_condiments_CustomPizza_4.AutoSize = True
        Me.chk_condiments_CustomPizza_4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_4.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_4.Location = New System.Drawing.Point(14, 174)
        Me.chk_condiments_CustomPizza_4.Name = "chk_condiments_CustomPizza_4"
        Me.chk_condiments_CustomPizza_4.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_4.TabIndex = 53
        Me.chk_condiments_CustomPizza_4.Text = "Topping"
        Me.chk_condiments_CustomPizza_4.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_4.Visible = False
        '
        'chk_condiments_CustomPizza_3
        '
        Me.chk_condiments_CustomPizza_3.AutoSize = True
        Me.chk_condiments_CustomPizza_3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_3.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_3.Location = New System.Drawing.Point(14, 124)
        Me.chk_condiments_CustomPizza_3.Name = "chk_condiments_CustomPizza_3"
        Me.chk_condiments_CustomPizza_3.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_3.TabIndex = 52
        Me.chk_condiments_CustomPizza_3.Text = "Topping"
        Me.chk_condiments_CustomPizza_3.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_3.Visible = False
        '
        'chk_condiments_CustomPizza_2
        '
        Me.chk_condiments_CustomPizza_2.AutoSize = True
        Me.chk_condiments_CustomPizza_2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_2.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_2.Location = New System.Drawing.Point(14, 74)
        Me.chk_condiments_CustomPizza_2.Name = "chk_condiments_CustomPizza_2"
        Me.chk_condiments_CustomPizza_2.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_2.TabIndex = 51
        Me.chk_condiments_CustomPizza_2.Text = "Topping"
        Me.chk_condiments_CustomPizza_2.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_2.Visible = False
        '
        'chk_condiments_CustomPizza_1
        '
        Me.chk_condiments_CustomPizza_1.AutoSize = True
        Me.chk_condiments_CustomPizza_1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_1.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_1.Location = New System.Drawing.Point(14, 24)
        Me.chk_condiments_CustomPizza_1.Name = "chk_condiments_CustomPizza_1"
        Me.chk_condiments_CustomPizza_1.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_1.TabIndex = 50
        Me.chk_condiments_CustomPizza_1.Text = "Topping"
        Me.chk_condiments_CustomPizza_1.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_1.Visible = False
        '
        'rd6_CustomPizza
        '
        Me.rd6_CustomPizza.AutoSize = True
        Me.rd6_CustomPizza.Checked = True
        Me.rd6_CustomPizza.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.rd6_CustomPizza.ForeColor = System.Drawing.Color.White
        Me.rd6_CustomPizza.Location = New System.Drawing.Point(134, 185)
        Me.rd6_CustomPizza.Name = "rd6_CustomPizza"
        Me.rd6_CustomPizza.Size = New System.Drawing.Size(14, 13)
        Me.rd6_CustomPizza.TabIndex = 864
        Me.rd6_CustomPizza.TabStop = True
        Me.rd6_CustomPizza.UseVisualStyleBackColor = True
        Me.rd6_CustomPizza.Visible = False
        '
        'cboQty_CustomPizza
        '
        Me.cboQty_CustomPizza.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboQty_CustomPizza.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQty_CustomPizza.FormattingEnabled = True
        Me.cboQty_CustomPizza.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cboQty_CustomPizza.Location = New System.Drawing.Point(82, 95)
        Me.cboQty_CustomPizza.Name = "cboQty_CustomPizza"
        Me.cboQty_CustomPizza.Size = New System.Drawing.Size(58, 26)
        Me.cboQty_CustomPizza.TabIndex = 862
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label114.Location = New System.Drawing.Point(1, 100)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(59, 17)
        Me.Label114.TabIndex = 861
        Me.Label114.Text = "Quantity:"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.White
        Me.Label115.Location = New System.Drawing.Point(1, 66)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(169, 17)
        Me.Label115.TabIndex = 860
        Me.Label115.Text = "Please customise your item:"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label116.Location = New System.Drawing.Point(1, 185)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(80, 17)
        Me.Label116.TabIndex = 863
        Me.Label116.Text = "Base option:"
        '
        'btnDelete_CustomPizza
        '
        Me.btnDelete_CustomPizza.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnDelete_CustomPizza.BackgroundImage = My.Resources.Resources.removeProduct
        Me.btnDelete_CustomPizza.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnDelete_CustomPizza.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnDelete_CustomPizza.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDelete_CustomPizza.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDelete_CustomPizza.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete_CustomPizza.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete_CustomPizza.ForeColor = System.Drawing.Color.Transparent
        Me.btnDelete_CustomPizza.Location = New System.Drawing.Point(696, 28)
        Me.btnDelete_CustomPizza.Name = "btnDelete_CustomPizza"
        Me.btnDelete_CustomPizza.Size = New System.Drawing.Size(131, 41)
        Me.btnDelete_CustomPizza.TabIndex = 872
        Me.btnDelete_CustomPizza.Text = "DELETE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM CART"
        Me.btnDelete_CustomPizza.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete_CustomPizza.UseVisualStyleBackColor = False
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.TextBox11.Location = New System.Drawing.Point(3000, 22)
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(348, 152)
        Me.TextBox11.TabIndex = 958
        '
        'xPanel_Usuals
        '
        Me.xPanel_Usuals.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_Usuals.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_Usuals.Controls.Add(Me.inner_Usuals)
        Me.xPanel_Usuals.Controls.Add(Me.TextBox12)
        Me.xPanel_Usuals.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.xPanel_Usuals.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_Usuals.Name = "xPanel_Usuals"
        Me.xPanel_Usuals.Size = New System.Drawing.Size(858, 630)
        Me.xPanel_Usuals.TabIndex = 908
        '
        'inner_Usuals
        '
        Me.inner_Usuals.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_Usuals.Controls.Add(Me.lblInformation_Usuals)
        Me.inner_Usuals.Controls.Add(Me.t_name_Usuals)
        Me.inner_Usuals.Controls.Add(Me.Label117)
        Me.inner_Usuals.Controls.Add(Me.btnSave_Usuals)
        Me.inner_Usuals.Controls.Add(Me.btnCancel_Usuals)
        Me.inner_Usuals.Location = New System.Drawing.Point(14, 0)
        Me.inner_Usuals.Name = "inner_Usuals"
        Me.inner_Usuals.Size = New System.Drawing.Size(830, 630)
        Me.inner_Usuals.TabIndex = 967
        '
        'lblInformation_Usuals
        '
        Me.lblInformation_Usuals.AutoSize = True
        Me.lblInformation_Usuals.BackColor = System.Drawing.Color.Transparent
        Me.lblInformation_Usuals.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.lblInformation_Usuals.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblInformation_Usuals.Location = New System.Drawing.Point(220, 157)
        Me.lblInformation_Usuals.Name = "lblInformation_Usuals"
        Me.lblInformation_Usuals.Size = New System.Drawing.Size(0, 23)
        Me.lblInformation_Usuals.TabIndex = 863
        '
        't_name_Usuals
        '
        Me.t_name_Usuals.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_name_Usuals.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_name_Usuals.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_name_Usuals.ForeColor = System.Drawing.Color.White
        Me.t_name_Usuals.Location = New System.Drawing.Point(309, 214)
        Me.t_name_Usuals.Name = "t_name_Usuals"
        Me.t_name_Usuals.Size = New System.Drawing.Size(296, 43)
        Me.t_name_Usuals.TabIndex = 862
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.Location = New System.Drawing.Point(150, 240)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(141, 17)
        Me.Label117.TabIndex = 861
        Me.Label117.Text = "Give it a friendly name:"
        '
        'btnSave_Usuals
        '
        Me.btnSave_Usuals.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.btnSave_Usuals.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSave_Usuals.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave_Usuals.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave_Usuals.ForeColor = System.Drawing.Color.Transparent
        Me.btnSave_Usuals.Location = New System.Drawing.Point(424, 263)
        Me.btnSave_Usuals.Name = "btnSave_Usuals"
        Me.btnSave_Usuals.Size = New System.Drawing.Size(181, 61)
        Me.btnSave_Usuals.TabIndex = 859
        Me.btnSave_Usuals.Text = "&Save!"
        Me.btnSave_Usuals.UseVisualStyleBackColor = False
        '
        'btnCancel_Usuals
        '
        Me.btnCancel_Usuals.BackColor = System.Drawing.Color.White
        Me.btnCancel_Usuals.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancel_Usuals.FlatAppearance.BorderSize = 0
        Me.btnCancel_Usuals.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel_Usuals.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel_Usuals.ForeColor = System.Drawing.Color.Black
        Me.btnCancel_Usuals.Location = New System.Drawing.Point(700, 548)
        Me.btnCancel_Usuals.Name = "btnCancel_Usuals"
        Me.btnCancel_Usuals.Size = New System.Drawing.Size(129, 80)
        Me.btnCancel_Usuals.TabIndex = 858
        Me.btnCancel_Usuals.Text = "&Cancel (Esc)"
        Me.btnCancel_Usuals.UseVisualStyleBackColor = False
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.TextBox12.Location = New System.Drawing.Point(3000, 22)
        Me.TextBox12.Multiline = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(348, 152)
        Me.TextBox12.TabIndex = 958
        '
        'xPanel_DiscoutNote
        '
        Me.xPanel_DiscoutNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_DiscoutNote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_DiscoutNote.Controls.Add(Me.inner_DiscoutNote)
        Me.xPanel_DiscoutNote.Controls.Add(Me.TextBox13)
        Me.xPanel_DiscoutNote.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.xPanel_DiscoutNote.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_DiscoutNote.Name = "xPanel_DiscoutNote"
        Me.xPanel_DiscoutNote.Size = New System.Drawing.Size(858, 630)
        Me.xPanel_DiscoutNote.TabIndex = 909
        '
        'inner_DiscoutNote
        '
        Me.inner_DiscoutNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_DiscoutNote.Controls.Add(Me.btnCancelDiscountForTA)
        Me.inner_DiscoutNote.Controls.Add(Me.Label55)
        Me.inner_DiscoutNote.Controls.Add(Me.presetDiscount10)
        Me.inner_DiscoutNote.Controls.Add(Me.presetDiscount9)
        Me.inner_DiscoutNote.Controls.Add(Me.presetDiscount5)
        Me.inner_DiscoutNote.Controls.Add(Me.presetDiscount11)
        Me.inner_DiscoutNote.Controls.Add(Me.presetDiscount3)
        Me.inner_DiscoutNote.Controls.Add(Me.presetDiscount2)
        Me.inner_DiscoutNote.Controls.Add(Me.presetDiscount8)
        Me.inner_DiscoutNote.Controls.Add(Me.presetDiscount7)
        Me.inner_DiscoutNote.Controls.Add(Me.presetDiscount6)
        Me.inner_DiscoutNote.Controls.Add(Me.presetDiscount12)
        Me.inner_DiscoutNote.Controls.Add(Me.presetDiscount4)
        Me.inner_DiscoutNote.Controls.Add(Me.presetDiscount1)
        Me.inner_DiscoutNote.Controls.Add(Me.t_name_DiscountNote)
        Me.inner_DiscoutNote.Controls.Add(Me.lblInformation_DiscountNote)
        Me.inner_DiscoutNote.Controls.Add(Me.btnApply_DiscountNote)
        Me.inner_DiscoutNote.Location = New System.Drawing.Point(14, 0)
        Me.inner_DiscoutNote.Name = "inner_DiscoutNote"
        Me.inner_DiscoutNote.Size = New System.Drawing.Size(830, 630)
        Me.inner_DiscoutNote.TabIndex = 967
        '
        'btnCancelDiscountForTA
        '
        Me.btnCancelDiscountForTA.BackColor = System.Drawing.Color.White
        Me.btnCancelDiscountForTA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancelDiscountForTA.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCancelDiscountForTA.FlatAppearance.BorderSize = 0
        Me.btnCancelDiscountForTA.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCancelDiscountForTA.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCancelDiscountForTA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancelDiscountForTA.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelDiscountForTA.ForeColor = System.Drawing.Color.Black
        Me.btnCancelDiscountForTA.Location = New System.Drawing.Point(31, 583)
        Me.btnCancelDiscountForTA.Name = "btnCancelDiscountForTA"
        Me.btnCancelDiscountForTA.Size = New System.Drawing.Size(204, 33)
        Me.btnCancelDiscountForTA.TabIndex = 875
        Me.btnCancelDiscountForTA.Text = "Cancel && Go Back"
        Me.btnCancelDiscountForTA.UseVisualStyleBackColor = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(27, 527)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(208, 20)
        Me.Label55.TabIndex = 874
        Me.Label55.Text = "(will appear in owner's report)"
        '
        'presetDiscount10
        '
        Me.presetDiscount10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount10.FlatAppearance.BorderSize = 0
        Me.presetDiscount10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount10.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.presetDiscount10.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount10.Location = New System.Drawing.Point(683, 156)
        Me.presetDiscount10.Name = "presetDiscount10"
        Me.presetDiscount10.Size = New System.Drawing.Size(126, 37)
        Me.presetDiscount10.TabIndex = 873
        Me.presetDiscount10.Text = "Misc 2"
        Me.presetDiscount10.UseVisualStyleBackColor = False
        '
        'presetDiscount9
        '
        Me.presetDiscount9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount9.FlatAppearance.BorderSize = 0
        Me.presetDiscount9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount9.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.presetDiscount9.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount9.Location = New System.Drawing.Point(683, 113)
        Me.presetDiscount9.Name = "presetDiscount9"
        Me.presetDiscount9.Size = New System.Drawing.Size(126, 37)
        Me.presetDiscount9.TabIndex = 872
        Me.presetDiscount9.Text = "Misc 1"
        Me.presetDiscount9.UseVisualStyleBackColor = False
        '
        'presetDiscount5
        '
        Me.presetDiscount5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount5.FlatAppearance.BorderSize = 0
        Me.presetDiscount5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount5.Font = New System.Drawing.Font("Segoe UI", 13.75!)
        Me.presetDiscount5.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount5.Location = New System.Drawing.Point(256, 153)
        Me.presetDiscount5.Name = "presetDiscount5"
        Me.presetDiscount5.Size = New System.Drawing.Size(154, 92)
        Me.presetDiscount5.TabIndex = 871
        Me.presetDiscount5.Text = "Promotion"
        Me.presetDiscount5.UseVisualStyleBackColor = False
        '
        'presetDiscount11
        '
        Me.presetDiscount11.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount11.FlatAppearance.BorderSize = 0
        Me.presetDiscount11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount11.Font = New System.Drawing.Font("Segoe UI", 13.75!)
        Me.presetDiscount11.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount11.Location = New System.Drawing.Point(641, 212)
        Me.presetDiscount11.Name = "presetDiscount11"
        Me.presetDiscount11.Size = New System.Drawing.Size(154, 92)
        Me.presetDiscount11.TabIndex = 870
        Me.presetDiscount11.Text = "Friends"
        Me.presetDiscount11.UseVisualStyleBackColor = False
        '
        'presetDiscount3
        '
        Me.presetDiscount3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount3.FlatAppearance.BorderSize = 0
        Me.presetDiscount3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount3.Font = New System.Drawing.Font("Segoe UI", 14.75!)
        Me.presetDiscount3.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount3.Location = New System.Drawing.Point(45, 314)
        Me.presetDiscount3.Name = "presetDiscount3"
        Me.presetDiscount3.Size = New System.Drawing.Size(178, 84)
        Me.presetDiscount3.TabIndex = 869
        Me.presetDiscount3.Text = "Not sure, was accidental"
        Me.presetDiscount3.UseVisualStyleBackColor = False
        '
        'presetDiscount2
        '
        Me.presetDiscount2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount2.FlatAppearance.BorderSize = 0
        Me.presetDiscount2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount2.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.presetDiscount2.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount2.Location = New System.Drawing.Point(74, 172)
        Me.presetDiscount2.Name = "presetDiscount2"
        Me.presetDiscount2.Size = New System.Drawing.Size(126, 59)
        Me.presetDiscount2.TabIndex = 868
        Me.presetDiscount2.Text = "Weekly Specials"
        Me.presetDiscount2.UseVisualStyleBackColor = False
        '
        'presetDiscount8
        '
        Me.presetDiscount8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount8.FlatAppearance.BorderSize = 0
        Me.presetDiscount8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount8.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.presetDiscount8.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount8.Location = New System.Drawing.Point(669, 24)
        Me.presetDiscount8.Name = "presetDiscount8"
        Me.presetDiscount8.Size = New System.Drawing.Size(140, 59)
        Me.presetDiscount8.TabIndex = 867
        Me.presetDiscount8.Text = "Loyalty"
        Me.presetDiscount8.UseVisualStyleBackColor = False
        '
        'presetDiscount7
        '
        Me.presetDiscount7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount7.FlatAppearance.BorderSize = 0
        Me.presetDiscount7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount7.Font = New System.Drawing.Font("Segoe UI", 14.75!)
        Me.presetDiscount7.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount7.Location = New System.Drawing.Point(457, 128)
        Me.presetDiscount7.Name = "presetDiscount7"
        Me.presetDiscount7.Size = New System.Drawing.Size(178, 84)
        Me.presetDiscount7.TabIndex = 866
        Me.presetDiscount7.Text = "Owner Discount"
        Me.presetDiscount7.UseVisualStyleBackColor = False
        '
        'presetDiscount6
        '
        Me.presetDiscount6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount6.FlatAppearance.BorderSize = 0
        Me.presetDiscount6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount6.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.presetDiscount6.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount6.Location = New System.Drawing.Point(307, 293)
        Me.presetDiscount6.Name = "presetDiscount6"
        Me.presetDiscount6.Size = New System.Drawing.Size(140, 59)
        Me.presetDiscount6.TabIndex = 865
        Me.presetDiscount6.Text = "Business Partner"
        Me.presetDiscount6.UseVisualStyleBackColor = False
        '
        'presetDiscount12
        '
        Me.presetDiscount12.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount12.FlatAppearance.BorderSize = 0
        Me.presetDiscount12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount12.Font = New System.Drawing.Font("Segoe UI", 19.75!)
        Me.presetDiscount12.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount12.Location = New System.Drawing.Point(513, 332)
        Me.presetDiscount12.Name = "presetDiscount12"
        Me.presetDiscount12.Size = New System.Drawing.Size(296, 116)
        Me.presetDiscount12.TabIndex = 864
        Me.presetDiscount12.Text = "Other"
        Me.presetDiscount12.UseVisualStyleBackColor = False
        '
        'presetDiscount4
        '
        Me.presetDiscount4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount4.FlatAppearance.BorderSize = 0
        Me.presetDiscount4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount4.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.presetDiscount4.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount4.Location = New System.Drawing.Point(379, 43)
        Me.presetDiscount4.Name = "presetDiscount4"
        Me.presetDiscount4.Size = New System.Drawing.Size(140, 59)
        Me.presetDiscount4.TabIndex = 863
        Me.presetDiscount4.Text = "Family Discount"
        Me.presetDiscount4.UseVisualStyleBackColor = False
        '
        'presetDiscount1
        '
        Me.presetDiscount1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount1.FlatAppearance.BorderSize = 0
        Me.presetDiscount1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount1.Font = New System.Drawing.Font("Segoe UI", 19.75!)
        Me.presetDiscount1.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount1.Location = New System.Drawing.Point(30, 13)
        Me.presetDiscount1.Name = "presetDiscount1"
        Me.presetDiscount1.Size = New System.Drawing.Size(236, 110)
        Me.presetDiscount1.TabIndex = 862
        Me.presetDiscount1.Text = "Staff Discount"
        Me.presetDiscount1.UseVisualStyleBackColor = False
        '
        't_name_DiscountNote
        '
        Me.t_name_DiscountNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_name_DiscountNote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_name_DiscountNote.Font = New System.Drawing.Font("Segoe UI", 16.25!)
        Me.t_name_DiscountNote.ForeColor = System.Drawing.Color.White
        Me.t_name_DiscountNote.Location = New System.Drawing.Point(30, 490)
        Me.t_name_DiscountNote.Name = "t_name_DiscountNote"
        Me.t_name_DiscountNote.Size = New System.Drawing.Size(779, 36)
        Me.t_name_DiscountNote.TabIndex = 861
        '
        'lblInformation_DiscountNote
        '
        Me.lblInformation_DiscountNote.AutoSize = True
        Me.lblInformation_DiscountNote.BackColor = System.Drawing.Color.Transparent
        Me.lblInformation_DiscountNote.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.lblInformation_DiscountNote.ForeColor = System.Drawing.Color.White
        Me.lblInformation_DiscountNote.Location = New System.Drawing.Point(26, 464)
        Me.lblInformation_DiscountNote.Name = "lblInformation_DiscountNote"
        Me.lblInformation_DiscountNote.Size = New System.Drawing.Size(395, 23)
        Me.lblInformation_DiscountNote.TabIndex = 860
        Me.lblInformation_DiscountNote.Text = "Enter a discount reason, or select a preset favorite."
        '
        'btnApply_DiscountNote
        '
        Me.btnApply_DiscountNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.btnApply_DiscountNote.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnApply_DiscountNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnApply_DiscountNote.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.btnApply_DiscountNote.ForeColor = System.Drawing.Color.Transparent
        Me.btnApply_DiscountNote.Location = New System.Drawing.Point(432, 532)
        Me.btnApply_DiscountNote.Name = "btnApply_DiscountNote"
        Me.btnApply_DiscountNote.Size = New System.Drawing.Size(377, 84)
        Me.btnApply_DiscountNote.TabIndex = 859
        Me.btnApply_DiscountNote.Text = "&Save && Continue"
        Me.btnApply_DiscountNote.UseVisualStyleBackColor = False
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.TextBox13.Location = New System.Drawing.Point(3000, 22)
        Me.TextBox13.Multiline = True
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(348, 152)
        Me.TextBox13.TabIndex = 958
        '
        'xPanel_SelectUsual
        '
        Me.xPanel_SelectUsual.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_SelectUsual.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_SelectUsual.Controls.Add(Me.inner_SelectUsual)
        Me.xPanel_SelectUsual.Controls.Add(Me.TextBox14)
        Me.xPanel_SelectUsual.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.xPanel_SelectUsual.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_SelectUsual.Name = "xPanel_SelectUsual"
        Me.xPanel_SelectUsual.Size = New System.Drawing.Size(858, 630)
        Me.xPanel_SelectUsual.TabIndex = 910
        '
        'inner_SelectUsual
        '
        Me.inner_SelectUsual.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_SelectUsual.Controls.Add(Me.Label118)
        Me.inner_SelectUsual.Controls.Add(Me.dgAll_SelectUsual)
        Me.inner_SelectUsual.Controls.Add(Me.Label119)
        Me.inner_SelectUsual.Controls.Add(Me.btnSkip_SelectUsual)
        Me.inner_SelectUsual.Controls.Add(Me.Panel15)
        Me.inner_SelectUsual.Controls.Add(Me.btnCancelSelectUsual)
        Me.inner_SelectUsual.Location = New System.Drawing.Point(14, 0)
        Me.inner_SelectUsual.Name = "inner_SelectUsual"
        Me.inner_SelectUsual.Size = New System.Drawing.Size(830, 630)
        Me.inner_SelectUsual.TabIndex = 967
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Label118.ForeColor = System.Drawing.Color.White
        Me.Label118.Location = New System.Drawing.Point(33, 44)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(63, 19)
        Me.Label118.TabIndex = 862
        Me.Label118.Text = "Order ID"
        '
        'dgAll_SelectUsual
        '
        Me.dgAll_SelectUsual.AllowDrop = True
        Me.dgAll_SelectUsual.AllowUserToAddRows = False
        Me.dgAll_SelectUsual.AllowUserToDeleteRows = False
        Me.dgAll_SelectUsual.AllowUserToOrderColumns = True
        Me.dgAll_SelectUsual.AllowUserToResizeColumns = False
        Me.dgAll_SelectUsual.AllowUserToResizeRows = False
        Me.dgAll_SelectUsual.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.dgAll_SelectUsual.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgAll_SelectUsual.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgAll_SelectUsual.ColumnHeadersVisible = False
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        DataGridViewCellStyle44.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgAll_SelectUsual.DefaultCellStyle = DataGridViewCellStyle44
        Me.dgAll_SelectUsual.Location = New System.Drawing.Point(33, 74)
        Me.dgAll_SelectUsual.Name = "dgAll_SelectUsual"
        Me.dgAll_SelectUsual.ReadOnly = True
        Me.dgAll_SelectUsual.RowHeadersVisible = False
        Me.dgAll_SelectUsual.RowTemplate.Height = 40
        Me.dgAll_SelectUsual.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgAll_SelectUsual.Size = New System.Drawing.Size(371, 336)
        Me.dgAll_SelectUsual.TabIndex = 860
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Label119.ForeColor = System.Drawing.Color.White
        Me.Label119.Location = New System.Drawing.Point(135, 44)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(97, 19)
        Me.Label119.TabIndex = 863
        Me.Label119.Text = "Friendly Name"
        '
        'btnSkip_SelectUsual
        '
        Me.btnSkip_SelectUsual.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSkip_SelectUsual.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSkip_SelectUsual.Enabled = False
        Me.btnSkip_SelectUsual.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSkip_SelectUsual.FlatAppearance.BorderSize = 2
        Me.btnSkip_SelectUsual.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSkip_SelectUsual.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSkip_SelectUsual.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSkip_SelectUsual.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSkip_SelectUsual.ForeColor = System.Drawing.Color.Transparent
        Me.btnSkip_SelectUsual.Location = New System.Drawing.Point(33, 420)
        Me.btnSkip_SelectUsual.Name = "btnSkip_SelectUsual"
        Me.btnSkip_SelectUsual.Size = New System.Drawing.Size(772, 69)
        Me.btnSkip_SelectUsual.TabIndex = 859
        Me.btnSkip_SelectUsual.Text = "Select"
        Me.btnSkip_SelectUsual.UseVisualStyleBackColor = False
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Panel16)
        Me.Panel15.Controls.Add(Me.lblTotal_SelectUsual)
        Me.Panel15.Controls.Add(Me.Label120)
        Me.Panel15.Controls.Add(Me.Panel17)
        Me.Panel15.Controls.Add(Me.lblProduct_SelectUsual)
        Me.Panel15.Controls.Add(Me.Label121)
        Me.Panel15.Controls.Add(Me.lblSelect_SelectUsual)
        Me.Panel15.Location = New System.Drawing.Point(452, 29)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(354, 385)
        Me.Panel15.TabIndex = 861
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Panel16.Location = New System.Drawing.Point(44, 328)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(275, 10)
        Me.Panel16.TabIndex = 14
        '
        'lblTotal_SelectUsual
        '
        Me.lblTotal_SelectUsual.AutoSize = True
        Me.lblTotal_SelectUsual.BackColor = System.Drawing.Color.Transparent
        Me.lblTotal_SelectUsual.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblTotal_SelectUsual.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblTotal_SelectUsual.Location = New System.Drawing.Point(279, 349)
        Me.lblTotal_SelectUsual.Name = "lblTotal_SelectUsual"
        Me.lblTotal_SelectUsual.Size = New System.Drawing.Size(0, 19)
        Me.lblTotal_SelectUsual.TabIndex = 13
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Label120.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label120.Location = New System.Drawing.Point(225, 349)
        Me.Label120.Name = "Label120"
    End Sub

End Class
