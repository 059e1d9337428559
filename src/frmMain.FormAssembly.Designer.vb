Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart29()
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
      Me.btn20Cents_i.BackgroundImage = My.Resources._20_cents
      Me.btn20Cents_i.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
      Me.btn20Cents_i.Location = New System.Drawing.Point(449, 170)
      Me.btn20Cents_i.Name = "btn20Cents_i"
      Me.btn20Cents_i.Size = New System.Drawing.Size(58, 58)
      Me.btn20Cents_i.TabIndex = 877
      Me.btn20Cents_i.TabStop = False
      Me.btn50Cents_i.BackgroundImage = My.Resources._50_cents
      Me.btn50Cents_i.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
      Me.btn50Cents_i.Location = New System.Drawing.Point(449, 113)
      Me.btn50Cents_i.Name = "btn50Cents_i"
      Me.btn50Cents_i.Size = New System.Drawing.Size(57, 57)
      Me.btn50Cents_i.TabIndex = 876
      Me.btn50Cents_i.TabStop = False
      Me.btn1Dollar_i.BackgroundImage = My.Resources._1_dollar
      Me.btn1Dollar_i.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
      Me.btn1Dollar_i.Location = New System.Drawing.Point(449, 56)
      Me.btn1Dollar_i.Name = "btn1Dollar_i"
      Me.btn1Dollar_i.Size = New System.Drawing.Size(57, 57)
      Me.btn1Dollar_i.TabIndex = 875
      Me.btn1Dollar_i.TabStop = False
      Me.btn2Dollars_i.BackgroundImage = My.Resources._2_dollar
      Me.btn2Dollars_i.Location = New System.Drawing.Point(449, -1)
      Me.btn2Dollars_i.Name = "btn2Dollars_i"
      Me.btn2Dollars_i.Size = New System.Drawing.Size(55, 55)
      Me.btn2Dollars_i.TabIndex = 874
      Me.btn2Dollars_i.TabStop = False
      Me.btnCancelPayTakeaway_i.BackColor = System.Drawing.Color.White
      Me.btnCancelPayTakeaway_i.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
      Me.btnCancelPayTakeaway_i.FlatAppearance.BorderSize = 0
      Me.btnCancelPayTakeaway_i.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btnCancelPayTakeaway_i.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.btnCancelPayTakeaway_i.ForeColor = System.Drawing.Color.Black
      Me.btnCancelPayTakeaway_i.Location = New System.Drawing.Point(700, 548)
      Me.btnCancelPayTakeaway_i.Name = "btnCancelPayTakeaway_i"
      Me.btnCancelPayTakeaway_i.Size = New System.Drawing.Size(129, 80)
      Me.btnCancelPayTakeaway_i.TabIndex = 858
      Me.btnCancelPayTakeaway_i.Text = "&Cancel (Esc)"
      Me.btnCancelPayTakeaway_i.UseVisualStyleBackColor = False
      Me.btn_7_i.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
      Me.btn_7_i.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
      Me.btn_7_i.FlatAppearance.BorderSize = 0
      Me.btn_7_i.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btn_7_i.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.btn_7_i.ForeColor = System.Drawing.Color.White
      Me.btn_7_i.Location = New System.Drawing.Point(9, 0)
      Me.btn_7_i.Name = "btn_7_i"
      Me.btn_7_i.Size = New System.Drawing.Size(85, 72)
      Me.btn_7_i.TabIndex = 688
      Me.btn_7_i.Text = "7"
      Me.btn_7_i.UseVisualStyleBackColor = False
      Me.lblTotal_2_i.AutoSize = True
      Me.lblTotal_2_i.BackColor = System.Drawing.Color.Transparent
      Me.lblTotal_2_i.Font = New System.Drawing.Font("Segoe UI", 32.0!)
      Me.lblTotal_2_i.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
      Me.lblTotal_2_i.Location = New System.Drawing.Point(612, 304)
      Me.lblTotal_2_i.Name = "lblTotal_2_i"
      Me.lblTotal_2_i.Size = New System.Drawing.Size(126, 59)
      Me.lblTotal_2_i.TabIndex = 768
      Me.lblTotal_2_i.Text = "$0.00"
      Me.Label160.AutoSize = True
      Me.Label160.BackColor = System.Drawing.Color.Transparent
      Me.Label160.Font = New System.Drawing.Font("Segoe UI", 11.75!)
      Me.Label160.ForeColor = System.Drawing.Color.DarkGray
      Me.Label160.Location = New System.Drawing.Point(584, 412)
      Me.Label160.Name = "Label160"
      Me.Label160.Size = New System.Drawing.Size(69, 21)
      Me.Label160.TabIndex = 724
      Me.Label160.Text = "Amount:"
      Me.btnClearLast_i.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
      Me.btnClearLast_i.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
      Me.btnClearLast_i.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
      Me.btnClearLast_i.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btnClearLast_i.Font = New System.Drawing.Font("Segoe UI", 12.75!)
      Me.btnClearLast_i.ForeColor = System.Drawing.Color.White
      Me.btnClearLast_i.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
      Me.btnClearLast_i.Location = New System.Drawing.Point(9, 409)
      Me.btnClearLast_i.Name = "btnClearLast_i"
      Me.btnClearLast_i.Size = New System.Drawing.Size(440, 71)
      Me.btnClearLast_i.TabIndex = 767
      Me.btnClearLast_i.Text = "Clear" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pay"
      Me.btnClearLast_i.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      Me.btnClearLast_i.UseVisualStyleBackColor = False
      Me.txtAmountEntered_i.BackColor = System.Drawing.Color.LightGray
      Me.txtAmountEntered_i.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.txtAmountEntered_i.Font = New System.Drawing.Font("Segoe UI", 14.25!)
      Me.txtAmountEntered_i.Location = New System.Drawing.Point(657, 400)
      Me.txtAmountEntered_i.Name = "txtAmountEntered_i"
      Me.txtAmountEntered_i.ReadOnly = True
      Me.txtAmountEntered_i.Size = New System.Drawing.Size(162, 33)
      Me.txtAmountEntered_i.TabIndex = 687
      Me.txtAmountEntered_i.Text = "$0.00"
      Me.txtAmountEntered_i.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.TextBox25.BackColor = System.Drawing.Color.LightGray
      Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.TextBox25.Font = New System.Drawing.Font("Segoe UI", 17.75!)
      Me.TextBox25.ForeColor = System.Drawing.Color.Black
      Me.TextBox25.Location = New System.Drawing.Point(622, 442)
      Me.TextBox25.Name = "TextBox25"
      Me.TextBox25.ReadOnly = True
      Me.TextBox25.Size = New System.Drawing.Size(197, 39)
      Me.TextBox25.TabIndex = 686
      Me.TextBox25.Text = "$0.00"
      Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.btn50Dollars_i.BackColor = System.Drawing.Color.Gray
      Me.btn50Dollars_i.BackgroundImage = My.Resources._50Dollars
      Me.btn50Dollars_i.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
      Me.btn50Dollars_i.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
      Me.btn50Dollars_i.FlatAppearance.BorderSize = 0
      Me.btn50Dollars_i.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.btn50Dollars_i.ForeColor = System.Drawing.Color.White
      Me.btn50Dollars_i.Location = New System.Drawing.Point(269, 218)
      Me.btn50Dollars_i.Name = "btn50Dollars_i"
      Me.btn50Dollars_i.Size = New System.Drawing.Size(180, 74)
      Me.btn50Dollars_i.TabIndex = 765
      Me.btn50Dollars_i.UseVisualStyleBackColor = False
      Me.Label163.AutoSize = True
      Me.Label163.BackColor = System.Drawing.Color.Transparent
      Me.Label163.Font = New System.Drawing.Font("Segoe UI", 11.75!)
      Me.Label163.ForeColor = System.Drawing.Color.White
      Me.Label163.Location = New System.Drawing.Point(553, 458)
      Me.Label163.Name = "Label163"
      Me.Label163.Size = New System.Drawing.Size(66, 21)
      Me.Label163.TabIndex = 685
      Me.Label163.Text = "Change:"
      Me.btn20Dollars_i.BackColor = System.Drawing.Color.Gray
      Me.btn20Dollars_i.BackgroundImage = My.Resources._20Dollars
      Me.btn20Dollars_i.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
      Me.btn20Dollars_i.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
      Me.btn20Dollars_i.FlatAppearance.BorderSize = 0
      Me.btn20Dollars_i.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.btn20Dollars_i.ForeColor = System.Drawing.Color.White
      Me.btn20Dollars_i.Location = New System.Drawing.Point(269, 145)
      Me.btn20Dollars_i.Name = "btn20Dollars_i"
      Me.btn20Dollars_i.Size = New System.Drawing.Size(180, 74)
      Me.btn20Dollars_i.TabIndex = 764
      Me.btn20Dollars_i.UseVisualStyleBackColor = False
      Me.txtTotal_i.BackColor = System.Drawing.Color.Gray
      Me.txtTotal_i.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.txtTotal_i.Font = New System.Drawing.Font("Segoe UI", 14.25!)
      Me.txtTotal_i.ForeColor = System.Drawing.Color.White
      Me.txtTotal_i.Location = New System.Drawing.Point(657, 368)
      Me.txtTotal_i.Name = "txtTotal_i"
      Me.txtTotal_i.ReadOnly = True
      Me.txtTotal_i.Size = New System.Drawing.Size(162, 33)
      Me.txtTotal_i.TabIndex = 683
      Me.txtTotal_i.Text = "$0.00"
      Me.txtTotal_i.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.btn10Dollars_i.BackColor = System.Drawing.Color.Gray
      Me.btn10Dollars_i.BackgroundImage = My.Resources._10Dollars
      Me.btn10Dollars_i.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
      Me.btn10Dollars_i.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
      Me.btn10Dollars_i.FlatAppearance.BorderSize = 0
      Me.btn10Dollars_i.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.btn10Dollars_i.ForeColor = System.Drawing.Color.White
      Me.btn10Dollars_i.Location = New System.Drawing.Point(269, 72)
      Me.btn10Dollars_i.Name = "btn10Dollars_i"
      Me.btn10Dollars_i.Size = New System.Drawing.Size(180, 74)
      Me.btn10Dollars_i.TabIndex = 763
      Me.btn10Dollars_i.UseVisualStyleBackColor = False
      Me.Label165.AutoSize = True
      Me.Label165.BackColor = System.Drawing.Color.Transparent
      Me.Label165.Font = New System.Drawing.Font("Segoe UI", 11.75!)
      Me.Label165.ForeColor = System.Drawing.Color.DarkGray
      Me.Label165.Location = New System.Drawing.Point(567, 379)
      Me.Label165.Name = "Label165"
      Me.Label165.Size = New System.Drawing.Size(88, 21)
      Me.Label165.TabIndex = 682
      Me.Label165.Text = "Remaining:"
      Me.btn5Dollars_i.BackColor = System.Drawing.Color.Gray
      Me.btn5Dollars_i.BackgroundImage = My.Resources._5Dollars
      Me.btn5Dollars_i.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
      Me.btn5Dollars_i.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
      Me.btn5Dollars_i.FlatAppearance.BorderSize = 0
      Me.btn5Dollars_i.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.btn5Dollars_i.ForeColor = System.Drawing.Color.White
      Me.btn5Dollars_i.Location = New System.Drawing.Point(269, -1)
      Me.btn5Dollars_i.Name = "btn5Dollars_i"
      Me.btn5Dollars_i.Size = New System.Drawing.Size(180, 74)
      Me.btn5Dollars_i.TabIndex = 762
      Me.btn5Dollars_i.UseVisualStyleBackColor = False
      Me.btnCash_i.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
      Me.btnCash_i.BackgroundImage = My.Resources.payCash
      Me.btnCash_i.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
      Me.btnCash_i.FlatAppearance.BorderColor = System.Drawing.Color.White
      Me.btnCash_i.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btnCash_i.Font = New System.Drawing.Font("Segoe UI", 12.75!)
      Me.btnCash_i.ForeColor = System.Drawing.Color.White
      Me.btnCash_i.Location = New System.Drawing.Point(547, 3)
      Me.btnCash_i.Name = "btnCash_i"
      Me.btnCash_i.Size = New System.Drawing.Size(272, 298)
      Me.btnCash_i.TabIndex = 7
      Me.btnCash_i.Text = "Cash"
      Me.btnCash_i.TextAlign = System.Drawing.ContentAlignment.BottomCenter
      Me.btnCash_i.UseVisualStyleBackColor = False
      Me.lblAlreadyPaid_i.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
      Me.lblAlreadyPaid_i.BorderStyle = System.Windows.Forms.BorderStyle.None
      Me.lblAlreadyPaid_i.Font = New System.Drawing.Font("Segoe UI", 14.75!)
      Me.lblAlreadyPaid_i.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
      Me.lblAlreadyPaid_i.Location = New System.Drawing.Point(9, 300)
      Me.lblAlreadyPaid_i.Multiline = True
      Me.lblAlreadyPaid_i.Name = "lblAlreadyPaid_i"
      Me.lblAlreadyPaid_i.ReadOnly = True
      Me.lblAlreadyPaid_i.Size = New System.Drawing.Size(440, 100)
      Me.lblAlreadyPaid_i.TabIndex = 761
      Me.btn_Dot_i.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
      Me.btn_Dot_i.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
      Me.btn_Dot_i.FlatAppearance.BorderSize = 0
      Me.btn_Dot_i.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btn_Dot_i.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.btn_Dot_i.ForeColor = System.Drawing.Color.White
      Me.btn_Dot_i.Location = New System.Drawing.Point(181, 219)
      Me.btn_Dot_i.Name = "btn_Dot_i"
      Me.btn_Dot_i.Size = New System.Drawing.Size(85, 72)
      Me.btn_Dot_i.TabIndex = 698
      Me.btn_Dot_i.Text = "."
      Me.btn_Dot_i.UseVisualStyleBackColor = False
      Me.btn_0_i.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
      Me.btn_0_i.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
      Me.btn_0_i.FlatAppearance.BorderSize = 0
      Me.btn_0_i.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btn_0_i.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.btn_0_i.ForeColor = System.Drawing.Color.White
      Me.btn_0_i.Location = New System.Drawing.Point(9, 219)
      Me.btn_0_i.Name = "btn_0_i"
      Me.btn_0_i.Size = New System.Drawing.Size(171, 72)
      Me.btn_0_i.TabIndex = 697
      Me.btn_0_i.Text = "0"
      Me.btn_0_i.UseVisualStyleBackColor = False
      Me.btn_3_i.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
      Me.btn_3_i.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
      Me.btn_3_i.FlatAppearance.BorderSize = 0
      Me.btn_3_i.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btn_3_i.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.btn_3_i.ForeColor = System.Drawing.Color.White
      Me.btn_3_i.Location = New System.Drawing.Point(181, 146)
      Me.btn_3_i.Name = "btn_3_i"
      Me.btn_3_i.Size = New System.Drawing.Size(85, 72)
      Me.btn_3_i.TabIndex = 696
      Me.btn_3_i.Text = "3"
      Me.btn_3_i.UseVisualStyleBackColor = False
      Me.btn_8_i.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
      Me.btn_8_i.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
      Me.btn_8_i.FlatAppearance.BorderSize = 0
      Me.btn_8_i.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btn_8_i.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.btn_8_i.ForeColor = System.Drawing.Color.White
      Me.btn_8_i.Location = New System.Drawing.Point(95, 0)
      Me.btn_8_i.Name = "btn_8_i"
      Me.btn_8_i.Size = New System.Drawing.Size(85, 72)
      Me.btn_8_i.TabIndex = 689
      Me.btn_8_i.Text = "8"
      Me.btn_8_i.UseVisualStyleBackColor = False
      Me.btn_2_i.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
      Me.btn_2_i.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
      Me.btn_2_i.FlatAppearance.BorderSize = 0
      Me.btn_2_i.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btn_2_i.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.btn_2_i.ForeColor = System.Drawing.Color.White
      Me.btn_2_i.Location = New System.Drawing.Point(95, 146)
      Me.btn_2_i.Name = "btn_2_i"
      Me.btn_2_i.Size = New System.Drawing.Size(85, 72)
      Me.btn_2_i.TabIndex = 695
      Me.btn_2_i.Text = "2"
      Me.btn_2_i.UseVisualStyleBackColor = False
      Me.btn_9_i.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
      Me.btn_9_i.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
      Me.btn_9_i.FlatAppearance.BorderSize = 0
      Me.btn_9_i.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btn_9_i.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.btn_9_i.ForeColor = System.Drawing.Color.White
      Me.btn_9_i.Location = New System.Drawing.Point(181, 0)
      Me.btn_9_i.Name = "btn_9_i"
      Me.btn_9_i.Size = New System.Drawing.Size(85, 72)
      Me.btn_9_i.TabIndex = 690
      Me.btn_9_i.Text = "9"
      Me.btn_9_i.UseVisualStyleBackColor = False
      Me.btn_1_i.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
      Me.btn_1_i.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
      Me.btn_1_i.FlatAppearance.BorderSize = 0
      Me.btn_1_i.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btn_1_i.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.btn_1_i.ForeColor = System.Drawing.Color.White
      Me.btn_1_i.Location = New System.Drawing.Point(9, 146)
      Me.btn_1_i.Name = "btn_1_i"
      Me.btn_1_i.Size = New System.Drawing.Size(85, 72)
      Me.btn_1_i.TabIndex = 694
      Me.btn_1_i.Text = "1"
      Me.btn_1_i.UseVisualStyleBackColor = False
      Me.btn_4_i.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
      Me.btn_4_i.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
      Me.btn_4_i.FlatAppearance.BorderSize = 0
      Me.btn_4_i.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btn_4_i.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.btn_4_i.ForeColor = System.Drawing.Color.White
      Me.btn_4_i.Location = New System.Drawing.Point(9, 73)
      Me.btn_4_i.Name = "btn_4_i"
      Me.btn_4_i.Size = New System.Drawing.Size(85, 72)
      Me.btn_4_i.TabIndex = 691
      Me.btn_4_i.Text = "4"
      Me.btn_4_i.UseVisualStyleBackColor = False
      Me.btn_6_i.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
      Me.btn_6_i.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
      Me.btn_6_i.FlatAppearance.BorderSize = 0
      Me.btn_6_i.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btn_6_i.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.btn_6_i.ForeColor = System.Drawing.Color.White
      Me.btn_6_i.Location = New System.Drawing.Point(181, 73)
      Me.btn_6_i.Name = "btn_6_i"
      Me.btn_6_i.Size = New System.Drawing.Size(85, 72)
      Me.btn_6_i.TabIndex = 693
      Me.btn_6_i.Text = "6"
      Me.btn_6_i.UseVisualStyleBackColor = False
      Me.btn_5_i.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
      Me.btn_5_i.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
      Me.btn_5_i.FlatAppearance.BorderSize = 0
      Me.btn_5_i.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btn_5_i.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.btn_5_i.ForeColor = System.Drawing.Color.White
      Me.btn_5_i.Location = New System.Drawing.Point(95, 73)
      Me.btn_5_i.Name = "btn_5_i"
      Me.btn_5_i.Size = New System.Drawing.Size(85, 72)
      Me.btn_5_i.TabIndex = 692
      Me.btn_5_i.Text = "5"
      Me.btn_5_i.UseVisualStyleBackColor = False
      Me.TextBox26.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
      Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.None
      Me.TextBox26.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.TextBox26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
      Me.TextBox26.Location = New System.Drawing.Point(3000, 22)
      Me.TextBox26.Multiline = True
      Me.TextBox26.Name = "TextBox26"
      Me.TextBox26.ReadOnly = True
      Me.TextBox26.Size = New System.Drawing.Size(348, 152)
      Me.TextBox26.TabIndex = 958
      Me.dgSales.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
      Me.dgSales.Location = New System.Drawing.Point(5000, 5000)
      Me.dgSales.Name = "dgSales"
      Me.dgSales.Size = New System.Drawing.Size(24, 22)
      Me.dgSales.TabIndex = 923
      Me.dgSales.Visible = False
      Me.Timer2.Interval = 1000
      Me.btnEnd.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
      Me.btnEnd.BackgroundImage = My.Resources.btnExitPOS
      Me.btnEnd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
      Me.btnEnd.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
      Me.btnEnd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btnEnd.Font = New System.Drawing.Font("Segoe UI", 10.05!)
      Me.btnEnd.ForeColor = System.Drawing.Color.Gray
      Me.btnEnd.Location = New System.Drawing.Point(5000, 5000)
      Me.btnEnd.Name = "btnEnd"
      Me.btnEnd.Size = New System.Drawing.Size(100, 40)
      Me.btnEnd.TabIndex = 895
      Me.btnEnd.Text = "&Exit POS"
      Me.btnEnd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      Me.btnEnd.UseVisualStyleBackColor = False
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
      Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
      Me.ClientSize = New System.Drawing.Size(1024, 742)
      Me.Controls.Add(Me.dgSales)
      Me.Controls.Add(Me.xPanel_PayiTakeOut)
      Me.Controls.Add(Me.xPanel_Separators)
      Me.Controls.Add(Me.xPanel_SMSPro)
      Me.Controls.Add(Me.xPanel_InviteSMS)
      Me.Controls.Add(Me.xPanel_AddCustomer)
      Me.Controls.Add(Me.xPanel_OnlineLogs)
      Me.Controls.Add(Me.xPanel_Trial)
      Me.Controls.Add(Me.xPanel_Error)
      Me.Controls.Add(Me.xPanel_TillFloat)
      Me.Controls.Add(Me.xPanel_TillReport)
      Me.Controls.Add(Me.xPanel_TillExpenses)
      Me.Controls.Add(Me.xPanel_Recall)
      Me.Controls.Add(Me.xPanel_SelectUsual)
      Me.Controls.Add(Me.xPanel_DiscoutNote)
      Me.Controls.Add(Me.xPanel_Usuals)
      Me.Controls.Add(Me.xPanel_Pizza)
      Me.Controls.Add(Me.xPanel_Information)
      Me.Controls.Add(Me.xPanel_PrinterPreview)
      Me.Controls.Add(Me.xPanel_Search)
      Me.Controls.Add(Me.xPanel_PayTakeaway)
      Me.Controls.Add(Me.xPanel_OpenTill)
      Me.Controls.Add(Me.xPanel_Discount)
      Me.Controls.Add(Me.xPanel_BarcodeSearch)
      Me.Controls.Add(Me.xPanel_PrinterLogs)
      Me.Controls.Add(Me.xPanel_Misc)
      Me.Controls.Add(Me.xPanel_Append)
      Me.Controls.Add(Me.xPanel_popup)
      Me.Controls.Add(Me.btnEnd)
      Me.Controls.Add(Me.xPanel_LoginFirst)
      Me.Controls.Add(Me.Panel1_Login_New)
      Me.Controls.Add(Me.xPanel_Customer)
      Me.Controls.Add(Me.xPanel_Delivery)
      Me.Controls.Add(Me.xPanel_Customize)
      Me.Controls.Add(Me.xPanel_Tap)
      Me.Controls.Add(Me.xPanel_Login)
      Me.Controls.Add(Me.xPanel_Split)
      Me.Controls.Add(Me.xPanel_TableOptions)
      Me.Controls.Add(Me.xPanel_PayTable)
      Me.Controls.Add(Me.xPanel_Floor)
      Me.Controls.Add(Me.xPanel_Change)
      Me.Controls.Add(Me.xPanel_Main)
      Me.DoubleBuffered = True
      Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
      Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
      Me.KeyPreview = True
      Me.Name = "frmMain"
      Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
      Me.Text = "Elrodex Point of Sale Software"
      Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
      Me.xPanel_Change.ResumeLayout(False)
      Me.xPanel_Change.PerformLayout()
      Me.xPanel_Floor.ResumeLayout(False)
      Me.xPanel_Floor.PerformLayout()
      Me.xPanel_covers.ResumeLayout(False)
      Me.xPanel_covers.PerformLayout()
      Me.xPanel_PrinterStatus.ResumeLayout(False)
      Me.xPanel_PrinterStatus.PerformLayout()
      CType(Me.printerStatus8, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.printerStatus7, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.printerStatus6, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.printerStatus5, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.printerStatus4, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.printerStatus3, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.printerStatus2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.printerStatus1, System.ComponentModel.ISupportInitialize).EndInit()
      Me.Panel3.ResumeLayout(False)
      CType(Me.dgReservations, System.ComponentModel.ISupportInitialize).EndInit()
      Me.Panel12.ResumeLayout(False)
      Me.Panel12.PerformLayout()
      Me.xPanel_PrinterPreview.ResumeLayout(False)
      Me.xPanel_PrinterPreview.PerformLayout()
      Me.inner_PrinterPreview.ResumeLayout(False)
      Me.Panel10_PrinterPreview.ResumeLayout(False)
      Me.Panel10_PrinterPreview.PerformLayout()
      Me.Panel11_PrinterPreview.ResumeLayout(False)
      Me.Panel11_PrinterPreview.PerformLayout()
      Me.Panel8_PrinterPreview.ResumeLayout(False)
      Me.Panel8_PrinterPreview.PerformLayout()
      Me.Panel9_PrinterPreview.ResumeLayout(False)
      Me.Panel9_PrinterPreview.PerformLayout()
      Me.Panel6_PrinterPreview.ResumeLayout(False)
      Me.Panel6_PrinterPreview.PerformLayout()
      Me.Panel7_PrinterPreview.ResumeLayout(False)
      Me.Panel7_PrinterPreview.PerformLayout()
      Me.Panel4_PrinterPreview.ResumeLayout(False)
      Me.Panel4_PrinterPreview.PerformLayout()
      Me.Panel5_PrinterPreview.ResumeLayout(False)
      Me.Panel5_PrinterPreview.PerformLayout()
      Me.xPanel_PayTable.ResumeLayout(False)
      Me.xPanel_PayTable.PerformLayout()
      Me.Panel24.ResumeLayout(False)
      Me.Panel24.PerformLayout()
      CType(Me.btn5Cents_2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btn10Cents_2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btn20Cents_2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btn50Cents_2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btn1Dollars_2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btn2Dollars_2, System.ComponentModel.ISupportInitialize).EndInit()
      Me.xPanel_TableOptions.ResumeLayout(False)
      Me.xPanel_TableOptions.PerformLayout()
      Me.Panel1.ResumeLayout(False)
      Me.Panel1.PerformLayout()
      CType(Me.dgTableCart, System.ComponentModel.ISupportInitialize).EndInit()
      Me.xPanel_Split.ResumeLayout(False)
      Me.Panel26.ResumeLayout(False)
      Me.Panel26.PerformLayout()
      CType(Me.dgSplitMain, System.ComponentModel.ISupportInitialize).EndInit()
      Me.Panel6.ResumeLayout(False)
      Me.Panel6.PerformLayout()
      CType(Me.dgSplitSmall, System.ComponentModel.ISupportInitialize).EndInit()
      Me.Panel7.ResumeLayout(False)
      Me.Panel7.PerformLayout()
      Me.xPanel_Login.ResumeLayout(False)
      Me.xPanel_Login.PerformLayout()
      Me.Panel10.ResumeLayout(False)
      Me.Panel10.PerformLayout()
      Me.xPanel_Tap.ResumeLayout(False)
      Me.xPanel_Tap.PerformLayout()
      Me.Panel8.ResumeLayout(False)
      Me.Panel8.PerformLayout()
      Me.xPanel_Customize.ResumeLayout(False)
      Me.xPanel_Customize.PerformLayout()
      Me.inner_Customize.ResumeLayout(False)
      Me.inner_Customize.PerformLayout()
      Me.xPanel_Delivery.ResumeLayout(False)
      Me.inner_Delivery.ResumeLayout(False)
      Me.inner_Delivery.PerformLayout()
      Me.xPanel_Customer.ResumeLayout(False)
      Me.inner_Customer.ResumeLayout(False)
      Me.inner_Customer.PerformLayout()
      CType(Me.dgSearchResults, System.ComponentModel.ISupportInitialize).EndInit()
      Me.xPanel_popup.ResumeLayout(False)
      Me.inner_Popup.ResumeLayout(False)
      Me.inner_Popup.PerformLayout()
      Me.xPanel_Main.ResumeLayout(False)
      Me.xPanel_Main.PerformLayout()
      CType(Me.printerStatus_Main, System.ComponentModel.ISupportInitialize).EndInit()
      Me.panelEmailTop.ResumeLayout(False)
      Me.panelEmailTop.PerformLayout()
      CType(Me.dgCart, System.ComponentModel.ISupportInitialize).EndInit()
      Me.Panel1_Login_New.ResumeLayout(False)
      CType(Me.PictureBox2_Login_New, System.ComponentModel.ISupportInitialize).EndInit()
      Me.xPanel_LoginFirst.ResumeLayout(False)
      Me.xPanel_LoginFirst.PerformLayout()
      Me.Panel2_Login_New.ResumeLayout(False)
      Me.Panel2_Login_New.PerformLayout()
      Me.xPanel_Append.ResumeLayout(False)
      Me.xPanel_Append.PerformLayout()
      Me.inner_Append.ResumeLayout(False)
      Me.xPanel_Misc.ResumeLayout(False)
      Me.xPanel_Misc.PerformLayout()
      Me.inner_Misc.ResumeLayout(False)
      Me.inner_Misc.PerformLayout()
      Me.xPanel_PrinterLogs.ResumeLayout(False)
      Me.xPanel_PrinterLogs.PerformLayout()
      Me.inner_PrinterLogs.ResumeLayout(False)
      Me.Panel10_PrinterLogs.ResumeLayout(False)
      Me.Panel10_PrinterLogs.PerformLayout()
      Me.Panel11_PrinterLogs.ResumeLayout(False)
      Me.Panel11_PrinterLogs.PerformLayout()
      Me.Panel8_PrinterLogs.ResumeLayout(False)
      Me.Panel8_PrinterLogs.PerformLayout()
      Me.Panel9_PrinterLogs.ResumeLayout(False)
      Me.Panel9_PrinterLogs.PerformLayout()
      Me.Panel6_PrinterLogs.ResumeLayout(False)
      Me.Panel6_PrinterLogs.PerformLayout()
      Me.Panel7_PrinterLogs.ResumeLayout(False)
      Me.Panel7_PrinterLogs.PerformLayout()
      Me.Panel4_PrinterLogs.ResumeLayout(False)
      Me.Panel4_PrinterLogs.PerformLayout()
      Me.Panel5_PrinterLogs.ResumeLayout(False)
      Me.Panel5_PrinterLogs.PerformLayout()
      Me.xPanel_BarcodeSearch.ResumeLayout(False)
      Me.xPanel_BarcodeSearch.PerformLayout()
      Me.inner_BarcodeSearch.ResumeLayout(False)
      Me.inner_BarcodeSearch.PerformLayout()
      Me.Panel11.ResumeLayout(False)
      Me.Panel11.PerformLayout()
      CType(Me.dg_BarcodeSearch, System.ComponentModel.ISupportInitialize).EndInit()
      Me.xPanel_Discount.ResumeLayout(False)
      Me.xPanel_Discount.PerformLayout()
      Me.inner_Discount.ResumeLayout(False)
      Me.inner_Discount.PerformLayout()
      Me.xPanel_OpenTill.ResumeLayout(False)
      Me.xPanel_OpenTill.PerformLayout()
      Me.inner_OpenTill.ResumeLayout(False)
      Me.inner_OpenTill.PerformLayout()
      Me.xPanel_PayTakeaway.ResumeLayout(False)
      Me.xPanel_PayTakeaway.PerformLayout()
      Me.inner_PayTakeaway.ResumeLayout(False)
      Me.inner_PayTakeaway.PerformLayout()
      CType(Me.btn5Cents, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btn10Cents, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btn20Cents, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btn50Cents, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btn1Dollar, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btn2Dollars, System.ComponentModel.ISupportInitialize).EndInit()
      Me.xPanel_Search.ResumeLayout(False)
      Me.xPanel_Search.PerformLayout()
      Me.Panel25.ResumeLayout(False)
      Me.Panel1_Search.ResumeLayout(False)
      Me.Panel1_Search.PerformLayout()
      CType(Me.dg_Search, System.ComponentModel.ISupportInitialize).EndInit()
      Me.xPanel_Information.ResumeLayout(False)
      Me.xPanel_Information.PerformLayout()
      Me.inner_Information.ResumeLayout(False)
      Me.inner_Information.PerformLayout()
      CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
      Me.xPanel_Pizza.ResumeLayout(False)
      Me.xPanel_Pizza.PerformLayout()
      Me.inner_Pizza.ResumeLayout(False)
      Me.inner_Pizza.PerformLayout()
      CType(Me.t_picture_CustomPizza, System.ComponentModel.ISupportInitialize).EndInit()
      Me.Panel1_CustomPizza.ResumeLayout(False)
      Me.Panel1_CustomPizza.PerformLayout()
      Me.Panel2_CustomPizza.ResumeLayout(False)
      Me.Panel2_CustomPizza.PerformLayout()
      Me.TabControl1_CustomPizza.ResumeLayout(False)
      Me.TabPage1.ResumeLayout(False)
      Me.TabPage1.PerformLayout()
      Me.TabPage2.ResumeLayout(False)
      Me.TabPage2.PerformLayout()
      Me.TabPage3.ResumeLayout(False)
      Me.TabPage3.PerformLayout()
      Me.xPanel_Usuals.ResumeLayout(False)
      Me.xPanel_Usuals.PerformLayout()
      Me.inner_Usuals.ResumeLayout(False)
      Me.inner_Usuals.PerformLayout()
      Me.xPanel_DiscoutNote.ResumeLayout(False)
      Me.xPanel_DiscoutNote.PerformLayout()
      Me.inner_DiscoutNote.ResumeLayout(False)
      Me.inner_DiscoutNote.PerformLayout()
      Me.xPanel_SelectUsual.ResumeLayout(False)
      Me.xPanel_SelectUsual.PerformLayout()
      Me.inner_SelectUsual.ResumeLayout(False)
      Me.inner_SelectUsual.PerformLayout()
      CType(Me.dgAll_SelectUsual, System.ComponentModel.ISupportInitialize).EndInit()
      Me.Panel15.ResumeLayout(False)
      Me.Panel15.PerformLayout()
      Me.xPanel_Recall.ResumeLayout(False)
      Me.xPanel_Recall.PerformLayout()
      Me.inner_Recall.ResumeLayout(False)
      Me.inner_Recall.PerformLayout()
      Me.xPanel_TillExpenses.ResumeLayout(False)
      Me.xPanel_TillExpenses.PerformLayout()
      Me.inner_TillExpenses.ResumeLayout(False)
      Me.inner_TillExpenses.PerformLayout()
      Me.xPanel_TillReport.ResumeLayout(False)
      Me.xPanel_TillReport.PerformLayout()
      Me.inner_TillReport.ResumeLayout(False)
      Me.inner_TillReport.PerformLayout()
      CType(Me.dgSales_TillReport, System.ComponentModel.ISupportInitialize).EndInit()
      Me.Panel18.ResumeLayout(False)
      Me.Panel18.PerformLayout()
      Me.xPanel_TillFloat.ResumeLayout(False)
      Me.xPanel_TillFloat.PerformLayout()
      Me.inner_TillFloat.ResumeLayout(False)
      Me.inner_TillFloat.PerformLayout()
      Me.xPanel_Error.ResumeLayout(False)
      Me.xPanel_Error.PerformLayout()
      Me.inner_Error.ResumeLayout(False)
      Me.inner_Error.PerformLayout()
      CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
      Me.xPanel_Trial.ResumeLayout(False)
      Me.Panel19.ResumeLayout(False)
      Me.Panel19.PerformLayout()
      Me.Panel20.ResumeLayout(False)
      Me.Panel20.PerformLayout()
      Me.xPanel_OnlineLogs.ResumeLayout(False)
      Me.xPanel_OnlineLogs.PerformLayout()
      Me.inner_OnlineLogs.ResumeLayout(False)
      Me.Panel10_OnlineLogs.ResumeLayout(False)
      Me.Panel10_OnlineLogs.PerformLayout()
      Me.Panel11_OnlineLogs.ResumeLayout(False)
      Me.Panel11_OnlineLogs.PerformLayout()
      Me.Panel8_OnlineLogs.ResumeLayout(False)
      Me.Panel8_OnlineLogs.PerformLayout()
      Me.Panel9_OnlineLogs.ResumeLayout(False)
      Me.Panel9_OnlineLogs.PerformLayout()
      Me.Panel6_OnlineLogs.ResumeLayout(False)
      Me.Panel6_OnlineLogs.PerformLayout()
      Me.Panel7_OnlineLogs.ResumeLayout(False)
      Me.Panel7_OnlineLogs.PerformLayout()
      Me.Panel4_OnlineLogs.ResumeLayout(False)
      Me.Panel4_OnlineLogs.PerformLayout()
      Me.Panel5_OnlineLogs.ResumeLayout(False)
      Me.Panel5_OnlineLogs.PerformLayout()
      CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
      Me.xPanel_AddCustomer.ResumeLayout(False)
      Me.xPanel_AddCustomer.PerformLayout()
      Me.inner_AddCustomer.ResumeLayout(False)
      Me.inner_AddCustomer.PerformLayout()
      Me.GroupBoxAdvanced.ResumeLayout(False)
      Me.GroupBoxAdvanced.PerformLayout()
      Me.GroupBox5.ResumeLayout(False)
      Me.GroupBox5.PerformLayout()
      Me.xPanel_InviteSMS.ResumeLayout(False)
      Me.xPanel_InviteSMS.PerformLayout()
      Me.inner_InviteSMS.ResumeLayout(False)
      Me.inner_InviteSMS.PerformLayout()
      Me.xPanel_SMSPro.ResumeLayout(False)
      Me.xPanel_SMSPro.PerformLayout()
      Me.inner_SMSPro.ResumeLayout(False)
      Me.Panel21.ResumeLayout(False)
      Me.xPanel_Separators.ResumeLayout(False)
      Me.xPanel_Separators.PerformLayout()
      Me.inner_Separators.ResumeLayout(False)
      Me.inner_Separators.PerformLayout()
      Me.xPanel_PayiTakeOut.ResumeLayout(False)
      Me.xPanel_PayiTakeOut.PerformLayout()
      Me.inner_PayiTakeOut.ResumeLayout(False)
      Me.inner_PayiTakeOut.PerformLayout()
      CType(Me.btn5Cents_i, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btn10Cents_i, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btn20Cents_i, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btn50Cents_i, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btn1Dollar_i, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btn2Dollars_i, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.dgSales, System.ComponentModel.ISupportInitialize).EndInit()
      Me.ResumeLayout(False)

    End Sub

End Class
