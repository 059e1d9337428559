Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Me.customer_Button23.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button23.TabIndex = 1075
        Me.customer_Button23.Text = "E"
        Me.customer_Button23.UseVisualStyleBackColor = False
        Me.customer_Button23.Visible = False
        '
        'customer_Button1
        '
        Me.customer_Button1.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button1.FlatAppearance.BorderSize = 0
        Me.customer_Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button1.ForeColor = System.Drawing.Color.Black
        Me.customer_Button1.Location = New System.Drawing.Point(742, 378)
        Me.customer_Button1.Name = "customer_Button1"
        Me.customer_Button1.Size = New System.Drawing.Size(80, 41)
        Me.customer_Button1.TabIndex = 1085
        Me.customer_Button1.Text = "0"
        Me.customer_Button1.UseVisualStyleBackColor = False
        Me.customer_Button1.Visible = False
        '
        'customer_Button7
        '
        Me.customer_Button7.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button7.FlatAppearance.BorderSize = 0
        Me.customer_Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button7.ForeColor = System.Drawing.Color.Black
        Me.customer_Button7.Location = New System.Drawing.Point(356, 471)
        Me.customer_Button7.Name = "customer_Button7"
        Me.customer_Button7.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button7.TabIndex = 1061
        Me.customer_Button7.Text = "G"
        Me.customer_Button7.UseVisualStyleBackColor = False
        Me.customer_Button7.Visible = False
        '
        'lbl1_customer
        '
        Me.lbl1_customer.AutoSize = True
        Me.lbl1_customer.BackColor = System.Drawing.Color.Transparent
        Me.lbl1_customer.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1_customer.ForeColor = System.Drawing.Color.White
        Me.lbl1_customer.Location = New System.Drawing.Point(43, 48)
        Me.lbl1_customer.Name = "lbl1_customer"
        Me.lbl1_customer.Size = New System.Drawing.Size(80, 17)
        Me.lbl1_customer.TabIndex = 175
        Me.lbl1_customer.Text = "Customer ID"
        '
        'customer_Button8
        '
        Me.customer_Button8.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button8.FlatAppearance.BorderSize = 0
        Me.customer_Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button8.ForeColor = System.Drawing.Color.Black
        Me.customer_Button8.Location = New System.Drawing.Point(599, 471)
        Me.customer_Button8.Name = "customer_Button8"
        Me.customer_Button8.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button8.TabIndex = 1064
        Me.customer_Button8.Text = "K"
        Me.customer_Button8.UseVisualStyleBackColor = False
        Me.customer_Button8.Visible = False
        '
        'customer_Button31
        '
        Me.customer_Button31.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button31.FlatAppearance.BorderSize = 0
        Me.customer_Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button31.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button31.ForeColor = System.Drawing.Color.Black
        Me.customer_Button31.Location = New System.Drawing.Point(661, 378)
        Me.customer_Button31.Name = "customer_Button31"
        Me.customer_Button31.Size = New System.Drawing.Size(80, 41)
        Me.customer_Button31.TabIndex = 1094
        Me.customer_Button31.Text = "9"
        Me.customer_Button31.UseVisualStyleBackColor = False
        Me.customer_Button31.Visible = False
        '
        'customer_Button20
        '
        Me.customer_Button20.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button20.FlatAppearance.BorderSize = 0
        Me.customer_Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button20.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button20.ForeColor = System.Drawing.Color.Black
        Me.customer_Button20.Location = New System.Drawing.Point(418, 420)
        Me.customer_Button20.Name = "customer_Button20"
        Me.customer_Button20.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button20.TabIndex = 1078
        Me.customer_Button20.Text = "Y"
        Me.customer_Button20.UseVisualStyleBackColor = False
        Me.customer_Button20.Visible = False
        '
        'customer_Button32
        '
        Me.customer_Button32.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button32.FlatAppearance.BorderSize = 0
        Me.customer_Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button32.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button32.ForeColor = System.Drawing.Color.Black
        Me.customer_Button32.Location = New System.Drawing.Point(580, 378)
        Me.customer_Button32.Name = "customer_Button32"
        Me.customer_Button32.Size = New System.Drawing.Size(80, 41)
        Me.customer_Button32.TabIndex = 1093
        Me.customer_Button32.Text = "8"
        Me.customer_Button32.UseVisualStyleBackColor = False
        Me.customer_Button32.Visible = False
        '
        'customer_Button24
        '
        Me.customer_Button24.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button24.FlatAppearance.BorderSize = 0
        Me.customer_Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button24.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button24.ForeColor = System.Drawing.Color.Black
        Me.customer_Button24.Location = New System.Drawing.Point(94, 420)
        Me.customer_Button24.Name = "customer_Button24"
        Me.customer_Button24.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button24.TabIndex = 1074
        Me.customer_Button24.Text = "W"
        Me.customer_Button24.UseVisualStyleBackColor = False
        Me.customer_Button24.Visible = False
        '
        'customer_Button33
        '
        Me.customer_Button33.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button33.FlatAppearance.BorderSize = 0
        Me.customer_Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button33.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button33.ForeColor = System.Drawing.Color.Black
        Me.customer_Button33.Location = New System.Drawing.Point(499, 378)
        Me.customer_Button33.Name = "customer_Button33"
        Me.customer_Button33.Size = New System.Drawing.Size(80, 41)
        Me.customer_Button33.TabIndex = 1092
        Me.customer_Button33.Text = "7"
        Me.customer_Button33.UseVisualStyleBackColor = False
        Me.customer_Button33.Visible = False
        '
        'customer_Button6
        '
        Me.customer_Button6.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button6.FlatAppearance.BorderSize = 0
        Me.customer_Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button6.ForeColor = System.Drawing.Color.Black
        Me.customer_Button6.Location = New System.Drawing.Point(275, 471)
        Me.customer_Button6.Name = "customer_Button6"
        Me.customer_Button6.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button6.TabIndex = 1060
        Me.customer_Button6.Text = "F"
        Me.customer_Button6.UseVisualStyleBackColor = False
        Me.customer_Button6.Visible = False
        '
        'customer_Button34
        '
        Me.customer_Button34.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button34.FlatAppearance.BorderSize = 0
        Me.customer_Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button34.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button34.ForeColor = System.Drawing.Color.Black
        Me.customer_Button34.Location = New System.Drawing.Point(418, 378)
        Me.customer_Button34.Name = "customer_Button34"
        Me.customer_Button34.Size = New System.Drawing.Size(80, 41)
        Me.customer_Button34.TabIndex = 1091
        Me.customer_Button34.Text = "6"
        Me.customer_Button34.UseVisualStyleBackColor = False
        Me.customer_Button34.Visible = False
        '
        'customer_Button9
        '
        Me.customer_Button9.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button9.FlatAppearance.BorderSize = 0
        Me.customer_Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button9.ForeColor = System.Drawing.Color.Black
        Me.customer_Button9.Location = New System.Drawing.Point(680, 471)
        Me.customer_Button9.Name = "customer_Button9"
        Me.customer_Button9.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button9.TabIndex = 1065
        Me.customer_Button9.Text = "L"
        Me.customer_Button9.UseVisualStyleBackColor = False
        Me.customer_Button9.Visible = False
        '
        'customer_Button35
        '
        Me.customer_Button35.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button35.FlatAppearance.BorderSize = 0
        Me.customer_Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button35.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button35.ForeColor = System.Drawing.Color.Black
        Me.customer_Button35.Location = New System.Drawing.Point(337, 378)
        Me.customer_Button35.Name = "customer_Button35"
        Me.customer_Button35.Size = New System.Drawing.Size(80, 41)
        Me.customer_Button35.TabIndex = 1090
        Me.customer_Button35.Text = "5"
        Me.customer_Button35.UseVisualStyleBackColor = False
        Me.customer_Button35.Visible = False
        '
        'customer_Button19
        '
        Me.customer_Button19.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button19.FlatAppearance.BorderSize = 0
        Me.customer_Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button19.ForeColor = System.Drawing.Color.Black
        Me.customer_Button19.Location = New System.Drawing.Point(499, 420)
        Me.customer_Button19.Name = "customer_Button19"
        Me.customer_Button19.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button19.TabIndex = 1079
        Me.customer_Button19.Text = "U"
        Me.customer_Button19.UseVisualStyleBackColor = False
        Me.customer_Button19.Visible = False
        '
        'customer_Button36
        '
        Me.customer_Button36.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button36.FlatAppearance.BorderSize = 0
        Me.customer_Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button36.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button36.ForeColor = System.Drawing.Color.Black
        Me.customer_Button36.Location = New System.Drawing.Point(256, 378)
        Me.customer_Button36.Name = "customer_Button36"
        Me.customer_Button36.Size = New System.Drawing.Size(80, 41)
        Me.customer_Button36.TabIndex = 1089
        Me.customer_Button36.Text = "4"
        Me.customer_Button36.UseVisualStyleBackColor = False
        Me.customer_Button36.Visible = False
        '
        'customer_Button16
        '
        Me.customer_Button16.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button16.FlatAppearance.BorderSize = 0
        Me.customer_Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button16.ForeColor = System.Drawing.Color.Black
        Me.customer_Button16.Location = New System.Drawing.Point(71, 522)
        Me.customer_Button16.Name = "customer_Button16"
        Me.customer_Button16.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button16.TabIndex = 1066
        Me.customer_Button16.Text = "Z"
        Me.customer_Button16.UseVisualStyleBackColor = False
        Me.customer_Button16.Visible = False
        '
        'customer_Button37
        '
        Me.customer_Button37.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button37.FlatAppearance.BorderSize = 0
        Me.customer_Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button37.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button37.ForeColor = System.Drawing.Color.Black
        Me.customer_Button37.Location = New System.Drawing.Point(175, 378)
        Me.customer_Button37.Name = "customer_Button37"
        Me.customer_Button37.Size = New System.Drawing.Size(80, 41)
        Me.customer_Button37.TabIndex = 1088
        Me.customer_Button37.Text = "3"
        Me.customer_Button37.UseVisualStyleBackColor = False
        Me.customer_Button37.Visible = False
        '
        'customer_Button5
        '
        Me.customer_Button5.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button5.FlatAppearance.BorderSize = 0
        Me.customer_Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button5.ForeColor = System.Drawing.Color.Black
        Me.customer_Button5.Location = New System.Drawing.Point(194, 471)
        Me.customer_Button5.Name = "customer_Button5"
        Me.customer_Button5.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button5.TabIndex = 1059
        Me.customer_Button5.Text = "D"
        Me.customer_Button5.UseVisualStyleBackColor = False
        Me.customer_Button5.Visible = False
        '
        'customer_Button38
        '
        Me.customer_Button38.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button38.FlatAppearance.BorderSize = 0
        Me.customer_Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button38.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button38.ForeColor = System.Drawing.Color.Black
        Me.customer_Button38.Location = New System.Drawing.Point(94, 378)
        Me.customer_Button38.Name = "customer_Button38"
        Me.customer_Button38.Size = New System.Drawing.Size(80, 41)
        Me.customer_Button38.TabIndex = 1087
        Me.customer_Button38.Text = "2"
        Me.customer_Button38.UseVisualStyleBackColor = False
        Me.customer_Button38.Visible = False
        '
        'customer_Button10
        '
        Me.customer_Button10.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button10.FlatAppearance.BorderSize = 0
        Me.customer_Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button10.ForeColor = System.Drawing.Color.Black
        Me.customer_Button10.Location = New System.Drawing.Point(557, 522)
        Me.customer_Button10.Name = "customer_Button10"
        Me.customer_Button10.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button10.TabIndex = 1072
        Me.customer_Button10.Text = "M"
        Me.customer_Button10.UseVisualStyleBackColor = False
        Me.customer_Button10.Visible = False
        '
        'customer_Button39
        '
        Me.customer_Button39.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button39.FlatAppearance.BorderSize = 0
        Me.customer_Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button39.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button39.ForeColor = System.Drawing.Color.Black
        Me.customer_Button39.Location = New System.Drawing.Point(13, 378)
        Me.customer_Button39.Name = "customer_Button39"
        Me.customer_Button39.Size = New System.Drawing.Size(80, 41)
        Me.customer_Button39.TabIndex = 1086
        Me.customer_Button39.Text = "1"
        Me.customer_Button39.UseVisualStyleBackColor = False
        Me.customer_Button39.Visible = False
        '
        'customer_Button18
        '
        Me.customer_Button18.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button18.FlatAppearance.BorderSize = 0
        Me.customer_Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button18.ForeColor = System.Drawing.Color.Black
        Me.customer_Button18.Location = New System.Drawing.Point(580, 420)
        Me.customer_Button18.Name = "customer_Button18"
        Me.customer_Button18.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button18.TabIndex = 1080
        Me.customer_Button18.Text = "I"
        Me.customer_Button18.UseVisualStyleBackColor = False
        Me.customer_Button18.Visible = False
        '
        'customer_Button28
        '
        Me.customer_Button28.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button28.FlatAppearance.BorderSize = 0
        Me.customer_Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button28.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button28.ForeColor = System.Drawing.Color.Black
        Me.customer_Button28.Location = New System.Drawing.Point(476, 573)
        Me.customer_Button28.Name = "customer_Button28"
        Me.customer_Button28.Size = New System.Drawing.Size(161, 55)
        Me.customer_Button28.TabIndex = 1084
        Me.customer_Button28.Text = "&Backspace"
        Me.customer_Button28.UseVisualStyleBackColor = False
        Me.customer_Button28.Visible = False
        '
        'customer_Button15
        '
        Me.customer_Button15.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button15.FlatAppearance.BorderSize = 0
        Me.customer_Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button15.ForeColor = System.Drawing.Color.Black
        Me.customer_Button15.Location = New System.Drawing.Point(152, 522)
        Me.customer_Button15.Name = "customer_Button15"
        Me.customer_Button15.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button15.TabIndex = 1067
        Me.customer_Button15.Text = "X"
        Me.customer_Button15.UseVisualStyleBackColor = False
        Me.customer_Button15.Visible = False
        '
        'customer_Button27
        '
        Me.customer_Button27.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button27.FlatAppearance.BorderSize = 0
        Me.customer_Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button27.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button27.ForeColor = System.Drawing.Color.Black
        Me.customer_Button27.Location = New System.Drawing.Point(71, 573)
        Me.customer_Button27.Name = "customer_Button27"
        Me.customer_Button27.Size = New System.Drawing.Size(404, 55)
        Me.customer_Button27.TabIndex = 1083
        Me.customer_Button27.Text = "SPACE"
        Me.customer_Button27.UseVisualStyleBackColor = False
        Me.customer_Button27.Visible = False
        '
        'customer_Button4
        '
        Me.customer_Button4.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button4.FlatAppearance.BorderSize = 0
        Me.customer_Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button4.ForeColor = System.Drawing.Color.Black
        Me.customer_Button4.Location = New System.Drawing.Point(113, 471)
        Me.customer_Button4.Name = "customer_Button4"
        Me.customer_Button4.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button4.TabIndex = 1058
        Me.customer_Button4.Text = "S"
        Me.customer_Button4.UseVisualStyleBackColor = False
        Me.customer_Button4.Visible = False
        '
        'customer_Button25
        '
        Me.customer_Button25.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button25.FlatAppearance.BorderSize = 0
        Me.customer_Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button25.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button25.ForeColor = System.Drawing.Color.Black
        Me.customer_Button25.Location = New System.Drawing.Point(13, 420)
        Me.customer_Button25.Name = "customer_Button25"
        Me.customer_Button25.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button25.TabIndex = 1073
        Me.customer_Button25.Text = "Q"
        Me.customer_Button25.UseVisualStyleBackColor = False
        Me.customer_Button25.Visible = False
        '
        'customer_Button11
        '
        Me.customer_Button11.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button11.FlatAppearance.BorderSize = 0
        Me.customer_Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button11.ForeColor = System.Drawing.Color.Black
        Me.customer_Button11.Location = New System.Drawing.Point(476, 522)
        Me.customer_Button11.Name = "customer_Button11"
        Me.customer_Button11.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button11.TabIndex = 1071
        Me.customer_Button11.Text = "N"
        Me.customer_Button11.UseVisualStyleBackColor = False
        Me.customer_Button11.Visible = False
        '
        'customer_Button13
        '
        Me.customer_Button13.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button13.FlatAppearance.BorderSize = 0
        Me.customer_Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button13.ForeColor = System.Drawing.Color.Black
        Me.customer_Button13.Location = New System.Drawing.Point(314, 522)
        Me.customer_Button13.Name = "customer_Button13"
        Me.customer_Button13.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button13.TabIndex = 1069
        Me.customer_Button13.Text = "V"
        Me.customer_Button13.UseVisualStyleBackColor = False
        Me.customer_Button13.Visible = False
        '
        'customer_Button17
        '
        Me.customer_Button17.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button17.FlatAppearance.BorderSize = 0
        Me.customer_Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button17.ForeColor = System.Drawing.Color.Black
        Me.customer_Button17.Location = New System.Drawing.Point(661, 420)
        Me.customer_Button17.Name = "customer_Button17"
        Me.customer_Button17.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button17.TabIndex = 1081
        Me.customer_Button17.Text = "O"
        Me.customer_Button17.UseVisualStyleBackColor = False
        Me.customer_Button17.Visible = False
        '
        'customer_Button26
        '
        Me.customer_Button26.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button26.FlatAppearance.BorderSize = 0
        Me.customer_Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button26.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button26.ForeColor = System.Drawing.Color.Black
        Me.customer_Button26.Location = New System.Drawing.Point(742, 420)
        Me.customer_Button26.Name = "customer_Button26"
        Me.customer_Button26.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button26.TabIndex = 1082
        Me.customer_Button26.Text = "P"
        Me.customer_Button26.UseVisualStyleBackColor = False
        Me.customer_Button26.Visible = False
        '
        'customer_Button14
        '
        Me.customer_Button14.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button14.FlatAppearance.BorderSize = 0
        Me.customer_Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button14.ForeColor = System.Drawing.Color.Black
        Me.customer_Button14.Location = New System.Drawing.Point(233, 522)
        Me.customer_Button14.Name = "customer_Button14"
        Me.customer_Button14.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button14.TabIndex = 1068
        Me.customer_Button14.Text = "C"
        Me.customer_Button14.UseVisualStyleBackColor = False
        Me.customer_Button14.Visible = False
        '
        'customer_Button12
        '
        Me.customer_Button12.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button12.FlatAppearance.BorderSize = 0
        Me.customer_Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button12.ForeColor = System.Drawing.Color.Black
        Me.customer_Button12.Location = New System.Drawing.Point(395, 522)
        Me.customer_Button12.Name = "customer_Button12"
        Me.customer_Button12.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button12.TabIndex = 1070
        Me.customer_Button12.Text = "B"
        Me.customer_Button12.UseVisualStyleBackColor = False
        Me.customer_Button12.Visible = False
        '
        'customer_Button3
        '
        Me.customer_Button3.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button3.FlatAppearance.BorderSize = 0
        Me.customer_Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button3.ForeColor = System.Drawing.Color.Black
        Me.customer_Button3.Location = New System.Drawing.Point(32, 471)
        Me.customer_Button3.Name = "customer_Button3"
        Me.customer_Button3.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button3.TabIndex = 1057
        Me.customer_Button3.Text = "A"
        Me.customer_Button3.UseVisualStyleBackColor = False
        Me.customer_Button3.Visible = False
        '
        'POSMenuToolStripMenuItem
        '
        Me.POSMenuToolStripMenuItem.Name = "POSMenuToolStripMenuItem"
        Me.POSMenuToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.POSMenuToolStripMenuItem.Text = "POS Menu"
        '
        'xPanel_popup
        '
        Me.xPanel_popup.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_popup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.xPanel_popup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_popup.Controls.Add(Me.inner_Popup)
        Me.xPanel_popup.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_popup.Name = "xPanel_popup"
        Me.xPanel_popup.Size = New System.Drawing.Size(858, 630)
        Me.xPanel_popup.TabIndex = 881
        '
        'inner_Popup
        '
        Me.inner_Popup.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_Popup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.inner_Popup.Controls.Add(Me.Panel14)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_1)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_2)
        Me.inner_Popup.Controls.Add(Me.Panel4)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_35)
        Me.inner_Popup.Controls.Add(Me.btnPopupBack)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_19)
        Me.inner_Popup.Controls.Add(Me.lblInnerTotal)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_3)
        Me.inner_Popup.Controls.Add(Me.lblOriginal)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_18)
        Me.inner_Popup.Controls.Add(Me.btnRestart)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_34)
        Me.inner_Popup.Controls.Add(Me.Label1)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_20)
        Me.inner_Popup.Controls.Add(Me.Label20)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_4)
        Me.inner_Popup.Controls.Add(Me.Label32)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_17)
        Me.inner_Popup.Controls.Add(Me.lblExtraCharges)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_33)
        Me.inner_Popup.Controls.Add(Me.lblExtras)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_21)
        Me.inner_Popup.Controls.Add(Me.Panel5)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_5)
        Me.inner_Popup.Controls.Add(Me.lblProduct)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_16)
        Me.inner_Popup.Controls.Add(Me.btnSkipAll)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_32)
        Me.inner_Popup.Controls.Add(Me.lblStatic)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_22)
        Me.inner_Popup.Controls.Add(Me.lblSelect)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_15)
        Me.inner_Popup.Controls.Add(Me.btnSkip)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_23)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_10)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_6)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_27)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_14)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_28)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_31)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_11)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_24)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_9)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_7)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_26)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_13)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_29)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_30)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_12)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_25)
        Me.inner_Popup.Controls.Add(Me.x_btn_pro_8)
        Me.inner_Popup.Location = New System.Drawing.Point(14, 0)
        Me.inner_Popup.Name = "inner_Popup"
        Me.inner_Popup.Size = New System.Drawing.Size(830, 630)
        Me.inner_Popup.TabIndex = 841
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Panel14.Location = New System.Drawing.Point(574, 161)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(2, 300)
        Me.Panel14.TabIndex = 845
        '
        'x_btn_pro_1
        '
        Me.x_btn_pro_1.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_1.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_1.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_1.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_1.Location = New System.Drawing.Point(0, 0)
        Me.x_btn_pro_1.Name = "x_btn_pro_1"
        Me.x_btn_pro_1.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_1.TabIndex = 802
        Me.x_btn_pro_1.UseVisualStyleBackColor = False
        Me.x_btn_pro_1.Visible = False
        '
        'x_btn_pro_2
        '
        Me.x_btn_pro_2.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_2.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_2.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_2.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_2.Location = New System.Drawing.Point(115, 0)
        Me.x_btn_pro_2.Name = "x_btn_pro_2"
        Me.x_btn_pro_2.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_2.TabIndex = 803
        Me.x_btn_pro_2.UseVisualStyleBackColor = False
        Me.x_btn_pro_2.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Panel4.Location = New System.Drawing.Point(590, 508)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(225, 10)
        Me.Panel4.TabIndex = 14
        '
        'x_btn_pro_35
        '
        Me.x_btn_pro_35.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_35.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_35.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_35.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_35.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_35.Location = New System.Drawing.Point(460, 492)
        Me.x_btn_pro_35.Name = "x_btn_pro_35"
        Me.x_btn_pro_35.Size = New System.Drawing.Size(114, 83)
        Me.x_btn_pro_35.TabIndex = 836
        Me.x_btn_pro_35.UseVisualStyleBackColor = False
        Me.x_btn_pro_35.Visible = False
        '
        'btnPopupBack
        '
        Me.btnPopupBack.BackColor = System.Drawing.SystemColors.Control
        Me.btnPopupBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPopupBack.FlatAppearance.BorderSize = 0
        Me.btnPopupBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPopupBack.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.btnPopupBack.ForeColor = System.Drawing.Color.Black
        Me.btnPopupBack.Location = New System.Drawing.Point(576, 0)
        Me.btnPopupBack.Name = "btnPopupBack"
        Me.btnPopupBack.Size = New System.Drawing.Size(55, 52)
        Me.btnPopupBack.TabIndex = 844
        Me.btnPopupBack.Text = "&Back"
        Me.btnPopupBack.UseVisualStyleBackColor = False
        '
        'x_btn_pro_19
        '
        Me.x_btn_pro_19.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_19.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_19.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_19.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_19.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_19.Location = New System.Drawing.Point(345, 246)
        Me.x_btn_pro_19.Name = "x_btn_pro_19"
        Me.x_btn_pro_19.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_19.TabIndex = 820
        Me.x_btn_pro_19.UseVisualStyleBackColor = False
        Me.x_btn_pro_19.Visible = False
        '
        'lblInnerTotal
        '
        Me.lblInnerTotal.AutoSize = True
        Me.lblInnerTotal.BackColor = System.Drawing.Color.Transparent
        Me.lblInnerTotal.Font = New System.Drawing.Font("Segoe UI", 13.0!)
        Me.lblInnerTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblInnerTotal.Location = New System.Drawing.Point(707, 577)
        Me.lblInnerTotal.Name = "lblInnerTotal"
        Me.lblInnerTotal.Size = New System.Drawing.Size(0, 25)
        Me.lblInnerTotal.TabIndex = 13
        '
        'x_btn_pro_3
        '
        Me.x_btn_pro_3.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_3.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_3.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_3.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_3.Location = New System.Drawing.Point(230, 0)
        Me.x_btn_pro_3.Name = "x_btn_pro_3"
        Me.x_btn_pro_3.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_3.TabIndex = 804
        Me.x_btn_pro_3.UseVisualStyleBackColor = False
        Me.x_btn_pro_3.Visible = False
        '
        'lblOriginal
        '
        Me.lblOriginal.AutoSize = True
        Me.lblOriginal.BackColor = System.Drawing.Color.Transparent
        Me.lblOriginal.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.lblOriginal.ForeColor = System.Drawing.Color.White
        Me.lblOriginal.Location = New System.Drawing.Point(706, 523)
        Me.lblOriginal.Name = "lblOriginal"
        Me.lblOriginal.Size = New System.Drawing.Size(0, 21)
        Me.lblOriginal.TabIndex = 12
        '
        'x_btn_pro_18
        '
        Me.x_btn_pro_18.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_18.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_18.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_18.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_18.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_18.Location = New System.Drawing.Point(230, 246)
        Me.x_btn_pro_18.Name = "x_btn_pro_18"
        Me.x_btn_pro_18.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_18.TabIndex = 819
        Me.x_btn_pro_18.UseVisualStyleBackColor = False
        Me.x_btn_pro_18.Visible = False
        '
        'btnRestart
        '
        Me.btnRestart.BackColor = System.Drawing.SystemColors.Control
        Me.btnRestart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnRestart.FlatAppearance.BorderSize = 0
        Me.btnRestart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRestart.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.btnRestart.ForeColor = System.Drawing.Color.Black
        Me.btnRestart.Location = New System.Drawing.Point(632, 0)
        Me.btnRestart.Name = "btnRestart"
        Me.btnRestart.Size = New System.Drawing.Size(63, 52)
        Me.btnRestart.TabIndex = 843
        Me.btnRestart.Text = "&Restart"
        Me.btnRestart.UseVisualStyleBackColor = False
        '
        'x_btn_pro_34
        '
        Me.x_btn_pro_34.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_34.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_34.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_34.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_34.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_34.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_34.Location = New System.Drawing.Point(345, 492)
        Me.x_btn_pro_34.Name = "x_btn_pro_34"
        Me.x_btn_pro_34.Size = New System.Drawing.Size(114, 83)
        Me.x_btn_pro_34.TabIndex = 835
        Me.x_btn_pro_34.UseVisualStyleBackColor = False
        Me.x_btn_pro_34.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.Label1.ForeColor = System.Drawing.Color.LightGray
        Me.Label1.Location = New System.Drawing.Point(600, 552)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 21)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Extra Charges:"
        '
        'x_btn_pro_20
        '
        Me.x_btn_pro_20.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_20.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_20.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_20.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_20.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_20.Location = New System.Drawing.Point(460, 246)
        Me.x_btn_pro_20.Name = "x_btn_pro_20"
        Me.x_btn_pro_20.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_20.TabIndex = 821
        Me.x_btn_pro_20.UseVisualStyleBackColor = False
        Me.x_btn_pro_20.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 13.0!)
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(653, 577)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(55, 25)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "Total:"
        '
        'x_btn_pro_4
        '
        Me.x_btn_pro_4.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_4.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_4.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_4.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_4.Location = New System.Drawing.Point(345, 0)
        Me.x_btn_pro_4.Name = "x_btn_pro_4"
        Me.x_btn_pro_4.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_4.TabIndex = 805
        Me.x_btn_pro_4.UseVisualStyleBackColor = False
        Me.x_btn_pro_4.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.Label32.ForeColor = System.Drawing.Color.LightGray
        Me.Label32.Location = New System.Drawing.Point(600, 523)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(107, 21)
        Me.Label32.TabIndex = 9
        Me.Label32.Text = "Original Price:"
        '
        'x_btn_pro_17
        '
        Me.x_btn_pro_17.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_17.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_17.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_17.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_17.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_17.Location = New System.Drawing.Point(115, 246)
        Me.x_btn_pro_17.Name = "x_btn_pro_17"
        Me.x_btn_pro_17.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_17.TabIndex = 818
        Me.x_btn_pro_17.UseVisualStyleBackColor = False
        Me.x_btn_pro_17.Visible = False
        '
        'lblExtraCharges
        '
        Me.lblExtraCharges.AutoSize = True
        Me.lblExtraCharges.BackColor = System.Drawing.Color.Transparent
        Me.lblExtraCharges.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.lblExtraCharges.ForeColor = System.Drawing.Color.White
        Me.lblExtraCharges.Location = New System.Drawing.Point(707, 552)
        Me.lblExtraCharges.Name = "lblExtraCharges"
        Me.lblExtraCharges.Size = New System.Drawing.Size(0, 21)
        Me.lblExtraCharges.TabIndex = 8
        '
        'x_btn_pro_33
        '
        Me.x_btn_pro_33.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_33.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_33.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_33.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_33.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_33.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_33.Location = New System.Drawing.Point(230, 492)
        Me.x_btn_pro_33.Name = "x_btn_pro_33"
        Me.x_btn_pro_33.Size = New System.Drawing.Size(114, 83)
        Me.x_btn_pro_33.TabIndex = 834
        Me.x_btn_pro_33.UseVisualStyleBackColor = False
        Me.x_btn_pro_33.Visible = False
        '
        'lblExtras
        '
        Me.lblExtras.AutoSize = True
        Me.lblExtras.BackColor = System.Drawing.Color.Transparent
        Me.lblExtras.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtras.ForeColor = System.Drawing.Color.White
        Me.lblExtras.Location = New System.Drawing.Point(610, 152)
        Me.lblExtras.Name = "lblExtras"
        Me.lblExtras.Size = New System.Drawing.Size(51, 21)
        Me.lblExtras.TabIndex = 6
        Me.lblExtras.Text = "Extras"
        '
        'x_btn_pro_21
        '
        Me.x_btn_pro_21.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_21.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_21.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_21.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_21.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_21.Location = New System.Drawing.Point(0, 328)
        Me.x_btn_pro_21.Name = "x_btn_pro_21"
        Me.x_btn_pro_21.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_21.TabIndex = 822
        Me.x_btn_pro_21.UseVisualStyleBackColor = False
        Me.x_btn_pro_21.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Panel5.Location = New System.Drawing.Point(590, 97)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(225, 10)
        Me.Panel5.TabIndex = 5
        '
        'x_btn_pro_5
        '
        Me.x_btn_pro_5.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_5.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_5.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_5.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_5.Location = New System.Drawing.Point(460, 0)
        Me.x_btn_pro_5.Name = "x_btn_pro_5"
        Me.x_btn_pro_5.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_5.TabIndex = 806
        Me.x_btn_pro_5.UseVisualStyleBackColor = False
        Me.x_btn_pro_5.Visible = False
        '
        'lblProduct
        '
        Me.lblProduct.AutoSize = True
        Me.lblProduct.BackColor = System.Drawing.Color.Transparent
        Me.lblProduct.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProduct.ForeColor = System.Drawing.Color.White
        Me.lblProduct.Location = New System.Drawing.Point(586, 120)
        Me.lblProduct.Name = "lblProduct"
        Me.lblProduct.Size = New System.Drawing.Size(64, 21)
        Me.lblProduct.TabIndex = 4
        Me.lblProduct.Text = "Product"
        '
        'x_btn_pro_16
        '
        Me.x_btn_pro_16.BackColor = System.Drawing.SystemColors.Control
        Me.x_btn_pro_16.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x_btn_pro_16.FlatAppearance.BorderSize = 0
        Me.x_btn_pro_16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.x_btn_pro_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x_btn_pro_16.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.x_btn_pro_16.ForeColor = System.Drawing.Color.White
        Me.x_btn_pro_16.Location = New System.Drawing.Point(0, 246)
        Me.x_btn_pro_16.Name = "x_btn_pro_16"
        Me.x_btn_pro_16.Size = New System.Drawing.Size(114, 81)
        Me.x_btn_pro_16.TabIndex = 817
    End Sub

End Class
