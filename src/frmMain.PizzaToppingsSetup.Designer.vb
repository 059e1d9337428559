Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart21()
        '
        'TabControl1_CustomPizza
        '
        Me.TabControl1_CustomPizza.TabIndex = 869
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_25)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_24)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_23)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_22)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_21)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_20)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_19)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_18)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_17)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_16)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_15)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_14)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_13)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_12)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_11)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_10)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_9)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_8)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_7)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_6)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_5)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_4)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_3)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_2)
        Me.TabPage1.Controls.Add(Me.chk_topping_CustomPizza_1)
        Me.TabPage1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(830, 277)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "   Edit Items"
        '
        'chk_topping_CustomPizza_25
        '
        Me.chk_topping_CustomPizza_25.AutoSize = True
        Me.chk_topping_CustomPizza_25.Checked = True
        Me.chk_topping_CustomPizza_25.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_25.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_25.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_25.Location = New System.Drawing.Point(714, 224)
        Me.chk_topping_CustomPizza_25.Name = "chk_topping_CustomPizza_25"
        Me.chk_topping_CustomPizza_25.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_25.TabIndex = 24
        Me.chk_topping_CustomPizza_25.Text = "Topping"
        Me.chk_topping_CustomPizza_25.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_25.Visible = False
        '
        'chk_topping_CustomPizza_24
        '
        Me.chk_topping_CustomPizza_24.AutoSize = True
        Me.chk_topping_CustomPizza_24.Checked = True
        Me.chk_topping_CustomPizza_24.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_24.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_24.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_24.Location = New System.Drawing.Point(714, 174)
        Me.chk_topping_CustomPizza_24.Name = "chk_topping_CustomPizza_24"
        Me.chk_topping_CustomPizza_24.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_24.TabIndex = 23
        Me.chk_topping_CustomPizza_24.Text = "Topping"
        Me.chk_topping_CustomPizza_24.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_24.Visible = False
        '
        'chk_topping_CustomPizza_23
        '
        Me.chk_topping_CustomPizza_23.AutoSize = True
        Me.chk_topping_CustomPizza_23.Checked = True
        Me.chk_topping_CustomPizza_23.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_23.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_23.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_23.Location = New System.Drawing.Point(714, 124)
        Me.chk_topping_CustomPizza_23.Name = "chk_topping_CustomPizza_23"
        Me.chk_topping_CustomPizza_23.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_23.TabIndex = 22
        Me.chk_topping_CustomPizza_23.Text = "Topping"
        Me.chk_topping_CustomPizza_23.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_23.Visible = False
        '
        'chk_topping_CustomPizza_22
        '
        Me.chk_topping_CustomPizza_22.AutoSize = True
        Me.chk_topping_CustomPizza_22.Checked = True
        Me.chk_topping_CustomPizza_22.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_22.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_22.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_22.Location = New System.Drawing.Point(714, 74)
        Me.chk_topping_CustomPizza_22.Name = "chk_topping_CustomPizza_22"
        Me.chk_topping_CustomPizza_22.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_22.TabIndex = 21
        Me.chk_topping_CustomPizza_22.Text = "Topping"
        Me.chk_topping_CustomPizza_22.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_22.Visible = False
        '
        'chk_topping_CustomPizza_21
        '
        Me.chk_topping_CustomPizza_21.AutoSize = True
        Me.chk_topping_CustomPizza_21.Checked = True
        Me.chk_topping_CustomPizza_21.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_21.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_21.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_21.Location = New System.Drawing.Point(714, 24)
        Me.chk_topping_CustomPizza_21.Name = "chk_topping_CustomPizza_21"
        Me.chk_topping_CustomPizza_21.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_21.TabIndex = 20
        Me.chk_topping_CustomPizza_21.Text = "Topping"
        Me.chk_topping_CustomPizza_21.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_21.Visible = False
        '
        'chk_topping_CustomPizza_20
        '
        Me.chk_topping_CustomPizza_20.AutoSize = True
        Me.chk_topping_CustomPizza_20.Checked = True
        Me.chk_topping_CustomPizza_20.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_20.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_20.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_20.Location = New System.Drawing.Point(538, 224)
        Me.chk_topping_CustomPizza_20.Name = "chk_topping_CustomPizza_20"
        Me.chk_topping_CustomPizza_20.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_20.TabIndex = 19
        Me.chk_topping_CustomPizza_20.Text = "Topping"
        Me.chk_topping_CustomPizza_20.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_20.Visible = False
        '
        'chk_topping_CustomPizza_19
        '
        Me.chk_topping_CustomPizza_19.AutoSize = True
        Me.chk_topping_CustomPizza_19.Checked = True
        Me.chk_topping_CustomPizza_19.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_19.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_19.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_19.Location = New System.Drawing.Point(538, 174)
        Me.chk_topping_CustomPizza_19.Name = "chk_topping_CustomPizza_19"
        Me.chk_topping_CustomPizza_19.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_19.TabIndex = 18
        Me.chk_topping_CustomPizza_19.Text = "Topping"
        Me.chk_topping_CustomPizza_19.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_19.Visible = False
        '
        'chk_topping_CustomPizza_18
        '
        Me.chk_topping_CustomPizza_18.AutoSize = True
        Me.chk_topping_CustomPizza_18.Checked = True
        Me.chk_topping_CustomPizza_18.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_18.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_18.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_18.Location = New System.Drawing.Point(538, 124)
        Me.chk_topping_CustomPizza_18.Name = "chk_topping_CustomPizza_18"
        Me.chk_topping_CustomPizza_18.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_18.TabIndex = 17
        Me.chk_topping_CustomPizza_18.Text = "Topping"
        Me.chk_topping_CustomPizza_18.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_18.Visible = False
        '
        'chk_topping_CustomPizza_17
        '
        Me.chk_topping_CustomPizza_17.AutoSize = True
        Me.chk_topping_CustomPizza_17.Checked = True
        Me.chk_topping_CustomPizza_17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_17.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_17.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_17.Location = New System.Drawing.Point(538, 74)
        Me.chk_topping_CustomPizza_17.Name = "chk_topping_CustomPizza_17"
        Me.chk_topping_CustomPizza_17.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_17.TabIndex = 16
        Me.chk_topping_CustomPizza_17.Text = "Topping"
        Me.chk_topping_CustomPizza_17.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_17.Visible = False
        '
        'chk_topping_CustomPizza_16
        '
        Me.chk_topping_CustomPizza_16.AutoSize = True
        Me.chk_topping_CustomPizza_16.Checked = True
        Me.chk_topping_CustomPizza_16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_16.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_16.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_16.Location = New System.Drawing.Point(538, 24)
        Me.chk_topping_CustomPizza_16.Name = "chk_topping_CustomPizza_16"
        Me.chk_topping_CustomPizza_16.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_16.TabIndex = 15
        Me.chk_topping_CustomPizza_16.Text = "Topping"
        Me.chk_topping_CustomPizza_16.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_16.Visible = False
        '
        'chk_topping_CustomPizza_15
        '
        Me.chk_topping_CustomPizza_15.AutoSize = True
        Me.chk_topping_CustomPizza_15.Checked = True
        Me.chk_topping_CustomPizza_15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_15.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_15.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_15.Location = New System.Drawing.Point(363, 224)
        Me.chk_topping_CustomPizza_15.Name = "chk_topping_CustomPizza_15"
        Me.chk_topping_CustomPizza_15.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_15.TabIndex = 14
        Me.chk_topping_CustomPizza_15.Text = "Topping"
        Me.chk_topping_CustomPizza_15.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_15.Visible = False
        '
        'chk_topping_CustomPizza_14
        '
        Me.chk_topping_CustomPizza_14.AutoSize = True
        Me.chk_topping_CustomPizza_14.Checked = True
        Me.chk_topping_CustomPizza_14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_14.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_14.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_14.Location = New System.Drawing.Point(363, 174)
        Me.chk_topping_CustomPizza_14.Name = "chk_topping_CustomPizza_14"
        Me.chk_topping_CustomPizza_14.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_14.TabIndex = 13
        Me.chk_topping_CustomPizza_14.Text = "Topping"
        Me.chk_topping_CustomPizza_14.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_14.Visible = False
        '
        'chk_topping_CustomPizza_13
        '
        Me.chk_topping_CustomPizza_13.AutoSize = True
        Me.chk_topping_CustomPizza_13.Checked = True
        Me.chk_topping_CustomPizza_13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_13.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_13.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_13.Location = New System.Drawing.Point(363, 124)
        Me.chk_topping_CustomPizza_13.Name = "chk_topping_CustomPizza_13"
        Me.chk_topping_CustomPizza_13.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_13.TabIndex = 12
        Me.chk_topping_CustomPizza_13.Text = "Topping"
        Me.chk_topping_CustomPizza_13.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_13.Visible = False
        '
        'chk_topping_CustomPizza_12
        '
        Me.chk_topping_CustomPizza_12.AutoSize = True
        Me.chk_topping_CustomPizza_12.Checked = True
        Me.chk_topping_CustomPizza_12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_12.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_12.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_12.Location = New System.Drawing.Point(363, 74)
        Me.chk_topping_CustomPizza_12.Name = "chk_topping_CustomPizza_12"
        Me.chk_topping_CustomPizza_12.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_12.TabIndex = 11
        Me.chk_topping_CustomPizza_12.Text = "Topping"
        Me.chk_topping_CustomPizza_12.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_12.Visible = False
        '
        'chk_topping_CustomPizza_11
        '
        Me.chk_topping_CustomPizza_11.AutoSize = True
        Me.chk_topping_CustomPizza_11.Checked = True
        Me.chk_topping_CustomPizza_11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_11.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_11.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_11.Location = New System.Drawing.Point(363, 24)
        Me.chk_topping_CustomPizza_11.Name = "chk_topping_CustomPizza_11"
        Me.chk_topping_CustomPizza_11.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_11.TabIndex = 10
        Me.chk_topping_CustomPizza_11.Text = "Topping"
        Me.chk_topping_CustomPizza_11.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_11.Visible = False
        '
        'chk_topping_CustomPizza_10
        '
        Me.chk_topping_CustomPizza_10.AutoSize = True
        Me.chk_topping_CustomPizza_10.Checked = True
        Me.chk_topping_CustomPizza_10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_10.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_10.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_10.Location = New System.Drawing.Point(189, 224)
        Me.chk_topping_CustomPizza_10.Name = "chk_topping_CustomPizza_10"
        Me.chk_topping_CustomPizza_10.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_10.TabIndex = 9
        Me.chk_topping_CustomPizza_10.Text = "Topping"
        Me.chk_topping_CustomPizza_10.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_10.Visible = False
        '
        'chk_topping_CustomPizza_9
        '
        Me.chk_topping_CustomPizza_9.AutoSize = True
        Me.chk_topping_CustomPizza_9.Checked = True
        Me.chk_topping_CustomPizza_9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_9.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_9.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_9.Location = New System.Drawing.Point(189, 174)
        Me.chk_topping_CustomPizza_9.Name = "chk_topping_CustomPizza_9"
        Me.chk_topping_CustomPizza_9.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_9.TabIndex = 8
        Me.chk_topping_CustomPizza_9.Text = "Topping"
        Me.chk_topping_CustomPizza_9.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_9.Visible = False
        '
        'chk_topping_CustomPizza_8
        '
        Me.chk_topping_CustomPizza_8.AutoSize = True
        Me.chk_topping_CustomPizza_8.Checked = True
        Me.chk_topping_CustomPizza_8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_8.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_8.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_8.Location = New System.Drawing.Point(189, 124)
        Me.chk_topping_CustomPizza_8.Name = "chk_topping_CustomPizza_8"
        Me.chk_topping_CustomPizza_8.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_8.TabIndex = 7
        Me.chk_topping_CustomPizza_8.Text = "Topping"
        Me.chk_topping_CustomPizza_8.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_8.Visible = False
        '
        'chk_topping_CustomPizza_7
        '
        Me.chk_topping_CustomPizza_7.AutoSize = True
        Me.chk_topping_CustomPizza_7.Checked = True
        Me.chk_topping_CustomPizza_7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_7.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_7.Location = New System.Drawing.Point(189, 74)
        Me.chk_topping_CustomPizza_7.Name = "chk_topping_CustomPizza_7"
        Me.chk_topping_CustomPizza_7.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_7.TabIndex = 6
        Me.chk_topping_CustomPizza_7.Text = "Topping"
        Me.chk_topping_CustomPizza_7.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_7.Visible = False
        '
        'chk_topping_CustomPizza_6
        '
        Me.chk_topping_CustomPizza_6.AutoSize = True
        Me.chk_topping_CustomPizza_6.Checked = True
        Me.chk_topping_CustomPizza_6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_6.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_6.Location = New System.Drawing.Point(189, 24)
        Me.chk_topping_CustomPizza_6.Name = "chk_topping_CustomPizza_6"
        Me.chk_topping_CustomPizza_6.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_6.TabIndex = 5
        Me.chk_topping_CustomPizza_6.Text = "Topping"
        Me.chk_topping_CustomPizza_6.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_6.Visible = False
        '
        'chk_topping_CustomPizza_5
        '
        Me.chk_topping_CustomPizza_5.AutoSize = True
        Me.chk_topping_CustomPizza_5.Checked = True
        Me.chk_topping_CustomPizza_5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_5.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_5.Location = New System.Drawing.Point(14, 224)
        Me.chk_topping_CustomPizza_5.Name = "chk_topping_CustomPizza_5"
        Me.chk_topping_CustomPizza_5.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_5.TabIndex = 4
        Me.chk_topping_CustomPizza_5.Text = "Topping"
        Me.chk_topping_CustomPizza_5.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_5.Visible = False
        '
        'chk_topping_CustomPizza_4
        '
        Me.chk_topping_CustomPizza_4.AutoSize = True
        Me.chk_topping_CustomPizza_4.Checked = True
        Me.chk_topping_CustomPizza_4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_4.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_4.Location = New System.Drawing.Point(14, 174)
        Me.chk_topping_CustomPizza_4.Name = "chk_topping_CustomPizza_4"
        Me.chk_topping_CustomPizza_4.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_4.TabIndex = 3
        Me.chk_topping_CustomPizza_4.Text = "Topping"
        Me.chk_topping_CustomPizza_4.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_4.Visible = False
        '
        'chk_topping_CustomPizza_3
        '
        Me.chk_topping_CustomPizza_3.AutoSize = True
        Me.chk_topping_CustomPizza_3.Checked = True
        Me.chk_topping_CustomPizza_3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_3.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_3.Location = New System.Drawing.Point(14, 124)
        Me.chk_topping_CustomPizza_3.Name = "chk_topping_CustomPizza_3"
        Me.chk_topping_CustomPizza_3.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_3.TabIndex = 2
        Me.chk_topping_CustomPizza_3.Text = "Topping"
        Me.chk_topping_CustomPizza_3.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_3.Visible = False
        '
        'chk_topping_CustomPizza_2
        '
        Me.chk_topping_CustomPizza_2.AutoSize = True
        Me.chk_topping_CustomPizza_2.Checked = True
        Me.chk_topping_CustomPizza_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_2.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_2.Location = New System.Drawing.Point(14, 74)
        Me.chk_topping_CustomPizza_2.Name = "chk_topping_CustomPizza_2"
        Me.chk_topping_CustomPizza_2.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_2.TabIndex = 1
        Me.chk_topping_CustomPizza_2.Text = "Topping"
        Me.chk_topping_CustomPizza_2.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_2.Visible = False
        '
        'chk_topping_CustomPizza_1
        '
        Me.chk_topping_CustomPizza_1.AutoSize = True
        Me.chk_topping_CustomPizza_1.Checked = True
        Me.chk_topping_CustomPizza_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_topping_CustomPizza_1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_topping_CustomPizza_1.ForeColor = System.Drawing.Color.White
        Me.chk_topping_CustomPizza_1.Location = New System.Drawing.Point(14, 24)
        Me.chk_topping_CustomPizza_1.Name = "chk_topping_CustomPizza_1"
        Me.chk_topping_CustomPizza_1.Size = New System.Drawing.Size(86, 25)
        Me.chk_topping_CustomPizza_1.TabIndex = 0
        Me.chk_topping_CustomPizza_1.Text = "Topping"
        Me.chk_topping_CustomPizza_1.UseVisualStyleBackColor = True
        Me.chk_topping_CustomPizza_1.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_25)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_24)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_23)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_22)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_21)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_20)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_19)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_18)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_17)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_16)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_15)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_14)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_13)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_12)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_11)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_10)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_9)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_8)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_7)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_6)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_5)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_4)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_3)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_2)
        Me.TabPage2.Controls.Add(Me.chk_additional_CustomPizza_1)
        Me.TabPage2.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(830, 277)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "   Additional Items   "
        '
        'chk_additional_CustomPizza_25
        '
        Me.chk_additional_CustomPizza_25.AutoSize = True
        Me.chk_additional_CustomPizza_25.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_25.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_25.Location = New System.Drawing.Point(714, 224)
        Me.chk_additional_CustomPizza_25.Name = "chk_additional_CustomPizza_25"
        Me.chk_additional_CustomPizza_25.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_25.TabIndex = 49
        Me.chk_additional_CustomPizza_25.Text = "Topping"
        Me.chk_additional_CustomPizza_25.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_25.Visible = False
        '
        'chk_additional_CustomPizza_24
        '
        Me.chk_additional_CustomPizza_24.AutoSize = True
        Me.chk_additional_CustomPizza_24.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_24.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_24.Location = New System.Drawing.Point(714, 174)
        Me.chk_additional_CustomPizza_24.Name = "chk_additional_CustomPizza_24"
        Me.chk_additional_CustomPizza_24.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_24.TabIndex = 48
        Me.chk_additional_CustomPizza_24.Text = "Topping"
        Me.chk_additional_CustomPizza_24.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_24.Visible = False
        '
        'chk_additional_CustomPizza_23
        '
        Me.chk_additional_CustomPizza_23.AutoSize = True
        Me.chk_additional_CustomPizza_23.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_23.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_23.Location = New System.Drawing.Point(714, 124)
        Me.chk_additional_CustomPizza_23.Name = "chk_additional_CustomPizza_23"
        Me.chk_additional_CustomPizza_23.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_23.TabIndex = 47
        Me.chk_additional_CustomPizza_23.Text = "Topping"
        Me.chk_additional_CustomPizza_23.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_23.Visible = False
        '
        'chk_additional_CustomPizza_22
        '
        Me.chk_additional_CustomPizza_22.AutoSize = True
        Me.chk_additional_CustomPizza_22.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_22.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_22.Location = New System.Drawing.Point(714, 74)
        Me.chk_additional_CustomPizza_22.Name = "chk_additional_CustomPizza_22"
        Me.chk_additional_CustomPizza_22.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_22.TabIndex = 46
        Me.chk_additional_CustomPizza_22.Text = "Topping"
        Me.chk_additional_CustomPizza_22.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_22.Visible = False
        '
        'chk_additional_CustomPizza_21
        '
        Me.chk_additional_CustomPizza_21.AutoSize = True
        Me.chk_additional_CustomPizza_21.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_21.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_21.Location = New System.Drawing.Point(714, 24)
        Me.chk_additional_CustomPizza_21.Name = "chk_additional_CustomPizza_21"
        Me.chk_additional_CustomPizza_21.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_21.TabIndex = 45
        Me.chk_additional_CustomPizza_21.Text = "Topping"
        Me.chk_additional_CustomPizza_21.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_21.Visible = False
        '
        'chk_additional_CustomPizza_20
        '
        Me.chk_additional_CustomPizza_20.AutoSize = True
        Me.chk_additional_CustomPizza_20.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_20.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_20.Location = New System.Drawing.Point(538, 224)
        Me.chk_additional_CustomPizza_20.Name = "chk_additional_CustomPizza_20"
        Me.chk_additional_CustomPizza_20.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_20.TabIndex = 44
        Me.chk_additional_CustomPizza_20.Text = "Topping"
        Me.chk_additional_CustomPizza_20.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_20.Visible = False
        '
        'chk_additional_CustomPizza_19
        '
        Me.chk_additional_CustomPizza_19.AutoSize = True
        Me.chk_additional_CustomPizza_19.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_19.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_19.Location = New System.Drawing.Point(538, 174)
        Me.chk_additional_CustomPizza_19.Name = "chk_additional_CustomPizza_19"
        Me.chk_additional_CustomPizza_19.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_19.TabIndex = 43
        Me.chk_additional_CustomPizza_19.Text = "Topping"
        Me.chk_additional_CustomPizza_19.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_19.Visible = False
        '
        'chk_additional_CustomPizza_18
        '
        Me.chk_additional_CustomPizza_18.AutoSize = True
        Me.chk_additional_CustomPizza_18.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_18.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_18.Location = New System.Drawing.Point(538, 124)
        Me.chk_additional_CustomPizza_18.Name = "chk_additional_CustomPizza_18"
        Me.chk_additional_CustomPizza_18.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_18.TabIndex = 42
        Me.chk_additional_CustomPizza_18.Text = "Topping"
        Me.chk_additional_CustomPizza_18.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_18.Visible = False
        '
        'chk_additional_CustomPizza_17
        '
        Me.chk_additional_CustomPizza_17.AutoSize = True
        Me.chk_additional_CustomPizza_17.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_17.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_17.Location = New System.Drawing.Point(538, 74)
        Me.chk_additional_CustomPizza_17.Name = "chk_additional_CustomPizza_17"
        Me.chk_additional_CustomPizza_17.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_17.TabIndex = 41
        Me.chk_additional_CustomPizza_17.Text = "Topping"
        Me.chk_additional_CustomPizza_17.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_17.Visible = False
        '
        'chk_additional_CustomPizza_16
        '
        Me.chk_additional_CustomPizza_16.AutoSize = True
        Me.chk_additional_CustomPizza_16.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_16.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_16.Location = New System.Drawing.Point(538, 24)
        Me.chk_additional_CustomPizza_16.Name = "chk_additional_CustomPizza_16"
        Me.chk_additional_CustomPizza_16.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_16.TabIndex = 40
        Me.chk_additional_CustomPizza_16.Text = "Topping"
        Me.chk_additional_CustomPizza_16.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_16.Visible = False
        '
        'chk_additional_CustomPizza_15
        '
        Me.chk_additional_CustomPizza_15.AutoSize = True
        Me.chk_additional_CustomPizza_15.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_15.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_15.Location = New System.Drawing.Point(363, 224)
        Me.chk_additional_CustomPizza_15.Name = "chk_additional_CustomPizza_15"
        Me.chk_additional_CustomPizza_15.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_15.TabIndex = 39
        Me.chk_additional_CustomPizza_15.Text = "Topping"
        Me.chk_additional_CustomPizza_15.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_15.Visible = False
        '
        'chk_additional_CustomPizza_14
        '
        Me.chk_additional_CustomPizza_14.AutoSize = True
        Me.chk_additional_CustomPizza_14.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_14.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_14.Location = New System.Drawing.Point(363, 174)
        Me.chk_additional_CustomPizza_14.Name = "chk_additional_CustomPizza_14"
        Me.chk_additional_CustomPizza_14.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_14.TabIndex = 38
        Me.chk_additional_CustomPizza_14.Text = "Topping"
        Me.chk_additional_CustomPizza_14.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_14.Visible = False
        '
        'chk_additional_CustomPizza_13
        '
        Me.chk_additional_CustomPizza_13.AutoSize = True
        Me.chk_additional_CustomPizza_13.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_13.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_13.Location = New System.Drawing.Point(363, 124)
        Me.chk_additional_CustomPizza_13.Name = "chk_additional_CustomPizza_13"
        Me.chk_additional_CustomPizza_13.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_13.TabIndex = 37
        Me.chk_additional_CustomPizza_13.Text = "Topping"
        Me.chk_additional_CustomPizza_13.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_13.Visible = False
        '
        'chk_additional_CustomPizza_12
        '
        Me.chk_additional_CustomPizza_12.AutoSize = True
        Me.chk_additional_CustomPizza_12.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_12.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_12.Location = New System.Drawing.Point(363, 74)
        Me.chk_additional_CustomPizza_12.Name = "chk_additional_CustomPizza_12"
        Me.chk_additional_CustomPizza_12.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_12.TabIndex = 36
        Me.chk_additional_CustomPizza_12.Text = "Topping"
        Me.chk_additional_CustomPizza_12.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_12.Visible = False
        '
        'chk_additional_CustomPizza_11
        '
        Me.chk_additional_CustomPizza_11.AutoSize = True
        Me.chk_additional_CustomPizza_11.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_11.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_11.Location = New System.Drawing.Point(363, 24)
        Me.chk_additional_CustomPizza_11.Name = "chk_additional_CustomPizza_11"
        Me.chk_additional_CustomPizza_11.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_11.TabIndex = 35
        Me.chk_additional_CustomPizza_11.Text = "Topping"
        Me.chk_additional_CustomPizza_11.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_11.Visible = False
        '
        'chk_additional_CustomPizza_10
        '
        Me.chk_additional_CustomPizza_10.AutoSize = True
        Me.chk_additional_CustomPizza_10.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_10.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_10.Location = New System.Drawing.Point(189, 224)
        Me.chk_additional_CustomPizza_10.Name = "chk_additional_CustomPizza_10"
        Me.chk_additional_CustomPizza_10.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_10.TabIndex = 34
        Me.chk_additional_CustomPizza_10.Text = "Topping"
        Me.chk_additional_CustomPizza_10.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_10.Visible = False
        '
        'chk_additional_CustomPizza_9
        '
        Me.chk_additional_CustomPizza_9.AutoSize = True
        Me.chk_additional_CustomPizza_9.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_9.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_9.Location = New System.Drawing.Point(189, 174)
        Me.chk_additional_CustomPizza_9.Name = "chk_additional_CustomPizza_9"
        Me.chk_additional_CustomPizza_9.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_9.TabIndex = 33
        Me.chk_additional_CustomPizza_9.Text = "Topping"
        Me.chk_additional_CustomPizza_9.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_9.Visible = False
        '
        'chk_additional_CustomPizza_8
        '
        Me.chk_additional_CustomPizza_8.AutoSize = True
        Me.chk_additional_CustomPizza_8.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_8.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_8.Location = New System.Drawing.Point(189, 124)
        Me.chk_additional_CustomPizza_8.Name = "chk_additional_CustomPizza_8"
        Me.chk_additional_CustomPizza_8.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_8.TabIndex = 32
        Me.chk_additional_CustomPizza_8.Text = "Topping"
        Me.chk_additional_CustomPizza_8.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_8.Visible = False
        '
        'chk_additional_CustomPizza_7
        '
        Me.chk_additional_CustomPizza_7.AutoSize = True
        Me.chk_additional_CustomPizza_7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_7.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_7.Location = New System.Drawing.Point(189, 74)
        Me.chk_additional_CustomPizza_7.Name = "chk_additional_CustomPizza_7"
        Me.chk_additional_CustomPizza_7.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_7.TabIndex = 31
        Me.chk_additional_CustomPizza_7.Text = "Topping"
        Me.chk_additional_CustomPizza_7.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_7.Visible = False
        '
        'chk_additional_CustomPizza_6
        '
        Me.chk_additional_CustomPizza_6.AutoSize = True
        Me.chk_additional_CustomPizza_6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_6.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_6.Location = New System.Drawing.Point(189, 24)
        Me.chk_additional_CustomPizza_6.Name = "chk_additional_CustomPizza_6"
        Me.chk_additional_CustomPizza_6.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_6.TabIndex = 30
        Me.chk_additional_CustomPizza_6.Text = "Topping"
        Me.chk_additional_CustomPizza_6.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_6.Visible = False
        '
        'chk_additional_CustomPizza_5
        '
        Me.chk_additional_CustomPizza_5.AutoSize = True
        Me.chk_additional_CustomPizza_5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_5.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_5.Location = New System.Drawing.Point(14, 224)
        Me.chk_additional_CustomPizza_5.Name = "chk_additional_CustomPizza_5"
        Me.chk_additional_CustomPizza_5.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_5.TabIndex = 29
        Me.chk_additional_CustomPizza_5.Text = "Topping"
        Me.chk_additional_CustomPizza_5.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_5.Visible = False
        '
        'chk_additional_CustomPizza_4
        '
        Me.chk_additional_CustomPizza_4.AutoSize = True
        Me.chk_additional_CustomPizza_4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_4.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_4.Location = New System.Drawing.Point(14, 174)
        Me.chk_additional_CustomPizza_4.Name = "chk_additional_CustomPizza_4"
        Me.chk_additional_CustomPizza_4.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_4.TabIndex = 28
        Me.chk_additional_CustomPizza_4.Text = "Topping"
        Me.chk_additional_CustomPizza_4.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_4.Visible = False
        '
        'chk_additional_CustomPizza_3
        '
        Me.chk_additional_CustomPizza_3.AutoSize = True
        Me.chk_additional_CustomPizza_3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_3.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_3.Location = New System.Drawing.Point(14, 124)
        Me.chk_additional_CustomPizza_3.Name = "chk_additional_CustomPizza_3"
        Me.chk_additional_CustomPizza_3.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_3.TabIndex = 27
        Me.chk_additional_CustomPizza_3.Text = "Topping"
        Me.chk_additional_CustomPizza_3.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_3.Visible = False
        '
        'chk_additional_CustomPizza_2
        '
        Me.chk_additional_CustomPizza_2.AutoSize = True
        Me.chk_additional_CustomPizza_2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_2.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_2.Location = New System.Drawing.Point(14, 74)
        Me.chk_additional_CustomPizza_2.Name = "chk_additional_CustomPizza_2"
        Me.chk_additional_CustomPizza_2.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_2.TabIndex = 26
        Me.chk_additional_CustomPizza_2.Text = "Topping"
        Me.chk_additional_CustomPizza_2.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_2.Visible = False
        '
        'chk_additional_CustomPizza_1
        '
        Me.chk_additional_CustomPizza_1.AutoSize = True
        Me.chk_additional_CustomPizza_1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_additional_CustomPizza_1.ForeColor = System.Drawing.Color.White
        Me.chk_additional_CustomPizza_1.Location = New System.Drawing.Point(14, 24)
        Me.chk_additional_CustomPizza_1.Name = "chk_additional_CustomPizza_1"
        Me.chk_additional_CustomPizza_1.Size = New System.Drawing.Size(86, 25)
        Me.chk_additional_CustomPizza_1.TabIndex = 25
        Me.chk_additional_CustomPizza_1.Text = "Topping"
        Me.chk_additional_CustomPizza_1.UseVisualStyleBackColor = True
        Me.chk_additional_CustomPizza_1.Visible = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_25)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_24)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_23)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_22)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_21)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_20)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_19)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_18)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_17)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_16)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_15)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_14)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_13)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_12)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_11)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_10)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_9)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_8)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_7)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_6)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_5)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_4)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_3)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_2)
        Me.TabPage3.Controls.Add(Me.chk_condiments_CustomPizza_1)
        Me.TabPage3.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(830, 277)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "    Extras    "
        '
        'chk_condiments_CustomPizza_25
        '
        Me.chk_condiments_CustomPizza_25.AutoSize = True
        Me.chk_condiments_CustomPizza_25.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_25.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_25.Location = New System.Drawing.Point(714, 224)
        Me.chk_condiments_CustomPizza_25.Name = "chk_condiments_CustomPizza_25"
        Me.chk_condiments_CustomPizza_25.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_25.TabIndex = 74
        Me.chk_condiments_CustomPizza_25.Text = "Topping"
        Me.chk_condiments_CustomPizza_25.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_25.Visible = False
        '
        'chk_condiments_CustomPizza_24
        '
        Me.chk_condiments_CustomPizza_24.AutoSize = True
        Me.chk_condiments_CustomPizza_24.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_24.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_24.Location = New System.Drawing.Point(714, 174)
        Me.chk_condiments_CustomPizza_24.Name = "chk_condiments_CustomPizza_24"
        Me.chk_condiments_CustomPizza_24.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_24.TabIndex = 73
        Me.chk_condiments_CustomPizza_24.Text = "Topping"
        Me.chk_condiments_CustomPizza_24.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_24.Visible = False
        '
        'chk_condiments_CustomPizza_23
        '
        Me.chk_condiments_CustomPizza_23.AutoSize = True
        Me.chk_condiments_CustomPizza_23.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_condiments_CustomPizza_23.ForeColor = System.Drawing.Color.White
        Me.chk_condiments_CustomPizza_23.Location = New System.Drawing.Point(714, 124)
        Me.chk_condiments_CustomPizza_23.Name = "chk_condiments_CustomPizza_23"
        Me.chk_condiments_CustomPizza_23.Size = New System.Drawing.Size(86, 25)
        Me.chk_condiments_CustomPizza_23.TabIndex = 72
        Me.chk_condiments_CustomPizza_23.Text = "Topping"
        Me.chk_condiments_CustomPizza_23.UseVisualStyleBackColor = True
        Me.chk_condiments_CustomPizza_23.Visible = False
        '
        'chk_condiments_CustomPizza_22
        '
        Me.chk_condiments_CustomPizza_22.AutoSize = True
        Me.chk_condiments_CustomPizza_22.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
