Partial Class frmMaintainProduts
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.t_productID = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.t_product = New System.Windows.Forms.TextBox
        Me.lblStatus = New System.Windows.Forms.Label
        Me.btnSave = New System.Windows.Forms.Button
        Me.t_ignoreStock = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.t_location = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.t_stock = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.t_barcode = New System.Windows.Forms.TextBox
        Me.lnkGenerate = New System.Windows.Forms.LinkLabel
        Me.lnkChangePicture = New System.Windows.Forms.LinkLabel
        Me.Label3 = New System.Windows.Forms.Label
        Me.t_notify = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.lblCurrency_6 = New System.Windows.Forms.Label
        Me.lblCurrency_5 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.t_IncTax_s = New System.Windows.Forms.TextBox
        Me.t_ExTax_s = New System.Windows.Forms.TextBox
        Me.t_Tax_s = New System.Windows.Forms.TextBox
        Me.chkScale = New System.Windows.Forms.CheckBox
        Me.chkDiscount = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.lblCurrency_2 = New System.Windows.Forms.Label
        Me.lblCurrency_1 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.t_IncTax_c = New System.Windows.Forms.TextBox
        Me.t_ExTax_c = New System.Windows.Forms.TextBox
        Me.t_Tax_c = New System.Windows.Forms.TextBox
        Me.t_category = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.t_line1 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.t_line2 = New System.Windows.Forms.TextBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.lblOzDescription = New System.Windows.Forms.Label
        Me.lnkAddNew = New System.Windows.Forms.LinkLabel
        Me.chkPrinter = New System.Windows.Forms.CheckBox
        Me.chkBarPrinter = New System.Windows.Forms.CheckBox
        Me.chkPizzaPrinter = New System.Windows.Forms.CheckBox
        Me.btnExtras = New System.Windows.Forms.Button
        Me.btnLocation = New System.Windows.Forms.Button
        Me.lnkDuplicate = New System.Windows.Forms.LinkLabel
        Me.cbopopup = New System.Windows.Forms.ComboBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.btnDelete = New System.Windows.Forms.Button
        Me.chkE = New System.Windows.Forms.CheckBox
        Me.chkD = New System.Windows.Forms.CheckBox
        Me.chkC = New System.Windows.Forms.CheckBox
        Me.chkB = New System.Windows.Forms.CheckBox
        Me.chkA = New System.Windows.Forms.CheckBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.pnlTakeout = New System.Windows.Forms.GroupBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.t_IncTax_takeouts = New System.Windows.Forms.TextBox
        Me.t_ExTax_takeouts = New System.Windows.Forms.TextBox
        Me.t_Tax_takeouts = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.t_itemCategory_0 = New System.Windows.Forms.RadioButton
        Me.t_itemCategory_3 = New System.Windows.Forms.RadioButton
        Me.t_itemCategory_4 = New System.Windows.Forms.RadioButton
        Me.t_itemCategory_2 = New System.Windows.Forms.RadioButton
        Me.t_itemCategory_1 = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnSearch = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.t_weight = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.updateWeight = New System.Windows.Forms.LinkLabel
        Me.Label34 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.lblCurrency_4 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.t_IncTax_hh = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.cboSupplier = New System.Windows.Forms.ComboBox
        Me.lnkCustomerInvoiceText = New System.Windows.Forms.LinkLabel
        Me.t_product_long = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lnkIncrease = New System.Windows.Forms.LinkLabel
        Me.lblCurrency_3 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.t_IncTax_h = New System.Windows.Forms.TextBox
        Me.t_ExTax_h = New System.Windows.Forms.TextBox
        Me.t_Tax_h = New System.Windows.Forms.TextBox
        Me.lnkPopups = New System.Windows.Forms.LinkLabel
        Me.Label36 = New System.Windows.Forms.Label
        Me.t_picture = New System.Windows.Forms.PictureBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.t_half = New System.Windows.Forms.TextBox
        Me.txtCurrentProduct = New System.Windows.Forms.TextBox
        Me.lblCurrentProduct = New System.Windows.Forms.Label
        Me.lblAddFirst = New System.Windows.Forms.Label
        Me.btnCondiments = New System.Windows.Forms.Button
        Me.btnAdditional = New System.Windows.Forms.Button
        Me.btnToppings = New System.Windows.Forms.Button
        Me.btnBase = New System.Windows.Forms.Button
        Me.btnSize = New System.Windows.Forms.Button
        Me.chkIsPizza = New System.Windows.Forms.CheckBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label50 = New System.Windows.Forms.Label
        Me.lnkImport = New System.Windows.Forms.LinkLabel
        Me.t_itemExtra_4_16 = New System.Windows.Forms.TextBox
        Me.t_item_4_16 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_3_16 = New System.Windows.Forms.TextBox
        Me.t_item_3_16 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_2_16 = New System.Windows.Forms.TextBox
        Me.t_item_2_16 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_16 = New System.Windows.Forms.TextBox
        Me.t_item_16 = New System.Windows.Forms.TextBox
        Me.t_item_4_15 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_4_15 = New System.Windows.Forms.TextBox
        Me.t_item_4_14 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_4_14 = New System.Windows.Forms.TextBox
        Me.t_item_4_13 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_4_13 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_3_15 = New System.Windows.Forms.TextBox
        Me.t_item_3_15 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_3_14 = New System.Windows.Forms.TextBox
        Me.t_item_3_14 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_3_13 = New System.Windows.Forms.TextBox
        Me.t_item_3_13 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_3_12 = New System.Windows.Forms.TextBox
        Me.t_item_3_12 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_3_11 = New System.Windows.Forms.TextBox
        Me.t_item_3_11 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_2_15 = New System.Windows.Forms.TextBox
        Me.t_item_2_15 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_2_14 = New System.Windows.Forms.TextBox
        Me.t_item_2_14 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_2_13 = New System.Windows.Forms.TextBox
        Me.t_item_2_13 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_2_12 = New System.Windows.Forms.TextBox
        Me.t_item_2_12 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_2_11 = New System.Windows.Forms.TextBox
        Me.t_item_2_11 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_15 = New System.Windows.Forms.TextBox
        Me.t_item_15 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_14 = New System.Windows.Forms.TextBox
        Me.t_item_14 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_13 = New System.Windows.Forms.TextBox
        Me.t_item_13 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_12 = New System.Windows.Forms.TextBox
        Me.t_item_12 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_11 = New System.Windows.Forms.TextBox
        Me.t_item_11 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.txtCurrentProduct2 = New System.Windows.Forms.TextBox
        Me.lnkPopulatePopup = New System.Windows.Forms.LinkLabel
        Me.Label51 = New System.Windows.Forms.Label
        Me.cboPopulatePopup = New System.Windows.Forms.ComboBox
        Me.t_item_4_12 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_4_12 = New System.Windows.Forms.TextBox
        Me.t_item_4_11 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_4_11 = New System.Windows.Forms.TextBox
        Me.t_item_4_10 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_4_10 = New System.Windows.Forms.TextBox
        Me.t_item_4_9 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_4_9 = New System.Windows.Forms.TextBox
        Me.t_item_4_8 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_4_8 = New System.Windows.Forms.TextBox
        Me.t_item_4_7 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_4_7 = New System.Windows.Forms.TextBox
        Me.t_item_4_6 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_4_6 = New System.Windows.Forms.TextBox
        Me.t_item_4_5 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_4_5 = New System.Windows.Forms.TextBox
        Me.t_item_4_4 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_4_4 = New System.Windows.Forms.TextBox
        Me.t_item_4_3 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_4_3 = New System.Windows.Forms.TextBox
        Me.t_item_4_2 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_4_2 = New System.Windows.Forms.TextBox
        Me.t_item_4_1 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_4_1 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_3_10 = New System.Windows.Forms.TextBox
        Me.t_item_3_10 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_3_9 = New System.Windows.Forms.TextBox
        Me.t_item_3_9 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_3_8 = New System.Windows.Forms.TextBox
        Me.t_item_3_8 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_3_7 = New System.Windows.Forms.TextBox
        Me.t_item_3_7 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_3_6 = New System.Windows.Forms.TextBox
        Me.t_item_3_6 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_3_5 = New System.Windows.Forms.TextBox
        Me.t_item_3_5 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_3_4 = New System.Windows.Forms.TextBox
        Me.t_item_3_4 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_3_3 = New System.Windows.Forms.TextBox
        Me.t_item_3_3 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_3_2 = New System.Windows.Forms.TextBox
        Me.t_item_3_2 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_3_1 = New System.Windows.Forms.TextBox
        Me.t_item_3_1 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_2_10 = New System.Windows.Forms.TextBox
        Me.t_item_2_10 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_2_9 = New System.Windows.Forms.TextBox
        Me.t_item_2_9 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_2_8 = New System.Windows.Forms.TextBox
        Me.t_item_2_8 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_2_7 = New System.Windows.Forms.TextBox
        Me.t_item_2_7 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_2_6 = New System.Windows.Forms.TextBox
        Me.t_item_2_6 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_2_5 = New System.Windows.Forms.TextBox
        Me.t_item_2_5 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_2_4 = New System.Windows.Forms.TextBox
        Me.t_item_2_4 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_2_3 = New System.Windows.Forms.TextBox
        Me.t_item_2_3 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_2_2 = New System.Windows.Forms.TextBox
        Me.t_item_2_2 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_2_1 = New System.Windows.Forms.TextBox
        Me.t_item_2_1 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_10 = New System.Windows.Forms.TextBox
        Me.t_item_10 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_9 = New System.Windows.Forms.TextBox
        Me.t_item_9 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_8 = New System.Windows.Forms.TextBox
        Me.t_item_8 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_7 = New System.Windows.Forms.TextBox
        Me.t_item_7 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_6 = New System.Windows.Forms.TextBox
        Me.t_item_6 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_5 = New System.Windows.Forms.TextBox
        Me.t_item_5 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_4 = New System.Windows.Forms.TextBox
        Me.t_item_4 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_3 = New System.Windows.Forms.TextBox
        Me.t_item_3 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_2 = New System.Windows.Forms.TextBox
        Me.t_item_2 = New System.Windows.Forms.TextBox
        Me.t_itemExtra_1 = New System.Windows.Forms.TextBox
        Me.t_item_1 = New System.Windows.Forms.TextBox
        Me.t_price_5 = New System.Windows.Forms.TextBox
        Me.t_size_5 = New System.Windows.Forms.TextBox
        Me.t_price_4 = New System.Windows.Forms.TextBox
        Me.t_size_4 = New System.Windows.Forms.TextBox
        Me.t_price_3 = New System.Windows.Forms.TextBox
        Me.t_size_3 = New System.Windows.Forms.TextBox
        Me.t_price_2 = New System.Windows.Forms.TextBox
        Me.t_size_2 = New System.Windows.Forms.TextBox
        Me.t_price_1 = New System.Windows.Forms.TextBox
        Me.t_size_1 = New System.Windows.Forms.TextBox
        Me.t_typeDescription_4 = New System.Windows.Forms.TextBox
        Me.t_typeDescription_3 = New System.Windows.Forms.TextBox
        Me.t_typeDescription_2 = New System.Windows.Forms.TextBox
        Me.t_typeDescription_1 = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.btnFirst = New System.Windows.Forms.Button
        Me.btnLast = New System.Windows.Forms.Button
        Me.btnPrevious = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.pnlTakeout.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.t_picture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        't_productID
        '
        Me.t_productID.AutoSize = True
        Me.t_productID.Font = New System.Drawing.Font("Segoe UI", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_productID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.t_productID.Location = New System.Drawing.Point(729, 5)
        Me.t_productID.Name = "t_productID"
        Me.t_productID.Size = New System.Drawing.Size(90, 45)
        Me.t_productID.TabIndex = 1
        Me.t_productID.Text = "NEW"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(549, 7)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(186, 45)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "PRODUCTS:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(14, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 17)
        Me.Label1.TabIndex = 322
        Me.Label1.Text = "Product"
        '
        't_product
        '
        Me.t_product.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_product.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_product.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_product.ForeColor = System.Drawing.Color.White
        Me.t_product.Location = New System.Drawing.Point(125, 47)
        Me.t_product.Multiline = True
        Me.t_product.Name = "t_product"
        Me.t_product.Size = New System.Drawing.Size(199, 60)
        Me.t_product.TabIndex = 0
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblStatus.Location = New System.Drawing.Point(495, 17)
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
        Me.btnSave.Location = New System.Drawing.Point(663, 1)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(197, 38)
        Me.btnSave.TabIndex = 17
        Me.btnSave.Text = "&Save (F5)"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        't_ignoreStock
        '
        Me.t_ignoreStock.AutoSize = True
        Me.t_ignoreStock.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_ignoreStock.ForeColor = System.Drawing.Color.White
        Me.t_ignoreStock.Location = New System.Drawing.Point(125, 201)
        Me.t_ignoreStock.Name = "t_ignoreStock"
        Me.t_ignoreStock.Size = New System.Drawing.Size(100, 21)
        Me.t_ignoreStock.TabIndex = 9
        Me.t_ignoreStock.Text = "Ignore Stock"
        Me.t_ignoreStock.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(9, 131)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 17)
        Me.Label2.TabIndex = 351
        Me.Label2.Text = "Category"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(8, 344)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 17)
        Me.Label7.TabIndex = 353
        Me.Label7.Text = "Location"
        '
        't_location
        '
        Me.t_location.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_location.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_location.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_location.ForeColor = System.Drawing.Color.White
        Me.t_location.Location = New System.Drawing.Point(124, 339)
        Me.t_location.Name = "t_location"
        Me.t_location.Size = New System.Drawing.Size(142, 25)
        Me.t_location.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(9, 175)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 17)
        Me.Label6.TabIndex = 354
        Me.Label6.Text = "Stock"
        '
        't_stock
        '
        Me.t_stock.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_stock.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_stock.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_stock.ForeColor = System.Drawing.Color.White
        Me.t_stock.Location = New System.Drawing.Point(125, 170)
        Me.t_stock.Name = "t_stock"
        Me.t_stock.Size = New System.Drawing.Size(60, 25)
        Me.t_stock.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(9, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 17)
        Me.Label4.TabIndex = 368
        Me.Label4.Text = "Barcode"
        '
        't_barcode
        '
        Me.t_barcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_barcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_barcode.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_barcode.ForeColor = System.Drawing.Color.White
        Me.t_barcode.Location = New System.Drawing.Point(125, 195)
        Me.t_barcode.Name = "t_barcode"
        Me.t_barcode.Size = New System.Drawing.Size(141, 25)
        Me.t_barcode.TabIndex = 2
        '
        'lnkGenerate
        '
        Me.lnkGenerate.AutoSize = True
        Me.lnkGenerate.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkGenerate.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkGenerate.Location = New System.Drawing.Point(269, 201)
        Me.lnkGenerate.Name = "lnkGenerate"
        Me.lnkGenerate.Size = New System.Drawing.Size(61, 17)
        Me.lnkGenerate.TabIndex = 2
        Me.lnkGenerate.TabStop = True
        Me.lnkGenerate.Text = "Generate"
        '
        'lnkChangePicture
        '
        Me.lnkChangePicture.AutoSize = True
        Me.lnkChangePicture.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkChangePicture.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkChangePicture.Location = New System.Drawing.Point(601, 407)
        Me.lnkChangePicture.Name = "lnkChangePicture"
        Me.lnkChangePicture.Size = New System.Drawing.Size(85, 15)
        Me.lnkChangePicture.TabIndex = 10
        Me.lnkChangePicture.TabStop = True
        Me.lnkChangePicture.Text = "Upload Picture"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(8, 372)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 17)
        Me.Label3.TabIndex = 718
        Me.Label3.Text = "Notify Qty:"
        '
        't_notify
        '
        Me.t_notify.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_notify.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_notify.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_notify.ForeColor = System.Drawing.Color.White
        Me.t_notify.Location = New System.Drawing.Point(124, 367)
        Me.t_notify.Name = "t_notify"
        Me.t_notify.Size = New System.Drawing.Size(60, 25)
        Me.t_notify.TabIndex = 10
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.lblCurrency_6)
        Me.GroupBox5.Controls.Add(Me.lblCurrency_5)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.t_IncTax_s)
        Me.GroupBox5.Controls.Add(Me.t_ExTax_s)
        Me.GroupBox5.Controls.Add(Me.t_Tax_s)
        Me.GroupBox5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.White
        Me.GroupBox5.Location = New System.Drawing.Point(415, 74)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(192, 131)
        Me.GroupBox5.TabIndex = 29
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Sale Price"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(63, 86)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(13, 17)
        Me.Label25.TabIndex = 727
        Me.Label25.Text = "*"
        '
        'lblCurrency_6
        '
        Me.lblCurrency_6.AutoSize = True
        Me.lblCurrency_6.Location = New System.Drawing.Point(88, 87)
        Me.lblCurrency_6.Name = "lblCurrency_6"
        Me.lblCurrency_6.Size = New System.Drawing.Size(15, 17)
        Me.lblCurrency_6.TabIndex = 28
        Me.lblCurrency_6.Text = "$"
        '
        'lblCurrency_5
        '
        Me.lblCurrency_5.AutoSize = True
        Me.lblCurrency_5.Location = New System.Drawing.Point(88, 63)
        Me.lblCurrency_5.Name = "lblCurrency_5"
        Me.lblCurrency_5.Size = New System.Drawing.Size(15, 17)
        Me.lblCurrency_5.TabIndex = 27
        Me.lblCurrency_5.Text = "$"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(134, 37)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(19, 17)
        Me.Label18.TabIndex = 24
        Me.Label18.Text = "%"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(16, 88)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(51, 17)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Inc. Tax"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(16, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 17)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Ex. Tax"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(16, 36)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(28, 17)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "Tax"
        '
        't_IncTax_s
        '
        Me.t_IncTax_s.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_IncTax_s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_IncTax_s.ForeColor = System.Drawing.Color.White
        Me.t_IncTax_s.Location = New System.Drawing.Point(103, 83)
        Me.t_IncTax_s.Name = "t_IncTax_s"
        Me.t_IncTax_s.Size = New System.Drawing.Size(71, 25)
        Me.t_IncTax_s.TabIndex = 15
        '
        't_ExTax_s
        '
        Me.t_ExTax_s.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_ExTax_s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_ExTax_s.ForeColor = System.Drawing.Color.White
        Me.t_ExTax_s.Location = New System.Drawing.Point(103, 57)
        Me.t_ExTax_s.Name = "t_ExTax_s"
        Me.t_ExTax_s.Size = New System.Drawing.Size(71, 25)
        Me.t_ExTax_s.TabIndex = 14
        '
        't_Tax_s
        '
        Me.t_Tax_s.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_Tax_s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_Tax_s.ForeColor = System.Drawing.Color.White
        Me.t_Tax_s.Location = New System.Drawing.Point(103, 31)
        Me.t_Tax_s.Name = "t_Tax_s"
        Me.t_Tax_s.Size = New System.Drawing.Size(29, 25)
        Me.t_Tax_s.TabIndex = 13
        '
        'chkScale
        '
        Me.chkScale.AutoSize = True
        Me.chkScale.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.chkScale.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScale.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.chkScale.Location = New System.Drawing.Point(596, 198)
        Me.chkScale.Name = "chkScale"
        Me.chkScale.Size = New System.Drawing.Size(95, 21)
        Me.chkScale.TabIndex = 735
        Me.chkScale.Text = "Check Scale"
        Me.chkScale.UseVisualStyleBackColor = False
        '
        'chkDiscount
        '
        Me.chkDiscount.AutoSize = True
        Me.chkDiscount.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.chkDiscount.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDiscount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.chkDiscount.Location = New System.Drawing.Point(124, 404)
        Me.chkDiscount.Name = "chkDiscount"
        Me.chkDiscount.Size = New System.Drawing.Size(124, 21)
        Me.chkDiscount.TabIndex = 734
        Me.chkDiscount.Text = "Do Not Discount"
        Me.chkDiscount.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblCurrency_2)
        Me.GroupBox4.Controls.Add(Me.lblCurrency_1)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.t_IncTax_c)
        Me.GroupBox4.Controls.Add(Me.t_ExTax_c)
        Me.GroupBox4.Controls.Add(Me.t_Tax_c)
        Me.GroupBox4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(421, 18)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(157, 125)
        Me.GroupBox4.TabIndex = 28
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Purchase (Cost)"
        '
        'lblCurrency_2
        '
        Me.lblCurrency_2.AutoSize = True
        Me.lblCurrency_2.Location = New System.Drawing.Point(64, 75)
        Me.lblCurrency_2.Name = "lblCurrency_2"
        Me.lblCurrency_2.Size = New System.Drawing.Size(15, 17)
        Me.lblCurrency_2.TabIndex = 26
        Me.lblCurrency_2.Text = "$"
        '
        'lblCurrency_1
        '
        Me.lblCurrency_1.AutoSize = True
        Me.lblCurrency_1.Location = New System.Drawing.Point(64, 49)
        Me.lblCurrency_1.Name = "lblCurrency_1"
        Me.lblCurrency_1.Size = New System.Drawing.Size(15, 17)
        Me.lblCurrency_1.TabIndex = 25
        Me.lblCurrency_1.Text = "$"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(108, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(19, 17)
        Me.Label17.TabIndex = 23
        Me.Label17.Text = "%"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(8, 75)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 17)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Inc. Tax"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(8, 49)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 17)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Ex. Tax"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(8, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(28, 17)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "Tax"
        '
        't_IncTax_c
        '
        Me.t_IncTax_c.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_IncTax_c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_IncTax_c.ForeColor = System.Drawing.Color.White
        Me.t_IncTax_c.Location = New System.Drawing.Point(79, 70)
        Me.t_IncTax_c.Name = "t_IncTax_c"
        Me.t_IncTax_c.Size = New System.Drawing.Size(71, 25)
        Me.t_IncTax_c.TabIndex = 12
        '
        't_ExTax_c
        '
        Me.t_ExTax_c.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_ExTax_c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_ExTax_c.ForeColor = System.Drawing.Color.White
        Me.t_ExTax_c.Location = New System.Drawing.Point(79, 44)
        Me.t_ExTax_c.Name = "t_ExTax_c"
        Me.t_ExTax_c.Size = New System.Drawing.Size(71, 25)
        Me.t_ExTax_c.TabIndex = 11
        '
        't_Tax_c
        '
        Me.t_Tax_c.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_Tax_c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_Tax_c.ForeColor = System.Drawing.Color.White
        Me.t_Tax_c.Location = New System.Drawing.Point(79, 18)
        Me.t_Tax_c.Name = "t_Tax_c"
        Me.t_Tax_c.Size = New System.Drawing.Size(29, 25)
        Me.t_Tax_c.TabIndex = 10
        '
        't_category
        '
        Me.t_category.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_category.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.t_category.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_category.ForeColor = System.Drawing.Color.White
        Me.t_category.FormattingEnabled = True
        Me.t_category.Location = New System.Drawing.Point(125, 125)
        Me.t_category.Name = "t_category"
        Me.t_category.Size = New System.Drawing.Size(199, 25)
        Me.t_category.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(9, 228)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(42, 17)
        Me.Label10.TabIndex = 721
        Me.Label10.Text = "Line 1"
        '
        't_line1
        '
        Me.t_line1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_line1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_line1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_line1.ForeColor = System.Drawing.Color.White
        Me.t_line1.Location = New System.Drawing.Point(125, 223)
        Me.t_line1.Name = "t_line1"
        Me.t_line1.Size = New System.Drawing.Size(142, 25)
        Me.t_line1.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(9, 256)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(42, 17)
        Me.Label11.TabIndex = 723
        Me.Label11.Text = "Line 2"
        '
        't_line2
        '
        Me.t_line2.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_line2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_line2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_line2.ForeColor = System.Drawing.Color.White
        Me.t_line2.Location = New System.Drawing.Point(125, 251)
        Me.t_line2.Name = "t_line2"
        Me.t_line2.Size = New System.Drawing.Size(142, 25)
        Me.t_line2.TabIndex = 4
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
        Me.btnCancel.Location = New System.Drawing.Point(566, 1)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(95, 38)
        Me.btnCancel.TabIndex = 18
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(64, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(13, 17)
        Me.Label16.TabIndex = 725
        Me.Label16.Text = "*"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(45, 173)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(13, 17)
        Me.Label24.TabIndex = 726
        Me.Label24.Text = "*"
        '
        'lblOzDescription
        '
        Me.lblOzDescription.AutoSize = True
        Me.lblOzDescription.BackColor = System.Drawing.Color.Transparent
        Me.lblOzDescription.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOzDescription.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblOzDescription.Location = New System.Drawing.Point(527, 408)
        Me.lblOzDescription.Name = "lblOzDescription"
        Me.lblOzDescription.Size = New System.Drawing.Size(0, 17)
        Me.lblOzDescription.TabIndex = 728
        Me.lblOzDescription.Visible = False
        '
        'lnkAddNew
        '
        Me.lnkAddNew.AutoSize = True
        Me.lnkAddNew.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkAddNew.LinkColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lnkAddNew.Location = New System.Drawing.Point(383, 17)
        Me.lnkAddNew.Name = "lnkAddNew"
        Me.lnkAddNew.Size = New System.Drawing.Size(111, 17)
        Me.lnkAddNew.TabIndex = 731
        Me.lnkAddNew.TabStop = True
        Me.lnkAddNew.Text = "Add New Product"
        Me.lnkAddNew.Visible = False
        '
        'chkPrinter
        '
        Me.chkPrinter.AutoSize = True
        Me.chkPrinter.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.chkPrinter.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPrinter.ForeColor = System.Drawing.Color.White
        Me.chkPrinter.Location = New System.Drawing.Point(17, 32)
        Me.chkPrinter.Name = "chkPrinter"
        Me.chkPrinter.Size = New System.Drawing.Size(118, 21)
        Me.chkPrinter.TabIndex = 733
        Me.chkPrinter.Text = "Send to Kitchen"
        Me.chkPrinter.UseVisualStyleBackColor = False
        Me.chkPrinter.Visible = False
        '
        'chkBarPrinter
        '
        Me.chkBarPrinter.AutoSize = True
        Me.chkBarPrinter.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.chkBarPrinter.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBarPrinter.ForeColor = System.Drawing.Color.White
        Me.chkBarPrinter.Location = New System.Drawing.Point(171, 32)
        Me.chkBarPrinter.Name = "chkBarPrinter"
        Me.chkBarPrinter.Size = New System.Drawing.Size(95, 21)
        Me.chkBarPrinter.TabIndex = 734
        Me.chkBarPrinter.Text = "Send to Bar"
        Me.chkBarPrinter.UseVisualStyleBackColor = False
        Me.chkBarPrinter.Visible = False
        '
        'chkPizzaPrinter
        '
        Me.chkPizzaPrinter.AutoSize = True
        Me.chkPizzaPrinter.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.chkPizzaPrinter.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPizzaPrinter.ForeColor = System.Drawing.Color.White
        Me.chkPizzaPrinter.Location = New System.Drawing.Point(307, 32)
        Me.chkPizzaPrinter.Name = "chkPizzaPrinter"
        Me.chkPizzaPrinter.Size = New System.Drawing.Size(114, 21)
        Me.chkPizzaPrinter.TabIndex = 735
        Me.chkPizzaPrinter.Text = "Send to Coffee"
        Me.chkPizzaPrinter.UseVisualStyleBackColor = False
        Me.chkPizzaPrinter.Visible = False
        '
        'btnExtras
        '
        Me.btnExtras.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnExtras.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnExtras.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnExtras.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnExtras.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnExtras.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExtras.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExtras.ForeColor = System.Drawing.Color.White
        Me.btnExtras.Location = New System.Drawing.Point(63, 373)
        Me.btnExtras.Name = "btnExtras"
        Me.btnExtras.Size = New System.Drawing.Size(131, 36)
        Me.btnExtras.TabIndex = 758
        Me.btnExtras.Text = "Modifiers"
        Me.btnExtras.UseVisualStyleBackColor = False
        Me.btnExtras.Visible = False
        '
        'btnLocation
        '
        Me.btnLocation.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnLocation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnLocation.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnLocation.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnLocation.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnLocation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLocation.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLocation.ForeColor = System.Drawing.Color.Transparent
        Me.btnLocation.Location = New System.Drawing.Point(200, 373)
        Me.btnLocation.Name = "btnLocation"
        Me.btnLocation.Size = New System.Drawing.Size(131, 36)
        Me.btnLocation.TabIndex = 759
        Me.btnLocation.Text = "Select Location"
        Me.btnLocation.UseVisualStyleBackColor = False
        Me.btnLocation.Visible = False
        '
        'lnkDuplicate
        '
        Me.lnkDuplicate.AutoSize = True
        Me.lnkDuplicate.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDuplicate.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkDuplicate.Location = New System.Drawing.Point(124, 23)
        Me.lnkDuplicate.Name = "lnkDuplicate"
        Me.lnkDuplicate.Size = New System.Drawing.Size(111, 17)
        Me.lnkDuplicate.TabIndex = 761
        Me.lnkDuplicate.TabStop = True
        Me.lnkDuplicate.Text = "Duplicate Product"
        '
        'cbopopup
        '
        Me.cbopopup.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.cbopopup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbopopup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbopopup.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbopopup.ForeColor = System.Drawing.Color.White
        Me.cbopopup.FormattingEnabled = True
        Me.cbopopup.Location = New System.Drawing.Point(124, 143)
        Me.cbopopup.Name = "cbopopup"
        Me.cbopopup.Size = New System.Drawing.Size(142, 25)
        Me.cbopopup.TabIndex = 6
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(9, 151)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(46, 17)
        Me.Label26.TabIndex = 763
        Me.Label26.Text = "Popup"
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        '
        Me.InitializeComponentPart2()
        '
        Me.InitializeComponentPart3()
        '
        Me.InitializeComponentPart4()
        '
        Me.InitializeComponentPart5()

    End Sub

End Class
