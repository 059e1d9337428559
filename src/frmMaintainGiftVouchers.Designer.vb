<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMaintainGiftVouchers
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaintainGiftVouchers))
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.t_theID = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.t_name = New System.Windows.Forms.TextBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.t_voucherID = New System.Windows.Forms.TextBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboExpiresIn = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.t_value = New System.Windows.Forms.TextBox()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblCreated = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblRemaining = New System.Windows.Forms.Label()
        Me.btnCharity = New System.Windows.Forms.Button()
        Me.btnPayPal = New System.Windows.Forms.Button()
        Me.lbl_deposit = New System.Windows.Forms.Label()
        Me.btnVisa = New System.Windows.Forms.Button()
        Me.btnMastercard = New System.Windows.Forms.Button()
        Me.btnAmex = New System.Windows.Forms.Button()
        Me.btnEftpos = New System.Windows.Forms.Button()
        Me.btnCash = New System.Windows.Forms.Button()
        Me.btn50Dollars_2 = New System.Windows.Forms.Button()
        Me.btn20Dollars_2 = New System.Windows.Forms.Button()
        Me.btn_7 = New System.Windows.Forms.Button()
        Me.btn10Dollars_2 = New System.Windows.Forms.Button()
        Me.btn_8 = New System.Windows.Forms.Button()
        Me.btn5Dollars_2 = New System.Windows.Forms.Button()
        Me.btn_9 = New System.Windows.Forms.Button()
        Me.btn_4 = New System.Windows.Forms.Button()
        Me.btn_5 = New System.Windows.Forms.Button()
        Me.btn_6 = New System.Windows.Forms.Button()
        Me.btn_1 = New System.Windows.Forms.Button()
        Me.btn_2 = New System.Windows.Forms.Button()
        Me.btn_3 = New System.Windows.Forms.Button()
        Me.btn_0 = New System.Windows.Forms.Button()
        Me.btn_Dot = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.t_phone = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.t_from = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblPayHow = New System.Windows.Forms.Label()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.t_theID)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox6.Location = New System.Drawing.Point(486, 2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(342, 61)
        Me.GroupBox6.TabIndex = 155
        Me.GroupBox6.TabStop = False
        '
        't_theID
        '
        Me.t_theID.AutoSize = True
        Me.t_theID.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_theID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.t_theID.Location = New System.Drawing.Point(182, 15)
        Me.t_theID.Name = "t_theID"
        Me.t_theID.Size = New System.Drawing.Size(93, 38)
        Me.t_theID.TabIndex = 1
        Me.t_theID.Text = "NEW"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label23.Location = New System.Drawing.Point(3, 14)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(190, 38)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "VOUCHER:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(84, 114)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 17)
        Me.Label1.TabIndex = 322
        Me.Label1.Text = "To:"
        '
        't_name
        '
        Me.t_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_name.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_name.ForeColor = System.Drawing.Color.White
        Me.t_name.Location = New System.Drawing.Point(118, 108)
        Me.t_name.Name = "t_name"
        Me.t_name.Size = New System.Drawing.Size(176, 25)
        Me.t_name.TabIndex = 1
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
        Me.btnSave.Location = New System.Drawing.Point(686, 445)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(142, 48)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "&Process && Print"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(41, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 17)
        Me.Label3.TabIndex = 339
        Me.Label3.Text = "Voucher #:"
        '
        't_voucherID
        '
        Me.t_voucherID.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_voucherID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_voucherID.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_voucherID.ForeColor = System.Drawing.Color.White
        Me.t_voucherID.Location = New System.Drawing.Point(118, 77)
        Me.t_voucherID.Name = "t_voucherID"
        Me.t_voucherID.Size = New System.Drawing.Size(67, 25)
        Me.t_voucherID.TabIndex = 0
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
        Me.btnSearch.Location = New System.Drawing.Point(423, 13)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(50, 50)
        Me.btnSearch.TabIndex = 8
        Me.btnSearch.Text = "F1"
        Me.btnSearch.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(577, 147)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 17)
        Me.Label4.TabIndex = 343
        Me.Label4.Text = "Expires In:"
        '
        'cboExpiresIn
        '
        Me.cboExpiresIn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExpiresIn.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboExpiresIn.FormattingEnabled = True
        Me.cboExpiresIn.Items.AddRange(New Object() {"1 Day", "1 Week", "2 Weeks", "1 Month", "2 Months", "3 Months", "6 Months", "1 Year", "2 Years", "3 Years", "10 Years"})
        Me.cboExpiresIn.Location = New System.Drawing.Point(650, 139)
        Me.cboExpiresIn.Name = "cboExpiresIn"
        Me.cboExpiresIn.Size = New System.Drawing.Size(176, 25)
        Me.cboExpiresIn.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(191, 89)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(109, 13)
        Me.Label5.TabIndex = 344
        Me.Label5.Text = "(scan voucher now!)"
        Me.Label5.Visible = False
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnDelete.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnDelete.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnDelete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.Transparent
        Me.btnDelete.Location = New System.Drawing.Point(118, 24)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(136, 39)
        Me.btnDelete.TabIndex = 765
        Me.btnDelete.Text = "&Delete Gift Voucher"
        Me.btnDelete.UseVisualStyleBackColor = False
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
        Me.btnCancel.Location = New System.Drawing.Point(605, 445)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(74, 48)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(115, 176)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(234, 13)
        Me.Label6.TabIndex = 767
        Me.Label6.Text = "* Voucher must be unique in your database."
        Me.Label6.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(67, 154)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 17)
        Me.Label7.TabIndex = 769
        Me.Label7.Text = "Value:"
        '
        't_value
        '
        Me.t_value.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_value.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.t_value.ForeColor = System.Drawing.Color.White
        Me.t_value.Location = New System.Drawing.Point(118, 140)
        Me.t_value.Name = "t_value"
        Me.t_value.ReadOnly = True
        Me.t_value.Size = New System.Drawing.Size(62, 30)
        Me.t_value.TabIndex = 4
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblStatus.Location = New System.Drawing.Point(552, 476)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(47, 17)
        Me.lblStatus.TabIndex = 337
        Me.lblStatus.Text = "Saved!"
        Me.lblStatus.Visible = False
        '
        'lblCreated
        '
        Me.lblCreated.AutoSize = True
        Me.lblCreated.BackColor = System.Drawing.Color.Transparent
        Me.lblCreated.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreated.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lblCreated.Location = New System.Drawing.Point(715, 167)
        Me.lblCreated.Name = "lblCreated"
        Me.lblCreated.Size = New System.Drawing.Size(22, 13)
        Me.lblCreated.TabIndex = 770
        Me.lblCreated.Text = "xxx"
        Me.lblCreated.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(158, 155)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 17)
        Me.Label2.TabIndex = 771
        Me.Label2.Text = "$"
        Me.Label2.Visible = False
        '
        'lblRemaining
        '
        Me.lblRemaining.AutoSize = True
        Me.lblRemaining.BackColor = System.Drawing.Color.Transparent
        Me.lblRemaining.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.lblRemaining.ForeColor = System.Drawing.Color.White
        Me.lblRemaining.Location = New System.Drawing.Point(158, 174)
        Me.lblRemaining.Name = "lblRemaining"
        Me.lblRemaining.Size = New System.Drawing.Size(0, 15)
        Me.lblRemaining.TabIndex = 772
        '
        'btnCharity
        '
        Me.btnCharity.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCharity.BackgroundImage = My.Resources.Resources.charity
        Me.btnCharity.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCharity.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnCharity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCharity.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCharity.ForeColor = System.Drawing.Color.White
        Me.btnCharity.Location = New System.Drawing.Point(693, 308)
        Me.btnCharity.Name = "btnCharity"
        Me.btnCharity.Size = New System.Drawing.Size(135, 55)
        Me.btnCharity.TabIndex = 801
        Me.btnCharity.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCharity.UseVisualStyleBackColor = False
        '
        'btnPayPal
        '
        Me.btnPayPal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPayPal.BackgroundImage = My.Resources.Resources.PayPal
        Me.btnPayPal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnPayPal.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnPayPal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPayPal.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPayPal.ForeColor = System.Drawing.Color.White
        Me.btnPayPal.Location = New System.Drawing.Point(554, 308)
        Me.btnPayPal.Name = "btnPayPal"
        Me.btnPayPal.Size = New System.Drawing.Size(139, 55)
        Me.btnPayPal.TabIndex = 800
        Me.btnPayPal.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPayPal.UseVisualStyleBackColor = False
        '
        'lbl_deposit
        '
        Me.lbl_deposit.AutoSize = True
        Me.lbl_deposit.BackColor = System.Drawing.Color.Transparent
        Me.lbl_deposit.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_deposit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lbl_deposit.Location = New System.Drawing.Point(171, 136)
        Me.lbl_deposit.Name = "lbl_deposit"
        Me.lbl_deposit.Size = New System.Drawing.Size(0, 13)
        Me.lbl_deposit.TabIndex = 799
        '
        'btnVisa
        '
        Me.btnVisa.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnVisa.BackgroundImage = My.Resources.Resources.visa
        Me.btnVisa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnVisa.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnVisa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVisa.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVisa.ForeColor = System.Drawing.Color.White
        Me.btnVisa.Location = New System.Drawing.Point(693, 196)
        Me.btnVisa.Name = "btnVisa"
        Me.btnVisa.Size = New System.Drawing.Size(135, 55)
        Me.btnVisa.TabIndex = 797
        Me.btnVisa.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnVisa.UseVisualStyleBackColor = False
        '
        'btnMastercard
        '
        Me.btnMastercard.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnMastercard.BackgroundImage = My.Resources.Resources.MasterCard
        Me.btnMastercard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnMastercard.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnMastercard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMastercard.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMastercard.ForeColor = System.Drawing.Color.White
        Me.btnMastercard.Location = New System.Drawing.Point(554, 196)
        Me.btnMastercard.Name = "btnMastercard"
        Me.btnMastercard.Size = New System.Drawing.Size(138, 111)
        Me.btnMastercard.TabIndex = 796
        Me.btnMastercard.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnMastercard.UseVisualStyleBackColor = False
        '
        'btnAmex
        '
        Me.btnAmex.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnAmex.BackgroundImage = My.Resources.Resources.amex
        Me.btnAmex.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnAmex.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAmex.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAmex.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAmex.ForeColor = System.Drawing.Color.White
        Me.btnAmex.Location = New System.Drawing.Point(693, 252)
        Me.btnAmex.Name = "btnAmex"
        Me.btnAmex.Size = New System.Drawing.Size(135, 55)
        Me.btnAmex.TabIndex = 795
        Me.btnAmex.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAmex.UseVisualStyleBackColor = False
        '
        'btnEftpos
        '
        Me.btnEftpos.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnEftpos.BackgroundImage = My.Resources.Resources.eftpos
        Me.btnEftpos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnEftpos.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnEftpos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEftpos.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.btnEftpos.ForeColor = System.Drawing.Color.White
        Me.btnEftpos.Location = New System.Drawing.Point(693, 364)
        Me.btnEftpos.Name = "btnEftpos"
        Me.btnEftpos.Size = New System.Drawing.Size(135, 75)
        Me.btnEftpos.TabIndex = 793
        Me.btnEftpos.Text = "Eftpos"
        Me.btnEftpos.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnEftpos.UseVisualStyleBackColor = False
        '
        'btnCash
        '
        Me.btnCash.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCash.BackgroundImage = My.Resources.Resources.payCash
        Me.btnCash.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCash.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnCash.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCash.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.btnCash.ForeColor = System.Drawing.Color.White
        Me.btnCash.Location = New System.Drawing.Point(554, 364)
        Me.btnCash.Name = "btnCash"
        Me.btnCash.Size = New System.Drawing.Size(138, 75)
        Me.btnCash.TabIndex = 794
        Me.btnCash.Text = "Cash"
        Me.btnCash.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCash.UseVisualStyleBackColor = False
        '
        'btn50Dollars_2
        '
        Me.btn50Dollars_2.BackColor = System.Drawing.Color.Gray
        Me.btn50Dollars_2.BackgroundImage = My.Resources.Resources._50Dollars
        Me.btn50Dollars_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn50Dollars_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn50Dollars_2.FlatAppearance.BorderSize = 0
        Me.btn50Dollars_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn50Dollars_2.ForeColor = System.Drawing.Color.White
        Me.btn50Dollars_2.Location = New System.Drawing.Point(293, 417)
        Me.btn50Dollars_2.Name = "btn50Dollars_2"
        Me.btn50Dollars_2.Size = New System.Drawing.Size(180, 74)
        Me.btn50Dollars_2.TabIndex = 792
        Me.btn50Dollars_2.UseVisualStyleBackColor = False
        '
        'btn20Dollars_2
        '
        Me.btn20Dollars_2.BackColor = System.Drawing.Color.Gray
        Me.btn20Dollars_2.BackgroundImage = My.Resources.Resources._20Dollars
        Me.btn20Dollars_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn20Dollars_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn20Dollars_2.FlatAppearance.BorderSize = 0
        Me.btn20Dollars_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn20Dollars_2.ForeColor = System.Drawing.Color.White
        Me.btn20Dollars_2.Location = New System.Drawing.Point(293, 344)
        Me.btn20Dollars_2.Name = "btn20Dollars_2"
        Me.btn20Dollars_2.Size = New System.Drawing.Size(180, 74)
        Me.btn20Dollars_2.TabIndex = 791
        Me.btn20Dollars_2.UseVisualStyleBackColor = False
        '
        'btn_7
        '
        Me.btn_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_7.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_7.FlatAppearance.BorderSize = 0
        Me.btn_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_7.ForeColor = System.Drawing.Color.White
        Me.btn_7.Location = New System.Drawing.Point(35, 200)
        Me.btn_7.Name = "btn_7"
        Me.btn_7.Size = New System.Drawing.Size(85, 72)
        Me.btn_7.TabIndex = 777
        Me.btn_7.Text = "7"
        Me.btn_7.UseVisualStyleBackColor = False
        '
        'btn10Dollars_2
        '
        Me.btn10Dollars_2.BackColor = System.Drawing.Color.Gray
        Me.btn10Dollars_2.BackgroundImage = My.Resources.Resources._10Dollars
        Me.btn10Dollars_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn10Dollars_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn10Dollars_2.FlatAppearance.BorderSize = 0
        Me.btn10Dollars_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn10Dollars_2.ForeColor = System.Drawing.Color.White
        Me.btn10Dollars_2.Location = New System.Drawing.Point(293, 271)
        Me.btn10Dollars_2.Name = "btn10Dollars_2"
        Me.btn10Dollars_2.Size = New System.Drawing.Size(180, 74)
        Me.btn10Dollars_2.TabIndex = 790
        Me.btn10Dollars_2.UseVisualStyleBackColor = False
        '
        'btn_8
        '
        Me.btn_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_8.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_8.FlatAppearance.BorderSize = 0
        Me.btn_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_8.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_8.ForeColor = System.Drawing.Color.White
        Me.btn_8.Location = New System.Drawing.Point(121, 200)
        Me.btn_8.Name = "btn_8"
        Me.btn_8.Size = New System.Drawing.Size(85, 72)
        Me.btn_8.TabIndex = 778
        Me.btn_8.Text = "8"
        Me.btn_8.UseVisualStyleBackColor = False
        '
        'btn5Dollars_2
        '
        Me.btn5Dollars_2.BackColor = System.Drawing.Color.Gray
        Me.btn5Dollars_2.BackgroundImage = My.Resources.Resources._5Dollars
        Me.btn5Dollars_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn5Dollars_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn5Dollars_2.FlatAppearance.BorderSize = 0
        Me.btn5Dollars_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5Dollars_2.ForeColor = System.Drawing.Color.White
        Me.btn5Dollars_2.Location = New System.Drawing.Point(293, 198)
        Me.btn5Dollars_2.Name = "btn5Dollars_2"
        Me.btn5Dollars_2.Size = New System.Drawing.Size(180, 74)
        Me.btn5Dollars_2.TabIndex = 789
        Me.btn5Dollars_2.UseVisualStyleBackColor = False
        '
        'btn_9
        '
        Me.btn_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_9.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_9.FlatAppearance.BorderSize = 0
        Me.btn_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_9.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_9.ForeColor = System.Drawing.Color.White
        Me.btn_9.Location = New System.Drawing.Point(207, 200)
        Me.btn_9.Name = "btn_9"
        Me.btn_9.Size = New System.Drawing.Size(85, 72)
        Me.btn_9.TabIndex = 779
        Me.btn_9.Text = "9"
        Me.btn_9.UseVisualStyleBackColor = False
        '
        'btn_4
        '
        Me.btn_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_4.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_4.FlatAppearance.BorderSize = 0
        Me.btn_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_4.ForeColor = System.Drawing.Color.White
        Me.btn_4.Location = New System.Drawing.Point(35, 273)
        Me.btn_4.Name = "btn_4"
        Me.btn_4.Size = New System.Drawing.Size(85, 72)
        Me.btn_4.TabIndex = 780
        Me.btn_4.Text = "4"
        Me.btn_4.UseVisualStyleBackColor = False
        '
        'btn_5
        '
        Me.btn_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_5.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_5.FlatAppearance.BorderSize = 0
        Me.btn_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_5.ForeColor = System.Drawing.Color.White
        Me.btn_5.Location = New System.Drawing.Point(121, 273)
        Me.btn_5.Name = "btn_5"
        Me.btn_5.Size = New System.Drawing.Size(85, 72)
        Me.btn_5.TabIndex = 781
        Me.btn_5.Text = "5"
        Me.btn_5.UseVisualStyleBackColor = False
        '
        'btn_6
        '
        Me.btn_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_6.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_6.FlatAppearance.BorderSize = 0
        Me.btn_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_6.ForeColor = System.Drawing.Color.White
        Me.btn_6.Location = New System.Drawing.Point(207, 273)
        Me.btn_6.Name = "btn_6"
        Me.btn_6.Size = New System.Drawing.Size(85, 72)
        Me.btn_6.TabIndex = 782
        Me.btn_6.Text = "6"
        Me.btn_6.UseVisualStyleBackColor = False
        '
        'btn_1
        '
        Me.btn_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_1.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_1.FlatAppearance.BorderSize = 0
        Me.btn_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_1.ForeColor = System.Drawing.Color.White
        Me.btn_1.Location = New System.Drawing.Point(35, 346)
        Me.btn_1.Name = "btn_1"
        Me.btn_1.Size = New System.Drawing.Size(85, 72)
        Me.btn_1.TabIndex = 783
        Me.btn_1.Text = "1"
        Me.btn_1.UseVisualStyleBackColor = False
        '
        'btn_2
        '
        Me.btn_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_2.FlatAppearance.BorderSize = 0
        Me.btn_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_2.ForeColor = System.Drawing.Color.White
        Me.btn_2.Location = New System.Drawing.Point(121, 346)
        Me.btn_2.Name = "btn_2"
        Me.btn_2.Size = New System.Drawing.Size(85, 72)
        Me.btn_2.TabIndex = 784
        Me.btn_2.Text = "2"
        Me.btn_2.UseVisualStyleBackColor = False
        '
        'btn_3
        '
        Me.btn_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_3.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_3.FlatAppearance.BorderSize = 0
        Me.btn_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_3.ForeColor = System.Drawing.Color.White
        Me.btn_3.Location = New System.Drawing.Point(207, 346)
        Me.btn_3.Name = "btn_3"
        Me.btn_3.Size = New System.Drawing.Size(85, 72)
        Me.btn_3.TabIndex = 785
        Me.btn_3.Text = "3"
        Me.btn_3.UseVisualStyleBackColor = False
        '
        'btn_0
        '
        Me.btn_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_0.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_0.FlatAppearance.BorderSize = 0
        Me.btn_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_0.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_0.ForeColor = System.Drawing.Color.White
        Me.btn_0.Location = New System.Drawing.Point(121, 419)
        Me.btn_0.Name = "btn_0"
        Me.btn_0.Size = New System.Drawing.Size(85, 72)
        Me.btn_0.TabIndex = 786
        Me.btn_0.Text = "0"
        Me.btn_0.UseVisualStyleBackColor = False
        '
        'btn_Dot
        '
        Me.btn_Dot.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_Dot.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_Dot.FlatAppearance.BorderSize = 0
        Me.btn_Dot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Dot.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Dot.ForeColor = System.Drawing.Color.White
        Me.btn_Dot.Location = New System.Drawing.Point(207, 419)
        Me.btn_Dot.Name = "btn_Dot"
        Me.btn_Dot.Size = New System.Drawing.Size(85, 72)
        Me.btn_Dot.TabIndex = 787
        Me.btn_Dot.Text = "."
        Me.btn_Dot.UseVisualStyleBackColor = False
        '
        'btnClear
        '
        Me.btnClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnClear.BackgroundImage = My.Resources.Resources.recycle_bin
        Me.btnClear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnClear.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnClear.FlatAppearance.BorderSize = 0
        Me.btnClear.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btnClear.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.btnClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClear.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.ForeColor = System.Drawing.Color.White
        Me.btnClear.Location = New System.Drawing.Point(35, 419)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(85, 72)
        Me.btnClear.TabIndex = 788
        Me.btnClear.UseVisualStyleBackColor = False
        '
        't_phone
        '
        Me.t_phone.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_phone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_phone.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_phone.ForeColor = System.Drawing.Color.White
        Me.t_phone.Location = New System.Drawing.Point(650, 106)
        Me.t_phone.Name = "t_phone"
        Me.t_phone.Size = New System.Drawing.Size(176, 25)
        Me.t_phone.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(545, 114)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(99, 17)
        Me.Label9.TabIndex = 776
        Me.Label9.Text = "Phone Number:"
        '
        't_from
        '
        Me.t_from.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_from.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_from.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_from.ForeColor = System.Drawing.Color.White
        Me.t_from.Location = New System.Drawing.Point(650, 75)
        Me.t_from.Name = "t_from"
        Me.t_from.Size = New System.Drawing.Size(176, 25)
        Me.t_from.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(531, 83)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(113, 17)
        Me.Label8.TabIndex = 774
        Me.Label8.Text = "Purchaser's name:"
        '
        'lblPayHow
        '
        Me.lblPayHow.AutoSize = True
        Me.lblPayHow.BackColor = System.Drawing.Color.Transparent
        Me.lblPayHow.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayHow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblPayHow.Location = New System.Drawing.Point(552, 176)
        Me.lblPayHow.Name = "lblPayHow"
        Me.lblPayHow.Size = New System.Drawing.Size(0, 17)
        Me.lblPayHow.TabIndex = 857
        Me.lblPayHow.Visible = False
        '
        'frmMaintainGiftVouchers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(861, 508)
        Me.Controls.Add(Me.lblPayHow)
        Me.Controls.Add(Me.btnCharity)
        Me.Controls.Add(Me.btnPayPal)
        Me.Controls.Add(Me.lbl_deposit)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnVisa)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnMastercard)
        Me.Controls.Add(Me.cboExpiresIn)
        Me.Controls.Add(Me.btnAmex)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnEftpos)
        Me.Controls.Add(Me.t_voucherID)
        Me.Controls.Add(Me.btnCash)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btn50Dollars_2)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btn20Dollars_2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btn_7)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.btn10Dollars_2)
        Me.Controls.Add(Me.t_value)
        Me.Controls.Add(Me.btn_8)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.btn5Dollars_2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btn_9)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_4)
        Me.Controls.Add(Me.lblCreated)
        Me.Controls.Add(Me.btn_5)
        Me.Controls.Add(Me.t_name)
        Me.Controls.Add(Me.btn_6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btn_1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.btn_2)
        Me.Controls.Add(Me.lblRemaining)
        Me.Controls.Add(Me.btn_3)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btn_0)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btn_Dot)
        Me.Controls.Add(Me.t_from)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.t_phone)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmMaintainGiftVouchers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gift Vouchers"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents t_theID As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents t_name As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents t_voucherID As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboExpiresIn As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents t_value As System.Windows.Forms.TextBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblCreated As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblRemaining As System.Windows.Forms.Label
    Friend WithEvents t_phone As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents t_from As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btn50Dollars_2 As System.Windows.Forms.Button
    Friend WithEvents btn20Dollars_2 As System.Windows.Forms.Button
    Friend WithEvents btn_7 As System.Windows.Forms.Button
    Friend WithEvents btn10Dollars_2 As System.Windows.Forms.Button
    Friend WithEvents btn_8 As System.Windows.Forms.Button
    Friend WithEvents btn5Dollars_2 As System.Windows.Forms.Button
    Friend WithEvents btn_9 As System.Windows.Forms.Button
    Friend WithEvents btn_4 As System.Windows.Forms.Button
    Friend WithEvents btn_5 As System.Windows.Forms.Button
    Friend WithEvents btn_6 As System.Windows.Forms.Button
    Friend WithEvents btn_1 As System.Windows.Forms.Button
    Friend WithEvents btn_2 As System.Windows.Forms.Button
    Friend WithEvents btn_3 As System.Windows.Forms.Button
    Friend WithEvents btn_0 As System.Windows.Forms.Button
    Friend WithEvents btn_Dot As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnVisa As System.Windows.Forms.Button
    Friend WithEvents btnMastercard As System.Windows.Forms.Button
    Friend WithEvents btnAmex As System.Windows.Forms.Button
    Friend WithEvents btnEftpos As System.Windows.Forms.Button
    Friend WithEvents btnCash As System.Windows.Forms.Button
    Friend WithEvents lbl_deposit As System.Windows.Forms.Label
    Friend WithEvents btnCharity As System.Windows.Forms.Button
    Friend WithEvents btnPayPal As System.Windows.Forms.Button
    Friend WithEvents lblPayHow As System.Windows.Forms.Label
End Class
