<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSearchReservation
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSearchReservation))
        Me.lbl5_customer_Search = New System.Windows.Forms.Label
        Me.t_search_customer = New System.Windows.Forms.TextBox
        Me.lblPleaseSearch_customer = New System.Windows.Forms.Label
        Me.Panel1_Search = New System.Windows.Forms.Panel
        Me.lbl4_customer_Search = New System.Windows.Forms.Label
        Me.lbl3_customer_Search = New System.Windows.Forms.Label
        Me.lbl2_customer_Search = New System.Windows.Forms.Label
        Me.lbl1_customer_Search = New System.Windows.Forms.Label
        Me.Label1_customer = New System.Windows.Forms.Label
        Me.Label2_customer = New System.Windows.Forms.Label
        Me.dg_Search = New System.Windows.Forms.DataGridView
        Me.cboSearchOption_customer = New System.Windows.Forms.ComboBox
        Me.btnCancel_Search = New System.Windows.Forms.Button
        Me.btnSelect_Search = New System.Windows.Forms.Button
        Me.btnSearch_customer = New System.Windows.Forms.Button
        Me.dgSales = New System.Windows.Forms.DataGridView
        Me.Panel1_Search.SuspendLayout()
        CType(Me.dg_Search, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgSales, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl5_customer_Search
        '
        Me.lbl5_customer_Search.AutoSize = True
        Me.lbl5_customer_Search.BackColor = System.Drawing.Color.Transparent
        Me.lbl5_customer_Search.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5_customer_Search.ForeColor = System.Drawing.Color.White
        Me.lbl5_customer_Search.Location = New System.Drawing.Point(649, 9)
        Me.lbl5_customer_Search.Name = "lbl5_customer_Search"
        Me.lbl5_customer_Search.Size = New System.Drawing.Size(55, 17)
        Me.lbl5_customer_Search.TabIndex = 186
        Me.lbl5_customer_Search.Text = "Option5"
        '
        't_search_customer
        '
        Me.t_search_customer.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_search_customer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_search_customer.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_search_customer.ForeColor = System.Drawing.Color.White
        Me.t_search_customer.Location = New System.Drawing.Point(453, 33)
        Me.t_search_customer.Name = "t_search_customer"
        Me.t_search_customer.Size = New System.Drawing.Size(236, 29)
        Me.t_search_customer.TabIndex = 1
        '
        'lblPleaseSearch_customer
        '
        Me.lblPleaseSearch_customer.AutoSize = True
        Me.lblPleaseSearch_customer.BackColor = System.Drawing.Color.Transparent
        Me.lblPleaseSearch_customer.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPleaseSearch_customer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblPleaseSearch_customer.Location = New System.Drawing.Point(167, 117)
        Me.lblPleaseSearch_customer.Name = "lblPleaseSearch_customer"
        Me.lblPleaseSearch_customer.Size = New System.Drawing.Size(349, 17)
        Me.lblPleaseSearch_customer.TabIndex = 680
        Me.lblPleaseSearch_customer.Text = "Please enter your search query, then click the search icon..."
        '
        'Panel1_Search
        '
        Me.Panel1_Search.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1_Search.Controls.Add(Me.lbl5_customer_Search)
        Me.Panel1_Search.Controls.Add(Me.lbl4_customer_Search)
        Me.Panel1_Search.Controls.Add(Me.lbl3_customer_Search)
        Me.Panel1_Search.Controls.Add(Me.lbl2_customer_Search)
        Me.Panel1_Search.Controls.Add(Me.lbl1_customer_Search)
        Me.Panel1_Search.Location = New System.Drawing.Point(62, 75)
        Me.Panel1_Search.Name = "Panel1_Search"
        Me.Panel1_Search.Size = New System.Drawing.Size(749, 34)
        Me.Panel1_Search.TabIndex = 679
        '
        'lbl4_customer_Search
        '
        Me.lbl4_customer_Search.AutoSize = True
        Me.lbl4_customer_Search.BackColor = System.Drawing.Color.Transparent
        Me.lbl4_customer_Search.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4_customer_Search.ForeColor = System.Drawing.Color.White
        Me.lbl4_customer_Search.Location = New System.Drawing.Point(419, 9)
        Me.lbl4_customer_Search.Name = "lbl4_customer_Search"
        Me.lbl4_customer_Search.Size = New System.Drawing.Size(55, 17)
        Me.lbl4_customer_Search.TabIndex = 185
        Me.lbl4_customer_Search.Text = "Option4"
        '
        'lbl3_customer_Search
        '
        Me.lbl3_customer_Search.AutoSize = True
        Me.lbl3_customer_Search.BackColor = System.Drawing.Color.Transparent
        Me.lbl3_customer_Search.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3_customer_Search.ForeColor = System.Drawing.Color.White
        Me.lbl3_customer_Search.Location = New System.Drawing.Point(249, 9)
        Me.lbl3_customer_Search.Name = "lbl3_customer_Search"
        Me.lbl3_customer_Search.Size = New System.Drawing.Size(55, 17)
        Me.lbl3_customer_Search.TabIndex = 184
        Me.lbl3_customer_Search.Text = "Option3"
        '
        'lbl2_customer_Search
        '
        Me.lbl2_customer_Search.AutoSize = True
        Me.lbl2_customer_Search.BackColor = System.Drawing.Color.Transparent
        Me.lbl2_customer_Search.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2_customer_Search.ForeColor = System.Drawing.Color.White
        Me.lbl2_customer_Search.Location = New System.Drawing.Point(99, 9)
        Me.lbl2_customer_Search.Name = "lbl2_customer_Search"
        Me.lbl2_customer_Search.Size = New System.Drawing.Size(55, 17)
        Me.lbl2_customer_Search.TabIndex = 183
        Me.lbl2_customer_Search.Text = "Option2"
        '
        'lbl1_customer_Search
        '
        Me.lbl1_customer_Search.AutoSize = True
        Me.lbl1_customer_Search.BackColor = System.Drawing.Color.Transparent
        Me.lbl1_customer_Search.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1_customer_Search.ForeColor = System.Drawing.Color.White
        Me.lbl1_customer_Search.Location = New System.Drawing.Point(-1, 9)
        Me.lbl1_customer_Search.Name = "lbl1_customer_Search"
        Me.lbl1_customer_Search.Size = New System.Drawing.Size(55, 17)
        Me.lbl1_customer_Search.TabIndex = 175
        Me.lbl1_customer_Search.Text = "Option1"
        '
        'Label1_customer
        '
        Me.Label1_customer.AutoSize = True
        Me.Label1_customer.BackColor = System.Drawing.Color.Transparent
        Me.Label1_customer.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_customer.ForeColor = System.Drawing.Color.White
        Me.Label1_customer.Location = New System.Drawing.Point(122, 41)
        Me.Label1_customer.Name = "Label1_customer"
        Me.Label1_customer.Size = New System.Drawing.Size(0, 17)
        Me.Label1_customer.TabIndex = 677
        '
        'Label2_customer
        '
        Me.Label2_customer.AutoSize = True
        Me.Label2_customer.BackColor = System.Drawing.Color.Transparent
        Me.Label2_customer.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_customer.ForeColor = System.Drawing.Color.White
        Me.Label2_customer.Location = New System.Drawing.Point(423, 41)
        Me.Label2_customer.Name = "Label2_customer"
        Me.Label2_customer.Size = New System.Drawing.Size(17, 17)
        Me.Label2_customer.TabIndex = 678
        Me.Label2_customer.Text = "="
        '
        'dg_Search
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dg_Search.DefaultCellStyle = DataGridViewCellStyle1
        Me.dg_Search.Location = New System.Drawing.Point(62, 108)
        Me.dg_Search.Name = "dg_Search"
        Me.dg_Search.RowTemplate.Height = 30
        Me.dg_Search.Size = New System.Drawing.Size(749, 425)
        Me.dg_Search.TabIndex = 3
        '
        'cboSearchOption_customer
        '
        Me.cboSearchOption_customer.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.cboSearchOption_customer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSearchOption_customer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboSearchOption_customer.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSearchOption_customer.ForeColor = System.Drawing.Color.White
        Me.cboSearchOption_customer.FormattingEnabled = True
        Me.cboSearchOption_customer.Location = New System.Drawing.Point(243, 33)
        Me.cboSearchOption_customer.Name = "cboSearchOption_customer"
        Me.cboSearchOption_customer.Size = New System.Drawing.Size(168, 25)
        Me.cboSearchOption_customer.TabIndex = 0
        '
        'btnCancel_Search
        '
        Me.btnCancel_Search.BackColor = System.Drawing.Color.White
        Me.btnCancel_Search.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancel_Search.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCancel_Search.FlatAppearance.BorderSize = 0
        Me.btnCancel_Search.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCancel_Search.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCancel_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel_Search.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel_Search.ForeColor = System.Drawing.Color.Black
        Me.btnCancel_Search.Location = New System.Drawing.Point(64, 546)
        Me.btnCancel_Search.Name = "btnCancel_Search"
        Me.btnCancel_Search.Size = New System.Drawing.Size(146, 50)
        Me.btnCancel_Search.TabIndex = 735
        Me.btnCancel_Search.Text = "C&ancel"
        Me.btnCancel_Search.UseVisualStyleBackColor = False
        '
        'btnSelect_Search
        '
        Me.btnSelect_Search.BackColor = System.Drawing.Color.Transparent
        Me.btnSelect_Search.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSelect_Search.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSelect_Search.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSelect_Search.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSelect_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelect_Search.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelect_Search.ForeColor = System.Drawing.Color.Transparent
        Me.btnSelect_Search.Location = New System.Drawing.Point(614, 546)
        Me.btnSelect_Search.Name = "btnSelect_Search"
        Me.btnSelect_Search.Size = New System.Drawing.Size(197, 50)
        Me.btnSelect_Search.TabIndex = 738
        Me.btnSelect_Search.Text = "&Select!"
        Me.btnSelect_Search.UseVisualStyleBackColor = False
        '
        'btnSearch_customer
        '
        Me.btnSearch_customer.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnSearch_customer.BackgroundImage = My.Resources.Resources.doSearch
        Me.btnSearch_customer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSearch_customer.FlatAppearance.BorderSize = 0
        Me.btnSearch_customer.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnSearch_customer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSearch_customer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch_customer.ForeColor = System.Drawing.Color.Transparent
        Me.btnSearch_customer.Location = New System.Drawing.Point(693, 34)
        Me.btnSearch_customer.Name = "btnSearch_customer"
        Me.btnSearch_customer.Size = New System.Drawing.Size(25, 25)
        Me.btnSearch_customer.TabIndex = 673
        Me.btnSearch_customer.UseVisualStyleBackColor = False
        '
        'dgSales
        '
        Me.dgSales.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgSales.Location = New System.Drawing.Point(347, 506)
        Me.dgSales.Name = "dgSales"
        Me.dgSales.Size = New System.Drawing.Size(24, 22)
        Me.dgSales.TabIndex = 771
        Me.dgSales.Visible = False
        '
        'frmSearchReservation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(974, 612)
        Me.Controls.Add(Me.Panel1_Search)
        Me.Controls.Add(Me.cboSearchOption_customer)
        Me.Controls.Add(Me.dgSales)
        Me.Controls.Add(Me.dg_Search)
        Me.Controls.Add(Me.Label2_customer)
        Me.Controls.Add(Me.t_search_customer)
        Me.Controls.Add(Me.btnSelect_Search)
        Me.Controls.Add(Me.btnSearch_customer)
        Me.Controls.Add(Me.Label1_customer)
        Me.Controls.Add(Me.lblPleaseSearch_customer)
        Me.Controls.Add(Me.btnCancel_Search)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmSearchReservation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Search | ELRODEX POS"
        Me.Panel1_Search.ResumeLayout(False)
        Me.Panel1_Search.PerformLayout()
        CType(Me.dg_Search, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgSales, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl5_customer_Search As System.Windows.Forms.Label
    Friend WithEvents btnSearch_customer As System.Windows.Forms.Button
    Friend WithEvents t_search_customer As System.Windows.Forms.TextBox
    Friend WithEvents lblPleaseSearch_customer As System.Windows.Forms.Label
    Friend WithEvents Panel1_Search As System.Windows.Forms.Panel
    Friend WithEvents lbl4_customer_Search As System.Windows.Forms.Label
    Friend WithEvents lbl3_customer_Search As System.Windows.Forms.Label
    Friend WithEvents lbl2_customer_Search As System.Windows.Forms.Label
    Friend WithEvents lbl1_customer_Search As System.Windows.Forms.Label
    Friend WithEvents Label1_customer As System.Windows.Forms.Label
    Friend WithEvents Label2_customer As System.Windows.Forms.Label
    Friend WithEvents dg_Search As System.Windows.Forms.DataGridView
    Friend WithEvents cboSearchOption_customer As System.Windows.Forms.ComboBox
    Friend WithEvents btnCancel_Search As System.Windows.Forms.Button
    Friend WithEvents btnSelect_Search As System.Windows.Forms.Button
    Friend WithEvents dgSales As System.Windows.Forms.DataGridView
End Class
