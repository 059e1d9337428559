<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReports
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReports))
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnOrganizeUsuals = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btn_report_transactions = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.bt_export_r = New System.Windows.Forms.Button()
        Me.btn_report_daybyday = New System.Windows.Forms.Button()
        Me.bt_export_excel = New System.Windows.Forms.Button()
        Me.btn_report_loyalty = New System.Windows.Forms.Button()
        Me.bt_export_pdf = New System.Windows.Forms.Button()
        Me.btn_report_wages = New System.Windows.Forms.Button()
        Me.cboMin2 = New System.Windows.Forms.ComboBox()
        Me.btn_report_payment_type = New System.Windows.Forms.Button()
        Me.btn_report_deleted = New System.Windows.Forms.Button()
        Me.btn_report_customers = New System.Windows.Forms.Button()
        Me.btn_report_vouchers = New System.Windows.Forms.Button()
        Me.cboHr2 = New System.Windows.Forms.ComboBox()
        Me.btn_report_category = New System.Windows.Forms.Button()
        Me.btn_report_owner = New System.Windows.Forms.Button()
        Me.btn_report_payment = New System.Windows.Forms.Button()
        Me.btn_report_hour = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn_report_driver = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btn_report_discount_r = New System.Windows.Forms.Button()
        Me.btn_report_staff = New System.Windows.Forms.Button()
        Me.btn_report_category_r = New System.Windows.Forms.Button()
        Me.btn_report_product_r = New System.Windows.Forms.Button()
        Me.btn_report_product = New System.Windows.Forms.Button()
        Me.cboMin1 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dateUntil = New System.Windows.Forms.DateTimePicker()
        Me.cboHr1 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dateFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dgSales = New System.Windows.Forms.DataGridView()
        CType(Me.dgSales, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.White
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnClose.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnClose.FlatAppearance.BorderSize = 2
        Me.btnClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.btnClose.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Location = New System.Drawing.Point(12, 26)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(108, 93)
        Me.btnClose.TabIndex = 841
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(377, 447)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(141, 80)
        Me.Button1.TabIndex = 772
        Me.Button1.Text = "Export All Customers' Owings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Microsoft Excel)"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnOrganizeUsuals
        '
        Me.btnOrganizeUsuals.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnOrganizeUsuals.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnOrganizeUsuals.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnOrganizeUsuals.FlatAppearance.BorderSize = 0
        Me.btnOrganizeUsuals.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOrganizeUsuals.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOrganizeUsuals.ForeColor = System.Drawing.Color.White
        Me.btnOrganizeUsuals.Location = New System.Drawing.Point(176, 447)
        Me.btnOrganizeUsuals.Name = "btnOrganizeUsuals"
        Me.btnOrganizeUsuals.Size = New System.Drawing.Size(196, 80)
        Me.btnOrganizeUsuals.TabIndex = 771
        Me.btnOrganizeUsuals.Text = "Export All Customers' Owings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Receipt Printer)"
        Me.btnOrganizeUsuals.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(179, 422)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(153, 17)
        Me.Label10.TabIndex = 758
        Me.Label10.Text = "Or -- Customers Reports"
        '
        'btn_report_transactions
        '
        Me.btn_report_transactions.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_report_transactions.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_report_transactions.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_transactions.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_transactions.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_transactions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_report_transactions.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_transactions.ForeColor = System.Drawing.Color.Transparent
        Me.btn_report_transactions.Location = New System.Drawing.Point(175, 282)
        Me.btn_report_transactions.Name = "btn_report_transactions"
        Me.btn_report_transactions.Size = New System.Drawing.Size(145, 35)
        Me.btn_report_transactions.TabIndex = 756
        Me.btn_report_transactions.Text = "All Transactions"
        Me.btn_report_transactions.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(590, 149)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(143, 17)
        Me.Label9.TabIndex = 754
        Me.Label9.Text = "Receipt Printer Reports"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Gray
        Me.Label8.Location = New System.Drawing.Point(172, 133)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(127, 17)
        Me.Label8.TabIndex = 753
        Me.Label8.Text = "Excel && PDF Reports"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(545, 160)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(5, 380)
        Me.Panel2.TabIndex = 751
        '
        'bt_export_r
        '
        Me.bt_export_r.BackColor = System.Drawing.Color.Transparent
        Me.bt_export_r.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_export_r.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.bt_export_r.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.bt_export_r.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.bt_export_r.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_export_r.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_export_r.ForeColor = System.Drawing.Color.Transparent
        Me.bt_export_r.Location = New System.Drawing.Point(595, 465)
        Me.bt_export_r.Name = "bt_export_r"
        Me.bt_export_r.Size = New System.Drawing.Size(290, 44)
        Me.bt_export_r.TabIndex = 745
        Me.bt_export_r.Text = "Print to Receipt Printer"
        Me.bt_export_r.UseVisualStyleBackColor = False
        '
        'btn_report_daybyday
        '
        Me.btn_report_daybyday.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_report_daybyday.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_report_daybyday.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_daybyday.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_daybyday.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_daybyday.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_report_daybyday.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_daybyday.ForeColor = System.Drawing.Color.White
        Me.btn_report_daybyday.Location = New System.Drawing.Point(594, 408)
        Me.btn_report_daybyday.Name = "btn_report_daybyday"
        Me.btn_report_daybyday.Size = New System.Drawing.Size(142, 40)
        Me.btn_report_daybyday.TabIndex = 748
        Me.btn_report_daybyday.Text = "Day by Day"
        Me.btn_report_daybyday.UseVisualStyleBackColor = False
        '
        'bt_export_excel
        '
        Me.bt_export_excel.BackColor = System.Drawing.Color.Transparent
        Me.bt_export_excel.BackgroundImage = My.Resources.Resources.export_excel
        Me.bt_export_excel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_export_excel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.bt_export_excel.FlatAppearance.BorderSize = 2
        Me.bt_export_excel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.bt_export_excel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.bt_export_excel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_export_excel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_export_excel.ForeColor = System.Drawing.Color.Transparent
        Me.bt_export_excel.Location = New System.Drawing.Point(342, 323)
        Me.bt_export_excel.Name = "bt_export_excel"
        Me.bt_export_excel.Size = New System.Drawing.Size(160, 44)
        Me.bt_export_excel.TabIndex = 742
        Me.bt_export_excel.Text = ".Excel Export!"
        Me.bt_export_excel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_export_excel.UseVisualStyleBackColor = False
        '
        'btn_report_loyalty
        '
        Me.btn_report_loyalty.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_report_loyalty.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_report_loyalty.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_loyalty.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_loyalty.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_loyalty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_report_loyalty.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_loyalty.ForeColor = System.Drawing.Color.Transparent
        Me.btn_report_loyalty.Location = New System.Drawing.Point(326, 241)
        Me.btn_report_loyalty.Name = "btn_report_loyalty"
        Me.btn_report_loyalty.Size = New System.Drawing.Size(145, 35)
        Me.btn_report_loyalty.TabIndex = 750
        Me.btn_report_loyalty.Text = "Loyalty"
        Me.btn_report_loyalty.UseVisualStyleBackColor = False
        '
        'bt_export_pdf
        '
        Me.bt_export_pdf.BackColor = System.Drawing.Color.Transparent
        Me.bt_export_pdf.BackgroundImage = My.Resources.Resources.export_pdf
        Me.bt_export_pdf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_export_pdf.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.bt_export_pdf.FlatAppearance.BorderSize = 2
        Me.bt_export_pdf.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.bt_export_pdf.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.bt_export_pdf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_export_pdf.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_export_pdf.ForeColor = System.Drawing.Color.Transparent
        Me.bt_export_pdf.Location = New System.Drawing.Point(176, 323)
        Me.bt_export_pdf.Name = "bt_export_pdf"
        Me.bt_export_pdf.Size = New System.Drawing.Size(160, 44)
        Me.bt_export_pdf.TabIndex = 741
        Me.bt_export_pdf.Text = ".PDF &Export!"
        Me.bt_export_pdf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_export_pdf.UseVisualStyleBackColor = False
        '
        'btn_report_wages
        '
        Me.btn_report_wages.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_report_wages.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_report_wages.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_wages.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_wages.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_wages.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_report_wages.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_wages.ForeColor = System.Drawing.Color.White
        Me.btn_report_wages.Location = New System.Drawing.Point(743, 219)
        Me.btn_report_wages.Name = "btn_report_wages"
        Me.btn_report_wages.Size = New System.Drawing.Size(142, 40)
        Me.btn_report_wages.TabIndex = 747
        Me.btn_report_wages.Text = "Wages"
        Me.btn_report_wages.UseVisualStyleBackColor = False
        '
        'cboMin2
        '
        Me.cboMin2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMin2.FormattingEnabled = True
        Me.cboMin2.Items.AddRange(New Object() {"00", "15", "30", "45", "59"})
        Me.cboMin2.Location = New System.Drawing.Point(846, 56)
        Me.cboMin2.Name = "cboMin2"
        Me.cboMin2.Size = New System.Drawing.Size(65, 23)
        Me.cboMin2.TabIndex = 750
        '
        'btn_report_payment_type
        '
        Me.btn_report_payment_type.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_report_payment_type.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_report_payment_type.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_payment_type.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_payment_type.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_payment_type.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_report_payment_type.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_payment_type.ForeColor = System.Drawing.Color.White
        Me.btn_report_payment_type.Location = New System.Drawing.Point(594, 219)
        Me.btn_report_payment_type.Name = "btn_report_payment_type"
        Me.btn_report_payment_type.Size = New System.Drawing.Size(142, 40)
        Me.btn_report_payment_type.TabIndex = 746
        Me.btn_report_payment_type.Text = "Payment Type"
        Me.btn_report_payment_type.UseVisualStyleBackColor = False
        '
        'btn_report_deleted
        '
        Me.btn_report_deleted.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_report_deleted.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_report_deleted.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_deleted.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_deleted.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_deleted.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_report_deleted.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_deleted.ForeColor = System.Drawing.Color.White
        Me.btn_report_deleted.Location = New System.Drawing.Point(595, 362)
        Me.btn_report_deleted.Name = "btn_report_deleted"
        Me.btn_report_deleted.Size = New System.Drawing.Size(142, 40)
        Me.btn_report_deleted.TabIndex = 745
        Me.btn_report_deleted.Text = "Deleted Orders"
        Me.btn_report_deleted.UseVisualStyleBackColor = False
        '
        'btn_report_customers
        '
        Me.btn_report_customers.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_report_customers.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_report_customers.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_customers.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_customers.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_customers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_report_customers.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_customers.ForeColor = System.Drawing.Color.Transparent
        Me.btn_report_customers.Location = New System.Drawing.Point(326, 200)
        Me.btn_report_customers.Name = "btn_report_customers"
        Me.btn_report_customers.Size = New System.Drawing.Size(145, 35)
        Me.btn_report_customers.TabIndex = 748
        Me.btn_report_customers.Text = "Customers"
        Me.btn_report_customers.UseVisualStyleBackColor = False
        '
        'btn_report_vouchers
        '
        Me.btn_report_vouchers.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_report_vouchers.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_report_vouchers.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_vouchers.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_vouchers.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_vouchers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_report_vouchers.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_vouchers.ForeColor = System.Drawing.Color.White
        Me.btn_report_vouchers.Location = New System.Drawing.Point(743, 364)
        Me.btn_report_vouchers.Name = "btn_report_vouchers"
        Me.btn_report_vouchers.Size = New System.Drawing.Size(142, 40)
        Me.btn_report_vouchers.TabIndex = 744
        Me.btn_report_vouchers.Text = "Gift Voucher"
        Me.btn_report_vouchers.UseVisualStyleBackColor = False
        '
        'cboHr2
        '
        Me.cboHr2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHr2.FormattingEnabled = True
        Me.cboHr2.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.cboHr2.Location = New System.Drawing.Point(775, 56)
        Me.cboHr2.Name = "cboHr2"
        Me.cboHr2.Size = New System.Drawing.Size(65, 23)
        Me.cboHr2.TabIndex = 749
        '
        'btn_report_category
        '
        Me.btn_report_category.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_report_category.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_report_category.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_category.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_category.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_category.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_report_category.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_category.ForeColor = System.Drawing.Color.Transparent
        Me.btn_report_category.Location = New System.Drawing.Point(175, 199)
        Me.btn_report_category.Name = "btn_report_category"
        Me.btn_report_category.Size = New System.Drawing.Size(145, 35)
        Me.btn_report_category.TabIndex = 746
        Me.btn_report_category.Text = "Category"
        Me.btn_report_category.UseVisualStyleBackColor = False
        '
        'btn_report_owner
        '
        Me.btn_report_owner.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_report_owner.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_report_owner.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_owner.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_owner.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_owner.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_report_owner.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_owner.ForeColor = System.Drawing.Color.White
        Me.btn_report_owner.Location = New System.Drawing.Point(743, 316)
        Me.btn_report_owner.Name = "btn_report_owner"
        Me.btn_report_owner.Size = New System.Drawing.Size(142, 40)
        Me.btn_report_owner.TabIndex = 12
        Me.btn_report_owner.Text = "Staff Item Discount"
        Me.btn_report_owner.UseVisualStyleBackColor = False
        '
        'btn_report_payment
        '
        Me.btn_report_payment.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_report_payment.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_report_payment.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_payment.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_payment.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_payment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_report_payment.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_payment.ForeColor = System.Drawing.Color.Transparent
        Me.btn_report_payment.Location = New System.Drawing.Point(175, 241)
        Me.btn_report_payment.Name = "btn_report_payment"
        Me.btn_report_payment.Size = New System.Drawing.Size(145, 35)
        Me.btn_report_payment.TabIndex = 747
        Me.btn_report_payment.Text = "Payment Type"
        Me.btn_report_payment.UseVisualStyleBackColor = False
        '
        'btn_report_hour
        '
        Me.btn_report_hour.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_report_hour.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_report_hour.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_hour.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_hour.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_hour.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_report_hour.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_hour.ForeColor = System.Drawing.Color.White
        Me.btn_report_hour.Location = New System.Drawing.Point(743, 270)
        Me.btn_report_hour.Name = "btn_report_hour"
        Me.btn_report_hour.Size = New System.Drawing.Size(142, 40)
        Me.btn_report_hour.TabIndex = 11
        Me.btn_report_hour.Text = "Sales by Hour"
        Me.btn_report_hour.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(-140, 128)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 17)
        Me.Label1.TabIndex = 675
        Me.Label1.Text = "From"
        '
        'btn_report_driver
        '
        Me.btn_report_driver.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_report_driver.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_report_driver.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_driver.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_driver.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_driver.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_report_driver.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_driver.ForeColor = System.Drawing.Color.White
        Me.btn_report_driver.Location = New System.Drawing.Point(743, 173)
        Me.btn_report_driver.Name = "btn_report_driver"
        Me.btn_report_driver.Size = New System.Drawing.Size(142, 40)
        Me.btn_report_driver.TabIndex = 10
        Me.btn_report_driver.Text = "Delivery Driver"
        Me.btn_report_driver.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(733, 60)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 17)
        Me.Label7.TabIndex = 748
        Me.Label7.Text = "Time"
        '
        'btn_report_discount_r
        '
        Me.btn_report_discount_r.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_report_discount_r.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_report_discount_r.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_discount_r.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_discount_r.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_discount_r.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_report_discount_r.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_discount_r.ForeColor = System.Drawing.Color.White
        Me.btn_report_discount_r.Location = New System.Drawing.Point(594, 316)
        Me.btn_report_discount_r.Name = "btn_report_discount_r"
        Me.btn_report_discount_r.Size = New System.Drawing.Size(142, 40)
        Me.btn_report_discount_r.TabIndex = 9
        Me.btn_report_discount_r.Text = "Staff Order Discount"
        Me.btn_report_discount_r.UseVisualStyleBackColor = False
        '
        'btn_report_staff
        '
        Me.btn_report_staff.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_report_staff.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_report_staff.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_staff.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_staff.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_staff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_report_staff.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_staff.ForeColor = System.Drawing.Color.Transparent
        Me.btn_report_staff.Location = New System.Drawing.Point(326, 159)
        Me.btn_report_staff.Name = "btn_report_staff"
        Me.btn_report_staff.Size = New System.Drawing.Size(145, 35)
        Me.btn_report_staff.TabIndex = 745
        Me.btn_report_staff.Text = "Staff"
        Me.btn_report_staff.UseVisualStyleBackColor = False
        '
        'btn_report_category_r
        '
        Me.btn_report_category_r.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_report_category_r.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_report_category_r.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_category_r.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_category_r.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_category_r.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_report_category_r.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_category_r.ForeColor = System.Drawing.Color.White
        Me.btn_report_category_r.Location = New System.Drawing.Point(594, 270)
        Me.btn_report_category_r.Name = "btn_report_category_r"
        Me.btn_report_category_r.Size = New System.Drawing.Size(142, 40)
        Me.btn_report_category_r.TabIndex = 8
        Me.btn_report_category_r.Text = "Category"
        Me.btn_report_category_r.UseVisualStyleBackColor = False
        '
        'btn_report_product_r
        '
        Me.btn_report_product_r.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_report_product_r.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_report_product_r.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_product_r.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_product_r.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_product_r.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_report_product_r.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_product_r.ForeColor = System.Drawing.Color.White
        Me.btn_report_product_r.Location = New System.Drawing.Point(594, 173)
        Me.btn_report_product_r.Name = "btn_report_product_r"
        Me.btn_report_product_r.Size = New System.Drawing.Size(142, 40)
        Me.btn_report_product_r.TabIndex = 7
        Me.btn_report_product_r.Text = "Product"
        Me.btn_report_product_r.UseVisualStyleBackColor = False
        '
        'btn_report_product
        '
        Me.btn_report_product.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_report_product.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_report_product.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_product.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_product.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_report_product.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_report_product.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_product.ForeColor = System.Drawing.Color.Transparent
        Me.btn_report_product.Location = New System.Drawing.Point(175, 159)
        Me.btn_report_product.Name = "btn_report_product"
        Me.btn_report_product.Size = New System.Drawing.Size(145, 35)
        Me.btn_report_product.TabIndex = 744
        Me.btn_report_product.Text = "Product"
        Me.btn_report_product.UseVisualStyleBackColor = False
        '
        'cboMin1
        '
        Me.cboMin1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMin1.FormattingEnabled = True
        Me.cboMin1.Items.AddRange(New Object() {"00", "15", "30", "45", "59"})
        Me.cboMin1.Location = New System.Drawing.Point(445, 55)
        Me.cboMin1.Name = "cboMin1"
        Me.cboMin1.Size = New System.Drawing.Size(65, 23)
        Me.cboMin1.TabIndex = 747
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(559, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 17)
        Me.Label5.TabIndex = 743
        Me.Label5.Text = "To date:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(-140, 164)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 17)
        Me.Label2.TabIndex = 717
        Me.Label2.Text = "Until"
        '
        'dateUntil
        '
        Me.dateUntil.Location = New System.Drawing.Point(619, 26)
        Me.dateUntil.Name = "dateUntil"
        Me.dateUntil.Size = New System.Drawing.Size(292, 23)
        Me.dateUntil.TabIndex = 1
        '
        'cboHr1
        '
        Me.cboHr1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHr1.FormattingEnabled = True
        Me.cboHr1.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.cboHr1.Location = New System.Drawing.Point(374, 55)
        Me.cboHr1.Name = "cboHr1"
        Me.cboHr1.Size = New System.Drawing.Size(65, 23)
        Me.cboHr1.TabIndex = 746
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(-140, 203)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 17)
        Me.Label3.TabIndex = 719
        Me.Label3.Text = "Group by:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(332, 59)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 17)
        Me.Label6.TabIndex = 745
        Me.Label6.Text = "Time"
        '
        'dateFrom
        '
        Me.dateFrom.Location = New System.Drawing.Point(218, 26)
        Me.dateFrom.Name = "dateFrom"
        Me.dateFrom.Size = New System.Drawing.Size(292, 23)
        Me.dateFrom.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(142, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 17)
        Me.Label4.TabIndex = 742
        Me.Label4.Text = "From date:"
        '
        'dgSales
        '
        Me.dgSales.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgSales.Location = New System.Drawing.Point(41, 485)
        Me.dgSales.Name = "dgSales"
        Me.dgSales.Size = New System.Drawing.Size(24, 22)
        Me.dgSales.TabIndex = 744
        Me.dgSales.Visible = False
        '
        'frmReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(989, 593)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.dgSales)
        Me.Controls.Add(Me.btnOrganizeUsuals)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btn_report_transactions)
        Me.Controls.Add(Me.dateFrom)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cboHr1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.dateUntil)
        Me.Controls.Add(Me.bt_export_r)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btn_report_daybyday)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.bt_export_excel)
        Me.Controls.Add(Me.cboMin1)
        Me.Controls.Add(Me.btn_report_loyalty)
        Me.Controls.Add(Me.btn_report_product)
        Me.Controls.Add(Me.bt_export_pdf)
        Me.Controls.Add(Me.btn_report_product_r)
        Me.Controls.Add(Me.btn_report_wages)
        Me.Controls.Add(Me.cboMin2)
        Me.Controls.Add(Me.btn_report_category_r)
        Me.Controls.Add(Me.btn_report_payment_type)
        Me.Controls.Add(Me.btn_report_staff)
        Me.Controls.Add(Me.btn_report_deleted)
        Me.Controls.Add(Me.btn_report_discount_r)
        Me.Controls.Add(Me.btn_report_customers)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btn_report_vouchers)
        Me.Controls.Add(Me.btn_report_driver)
        Me.Controls.Add(Me.cboHr2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_report_category)
        Me.Controls.Add(Me.btn_report_hour)
        Me.Controls.Add(Me.btn_report_owner)
        Me.Controls.Add(Me.btn_report_payment)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmReports"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgSales, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dateUntil As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboMin2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboHr2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboMin1 As System.Windows.Forms.ComboBox
    Friend WithEvents cboHr1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btn_report_category As System.Windows.Forms.Button
    Friend WithEvents btn_report_staff As System.Windows.Forms.Button
    Friend WithEvents btn_report_product As System.Windows.Forms.Button
    Friend WithEvents btn_report_payment As System.Windows.Forms.Button
    Friend WithEvents btn_report_product_r As System.Windows.Forms.Button
    Friend WithEvents btn_report_category_r As System.Windows.Forms.Button
    Friend WithEvents bt_export_excel As System.Windows.Forms.Button
    Friend WithEvents bt_export_pdf As System.Windows.Forms.Button
    Friend WithEvents bt_export_r As System.Windows.Forms.Button
    Friend WithEvents dgSales As System.Windows.Forms.DataGridView
    Friend WithEvents btn_report_discount_r As System.Windows.Forms.Button
    Friend WithEvents btn_report_driver As System.Windows.Forms.Button
    Friend WithEvents btn_report_hour As System.Windows.Forms.Button
    Friend WithEvents btn_report_owner As System.Windows.Forms.Button
    Friend WithEvents btn_report_customers As System.Windows.Forms.Button
    Friend WithEvents dateFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents btn_report_vouchers As System.Windows.Forms.Button
    Friend WithEvents btn_report_deleted As System.Windows.Forms.Button
    Friend WithEvents btn_report_payment_type As System.Windows.Forms.Button
    Friend WithEvents btn_report_wages As System.Windows.Forms.Button
    Friend WithEvents btn_report_daybyday As System.Windows.Forms.Button
    Friend WithEvents btn_report_loyalty As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btn_report_transactions As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnOrganizeUsuals As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
