Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        lblLastOrderTotal.Location = New System.Drawing.Point(769, 578)
        lblLastOrderTotal.Name = "lblLastOrderTotal"
        lblLastOrderTotal.Size = New System.Drawing.Size(34, 15)
        lblLastOrderTotal.TabIndex = 857
        lblLastOrderTotal.Text = "$0.00"
        lblLastOrderTotal.Visible = False
        '
        'btnClearSale
        '
        btnClearSale.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        btnClearSale.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        btnClearSale.FlatAppearance.BorderSize = 0
        btnClearSale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnClearSale.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        btnClearSale.ForeColor = System.Drawing.Color.Transparent
        btnClearSale.Location = New System.Drawing.Point(179, 4)
        btnClearSale.Name = "btnClearSale"
        btnClearSale.Size = New System.Drawing.Size(95, 34)
        btnClearSale.TabIndex = 714
        btnClearSale.Text = "Clear Order"
        btnClearSale.UseVisualStyleBackColor = False
        '
        'btnAppend
        '
        btnAppend.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btnAppend.FlatAppearance.BorderSize = 0
        btnAppend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnAppend.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        btnAppend.ForeColor = System.Drawing.Color.White
        btnAppend.Location = New System.Drawing.Point(133, 597)
        btnAppend.Name = "btnAppend"
        btnAppend.Size = New System.Drawing.Size(138, 76)
        btnAppend.TabIndex = 856
        btnAppend.Text = "Modify"
        btnAppend.UseVisualStyleBackColor = False
        '
        'txtDiscount
        '
        txtDiscount.BackColor = System.Drawing.Color.LightGray
        txtDiscount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtDiscount.Enabled = False
        txtDiscount.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        txtDiscount.Location = New System.Drawing.Point(272, 646)
        txtDiscount.Name = "txtDiscount"
        txtDiscount.ReadOnly = True
        txtDiscount.Size = New System.Drawing.Size(61, 27)
        txtDiscount.TabIndex = 681
        txtDiscount.Text = "$0.00"
        txtDiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dgCart
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        dgCart.DefaultCellStyle = DataGridViewCellStyle15
        dgCart.Location = New System.Drawing.Point(711, 47)
        dgCart.Name = "dgCart"
        dgCart.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        dgCart.RowTemplate.Height = 40
        dgCart.Size = New System.Drawing.Size(279, 481)
        dgCart.TabIndex = 721
        '
        'btn_print_half_way
        '
        btn_print_half_way.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        btn_print_half_way.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        btn_print_half_way.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_print_half_way.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        btn_print_half_way.ForeColor = System.Drawing.Color.Transparent
        btn_print_half_way.Location = New System.Drawing.Point(907, 528)
        btn_print_half_way.Name = "btn_print_half_way"
        btn_print_half_way.Size = New System.Drawing.Size(83, 34)
        btn_print_half_way.TabIndex = 855
        btn_print_half_way.Text = "&Print Only"
        btn_print_half_way.UseVisualStyleBackColor = False
        '
        'btnSelectTable
        '
        btnSelectTable.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        btnSelectTable.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btnSelectTable.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        btnSelectTable.FlatAppearance.BorderSize = 0
        btnSelectTable.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        btnSelectTable.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        btnSelectTable.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnSelectTable.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        btnSelectTable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        btnSelectTable.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        btnSelectTable.Location = New System.Drawing.Point(5000, 5000)
        btnSelectTable.Name = "btnSelectTable"
        btnSelectTable.Size = New System.Drawing.Size(155, 45)
        btnSelectTable.TabIndex = 740
        btnSelectTable.Text = "Select Table"
        btnSelectTable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnSelectTable.UseVisualStyleBackColor = False
        btnSelectTable.Visible = False
        '
        'btnMyCustomer
        '
        btnMyCustomer.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        btnMyCustomer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btnMyCustomer.FlatAppearance.BorderSize = 0
        btnMyCustomer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnMyCustomer.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        btnMyCustomer.ForeColor = System.Drawing.Color.DarkGray
        btnMyCustomer.Location = New System.Drawing.Point(595, 0)
        btnMyCustomer.Name = "btnMyCustomer"
        btnMyCustomer.Size = New System.Drawing.Size(114, 44)
        btnMyCustomer.TabIndex = 744
        btnMyCustomer.Text = "Select Customer"
        btnMyCustomer.TextAlign = System.Drawing.ContentAlignment.TopCenter
        btnMyCustomer.UseVisualStyleBackColor = False
        '
        'btnDelivery
        '
        btnDelivery.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        btnDelivery.BackgroundImage = My.Resources.Resources.person
        btnDelivery.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        btnDelivery.FlatAppearance.BorderSize = 0
        btnDelivery.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnDelivery.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnDelivery.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        btnDelivery.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        btnDelivery.Location = New System.Drawing.Point(526, 0)
        btnDelivery.Name = "btnDelivery"
        btnDelivery.Size = New System.Drawing.Size(68, 46)
        btnDelivery.TabIndex = 793
        btnDelivery.UseVisualStyleBackColor = False
        btnDelivery.Visible = False
        '
        'btn_cat_3
        '
        btn_cat_3.BackColor = System.Drawing.SystemColors.Control
        btn_cat_3.FlatAppearance.BorderSize = 0
        btn_cat_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_cat_3.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        btn_cat_3.ForeColor = System.Drawing.Color.Transparent
        btn_cat_3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btn_cat_3.Location = New System.Drawing.Point(31, 230)
        btn_cat_3.Name = "btn_cat_3"
        btn_cat_3.Size = New System.Drawing.Size(100, 90)
        btn_cat_3.TabIndex = 795
        btn_cat_3.Text = "Coffee"
        btn_cat_3.UseVisualStyleBackColor = False
        btn_cat_3.Visible = False
        '
        'btn_cat_5
        '
        btn_cat_5.BackColor = System.Drawing.SystemColors.Control
        btn_cat_5.FlatAppearance.BorderSize = 0
        btn_cat_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_cat_5.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        btn_cat_5.ForeColor = System.Drawing.Color.Transparent
        btn_cat_5.Location = New System.Drawing.Point(31, 413)
        btn_cat_5.Name = "btn_cat_5"
        btn_cat_5.Size = New System.Drawing.Size(100, 91)
        btn_cat_5.TabIndex = 796
        btn_cat_5.Text = "Drinks"
        btn_cat_5.UseVisualStyleBackColor = False
        btn_cat_5.Visible = False
        '
        'btn_cat_4
        '
        btn_cat_4.BackColor = System.Drawing.SystemColors.Control
        btn_cat_4.FlatAppearance.BorderSize = 0
        btn_cat_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_cat_4.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        btn_cat_4.ForeColor = System.Drawing.Color.Transparent
        btn_cat_4.Location = New System.Drawing.Point(31, 321)
        btn_cat_4.Name = "btn_cat_4"
        btn_cat_4.Size = New System.Drawing.Size(100, 91)
        btn_cat_4.TabIndex = 797
        btn_cat_4.Text = "Fast Food"
        btn_cat_4.UseVisualStyleBackColor = False
        btn_cat_4.Visible = False
        '
        'btn_cat_6
        '
        btn_cat_6.BackColor = System.Drawing.SystemColors.Control
        btn_cat_6.FlatAppearance.BorderSize = 0
        btn_cat_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_cat_6.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        btn_cat_6.ForeColor = System.Drawing.Color.Transparent
        btn_cat_6.Location = New System.Drawing.Point(31, 505)
        btn_cat_6.Name = "btn_cat_6"
        btn_cat_6.Size = New System.Drawing.Size(100, 91)
        btn_cat_6.TabIndex = 798
        btn_cat_6.Text = "Today" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Specials"
        btn_cat_6.UseVisualStyleBackColor = False
        btn_cat_6.Visible = False
        '
        'btn_cat_2
        '
        btn_cat_2.BackColor = System.Drawing.SystemColors.Control
        btn_cat_2.FlatAppearance.BorderSize = 0
        btn_cat_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_cat_2.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        btn_cat_2.ForeColor = System.Drawing.Color.Transparent
        btn_cat_2.Location = New System.Drawing.Point(31, 139)
        btn_cat_2.Name = "btn_cat_2"
        btn_cat_2.Size = New System.Drawing.Size(100, 90)
        btn_cat_2.TabIndex = 800
        btn_cat_2.Text = "Main"
        btn_cat_2.UseVisualStyleBackColor = False
        btn_cat_2.Visible = False
        '
        'btnExitEftpos
        '
        btnExitEftpos.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        btnExitEftpos.FlatAppearance.BorderSize = 0
        btnExitEftpos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnExitEftpos.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        btnExitEftpos.ForeColor = System.Drawing.Color.White
        btnExitEftpos.Location = New System.Drawing.Point(334, 627)
        btnExitEftpos.Name = "btnExitEftpos"
        btnExitEftpos.Size = New System.Drawing.Size(81, 45)
        btnExitEftpos.TabIndex = 843
        btnExitEftpos.Text = "Exit Trans."
        btnExitEftpos.UseVisualStyleBackColor = False
        btnExitEftpos.Visible = False
        '
        'btn_pro_1
        '
        btn_pro_1.BackColor = System.Drawing.SystemColors.Control
        btn_pro_1.FlatAppearance.BorderSize = 0
        btn_pro_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_1.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_1.ForeColor = System.Drawing.Color.White
        btn_pro_1.Location = New System.Drawing.Point(133, 48)
        btn_pro_1.Name = "btn_pro_1"
        btn_pro_1.Size = New System.Drawing.Size(114, 81)
        btn_pro_1.TabIndex = 801
        btn_pro_1.UseVisualStyleBackColor = False
        btn_pro_1.Visible = False
        '
        'btn_pro_2
        '
        btn_pro_2.BackColor = System.Drawing.SystemColors.Control
        btn_pro_2.FlatAppearance.BorderSize = 0
        btn_pro_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_2.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_2.ForeColor = System.Drawing.Color.White
        btn_pro_2.Location = New System.Drawing.Point(248, 48)
        btn_pro_2.Name = "btn_pro_2"
        btn_pro_2.Size = New System.Drawing.Size(114, 81)
        btn_pro_2.TabIndex = 802
        btn_pro_2.UseVisualStyleBackColor = False
        btn_pro_2.Visible = False
        '
        'btn_pro_3
        '
        btn_pro_3.BackColor = System.Drawing.SystemColors.Control
        btn_pro_3.FlatAppearance.BorderSize = 0
        btn_pro_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_3.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_3.ForeColor = System.Drawing.Color.White
        btn_pro_3.Location = New System.Drawing.Point(363, 48)
        btn_pro_3.Name = "btn_pro_3"
        btn_pro_3.Size = New System.Drawing.Size(114, 81)
        btn_pro_3.TabIndex = 803
        btn_pro_3.UseVisualStyleBackColor = False
        btn_pro_3.Visible = False
        '
        'btnFirstPage
        '
        btnFirstPage.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnFirstPage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btnFirstPage.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        btnFirstPage.FlatAppearance.BorderSize = 0
        btnFirstPage.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        btnFirstPage.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        btnFirstPage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnFirstPage.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnFirstPage.ForeColor = System.Drawing.Color.Transparent
        btnFirstPage.Image = My.Resources.Resources.leftArrow
        btnFirstPage.Location = New System.Drawing.Point(334, 597)
        btnFirstPage.Name = "btnFirstPage"
        btnFirstPage.Size = New System.Drawing.Size(40, 29)
        btnFirstPage.TabIndex = 837
        btnFirstPage.UseVisualStyleBackColor = False
        btnFirstPage.Visible = False
        '
        'btn_pro_4
        '
        btn_pro_4.BackColor = System.Drawing.SystemColors.Control
        btn_pro_4.FlatAppearance.BorderSize = 0
        btn_pro_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_4.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_4.ForeColor = System.Drawing.Color.White
        btn_pro_4.Location = New System.Drawing.Point(478, 48)
        btn_pro_4.Name = "btn_pro_4"
        btn_pro_4.Size = New System.Drawing.Size(114, 81)
        btn_pro_4.TabIndex = 804
        btn_pro_4.UseVisualStyleBackColor = False
        btn_pro_4.Visible = False
        '
        'btnNextPage
        '
        btnNextPage.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnNextPage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btnNextPage.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        btnNextPage.FlatAppearance.BorderSize = 0
        btnNextPage.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        btnNextPage.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        btnNextPage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnNextPage.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnNextPage.ForeColor = System.Drawing.Color.Transparent
        btnNextPage.Image = My.Resources.Resources.rightArrow
        btnNextPage.Location = New System.Drawing.Point(375, 597)
        btnNextPage.Name = "btnNextPage"
        btnNextPage.Size = New System.Drawing.Size(40, 29)
        btnNextPage.TabIndex = 836
        btnNextPage.UseVisualStyleBackColor = False
        '
        'btn_pro_6
        '
        btn_pro_6.BackColor = System.Drawing.SystemColors.Control
        btn_pro_6.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_6.FlatAppearance.BorderSize = 0
        btn_pro_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_6.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_6.ForeColor = System.Drawing.Color.White
        btn_pro_6.Location = New System.Drawing.Point(133, 130)
        btn_pro_6.Name = "btn_pro_6"
        btn_pro_6.Size = New System.Drawing.Size(114, 81)
        btn_pro_6.TabIndex = 805
        btn_pro_6.UseVisualStyleBackColor = False
        btn_pro_6.Visible = False
        '
        'btn_pro_35
        '
        btn_pro_35.BackColor = System.Drawing.SystemColors.Control
        btn_pro_35.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_35.FlatAppearance.BorderSize = 0
        btn_pro_35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_35.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_35.ForeColor = System.Drawing.Color.White
        btn_pro_35.Location = New System.Drawing.Point(593, 540)
        btn_pro_35.Name = "btn_pro_35"
        btn_pro_35.Size = New System.Drawing.Size(114, 56)
        btn_pro_35.TabIndex = 835
        btn_pro_35.UseVisualStyleBackColor = False
        btn_pro_35.Visible = False
        '
        'btn_pro_7
        '
        btn_pro_7.BackColor = System.Drawing.SystemColors.Control
        btn_pro_7.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_7.FlatAppearance.BorderSize = 0
        btn_pro_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_7.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_7.ForeColor = System.Drawing.Color.White
        btn_pro_7.Location = New System.Drawing.Point(248, 130)
        btn_pro_7.Name = "btn_pro_7"
        btn_pro_7.Size = New System.Drawing.Size(114, 81)
        btn_pro_7.TabIndex = 806
        btn_pro_7.UseVisualStyleBackColor = False
        btn_pro_7.Visible = False
        '
        'lblTotal
        '
        lblTotal.AutoSize = True
        lblTotal.BackColor = System.Drawing.Color.Transparent
        lblTotal.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        lblTotal.ForeColor = System.Drawing.Color.White
        lblTotal.Location = New System.Drawing.Point(873, 560)
        lblTotal.Name = "lblTotal"
        lblTotal.Size = New System.Drawing.Size(98, 37)
        lblTotal.TabIndex = 756
        lblTotal.Text = "$49.00"
        '
        'btn_pro_8
        '
        btn_pro_8.BackColor = System.Drawing.SystemColors.Control
        btn_pro_8.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_8.FlatAppearance.BorderSize = 0
        btn_pro_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_8.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_8.ForeColor = System.Drawing.Color.White
        btn_pro_8.Location = New System.Drawing.Point(363, 130)
        btn_pro_8.Name = "btn_pro_8"
        btn_pro_8.Size = New System.Drawing.Size(114, 81)
        btn_pro_8.TabIndex = 807
        btn_pro_8.UseVisualStyleBackColor = False
        btn_pro_8.Visible = False
        '
        'btn_pro_30
        '
        btn_pro_30.BackColor = System.Drawing.SystemColors.Control
        btn_pro_30.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_30.FlatAppearance.BorderSize = 0
        btn_pro_30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_30.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_30.ForeColor = System.Drawing.Color.White
        btn_pro_30.Location = New System.Drawing.Point(593, 458)
        btn_pro_30.Name = "btn_pro_30"
        btn_pro_30.Size = New System.Drawing.Size(114, 81)
        btn_pro_30.TabIndex = 834
        btn_pro_30.UseVisualStyleBackColor = False
        btn_pro_30.Visible = False
        '
        'btn_pro_9
        '
        btn_pro_9.BackColor = System.Drawing.SystemColors.Control
        btn_pro_9.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_9.FlatAppearance.BorderSize = 0
        btn_pro_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_9.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_9.ForeColor = System.Drawing.Color.White
        btn_pro_9.Location = New System.Drawing.Point(478, 130)
        btn_pro_9.Name = "btn_pro_9"
        btn_pro_9.Size = New System.Drawing.Size(114, 81)
        btn_pro_9.TabIndex = 808
        btn_pro_9.UseVisualStyleBackColor = False
        btn_pro_9.Visible = False
        '
        'btn_pro_25
        '
        btn_pro_25.BackColor = System.Drawing.SystemColors.Control
        btn_pro_25.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_25.FlatAppearance.BorderSize = 0
        btn_pro_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_25.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_25.ForeColor = System.Drawing.Color.White
        btn_pro_25.Location = New System.Drawing.Point(593, 376)
        btn_pro_25.Name = "btn_pro_25"
        btn_pro_25.Size = New System.Drawing.Size(114, 81)
        btn_pro_25.TabIndex = 833
        btn_pro_25.UseVisualStyleBackColor = False
        btn_pro_25.Visible = False
        '
        'btn_pro_11
        '
        btn_pro_11.BackColor = System.Drawing.SystemColors.Control
        btn_pro_11.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_11.FlatAppearance.BorderSize = 0
        btn_pro_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_11.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_11.ForeColor = System.Drawing.Color.White
        btn_pro_11.Location = New System.Drawing.Point(133, 212)
        btn_pro_11.Name = "btn_pro_11"
        btn_pro_11.Size = New System.Drawing.Size(114, 81)
        btn_pro_11.TabIndex = 809
        btn_pro_11.UseVisualStyleBackColor = False
        btn_pro_11.Visible = False
        '
        'btn_pro_20
        '
        btn_pro_20.BackColor = System.Drawing.SystemColors.Control
        btn_pro_20.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_20.FlatAppearance.BorderSize = 0
        btn_pro_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_20.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_20.ForeColor = System.Drawing.Color.White
        btn_pro_20.Location = New System.Drawing.Point(593, 294)
        btn_pro_20.Name = "btn_pro_20"
        btn_pro_20.Size = New System.Drawing.Size(114, 81)
        btn_pro_20.TabIndex = 832
        btn_pro_20.UseVisualStyleBackColor = False
        btn_pro_20.Visible = False
        '
        'btn_pro_12
        '
        btn_pro_12.BackColor = System.Drawing.SystemColors.Control
        btn_pro_12.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_12.FlatAppearance.BorderSize = 0
        btn_pro_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_12.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_12.ForeColor = System.Drawing.Color.White
        btn_pro_12.Location = New System.Drawing.Point(248, 212)
        btn_pro_12.Name = "btn_pro_12"
        btn_pro_12.Size = New System.Drawing.Size(114, 81)
        btn_pro_12.TabIndex = 810
        btn_pro_12.UseVisualStyleBackColor = False
        btn_pro_12.Visible = False
        '
        'btn_pro_15
        '
        btn_pro_15.BackColor = System.Drawing.SystemColors.Control
        btn_pro_15.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_15.FlatAppearance.BorderSize = 0
        btn_pro_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_15.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_15.ForeColor = System.Drawing.Color.White
        btn_pro_15.Location = New System.Drawing.Point(593, 212)
        btn_pro_15.Name = "btn_pro_15"
        btn_pro_15.Size = New System.Drawing.Size(114, 81)
        btn_pro_15.TabIndex = 831
        btn_pro_15.UseVisualStyleBackColor = False
        btn_pro_15.Visible = False
        '
        'btn_pro_13
        '
        btn_pro_13.BackColor = System.Drawing.SystemColors.Control
        btn_pro_13.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_13.FlatAppearance.BorderSize = 0
        btn_pro_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_13.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_13.ForeColor = System.Drawing.Color.White
        btn_pro_13.Location = New System.Drawing.Point(363, 212)
        btn_pro_13.Name = "btn_pro_13"
        btn_pro_13.Size = New System.Drawing.Size(114, 81)
        btn_pro_13.TabIndex = 811
        btn_pro_13.UseVisualStyleBackColor = False
        btn_pro_13.Visible = False
        '
        'btn_pro_10
        '
        btn_pro_10.BackColor = System.Drawing.SystemColors.Control
        btn_pro_10.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_10.FlatAppearance.BorderSize = 0
        btn_pro_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_10.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_10.ForeColor = System.Drawing.Color.White
        btn_pro_10.Location = New System.Drawing.Point(593, 130)
        btn_pro_10.Name = "btn_pro_10"
        btn_pro_10.Size = New System.Drawing.Size(114, 81)
        btn_pro_10.TabIndex = 830
        btn_pro_10.UseVisualStyleBackColor = False
        btn_pro_10.Visible = False
        '
        'btn_pro_14
        '
        btn_pro_14.BackColor = System.Drawing.SystemColors.Control
        btn_pro_14.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_14.FlatAppearance.BorderSize = 0
        btn_pro_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_14.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_14.ForeColor = System.Drawing.Color.White
        btn_pro_14.Location = New System.Drawing.Point(478, 212)
        btn_pro_14.Name = "btn_pro_14"
        btn_pro_14.Size = New System.Drawing.Size(114, 81)
        btn_pro_14.TabIndex = 812
        btn_pro_14.UseVisualStyleBackColor = False
        btn_pro_14.Visible = False
        '
        'btn_pro_5
        '
        btn_pro_5.BackColor = System.Drawing.SystemColors.Control
        btn_pro_5.FlatAppearance.BorderSize = 0
        btn_pro_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_5.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_5.ForeColor = System.Drawing.Color.White
        btn_pro_5.Location = New System.Drawing.Point(593, 48)
        btn_pro_5.Name = "btn_pro_5"
        btn_pro_5.Size = New System.Drawing.Size(114, 81)
        btn_pro_5.TabIndex = 829
        btn_pro_5.UseVisualStyleBackColor = False
        btn_pro_5.Visible = False
        '
        'btn_pro_16
        '
        btn_pro_16.BackColor = System.Drawing.SystemColors.Control
        btn_pro_16.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_16.FlatAppearance.BorderSize = 0
        btn_pro_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_16.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_16.ForeColor = System.Drawing.Color.White
        btn_pro_16.Location = New System.Drawing.Point(133, 294)
        btn_pro_16.Name = "btn_pro_16"
        btn_pro_16.Size = New System.Drawing.Size(114, 81)
        btn_pro_16.TabIndex = 813
        btn_pro_16.UseVisualStyleBackColor = False
        btn_pro_16.Visible = False
        '
        'btn_pro_34
        '
        btn_pro_34.BackColor = System.Drawing.SystemColors.Control
        btn_pro_34.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_34.FlatAppearance.BorderSize = 0
        btn_pro_34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_34.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_34.ForeColor = System.Drawing.Color.White
        btn_pro_34.Location = New System.Drawing.Point(478, 540)
        btn_pro_34.Name = "btn_pro_34"
        btn_pro_34.Size = New System.Drawing.Size(114, 56)
        btn_pro_34.TabIndex = 828
        btn_pro_34.UseVisualStyleBackColor = False
        btn_pro_34.Visible = False
        '
        'btn_pro_17
        '
        btn_pro_17.BackColor = System.Drawing.SystemColors.Control
        btn_pro_17.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_17.FlatAppearance.BorderSize = 0
        btn_pro_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_17.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_17.ForeColor = System.Drawing.Color.White
        btn_pro_17.Location = New System.Drawing.Point(248, 294)
        btn_pro_17.Name = "btn_pro_17"
        btn_pro_17.Size = New System.Drawing.Size(114, 81)
        btn_pro_17.TabIndex = 814
        btn_pro_17.UseVisualStyleBackColor = False
        btn_pro_17.Visible = False
        '
        'btn_pro_33
        '
        btn_pro_33.BackColor = System.Drawing.SystemColors.Control
        btn_pro_33.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_33.FlatAppearance.BorderSize = 0
        btn_pro_33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_33.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_33.ForeColor = System.Drawing.Color.White
        btn_pro_33.Location = New System.Drawing.Point(363, 540)
        btn_pro_33.Name = "btn_pro_33"
        btn_pro_33.Size = New System.Drawing.Size(114, 56)
        btn_pro_33.TabIndex = 827
        btn_pro_33.UseVisualStyleBackColor = False
        btn_pro_33.Visible = False
        '
        'btn_pro_18
        '
        btn_pro_18.BackColor = System.Drawing.SystemColors.Control
        btn_pro_18.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_18.FlatAppearance.BorderSize = 0
        btn_pro_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_18.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_18.ForeColor = System.Drawing.Color.White
        btn_pro_18.Location = New System.Drawing.Point(363, 294)
        btn_pro_18.Name = "btn_pro_18"
        btn_pro_18.Size = New System.Drawing.Size(114, 81)
        btn_pro_18.TabIndex = 815
        btn_pro_18.UseVisualStyleBackColor = False
        btn_pro_18.Visible = False
        '
        'btn_pro_32
        '
        btn_pro_32.BackColor = System.Drawing.SystemColors.Control
        btn_pro_32.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_32.FlatAppearance.BorderSize = 0
        btn_pro_32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_32.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_32.ForeColor = System.Drawing.Color.White
        btn_pro_32.Location = New System.Drawing.Point(248, 540)
        btn_pro_32.Name = "btn_pro_32"
        btn_pro_32.Size = New System.Drawing.Size(114, 56)
        btn_pro_32.TabIndex = 826
        btn_pro_32.UseVisualStyleBackColor = False
        btn_pro_32.Visible = False
        '
        'btn_pro_19
        '
        btn_pro_19.BackColor = System.Drawing.SystemColors.Control
        btn_pro_19.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_19.FlatAppearance.BorderSize = 0
        btn_pro_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_19.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_19.ForeColor = System.Drawing.Color.White
        btn_pro_19.Location = New System.Drawing.Point(478, 294)
        btn_pro_19.Name = "btn_pro_19"
        btn_pro_19.Size = New System.Drawing.Size(114, 81)
        btn_pro_19.TabIndex = 816
        btn_pro_19.UseVisualStyleBackColor = False
        btn_pro_19.Visible = False
        '
        'btn_pro_31
        '
        btn_pro_31.BackColor = System.Drawing.SystemColors.Control
        btn_pro_31.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_31.FlatAppearance.BorderSize = 0
        btn_pro_31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_31.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_31.ForeColor = System.Drawing.Color.White
        btn_pro_31.Location = New System.Drawing.Point(133, 540)
        btn_pro_31.Name = "btn_pro_31"
        btn_pro_31.Size = New System.Drawing.Size(114, 56)
        btn_pro_31.TabIndex = 825
        btn_pro_31.UseVisualStyleBackColor = False
        btn_pro_31.Visible = False
        '
        'btn_pro_21
        '
        btn_pro_21.BackColor = System.Drawing.SystemColors.Control
        btn_pro_21.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_21.FlatAppearance.BorderSize = 0
        btn_pro_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_21.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_21.ForeColor = System.Drawing.Color.White
        btn_pro_21.Location = New System.Drawing.Point(133, 376)
        btn_pro_21.Name = "btn_pro_21"
        btn_pro_21.Size = New System.Drawing.Size(114, 81)
        btn_pro_21.TabIndex = 817
        btn_pro_21.UseVisualStyleBackColor = False
        btn_pro_21.Visible = False
        '
        'btn_pro_29
        '
        btn_pro_29.BackColor = System.Drawing.SystemColors.Control
        btn_pro_29.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_29.FlatAppearance.BorderSize = 0
        btn_pro_29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_29.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_29.ForeColor = System.Drawing.Color.White
        btn_pro_29.Location = New System.Drawing.Point(478, 458)
        btn_pro_29.Name = "btn_pro_29"
        btn_pro_29.Size = New System.Drawing.Size(114, 81)
        btn_pro_29.TabIndex = 824
        btn_pro_29.UseVisualStyleBackColor = False
        btn_pro_29.Visible = False
        '
        'btn_pro_22
        '
        btn_pro_22.BackColor = System.Drawing.SystemColors.Control
        btn_pro_22.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_22.FlatAppearance.BorderSize = 0
        btn_pro_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_22.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_22.ForeColor = System.Drawing.Color.White
        btn_pro_22.Location = New System.Drawing.Point(248, 376)
        btn_pro_22.Name = "btn_pro_22"
        btn_pro_22.Size = New System.Drawing.Size(114, 81)
        btn_pro_22.TabIndex = 818
        btn_pro_22.UseVisualStyleBackColor = False
        btn_pro_22.Visible = False
        '
        'btn_pro_28
        '
        btn_pro_28.BackColor = System.Drawing.SystemColors.Control
        btn_pro_28.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_28.FlatAppearance.BorderSize = 0
        btn_pro_28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_28.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_28.ForeColor = System.Drawing.Color.White
        btn_pro_28.Location = New System.Drawing.Point(363, 458)
        btn_pro_28.Name = "btn_pro_28"
        btn_pro_28.Size = New System.Drawing.Size(114, 81)
        btn_pro_28.TabIndex = 823
        btn_pro_28.UseVisualStyleBackColor = False
        btn_pro_28.Visible = False
        '
        'btn_pro_23
        '
        btn_pro_23.BackColor = System.Drawing.SystemColors.Control
        btn_pro_23.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_23.FlatAppearance.BorderSize = 0
        btn_pro_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_23.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_23.ForeColor = System.Drawing.Color.White
        btn_pro_23.Location = New System.Drawing.Point(363, 376)
        btn_pro_23.Name = "btn_pro_23"
        btn_pro_23.Size = New System.Drawing.Size(114, 81)
        btn_pro_23.TabIndex = 819
        btn_pro_23.UseVisualStyleBackColor = False
        btn_pro_23.Visible = False
        '
        'btn_pro_27
        '
        btn_pro_27.BackColor = System.Drawing.SystemColors.Control
        btn_pro_27.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_27.FlatAppearance.BorderSize = 0
        btn_pro_27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_27.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_27.ForeColor = System.Drawing.Color.White
        btn_pro_27.Location = New System.Drawing.Point(248, 458)
        btn_pro_27.Name = "btn_pro_27"
        btn_pro_27.Size = New System.Drawing.Size(114, 81)
        btn_pro_27.TabIndex = 822
        btn_pro_27.UseVisualStyleBackColor = False
        btn_pro_27.Visible = False
        '
        'btn_pro_24
        '
        btn_pro_24.BackColor = System.Drawing.SystemColors.Control
        btn_pro_24.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_24.FlatAppearance.BorderSize = 0
        btn_pro_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_24.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_24.ForeColor = System.Drawing.Color.White
        btn_pro_24.Location = New System.Drawing.Point(478, 376)
        btn_pro_24.Name = "btn_pro_24"
        btn_pro_24.Size = New System.Drawing.Size(114, 81)
        btn_pro_24.TabIndex = 820
        btn_pro_24.UseVisualStyleBackColor = False
        btn_pro_24.Visible = False
        '
        'btn_pro_26
        '
        btn_pro_26.BackColor = System.Drawing.SystemColors.Control
        btn_pro_26.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn_pro_26.FlatAppearance.BorderSize = 0
        btn_pro_26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn_pro_26.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        btn_pro_26.ForeColor = System.Drawing.Color.White
        btn_pro_26.Location = New System.Drawing.Point(133, 458)
        btn_pro_26.Name = "btn_pro_26"
        btn_pro_26.Size = New System.Drawing.Size(114, 81)
        btn_pro_26.TabIndex = 821
        btn_pro_26.UseVisualStyleBackColor = False
        btn_pro_26.Visible = False
        '
        'Panel1_Login_New
        '
        Panel1_Login_New.Controls.Add(Me.PictureBox2_Login_New)
        Panel1_Login_New.Location = New System.Drawing.Point(5000, 5000)
        Panel1_Login_New.Name = "Panel1_Login_New"
        Panel1_Login_New.Size = New System.Drawing.Size(490, 289)
        Panel1_Login_New.TabIndex = 891
        '
        'PictureBox2_Login_New
        '
        PictureBox2_Login_New.BackColor = System.Drawing.Color.Transparent
        PictureBox2_Login_New.Location = New System.Drawing.Point(16, 27)
        PictureBox2_Login_New.Name = "PictureBox2_Login_New"
        PictureBox2_Login_New.Size = New System.Drawing.Size(460, 247)
        PictureBox2_Login_New.TabIndex = 759
        PictureBox2_Login_New.TabStop = False
        '
        'Label186
        '
        Label186.AutoSize = True
        Label186.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label186.ForeColor = System.Drawing.Color.Silver
        Label186.Location = New System.Drawing.Point(259, 542)
        Label186.Name = "Label186"
        Label186.Size = New System.Drawing.Size(102, 17)
        Label186.TabIndex = 769
        Label186.Text = "Waiter POS App"
        '
        'LinkLabel3
        '
        LinkLabel3.AutoSize = True
        LinkLabel3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LinkLabel3.LinkColor = System.Drawing.Color.Gray
        LinkLabel3.Location = New System.Drawing.Point(442, 542)
        LinkLabel3.Name = "LinkLabel3"
        LinkLabel3.Size = New System.Drawing.Size(55, 17)
        LinkLabel3.TabIndex = 768
        LinkLabel3.TabStop = True
        LinkLabel3.Text = "Android"
        '
        'LinkLabel4
        '
        LinkLabel4.AutoSize = True
        LinkLabel4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LinkLabel4.LinkColor = System.Drawing.Color.Gray
        LinkLabel4.Location = New System.Drawing.Point(395, 542)
        LinkLabel4.Name = "LinkLabel4"
        LinkLabel4.Size = New System.Drawing.Size(47, 17)
        LinkLabel4.TabIndex = 767
        LinkLabel4.TabStop = True
        LinkLabel4.Text = "iPhone"
        '
        'Label187
        '
        Label187.AutoSize = True
        Label187.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label187.ForeColor = System.Drawing.Color.Gray
        Label187.Location = New System.Drawing.Point(78, 542)
        Label187.Name = "Label187"
        Label187.Size = New System.Drawing.Size(182, 17)
        Label187.TabIndex = 766
        Label187.Text = "Take orders right at the table:"
        '
        'xPanel_LoginFirst
        '
        xPanel_LoginFirst.Controls.Add(Me.LinkLabel2)
        xPanel_LoginFirst.Controls.Add(Me.chkMaximise)
        xPanel_LoginFirst.Controls.Add(Me.Label186)
        xPanel_LoginFirst.Controls.Add(Me.btnOrderOnline_Login_New)
        xPanel_LoginFirst.Controls.Add(Me.LinkLabel3)
        xPanel_LoginFirst.Controls.Add(Me.LinkLabel4)
        xPanel_LoginFirst.Controls.Add(Me.lblClock_Login_New)
        xPanel_LoginFirst.Controls.Add(Me.Label187)
        xPanel_LoginFirst.Controls.Add(Me.btnClockOut_Login_New)
        xPanel_LoginFirst.Controls.Add(Me.btnClockIn_Login_New)
        xPanel_LoginFirst.Controls.Add(Me.Panel2_Login_New)
        xPanel_LoginFirst.Controls.Add(Me.lblLogin_Login_New)
        xPanel_LoginFirst.Controls.Add(Me.lblWrongPass_Login_New)
        xPanel_LoginFirst.Controls.Add(Me.btnClear_Login_New)
        xPanel_LoginFirst.Controls.Add(Me.btn_7_Login_New)
        xPanel_LoginFirst.Controls.Add(Me.btnLogin_Login_New)
        xPanel_LoginFirst.Controls.Add(Me.btn_8_Login_New)
        xPanel_LoginFirst.Controls.Add(Me.btn_9_Login_New)
        xPanel_LoginFirst.Controls.Add(Me.btn_0_Login_New)
        xPanel_LoginFirst.Controls.Add(Me.btn_4_Login_New)
        xPanel_LoginFirst.Controls.Add(Me.btn_3_Login_New)
        xPanel_LoginFirst.Controls.Add(Me.btn_5_Login_New)
        xPanel_LoginFirst.Controls.Add(Me.btn_2_Login_New)
        xPanel_LoginFirst.Controls.Add(Me.btn_6_Login_New)
        xPanel_LoginFirst.Controls.Add(Me.btn_1_Login_New)
        xPanel_LoginFirst.Location = New System.Drawing.Point(5000, 5000)
        xPanel_LoginFirst.Name = "xPanel_LoginFirst"
        xPanel_LoginFirst.Size = New System.Drawing.Size(539, 590)
        xPanel_LoginFirst.TabIndex = 892
        '
        'LinkLabel2
        '
        LinkLabel2.AutoSize = True
        LinkLabel2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LinkLabel2.LinkColor = System.Drawing.Color.Gray
        LinkLabel2.Location = New System.Drawing.Point(363, 542)
        LinkLabel2.Name = "LinkLabel2"
        LinkLabel2.Size = New System.Drawing.Size(33, 17)
        LinkLabel2.TabIndex = 817
        LinkLabel2.TabStop = True
        LinkLabel2.Text = "iPad"
        '
        'chkMaximise
        '
        chkMaximise.AutoSize = True
        chkMaximise.Checked = True
        chkMaximise.CheckState = System.Windows.Forms.CheckState.Checked
        chkMaximise.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        chkMaximise.ForeColor = System.Drawing.Color.White
        chkMaximise.Location = New System.Drawing.Point(335, 494)
        chkMaximise.Name = "chkMaximise"
        chkMaximise.Size = New System.Drawing.Size(129, 21)
        chkMaximise.TabIndex = 816
        chkMaximise.Text = "Do Not Maximise"
        chkMaximise.UseVisualStyleBackColor = True
        chkMaximise.Visible = False
        '
        'btnOrderOnline_Login_New
        '
        btnOrderOnline_Login_New.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        btnOrderOnline_Login_New.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btnOrderOnline_Login_New.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnOrderOnline_Login_New.FlatAppearance.BorderSize = 0
        btnOrderOnline_Login_New.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnOrderOnline_Login_New.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnOrderOnline_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnOrderOnline_Login_New.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        btnOrderOnline_Login_New.ForeColor = System.Drawing.Color.White
        btnOrderOnline_Login_New.Location = New System.Drawing.Point(175, 490)
        btnOrderOnline_Login_New.Name = "btnOrderOnline_Login_New"
        btnOrderOnline_Login_New.Size = New System.Drawing.Size(127, 45)
        btnOrderOnline_Login_New.TabIndex = 815
        btnOrderOnline_Login_New.Text = "ORDER ONLINE"
        btnOrderOnline_Login_New.UseVisualStyleBackColor = False
        btnOrderOnline_Login_New.Visible = False
        '
        'lblClock_Login_New
        '
        lblClock_Login_New.AutoSize = True
        lblClock_Login_New.BackColor = System.Drawing.Color.Transparent
        lblClock_Login_New.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        lblClock_Login_New.ForeColor = System.Drawing.Color.Gray
        lblClock_Login_New.Location = New System.Drawing.Point(209, 521)
        lblClock_Login_New.Name = "lblClock_Login_New"
        lblClock_Login_New.Size = New System.Drawing.Size(0, 21)
        lblClock_Login_New.TabIndex = 815
        '
        'btnClockOut_Login_New
        '
        btnClockOut_Login_New.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnClockOut_Login_New.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btnClockOut_Login_New.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnClockOut_Login_New.FlatAppearance.BorderSize = 0
        btnClockOut_Login_New.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btnClockOut_Login_New.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btnClockOut_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnClockOut_Login_New.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        btnClockOut_Login_New.ForeColor = System.Drawing.Color.White
        btnClockOut_Login_New.Location = New System.Drawing.Point(459, 338)
        btnClockOut_Login_New.Name = "btnClockOut_Login_New"
        btnClockOut_Login_New.Size = New System.Drawing.Size(66, 151)
        btnClockOut_Login_New.TabIndex = 814
        btnClockOut_Login_New.Text = "CLOCK OUT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<<"
        btnClockOut_Login_New.UseVisualStyleBackColor = False
        '
        'btnClockIn_Login_New
        '
        btnClockIn_Login_New.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnClockIn_Login_New.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btnClockIn_Login_New.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnClockIn_Login_New.FlatAppearance.BorderSize = 0
        btnClockIn_Login_New.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btnClockIn_Login_New.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        btnClockIn_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnClockIn_Login_New.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        btnClockIn_Login_New.ForeColor = System.Drawing.Color.White
        btnClockIn_Login_New.Location = New System.Drawing.Point(12, 338)
        btnClockIn_Login_New.Name = "btnClockIn_Login_New"
        btnClockIn_Login_New.Size = New System.Drawing.Size(66, 151)
        btnClockIn_Login_New.TabIndex = 813
        btnClockIn_Login_New.Text = "CLOCK IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ">>"
        btnClockIn_Login_New.UseVisualStyleBackColor = False
        '
        'Panel2_Login_New
        '
        Panel2_Login_New.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Panel2_Login_New.Controls.Add(Me.Label138)
        Panel2_Login_New.Controls.Add(Me.lblNumberEntered_Login_New)
        Panel2_Login_New.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Panel2_Login_New.Location = New System.Drawing.Point(273, 39)
        Panel2_Login_New.Name = "Panel2_Login_New"
        Panel2_Login_New.Size = New System.Drawing.Size(184, 41)
        Panel2_Login_New.TabIndex = 759
        '
        'Label138
        '
        Label138.AutoSize = True
        Label138.BackColor = System.Drawing.Color.Transparent
        Label138.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Label138.ForeColor = System.Drawing.Color.Gray
        Label138.Location = New System.Drawing.Point(81, 13)
        Label138.Name = "Label138"
        Label138.Size = New System.Drawing.Size(103, 17)
        Label138.TabIndex = 816
        Label138.Text = "(default login: 0)"
        '
        'lblNumberEntered_Login_New
        '
        lblNumberEntered_Login_New.AutoSize = True
        lblNumberEntered_Login_New.BackColor = System.Drawing.Color.Transparent
        lblNumberEntered_Login_New.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblNumberEntered_Login_New.ForeColor = System.Drawing.Color.White
        lblNumberEntered_Login_New.Location = New System.Drawing.Point(1, 10)
        lblNumberEntered_Login_New.Name = "lblNumberEntered_Login_New"
        lblNumberEntered_Login_New.Size = New System.Drawing.Size(0, 25)
        lblNumberEntered_Login_New.TabIndex = 830
        '
        'lblLogin_Login_New
        '
        lblLogin_Login_New.AutoSize = True
        lblLogin_Login_New.BackColor = System.Drawing.Color.Transparent
        lblLogin_Login_New.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        lblLogin_Login_New.ForeColor = System.Drawing.Color.Gainsboro
        lblLogin_Login_New.Location = New System.Drawing.Point(77, 49)
        lblLogin_Login_New.Name = "lblLogin_Login_New"
        lblLogin_Login_New.Size = New System.Drawing.Size(142, 21)
        lblLogin_Login_New.TabIndex = 758
        lblLogin_Login_New.Text = "POS, made simply.."
    End Sub

End Class
