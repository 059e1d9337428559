Imports Tyro.Integ
Imports System.ComponentModel.ByteConverter
Imports System.ServiceModel
Imports System.IO.Ports

Imports System.Net.WebRequestMethods
Imports System.Management

Imports System.Drawing.Printing

Imports CrystalDecisions.Shared


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.Color.Transparent
        Me.Label183.Font = New System.Drawing.Font("Segoe UI", 55.75!)
        Me.Label183.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label183.Location = New System.Drawing.Point(65, 286)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(82, 100)
        Me.Label183.TabIndex = 876
        Me.Label183.Text = "2"
        '
        'dgSales_TillReport
        '
        Me.dgSales_TillReport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgSales_TillReport.Location = New System.Drawing.Point(526, 45)
        Me.dgSales_TillReport.Name = "dgSales_TillReport"
        Me.dgSales_TillReport.Size = New System.Drawing.Size(24, 22)
        Me.dgSales_TillReport.TabIndex = 872
        Me.dgSales_TillReport.Visible = False
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Segoe UI", 55.75!)
        Me.Label72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label72.Location = New System.Drawing.Point(65, 131)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(82, 100)
        Me.Label72.TabIndex = 875
        Me.Label72.Text = "1"
        '
        'chkAllReport_TillReport
        '
        Me.chkAllReport_TillReport.AutoSize = True
        Me.chkAllReport_TillReport.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAllReport_TillReport.ForeColor = System.Drawing.Color.Silver
        Me.chkAllReport_TillReport.Location = New System.Drawing.Point(404, 262)
        Me.chkAllReport_TillReport.Name = "chkAllReport_TillReport"
        Me.chkAllReport_TillReport.Size = New System.Drawing.Size(140, 19)
        Me.chkAllReport_TillReport.TabIndex = 874
        Me.chkAllReport_TillReport.Text = "Print All Sales Reports"
        Me.chkAllReport_TillReport.UseVisualStyleBackColor = True
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.BackColor = System.Drawing.Color.Transparent
        Me.Label130.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Gray
        Me.Label130.Location = New System.Drawing.Point(248, 311)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(64, 17)
        Me.Label130.TabIndex = 873
        Me.Label130.Text = "(optional)"
        '
        'btnDetailed_TillReport
        '
        Me.btnDetailed_TillReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDetailed_TillReport.ForeColor = System.Drawing.Color.White
        Me.btnDetailed_TillReport.Location = New System.Drawing.Point(750, 605)
        Me.btnDetailed_TillReport.Name = "btnDetailed_TillReport"
        Me.btnDetailed_TillReport.Size = New System.Drawing.Size(164, 82)
        Me.btnDetailed_TillReport.TabIndex = 871
        Me.btnDetailed_TillReport.Text = "Export All Transactions to Excel"
        Me.btnDetailed_TillReport.UseVisualStyleBackColor = True
        '
        'btnHelpCount_TillReport
        '
        Me.btnHelpCount_TillReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.btnHelpCount_TillReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnHelpCount_TillReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHelpCount_TillReport.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHelpCount_TillReport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnHelpCount_TillReport.Location = New System.Drawing.Point(403, 328)
        Me.btnHelpCount_TillReport.Name = "btnHelpCount_TillReport"
        Me.btnHelpCount_TillReport.Size = New System.Drawing.Size(213, 65)
        Me.btnHelpCount_TillReport.TabIndex = 870
        Me.btnHelpCount_TillReport.Text = "Help me Count?"
        Me.btnHelpCount_TillReport.UseVisualStyleBackColor = False
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.Gray
        Me.Label124.Location = New System.Drawing.Point(248, 486)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(128, 17)
        Me.Label124.TabIndex = 869
        Me.Label124.Text = "(enter Till Float here)"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label125.Location = New System.Drawing.Point(248, 445)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(45, 17)
        Me.Label125.TabIndex = 868
        Me.Label125.Text = "Step 2"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.Color.Transparent
        Me.Label126.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label126.Location = New System.Drawing.Point(248, 141)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(45, 17)
        Me.Label126.TabIndex = 867
        Me.Label126.Text = "Step 1"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.BackColor = System.Drawing.Color.Transparent
        Me.Label127.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.White
        Me.Label127.Location = New System.Drawing.Point(248, 328)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(129, 17)
        Me.Label127.TabIndex = 866
        Me.Label127.Text = "Need help counting?"
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel18.Controls.Add(Me.lblFloat_TillReport)
        Me.Panel18.Location = New System.Drawing.Point(437, 433)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(179, 36)
        Me.Panel18.TabIndex = 864
        '
        'lblFloat_TillReport
        '
        Me.lblFloat_TillReport.AutoSize = True
        Me.lblFloat_TillReport.BackColor = System.Drawing.Color.Transparent
        Me.lblFloat_TillReport.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.lblFloat_TillReport.ForeColor = System.Drawing.Color.White
        Me.lblFloat_TillReport.Location = New System.Drawing.Point(7, 7)
        Me.lblFloat_TillReport.Name = "lblFloat_TillReport"
        Me.lblFloat_TillReport.Size = New System.Drawing.Size(108, 20)
        Me.lblFloat_TillReport.TabIndex = 676
        Me.lblFloat_TillReport.Text = "Till Float: $0.00"
        '
        'lnkOpenTables_TillReport
        '
        Me.lnkOpenTables_TillReport.AutoSize = True
        Me.lnkOpenTables_TillReport.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.lnkOpenTables_TillReport.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkOpenTables_TillReport.Location = New System.Drawing.Point(434, 547)
        Me.lnkOpenTables_TillReport.Name = "lnkOpenTables_TillReport"
        Me.lnkOpenTables_TillReport.Size = New System.Drawing.Size(182, 20)
        Me.lnkOpenTables_TillReport.TabIndex = 865
        Me.lnkOpenTables_TillReport.TabStop = True
        Me.lnkOpenTables_TillReport.Text = "*** display all open orders"
        Me.lnkOpenTables_TillReport.Visible = False
        '
        'btnCloseSession_TillReport
        '
        Me.btnCloseSession_TillReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnCloseSession_TillReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCloseSession_TillReport.FlatAppearance.BorderSize = 0
        Me.btnCloseSession_TillReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseSession_TillReport.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCloseSession_TillReport.ForeColor = System.Drawing.Color.White
        Me.btnCloseSession_TillReport.Location = New System.Drawing.Point(404, 469)
        Me.btnCloseSession_TillReport.Name = "btnCloseSession_TillReport"
        Me.btnCloseSession_TillReport.Size = New System.Drawing.Size(212, 75)
        Me.btnCloseSession_TillReport.TabIndex = 860
        Me.btnCloseSession_TillReport.Text = "Close Session"
        Me.btnCloseSession_TillReport.UseVisualStyleBackColor = False
        '
        'chkAdvanced_TillReport
        '
        Me.chkAdvanced_TillReport.AutoSize = True
        Me.chkAdvanced_TillReport.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAdvanced_TillReport.ForeColor = System.Drawing.Color.Silver
        Me.chkAdvanced_TillReport.Location = New System.Drawing.Point(404, 237)
        Me.chkAdvanced_TillReport.Name = "chkAdvanced_TillReport"
        Me.chkAdvanced_TillReport.Size = New System.Drawing.Size(107, 19)
        Me.chkAdvanced_TillReport.TabIndex = 863
        Me.chkAdvanced_TillReport.Text = "Print Advanced"
        Me.chkAdvanced_TillReport.UseVisualStyleBackColor = True
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.Color.Transparent
        Me.Label128.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.White
        Me.Label128.Location = New System.Drawing.Point(248, 167)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(149, 17)
        Me.Label128.TabIndex = 861
        Me.Label128.Text = "Print Till Balance Report:"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.BackColor = System.Drawing.Color.Transparent
        Me.Label129.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.White
        Me.Label129.Location = New System.Drawing.Point(248, 469)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(60, 17)
        Me.Label129.TabIndex = 862
        Me.Label129.Text = "Close Till"
        '
        'btnPrintReport_TillReport
        '
        Me.btnPrintReport_TillReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.btnPrintReport_TillReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPrintReport_TillReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintReport_TillReport.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintReport_TillReport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPrintReport_TillReport.Location = New System.Drawing.Point(403, 167)
        Me.btnPrintReport_TillReport.Name = "btnPrintReport_TillReport"
        Me.btnPrintReport_TillReport.Size = New System.Drawing.Size(213, 64)
        Me.btnPrintReport_TillReport.TabIndex = 859
        Me.btnPrintReport_TillReport.Text = "Print Report"
        Me.btnPrintReport_TillReport.UseVisualStyleBackColor = False
        '
        'btnCloseTillReport
        '
        Me.btnCloseTillReport.BackColor = System.Drawing.Color.White
        Me.btnCloseTillReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCloseTillReport.FlatAppearance.BorderSize = 0
        Me.btnCloseTillReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseTillReport.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCloseTillReport.ForeColor = System.Drawing.Color.Black
        Me.btnCloseTillReport.Location = New System.Drawing.Point(770, 34)
        Me.btnCloseTillReport.Name = "btnCloseTillReport"
        Me.btnCloseTillReport.Size = New System.Drawing.Size(129, 80)
        Me.btnCloseTillReport.TabIndex = 858
        Me.btnCloseTillReport.Text = "&Cancel (Esc)"
        Me.btnCloseTillReport.UseVisualStyleBackColor = False
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.TextBox17.Location = New System.Drawing.Point(3000, 22)
        Me.TextBox17.Multiline = True
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(348, 152)
        Me.TextBox17.TabIndex = 958
        '
        'xPanel_TillFloat
        '
        Me.xPanel_TillFloat.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_TillFloat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_TillFloat.Controls.Add(Me.inner_TillFloat)
        Me.xPanel_TillFloat.Controls.Add(Me.TextBox18)
        Me.xPanel_TillFloat.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.xPanel_TillFloat.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_TillFloat.Name = "xPanel_TillFloat"
        Me.xPanel_TillFloat.Size = New System.Drawing.Size(1000, 723)
        Me.xPanel_TillFloat.TabIndex = 914
        '
        'inner_TillFloat
        '
        Me.inner_TillFloat.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_TillFloat.Controls.Add(Me.Button1_TillFloat)
        Me.inner_TillFloat.Controls.Add(Me.lblCurrency)
        Me.inner_TillFloat.Controls.Add(Me.customer_Button1_TillFloat)
        Me.inner_TillFloat.Controls.Add(Me.customer_Button31_TillFloat)
        Me.inner_TillFloat.Controls.Add(Me.customer_Button32_TillFloat)
        Me.inner_TillFloat.Controls.Add(Me.customer_Button33_TillFloat)
        Me.inner_TillFloat.Controls.Add(Me.customer_Button34_TillFloat)
        Me.inner_TillFloat.Controls.Add(Me.customer_Button35_TillFloat)
        Me.inner_TillFloat.Controls.Add(Me.customer_Button36_TillFloat)
        Me.inner_TillFloat.Controls.Add(Me.customer_Button37_TillFloat)
        Me.inner_TillFloat.Controls.Add(Me.customer_Button38_TillFloat)
        Me.inner_TillFloat.Controls.Add(Me.customer_Button39_TillFloat)
        Me.inner_TillFloat.Controls.Add(Me.t_float_TillFloat)
        Me.inner_TillFloat.Controls.Add(Me.Label131)
        Me.inner_TillFloat.Controls.Add(Me.btnOkTillFloat)
        Me.inner_TillFloat.Controls.Add(Me.btnCloseTillFloat)
        Me.inner_TillFloat.Location = New System.Drawing.Point(20, 0)
        Me.inner_TillFloat.Name = "inner_TillFloat"
        Me.inner_TillFloat.Size = New System.Drawing.Size(960, 723)
        Me.inner_TillFloat.TabIndex = 967
        '
        'Button1_TillFloat
        '
        Me.Button1_TillFloat.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Button1_TillFloat.FlatAppearance.BorderSize = 0
        Me.Button1_TillFloat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1_TillFloat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1_TillFloat.ForeColor = System.Drawing.Color.White
        Me.Button1_TillFloat.Location = New System.Drawing.Point(506, 380)
        Me.Button1_TillFloat.Name = "Button1_TillFloat"
        Me.Button1_TillFloat.Size = New System.Drawing.Size(80, 55)
        Me.Button1_TillFloat.TabIndex = 1121
        Me.Button1_TillFloat.Text = "."
        Me.Button1_TillFloat.UseVisualStyleBackColor = False
        '
        'lblCurrency
        '
        Me.lblCurrency.AutoSize = True
        Me.lblCurrency.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.lblCurrency.ForeColor = System.Drawing.Color.White
        Me.lblCurrency.Location = New System.Drawing.Point(479, 176)
        Me.lblCurrency.Name = "lblCurrency"
        Me.lblCurrency.Size = New System.Drawing.Size(19, 23)
        Me.lblCurrency.TabIndex = 1120
        Me.lblCurrency.Text = "$"
        '
        'customer_Button1_TillFloat
        '
        Me.customer_Button1_TillFloat.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.customer_Button1_TillFloat.FlatAppearance.BorderSize = 0
        Me.customer_Button1_TillFloat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button1_TillFloat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button1_TillFloat.ForeColor = System.Drawing.Color.White
        Me.customer_Button1_TillFloat.Location = New System.Drawing.Point(344, 380)
        Me.customer_Button1_TillFloat.Name = "customer_Button1_TillFloat"
        Me.customer_Button1_TillFloat.Size = New System.Drawing.Size(161, 55)
        Me.customer_Button1_TillFloat.TabIndex = 1110
        Me.customer_Button1_TillFloat.Text = "0"
        Me.customer_Button1_TillFloat.UseVisualStyleBackColor = False
        '
        'customer_Button31_TillFloat
        '
        Me.customer_Button31_TillFloat.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.customer_Button31_TillFloat.FlatAppearance.BorderSize = 0
        Me.customer_Button31_TillFloat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button31_TillFloat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button31_TillFloat.ForeColor = System.Drawing.Color.White
        Me.customer_Button31_TillFloat.Location = New System.Drawing.Point(506, 212)
        Me.customer_Button31_TillFloat.Name = "customer_Button31_TillFloat"
        Me.customer_Button31_TillFloat.Size = New System.Drawing.Size(80, 55)
        Me.customer_Button31_TillFloat.TabIndex = 1119
        Me.customer_Button31_TillFloat.Text = "9"
        Me.customer_Button31_TillFloat.UseVisualStyleBackColor = False
        '
        'customer_Button32_TillFloat
        '
        Me.customer_Button32_TillFloat.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.customer_Button32_TillFloat.FlatAppearance.BorderSize = 0
        Me.customer_Button32_TillFloat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button32_TillFloat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button32_TillFloat.ForeColor = System.Drawing.Color.White
        Me.customer_Button32_TillFloat.Location = New System.Drawing.Point(425, 212)
        Me.customer_Button32_TillFloat.Name = "customer_Button32_TillFloat"
        Me.customer_Button32_TillFloat.Size = New System.Drawing.Size(80, 55)
        Me.customer_Button32_TillFloat.TabIndex = 1118
        Me.customer_Button32_TillFloat.Text = "8"
        Me.customer_Button32_TillFloat.UseVisualStyleBackColor = False
        '
        'customer_Button33_TillFloat
        '
        Me.customer_Button33_TillFloat.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.customer_Button33_TillFloat.FlatAppearance.BorderSize = 0
        Me.customer_Button33_TillFloat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button33_TillFloat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button33_TillFloat.ForeColor = System.Drawing.Color.White
        Me.customer_Button33_TillFloat.Location = New System.Drawing.Point(344, 212)
        Me.customer_Button33_TillFloat.Name = "customer_Button33_TillFloat"
        Me.customer_Button33_TillFloat.Size = New System.Drawing.Size(80, 55)
        Me.customer_Button33_TillFloat.TabIndex = 1117
        Me.customer_Button33_TillFloat.Text = "7"
        Me.customer_Button33_TillFloat.UseVisualStyleBackColor = False
        '
        'customer_Button34_TillFloat
        '
        Me.customer_Button34_TillFloat.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.customer_Button34_TillFloat.FlatAppearance.BorderSize = 0
        Me.customer_Button34_TillFloat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button34_TillFloat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button34_TillFloat.ForeColor = System.Drawing.Color.White
        Me.customer_Button34_TillFloat.Location = New System.Drawing.Point(506, 268)
        Me.customer_Button34_TillFloat.Name = "customer_Button34_TillFloat"
        Me.customer_Button34_TillFloat.Size = New System.Drawing.Size(80, 55)
        Me.customer_Button34_TillFloat.TabIndex = 1116
        Me.customer_Button34_TillFloat.Text = "6"
        Me.customer_Button34_TillFloat.UseVisualStyleBackColor = False
        '
        'customer_Button35_TillFloat
        '
        Me.customer_Button35_TillFloat.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.customer_Button35_TillFloat.FlatAppearance.BorderSize = 0
        Me.customer_Button35_TillFloat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button35_TillFloat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button35_TillFloat.ForeColor = System.Drawing.Color.White
        Me.customer_Button35_TillFloat.Location = New System.Drawing.Point(425, 268)
        Me.customer_Button35_TillFloat.Name = "customer_Button35_TillFloat"
        Me.customer_Button35_TillFloat.Size = New System.Drawing.Size(80, 55)
        Me.customer_Button35_TillFloat.TabIndex = 1115
        Me.customer_Button35_TillFloat.Text = "5"
        Me.customer_Button35_TillFloat.UseVisualStyleBackColor = False
        '
        'customer_Button36_TillFloat
        '
        Me.customer_Button36_TillFloat.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.customer_Button36_TillFloat.FlatAppearance.BorderSize = 0
        Me.customer_Button36_TillFloat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button36_TillFloat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button36_TillFloat.ForeColor = System.Drawing.Color.White
        Me.customer_Button36_TillFloat.Location = New System.Drawing.Point(344, 268)
        Me.customer_Button36_TillFloat.Name = "customer_Button36_TillFloat"
        Me.customer_Button36_TillFloat.Size = New System.Drawing.Size(80, 55)
        Me.customer_Button36_TillFloat.TabIndex = 1114
        Me.customer_Button36_TillFloat.Text = "4"
        Me.customer_Button36_TillFloat.UseVisualStyleBackColor = False
        '
        'customer_Button37_TillFloat
        '
        Me.customer_Button37_TillFloat.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.customer_Button37_TillFloat.FlatAppearance.BorderSize = 0
        Me.customer_Button37_TillFloat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button37_TillFloat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button37_TillFloat.ForeColor = System.Drawing.Color.White
        Me.customer_Button37_TillFloat.Location = New System.Drawing.Point(506, 324)
        Me.customer_Button37_TillFloat.Name = "customer_Button37_TillFloat"
        Me.customer_Button37_TillFloat.Size = New System.Drawing.Size(80, 55)
        Me.customer_Button37_TillFloat.TabIndex = 1113
        Me.customer_Button37_TillFloat.Text = "3"
        Me.customer_Button37_TillFloat.UseVisualStyleBackColor = False
        '
        'customer_Button38_TillFloat
        '
        Me.customer_Button38_TillFloat.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.customer_Button38_TillFloat.FlatAppearance.BorderSize = 0
        Me.customer_Button38_TillFloat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button38_TillFloat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button38_TillFloat.ForeColor = System.Drawing.Color.White
        Me.customer_Button38_TillFloat.Location = New System.Drawing.Point(425, 324)
        Me.customer_Button38_TillFloat.Name = "customer_Button38_TillFloat"
        Me.customer_Button38_TillFloat.Size = New System.Drawing.Size(80, 55)
        Me.customer_Button38_TillFloat.TabIndex = 1112
        Me.customer_Button38_TillFloat.Text = "2"
        Me.customer_Button38_TillFloat.UseVisualStyleBackColor = False
        '
        'customer_Button39_TillFloat
        '
        Me.customer_Button39_TillFloat.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.customer_Button39_TillFloat.FlatAppearance.BorderSize = 0
        Me.customer_Button39_TillFloat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button39_TillFloat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button39_TillFloat.ForeColor = System.Drawing.Color.White
        Me.customer_Button39_TillFloat.Location = New System.Drawing.Point(344, 324)
        Me.customer_Button39_TillFloat.Name = "customer_Button39_TillFloat"
        Me.customer_Button39_TillFloat.Size = New System.Drawing.Size(80, 55)
        Me.customer_Button39_TillFloat.TabIndex = 1111
        Me.customer_Button39_TillFloat.Text = "1"
        Me.customer_Button39_TillFloat.UseVisualStyleBackColor = False
        '
        't_float_TillFloat
        '
        Me.t_float_TillFloat.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_float_TillFloat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_float_TillFloat.Font = New System.Drawing.Font("Segoe UI", 15.75!)
        Me.t_float_TillFloat.ForeColor = System.Drawing.Color.White
        Me.t_float_TillFloat.Location = New System.Drawing.Point(499, 164)
        Me.t_float_TillFloat.Name = "t_float_TillFloat"
        Me.t_float_TillFloat.Size = New System.Drawing.Size(87, 35)
        Me.t_float_TillFloat.TabIndex = 1109
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.DarkGray
        Me.Label131.Location = New System.Drawing.Point(338, 138)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(253, 17)
        Me.Label131.TabIndex = 1108
        Me.Label131.Text = "How much money was left in the till (Float)"
        '
        'btnOkTillFloat
        '
        Me.btnOkTillFloat.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.btnOkTillFloat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnOkTillFloat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOkTillFloat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOkTillFloat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnOkTillFloat.Location = New System.Drawing.Point(344, 436)
        Me.btnOkTillFloat.Name = "btnOkTillFloat"
        Me.btnOkTillFloat.Size = New System.Drawing.Size(242, 69)
        Me.btnOkTillFloat.TabIndex = 1107
        Me.btnOkTillFloat.Text = "OK"
        Me.btnOkTillFloat.UseVisualStyleBackColor = False
        '
        'btnCloseTillFloat
        '
        Me.btnCloseTillFloat.BackColor = System.Drawing.Color.White
        Me.btnCloseTillFloat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCloseTillFloat.FlatAppearance.BorderSize = 0
        Me.btnCloseTillFloat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseTillFloat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCloseTillFloat.ForeColor = System.Drawing.Color.Black
        Me.btnCloseTillFloat.Location = New System.Drawing.Point(700, 47)
        Me.btnCloseTillFloat.Name = "btnCloseTillFloat"
        Me.btnCloseTillFloat.Size = New System.Drawing.Size(129, 80)
        Me.btnCloseTillFloat.TabIndex = 858
        Me.btnCloseTillFloat.Text = "&Cancel (Esc)"
        Me.btnCloseTillFloat.UseVisualStyleBackColor = False
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.TextBox18.Location = New System.Drawing.Point(3000, 22)
        Me.TextBox18.Multiline = True
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(348, 152)
        Me.TextBox18.TabIndex = 958
        '
        'xPanel_Error
        '
        Me.xPanel_Error.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_Error.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_Error.Controls.Add(Me.inner_Error)
        Me.xPanel_Error.Controls.Add(Me.TextBox19)
        Me.xPanel_Error.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.xPanel_Error.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_Error.Name = "xPanel_Error"
        Me.xPanel_Error.Size = New System.Drawing.Size(1000, 723)
        Me.xPanel_Error.TabIndex = 915
        '
        'inner_Error
        '
        Me.inner_Error.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_Error.Controls.Add(Me.lblError_Error)
        Me.inner_Error.Controls.Add(Me.PictureBox2)
        Me.inner_Error.Controls.Add(Me.btnCancel_Error)
        Me.inner_Error.Controls.Add(Me.btnOk_Error)
        Me.inner_Error.Location = New System.Drawing.Point(20, 0)
        Me.inner_Error.Name = "inner_Error"
        Me.inner_Error.Size = New System.Drawing.Size(960, 723)
        Me.inner_Error.TabIndex = 967
        '
        'lblError_Error
        '
        Me.lblError_Error.AutoSize = True
        Me.lblError_Error.BackColor = System.Drawing.Color.Transparent
        Me.lblError_Error.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.lblError_Error.ForeColor = System.Drawing.Color.White
        Me.lblError_Error.Location = New System.Drawing.Point(158, 219)
        Me.lblError_Error.Name = "lblError_Error"
        Me.lblError_Error.Size = New System.Drawing.Size(45, 20)
        Me.lblError_Error.TabIndex = 861
        Me.lblError_Error.Text = "XXXX"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources._error
        Me.PictureBox2.Location = New System.Drawing.Point(14, 17)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(126, 127)
        Me.PictureBox2.TabIndex = 859
        Me.PictureBox2.TabStop = False
        '
        'btnCancel_Error
        '
        Me.btnCancel_Error.BackColor = System.Drawing.Color.White
        Me.btnCancel_Error.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancel_Error.FlatAppearance.BorderSize = 0
        Me.btnCancel_Error.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel_Error.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel_Error.ForeColor = System.Drawing.Color.Black
        Me.btnCancel_Error.Location = New System.Drawing.Point(534, 608)
        Me.btnCancel_Error.Name = "btnCancel_Error"
        Me.btnCancel_Error.Size = New System.Drawing.Size(129, 80)
        Me.btnCancel_Error.TabIndex = 858
        Me.btnCancel_Error.Text = "&Cancel"
        Me.btnCancel_Error.UseVisualStyleBackColor = False
        '
        'btnOk_Error
        '
        Me.btnOk_Error.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.btnOk_Error.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnOk_Error.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk_Error.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOk_Error.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnOk_Error.Location = New System.Drawing.Point(663, 585)
        Me.btnOk_Error.Name = "btnOk_Error"
        Me.btnOk_Error.Size = New System.Drawing.Size(256, 103)
        Me.btnOk_Error.TabIndex = 814
        Me.btnOk_Error.Text = "Ok"
        Me.btnOk_Error.UseVisualStyleBackColor = False
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.TextBox19.Location = New System.Drawing.Point(3000, 22)
        Me.TextBox19.Multiline = True
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(348, 152)
        Me.TextBox19.TabIndex = 958
        '
        'xPanel_Trial
        '
        Me.xPanel_Trial.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_Trial.Controls.Add(Me.Panel19)
        Me.xPanel_Trial.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_Trial.Name = "xPanel_Trial"
        Me.xPanel_Trial.Size = New System.Drawing.Size(817, 573)
        Me.xPanel_Trial.TabIndex = 916
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Panel19.Controls.Add(Me.Panel20)
        Me.Panel19.Controls.Add(Me.lblHeader)
        Me.Panel19.Controls.Add(Me.btnBackoffice)
        Me.Panel19.Controls.Add(Me.btnInformation)
        Me.Panel19.Controls.Add(Me.Label132)
        Me.Panel19.Controls.Add(Me.Label133)
        Me.Panel19.Controls.Add(Me.Label134)
        Me.Panel19.Controls.Add(Me.Label135)
        Me.Panel19.Controls.Add(Me.Label136)
        Me.Panel19.Controls.Add(Me.Label137)
        Me.Panel19.Location = New System.Drawing.Point(11, 12)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(793, 546)
        Me.Panel19.TabIndex = 880
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel20.Controls.Add(Me.lnkBuyNow)
        Me.Panel20.Controls.Add(Me.panel_trial_2)
        Me.Panel20.Controls.Add(Me.panel_trial_1)
        Me.Panel20.Controls.Add(Me.lblQuestion)
        Me.Panel20.Controls.Add(Me.pnlTop)
        Me.Panel20.Controls.Add(Me.pnlBottom)
        Me.Panel20.Controls.Add(Me.btnOkayGotIt)
        Me.Panel20.Location = New System.Drawing.Point(132, 58)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(646, 475)
        Me.Panel20.TabIndex = 858
        '
        'lnkBuyNow
        '
        Me.lnkBuyNow.AutoSize = True
        Me.lnkBuyNow.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        Me.lnkBuyNow.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkBuyNow.Location = New System.Drawing.Point(520, 253)
        Me.lnkBuyNow.Name = "lnkBuyNow"
        Me.lnkBuyNow.Size = New System.Drawing.Size(75, 23)
        Me.lnkBuyNow.TabIndex = 760
        Me.lnkBuyNow.TabStop = True
        Me.lnkBuyNow.Text = "Buy now"
        '
        'panel_trial_2
        '
        Me.panel_trial_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.panel_trial_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.panel_trial_2.Font = New System.Drawing.Font("Segoe UI", 18.0!)
        Me.panel_trial_2.ForeColor = System.Drawing.Color.DimGray
        Me.panel_trial_2.Location = New System.Drawing.Point(56, 214)
        Me.panel_trial_2.Multiline = True
        Me.panel_trial_2.Name = "panel_trial_2"
        Me.panel_trial_2.ReadOnly = True
        Me.panel_trial_2.Size = New System.Drawing.Size(563, 78)
        Me.panel_trial_2.TabIndex = 759
        Me.panel_trial_2.Text = "You can activate your software at anytime, pay weekly for as little as $29 a week" & Global.Microsoft.VisualBasic.ChrW(46)
        Me.panel_trial_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'panel_trial_1
        '
        Me.panel_trial_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.panel_trial_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.panel_trial_1.Font = New System.Drawing.Font("Segoe UI", 18.0!)
        Me.panel_trial_1.ForeColor = System.Drawing.Color.White
        Me.panel_trial_1.Location = New System.Drawing.Point(56, 90)
        Me.panel_trial_1.Multiline = True
        Me.panel_trial_1.Name = "panel_trial_1"
        Me.panel_trial_1.ReadOnly = True
        Me.panel_trial_1.Size = New System.Drawing.Size(563, 211)
        Me.panel_trial_1.TabIndex = 758
        Me.panel_trial_1.Text = "Please note that this free version uses an online database. It is ""much slower"" than th" & _
            "e live/activated version."
        Me.panel_trial_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblQuestion
        '
        Me.lblQuestion.AutoSize = True
        Me.lblQuestion.BackColor = System.Drawing.Color.Transparent
        Me.lblQuestion.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.lblQuestion.ForeColor = System.Drawing.Color.Silver
        Me.lblQuestion.Location = New System.Drawing.Point(26, 20)
        Me.lblQuestion.Name = "lblQuestion"
        Me.lblQuestion.Size = New System.Drawing.Size(0, 21)
        Me.lblQuestion.TabIndex = 756
        Me.lblQuestion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlTop
        '
        Me.pnlTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.pnlTop.Location = New System.Drawing.Point(204, 54)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(275, 10)
        Me.pnlTop.TabIndex = 754
        '
        'pnlBottom
        '
        Me.pnlBottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.pnlBottom.Location = New System.Drawing.Point(204, 325)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(275, 10)
        Me.pnlBottom.TabIndex = 755
        '
        'btnOkayGotIt
        '
        Me.btnOkayGotIt.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnOkayGotIt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnOkayGotIt.FlatAppearance.BorderSize = 0
        Me.btnOkayGotIt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOkayGotIt.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btnOkayGotIt.ForeColor = System.Drawing.Color.White
        Me.btnOkayGotIt.Location = New System.Drawing.Point(424, 384)
        Me.btnOkayGotIt.Name = "btnOkayGotIt"
        Me.btnOkayGotIt.Size = New System.Drawing.Size(205, 75)
        Me.btnOkayGotIt.TabIndex = 722
        Me.btnOkayGotIt.Text = "&Okay, Got it >>"
        Me.btnOkayGotIt.UseVisualStyleBackColor = False
        '
        'lblHeader
        '
        Me.lblHeader.AutoSize = True
        Me.lblHeader.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblHeader.Location = New System.Drawing.Point(127, 10)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(374, 38)
        Me.lblHeader.TabIndex = 855
        Me.lblHeader.Text = "Important information"
        '
        'btnBackoffice
        '
        Me.btnBackoffice.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnBackoffice.BackgroundImage = My.Resources.Resources.Admin
        Me.btnBackoffice.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnBackoffice.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBackoffice.FlatAppearance.BorderSize = 2
        Me.btnBackoffice.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnBackoffice.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnBackoffice.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnBackoffice.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.btnBackoffice.ForeColor = System.Drawing.Color.Transparent
        Me.btnBackoffice.Location = New System.Drawing.Point(2, 125)
        Me.btnBackoffice.Name = "btnBackoffice"
        Me.btnBackoffice.Size = New System.Drawing.Size(128, 50)
        Me.btnBackoffice.TabIndex = 854
        Me.btnBackoffice.Text = "BackOffice"
        Me.btnBackoffice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBackoffice.UseVisualStyleBackColor = False
        '
        'btnInformation
        '
        Me.btnInformation.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnInformation.BackgroundImage = My.Resources.Resources.information_new
        Me.btnInformation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnInformation.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnInformation.FlatAppearance.BorderSize = 2
        Me.btnInformation.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnInformation.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnInformation.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnInformation.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.btnInformation.ForeColor = System.Drawing.Color.Transparent
        Me.btnInformation.Location = New System.Drawing.Point(22, 58)
        Me.btnInformation.Name = "btnInformation"
        Me.btnInformation.Size = New System.Drawing.Size(90, 61)
        Me.btnInformation.TabIndex = 853
        Me.btnInformation.UseVisualStyleBackColor = False
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.BackColor = System.Drawing.Color.Transparent
        Me.Label132.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label132.Location = New System.Drawing.Point(831, 10)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(11, 17)
        Me.Label132.TabIndex = 190
        Me.Label132.Text = "|"
        Me.Label132.Visible = False
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.BackColor = System.Drawing.Color.Transparent
        Me.Label133.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label133.Location = New System.Drawing.Point(791, 9)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(11, 17)
        Me.Label133.TabIndex = 189
        Me.Label133.Text = "|"
        Me.Label133.Visible = False
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.Black
        Me.Label134.Location = New System.Drawing.Point(808, 10)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(86, 17)
        Me.Label134.TabIndex = 186
        Me.Label134.Text = "Sell (inc. GST)"
        Me.Label134.Visible = False
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.Black
        Me.Label135.Location = New System.Drawing.Point(807, 9)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(39, 17)
        Me.Label135.TabIndex = 185
        Me.Label135.Text = "Stock"
        Me.Label135.Visible = False
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.Black
        Me.Label136.Location = New System.Drawing.Point(831, 9)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(42, 17)
        Me.Label136.TabIndex = 184
        Me.Label136.Text = "Line 1"
        Me.Label136.Visible = False
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.BackColor = System.Drawing.Color.Transparent
        Me.Label137.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.Black
        Me.Label137.Location = New System.Drawing.Point(808, 10)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(47, 17)
        Me.Label137.TabIndex = 175
        Me.Label137.Text = "Picture"
        Me.Label137.Visible = False
        '
        'xPanel_OnlineLogs
        '
        Me.xPanel_OnlineLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_OnlineLogs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_OnlineLogs.Controls.Add(Me.inner_OnlineLogs)
        Me.xPanel_OnlineLogs.Controls.Add(Me.btnCloseiTakeOut)
        Me.xPanel_OnlineLogs.Controls.Add(Me.lnkiTakeOutSample)
        Me.xPanel_OnlineLogs.Controls.Add(Me.lnkiTakeOut)
        Me.xPanel_OnlineLogs.Controls.Add(Me.PictureBox3)
        Me.xPanel_OnlineLogs.Controls.Add(Me.Label154)
        Me.xPanel_OnlineLogs.Controls.Add(Me.Label153)
        Me.xPanel_OnlineLogs.Controls.Add(Me.TextBox20)
        Me.xPanel_OnlineLogs.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.xPanel_OnlineLogs.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_OnlineLogs.Name = "xPanel_OnlineLogs"
        Me.xPanel_OnlineLogs.Size = New System.Drawing.Size(858, 630)
        Me.xPanel_OnlineLogs.TabIndex = 917
        '
        'inner_OnlineLogs
        '
        Me.inner_OnlineLogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_OnlineLogs.Controls.Add(Me.btnMinimize)
        Me.inner_OnlineLogs.Controls.Add(Me.btnInviteSMS)
        Me.inner_OnlineLogs.Controls.Add(Me.btnFirst_OnlineLogs)
        Me.inner_OnlineLogs.Controls.Add(Me.btnNext_OnlineLogs)
        Me.inner_OnlineLogs.Controls.Add(Me.btnPrevious_OnlineLogs)
        Me.inner_OnlineLogs.Controls.Add(Me.Panel10_OnlineLogs)
        Me.inner_OnlineLogs.Controls.Add(Me.Panel8_OnlineLogs)
        Me.inner_OnlineLogs.Controls.Add(Me.Panel6_OnlineLogs)
        Me.inner_OnlineLogs.Controls.Add(Me.btnRefresh_OnlineLogs)
        Me.inner_OnlineLogs.Controls.Add(Me.Panel4_OnlineLogs)
        Me.inner_OnlineLogs.Controls.Add(Me.btnClose_OnlineLogs)
        Me.inner_OnlineLogs.Location = New System.Drawing.Point(14, 0)
        Me.inner_OnlineLogs.Name = "inner_OnlineLogs"
        Me.inner_OnlineLogs.Size = New System.Drawing.Size(830, 630)
        Me.inner_OnlineLogs.TabIndex = 967
        '
        'btnMinimize
        '
        Me.btnMinimize.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnMinimize.BackgroundImage = My.Resources.Resources.[switch]
        Me.btnMinimize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMinimize.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.btnMinimize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMinimize.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.btnMinimize.ForeColor = System.Drawing.Color.White
        Me.btnMinimize.Location = New System.Drawing.Point(96, 0)
        Me.btnMinimize.Name = "btnMinimize"
        Me.btnMinimize.Size = New System.Drawing.Size(36, 53)
        Me.btnMinimize.TabIndex = 862
        Me.btnMinimize.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnMinimize.UseVisualStyleBackColor = False
        '
        'btnInviteSMS
        '
        Me.btnInviteSMS.BackColor = System.Drawing.Color.Transparent
        Me.btnInviteSMS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnInviteSMS.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnInviteSMS.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnInviteSMS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnInviteSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInviteSMS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInviteSMS.ForeColor = System.Drawing.Color.Transparent
        Me.btnInviteSMS.Location = New System.Drawing.Point(740, 583)
        Me.btnInviteSMS.Name = "btnInviteSMS"
        Me.btnInviteSMS.Size = New System.Drawing.Size(87, 44)
        Me.btnInviteSMS.TabIndex = 775
        Me.btnInviteSMS.Text = "iTakeOut Invite"
        Me.btnInviteSMS.UseVisualStyleBackColor = False
        '
        'btnFirst_OnlineLogs
        '
        Me.btnFirst_OnlineLogs.BackColor = System.Drawing.Color.Transparent
        Me.btnFirst_OnlineLogs.BackgroundImage = My.Resources.Resources.doFirst
        Me.btnFirst_OnlineLogs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnFirst_OnlineLogs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnFirst_OnlineLogs.FlatAppearance.BorderSize = 2
        Me.btnFirst_OnlineLogs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFirst_OnlineLogs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFirst_OnlineLogs.ForeColor = System.Drawing.Color.Transparent
        Me.btnFirst_OnlineLogs.Location = New System.Drawing.Point(624, 587)
    End Sub

End Class
