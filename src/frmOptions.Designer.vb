Partial Class frmOptions
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptions))
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.chk2_2 = New System.Windows.Forms.CheckBox
        Me.chk2_1 = New System.Windows.Forms.CheckBox
        Me.chk3_2 = New System.Windows.Forms.CheckBox
        Me.chk3_1 = New System.Windows.Forms.CheckBox
        Me.pnl_3 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.chk11_1 = New System.Windows.Forms.CheckBox
        Me.chk11_2 = New System.Windows.Forms.CheckBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.chk10_1 = New System.Windows.Forms.CheckBox
        Me.chk10_2 = New System.Windows.Forms.CheckBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.chk8_1 = New System.Windows.Forms.CheckBox
        Me.chk8_2 = New System.Windows.Forms.CheckBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.chk7_1 = New System.Windows.Forms.CheckBox
        Me.chk7_2 = New System.Windows.Forms.CheckBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.chk5_1 = New System.Windows.Forms.CheckBox
        Me.chk5_2 = New System.Windows.Forms.CheckBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.chk4_1 = New System.Windows.Forms.CheckBox
        Me.chk4_2 = New System.Windows.Forms.CheckBox
        Me.t_networkPrinter = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.t_barPrinter = New System.Windows.Forms.TextBox
        Me.t_pizzaPrinter = New System.Windows.Forms.TextBox
        Me.t_cashDrawer = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtPrinterA = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtPrinterB = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtPrinterC = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtPrinterD = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtPrinterE = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.chk12_Takeout_1 = New System.Windows.Forms.CheckBox
        Me.chk12_Takeout_2 = New System.Windows.Forms.CheckBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.cboPCEftpos = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cboTyro = New System.Windows.Forms.ComboBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.cboPOS = New System.Windows.Forms.ComboBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.lnkActivate = New System.Windows.Forms.LinkLabel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.t_page_3 = New System.Windows.Forms.TextBox
        Me.t_page_4 = New System.Windows.Forms.TextBox
        Me.t_page_2 = New System.Windows.Forms.TextBox
        Me.t_page_1 = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.chk13_1 = New System.Windows.Forms.CheckBox
        Me.chk9_1 = New System.Windows.Forms.CheckBox
        Me.chk13_2 = New System.Windows.Forms.CheckBox
        Me.cboFont = New System.Windows.Forms.ComboBox
        Me.chk9_2 = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.t_upstairs = New System.Windows.Forms.TextBox
        Me.t_downstairs = New System.Windows.Forms.TextBox
        Me.t_outside = New System.Windows.Forms.TextBox
        Me.t_inside = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.chk12_1 = New System.Windows.Forms.CheckBox
        Me.chk12_2 = New System.Windows.Forms.CheckBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.chkDisplay8 = New System.Windows.Forms.CheckBox
        Me.chkDisplay7 = New System.Windows.Forms.CheckBox
        Me.chkDisplay6 = New System.Windows.Forms.CheckBox
        Me.chkDisplay5 = New System.Windows.Forms.CheckBox
        Me.chkDisplay4 = New System.Windows.Forms.CheckBox
        Me.chkDisplay3 = New System.Windows.Forms.CheckBox
        Me.chkDisplay2 = New System.Windows.Forms.CheckBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.chkDisplay1 = New System.Windows.Forms.CheckBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.t_printer8 = New System.Windows.Forms.TextBox
        Me.t_printer1 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.t_printer7 = New System.Windows.Forms.TextBox
        Me.t_printer4 = New System.Windows.Forms.TextBox
        Me.t_printer5 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.t_printer6 = New System.Windows.Forms.TextBox
        Me.t_printer3 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.t_printer2 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.chk_7_15 = New System.Windows.Forms.CheckBox
        Me.chk_7_14 = New System.Windows.Forms.CheckBox
        Me.chk_7_13 = New System.Windows.Forms.CheckBox
        Me.chk_7_12 = New System.Windows.Forms.CheckBox
        Me.chk_7_11 = New System.Windows.Forms.CheckBox
        Me.chk_7_10 = New System.Windows.Forms.CheckBox
        Me.chk_7_9 = New System.Windows.Forms.CheckBox
        Me.chk_7_8 = New System.Windows.Forms.CheckBox
        Me.chk_7_7 = New System.Windows.Forms.CheckBox
        Me.chk_7_6 = New System.Windows.Forms.CheckBox
        Me.chk_7_5 = New System.Windows.Forms.CheckBox
        Me.chk_7_4 = New System.Windows.Forms.CheckBox
        Me.chk_7_3 = New System.Windows.Forms.CheckBox
        Me.chk_7_2 = New System.Windows.Forms.CheckBox
        Me.chk_7_1 = New System.Windows.Forms.CheckBox
        Me.chk_6_15 = New System.Windows.Forms.CheckBox
        Me.chk_6_14 = New System.Windows.Forms.CheckBox
        Me.chk_6_13 = New System.Windows.Forms.CheckBox
        Me.chk_6_12 = New System.Windows.Forms.CheckBox
        Me.chk_6_11 = New System.Windows.Forms.CheckBox
        Me.chk_6_10 = New System.Windows.Forms.CheckBox
        Me.chk_6_9 = New System.Windows.Forms.CheckBox
        Me.chk_6_8 = New System.Windows.Forms.CheckBox
        Me.chk_6_7 = New System.Windows.Forms.CheckBox
        Me.chk_6_6 = New System.Windows.Forms.CheckBox
        Me.chk_6_5 = New System.Windows.Forms.CheckBox
        Me.chk_6_4 = New System.Windows.Forms.CheckBox
        Me.chk_6_3 = New System.Windows.Forms.CheckBox
        Me.chk_6_2 = New System.Windows.Forms.CheckBox
        Me.chk_6_1 = New System.Windows.Forms.CheckBox
        Me.chk_5_15 = New System.Windows.Forms.CheckBox
        Me.chk_5_14 = New System.Windows.Forms.CheckBox
        Me.chk_5_13 = New System.Windows.Forms.CheckBox
        Me.chk_5_12 = New System.Windows.Forms.CheckBox
        Me.chk_5_11 = New System.Windows.Forms.CheckBox
        Me.chk_5_10 = New System.Windows.Forms.CheckBox
        Me.chk_5_9 = New System.Windows.Forms.CheckBox
        Me.chk_5_8 = New System.Windows.Forms.CheckBox
        Me.chk_5_7 = New System.Windows.Forms.CheckBox
        Me.chk_5_6 = New System.Windows.Forms.CheckBox
        Me.chk_5_5 = New System.Windows.Forms.CheckBox
        Me.chk_5_4 = New System.Windows.Forms.CheckBox
        Me.chk_5_3 = New System.Windows.Forms.CheckBox
        Me.chk_5_2 = New System.Windows.Forms.CheckBox
        Me.chk_5_1 = New System.Windows.Forms.CheckBox
        Me.chk_4_15 = New System.Windows.Forms.CheckBox
        Me.chk_4_14 = New System.Windows.Forms.CheckBox
        Me.chk_4_13 = New System.Windows.Forms.CheckBox
        Me.chk_4_12 = New System.Windows.Forms.CheckBox
        Me.chk_4_11 = New System.Windows.Forms.CheckBox
        Me.chk_4_10 = New System.Windows.Forms.CheckBox
        Me.chk_4_9 = New System.Windows.Forms.CheckBox
        Me.chk_4_8 = New System.Windows.Forms.CheckBox
        Me.chk_4_7 = New System.Windows.Forms.CheckBox
        Me.chk_4_6 = New System.Windows.Forms.CheckBox
        Me.chk_4_5 = New System.Windows.Forms.CheckBox
        Me.chk_4_4 = New System.Windows.Forms.CheckBox
        Me.chk_4_3 = New System.Windows.Forms.CheckBox
        Me.chk_4_2 = New System.Windows.Forms.CheckBox
        Me.chk_4_1 = New System.Windows.Forms.CheckBox
        Me.chk_3_15 = New System.Windows.Forms.CheckBox
        Me.chk_3_14 = New System.Windows.Forms.CheckBox
        Me.chk_3_13 = New System.Windows.Forms.CheckBox
        Me.chk_3_12 = New System.Windows.Forms.CheckBox
        Me.chk_3_11 = New System.Windows.Forms.CheckBox
        Me.chk_3_10 = New System.Windows.Forms.CheckBox
        Me.chk_3_9 = New System.Windows.Forms.CheckBox
        Me.chk_3_8 = New System.Windows.Forms.CheckBox
        Me.chk_3_7 = New System.Windows.Forms.CheckBox
        Me.chk_3_6 = New System.Windows.Forms.CheckBox
        Me.chk_3_5 = New System.Windows.Forms.CheckBox
        Me.chk_3_4 = New System.Windows.Forms.CheckBox
        Me.chk_3_3 = New System.Windows.Forms.CheckBox
        Me.chk_3_2 = New System.Windows.Forms.CheckBox
        Me.chk_3_1 = New System.Windows.Forms.CheckBox
        Me.chk_2_15 = New System.Windows.Forms.CheckBox
        Me.chk_2_14 = New System.Windows.Forms.CheckBox
        Me.chk_2_13 = New System.Windows.Forms.CheckBox
        Me.chk_2_12 = New System.Windows.Forms.CheckBox
        Me.chk_2_11 = New System.Windows.Forms.CheckBox
        Me.chk_2_10 = New System.Windows.Forms.CheckBox
        Me.chk_2_9 = New System.Windows.Forms.CheckBox
        Me.chk_2_8 = New System.Windows.Forms.CheckBox
        Me.chk_2_7 = New System.Windows.Forms.CheckBox
        Me.chk_2_6 = New System.Windows.Forms.CheckBox
        Me.chk_2_5 = New System.Windows.Forms.CheckBox
        Me.chk_2_4 = New System.Windows.Forms.CheckBox
        Me.chk_2_3 = New System.Windows.Forms.CheckBox
        Me.chk_2_2 = New System.Windows.Forms.CheckBox
        Me.chk_2_1 = New System.Windows.Forms.CheckBox
        Me.chk_1_15 = New System.Windows.Forms.CheckBox
        Me.chk_1_14 = New System.Windows.Forms.CheckBox
        Me.chk_1_13 = New System.Windows.Forms.CheckBox
        Me.chk_1_12 = New System.Windows.Forms.CheckBox
        Me.chk_1_11 = New System.Windows.Forms.CheckBox
        Me.chk_1_10 = New System.Windows.Forms.CheckBox
        Me.chk_1_9 = New System.Windows.Forms.CheckBox
        Me.chk_1_8 = New System.Windows.Forms.CheckBox
        Me.chk_1_7 = New System.Windows.Forms.CheckBox
        Me.chk_1_6 = New System.Windows.Forms.CheckBox
        Me.chk_1_5 = New System.Windows.Forms.CheckBox
        Me.chk_1_4 = New System.Windows.Forms.CheckBox
        Me.chk_1_3 = New System.Windows.Forms.CheckBox
        Me.chk_1_2 = New System.Windows.Forms.CheckBox
        Me.chk_1_1 = New System.Windows.Forms.CheckBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.t_parity = New System.Windows.Forms.ComboBox
        Me.t_writeTimeout = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.t_readTimeout = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.t_stopBits = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.t_dataBits = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.t_baudRate = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.t_portName = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.cboScale = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.pnl_3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.Color.Transparent
        Me.btnOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnOK.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnOK.FlatAppearance.BorderSize = 2
        Me.btnOK.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btnOK.ForeColor = System.Drawing.Color.Transparent
        Me.btnOK.Location = New System.Drawing.Point(623, 440)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(187, 56)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = "&Save"
        Me.btnOK.UseVisualStyleBackColor = False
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
        Me.btnCancel.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Location = New System.Drawing.Point(489, 440)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(125, 56)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(35, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 17)
        Me.Label1.TabIndex = 716
        Me.Label1.Text = "Stock Reminder:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(35, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 17)
        Me.Label2.TabIndex = 717
        Me.Label2.Text = "Out of Stock:"
        '
        'chk2_2
        '
        Me.chk2_2.AutoSize = True
        Me.chk2_2.Checked = True
        Me.chk2_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk2_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk2_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.chk2_2.Location = New System.Drawing.Point(230, 35)
        Me.chk2_2.Name = "chk2_2"
        Me.chk2_2.Size = New System.Drawing.Size(49, 21)
        Me.chk2_2.TabIndex = 3
        Me.chk2_2.Text = "OFF"
        Me.chk2_2.UseVisualStyleBackColor = True
        '
        'chk2_1
        '
        Me.chk2_1.AutoSize = True
        Me.chk2_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk2_1.ForeColor = System.Drawing.Color.White
        Me.chk2_1.Location = New System.Drawing.Point(174, 35)
        Me.chk2_1.Name = "chk2_1"
        Me.chk2_1.Size = New System.Drawing.Size(47, 21)
        Me.chk2_1.TabIndex = 2
        Me.chk2_1.Text = "ON"
        Me.chk2_1.UseVisualStyleBackColor = True
        '
        'chk3_2
        '
        Me.chk3_2.AutoSize = True
        Me.chk3_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk3_2.ForeColor = System.Drawing.Color.White
        Me.chk3_2.Location = New System.Drawing.Point(230, 76)
        Me.chk3_2.Name = "chk3_2"
        Me.chk3_2.Size = New System.Drawing.Size(49, 21)
        Me.chk3_2.TabIndex = 5
        Me.chk3_2.Text = "OFF"
        Me.chk3_2.UseVisualStyleBackColor = True
        '
        'chk3_1
        '
        Me.chk3_1.AutoSize = True
        Me.chk3_1.Checked = True
        Me.chk3_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk3_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk3_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.chk3_1.Location = New System.Drawing.Point(174, 76)
        Me.chk3_1.Name = "chk3_1"
        Me.chk3_1.Size = New System.Drawing.Size(47, 21)
        Me.chk3_1.TabIndex = 4
        Me.chk3_1.Text = "ON"
        Me.chk3_1.UseVisualStyleBackColor = True
        '
        'pnl_3
        '
        Me.pnl_3.BackColor = System.Drawing.Color.DimGray
        Me.pnl_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnl_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_3.Controls.Add(Me.Label4)
        Me.pnl_3.Controls.Add(Me.chk11_1)
        Me.pnl_3.Controls.Add(Me.chk11_2)
        Me.pnl_3.Controls.Add(Me.Label24)
        Me.pnl_3.Controls.Add(Me.chk10_1)
        Me.pnl_3.Controls.Add(Me.chk10_2)
        Me.pnl_3.Controls.Add(Me.Label42)
        Me.pnl_3.Controls.Add(Me.chk8_1)
        Me.pnl_3.Controls.Add(Me.chk8_2)
        Me.pnl_3.Controls.Add(Me.Label40)
        Me.pnl_3.Controls.Add(Me.chk7_1)
        Me.pnl_3.Controls.Add(Me.chk7_2)
        Me.pnl_3.Controls.Add(Me.Label38)
        Me.pnl_3.Controls.Add(Me.chk5_1)
        Me.pnl_3.Controls.Add(Me.chk5_2)
        Me.pnl_3.Controls.Add(Me.Label37)
        Me.pnl_3.Controls.Add(Me.chk4_1)
        Me.pnl_3.Controls.Add(Me.chk4_2)
        Me.pnl_3.Controls.Add(Me.Label1)
        Me.pnl_3.Controls.Add(Me.chk3_2)
        Me.pnl_3.Controls.Add(Me.chk2_1)
        Me.pnl_3.Controls.Add(Me.chk3_1)
        Me.pnl_3.Controls.Add(Me.chk2_2)
        Me.pnl_3.Controls.Add(Me.Label2)
        Me.pnl_3.Location = New System.Drawing.Point(43, 18)
        Me.pnl_3.Name = "pnl_3"
        Me.pnl_3.Size = New System.Drawing.Size(650, 224)
        Me.pnl_3.TabIndex = 728
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(349, 156)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 17)
        Me.Label4.TabIndex = 761
        Me.Label4.Text = "Holiday Prices:"
        '
        'chk11_1
        '
        Me.chk11_1.AutoSize = True
        Me.chk11_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk11_1.ForeColor = System.Drawing.Color.White
        Me.chk11_1.Location = New System.Drawing.Point(489, 155)
        Me.chk11_1.Name = "chk11_1"
        Me.chk11_1.Size = New System.Drawing.Size(47, 21)
        Me.chk11_1.TabIndex = 759
        Me.chk11_1.Text = "ON"
        Me.chk11_1.UseVisualStyleBackColor = True
        '
        'chk11_2
        '
        Me.chk11_2.AutoSize = True
        Me.chk11_2.Checked = True
        Me.chk11_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk11_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk11_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.chk11_2.Location = New System.Drawing.Point(544, 155)
        Me.chk11_2.Name = "chk11_2"
        Me.chk11_2.Size = New System.Drawing.Size(49, 21)
        Me.chk11_2.TabIndex = 760
        Me.chk11_2.Text = "OFF"
        Me.chk11_2.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(35, 156)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(122, 17)
        Me.Label24.TabIndex = 758
        Me.Label24.Text = "Start with Windows:"
        '
        'chk10_1
        '
        Me.chk10_1.AutoSize = True
        Me.chk10_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk10_1.ForeColor = System.Drawing.Color.White
        Me.chk10_1.Location = New System.Drawing.Point(174, 156)
        Me.chk10_1.Name = "chk10_1"
        Me.chk10_1.Size = New System.Drawing.Size(47, 21)
        Me.chk10_1.TabIndex = 756
        Me.chk10_1.Text = "ON"
        Me.chk10_1.UseVisualStyleBackColor = True
        '
        'chk10_2
        '
        Me.chk10_2.AutoSize = True
        Me.chk10_2.Checked = True
        Me.chk10_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk10_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk10_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.chk10_2.Location = New System.Drawing.Point(230, 156)
        Me.chk10_2.Name = "chk10_2"
        Me.chk10_2.Size = New System.Drawing.Size(49, 21)
        Me.chk10_2.TabIndex = 757
        Me.chk10_2.Text = "OFF"
        Me.chk10_2.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(349, 117)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(113, 17)
        Me.Label42.TabIndex = 755
        Me.Label42.Text = "Customer Display:"
        '
        'chk8_1
        '
        Me.chk8_1.AutoSize = True
        Me.chk8_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk8_1.ForeColor = System.Drawing.Color.White
        Me.chk8_1.Location = New System.Drawing.Point(489, 116)
        Me.chk8_1.Name = "chk8_1"
        Me.chk8_1.Size = New System.Drawing.Size(47, 21)
        Me.chk8_1.TabIndex = 753
        Me.chk8_1.Text = "ON"
        Me.chk8_1.UseVisualStyleBackColor = True
        '
        'chk8_2
        '
        Me.chk8_2.AutoSize = True
        Me.chk8_2.Checked = True
        Me.chk8_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk8_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk8_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.chk8_2.Location = New System.Drawing.Point(544, 116)
        Me.chk8_2.Name = "chk8_2"
        Me.chk8_2.Size = New System.Drawing.Size(49, 21)
        Me.chk8_2.TabIndex = 754
        Me.chk8_2.Text = "OFF"
        Me.chk8_2.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(35, 117)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(111, 17)
        Me.Label40.TabIndex = 752
        Me.Label40.Text = "Logout after Sale:"
        '
        'chk7_1
        '
        Me.chk7_1.AutoSize = True
        Me.chk7_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk7_1.ForeColor = System.Drawing.Color.White
        Me.chk7_1.Location = New System.Drawing.Point(174, 117)
        Me.chk7_1.Name = "chk7_1"
        Me.chk7_1.Size = New System.Drawing.Size(47, 21)
        Me.chk7_1.TabIndex = 750
        Me.chk7_1.Text = "ON"
        Me.chk7_1.UseVisualStyleBackColor = True
        '
        'chk7_2
        '
        Me.chk7_2.AutoSize = True
        Me.chk7_2.Checked = True
        Me.chk7_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk7_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk7_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.chk7_2.Location = New System.Drawing.Point(230, 117)
        Me.chk7_2.Name = "chk7_2"
        Me.chk7_2.Size = New System.Drawing.Size(49, 21)
        Me.chk7_2.TabIndex = 751
        Me.chk7_2.Text = "OFF"
        Me.chk7_2.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(349, 76)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(127, 17)
        Me.Label38.TabIndex = 723
        Me.Label38.Text = "Always Print Receipt:"
        '
        'chk5_1
        '
        Me.chk5_1.AutoSize = True
        Me.chk5_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk5_1.ForeColor = System.Drawing.Color.White
        Me.chk5_1.Location = New System.Drawing.Point(489, 75)
        Me.chk5_1.Name = "chk5_1"
        Me.chk5_1.Size = New System.Drawing.Size(47, 21)
        Me.chk5_1.TabIndex = 721
        Me.chk5_1.Text = "ON"
        Me.chk5_1.UseVisualStyleBackColor = True
        '
        'chk5_2
        '
        Me.chk5_2.AutoSize = True
        Me.chk5_2.Checked = True
        Me.chk5_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk5_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk5_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.chk5_2.Location = New System.Drawing.Point(544, 75)
        Me.chk5_2.Name = "chk5_2"
        Me.chk5_2.Size = New System.Drawing.Size(49, 21)
        Me.chk5_2.TabIndex = 722
        Me.chk5_2.Text = "OFF"
        Me.chk5_2.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(349, 35)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(124, 17)
        Me.Label37.TabIndex = 720
        Me.Label37.Text = "Staff Discount Note:"
        '
        'chk4_1
        '
        Me.chk4_1.AutoSize = True
        Me.chk4_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk4_1.ForeColor = System.Drawing.Color.White
        Me.chk4_1.Location = New System.Drawing.Point(489, 34)
        Me.chk4_1.Name = "chk4_1"
        Me.chk4_1.Size = New System.Drawing.Size(47, 21)
        Me.chk4_1.TabIndex = 718
        Me.chk4_1.Text = "ON"
        Me.chk4_1.UseVisualStyleBackColor = True
        '
        'chk4_2
        '
        Me.chk4_2.AutoSize = True
        Me.chk4_2.Checked = True
        Me.chk4_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk4_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk4_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.chk4_2.Location = New System.Drawing.Point(544, 34)
        Me.chk4_2.Name = "chk4_2"
        Me.chk4_2.Size = New System.Drawing.Size(49, 21)
        Me.chk4_2.TabIndex = 719
        Me.chk4_2.Text = "OFF"
        Me.chk4_2.UseVisualStyleBackColor = True
        '
        't_networkPrinter
        '
        Me.t_networkPrinter.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_networkPrinter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_networkPrinter.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_networkPrinter.ForeColor = System.Drawing.Color.White
        Me.t_networkPrinter.Location = New System.Drawing.Point(205, 55)
        Me.t_networkPrinter.Name = "t_networkPrinter"
        Me.t_networkPrinter.Size = New System.Drawing.Size(132, 25)
        Me.t_networkPrinter.TabIndex = 20
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(98, 57)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(92, 17)
        Me.Label6.TabIndex = 734
        Me.Label6.Text = "Kitchen Printer"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(376, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(116, 17)
        Me.Label7.TabIndex = 735
        Me.Label7.Text = "Printer Nicknames:"
        '
        't_barPrinter
        '
        Me.t_barPrinter.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_barPrinter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_barPrinter.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_barPrinter.ForeColor = System.Drawing.Color.White
        Me.t_barPrinter.Location = New System.Drawing.Point(205, 89)
        Me.t_barPrinter.Name = "t_barPrinter"
        Me.t_barPrinter.Size = New System.Drawing.Size(132, 25)
        Me.t_barPrinter.TabIndex = 21
        '
        't_pizzaPrinter
        '
        Me.t_pizzaPrinter.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_pizzaPrinter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_pizzaPrinter.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_pizzaPrinter.ForeColor = System.Drawing.Color.White
        Me.t_pizzaPrinter.Location = New System.Drawing.Point(205, 123)
        Me.t_pizzaPrinter.Name = "t_pizzaPrinter"
        Me.t_pizzaPrinter.Size = New System.Drawing.Size(132, 25)
        Me.t_pizzaPrinter.TabIndex = 22
        '
        't_cashDrawer
        '
        Me.t_cashDrawer.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_cashDrawer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_cashDrawer.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_cashDrawer.ForeColor = System.Drawing.Color.White
        Me.t_cashDrawer.Location = New System.Drawing.Point(163, 255)
        Me.t_cashDrawer.Name = "t_cashDrawer"
        Me.t_cashDrawer.Size = New System.Drawing.Size(145, 25)
        Me.t_cashDrawer.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(72, 263)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 17)
        Me.Label3.TabIndex = 743
        Me.Label3.Text = "Cash Drawer:"
        '
        'txtPrinterA
        '
        Me.txtPrinterA.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.txtPrinterA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrinterA.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrinterA.ForeColor = System.Drawing.Color.White
        Me.txtPrinterA.Location = New System.Drawing.Point(205, 157)
        Me.txtPrinterA.Name = "txtPrinterA"
        Me.txtPrinterA.Size = New System.Drawing.Size(132, 25)
        Me.txtPrinterA.TabIndex = 23
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(98, 159)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(58, 17)
        Me.Label12.TabIndex = 745
        Me.Label12.Text = "Printer A"
        '
        'txtPrinterB
        '
        Me.txtPrinterB.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.txtPrinterB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrinterB.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrinterB.ForeColor = System.Drawing.Color.White
        Me.txtPrinterB.Location = New System.Drawing.Point(206, 191)
        Me.txtPrinterB.Name = "txtPrinterB"
        Me.txtPrinterB.Size = New System.Drawing.Size(132, 25)
        Me.txtPrinterB.TabIndex = 24
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(99, 193)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(57, 17)
        Me.Label14.TabIndex = 748
        Me.Label14.Text = "Printer B"
        '
        'txtPrinterC
        '
        Me.txtPrinterC.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.txtPrinterC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrinterC.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrinterC.ForeColor = System.Drawing.Color.White
        Me.txtPrinterC.Location = New System.Drawing.Point(205, 225)
        Me.txtPrinterC.Name = "txtPrinterC"
        Me.txtPrinterC.Size = New System.Drawing.Size(132, 25)
        Me.txtPrinterC.TabIndex = 25
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(98, 227)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(58, 17)
        Me.Label16.TabIndex = 751
        Me.Label16.Text = "Printer C"
        '
        'txtPrinterD
        '
        Me.txtPrinterD.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.txtPrinterD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrinterD.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrinterD.ForeColor = System.Drawing.Color.White
        Me.txtPrinterD.Location = New System.Drawing.Point(205, 259)
        Me.txtPrinterD.Name = "txtPrinterD"
        Me.txtPrinterD.Size = New System.Drawing.Size(132, 25)
        Me.txtPrinterD.TabIndex = 26
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(98, 261)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(59, 17)
        Me.Label18.TabIndex = 754
        Me.Label18.Text = "Printer D"
        '
        'txtPrinterE
        '
        Me.txtPrinterE.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.txtPrinterE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrinterE.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrinterE.ForeColor = System.Drawing.Color.White
        Me.txtPrinterE.Location = New System.Drawing.Point(205, 293)
        Me.txtPrinterE.Name = "txtPrinterE"
        Me.txtPrinterE.Size = New System.Drawing.Size(132, 25)
        Me.txtPrinterE.TabIndex = 27
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(98, 295)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(57, 17)
        Me.Label20.TabIndex = 757
        Me.Label20.Text = "Printer E"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(82, 25)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(728, 398)
        Me.TabControl1.TabIndex = 759
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Label78)
        Me.TabPage1.Controls.Add(Me.Label77)
        Me.TabPage1.Controls.Add(Me.chk12_Takeout_1)
        Me.TabPage1.Controls.Add(Me.chk12_Takeout_2)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.cboPCEftpos)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.cboTyro)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.cboPOS)
        Me.TabPage1.Controls.Add(Me.pnl_3)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.t_cashDrawer)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(720, 368)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Options"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label78.ForeColor = System.Drawing.Color.DimGray
        Me.Label78.Location = New System.Drawing.Point(411, 345)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(127, 17)
        Me.Label78.TabIndex = 780
        Me.Label78.Text = "Unsure? Tick to OFF!"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(411, 329)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(141, 17)
        Me.Label77.TabIndex = 753
        Me.Label77.Text = "Enable Takeout Prices?"
        '
        'chk12_Takeout_1
        '
        Me.chk12_Takeout_1.AutoSize = True
        Me.chk12_Takeout_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk12_Takeout_1.ForeColor = System.Drawing.Color.White
        Me.chk12_Takeout_1.Location = New System.Drawing.Point(561, 329)
        Me.chk12_Takeout_1.Name = "chk12_Takeout_1"
        Me.chk12_Takeout_1.Size = New System.Drawing.Size(47, 21)
        Me.chk12_Takeout_1.TabIndex = 751
        Me.chk12_Takeout_1.Text = "ON"
        Me.chk12_Takeout_1.UseVisualStyleBackColor = True
        '
        'chk12_Takeout_2
        '
        Me.chk12_Takeout_2.AutoSize = True
        Me.chk12_Takeout_2.Checked = True
        Me.chk12_Takeout_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk12_Takeout_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk12_Takeout_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.chk12_Takeout_2.Location = New System.Drawing.Point(610, 329)
        Me.chk12_Takeout_2.Name = "chk12_Takeout_2"
        Me.chk12_Takeout_2.Size = New System.Drawing.Size(49, 21)
        Me.chk12_Takeout_2.TabIndex = 752
        Me.chk12_Takeout_2.Text = "OFF"
        Me.chk12_Takeout_2.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(411, 263)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(142, 17)
        Me.Label25.TabIndex = 749
        Me.Label25.Text = "Is PC-EFTPOS Enabled?"
        '
        'cboPCEftpos
        '
        Me.cboPCEftpos.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.cboPCEftpos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPCEftpos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboPCEftpos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPCEftpos.ForeColor = System.Drawing.Color.White
        Me.cboPCEftpos.FormattingEnabled = True
        Me.cboPCEftpos.Items.AddRange(New Object() {"Yes", "No"})
        Me.cboPCEftpos.Location = New System.Drawing.Point(559, 255)
        Me.cboPCEftpos.Name = "cboPCEftpos"
        Me.cboPCEftpos.Size = New System.Drawing.Size(81, 25)
        Me.cboPCEftpos.TabIndex = 748
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(447, 302)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 17)
        Me.Label5.TabIndex = 747
        Me.Label5.Text = "Is Tyro Enabled?"
        '
        'cboTyro
        '
        Me.cboTyro.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.cboTyro.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTyro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboTyro.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTyro.ForeColor = System.Drawing.Color.White
        Me.cboTyro.FormattingEnabled = True
        Me.cboTyro.Items.AddRange(New Object() {"Yes", "No"})
        Me.cboTyro.Location = New System.Drawing.Point(559, 293)
        Me.cboTyro.Name = "cboTyro"
        Me.cboTyro.Size = New System.Drawing.Size(81, 25)
        Me.cboTyro.TabIndex = 746
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(122, 302)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(35, 17)
        Me.Label23.TabIndex = 745
        Me.Label23.Text = "POS:"
        '
        'cboPOS
        '
        Me.cboPOS.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.cboPOS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPOS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboPOS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPOS.ForeColor = System.Drawing.Color.White
        Me.cboPOS.FormattingEnabled = True
        Me.cboPOS.Items.AddRange(New Object() {"Order Only", "Pay & Order", "Mobile Version", "Lenovo Waiter POS"})
        Me.cboPOS.Location = New System.Drawing.Point(163, 294)
        Me.cboPOS.Name = "cboPOS"
        Me.cboPOS.Size = New System.Drawing.Size(145, 25)
        Me.cboPOS.TabIndex = 744
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.lnkActivate)
        Me.TabPage5.Controls.Add(Me.Panel3)
        Me.TabPage5.Controls.Add(Me.Label41)
        Me.TabPage5.Controls.Add(Me.Label67)
        Me.TabPage5.Controls.Add(Me.chk13_1)
        Me.TabPage5.Controls.Add(Me.chk9_1)
        Me.TabPage5.Controls.Add(Me.chk13_2)
        Me.TabPage5.Controls.Add(Me.cboFont)
        Me.TabPage5.Controls.Add(Me.chk9_2)
        Me.TabPage5.Controls.Add(Me.Panel1)
        Me.TabPage5.Controls.Add(Me.Label66)
        Me.TabPage5.Controls.Add(Me.chk12_1)
        Me.TabPage5.Controls.Add(Me.chk12_2)
        Me.TabPage5.Controls.Add(Me.Label65)
        Me.TabPage5.Location = New System.Drawing.Point(4, 26)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(720, 368)
        Me.TabPage5.TabIndex = 5
        Me.TabPage5.Text = "Other Options"
        '
        'lnkActivate
        '
        Me.lnkActivate.AutoSize = True
        Me.lnkActivate.LinkColor = System.Drawing.Color.White
        Me.lnkActivate.Location = New System.Drawing.Point(498, 329)
        Me.lnkActivate.Name = "lnkActivate"
        Me.lnkActivate.Size = New System.Drawing.Size(81, 17)
        Me.lnkActivate.TabIndex = 760
        Me.lnkActivate.TabStop = True
        Me.lnkActivate.Text = "Activate POS"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gray
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.t_page_3)
        Me.Panel3.Controls.Add(Me.t_page_4)
        Me.Panel3.Controls.Add(Me.t_page_2)
        Me.Panel3.Controls.Add(Me.t_page_1)
        Me.Panel3.Controls.Add(Me.Label69)
        Me.Panel3.Controls.Add(Me.Label70)
        Me.Panel3.Controls.Add(Me.Label75)
        Me.Panel3.Controls.Add(Me.Label76)
        Me.Panel3.Location = New System.Drawing.Point(44, 179)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(623, 102)
        Me.Panel3.TabIndex = 759
        '
        't_page_3
        '
        Me.t_page_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_page_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_page_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_page_3.ForeColor = System.Drawing.Color.White
        Me.t_page_3.Location = New System.Drawing.Point(365, 19)
        Me.t_page_3.Name = "t_page_3"
        Me.t_page_3.Size = New System.Drawing.Size(115, 25)
        Me.t_page_3.TabIndex = 107
        '
        't_page_4
        '
        Me.t_page_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_page_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_page_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_page_4.ForeColor = System.Drawing.Color.White
        Me.t_page_4.Location = New System.Drawing.Point(367, 58)
        Me.t_page_4.Name = "t_page_4"
        Me.t_page_4.Size = New System.Drawing.Size(115, 25)
        Me.t_page_4.TabIndex = 108
        '
        't_page_2
        '
        Me.t_page_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_page_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_page_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_page_2.ForeColor = System.Drawing.Color.White
        Me.t_page_2.Location = New System.Drawing.Point(145, 58)
        Me.t_page_2.Name = "t_page_2"
        Me.t_page_2.Size = New System.Drawing.Size(115, 25)
        Me.t_page_2.TabIndex = 106
        '
        't_page_1
        '
        Me.t_page_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_page_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_page_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_page_1.ForeColor = System.Drawing.Color.White
        Me.t_page_1.Location = New System.Drawing.Point(145, 19)
        Me.t_page_1.Name = "t_page_1"
        Me.t_page_1.Size = New System.Drawing.Size(115, 25)
        Me.t_page_1.TabIndex = 105
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(296, 66)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(51, 17)
        Me.Label69.TabIndex = 723
        Me.Label69.Text = "Page 4:"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(296, 27)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(51, 17)
        Me.Label70.TabIndex = 720
        Me.Label70.Text = "Page 3:"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(79, 27)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(51, 17)
        Me.Label75.TabIndex = 716
        Me.Label75.Text = "Page 1:"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(79, 66)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(51, 17)
        Me.Label76.TabIndex = 717
        Me.Label76.Text = "Page 2:"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Enabled = False
        Me.Label41.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(263, 330)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(97, 17)
        Me.Label41.TabIndex = 758
        Me.Label41.Text = "Training Mode:"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(182, 304)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(178, 17)
        Me.Label67.TabIndex = 752
        Me.Label67.Text = "Order Number or Takeaway?"
        '
        'chk13_1
        '
        Me.chk13_1.AutoSize = True
        Me.chk13_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk13_1.ForeColor = System.Drawing.Color.White
        Me.chk13_1.Location = New System.Drawing.Point(373, 304)
        Me.chk13_1.Name = "chk13_1"
        Me.chk13_1.Size = New System.Drawing.Size(114, 21)
        Me.chk13_1.TabIndex = 750
        Me.chk13_1.Text = "Order Number"
        Me.chk13_1.UseVisualStyleBackColor = True
        '
        'chk9_1
        '
        Me.chk9_1.AutoSize = True
        Me.chk9_1.Enabled = False
        Me.chk9_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk9_1.ForeColor = System.Drawing.Color.White
        Me.chk9_1.Location = New System.Drawing.Point(375, 329)
        Me.chk9_1.Name = "chk9_1"
        Me.chk9_1.Size = New System.Drawing.Size(47, 21)
        Me.chk9_1.TabIndex = 756
        Me.chk9_1.Text = "ON"
        Me.chk9_1.UseVisualStyleBackColor = True
        '
        'chk13_2
        '
        Me.chk13_2.AutoSize = True
        Me.chk13_2.Checked = True
        Me.chk13_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk13_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk13_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.chk13_2.Location = New System.Drawing.Point(496, 303)
        Me.chk13_2.Name = "chk13_2"
        Me.chk13_2.Size = New System.Drawing.Size(83, 21)
        Me.chk13_2.TabIndex = 751
        Me.chk13_2.Text = "Takeaway"
        Me.chk13_2.UseVisualStyleBackColor = True
        '
        'cboFont
        '
        Me.cboFont.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.cboFont.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboFont.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFont.ForeColor = System.Drawing.Color.White
        Me.cboFont.FormattingEnabled = True
        Me.cboFont.Items.AddRange(New Object() {"12", "14", "16", "18", "20"})
        Me.cboFont.Location = New System.Drawing.Point(107, 21)
        Me.cboFont.Name = "cboFont"
        Me.cboFont.Size = New System.Drawing.Size(81, 25)
        Me.cboFont.TabIndex = 100
        '
        'chk9_2
        '
        Me.chk9_2.AutoSize = True
        Me.chk9_2.Checked = True
        Me.chk9_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk9_2.Enabled = False
        Me.chk9_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk9_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.chk9_2.Location = New System.Drawing.Point(426, 329)
        Me.chk9_2.Name = "chk9_2"
        Me.chk9_2.Size = New System.Drawing.Size(49, 21)
        Me.chk9_2.TabIndex = 757
        Me.chk9_2.Text = "OFF"
        Me.chk9_2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DimGray
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.t_upstairs)
        Me.Panel1.Controls.Add(Me.t_downstairs)
        Me.Panel1.Controls.Add(Me.t_outside)
        Me.Panel1.Controls.Add(Me.t_inside)
        Me.Panel1.Controls.Add(Me.Label71)
        Me.Panel1.Controls.Add(Me.Label72)
        Me.Panel1.Controls.Add(Me.Label73)
        Me.Panel1.Controls.Add(Me.Label74)
        Me.Panel1.Location = New System.Drawing.Point(44, 83)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(623, 96)
        Me.Panel1.TabIndex = 748
        '
        't_upstairs
        '
        Me.t_upstairs.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_upstairs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_upstairs.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_upstairs.ForeColor = System.Drawing.Color.White
        Me.t_upstairs.Location = New System.Drawing.Point(366, 12)
        Me.t_upstairs.Name = "t_upstairs"
        Me.t_upstairs.Size = New System.Drawing.Size(115, 25)
        Me.t_upstairs.TabIndex = 103
        '
        't_downstairs
        '
        Me.t_downstairs.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_downstairs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_downstairs.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_downstairs.ForeColor = System.Drawing.Color.White
        Me.t_downstairs.Location = New System.Drawing.Point(368, 51)
        Me.t_downstairs.Name = "t_downstairs"
        Me.t_downstairs.Size = New System.Drawing.Size(115, 25)
        Me.t_downstairs.TabIndex = 104
        '
        't_outside
        '
        Me.t_outside.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_outside.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_outside.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_outside.ForeColor = System.Drawing.Color.White
        Me.t_outside.Location = New System.Drawing.Point(145, 51)
        Me.t_outside.Name = "t_outside"
        Me.t_outside.Size = New System.Drawing.Size(115, 25)
        Me.t_outside.TabIndex = 102
        '
        't_inside
        '
        Me.t_inside.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_inside.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_inside.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_inside.ForeColor = System.Drawing.Color.White
        Me.t_inside.Location = New System.Drawing.Point(145, 12)
        Me.t_inside.Name = "t_inside"
        Me.t_inside.Size = New System.Drawing.Size(115, 25)
        Me.t_inside.TabIndex = 101
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(273, 59)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(75, 17)
        Me.Label71.TabIndex = 723
        Me.Label71.Text = "Downstairs:"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(289, 20)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(59, 17)
        Me.Label72.TabIndex = 720
        Me.Label72.Text = "Upstairs:"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(87, 20)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(45, 17)
        Me.Label73.TabIndex = 716
        Me.Label73.Text = "Inside:"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(76, 59)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(56, 17)
        Me.Label74.TabIndex = 717
        Me.Label74.Text = "Outside:"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(432, 30)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(164, 17)
        Me.Label66.TabIndex = 747
        Me.Label66.Text = "Always Open Cash Drawer:"
        '
        'chk12_1
        '
        Me.chk12_1.AutoSize = True
        Me.chk12_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk12_1.ForeColor = System.Drawing.Color.White
        Me.chk12_1.Location = New System.Drawing.Point(602, 30)
        Me.chk12_1.Name = "chk12_1"
        Me.chk12_1.Size = New System.Drawing.Size(47, 21)
        Me.chk12_1.TabIndex = 745
        Me.chk12_1.Text = "ON"
        Me.chk12_1.UseVisualStyleBackColor = True
        '
        'chk12_2
        '
        Me.chk12_2.AutoSize = True
        Me.chk12_2.Checked = True
        Me.chk12_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk12_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk12_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.chk12_2.Location = New System.Drawing.Point(651, 30)
        Me.chk12_2.Name = "chk12_2"
        Me.chk12_2.Size = New System.Drawing.Size(49, 21)
        Me.chk12_2.TabIndex = 746
        Me.chk12_2.Text = "OFF"
        Me.chk12_2.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(12, 29)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(82, 17)
        Me.Label65.TabIndex = 744
        Me.Label65.Text = "Kitchen Font:"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.chkDisplay8)
        Me.TabPage2.Controls.Add(Me.chkDisplay7)
        Me.TabPage2.Controls.Add(Me.chkDisplay6)
        Me.TabPage2.Controls.Add(Me.chkDisplay5)
        Me.TabPage2.Controls.Add(Me.chkDisplay4)
        Me.TabPage2.Controls.Add(Me.chkDisplay3)
        Me.TabPage2.Controls.Add(Me.chkDisplay2)
        Me.TabPage2.Controls.Add(Me.Label68)
        Me.TabPage2.Controls.Add(Me.chkDisplay1)
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.t_printer8)
        Me.TabPage2.Controls.Add(Me.t_printer1)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.t_printer7)
        Me.TabPage2.Controls.Add(Me.t_printer4)
        Me.TabPage2.Controls.Add(Me.t_printer5)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.t_printer6)
        Me.TabPage2.Controls.Add(Me.t_printer3)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.t_printer2)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.t_networkPrinter)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.txtPrinterE)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.t_barPrinter)
        Me.TabPage2.Controls.Add(Me.txtPrinterD)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.t_pizzaPrinter)
        Me.TabPage2.Controls.Add(Me.txtPrinterC)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.txtPrinterA)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.txtPrinterB)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(720, 368)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Printers"
        '
        'chkDisplay8
        '
        Me.chkDisplay8.AutoSize = True
        Me.chkDisplay8.ForeColor = System.Drawing.Color.White
        Me.chkDisplay8.Location = New System.Drawing.Point(523, 299)
        Me.chkDisplay8.Name = "chkDisplay8"
        Me.chkDisplay8.Size = New System.Drawing.Size(82, 21)
        Me.chkDisplay8.TabIndex = 786
        Me.chkDisplay8.Text = "Is Display"
        Me.chkDisplay8.UseVisualStyleBackColor = True
        '
        'chkDisplay7
        '
        Me.chkDisplay7.AutoSize = True
        Me.chkDisplay7.ForeColor = System.Drawing.Color.White
        Me.chkDisplay7.Location = New System.Drawing.Point(523, 266)
        Me.chkDisplay7.Name = "chkDisplay7"
        Me.chkDisplay7.Size = New System.Drawing.Size(82, 21)
        Me.chkDisplay7.TabIndex = 785
        Me.chkDisplay7.Text = "Is Display"
        Me.chkDisplay7.UseVisualStyleBackColor = True
        '
        'chkDisplay6
        '
        Me.chkDisplay6.AutoSize = True
        Me.chkDisplay6.ForeColor = System.Drawing.Color.White
        Me.chkDisplay6.Location = New System.Drawing.Point(523, 231)
        Me.chkDisplay6.Name = "chkDisplay6"
        Me.chkDisplay6.Size = New System.Drawing.Size(82, 21)
        Me.chkDisplay6.TabIndex = 784
        Me.chkDisplay6.Text = "Is Display"
        Me.chkDisplay6.UseVisualStyleBackColor = True
        '
        'chkDisplay5
        '
        Me.chkDisplay5.AutoSize = True
        Me.chkDisplay5.ForeColor = System.Drawing.Color.White
        Me.chkDisplay5.Location = New System.Drawing.Point(523, 198)
        Me.chkDisplay5.Name = "chkDisplay5"
        Me.chkDisplay5.Size = New System.Drawing.Size(82, 21)
        Me.chkDisplay5.TabIndex = 783
        Me.chkDisplay5.Text = "Is Display"
        Me.chkDisplay5.UseVisualStyleBackColor = True
        '
        'chkDisplay4
        '
        Me.chkDisplay4.AutoSize = True
        Me.chkDisplay4.ForeColor = System.Drawing.Color.White
        Me.chkDisplay4.Location = New System.Drawing.Point(523, 164)
        Me.chkDisplay4.Name = "chkDisplay4"
        Me.chkDisplay4.Size = New System.Drawing.Size(82, 21)
        Me.chkDisplay4.TabIndex = 782
        Me.chkDisplay4.Text = "Is Display"
        Me.chkDisplay4.UseVisualStyleBackColor = True
        '
        'chkDisplay3
        '
        Me.chkDisplay3.AutoSize = True
        Me.chkDisplay3.ForeColor = System.Drawing.Color.White
        Me.chkDisplay3.Location = New System.Drawing.Point(523, 131)
        Me.chkDisplay3.Name = "chkDisplay3"
        Me.chkDisplay3.Size = New System.Drawing.Size(82, 21)
        Me.chkDisplay3.TabIndex = 781
        Me.chkDisplay3.Text = "Is Display"
        Me.chkDisplay3.UseVisualStyleBackColor = True
        '
        'chkDisplay2
        '
        Me.chkDisplay2.AutoSize = True
        Me.chkDisplay2.ForeColor = System.Drawing.Color.White
        Me.chkDisplay2.Location = New System.Drawing.Point(523, 96)
        Me.chkDisplay2.Name = "chkDisplay2"
        Me.chkDisplay2.Size = New System.Drawing.Size(82, 21)
        Me.chkDisplay2.TabIndex = 780
        Me.chkDisplay2.Text = "Is Display"
        Me.chkDisplay2.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label68.Location = New System.Drawing.Point(203, 324)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(282, 17)
        Me.Label68.TabIndex = 779
        Me.Label68.Text = "Note: ticking 'is display' will not print at printer."
        '
        'chkDisplay1
        '
        Me.chkDisplay1.AutoSize = True
        Me.chkDisplay1.ForeColor = System.Drawing.Color.White
        Me.chkDisplay1.Location = New System.Drawing.Point(523, 63)
        Me.chkDisplay1.Name = "chkDisplay1"
        Me.chkDisplay1.Size = New System.Drawing.Size(82, 21)
        Me.chkDisplay1.TabIndex = 778
        Me.chkDisplay1.Text = "Is Display"
        Me.chkDisplay1.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(342, 297)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(26, 17)
        Me.Label47.TabIndex = 777
        Me.Label47.Text = ">>"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(342, 263)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(26, 17)
        Me.Label48.TabIndex = 776
        Me.Label48.Text = ">>"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(342, 230)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(26, 17)
        Me.Label49.TabIndex = 775
        Me.Label49.Text = ">>"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(342, 193)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(26, 17)
        Me.Label50.TabIndex = 774
        Me.Label50.Text = ">>"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(342, 162)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(26, 17)
        Me.Label45.TabIndex = 773
        Me.Label45.Text = ">>"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(342, 128)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(26, 17)
        Me.Label46.TabIndex = 772
        Me.Label46.Text = ">>"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(342, 95)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(26, 17)
        Me.Label44.TabIndex = 771
        Me.Label44.Text = ">>"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(342, 58)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(26, 17)
        Me.Label43.TabIndex = 770
        Me.Label43.Text = ">>"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(203, 31)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(134, 17)
        Me.Label39.TabIndex = 769
        Me.Label39.Text = "Control Panel Names:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(162, 139)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(38, 13)
        Me.Label28.TabIndex = 768
        Me.Label28.Text = "(food)"
        '
        't_printer8
        '
        Me.t_printer8.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_printer8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_printer8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_printer8.ForeColor = System.Drawing.Color.White
        Me.t_printer8.Location = New System.Drawing.Point(379, 293)
        Me.t_printer8.Name = "t_printer8"
        Me.t_printer8.Size = New System.Drawing.Size(129, 25)
        Me.t_printer8.TabIndex = 37
        '
        't_printer1
        '
        Me.t_printer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_printer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_printer1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_printer1.ForeColor = System.Drawing.Color.White
        Me.t_printer1.Location = New System.Drawing.Point(379, 55)
        Me.t_printer1.Name = "t_printer1"
        Me.t_printer1.Size = New System.Drawing.Size(127, 25)
        Me.t_printer1.TabIndex = 30
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(135, 105)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(65, 13)
        Me.Label27.TabIndex = 767
        Me.Label27.Text = "(beverages)"
        '
        't_printer7
        '
        Me.t_printer7.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_printer7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_printer7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_printer7.ForeColor = System.Drawing.Color.White
        Me.t_printer7.Location = New System.Drawing.Point(379, 259)
        Me.t_printer7.Name = "t_printer7"
        Me.t_printer7.Size = New System.Drawing.Size(129, 25)
        Me.t_printer7.TabIndex = 36
        '
        't_printer4
        '
        Me.t_printer4.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_printer4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_printer4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_printer4.ForeColor = System.Drawing.Color.White
        Me.t_printer4.Location = New System.Drawing.Point(379, 157)
        Me.t_printer4.Name = "t_printer4"
        Me.t_printer4.Size = New System.Drawing.Size(129, 25)
        Me.t_printer4.TabIndex = 33
        '
        't_printer5
        '
        Me.t_printer5.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_printer5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_printer5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_printer5.ForeColor = System.Drawing.Color.White
        Me.t_printer5.Location = New System.Drawing.Point(379, 191)
        Me.t_printer5.Name = "t_printer5"
        Me.t_printer5.Size = New System.Drawing.Size(129, 25)
        Me.t_printer5.TabIndex = 34
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(161, 71)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(38, 13)
        Me.Label26.TabIndex = 766
        Me.Label26.Text = "(food)"
        '
        't_printer6
        '
        Me.t_printer6.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_printer6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_printer6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_printer6.ForeColor = System.Drawing.Color.White
        Me.t_printer6.Location = New System.Drawing.Point(379, 225)
        Me.t_printer6.Name = "t_printer6"
        Me.t_printer6.Size = New System.Drawing.Size(129, 25)
        Me.t_printer6.TabIndex = 35
        '
        't_printer3
        '
        Me.t_printer3.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_printer3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_printer3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_printer3.ForeColor = System.Drawing.Color.White
        Me.t_printer3.Location = New System.Drawing.Point(379, 123)
        Me.t_printer3.Name = "t_printer3"
        Me.t_printer3.Size = New System.Drawing.Size(127, 25)
        Me.t_printer3.TabIndex = 32
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(98, 91)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(69, 17)
        Me.Label9.TabIndex = 764
        Me.Label9.Text = "Bar Printer"
        '
        't_printer2
        '
        Me.t_printer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_printer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_printer2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_printer2.ForeColor = System.Drawing.Color.White
        Me.t_printer2.Location = New System.Drawing.Point(379, 89)
        Me.t_printer2.Name = "t_printer2"
        Me.t_printer2.Size = New System.Drawing.Size(127, 25)
        Me.t_printer2.TabIndex = 31
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(98, 125)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 17)
        Me.Label11.TabIndex = 765
        Me.Label11.Text = "Pizza printer"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.chk_7_15)
        Me.TabPage3.Controls.Add(Me.chk_7_14)
        Me.TabPage3.Controls.Add(Me.chk_7_13)
        Me.TabPage3.Controls.Add(Me.chk_7_12)
        Me.TabPage3.Controls.Add(Me.chk_7_11)
        Me.TabPage3.Controls.Add(Me.chk_7_10)
        Me.TabPage3.Controls.Add(Me.chk_7_9)
        Me.TabPage3.Controls.Add(Me.chk_7_8)
        Me.TabPage3.Controls.Add(Me.chk_7_7)
        Me.TabPage3.Controls.Add(Me.chk_7_6)
        Me.TabPage3.Controls.Add(Me.chk_7_5)
        Me.TabPage3.Controls.Add(Me.chk_7_4)
        Me.TabPage3.Controls.Add(Me.chk_7_3)
        Me.TabPage3.Controls.Add(Me.chk_7_2)
        Me.TabPage3.Controls.Add(Me.chk_7_1)
        Me.TabPage3.Controls.Add(Me.chk_6_15)
        Me.TabPage3.Controls.Add(Me.chk_6_14)
        Me.TabPage3.Controls.Add(Me.chk_6_13)
        Me.TabPage3.Controls.Add(Me.chk_6_12)
        Me.TabPage3.Controls.Add(Me.chk_6_11)
        Me.TabPage3.Controls.Add(Me.chk_6_10)
        Me.TabPage3.Controls.Add(Me.chk_6_9)
        Me.TabPage3.Controls.Add(Me.chk_6_8)
        Me.TabPage3.Controls.Add(Me.chk_6_7)
        Me.TabPage3.Controls.Add(Me.chk_6_6)
        Me.TabPage3.Controls.Add(Me.chk_6_5)
        Me.TabPage3.Controls.Add(Me.chk_6_4)
        Me.TabPage3.Controls.Add(Me.chk_6_3)
        Me.TabPage3.Controls.Add(Me.chk_6_2)
        Me.TabPage3.Controls.Add(Me.chk_6_1)
        Me.TabPage3.Controls.Add(Me.chk_5_15)
        Me.TabPage3.Controls.Add(Me.chk_5_14)
        Me.TabPage3.Controls.Add(Me.chk_5_13)
        Me.TabPage3.Controls.Add(Me.chk_5_12)
        Me.TabPage3.Controls.Add(Me.chk_5_11)
        Me.TabPage3.Controls.Add(Me.chk_5_10)
        Me.TabPage3.Controls.Add(Me.chk_5_9)
        Me.TabPage3.Controls.Add(Me.chk_5_8)
        Me.TabPage3.Controls.Add(Me.chk_5_7)
        Me.TabPage3.Controls.Add(Me.chk_5_6)
        Me.TabPage3.Controls.Add(Me.chk_5_5)
        Me.TabPage3.Controls.Add(Me.chk_5_4)
        Me.TabPage3.Controls.Add(Me.chk_5_3)
        Me.TabPage3.Controls.Add(Me.chk_5_2)
        Me.TabPage3.Controls.Add(Me.chk_5_1)
        Me.TabPage3.Controls.Add(Me.chk_4_15)
        Me.TabPage3.Controls.Add(Me.chk_4_14)
        Me.TabPage3.Controls.Add(Me.chk_4_13)
        Me.TabPage3.Controls.Add(Me.chk_4_12)
        Me.TabPage3.Controls.Add(Me.chk_4_11)
        Me.TabPage3.Controls.Add(Me.chk_4_10)
        Me.TabPage3.Controls.Add(Me.chk_4_9)
        Me.TabPage3.Controls.Add(Me.chk_4_8)
        Me.TabPage3.Controls.Add(Me.chk_4_7)
        Me.TabPage3.Controls.Add(Me.chk_4_6)
        Me.TabPage3.Controls.Add(Me.chk_4_5)
        Me.TabPage3.Controls.Add(Me.chk_4_4)
        Me.TabPage3.Controls.Add(Me.chk_4_3)
        Me.TabPage3.Controls.Add(Me.chk_4_2)
        Me.TabPage3.Controls.Add(Me.chk_4_1)
        Me.TabPage3.Controls.Add(Me.chk_3_15)
        Me.TabPage3.Controls.Add(Me.chk_3_14)
        Me.TabPage3.Controls.Add(Me.chk_3_13)
        Me.TabPage3.Controls.Add(Me.chk_3_12)
        Me.TabPage3.Controls.Add(Me.chk_3_11)
        Me.TabPage3.Controls.Add(Me.chk_3_10)
        Me.TabPage3.Controls.Add(Me.chk_3_9)
        Me.TabPage3.Controls.Add(Me.chk_3_8)
        Me.TabPage3.Controls.Add(Me.chk_3_7)
        Me.TabPage3.Controls.Add(Me.chk_3_6)
        Me.TabPage3.Controls.Add(Me.chk_3_5)
        Me.TabPage3.Controls.Add(Me.chk_3_4)
        Me.TabPage3.Controls.Add(Me.chk_3_3)
        Me.TabPage3.Controls.Add(Me.chk_3_2)
        Me.TabPage3.Controls.Add(Me.chk_3_1)
        Me.TabPage3.Controls.Add(Me.chk_2_15)
        Me.TabPage3.Controls.Add(Me.chk_2_14)
        Me.TabPage3.Controls.Add(Me.chk_2_13)
        Me.TabPage3.Controls.Add(Me.chk_2_12)
        Me.TabPage3.Controls.Add(Me.chk_2_11)
        Me.TabPage3.Controls.Add(Me.chk_2_10)
        Me.TabPage3.Controls.Add(Me.chk_2_9)
        Me.TabPage3.Controls.Add(Me.chk_2_8)
        Me.TabPage3.Controls.Add(Me.chk_2_7)
        Me.TabPage3.Controls.Add(Me.chk_2_6)
        Me.TabPage3.Controls.Add(Me.chk_2_5)
        Me.TabPage3.Controls.Add(Me.chk_2_4)
        Me.TabPage3.Controls.Add(Me.chk_2_3)
        Me.TabPage3.Controls.Add(Me.chk_2_2)
        Me.TabPage3.Controls.Add(Me.chk_2_1)
        Me.TabPage3.Controls.Add(Me.chk_1_15)
        Me.TabPage3.Controls.Add(Me.chk_1_14)
        Me.TabPage3.Controls.Add(Me.chk_1_13)
        Me.TabPage3.Controls.Add(Me.chk_1_12)
        Me.TabPage3.Controls.Add(Me.chk_1_11)
        Me.TabPage3.Controls.Add(Me.chk_1_10)
        Me.TabPage3.Controls.Add(Me.chk_1_9)
        Me.TabPage3.Controls.Add(Me.chk_1_8)
        Me.TabPage3.Controls.Add(Me.chk_1_7)
        Me.TabPage3.Controls.Add(Me.chk_1_6)
        Me.TabPage3.Controls.Add(Me.chk_1_5)
        Me.TabPage3.Controls.Add(Me.chk_1_4)
        Me.TabPage3.Controls.Add(Me.chk_1_3)
        Me.TabPage3.Controls.Add(Me.chk_1_2)
        Me.TabPage3.Controls.Add(Me.chk_1_1)
        Me.TabPage3.Controls.Add(Me.Label64)
        Me.TabPage3.Controls.Add(Me.Label63)
        Me.TabPage3.Controls.Add(Me.Label61)
        Me.TabPage3.Controls.Add(Me.Label62)
        Me.TabPage3.Controls.Add(Me.Label60)
        Me.TabPage3.Controls.Add(Me.Label59)
        Me.TabPage3.Controls.Add(Me.Label58)
        Me.TabPage3.Controls.Add(Me.Label57)
        Me.TabPage3.Controls.Add(Me.Label56)
        Me.TabPage3.Controls.Add(Me.Label55)
        Me.TabPage3.Controls.Add(Me.Label54)
        Me.TabPage3.Controls.Add(Me.Label53)
        Me.TabPage3.Controls.Add(Me.Label52)
        Me.TabPage3.Controls.Add(Me.Label51)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Controls.Add(Me.Label21)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(720, 368)
        Me.TabPage3.TabIndex = 4
        Me.TabPage3.Text = "Happy Hour"
        '
        'chk_7_15
        '
        Me.chk_7_15.AutoSize = True
        Me.chk_7_15.Location = New System.Drawing.Point(599, 303)
        Me.chk_7_15.Name = "chk_7_15"
        Me.chk_7_15.Size = New System.Drawing.Size(15, 14)
        Me.chk_7_15.TabIndex = 858
        Me.chk_7_15.UseVisualStyleBackColor = True
        '
        'chk_7_14
        '
        Me.chk_7_14.AutoSize = True
        Me.chk_7_14.Location = New System.Drawing.Point(567, 303)
        Me.chk_7_14.Name = "chk_7_14"
        Me.chk_7_14.Size = New System.Drawing.Size(15, 14)
        Me.chk_7_14.TabIndex = 857
        Me.chk_7_14.UseVisualStyleBackColor = True
        '
        'chk_7_13
        '
        Me.chk_7_13.AutoSize = True
        Me.chk_7_13.Location = New System.Drawing.Point(535, 303)
        Me.chk_7_13.Name = "chk_7_13"
        Me.chk_7_13.Size = New System.Drawing.Size(15, 14)
        Me.chk_7_13.TabIndex = 856
        Me.chk_7_13.UseVisualStyleBackColor = True
        '
        'chk_7_12
        '
        Me.chk_7_12.AutoSize = True
        Me.chk_7_12.Location = New System.Drawing.Point(502, 303)
        Me.chk_7_12.Name = "chk_7_12"
        Me.chk_7_12.Size = New System.Drawing.Size(15, 14)
        Me.chk_7_12.TabIndex = 855
        Me.chk_7_12.UseVisualStyleBackColor = True
        '
        'chk_7_11
        '
        Me.chk_7_11.AutoSize = True
        Me.chk_7_11.Location = New System.Drawing.Point(469, 303)
        Me.chk_7_11.Name = "chk_7_11"
        Me.chk_7_11.Size = New System.Drawing.Size(15, 14)
        Me.chk_7_11.TabIndex = 854
        Me.chk_7_11.UseVisualStyleBackColor = True
        '
        'chk_7_10
        '
        Me.chk_7_10.AutoSize = True
        Me.chk_7_10.Location = New System.Drawing.Point(435, 303)
        Me.chk_7_10.Name = "chk_7_10"
        Me.chk_7_10.Size = New System.Drawing.Size(15, 14)
        Me.chk_7_10.TabIndex = 853
        Me.chk_7_10.UseVisualStyleBackColor = True
        '
        'chk_7_9
        '
        Me.chk_7_9.AutoSize = True
        Me.chk_7_9.Location = New System.Drawing.Point(400, 303)
        Me.chk_7_9.Name = "chk_7_9"
        Me.chk_7_9.Size = New System.Drawing.Size(15, 14)
        Me.chk_7_9.TabIndex = 852
        Me.chk_7_9.UseVisualStyleBackColor = True
        '
        'chk_7_8
        '
        Me.chk_7_8.AutoSize = True
        Me.chk_7_8.Location = New System.Drawing.Point(365, 303)
        Me.chk_7_8.Name = "chk_7_8"
        Me.chk_7_8.Size = New System.Drawing.Size(15, 14)
        Me.chk_7_8.TabIndex = 851
        Me.chk_7_8.UseVisualStyleBackColor = True
        '
        'chk_7_7
        '
        Me.chk_7_7.AutoSize = True
        Me.chk_7_7.Location = New System.Drawing.Point(333, 303)
        Me.chk_7_7.Name = "chk_7_7"
        Me.chk_7_7.Size = New System.Drawing.Size(15, 14)
        Me.chk_7_7.TabIndex = 850
        Me.chk_7_7.UseVisualStyleBackColor = True
        '
        'chk_7_6
        '
        Me.chk_7_6.AutoSize = True
        Me.chk_7_6.Location = New System.Drawing.Point(301, 303)
        Me.chk_7_6.Name = "chk_7_6"
        Me.chk_7_6.Size = New System.Drawing.Size(15, 14)
        Me.chk_7_6.TabIndex = 849
        Me.chk_7_6.UseVisualStyleBackColor = True
        '
        'chk_7_5
        '
        Me.chk_7_5.AutoSize = True
        Me.chk_7_5.Location = New System.Drawing.Point(268, 303)
        Me.chk_7_5.Name = "chk_7_5"
        Me.chk_7_5.Size = New System.Drawing.Size(15, 14)
        Me.chk_7_5.TabIndex = 848
        Me.chk_7_5.UseVisualStyleBackColor = True
        '
        'chk_7_4
        '
        Me.chk_7_4.AutoSize = True
        Me.chk_7_4.Location = New System.Drawing.Point(236, 303)
        Me.chk_7_4.Name = "chk_7_4"
        Me.chk_7_4.Size = New System.Drawing.Size(15, 14)
        Me.chk_7_4.TabIndex = 847
        Me.chk_7_4.UseVisualStyleBackColor = True
        '
        'chk_7_3
        '
        Me.chk_7_3.AutoSize = True
        Me.chk_7_3.Location = New System.Drawing.Point(204, 303)
        Me.chk_7_3.Name = "chk_7_3"
        Me.chk_7_3.Size = New System.Drawing.Size(15, 14)
        Me.chk_7_3.TabIndex = 846
        Me.chk_7_3.UseVisualStyleBackColor = True
        '
        'chk_7_2
        '
        Me.chk_7_2.AutoSize = True
        Me.chk_7_2.Location = New System.Drawing.Point(175, 303)
        Me.chk_7_2.Name = "chk_7_2"
        Me.chk_7_2.Size = New System.Drawing.Size(15, 14)
        Me.chk_7_2.TabIndex = 845
        Me.chk_7_2.UseVisualStyleBackColor = True
        '
        'chk_7_1
        '
        Me.chk_7_1.AutoSize = True
        Me.chk_7_1.Location = New System.Drawing.Point(142, 303)
        Me.chk_7_1.Name = "chk_7_1"
        Me.chk_7_1.Size = New System.Drawing.Size(15, 14)
        Me.chk_7_1.TabIndex = 844
        Me.chk_7_1.UseVisualStyleBackColor = True
        '
        'chk_6_15
        '
        Me.chk_6_15.AutoSize = True
        Me.chk_6_15.Location = New System.Drawing.Point(599, 264)
        Me.chk_6_15.Name = "chk_6_15"
        Me.chk_6_15.Size = New System.Drawing.Size(15, 14)
        Me.chk_6_15.TabIndex = 843
        Me.chk_6_15.UseVisualStyleBackColor = True
        '
        'chk_6_14
        '
        Me.chk_6_14.AutoSize = True
        Me.chk_6_14.Location = New System.Drawing.Point(567, 264)
        Me.chk_6_14.Name = "chk_6_14"
        Me.chk_6_14.Size = New System.Drawing.Size(15, 14)
        Me.chk_6_14.TabIndex = 842
        Me.chk_6_14.UseVisualStyleBackColor = True
        '
        'chk_6_13
        '
        Me.chk_6_13.AutoSize = True
        Me.chk_6_13.Location = New System.Drawing.Point(535, 264)
        Me.chk_6_13.Name = "chk_6_13"
        Me.chk_6_13.Size = New System.Drawing.Size(15, 14)
        Me.chk_6_13.TabIndex = 841
        Me.chk_6_13.UseVisualStyleBackColor = True
        '
        'chk_6_12
        '
        Me.chk_6_12.AutoSize = True
        Me.chk_6_12.Location = New System.Drawing.Point(502, 264)
        Me.chk_6_12.Name = "chk_6_12"
        Me.chk_6_12.Size = New System.Drawing.Size(15, 14)
        Me.chk_6_12.TabIndex = 840
        Me.chk_6_12.UseVisualStyleBackColor = True
        '
        'chk_6_11
        '
        Me.chk_6_11.AutoSize = True
        Me.chk_6_11.Location = New System.Drawing.Point(469, 264)
        Me.chk_6_11.Name = "chk_6_11"
        Me.chk_6_11.Size = New System.Drawing.Size(15, 14)
        Me.chk_6_11.TabIndex = 839
        Me.chk_6_11.UseVisualStyleBackColor = True
        '
        'chk_6_10
        '
        Me.chk_6_10.AutoSize = True
        Me.chk_6_10.Location = New System.Drawing.Point(435, 264)
        Me.chk_6_10.Name = "chk_6_10"
        Me.chk_6_10.Size = New System.Drawing.Size(15, 14)
        Me.chk_6_10.TabIndex = 838
        Me.chk_6_10.UseVisualStyleBackColor = True
        '
        'chk_6_9
        '
        Me.chk_6_9.AutoSize = True
        Me.chk_6_9.Location = New System.Drawing.Point(400, 264)
        Me.chk_6_9.Name = "chk_6_9"
        Me.chk_6_9.Size = New System.Drawing.Size(15, 14)
        Me.chk_6_9.TabIndex = 837
        Me.chk_6_9.UseVisualStyleBackColor = True
        '
        'chk_6_8
        '
        Me.chk_6_8.AutoSize = True
        Me.chk_6_8.Location = New System.Drawing.Point(365, 264)
        Me.chk_6_8.Name = "chk_6_8"
        Me.chk_6_8.Size = New System.Drawing.Size(15, 14)
        Me.chk_6_8.TabIndex = 836
        Me.chk_6_8.UseVisualStyleBackColor = True
        '
        'chk_6_7
        '
        Me.chk_6_7.AutoSize = True
        Me.chk_6_7.Location = New System.Drawing.Point(333, 264)
        Me.chk_6_7.Name = "chk_6_7"
        Me.chk_6_7.Size = New System.Drawing.Size(15, 14)
        Me.chk_6_7.TabIndex = 835
        Me.chk_6_7.UseVisualStyleBackColor = True
        '
        'chk_6_6
        '
        Me.chk_6_6.AutoSize = True
        Me.chk_6_6.Location = New System.Drawing.Point(301, 264)
        Me.chk_6_6.Name = "chk_6_6"
        Me.chk_6_6.Size = New System.Drawing.Size(15, 14)
        Me.chk_6_6.TabIndex = 834
        Me.chk_6_6.UseVisualStyleBackColor = True
        '
        'chk_6_5
        '
        Me.chk_6_5.AutoSize = True
        Me.chk_6_5.Location = New System.Drawing.Point(268, 264)
        Me.chk_6_5.Name = "chk_6_5"
        Me.chk_6_5.Size = New System.Drawing.Size(15, 14)
        Me.chk_6_5.TabIndex = 833
        Me.chk_6_5.UseVisualStyleBackColor = True
        '
        'chk_6_4
        '
        Me.chk_6_4.AutoSize = True
        Me.chk_6_4.Location = New System.Drawing.Point(236, 264)
        Me.chk_6_4.Name = "chk_6_4"
        Me.chk_6_4.Size = New System.Drawing.Size(15, 14)
        Me.chk_6_4.TabIndex = 832
        Me.chk_6_4.UseVisualStyleBackColor = True
        '
        'chk_6_3
        '
        Me.chk_6_3.AutoSize = True
        Me.chk_6_3.Location = New System.Drawing.Point(204, 264)
        Me.chk_6_3.Name = "chk_6_3"
        Me.chk_6_3.Size = New System.Drawing.Size(15, 14)
        Me.chk_6_3.TabIndex = 831
        Me.chk_6_3.UseVisualStyleBackColor = True
        '
        'chk_6_2
        '
        Me.chk_6_2.AutoSize = True
        Me.chk_6_2.Location = New System.Drawing.Point(175, 264)
        Me.chk_6_2.Name = "chk_6_2"
        Me.chk_6_2.Size = New System.Drawing.Size(15, 14)
        Me.chk_6_2.TabIndex = 830
        Me.chk_6_2.UseVisualStyleBackColor = True
        '
        'chk_6_1
        '
        Me.chk_6_1.AutoSize = True
        Me.chk_6_1.Location = New System.Drawing.Point(142, 264)
        Me.chk_6_1.Name = "chk_6_1"
        Me.chk_6_1.Size = New System.Drawing.Size(15, 14)
        Me.chk_6_1.TabIndex = 829
        Me.chk_6_1.UseVisualStyleBackColor = True
        '
        'chk_5_15
        '
        Me.chk_5_15.AutoSize = True
        Me.chk_5_15.Location = New System.Drawing.Point(599, 225)
        Me.chk_5_15.Name = "chk_5_15"
        Me.chk_5_15.Size = New System.Drawing.Size(15, 14)
        Me.chk_5_15.TabIndex = 828
        Me.chk_5_15.UseVisualStyleBackColor = True
        '
        'chk_5_14
        '
        Me.chk_5_14.AutoSize = True
        Me.chk_5_14.Location = New System.Drawing.Point(567, 225)
        Me.chk_5_14.Name = "chk_5_14"
        Me.chk_5_14.Size = New System.Drawing.Size(15, 14)
        Me.chk_5_14.TabIndex = 827
        Me.chk_5_14.UseVisualStyleBackColor = True
        '
        'chk_5_13
        '
        Me.chk_5_13.AutoSize = True
        Me.chk_5_13.Location = New System.Drawing.Point(535, 225)
        Me.chk_5_13.Name = "chk_5_13"
        Me.chk_5_13.Size = New System.Drawing.Size(15, 14)
        Me.chk_5_13.TabIndex = 826
        Me.chk_5_13.UseVisualStyleBackColor = True
        '
        'chk_5_12
        '
        Me.chk_5_12.AutoSize = True
        Me.chk_5_12.Location = New System.Drawing.Point(502, 225)
        Me.chk_5_12.Name = "chk_5_12"
        Me.chk_5_12.Size = New System.Drawing.Size(15, 14)
        Me.chk_5_12.TabIndex = 825
        Me.chk_5_12.UseVisualStyleBackColor = True
        '
        'chk_5_11
        '
        Me.chk_5_11.AutoSize = True
        Me.chk_5_11.Location = New System.Drawing.Point(469, 225)
        Me.chk_5_11.Name = "chk_5_11"
        Me.chk_5_11.Size = New System.Drawing.Size(15, 14)
        Me.chk_5_11.TabIndex = 824
        Me.chk_5_11.UseVisualStyleBackColor = True
        '
        'chk_5_10
        '
        Me.chk_5_10.AutoSize = True
        Me.chk_5_10.Location = New System.Drawing.Point(435, 225)
        Me.chk_5_10.Name = "chk_5_10"
        Me.chk_5_10.Size = New System.Drawing.Size(15, 14)
        Me.chk_5_10.TabIndex = 823
        Me.chk_5_10.UseVisualStyleBackColor = True
        '
        'chk_5_9
        '
        Me.chk_5_9.AutoSize = True
        Me.chk_5_9.Location = New System.Drawing.Point(400, 225)
        Me.chk_5_9.Name = "chk_5_9"
        Me.chk_5_9.Size = New System.Drawing.Size(15, 14)
        Me.chk_5_9.TabIndex = 822
        Me.chk_5_9.UseVisualStyleBackColor = True
        '
        'chk_5_8
        '
        Me.chk_5_8.AutoSize = True
        Me.chk_5_8.Location = New System.Drawing.Point(365, 225)
        Me.chk_5_8.Name = "chk_5_8"
        Me.chk_5_8.Size = New System.Drawing.Size(15, 14)
        Me.chk_5_8.TabIndex = 821
        Me.chk_5_8.UseVisualStyleBackColor = True
        '
        'chk_5_7
        '
        Me.chk_5_7.AutoSize = True
        Me.chk_5_7.Location = New System.Drawing.Point(333, 225)
        Me.chk_5_7.Name = "chk_5_7"
        Me.chk_5_7.Size = New System.Drawing.Size(15, 14)
        Me.chk_5_7.TabIndex = 820
        Me.chk_5_7.UseVisualStyleBackColor = True
        '
        'chk_5_6
        '
        Me.chk_5_6.AutoSize = True
        Me.chk_5_6.Location = New System.Drawing.Point(301, 225)
        Me.chk_5_6.Name = "chk_5_6"
        Me.chk_5_6.Size = New System.Drawing.Size(15, 14)
        Me.chk_5_6.TabIndex = 819
        Me.chk_5_6.UseVisualStyleBackColor = True
        '
        'chk_5_5
        '
        Me.chk_5_5.AutoSize = True
        Me.chk_5_5.Location = New System.Drawing.Point(268, 225)
        Me.chk_5_5.Name = "chk_5_5"
        Me.chk_5_5.Size = New System.Drawing.Size(15, 14)
        Me.chk_5_5.TabIndex = 818
        Me.chk_5_5.UseVisualStyleBackColor = True
        '
        'chk_5_4
        '
        Me.chk_5_4.AutoSize = True
        Me.chk_5_4.Location = New System.Drawing.Point(236, 225)
        Me.chk_5_4.Name = "chk_5_4"
        Me.chk_5_4.Size = New System.Drawing.Size(15, 14)
        Me.chk_5_4.TabIndex = 817
        Me.chk_5_4.UseVisualStyleBackColor = True
        '
        'chk_5_3
        '
        Me.chk_5_3.AutoSize = True
        Me.chk_5_3.Location = New System.Drawing.Point(204, 225)
        Me.chk_5_3.Name = "chk_5_3"
        Me.chk_5_3.Size = New System.Drawing.Size(15, 14)
        Me.chk_5_3.TabIndex = 816
        Me.chk_5_3.UseVisualStyleBackColor = True
        '
        'chk_5_2
        '
        Me.chk_5_2.AutoSize = True
        Me.chk_5_2.Location = New System.Drawing.Point(175, 225)
        Me.chk_5_2.Name = "chk_5_2"
        Me.chk_5_2.Size = New System.Drawing.Size(15, 14)
        Me.chk_5_2.TabIndex = 815
        Me.chk_5_2.UseVisualStyleBackColor = True
        '
        'chk_5_1
        '
        Me.chk_5_1.AutoSize = True
        Me.chk_5_1.Location = New System.Drawing.Point(142, 225)
        Me.chk_5_1.Name = "chk_5_1"
        Me.chk_5_1.Size = New System.Drawing.Size(15, 14)
        Me.chk_5_1.TabIndex = 814
        Me.chk_5_1.UseVisualStyleBackColor = True
        '
        'chk_4_15
        '
        Me.chk_4_15.AutoSize = True
        Me.chk_4_15.Location = New System.Drawing.Point(599, 188)
        Me.chk_4_15.Name = "chk_4_15"
        Me.chk_4_15.Size = New System.Drawing.Size(15, 14)
        Me.chk_4_15.TabIndex = 813
        Me.chk_4_15.UseVisualStyleBackColor = True
        '
        'chk_4_14
        '
        Me.chk_4_14.AutoSize = True
        Me.chk_4_14.Location = New System.Drawing.Point(567, 188)
        Me.chk_4_14.Name = "chk_4_14"
        Me.chk_4_14.Size = New System.Drawing.Size(15, 14)
        Me.chk_4_14.TabIndex = 812
        Me.chk_4_14.UseVisualStyleBackColor = True
        '
        'chk_4_13
        '
        Me.chk_4_13.AutoSize = True
        Me.chk_4_13.Location = New System.Drawing.Point(535, 188)
        Me.chk_4_13.Name = "chk_4_13"
        Me.chk_4_13.Size = New System.Drawing.Size(15, 14)
        Me.chk_4_13.TabIndex = 811
        Me.chk_4_13.UseVisualStyleBackColor = True
        '
        'chk_4_12
        '
        Me.chk_4_12.AutoSize = True
        Me.chk_4_12.Location = New System.Drawing.Point(502, 188)
        Me.chk_4_12.Name = "chk_4_12"
        Me.chk_4_12.Size = New System.Drawing.Size(15, 14)
        Me.chk_4_12.TabIndex = 810
        Me.chk_4_12.UseVisualStyleBackColor = True
        '
        'chk_4_11
        '
        Me.chk_4_11.AutoSize = True
        Me.chk_4_11.Location = New System.Drawing.Point(469, 188)
        Me.chk_4_11.Name = "chk_4_11"
        Me.chk_4_11.Size = New System.Drawing.Size(15, 14)
        Me.chk_4_11.TabIndex = 809
        Me.chk_4_11.UseVisualStyleBackColor = True
        '
        'chk_4_10
        '
        Me.chk_4_10.AutoSize = True
        Me.chk_4_10.Location = New System.Drawing.Point(435, 188)
        Me.chk_4_10.Name = "chk_4_10"
        Me.chk_4_10.Size = New System.Drawing.Size(15, 14)
        Me.chk_4_10.TabIndex = 808
        Me.chk_4_10.UseVisualStyleBackColor = True
        '
        'chk_4_9
        '
        Me.chk_4_9.AutoSize = True
        Me.chk_4_9.Location = New System.Drawing.Point(400, 188)
        Me.chk_4_9.Name = "chk_4_9"
        Me.chk_4_9.Size = New System.Drawing.Size(15, 14)
        Me.chk_4_9.TabIndex = 807
        Me.chk_4_9.UseVisualStyleBackColor = True
        '
        'chk_4_8
        '
        Me.chk_4_8.AutoSize = True
        Me.chk_4_8.Location = New System.Drawing.Point(365, 188)
        Me.chk_4_8.Name = "chk_4_8"
        Me.chk_4_8.Size = New System.Drawing.Size(15, 14)
        Me.chk_4_8.TabIndex = 806
        Me.chk_4_8.UseVisualStyleBackColor = True
        '
        'chk_4_7
        '
        Me.chk_4_7.AutoSize = True
        Me.chk_4_7.Location = New System.Drawing.Point(333, 188)
        Me.chk_4_7.Name = "chk_4_7"
        Me.chk_4_7.Size = New System.Drawing.Size(15, 14)
        Me.chk_4_7.TabIndex = 805
        Me.chk_4_7.UseVisualStyleBackColor = True
        '
        'chk_4_6
        '
        Me.chk_4_6.AutoSize = True
        Me.chk_4_6.Location = New System.Drawing.Point(301, 188)
        Me.chk_4_6.Name = "chk_4_6"
        Me.chk_4_6.Size = New System.Drawing.Size(15, 14)
        Me.chk_4_6.TabIndex = 804
        Me.chk_4_6.UseVisualStyleBackColor = True
        '
        'chk_4_5
        '
        Me.chk_4_5.AutoSize = True
        Me.chk_4_5.Location = New System.Drawing.Point(268, 188)
        Me.chk_4_5.Name = "chk_4_5"
        Me.chk_4_5.Size = New System.Drawing.Size(15, 14)
        Me.chk_4_5.TabIndex = 803
        Me.chk_4_5.UseVisualStyleBackColor = True
        '
        'chk_4_4
        '
        Me.chk_4_4.AutoSize = True
        Me.chk_4_4.Location = New System.Drawing.Point(236, 188)
        Me.chk_4_4.Name = "chk_4_4"
        Me.chk_4_4.Size = New System.Drawing.Size(15, 14)
        Me.chk_4_4.TabIndex = 802
        Me.chk_4_4.UseVisualStyleBackColor = True
        '
        'chk_4_3
        '
        Me.chk_4_3.AutoSize = True
        Me.chk_4_3.Location = New System.Drawing.Point(204, 188)
        Me.chk_4_3.Name = "chk_4_3"
        Me.chk_4_3.Size = New System.Drawing.Size(15, 14)
        Me.chk_4_3.TabIndex = 801
        Me.chk_4_3.UseVisualStyleBackColor = True
        '
        'chk_4_2
        '
        Me.chk_4_2.AutoSize = True
        Me.chk_4_2.Location = New System.Drawing.Point(175, 188)
        Me.chk_4_2.Name = "chk_4_2"
        Me.chk_4_2.Size = New System.Drawing.Size(15, 14)
        Me.chk_4_2.TabIndex = 800
        Me.chk_4_2.UseVisualStyleBackColor = True
        '
        'chk_4_1
        '
        Me.chk_4_1.AutoSize = True
        Me.chk_4_1.Location = New System.Drawing.Point(142, 188)
        Me.chk_4_1.Name = "chk_4_1"
        Me.chk_4_1.Size = New System.Drawing.Size(15, 14)
        Me.chk_4_1.TabIndex = 799
        Me.chk_4_1.UseVisualStyleBackColor = True
        '
        'chk_3_15
        '
        Me.chk_3_15.AutoSize = True
        Me.chk_3_15.Location = New System.Drawing.Point(599, 150)
        Me.chk_3_15.Name = "chk_3_15"
        Me.chk_3_15.Size = New System.Drawing.Size(15, 14)
        Me.chk_3_15.TabIndex = 798
        Me.chk_3_15.UseVisualStyleBackColor = True
        '
        'chk_3_14
        '
        Me.chk_3_14.AutoSize = True
        Me.chk_3_14.Location = New System.Drawing.Point(567, 150)
        Me.chk_3_14.Name = "chk_3_14"
        Me.chk_3_14.Size = New System.Drawing.Size(15, 14)
        Me.chk_3_14.TabIndex = 797
        Me.chk_3_14.UseVisualStyleBackColor = True
        '
        'chk_3_13
        '
        Me.chk_3_13.AutoSize = True
        Me.chk_3_13.Location = New System.Drawing.Point(535, 150)
        Me.chk_3_13.Name = "chk_3_13"
        Me.chk_3_13.Size = New System.Drawing.Size(15, 14)
        Me.chk_3_13.TabIndex = 796
        Me.chk_3_13.UseVisualStyleBackColor = True
        '
        'chk_3_12
        '
        Me.chk_3_12.AutoSize = True
        Me.chk_3_12.Location = New System.Drawing.Point(502, 150)
        Me.chk_3_12.Name = "chk_3_12"
        Me.chk_3_12.Size = New System.Drawing.Size(15, 14)
        Me.chk_3_12.TabIndex = 795
        Me.chk_3_12.UseVisualStyleBackColor = True
        '
        'chk_3_11
        '
        Me.chk_3_11.AutoSize = True
        Me.chk_3_11.Location = New System.Drawing.Point(469, 150)
        Me.chk_3_11.Name = "chk_3_11"
        Me.chk_3_11.Size = New System.Drawing.Size(15, 14)
        Me.chk_3_11.TabIndex = 794
        Me.chk_3_11.UseVisualStyleBackColor = True
        '
        'chk_3_10
        '
        Me.chk_3_10.AutoSize = True
        Me.chk_3_10.Location = New System.Drawing.Point(435, 150)
        Me.chk_3_10.Name = "chk_3_10"
        Me.chk_3_10.Size = New System.Drawing.Size(15, 14)
        Me.chk_3_10.TabIndex = 793
        Me.chk_3_10.UseVisualStyleBackColor = True
        '
        'chk_3_9
        '
        Me.chk_3_9.AutoSize = True
        Me.chk_3_9.Location = New System.Drawing.Point(400, 150)
        Me.chk_3_9.Name = "chk_3_9"
        Me.chk_3_9.Size = New System.Drawing.Size(15, 14)
        Me.chk_3_9.TabIndex = 792
        Me.chk_3_9.UseVisualStyleBackColor = True
        '
        'chk_3_8
        '
        Me.chk_3_8.AutoSize = True
        Me.chk_3_8.Location = New System.Drawing.Point(365, 150)
        Me.chk_3_8.Name = "chk_3_8"
        Me.chk_3_8.Size = New System.Drawing.Size(15, 14)
        Me.chk_3_8.TabIndex = 791
        Me.chk_3_8.UseVisualStyleBackColor = True
        '
        'chk_3_7
        '
        Me.chk_3_7.AutoSize = True
        Me.chk_3_7.Location = New System.Drawing.Point(333, 150)
        Me.chk_3_7.Name = "chk_3_7"
        Me.chk_3_7.Size = New System.Drawing.Size(15, 14)
        Me.chk_3_7.TabIndex = 790
        Me.chk_3_7.UseVisualStyleBackColor = True
        '
        'chk_3_6
        '
        Me.chk_3_6.AutoSize = True
        Me.chk_3_6.Location = New System.Drawing.Point(301, 150)
        Me.chk_3_6.Name = "chk_3_6"
        Me.chk_3_6.Size = New System.Drawing.Size(15, 14)
        Me.chk_3_6.TabIndex = 789
        Me.chk_3_6.UseVisualStyleBackColor = True
        '
        'chk_3_5
        '
        Me.chk_3_5.AutoSize = True
        Me.chk_3_5.Location = New System.Drawing.Point(268, 150)
        Me.chk_3_5.Name = "chk_3_5"
        Me.chk_3_5.Size = New System.Drawing.Size(15, 14)
        Me.chk_3_5.TabIndex = 788
        Me.chk_3_5.UseVisualStyleBackColor = True
        '
        'chk_3_4
        '
        Me.chk_3_4.AutoSize = True
        Me.chk_3_4.Location = New System.Drawing.Point(236, 150)
        Me.chk_3_4.Name = "chk_3_4"
        Me.chk_3_4.Size = New System.Drawing.Size(15, 14)
        Me.chk_3_4.TabIndex = 787
        Me.chk_3_4.UseVisualStyleBackColor = True
        '
        'chk_3_3
        '
        Me.chk_3_3.AutoSize = True
        Me.chk_3_3.Location = New System.Drawing.Point(204, 150)
        Me.chk_3_3.Name = "chk_3_3"
        Me.chk_3_3.Size = New System.Drawing.Size(15, 14)
        Me.chk_3_3.TabIndex = 786
        Me.chk_3_3.UseVisualStyleBackColor = True
        '
        'chk_3_2
        '
        Me.chk_3_2.AutoSize = True
        Me.chk_3_2.Location = New System.Drawing.Point(175, 150)
        Me.chk_3_2.Name = "chk_3_2"
        Me.chk_3_2.Size = New System.Drawing.Size(15, 14)
        Me.chk_3_2.TabIndex = 785
        Me.chk_3_2.UseVisualStyleBackColor = True
        '
        'chk_3_1
        '
        Me.chk_3_1.AutoSize = True
        Me.chk_3_1.Location = New System.Drawing.Point(142, 150)
        Me.chk_3_1.Name = "chk_3_1"
        Me.chk_3_1.Size = New System.Drawing.Size(15, 14)
        Me.chk_3_1.TabIndex = 784
        Me.chk_3_1.UseVisualStyleBackColor = True
        '
        'chk_2_15
        '
        Me.chk_2_15.AutoSize = True
        Me.chk_2_15.Location = New System.Drawing.Point(599, 112)
        Me.chk_2_15.Name = "chk_2_15"
        Me.chk_2_15.Size = New System.Drawing.Size(15, 14)
        Me.chk_2_15.TabIndex = 783
        Me.chk_2_15.UseVisualStyleBackColor = True
        '
        'chk_2_14
        '
        Me.chk_2_14.AutoSize = True
        Me.chk_2_14.Location = New System.Drawing.Point(567, 112)
        Me.chk_2_14.Name = "chk_2_14"
        Me.chk_2_14.Size = New System.Drawing.Size(15, 14)
        Me.chk_2_14.TabIndex = 782
        Me.chk_2_14.UseVisualStyleBackColor = True
        '
        'chk_2_13
        '
        Me.chk_2_13.AutoSize = True
        Me.chk_2_13.Location = New System.Drawing.Point(535, 112)
        Me.chk_2_13.Name = "chk_2_13"
        Me.chk_2_13.Size = New System.Drawing.Size(15, 14)
        Me.chk_2_13.TabIndex = 781
        Me.chk_2_13.UseVisualStyleBackColor = True
        '
        'chk_2_12
        '
        Me.chk_2_12.AutoSize = True
        Me.chk_2_12.Location = New System.Drawing.Point(502, 112)
        Me.chk_2_12.Name = "chk_2_12"
        Me.chk_2_12.Size = New System.Drawing.Size(15, 14)
        Me.chk_2_12.TabIndex = 780
        Me.chk_2_12.UseVisualStyleBackColor = True
        '
        'chk_2_11
        '
        Me.chk_2_11.AutoSize = True
        Me.chk_2_11.Location = New System.Drawing.Point(469, 112)
        Me.chk_2_11.Name = "chk_2_11"
        Me.chk_2_11.Size = New System.Drawing.Size(15, 14)
        Me.chk_2_11.TabIndex = 779
        Me.chk_2_11.UseVisualStyleBackColor = True
        '
        'chk_2_10
        '
        Me.chk_2_10.AutoSize = True
        Me.chk_2_10.Location = New System.Drawing.Point(435, 112)
        Me.chk_2_10.Name = "chk_2_10"
        Me.chk_2_10.Size = New System.Drawing.Size(15, 14)
        Me.chk_2_10.TabIndex = 778
        Me.chk_2_10.UseVisualStyleBackColor = True
        '
        'chk_2_9
        '
        Me.chk_2_9.AutoSize = True
        Me.chk_2_9.Location = New System.Drawing.Point(400, 112)
        Me.chk_2_9.Name = "chk_2_9"
        Me.chk_2_9.Size = New System.Drawing.Size(15, 14)
        Me.chk_2_9.TabIndex = 777
        Me.chk_2_9.UseVisualStyleBackColor = True
        '
        'chk_2_8
        '
        Me.chk_2_8.AutoSize = True
        Me.chk_2_8.Location = New System.Drawing.Point(365, 112)
        Me.chk_2_8.Name = "chk_2_8"
        Me.chk_2_8.Size = New System.Drawing.Size(15, 14)
        Me.chk_2_8.TabIndex = 776
        Me.chk_2_8.UseVisualStyleBackColor = True
        '
        'chk_2_7
        '
        Me.chk_2_7.AutoSize = True
        Me.chk_2_7.Location = New System.Drawing.Point(333, 112)
        Me.chk_2_7.Name = "chk_2_7"
        Me.chk_2_7.Size = New System.Drawing.Size(15, 14)
        Me.chk_2_7.TabIndex = 775
        Me.chk_2_7.UseVisualStyleBackColor = True
        '
        'chk_2_6
        '
        Me.chk_2_6.AutoSize = True
        Me.chk_2_6.Location = New System.Drawing.Point(301, 112)
        Me.chk_2_6.Name = "chk_2_6"
        Me.chk_2_6.Size = New System.Drawing.Size(15, 14)
        Me.chk_2_6.TabIndex = 774
        Me.chk_2_6.UseVisualStyleBackColor = True
        '
        'chk_2_5
        '
        Me.chk_2_5.AutoSize = True
        Me.chk_2_5.Location = New System.Drawing.Point(268, 112)
        Me.chk_2_5.Name = "chk_2_5"
        Me.chk_2_5.Size = New System.Drawing.Size(15, 14)
        Me.chk_2_5.TabIndex = 773
        Me.chk_2_5.UseVisualStyleBackColor = True
        '
        'chk_2_4
        '
        Me.chk_2_4.AutoSize = True
        Me.chk_2_4.Location = New System.Drawing.Point(236, 112)
        Me.chk_2_4.Name = "chk_2_4"
        Me.chk_2_4.Size = New System.Drawing.Size(15, 14)
        Me.chk_2_4.TabIndex = 772
        Me.chk_2_4.UseVisualStyleBackColor = True
        '
        'chk_2_3
        '
        Me.chk_2_3.AutoSize = True
        Me.chk_2_3.Location = New System.Drawing.Point(204, 112)
        Me.chk_2_3.Name = "chk_2_3"
        Me.chk_2_3.Size = New System.Drawing.Size(15, 14)
        Me.chk_2_3.TabIndex = 771
        Me.chk_2_3.UseVisualStyleBackColor = True
        '
        'chk_2_2
        '
        Me.chk_2_2.AutoSize = True
        Me.chk_2_2.Location = New System.Drawing.Point(175, 112)
        Me.chk_2_2.Name = "chk_2_2"
        Me.chk_2_2.Size = New System.Drawing.Size(15, 14)
        Me.chk_2_2.TabIndex = 770
        Me.chk_2_2.UseVisualStyleBackColor = True
        '
        'chk_2_1
        '
        Me.chk_2_1.AutoSize = True
        Me.chk_2_1.Location = New System.Drawing.Point(142, 112)
        Me.chk_2_1.Name = "chk_2_1"
        Me.chk_2_1.Size = New System.Drawing.Size(15, 14)
        Me.chk_2_1.TabIndex = 769
        Me.chk_2_1.UseVisualStyleBackColor = True
        '
        'chk_1_15
        '
        Me.chk_1_15.AutoSize = True
        Me.chk_1_15.Location = New System.Drawing.Point(599, 72)
        Me.chk_1_15.Name = "chk_1_15"
        Me.chk_1_15.Size = New System.Drawing.Size(15, 14)
        Me.chk_1_15.TabIndex = 753
        Me.chk_1_15.UseVisualStyleBackColor = True
        '
        'chk_1_14
        '
        Me.chk_1_14.AutoSize = True
        Me.chk_1_14.Location = New System.Drawing.Point(567, 72)
        Me.chk_1_14.Name = "chk_1_14"
        Me.chk_1_14.Size = New System.Drawing.Size(15, 14)
        Me.chk_1_14.TabIndex = 752
        Me.chk_1_14.UseVisualStyleBackColor = True
        '
        'chk_1_13
        '
        Me.chk_1_13.AutoSize = True
        Me.chk_1_13.Location = New System.Drawing.Point(535, 72)
        Me.chk_1_13.Name = "chk_1_13"
        Me.chk_1_13.Size = New System.Drawing.Size(15, 14)
        Me.chk_1_13.TabIndex = 751
        Me.chk_1_13.UseVisualStyleBackColor = True
        '
        'chk_1_12
        '
        Me.chk_1_12.AutoSize = True
        Me.chk_1_12.Location = New System.Drawing.Point(502, 72)
        Me.chk_1_12.Name = "chk_1_12"
        Me.chk_1_12.Size = New System.Drawing.Size(15, 14)
        Me.chk_1_12.TabIndex = 750
        Me.chk_1_12.UseVisualStyleBackColor = True
        '
        'chk_1_11
        '
        Me.chk_1_11.AutoSize = True
        Me.chk_1_11.Location = New System.Drawing.Point(469, 72)
        Me.chk_1_11.Name = "chk_1_11"
        Me.chk_1_11.Size = New System.Drawing.Size(15, 14)
        Me.chk_1_11.TabIndex = 749
        Me.chk_1_11.UseVisualStyleBackColor = True
        '
        'chk_1_10
        '
        Me.chk_1_10.AutoSize = True
        Me.chk_1_10.Location = New System.Drawing.Point(435, 72)
        Me.chk_1_10.Name = "chk_1_10"
        Me.chk_1_10.Size = New System.Drawing.Size(15, 14)
        Me.chk_1_10.TabIndex = 748
        Me.chk_1_10.UseVisualStyleBackColor = True
        '
        'chk_1_9
        '
        Me.chk_1_9.AutoSize = True
        Me.chk_1_9.Location = New System.Drawing.Point(400, 72)
        Me.chk_1_9.Name = "chk_1_9"
        Me.chk_1_9.Size = New System.Drawing.Size(15, 14)
        Me.chk_1_9.TabIndex = 747
        Me.chk_1_9.UseVisualStyleBackColor = True
        '
        'chk_1_8
        '
        Me.chk_1_8.AutoSize = True
        Me.chk_1_8.Location = New System.Drawing.Point(365, 72)
        Me.chk_1_8.Name = "chk_1_8"
        Me.chk_1_8.Size = New System.Drawing.Size(15, 14)
        Me.chk_1_8.TabIndex = 746
        Me.chk_1_8.UseVisualStyleBackColor = True
        '
        'chk_1_7
        '
        Me.chk_1_7.AutoSize = True
        Me.chk_1_7.Location = New System.Drawing.Point(333, 72)
        Me.chk_1_7.Name = "chk_1_7"
        Me.chk_1_7.Size = New System.Drawing.Size(15, 14)
        Me.chk_1_7.TabIndex = 745
        Me.chk_1_7.UseVisualStyleBackColor = True
        '
        'chk_1_6
        '
        Me.chk_1_6.AutoSize = True
        Me.chk_1_6.Location = New System.Drawing.Point(301, 72)
        Me.chk_1_6.Name = "chk_1_6"
        Me.chk_1_6.Size = New System.Drawing.Size(15, 14)
        Me.chk_1_6.TabIndex = 744
        Me.chk_1_6.UseVisualStyleBackColor = True
        '
        'chk_1_5
        '
        Me.chk_1_5.AutoSize = True
        Me.chk_1_5.Location = New System.Drawing.Point(268, 72)
        Me.chk_1_5.Name = "chk_1_5"
        Me.chk_1_5.Size = New System.Drawing.Size(15, 14)
        Me.chk_1_5.TabIndex = 743
        Me.chk_1_5.UseVisualStyleBackColor = True
        '
        'chk_1_4
        '
        Me.chk_1_4.AutoSize = True
        Me.chk_1_4.Location = New System.Drawing.Point(236, 72)
        Me.chk_1_4.Name = "chk_1_4"
        Me.chk_1_4.Size = New System.Drawing.Size(15, 14)
        Me.chk_1_4.TabIndex = 742
        Me.chk_1_4.UseVisualStyleBackColor = True
        '
        'chk_1_3
        '
        Me.chk_1_3.AutoSize = True
        Me.chk_1_3.Location = New System.Drawing.Point(204, 72)
        Me.chk_1_3.Name = "chk_1_3"
        Me.chk_1_3.Size = New System.Drawing.Size(15, 14)
        Me.chk_1_3.TabIndex = 741
        Me.chk_1_3.UseVisualStyleBackColor = True
        '
        'chk_1_2
        '
        Me.chk_1_2.AutoSize = True
        Me.chk_1_2.Location = New System.Drawing.Point(175, 72)
        Me.chk_1_2.Name = "chk_1_2"
        Me.chk_1_2.Size = New System.Drawing.Size(15, 14)
        Me.chk_1_2.TabIndex = 740
        Me.chk_1_2.UseVisualStyleBackColor = True
        '
        'chk_1_1
        '
        Me.chk_1_1.AutoSize = True
        Me.chk_1_1.Location = New System.Drawing.Point(142, 72)
        Me.chk_1_1.Name = "chk_1_1"
        Me.chk_1_1.Size = New System.Drawing.Size(15, 14)
        Me.chk_1_1.TabIndex = 739
        Me.chk_1_1.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label64.Location = New System.Drawing.Point(587, 34)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(34, 17)
        Me.Label64.TabIndex = 738
        Me.Label64.Text = "7pm"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Gray
        Me.Label63.Location = New System.Drawing.Point(562, 40)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(25, 17)
        Me.Label63.TabIndex = 737
        Me.Label63.Text = ".30"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(527, 34)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(34, 17)
        Me.Label61.TabIndex = 736
        Me.Label61.Text = "6pm"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Gray
        Me.Label62.Location = New System.Drawing.Point(497, 40)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(25, 17)
        Me.Label62.TabIndex = 735
        Me.Label62.Text = ".30"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(462, 34)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(34, 17)
        Me.Label60.TabIndex = 734
        Me.Label60.Text = "5pm"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Gray
        Me.Label59.Location = New System.Drawing.Point(430, 40)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(25, 17)
        Me.Label59.TabIndex = 733
        Me.Label59.Text = ".30"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label58.Location = New System.Drawing.Point(393, 34)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(34, 17)
        Me.Label58.TabIndex = 732
        Me.Label58.Text = "4pm"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Gray
        Me.Label57.Location = New System.Drawing.Point(361, 40)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(25, 17)
        Me.Label57.TabIndex = 731
        Me.Label57.Text = ".30"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(325, 34)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(34, 17)
        Me.Label56.TabIndex = 730
        Me.Label56.Text = "3pm"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Gray
        Me.Label55.Location = New System.Drawing.Point(297, 40)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(25, 17)
        Me.Label55.TabIndex = 729
        Me.Label55.Text = ".30"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label54.Location = New System.Drawing.Point(261, 34)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(34, 17)
        Me.Label54.TabIndex = 728
        Me.Label54.Text = "2pm"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Gray
        Me.Label53.Location = New System.Drawing.Point(231, 40)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(25, 17)
        Me.Label53.TabIndex = 727
        Me.Label53.Text = ".30"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(196, 34)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(34, 17)
        Me.Label52.TabIndex = 726
        Me.Label52.Text = "1pm"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Gray
        Me.Label51.Location = New System.Drawing.Point(171, 40)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(25, 17)
        Me.Label51.TabIndex = 725
        Me.Label51.Text = ".30"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(131, 34)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(41, 17)
        Me.Label22.TabIndex = 724
        Me.Label22.Text = "12pm"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Silver
        Me.Label21.Location = New System.Drawing.Point(93, 300)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 17)
        Me.Label21.TabIndex = 723
        Me.Label21.Text = "Sun:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Silver
        Me.Label19.Location = New System.Drawing.Point(93, 262)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(29, 17)
        Me.Label19.TabIndex = 722
        Me.Label19.Text = "Sat:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(93, 224)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(25, 17)
        Me.Label17.TabIndex = 721
        Me.Label17.Text = "Fri:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(93, 186)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 17)
        Me.Label15.TabIndex = 720
        Me.Label15.Text = "Thu:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(93, 148)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 17)
        Me.Label13.TabIndex = 719
        Me.Label13.Text = "Wed:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(93, 110)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 17)
        Me.Label10.TabIndex = 718
        Me.Label10.Text = "Tue:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(93, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 17)
        Me.Label8.TabIndex = 717
        Me.Label8.Text = "Mon:"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.t_parity)
        Me.TabPage4.Controls.Add(Me.t_writeTimeout)
        Me.TabPage4.Controls.Add(Me.Label34)
        Me.TabPage4.Controls.Add(Me.t_readTimeout)
        Me.TabPage4.Controls.Add(Me.Label35)
        Me.TabPage4.Controls.Add(Me.Label36)
        Me.TabPage4.Controls.Add(Me.t_stopBits)
        Me.TabPage4.Controls.Add(Me.Label32)
        Me.TabPage4.Controls.Add(Me.t_dataBits)
        Me.TabPage4.Controls.Add(Me.Label33)
        Me.TabPage4.Controls.Add(Me.t_baudRate)
        Me.TabPage4.Controls.Add(Me.Label31)
        Me.TabPage4.Controls.Add(Me.t_portName)
        Me.TabPage4.Controls.Add(Me.Label30)
        Me.TabPage4.Controls.Add(Me.cboScale)
        Me.TabPage4.Controls.Add(Me.Label29)
        Me.TabPage4.Location = New System.Drawing.Point(4, 26)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(720, 368)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Scale Settings"
        '
        't_parity
        '
        Me.t_parity.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_parity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.t_parity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.t_parity.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_parity.ForeColor = System.Drawing.Color.White
        Me.t_parity.FormattingEnabled = True
        Me.t_parity.Items.AddRange(New Object() {"Odd", "Even", "None"})
        Me.t_parity.Location = New System.Drawing.Point(481, 148)
        Me.t_parity.Name = "t_parity"
        Me.t_parity.Size = New System.Drawing.Size(81, 25)
        Me.t_parity.TabIndex = 774
        '
        't_writeTimeout
        '
        Me.t_writeTimeout.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_writeTimeout.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_writeTimeout.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_writeTimeout.ForeColor = System.Drawing.Color.White
        Me.t_writeTimeout.Location = New System.Drawing.Point(482, 211)
        Me.t_writeTimeout.Name = "t_writeTimeout"
        Me.t_writeTimeout.Size = New System.Drawing.Size(46, 25)
        Me.t_writeTimeout.TabIndex = 772
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(375, 219)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(93, 17)
        Me.Label34.TabIndex = 773
        Me.Label34.Text = "Write Timeout:"
        '
        't_readTimeout
        '
        Me.t_readTimeout.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_readTimeout.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_readTimeout.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_readTimeout.ForeColor = System.Drawing.Color.White
        Me.t_readTimeout.Location = New System.Drawing.Point(482, 180)
        Me.t_readTimeout.Name = "t_readTimeout"
        Me.t_readTimeout.Size = New System.Drawing.Size(46, 25)
        Me.t_readTimeout.TabIndex = 770
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(375, 188)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(92, 17)
        Me.Label35.TabIndex = 771
        Me.Label35.Text = "Read Timeout:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(424, 157)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(43, 17)
        Me.Label36.TabIndex = 769
        Me.Label36.Text = "Parity:"
        '
        't_stopBits
        '
        Me.t_stopBits.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_stopBits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_stopBits.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_stopBits.ForeColor = System.Drawing.Color.White
        Me.t_stopBits.Location = New System.Drawing.Point(258, 211)
        Me.t_stopBits.Name = "t_stopBits"
        Me.t_stopBits.Size = New System.Drawing.Size(58, 25)
        Me.t_stopBits.TabIndex = 766
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(181, 219)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(62, 17)
        Me.Label32.TabIndex = 767
        Me.Label32.Text = "Stop Bits:"
        '
        't_dataBits
        '
        Me.t_dataBits.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_dataBits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_dataBits.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_dataBits.ForeColor = System.Drawing.Color.White
        Me.t_dataBits.Location = New System.Drawing.Point(258, 180)
        Me.t_dataBits.Name = "t_dataBits"
        Me.t_dataBits.Size = New System.Drawing.Size(58, 25)
        Me.t_dataBits.TabIndex = 764
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(181, 188)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(62, 17)
        Me.Label33.TabIndex = 765
        Me.Label33.Text = "Data Bits:"
        '
        't_baudRate
        '
        Me.t_baudRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_baudRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_baudRate.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_baudRate.ForeColor = System.Drawing.Color.White
        Me.t_baudRate.Location = New System.Drawing.Point(258, 149)
        Me.t_baudRate.Name = "t_baudRate"
        Me.t_baudRate.Size = New System.Drawing.Size(58, 25)
        Me.t_baudRate.TabIndex = 762
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(173, 157)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(70, 17)
        Me.Label31.TabIndex = 763
        Me.Label31.Text = "Baud Rate:"
        '
        't_portName
        '
        Me.t_portName.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_portName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_portName.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_portName.ForeColor = System.Drawing.Color.White
        Me.t_portName.Location = New System.Drawing.Point(258, 118)
        Me.t_portName.Name = "t_portName"
        Me.t_portName.Size = New System.Drawing.Size(81, 25)
        Me.t_portName.TabIndex = 760
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(169, 126)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(74, 17)
        Me.Label30.TabIndex = 761
        Me.Label30.Text = "Port Name:"
        '
        'cboScale
        '
        Me.cboScale.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.cboScale.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboScale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboScale.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboScale.ForeColor = System.Drawing.Color.White
        Me.cboScale.FormattingEnabled = True
        Me.cboScale.Items.AddRange(New Object() {"Yes", "No"})
        Me.cboScale.Location = New System.Drawing.Point(258, 87)
        Me.cboScale.Name = "cboScale"
        Me.cboScale.Size = New System.Drawing.Size(81, 25)
        Me.cboScale.TabIndex = 751
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(131, 95)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(112, 17)
        Me.Label29.TabIndex = 750
        Me.Label29.Text = "Is Scale Attached?"
        '
        'frmOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(861, 508)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Options"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnl_3.ResumeLayout(False)
        Me.pnl_3.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
