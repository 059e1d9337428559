Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'lblWrongPass_Login_New
        '
        Me.lblWrongPass_Login_New.AutoSize = True
        Me.lblWrongPass_Login_New.BackColor = System.Drawing.Color.Transparent
        Me.lblWrongPass_Login_New.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.lblWrongPass_Login_New.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblWrongPass_Login_New.Location = New System.Drawing.Point(77, 490)
        Me.lblWrongPass_Login_New.Name = "lblWrongPass_Login_New"
        Me.lblWrongPass_Login_New.Size = New System.Drawing.Size(145, 21)
        Me.lblWrongPass_Login_New.TabIndex = 755
        Me.lblWrongPass_Login_New.Text = "Incorrect Password."
        Me.lblWrongPass_Login_New.Visible = False
        '
        'btnClear_Login_New
        '
        Me.btnClear_Login_New.BackColor = System.Drawing.Color.White
        Me.btnClear_Login_New.BackgroundImage = My.Resources.Resources.delete
        Me.btnClear_Login_New.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnClear_Login_New.FlatAppearance.BorderSize = 0
        Me.btnClear_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClear_Login_New.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.btnClear_Login_New.ForeColor = System.Drawing.Color.DarkGray
        Me.btnClear_Login_New.Location = New System.Drawing.Point(80, 338)
        Me.btnClear_Login_New.Name = "btnClear_Login_New"
        Me.btnClear_Login_New.Size = New System.Drawing.Size(125, 83)
        Me.btnClear_Login_New.TabIndex = 754
        Me.btnClear_Login_New.Text = "Clear"
        Me.btnClear_Login_New.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnClear_Login_New.UseVisualStyleBackColor = False
        '
        'btn_7_Login_New
        '
        Me.btn_7_Login_New.BackColor = System.Drawing.Color.White
        Me.btn_7_Login_New.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_7_Login_New.FlatAppearance.BorderSize = 0
        Me.btn_7_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_7_Login_New.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_7_Login_New.ForeColor = System.Drawing.Color.Black
        Me.btn_7_Login_New.Location = New System.Drawing.Point(80, 86)
        Me.btn_7_Login_New.Name = "btn_7_Login_New"
        Me.btn_7_Login_New.Size = New System.Drawing.Size(125, 83)
        Me.btn_7_Login_New.TabIndex = 741
        Me.btn_7_Login_New.Text = "7"
        Me.btn_7_Login_New.UseVisualStyleBackColor = False
        '
        'btnLogin_Login_New
        '
        Me.btnLogin_Login_New.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnLogin_Login_New.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnLogin_Login_New.FlatAppearance.BorderSize = 0
        Me.btnLogin_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLogin_Login_New.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLogin_Login_New.ForeColor = System.Drawing.Color.White
        Me.btnLogin_Login_New.Location = New System.Drawing.Point(79, 422)
        Me.btnLogin_Login_New.Name = "btnLogin_Login_New"
        Me.btnLogin_Login_New.Size = New System.Drawing.Size(378, 67)
        Me.btnLogin_Login_New.TabIndex = 753
        Me.btnLogin_Login_New.Text = "LOGIN"
        Me.btnLogin_Login_New.UseVisualStyleBackColor = False
        '
        'btn_8_Login_New
        '
        Me.btn_8_Login_New.BackColor = System.Drawing.Color.White
        Me.btn_8_Login_New.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_8_Login_New.FlatAppearance.BorderSize = 0
        Me.btn_8_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_8_Login_New.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_8_Login_New.ForeColor = System.Drawing.Color.Black
        Me.btn_8_Login_New.Location = New System.Drawing.Point(206, 86)
        Me.btn_8_Login_New.Name = "btn_8_Login_New"
        Me.btn_8_Login_New.Size = New System.Drawing.Size(125, 83)
        Me.btn_8_Login_New.TabIndex = 742
        Me.btn_8_Login_New.Text = "8"
        Me.btn_8_Login_New.UseVisualStyleBackColor = False
        '
        'btn_9_Login_New
        '
        Me.btn_9_Login_New.BackColor = System.Drawing.Color.White
        Me.btn_9_Login_New.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_9_Login_New.FlatAppearance.BorderSize = 0
        Me.btn_9_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_9_Login_New.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_9_Login_New.ForeColor = System.Drawing.Color.Black
        Me.btn_9_Login_New.Location = New System.Drawing.Point(332, 86)
        Me.btn_9_Login_New.Name = "btn_9_Login_New"
        Me.btn_9_Login_New.Size = New System.Drawing.Size(125, 83)
        Me.btn_9_Login_New.TabIndex = 743
        Me.btn_9_Login_New.Text = "9"
        Me.btn_9_Login_New.UseVisualStyleBackColor = False
        '
        'btn_0_Login_New
        '
        Me.btn_0_Login_New.BackColor = System.Drawing.Color.White
        Me.btn_0_Login_New.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_0_Login_New.FlatAppearance.BorderSize = 0
        Me.btn_0_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_0_Login_New.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_0_Login_New.ForeColor = System.Drawing.Color.Black
        Me.btn_0_Login_New.Location = New System.Drawing.Point(206, 338)
        Me.btn_0_Login_New.Name = "btn_0_Login_New"
        Me.btn_0_Login_New.Size = New System.Drawing.Size(251, 83)
        Me.btn_0_Login_New.TabIndex = 750
        Me.btn_0_Login_New.Text = "0"
        Me.btn_0_Login_New.UseVisualStyleBackColor = False
        '
        'btn_4_Login_New
        '
        Me.btn_4_Login_New.BackColor = System.Drawing.Color.White
        Me.btn_4_Login_New.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_4_Login_New.FlatAppearance.BorderSize = 0
        Me.btn_4_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_4_Login_New.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_4_Login_New.ForeColor = System.Drawing.Color.Black
        Me.btn_4_Login_New.Location = New System.Drawing.Point(80, 170)
        Me.btn_4_Login_New.Name = "btn_4_Login_New"
        Me.btn_4_Login_New.Size = New System.Drawing.Size(125, 83)
        Me.btn_4_Login_New.TabIndex = 744
        Me.btn_4_Login_New.Text = "4"
        Me.btn_4_Login_New.UseVisualStyleBackColor = False
        '
        'btn_3_Login_New
        '
        Me.btn_3_Login_New.BackColor = System.Drawing.Color.White
        Me.btn_3_Login_New.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_3_Login_New.FlatAppearance.BorderSize = 0
        Me.btn_3_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_3_Login_New.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_3_Login_New.ForeColor = System.Drawing.Color.Black
        Me.btn_3_Login_New.Location = New System.Drawing.Point(332, 254)
        Me.btn_3_Login_New.Name = "btn_3_Login_New"
        Me.btn_3_Login_New.Size = New System.Drawing.Size(125, 83)
        Me.btn_3_Login_New.TabIndex = 749
        Me.btn_3_Login_New.Text = "3"
        Me.btn_3_Login_New.UseVisualStyleBackColor = False
        '
        'btn_5_Login_New
        '
        Me.btn_5_Login_New.BackColor = System.Drawing.Color.White
        Me.btn_5_Login_New.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_5_Login_New.FlatAppearance.BorderSize = 0
        Me.btn_5_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_5_Login_New.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_5_Login_New.ForeColor = System.Drawing.Color.Black
        Me.btn_5_Login_New.Location = New System.Drawing.Point(206, 170)
        Me.btn_5_Login_New.Name = "btn_5_Login_New"
        Me.btn_5_Login_New.Size = New System.Drawing.Size(125, 83)
        Me.btn_5_Login_New.TabIndex = 745
        Me.btn_5_Login_New.Text = "5"
        Me.btn_5_Login_New.UseVisualStyleBackColor = False
        '
        'btn_2_Login_New
        '
        Me.btn_2_Login_New.BackColor = System.Drawing.Color.White
        Me.btn_2_Login_New.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_2_Login_New.FlatAppearance.BorderSize = 0
        Me.btn_2_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_2_Login_New.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_2_Login_New.ForeColor = System.Drawing.Color.Black
        Me.btn_2_Login_New.Location = New System.Drawing.Point(206, 254)
        Me.btn_2_Login_New.Name = "btn_2_Login_New"
        Me.btn_2_Login_New.Size = New System.Drawing.Size(125, 83)
        Me.btn_2_Login_New.TabIndex = 748
        Me.btn_2_Login_New.Text = "2"
        Me.btn_2_Login_New.UseVisualStyleBackColor = False
        '
        'btn_6_Login_New
        '
        Me.btn_6_Login_New.BackColor = System.Drawing.Color.White
        Me.btn_6_Login_New.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_6_Login_New.FlatAppearance.BorderSize = 0
        Me.btn_6_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_6_Login_New.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_6_Login_New.ForeColor = System.Drawing.Color.Black
        Me.btn_6_Login_New.Location = New System.Drawing.Point(332, 170)
        Me.btn_6_Login_New.Name = "btn_6_Login_New"
        Me.btn_6_Login_New.Size = New System.Drawing.Size(125, 83)
        Me.btn_6_Login_New.TabIndex = 746
        Me.btn_6_Login_New.Text = "6"
        Me.btn_6_Login_New.UseVisualStyleBackColor = False
        '
        'btn_1_Login_New
        '
        Me.btn_1_Login_New.BackColor = System.Drawing.Color.White
        Me.btn_1_Login_New.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_1_Login_New.FlatAppearance.BorderSize = 0
        Me.btn_1_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_1_Login_New.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_1_Login_New.ForeColor = System.Drawing.Color.Black
        Me.btn_1_Login_New.Location = New System.Drawing.Point(80, 254)
        Me.btn_1_Login_New.Name = "btn_1_Login_New"
        Me.btn_1_Login_New.Size = New System.Drawing.Size(125, 83)
        Me.btn_1_Login_New.TabIndex = 747
        Me.btn_1_Login_New.Text = "1"
        Me.btn_1_Login_New.UseVisualStyleBackColor = False
        '
        'xPanel_Append
        '
        Me.xPanel_Append.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_Append.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_Append.Controls.Add(Me.inner_Append)
        Me.xPanel_Append.Controls.Add(Me.TextBox1)
        Me.xPanel_Append.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.xPanel_Append.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_Append.Name = "xPanel_Append"
        Me.xPanel_Append.Size = New System.Drawing.Size(858, 630)
        Me.xPanel_Append.TabIndex = 897
        '
        'inner_Append
        '
        Me.inner_Append.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_Append.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.inner_Append.Controls.Add(Me.btnSideAppend)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_1)
        Me.inner_Append.Controls.Add(Me.btnOnlyAppend)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_61)
        Me.inner_Append.Controls.Add(Me.btnAllergyAppend)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_19)
        Me.inner_Append.Controls.Add(Me.btnExtraAppend)
        Me.inner_Append.Controls.Add(Me.btnTakeOutAppend)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_54)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_18)
        Me.inner_Append.Controls.Add(Me.btnCancelAppend)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_20)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_60)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_17)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_55)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_21)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_59)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_16)
        Me.inner_Append.Controls.Add(Me.btn2Append)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_22)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_56)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_15)
        Me.inner_Append.Controls.Add(Me.btn1Append)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_23)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_58)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_14)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_57)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_24)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_53)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_13)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_52)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_25)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_43)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_12)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_36)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_26)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_45)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_11)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_51)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_27)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_42)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_10)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_37)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_28)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_46)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_9)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_50)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_29)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_41)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_8)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_38)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_30)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_47)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_7)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_49)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_31)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_40)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_6)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_39)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_32)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_48)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_5)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_35)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_33)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_44)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_4)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_34)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_2)
        Me.inner_Append.Controls.Add(Me.btn_append_pro_3)
        Me.inner_Append.Location = New System.Drawing.Point(14, 0)
        Me.inner_Append.Name = "inner_Append"
        Me.inner_Append.Size = New System.Drawing.Size(830, 630)
        Me.inner_Append.TabIndex = 963
        '
        'btnSideAppend
        '
        Me.btnSideAppend.BackColor = System.Drawing.Color.LightGray
        Me.btnSideAppend.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSideAppend.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnSideAppend.FlatAppearance.BorderSize = 0
        Me.btnSideAppend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSideAppend.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSideAppend.ForeColor = System.Drawing.Color.Black
        Me.btnSideAppend.Location = New System.Drawing.Point(517, 489)
        Me.btnSideAppend.Name = "btnSideAppend"
        Me.btnSideAppend.Size = New System.Drawing.Size(55, 139)
        Me.btnSideAppend.TabIndex = 967
        Me.btnSideAppend.Text = "ON SIDE"
        Me.btnSideAppend.UseVisualStyleBackColor = False
        '
        'btn_append_pro_1
        '
        Me.btn_append_pro_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_1.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_1.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_1.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_1.Location = New System.Drawing.Point(0, 0)
        Me.btn_append_pro_1.Name = "btn_append_pro_1"
        Me.btn_append_pro_1.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_1.TabIndex = 802
        Me.btn_append_pro_1.Text = "Main"
        Me.btn_append_pro_1.UseVisualStyleBackColor = False
        Me.btn_append_pro_1.Visible = False
        '
        'btnOnlyAppend
        '
        Me.btnOnlyAppend.BackColor = System.Drawing.Color.Gray
        Me.btnOnlyAppend.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnOnlyAppend.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnOnlyAppend.FlatAppearance.BorderSize = 0
        Me.btnOnlyAppend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOnlyAppend.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOnlyAppend.ForeColor = System.Drawing.Color.White
        Me.btnOnlyAppend.Location = New System.Drawing.Point(461, 489)
        Me.btnOnlyAppend.Name = "btnOnlyAppend"
        Me.btnOnlyAppend.Size = New System.Drawing.Size(55, 139)
        Me.btnOnlyAppend.TabIndex = 966
        Me.btnOnlyAppend.Text = "ONLY"
        Me.btnOnlyAppend.UseVisualStyleBackColor = False
        '
        'btn_append_pro_61
        '
        Me.btn_append_pro_61.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_61.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_61.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_61.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_61.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_61.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_61.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_61.Location = New System.Drawing.Point(750, 488)
        Me.btn_append_pro_61.Name = "btn_append_pro_61"
        Me.btn_append_pro_61.Size = New System.Drawing.Size(80, 60)
        Me.btn_append_pro_61.TabIndex = 880
        Me.btn_append_pro_61.Text = "Main"
        Me.btn_append_pro_61.UseVisualStyleBackColor = False
        Me.btn_append_pro_61.Visible = False
        '
        'btnAllergyAppend
        '
        Me.btnAllergyAppend.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnAllergyAppend.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnAllergyAppend.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAllergyAppend.FlatAppearance.BorderSize = 0
        Me.btnAllergyAppend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAllergyAppend.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAllergyAppend.ForeColor = System.Drawing.Color.White
        Me.btnAllergyAppend.Location = New System.Drawing.Point(405, 489)
        Me.btnAllergyAppend.Name = "btnAllergyAppend"
        Me.btnAllergyAppend.Size = New System.Drawing.Size(55, 139)
        Me.btnAllergyAppend.TabIndex = 965
        Me.btnAllergyAppend.Text = "ALG"
        Me.btnAllergyAppend.UseVisualStyleBackColor = False
        '
        'btn_append_pro_19
        '
        Me.btn_append_pro_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_19.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_19.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_19.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_19.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_19.Location = New System.Drawing.Point(230, 244)
        Me.btn_append_pro_19.Name = "btn_append_pro_19"
        Me.btn_append_pro_19.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_19.TabIndex = 820
        Me.btn_append_pro_19.Text = "Main"
        Me.btn_append_pro_19.UseVisualStyleBackColor = False
        Me.btn_append_pro_19.Visible = False
        '
        'btnExtraAppend
        '
        Me.btnExtraAppend.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnExtraAppend.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnExtraAppend.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnExtraAppend.FlatAppearance.BorderSize = 0
        Me.btnExtraAppend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExtraAppend.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExtraAppend.ForeColor = System.Drawing.Color.White
        Me.btnExtraAppend.Location = New System.Drawing.Point(232, 489)
        Me.btnExtraAppend.Name = "btnExtraAppend"
        Me.btnExtraAppend.Size = New System.Drawing.Size(85, 139)
        Me.btnExtraAppend.TabIndex = 964
        Me.btnExtraAppend.Text = "EX"
        Me.btnExtraAppend.UseVisualStyleBackColor = False
        '
        'btnTakeOutAppend
        '
        Me.btnTakeOutAppend.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnTakeOutAppend.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnTakeOutAppend.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTakeOutAppend.FlatAppearance.BorderSize = 0
        Me.btnTakeOutAppend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTakeOutAppend.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTakeOutAppend.ForeColor = System.Drawing.Color.White
        Me.btnTakeOutAppend.Location = New System.Drawing.Point(319, 489)
        Me.btnTakeOutAppend.Name = "btnTakeOutAppend"
        Me.btnTakeOutAppend.Size = New System.Drawing.Size(85, 139)
        Me.btnTakeOutAppend.TabIndex = 963
        Me.btnTakeOutAppend.Text = "NO"
        Me.btnTakeOutAppend.UseVisualStyleBackColor = False
        '
        'btn_append_pro_54
        '
        Me.btn_append_pro_54.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_54.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_54.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_54.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_54.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_54.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_54.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_54.Location = New System.Drawing.Point(690, 61)
        Me.btn_append_pro_54.Name = "btn_append_pro_54"
        Me.btn_append_pro_54.Size = New System.Drawing.Size(140, 60)
        Me.btn_append_pro_54.TabIndex = 873
        Me.btn_append_pro_54.Text = "Main"
        Me.btn_append_pro_54.UseVisualStyleBackColor = False
        Me.btn_append_pro_54.Visible = False
        '
        'btn_append_pro_18
        '
        Me.btn_append_pro_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_18.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_18.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_18.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_18.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_18.Location = New System.Drawing.Point(115, 244)
        Me.btn_append_pro_18.Name = "btn_append_pro_18"
        Me.btn_append_pro_18.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_18.TabIndex = 819
        Me.btn_append_pro_18.Text = "Main"
        Me.btn_append_pro_18.UseVisualStyleBackColor = False
        Me.btn_append_pro_18.Visible = False
        '
        'btnCancelAppend
        '
        Me.btnCancelAppend.BackColor = System.Drawing.Color.White
        Me.btnCancelAppend.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancelAppend.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCancelAppend.FlatAppearance.BorderSize = 0
        Me.btnCancelAppend.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCancelAppend.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCancelAppend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancelAppend.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelAppend.ForeColor = System.Drawing.Color.Black
        Me.btnCancelAppend.Location = New System.Drawing.Point(690, 549)
        Me.btnCancelAppend.Name = "btnCancelAppend"
        Me.btnCancelAppend.Size = New System.Drawing.Size(140, 79)
        Me.btnCancelAppend.TabIndex = 962
        Me.btnCancelAppend.Text = "Done!"
        Me.btnCancelAppend.UseVisualStyleBackColor = False
        '
        'btn_append_pro_20
        '
        Me.btn_append_pro_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_20.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_20.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_20.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_20.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_20.Location = New System.Drawing.Point(345, 244)
        Me.btn_append_pro_20.Name = "btn_append_pro_20"
        Me.btn_append_pro_20.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_20.TabIndex = 821
        Me.btn_append_pro_20.Text = "Main"
        Me.btn_append_pro_20.UseVisualStyleBackColor = False
        Me.btn_append_pro_20.Visible = False
        '
        'btn_append_pro_60
        '
        Me.btn_append_pro_60.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_60.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_60.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_60.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_60.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_60.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_60.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_60.Location = New System.Drawing.Point(690, 427)
        Me.btn_append_pro_60.Name = "btn_append_pro_60"
        Me.btn_append_pro_60.Size = New System.Drawing.Size(140, 60)
        Me.btn_append_pro_60.TabIndex = 879
        Me.btn_append_pro_60.Text = "Main"
        Me.btn_append_pro_60.UseVisualStyleBackColor = False
        Me.btn_append_pro_60.Visible = False
        '
        'btn_append_pro_17
        '
        Me.btn_append_pro_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_17.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_17.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_17.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_17.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_17.Location = New System.Drawing.Point(0, 244)
        Me.btn_append_pro_17.Name = "btn_append_pro_17"
        Me.btn_append_pro_17.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_17.TabIndex = 818
        Me.btn_append_pro_17.Text = "Main"
        Me.btn_append_pro_17.UseVisualStyleBackColor = False
        Me.btn_append_pro_17.Visible = False
        '
        'btn_append_pro_55
        '
        Me.btn_append_pro_55.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_55.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_55.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_55.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_55.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_55.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_55.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_55.Location = New System.Drawing.Point(690, 122)
        Me.btn_append_pro_55.Name = "btn_append_pro_55"
        Me.btn_append_pro_55.Size = New System.Drawing.Size(140, 60)
        Me.btn_append_pro_55.TabIndex = 874
        Me.btn_append_pro_55.Text = "Main"
        Me.btn_append_pro_55.UseVisualStyleBackColor = False
        Me.btn_append_pro_55.Visible = False
        '
        'btn_append_pro_21
        '
        Me.btn_append_pro_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_21.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_21.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_21.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_21.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_21.Location = New System.Drawing.Point(0, 305)
        Me.btn_append_pro_21.Name = "btn_append_pro_21"
        Me.btn_append_pro_21.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_21.TabIndex = 822
        Me.btn_append_pro_21.Text = "Main"
        Me.btn_append_pro_21.UseVisualStyleBackColor = False
        Me.btn_append_pro_21.Visible = False
        '
        'btn_append_pro_59
        '
        Me.btn_append_pro_59.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_59.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_59.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_59.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_59.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_59.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_59.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_59.Location = New System.Drawing.Point(690, 366)
        Me.btn_append_pro_59.Name = "btn_append_pro_59"
        Me.btn_append_pro_59.Size = New System.Drawing.Size(140, 60)
        Me.btn_append_pro_59.TabIndex = 878
        Me.btn_append_pro_59.Text = "Main"
        Me.btn_append_pro_59.UseVisualStyleBackColor = False
        Me.btn_append_pro_59.Visible = False
        '
        'btn_append_pro_16
        '
        Me.btn_append_pro_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_16.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_16.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_16.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_16.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_16.Location = New System.Drawing.Point(345, 183)
        Me.btn_append_pro_16.Name = "btn_append_pro_16"
        Me.btn_append_pro_16.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_16.TabIndex = 817
        Me.btn_append_pro_16.Text = "Main"
        Me.btn_append_pro_16.UseVisualStyleBackColor = False
        Me.btn_append_pro_16.Visible = False
        '
        'btn2Append
        '
        Me.btn2Append.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn2Append.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn2Append.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn2Append.FlatAppearance.BorderSize = 0
        Me.btn2Append.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn2Append.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2Append.ForeColor = System.Drawing.Color.White
        Me.btn2Append.Location = New System.Drawing.Point(97, 549)
        Me.btn2Append.Name = "btn2Append"
        Me.btn2Append.Size = New System.Drawing.Size(91, 79)
        Me.btn2Append.TabIndex = 961
        Me.btn2Append.Text = "2"
        Me.btn2Append.UseVisualStyleBackColor = False
        '
        'btn_append_pro_22
        '
        Me.btn_append_pro_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_22.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_22.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_22.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_22.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_22.Location = New System.Drawing.Point(115, 305)
        Me.btn_append_pro_22.Name = "btn_append_pro_22"
        Me.btn_append_pro_22.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_22.TabIndex = 823
        Me.btn_append_pro_22.Text = "Main"
        Me.btn_append_pro_22.UseVisualStyleBackColor = False
        Me.btn_append_pro_22.Visible = False
        '
        'btn_append_pro_56
        '
        Me.btn_append_pro_56.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_56.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_56.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_56.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_56.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_56.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_56.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_56.Location = New System.Drawing.Point(690, 183)
        Me.btn_append_pro_56.Name = "btn_append_pro_56"
        Me.btn_append_pro_56.Size = New System.Drawing.Size(140, 60)
        Me.btn_append_pro_56.TabIndex = 875
        Me.btn_append_pro_56.Text = "Main"
        Me.btn_append_pro_56.UseVisualStyleBackColor = False
        Me.btn_append_pro_56.Visible = False
        '
        'btn_append_pro_15
        '
        Me.btn_append_pro_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_15.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_15.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_15.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_15.Location = New System.Drawing.Point(230, 183)
        Me.btn_append_pro_15.Name = "btn_append_pro_15"
        Me.btn_append_pro_15.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_15.TabIndex = 816
        Me.btn_append_pro_15.Text = "Main"
        Me.btn_append_pro_15.UseVisualStyleBackColor = False
        Me.btn_append_pro_15.Visible = False
        '
        'btn1Append
        '
        Me.btn1Append.BackColor = System.Drawing.Color.Gray
        Me.btn1Append.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn1Append.FlatAppearance.BorderSize = 0
        Me.btn1Append.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1Append.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1Append.ForeColor = System.Drawing.Color.White
        Me.btn1Append.Location = New System.Drawing.Point(1, 549)
        Me.btn1Append.Name = "btn1Append"
        Me.btn1Append.Size = New System.Drawing.Size(95, 79)
        Me.btn1Append.TabIndex = 960
        Me.btn1Append.Text = "1"
        Me.btn1Append.UseVisualStyleBackColor = False
        '
        'btn_append_pro_23
        '
        Me.btn_append_pro_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_23.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_23.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_23.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_23.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_23.Location = New System.Drawing.Point(230, 305)
        Me.btn_append_pro_23.Name = "btn_append_pro_23"
        Me.btn_append_pro_23.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_23.TabIndex = 824
        Me.btn_append_pro_23.Text = "Main"
        Me.btn_append_pro_23.UseVisualStyleBackColor = False
        Me.btn_append_pro_23.Visible = False
        '
        'btn_append_pro_58
        '
        Me.btn_append_pro_58.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_58.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_58.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_58.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_58.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_58.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_58.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_58.Location = New System.Drawing.Point(690, 305)
        Me.btn_append_pro_58.Name = "btn_append_pro_58"
        Me.btn_append_pro_58.Size = New System.Drawing.Size(140, 60)
        Me.btn_append_pro_58.TabIndex = 877
        Me.btn_append_pro_58.Text = "Main"
        Me.btn_append_pro_58.UseVisualStyleBackColor = False
        Me.btn_append_pro_58.Visible = False
        '
        'btn_append_pro_14
        '
        Me.btn_append_pro_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_14.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_14.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_14.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_14.Location = New System.Drawing.Point(115, 183)
        Me.btn_append_pro_14.Name = "btn_append_pro_14"
        Me.btn_append_pro_14.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_14.TabIndex = 815
        Me.btn_append_pro_14.Text = "Main"
        Me.btn_append_pro_14.UseVisualStyleBackColor = False
        Me.btn_append_pro_14.Visible = False
        '
        'btn_append_pro_57
        '
        Me.btn_append_pro_57.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_57.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_57.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_57.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_57.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_57.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_57.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_57.Location = New System.Drawing.Point(690, 244)
        Me.btn_append_pro_57.Name = "btn_append_pro_57"
        Me.btn_append_pro_57.Size = New System.Drawing.Size(140, 60)
        Me.btn_append_pro_57.TabIndex = 876
        Me.btn_append_pro_57.Text = "Main"
        Me.btn_append_pro_57.UseVisualStyleBackColor = False
        Me.btn_append_pro_57.Visible = False
        '
        'btn_append_pro_24
        '
        Me.btn_append_pro_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_24.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_24.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_24.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_24.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_24.Location = New System.Drawing.Point(345, 305)
        Me.btn_append_pro_24.Name = "btn_append_pro_24"
        Me.btn_append_pro_24.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_24.TabIndex = 825
        Me.btn_append_pro_24.Text = "Main"
        Me.btn_append_pro_24.UseVisualStyleBackColor = False
        Me.btn_append_pro_24.Visible = False
        '
        'btn_append_pro_53
        '
        Me.btn_append_pro_53.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_53.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_53.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_53.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_53.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_53.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_53.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_53.Location = New System.Drawing.Point(690, 0)
        Me.btn_append_pro_53.Name = "btn_append_pro_53"
        Me.btn_append_pro_53.Size = New System.Drawing.Size(140, 60)
        Me.btn_append_pro_53.TabIndex = 872
        Me.btn_append_pro_53.Text = "Main"
        Me.btn_append_pro_53.UseVisualStyleBackColor = False
        Me.btn_append_pro_53.Visible = False
        '
        'btn_append_pro_13
        '
        Me.btn_append_pro_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_13.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_13.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_13.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_13.Location = New System.Drawing.Point(0, 183)
        Me.btn_append_pro_13.Name = "btn_append_pro_13"
        Me.btn_append_pro_13.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_13.TabIndex = 814
        Me.btn_append_pro_13.Text = "Main"
        Me.btn_append_pro_13.UseVisualStyleBackColor = False
        Me.btn_append_pro_13.Visible = False
        '
        'btn_append_pro_52
        '
        Me.btn_append_pro_52.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_52.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_52.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_52.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_52.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_52.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_52.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_52.Location = New System.Drawing.Point(690, 488)
        Me.btn_append_pro_52.Name = "btn_append_pro_52"
        Me.btn_append_pro_52.Size = New System.Drawing.Size(59, 60)
        Me.btn_append_pro_52.TabIndex = 871
        Me.btn_append_pro_52.Text = "Main"
        Me.btn_append_pro_52.UseVisualStyleBackColor = False
        Me.btn_append_pro_52.Visible = False
        '
        'btn_append_pro_25
        '
        Me.btn_append_pro_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_25.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_25.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_25.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_25.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_25.Location = New System.Drawing.Point(0, 366)
        Me.btn_append_pro_25.Name = "btn_append_pro_25"
        Me.btn_append_pro_25.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_25.TabIndex = 826
        Me.btn_append_pro_25.Text = "Main"
        Me.btn_append_pro_25.UseVisualStyleBackColor = False
        Me.btn_append_pro_25.Visible = False
        '
        'btn_append_pro_43
        '
        Me.btn_append_pro_43.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_43.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_43.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_43.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_43.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_43.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_43.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_43.Location = New System.Drawing.Point(575, 488)
        Me.btn_append_pro_43.Name = "btn_append_pro_43"
        Me.btn_append_pro_43.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_43.TabIndex = 870
        Me.btn_append_pro_43.Text = "Main"
        Me.btn_append_pro_43.UseVisualStyleBackColor = False
        Me.btn_append_pro_43.Visible = False
        '
        'btn_append_pro_12
        '
        Me.btn_append_pro_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_12.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
