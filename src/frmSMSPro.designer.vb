<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSMSPro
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSMSPro))
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSelect4 = New System.Windows.Forms.Button()
        Me.btnSelect3 = New System.Windows.Forms.Button()
        Me.btnSelect2 = New System.Windows.Forms.Button()
        Me.btnSelect1 = New System.Windows.Forms.Button()
        Me.btnActivateSMSPro = New System.Windows.Forms.Button()
        Me.lnkRecharge = New System.Windows.Forms.LinkLabel()
        Me.lblCustomerID = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.lblCostNow = New System.Windows.Forms.Label()
        Me.lblRemaining = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblWordCount = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.t_sms = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnSendSMS = New System.Windows.Forms.Button()
        Me.dgSales = New System.Windows.Forms.DataGridView()
        CType(Me.dgSales, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.btnCancel.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Location = New System.Drawing.Point(26, 482)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(87, 40)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Close"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnSelect4
        '
        Me.btnSelect4.BackColor = System.Drawing.Color.Transparent
        Me.btnSelect4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSelect4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSelect4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSelect4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSelect4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelect4.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.btnSelect4.ForeColor = System.Drawing.Color.Transparent
        Me.btnSelect4.Location = New System.Drawing.Point(643, 208)
        Me.btnSelect4.Name = "btnSelect4"
        Me.btnSelect4.Size = New System.Drawing.Size(84, 38)
        Me.btnSelect4.TabIndex = 778
        Me.btnSelect4.Text = "Deselect All"
        Me.btnSelect4.UseVisualStyleBackColor = False
        '
        'btnSelect3
        '
        Me.btnSelect3.BackColor = System.Drawing.Color.Transparent
        Me.btnSelect3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSelect3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSelect3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSelect3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSelect3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelect3.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.btnSelect3.ForeColor = System.Drawing.Color.Transparent
        Me.btnSelect3.Location = New System.Drawing.Point(570, 208)
        Me.btnSelect3.Name = "btnSelect3"
        Me.btnSelect3.Size = New System.Drawing.Size(74, 38)
        Me.btnSelect3.TabIndex = 777
        Me.btnSelect3.Text = "Select All"
        Me.btnSelect3.UseVisualStyleBackColor = False
        '
        'btnSelect2
        '
        Me.btnSelect2.BackColor = System.Drawing.Color.Transparent
        Me.btnSelect2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSelect2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSelect2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSelect2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSelect2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelect2.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.btnSelect2.ForeColor = System.Drawing.Color.Transparent
        Me.btnSelect2.Location = New System.Drawing.Point(302, 208)
        Me.btnSelect2.Name = "btnSelect2"
        Me.btnSelect2.Size = New System.Drawing.Size(82, 38)
        Me.btnSelect2.TabIndex = 776
        Me.btnSelect2.Text = "Deselect All"
        Me.btnSelect2.UseVisualStyleBackColor = False
        '
        'btnSelect1
        '
        Me.btnSelect1.BackColor = System.Drawing.Color.Transparent
        Me.btnSelect1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSelect1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSelect1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSelect1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSelect1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelect1.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.btnSelect1.ForeColor = System.Drawing.Color.Transparent
        Me.btnSelect1.Location = New System.Drawing.Point(229, 208)
        Me.btnSelect1.Name = "btnSelect1"
        Me.btnSelect1.Size = New System.Drawing.Size(74, 38)
        Me.btnSelect1.TabIndex = 775
        Me.btnSelect1.Text = "Select All"
        Me.btnSelect1.UseVisualStyleBackColor = False
        '
        'btnActivateSMSPro
        '
        Me.btnActivateSMSPro.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.btnActivateSMSPro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnActivateSMSPro.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.btnActivateSMSPro.FlatAppearance.BorderSize = 0
        Me.btnActivateSMSPro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnActivateSMSPro.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActivateSMSPro.ForeColor = System.Drawing.Color.White
        Me.btnActivateSMSPro.Location = New System.Drawing.Point(118, 136)
        Me.btnActivateSMSPro.Name = "btnActivateSMSPro"
        Me.btnActivateSMSPro.Size = New System.Drawing.Size(215, 55)
        Me.btnActivateSMSPro.TabIndex = 774
        Me.btnActivateSMSPro.Text = "CLICK TO ACTIVATE ACCOUNT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(then wait 3-5 seconds, needs Inter" & _
            "net)"
        Me.btnActivateSMSPro.UseVisualStyleBackColor = False
        '
        'lnkRecharge
        '
        Me.lnkRecharge.AutoSize = True
        Me.lnkRecharge.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lnkRecharge.LinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lnkRecharge.Location = New System.Drawing.Point(760, 428)
        Me.lnkRecharge.Name = "lnkRecharge"
        Me.lnkRecharge.Size = New System.Drawing.Size(65, 19)
        Me.lnkRecharge.TabIndex = 773
        Me.lnkRecharge.TabStop = True
        Me.lnkRecharge.Text = "Recharge"
        '
        'lblCustomerID
        '
        Me.lblCustomerID.AutoSize = True
        Me.lblCustomerID.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomerID.Font = New System.Drawing.Font("Segoe UI", 18.75!)
        Me.lblCustomerID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblCustomerID.Location = New System.Drawing.Point(185, 103)
        Me.lblCustomerID.Name = "lblCustomerID"
        Me.lblCustomerID.Size = New System.Drawing.Size(93, 35)
        Me.lblCustomerID.TabIndex = 772
        Me.lblCustomerID.Text = "000000"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(162, 88)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(133, 17)
        Me.Label13.TabIndex = 771
        Me.Label13.Text = "YOUR CUSTOMER ID:"
        '
        'ListBox2
        '
        Me.ListBox2.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 21
        Me.ListBox2.Location = New System.Drawing.Point(423, 245)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ListBox2.Size = New System.Drawing.Size(305, 277)
        Me.ListBox2.TabIndex = 770
        '
        'lblCostNow
        '
        Me.lblCostNow.AutoSize = True
        Me.lblCostNow.BackColor = System.Drawing.Color.Transparent
        Me.lblCostNow.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.lblCostNow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lblCostNow.Location = New System.Drawing.Point(931, 380)
        Me.lblCostNow.Name = "lblCostNow"
        Me.lblCostNow.Size = New System.Drawing.Size(19, 21)
        Me.lblCostNow.TabIndex = 769
        Me.lblCostNow.Text = "0"
        '
        'lblRemaining
        '
        Me.lblRemaining.AutoSize = True
        Me.lblRemaining.BackColor = System.Drawing.Color.Transparent
        Me.lblRemaining.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.lblRemaining.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lblRemaining.Location = New System.Drawing.Point(931, 406)
        Me.lblRemaining.Name = "lblRemaining"
        Me.lblRemaining.Size = New System.Drawing.Size(19, 21)
        Me.lblRemaining.TabIndex = 768
        Me.lblRemaining.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(761, 383)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(173, 17)
        Me.Label10.TabIndex = 767
        Me.Label10.Text = "SMS Cost for this campaign:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(761, 406)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(141, 17)
        Me.Label9.TabIndex = 766
        Me.Label9.Text = "SMS Credit Remaining:"
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 21
        Me.ListBox1.Location = New System.Drawing.Point(133, 245)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ListBox1.Size = New System.Drawing.Size(251, 277)
        Me.ListBox1.TabIndex = 765
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(420, 225)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(137, 20)
        Me.Label7.TabIndex = 763
        Me.Label7.Text = "Booking Customers"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(130, 222)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 20)
        Me.Label6.TabIndex = 762
        Me.Label6.Text = "Customers"
        '
        'lblWordCount
        '
        Me.lblWordCount.AutoSize = True
        Me.lblWordCount.BackColor = System.Drawing.Color.Transparent
        Me.lblWordCount.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWordCount.ForeColor = System.Drawing.Color.Gray
        Me.lblWordCount.Location = New System.Drawing.Point(782, 155)
        Me.lblWordCount.Name = "lblWordCount"
        Me.lblWordCount.Size = New System.Drawing.Size(145, 17)
        Me.lblWordCount.TabIndex = 761
        Me.lblWordCount.Text = "Character count (0/140)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(454, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 21)
        Me.Label4.TabIndex = 759
        Me.Label4.Text = "SMS"
        '
        't_sms
        '
        Me.t_sms.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_sms.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_sms.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_sms.ForeColor = System.Drawing.Color.White
        Me.t_sms.Location = New System.Drawing.Point(457, 83)
        Me.t_sms.Multiline = True
        Me.t_sms.Name = "t_sms"
        Me.t_sms.Size = New System.Drawing.Size(449, 70)
        Me.t_sms.TabIndex = 758
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(497, 59)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(17, 21)
        Me.Label16.TabIndex = 760
        Me.Label16.Text = "*"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.Label8.ForeColor = System.Drawing.Color.Gray
        Me.Label8.Location = New System.Drawing.Point(22, 34)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(320, 21)
        Me.Label8.TabIndex = 753
        Me.Label8.Text = "SMSPRO Brought to you by ELRODEX Pty Ltd."
        '
        'btnSendSMS
        '
        Me.btnSendSMS.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnSendSMS.BackgroundImage = My.Resources.Resources.sendSMS
        Me.btnSendSMS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSendSMS.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnSendSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendSMS.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.btnSendSMS.ForeColor = System.Drawing.Color.Transparent
        Me.btnSendSMS.Location = New System.Drawing.Point(764, 461)
        Me.btnSendSMS.Name = "btnSendSMS"
        Me.btnSendSMS.Size = New System.Drawing.Size(163, 57)
        Me.btnSendSMS.TabIndex = 742
        Me.btnSendSMS.Text = ".Send SMS"
        Me.btnSendSMS.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnSendSMS.UseVisualStyleBackColor = False
        '
        'dgSales
        '
        Me.dgSales.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgSales.Location = New System.Drawing.Point(113, 558)
        Me.dgSales.Name = "dgSales"
        Me.dgSales.Size = New System.Drawing.Size(21, 19)
        Me.dgSales.TabIndex = 744
        Me.dgSales.Visible = False
        '
        'frmSMSPro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(989, 593)
        Me.Controls.Add(Me.btnSelect4)
        Me.Controls.Add(Me.dgSales)
        Me.Controls.Add(Me.btnSelect3)
        Me.Controls.Add(Me.btnSelect2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnSelect1)
        Me.Controls.Add(Me.btnActivateSMSPro)
        Me.Controls.Add(Me.lnkRecharge)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblCustomerID)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.btnSendSMS)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblCostNow)
        Me.Controls.Add(Me.lblRemaining)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.t_sms)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lblWordCount)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmSMSPro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SMSPRO | Customer Loyalty"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgSales, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSendSMS As System.Windows.Forms.Button
    Friend WithEvents dgSales As System.Windows.Forms.DataGridView
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents t_sms As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblWordCount As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents lblCostNow As System.Windows.Forms.Label
    Friend WithEvents lblRemaining As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lnkRecharge As System.Windows.Forms.LinkLabel
    Friend WithEvents lblCustomerID As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents btnActivateSMSPro As System.Windows.Forms.Button
    Friend WithEvents btnSelect4 As System.Windows.Forms.Button
    Friend WithEvents btnSelect3 As System.Windows.Forms.Button
    Friend WithEvents btnSelect2 As System.Windows.Forms.Button
    Friend WithEvents btnSelect1 As System.Windows.Forms.Button
End Class
