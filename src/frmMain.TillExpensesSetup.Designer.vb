Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart24()
        '
        'inner_TillExpenses
        '
        Me.inner_TillExpenses.Controls.Add(Me.btn_5_TillExpenses)
        Me.inner_TillExpenses.Controls.Add(Me.btnOK_TillExpenses)
        Me.inner_TillExpenses.Controls.Add(Me.btn_6_TillExpenses)
        Me.inner_TillExpenses.Controls.Add(Me.btn_Dot_TillExpenses)
        Me.inner_TillExpenses.Controls.Add(Me.btn_1_TillExpenses)
        Me.inner_TillExpenses.Controls.Add(Me.btn_0_TillExpenses)
        Me.inner_TillExpenses.Controls.Add(Me.btn_2_TillExpenses)
        Me.inner_TillExpenses.Controls.Add(Me.btn_3_TillExpenses)
        Me.inner_TillExpenses.Controls.Add(Me.btnCloseTillExpenses)
        Me.inner_TillExpenses.Location = New System.Drawing.Point(20, 0)
        Me.inner_TillExpenses.Name = "inner_TillExpenses"
        Me.inner_TillExpenses.Size = New System.Drawing.Size(960, 723)
        Me.inner_TillExpenses.TabIndex = 967
        '
        'tillExpenseNote_Button43
        '
        Me.tillExpenseNote_Button43.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button43.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button43.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button43.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button43.Location = New System.Drawing.Point(127, 644)
        Me.tillExpenseNote_Button43.Name = "tillExpenseNote_Button43"
        Me.tillExpenseNote_Button43.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button43.TabIndex = 1114
        Me.tillExpenseNote_Button43.Text = "-"
        Me.tillExpenseNote_Button43.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button41
        '
        Me.tillExpenseNote_Button41.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button41.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button41.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button41.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button41.Location = New System.Drawing.Point(312, 476)
        Me.tillExpenseNote_Button41.Name = "tillExpenseNote_Button41"
        Me.tillExpenseNote_Button41.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button41.TabIndex = 1095
        Me.tillExpenseNote_Button41.Text = "R"
        Me.tillExpenseNote_Button41.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button40
        '
        Me.tillExpenseNote_Button40.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button40.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button40.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button40.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button40.Location = New System.Drawing.Point(493, 532)
        Me.tillExpenseNote_Button40.Name = "tillExpenseNote_Button40"
        Me.tillExpenseNote_Button40.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button40.TabIndex = 1081
        Me.tillExpenseNote_Button40.Text = "H"
        Me.tillExpenseNote_Button40.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button22
        '
        Me.tillExpenseNote_Button22.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button22.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button22.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button22.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button22.Location = New System.Drawing.Point(574, 532)
        Me.tillExpenseNote_Button22.Name = "tillExpenseNote_Button22"
        Me.tillExpenseNote_Button22.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button22.TabIndex = 1082
        Me.tillExpenseNote_Button22.Text = "J"
        Me.tillExpenseNote_Button22.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button21
        '
        Me.tillExpenseNote_Button21.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button21.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button21.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button21.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button21.Location = New System.Drawing.Point(393, 476)
        Me.tillExpenseNote_Button21.Name = "tillExpenseNote_Button21"
        Me.tillExpenseNote_Button21.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button21.TabIndex = 1096
        Me.tillExpenseNote_Button21.Text = "T"
        Me.tillExpenseNote_Button21.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button23
        '
        Me.tillExpenseNote_Button23.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button23.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button23.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button23.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button23.Location = New System.Drawing.Point(231, 476)
        Me.tillExpenseNote_Button23.Name = "tillExpenseNote_Button23"
        Me.tillExpenseNote_Button23.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button23.TabIndex = 1094
        Me.tillExpenseNote_Button23.Text = "E"
        Me.tillExpenseNote_Button23.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button7
        '
        Me.tillExpenseNote_Button7.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button7.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button7.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button7.Location = New System.Drawing.Point(412, 532)
        Me.tillExpenseNote_Button7.Name = "tillExpenseNote_Button7"
        Me.tillExpenseNote_Button7.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button7.TabIndex = 1080
        Me.tillExpenseNote_Button7.Text = "G"
        Me.tillExpenseNote_Button7.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button8
        '
        Me.tillExpenseNote_Button8.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button8.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button8.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button8.Location = New System.Drawing.Point(655, 532)
        Me.tillExpenseNote_Button8.Name = "tillExpenseNote_Button8"
        Me.tillExpenseNote_Button8.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button8.TabIndex = 1083
        Me.tillExpenseNote_Button8.Text = "K"
        Me.tillExpenseNote_Button8.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button20
        '
        Me.tillExpenseNote_Button20.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button20.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button20.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button20.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button20.Location = New System.Drawing.Point(474, 476)
        Me.tillExpenseNote_Button20.Name = "tillExpenseNote_Button20"
        Me.tillExpenseNote_Button20.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button20.TabIndex = 1097
        Me.tillExpenseNote_Button20.Text = "Y"
        Me.tillExpenseNote_Button20.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button24
        '
        Me.tillExpenseNote_Button24.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button24.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button24.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button24.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button24.Location = New System.Drawing.Point(150, 476)
        Me.tillExpenseNote_Button24.Name = "tillExpenseNote_Button24"
        Me.tillExpenseNote_Button24.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button24.TabIndex = 1093
        Me.tillExpenseNote_Button24.Text = "W"
        Me.tillExpenseNote_Button24.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button6
        '
        Me.tillExpenseNote_Button6.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button6.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button6.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button6.Location = New System.Drawing.Point(331, 532)
        Me.tillExpenseNote_Button6.Name = "tillExpenseNote_Button6"
        Me.tillExpenseNote_Button6.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button6.TabIndex = 1079
        Me.tillExpenseNote_Button6.Text = "F"
        Me.tillExpenseNote_Button6.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button9
        '
        Me.tillExpenseNote_Button9.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button9.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button9.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button9.Location = New System.Drawing.Point(736, 532)
        Me.tillExpenseNote_Button9.Name = "tillExpenseNote_Button9"
        Me.tillExpenseNote_Button9.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button9.TabIndex = 1084
        Me.tillExpenseNote_Button9.Text = "L"
        Me.tillExpenseNote_Button9.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button19
        '
        Me.tillExpenseNote_Button19.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button19.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button19.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button19.Location = New System.Drawing.Point(555, 476)
        Me.tillExpenseNote_Button19.Name = "tillExpenseNote_Button19"
        Me.tillExpenseNote_Button19.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button19.TabIndex = 1098
        Me.tillExpenseNote_Button19.Text = "U"
        Me.tillExpenseNote_Button19.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button1
        '
        Me.tillExpenseNote_Button1.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button1.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button1.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button1.Location = New System.Drawing.Point(798, 420)
        Me.tillExpenseNote_Button1.Name = "tillExpenseNote_Button1"
        Me.tillExpenseNote_Button1.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button1.TabIndex = 1104
        Me.tillExpenseNote_Button1.Text = "0"
        Me.tillExpenseNote_Button1.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button16
        '
        Me.tillExpenseNote_Button16.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button16.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button16.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button16.Location = New System.Drawing.Point(127, 588)
        Me.tillExpenseNote_Button16.Name = "tillExpenseNote_Button16"
        Me.tillExpenseNote_Button16.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button16.TabIndex = 1085
        Me.tillExpenseNote_Button16.Text = "Z"
        Me.tillExpenseNote_Button16.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button31
        '
        Me.tillExpenseNote_Button31.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button31.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button31.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button31.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button31.Location = New System.Drawing.Point(717, 420)
        Me.tillExpenseNote_Button31.Name = "tillExpenseNote_Button31"
        Me.tillExpenseNote_Button31.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button31.TabIndex = 1113
        Me.tillExpenseNote_Button31.Text = "9"
        Me.tillExpenseNote_Button31.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button5
        '
        Me.tillExpenseNote_Button5.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button5.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button5.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button5.Location = New System.Drawing.Point(250, 532)
        Me.tillExpenseNote_Button5.Name = "tillExpenseNote_Button5"
        Me.tillExpenseNote_Button5.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button5.TabIndex = 1078
        Me.tillExpenseNote_Button5.Text = "D"
        Me.tillExpenseNote_Button5.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button32
        '
        Me.tillExpenseNote_Button32.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button32.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button32.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button32.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button32.Location = New System.Drawing.Point(636, 420)
        Me.tillExpenseNote_Button32.Name = "tillExpenseNote_Button32"
        Me.tillExpenseNote_Button32.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button32.TabIndex = 1112
        Me.tillExpenseNote_Button32.Text = "8"
        Me.tillExpenseNote_Button32.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button10
        '
        Me.tillExpenseNote_Button10.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button10.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button10.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button10.Location = New System.Drawing.Point(613, 588)
        Me.tillExpenseNote_Button10.Name = "tillExpenseNote_Button10"
        Me.tillExpenseNote_Button10.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button10.TabIndex = 1091
        Me.tillExpenseNote_Button10.Text = "M"
        Me.tillExpenseNote_Button10.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button33
        '
        Me.tillExpenseNote_Button33.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button33.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button33.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button33.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button33.Location = New System.Drawing.Point(555, 420)
        Me.tillExpenseNote_Button33.Name = "tillExpenseNote_Button33"
        Me.tillExpenseNote_Button33.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button33.TabIndex = 1111
        Me.tillExpenseNote_Button33.Text = "7"
        Me.tillExpenseNote_Button33.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button18
        '
        Me.tillExpenseNote_Button18.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button18.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button18.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button18.Location = New System.Drawing.Point(636, 476)
        Me.tillExpenseNote_Button18.Name = "tillExpenseNote_Button18"
        Me.tillExpenseNote_Button18.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button18.TabIndex = 1099
        Me.tillExpenseNote_Button18.Text = "I"
        Me.tillExpenseNote_Button18.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button34
        '
        Me.tillExpenseNote_Button34.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button34.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button34.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button34.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button34.Location = New System.Drawing.Point(474, 420)
        Me.tillExpenseNote_Button34.Name = "tillExpenseNote_Button34"
        Me.tillExpenseNote_Button34.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button34.TabIndex = 1110
        Me.tillExpenseNote_Button34.Text = "6"
        Me.tillExpenseNote_Button34.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button15
        '
        Me.tillExpenseNote_Button15.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button15.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button15.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button15.Location = New System.Drawing.Point(208, 588)
        Me.tillExpenseNote_Button15.Name = "tillExpenseNote_Button15"
        Me.tillExpenseNote_Button15.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button15.TabIndex = 1086
        Me.tillExpenseNote_Button15.Text = "X"
        Me.tillExpenseNote_Button15.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button35
        '
        Me.tillExpenseNote_Button35.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button35.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button35.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button35.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button35.Location = New System.Drawing.Point(393, 420)
        Me.tillExpenseNote_Button35.Name = "tillExpenseNote_Button35"
        Me.tillExpenseNote_Button35.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button35.TabIndex = 1109
        Me.tillExpenseNote_Button35.Text = "5"
        Me.tillExpenseNote_Button35.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button4
        '
        Me.tillExpenseNote_Button4.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button4.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button4.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button4.Location = New System.Drawing.Point(169, 532)
        Me.tillExpenseNote_Button4.Name = "tillExpenseNote_Button4"
        Me.tillExpenseNote_Button4.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button4.TabIndex = 1077
        Me.tillExpenseNote_Button4.Text = "S"
        Me.tillExpenseNote_Button4.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button36
        '
        Me.tillExpenseNote_Button36.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button36.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button36.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button36.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button36.Location = New System.Drawing.Point(312, 420)
        Me.tillExpenseNote_Button36.Name = "tillExpenseNote_Button36"
        Me.tillExpenseNote_Button36.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button36.TabIndex = 1108
        Me.tillExpenseNote_Button36.Text = "4"
        Me.tillExpenseNote_Button36.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button11
        '
        Me.tillExpenseNote_Button11.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button11.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button11.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button11.Location = New System.Drawing.Point(532, 588)
        Me.tillExpenseNote_Button11.Name = "tillExpenseNote_Button11"
        Me.tillExpenseNote_Button11.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button11.TabIndex = 1090
        Me.tillExpenseNote_Button11.Text = "N"
        Me.tillExpenseNote_Button11.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button37
        '
        Me.tillExpenseNote_Button37.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button37.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button37.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button37.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button37.Location = New System.Drawing.Point(231, 420)
        Me.tillExpenseNote_Button37.Name = "tillExpenseNote_Button37"
        Me.tillExpenseNote_Button37.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button37.TabIndex = 1107
        Me.tillExpenseNote_Button37.Text = "3"
        Me.tillExpenseNote_Button37.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button17
        '
        Me.tillExpenseNote_Button17.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button17.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button17.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button17.Location = New System.Drawing.Point(717, 476)
        Me.tillExpenseNote_Button17.Name = "tillExpenseNote_Button17"
        Me.tillExpenseNote_Button17.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button17.TabIndex = 1100
        Me.tillExpenseNote_Button17.Text = "O"
        Me.tillExpenseNote_Button17.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button38
        '
        Me.tillExpenseNote_Button38.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button38.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button38.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button38.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button38.Location = New System.Drawing.Point(150, 420)
        Me.tillExpenseNote_Button38.Name = "tillExpenseNote_Button38"
        Me.tillExpenseNote_Button38.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button38.TabIndex = 1106
        Me.tillExpenseNote_Button38.Text = "2"
        Me.tillExpenseNote_Button38.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button14
        '
        Me.tillExpenseNote_Button14.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button14.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button14.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button14.Location = New System.Drawing.Point(289, 588)
        Me.tillExpenseNote_Button14.Name = "tillExpenseNote_Button14"
        Me.tillExpenseNote_Button14.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button14.TabIndex = 1087
        Me.tillExpenseNote_Button14.Text = "C"
        Me.tillExpenseNote_Button14.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button39
        '
        Me.tillExpenseNote_Button39.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button39.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button39.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button39.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button39.Location = New System.Drawing.Point(69, 420)
        Me.tillExpenseNote_Button39.Name = "tillExpenseNote_Button39"
        Me.tillExpenseNote_Button39.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button39.TabIndex = 1105
        Me.tillExpenseNote_Button39.Text = "1"
        Me.tillExpenseNote_Button39.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button3
        '
        Me.tillExpenseNote_Button3.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button3.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button3.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button3.Location = New System.Drawing.Point(88, 532)
        Me.tillExpenseNote_Button3.Name = "tillExpenseNote_Button3"
        Me.tillExpenseNote_Button3.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button3.TabIndex = 1076
        Me.tillExpenseNote_Button3.Text = "A"
        Me.tillExpenseNote_Button3.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button28
        '
        Me.tillExpenseNote_Button28.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button28.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button28.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button28.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button28.Location = New System.Drawing.Point(532, 644)
        Me.tillExpenseNote_Button28.Name = "tillExpenseNote_Button28"
        Me.tillExpenseNote_Button28.Size = New System.Drawing.Size(161, 55)
        Me.tillExpenseNote_Button28.TabIndex = 1103
        Me.tillExpenseNote_Button28.Text = "&Backspace"
        Me.tillExpenseNote_Button28.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button12
        '
        Me.tillExpenseNote_Button12.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button12.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button12.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button12.Location = New System.Drawing.Point(451, 588)
        Me.tillExpenseNote_Button12.Name = "tillExpenseNote_Button12"
        Me.tillExpenseNote_Button12.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button12.TabIndex = 1089
        Me.tillExpenseNote_Button12.Text = "B"
        Me.tillExpenseNote_Button12.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button27
        '
        Me.tillExpenseNote_Button27.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button27.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button27.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button27.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button27.Location = New System.Drawing.Point(208, 644)
        Me.tillExpenseNote_Button27.Name = "tillExpenseNote_Button27"
        Me.tillExpenseNote_Button27.Size = New System.Drawing.Size(323, 55)
        Me.tillExpenseNote_Button27.TabIndex = 1102
        Me.tillExpenseNote_Button27.Text = "SPACE"
        Me.tillExpenseNote_Button27.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button26
        '
        Me.tillExpenseNote_Button26.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button26.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button26.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button26.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button26.Location = New System.Drawing.Point(798, 476)
        Me.tillExpenseNote_Button26.Name = "tillExpenseNote_Button26"
        Me.tillExpenseNote_Button26.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button26.TabIndex = 1101
        Me.tillExpenseNote_Button26.Text = "P"
        Me.tillExpenseNote_Button26.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button25
        '
        Me.tillExpenseNote_Button25.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button25.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button25.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button25.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button25.Location = New System.Drawing.Point(69, 476)
        Me.tillExpenseNote_Button25.Name = "tillExpenseNote_Button25"
        Me.tillExpenseNote_Button25.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button25.TabIndex = 1092
        Me.tillExpenseNote_Button25.Text = "Q"
        Me.tillExpenseNote_Button25.UseVisualStyleBackColor = False
        '
        'tillExpenseNote_Button13
        '
        Me.tillExpenseNote_Button13.BackColor = System.Drawing.SystemColors.Control
        Me.tillExpenseNote_Button13.FlatAppearance.BorderSize = 0
        Me.tillExpenseNote_Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tillExpenseNote_Button13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tillExpenseNote_Button13.ForeColor = System.Drawing.Color.Black
        Me.tillExpenseNote_Button13.Location = New System.Drawing.Point(370, 588)
        Me.tillExpenseNote_Button13.Name = "tillExpenseNote_Button13"
        Me.tillExpenseNote_Button13.Size = New System.Drawing.Size(80, 55)
        Me.tillExpenseNote_Button13.TabIndex = 1088
        Me.tillExpenseNote_Button13.Text = "V"
        Me.tillExpenseNote_Button13.UseVisualStyleBackColor = False
        '
        'chkWages_TillExpenses
        '
        Me.chkWages_TillExpenses.AutoSize = True
        Me.chkWages_TillExpenses.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkWages_TillExpenses.ForeColor = System.Drawing.Color.White
        Me.chkWages_TillExpenses.Location = New System.Drawing.Point(621, 209)
        Me.chkWages_TillExpenses.Name = "chkWages_TillExpenses"
        Me.chkWages_TillExpenses.Size = New System.Drawing.Size(73, 21)
        Me.chkWages_TillExpenses.TabIndex = 876
        Me.chkWages_TillExpenses.Text = "Wages?"
        Me.chkWages_TillExpenses.UseVisualStyleBackColor = True
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label122.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label122.Location = New System.Drawing.Point(208, 6)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(206, 20)
        Me.Label122.TabIndex = 875
        Me.Label122.Text = "Enter amount taken out of till:"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_7_TillExpenses
        '
        Me.btn_7_TillExpenses.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_7_TillExpenses.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_7_TillExpenses.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_7_TillExpenses.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_7_TillExpenses.ForeColor = System.Drawing.Color.White
        Me.btn_7_TillExpenses.Location = New System.Drawing.Point(211, 70)
        Me.btn_7_TillExpenses.Name = "btn_7_TillExpenses"
        Me.btn_7_TillExpenses.Size = New System.Drawing.Size(76, 43)
        Me.btn_7_TillExpenses.TabIndex = 861
        Me.btn_7_TillExpenses.Text = "7"
        Me.btn_7_TillExpenses.UseVisualStyleBackColor = False
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label123.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label123.Location = New System.Drawing.Point(465, 44)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(118, 20)
        Me.Label123.TabIndex = 874
        Me.Label123.Text = "Notes (optional)"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_8_TillExpenses
        '
        Me.btn_8_TillExpenses.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_8_TillExpenses.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_8_TillExpenses.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_8_TillExpenses.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_8_TillExpenses.ForeColor = System.Drawing.Color.White
        Me.btn_8_TillExpenses.Location = New System.Drawing.Point(286, 70)
        Me.btn_8_TillExpenses.Name = "btn_8_TillExpenses"
        Me.btn_8_TillExpenses.Size = New System.Drawing.Size(76, 43)
        Me.btn_8_TillExpenses.TabIndex = 862
        Me.btn_8_TillExpenses.Text = "8"
        Me.btn_8_TillExpenses.UseVisualStyleBackColor = False
        '
        't_notes_TillExpenses
        '
        Me.t_notes_TillExpenses.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_notes_TillExpenses.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_notes_TillExpenses.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_notes_TillExpenses.ForeColor = System.Drawing.Color.White
        Me.t_notes_TillExpenses.Location = New System.Drawing.Point(466, 67)
        Me.t_notes_TillExpenses.Multiline = True
        Me.t_notes_TillExpenses.Name = "t_notes_TillExpenses"
        Me.t_notes_TillExpenses.Size = New System.Drawing.Size(228, 130)
        Me.t_notes_TillExpenses.TabIndex = 873
        '
        'btn_9_TillExpenses
        '
        Me.btn_9_TillExpenses.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_9_TillExpenses.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_9_TillExpenses.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_9_TillExpenses.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_9_TillExpenses.ForeColor = System.Drawing.Color.White
        Me.btn_9_TillExpenses.Location = New System.Drawing.Point(361, 70)
        Me.btn_9_TillExpenses.Name = "btn_9_TillExpenses"
        Me.btn_9_TillExpenses.Size = New System.Drawing.Size(76, 43)
        Me.btn_9_TillExpenses.TabIndex = 863
        Me.btn_9_TillExpenses.Text = "9"
        Me.btn_9_TillExpenses.UseVisualStyleBackColor = False
        '
        'lblAmount_TillExpenses
        '
        Me.lblAmount_TillExpenses.AutoSize = True
        Me.lblAmount_TillExpenses.BackColor = System.Drawing.Color.Transparent
        Me.lblAmount_TillExpenses.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmount_TillExpenses.ForeColor = System.Drawing.Color.White
        Me.lblAmount_TillExpenses.Location = New System.Drawing.Point(208, 27)
        Me.lblAmount_TillExpenses.Name = "lblAmount_TillExpenses"
        Me.lblAmount_TillExpenses.Size = New System.Drawing.Size(83, 37)
        Me.lblAmount_TillExpenses.TabIndex = 872
        Me.lblAmount_TillExpenses.Text = "$0.00"
        '
        'btn_4_TillExpenses
        '
        Me.btn_4_TillExpenses.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_4_TillExpenses.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_4_TillExpenses.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_4_TillExpenses.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_4_TillExpenses.ForeColor = System.Drawing.Color.White
        Me.btn_4_TillExpenses.Location = New System.Drawing.Point(211, 112)
        Me.btn_4_TillExpenses.Name = "btn_4_TillExpenses"
        Me.btn_4_TillExpenses.Size = New System.Drawing.Size(76, 43)
        Me.btn_4_TillExpenses.TabIndex = 864
        Me.btn_4_TillExpenses.Text = "4"
        Me.btn_4_TillExpenses.UseVisualStyleBackColor = False
        '
        'btn_5_TillExpenses
        '
        Me.btn_5_TillExpenses.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_5_TillExpenses.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_5_TillExpenses.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_5_TillExpenses.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_5_TillExpenses.ForeColor = System.Drawing.Color.White
        Me.btn_5_TillExpenses.Location = New System.Drawing.Point(286, 112)
        Me.btn_5_TillExpenses.Name = "btn_5_TillExpenses"
        Me.btn_5_TillExpenses.Size = New System.Drawing.Size(76, 43)
        Me.btn_5_TillExpenses.TabIndex = 865
        Me.btn_5_TillExpenses.Text = "5"
        Me.btn_5_TillExpenses.UseVisualStyleBackColor = False
        '
        'btnOK_TillExpenses
        '
        Me.btnOK_TillExpenses.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.btnOK_TillExpenses.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnOK_TillExpenses.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK_TillExpenses.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK_TillExpenses.ForeColor = System.Drawing.Color.Transparent
        Me.btnOK_TillExpenses.Location = New System.Drawing.Point(211, 250)
        Me.btnOK_TillExpenses.Name = "btnOK_TillExpenses"
        Me.btnOK_TillExpenses.Size = New System.Drawing.Size(483, 66)
        Me.btnOK_TillExpenses.TabIndex = 859
        Me.btnOK_TillExpenses.Text = "OK"
        Me.btnOK_TillExpenses.UseVisualStyleBackColor = False
        '
        'btn_6_TillExpenses
        '
        Me.btn_6_TillExpenses.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_6_TillExpenses.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_6_TillExpenses.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_6_TillExpenses.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_6_TillExpenses.ForeColor = System.Drawing.Color.White
        Me.btn_6_TillExpenses.Location = New System.Drawing.Point(361, 112)
        Me.btn_6_TillExpenses.Name = "btn_6_TillExpenses"
        Me.btn_6_TillExpenses.Size = New System.Drawing.Size(76, 43)
        Me.btn_6_TillExpenses.TabIndex = 866
        Me.btn_6_TillExpenses.Text = "6"
        Me.btn_6_TillExpenses.UseVisualStyleBackColor = False
        '
        'btn_Dot_TillExpenses
        '
        Me.btn_Dot_TillExpenses.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Dot_TillExpenses.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_Dot_TillExpenses.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Dot_TillExpenses.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Dot_TillExpenses.ForeColor = System.Drawing.Color.White
        Me.btn_Dot_TillExpenses.Location = New System.Drawing.Point(361, 196)
        Me.btn_Dot_TillExpenses.Name = "btn_Dot_TillExpenses"
        Me.btn_Dot_TillExpenses.Size = New System.Drawing.Size(76, 43)
        Me.btn_Dot_TillExpenses.TabIndex = 871
        Me.btn_Dot_TillExpenses.Text = "."
        Me.btn_Dot_TillExpenses.UseVisualStyleBackColor = False
        '
        'btn_1_TillExpenses
        '
        Me.btn_1_TillExpenses.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_1_TillExpenses.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_1_TillExpenses.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_1_TillExpenses.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_1_TillExpenses.ForeColor = System.Drawing.Color.White
        Me.btn_1_TillExpenses.Location = New System.Drawing.Point(211, 154)
        Me.btn_1_TillExpenses.Name = "btn_1_TillExpenses"
        Me.btn_1_TillExpenses.Size = New System.Drawing.Size(76, 43)
        Me.btn_1_TillExpenses.TabIndex = 867
        Me.btn_1_TillExpenses.Text = "1"
        Me.btn_1_TillExpenses.UseVisualStyleBackColor = False
        '
        'btn_0_TillExpenses
        '
        Me.btn_0_TillExpenses.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_0_TillExpenses.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_0_TillExpenses.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_0_TillExpenses.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_0_TillExpenses.ForeColor = System.Drawing.Color.White
        Me.btn_0_TillExpenses.Location = New System.Drawing.Point(211, 196)
        Me.btn_0_TillExpenses.Name = "btn_0_TillExpenses"
        Me.btn_0_TillExpenses.Size = New System.Drawing.Size(151, 43)
        Me.btn_0_TillExpenses.TabIndex = 870
        Me.btn_0_TillExpenses.Text = "0"
        Me.btn_0_TillExpenses.UseVisualStyleBackColor = False
        '
        'btn_2_TillExpenses
        '
        Me.btn_2_TillExpenses.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_2_TillExpenses.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_2_TillExpenses.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_2_TillExpenses.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_2_TillExpenses.ForeColor = System.Drawing.Color.White
        Me.btn_2_TillExpenses.Location = New System.Drawing.Point(286, 154)
        Me.btn_2_TillExpenses.Name = "btn_2_TillExpenses"
        Me.btn_2_TillExpenses.Size = New System.Drawing.Size(76, 43)
        Me.btn_2_TillExpenses.TabIndex = 868
        Me.btn_2_TillExpenses.Text = "2"
        Me.btn_2_TillExpenses.UseVisualStyleBackColor = False
        '
        'btn_3_TillExpenses
        '
        Me.btn_3_TillExpenses.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_3_TillExpenses.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_3_TillExpenses.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_3_TillExpenses.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_3_TillExpenses.ForeColor = System.Drawing.Color.White
        Me.btn_3_TillExpenses.Location = New System.Drawing.Point(361, 154)
        Me.btn_3_TillExpenses.Name = "btn_3_TillExpenses"
        Me.btn_3_TillExpenses.Size = New System.Drawing.Size(76, 43)
        Me.btn_3_TillExpenses.TabIndex = 869
        Me.btn_3_TillExpenses.Text = "3"
        Me.btn_3_TillExpenses.UseVisualStyleBackColor = False
        '
        'btnCloseTillExpenses
        '
        Me.btnCloseTillExpenses.BackColor = System.Drawing.Color.White
        Me.btnCloseTillExpenses.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCloseTillExpenses.FlatAppearance.BorderSize = 0
        Me.btnCloseTillExpenses.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseTillExpenses.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCloseTillExpenses.ForeColor = System.Drawing.Color.Black
        Me.btnCloseTillExpenses.Location = New System.Drawing.Point(802, 3)
        Me.btnCloseTillExpenses.Name = "btnCloseTillExpenses"
        Me.btnCloseTillExpenses.Size = New System.Drawing.Size(129, 80)
        Me.btnCloseTillExpenses.TabIndex = 858
        Me.btnCloseTillExpenses.Text = "&Cancel (Esc)"
        Me.btnCloseTillExpenses.UseVisualStyleBackColor = False
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox16.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.TextBox16.Location = New System.Drawing.Point(3000, 22)
        Me.TextBox16.Multiline = True
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(348, 152)
        Me.TextBox16.TabIndex = 958
        '
        'xPanel_TillReport
        '
        Me.xPanel_TillReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_TillReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_TillReport.Controls.Add(Me.inner_TillReport)
        Me.xPanel_TillReport.Controls.Add(Me.TextBox17)
        Me.xPanel_TillReport.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.xPanel_TillReport.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_TillReport.Name = "xPanel_TillReport"
        Me.xPanel_TillReport.Size = New System.Drawing.Size(1000, 723)
        Me.xPanel_TillReport.TabIndex = 913
        '
        'inner_TillReport
        '
        Me.inner_TillReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_TillReport.Controls.Add(Me.Label184)
        Me.inner_TillReport.Controls.Add(Me.Label183)
        Me.inner_TillReport.Controls.Add(Me.dgSales_TillReport)
        Me.inner_TillReport.Controls.Add(Me.Label72)
        Me.inner_TillReport.Controls.Add(Me.chkAllReport_TillReport)
        Me.inner_TillReport.Controls.Add(Me.Label130)
        Me.inner_TillReport.Controls.Add(Me.btnDetailed_TillReport)
        Me.inner_TillReport.Controls.Add(Me.btnHelpCount_TillReport)
        Me.inner_TillReport.Controls.Add(Me.Label124)
        Me.inner_TillReport.Controls.Add(Me.Label125)
        Me.inner_TillReport.Controls.Add(Me.Label126)
        Me.inner_TillReport.Controls.Add(Me.Label127)
        Me.inner_TillReport.Controls.Add(Me.Panel18)
        Me.inner_TillReport.Controls.Add(Me.lnkOpenTables_TillReport)
        Me.inner_TillReport.Controls.Add(Me.btnCloseSession_TillReport)
        Me.inner_TillReport.Controls.Add(Me.chkAdvanced_TillReport)
        Me.inner_TillReport.Controls.Add(Me.Label128)
        Me.inner_TillReport.Controls.Add(Me.Label129)
        Me.inner_TillReport.Controls.Add(Me.btnPrintReport_TillReport)
        Me.inner_TillReport.Controls.Add(Me.btnCloseTillReport)
        Me.inner_TillReport.Location = New System.Drawing.Point(20, 0)
        Me.inner_TillReport.Name = "inner_TillReport"
        Me.inner_TillReport.Size = New System.Drawing.Size(960, 723)
        Me.inner_TillReport.TabIndex = 967
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.BackColor = System.Drawing.Color.Transparent
        Me.Label184.Font = New System.Drawing.Font("Segoe UI", 55.75!)
        Me.Label184.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label184.Location = New System.Drawing.Point(65, 433)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(82, 100)
        Me.Label184.TabIndex = 877
        Me.Label184.Text = "3"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
    End Sub

End Class
