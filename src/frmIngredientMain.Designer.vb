<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIngredientMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dgIngredients = New System.Windows.Forms.DataGridView()
        Me.btnSearchIngredient = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.t_name = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.t_unit = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.t_cost = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblStock = New System.Windows.Forms.Label()
        Me.btnNewIngredient = New System.Windows.Forms.Button()
        Me.btnAddStock = New System.Windows.Forms.Button()
        Me.btnSaveIngredient = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnSearchProduct = New System.Windows.Forms.Button()
        Me.lblProduct = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.t_labour = New System.Windows.Forms.TextBox()
        Me.btnSaveLabour = New System.Windows.Forms.Button()
        Me.lblIngredientCost = New System.Windows.Forms.Label()
        Me.dgLinks = New System.Windows.Forms.DataGridView()
        Me.cboIngredient = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.t_usage = New System.Windows.Forms.TextBox()
        Me.btnLink = New System.Windows.Forms.Button()
        Me.btnUnlink = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cboPer = New System.Windows.Forms.ComboBox()
        Me.btnReportIngredient = New System.Windows.Forms.Button()
        Me.btnReportProduct = New System.Windows.Forms.Button()
        Me.dgReport = New System.Windows.Forms.DataGridView()
        Me.btnClose = New System.Windows.Forms.Button()
        CType(Me.dgIngredients, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgLinks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.dgReport)
        Me.Panel1.Controls.Add(Me.btnReportProduct)
        Me.Panel1.Controls.Add(Me.btnReportIngredient)
        Me.Panel1.Controls.Add(Me.cboPer)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.dtpTo)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.dtpFrom)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.btnUnlink)
        Me.Panel1.Controls.Add(Me.btnLink)
        Me.Panel1.Controls.Add(Me.t_usage)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.cboIngredient)
        Me.Panel1.Controls.Add(Me.dgLinks)
        Me.Panel1.Controls.Add(Me.lblIngredientCost)
        Me.Panel1.Controls.Add(Me.btnSaveLabour)
        Me.Panel1.Controls.Add(Me.t_labour)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.lblProduct)
        Me.Panel1.Controls.Add(Me.btnSearchProduct)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.btnSaveIngredient)
        Me.Panel1.Controls.Add(Me.btnAddStock)
        Me.Panel1.Controls.Add(Me.btnNewIngredient)
        Me.Panel1.Controls.Add(Me.lblStock)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.t_cost)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.t_unit)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.t_name)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.btnSearchIngredient)
        Me.Panel1.Controls.Add(Me.dgIngredients)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(15, 15)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1050, 770)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 21)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Ingredients"
        '
        'dgIngredients
        '
        Me.dgIngredients.AllowUserToAddRows = False
        Me.dgIngredients.AllowUserToDeleteRows = False
        Me.dgIngredients.AllowUserToResizeRows = False
        Me.dgIngredients.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.dgIngredients.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgIngredients.MultiSelect = False
        Me.dgIngredients.RowHeadersVisible = False
        Me.dgIngredients.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgIngredients.ReadOnly = True
        Me.dgIngredients.Location = New System.Drawing.Point(15, 38)
        Me.dgIngredients.Name = "dgIngredients"
        Me.dgIngredients.Size = New System.Drawing.Size(490, 230)
        Me.dgIngredients.TabIndex = 2
        '
        'btnSearchIngredient
        '
        Me.btnSearchIngredient.BackColor = System.Drawing.Color.White
        Me.btnSearchIngredient.FlatAppearance.BorderSize = 0
        Me.btnSearchIngredient.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearchIngredient.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearchIngredient.ForeColor = System.Drawing.Color.Black
        Me.btnSearchIngredient.Location = New System.Drawing.Point(15, 276)
        Me.btnSearchIngredient.Name = "btnSearchIngredient"
        Me.btnSearchIngredient.Size = New System.Drawing.Size(160, 40)
        Me.btnSearchIngredient.TabIndex = 3
        Me.btnSearchIngredient.Text = "&Search Ingredient"
        Me.btnSearchIngredient.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(15, 331)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 17)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Name:"
        '
        't_name
        '
        Me.t_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_name.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_name.ForeColor = System.Drawing.Color.White
        Me.t_name.Location = New System.Drawing.Point(90, 325)
        Me.t_name.Name = "t_name"
        Me.t_name.Size = New System.Drawing.Size(250, 29)
        Me.t_name.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(350, 331)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 17)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Unit:"
        '
        't_unit
        '
        Me.t_unit.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_unit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_unit.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_unit.ForeColor = System.Drawing.Color.White
        Me.t_unit.Location = New System.Drawing.Point(390, 325)
        Me.t_unit.Name = "t_unit"
        Me.t_unit.Size = New System.Drawing.Size(115, 29)
        Me.t_unit.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(15, 371)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 17)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Cost/unit:"
        '
        't_cost
        '
        Me.t_cost.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_cost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_cost.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_cost.ForeColor = System.Drawing.Color.White
        Me.t_cost.Location = New System.Drawing.Point(90, 365)
        Me.t_cost.Name = "t_cost"
        Me.t_cost.Size = New System.Drawing.Size(120, 29)
        Me.t_cost.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(220, 371)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 17)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Stock:"
        '
        'lblStock
        '
        Me.lblStock.AutoSize = True
        Me.lblStock.BackColor = System.Drawing.Color.Transparent
        Me.lblStock.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStock.ForeColor = System.Drawing.Color.White
        Me.lblStock.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStock.Location = New System.Drawing.Point(270, 369)
        Me.lblStock.Name = "lblStock"
        Me.lblStock.Size = New System.Drawing.Size(20, 21)
        Me.lblStock.TabIndex = 11
        Me.lblStock.Text = "0"
        '
        'btnNewIngredient
        '
        Me.btnNewIngredient.BackColor = System.Drawing.Color.White
        Me.btnNewIngredient.FlatAppearance.BorderSize = 0
        Me.btnNewIngredient.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewIngredient.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewIngredient.ForeColor = System.Drawing.Color.Black
        Me.btnNewIngredient.Location = New System.Drawing.Point(15, 410)
        Me.btnNewIngredient.Name = "btnNewIngredient"
        Me.btnNewIngredient.Size = New System.Drawing.Size(120, 45)
        Me.btnNewIngredient.TabIndex = 12
        Me.btnNewIngredient.Text = "New"
        Me.btnNewIngredient.UseVisualStyleBackColor = False
        '
        'btnAddStock
        '
        Me.btnAddStock.BackColor = System.Drawing.Color.White
        Me.btnAddStock.FlatAppearance.BorderSize = 0
        Me.btnAddStock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddStock.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddStock.ForeColor = System.Drawing.Color.Black
        Me.btnAddStock.Location = New System.Drawing.Point(145, 410)
        Me.btnAddStock.Name = "btnAddStock"
        Me.btnAddStock.Size = New System.Drawing.Size(120, 45)
        Me.btnAddStock.TabIndex = 13
        Me.btnAddStock.Text = "Add Stock"
        Me.btnAddStock.UseVisualStyleBackColor = False
        '
        'btnSaveIngredient
        '
        Me.btnSaveIngredient.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSaveIngredient.FlatAppearance.BorderSize = 0
        Me.btnSaveIngredient.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveIngredient.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveIngredient.ForeColor = System.Drawing.Color.White
        Me.btnSaveIngredient.Location = New System.Drawing.Point(355, 410)
        Me.btnSaveIngredient.Name = "btnSaveIngredient"
        Me.btnSaveIngredient.Size = New System.Drawing.Size(150, 45)
        Me.btnSaveIngredient.TabIndex = 14
        Me.btnSaveIngredient.Text = "Save Ingredient"
        Me.btnSaveIngredient.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(535, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 21)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Product recipe"
        '
        'btnSearchProduct
        '
        Me.btnSearchProduct.BackColor = System.Drawing.Color.White
        Me.btnSearchProduct.FlatAppearance.BorderSize = 0
        Me.btnSearchProduct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearchProduct.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearchProduct.ForeColor = System.Drawing.Color.Black
        Me.btnSearchProduct.Location = New System.Drawing.Point(535, 38)
        Me.btnSearchProduct.Name = "btnSearchProduct"
        Me.btnSearchProduct.Size = New System.Drawing.Size(160, 40)
        Me.btnSearchProduct.TabIndex = 16
        Me.btnSearchProduct.Text = "Search &Product"
        Me.btnSearchProduct.UseVisualStyleBackColor = False
        '
        'lblProduct
        '
        Me.lblProduct.AutoSize = True
        Me.lblProduct.BackColor = System.Drawing.Color.Transparent
        Me.lblProduct.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProduct.ForeColor = System.Drawing.Color.White
        Me.lblProduct.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProduct.Location = New System.Drawing.Point(705, 48)
        Me.lblProduct.Name = "lblProduct"
        Me.lblProduct.Size = New System.Drawing.Size(20, 21)
        Me.lblProduct.TabIndex = 17
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(535, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 17)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Labour:"
        '
        't_labour
        '
        Me.t_labour.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_labour.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_labour.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_labour.ForeColor = System.Drawing.Color.White
        Me.t_labour.Location = New System.Drawing.Point(610, 90)
        Me.t_labour.Name = "t_labour"
        Me.t_labour.Size = New System.Drawing.Size(120, 29)
        Me.t_labour.TabIndex = 19
        '
        'btnSaveLabour
        '
        Me.btnSaveLabour.BackColor = System.Drawing.Color.White
        Me.btnSaveLabour.FlatAppearance.BorderSize = 0
        Me.btnSaveLabour.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveLabour.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveLabour.ForeColor = System.Drawing.Color.Black
        Me.btnSaveLabour.Location = New System.Drawing.Point(740, 86)
        Me.btnSaveLabour.Name = "btnSaveLabour"
        Me.btnSaveLabour.Size = New System.Drawing.Size(130, 37)
        Me.btnSaveLabour.TabIndex = 20
        Me.btnSaveLabour.Text = "Save Labour"
        Me.btnSaveLabour.UseVisualStyleBackColor = False
        '
        'lblIngredientCost
        '
        Me.lblIngredientCost.AutoSize = True
        Me.lblIngredientCost.BackColor = System.Drawing.Color.Transparent
        Me.lblIngredientCost.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIngredientCost.ForeColor = System.Drawing.Color.White
        Me.lblIngredientCost.Location = New System.Drawing.Point(880, 96)
        Me.lblIngredientCost.Name = "lblIngredientCost"
        Me.lblIngredientCost.Size = New System.Drawing.Size(20, 17)
        Me.lblIngredientCost.TabIndex = 21
        '
        'dgLinks
        '
        Me.dgLinks.AllowUserToAddRows = False
        Me.dgLinks.AllowUserToDeleteRows = False
        Me.dgLinks.AllowUserToResizeRows = False
        Me.dgLinks.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.dgLinks.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgLinks.MultiSelect = False
        Me.dgLinks.RowHeadersVisible = False
        Me.dgLinks.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgLinks.ReadOnly = True
        Me.dgLinks.Location = New System.Drawing.Point(535, 130)
        Me.dgLinks.Name = "dgLinks"
        Me.dgLinks.Size = New System.Drawing.Size(490, 200)
        Me.dgLinks.TabIndex = 22
        '
        'cboIngredient
        '
        Me.cboIngredient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboIngredient.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIngredient.FormattingEnabled = True
        Me.cboIngredient.Location = New System.Drawing.Point(535, 340)
        Me.cboIngredient.Name = "cboIngredient"
        Me.cboIngredient.Size = New System.Drawing.Size(230, 29)
        Me.cboIngredient.TabIndex = 23
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(775, 346)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 17)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Usage:"
        '
        't_usage
        '
        Me.t_usage.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_usage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_usage.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_usage.ForeColor = System.Drawing.Color.White
        Me.t_usage.Location = New System.Drawing.Point(825, 340)
        Me.t_usage.Name = "t_usage"
        Me.t_usage.Size = New System.Drawing.Size(80, 29)
        Me.t_usage.TabIndex = 25
        '
        'btnLink
        '
        Me.btnLink.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnLink.FlatAppearance.BorderSize = 0
        Me.btnLink.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLink.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLink.ForeColor = System.Drawing.Color.White
        Me.btnLink.Location = New System.Drawing.Point(915, 336)
        Me.btnLink.Name = "btnLink"
        Me.btnLink.Size = New System.Drawing.Size(110, 37)
        Me.btnLink.TabIndex = 26
        Me.btnLink.Text = "Add"
        Me.btnLink.UseVisualStyleBackColor = False
        '
        'btnUnlink
        '
        Me.btnUnlink.BackColor = System.Drawing.Color.White
        Me.btnUnlink.FlatAppearance.BorderSize = 0
        Me.btnUnlink.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnlink.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUnlink.ForeColor = System.Drawing.Color.Black
        Me.btnUnlink.Location = New System.Drawing.Point(535, 410)
        Me.btnUnlink.Name = "btnUnlink"
        Me.btnUnlink.Size = New System.Drawing.Size(160, 45)
        Me.btnUnlink.TabIndex = 27
        Me.btnUnlink.Text = "Remove Selected"
        Me.btnUnlink.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(15, 475)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 21)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "Reports"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(15, 512)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 17)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "From:"
        '
        'dtpFrom
        '
        Me.dtpFrom.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpFrom.Location = New System.Drawing.Point(60, 506)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(150, 29)
        Me.dtpFrom.TabIndex = 30
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(220, 512)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(25, 17)
        Me.Label11.TabIndex = 31
        Me.Label11.Text = "To:"
        '
        'dtpTo
        '
        Me.dtpTo.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpTo.Location = New System.Drawing.Point(250, 506)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(150, 29)
        Me.dtpTo.TabIndex = 32
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(410, 512)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 17)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "Per:"
        '
        'cboPer
        '
        Me.cboPer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPer.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPer.FormattingEnabled = True
        Me.cboPer.Location = New System.Drawing.Point(445, 506)
        Me.cboPer.Name = "cboPer"
        Me.cboPer.Size = New System.Drawing.Size(110, 29)
        Me.cboPer.TabIndex = 34
        '
        'btnReportIngredient
        '
        Me.btnReportIngredient.BackColor = System.Drawing.Color.White
        Me.btnReportIngredient.FlatAppearance.BorderSize = 0
        Me.btnReportIngredient.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReportIngredient.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReportIngredient.ForeColor = System.Drawing.Color.Black
        Me.btnReportIngredient.Location = New System.Drawing.Point(565, 502)
        Me.btnReportIngredient.Name = "btnReportIngredient"
        Me.btnReportIngredient.Size = New System.Drawing.Size(220, 37)
        Me.btnReportIngredient.TabIndex = 35
        Me.btnReportIngredient.Text = "Usage of Selected Ingredient"
        Me.btnReportIngredient.UseVisualStyleBackColor = False
        '
        'btnReportProduct
        '
        Me.btnReportProduct.BackColor = System.Drawing.Color.White
        Me.btnReportProduct.FlatAppearance.BorderSize = 0
        Me.btnReportProduct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReportProduct.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReportProduct.ForeColor = System.Drawing.Color.Black
        Me.btnReportProduct.Location = New System.Drawing.Point(795, 502)
        Me.btnReportProduct.Name = "btnReportProduct"
        Me.btnReportProduct.Size = New System.Drawing.Size(230, 37)
        Me.btnReportProduct.TabIndex = 36
        Me.btnReportProduct.Text = "Cost of Products Sold"
        Me.btnReportProduct.UseVisualStyleBackColor = False
        '
        'dgReport
        '
        Me.dgReport.AllowUserToAddRows = False
        Me.dgReport.AllowUserToDeleteRows = False
        Me.dgReport.AllowUserToResizeRows = False
        Me.dgReport.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.dgReport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgReport.MultiSelect = False
        Me.dgReport.RowHeadersVisible = False
        Me.dgReport.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgReport.ReadOnly = True
        Me.dgReport.Location = New System.Drawing.Point(15, 548)
        Me.dgReport.Name = "dgReport"
        Me.dgReport.Size = New System.Drawing.Size(1010, 150)
        Me.dgReport.TabIndex = 37
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.White
        Me.btnClose.FlatAppearance.BorderSize = 0
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Location = New System.Drawing.Point(895, 705)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(130, 40)
        Me.btnClose.TabIndex = 38
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'frmIngredientMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1080, 800)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmIngredientMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ingredient Control | ELRODEX POS"
        CType(Me.dgIngredients, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgLinks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgIngredients As System.Windows.Forms.DataGridView
    Friend WithEvents btnSearchIngredient As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents t_name As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents t_unit As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents t_cost As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblStock As System.Windows.Forms.Label
    Friend WithEvents btnNewIngredient As System.Windows.Forms.Button
    Friend WithEvents btnAddStock As System.Windows.Forms.Button
    Friend WithEvents btnSaveIngredient As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnSearchProduct As System.Windows.Forms.Button
    Friend WithEvents lblProduct As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents t_labour As System.Windows.Forms.TextBox
    Friend WithEvents btnSaveLabour As System.Windows.Forms.Button
    Friend WithEvents lblIngredientCost As System.Windows.Forms.Label
    Friend WithEvents dgLinks As System.Windows.Forms.DataGridView
    Friend WithEvents cboIngredient As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents t_usage As System.Windows.Forms.TextBox
    Friend WithEvents btnLink As System.Windows.Forms.Button
    Friend WithEvents btnUnlink As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cboPer As System.Windows.Forms.ComboBox
    Friend WithEvents btnReportIngredient As System.Windows.Forms.Button
    Friend WithEvents btnReportProduct As System.Windows.Forms.Button
    Friend WithEvents dgReport As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
