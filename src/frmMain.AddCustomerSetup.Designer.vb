Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        '
        'xPanel_AddCustomer
        '
        Me.xPanel_AddCustomer.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_AddCustomer.Name = "xPanel_AddCustomer"
        Me.xPanel_AddCustomer.Size = New System.Drawing.Size(858, 630)
        Me.xPanel_AddCustomer.TabIndex = 918
        '
        'inner_AddCustomer
        '
        Me.inner_AddCustomer.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button44)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button43)
        Me.inner_AddCustomer.Controls.Add(Me.Button30)
        Me.inner_AddCustomer.Controls.Add(Me.Button29)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button41)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button40)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button22)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button21)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button23)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button7)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button8)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button20)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button24)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button6)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button9)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button19)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button1)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button16)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button31)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button5)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button32)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button10)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button33)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button18)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button34)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button15)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button35)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button4)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button36)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button11)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button37)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button17)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button38)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button14)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button39)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button3)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button28)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button12)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button27)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button26)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button25)
        Me.inner_AddCustomer.Controls.Add(Me.addNewCustomer_Button13)
        Me.inner_AddCustomer.Controls.Add(Me.GroupBoxAdvanced)
        Me.inner_AddCustomer.Controls.Add(Me.Label157)
        Me.inner_AddCustomer.Controls.Add(Me.Label158)
        Me.inner_AddCustomer.Controls.Add(Me.Label155)
        Me.inner_AddCustomer.Controls.Add(Me.t_company)
        Me.inner_AddCustomer.Controls.Add(Me.t_salut)
        Me.inner_AddCustomer.Controls.Add(Me.Label162)
        Me.inner_AddCustomer.Controls.Add(Me.t_loyaltyID)
        Me.inner_AddCustomer.Controls.Add(Me.Label161)
        Me.inner_AddCustomer.Controls.Add(Me.GroupBox5)
        Me.inner_AddCustomer.Controls.Add(Me.t_loyaltyDiscount)
        Me.inner_AddCustomer.Controls.Add(Me.t_nameNewCustomer)
        Me.inner_AddCustomer.Controls.Add(Me.Label168)
        Me.inner_AddCustomer.Controls.Add(Me.Label169)
        Me.inner_AddCustomer.Controls.Add(Me.Label170)
        Me.inner_AddCustomer.Controls.Add(Me.t_surname)
        Me.inner_AddCustomer.Controls.Add(Me.Label171)
        Me.inner_AddCustomer.Controls.Add(Me.Label172)
        Me.inner_AddCustomer.Controls.Add(Me.t_mobile)
        Me.inner_AddCustomer.Controls.Add(Me.Label173)
        Me.inner_AddCustomer.Controls.Add(Me.t_phone)
        Me.inner_AddCustomer.Controls.Add(Me.Label174)
        Me.inner_AddCustomer.Controls.Add(Me.t_email)
        Me.inner_AddCustomer.Controls.Add(Me.btnDoAddNewCustomer)
        Me.inner_AddCustomer.Controls.Add(Me.btnCancelAddCustomer)
        Me.inner_AddCustomer.Location = New System.Drawing.Point(14, 0)
        Me.inner_AddCustomer.Name = "inner_AddCustomer"
        Me.inner_AddCustomer.Size = New System.Drawing.Size(830, 630)
        Me.inner_AddCustomer.TabIndex = 967
        '
        'addNewCustomer_Button44
        '
        Me.addNewCustomer_Button44.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button44.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button44.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button44.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button44.Location = New System.Drawing.Point(149, 570)
        Me.addNewCustomer_Button44.Name = "addNewCustomer_Button44"
        Me.addNewCustomer_Button44.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button44.TabIndex = 1179
        Me.addNewCustomer_Button44.Text = "/"
        Me.addNewCustomer_Button44.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button43
        '
        Me.addNewCustomer_Button43.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button43.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button43.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button43.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button43.Location = New System.Drawing.Point(68, 570)
        Me.addNewCustomer_Button43.Name = "addNewCustomer_Button43"
        Me.addNewCustomer_Button43.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button43.TabIndex = 1178
        Me.addNewCustomer_Button43.Text = "-"
        Me.addNewCustomer_Button43.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.SystemColors.Control
        Me.Button30.FlatAppearance.BorderSize = 0
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ForeColor = System.Drawing.Color.Black
        Me.Button30.Location = New System.Drawing.Point(635, 570)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(80, 55)
        Me.Button30.TabIndex = 1177
        Me.Button30.Text = "@"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.SystemColors.Control
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.Black
        Me.Button29.Location = New System.Drawing.Point(635, 514)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(80, 55)
        Me.Button29.TabIndex = 1176
        Me.Button29.Text = "."
        Me.Button29.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button41
        '
        Me.addNewCustomer_Button41.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button41.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button41.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button41.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button41.Location = New System.Drawing.Point(253, 402)
        Me.addNewCustomer_Button41.Name = "addNewCustomer_Button41"
        Me.addNewCustomer_Button41.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button41.TabIndex = 1157
        Me.addNewCustomer_Button41.Text = "R"
        Me.addNewCustomer_Button41.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button40
        '
        Me.addNewCustomer_Button40.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button40.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button40.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button40.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button40.Location = New System.Drawing.Point(434, 458)
        Me.addNewCustomer_Button40.Name = "addNewCustomer_Button40"
        Me.addNewCustomer_Button40.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button40.TabIndex = 1143
        Me.addNewCustomer_Button40.Text = "H"
        Me.addNewCustomer_Button40.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button22
        '
        Me.addNewCustomer_Button22.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button22.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button22.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button22.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button22.Location = New System.Drawing.Point(515, 458)
        Me.addNewCustomer_Button22.Name = "addNewCustomer_Button22"
        Me.addNewCustomer_Button22.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button22.TabIndex = 1144
        Me.addNewCustomer_Button22.Text = "J"
        Me.addNewCustomer_Button22.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button21
        '
        Me.addNewCustomer_Button21.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button21.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button21.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button21.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button21.Location = New System.Drawing.Point(334, 402)
        Me.addNewCustomer_Button21.Name = "addNewCustomer_Button21"
        Me.addNewCustomer_Button21.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button21.TabIndex = 1158
        Me.addNewCustomer_Button21.Text = "T"
        Me.addNewCustomer_Button21.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button23
        '
        Me.addNewCustomer_Button23.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button23.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button23.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button23.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button23.Location = New System.Drawing.Point(172, 402)
        Me.addNewCustomer_Button23.Name = "addNewCustomer_Button23"
        Me.addNewCustomer_Button23.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button23.TabIndex = 1156
        Me.addNewCustomer_Button23.Text = "E"
        Me.addNewCustomer_Button23.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button7
        '
        Me.addNewCustomer_Button7.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button7.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button7.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button7.Location = New System.Drawing.Point(353, 458)
        Me.addNewCustomer_Button7.Name = "addNewCustomer_Button7"
        Me.addNewCustomer_Button7.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button7.TabIndex = 1142
        Me.addNewCustomer_Button7.Text = "G"
        Me.addNewCustomer_Button7.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button8
        '
        Me.addNewCustomer_Button8.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button8.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button8.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button8.Location = New System.Drawing.Point(596, 458)
        Me.addNewCustomer_Button8.Name = "addNewCustomer_Button8"
        Me.addNewCustomer_Button8.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button8.TabIndex = 1145
        Me.addNewCustomer_Button8.Text = "K"
        Me.addNewCustomer_Button8.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button20
        '
        Me.addNewCustomer_Button20.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button20.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button20.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button20.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button20.Location = New System.Drawing.Point(415, 402)
        Me.addNewCustomer_Button20.Name = "addNewCustomer_Button20"
        Me.addNewCustomer_Button20.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button20.TabIndex = 1159
        Me.addNewCustomer_Button20.Text = "Y"
        Me.addNewCustomer_Button20.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button24
        '
        Me.addNewCustomer_Button24.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button24.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button24.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button24.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button24.Location = New System.Drawing.Point(91, 402)
        Me.addNewCustomer_Button24.Name = "addNewCustomer_Button24"
        Me.addNewCustomer_Button24.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button24.TabIndex = 1155
        Me.addNewCustomer_Button24.Text = "W"
        Me.addNewCustomer_Button24.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button6
        '
        Me.addNewCustomer_Button6.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button6.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button6.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button6.Location = New System.Drawing.Point(272, 458)
        Me.addNewCustomer_Button6.Name = "addNewCustomer_Button6"
        Me.addNewCustomer_Button6.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button6.TabIndex = 1141
        Me.addNewCustomer_Button6.Text = "F"
        Me.addNewCustomer_Button6.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button9
        '
        Me.addNewCustomer_Button9.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button9.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button9.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button9.Location = New System.Drawing.Point(677, 458)
        Me.addNewCustomer_Button9.Name = "addNewCustomer_Button9"
        Me.addNewCustomer_Button9.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button9.TabIndex = 1146
        Me.addNewCustomer_Button9.Text = "L"
        Me.addNewCustomer_Button9.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button19
        '
        Me.addNewCustomer_Button19.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button19.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button19.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button19.Location = New System.Drawing.Point(496, 402)
        Me.addNewCustomer_Button19.Name = "addNewCustomer_Button19"
        Me.addNewCustomer_Button19.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button19.TabIndex = 1160
        Me.addNewCustomer_Button19.Text = "U"
        Me.addNewCustomer_Button19.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button1
        '
        Me.addNewCustomer_Button1.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button1.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button1.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button1.Location = New System.Drawing.Point(739, 346)
        Me.addNewCustomer_Button1.Name = "addNewCustomer_Button1"
        Me.addNewCustomer_Button1.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button1.TabIndex = 1166
        Me.addNewCustomer_Button1.Text = "0"
        Me.addNewCustomer_Button1.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button16
        '
        Me.addNewCustomer_Button16.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button16.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button16.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button16.Location = New System.Drawing.Point(68, 514)
        Me.addNewCustomer_Button16.Name = "addNewCustomer_Button16"
        Me.addNewCustomer_Button16.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button16.TabIndex = 1147
        Me.addNewCustomer_Button16.Text = "Z"
        Me.addNewCustomer_Button16.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button31
        '
        Me.addNewCustomer_Button31.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button31.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button31.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button31.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button31.Location = New System.Drawing.Point(658, 346)
        Me.addNewCustomer_Button31.Name = "addNewCustomer_Button31"
        Me.addNewCustomer_Button31.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button31.TabIndex = 1175
        Me.addNewCustomer_Button31.Text = "9"
        Me.addNewCustomer_Button31.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button5
        '
        Me.addNewCustomer_Button5.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button5.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button5.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button5.Location = New System.Drawing.Point(191, 458)
        Me.addNewCustomer_Button5.Name = "addNewCustomer_Button5"
        Me.addNewCustomer_Button5.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button5.TabIndex = 1140
        Me.addNewCustomer_Button5.Text = "D"
        Me.addNewCustomer_Button5.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button32
        '
        Me.addNewCustomer_Button32.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button32.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button32.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button32.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button32.Location = New System.Drawing.Point(577, 346)
        Me.addNewCustomer_Button32.Name = "addNewCustomer_Button32"
        Me.addNewCustomer_Button32.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button32.TabIndex = 1174
        Me.addNewCustomer_Button32.Text = "8"
        Me.addNewCustomer_Button32.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button10
        '
        Me.addNewCustomer_Button10.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button10.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button10.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button10.Location = New System.Drawing.Point(554, 514)
        Me.addNewCustomer_Button10.Name = "addNewCustomer_Button10"
        Me.addNewCustomer_Button10.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button10.TabIndex = 1153
        Me.addNewCustomer_Button10.Text = "M"
        Me.addNewCustomer_Button10.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button33
        '
        Me.addNewCustomer_Button33.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button33.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button33.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button33.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button33.Location = New System.Drawing.Point(496, 346)
        Me.addNewCustomer_Button33.Name = "addNewCustomer_Button33"
        Me.addNewCustomer_Button33.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button33.TabIndex = 1173
        Me.addNewCustomer_Button33.Text = "7"
        Me.addNewCustomer_Button33.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button18
        '
        Me.addNewCustomer_Button18.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button18.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button18.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button18.Location = New System.Drawing.Point(577, 402)
        Me.addNewCustomer_Button18.Name = "addNewCustomer_Button18"
        Me.addNewCustomer_Button18.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button18.TabIndex = 1161
        Me.addNewCustomer_Button18.Text = "I"
        Me.addNewCustomer_Button18.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button34
        '
        Me.addNewCustomer_Button34.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button34.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button34.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button34.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button34.Location = New System.Drawing.Point(415, 346)
        Me.addNewCustomer_Button34.Name = "addNewCustomer_Button34"
        Me.addNewCustomer_Button34.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button34.TabIndex = 1172
        Me.addNewCustomer_Button34.Text = "6"
        Me.addNewCustomer_Button34.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button15
        '
        Me.addNewCustomer_Button15.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button15.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button15.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button15.Location = New System.Drawing.Point(149, 514)
        Me.addNewCustomer_Button15.Name = "addNewCustomer_Button15"
        Me.addNewCustomer_Button15.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button15.TabIndex = 1148
        Me.addNewCustomer_Button15.Text = "X"
        Me.addNewCustomer_Button15.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button35
        '
        Me.addNewCustomer_Button35.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button35.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button35.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button35.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button35.Location = New System.Drawing.Point(334, 346)
        Me.addNewCustomer_Button35.Name = "addNewCustomer_Button35"
        Me.addNewCustomer_Button35.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button35.TabIndex = 1171
        Me.addNewCustomer_Button35.Text = "5"
        Me.addNewCustomer_Button35.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button4
        '
        Me.addNewCustomer_Button4.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button4.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button4.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button4.Location = New System.Drawing.Point(110, 458)
        Me.addNewCustomer_Button4.Name = "addNewCustomer_Button4"
        Me.addNewCustomer_Button4.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button4.TabIndex = 1139
        Me.addNewCustomer_Button4.Text = "S"
        Me.addNewCustomer_Button4.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button36
        '
        Me.addNewCustomer_Button36.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button36.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button36.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button36.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button36.Location = New System.Drawing.Point(253, 346)
        Me.addNewCustomer_Button36.Name = "addNewCustomer_Button36"
        Me.addNewCustomer_Button36.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button36.TabIndex = 1170
        Me.addNewCustomer_Button36.Text = "4"
        Me.addNewCustomer_Button36.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button11
        '
        Me.addNewCustomer_Button11.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button11.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button11.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button11.Location = New System.Drawing.Point(473, 514)
        Me.addNewCustomer_Button11.Name = "addNewCustomer_Button11"
        Me.addNewCustomer_Button11.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button11.TabIndex = 1152
        Me.addNewCustomer_Button11.Text = "N"
        Me.addNewCustomer_Button11.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button37
        '
        Me.addNewCustomer_Button37.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button37.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button37.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button37.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button37.Location = New System.Drawing.Point(172, 346)
        Me.addNewCustomer_Button37.Name = "addNewCustomer_Button37"
        Me.addNewCustomer_Button37.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button37.TabIndex = 1169
        Me.addNewCustomer_Button37.Text = "3"
        Me.addNewCustomer_Button37.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button17
        '
        Me.addNewCustomer_Button17.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button17.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button17.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button17.Location = New System.Drawing.Point(658, 402)
        Me.addNewCustomer_Button17.Name = "addNewCustomer_Button17"
        Me.addNewCustomer_Button17.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button17.TabIndex = 1162
        Me.addNewCustomer_Button17.Text = "O"
        Me.addNewCustomer_Button17.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button38
        '
        Me.addNewCustomer_Button38.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button38.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button38.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button38.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button38.Location = New System.Drawing.Point(91, 346)
        Me.addNewCustomer_Button38.Name = "addNewCustomer_Button38"
        Me.addNewCustomer_Button38.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button38.TabIndex = 1168
        Me.addNewCustomer_Button38.Text = "2"
        Me.addNewCustomer_Button38.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button14
        '
        Me.addNewCustomer_Button14.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button14.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button14.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button14.Location = New System.Drawing.Point(230, 514)
        Me.addNewCustomer_Button14.Name = "addNewCustomer_Button14"
        Me.addNewCustomer_Button14.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button14.TabIndex = 1149
        Me.addNewCustomer_Button14.Text = "C"
        Me.addNewCustomer_Button14.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button39
        '
        Me.addNewCustomer_Button39.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button39.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button39.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button39.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button39.Location = New System.Drawing.Point(10, 346)
        Me.addNewCustomer_Button39.Name = "addNewCustomer_Button39"
        Me.addNewCustomer_Button39.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button39.TabIndex = 1167
        Me.addNewCustomer_Button39.Text = "1"
        Me.addNewCustomer_Button39.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button3
        '
        Me.addNewCustomer_Button3.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button3.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button3.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button3.Location = New System.Drawing.Point(29, 458)
        Me.addNewCustomer_Button3.Name = "addNewCustomer_Button3"
        Me.addNewCustomer_Button3.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button3.TabIndex = 1138
        Me.addNewCustomer_Button3.Text = "A"
        Me.addNewCustomer_Button3.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button28
        '
        Me.addNewCustomer_Button28.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button28.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button28.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button28.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button28.Location = New System.Drawing.Point(473, 570)
        Me.addNewCustomer_Button28.Name = "addNewCustomer_Button28"
        Me.addNewCustomer_Button28.Size = New System.Drawing.Size(161, 55)
        Me.addNewCustomer_Button28.TabIndex = 1165
        Me.addNewCustomer_Button28.Text = "&Backspace"
        Me.addNewCustomer_Button28.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button12
        '
        Me.addNewCustomer_Button12.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button12.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button12.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button12.Location = New System.Drawing.Point(392, 514)
        Me.addNewCustomer_Button12.Name = "addNewCustomer_Button12"
        Me.addNewCustomer_Button12.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button12.TabIndex = 1151
        Me.addNewCustomer_Button12.Text = "B"
        Me.addNewCustomer_Button12.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button27
        '
        Me.addNewCustomer_Button27.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button27.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button27.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button27.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button27.Location = New System.Drawing.Point(230, 570)
        Me.addNewCustomer_Button27.Name = "addNewCustomer_Button27"
        Me.addNewCustomer_Button27.Size = New System.Drawing.Size(242, 55)
        Me.addNewCustomer_Button27.TabIndex = 1164
        Me.addNewCustomer_Button27.Text = "SPACE"
        Me.addNewCustomer_Button27.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button26
        '
        Me.addNewCustomer_Button26.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button26.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button26.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button26.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button26.Location = New System.Drawing.Point(739, 402)
        Me.addNewCustomer_Button26.Name = "addNewCustomer_Button26"
        Me.addNewCustomer_Button26.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button26.TabIndex = 1163
        Me.addNewCustomer_Button26.Text = "P"
        Me.addNewCustomer_Button26.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button25
        '
        Me.addNewCustomer_Button25.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button25.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button25.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button25.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button25.Location = New System.Drawing.Point(10, 402)
        Me.addNewCustomer_Button25.Name = "addNewCustomer_Button25"
        Me.addNewCustomer_Button25.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button25.TabIndex = 1154
        Me.addNewCustomer_Button25.Text = "Q"
        Me.addNewCustomer_Button25.UseVisualStyleBackColor = False
        '
        'addNewCustomer_Button13
        '
        Me.addNewCustomer_Button13.BackColor = System.Drawing.SystemColors.Control
        Me.addNewCustomer_Button13.FlatAppearance.BorderSize = 0
        Me.addNewCustomer_Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addNewCustomer_Button13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addNewCustomer_Button13.ForeColor = System.Drawing.Color.Black
        Me.addNewCustomer_Button13.Location = New System.Drawing.Point(311, 514)
        Me.addNewCustomer_Button13.Name = "addNewCustomer_Button13"
        Me.addNewCustomer_Button13.Size = New System.Drawing.Size(80, 55)
        Me.addNewCustomer_Button13.TabIndex = 1150
        Me.addNewCustomer_Button13.Text = "V"
        Me.addNewCustomer_Button13.UseVisualStyleBackColor = False
        '
        'GroupBoxAdvanced
        '
        Me.GroupBoxAdvanced.Controls.Add(Me.Label180)
        Me.GroupBoxAdvanced.Controls.Add(Me.Label182)
        Me.GroupBoxAdvanced.Controls.Add(Me.LinkLabel1)
        Me.GroupBoxAdvanced.Controls.Add(Me.Label181)
        Me.GroupBoxAdvanced.Controls.Add(Me.lnkPopulateStreets)
        Me.GroupBoxAdvanced.Controls.Add(Me.cboSuburb)
        Me.GroupBoxAdvanced.Controls.Add(Me.cboStreet)
        Me.GroupBoxAdvanced.Controls.Add(Me.t_no)
        Me.GroupBoxAdvanced.Controls.Add(Me.t_postcode)
        Me.GroupBoxAdvanced.Controls.Add(Me.cboType)
        Me.GroupBoxAdvanced.Controls.Add(Me.Label175)
        Me.GroupBoxAdvanced.Controls.Add(Me.Label176)
        Me.GroupBoxAdvanced.Controls.Add(Me.Label177)
        Me.GroupBoxAdvanced.Controls.Add(Me.lnkValidate)
        Me.GroupBoxAdvanced.Controls.Add(Me.Label178)
        Me.GroupBoxAdvanced.Controls.Add(Me.Label179)
        Me.GroupBoxAdvanced.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxAdvanced.ForeColor = System.Drawing.Color.Gray
        Me.GroupBoxAdvanced.Location = New System.Drawing.Point(394, 128)
        Me.GroupBoxAdvanced.Name = "GroupBoxAdvanced"
        Me.GroupBoxAdvanced.Size = New System.Drawing.Size(409, 204)
        Me.GroupBoxAdvanced.TabIndex = 883
        Me.GroupBoxAdvanced.TabStop = False
        Me.GroupBoxAdvanced.Text = "Advanced"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.BackColor = System.Drawing.Color.Transparent
        Me.Label180.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label180.Location = New System.Drawing.Point(355, -5)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(54, 17)
        Me.Label180.TabIndex = 884
        Me.Label180.Text = "-- OR --"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.BackColor = System.Drawing.Color.Transparent
        Me.Label182.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label182.Location = New System.Drawing.Point(269, 32)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(61, 17)
        Me.Label182.TabIndex = 775
        Me.Label182.Text = "E.g: 2000"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LinkLabel1.Location = New System.Drawing.Point(276, 176)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(109, 17)
        Me.LinkLabel1.TabIndex = 774
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Buy for only $199"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.BackColor = System.Drawing.Color.Transparent
        Me.Label181.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label181.Location = New System.Drawing.Point(35, 176)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(240, 17)
        Me.Label181.TabIndex = 773
        Me.Label181.Text = "(demo only, get full list of suburbs now)"
        '
        'lnkPopulateStreets
        '
        Me.lnkPopulateStreets.AutoSize = True
        Me.lnkPopulateStreets.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkPopulateStreets.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkPopulateStreets.Location = New System.Drawing.Point(283, 64)
        Me.lnkPopulateStreets.Name = "lnkPopulateStreets"
        Me.lnkPopulateStreets.Size = New System.Drawing.Size(107, 17)
        Me.lnkPopulateStreets.TabIndex = 734
        Me.lnkPopulateStreets.TabStop = True
        Me.lnkPopulateStreets.Text = "Populate Streets!"
        '
        'cboSuburb
        '
        Me.cboSuburb.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.cboSuburb.FormattingEnabled = True
        Me.cboSuburb.Location = New System.Drawing.Point(137, 52)
        Me.cboSuburb.Name = "cboSuburb"
        Me.cboSuburb.Size = New System.Drawing.Size(140, 28)
        Me.cboSuburb.TabIndex = 733
        '
        'cboStreet
        '
        Me.cboStreet.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.cboStreet.FormattingEnabled = True
        Me.cboStreet.Location = New System.Drawing.Point(137, 112)
        Me.cboStreet.Name = "cboStreet"
        Me.cboStreet.Size = New System.Drawing.Size(227, 28)
        Me.cboStreet.TabIndex = 736
        '
        't_no
        '
        Me.t_no.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_no.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_no.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.t_no.ForeColor = System.Drawing.Color.White
        Me.t_no.Location = New System.Drawing.Point(137, 82)
        Me.t_no.Name = "t_no"
        Me.t_no.Size = New System.Drawing.Size(64, 27)
        Me.t_no.TabIndex = 735
        '
        't_postcode
        '
        Me.t_postcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_postcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_postcode.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.t_postcode.ForeColor = System.Drawing.Color.White
        Me.t_postcode.Location = New System.Drawing.Point(137, 22)
        Me.t_postcode.Name = "t_postcode"
        Me.t_postcode.Size = New System.Drawing.Size(64, 27)
        Me.t_postcode.TabIndex = 731
        '
        'cboType
        '
        Me.cboType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboType.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.cboType.FormattingEnabled = True
        Me.cboType.Items.AddRange(New Object() {"ST   ", "RD   ", "AVE  ", "CL   ", "CT   ", "HWY  ", "WAY  ", "PL    ", "CRES ", "ALLY ", "APP  ", "ARC  ", "BLVD ", "BROW ", "BYPA", "CWAY  ", "CCT  ", "CIRC ", "CPSE ", "CNR  ", "COVE ", "DR   ", "END  ", "ESP  ", "FLAT ", "FWAY ", "FRNT ", "GDNS ", "GLD  ", "GLEN ", "GRN ", "GR   ", "HTS  ", "LANE ", "LINK ", "LOOP ", "MALL ", "MEWS ", "PCKT", "PDE ", "PARK ", "PKWY", "PROM ", "RES  ", "RDGE ", "RISE ", "ROW  ", "SQ   ", "STRP ", "TARN ", "TCE  ", "TFRE ", "TRAC ", "TWAY ", "VIEW", "VSTA ", "WALK ", "WWAY ", "YARD ", "OTHER"})
        Me.cboType.Location = New System.Drawing.Point(137, 142)
        Me.cboType.Name = "cboType"
        Me.cboType.Size = New System.Drawing.Size(64, 28)
        Me.cboType.TabIndex = 737
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.BackColor = System.Drawing.Color.Transparent
        Me.Label175.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.Label175.ForeColor = System.Drawing.Color.White
        Me.Label175.Location = New System.Drawing.Point(18, 152)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(41, 19)
        Me.Label175.TabIndex = 742
        Me.Label175.Text = "Type:"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.BackColor = System.Drawing.Color.Transparent
        Me.Label176.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.Label176.ForeColor = System.Drawing.Color.White
        Me.Label176.Location = New System.Drawing.Point(18, 122)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(88, 19)
        Me.Label176.TabIndex = 741
        Me.Label176.Text = "Street Name:"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.Color.Transparent
        Me.Label177.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.Label177.ForeColor = System.Drawing.Color.White
        Me.Label177.Location = New System.Drawing.Point(18, 92)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(108, 19)
        Me.Label177.TabIndex = 740
        Me.Label177.Text = "House/Appt No:"
        '
        'lnkValidate
        '
        Me.lnkValidate.AutoSize = True
        Me.lnkValidate.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkValidate.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkValidate.Location = New System.Drawing.Point(207, 32)
        Me.lnkValidate.Name = "lnkValidate"
        Me.lnkValidate.Size = New System.Drawing.Size(59, 17)
        Me.lnkValidate.TabIndex = 732
        Me.lnkValidate.TabStop = True
        Me.lnkValidate.Text = "Validate!"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.BackColor = System.Drawing.Color.Transparent
        Me.Label178.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.Label178.ForeColor = System.Drawing.Color.White
        Me.Label178.Location = New System.Drawing.Point(18, 62)
        Me.Label178.Name = "Label178"
    End Sub

End Class
