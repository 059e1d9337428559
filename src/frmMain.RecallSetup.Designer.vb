Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        '
        'Label120
        '
        Me.Label120.Size = New System.Drawing.Size(42, 19)
        Me.Label120.TabIndex = 10
        Me.Label120.Text = "Total:"
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Panel17.Location = New System.Drawing.Point(44, 50)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(275, 10)
        Me.Panel17.TabIndex = 5
        '
        'lblProduct_SelectUsual
        '
        Me.lblProduct_SelectUsual.AutoSize = True
        Me.lblProduct_SelectUsual.BackColor = System.Drawing.Color.Transparent
        Me.lblProduct_SelectUsual.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProduct_SelectUsual.ForeColor = System.Drawing.Color.White
        Me.lblProduct_SelectUsual.Location = New System.Drawing.Point(40, 75)
        Me.lblProduct_SelectUsual.Name = "lblProduct_SelectUsual"
        Me.lblProduct_SelectUsual.Size = New System.Drawing.Size(0, 21)
        Me.lblProduct_SelectUsual.TabIndex = 4
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.Label121.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label121.Location = New System.Drawing.Point(11, 15)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(92, 20)
        Me.Label121.TabIndex = 3
        Me.Label121.Text = "Usual Name:"
        '
        'lblSelect_SelectUsual
        '
        Me.lblSelect_SelectUsual.AutoSize = True
        Me.lblSelect_SelectUsual.BackColor = System.Drawing.Color.Transparent
        Me.lblSelect_SelectUsual.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.lblSelect_SelectUsual.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lblSelect_SelectUsual.Location = New System.Drawing.Point(106, 15)
        Me.lblSelect_SelectUsual.Name = "lblSelect_SelectUsual"
        Me.lblSelect_SelectUsual.Size = New System.Drawing.Size(0, 20)
        Me.lblSelect_SelectUsual.TabIndex = 2
        '
        'btnCancelSelectUsual
        '
        Me.btnCancelSelectUsual.BackColor = System.Drawing.Color.White
        Me.btnCancelSelectUsual.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancelSelectUsual.FlatAppearance.BorderSize = 0
        Me.btnCancelSelectUsual.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancelSelectUsual.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelSelectUsual.ForeColor = System.Drawing.Color.Black
        Me.btnCancelSelectUsual.Location = New System.Drawing.Point(700, 548)
        Me.btnCancelSelectUsual.Name = "btnCancelSelectUsual"
        Me.btnCancelSelectUsual.Size = New System.Drawing.Size(129, 80)
        Me.btnCancelSelectUsual.TabIndex = 858
        Me.btnCancelSelectUsual.Text = "&Cancel (Esc)"
        Me.btnCancelSelectUsual.UseVisualStyleBackColor = False
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.TextBox14.Location = New System.Drawing.Point(3000, 22)
        Me.TextBox14.Multiline = True
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(348, 152)
        Me.TextBox14.TabIndex = 958
        '
        'xPanel_Recall
        '
        Me.xPanel_Recall.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_Recall.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_Recall.Controls.Add(Me.inner_Recall)
        Me.xPanel_Recall.Controls.Add(Me.TextBox15)
        Me.xPanel_Recall.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.xPanel_Recall.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_Recall.Name = "xPanel_Recall"
        Me.xPanel_Recall.Size = New System.Drawing.Size(1000, 723)
        Me.xPanel_Recall.TabIndex = 911
        '
        'inner_Recall
        '
        Me.inner_Recall.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_Recall.Controls.Add(Me.btnRecallMore)
        Me.inner_Recall.Controls.Add(Me.lblStatic_Recall)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_31)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_30)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_29)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_28)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_27)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_26)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_25)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_24)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_23)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_22)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_21)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_20)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_19)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_18)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_17)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_16)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_15)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_14)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_13)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_12)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_11)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_10)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_9)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_8)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_7)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_6)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_5)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_4)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_3)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_2)
        Me.inner_Recall.Controls.Add(Me.btn_recall_pro_1)
        Me.inner_Recall.Controls.Add(Me.lblSelect_Recall)
        Me.inner_Recall.Controls.Add(Me.btnCancelRecall)
        Me.inner_Recall.Location = New System.Drawing.Point(20, 0)
        Me.inner_Recall.Name = "inner_Recall"
        Me.inner_Recall.Size = New System.Drawing.Size(960, 723)
        Me.inner_Recall.TabIndex = 967
        '
        'btnRecallMore
        '
        Me.btnRecallMore.BackColor = System.Drawing.Color.Transparent
        Me.btnRecallMore.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnRecallMore.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnRecallMore.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnRecallMore.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnRecallMore.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRecallMore.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecallMore.ForeColor = System.Drawing.Color.Transparent
        Me.btnRecallMore.Location = New System.Drawing.Point(596, 623)
        Me.btnRecallMore.Name = "btnRecallMore"
        Me.btnRecallMore.Size = New System.Drawing.Size(150, 70)
        Me.btnRecallMore.TabIndex = 893
        Me.btnRecallMore.Text = "More >>"
        Me.btnRecallMore.UseVisualStyleBackColor = False
        '
        'lblStatic_Recall
        '
        Me.lblStatic_Recall.AutoSize = True
        Me.lblStatic_Recall.BackColor = System.Drawing.Color.Transparent
        Me.lblStatic_Recall.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.lblStatic_Recall.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblStatic_Recall.Location = New System.Drawing.Point(16, 7)
        Me.lblStatic_Recall.Name = "lblStatic_Recall"
        Me.lblStatic_Recall.Size = New System.Drawing.Size(128, 20)
        Me.lblStatic_Recall.TabIndex = 892
        Me.lblStatic_Recall.Text = "Last Closed Table:"
        '
        'btn_recall_pro_31
        '
        Me.btn_recall_pro_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_31.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_31.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_31.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_31.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_31.Location = New System.Drawing.Point(428, 623)
        Me.btn_recall_pro_31.Name = "btn_recall_pro_31"
        Me.btn_recall_pro_31.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_31.TabIndex = 890
        Me.btn_recall_pro_31.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_31.UseVisualStyleBackColor = False
        Me.btn_recall_pro_31.Visible = False
        '
        'btn_recall_pro_30
        '
        Me.btn_recall_pro_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_30.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_30.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_30.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_30.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_30.Location = New System.Drawing.Point(265, 623)
        Me.btn_recall_pro_30.Name = "btn_recall_pro_30"
        Me.btn_recall_pro_30.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_30.TabIndex = 889
        Me.btn_recall_pro_30.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_30.UseVisualStyleBackColor = False
        Me.btn_recall_pro_30.Visible = False
        '
        'btn_recall_pro_29
        '
        Me.btn_recall_pro_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_29.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_29.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_29.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_29.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_29.Location = New System.Drawing.Point(99, 623)
        Me.btn_recall_pro_29.Name = "btn_recall_pro_29"
        Me.btn_recall_pro_29.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_29.TabIndex = 888
        Me.btn_recall_pro_29.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_29.UseVisualStyleBackColor = False
        Me.btn_recall_pro_29.Visible = False
        '
        'btn_recall_pro_28
        '
        Me.btn_recall_pro_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_28.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_28.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_28.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_28.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_28.Location = New System.Drawing.Point(596, 539)
        Me.btn_recall_pro_28.Name = "btn_recall_pro_28"
        Me.btn_recall_pro_28.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_28.TabIndex = 887
        Me.btn_recall_pro_28.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_28.UseVisualStyleBackColor = False
        Me.btn_recall_pro_28.Visible = False
        '
        'btn_recall_pro_27
        '
        Me.btn_recall_pro_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_27.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_27.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_27.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_27.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_27.Location = New System.Drawing.Point(428, 539)
        Me.btn_recall_pro_27.Name = "btn_recall_pro_27"
        Me.btn_recall_pro_27.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_27.TabIndex = 886
        Me.btn_recall_pro_27.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_27.UseVisualStyleBackColor = False
        Me.btn_recall_pro_27.Visible = False
        '
        'btn_recall_pro_26
        '
        Me.btn_recall_pro_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_26.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_26.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_26.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_26.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_26.Location = New System.Drawing.Point(265, 539)
        Me.btn_recall_pro_26.Name = "btn_recall_pro_26"
        Me.btn_recall_pro_26.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_26.TabIndex = 885
        Me.btn_recall_pro_26.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_26.UseVisualStyleBackColor = False
        Me.btn_recall_pro_26.Visible = False
        '
        'btn_recall_pro_25
        '
        Me.btn_recall_pro_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_25.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_25.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_25.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_25.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_25.Location = New System.Drawing.Point(99, 539)
        Me.btn_recall_pro_25.Name = "btn_recall_pro_25"
        Me.btn_recall_pro_25.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_25.TabIndex = 884
        Me.btn_recall_pro_25.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_25.UseVisualStyleBackColor = False
        Me.btn_recall_pro_25.Visible = False
        '
        'btn_recall_pro_24
        '
        Me.btn_recall_pro_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_24.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_24.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_24.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_24.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_24.Location = New System.Drawing.Point(596, 456)
        Me.btn_recall_pro_24.Name = "btn_recall_pro_24"
        Me.btn_recall_pro_24.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_24.TabIndex = 883
        Me.btn_recall_pro_24.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 2"
        Me.btn_recall_pro_24.UseVisualStyleBackColor = False
        Me.btn_recall_pro_24.Visible = False
        '
        'btn_recall_pro_23
        '
        Me.btn_recall_pro_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_23.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_23.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_23.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_23.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_23.Location = New System.Drawing.Point(428, 456)
        Me.btn_recall_pro_23.Name = "btn_recall_pro_23"
        Me.btn_recall_pro_23.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_23.TabIndex = 882
        Me.btn_recall_pro_23.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 1"
        Me.btn_recall_pro_23.UseVisualStyleBackColor = False
        Me.btn_recall_pro_23.Visible = False
        '
        'btn_recall_pro_22
        '
        Me.btn_recall_pro_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_22.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_22.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_22.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_22.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_22.Location = New System.Drawing.Point(265, 456)
        Me.btn_recall_pro_22.Name = "btn_recall_pro_22"
        Me.btn_recall_pro_22.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_22.TabIndex = 881
        Me.btn_recall_pro_22.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_22.UseVisualStyleBackColor = False
        Me.btn_recall_pro_22.Visible = False
        '
        'btn_recall_pro_21
        '
        Me.btn_recall_pro_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_21.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_21.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_21.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_21.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_21.Location = New System.Drawing.Point(99, 456)
        Me.btn_recall_pro_21.Name = "btn_recall_pro_21"
        Me.btn_recall_pro_21.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_21.TabIndex = 880
        Me.btn_recall_pro_21.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 2"
        Me.btn_recall_pro_21.UseVisualStyleBackColor = False
        Me.btn_recall_pro_21.Visible = False
        '
        'btn_recall_pro_20
        '
        Me.btn_recall_pro_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_20.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_20.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_20.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_20.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_20.Location = New System.Drawing.Point(596, 373)
        Me.btn_recall_pro_20.Name = "btn_recall_pro_20"
        Me.btn_recall_pro_20.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_20.TabIndex = 879
        Me.btn_recall_pro_20.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 1"
        Me.btn_recall_pro_20.UseVisualStyleBackColor = False
        Me.btn_recall_pro_20.Visible = False
        '
        'btn_recall_pro_19
        '
        Me.btn_recall_pro_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_19.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_19.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_19.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_19.Location = New System.Drawing.Point(428, 372)
        Me.btn_recall_pro_19.Name = "btn_recall_pro_19"
        Me.btn_recall_pro_19.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_19.TabIndex = 878
        Me.btn_recall_pro_19.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_19.UseVisualStyleBackColor = False
        Me.btn_recall_pro_19.Visible = False
        '
        'btn_recall_pro_18
        '
        Me.btn_recall_pro_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_18.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_18.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_18.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_18.Location = New System.Drawing.Point(265, 372)
        Me.btn_recall_pro_18.Name = "btn_recall_pro_18"
        Me.btn_recall_pro_18.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_18.TabIndex = 877
        Me.btn_recall_pro_18.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 2"
        Me.btn_recall_pro_18.UseVisualStyleBackColor = False
        Me.btn_recall_pro_18.Visible = False
        '
        'btn_recall_pro_17
        '
        Me.btn_recall_pro_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_17.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_17.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_17.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_17.Location = New System.Drawing.Point(99, 372)
        Me.btn_recall_pro_17.Name = "btn_recall_pro_17"
        Me.btn_recall_pro_17.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_17.TabIndex = 876
        Me.btn_recall_pro_17.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 1"
        Me.btn_recall_pro_17.UseVisualStyleBackColor = False
        Me.btn_recall_pro_17.Visible = False
        '
        'btn_recall_pro_16
        '
        Me.btn_recall_pro_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_16.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_16.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_16.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_16.Location = New System.Drawing.Point(596, 288)
        Me.btn_recall_pro_16.Name = "btn_recall_pro_16"
        Me.btn_recall_pro_16.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_16.TabIndex = 875
        Me.btn_recall_pro_16.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_16.UseVisualStyleBackColor = False
        Me.btn_recall_pro_16.Visible = False
        '
        'btn_recall_pro_15
        '
        Me.btn_recall_pro_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_15.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_15.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_15.Location = New System.Drawing.Point(428, 288)
        Me.btn_recall_pro_15.Name = "btn_recall_pro_15"
        Me.btn_recall_pro_15.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_15.TabIndex = 874
        Me.btn_recall_pro_15.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_15.UseVisualStyleBackColor = False
        Me.btn_recall_pro_15.Visible = False
        '
        'btn_recall_pro_14
        '
        Me.btn_recall_pro_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_14.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_14.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_14.Location = New System.Drawing.Point(265, 288)
        Me.btn_recall_pro_14.Name = "btn_recall_pro_14"
        Me.btn_recall_pro_14.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_14.TabIndex = 873
        Me.btn_recall_pro_14.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_14.UseVisualStyleBackColor = False
        Me.btn_recall_pro_14.Visible = False
        '
        'btn_recall_pro_13
        '
        Me.btn_recall_pro_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_13.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_13.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_13.Location = New System.Drawing.Point(99, 288)
        Me.btn_recall_pro_13.Name = "btn_recall_pro_13"
        Me.btn_recall_pro_13.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_13.TabIndex = 872
        Me.btn_recall_pro_13.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_13.UseVisualStyleBackColor = False
        Me.btn_recall_pro_13.Visible = False
        '
        'btn_recall_pro_12
        '
        Me.btn_recall_pro_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_12.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_12.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_12.Location = New System.Drawing.Point(596, 203)
        Me.btn_recall_pro_12.Name = "btn_recall_pro_12"
        Me.btn_recall_pro_12.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_12.TabIndex = 871
        Me.btn_recall_pro_12.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_12.UseVisualStyleBackColor = False
        Me.btn_recall_pro_12.Visible = False
        '
        'btn_recall_pro_11
        '
        Me.btn_recall_pro_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_11.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_11.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_11.Location = New System.Drawing.Point(428, 203)
        Me.btn_recall_pro_11.Name = "btn_recall_pro_11"
        Me.btn_recall_pro_11.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_11.TabIndex = 870
        Me.btn_recall_pro_11.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_11.UseVisualStyleBackColor = False
        Me.btn_recall_pro_11.Visible = False
        '
        'btn_recall_pro_10
        '
        Me.btn_recall_pro_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_10.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_10.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_10.Location = New System.Drawing.Point(265, 203)
        Me.btn_recall_pro_10.Name = "btn_recall_pro_10"
        Me.btn_recall_pro_10.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_10.TabIndex = 869
        Me.btn_recall_pro_10.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_10.UseVisualStyleBackColor = False
        Me.btn_recall_pro_10.Visible = False
        '
        'btn_recall_pro_9
        '
        Me.btn_recall_pro_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_9.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_9.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_9.Location = New System.Drawing.Point(99, 203)
        Me.btn_recall_pro_9.Name = "btn_recall_pro_9"
        Me.btn_recall_pro_9.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_9.TabIndex = 868
        Me.btn_recall_pro_9.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_9.UseVisualStyleBackColor = False
        Me.btn_recall_pro_9.Visible = False
        '
        'btn_recall_pro_8
        '
        Me.btn_recall_pro_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_8.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_8.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_8.Location = New System.Drawing.Point(596, 120)
        Me.btn_recall_pro_8.Name = "btn_recall_pro_8"
        Me.btn_recall_pro_8.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_8.TabIndex = 867
        Me.btn_recall_pro_8.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 2"
        Me.btn_recall_pro_8.UseVisualStyleBackColor = False
        Me.btn_recall_pro_8.Visible = False
        '
        'btn_recall_pro_7
        '
        Me.btn_recall_pro_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_7.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_7.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_7.Location = New System.Drawing.Point(428, 120)
        Me.btn_recall_pro_7.Name = "btn_recall_pro_7"
        Me.btn_recall_pro_7.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_7.TabIndex = 866
        Me.btn_recall_pro_7.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 1"
        Me.btn_recall_pro_7.UseVisualStyleBackColor = False
        Me.btn_recall_pro_7.Visible = False
        '
        'btn_recall_pro_6
        '
        Me.btn_recall_pro_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_6.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_6.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_6.Location = New System.Drawing.Point(265, 120)
        Me.btn_recall_pro_6.Name = "btn_recall_pro_6"
        Me.btn_recall_pro_6.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_6.TabIndex = 865
        Me.btn_recall_pro_6.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_6.UseVisualStyleBackColor = False
        Me.btn_recall_pro_6.Visible = False
        '
        'btn_recall_pro_5
        '
        Me.btn_recall_pro_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_5.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_5.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_5.Location = New System.Drawing.Point(99, 120)
        Me.btn_recall_pro_5.Name = "btn_recall_pro_5"
        Me.btn_recall_pro_5.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_5.TabIndex = 864
        Me.btn_recall_pro_5.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 2"
        Me.btn_recall_pro_5.UseVisualStyleBackColor = False
        Me.btn_recall_pro_5.Visible = False
        '
        'btn_recall_pro_4
        '
        Me.btn_recall_pro_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_4.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_4.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_4.Location = New System.Drawing.Point(596, 37)
        Me.btn_recall_pro_4.Name = "btn_recall_pro_4"
        Me.btn_recall_pro_4.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_4.TabIndex = 863
        Me.btn_recall_pro_4.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 1"
        Me.btn_recall_pro_4.UseVisualStyleBackColor = False
        Me.btn_recall_pro_4.Visible = False
        '
        'btn_recall_pro_3
        '
        Me.btn_recall_pro_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_3.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_3.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_3.Location = New System.Drawing.Point(428, 36)
        Me.btn_recall_pro_3.Name = "btn_recall_pro_3"
        Me.btn_recall_pro_3.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_3.TabIndex = 862
        Me.btn_recall_pro_3.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 3"
        Me.btn_recall_pro_3.UseVisualStyleBackColor = False
        Me.btn_recall_pro_3.Visible = False
        '
        'btn_recall_pro_2
        '
        Me.btn_recall_pro_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_recall_pro_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_2.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_2.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_2.Location = New System.Drawing.Point(265, 36)
        Me.btn_recall_pro_2.Name = "btn_recall_pro_2"
        Me.btn_recall_pro_2.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_2.TabIndex = 861
        Me.btn_recall_pro_2.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 2"
        Me.btn_recall_pro_2.UseVisualStyleBackColor = False
        Me.btn_recall_pro_2.Visible = False
        '
        'btn_recall_pro_1
        '
        Me.btn_recall_pro_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_recall_pro_1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_recall_pro_1.FlatAppearance.BorderSize = 0
        Me.btn_recall_pro_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_recall_pro_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_recall_pro_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_recall_pro_1.ForeColor = System.Drawing.Color.White
        Me.btn_recall_pro_1.Location = New System.Drawing.Point(99, 36)
        Me.btn_recall_pro_1.Name = "btn_recall_pro_1"
        Me.btn_recall_pro_1.Size = New System.Drawing.Size(150, 70)
        Me.btn_recall_pro_1.TabIndex = 860
        Me.btn_recall_pro_1.Text = "Re-Open " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table 1"
        Me.btn_recall_pro_1.UseVisualStyleBackColor = False
        Me.btn_recall_pro_1.Visible = False
        '
        'lblSelect_Recall
        '
        Me.lblSelect_Recall.AutoSize = True
        Me.lblSelect_Recall.BackColor = System.Drawing.Color.Transparent
        Me.lblSelect_Recall.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.lblSelect_Recall.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lblSelect_Recall.Location = New System.Drawing.Point(155, 7)
        Me.lblSelect_Recall.Name = "lblSelect_Recall"
        Me.lblSelect_Recall.Size = New System.Drawing.Size(0, 20)
        Me.lblSelect_Recall.TabIndex = 859
        '
        'btnCancelRecall
        '
        Me.btnCancelRecall.BackColor = System.Drawing.Color.White
        Me.btnCancelRecall.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancelRecall.FlatAppearance.BorderSize = 0
        Me.btnCancelRecall.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancelRecall.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelRecall.ForeColor = System.Drawing.Color.Black
        Me.btnCancelRecall.Location = New System.Drawing.Point(770, 34)
        Me.btnCancelRecall.Name = "btnCancelRecall"
        Me.btnCancelRecall.Size = New System.Drawing.Size(129, 80)
        Me.btnCancelRecall.TabIndex = 858
        Me.btnCancelRecall.Text = "&Cancel (Esc)"
        Me.btnCancelRecall.UseVisualStyleBackColor = False
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox15.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.TextBox15.Location = New System.Drawing.Point(3000, 22)
        Me.TextBox15.Multiline = True
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(348, 152)
        Me.TextBox15.TabIndex = 958
        '
        'xPanel_TillExpenses
        '
        Me.xPanel_TillExpenses.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_TillExpenses.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_TillExpenses.Controls.Add(Me.inner_TillExpenses)
        Me.xPanel_TillExpenses.Controls.Add(Me.TextBox16)
        Me.xPanel_TillExpenses.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.xPanel_TillExpenses.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_TillExpenses.Name = "xPanel_TillExpenses"
        Me.xPanel_TillExpenses.Size = New System.Drawing.Size(1000, 723)
        Me.xPanel_TillExpenses.TabIndex = 912
        '
        'inner_TillExpenses
        '
        Me.inner_TillExpenses.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button43)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button41)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button40)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button22)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button21)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button23)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button7)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button8)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button20)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button24)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button6)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button9)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button19)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button1)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button16)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button31)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button5)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button32)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button10)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button33)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button18)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button34)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button15)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button35)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button4)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button36)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button11)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button37)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button17)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button38)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button14)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button39)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button3)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button28)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button12)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button27)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button26)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button25)
        Me.inner_TillExpenses.Controls.Add(Me.tillExpenseNote_Button13)
        Me.inner_TillExpenses.Controls.Add(Me.chkWages_TillExpenses)
        Me.inner_TillExpenses.Controls.Add(Me.Label122)
        Me.inner_TillExpenses.Controls.Add(Me.btn_7_TillExpenses)
        Me.inner_TillExpenses.Controls.Add(Me.Label123)
        Me.inner_TillExpenses.Controls.Add(Me.btn_8_TillExpenses)
        Me.inner_TillExpenses.Controls.Add(Me.t_notes_TillExpenses)
        Me.inner_TillExpenses.Controls.Add(Me.btn_9_TillExpenses)
        Me.inner_TillExpenses.Controls.Add(Me.lblAmount_TillExpenses)
        Me.inner_TillExpenses.Controls.Add(Me.btn_4_TillExpenses)
    End Sub

End Class
