Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(8, 19)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(54, 20)
        Me.Label64.TabIndex = 324
        Me.Label64.Text = "NAME:"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label62.ForeColor = System.Drawing.Color.Silver
        Me.Label62.Location = New System.Drawing.Point(31, 15)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(53, 20)
        Me.Label62.TabIndex = 770
        Me.Label62.Text = "Covers"
        '
        'btnCovers_2
        '
        Me.btnCovers_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCovers_2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnCovers_2.FlatAppearance.BorderSize = 0
        Me.btnCovers_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCovers_2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCovers_2.ForeColor = System.Drawing.Color.White
        Me.btnCovers_2.Location = New System.Drawing.Point(105, 42)
        Me.btnCovers_2.Name = "btnCovers_2"
        Me.btnCovers_2.Size = New System.Drawing.Size(70, 80)
        Me.btnCovers_2.TabIndex = 761
        Me.btnCovers_2.Text = "2"
        Me.btnCovers_2.UseVisualStyleBackColor = False
        '
        'btnCovers_7
        '
        Me.btnCovers_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCovers_7.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnCovers_7.FlatAppearance.BorderSize = 0
        Me.btnCovers_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCovers_7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCovers_7.ForeColor = System.Drawing.Color.White
        Me.btnCovers_7.Location = New System.Drawing.Point(34, 123)
        Me.btnCovers_7.Name = "btnCovers_7"
        Me.btnCovers_7.Size = New System.Drawing.Size(70, 80)
        Me.btnCovers_7.TabIndex = 754
        Me.btnCovers_7.Text = "7"
        Me.btnCovers_7.UseVisualStyleBackColor = False
        '
        'btnCovers_3
        '
        Me.btnCovers_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCovers_3.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnCovers_3.FlatAppearance.BorderSize = 0
        Me.btnCovers_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCovers_3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCovers_3.ForeColor = System.Drawing.Color.White
        Me.btnCovers_3.Location = New System.Drawing.Point(176, 42)
        Me.btnCovers_3.Name = "btnCovers_3"
        Me.btnCovers_3.Size = New System.Drawing.Size(70, 80)
        Me.btnCovers_3.TabIndex = 762
        Me.btnCovers_3.Text = "3"
        Me.btnCovers_3.UseVisualStyleBackColor = False
        '
        'btnCovers_1
        '
        Me.btnCovers_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCovers_1.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnCovers_1.FlatAppearance.BorderSize = 0
        Me.btnCovers_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCovers_1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCovers_1.ForeColor = System.Drawing.Color.White
        Me.btnCovers_1.Location = New System.Drawing.Point(34, 42)
        Me.btnCovers_1.Name = "btnCovers_1"
        Me.btnCovers_1.Size = New System.Drawing.Size(70, 80)
        Me.btnCovers_1.TabIndex = 760
        Me.btnCovers_1.Text = "1"
        Me.btnCovers_1.UseVisualStyleBackColor = False
        '
        'btnCovers_8
        '
        Me.btnCovers_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCovers_8.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnCovers_8.FlatAppearance.BorderSize = 0
        Me.btnCovers_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCovers_8.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCovers_8.ForeColor = System.Drawing.Color.White
        Me.btnCovers_8.Location = New System.Drawing.Point(105, 123)
        Me.btnCovers_8.Name = "btnCovers_8"
        Me.btnCovers_8.Size = New System.Drawing.Size(70, 80)
        Me.btnCovers_8.TabIndex = 755
        Me.btnCovers_8.Text = "8"
        Me.btnCovers_8.UseVisualStyleBackColor = False
        '
        'btnCovers_6
        '
        Me.btnCovers_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCovers_6.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnCovers_6.FlatAppearance.BorderSize = 0
        Me.btnCovers_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCovers_6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCovers_6.ForeColor = System.Drawing.Color.White
        Me.btnCovers_6.Location = New System.Drawing.Point(389, 42)
        Me.btnCovers_6.Name = "btnCovers_6"
        Me.btnCovers_6.Size = New System.Drawing.Size(70, 80)
        Me.btnCovers_6.TabIndex = 759
        Me.btnCovers_6.Text = "6"
        Me.btnCovers_6.UseVisualStyleBackColor = False
        '
        'btnCovers_10
        '
        Me.btnCovers_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCovers_10.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnCovers_10.FlatAppearance.BorderSize = 0
        Me.btnCovers_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCovers_10.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCovers_10.ForeColor = System.Drawing.Color.White
        Me.btnCovers_10.Location = New System.Drawing.Point(247, 123)
        Me.btnCovers_10.Name = "btnCovers_10"
        Me.btnCovers_10.Size = New System.Drawing.Size(70, 80)
        Me.btnCovers_10.TabIndex = 763
        Me.btnCovers_10.Text = "10"
        Me.btnCovers_10.UseVisualStyleBackColor = False
        '
        'btnCovers_9
        '
        Me.btnCovers_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCovers_9.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnCovers_9.FlatAppearance.BorderSize = 0
        Me.btnCovers_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCovers_9.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCovers_9.ForeColor = System.Drawing.Color.White
        Me.btnCovers_9.Location = New System.Drawing.Point(176, 123)
        Me.btnCovers_9.Name = "btnCovers_9"
        Me.btnCovers_9.Size = New System.Drawing.Size(70, 80)
        Me.btnCovers_9.TabIndex = 756
        Me.btnCovers_9.Text = "9"
        Me.btnCovers_9.UseVisualStyleBackColor = False
        '
        'btnCovers_5
        '
        Me.btnCovers_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCovers_5.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnCovers_5.FlatAppearance.BorderSize = 0
        Me.btnCovers_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCovers_5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCovers_5.ForeColor = System.Drawing.Color.White
        Me.btnCovers_5.Location = New System.Drawing.Point(318, 42)
        Me.btnCovers_5.Name = "btnCovers_5"
        Me.btnCovers_5.Size = New System.Drawing.Size(70, 80)
        Me.btnCovers_5.TabIndex = 758
        Me.btnCovers_5.Text = "5"
        Me.btnCovers_5.UseVisualStyleBackColor = False
        '
        'btnCovers_12
        '
        Me.btnCovers_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCovers_12.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnCovers_12.FlatAppearance.BorderSize = 0
        Me.btnCovers_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCovers_12.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCovers_12.ForeColor = System.Drawing.Color.White
        Me.btnCovers_12.Location = New System.Drawing.Point(389, 123)
        Me.btnCovers_12.Name = "btnCovers_12"
        Me.btnCovers_12.Size = New System.Drawing.Size(70, 80)
        Me.btnCovers_12.TabIndex = 765
        Me.btnCovers_12.Text = "12"
        Me.btnCovers_12.UseVisualStyleBackColor = False
        '
        'btnCovers_11
        '
        Me.btnCovers_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCovers_11.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnCovers_11.FlatAppearance.BorderSize = 0
        Me.btnCovers_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCovers_11.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCovers_11.ForeColor = System.Drawing.Color.White
        Me.btnCovers_11.Location = New System.Drawing.Point(318, 123)
        Me.btnCovers_11.Name = "btnCovers_11"
        Me.btnCovers_11.Size = New System.Drawing.Size(70, 80)
        Me.btnCovers_11.TabIndex = 764
        Me.btnCovers_11.Text = "11"
        Me.btnCovers_11.UseVisualStyleBackColor = False
        '
        'btnCovers_4
        '
        Me.btnCovers_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCovers_4.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnCovers_4.FlatAppearance.BorderSize = 0
        Me.btnCovers_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCovers_4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCovers_4.ForeColor = System.Drawing.Color.White
        Me.btnCovers_4.Location = New System.Drawing.Point(247, 42)
        Me.btnCovers_4.Name = "btnCovers_4"
        Me.btnCovers_4.Size = New System.Drawing.Size(70, 80)
        Me.btnCovers_4.TabIndex = 757
        Me.btnCovers_4.Text = "4"
        Me.btnCovers_4.UseVisualStyleBackColor = False
        '
        'xPanel_Customize
        '
        Me.xPanel_Customize.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_Customize.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_Customize.Controls.Add(Me.inner_Customize)
        Me.xPanel_Customize.Controls.Add(Me.t_old_description)
        Me.xPanel_Customize.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.xPanel_Customize.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_Customize.Name = "xPanel_Customize"
        Me.xPanel_Customize.Size = New System.Drawing.Size(858, 630)
        Me.xPanel_Customize.TabIndex = 888
        '
        'inner_Customize
        '
        Me.inner_Customize.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_Customize.Controls.Add(Me.pnlHideKeyboardCustomize)
        Me.inner_Customize.Controls.Add(Me.Button43)
        Me.inner_Customize.Controls.Add(Me.btnEnablePositionPanel)
        Me.inner_Customize.Controls.Add(Me.btn_P1)
        Me.inner_Customize.Controls.Add(Me.Label14)
        Me.inner_Customize.Controls.Add(Me.customize_btnOK)
        Me.inner_Customize.Controls.Add(Me.Panel2)
        Me.inner_Customize.Controls.Add(Me.customize_btnCancel)
        Me.inner_Customize.Controls.Add(Me.btn_desssert)
        Me.inner_Customize.Controls.Add(Me.lbl1)
        Me.inner_Customize.Controls.Add(Me.btn_sides)
        Me.inner_Customize.Controls.Add(Me.customize_t_product)
        Me.inner_Customize.Controls.Add(Me.lblCost)
        Me.inner_Customize.Controls.Add(Me.customize_t_sellingPrice)
        Me.inner_Customize.Controls.Add(Me.Label68)
        Me.inner_Customize.Controls.Add(Me.t_qty)
        Me.inner_Customize.Controls.Add(Me.btn_P20)
        Me.inner_Customize.Controls.Add(Me.customize_btnDelete)
        Me.inner_Customize.Controls.Add(Me.btn_P19)
        Me.inner_Customize.Controls.Add(Me.customize_btnPlus)
        Me.inner_Customize.Controls.Add(Me.btn_P18)
        Me.inner_Customize.Controls.Add(Me.customize_btnMinus)
        Me.inner_Customize.Controls.Add(Me.btn_P17)
        Me.inner_Customize.Controls.Add(Me.customize_btn_3)
        Me.inner_Customize.Controls.Add(Me.btn_P16)
        Me.inner_Customize.Controls.Add(Me.customize_btn_2)
        Me.inner_Customize.Controls.Add(Me.btn_P15)
        Me.inner_Customize.Controls.Add(Me.customize_btn_1)
        Me.inner_Customize.Controls.Add(Me.btn_P14)
        Me.inner_Customize.Controls.Add(Me.customize_btn_6)
        Me.inner_Customize.Controls.Add(Me.btn_P13)
        Me.inner_Customize.Controls.Add(Me.customize_btn_5)
        Me.inner_Customize.Controls.Add(Me.Button2)
        Me.inner_Customize.Controls.Add(Me.customize_btn_4)
        Me.inner_Customize.Controls.Add(Me.btn_entree)
        Me.inner_Customize.Controls.Add(Me.customize_btn_9)
        Me.inner_Customize.Controls.Add(Me.btn_main)
        Me.inner_Customize.Controls.Add(Me.customize_btn_8)
        Me.inner_Customize.Controls.Add(Me.customize_Button1)
        Me.inner_Customize.Controls.Add(Me.customize_btn_7)
        Me.inner_Customize.Controls.Add(Me.customize_Button31)
        Me.inner_Customize.Controls.Add(Me.btn_P2)
        Me.inner_Customize.Controls.Add(Me.customize_Button32)
        Me.inner_Customize.Controls.Add(Me.btn_P3)
        Me.inner_Customize.Controls.Add(Me.customize_Button33)
        Me.inner_Customize.Controls.Add(Me.btn_P4)
        Me.inner_Customize.Controls.Add(Me.customize_Button34)
        Me.inner_Customize.Controls.Add(Me.btn_P5)
        Me.inner_Customize.Controls.Add(Me.customize_Button35)
        Me.inner_Customize.Controls.Add(Me.btn_P6)
        Me.inner_Customize.Controls.Add(Me.customize_Button36)
        Me.inner_Customize.Controls.Add(Me.btn_P7)
        Me.inner_Customize.Controls.Add(Me.customize_Button37)
        Me.inner_Customize.Controls.Add(Me.btn_P8)
        Me.inner_Customize.Controls.Add(Me.customize_Button38)
        Me.inner_Customize.Controls.Add(Me.btn_P9)
        Me.inner_Customize.Controls.Add(Me.customize_Button39)
        Me.inner_Customize.Controls.Add(Me.btn_P10)
        Me.inner_Customize.Controls.Add(Me.customize_Button28)
        Me.inner_Customize.Controls.Add(Me.btn_P11)
        Me.inner_Customize.Controls.Add(Me.customize_Button27)
        Me.inner_Customize.Controls.Add(Me.btn_P12)
        Me.inner_Customize.Controls.Add(Me.customize_Button25)
        Me.inner_Customize.Controls.Add(Me.Label66)
        Me.inner_Customize.Controls.Add(Me.customize_Button13)
        Me.inner_Customize.Controls.Add(Me.customize_btnFree)
        Me.inner_Customize.Controls.Add(Me.customize_Button26)
        Me.inner_Customize.Controls.Add(Me.customize_lnkLong)
        Me.inner_Customize.Controls.Add(Me.customize_Button12)
        Me.inner_Customize.Controls.Add(Me.customize_Button41)
        Me.inner_Customize.Controls.Add(Me.customize_Button3)
        Me.inner_Customize.Controls.Add(Me.customize_Button40)
        Me.inner_Customize.Controls.Add(Me.customize_Button14)
        Me.inner_Customize.Controls.Add(Me.customize_Button22)
        Me.inner_Customize.Controls.Add(Me.customize_Button17)
        Me.inner_Customize.Controls.Add(Me.customize_Button21)
        Me.inner_Customize.Controls.Add(Me.customize_Button11)
        Me.inner_Customize.Controls.Add(Me.customize_Button23)
        Me.inner_Customize.Controls.Add(Me.customize_Button4)
        Me.inner_Customize.Controls.Add(Me.customize_Button7)
        Me.inner_Customize.Controls.Add(Me.customize_Button15)
        Me.inner_Customize.Controls.Add(Me.customize_Button8)
        Me.inner_Customize.Controls.Add(Me.customize_Button18)
        Me.inner_Customize.Controls.Add(Me.customize_Button20)
        Me.inner_Customize.Controls.Add(Me.customize_Button10)
        Me.inner_Customize.Controls.Add(Me.customize_Button24)
        Me.inner_Customize.Controls.Add(Me.customize_Button5)
        Me.inner_Customize.Controls.Add(Me.customize_Button6)
        Me.inner_Customize.Controls.Add(Me.customize_Button16)
        Me.inner_Customize.Controls.Add(Me.customize_Button9)
        Me.inner_Customize.Controls.Add(Me.customize_Button19)
        Me.inner_Customize.Location = New System.Drawing.Point(14, 0)
        Me.inner_Customize.Name = "inner_Customize"
        Me.inner_Customize.Size = New System.Drawing.Size(830, 630)
        Me.inner_Customize.TabIndex = 965
        '
        'pnlHideKeyboardCustomize
        '
        Me.pnlHideKeyboardCustomize.Location = New System.Drawing.Point(0, 334)
        Me.pnlHideKeyboardCustomize.Name = "pnlHideKeyboardCustomize"
        Me.pnlHideKeyboardCustomize.Size = New System.Drawing.Size(830, 296)
        Me.pnlHideKeyboardCustomize.TabIndex = 967
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.SystemColors.Control
        Me.Button43.FlatAppearance.BorderSize = 0
        Me.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button43.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.ForeColor = System.Drawing.Color.Black
        Me.Button43.Location = New System.Drawing.Point(473, 561)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(80, 55)
        Me.Button43.TabIndex = 966
        Me.Button43.Text = "."
        Me.Button43.UseVisualStyleBackColor = False
        '
        'btnEnablePositionPanel
        '
        Me.btnEnablePositionPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnEnablePositionPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEnablePositionPanel.FlatAppearance.BorderSize = 0
        Me.btnEnablePositionPanel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEnablePositionPanel.Font = New System.Drawing.Font("Segoe UI", 9.95!)
        Me.btnEnablePositionPanel.ForeColor = System.Drawing.Color.White
        Me.btnEnablePositionPanel.Location = New System.Drawing.Point(4, 4)
        Me.btnEnablePositionPanel.Name = "btnEnablePositionPanel"
        Me.btnEnablePositionPanel.Size = New System.Drawing.Size(256, 170)
        Me.btnEnablePositionPanel.TabIndex = 965
        Me.btnEnablePositionPanel.Text = "Enable Position Panel"
        Me.btnEnablePositionPanel.UseVisualStyleBackColor = False
        '
        'btn_P1
        '
        Me.btn_P1.BackColor = System.Drawing.Color.White
        Me.btn_P1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_P1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_P1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P1.ForeColor = System.Drawing.Color.Black
        Me.btn_P1.Location = New System.Drawing.Point(3, 3)
        Me.btn_P1.Name = "btn_P1"
        Me.btn_P1.Size = New System.Drawing.Size(65, 35)
        Me.btn_P1.TabIndex = 788
        Me.btn_P1.Text = "P1"
        Me.btn_P1.UseVisualStyleBackColor = False
        Me.btn_P1.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(275, 101)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 20)
        Me.Label14.TabIndex = 964
        Me.Label14.Text = "Serve with:"
        '
        'customize_btnOK
        '
        Me.customize_btnOK.BackColor = System.Drawing.SystemColors.Control
        Me.customize_btnOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.customize_btnOK.FlatAppearance.BorderSize = 0
        Me.customize_btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_btnOK.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.customize_btnOK.ForeColor = System.Drawing.Color.Black
        Me.customize_btnOK.Location = New System.Drawing.Point(640, 510)
        Me.customize_btnOK.Name = "customize_btnOK"
        Me.customize_btnOK.Size = New System.Drawing.Size(179, 106)
        Me.customize_btnOK.TabIndex = 773
        Me.customize_btnOK.Text = "Okay!"
        Me.customize_btnOK.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Location = New System.Drawing.Point(-5, 334)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1200, 1)
        Me.Panel2.TabIndex = 963
        Me.Panel2.Visible = False
        '
        'customize_btnCancel
        '
        Me.customize_btnCancel.BackColor = System.Drawing.Color.White
        Me.customize_btnCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.customize_btnCancel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.customize_btnCancel.FlatAppearance.BorderSize = 0
        Me.customize_btnCancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.customize_btnCancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.customize_btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_btnCancel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_btnCancel.ForeColor = System.Drawing.Color.Black
        Me.customize_btnCancel.Location = New System.Drawing.Point(582, 267)
        Me.customize_btnCancel.Name = "customize_btnCancel"
        Me.customize_btnCancel.Size = New System.Drawing.Size(69, 54)
        Me.customize_btnCancel.TabIndex = 774
        Me.customize_btnCancel.Text = "Cancel"
        Me.customize_btnCancel.UseVisualStyleBackColor = False
        '
        'btn_desssert
        '
        Me.btn_desssert.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_desssert.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_desssert.FlatAppearance.BorderSize = 0
        Me.btn_desssert.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_desssert.Font = New System.Drawing.Font("Segoe UI", 9.95!)
        Me.btn_desssert.ForeColor = System.Drawing.Color.White
        Me.btn_desssert.Location = New System.Drawing.Point(492, 124)
        Me.btn_desssert.Name = "btn_desssert"
        Me.btn_desssert.Size = New System.Drawing.Size(70, 60)
        Me.btn_desssert.TabIndex = 962
        Me.btn_desssert.Text = "Desserts"
        Me.btn_desssert.UseVisualStyleBackColor = False
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.BackColor = System.Drawing.Color.Transparent
        Me.lbl1.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.lbl1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl1.Location = New System.Drawing.Point(3, 269)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(94, 20)
        Me.lbl1.TabIndex = 775
        Me.lbl1.Text = "Chef's Notes:"
        '
        'btn_sides
        '
        Me.btn_sides.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_sides.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_sides.FlatAppearance.BorderSize = 0
        Me.btn_sides.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_sides.Font = New System.Drawing.Font("Segoe UI", 9.95!)
        Me.btn_sides.ForeColor = System.Drawing.Color.White
        Me.btn_sides.Location = New System.Drawing.Point(421, 124)
        Me.btn_sides.Name = "btn_sides"
        Me.btn_sides.Size = New System.Drawing.Size(70, 60)
        Me.btn_sides.TabIndex = 961
        Me.btn_sides.Text = "Sides"
        Me.btn_sides.UseVisualStyleBackColor = False
        '
        'customize_t_product
        '
        Me.customize_t_product.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.customize_t_product.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.customize_t_product.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_t_product.ForeColor = System.Drawing.Color.White
        Me.customize_t_product.Location = New System.Drawing.Point(6, 292)
        Me.customize_t_product.Name = "customize_t_product"
        Me.customize_t_product.Size = New System.Drawing.Size(570, 29)
        Me.customize_t_product.TabIndex = 767
        '
        'lblCost
        '
        Me.lblCost.AutoSize = True
        Me.lblCost.BackColor = System.Drawing.Color.Transparent
        Me.lblCost.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lblCost.ForeColor = System.Drawing.Color.White
        Me.lblCost.Location = New System.Drawing.Point(579, 187)
        Me.lblCost.Name = "lblCost"
        Me.lblCost.Size = New System.Drawing.Size(39, 17)
        Me.lblCost.TabIndex = 960
        Me.lblCost.Text = "$0.00"
        '
        'customize_t_sellingPrice
        '
        Me.customize_t_sellingPrice.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.customize_t_sellingPrice.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.customize_t_sellingPrice.Font = New System.Drawing.Font("Segoe UI", 22.0!)
        Me.customize_t_sellingPrice.ForeColor = System.Drawing.Color.White
        Me.customize_t_sellingPrice.Location = New System.Drawing.Point(366, 22)
        Me.customize_t_sellingPrice.Name = "customize_t_sellingPrice"
        Me.customize_t_sellingPrice.Size = New System.Drawing.Size(115, 40)
        Me.customize_t_sellingPrice.TabIndex = 768
        Me.customize_t_sellingPrice.Text = "$15.00"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.Label68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label68.Location = New System.Drawing.Point(623, 233)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(68, 20)
        Me.Label68.TabIndex = 777
        Me.Label68.Text = "Quantity:"
        '
        't_qty
        '
        Me.t_qty.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_qty.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.t_qty.Font = New System.Drawing.Font("Segoe UI", 13.0!)
        Me.t_qty.ForeColor = System.Drawing.Color.White
        Me.t_qty.Location = New System.Drawing.Point(739, 232)
        Me.t_qty.Name = "t_qty"
        Me.t_qty.Size = New System.Drawing.Size(52, 24)
        Me.t_qty.TabIndex = 769
        '
        'btn_P20
        '
        Me.btn_P20.BackColor = System.Drawing.Color.White
        Me.btn_P20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_P20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_P20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P20.ForeColor = System.Drawing.Color.Black
        Me.btn_P20.Location = New System.Drawing.Point(195, 139)
        Me.btn_P20.Name = "btn_P20"
        Me.btn_P20.Size = New System.Drawing.Size(65, 35)
        Me.btn_P20.TabIndex = 956
        Me.btn_P20.Text = "P20"
        Me.btn_P20.UseVisualStyleBackColor = False
        Me.btn_P20.Visible = False
        '
        'customize_btnDelete
        '
        Me.customize_btnDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.customize_btnDelete.BackgroundImage = My.Resources.Resources.removeProduct
        Me.customize_btnDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.customize_btnDelete.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.customize_btnDelete.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.customize_btnDelete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.customize_btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_btnDelete.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_btnDelete.ForeColor = System.Drawing.Color.Transparent
        Me.customize_btnDelete.Location = New System.Drawing.Point(657, 268)
        Me.customize_btnDelete.Name = "customize_btnDelete"
        Me.customize_btnDelete.Size = New System.Drawing.Size(167, 54)
        Me.customize_btnDelete.TabIndex = 772
        Me.customize_btnDelete.Text = "DELETE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM CART"
        Me.customize_btnDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.customize_btnDelete.UseVisualStyleBackColor = False
        '
        'btn_P19
        '
        Me.btn_P19.BackColor = System.Drawing.Color.White
        Me.btn_P19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_P19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_P19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P19.ForeColor = System.Drawing.Color.Black
        Me.btn_P19.Location = New System.Drawing.Point(131, 139)
        Me.btn_P19.Name = "btn_P19"
        Me.btn_P19.Size = New System.Drawing.Size(65, 35)
        Me.btn_P19.TabIndex = 955
        Me.btn_P19.Text = "P19"
        Me.btn_P19.UseVisualStyleBackColor = False
        Me.btn_P19.Visible = False
        '
        'customize_btnPlus
        '
        Me.customize_btnPlus.BackColor = System.Drawing.Color.Transparent
        Me.customize_btnPlus.BackgroundImage = My.Resources.Resources.plus1
        Me.customize_btnPlus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.customize_btnPlus.FlatAppearance.BorderSize = 0
        Me.customize_btnPlus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.customize_btnPlus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.customize_btnPlus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_btnPlus.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_btnPlus.ForeColor = System.Drawing.Color.Transparent
        Me.customize_btnPlus.Location = New System.Drawing.Point(797, 232)
        Me.customize_btnPlus.Name = "customize_btnPlus"
        Me.customize_btnPlus.Size = New System.Drawing.Size(28, 27)
        Me.customize_btnPlus.TabIndex = 771
        Me.customize_btnPlus.UseVisualStyleBackColor = False
        '
        'btn_P18
        '
        Me.btn_P18.BackColor = System.Drawing.Color.White
        Me.btn_P18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_P18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_P18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P18.ForeColor = System.Drawing.Color.Black
        Me.btn_P18.Location = New System.Drawing.Point(67, 139)
        Me.btn_P18.Name = "btn_P18"
        Me.btn_P18.Size = New System.Drawing.Size(65, 35)
        Me.btn_P18.TabIndex = 954
        Me.btn_P18.Text = "P18"
        Me.btn_P18.UseVisualStyleBackColor = False
        Me.btn_P18.Visible = False
        '
        'customize_btnMinus
        '
        Me.customize_btnMinus.BackColor = System.Drawing.Color.Transparent
        Me.customize_btnMinus.BackgroundImage = My.Resources.Resources.minus1
        Me.customize_btnMinus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.customize_btnMinus.FlatAppearance.BorderSize = 0
        Me.customize_btnMinus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.customize_btnMinus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.customize_btnMinus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_btnMinus.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_btnMinus.ForeColor = System.Drawing.Color.Transparent
        Me.customize_btnMinus.Location = New System.Drawing.Point(696, 231)
        Me.customize_btnMinus.Name = "customize_btnMinus"
        Me.customize_btnMinus.Size = New System.Drawing.Size(28, 27)
        Me.customize_btnMinus.TabIndex = 770
        Me.customize_btnMinus.UseVisualStyleBackColor = False
        '
        'btn_P17
        '
        Me.btn_P17.BackColor = System.Drawing.Color.White
        Me.btn_P17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_P17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_P17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P17.ForeColor = System.Drawing.Color.Black
        Me.btn_P17.Location = New System.Drawing.Point(3, 139)
        Me.btn_P17.Name = "btn_P17"
        Me.btn_P17.Size = New System.Drawing.Size(65, 35)
        Me.btn_P17.TabIndex = 953
        Me.btn_P17.Text = "P17"
        Me.btn_P17.UseVisualStyleBackColor = False
        Me.btn_P17.Visible = False
        '
        'customize_btn_3
        '
        Me.customize_btn_3.BackColor = System.Drawing.SystemColors.Control
        Me.customize_btn_3.FlatAppearance.BorderSize = 0
        Me.customize_btn_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_btn_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_btn_3.ForeColor = System.Drawing.Color.Black
        Me.customize_btn_3.Location = New System.Drawing.Point(744, 2)
        Me.customize_btn_3.Name = "customize_btn_3"
        Me.customize_btn_3.Size = New System.Drawing.Size(80, 60)
        Me.customize_btn_3.TabIndex = 786
        Me.customize_btn_3.Text = "3"
        Me.customize_btn_3.UseVisualStyleBackColor = False
        '
        'btn_P16
        '
        Me.btn_P16.BackColor = System.Drawing.Color.White
        Me.btn_P16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_P16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_P16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P16.ForeColor = System.Drawing.Color.Black
        Me.btn_P16.Location = New System.Drawing.Point(195, 105)
        Me.btn_P16.Name = "btn_P16"
        Me.btn_P16.Size = New System.Drawing.Size(65, 35)
        Me.btn_P16.TabIndex = 952
        Me.btn_P16.Text = "P16"
        Me.btn_P16.UseVisualStyleBackColor = False
        Me.btn_P16.Visible = False
        '
        'customize_btn_2
        '
        Me.customize_btn_2.BackColor = System.Drawing.SystemColors.Control
        Me.customize_btn_2.FlatAppearance.BorderSize = 0
        Me.customize_btn_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_btn_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_btn_2.ForeColor = System.Drawing.Color.Black
        Me.customize_btn_2.Location = New System.Drawing.Point(663, 2)
        Me.customize_btn_2.Name = "customize_btn_2"
        Me.customize_btn_2.Size = New System.Drawing.Size(80, 60)
        Me.customize_btn_2.TabIndex = 785
        Me.customize_btn_2.Text = "2"
        Me.customize_btn_2.UseVisualStyleBackColor = False
        '
        'btn_P15
        '
        Me.btn_P15.BackColor = System.Drawing.Color.White
        Me.btn_P15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_P15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_P15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P15.ForeColor = System.Drawing.Color.Black
        Me.btn_P15.Location = New System.Drawing.Point(131, 105)
        Me.btn_P15.Name = "btn_P15"
        Me.btn_P15.Size = New System.Drawing.Size(65, 35)
        Me.btn_P15.TabIndex = 951
        Me.btn_P15.Text = "P15"
        Me.btn_P15.UseVisualStyleBackColor = False
        Me.btn_P15.Visible = False
        '
        'customize_btn_1
        '
        Me.customize_btn_1.BackColor = System.Drawing.SystemColors.Control
        Me.customize_btn_1.FlatAppearance.BorderSize = 0
        Me.customize_btn_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_btn_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_btn_1.ForeColor = System.Drawing.Color.Black
        Me.customize_btn_1.Location = New System.Drawing.Point(582, 2)
        Me.customize_btn_1.Name = "customize_btn_1"
        Me.customize_btn_1.Size = New System.Drawing.Size(80, 60)
        Me.customize_btn_1.TabIndex = 784
        Me.customize_btn_1.Text = "1"
        Me.customize_btn_1.UseVisualStyleBackColor = False
        '
        'btn_P14
        '
        Me.btn_P14.BackColor = System.Drawing.Color.White
        Me.btn_P14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_P14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_P14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P14.ForeColor = System.Drawing.Color.Black
        Me.btn_P14.Location = New System.Drawing.Point(67, 105)
        Me.btn_P14.Name = "btn_P14"
        Me.btn_P14.Size = New System.Drawing.Size(65, 35)
        Me.btn_P14.TabIndex = 950
        Me.btn_P14.Text = "P14"
        Me.btn_P14.UseVisualStyleBackColor = False
        Me.btn_P14.Visible = False
        '
        'customize_btn_6
        '
        Me.customize_btn_6.BackColor = System.Drawing.SystemColors.Control
        Me.customize_btn_6.FlatAppearance.BorderSize = 0
        Me.customize_btn_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_btn_6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_btn_6.ForeColor = System.Drawing.Color.Black
        Me.customize_btn_6.Location = New System.Drawing.Point(744, 63)
        Me.customize_btn_6.Name = "customize_btn_6"
        Me.customize_btn_6.Size = New System.Drawing.Size(80, 60)
        Me.customize_btn_6.TabIndex = 783
        Me.customize_btn_6.Text = "6"
        Me.customize_btn_6.UseVisualStyleBackColor = False
        '
        'btn_P13
        '
        Me.btn_P13.BackColor = System.Drawing.Color.White
        Me.btn_P13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_P13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_P13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P13.ForeColor = System.Drawing.Color.Black
        Me.btn_P13.Location = New System.Drawing.Point(3, 105)
        Me.btn_P13.Name = "btn_P13"
        Me.btn_P13.Size = New System.Drawing.Size(65, 35)
        Me.btn_P13.TabIndex = 949
        Me.btn_P13.Text = "P13"
        Me.btn_P13.UseVisualStyleBackColor = False
        Me.btn_P13.Visible = False
        '
        'customize_btn_5
        '
        Me.customize_btn_5.BackColor = System.Drawing.SystemColors.Control
        Me.customize_btn_5.FlatAppearance.BorderSize = 0
        Me.customize_btn_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_btn_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_btn_5.ForeColor = System.Drawing.Color.Black
        Me.customize_btn_5.Location = New System.Drawing.Point(663, 63)
        Me.customize_btn_5.Name = "customize_btn_5"
        Me.customize_btn_5.Size = New System.Drawing.Size(80, 60)
        Me.customize_btn_5.TabIndex = 782
        Me.customize_btn_5.Text = "5"
        Me.customize_btn_5.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(554, 561)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 55)
        Me.Button2.TabIndex = 946
        Me.Button2.Text = "-"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'customize_btn_4
        '
        Me.customize_btn_4.BackColor = System.Drawing.SystemColors.Control
        Me.customize_btn_4.FlatAppearance.BorderSize = 0
        Me.customize_btn_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_btn_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_btn_4.ForeColor = System.Drawing.Color.Black
        Me.customize_btn_4.Location = New System.Drawing.Point(582, 63)
        Me.customize_btn_4.Name = "customize_btn_4"
        Me.customize_btn_4.Size = New System.Drawing.Size(80, 60)
        Me.customize_btn_4.TabIndex = 781
        Me.customize_btn_4.Text = "4"
        Me.customize_btn_4.UseVisualStyleBackColor = False
        '
        'btn_entree
        '
        Me.btn_entree.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_entree.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_entree.FlatAppearance.BorderSize = 0
        Me.btn_entree.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_entree.Font = New System.Drawing.Font("Segoe UI", 9.95!)
        Me.btn_entree.ForeColor = System.Drawing.Color.White
        Me.btn_entree.Location = New System.Drawing.Point(279, 124)
        Me.btn_entree.Name = "btn_entree"
        Me.btn_entree.Size = New System.Drawing.Size(70, 60)
        Me.btn_entree.TabIndex = 945
        Me.btn_entree.Text = "Entree"
        Me.btn_entree.UseVisualStyleBackColor = False
        '
        'customize_btn_9
        '
        Me.customize_btn_9.BackColor = System.Drawing.SystemColors.Control
        Me.customize_btn_9.FlatAppearance.BorderSize = 0
        Me.customize_btn_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_btn_9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_btn_9.ForeColor = System.Drawing.Color.Black
        Me.customize_btn_9.Location = New System.Drawing.Point(744, 124)
        Me.customize_btn_9.Name = "customize_btn_9"
        Me.customize_btn_9.Size = New System.Drawing.Size(80, 60)
        Me.customize_btn_9.TabIndex = 780
        Me.customize_btn_9.Text = "9"
        Me.customize_btn_9.UseVisualStyleBackColor = False
        '
        'btn_main
        '
        Me.btn_main.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_main.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_main.FlatAppearance.BorderSize = 0
        Me.btn_main.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_main.Font = New System.Drawing.Font("Segoe UI", 9.95!)
        Me.btn_main.ForeColor = System.Drawing.Color.White
        Me.btn_main.Location = New System.Drawing.Point(350, 124)
        Me.btn_main.Name = "btn_main"
        Me.btn_main.Size = New System.Drawing.Size(70, 60)
        Me.btn_main.TabIndex = 943
        Me.btn_main.Text = "Main"
        Me.btn_main.UseVisualStyleBackColor = False
        '
        'customize_btn_8
        '
        Me.customize_btn_8.BackColor = System.Drawing.SystemColors.Control
        Me.customize_btn_8.FlatAppearance.BorderSize = 0
        Me.customize_btn_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_btn_8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_btn_8.ForeColor = System.Drawing.Color.Black
        Me.customize_btn_8.Location = New System.Drawing.Point(663, 124)
        Me.customize_btn_8.Name = "customize_btn_8"
        Me.customize_btn_8.Size = New System.Drawing.Size(80, 60)
        Me.customize_btn_8.TabIndex = 779
        Me.customize_btn_8.Text = "8"
        Me.customize_btn_8.UseVisualStyleBackColor = False
        '
        'customize_Button1
        '
        Me.customize_Button1.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button1.FlatAppearance.BorderSize = 0
        Me.customize_Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button1.ForeColor = System.Drawing.Color.Black
        Me.customize_Button1.Location = New System.Drawing.Point(739, 337)
        Me.customize_Button1.Name = "customize_Button1"
        Me.customize_Button1.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button1.TabIndex = 933
        Me.customize_Button1.Text = "0"
        Me.customize_Button1.UseVisualStyleBackColor = False
        '
        'customize_btn_7
        '
        Me.customize_btn_7.BackColor = System.Drawing.SystemColors.Control
        Me.customize_btn_7.FlatAppearance.BorderSize = 0
        Me.customize_btn_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_btn_7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_btn_7.ForeColor = System.Drawing.Color.Black
        Me.customize_btn_7.Location = New System.Drawing.Point(582, 124)
        Me.customize_btn_7.Name = "customize_btn_7"
        Me.customize_btn_7.Size = New System.Drawing.Size(80, 60)
        Me.customize_btn_7.TabIndex = 778
        Me.customize_btn_7.Text = "7"
        Me.customize_btn_7.UseVisualStyleBackColor = False
        '
        'customize_Button31
        '
        Me.customize_Button31.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button31.FlatAppearance.BorderSize = 0
        Me.customize_Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button31.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button31.ForeColor = System.Drawing.Color.Black
        Me.customize_Button31.Location = New System.Drawing.Point(658, 337)
        Me.customize_Button31.Name = "customize_Button31"
        Me.customize_Button31.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button31.TabIndex = 942
        Me.customize_Button31.Text = "9"
        Me.customize_Button31.UseVisualStyleBackColor = False
        '
        'btn_P2
        '
        Me.btn_P2.BackColor = System.Drawing.Color.White
        Me.btn_P2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_P2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_P2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P2.ForeColor = System.Drawing.Color.Black
        Me.btn_P2.Location = New System.Drawing.Point(67, 3)
        Me.btn_P2.Name = "btn_P2"
        Me.btn_P2.Size = New System.Drawing.Size(65, 35)
        Me.btn_P2.TabIndex = 789
        Me.btn_P2.Text = "P2"
        Me.btn_P2.UseVisualStyleBackColor = False
        Me.btn_P2.Visible = False
        '
        'customize_Button32
        '
        Me.customize_Button32.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button32.FlatAppearance.BorderSize = 0
        Me.customize_Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button32.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button32.ForeColor = System.Drawing.Color.Black
        Me.customize_Button32.Location = New System.Drawing.Point(577, 337)
        Me.customize_Button32.Name = "customize_Button32"
        Me.customize_Button32.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button32.TabIndex = 941
        Me.customize_Button32.Text = "8"
        Me.customize_Button32.UseVisualStyleBackColor = False
        '
        'btn_P3
        '
        Me.btn_P3.BackColor = System.Drawing.Color.White
        Me.btn_P3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_P3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_P3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P3.ForeColor = System.Drawing.Color.Black
        Me.btn_P3.Location = New System.Drawing.Point(131, 3)
        Me.btn_P3.Name = "btn_P3"
        Me.btn_P3.Size = New System.Drawing.Size(65, 35)
        Me.btn_P3.TabIndex = 790
        Me.btn_P3.Text = "P3"
        Me.btn_P3.UseVisualStyleBackColor = False
        Me.btn_P3.Visible = False
        '
        'customize_Button33
        '
        Me.customize_Button33.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button33.FlatAppearance.BorderSize = 0
        Me.customize_Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button33.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button33.ForeColor = System.Drawing.Color.Black
        Me.customize_Button33.Location = New System.Drawing.Point(496, 337)
        Me.customize_Button33.Name = "customize_Button33"
        Me.customize_Button33.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button33.TabIndex = 940
        Me.customize_Button33.Text = "7"
        Me.customize_Button33.UseVisualStyleBackColor = False
        '
        'btn_P4
        '
        Me.btn_P4.BackColor = System.Drawing.Color.White
        Me.btn_P4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_P4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_P4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P4.ForeColor = System.Drawing.Color.Black
        Me.btn_P4.Location = New System.Drawing.Point(195, 3)
        Me.btn_P4.Name = "btn_P4"
        Me.btn_P4.Size = New System.Drawing.Size(65, 35)
        Me.btn_P4.TabIndex = 791
        Me.btn_P4.Text = "P4"
        Me.btn_P4.UseVisualStyleBackColor = False
        Me.btn_P4.Visible = False
        '
        'customize_Button34
        '
        Me.customize_Button34.BackColor = System.Drawing.SystemColors.Control
    End Sub

End Class
