Partial Class frmAddReservation
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddReservation))
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblCurrent = New System.Windows.Forms.Label
        Me.t_email = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.t_name = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.t_contact = New System.Windows.Forms.TextBox
        Me.t_covers = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.t_duration = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblStarting = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnSave = New System.Windows.Forms.Button
        Me.lnkSelectCustomer = New System.Windows.Forms.LinkLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.chAddToCustomers = New System.Windows.Forms.CheckBox
        Me.lblFullDate = New System.Windows.Forms.Label
        Me.t_notes = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.delivery_Button41 = New System.Windows.Forms.Button
        Me.delivery_Button40 = New System.Windows.Forms.Button
        Me.delivery_Button22 = New System.Windows.Forms.Button
        Me.delivery_Button21 = New System.Windows.Forms.Button
        Me.delivery_Button23 = New System.Windows.Forms.Button
        Me.delivery_Button7 = New System.Windows.Forms.Button
        Me.delivery_Button8 = New System.Windows.Forms.Button
        Me.delivery_Button20 = New System.Windows.Forms.Button
        Me.delivery_Button24 = New System.Windows.Forms.Button
        Me.delivery_Button6 = New System.Windows.Forms.Button
        Me.delivery_Button9 = New System.Windows.Forms.Button
        Me.delivery_Button19 = New System.Windows.Forms.Button
        Me.delivery_Button1 = New System.Windows.Forms.Button
        Me.delivery_Button16 = New System.Windows.Forms.Button
        Me.delivery_Button31 = New System.Windows.Forms.Button
        Me.delivery_Button5 = New System.Windows.Forms.Button
        Me.delivery_Button32 = New System.Windows.Forms.Button
        Me.delivery_Button10 = New System.Windows.Forms.Button
        Me.delivery_Button33 = New System.Windows.Forms.Button
        Me.delivery_Button18 = New System.Windows.Forms.Button
        Me.delivery_Button34 = New System.Windows.Forms.Button
        Me.delivery_Button15 = New System.Windows.Forms.Button
        Me.delivery_Button35 = New System.Windows.Forms.Button
        Me.delivery_Button4 = New System.Windows.Forms.Button
        Me.delivery_Button36 = New System.Windows.Forms.Button
        Me.delivery_Button11 = New System.Windows.Forms.Button
        Me.delivery_Button37 = New System.Windows.Forms.Button
        Me.delivery_Button17 = New System.Windows.Forms.Button
        Me.delivery_Button38 = New System.Windows.Forms.Button
        Me.delivery_Button14 = New System.Windows.Forms.Button
        Me.delivery_Button39 = New System.Windows.Forms.Button
        Me.delivery_Button3 = New System.Windows.Forms.Button
        Me.delivery_Button28 = New System.Windows.Forms.Button
        Me.delivery_Button12 = New System.Windows.Forms.Button
        Me.delivery_Button27 = New System.Windows.Forms.Button
        Me.delivery_Button26 = New System.Windows.Forms.Button
        Me.delivery_Button25 = New System.Windows.Forms.Button
        Me.delivery_Button13 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.t_kitchenNotes = New System.Windows.Forms.TextBox
        Me.btn_deposit = New System.Windows.Forms.Button
        Me.lnkAddToBooking = New System.Windows.Forms.LinkLabel
        Me.Label16 = New System.Windows.Forms.Label
        Me.lbl_tbl4 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.lbl_tbl3 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lbl_tbl2 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.cboTableList = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.btn_10 = New System.Windows.Forms.Button
        Me.btn_11 = New System.Windows.Forms.Button
        Me.btn_12 = New System.Windows.Forms.Button
        Me.btn_7 = New System.Windows.Forms.Button
        Me.btn_8 = New System.Windows.Forms.Button
        Me.btn_9 = New System.Windows.Forms.Button
        Me.btn_4 = New System.Windows.Forms.Button
        Me.btn_5 = New System.Windows.Forms.Button
        Me.btn_6 = New System.Windows.Forms.Button
        Me.btn_1 = New System.Windows.Forms.Button
        Me.btn_2 = New System.Windows.Forms.Button
        Me.btn_3 = New System.Windows.Forms.Button
        Me.lblTableName = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.White
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Location = New System.Drawing.Point(707, 310)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(63, 44)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label5.ForeColor = System.Drawing.Color.Silver
        Me.Label5.Location = New System.Drawing.Point(18, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 20)
        Me.Label5.TabIndex = 823
        Me.Label5.Text = "Table Selected:"
        '
        'lblCurrent
        '
        Me.lblCurrent.AutoSize = True
        Me.lblCurrent.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrent.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.lblCurrent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblCurrent.Location = New System.Drawing.Point(259, 13)
        Me.lblCurrent.Name = "lblCurrent"
        Me.lblCurrent.Size = New System.Drawing.Size(25, 20)
        Me.lblCurrent.TabIndex = 826
        Me.lblCurrent.Text = "32"
        Me.lblCurrent.Visible = False
        '
        't_email
        '
        Me.t_email.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_email.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_email.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_email.ForeColor = System.Drawing.Color.White
        Me.t_email.Location = New System.Drawing.Point(128, 111)
        Me.t_email.Name = "t_email"
        Me.t_email.Size = New System.Drawing.Size(236, 25)
        Me.t_email.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(58, 119)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 17)
        Me.Label7.TabIndex = 849
        Me.Label7.Text = "E-mail:"
        '
        't_name
        '
        Me.t_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_name.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_name.ForeColor = System.Drawing.Color.White
        Me.t_name.Location = New System.Drawing.Point(128, 79)
        Me.t_name.Name = "t_name"
        Me.t_name.Size = New System.Drawing.Size(142, 25)
        Me.t_name.TabIndex = 1
        Me.t_name.Text = "Walk-In"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(58, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 17)
        Me.Label11.TabIndex = 851
        Me.Label11.Text = "Mobile:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(58, 87)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 17)
        Me.Label10.TabIndex = 850
        Me.Label10.Text = "Name:"
        '
        't_contact
        '
        Me.t_contact.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_contact.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_contact.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_contact.ForeColor = System.Drawing.Color.White
        Me.t_contact.Location = New System.Drawing.Point(128, 47)
        Me.t_contact.Name = "t_contact"
        Me.t_contact.Size = New System.Drawing.Size(142, 25)
        Me.t_contact.TabIndex = 0
        '
        't_covers
        '
        Me.t_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_covers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_covers.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_covers.ForeColor = System.Drawing.Color.White
        Me.t_covers.Location = New System.Drawing.Point(128, 142)
        Me.t_covers.Name = "t_covers"
        Me.t_covers.Size = New System.Drawing.Size(44, 25)
        Me.t_covers.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(58, 150)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 17)
        Me.Label1.TabIndex = 853
        Me.Label1.Text = "Covers:"
        '
        't_duration
        '
        Me.t_duration.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_duration.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.t_duration.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.t_duration.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_duration.ForeColor = System.Drawing.Color.White
        Me.t_duration.FormattingEnabled = True
        Me.t_duration.Items.AddRange(New Object() {"30 Minutes", "1 Hour", "1.5 Hours", "2 Hours", "2.5 Hours", "3 Hours"})
        Me.t_duration.Location = New System.Drawing.Point(812, 150)
        Me.t_duration.Name = "t_duration"
        Me.t_duration.Size = New System.Drawing.Size(126, 25)
        Me.t_duration.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(742, 158)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 17)
        Me.Label3.TabIndex = 857
        Me.Label3.Text = "Duration:"
        '
        'lblStarting
        '
        Me.lblStarting.AutoSize = True
        Me.lblStarting.BackColor = System.Drawing.Color.Transparent
        Me.lblStarting.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.lblStarting.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblStarting.Location = New System.Drawing.Point(605, 18)
        Me.lblStarting.Name = "lblStarting"
        Me.lblStarting.Size = New System.Drawing.Size(59, 20)
        Me.lblStarting.TabIndex = 859
        Me.lblStarting.Text = "9:30AM"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(505, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(101, 20)
        Me.Label6.TabIndex = 858
        Me.Label6.Text = "Starting Time:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(508, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 17)
        Me.Label4.TabIndex = 861
        Me.Label4.Text = "Notes:"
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
        Me.btnSave.Location = New System.Drawing.Point(776, 299)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(162, 55)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Add"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'lnkSelectCustomer
        '
        Me.lnkSelectCustomer.AutoSize = True
        Me.lnkSelectCustomer.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkSelectCustomer.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkSelectCustomer.Location = New System.Drawing.Point(272, 87)
        Me.lnkSelectCustomer.Name = "lnkSelectCustomer"
        Me.lnkSelectCustomer.Size = New System.Drawing.Size(122, 17)
        Me.lnkSelectCustomer.TabIndex = 862
        Me.lnkSelectCustomer.TabStop = True
        Me.lnkSelectCustomer.Text = "SELECT CUSTOMER"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel1.Controls.Add(Me.chAddToCustomers)
        Me.Panel1.Controls.Add(Me.lblFullDate)
        Me.Panel1.Controls.Add(Me.t_notes)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Panel1.Controls.Add(Me.Button12)
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.Button14)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.delivery_Button41)
        Me.Panel1.Controls.Add(Me.delivery_Button40)
        Me.Panel1.Controls.Add(Me.delivery_Button22)
        Me.Panel1.Controls.Add(Me.delivery_Button21)
        Me.Panel1.Controls.Add(Me.delivery_Button23)
        Me.Panel1.Controls.Add(Me.delivery_Button7)
        Me.Panel1.Controls.Add(Me.delivery_Button8)
        Me.Panel1.Controls.Add(Me.delivery_Button20)
        Me.Panel1.Controls.Add(Me.delivery_Button24)
        Me.Panel1.Controls.Add(Me.delivery_Button6)
        Me.Panel1.Controls.Add(Me.delivery_Button9)
        Me.Panel1.Controls.Add(Me.delivery_Button19)
        Me.Panel1.Controls.Add(Me.delivery_Button1)
        Me.Panel1.Controls.Add(Me.delivery_Button16)
        Me.Panel1.Controls.Add(Me.delivery_Button31)
        Me.Panel1.Controls.Add(Me.delivery_Button5)
        Me.Panel1.Controls.Add(Me.delivery_Button32)
        Me.Panel1.Controls.Add(Me.delivery_Button10)
        Me.Panel1.Controls.Add(Me.delivery_Button33)
        Me.Panel1.Controls.Add(Me.delivery_Button18)
        Me.Panel1.Controls.Add(Me.delivery_Button34)
        Me.Panel1.Controls.Add(Me.delivery_Button15)
        Me.Panel1.Controls.Add(Me.delivery_Button35)
        Me.Panel1.Controls.Add(Me.delivery_Button4)
        Me.Panel1.Controls.Add(Me.delivery_Button36)
        Me.Panel1.Controls.Add(Me.delivery_Button11)
        Me.Panel1.Controls.Add(Me.delivery_Button37)
        Me.Panel1.Controls.Add(Me.delivery_Button17)
        Me.Panel1.Controls.Add(Me.delivery_Button38)
        Me.Panel1.Controls.Add(Me.delivery_Button14)
        Me.Panel1.Controls.Add(Me.delivery_Button39)
        Me.Panel1.Controls.Add(Me.delivery_Button3)
        Me.Panel1.Controls.Add(Me.delivery_Button28)
        Me.Panel1.Controls.Add(Me.delivery_Button12)
        Me.Panel1.Controls.Add(Me.delivery_Button27)
        Me.Panel1.Controls.Add(Me.delivery_Button26)
        Me.Panel1.Controls.Add(Me.delivery_Button25)
        Me.Panel1.Controls.Add(Me.delivery_Button13)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.t_kitchenNotes)
        Me.Panel1.Controls.Add(Me.btn_deposit)
        Me.Panel1.Controls.Add(Me.lnkAddToBooking)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.lbl_tbl4)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.lbl_tbl3)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.lbl_tbl2)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.cboTableList)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.btn_10)
        Me.Panel1.Controls.Add(Me.btn_11)
        Me.Panel1.Controls.Add(Me.btn_12)
        Me.Panel1.Controls.Add(Me.btn_7)
        Me.Panel1.Controls.Add(Me.btn_8)
        Me.Panel1.Controls.Add(Me.btn_9)
        Me.Panel1.Controls.Add(Me.btn_4)
        Me.Panel1.Controls.Add(Me.btn_5)
        Me.Panel1.Controls.Add(Me.btn_6)
        Me.Panel1.Controls.Add(Me.btn_1)
        Me.Panel1.Controls.Add(Me.btn_2)
        Me.Panel1.Controls.Add(Me.btn_3)
        Me.Panel1.Controls.Add(Me.lblTableName)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.lnkSelectCustomer)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Controls.Add(Me.lblCurrent)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.t_contact)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.lblStarting)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.t_name)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.t_duration)
        Me.Panel1.Controls.Add(Me.t_email)
        Me.Panel1.Controls.Add(Me.t_covers)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(11, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(977, 699)
        Me.Panel1.TabIndex = 863
        '
        'chAddToCustomers
        '
        Me.chAddToCustomers.AutoSize = True
        Me.chAddToCustomers.ForeColor = System.Drawing.Color.White
        Me.chAddToCustomers.Location = New System.Drawing.Point(752, 272)
        Me.chAddToCustomers.Name = "chAddToCustomers"
        Me.chAddToCustomers.Size = New System.Drawing.Size(186, 21)
        Me.chAddToCustomers.TabIndex = 1072
        Me.chAddToCustomers.Text = "Add to Customer Database"
        Me.chAddToCustomers.UseVisualStyleBackColor = True
        Me.chAddToCustomers.Visible = False
        '
        'lblFullDate
        '
        Me.lblFullDate.AutoSize = True
        Me.lblFullDate.BackColor = System.Drawing.Color.Transparent
        Me.lblFullDate.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.lblFullDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lblFullDate.Location = New System.Drawing.Point(668, 18)
        Me.lblFullDate.Name = "lblFullDate"
        Me.lblFullDate.Size = New System.Drawing.Size(92, 20)
        Me.lblFullDate.TabIndex = 1071
        Me.lblFullDate.Text = "12 Aug 2012"
        '
        't_notes
        '
        Me.t_notes.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_notes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_notes.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_notes.ForeColor = System.Drawing.Color.White
        Me.t_notes.Location = New System.Drawing.Point(511, 63)
        Me.t_notes.Name = "t_notes"
        Me.t_notes.Size = New System.Drawing.Size(427, 25)
        Me.t_notes.TabIndex = 5
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(270, 275)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(44, 35)
        Me.Button3.TabIndex = 1068
        Me.Button3.Text = "22"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(313, 275)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(44, 35)
        Me.Button4.TabIndex = 1069
        Me.Button4.Text = "23"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(356, 275)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(44, 35)
        Me.Button5.TabIndex = 1070
        Me.Button5.Text = "24"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(141, 275)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(44, 35)
        Me.Button6.TabIndex = 1059
        Me.Button6.Text = "19"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(184, 275)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(44, 35)
        Me.Button7.TabIndex = 1060
        Me.Button7.Text = "20"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(227, 275)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(44, 35)
        Me.Button8.TabIndex = 1061
        Me.Button8.Text = "21"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(270, 241)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(44, 35)
        Me.Button9.TabIndex = 1062
        Me.Button9.Text = "16"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(313, 241)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(44, 35)
        Me.Button10.TabIndex = 1063
        Me.Button10.Text = "17"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(356, 241)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(44, 35)
        Me.Button11.TabIndex = 1064
        Me.Button11.Text = "18"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(141, 241)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(44, 35)
        Me.Button12.TabIndex = 1065
        Me.Button12.Text = "13"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(184, 241)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(44, 35)
        Me.Button13.TabIndex = 1066
        Me.Button13.Text = "14"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(227, 241)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(44, 35)
        Me.Button14.TabIndex = 1067
        Me.Button14.Text = "15"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(812, 555)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 55)
        Me.Button2.TabIndex = 1058
        Me.Button2.Text = "."
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(731, 555)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 55)
        Me.Button1.TabIndex = 1057
        Me.Button1.Text = "@"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'delivery_Button41
        '
        Me.delivery_Button41.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button41.FlatAppearance.BorderSize = 0
        Me.delivery_Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button41.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button41.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button41.Location = New System.Drawing.Point(326, 443)
        Me.delivery_Button41.Name = "delivery_Button41"
        Me.delivery_Button41.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button41.TabIndex = 1038
        Me.delivery_Button41.Text = "R"
        Me.delivery_Button41.UseVisualStyleBackColor = False
        Me.delivery_Button41.Visible = False
        '
        'delivery_Button40
        '
        Me.delivery_Button40.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button40.FlatAppearance.BorderSize = 0
        Me.delivery_Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button40.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button40.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button40.Location = New System.Drawing.Point(507, 499)
        Me.delivery_Button40.Name = "delivery_Button40"
        Me.delivery_Button40.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button40.TabIndex = 1024
        Me.delivery_Button40.Text = "H"
        Me.delivery_Button40.UseVisualStyleBackColor = False
        Me.delivery_Button40.Visible = False
        '
        'delivery_Button22
        '
        Me.delivery_Button22.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button22.FlatAppearance.BorderSize = 0
        Me.delivery_Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button22.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button22.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button22.Location = New System.Drawing.Point(588, 499)
        Me.delivery_Button22.Name = "delivery_Button22"
        Me.delivery_Button22.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button22.TabIndex = 1025
        Me.delivery_Button22.Text = "J"
        Me.delivery_Button22.UseVisualStyleBackColor = False
        Me.delivery_Button22.Visible = False
        '
        'delivery_Button21
        '
        Me.delivery_Button21.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button21.FlatAppearance.BorderSize = 0
        Me.delivery_Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button21.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button21.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button21.Location = New System.Drawing.Point(407, 443)
        Me.delivery_Button21.Name = "delivery_Button21"
        Me.delivery_Button21.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button21.TabIndex = 1039
        Me.delivery_Button21.Text = "T"
        Me.delivery_Button21.UseVisualStyleBackColor = False
        Me.delivery_Button21.Visible = False
        '
        'delivery_Button23
        '
        Me.delivery_Button23.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button23.FlatAppearance.BorderSize = 0
        Me.delivery_Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button23.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button23.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button23.Location = New System.Drawing.Point(245, 443)
        Me.delivery_Button23.Name = "delivery_Button23"
        Me.delivery_Button23.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button23.TabIndex = 1037
        Me.delivery_Button23.Text = "E"
        Me.delivery_Button23.UseVisualStyleBackColor = False
        Me.delivery_Button23.Visible = False
        '
        'delivery_Button7
        '
        Me.delivery_Button7.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button7.FlatAppearance.BorderSize = 0
        Me.delivery_Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button7.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button7.Location = New System.Drawing.Point(426, 499)
        Me.delivery_Button7.Name = "delivery_Button7"
        Me.delivery_Button7.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button7.TabIndex = 1023
        Me.delivery_Button7.Text = "G"
        Me.delivery_Button7.UseVisualStyleBackColor = False
        Me.delivery_Button7.Visible = False
        '
        'delivery_Button8
        '
        Me.delivery_Button8.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button8.FlatAppearance.BorderSize = 0
        Me.delivery_Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button8.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button8.Location = New System.Drawing.Point(669, 499)
        Me.delivery_Button8.Name = "delivery_Button8"
        Me.delivery_Button8.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button8.TabIndex = 1026
        Me.delivery_Button8.Text = "K"
        Me.delivery_Button8.UseVisualStyleBackColor = False
        Me.delivery_Button8.Visible = False
        '
        'delivery_Button20
        '
        Me.delivery_Button20.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button20.FlatAppearance.BorderSize = 0
        Me.delivery_Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button20.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button20.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button20.Location = New System.Drawing.Point(488, 443)
        Me.delivery_Button20.Name = "delivery_Button20"
        Me.delivery_Button20.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button20.TabIndex = 1040
        Me.delivery_Button20.Text = "Y"
        Me.delivery_Button20.UseVisualStyleBackColor = False
        Me.delivery_Button20.Visible = False
        '
        'delivery_Button24
        '
        Me.delivery_Button24.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button24.FlatAppearance.BorderSize = 0
        Me.delivery_Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button24.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button24.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button24.Location = New System.Drawing.Point(164, 443)
        Me.delivery_Button24.Name = "delivery_Button24"
        Me.delivery_Button24.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button24.TabIndex = 1036
        Me.delivery_Button24.Text = "W"
        Me.delivery_Button24.UseVisualStyleBackColor = False
        Me.delivery_Button24.Visible = False
        '
        'delivery_Button6
        '
        Me.delivery_Button6.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button6.FlatAppearance.BorderSize = 0
        Me.delivery_Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button6.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button6.Location = New System.Drawing.Point(345, 499)
        Me.delivery_Button6.Name = "delivery_Button6"
        Me.delivery_Button6.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button6.TabIndex = 1022
        Me.delivery_Button6.Text = "F"
        Me.delivery_Button6.UseVisualStyleBackColor = False
        Me.delivery_Button6.Visible = False
        '
        'delivery_Button9
        '
        Me.delivery_Button9.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button9.FlatAppearance.BorderSize = 0
        Me.delivery_Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button9.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button9.Location = New System.Drawing.Point(750, 499)
        Me.delivery_Button9.Name = "delivery_Button9"
        Me.delivery_Button9.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button9.TabIndex = 1027
        Me.delivery_Button9.Text = "L"
        Me.delivery_Button9.UseVisualStyleBackColor = False
        Me.delivery_Button9.Visible = False
        '
        'delivery_Button19
        '
        Me.delivery_Button19.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button19.FlatAppearance.BorderSize = 0
        Me.delivery_Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button19.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button19.Location = New System.Drawing.Point(569, 443)
        Me.delivery_Button19.Name = "delivery_Button19"
        Me.delivery_Button19.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button19.TabIndex = 1041
        Me.delivery_Button19.Text = "U"
        Me.delivery_Button19.UseVisualStyleBackColor = False
        Me.delivery_Button19.Visible = False
        '
        'delivery_Button1
        '
        Me.delivery_Button1.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button1.FlatAppearance.BorderSize = 0
        Me.delivery_Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button1.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button1.Location = New System.Drawing.Point(812, 387)
        Me.delivery_Button1.Name = "delivery_Button1"
        Me.delivery_Button1.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button1.TabIndex = 1047
        Me.delivery_Button1.Text = "0"
        Me.delivery_Button1.UseVisualStyleBackColor = False
        Me.delivery_Button1.Visible = False
        '
        'delivery_Button16
        '
        Me.delivery_Button16.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button16.FlatAppearance.BorderSize = 0
        Me.delivery_Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button16.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button16.Location = New System.Drawing.Point(141, 555)
        Me.delivery_Button16.Name = "delivery_Button16"
        Me.delivery_Button16.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button16.TabIndex = 1028
        Me.delivery_Button16.Text = "Z"
        Me.delivery_Button16.UseVisualStyleBackColor = False
        Me.delivery_Button16.Visible = False
        '
        'delivery_Button31
        '
        Me.delivery_Button31.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button31.FlatAppearance.BorderSize = 0
        Me.delivery_Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button31.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button31.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button31.Location = New System.Drawing.Point(731, 387)
        Me.delivery_Button31.Name = "delivery_Button31"
        Me.delivery_Button31.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button31.TabIndex = 1056
        Me.delivery_Button31.Text = "9"
        Me.delivery_Button31.UseVisualStyleBackColor = False
        Me.delivery_Button31.Visible = False
        '
        'delivery_Button5
        '
        Me.delivery_Button5.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button5.FlatAppearance.BorderSize = 0
        Me.delivery_Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button5.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button5.Location = New System.Drawing.Point(264, 499)
        Me.delivery_Button5.Name = "delivery_Button5"
        Me.delivery_Button5.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button5.TabIndex = 1021
        Me.delivery_Button5.Text = "D"
        Me.delivery_Button5.UseVisualStyleBackColor = False
        Me.delivery_Button5.Visible = False
        '
        'delivery_Button32
        '
        Me.delivery_Button32.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button32.FlatAppearance.BorderSize = 0
        Me.delivery_Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button32.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button32.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button32.Location = New System.Drawing.Point(650, 387)
        Me.delivery_Button32.Name = "delivery_Button32"
        Me.delivery_Button32.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button32.TabIndex = 1055
        Me.delivery_Button32.Text = "8"
        Me.delivery_Button32.UseVisualStyleBackColor = False
        Me.delivery_Button32.Visible = False
        '
        'delivery_Button10
        '
        Me.delivery_Button10.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button10.FlatAppearance.BorderSize = 0
        Me.delivery_Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button10.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button10.Location = New System.Drawing.Point(627, 555)
        Me.delivery_Button10.Name = "delivery_Button10"
        Me.delivery_Button10.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button10.TabIndex = 1034
        Me.delivery_Button10.Text = "M"
        Me.delivery_Button10.UseVisualStyleBackColor = False
        Me.delivery_Button10.Visible = False
        '
        'delivery_Button33
        '
        Me.delivery_Button33.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button33.FlatAppearance.BorderSize = 0
        Me.delivery_Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button33.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button33.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button33.Location = New System.Drawing.Point(569, 387)
        Me.delivery_Button33.Name = "delivery_Button33"
        Me.delivery_Button33.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button33.TabIndex = 1054
        Me.delivery_Button33.Text = "7"
        Me.delivery_Button33.UseVisualStyleBackColor = False
        Me.delivery_Button33.Visible = False
        '
        'delivery_Button18
        '
        Me.delivery_Button18.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button18.FlatAppearance.BorderSize = 0
        Me.delivery_Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button18.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button18.Location = New System.Drawing.Point(650, 443)
        Me.delivery_Button18.Name = "delivery_Button18"
        Me.delivery_Button18.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button18.TabIndex = 1042
        Me.delivery_Button18.Text = "I"
        Me.delivery_Button18.UseVisualStyleBackColor = False
        Me.delivery_Button18.Visible = False
        '
        'delivery_Button34
        '
        Me.delivery_Button34.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button34.FlatAppearance.BorderSize = 0
        Me.delivery_Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button34.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button34.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button34.Location = New System.Drawing.Point(488, 387)
        Me.delivery_Button34.Name = "delivery_Button34"
        Me.delivery_Button34.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button34.TabIndex = 1053
        Me.delivery_Button34.Text = "6"
        Me.delivery_Button34.UseVisualStyleBackColor = False
        Me.delivery_Button34.Visible = False
        '
        'delivery_Button15
        '
        Me.delivery_Button15.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button15.FlatAppearance.BorderSize = 0
        Me.delivery_Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button15.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button15.Location = New System.Drawing.Point(222, 555)
        Me.delivery_Button15.Name = "delivery_Button15"
        Me.delivery_Button15.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button15.TabIndex = 1029
        Me.delivery_Button15.Text = "X"
        Me.delivery_Button15.UseVisualStyleBackColor = False
        Me.delivery_Button15.Visible = False
        '
        'delivery_Button35
        '
        Me.delivery_Button35.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button35.FlatAppearance.BorderSize = 0
        Me.delivery_Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button35.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button35.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button35.Location = New System.Drawing.Point(407, 387)
        Me.delivery_Button35.Name = "delivery_Button35"
        Me.delivery_Button35.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button35.TabIndex = 1052
        Me.delivery_Button35.Text = "5"
        Me.delivery_Button35.UseVisualStyleBackColor = False
        Me.delivery_Button35.Visible = False
        '
        'delivery_Button4
        '
        Me.delivery_Button4.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button4.FlatAppearance.BorderSize = 0
        Me.delivery_Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button4.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button4.Location = New System.Drawing.Point(183, 499)
        Me.delivery_Button4.Name = "delivery_Button4"
        Me.delivery_Button4.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button4.TabIndex = 1020
        Me.delivery_Button4.Text = "S"
        Me.delivery_Button4.UseVisualStyleBackColor = False
        Me.delivery_Button4.Visible = False
        '
        'delivery_Button36
        '
        Me.delivery_Button36.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button36.FlatAppearance.BorderSize = 0
        Me.delivery_Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button36.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button36.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button36.Location = New System.Drawing.Point(326, 387)
        Me.delivery_Button36.Name = "delivery_Button36"
        Me.delivery_Button36.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button36.TabIndex = 1051
        Me.delivery_Button36.Text = "4"
        Me.delivery_Button36.UseVisualStyleBackColor = False
        Me.delivery_Button36.Visible = False
        '
        'delivery_Button11
        '
        Me.delivery_Button11.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button11.FlatAppearance.BorderSize = 0
        Me.delivery_Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button11.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button11.Location = New System.Drawing.Point(546, 555)
        Me.delivery_Button11.Name = "delivery_Button11"
        Me.delivery_Button11.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button11.TabIndex = 1033
        Me.delivery_Button11.Text = "N"
        Me.delivery_Button11.UseVisualStyleBackColor = False
        Me.delivery_Button11.Visible = False
        '
        'delivery_Button37
        '
        Me.delivery_Button37.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button37.FlatAppearance.BorderSize = 0
        Me.delivery_Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button37.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button37.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button37.Location = New System.Drawing.Point(245, 387)
        Me.delivery_Button37.Name = "delivery_Button37"
        Me.delivery_Button37.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button37.TabIndex = 1050
        Me.delivery_Button37.Text = "3"
        Me.delivery_Button37.UseVisualStyleBackColor = False
        Me.delivery_Button37.Visible = False
        '
        'delivery_Button17
        '
        Me.delivery_Button17.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button17.FlatAppearance.BorderSize = 0
        Me.delivery_Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button17.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button17.Location = New System.Drawing.Point(731, 443)
        Me.delivery_Button17.Name = "delivery_Button17"
        Me.delivery_Button17.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button17.TabIndex = 1043
        Me.delivery_Button17.Text = "O"
        Me.delivery_Button17.UseVisualStyleBackColor = False
        Me.delivery_Button17.Visible = False
        '
        'delivery_Button38
        '
        Me.delivery_Button38.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button38.FlatAppearance.BorderSize = 0
        Me.delivery_Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button38.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button38.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button38.Location = New System.Drawing.Point(164, 387)
        Me.delivery_Button38.Name = "delivery_Button38"
        Me.delivery_Button38.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button38.TabIndex = 1049
        Me.delivery_Button38.Text = "2"
        Me.delivery_Button38.UseVisualStyleBackColor = False
        Me.delivery_Button38.Visible = False
        '
        'delivery_Button14
        '
        Me.delivery_Button14.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button14.FlatAppearance.BorderSize = 0
        Me.delivery_Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button14.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button14.Location = New System.Drawing.Point(303, 555)
        Me.delivery_Button14.Name = "delivery_Button14"
        Me.delivery_Button14.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button14.TabIndex = 1030
        Me.delivery_Button14.Text = "C"
        Me.delivery_Button14.UseVisualStyleBackColor = False
        Me.delivery_Button14.Visible = False
        '
        'delivery_Button39
        '
        Me.delivery_Button39.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button39.FlatAppearance.BorderSize = 0
        Me.delivery_Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button39.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button39.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button39.Location = New System.Drawing.Point(83, 387)
        Me.delivery_Button39.Name = "delivery_Button39"
        Me.delivery_Button39.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button39.TabIndex = 1048
        Me.delivery_Button39.Text = "1"
        Me.delivery_Button39.UseVisualStyleBackColor = False
        Me.delivery_Button39.Visible = False
        '
        'delivery_Button3
        '
        Me.delivery_Button3.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button3.FlatAppearance.BorderSize = 0
        Me.delivery_Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button3.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button3.Location = New System.Drawing.Point(102, 499)
        Me.delivery_Button3.Name = "delivery_Button3"
        Me.delivery_Button3.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button3.TabIndex = 1019
        Me.delivery_Button3.Text = "A"
        Me.delivery_Button3.UseVisualStyleBackColor = False
        Me.delivery_Button3.Visible = False
        '
        'delivery_Button28
        '
        Me.delivery_Button28.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button28.FlatAppearance.BorderSize = 0
        Me.delivery_Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button28.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button28.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button28.Location = New System.Drawing.Point(546, 611)
        Me.delivery_Button28.Name = "delivery_Button28"
        Me.delivery_Button28.Size = New System.Drawing.Size(161, 55)
        Me.delivery_Button28.TabIndex = 1046
        Me.delivery_Button28.Text = "&Backspace"
        Me.delivery_Button28.UseVisualStyleBackColor = False
        Me.delivery_Button28.Visible = False
        '
        'delivery_Button12
        '
        Me.delivery_Button12.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button12.FlatAppearance.BorderSize = 0
        Me.delivery_Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button12.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button12.Location = New System.Drawing.Point(465, 555)
        Me.delivery_Button12.Name = "delivery_Button12"
        Me.delivery_Button12.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button12.TabIndex = 1032
        Me.delivery_Button12.Text = "B"
        Me.delivery_Button12.UseVisualStyleBackColor = False
        Me.delivery_Button12.Visible = False
        '
        'delivery_Button27
        '
        Me.delivery_Button27.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button27.FlatAppearance.BorderSize = 0
        Me.delivery_Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button27.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button27.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button27.Location = New System.Drawing.Point(141, 611)
        Me.delivery_Button27.Name = "delivery_Button27"
        Me.delivery_Button27.Size = New System.Drawing.Size(404, 55)
        Me.delivery_Button27.TabIndex = 1045
        Me.delivery_Button27.Text = "SPACE"
        Me.delivery_Button27.UseVisualStyleBackColor = False
        Me.delivery_Button27.Visible = False
        '
        'delivery_Button26
        '
        Me.delivery_Button26.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button26.FlatAppearance.BorderSize = 0
        Me.delivery_Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button26.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button26.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button26.Location = New System.Drawing.Point(812, 443)
        Me.delivery_Button26.Name = "delivery_Button26"
        Me.delivery_Button26.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button26.TabIndex = 1044
        Me.delivery_Button26.Text = "P"
        Me.delivery_Button26.UseVisualStyleBackColor = False
        Me.delivery_Button26.Visible = False
        '
        'delivery_Button25
        '
        Me.delivery_Button25.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button25.FlatAppearance.BorderSize = 0
        Me.delivery_Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button25.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button25.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button25.Location = New System.Drawing.Point(83, 443)
        Me.delivery_Button25.Name = "delivery_Button25"
        Me.delivery_Button25.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button25.TabIndex = 1035
        Me.delivery_Button25.Text = "Q"
        Me.delivery_Button25.UseVisualStyleBackColor = False
        Me.delivery_Button25.Visible = False
        '
        'delivery_Button13
        '
        Me.delivery_Button13.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button13.FlatAppearance.BorderSize = 0
        Me.delivery_Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button13.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button13.Location = New System.Drawing.Point(384, 555)
        Me.delivery_Button13.Name = "delivery_Button13"
        Me.delivery_Button13.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button13.TabIndex = 1031
        Me.delivery_Button13.Text = "V"
        Me.delivery_Button13.UseVisualStyleBackColor = False
        Me.delivery_Button13.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(508, 91)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(92, 17)
        Me.Label8.TabIndex = 888
        Me.Label8.Text = "Kitchen Notes:"
        '
        't_kitchenNotes
        '
        Me.t_kitchenNotes.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_kitchenNotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_kitchenNotes.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_kitchenNotes.ForeColor = System.Drawing.Color.White
        Me.t_kitchenNotes.Location = New System.Drawing.Point(511, 111)
        Me.t_kitchenNotes.Name = "t_kitchenNotes"
        Me.t_kitchenNotes.Size = New System.Drawing.Size(427, 25)
        Me.t_kitchenNotes.TabIndex = 887
        '
        'btn_deposit
        '
        Me.btn_deposit.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btn_deposit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_deposit.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_deposit.FlatAppearance.BorderSize = 0
        Me.btn_deposit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_deposit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_deposit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_deposit.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_deposit.ForeColor = System.Drawing.Color.White
        Me.btn_deposit.Location = New System.Drawing.Point(41, 173)
        Me.btn_deposit.Name = "btn_deposit"
        Me.btn_deposit.Size = New System.Drawing.Size(87, 105)
        Me.btn_deposit.TabIndex = 886
        Me.btn_deposit.Text = "Link with Voucher (Booking Deposits)"
        Me.btn_deposit.UseVisualStyleBackColor = False
        '
        'lnkAddToBooking
        '
        Me.lnkAddToBooking.AutoSize = True
        Me.lnkAddToBooking.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.lnkAddToBooking.LinkColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lnkAddToBooking.Location = New System.Drawing.Point(628, 209)
        Me.lnkAddToBooking.Name = "lnkAddToBooking"
        Me.lnkAddToBooking.Size = New System.Drawing.Size(105, 19)
        Me.lnkAddToBooking.TabIndex = 885
        Me.lnkAddToBooking.TabStop = True
        Me.lnkAddToBooking.Text = "Add to booking"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(507, 181)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(142, 17)
        Me.Label16.TabIndex = 884
        Me.Label16.Text = "Allocate another table?"
        '
        'lbl_tbl4
        '
        Me.lbl_tbl4.AutoSize = True
        Me.lbl_tbl4.BackColor = System.Drawing.Color.Transparent
        Me.lbl_tbl4.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.lbl_tbl4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lbl_tbl4.Location = New System.Drawing.Point(579, 286)
        Me.lbl_tbl4.Name = "lbl_tbl4"
        Me.lbl_tbl4.Size = New System.Drawing.Size(133, 20)
        Me.lbl_tbl4.TabIndex = 883
        Me.lbl_tbl4.Text = "-- none selected --"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(506, 286)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 20)
        Me.Label15.TabIndex = 882
        Me.Label15.Text = "Table #4:"
        '
        'lbl_tbl3
        '
        Me.lbl_tbl3.AutoSize = True
        Me.lbl_tbl3.BackColor = System.Drawing.Color.Transparent
        Me.lbl_tbl3.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.lbl_tbl3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lbl_tbl3.Location = New System.Drawing.Point(579, 261)
        Me.lbl_tbl3.Name = "lbl_tbl3"
        Me.lbl_tbl3.Size = New System.Drawing.Size(133, 20)
        Me.lbl_tbl3.TabIndex = 881
        Me.lbl_tbl3.Text = "-- none selected --"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(506, 261)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(70, 20)
        Me.Label13.TabIndex = 880
        Me.Label13.Text = "Table #3:"
        '
        'lbl_tbl2
        '
        Me.lbl_tbl2.AutoSize = True
        Me.lbl_tbl2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_tbl2.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.lbl_tbl2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lbl_tbl2.Location = New System.Drawing.Point(579, 236)
        Me.lbl_tbl2.Name = "lbl_tbl2"
        Me.lbl_tbl2.Size = New System.Drawing.Size(133, 20)
        Me.lbl_tbl2.TabIndex = 879
        Me.lbl_tbl2.Text = "-- none selected --"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(506, 236)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 20)
        Me.Label9.TabIndex = 878
        Me.Label9.Text = "Table #2:"
        '
        'cboTableList
        '
        Me.cboTableList.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.cboTableList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTableList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboTableList.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTableList.ForeColor = System.Drawing.Color.White
        Me.cboTableList.FormattingEnabled = True
        Me.cboTableList.Items.AddRange(New Object() {"30 Minutes", "1 Hour", "1.5 Hours", "2 Hours", "2.5 Hours", "3 Hours"})
        Me.cboTableList.Location = New System.Drawing.Point(509, 204)
        Me.cboTableList.Name = "cboTableList"
        Me.cboTableList.Size = New System.Drawing.Size(115, 25)
        Me.cboTableList.TabIndex = 877
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(176, 150)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 17)
        Me.Label2.TabIndex = 876
        Me.Label2.Text = "(or click)"
        '
        'btn_10
        '
        Me.btn_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_10.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_10.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_10.ForeColor = System.Drawing.Color.White
        Me.btn_10.Location = New System.Drawing.Point(270, 207)
        Me.btn_10.Name = "btn_10"
        Me.btn_10.Size = New System.Drawing.Size(44, 35)
        Me.btn_10.TabIndex = 873
        Me.btn_10.Text = "10"
        Me.btn_10.UseVisualStyleBackColor = False
        '
        'btn_11
        '
        Me.btn_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_11.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_11.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_11.ForeColor = System.Drawing.Color.White
        Me.btn_11.Location = New System.Drawing.Point(313, 207)
        Me.btn_11.Name = "btn_11"
        Me.btn_11.Size = New System.Drawing.Size(44, 35)
        Me.btn_11.TabIndex = 874
        Me.btn_11.Text = "11"
        Me.btn_11.UseVisualStyleBackColor = False
        '
        'btn_12
        '
        Me.btn_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_12.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_12.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_12.ForeColor = System.Drawing.Color.White
        Me.btn_12.Location = New System.Drawing.Point(356, 207)
        Me.btn_12.Name = "btn_12"
        Me.btn_12.Size = New System.Drawing.Size(44, 35)
        Me.btn_12.TabIndex = 875
        Me.btn_12.Text = "12"
        Me.btn_12.UseVisualStyleBackColor = False
        '
        'btn_7
        '
        Me.btn_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_7.ForeColor = System.Drawing.Color.White
        Me.btn_7.Location = New System.Drawing.Point(141, 207)
        Me.btn_7.Name = "btn_7"
        Me.btn_7.Size = New System.Drawing.Size(44, 35)
        Me.btn_7.TabIndex = 864
        Me.btn_7.Text = "7"
        Me.btn_7.UseVisualStyleBackColor = False
        '
        'btn_8
        '
        Me.btn_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_8.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_8.ForeColor = System.Drawing.Color.White
        Me.btn_8.Location = New System.Drawing.Point(184, 207)
        Me.btn_8.Name = "btn_8"
        Me.btn_8.Size = New System.Drawing.Size(44, 35)
        Me.btn_8.TabIndex = 865
        Me.btn_8.Text = "8"
        Me.btn_8.UseVisualStyleBackColor = False
        '
        'btn_9
        '
        Me.btn_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_9.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_9.ForeColor = System.Drawing.Color.White
        Me.btn_9.Location = New System.Drawing.Point(227, 207)
        Me.btn_9.Name = "btn_9"
        Me.btn_9.Size = New System.Drawing.Size(44, 35)
        Me.btn_9.TabIndex = 866
        Me.btn_9.Text = "9"
        Me.btn_9.UseVisualStyleBackColor = False
        '
        'btn_4
        '
        Me.btn_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_4.ForeColor = System.Drawing.Color.White
        Me.btn_4.Location = New System.Drawing.Point(270, 173)
        Me.btn_4.Name = "btn_4"
        Me.btn_4.Size = New System.Drawing.Size(44, 35)
        Me.btn_4.TabIndex = 867
        Me.btn_4.Text = "4"
        Me.btn_4.UseVisualStyleBackColor = False
        '
        'btn_5
        '
        Me.btn_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_5.ForeColor = System.Drawing.Color.White
        Me.btn_5.Location = New System.Drawing.Point(313, 173)
        Me.btn_5.Name = "btn_5"
        Me.btn_5.Size = New System.Drawing.Size(44, 35)
        Me.btn_5.TabIndex = 868
        Me.btn_5.Text = "5"
        Me.btn_5.UseVisualStyleBackColor = False
        '
        'btn_6
        '
        Me.btn_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_6.ForeColor = System.Drawing.Color.White
        Me.btn_6.Location = New System.Drawing.Point(356, 173)
        Me.btn_6.Name = "btn_6"
        Me.btn_6.Size = New System.Drawing.Size(44, 35)
        Me.btn_6.TabIndex = 869
        Me.btn_6.Text = "6"
        Me.btn_6.UseVisualStyleBackColor = False
        '
        'btn_1
        '
        Me.btn_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_1.ForeColor = System.Drawing.Color.White
        Me.btn_1.Location = New System.Drawing.Point(141, 173)
        Me.btn_1.Name = "btn_1"
        Me.btn_1.Size = New System.Drawing.Size(44, 35)
        Me.btn_1.TabIndex = 870
        Me.btn_1.Text = "1"
        Me.btn_1.UseVisualStyleBackColor = False
        '
        'btn_2
        '
        Me.btn_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_2.ForeColor = System.Drawing.Color.White
        Me.btn_2.Location = New System.Drawing.Point(184, 173)
        Me.btn_2.Name = "btn_2"
        Me.btn_2.Size = New System.Drawing.Size(44, 35)
        Me.btn_2.TabIndex = 871
        Me.btn_2.Text = "2"
        Me.btn_2.UseVisualStyleBackColor = False
        '
        'btn_3
        '
        Me.btn_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_3.ForeColor = System.Drawing.Color.White
        Me.btn_3.Location = New System.Drawing.Point(227, 173)
        Me.btn_3.Name = "btn_3"
        Me.btn_3.Size = New System.Drawing.Size(44, 35)
        Me.btn_3.TabIndex = 872
        Me.btn_3.Text = "3"
        Me.btn_3.UseVisualStyleBackColor = False
        '
        'lblTableName
        '
        Me.lblTableName.AutoSize = True
        Me.lblTableName.BackColor = System.Drawing.Color.Transparent
        Me.lblTableName.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.lblTableName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblTableName.Location = New System.Drawing.Point(134, 13)
        Me.lblTableName.Name = "lblTableName"
        Me.lblTableName.Size = New System.Drawing.Size(25, 20)
        Me.lblTableName.TabIndex = 863
        Me.lblTableName.Text = "32"
        '
        'frmAddReservation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1000, 723)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmAddReservation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Add Reservation | ELRODEX POS"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
