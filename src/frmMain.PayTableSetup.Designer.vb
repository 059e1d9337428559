Imports System.Windows.Forms
Imports System

Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Panel24.Controls.Add(txtChange_2)
        Panel24.Controls.Add(btn50Cents_2)
        Panel24.Controls.Add(Label6)
        Panel24.Controls.Add(btn1Dollars_2)
        Panel24.Controls.Add(txtTotal_2)
        Panel24.Controls.Add(btn2Dollars_2)
        Panel24.Controls.Add(Label5)
        Panel24.Controls.Add(btnCash_2_2)
        Panel24.Controls.Add(btnSplit)
        Panel24.Controls.Add(btnEftpos_2_2)
        Panel24.Controls.Add(lblCustomersTable)
        Panel24.Controls.Add(btnAccount_2_2)
        Panel24.Controls.Add(btnSearchCustomersTable)
        Panel24.Controls.Add(btn_Dot_2)
        Panel24.Controls.Add(btnVoucher)
        Panel24.Controls.Add(btn_0_2)
        Panel24.Controls.Add(btnCancelTablePay)
        Panel24.Controls.Add(btn_3_2)
        Panel24.Controls.Add(lblTotal_2_2)
        Panel24.Controls.Add(btn_2_2)
        Panel24.Controls.Add(btnClearLast_2)
        Panel24.Controls.Add(btn_1_2)
        Panel24.Controls.Add(btnLoyalty_2)
        Panel24.Controls.Add(btn_6_2)
        Panel24.Controls.Add(btn50Dollars_2)
        Panel24.Controls.Add(btn_5_2)
        Panel24.Controls.Add(btn20Dollars_2)
        Panel24.Controls.Add(btn_4_2)
        Panel24.Controls.Add(btn10Dollars_2)
        Panel24.Controls.Add(btn_9_2)
        Panel24.Controls.Add(btn5Dollars_2)
        Panel24.Controls.Add(btn_8_2)
        Panel24.Controls.Add(lblAlreadyPaid_2)
        Panel24.Controls.Add(btnAmex_2)
        Panel24.Controls.Add(btnVisa_2)
        Panel24.Controls.Add(btnMastercard_2)
        Panel24.Location = New System.Drawing.Point(16, 14)
        Panel24.Name = "Panel24"
        Panel24.Size = New System.Drawing.Size(965, 692)
        Panel24.TabIndex = 874
        '
        'btn100Dollars_2
        '
        btn100Dollars_2.BackColor = System.Drawing.Color.Gray
        btn100Dollars_2.BackgroundImage = My.Resources.Resources._1001
        btn100Dollars_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btn100Dollars_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        btn100Dollars_2.FlatAppearance.BorderSize = 0
        btn100Dollars_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btn100Dollars_2.ForeColor = System.Drawing.Color.White
        btn100Dollars_2.Location = New System.Drawing.Point(291, 370)
        btn100Dollars_2.Name = "btn100Dollars_2"
        btn100Dollars_2.Size = New System.Drawing.Size(144, 74)
        btn100Dollars_2.TabIndex = 874
        btn100Dollars_2.UseVisualStyleBackColor = False
        '
        'btn_7_2
        '
        btn_7_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btn_7_2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        btn_7_2.FlatAppearance.BorderSize = 0
        btn_7_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_7_2.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btn_7_2.ForeColor = System.Drawing.Color.White
        btn_7_2.Location = New System.Drawing.Point(31, 112)
        btn_7_2.Name = "btn_7_2"
        btn_7_2.Size = New System.Drawing.Size(85, 72)
        btn_7_2.TabIndex = 688
        btn_7_2.Text = "7"
        btn_7_2.UseVisualStyleBackColor = False
        '
        'btn5Cents_2
        '
        btn5Cents_2.BackgroundImage = My.Resources.Resources._5_cents
        btn5Cents_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btn5Cents_2.Location = New System.Drawing.Point(441, 374)
        btn5Cents_2.Name = "btn5Cents_2"
        btn5Cents_2.Size = New System.Drawing.Size(58, 58)
        btn5Cents_2.TabIndex = 873
        btn5Cents_2.TabStop = False
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.Transparent
        Label7.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Label7.ForeColor = System.Drawing.Color.DarkGray
        Label7.Location = New System.Drawing.Point(682, 592)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(69, 21)
        Label7.TabIndex = 724
        Label7.Text = "Amount:"
        '
        'btn10Cents_2
        '
        btn10Cents_2.BackgroundImage = My.Resources.Resources._10_cents
        btn10Cents_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btn10Cents_2.Location = New System.Drawing.Point(441, 318)
        btn10Cents_2.Name = "btn10Cents_2"
        btn10Cents_2.Size = New System.Drawing.Size(58, 58)
        btn10Cents_2.TabIndex = 872
        btn10Cents_2.TabStop = False
        '
        'txtAmountEntered_2
        '
        txtAmountEntered_2.BackColor = System.Drawing.Color.LightGray
        txtAmountEntered_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtAmountEntered_2.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        txtAmountEntered_2.Location = New System.Drawing.Point(755, 580)
        txtAmountEntered_2.Name = "txtAmountEntered_2"
        txtAmountEntered_2.ReadOnly = True
        txtAmountEntered_2.Size = New System.Drawing.Size(162, 33)
        txtAmountEntered_2.TabIndex = 687
        txtAmountEntered_2.Text = "$0.00"
        txtAmountEntered_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn20Cents_2
        '
        btn20Cents_2.BackgroundImage = My.Resources.Resources._20_cents
        btn20Cents_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btn20Cents_2.Location = New System.Drawing.Point(441, 261)
        btn20Cents_2.Name = "btn20Cents_2"
        btn20Cents_2.Size = New System.Drawing.Size(58, 58)
        btn20Cents_2.TabIndex = 871
        btn20Cents_2.TabStop = False
        '
        'txtChange_2
        '
        txtChange_2.BackColor = System.Drawing.Color.LightGray
        txtChange_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtChange_2.Font = New System.Drawing.Font("Segoe UI", 17.75!)
        txtChange_2.ForeColor = System.Drawing.Color.Black
        txtChange_2.Location = New System.Drawing.Point(720, 622)
        txtChange_2.Name = "txtChange_2"
        txtChange_2.ReadOnly = True
        txtChange_2.Size = New System.Drawing.Size(197, 39)
        txtChange_2.TabIndex = 686
        txtChange_2.Text = "$0.00"
        txtChange_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn50Cents_2
        '
        btn50Cents_2.BackgroundImage = My.Resources.Resources._50_cents
        btn50Cents_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btn50Cents_2.Location = New System.Drawing.Point(441, 204)
        btn50Cents_2.Name = "btn50Cents_2"
        btn50Cents_2.Size = New System.Drawing.Size(57, 57)
        btn50Cents_2.TabIndex = 870
        btn50Cents_2.TabStop = False
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.Transparent
        Label6.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Label6.ForeColor = System.Drawing.Color.White
        Label6.Location = New System.Drawing.Point(651, 638)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(66, 21)
        Label6.TabIndex = 685
        Label6.Text = "Change:"
        '
        'btn1Dollars_2
        '
        btn1Dollars_2.BackgroundImage = My.Resources.Resources._1_dollar
        btn1Dollars_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btn1Dollars_2.Location = New System.Drawing.Point(441, 147)
        btn1Dollars_2.Name = "btn1Dollars_2"
        btn1Dollars_2.Size = New System.Drawing.Size(57, 57)
        btn1Dollars_2.TabIndex = 869
        btn1Dollars_2.TabStop = False
        '
        'txtTotal_2
        '
        txtTotal_2.BackColor = System.Drawing.Color.Gray
        txtTotal_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtTotal_2.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        txtTotal_2.ForeColor = System.Drawing.Color.White
        txtTotal_2.Location = New System.Drawing.Point(755, 548)
        txtTotal_2.Name = "txtTotal_2"
        txtTotal_2.ReadOnly = True
        txtTotal_2.Size = New System.Drawing.Size(162, 33)
        txtTotal_2.TabIndex = 683
        txtTotal_2.Text = "$0.00"
        txtTotal_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn2Dollars_2
        '
        btn2Dollars_2.BackgroundImage = My.Resources.Resources._2_dollar
        btn2Dollars_2.Location = New System.Drawing.Point(441, 90)
        btn2Dollars_2.Name = "btn2Dollars_2"
        btn2Dollars_2.Size = New System.Drawing.Size(55, 55)
        btn2Dollars_2.TabIndex = 868
        btn2Dollars_2.TabStop = False
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.Transparent
        Label5.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Label5.ForeColor = System.Drawing.Color.DarkGray
        Label5.Location = New System.Drawing.Point(665, 559)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(88, 21)
        Label5.TabIndex = 682
        Label5.Text = "Remaining:"
        '
        'btnCash_2_2
        '
        btnCash_2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btnCash_2_2.BackgroundImage = My.Resources.Resources.payCash
        btnCash_2_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        btnCash_2_2.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnCash_2_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnCash_2_2.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        btnCash_2_2.ForeColor = System.Drawing.Color.White
        btnCash_2_2.Location = New System.Drawing.Point(626, 274)
        btnCash_2_2.Name = "btnCash_2_2"
        btnCash_2_2.Size = New System.Drawing.Size(138, 98)
        btnCash_2_2.TabIndex = 7
        btnCash_2_2.Text = "Cash"
        btnCash_2_2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        btnCash_2_2.UseVisualStyleBackColor = False
        '
        'btnSplit
        '
        btnSplit.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btnSplit.BackgroundImage = My.Resources.Resources.split
        btnSplit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        btnSplit.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnSplit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnSplit.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnSplit.ForeColor = System.Drawing.Color.White
        btnSplit.Location = New System.Drawing.Point(27, 590)
        btnSplit.Name = "btnSplit"
        btnSplit.Size = New System.Drawing.Size(191, 71)
        btnSplit.TabIndex = 865
        btnSplit.Text = "Split Bill"
        btnSplit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        btnSplit.UseVisualStyleBackColor = False
        '
        'btnEftpos_2_2
        '
        btnEftpos_2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btnEftpos_2_2.BackgroundImage = My.Resources.Resources.eftpos
        btnEftpos_2_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        btnEftpos_2_2.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnEftpos_2_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnEftpos_2_2.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        btnEftpos_2_2.ForeColor = System.Drawing.Color.White
        btnEftpos_2_2.Location = New System.Drawing.Point(765, 274)
        btnEftpos_2_2.Name = "btnEftpos_2_2"
        btnEftpos_2_2.Size = New System.Drawing.Size(135, 98)
        btnEftpos_2_2.TabIndex = 5
        btnEftpos_2_2.Text = "Eftpos"
        btnEftpos_2_2.TextAlign = System.Drawing.ContentAlignment.BottomRight
        btnEftpos_2_2.UseVisualStyleBackColor = False
        '
        'lblCustomersTable
        '
        lblCustomersTable.AutoSize = True
        lblCustomersTable.BackColor = System.Drawing.Color.Transparent
        lblCustomersTable.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        lblCustomersTable.ForeColor = System.Drawing.Color.Silver
        lblCustomersTable.Location = New System.Drawing.Point(27, 406)
        lblCustomersTable.Name = "lblCustomersTable"
        lblCustomersTable.Size = New System.Drawing.Size(0, 21)
        lblCustomersTable.TabIndex = 864
        '
        'btnAccount_2_2
        '
        btnAccount_2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btnAccount_2_2.BackgroundImage = My.Resources.Resources.payAccount
        btnAccount_2_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        btnAccount_2_2.Enabled = False
        btnAccount_2_2.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnAccount_2_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnAccount_2_2.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        btnAccount_2_2.ForeColor = System.Drawing.Color.White
        btnAccount_2_2.Location = New System.Drawing.Point(626, 38)
        btnAccount_2_2.Name = "btnAccount_2_2"
        btnAccount_2_2.Size = New System.Drawing.Size(183, 73)
        btnAccount_2_2.TabIndex = 6
        btnAccount_2_2.Text = "Pay Later"
        btnAccount_2_2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        btnAccount_2_2.UseVisualStyleBackColor = False
        '
        'btnSearchCustomersTable
        '
        btnSearchCustomersTable.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        btnSearchCustomersTable.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        btnSearchCustomersTable.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnSearchCustomersTable.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnSearchCustomersTable.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        btnSearchCustomersTable.ForeColor = System.Drawing.Color.White
        btnSearchCustomersTable.Location = New System.Drawing.Point(603, 112)
        btnSearchCustomersTable.Name = "btnSearchCustomersTable"
        btnSearchCustomersTable.Size = New System.Drawing.Size(80, 109)
        btnSearchCustomersTable.TabIndex = 863
        btnSearchCustomersTable.Text = "Search Customers"
        btnSearchCustomersTable.UseVisualStyleBackColor = False
        '
        'btn_Dot_2
        '
        btn_Dot_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btn_Dot_2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        btn_Dot_2.FlatAppearance.BorderSize = 0
        btn_Dot_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_Dot_2.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btn_Dot_2.ForeColor = System.Drawing.Color.White
        btn_Dot_2.Location = New System.Drawing.Point(203, 331)
        btn_Dot_2.Name = "btn_Dot_2"
        btn_Dot_2.Size = New System.Drawing.Size(85, 72)
        btn_Dot_2.TabIndex = 698
        btn_Dot_2.Text = "."
        btn_Dot_2.UseVisualStyleBackColor = False
        '
        'btnVoucher
        '
        btnVoucher.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btnVoucher.BackgroundImage = My.Resources.Resources.voucher
        btnVoucher.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        btnVoucher.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnVoucher.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnVoucher.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnVoucher.ForeColor = System.Drawing.Color.White
        btnVoucher.Location = New System.Drawing.Point(810, 38)
        btnVoucher.Name = "btnVoucher"
        btnVoucher.Size = New System.Drawing.Size(90, 73)
        btnVoucher.TabIndex = 862
        btnVoucher.Text = "Gift Voucher" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "$0"
        btnVoucher.TextAlign = System.Drawing.ContentAlignment.TopCenter
        btnVoucher.UseVisualStyleBackColor = False
        '
        'btn_0_2
        '
        btn_0_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btn_0_2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        btn_0_2.FlatAppearance.BorderSize = 0
        btn_0_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_0_2.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btn_0_2.ForeColor = System.Drawing.Color.White
        btn_0_2.Location = New System.Drawing.Point(31, 331)
        btn_0_2.Name = "btn_0_2"
        btn_0_2.Size = New System.Drawing.Size(171, 72)
        btn_0_2.TabIndex = 697
        btn_0_2.Text = "0"
        btn_0_2.UseVisualStyleBackColor = False
        '
        'btnCancelTablePay
        '
        btnCancelTablePay.BackColor = System.Drawing.Color.White
        btnCancelTablePay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        btnCancelTablePay.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnCancelTablePay.FlatAppearance.BorderSize = 0
        btnCancelTablePay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnCancelTablePay.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        btnCancelTablePay.ForeColor = System.Drawing.Color.Black
        btnCancelTablePay.Location = New System.Drawing.Point(1, 1)
        btnCancelTablePay.Name = "btnCancelTablePay"
        btnCancelTablePay.Size = New System.Drawing.Size(115, 71)
        btnCancelTablePay.TabIndex = 861
        btnCancelTablePay.Text = "&Cancel"
        btnCancelTablePay.UseVisualStyleBackColor = False
        '
        'btn_3_2
        '
        btn_3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btn_3_2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        btn_3_2.FlatAppearance.BorderSize = 0
        btn_3_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_3_2.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btn_3_2.ForeColor = System.Drawing.Color.White
        btn_3_2.Location = New System.Drawing.Point(203, 258)
        btn_3_2.Name = "btn_3_2"
        btn_3_2.Size = New System.Drawing.Size(85, 72)
        btn_3_2.TabIndex = 696
        btn_3_2.Text = "3"
        btn_3_2.UseVisualStyleBackColor = False
        '
        'lblTotal_2_2
        '
        lblTotal_2_2.AutoSize = True
        lblTotal_2_2.BackColor = System.Drawing.Color.Transparent
        lblTotal_2_2.Font = New System.Drawing.Font("Segoe UI", 32.0!)
        lblTotal_2_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        lblTotal_2_2.Location = New System.Drawing.Point(671, 448)
        lblTotal_2_2.Name = "lblTotal_2_2"
        lblTotal_2_2.Size = New System.Drawing.Size(126, 59)
        lblTotal_2_2.TabIndex = 768
        lblTotal_2_2.Text = "$0.00"
        '
        'btn_2_2
        '
        btn_2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btn_2_2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        btn_2_2.FlatAppearance.BorderSize = 0
        btn_2_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_2_2.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btn_2_2.ForeColor = System.Drawing.Color.White
        btn_2_2.Location = New System.Drawing.Point(117, 258)
        btn_2_2.Name = "btn_2_2"
        btn_2_2.Size = New System.Drawing.Size(85, 72)
        btn_2_2.TabIndex = 695
        btn_2_2.Text = "2"
        btn_2_2.UseVisualStyleBackColor = False
        '
        'btnClearLast_2
        '
        btnClearLast_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnClearLast_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btnClearLast_2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        btnClearLast_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnClearLast_2.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        btnClearLast_2.ForeColor = System.Drawing.Color.White
        btnClearLast_2.Image = My.Resources.Resources.recycle_bin
        btnClearLast_2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        btnClearLast_2.Location = New System.Drawing.Point(224, 590)
        btnClearLast_2.Name = "btnClearLast_2"
        btnClearLast_2.Size = New System.Drawing.Size(243, 71)
        btnClearLast_2.TabIndex = 767
        btnClearLast_2.Text = "Clear" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pay"
        btnClearLast_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnClearLast_2.UseVisualStyleBackColor = False
        '
        'btn_1_2
        '
        btn_1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btn_1_2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        btn_1_2.FlatAppearance.BorderSize = 0
        btn_1_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_1_2.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btn_1_2.ForeColor = System.Drawing.Color.White
        btn_1_2.Location = New System.Drawing.Point(31, 258)
        btn_1_2.Name = "btn_1_2"
        btn_1_2.Size = New System.Drawing.Size(85, 72)
        btn_1_2.TabIndex = 694
        btn_1_2.Text = "1"
        btn_1_2.UseVisualStyleBackColor = False
        '
        'btnLoyalty_2
        '
        btnLoyalty_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btnLoyalty_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        btnLoyalty_2.Enabled = False
        btnLoyalty_2.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnLoyalty_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnLoyalty_2.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        btnLoyalty_2.ForeColor = System.Drawing.Color.White
        btnLoyalty_2.Location = New System.Drawing.Point(684, 112)
        btnLoyalty_2.Name = "btnLoyalty_2"
        btnLoyalty_2.Size = New System.Drawing.Size(80, 109)
        btnLoyalty_2.TabIndex = 766
        btnLoyalty_2.Text = "Account:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "$0.00"
        btnLoyalty_2.TextAlign = System.Drawing.ContentAlignment.BottomRight
        btnLoyalty_2.UseVisualStyleBackColor = False
        '
        'btn_6_2
        '
        btn_6_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btn_6_2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        btn_6_2.FlatAppearance.BorderSize = 0
        btn_6_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_6_2.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btn_6_2.ForeColor = System.Drawing.Color.White
        btn_6_2.Location = New System.Drawing.Point(203, 185)
        btn_6_2.Name = "btn_6_2"
        btn_6_2.Size = New System.Drawing.Size(85, 72)
        btn_6_2.TabIndex = 693
        btn_6_2.Text = "6"
        btn_6_2.UseVisualStyleBackColor = False
        '
        'btn50Dollars_2
        '
        btn50Dollars_2.BackColor = System.Drawing.Color.Gray
        btn50Dollars_2.BackgroundImage = My.Resources.Resources._50Dollars
        btn50Dollars_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btn50Dollars_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        btn50Dollars_2.FlatAppearance.BorderSize = 0
        btn50Dollars_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btn50Dollars_2.ForeColor = System.Drawing.Color.White
        btn50Dollars_2.Location = New System.Drawing.Point(291, 298)
        btn50Dollars_2.Name = "btn50Dollars_2"
        btn50Dollars_2.Size = New System.Drawing.Size(144, 74)
        btn50Dollars_2.TabIndex = 765
        btn50Dollars_2.UseVisualStyleBackColor = False
        '
        'btn_5_2
        '
        btn_5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btn_5_2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        btn_5_2.FlatAppearance.BorderSize = 0
        btn_5_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_5_2.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btn_5_2.ForeColor = System.Drawing.Color.White
        btn_5_2.Location = New System.Drawing.Point(117, 185)
        btn_5_2.Name = "btn_5_2"
        btn_5_2.Size = New System.Drawing.Size(85, 72)
        btn_5_2.TabIndex = 692
        btn_5_2.Text = "5"
        btn_5_2.UseVisualStyleBackColor = False
        '
        'btn20Dollars_2
        '
        btn20Dollars_2.BackColor = System.Drawing.Color.Gray
        btn20Dollars_2.BackgroundImage = My.Resources.Resources._20Dollars
        btn20Dollars_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btn20Dollars_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        btn20Dollars_2.FlatAppearance.BorderSize = 0
        btn20Dollars_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btn20Dollars_2.ForeColor = System.Drawing.Color.White
        btn20Dollars_2.Location = New System.Drawing.Point(291, 225)
        btn20Dollars_2.Name = "btn20Dollars_2"
        btn20Dollars_2.Size = New System.Drawing.Size(144, 74)
        btn20Dollars_2.TabIndex = 764
        btn20Dollars_2.UseVisualStyleBackColor = False
        '
        'btn_4_2
        '
        btn_4_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btn_4_2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        btn_4_2.FlatAppearance.BorderSize = 0
        btn_4_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_4_2.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btn_4_2.ForeColor = System.Drawing.Color.White
        btn_4_2.Location = New System.Drawing.Point(31, 185)
        btn_4_2.Name = "btn_4_2"
        btn_4_2.Size = New System.Drawing.Size(85, 72)
        btn_4_2.TabIndex = 691
        btn_4_2.Text = "4"
        btn_4_2.UseVisualStyleBackColor = False
        '
        'btn10Dollars_2
        '
        btn10Dollars_2.BackColor = System.Drawing.Color.Gray
        btn10Dollars_2.BackgroundImage = My.Resources.Resources._10Dollars
        btn10Dollars_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btn10Dollars_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        btn10Dollars_2.FlatAppearance.BorderSize = 0
        btn10Dollars_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btn10Dollars_2.ForeColor = System.Drawing.Color.White
        btn10Dollars_2.Location = New System.Drawing.Point(291, 152)
        btn10Dollars_2.Name = "btn10Dollars_2"
        btn10Dollars_2.Size = New System.Drawing.Size(144, 74)
        btn10Dollars_2.TabIndex = 763
        btn10Dollars_2.UseVisualStyleBackColor = False
        '
        'btn_9_2
        '
        btn_9_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btn_9_2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        btn_9_2.FlatAppearance.BorderSize = 0
        btn_9_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_9_2.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btn_9_2.ForeColor = System.Drawing.Color.White
        btn_9_2.Location = New System.Drawing.Point(203, 112)
        btn_9_2.Name = "btn_9_2"
        btn_9_2.Size = New System.Drawing.Size(85, 72)
        btn_9_2.TabIndex = 690
        btn_9_2.Text = "9"
        btn_9_2.UseVisualStyleBackColor = False
        '
        'btn5Dollars_2
        '
        btn5Dollars_2.BackColor = System.Drawing.Color.Gray
        btn5Dollars_2.BackgroundImage = My.Resources.Resources._5Dollars
        btn5Dollars_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btn5Dollars_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        btn5Dollars_2.FlatAppearance.BorderSize = 0
        btn5Dollars_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btn5Dollars_2.ForeColor = System.Drawing.Color.White
        btn5Dollars_2.Location = New System.Drawing.Point(291, 79)
        btn5Dollars_2.Name = "btn5Dollars_2"
        btn5Dollars_2.Size = New System.Drawing.Size(144, 74)
        btn5Dollars_2.TabIndex = 762
        btn5Dollars_2.UseVisualStyleBackColor = False
        '
        'btn_8_2
        '
        btn_8_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btn_8_2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        btn_8_2.FlatAppearance.BorderSize = 0
        btn_8_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_8_2.Font = New System.Drawing.Font("Segoe UI", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btn_8_2.ForeColor = System.Drawing.Color.White
        btn_8_2.Location = New System.Drawing.Point(117, 112)
        btn_8_2.Name = "btn_8_2"
        btn_8_2.Size = New System.Drawing.Size(85, 72)
        btn_8_2.TabIndex = 689
        btn_8_2.Text = "8"
        btn_8_2.UseVisualStyleBackColor = False
        '
        'lblAlreadyPaid_2
        '
        lblAlreadyPaid_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        lblAlreadyPaid_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        lblAlreadyPaid_2.Font = New System.Drawing.Font("Segoe UI", 14.75!)
        lblAlreadyPaid_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        lblAlreadyPaid_2.Location = New System.Drawing.Point(27, 481)
        lblAlreadyPaid_2.Multiline = True
        lblAlreadyPaid_2.Name = "lblAlreadyPaid_2"
        lblAlreadyPaid_2.ReadOnly = True
        lblAlreadyPaid_2.Size = New System.Drawing.Size(440, 100)
        lblAlreadyPaid_2.TabIndex = 761
        '
        'btnAmex_2
        '
        btnAmex_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btnAmex_2.BackgroundImage = My.Resources.Resources.amex
        btnAmex_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        btnAmex_2.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnAmex_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnAmex_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnAmex_2.ForeColor = System.Drawing.Color.White
        btnAmex_2.Location = New System.Drawing.Point(765, 220)
        btnAmex_2.Name = "btnAmex_2"
        btnAmex_2.Size = New System.Drawing.Size(135, 55)
        btnAmex_2.TabIndex = 726
        btnAmex_2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        btnAmex_2.UseVisualStyleBackColor = False
        '
        'btnVisa_2
        '
        btnVisa_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btnVisa_2.BackgroundImage = My.Resources.Resources.visa
        btnVisa_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        btnVisa_2.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnVisa_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnVisa_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnVisa_2.ForeColor = System.Drawing.Color.White
        btnVisa_2.Location = New System.Drawing.Point(765, 112)
        btnVisa_2.Name = "btnVisa_2"
        btnVisa_2.Size = New System.Drawing.Size(135, 109)
        btnVisa_2.TabIndex = 728
        btnVisa_2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        btnVisa_2.UseVisualStyleBackColor = False
        '
        'btnMastercard_2
        '
        btnMastercard_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btnMastercard_2.BackgroundImage = My.Resources.Resources.MasterCard
        btnMastercard_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        btnMastercard_2.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnMastercard_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnMastercard_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnMastercard_2.ForeColor = System.Drawing.Color.White
        btnMastercard_2.Location = New System.Drawing.Point(626, 220)
        btnMastercard_2.Name = "btnMastercard_2"
        btnMastercard_2.Size = New System.Drawing.Size(138, 55)
        btnMastercard_2.TabIndex = 727
        btnMastercard_2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        btnMastercard_2.UseVisualStyleBackColor = False
        '
        'xPanel_TableOptions
        '
        xPanel_TableOptions.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        xPanel_TableOptions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        xPanel_TableOptions.Controls.Add(lblPrinterLogsRightByTable)
        xPanel_TableOptions.Controls.Add(btnAddToTable)
        xPanel_TableOptions.Controls.Add(btnDisplayOrderItems)
        xPanel_TableOptions.Controls.Add(btnHelp2)
        xPanel_TableOptions.Controls.Add(lblTapNumber)
        xPanel_TableOptions.Controls.Add(btnCovers)
        xPanel_TableOptions.Controls.Add(lblTipsTotal)
        xPanel_TableOptions.Controls.Add(lblTips)
        xPanel_TableOptions.Controls.Add(btnDiscountOrder)
        xPanel_TableOptions.Controls.Add(btnAddTips)
        xPanel_TableOptions.Controls.Add(btnAwayLogs)
        xPanel_TableOptions.Controls.Add(lblTableNumber)
        xPanel_TableOptions.Controls.Add(btnMerge)
        xPanel_TableOptions.Controls.Add(btnAwayMains)
        xPanel_TableOptions.Controls.Add(btnAwayDessert)
        xPanel_TableOptions.Controls.Add(btnAwayEntree)
        xPanel_TableOptions.Controls.Add(Panel1)
        xPanel_TableOptions.Controls.Add(dgTableCart)
        xPanel_TableOptions.Controls.Add(Label22)
        xPanel_TableOptions.Controls.Add(btnPayTableOrder)
        xPanel_TableOptions.Controls.Add(Label19)
        xPanel_TableOptions.Controls.Add(btnCancelTableOptions)
        xPanel_TableOptions.Controls.Add(btnPrintBill)
        xPanel_TableOptions.Controls.Add(lblTableTotal)
        xPanel_TableOptions.Location = New System.Drawing.Point(5000, 5000)
        xPanel_TableOptions.Name = "xPanel_TableOptions"
        xPanel_TableOptions.Size = New System.Drawing.Size(1000, 723)
        xPanel_TableOptions.TabIndex = 879
        '
        'lblPrinterLogsRightByTable
        '
        lblPrinterLogsRightByTable.AutoSize = True
        lblPrinterLogsRightByTable.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        lblPrinterLogsRightByTable.ForeColor = System.Drawing.Color.White
        lblPrinterLogsRightByTable.Location = New System.Drawing.Point(1004, 11)
        lblPrinterLogsRightByTable.Name = "lblPrinterLogsRightByTable"
        lblPrinterLogsRightByTable.Size = New System.Drawing.Size(0, 20)
        lblPrinterLogsRightByTable.TabIndex = 927
        '
        'btnAddToTable
        '
        btnAddToTable.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btnAddToTable.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btnAddToTable.FlatAppearance.BorderSize = 0
        btnAddToTable.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnAddToTable.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        btnAddToTable.ForeColor = System.Drawing.Color.Transparent
        btnAddToTable.Location = New System.Drawing.Point(193, 457)
        btnAddToTable.Name = "btnAddToTable"
        btnAddToTable.Size = New System.Drawing.Size(383, 194)
        btnAddToTable.TabIndex = 905
        btnAddToTable.Text = "Add to Table" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ">>>>"
        btnAddToTable.UseVisualStyleBackColor = False
        '
        'btnDisplayOrderItems
        '
        btnDisplayOrderItems.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnDisplayOrderItems.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btnDisplayOrderItems.FlatAppearance.BorderSize = 0
        btnDisplayOrderItems.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnDisplayOrderItems.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        btnDisplayOrderItems.ForeColor = System.Drawing.Color.Transparent
        btnDisplayOrderItems.Location = New System.Drawing.Point(619, 40)
        btnDisplayOrderItems.Name = "btnDisplayOrderItems"
        btnDisplayOrderItems.Size = New System.Drawing.Size(379, 682)
        btnDisplayOrderItems.TabIndex = 904
        btnDisplayOrderItems.Text = "Display Order Items"
        btnDisplayOrderItems.UseVisualStyleBackColor = False
        '
        'btnHelp2
        '
        btnHelp2.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        btnHelp2.BackgroundImage = My.Resources.Resources.help
        btnHelp2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btnHelp2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnHelp2.FlatAppearance.BorderSize = 0
        btnHelp2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btnHelp2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btnHelp2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        btnHelp2.Font = New System.Drawing.Font("Segoe UI", 11.05!)
        btnHelp2.ForeColor = System.Drawing.Color.Black
        btnHelp2.Location = New System.Drawing.Point(-1, -1)
        btnHelp2.Name = "btnHelp2"
        btnHelp2.Size = New System.Drawing.Size(54, 75)
        btnHelp2.TabIndex = 903
        btnHelp2.Text = "Help!"
        btnHelp2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        btnHelp2.UseVisualStyleBackColor = False
        '
        'lblTapNumber
        '
        lblTapNumber.AutoSize = True
        lblTapNumber.BackColor = System.Drawing.Color.Transparent
        lblTapNumber.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblTapNumber.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        lblTapNumber.Location = New System.Drawing.Point(345, 55)
        lblTapNumber.Name = "lblTapNumber"
        lblTapNumber.Size = New System.Drawing.Size(0, 17)
        lblTapNumber.TabIndex = 902
        '
        'btnCovers
        '
        btnCovers.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnCovers.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btnCovers.FlatAppearance.BorderSize = 0
        btnCovers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnCovers.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        btnCovers.ForeColor = System.Drawing.Color.Transparent
        btnCovers.Location = New System.Drawing.Point(0, 670)
        btnCovers.Name = "btnCovers"
        btnCovers.Size = New System.Drawing.Size(114, 50)
        btnCovers.TabIndex = 901
        btnCovers.Text = "Covers: 1"
        btnCovers.UseVisualStyleBackColor = False
        '
        'lblTipsTotal
        '
        lblTipsTotal.AutoSize = True
        lblTipsTotal.BackColor = System.Drawing.Color.Transparent
        lblTipsTotal.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblTipsTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        lblTipsTotal.Location = New System.Drawing.Point(428, 180)
        lblTipsTotal.Name = "lblTipsTotal"
        lblTipsTotal.Size = New System.Drawing.Size(46, 17)
        lblTipsTotal.TabIndex = 900
        lblTipsTotal.Text = "$25.00"
        lblTipsTotal.Visible = False
        '
        'lblTips
        '
        lblTips.AutoSize = True
        lblTips.BackColor = System.Drawing.Color.Transparent
        lblTips.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblTips.ForeColor = System.Drawing.Color.White
        lblTips.Location = New System.Drawing.Point(365, 180)
        lblTips.Name = "lblTips"
        lblTips.Size = New System.Drawing.Size(66, 17)
        lblTips.TabIndex = 899
        lblTips.Text = "Tips (inc.):"
        lblTips.Visible = False
        '
        'btnDiscountOrder
        '
        btnDiscountOrder.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        btnDiscountOrder.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btnDiscountOrder.FlatAppearance.BorderSize = 0
        btnDiscountOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnDiscountOrder.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        btnDiscountOrder.ForeColor = System.Drawing.Color.Transparent
        btnDiscountOrder.Location = New System.Drawing.Point(-1, 414)
        btnDiscountOrder.Name = "btnDiscountOrder"
        btnDiscountOrder.Size = New System.Drawing.Size(114, 42)
        btnDiscountOrder.TabIndex = 897
        btnDiscountOrder.Text = "Discount"
        btnDiscountOrder.UseVisualStyleBackColor = False
        '
        'btnAddTips
        '
        btnAddTips.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btnAddTips.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btnAddTips.FlatAppearance.BorderSize = 0
        btnAddTips.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnAddTips.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        btnAddTips.ForeColor = System.Drawing.Color.Transparent
        btnAddTips.Location = New System.Drawing.Point(-1, 458)
        btnAddTips.Name = "btnAddTips"
        btnAddTips.Size = New System.Drawing.Size(114, 42)
        btnAddTips.TabIndex = 896
        btnAddTips.Text = "Add Tips"
        btnAddTips.UseVisualStyleBackColor = False
        '
        'btnAwayLogs
        '
        btnAwayLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        btnAwayLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btnAwayLogs.FlatAppearance.BorderSize = 0
        btnAwayLogs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnAwayLogs.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        btnAwayLogs.ForeColor = System.Drawing.Color.Transparent
        btnAwayLogs.Location = New System.Drawing.Point(0, 256)
        btnAwayLogs.Name = "btnAwayLogs"
        btnAwayLogs.Size = New System.Drawing.Size(114, 50)
        btnAwayLogs.TabIndex = 894
        btnAwayLogs.Text = "Away Logs!"
        btnAwayLogs.UseVisualStyleBackColor = False
        '
        'lblTableNumber
        '
        lblTableNumber.AutoSize = True
        lblTableNumber.BackColor = System.Drawing.Color.Transparent
        lblTableNumber.Font = New System.Drawing.Font("Segoe UI", 22.0!)
        lblTableNumber.ForeColor = System.Drawing.Color.White
        lblTableNumber.Location = New System.Drawing.Point(280, 19)
        lblTableNumber.Name = "lblTableNumber"
        lblTableNumber.Size = New System.Drawing.Size(130, 41)
        lblTableNumber.TabIndex = 891
        lblTableNumber.Text = "TABLE: 1"
        '
        'btnMerge
        '
        btnMerge.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        btnMerge.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btnMerge.FlatAppearance.BorderSize = 0
        btnMerge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnMerge.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        btnMerge.ForeColor = System.Drawing.Color.Transparent
        btnMerge.Location = New System.Drawing.Point(0, 618)
        btnMerge.Name = "btnMerge"
        btnMerge.Size = New System.Drawing.Size(114, 50)
        btnMerge.TabIndex = 890
        btnMerge.Text = "Merge / Join Tables"
        btnMerge.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Panel1.Controls.Add(Label8)
        Panel1.Controls.Add(Label23)
        Panel1.Controls.Add(Label24)
        Panel1.Controls.Add(Label25)
        Panel1.Controls.Add(Label26)
        Panel1.Controls.Add(Label28)
        Panel1.Controls.Add(Label29)
        Panel1.Controls.Add(Label30)
        Panel1.Controls.Add(Label31)
        Panel1.Location = New System.Drawing.Point(619, 2)
        Panel1.Name = "Panel1"
        Panel1.Size = New System.Drawing.Size(379, 36)
        Panel1.TabIndex = 880
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Label8.Location = New System.Drawing.Point(831, 10)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(11, 17)
        Label8.TabIndex = 190
        Label8.Text = "|"
        Label8.Visible = False
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.BackColor = System.Drawing.Color.Transparent
        Label23.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Label23.Location = New System.Drawing.Point(791, 9)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(11, 17)
        Label23.TabIndex = 189
        Label23.Text = "|"
        Label23.Visible = False
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.BackColor = System.Drawing.Color.Transparent
        Label24.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Label24.ForeColor = System.Drawing.Color.White
        Label24.Location = New System.Drawing.Point(306, 5)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(43, 20)
        Label24.TabIndex = 188
        Label24.Text = "Total"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.BackColor = System.Drawing.Color.Transparent
        Label25.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Label25.ForeColor = System.Drawing.Color.White
        Label25.Location = New System.Drawing.Point(276, 5)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(32, 20)
        Label25.TabIndex = 187
        Label25.Text = "Qty"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.BackColor = System.Drawing.Color.Transparent
        Label26.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label26.ForeColor = System.Drawing.Color.Black
        Label26.Location = New System.Drawing.Point(808, 10)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(86, 17)
        Label26.TabIndex = 186
        Label26.Text = "Sell (inc. GST)"
        Label26.Visible = False
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.BackColor = System.Drawing.Color.Transparent
        Label28.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label28.ForeColor = System.Drawing.Color.Black
        Label28.Location = New System.Drawing.Point(807, 9)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(39, 17)
        Label28.TabIndex = 185
        Label28.Text = "Stock"
        Label28.Visible = False
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.BackColor = System.Drawing.Color.Transparent
        Label29.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.ForeColor = System.Drawing.Color.Black
        Label29.Location = New System.Drawing.Point(831, 9)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(42, 17)
        Label29.TabIndex = 184
        Label29.Text = "Line 1"
        Label29.Visible = False
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.BackColor = System.Drawing.Color.Transparent
        Label30.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Label30.ForeColor = System.Drawing.Color.White
        Label30.Location = New System.Drawing.Point(4, 5)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(85, 20)
        Label30.TabIndex = 183
        Label30.Text = "Description"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.BackColor = System.Drawing.Color.Transparent
        Label31.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
