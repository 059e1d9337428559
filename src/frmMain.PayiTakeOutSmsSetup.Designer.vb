Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart28()
        '
        'Label178
        '
        Me.Label178.Size = New System.Drawing.Size(56, 19)
        Me.Label178.TabIndex = 739
        Me.Label178.Text = "Suburb:"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.BackColor = System.Drawing.Color.Transparent
        Me.Label179.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.Label179.ForeColor = System.Drawing.Color.White
        Me.Label179.Location = New System.Drawing.Point(18, 32)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(75, 19)
        Me.Label179.TabIndex = 738
        Me.Label179.Text = "Post Code:"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.BackColor = System.Drawing.Color.Transparent
        Me.Label157.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.Label157.ForeColor = System.Drawing.Color.DimGray
        Me.Label157.Location = New System.Drawing.Point(171, 253)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(20, 19)
        Me.Label157.TabIndex = 773
        Me.Label157.Text = "%"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.White
        Me.Label158.Location = New System.Drawing.Point(27, 255)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(102, 17)
        Me.Label158.TabIndex = 772
        Me.Label158.Text = "Loyalty Discount"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.White
        Me.Label155.Location = New System.Drawing.Point(27, 14)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(63, 17)
        Me.Label155.TabIndex = 868
        Me.Label155.Text = "Company"
        '
        't_company
        '
        Me.t_company.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_company.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_company.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_company.ForeColor = System.Drawing.Color.White
        Me.t_company.Location = New System.Drawing.Point(136, 8)
        Me.t_company.Name = "t_company"
        Me.t_company.Size = New System.Drawing.Size(216, 25)
        Me.t_company.TabIndex = 860
        '
        't_salut
        '
        Me.t_salut.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_salut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_salut.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_salut.ForeColor = System.Drawing.Color.White
        Me.t_salut.Location = New System.Drawing.Point(136, 67)
        Me.t_salut.Name = "t_salut"
        Me.t_salut.Size = New System.Drawing.Size(57, 25)
        Me.t_salut.TabIndex = 861
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.BackColor = System.Drawing.Color.Transparent
        Me.Label162.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.White
        Me.Label162.Location = New System.Drawing.Point(27, 72)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(65, 17)
        Me.Label162.TabIndex = 869
        Me.Label162.Text = "Salutation"
        '
        't_loyaltyID
        '
        Me.t_loyaltyID.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_loyaltyID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_loyaltyID.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_loyaltyID.ForeColor = System.Drawing.Color.White
        Me.t_loyaltyID.Location = New System.Drawing.Point(136, 277)
        Me.t_loyaltyID.Name = "t_loyaltyID"
        Me.t_loyaltyID.Size = New System.Drawing.Size(92, 25)
        Me.t_loyaltyID.TabIndex = 868
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.White
        Me.Label161.Location = New System.Drawing.Point(27, 283)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(96, 17)
        Me.Label161.TabIndex = 758
        Me.Label161.Text = "Loyalty Card ID"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.t_isDeliveryNow)
        Me.GroupBox5.Controls.Add(Me.t_add1_1)
        Me.GroupBox5.Controls.Add(Me.Label164)
        Me.GroupBox5.Controls.Add(Me.t_city_1)
        Me.GroupBox5.Controls.Add(Me.Label167)
        Me.GroupBox5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Gray
        Me.GroupBox5.Location = New System.Drawing.Point(394, 1)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(409, 126)
        Me.GroupBox5.TabIndex = 867
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Delivery Address"
        '
        't_isDeliveryNow
        '
        Me.t_isDeliveryNow.AutoSize = True
        Me.t_isDeliveryNow.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_isDeliveryNow.ForeColor = System.Drawing.Color.White
        Me.t_isDeliveryNow.Location = New System.Drawing.Point(149, 95)
        Me.t_isDeliveryNow.Name = "t_isDeliveryNow"
        Me.t_isDeliveryNow.Size = New System.Drawing.Size(148, 21)
        Me.t_isDeliveryNow.TabIndex = 871
        Me.t_isDeliveryNow.Text = "Use now for Delivery"
        Me.t_isDeliveryNow.UseVisualStyleBackColor = True
        '
        't_add1_1
        '
        Me.t_add1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_add1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_add1_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_add1_1.ForeColor = System.Drawing.Color.White
        Me.t_add1_1.Location = New System.Drawing.Point(149, 28)
        Me.t_add1_1.Name = "t_add1_1"
        Me.t_add1_1.Size = New System.Drawing.Size(231, 25)
        Me.t_add1_1.TabIndex = 869
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.BackColor = System.Drawing.Color.Transparent
        Me.Label164.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.White
        Me.Label164.Location = New System.Drawing.Point(33, 33)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(56, 17)
        Me.Label164.TabIndex = 763
        Me.Label164.Text = "Address"
        '
        't_city_1
        '
        Me.t_city_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_city_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_city_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_city_1.ForeColor = System.Drawing.Color.White
        Me.t_city_1.Location = New System.Drawing.Point(149, 59)
        Me.t_city_1.Name = "t_city_1"
        Me.t_city_1.Size = New System.Drawing.Size(151, 25)
        Me.t_city_1.TabIndex = 870
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.Transparent
        Me.Label167.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.White
        Me.Label167.Location = New System.Drawing.Point(33, 64)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(76, 17)
        Me.Label167.TabIndex = 764
        Me.Label167.Text = "City/Suburb"
        '
        't_loyaltyDiscount
        '
        Me.t_loyaltyDiscount.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_loyaltyDiscount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_loyaltyDiscount.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_loyaltyDiscount.ForeColor = System.Drawing.Color.White
        Me.t_loyaltyDiscount.Location = New System.Drawing.Point(136, 247)
        Me.t_loyaltyDiscount.Name = "t_loyaltyDiscount"
        Me.t_loyaltyDiscount.Size = New System.Drawing.Size(33, 25)
        Me.t_loyaltyDiscount.TabIndex = 867
        Me.t_loyaltyDiscount.Text = "0"
        Me.t_loyaltyDiscount.WordWrap = False
        '
        't_nameNewCustomer
        '
        Me.t_nameNewCustomer.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_nameNewCustomer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_nameNewCustomer.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_nameNewCustomer.ForeColor = System.Drawing.Color.White
        Me.t_nameNewCustomer.Location = New System.Drawing.Point(136, 97)
        Me.t_nameNewCustomer.Name = "t_nameNewCustomer"
        Me.t_nameNewCustomer.Size = New System.Drawing.Size(216, 25)
        Me.t_nameNewCustomer.TabIndex = 862
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.DimGray
        Me.Label168.Location = New System.Drawing.Point(27, 37)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(85, 13)
        Me.Label168.TabIndex = 876
        Me.Label168.Text = "(or leave blank)"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.BackColor = System.Drawing.Color.Transparent
        Me.Label169.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.White
        Me.Label169.Location = New System.Drawing.Point(27, 102)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(43, 17)
        Me.Label169.TabIndex = 870
        Me.Label169.Text = "Name"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label170.Location = New System.Drawing.Point(68, 103)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(13, 17)
        Me.Label170.TabIndex = 875
        Me.Label170.Text = "*"
        '
        't_surname
        '
        Me.t_surname.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_surname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_surname.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_surname.ForeColor = System.Drawing.Color.White
        Me.t_surname.Location = New System.Drawing.Point(136, 127)
        Me.t_surname.Name = "t_surname"
        Me.t_surname.Size = New System.Drawing.Size(216, 25)
        Me.t_surname.TabIndex = 863
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.BackColor = System.Drawing.Color.Transparent
        Me.Label171.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.White
        Me.Label171.Location = New System.Drawing.Point(27, 222)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(49, 17)
        Me.Label171.TabIndex = 874
        Me.Label171.Text = "Mobile"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.BackColor = System.Drawing.Color.Transparent
        Me.Label172.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.White
        Me.Label172.Location = New System.Drawing.Point(27, 132)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(59, 17)
        Me.Label172.TabIndex = 871
        Me.Label172.Text = "Surname"
        '
        't_mobile
        '
        Me.t_mobile.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_mobile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_mobile.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_mobile.ForeColor = System.Drawing.Color.White
        Me.t_mobile.Location = New System.Drawing.Point(136, 217)
        Me.t_mobile.Name = "t_mobile"
        Me.t_mobile.Size = New System.Drawing.Size(216, 25)
        Me.t_mobile.TabIndex = 866
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.BackColor = System.Drawing.Color.Transparent
        Me.Label173.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.White
        Me.Label173.Location = New System.Drawing.Point(27, 192)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(44, 17)
        Me.Label173.TabIndex = 873
        Me.Label173.Text = "Phone"
        '
        't_phone
        '
        Me.t_phone.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_phone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_phone.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_phone.ForeColor = System.Drawing.Color.White
        Me.t_phone.Location = New System.Drawing.Point(136, 187)
        Me.t_phone.Name = "t_phone"
        Me.t_phone.Size = New System.Drawing.Size(216, 25)
        Me.t_phone.TabIndex = 865
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.BackColor = System.Drawing.Color.Transparent
        Me.Label174.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.White
        Me.Label174.Location = New System.Drawing.Point(27, 162)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(44, 17)
        Me.Label174.TabIndex = 872
        Me.Label174.Text = "e-mail"
        '
        't_email
        '
        Me.t_email.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_email.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_email.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_email.ForeColor = System.Drawing.Color.White
        Me.t_email.Location = New System.Drawing.Point(136, 157)
        Me.t_email.Name = "t_email"
        Me.t_email.Size = New System.Drawing.Size(216, 25)
        Me.t_email.TabIndex = 864
        '
        'btnDoAddNewCustomer
        '
        Me.btnDoAddNewCustomer.BackColor = System.Drawing.Color.Transparent
        Me.btnDoAddNewCustomer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnDoAddNewCustomer.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnDoAddNewCustomer.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnDoAddNewCustomer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnDoAddNewCustomer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDoAddNewCustomer.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btnDoAddNewCustomer.ForeColor = System.Drawing.Color.Transparent
        Me.btnDoAddNewCustomer.Location = New System.Drawing.Point(719, 516)
        Me.btnDoAddNewCustomer.Name = "btnDoAddNewCustomer"
        Me.btnDoAddNewCustomer.Size = New System.Drawing.Size(106, 108)
        Me.btnDoAddNewCustomer.TabIndex = 876
        Me.btnDoAddNewCustomer.Text = "Add Customer"
        Me.btnDoAddNewCustomer.UseVisualStyleBackColor = False
        '
        'btnCancelAddCustomer
        '
        Me.btnCancelAddCustomer.BackColor = System.Drawing.Color.Transparent
        Me.btnCancelAddCustomer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancelAddCustomer.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCancelAddCustomer.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCancelAddCustomer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCancelAddCustomer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancelAddCustomer.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelAddCustomer.ForeColor = System.Drawing.Color.White
        Me.btnCancelAddCustomer.Location = New System.Drawing.Point(4, 522)
        Me.btnCancelAddCustomer.Name = "btnCancelAddCustomer"
        Me.btnCancelAddCustomer.Size = New System.Drawing.Size(59, 102)
        Me.btnCancelAddCustomer.TabIndex = 877
        Me.btnCancelAddCustomer.Text = "&Cancel (Esc)"
        Me.btnCancelAddCustomer.UseVisualStyleBackColor = False
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox21.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.TextBox21.Location = New System.Drawing.Point(3000, 22)
        Me.TextBox21.Multiline = True
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(348, 152)
        Me.TextBox21.TabIndex = 958
        '
        'xPanel_InviteSMS
        '
        Me.xPanel_InviteSMS.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_InviteSMS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_InviteSMS.Controls.Add(Me.inner_InviteSMS)
        Me.xPanel_InviteSMS.Controls.Add(Me.TextBox22)
        Me.xPanel_InviteSMS.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.xPanel_InviteSMS.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_InviteSMS.Name = "xPanel_InviteSMS"
        Me.xPanel_InviteSMS.Size = New System.Drawing.Size(858, 630)
        Me.xPanel_InviteSMS.TabIndex = 919
        '
        'inner_InviteSMS
        '
        Me.inner_InviteSMS.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_InviteSMS.Controls.Add(Me.lblInviteError)
        Me.inner_InviteSMS.Controls.Add(Me.btn_Invite_Clear)
        Me.inner_InviteSMS.Controls.Add(Me.lblInviteNumber)
        Me.inner_InviteSMS.Controls.Add(Me.Label139)
        Me.inner_InviteSMS.Controls.Add(Me.btn_Invite_7)
        Me.inner_InviteSMS.Controls.Add(Me.btn_Invite_8)
        Me.inner_InviteSMS.Controls.Add(Me.btn_Invite_9)
        Me.inner_InviteSMS.Controls.Add(Me.btn_Invite_4)
        Me.inner_InviteSMS.Controls.Add(Me.btn_Invite_5)
        Me.inner_InviteSMS.Controls.Add(Me.btn_Invite_6)
        Me.inner_InviteSMS.Controls.Add(Me.btn_Invite_1)
        Me.inner_InviteSMS.Controls.Add(Me.btn_Invite_2)
        Me.inner_InviteSMS.Controls.Add(Me.btn_Invite_3)
        Me.inner_InviteSMS.Controls.Add(Me.btn_Invite_0)
        Me.inner_InviteSMS.Controls.Add(Me.btnSendInviteSMS)
        Me.inner_InviteSMS.Controls.Add(Me.btnCancelInviteSMS)
        Me.inner_InviteSMS.Location = New System.Drawing.Point(14, 0)
        Me.inner_InviteSMS.Name = "inner_InviteSMS"
        Me.inner_InviteSMS.Size = New System.Drawing.Size(830, 630)
        Me.inner_InviteSMS.TabIndex = 967
        '
        'lblInviteError
        '
        Me.lblInviteError.AutoSize = True
        Me.lblInviteError.BackColor = System.Drawing.Color.Transparent
        Me.lblInviteError.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.lblInviteError.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lblInviteError.Location = New System.Drawing.Point(19, 574)
        Me.lblInviteError.Name = "lblInviteError"
        Me.lblInviteError.Size = New System.Drawing.Size(0, 25)
        Me.lblInviteError.TabIndex = 875
        '
        'btn_Invite_Clear
        '
        Me.btn_Invite_Clear.BackColor = System.Drawing.Color.Gray
        Me.btn_Invite_Clear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Invite_Clear.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.btn_Invite_Clear.ForeColor = System.Drawing.Color.White
        Me.btn_Invite_Clear.Location = New System.Drawing.Point(270, 342)
        Me.btn_Invite_Clear.Name = "btn_Invite_Clear"
        Me.btn_Invite_Clear.Size = New System.Drawing.Size(96, 53)
        Me.btn_Invite_Clear.TabIndex = 874
        Me.btn_Invite_Clear.Text = "Clear"
        Me.btn_Invite_Clear.UseVisualStyleBackColor = False
        '
        'lblInviteNumber
        '
        Me.lblInviteNumber.AutoSize = True
        Me.lblInviteNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblInviteNumber.Font = New System.Drawing.Font("Segoe UI", 24.25!)
        Me.lblInviteNumber.ForeColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblInviteNumber.Location = New System.Drawing.Point(262, 123)
        Me.lblInviteNumber.Name = "lblInviteNumber"
        Me.lblInviteNumber.Size = New System.Drawing.Size(92, 45)
        Me.lblInviteNumber.TabIndex = 873
        Me.lblInviteNumber.Text = "0424"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.BackColor = System.Drawing.Color.Transparent
        Me.Label139.Font = New System.Drawing.Font("Segoe UI", 16.25!)
        Me.Label139.ForeColor = System.Drawing.Color.White
        Me.Label139.Location = New System.Drawing.Point(169, 65)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(387, 30)
        Me.Label139.TabIndex = 872
        Me.Label139.Text = "Please enter customer mobile number:"
        '
        'btn_Invite_7
        '
        Me.btn_Invite_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Invite_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Invite_7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Invite_7.ForeColor = System.Drawing.Color.White
        Me.btn_Invite_7.Location = New System.Drawing.Point(270, 186)
        Me.btn_Invite_7.Name = "btn_Invite_7"
        Me.btn_Invite_7.Size = New System.Drawing.Size(96, 53)
        Me.btn_Invite_7.TabIndex = 861
        Me.btn_Invite_7.Text = "7"
        Me.btn_Invite_7.UseVisualStyleBackColor = False
        '
        'btn_Invite_8
        '
        Me.btn_Invite_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Invite_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Invite_8.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Invite_8.ForeColor = System.Drawing.Color.White
        Me.btn_Invite_8.Location = New System.Drawing.Point(365, 186)
        Me.btn_Invite_8.Name = "btn_Invite_8"
        Me.btn_Invite_8.Size = New System.Drawing.Size(96, 53)
        Me.btn_Invite_8.TabIndex = 862
        Me.btn_Invite_8.Text = "8"
        Me.btn_Invite_8.UseVisualStyleBackColor = False
        '
        'btn_Invite_9
        '
        Me.btn_Invite_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Invite_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Invite_9.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Invite_9.ForeColor = System.Drawing.Color.White
        Me.btn_Invite_9.Location = New System.Drawing.Point(460, 186)
        Me.btn_Invite_9.Name = "btn_Invite_9"
        Me.btn_Invite_9.Size = New System.Drawing.Size(96, 53)
        Me.btn_Invite_9.TabIndex = 863
        Me.btn_Invite_9.Text = "9"
        Me.btn_Invite_9.UseVisualStyleBackColor = False
        '
        'btn_Invite_4
        '
        Me.btn_Invite_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Invite_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Invite_4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Invite_4.ForeColor = System.Drawing.Color.White
        Me.btn_Invite_4.Location = New System.Drawing.Point(270, 238)
        Me.btn_Invite_4.Name = "btn_Invite_4"
        Me.btn_Invite_4.Size = New System.Drawing.Size(96, 53)
        Me.btn_Invite_4.TabIndex = 864
        Me.btn_Invite_4.Text = "4"
        Me.btn_Invite_4.UseVisualStyleBackColor = False
        '
        'btn_Invite_5
        '
        Me.btn_Invite_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Invite_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Invite_5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Invite_5.ForeColor = System.Drawing.Color.White
        Me.btn_Invite_5.Location = New System.Drawing.Point(365, 238)
        Me.btn_Invite_5.Name = "btn_Invite_5"
        Me.btn_Invite_5.Size = New System.Drawing.Size(96, 53)
        Me.btn_Invite_5.TabIndex = 865
        Me.btn_Invite_5.Text = "5"
        Me.btn_Invite_5.UseVisualStyleBackColor = False
        '
        'btn_Invite_6
        '
        Me.btn_Invite_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Invite_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Invite_6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Invite_6.ForeColor = System.Drawing.Color.White
        Me.btn_Invite_6.Location = New System.Drawing.Point(460, 238)
        Me.btn_Invite_6.Name = "btn_Invite_6"
        Me.btn_Invite_6.Size = New System.Drawing.Size(96, 53)
        Me.btn_Invite_6.TabIndex = 866
        Me.btn_Invite_6.Text = "6"
        Me.btn_Invite_6.UseVisualStyleBackColor = False
        '
        'btn_Invite_1
        '
        Me.btn_Invite_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Invite_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Invite_1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Invite_1.ForeColor = System.Drawing.Color.White
        Me.btn_Invite_1.Location = New System.Drawing.Point(270, 290)
        Me.btn_Invite_1.Name = "btn_Invite_1"
        Me.btn_Invite_1.Size = New System.Drawing.Size(96, 53)
        Me.btn_Invite_1.TabIndex = 867
        Me.btn_Invite_1.Text = "1"
        Me.btn_Invite_1.UseVisualStyleBackColor = False
        '
        'btn_Invite_2
        '
        Me.btn_Invite_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Invite_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Invite_2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Invite_2.ForeColor = System.Drawing.Color.White
        Me.btn_Invite_2.Location = New System.Drawing.Point(365, 290)
        Me.btn_Invite_2.Name = "btn_Invite_2"
        Me.btn_Invite_2.Size = New System.Drawing.Size(96, 53)
        Me.btn_Invite_2.TabIndex = 868
        Me.btn_Invite_2.Text = "2"
        Me.btn_Invite_2.UseVisualStyleBackColor = False
        '
        'btn_Invite_3
        '
        Me.btn_Invite_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Invite_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Invite_3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Invite_3.ForeColor = System.Drawing.Color.White
        Me.btn_Invite_3.Location = New System.Drawing.Point(460, 290)
        Me.btn_Invite_3.Name = "btn_Invite_3"
        Me.btn_Invite_3.Size = New System.Drawing.Size(96, 53)
        Me.btn_Invite_3.TabIndex = 869
        Me.btn_Invite_3.Text = "3"
        Me.btn_Invite_3.UseVisualStyleBackColor = False
        '
        'btn_Invite_0
        '
        Me.btn_Invite_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Invite_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Invite_0.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Invite_0.ForeColor = System.Drawing.Color.White
        Me.btn_Invite_0.Location = New System.Drawing.Point(365, 342)
        Me.btn_Invite_0.Name = "btn_Invite_0"
        Me.btn_Invite_0.Size = New System.Drawing.Size(191, 53)
        Me.btn_Invite_0.TabIndex = 870
        Me.btn_Invite_0.Text = "0"
        Me.btn_Invite_0.UseVisualStyleBackColor = False
        '
        'btnSendInviteSMS
        '
        Me.btnSendInviteSMS.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnSendInviteSMS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSendInviteSMS.FlatAppearance.BorderSize = 0
        Me.btnSendInviteSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendInviteSMS.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.btnSendInviteSMS.ForeColor = System.Drawing.Color.Transparent
        Me.btnSendInviteSMS.Location = New System.Drawing.Point(270, 401)
        Me.btnSendInviteSMS.Name = "btnSendInviteSMS"
        Me.btnSendInviteSMS.Size = New System.Drawing.Size(286, 59)
        Me.btnSendInviteSMS.TabIndex = 859
        Me.btnSendInviteSMS.Text = "Send Invite SMS"
        Me.btnSendInviteSMS.UseVisualStyleBackColor = False
        '
        'btnCancelInviteSMS
        '
        Me.btnCancelInviteSMS.BackColor = System.Drawing.Color.White
        Me.btnCancelInviteSMS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancelInviteSMS.FlatAppearance.BorderSize = 0
        Me.btnCancelInviteSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancelInviteSMS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelInviteSMS.ForeColor = System.Drawing.Color.Black
        Me.btnCancelInviteSMS.Location = New System.Drawing.Point(700, 548)
        Me.btnCancelInviteSMS.Name = "btnCancelInviteSMS"
        Me.btnCancelInviteSMS.Size = New System.Drawing.Size(129, 80)
        Me.btnCancelInviteSMS.TabIndex = 860
        Me.btnCancelInviteSMS.Text = "Cancel (Esc)"
        Me.btnCancelInviteSMS.UseVisualStyleBackColor = False
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox22.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.TextBox22.Location = New System.Drawing.Point(3000, 22)
        Me.TextBox22.Multiline = True
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(348, 152)
        Me.TextBox22.TabIndex = 958
        '
        'xPanel_SMSPro
        '
        Me.xPanel_SMSPro.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_SMSPro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_SMSPro.Controls.Add(Me.inner_SMSPro)
        Me.xPanel_SMSPro.Controls.Add(Me.TextBox23)
        Me.xPanel_SMSPro.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.xPanel_SMSPro.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_SMSPro.Name = "xPanel_SMSPro"
        Me.xPanel_SMSPro.Size = New System.Drawing.Size(858, 630)
        Me.xPanel_SMSPro.TabIndex = 920
        '
        'inner_SMSPro
        '
        Me.inner_SMSPro.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_SMSPro.Controls.Add(Me.Panel21)
        Me.inner_SMSPro.Location = New System.Drawing.Point(14, 0)
        Me.inner_SMSPro.Name = "inner_SMSPro"
        Me.inner_SMSPro.Size = New System.Drawing.Size(830, 630)
        Me.inner_SMSPro.TabIndex = 967
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.btnCancelSMSPro)
        Me.Panel21.Location = New System.Drawing.Point(0, 0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(818, 627)
        Me.Panel21.TabIndex = 861
        '
        'btnCancelSMSPro
        '
        Me.btnCancelSMSPro.BackColor = System.Drawing.Color.White
        Me.btnCancelSMSPro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancelSMSPro.FlatAppearance.BorderSize = 0
        Me.btnCancelSMSPro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancelSMSPro.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelSMSPro.ForeColor = System.Drawing.Color.Black
        Me.btnCancelSMSPro.Location = New System.Drawing.Point(632, 287)
        Me.btnCancelSMSPro.Name = "btnCancelSMSPro"
        Me.btnCancelSMSPro.Size = New System.Drawing.Size(150, 172)
        Me.btnCancelSMSPro.TabIndex = 860
        Me.btnCancelSMSPro.Text = "X"
        Me.btnCancelSMSPro.UseVisualStyleBackColor = False
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox23.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.TextBox23.Location = New System.Drawing.Point(3000, 22)
        Me.TextBox23.Multiline = True
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(348, 152)
        Me.TextBox23.TabIndex = 958
        '
        'xPanel_Separators
        '
        Me.xPanel_Separators.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_Separators.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_Separators.Controls.Add(Me.inner_Separators)
        Me.xPanel_Separators.Controls.Add(Me.TextBox24)
        Me.xPanel_Separators.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.xPanel_Separators.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_Separators.Name = "xPanel_Separators"
        Me.xPanel_Separators.Size = New System.Drawing.Size(858, 630)
        Me.xPanel_Separators.TabIndex = 921
        '
        'inner_Separators
        '
        Me.inner_Separators.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_Separators.Controls.Add(Me.btn_Sep_5)
        Me.inner_Separators.Controls.Add(Me.btn_Sep_4)
        Me.inner_Separators.Controls.Add(Me.btn_Sep_3)
        Me.inner_Separators.Controls.Add(Me.btn_Sep_2)
        Me.inner_Separators.Controls.Add(Me.Label156)
        Me.inner_Separators.Controls.Add(Me.btnExit_Separators)
        Me.inner_Separators.Controls.Add(Me.btn_Sep_6)
        Me.inner_Separators.Controls.Add(Me.btn_Sep_1)
        Me.inner_Separators.Location = New System.Drawing.Point(14, 0)
        Me.inner_Separators.Name = "inner_Separators"
        Me.inner_Separators.Size = New System.Drawing.Size(830, 630)
        Me.inner_Separators.TabIndex = 967
        '
        'btn_Sep_5
        '
        Me.btn_Sep_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_Sep_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_Sep_5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_Sep_5.FlatAppearance.BorderSize = 0
        Me.btn_Sep_5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Sep_5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Sep_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Sep_5.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_Sep_5.ForeColor = System.Drawing.Color.White
        Me.btn_Sep_5.Location = New System.Drawing.Point(215, 419)
        Me.btn_Sep_5.Name = "btn_Sep_5"
        Me.btn_Sep_5.Size = New System.Drawing.Size(428, 85)
        Me.btn_Sep_5.TabIndex = 863
        Me.btn_Sep_5.Text = "****** DESSERTS ******"
        Me.btn_Sep_5.UseVisualStyleBackColor = False
        '
        'btn_Sep_4
        '
        Me.btn_Sep_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_Sep_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_Sep_4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_Sep_4.FlatAppearance.BorderSize = 0
        Me.btn_Sep_4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Sep_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Sep_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Sep_4.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_Sep_4.ForeColor = System.Drawing.Color.White
        Me.btn_Sep_4.Location = New System.Drawing.Point(215, 328)
        Me.btn_Sep_4.Name = "btn_Sep_4"
        Me.btn_Sep_4.Size = New System.Drawing.Size(428, 85)
        Me.btn_Sep_4.TabIndex = 862
        Me.btn_Sep_4.Text = "****** SIDES ******"
        Me.btn_Sep_4.UseVisualStyleBackColor = False
        '
        'btn_Sep_3
        '
        Me.btn_Sep_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_Sep_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_Sep_3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_Sep_3.FlatAppearance.BorderSize = 0
        Me.btn_Sep_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Sep_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Sep_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Sep_3.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_Sep_3.ForeColor = System.Drawing.Color.White
        Me.btn_Sep_3.Location = New System.Drawing.Point(215, 237)
        Me.btn_Sep_3.Name = "btn_Sep_3"
        Me.btn_Sep_3.Size = New System.Drawing.Size(428, 85)
        Me.btn_Sep_3.TabIndex = 861
        Me.btn_Sep_3.Text = "****** MAINS ******"
        Me.btn_Sep_3.UseVisualStyleBackColor = False
        '
        'btn_Sep_2
        '
        Me.btn_Sep_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_Sep_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_Sep_2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_Sep_2.FlatAppearance.BorderSize = 0
        Me.btn_Sep_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Sep_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Sep_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Sep_2.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_Sep_2.ForeColor = System.Drawing.Color.White
        Me.btn_Sep_2.Location = New System.Drawing.Point(215, 146)
        Me.btn_Sep_2.Name = "btn_Sep_2"
        Me.btn_Sep_2.Size = New System.Drawing.Size(428, 85)
        Me.btn_Sep_2.TabIndex = 860
        Me.btn_Sep_2.Text = "****** ENTREE ******"
        Me.btn_Sep_2.UseVisualStyleBackColor = False
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.Label156.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label156.Location = New System.Drawing.Point(35, 10)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(164, 20)
        Me.Label156.TabIndex = 859
        Me.Label156.Text = "Please select an option:"
        '
        'btnExit_Separators
        '
        Me.btnExit_Separators.BackColor = System.Drawing.Color.White
        Me.btnExit_Separators.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnExit_Separators.FlatAppearance.BorderSize = 0
        Me.btnExit_Separators.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit_Separators.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit_Separators.ForeColor = System.Drawing.Color.Black
        Me.btnExit_Separators.Location = New System.Drawing.Point(700, 548)
        Me.btnExit_Separators.Name = "btnExit_Separators"
        Me.btnExit_Separators.Size = New System.Drawing.Size(129, 80)
        Me.btnExit_Separators.TabIndex = 858
        Me.btnExit_Separators.Text = "&Cancel (Esc)"
        Me.btnExit_Separators.UseVisualStyleBackColor = False
        '
        'btn_Sep_6
        '
        Me.btn_Sep_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Sep_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_Sep_6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_Sep_6.FlatAppearance.BorderSize = 2
        Me.btn_Sep_6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Sep_6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Sep_6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Sep_6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Sep_6.ForeColor = System.Drawing.Color.Transparent
        Me.btn_Sep_6.Location = New System.Drawing.Point(215, 527)
        Me.btn_Sep_6.Name = "btn_Sep_6"
        Me.btn_Sep_6.Size = New System.Drawing.Size(428, 85)
        Me.btn_Sep_6.TabIndex = 814
        Me.btn_Sep_6.Text = "*********************"
        Me.btn_Sep_6.UseVisualStyleBackColor = False
        '
        'btn_Sep_1
        '
        Me.btn_Sep_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_Sep_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_Sep_1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_Sep_1.FlatAppearance.BorderSize = 0
        Me.btn_Sep_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Sep_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Sep_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Sep_1.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_Sep_1.ForeColor = System.Drawing.Color.White
        Me.btn_Sep_1.Location = New System.Drawing.Point(215, 42)
        Me.btn_Sep_1.Name = "btn_Sep_1"
        Me.btn_Sep_1.Size = New System.Drawing.Size(428, 85)
        Me.btn_Sep_1.TabIndex = 809
        Me.btn_Sep_1.Text = "****** HOLD KT ******"
        Me.btn_Sep_1.UseVisualStyleBackColor = False
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox24.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.TextBox24.Location = New System.Drawing.Point(3000, 22)
        Me.TextBox24.Multiline = True
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(348, 152)
        Me.TextBox24.TabIndex = 958
        '
        'xPanel_PayiTakeOut
        '
        Me.xPanel_PayiTakeOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_PayiTakeOut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_PayiTakeOut.Controls.Add(Me.inner_PayiTakeOut)
        Me.xPanel_PayiTakeOut.Controls.Add(Me.TextBox26)
        Me.xPanel_PayiTakeOut.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.xPanel_PayiTakeOut.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_PayiTakeOut.Name = "xPanel_PayiTakeOut"
        Me.xPanel_PayiTakeOut.Size = New System.Drawing.Size(858, 630)
        Me.xPanel_PayiTakeOut.TabIndex = 922
        '
        'inner_PayiTakeOut
        '
        Me.inner_PayiTakeOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_PayiTakeOut.Controls.Add(Me.Label166)
        Me.inner_PayiTakeOut.Controls.Add(Me.btnPrint)
        Me.inner_PayiTakeOut.Controls.Add(Me.btn5Cents_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.btn10Cents_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.btn20Cents_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.btn50Cents_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.btn1Dollar_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.btn2Dollars_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.btnCancelPayTakeaway_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.btn_7_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.lblTotal_2_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.Label160)
        Me.inner_PayiTakeOut.Controls.Add(Me.btnClearLast_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.txtAmountEntered_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.TextBox25)
        Me.inner_PayiTakeOut.Controls.Add(Me.btn50Dollars_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.Label163)
        Me.inner_PayiTakeOut.Controls.Add(Me.btn20Dollars_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.txtTotal_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.btn10Dollars_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.Label165)
        Me.inner_PayiTakeOut.Controls.Add(Me.btn5Dollars_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.btnCash_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.lblAlreadyPaid_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.btn_Dot_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.btn_0_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.btn_3_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.btn_8_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.btn_2_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.btn_9_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.btn_1_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.btn_4_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.btn_6_i)
        Me.inner_PayiTakeOut.Controls.Add(Me.btn_5_i)
        Me.inner_PayiTakeOut.Location = New System.Drawing.Point(14, 0)
        Me.inner_PayiTakeOut.Name = "inner_PayiTakeOut"
        Me.inner_PayiTakeOut.Size = New System.Drawing.Size(830, 630)
        Me.inner_PayiTakeOut.TabIndex = 967
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.Label166.ForeColor = System.Drawing.Color.DarkGray
        Me.Label166.Location = New System.Drawing.Point(172, 583)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(96, 21)
        Me.Label166.TabIndex = 881
        Me.Label166.Text = "Print Invoice"
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnPrint.BackgroundImage = My.Resources.Resources.receipt
        Me.btnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPrint.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnPrint.FlatAppearance.BorderSize = 0
        Me.btnPrint.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.ForeColor = System.Drawing.Color.White
        Me.btnPrint.Location = New System.Drawing.Point(181, 505)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(77, 75)
        Me.btnPrint.TabIndex = 880
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btn5Cents_i
        '
        Me.btn5Cents_i.BackgroundImage = My.Resources.Resources._5_cents
        Me.btn5Cents_i.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn5Cents_i.Location = New System.Drawing.Point(449, 283)
        Me.btn5Cents_i.Name = "btn5Cents_i"
        Me.btn5Cents_i.Size = New System.Drawing.Size(58, 58)
        Me.btn5Cents_i.TabIndex = 879
        Me.btn5Cents_i.TabStop = False
        '
        'btn10Cents_i
        '
        Me.btn10Cents_i.BackgroundImage = My.Resources.Resources._10_cents
        Me.btn10Cents_i.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn10Cents_i.Location = New System.Drawing.Point(449, 227)
        Me.btn10Cents_i.Name = "btn10Cents_i"
        Me.btn10Cents_i.Size = New System.Drawing.Size(58, 58)
        Me.btn10Cents_i.TabIndex = 878
        Me.btn10Cents_i.TabStop = False
        '
    End Sub

End Class
