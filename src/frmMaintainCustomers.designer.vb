Partial Class frmMaintainCustomers
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaintainCustomers))
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.t_customerID = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.t_salut = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.t_add1_1 = New System.Windows.Forms.TextBox()
        Me.t_country_1 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.t_add2_1 = New System.Windows.Forms.TextBox()
        Me.t_region_1 = New System.Windows.Forms.TextBox()
        Me.t_add3_1 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.t_city_1 = New System.Windows.Forms.TextBox()
        Me.t_postcode_1 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.t_loyaltyDiscount = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.t_name = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.t_surname = New System.Windows.Forms.TextBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lblOzDescription = New System.Windows.Forms.Label()
        Me.btnLast = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnPrevious = New System.Windows.Forms.Button()
        Me.btnFirst = New System.Windows.Forms.Button()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.t_account = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.t_email = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.t_phone = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.t_mobile = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.t_loyaltyID = New System.Windows.Forms.TextBox()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.lblCustomer = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lnkLastOrderLoyalty = New System.Windows.Forms.LinkLabel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.t_since = New System.Windows.Forms.ComboBox()
        Me.btnOrganizeUsuals = New System.Windows.Forms.Button()
        Me.btnTransactions = New System.Windows.Forms.Button()
        Me.lnkRecharge = New System.Windows.Forms.LinkLabel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblRemaining = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btn_fav_1 = New System.Windows.Forms.Button()
        Me.btn_fav_2 = New System.Windows.Forms.Button()
        Me.btn_fav_3 = New System.Windows.Forms.Button()
        Me.btn_fav_6 = New System.Windows.Forms.Button()
        Me.btn_fav_5 = New System.Windows.Forms.Button()
        Me.btn_fav_4 = New System.Windows.Forms.Button()
        Me.btn_fav_9 = New System.Windows.Forms.Button()
        Me.btn_fav_8 = New System.Windows.Forms.Button()
        Me.btn_fav_7 = New System.Windows.Forms.Button()
        Me.pnlFavorites = New System.Windows.Forms.Panel()
        Me.t_company = New System.Windows.Forms.TextBox()
        Me.lnkExportCompany = New System.Windows.Forms.LinkLabel()
        Me.lblPoints = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lnkPointReport = New System.Windows.Forms.LinkLabel()
        Me.btnPoints = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dgSales = New System.Windows.Forms.DataGridView()
        Me.lnkExportCompanyExcel = New System.Windows.Forms.LinkLabel()
        Me.t_year = New System.Windows.Forms.ComboBox()
        Me.t_month = New System.Windows.Forms.ComboBox()
        Me.t_day = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btniTakeOut = New System.Windows.Forms.Button()
        Me.lnkDuplicate = New System.Windows.Forms.LinkLabel()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlFavorites.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgSales, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.t_customerID)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox6.Location = New System.Drawing.Point(447, 7)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(394, 61)
        Me.GroupBox6.TabIndex = 155
        Me.GroupBox6.TabStop = False
        '
        't_customerID
        '
        Me.t_customerID.AutoSize = True
        Me.t_customerID.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_customerID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.t_customerID.Location = New System.Drawing.Point(240, 15)
        Me.t_customerID.Name = "t_customerID"
        Me.t_customerID.Size = New System.Drawing.Size(93, 38)
        Me.t_customerID.TabIndex = 1
        Me.t_customerID.Text = "NEW"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label23.Location = New System.Drawing.Point(18, 15)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(235, 38)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "CUSTOMERS:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(30, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 17)
        Me.Label1.TabIndex = 322
        Me.Label1.Text = "Company"
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblStatus.Location = New System.Drawing.Point(523, 487)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(47, 17)
        Me.lblStatus.TabIndex = 337
        Me.lblStatus.Text = "Saved!"
        Me.lblStatus.Visible = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSave.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.Transparent
        Me.btnSave.Location = New System.Drawing.Point(658, 462)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(183, 42)
        Me.btnSave.TabIndex = 25
        Me.btnSave.Text = "&Save (F5)"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(30, 138)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 17)
        Me.Label4.TabIndex = 368
        Me.Label4.Text = "Salutation"
        '
        't_salut
        '
        Me.t_salut.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_salut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_salut.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_salut.ForeColor = System.Drawing.Color.White
        Me.t_salut.Location = New System.Drawing.Point(123, 133)
        Me.t_salut.Name = "t_salut"
        Me.t_salut.Size = New System.Drawing.Size(57, 25)
        Me.t_salut.TabIndex = 1
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.t_add1_1)
        Me.GroupBox5.Controls.Add(Me.t_country_1)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.t_add2_1)
        Me.GroupBox5.Controls.Add(Me.t_region_1)
        Me.GroupBox5.Controls.Add(Me.t_add3_1)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.t_city_1)
        Me.GroupBox5.Controls.Add(Me.t_postcode_1)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Gray
        Me.GroupBox5.Location = New System.Drawing.Point(447, 72)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(394, 192)
        Me.GroupBox5.TabIndex = 29
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Delivery Address"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(230, 148)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 17)
        Me.Label6.TabIndex = 767
        Me.Label6.Text = "Country"
        '
        't_add1_1
        '
        Me.t_add1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_add1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_add1_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_add1_1.ForeColor = System.Drawing.Color.White
        Me.t_add1_1.Location = New System.Drawing.Point(139, 25)
        Me.t_add1_1.Name = "t_add1_1"
        Me.t_add1_1.Size = New System.Drawing.Size(231, 25)
        Me.t_add1_1.TabIndex = 15
        '
        't_country_1
        '
        Me.t_country_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_country_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_country_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_country_1.ForeColor = System.Drawing.Color.White
        Me.t_country_1.Location = New System.Drawing.Point(292, 144)
        Me.t_country_1.Name = "t_country_1"
        Me.t_country_1.Size = New System.Drawing.Size(78, 25)
        Me.t_country_1.TabIndex = 21
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(23, 30)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 17)
        Me.Label18.TabIndex = 763
        Me.Label18.Text = "Address"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(230, 118)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(49, 17)
        Me.Label14.TabIndex = 766
        Me.Label14.Text = "Region"
        '
        't_add2_1
        '
        Me.t_add2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_add2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_add2_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_add2_1.ForeColor = System.Drawing.Color.White
        Me.t_add2_1.Location = New System.Drawing.Point(139, 55)
        Me.t_add2_1.Name = "t_add2_1"
        Me.t_add2_1.Size = New System.Drawing.Size(231, 25)
        Me.t_add2_1.TabIndex = 16
        '
        't_region_1
        '
        Me.t_region_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_region_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_region_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_region_1.ForeColor = System.Drawing.Color.White
        Me.t_region_1.Location = New System.Drawing.Point(292, 114)
        Me.t_region_1.Name = "t_region_1"
        Me.t_region_1.Size = New System.Drawing.Size(78, 25)
        Me.t_region_1.TabIndex = 20
        '
        't_add3_1
        '
        Me.t_add3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_add3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_add3_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_add3_1.ForeColor = System.Drawing.Color.White
        Me.t_add3_1.Location = New System.Drawing.Point(139, 85)
        Me.t_add3_1.Name = "t_add3_1"
        Me.t_add3_1.Size = New System.Drawing.Size(231, 25)
        Me.t_add3_1.TabIndex = 17
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(23, 150)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(62, 17)
        Me.Label15.TabIndex = 765
        Me.Label15.Text = "Postcode"
        '
        't_city_1
        '
        Me.t_city_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_city_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_city_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_city_1.ForeColor = System.Drawing.Color.White
        Me.t_city_1.Location = New System.Drawing.Point(139, 115)
        Me.t_city_1.Name = "t_city_1"
        Me.t_city_1.Size = New System.Drawing.Size(78, 25)
        Me.t_city_1.TabIndex = 18
        '
        't_postcode_1
        '
        Me.t_postcode_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_postcode_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_postcode_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_postcode_1.ForeColor = System.Drawing.Color.White
        Me.t_postcode_1.Location = New System.Drawing.Point(139, 145)
        Me.t_postcode_1.Name = "t_postcode_1"
        Me.t_postcode_1.Size = New System.Drawing.Size(78, 25)
        Me.t_postcode_1.TabIndex = 19
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(23, 120)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 17)
        Me.Label17.TabIndex = 764
        Me.Label17.Text = "City/Suburb"
        '
        't_loyaltyDiscount
        '
        Me.t_loyaltyDiscount.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_loyaltyDiscount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_loyaltyDiscount.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_loyaltyDiscount.ForeColor = System.Drawing.Color.White
        Me.t_loyaltyDiscount.Location = New System.Drawing.Point(272, 110)
        Me.t_loyaltyDiscount.Name = "t_loyaltyDiscount"
        Me.t_loyaltyDiscount.Size = New System.Drawing.Size(43, 25)
        Me.t_loyaltyDiscount.TabIndex = 761
        Me.t_loyaltyDiscount.WordWrap = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(30, 168)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 17)
        Me.Label10.TabIndex = 721
        Me.Label10.Text = "Name"
        '
        't_name
        '
        Me.t_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_name.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_name.ForeColor = System.Drawing.Color.White
        Me.t_name.Location = New System.Drawing.Point(123, 163)
        Me.t_name.Name = "t_name"
        Me.t_name.Size = New System.Drawing.Size(142, 25)
        Me.t_name.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(30, 198)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 17)
        Me.Label11.TabIndex = 723
        Me.Label11.Text = "Surname"
        '
        't_surname
        '
        Me.t_surname.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_surname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_surname.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_surname.ForeColor = System.Drawing.Color.White
        Me.t_surname.Location = New System.Drawing.Point(123, 193)
        Me.t_surname.Name = "t_surname"
        Me.t_surname.Size = New System.Drawing.Size(142, 25)
        Me.t_surname.TabIndex = 3
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.White
        Me.btnCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Location = New System.Drawing.Point(576, 462)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(76, 42)
        Me.btnCancel.TabIndex = 26
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'lblOzDescription
        '
        Me.lblOzDescription.AutoSize = True
        Me.lblOzDescription.BackColor = System.Drawing.Color.Transparent
        Me.lblOzDescription.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOzDescription.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblOzDescription.Location = New System.Drawing.Point(526, 294)
        Me.lblOzDescription.Name = "lblOzDescription"
        Me.lblOzDescription.Size = New System.Drawing.Size(0, 17)
        Me.lblOzDescription.TabIndex = 728
        Me.lblOzDescription.Visible = False
        '
        'btnLast
        '
        Me.btnLast.BackColor = System.Drawing.Color.Transparent
        Me.btnLast.BackgroundImage = My.Resources.Resources.btnLast
        Me.btnLast.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLast.FlatAppearance.BorderSize = 0
        Me.btnLast.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnLast.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnLast.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLast.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLast.ForeColor = System.Drawing.Color.Transparent
        Me.btnLast.Location = New System.Drawing.Point(337, 30)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Size = New System.Drawing.Size(24, 24)
        Me.btnLast.TabIndex = 366
        Me.btnLast.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnLast.UseVisualStyleBackColor = False
        '
        'btnNext
        '
        Me.btnNext.BackColor = System.Drawing.Color.Transparent
        Me.btnNext.BackgroundImage = My.Resources.Resources.btnNext
        Me.btnNext.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNext.FlatAppearance.BorderSize = 0
        Me.btnNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNext.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNext.ForeColor = System.Drawing.Color.Transparent
        Me.btnNext.Location = New System.Drawing.Point(307, 30)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(24, 24)
        Me.btnNext.TabIndex = 365
        Me.btnNext.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnNext.UseVisualStyleBackColor = False
        '
        'btnPrevious
        '
        Me.btnPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnPrevious.BackgroundImage = My.Resources.Resources.btnPrevious
        Me.btnPrevious.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPrevious.FlatAppearance.BorderSize = 0
        Me.btnPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnPrevious.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrevious.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrevious.ForeColor = System.Drawing.Color.Transparent
        Me.btnPrevious.Location = New System.Drawing.Point(269, 30)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(24, 24)
        Me.btnPrevious.TabIndex = 364
        Me.btnPrevious.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnPrevious.UseVisualStyleBackColor = False
        '
        'btnFirst
        '
        Me.btnFirst.BackColor = System.Drawing.Color.Transparent
        Me.btnFirst.BackgroundImage = My.Resources.Resources.btnFirst
        Me.btnFirst.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnFirst.FlatAppearance.BorderSize = 0
        Me.btnFirst.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFirst.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFirst.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFirst.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFirst.ForeColor = System.Drawing.Color.Transparent
        Me.btnFirst.Location = New System.Drawing.Point(237, 30)
        Me.btnFirst.Name = "btnFirst"
        Me.btnFirst.Size = New System.Drawing.Size(24, 24)
        Me.btnFirst.TabIndex = 363
        Me.btnFirst.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnFirst.UseVisualStyleBackColor = False
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.Color.Transparent
        Me.btnSearch.BackgroundImage = My.Resources.Resources.search
        Me.btnSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSearch.FlatAppearance.BorderSize = 0
        Me.btnSearch.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnSearch.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.Color.Transparent
        Me.btnSearch.Location = New System.Drawing.Point(383, 18)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(50, 50)
        Me.btnSearch.TabIndex = 19
        Me.btnSearch.Text = "F1"
        Me.btnSearch.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        't_account
        '
        Me.t_account.AutoSize = True
        Me.t_account.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_account.ForeColor = System.Drawing.Color.White
        Me.t_account.Location = New System.Drawing.Point(274, 80)
        Me.t_account.Name = "t_account"
        Me.t_account.Size = New System.Drawing.Size(73, 21)
        Me.t_account.TabIndex = 24
        Me.t_account.Text = "Account"
        Me.t_account.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(30, 228)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 17)
        Me.Label5.TabIndex = 745
        Me.Label5.Text = "e-mail"
        '
        't_email
        '
        Me.t_email.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_email.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_email.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_email.ForeColor = System.Drawing.Color.White
        Me.t_email.Location = New System.Drawing.Point(123, 223)
        Me.t_email.Name = "t_email"
        Me.t_email.Size = New System.Drawing.Size(142, 25)
        Me.t_email.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(271, 201)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 17)
        Me.Label8.TabIndex = 747
        Me.Label8.Text = "Phone"
        '
        't_phone
        '
        Me.t_phone.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_phone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_phone.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_phone.ForeColor = System.Drawing.Color.White
        Me.t_phone.Location = New System.Drawing.Point(324, 196)
        Me.t_phone.Name = "t_phone"
        Me.t_phone.Size = New System.Drawing.Size(87, 25)
        Me.t_phone.TabIndex = 5
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(271, 231)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(49, 17)
        Me.Label13.TabIndex = 751
        Me.Label13.Text = "Mobile"
        '
        't_mobile
        '
        Me.t_mobile.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_mobile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_mobile.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_mobile.ForeColor = System.Drawing.Color.White
        Me.t_mobile.Location = New System.Drawing.Point(324, 226)
        Me.t_mobile.Name = "t_mobile"
        Me.t_mobile.Size = New System.Drawing.Size(87, 25)
        Me.t_mobile.TabIndex = 7
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(74, 169)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 17)
        Me.Label19.TabIndex = 756
        Me.Label19.Text = "*"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.Location = New System.Drawing.Point(30, 103)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(85, 13)
        Me.Label20.TabIndex = 757
        Me.Label20.Text = "(or leave blank)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(175, 146)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(96, 17)
        Me.Label21.TabIndex = 758
        Me.Label21.Text = "Loyalty Card ID"
        '
        't_loyaltyID
        '
        Me.t_loyaltyID.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_loyaltyID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_loyaltyID.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_loyaltyID.ForeColor = System.Drawing.Color.White
        Me.t_loyaltyID.Location = New System.Drawing.Point(272, 140)
        Me.t_loyaltyID.Name = "t_loyaltyID"
        Me.t_loyaltyID.Size = New System.Drawing.Size(76, 25)
        Me.t_loyaltyID.TabIndex = 760
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnDelete.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.btnDelete.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.btnDelete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.Transparent
        Me.btnDelete.Location = New System.Drawing.Point(33, 15)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(121, 39)
        Me.btnDelete.TabIndex = 766
        Me.btnDelete.Text = "&Delete Customer"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'lblCustomer
        '
        Me.lblCustomer.AutoSize = True
        Me.lblCustomer.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblCustomer.Location = New System.Drawing.Point(120, 80)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Size = New System.Drawing.Size(0, 17)
        Me.lblCustomer.TabIndex = 767
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lnkLastOrderLoyalty)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.t_since)
        Me.GroupBox1.Controls.Add(Me.btnOrganizeUsuals)
        Me.GroupBox1.Controls.Add(Me.btnTransactions)
        Me.GroupBox1.Controls.Add(Me.lnkRecharge)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.lblRemaining)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.t_loyaltyID)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.t_loyaltyDiscount)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Gray
        Me.GroupBox1.Location = New System.Drawing.Point(447, 266)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(394, 190)
        Me.GroupBox1.TabIndex = 768
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Loyalty"
        '
        'lnkLastOrderLoyalty
        '
        Me.lnkLastOrderLoyalty.AutoSize = True
        Me.lnkLastOrderLoyalty.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkLastOrderLoyalty.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkLastOrderLoyalty.Location = New System.Drawing.Point(4, 157)
        Me.lnkLastOrderLoyalty.Name = "lnkLastOrderLoyalty"
        Me.lnkLastOrderLoyalty.Size = New System.Drawing.Size(128, 17)
        Me.lnkLastOrderLoyalty.TabIndex = 774
        Me.lnkLastOrderLoyalty.TabStop = True
        Me.lnkLastOrderLoyalty.Text = "Delete last order ID?"
        Me.lnkLastOrderLoyalty.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.Location = New System.Drawing.Point(317, 116)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 19)
        Me.Label16.TabIndex = 773
        Me.Label16.Text = "%"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(168, 118)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 17)
        Me.Label12.TabIndex = 772
        Me.Label12.Text = "Loyalty Discount"
        '
        't_since
        '
        Me.t_since.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_since.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.t_since.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.t_since.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_since.ForeColor = System.Drawing.Color.White
        Me.t_since.FormattingEnabled = True
        Me.t_since.Items.AddRange(New Object() {"Since Last Recharge", "Since Beginning"})
        Me.t_since.Location = New System.Drawing.Point(7, 116)
        Me.t_since.Name = "t_since"
        Me.t_since.Size = New System.Drawing.Size(157, 25)
        Me.t_since.TabIndex = 771
        '
        'btnOrganizeUsuals
        '
        Me.btnOrganizeUsuals.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnOrganizeUsuals.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnOrganizeUsuals.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnOrganizeUsuals.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnOrganizeUsuals.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnOrganizeUsuals.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOrganizeUsuals.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOrganizeUsuals.ForeColor = System.Drawing.Color.White
        Me.btnOrganizeUsuals.Location = New System.Drawing.Point(272, 11)
        Me.btnOrganizeUsuals.Name = "btnOrganizeUsuals"
        Me.btnOrganizeUsuals.Size = New System.Drawing.Size(80, 58)
        Me.btnOrganizeUsuals.TabIndex = 770
        Me.btnOrganizeUsuals.Text = "Organize Usuals"
        Me.btnOrganizeUsuals.UseVisualStyleBackColor = False
        '
        'btnTransactions
        '
        Me.btnTransactions.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnTransactions.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnTransactions.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnTransactions.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnTransactions.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnTransactions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransactions.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransactions.ForeColor = System.Drawing.Color.White
        Me.btnTransactions.Location = New System.Drawing.Point(7, 66)
        Me.btnTransactions.Name = "btnTransactions"
        Me.btnTransactions.Size = New System.Drawing.Size(157, 44)
        Me.btnTransactions.TabIndex = 766
        Me.btnTransactions.Text = "Print" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Transactions"
        Me.btnTransactions.UseVisualStyleBackColor = False
        '
        'lnkRecharge
        '
        Me.lnkRecharge.AutoSize = True
        Me.lnkRecharge.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkRecharge.LinkColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lnkRecharge.Location = New System.Drawing.Point(175, 52)
        Me.lnkRecharge.Name = "lnkRecharge"
        Me.lnkRecharge.Size = New System.Drawing.Size(67, 17)
        Me.lnkRecharge.TabIndex = 765
        Me.lnkRecharge.TabStop = True
        Me.lnkRecharge.Text = "Recharge!"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(23, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(108, 17)
        Me.Label7.TabIndex = 764
        Me.Label7.Text = "Remaining Credit"
        '
        'lblRemaining
        '
        Me.lblRemaining.AutoSize = True
        Me.lblRemaining.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemaining.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblRemaining.Location = New System.Drawing.Point(129, 14)
        Me.lblRemaining.Name = "lblRemaining"
        Me.lblRemaining.Size = New System.Drawing.Size(109, 38)
        Me.lblRemaining.TabIndex = 763
        Me.lblRemaining.Text = "$0.00"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(275, 168)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 762
        Me.Label2.Text = "(Swipe now!)"
        '
        'btn_fav_1
        '
        Me.btn_fav_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_fav_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_fav_1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_fav_1.FlatAppearance.BorderSize = 0
        Me.btn_fav_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_fav_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_fav_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_fav_1.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_fav_1.ForeColor = System.Drawing.Color.White
        Me.btn_fav_1.Location = New System.Drawing.Point(-1, 5)
        Me.btn_fav_1.Name = "btn_fav_1"
        Me.btn_fav_1.Size = New System.Drawing.Size(114, 50)
        Me.btn_fav_1.TabIndex = 812
        Me.btn_fav_1.Text = "Favorite #1"
        Me.btn_fav_1.UseVisualStyleBackColor = False
        '
        'btn_fav_2
        '
        Me.btn_fav_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_fav_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_fav_2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_fav_2.FlatAppearance.BorderSize = 0
        Me.btn_fav_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_fav_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_fav_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_fav_2.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_fav_2.ForeColor = System.Drawing.Color.White
        Me.btn_fav_2.Location = New System.Drawing.Point(118, 5)
        Me.btn_fav_2.Name = "btn_fav_2"
        Me.btn_fav_2.Size = New System.Drawing.Size(114, 50)
        Me.btn_fav_2.TabIndex = 813
        Me.btn_fav_2.Text = "Favorite #2"
        Me.btn_fav_2.UseVisualStyleBackColor = False
        '
        'btn_fav_3
        '
        Me.btn_fav_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_fav_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_fav_3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_fav_3.FlatAppearance.BorderSize = 0
        Me.btn_fav_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_fav_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_fav_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_fav_3.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_fav_3.ForeColor = System.Drawing.Color.White
        Me.btn_fav_3.Location = New System.Drawing.Point(237, 5)
        Me.btn_fav_3.Name = "btn_fav_3"
        Me.btn_fav_3.Size = New System.Drawing.Size(114, 50)
        Me.btn_fav_3.TabIndex = 814
        Me.btn_fav_3.Text = "Favorite #3"
        Me.btn_fav_3.UseVisualStyleBackColor = False
        '
        'btn_fav_6
        '
        Me.btn_fav_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_fav_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_fav_6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_fav_6.FlatAppearance.BorderSize = 0
        Me.btn_fav_6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_fav_6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_fav_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_fav_6.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_fav_6.ForeColor = System.Drawing.Color.White
        Me.btn_fav_6.Location = New System.Drawing.Point(237, 60)
        Me.btn_fav_6.Name = "btn_fav_6"
        Me.btn_fav_6.Size = New System.Drawing.Size(114, 50)
        Me.btn_fav_6.TabIndex = 817
        Me.btn_fav_6.Text = "Favorite #6"
        Me.btn_fav_6.UseVisualStyleBackColor = False
        '
        'btn_fav_5
        '
        Me.btn_fav_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_fav_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_fav_5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_fav_5.FlatAppearance.BorderSize = 0
        Me.btn_fav_5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_fav_5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_fav_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_fav_5.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_fav_5.ForeColor = System.Drawing.Color.White
        Me.btn_fav_5.Location = New System.Drawing.Point(118, 60)
        Me.btn_fav_5.Name = "btn_fav_5"
        Me.btn_fav_5.Size = New System.Drawing.Size(114, 50)
        Me.btn_fav_5.TabIndex = 816
        Me.btn_fav_5.Text = "Favorite #5"
        Me.btn_fav_5.UseVisualStyleBackColor = False
        '
        'btn_fav_4
        '
        Me.btn_fav_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_fav_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_fav_4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_fav_4.FlatAppearance.BorderSize = 0
        Me.btn_fav_4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_fav_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_fav_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_fav_4.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_fav_4.ForeColor = System.Drawing.Color.White
        Me.btn_fav_4.Location = New System.Drawing.Point(-1, 60)
        Me.btn_fav_4.Name = "btn_fav_4"
        Me.btn_fav_4.Size = New System.Drawing.Size(114, 50)
        Me.btn_fav_4.TabIndex = 815
        Me.btn_fav_4.Text = "Favorite #4"
        Me.btn_fav_4.UseVisualStyleBackColor = False
        '
        'btn_fav_9
        '
        Me.btn_fav_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_fav_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_fav_9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_fav_9.FlatAppearance.BorderSize = 0
        Me.btn_fav_9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_fav_9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_fav_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_fav_9.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_fav_9.ForeColor = System.Drawing.Color.White
        Me.btn_fav_9.Location = New System.Drawing.Point(237, 115)
        Me.btn_fav_9.Name = "btn_fav_9"
        Me.btn_fav_9.Size = New System.Drawing.Size(114, 50)
        Me.btn_fav_9.TabIndex = 820
        Me.btn_fav_9.Text = "Favorite #9"
        Me.btn_fav_9.UseVisualStyleBackColor = False
        '
        'btn_fav_8
        '
        Me.btn_fav_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_fav_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_fav_8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_fav_8.FlatAppearance.BorderSize = 0
        Me.btn_fav_8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_fav_8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_fav_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_fav_8.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_fav_8.ForeColor = System.Drawing.Color.White
        Me.btn_fav_8.Location = New System.Drawing.Point(118, 115)
        Me.btn_fav_8.Name = "btn_fav_8"
        Me.btn_fav_8.Size = New System.Drawing.Size(114, 50)
        Me.btn_fav_8.TabIndex = 819
        Me.btn_fav_8.Text = "Favorite #8"
        Me.btn_fav_8.UseVisualStyleBackColor = False
        '
        'btn_fav_7
        '
        Me.btn_fav_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_fav_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_fav_7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_fav_7.FlatAppearance.BorderSize = 0
        Me.btn_fav_7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_fav_7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_fav_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_fav_7.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_fav_7.ForeColor = System.Drawing.Color.White
        Me.btn_fav_7.Location = New System.Drawing.Point(-1, 115)
        Me.btn_fav_7.Name = "btn_fav_7"
        Me.btn_fav_7.Size = New System.Drawing.Size(114, 50)
        Me.btn_fav_7.TabIndex = 818
        Me.btn_fav_7.Text = "Favorite #7"
        Me.btn_fav_7.UseVisualStyleBackColor = False
        '
        'pnlFavorites
        '
        Me.pnlFavorites.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.pnlFavorites.Controls.Add(Me.btn_fav_1)
        Me.pnlFavorites.Controls.Add(Me.btn_fav_9)
        Me.pnlFavorites.Controls.Add(Me.btn_fav_2)
        Me.pnlFavorites.Controls.Add(Me.btn_fav_8)
        Me.pnlFavorites.Controls.Add(Me.btn_fav_3)
        Me.pnlFavorites.Controls.Add(Me.btn_fav_7)
        Me.pnlFavorites.Controls.Add(Me.btn_fav_4)
        Me.pnlFavorites.Controls.Add(Me.btn_fav_6)
        Me.pnlFavorites.Controls.Add(Me.btn_fav_5)
        Me.pnlFavorites.Location = New System.Drawing.Point(25, 487)
        Me.pnlFavorites.Name = "pnlFavorites"
        Me.pnlFavorites.Size = New System.Drawing.Size(57, 49)
        Me.pnlFavorites.TabIndex = 821
        Me.pnlFavorites.Visible = False
        '
        't_company
        '
        Me.t_company.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_company.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_company.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_company.ForeColor = System.Drawing.Color.White
        Me.t_company.Location = New System.Drawing.Point(123, 74)
        Me.t_company.Name = "t_company"
        Me.t_company.Size = New System.Drawing.Size(142, 25)
        Me.t_company.TabIndex = 0
        '
        'lnkExportCompany
        '
        Me.lnkExportCompany.AutoSize = True
        Me.lnkExportCompany.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkExportCompany.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkExportCompany.Location = New System.Drawing.Point(13, 30)
        Me.lnkExportCompany.Name = "lnkExportCompany"
        Me.lnkExportCompany.Size = New System.Drawing.Size(199, 17)
        Me.lnkExportCompany.TabIndex = 822
        Me.lnkExportCompany.TabStop = True
        Me.lnkExportCompany.Text = "Export Owings for: ELRODEX POS."
        Me.lnkExportCompany.Visible = False
        '
        'lblPoints
        '
        Me.lblPoints.AutoSize = True
        Me.lblPoints.Font = New System.Drawing.Font("Verdana", 26.0!)
        Me.lblPoints.ForeColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblPoints.Location = New System.Drawing.Point(141, 16)
        Me.lblPoints.Name = "lblPoints"
        Me.lblPoints.Size = New System.Drawing.Size(40, 42)
        Me.lblPoints.TabIndex = 824
        Me.lblPoints.Text = "0"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lnkPointReport)
        Me.GroupBox2.Controls.Add(Me.btnPoints)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.lblPoints)
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Gray
        Me.GroupBox2.Location = New System.Drawing.Point(25, 374)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(409, 82)
        Me.GroupBox2.TabIndex = 825
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Loyalty Points"
        '
        'lnkPointReport
        '
        Me.lnkPointReport.AutoSize = True
        Me.lnkPointReport.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkPointReport.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkPointReport.Location = New System.Drawing.Point(23, 55)
        Me.lnkPointReport.Name = "lnkPointReport"
        Me.lnkPointReport.Size = New System.Drawing.Size(60, 17)
        Me.lnkPointReport.TabIndex = 827
        Me.lnkPointReport.TabStop = True
        Me.lnkPointReport.Text = "Print Log"
        '
        'btnPoints
        '
        Me.btnPoints.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPoints.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPoints.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnPoints.FlatAppearance.BorderSize = 0
        Me.btnPoints.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPoints.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPoints.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPoints.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnPoints.ForeColor = System.Drawing.Color.White
        Me.btnPoints.Location = New System.Drawing.Point(279, 33)
        Me.btnPoints.Name = "btnPoints"
        Me.btnPoints.Size = New System.Drawing.Size(96, 33)
        Me.btnPoints.TabIndex = 826
        Me.btnPoints.Text = "Use Points"
        Me.btnPoints.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(23, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 17)
        Me.Label3.TabIndex = 825
        Me.Label3.Text = "Points"
        '
        'dgSales
        '
        Me.dgSales.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgSales.Location = New System.Drawing.Point(88, 487)
        Me.dgSales.Name = "dgSales"
        Me.dgSales.Size = New System.Drawing.Size(24, 22)
        Me.dgSales.TabIndex = 827
        Me.dgSales.Visible = False
        '
        'lnkExportCompanyExcel
        '
        Me.lnkExportCompanyExcel.AutoSize = True
        Me.lnkExportCompanyExcel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkExportCompanyExcel.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkExportCompanyExcel.Location = New System.Drawing.Point(13, 55)
        Me.lnkExportCompanyExcel.Name = "lnkExportCompanyExcel"
        Me.lnkExportCompanyExcel.Size = New System.Drawing.Size(158, 17)
        Me.lnkExportCompanyExcel.TabIndex = 826
        Me.lnkExportCompanyExcel.TabStop = True
        Me.lnkExportCompanyExcel.Text = "Export Statement in Excel."
        '
        't_year
        '
        Me.t_year.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.t_year.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_year.FormattingEnabled = True
        Me.t_year.Items.AddRange(New Object() {"1940", "1941", "1942", "1943", "1944", "1945", "1946", "1947", "1948", "1949", "1950", "1951", "1952", "1953", "1954", "1955", "1956", "1957", "1958", "1959", "1960", "1961", "1962", "1963", "1964", "1965", "1966", "1967", "1968", "1969", "1970", "1971", "1972", "1973", "1974", "1975", "1976", "1977", "1978", "1979", "1980", "1981", "1982", "1983", "1984", "1985", "1986", "1987", "1988", "1989", "1990", "1991", "1992", "1993", "1994", "1995", "1996", "1997", "1998", "1999", "2000", "2001", "2002", "2003", "2004", "2005", "2006", "2007", "2008", "2009", "2010", "2011", "2012", "2013"})
        Me.t_year.Location = New System.Drawing.Point(349, 133)
        Me.t_year.Name = "t_year"
        Me.t_year.Size = New System.Drawing.Size(78, 25)
        Me.t_year.TabIndex = 829
        '
        't_month
        '
        Me.t_month.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.t_month.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_month.FormattingEnabled = True
        Me.t_month.Items.AddRange(New Object() {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec"})
        Me.t_month.Location = New System.Drawing.Point(291, 132)
        Me.t_month.Name = "t_month"
        Me.t_month.Size = New System.Drawing.Size(54, 25)
        Me.t_month.TabIndex = 828
        '
        't_day
        '
        Me.t_day.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.t_day.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_day.FormattingEnabled = True
        Me.t_day.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.t_day.Location = New System.Drawing.Point(233, 132)
        Me.t_day.Name = "t_day"
        Me.t_day.Size = New System.Drawing.Size(54, 25)
        Me.t_day.TabIndex = 827
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(193, 137)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 17)
        Me.Label9.TabIndex = 830
        Me.Label9.Text = "DOB:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btniTakeOut)
        Me.GroupBox3.Controls.Add(Me.lnkExportCompany)
        Me.GroupBox3.Controls.Add(Me.lnkExportCompanyExcel)
        Me.GroupBox3.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Gray
        Me.GroupBox3.Location = New System.Drawing.Point(25, 266)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(409, 102)
        Me.GroupBox3.TabIndex = 833
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Account"
        '
        'btniTakeOut
        '
        Me.btniTakeOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btniTakeOut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btniTakeOut.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btniTakeOut.FlatAppearance.BorderSize = 0
        Me.btniTakeOut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btniTakeOut.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btniTakeOut.ForeColor = System.Drawing.Color.Transparent
        Me.btniTakeOut.Location = New System.Drawing.Point(304, 26)
        Me.btniTakeOut.Name = "btniTakeOut"
        Me.btniTakeOut.Size = New System.Drawing.Size(86, 59)
        Me.btniTakeOut.TabIndex = 834
        Me.btniTakeOut.Text = "iTakeOut Settings"
        Me.btniTakeOut.UseVisualStyleBackColor = False
        Me.btniTakeOut.Visible = False
        '
        'lnkDuplicate
        '
        Me.lnkDuplicate.AutoSize = True
        Me.lnkDuplicate.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDuplicate.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkDuplicate.Location = New System.Drawing.Point(121, 99)
        Me.lnkDuplicate.Name = "lnkDuplicate"
        Me.lnkDuplicate.Size = New System.Drawing.Size(122, 17)
        Me.lnkDuplicate.TabIndex = 831
        Me.lnkDuplicate.TabStop = True
        Me.lnkDuplicate.Text = "Duplicate Customer"
        '
        'frmMaintainCustomers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(861, 508)
        Me.Controls.Add(Me.dgSales)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.lnkDuplicate)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.pnlFavorites)
        Me.Controls.Add(Me.t_email)
        Me.Controls.Add(Me.t_year)
        Me.Controls.Add(Me.t_account)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.t_month)
        Me.Controls.Add(Me.t_phone)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblOzDescription)
        Me.Controls.Add(Me.t_day)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.t_mobile)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.t_surname)
        Me.Controls.Add(Me.btnFirst)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.t_company)
        Me.Controls.Add(Me.t_name)
        Me.Controls.Add(Me.btnLast)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.t_salut)
        Me.Controls.Add(Me.lblCustomer)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmMaintainCustomers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Customers"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlFavorites.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.dgSales, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
