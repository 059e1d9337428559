Partial Class frmUpdateReservation
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUpdateReservation))
        Me.innerPanelDocked = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblBookedDate = New System.Windows.Forms.Label()
        Me.lblBookedBy = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblPrinterLogsRight = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnArrived = New System.Windows.Forms.Button()
        Me.lblBookingDate = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnTableSend = New System.Windows.Forms.Button()
        Me.btnTableReady = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.btnRunningLate = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.btn_10 = New System.Windows.Forms.Button()
        Me.btn_11 = New System.Windows.Forms.Button()
        Me.btn_12 = New System.Windows.Forms.Button()
        Me.btn_7 = New System.Windows.Forms.Button()
        Me.btn_8 = New System.Windows.Forms.Button()
        Me.btn_9 = New System.Windows.Forms.Button()
        Me.btn_4 = New System.Windows.Forms.Button()
        Me.btn_5 = New System.Windows.Forms.Button()
        Me.btn_6 = New System.Windows.Forms.Button()
        Me.btn_1 = New System.Windows.Forms.Button()
        Me.btn_2 = New System.Windows.Forms.Button()
        Me.btn_3 = New System.Windows.Forms.Button()
        Me.t_email = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnUpdateBooking = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.t_notes = New System.Windows.Forms.TextBox()
        Me.t_contact = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.t_name = New System.Windows.Forms.TextBox()
        Me.t_covers = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnSeated = New System.Windows.Forms.Button()
        Me.lblTableName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.tbl1 = New System.Windows.Forms.Button()
        Me.tbl2 = New System.Windows.Forms.Button()
        Me.tbl3 = New System.Windows.Forms.Button()
        Me.tbl50 = New System.Windows.Forms.Button()
        Me.tbl4 = New System.Windows.Forms.Button()
        Me.tbl49 = New System.Windows.Forms.Button()
        Me.tbl5 = New System.Windows.Forms.Button()
        Me.tbl48 = New System.Windows.Forms.Button()
        Me.tbl6 = New System.Windows.Forms.Button()
        Me.tbl47 = New System.Windows.Forms.Button()
        Me.tbl7 = New System.Windows.Forms.Button()
        Me.tbl46 = New System.Windows.Forms.Button()
        Me.tbl8 = New System.Windows.Forms.Button()
        Me.tbl45 = New System.Windows.Forms.Button()
        Me.tbl9 = New System.Windows.Forms.Button()
        Me.tbl44 = New System.Windows.Forms.Button()
        Me.tbl10 = New System.Windows.Forms.Button()
        Me.tbl43 = New System.Windows.Forms.Button()
        Me.tbl11 = New System.Windows.Forms.Button()
        Me.tbl42 = New System.Windows.Forms.Button()
        Me.tbl12 = New System.Windows.Forms.Button()
        Me.tbl41 = New System.Windows.Forms.Button()
        Me.tbl13 = New System.Windows.Forms.Button()
        Me.tbl40 = New System.Windows.Forms.Button()
        Me.tbl14 = New System.Windows.Forms.Button()
        Me.tbl39 = New System.Windows.Forms.Button()
        Me.tbl15 = New System.Windows.Forms.Button()
        Me.tbl38 = New System.Windows.Forms.Button()
        Me.tbl16 = New System.Windows.Forms.Button()
        Me.tbl37 = New System.Windows.Forms.Button()
        Me.tbl17 = New System.Windows.Forms.Button()
        Me.tbl36 = New System.Windows.Forms.Button()
        Me.tbl18 = New System.Windows.Forms.Button()
        Me.tbl35 = New System.Windows.Forms.Button()
        Me.tbl19 = New System.Windows.Forms.Button()
        Me.tbl34 = New System.Windows.Forms.Button()
        Me.tbl20 = New System.Windows.Forms.Button()
        Me.tbl33 = New System.Windows.Forms.Button()
        Me.tbl21 = New System.Windows.Forms.Button()
        Me.tbl32 = New System.Windows.Forms.Button()
        Me.tbl22 = New System.Windows.Forms.Button()
        Me.tbl31 = New System.Windows.Forms.Button()
        Me.tbl23 = New System.Windows.Forms.Button()
        Me.tbl24 = New System.Windows.Forms.Button()
        Me.tbl25 = New System.Windows.Forms.Button()
        Me.tbl26 = New System.Windows.Forms.Button()
        Me.tbl27 = New System.Windows.Forms.Button()
        Me.tbl28 = New System.Windows.Forms.Button()
        Me.tbl29 = New System.Windows.Forms.Button()
        Me.tbl30 = New System.Windows.Forms.Button()
        Me.lblTheBookingTime = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.innerPanelDocked.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'innerPanelDocked
        '
        Me.innerPanelDocked.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.innerPanelDocked.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.innerPanelDocked.Controls.Add(Me.Label6)
        Me.innerPanelDocked.Controls.Add(Me.lblBookedDate)
        Me.innerPanelDocked.Controls.Add(Me.lblBookedBy)
        Me.innerPanelDocked.Controls.Add(Me.Label9)
        Me.innerPanelDocked.Controls.Add(Me.lblPrinterLogsRight)
        Me.innerPanelDocked.Controls.Add(Me.LinkLabel1)
        Me.innerPanelDocked.Controls.Add(Me.Label2)
        Me.innerPanelDocked.Controls.Add(Me.btnArrived)
        Me.innerPanelDocked.Controls.Add(Me.lblBookingDate)
        Me.innerPanelDocked.Controls.Add(Me.Panel3)
        Me.innerPanelDocked.Controls.Add(Me.btnSeated)
        Me.innerPanelDocked.Controls.Add(Me.lblTableName)
        Me.innerPanelDocked.Controls.Add(Me.Label1)
        Me.innerPanelDocked.Controls.Add(Me.btnDelete)
        Me.innerPanelDocked.Controls.Add(Me.btnCancel)
        Me.innerPanelDocked.Controls.Add(Me.btn4)
        Me.innerPanelDocked.Controls.Add(Me.btn3)
        Me.innerPanelDocked.Controls.Add(Me.btn2)
        Me.innerPanelDocked.Controls.Add(Me.btn1)
        Me.innerPanelDocked.Controls.Add(Me.Panel2)
        Me.innerPanelDocked.Location = New System.Drawing.Point(12, 10)
        Me.innerPanelDocked.Name = "innerPanelDocked"
        Me.innerPanelDocked.Size = New System.Drawing.Size(977, 699)
        Me.innerPanelDocked.TabIndex = 863
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(278, 659)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(123, 25)
        Me.Label6.TabIndex = 930
        Me.Label6.Text = "Date Booked:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBookedDate
        '
        Me.lblBookedDate.AutoSize = True
        Me.lblBookedDate.BackColor = System.Drawing.Color.Transparent
        Me.lblBookedDate.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.lblBookedDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblBookedDate.Location = New System.Drawing.Point(413, 659)
        Me.lblBookedDate.Name = "lblBookedDate"
        Me.lblBookedDate.Size = New System.Drawing.Size(0, 25)
        Me.lblBookedDate.TabIndex = 929
        '
        'lblBookedBy
        '
        Me.lblBookedBy.AutoSize = True
        Me.lblBookedBy.BackColor = System.Drawing.Color.Transparent
        Me.lblBookedBy.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.lblBookedBy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblBookedBy.Location = New System.Drawing.Point(144, 659)
        Me.lblBookedBy.Name = "lblBookedBy"
        Me.lblBookedBy.Size = New System.Drawing.Size(0, 25)
        Me.lblBookedBy.TabIndex = 928
        Me.lblBookedBy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(11, 659)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 25)
        Me.Label9.TabIndex = 927
        Me.Label9.Text = "Booked By:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPrinterLogsRight
        '
        Me.lblPrinterLogsRight.AutoSize = True
        Me.lblPrinterLogsRight.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.lblPrinterLogsRight.ForeColor = System.Drawing.Color.White
        Me.lblPrinterLogsRight.Location = New System.Drawing.Point(1004, 11)
        Me.lblPrinterLogsRight.Name = "lblPrinterLogsRight"
        Me.lblPrinterLogsRight.Size = New System.Drawing.Size(0, 20)
        Me.lblPrinterLogsRight.TabIndex = 926
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.LinkLabel1.Location = New System.Drawing.Point(148, 633)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(58, 17)
        Me.LinkLabel1.TabIndex = 870
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Change?"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(11, 608)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 25)
        Me.Label2.TabIndex = 869
        Me.Label2.Text = "Booking Date:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnArrived
        '
        Me.btnArrived.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnArrived.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnArrived.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnArrived.FlatAppearance.BorderSize = 2
        Me.btnArrived.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnArrived.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnArrived.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnArrived.Font = New System.Drawing.Font("Segoe UI", 10.05!)
        Me.btnArrived.ForeColor = System.Drawing.Color.Transparent
        Me.btnArrived.Location = New System.Drawing.Point(511, 571)
        Me.btnArrived.Name = "btnArrived"
        Me.btnArrived.Size = New System.Drawing.Size(109, 48)
        Me.btnArrived.TabIndex = 868
        Me.btnArrived.Text = "Tick as" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrived"
        Me.btnArrived.UseVisualStyleBackColor = False
        '
        'lblBookingDate
        '
        Me.lblBookingDate.AutoSize = True
        Me.lblBookingDate.BackColor = System.Drawing.Color.Transparent
        Me.lblBookingDate.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.lblBookingDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblBookingDate.Location = New System.Drawing.Point(146, 608)
        Me.lblBookingDate.Name = "lblBookingDate"
        Me.lblBookingDate.Size = New System.Drawing.Size(55, 25)
        Me.lblBookingDate.TabIndex = 867
        Me.lblBookingDate.Text = "Date:"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.lblTheBookingTime)
        Me.Panel3.Controls.Add(Me.btnTableSend)
        Me.Panel3.Controls.Add(Me.btnTableReady)
        Me.Panel3.Controls.Add(Me.Button3)
        Me.Panel3.Controls.Add(Me.btnRunningLate)
        Me.Panel3.Controls.Add(Me.Button4)
        Me.Panel3.Controls.Add(Me.Button5)
        Me.Panel3.Controls.Add(Me.Button6)
        Me.Panel3.Controls.Add(Me.Button7)
        Me.Panel3.Controls.Add(Me.Button8)
        Me.Panel3.Controls.Add(Me.Button9)
        Me.Panel3.Controls.Add(Me.Button10)
        Me.Panel3.Controls.Add(Me.Button11)
        Me.Panel3.Controls.Add(Me.Button12)
        Me.Panel3.Controls.Add(Me.Button13)
        Me.Panel3.Controls.Add(Me.Button14)
        Me.Panel3.Controls.Add(Me.btn_10)
        Me.Panel3.Controls.Add(Me.btn_11)
        Me.Panel3.Controls.Add(Me.btn_12)
        Me.Panel3.Controls.Add(Me.btn_7)
        Me.Panel3.Controls.Add(Me.btn_8)
        Me.Panel3.Controls.Add(Me.btn_9)
        Me.Panel3.Controls.Add(Me.btn_4)
        Me.Panel3.Controls.Add(Me.btn_5)
        Me.Panel3.Controls.Add(Me.btn_6)
        Me.Panel3.Controls.Add(Me.btn_1)
        Me.Panel3.Controls.Add(Me.btn_2)
        Me.Panel3.Controls.Add(Me.btn_3)
        Me.Panel3.Controls.Add(Me.t_email)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.btnUpdateBooking)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.t_notes)
        Me.Panel3.Controls.Add(Me.t_contact)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.t_name)
        Me.Panel3.Controls.Add(Me.t_covers)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Location = New System.Drawing.Point(625, -1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(348, 699)
        Me.Panel3.TabIndex = 864
        '
        'btnTableSend
        '
        Me.btnTableSend.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnTableSend.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnTableSend.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTableSend.FlatAppearance.BorderSize = 0
        Me.btnTableSend.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnTableSend.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnTableSend.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnTableSend.Font = New System.Drawing.Font("Segoe UI", 10.05!)
        Me.btnTableSend.ForeColor = System.Drawing.Color.White
        Me.btnTableSend.Location = New System.Drawing.Point(7, 408)
        Me.btnTableSend.Name = "btnTableSend"
        Me.btnTableSend.Size = New System.Drawing.Size(214, 48)
        Me.btnTableSend.TabIndex = 1095
        Me.btnTableSend.Text = "SMS Reservation Details"
        Me.btnTableSend.UseVisualStyleBackColor = False
        '
        'btnTableReady
        '
        Me.btnTableReady.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnTableReady.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnTableReady.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTableReady.FlatAppearance.BorderSize = 0
        Me.btnTableReady.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnTableReady.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnTableReady.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnTableReady.Font = New System.Drawing.Font("Segoe UI", 10.05!)
        Me.btnTableReady.ForeColor = System.Drawing.Color.White
        Me.btnTableReady.Location = New System.Drawing.Point(8, 354)
        Me.btnTableReady.Name = "btnTableReady"
        Me.btnTableReady.Size = New System.Drawing.Size(331, 48)
        Me.btnTableReady.TabIndex = 870
        Me.btnTableReady.Text = "SMS Your Table is Ready!"
        Me.btnTableReady.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(204, 240)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(45, 35)
        Me.Button3.TabIndex = 1092
        Me.Button3.Text = "22"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'btnRunningLate
        '
        Me.btnRunningLate.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnRunningLate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnRunningLate.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnRunningLate.FlatAppearance.BorderSize = 2
        Me.btnRunningLate.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnRunningLate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnRunningLate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnRunningLate.Font = New System.Drawing.Font("Segoe UI", 10.05!)
        Me.btnRunningLate.ForeColor = System.Drawing.Color.Transparent
        Me.btnRunningLate.Location = New System.Drawing.Point(8, 302)
        Me.btnRunningLate.Name = "btnRunningLate"
        Me.btnRunningLate.Size = New System.Drawing.Size(331, 48)
        Me.btnRunningLate.TabIndex = 869
        Me.btnRunningLate.Text = "SMS are you running late?"
        Me.btnRunningLate.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(248, 240)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(45, 35)
        Me.Button4.TabIndex = 1093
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
        Me.Button5.Location = New System.Drawing.Point(292, 240)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(45, 35)
        Me.Button5.TabIndex = 1094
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
        Me.Button6.Location = New System.Drawing.Point(72, 240)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(45, 35)
        Me.Button6.TabIndex = 1083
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
        Me.Button7.Location = New System.Drawing.Point(116, 240)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(45, 35)
        Me.Button7.TabIndex = 1084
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
        Me.Button8.Location = New System.Drawing.Point(160, 240)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(45, 35)
        Me.Button8.TabIndex = 1085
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
        Me.Button9.Location = New System.Drawing.Point(204, 206)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(45, 35)
        Me.Button9.TabIndex = 1086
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
        Me.Button10.Location = New System.Drawing.Point(248, 206)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(45, 35)
        Me.Button10.TabIndex = 1087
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
        Me.Button11.Location = New System.Drawing.Point(292, 206)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(45, 35)
        Me.Button11.TabIndex = 1088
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
        Me.Button12.Location = New System.Drawing.Point(72, 206)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(45, 35)
        Me.Button12.TabIndex = 1089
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
        Me.Button13.Location = New System.Drawing.Point(116, 206)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(45, 35)
        Me.Button13.TabIndex = 1090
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
        Me.Button14.Location = New System.Drawing.Point(160, 206)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(45, 35)
        Me.Button14.TabIndex = 1091
        Me.Button14.Text = "15"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'btn_10
        '
        Me.btn_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_10.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_10.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_10.ForeColor = System.Drawing.Color.White
        Me.btn_10.Location = New System.Drawing.Point(204, 172)
        Me.btn_10.Name = "btn_10"
        Me.btn_10.Size = New System.Drawing.Size(45, 35)
        Me.btn_10.TabIndex = 1080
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
        Me.btn_11.Location = New System.Drawing.Point(248, 172)
        Me.btn_11.Name = "btn_11"
        Me.btn_11.Size = New System.Drawing.Size(45, 35)
        Me.btn_11.TabIndex = 1081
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
        Me.btn_12.Location = New System.Drawing.Point(292, 172)
        Me.btn_12.Name = "btn_12"
        Me.btn_12.Size = New System.Drawing.Size(45, 35)
        Me.btn_12.TabIndex = 1082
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
        Me.btn_7.Location = New System.Drawing.Point(72, 172)
        Me.btn_7.Name = "btn_7"
        Me.btn_7.Size = New System.Drawing.Size(45, 35)
        Me.btn_7.TabIndex = 1071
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
        Me.btn_8.Location = New System.Drawing.Point(116, 172)
        Me.btn_8.Name = "btn_8"
        Me.btn_8.Size = New System.Drawing.Size(45, 35)
        Me.btn_8.TabIndex = 1072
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
        Me.btn_9.Location = New System.Drawing.Point(160, 172)
        Me.btn_9.Name = "btn_9"
        Me.btn_9.Size = New System.Drawing.Size(45, 35)
        Me.btn_9.TabIndex = 1073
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
        Me.btn_4.Location = New System.Drawing.Point(204, 138)
        Me.btn_4.Name = "btn_4"
        Me.btn_4.Size = New System.Drawing.Size(45, 35)
        Me.btn_4.TabIndex = 1074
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
        Me.btn_5.Location = New System.Drawing.Point(248, 138)
        Me.btn_5.Name = "btn_5"
        Me.btn_5.Size = New System.Drawing.Size(45, 35)
        Me.btn_5.TabIndex = 1075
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
        Me.btn_6.Location = New System.Drawing.Point(292, 138)
        Me.btn_6.Name = "btn_6"
        Me.btn_6.Size = New System.Drawing.Size(45, 35)
        Me.btn_6.TabIndex = 1076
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
        Me.btn_1.Location = New System.Drawing.Point(72, 138)
        Me.btn_1.Name = "btn_1"
        Me.btn_1.Size = New System.Drawing.Size(45, 35)
        Me.btn_1.TabIndex = 1077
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
        Me.btn_2.Location = New System.Drawing.Point(116, 138)
        Me.btn_2.Name = "btn_2"
        Me.btn_2.Size = New System.Drawing.Size(45, 35)
        Me.btn_2.TabIndex = 1078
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
        Me.btn_3.Location = New System.Drawing.Point(160, 138)
        Me.btn_3.Name = "btn_3"
        Me.btn_3.Size = New System.Drawing.Size(45, 35)
        Me.btn_3.TabIndex = 1079
        Me.btn_3.Text = "3"
        Me.btn_3.UseVisualStyleBackColor = False
        '
        't_email
        '
        Me.t_email.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_email.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_email.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_email.ForeColor = System.Drawing.Color.White
        Me.t_email.Location = New System.Drawing.Point(75, 74)
        Me.t_email.Name = "t_email"
        Me.t_email.Size = New System.Drawing.Size(261, 25)
        Me.t_email.TabIndex = 897
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(5, 82)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 17)
        Me.Label5.TabIndex = 898
        Me.Label5.Text = "Email:"
        '
        'btnUpdateBooking
        '
        Me.btnUpdateBooking.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.btnUpdateBooking.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnUpdateBooking.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnUpdateBooking.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnUpdateBooking.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnUpdateBooking.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateBooking.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateBooking.ForeColor = System.Drawing.Color.White
        Me.btnUpdateBooking.Location = New System.Drawing.Point(8, 642)
        Me.btnUpdateBooking.Name = "btnUpdateBooking"
        Me.btnUpdateBooking.Size = New System.Drawing.Size(331, 51)
        Me.btnUpdateBooking.TabIndex = 896
        Me.btnUpdateBooking.Text = "Update Booking"
        Me.btnUpdateBooking.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(7, 462)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 17)
        Me.Label4.TabIndex = 895
        Me.Label4.Text = "Notes:"
        '
        't_notes
        '
        Me.t_notes.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_notes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_notes.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_notes.ForeColor = System.Drawing.Color.White
        Me.t_notes.Location = New System.Drawing.Point(8, 484)
        Me.t_notes.Multiline = True
        Me.t_notes.Name = "t_notes"
        Me.t_notes.Size = New System.Drawing.Size(330, 147)
        Me.t_notes.TabIndex = 894
        '
        't_contact
        '
        Me.t_contact.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_contact.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_contact.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_contact.ForeColor = System.Drawing.Color.White
        Me.t_contact.Location = New System.Drawing.Point(75, 43)
        Me.t_contact.Name = "t_contact"
        Me.t_contact.Size = New System.Drawing.Size(261, 25)
        Me.t_contact.TabIndex = 877
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(5, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 17)
        Me.Label10.TabIndex = 879
        Me.Label10.Text = "Name:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(5, 51)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 17)
        Me.Label11.TabIndex = 880
        Me.Label11.Text = "Contact:"
        '
        't_name
        '
        Me.t_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_name.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_name.ForeColor = System.Drawing.Color.White
        Me.t_name.Location = New System.Drawing.Point(75, 12)
        Me.t_name.Name = "t_name"
        Me.t_name.Size = New System.Drawing.Size(261, 25)
        Me.t_name.TabIndex = 876
        '
        't_covers
        '
        Me.t_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_covers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_covers.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_covers.ForeColor = System.Drawing.Color.White
        Me.t_covers.Location = New System.Drawing.Point(292, 109)
        Me.t_covers.Name = "t_covers"
        Me.t_covers.Size = New System.Drawing.Size(44, 25)
        Me.t_covers.TabIndex = 878
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(235, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 17)
        Me.Label3.TabIndex = 881
        Me.Label3.Text = "Covers:"
        '
        'btnSeated
        '
        Me.btnSeated.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnSeated.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSeated.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSeated.FlatAppearance.BorderSize = 2
        Me.btnSeated.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSeated.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSeated.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSeated.Font = New System.Drawing.Font("Segoe UI", 10.05!)
        Me.btnSeated.ForeColor = System.Drawing.Color.Transparent
        Me.btnSeated.Location = New System.Drawing.Point(395, 571)
        Me.btnSeated.Name = "btnSeated"
        Me.btnSeated.Size = New System.Drawing.Size(110, 48)
        Me.btnSeated.TabIndex = 863
        Me.btnSeated.Text = "Tick as Seated" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hide from list)"
        Me.btnSeated.UseVisualStyleBackColor = False
        '
        'lblTableName
        '
        Me.lblTableName.AutoSize = True
        Me.lblTableName.BackColor = System.Drawing.Color.Transparent
        Me.lblTableName.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.lblTableName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblTableName.Location = New System.Drawing.Point(144, 575)
        Me.lblTableName.Name = "lblTableName"
        Me.lblTableName.Size = New System.Drawing.Size(32, 25)
        Me.lblTableName.TabIndex = 862
        Me.lblTableName.Text = "12"
        Me.lblTableName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(11, 575)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(131, 25)
        Me.Label1.TabIndex = 861
        Me.Label1.Text = "Current Table:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.btnDelete.Location = New System.Drawing.Point(271, 571)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(116, 48)
        Me.btnDelete.TabIndex = 860
        Me.btnDelete.Text = "&Delete Booking!"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.White
        Me.btnCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Location = New System.Drawing.Point(511, 8)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(109, 51)
        Me.btnCancel.TabIndex = 858
        Me.btnCancel.Text = "Cancel && Go Back!"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btn4
        '
        Me.btn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn4.FlatAppearance.BorderSize = 2
        Me.btn4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn4.Font = New System.Drawing.Font("Segoe UI", 10.05!)
        Me.btn4.ForeColor = System.Drawing.Color.Transparent
        Me.btn4.Location = New System.Drawing.Point(322, 9)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(105, 51)
        Me.btn4.TabIndex = 857
        Me.btn4.Text = "Downstairs"
        Me.btn4.UseVisualStyleBackColor = False
        '
        'btn3
        '
        Me.btn3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn3.FlatAppearance.BorderSize = 2
        Me.btn3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn3.Font = New System.Drawing.Font("Segoe UI", 10.05!)
        Me.btn3.ForeColor = System.Drawing.Color.Transparent
        Me.btn3.Location = New System.Drawing.Point(218, 9)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(105, 51)
        Me.btn3.TabIndex = 856
        Me.btn3.Text = "Upstairs"
        Me.btn3.UseVisualStyleBackColor = False
        '
        'btn2
        '
        Me.btn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn2.FlatAppearance.BorderSize = 2
        Me.btn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn2.Font = New System.Drawing.Font("Segoe UI", 10.05!)
        Me.btn2.ForeColor = System.Drawing.Color.Transparent
        Me.btn2.Location = New System.Drawing.Point(114, 9)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(105, 51)
        Me.btn2.TabIndex = 855
        Me.btn2.Text = "Outside"
        Me.btn2.UseVisualStyleBackColor = False
        '
        'btn1
        '
        Me.btn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn1.FlatAppearance.BorderSize = 2
        Me.btn1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn1.Font = New System.Drawing.Font("Segoe UI", 10.05!)
        Me.btn1.ForeColor = System.Drawing.Color.Transparent
        Me.btn1.Location = New System.Drawing.Point(10, 9)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(105, 51)
        Me.btn1.TabIndex = 854
        Me.btn1.Text = "Inside"
        Me.btn1.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.tbl1)
        Me.Panel2.Controls.Add(Me.tbl2)
        Me.Panel2.Controls.Add(Me.tbl3)
        Me.Panel2.Controls.Add(Me.tbl50)
        Me.Panel2.Controls.Add(Me.tbl4)
        Me.Panel2.Controls.Add(Me.tbl49)
        Me.Panel2.Controls.Add(Me.tbl5)
        Me.Panel2.Controls.Add(Me.tbl48)
        Me.Panel2.Controls.Add(Me.tbl6)
        Me.Panel2.Controls.Add(Me.tbl47)
        Me.Panel2.Controls.Add(Me.tbl7)
        Me.Panel2.Controls.Add(Me.tbl46)
        Me.Panel2.Controls.Add(Me.tbl8)
        Me.Panel2.Controls.Add(Me.tbl45)
        Me.Panel2.Controls.Add(Me.tbl9)
        Me.Panel2.Controls.Add(Me.tbl44)
        Me.Panel2.Controls.Add(Me.tbl10)
        Me.Panel2.Controls.Add(Me.tbl43)
        Me.Panel2.Controls.Add(Me.tbl11)
        Me.Panel2.Controls.Add(Me.tbl42)
        Me.Panel2.Controls.Add(Me.tbl12)
        Me.Panel2.Controls.Add(Me.tbl41)
        Me.Panel2.Controls.Add(Me.tbl13)
        Me.Panel2.Controls.Add(Me.tbl40)
        Me.Panel2.Controls.Add(Me.tbl14)
        Me.Panel2.Controls.Add(Me.tbl39)
        Me.Panel2.Controls.Add(Me.tbl15)
        Me.Panel2.Controls.Add(Me.tbl38)
        Me.Panel2.Controls.Add(Me.tbl16)
        Me.Panel2.Controls.Add(Me.tbl37)
        Me.Panel2.Controls.Add(Me.tbl17)
        Me.Panel2.Controls.Add(Me.tbl36)
        Me.Panel2.Controls.Add(Me.tbl18)
        Me.Panel2.Controls.Add(Me.tbl35)
        Me.Panel2.Controls.Add(Me.tbl19)
        Me.Panel2.Controls.Add(Me.tbl34)
        Me.Panel2.Controls.Add(Me.tbl20)
        Me.Panel2.Controls.Add(Me.tbl33)
        Me.Panel2.Controls.Add(Me.tbl21)
        Me.Panel2.Controls.Add(Me.tbl32)
        Me.Panel2.Controls.Add(Me.tbl22)
        Me.Panel2.Controls.Add(Me.tbl31)
        Me.Panel2.Controls.Add(Me.tbl23)
        Me.Panel2.Controls.Add(Me.tbl24)
        Me.Panel2.Controls.Add(Me.tbl25)
        Me.Panel2.Controls.Add(Me.tbl26)
        Me.Panel2.Controls.Add(Me.tbl27)
        Me.Panel2.Controls.Add(Me.tbl28)
        Me.Panel2.Controls.Add(Me.tbl29)
        Me.Panel2.Controls.Add(Me.tbl30)
        Me.Panel2.Location = New System.Drawing.Point(11, 59)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(610, 503)
        Me.Panel2.TabIndex = 752
        '
        'tbl1
        '
        Me.tbl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl1.FlatAppearance.BorderSize = 0
        Me.tbl1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl1.ForeColor = System.Drawing.Color.Transparent
        Me.tbl1.Location = New System.Drawing.Point(2, 2)
        Me.tbl1.Name = "tbl1"
        Me.tbl1.Size = New System.Drawing.Size(60, 49)
        Me.tbl1.TabIndex = 10
        Me.tbl1.Text = " 1"
        Me.tbl1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl1.UseVisualStyleBackColor = False
        '
        'tbl2
        '
        Me.tbl2.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl2.FlatAppearance.BorderSize = 0
        Me.tbl2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl2.ForeColor = System.Drawing.Color.Transparent
        Me.tbl2.Location = New System.Drawing.Point(2, 52)
        Me.tbl2.Name = "tbl2"
        Me.tbl2.Size = New System.Drawing.Size(60, 49)
        Me.tbl2.TabIndex = 12
        Me.tbl2.Text = " 2"
        Me.tbl2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl2.UseVisualStyleBackColor = False
        '
        'tbl3
        '
        Me.tbl3.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl3.FlatAppearance.BorderSize = 0
        Me.tbl3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl3.ForeColor = System.Drawing.Color.Transparent
        Me.tbl3.Location = New System.Drawing.Point(2, 102)
        Me.tbl3.Name = "tbl3"
        Me.tbl3.Size = New System.Drawing.Size(60, 49)
        Me.tbl3.TabIndex = 13
        Me.tbl3.Text = " 3"
        Me.tbl3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl3.UseVisualStyleBackColor = False
        '
        'tbl50
        '
        Me.tbl50.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl50.FlatAppearance.BorderSize = 0
        Me.tbl50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl50.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl50.ForeColor = System.Drawing.Color.Transparent
        Me.tbl50.Location = New System.Drawing.Point(246, 452)
        Me.tbl50.Name = "tbl50"
        Me.tbl50.Size = New System.Drawing.Size(60, 49)
        Me.tbl50.TabIndex = 745
        Me.tbl50.Text = " 50"
        Me.tbl50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl50.UseVisualStyleBackColor = False
        '
        'tbl4
        '
        Me.tbl4.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl4.FlatAppearance.BorderSize = 0
        Me.tbl4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl4.ForeColor = System.Drawing.Color.Transparent
        Me.tbl4.Location = New System.Drawing.Point(2, 152)
        Me.tbl4.Name = "tbl4"
        Me.tbl4.Size = New System.Drawing.Size(60, 49)
        Me.tbl4.TabIndex = 14
        Me.tbl4.Text = " 4"
        Me.tbl4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl4.UseVisualStyleBackColor = False
        '
        'tbl49
        '
        Me.tbl49.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl49.FlatAppearance.BorderSize = 0
        Me.tbl49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl49.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl49.ForeColor = System.Drawing.Color.Transparent
        Me.tbl49.Location = New System.Drawing.Point(246, 402)
        Me.tbl49.Name = "tbl49"
        Me.tbl49.Size = New System.Drawing.Size(60, 49)
        Me.tbl49.TabIndex = 744
        Me.tbl49.Text = " 49"
        Me.tbl49.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl49.UseVisualStyleBackColor = False
        '
        'tbl5
        '
        Me.tbl5.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl5.FlatAppearance.BorderSize = 0
        Me.tbl5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl5.ForeColor = System.Drawing.Color.Transparent
        Me.tbl5.Location = New System.Drawing.Point(2, 202)
        Me.tbl5.Name = "tbl5"
        Me.tbl5.Size = New System.Drawing.Size(60, 49)
        Me.tbl5.TabIndex = 15
        Me.tbl5.Text = " 5"
        Me.tbl5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl5.UseVisualStyleBackColor = False
        '
        'tbl48
        '
        Me.tbl48.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl48.FlatAppearance.BorderSize = 0
        Me.tbl48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl48.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl48.ForeColor = System.Drawing.Color.Transparent
        Me.tbl48.Location = New System.Drawing.Point(246, 352)
        Me.tbl48.Name = "tbl48"
        Me.tbl48.Size = New System.Drawing.Size(60, 49)
        Me.tbl48.TabIndex = 743
        Me.tbl48.Text = " 48"
        Me.tbl48.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl48.UseVisualStyleBackColor = False
        '
        'tbl6
        '
        Me.tbl6.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl6.FlatAppearance.BorderSize = 0
        Me.tbl6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl6.ForeColor = System.Drawing.Color.Transparent
        Me.tbl6.Location = New System.Drawing.Point(2, 252)
        Me.tbl6.Name = "tbl6"
        Me.tbl6.Size = New System.Drawing.Size(60, 49)
        Me.tbl6.TabIndex = 16
        Me.tbl6.Text = " 6"
        Me.tbl6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl6.UseVisualStyleBackColor = False
        '
        'tbl47
        '
        Me.tbl47.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl47.FlatAppearance.BorderSize = 0
        Me.tbl47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl47.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl47.ForeColor = System.Drawing.Color.Transparent
        Me.tbl47.Location = New System.Drawing.Point(246, 302)
        Me.tbl47.Name = "tbl47"
        Me.tbl47.Size = New System.Drawing.Size(60, 49)
        Me.tbl47.TabIndex = 742
        Me.tbl47.Text = " 47"
        Me.tbl47.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl47.UseVisualStyleBackColor = False
        '
        'tbl7
        '
        Me.tbl7.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl7.FlatAppearance.BorderSize = 0
        Me.tbl7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl7.ForeColor = System.Drawing.Color.Transparent
        Me.tbl7.Location = New System.Drawing.Point(2, 302)
        Me.tbl7.Name = "tbl7"
        Me.tbl7.Size = New System.Drawing.Size(60, 49)
        Me.tbl7.TabIndex = 17
        Me.tbl7.Text = " 7"
        Me.tbl7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl7.UseVisualStyleBackColor = False
        '
        'tbl46
        '
        Me.tbl46.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl46.FlatAppearance.BorderSize = 0
        Me.tbl46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl46.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl46.ForeColor = System.Drawing.Color.Transparent
        Me.tbl46.Location = New System.Drawing.Point(246, 252)
        Me.tbl46.Name = "tbl46"
        Me.tbl46.Size = New System.Drawing.Size(60, 49)
        Me.tbl46.TabIndex = 741
        Me.tbl46.Text = " 46"
        Me.tbl46.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl46.UseVisualStyleBackColor = False
        '
        'tbl8
        '
        Me.tbl8.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl8.FlatAppearance.BorderSize = 0
        Me.tbl8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl8.ForeColor = System.Drawing.Color.Transparent
        Me.tbl8.Location = New System.Drawing.Point(2, 352)
        Me.tbl8.Name = "tbl8"
        Me.tbl8.Size = New System.Drawing.Size(60, 49)
        Me.tbl8.TabIndex = 18
        Me.tbl8.Text = " 8"
        Me.tbl8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl8.UseVisualStyleBackColor = False
        '
        'tbl45
        '
        Me.tbl45.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl45.FlatAppearance.BorderSize = 0
        Me.tbl45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl45.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl45.ForeColor = System.Drawing.Color.Transparent
        Me.tbl45.Location = New System.Drawing.Point(246, 202)
        Me.tbl45.Name = "tbl45"
        Me.tbl45.Size = New System.Drawing.Size(60, 49)
        Me.tbl45.TabIndex = 740
        Me.tbl45.Text = " 45"
        Me.tbl45.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl45.UseVisualStyleBackColor = False
        '
        'tbl9
        '
        Me.tbl9.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl9.FlatAppearance.BorderSize = 0
        Me.tbl9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl9.ForeColor = System.Drawing.Color.Transparent
        Me.tbl9.Location = New System.Drawing.Point(2, 402)
        Me.tbl9.Name = "tbl9"
        Me.tbl9.Size = New System.Drawing.Size(60, 49)
        Me.tbl9.TabIndex = 19
        Me.tbl9.Text = " 9"
        Me.tbl9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl9.UseVisualStyleBackColor = False
        '
        'tbl44
        '
        Me.tbl44.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl44.FlatAppearance.BorderSize = 0
        Me.tbl44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl44.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl44.ForeColor = System.Drawing.Color.Transparent
        Me.tbl44.Location = New System.Drawing.Point(246, 152)
        Me.tbl44.Name = "tbl44"
        Me.tbl44.Size = New System.Drawing.Size(60, 49)
        Me.tbl44.TabIndex = 739
        Me.tbl44.Text = " 44"
        Me.tbl44.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl44.UseVisualStyleBackColor = False
        '
        'tbl10
        '
        Me.tbl10.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl10.FlatAppearance.BorderSize = 0
        Me.tbl10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl10.ForeColor = System.Drawing.Color.Transparent
        Me.tbl10.Location = New System.Drawing.Point(2, 452)
        Me.tbl10.Name = "tbl10"
        Me.tbl10.Size = New System.Drawing.Size(60, 49)
        Me.tbl10.TabIndex = 20
        Me.tbl10.Text = " 10"
        Me.tbl10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl10.UseVisualStyleBackColor = False
        '
        'tbl43
        '
        Me.tbl43.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl43.FlatAppearance.BorderSize = 0
        Me.tbl43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl43.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl43.ForeColor = System.Drawing.Color.Transparent
        Me.tbl43.Location = New System.Drawing.Point(246, 102)
        Me.tbl43.Name = "tbl43"
        Me.tbl43.Size = New System.Drawing.Size(60, 49)
        Me.tbl43.TabIndex = 738
        Me.tbl43.Text = " 43"
        Me.tbl43.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl43.UseVisualStyleBackColor = False
        '
        'tbl11
        '
        Me.tbl11.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl11.FlatAppearance.BorderSize = 0
        Me.tbl11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl11.ForeColor = System.Drawing.Color.Transparent
        Me.tbl11.Location = New System.Drawing.Point(63, 2)
        Me.tbl11.Name = "tbl11"
        Me.tbl11.Size = New System.Drawing.Size(60, 49)
        Me.tbl11.TabIndex = 21
        Me.tbl11.Text = " 11"
        Me.tbl11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl11.UseVisualStyleBackColor = False
        '
        'tbl42
        '
        Me.tbl42.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl42.FlatAppearance.BorderSize = 0
        Me.tbl42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl42.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl42.ForeColor = System.Drawing.Color.Transparent
        Me.tbl42.Location = New System.Drawing.Point(246, 52)
        Me.tbl42.Name = "tbl42"
        Me.tbl42.Size = New System.Drawing.Size(60, 49)
        Me.tbl42.TabIndex = 737
        Me.tbl42.Text = " 42"
        Me.tbl42.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl42.UseVisualStyleBackColor = False
        '
        'tbl12
        '
        Me.tbl12.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl12.FlatAppearance.BorderSize = 0
        Me.tbl12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl12.ForeColor = System.Drawing.Color.Transparent
        Me.tbl12.Location = New System.Drawing.Point(63, 52)
        Me.tbl12.Name = "tbl12"
        Me.tbl12.Size = New System.Drawing.Size(60, 49)
        Me.tbl12.TabIndex = 22
        Me.tbl12.Text = " 12"
        Me.tbl12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl12.UseVisualStyleBackColor = False
        '
        'tbl41
        '
        Me.tbl41.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl41.FlatAppearance.BorderSize = 0
        Me.tbl41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl41.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl41.ForeColor = System.Drawing.Color.Transparent
        Me.tbl41.Location = New System.Drawing.Point(246, 2)
        Me.tbl41.Name = "tbl41"
        Me.tbl41.Size = New System.Drawing.Size(60, 49)
        Me.tbl41.TabIndex = 736
        Me.tbl41.Text = " 41"
        Me.tbl41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl41.UseVisualStyleBackColor = False
        '
        'tbl13
        '
        Me.tbl13.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl13.FlatAppearance.BorderSize = 0
        Me.tbl13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl13.ForeColor = System.Drawing.Color.Transparent
        Me.tbl13.Location = New System.Drawing.Point(63, 102)
        Me.tbl13.Name = "tbl13"
        Me.tbl13.Size = New System.Drawing.Size(60, 49)
        Me.tbl13.TabIndex = 23
        Me.tbl13.Text = " 13"
        Me.tbl13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl13.UseVisualStyleBackColor = False
        '
        'tbl40
        '
        Me.tbl40.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl40.FlatAppearance.BorderSize = 0
        Me.tbl40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl40.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl40.ForeColor = System.Drawing.Color.Transparent
        Me.tbl40.Location = New System.Drawing.Point(185, 452)
        Me.tbl40.Name = "tbl40"
        Me.tbl40.Size = New System.Drawing.Size(60, 49)
        Me.tbl40.TabIndex = 60
        Me.tbl40.Text = " 40"
        Me.tbl40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl40.UseVisualStyleBackColor = False
        '
        'tbl14
        '
        Me.tbl14.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl14.FlatAppearance.BorderSize = 0
        Me.tbl14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl14.ForeColor = System.Drawing.Color.Transparent
        Me.tbl14.Location = New System.Drawing.Point(63, 152)
        Me.tbl14.Name = "tbl14"
        Me.tbl14.Size = New System.Drawing.Size(60, 49)
        Me.tbl14.TabIndex = 24
        Me.tbl14.Text = " 14"
        Me.tbl14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl14.UseVisualStyleBackColor = False
        '
        'tbl39
        '
        Me.tbl39.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl39.FlatAppearance.BorderSize = 0
        Me.tbl39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl39.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl39.ForeColor = System.Drawing.Color.Transparent
        Me.tbl39.Location = New System.Drawing.Point(185, 402)
        Me.tbl39.Name = "tbl39"
        Me.tbl39.Size = New System.Drawing.Size(60, 49)
        Me.tbl39.TabIndex = 59
        Me.tbl39.Text = " 39"
        Me.tbl39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl39.UseVisualStyleBackColor = False
        '
        'tbl15
        '
        Me.tbl15.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl15.FlatAppearance.BorderSize = 0
        Me.tbl15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl15.ForeColor = System.Drawing.Color.Transparent
        Me.tbl15.Location = New System.Drawing.Point(63, 202)
        Me.tbl15.Name = "tbl15"
        Me.tbl15.Size = New System.Drawing.Size(60, 49)
        Me.tbl15.TabIndex = 25
        Me.tbl15.Text = " 15"
        Me.tbl15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl15.UseVisualStyleBackColor = False
        '
        'tbl38
        '
        Me.tbl38.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl38.FlatAppearance.BorderSize = 0
        Me.tbl38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl38.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl38.ForeColor = System.Drawing.Color.Transparent
        Me.tbl38.Location = New System.Drawing.Point(185, 352)
        Me.tbl38.Name = "tbl38"
        Me.tbl38.Size = New System.Drawing.Size(60, 49)
        Me.tbl38.TabIndex = 58
        Me.tbl38.Text = " 38"
        Me.tbl38.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl38.UseVisualStyleBackColor = False
        '
        'tbl16
        '
        Me.tbl16.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl16.FlatAppearance.BorderSize = 0
        Me.tbl16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl16.ForeColor = System.Drawing.Color.Transparent
        Me.tbl16.Location = New System.Drawing.Point(63, 252)
        Me.tbl16.Name = "tbl16"
        Me.tbl16.Size = New System.Drawing.Size(60, 49)
        Me.tbl16.TabIndex = 26
        Me.tbl16.Text = " 16"
        Me.tbl16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl16.UseVisualStyleBackColor = False
        '
        'tbl37
        '
        Me.tbl37.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl37.FlatAppearance.BorderSize = 0
        Me.tbl37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl37.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl37.ForeColor = System.Drawing.Color.Transparent
        Me.tbl37.Location = New System.Drawing.Point(185, 302)
        Me.tbl37.Name = "tbl37"
        Me.tbl37.Size = New System.Drawing.Size(60, 49)
        Me.tbl37.TabIndex = 57
        Me.tbl37.Text = " 37"
        Me.tbl37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl37.UseVisualStyleBackColor = False
        '
        'tbl17
        '
        Me.tbl17.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl17.FlatAppearance.BorderSize = 0
        Me.tbl17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl17.ForeColor = System.Drawing.Color.Transparent
        Me.tbl17.Location = New System.Drawing.Point(63, 302)
        Me.tbl17.Name = "tbl17"
        Me.tbl17.Size = New System.Drawing.Size(60, 49)
        Me.tbl17.TabIndex = 27
        Me.tbl17.Text = " 17"
        Me.tbl17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl17.UseVisualStyleBackColor = False
        '
        'tbl36
        '
        Me.tbl36.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl36.FlatAppearance.BorderSize = 0
        Me.tbl36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl36.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl36.ForeColor = System.Drawing.Color.Transparent
        Me.tbl36.Location = New System.Drawing.Point(185, 252)
        Me.tbl36.Name = "tbl36"
        Me.tbl36.Size = New System.Drawing.Size(60, 49)
        Me.tbl36.TabIndex = 56
        Me.tbl36.Text = " 36"
        Me.tbl36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl36.UseVisualStyleBackColor = False
        '
        'tbl18
        '
        Me.tbl18.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl18.FlatAppearance.BorderSize = 0
        Me.tbl18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl18.ForeColor = System.Drawing.Color.Transparent
        Me.tbl18.Location = New System.Drawing.Point(63, 352)
        Me.tbl18.Name = "tbl18"
        Me.tbl18.Size = New System.Drawing.Size(60, 49)
        Me.tbl18.TabIndex = 28
        Me.tbl18.Text = " 18"
        Me.tbl18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl18.UseVisualStyleBackColor = False
        '
        'tbl35
        '
        Me.tbl35.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl35.FlatAppearance.BorderSize = 0
        Me.tbl35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl35.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl35.ForeColor = System.Drawing.Color.Transparent
        Me.tbl35.Location = New System.Drawing.Point(185, 202)
        Me.tbl35.Name = "tbl35"
        Me.tbl35.Size = New System.Drawing.Size(60, 49)
        Me.tbl35.TabIndex = 55
        Me.tbl35.Text = " 35"
        Me.tbl35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl35.UseVisualStyleBackColor = False
        '
        'tbl19
        '
        Me.tbl19.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl19.FlatAppearance.BorderSize = 0
        Me.tbl19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl19.ForeColor = System.Drawing.Color.Transparent
        Me.tbl19.Location = New System.Drawing.Point(63, 402)
        Me.tbl19.Name = "tbl19"
        Me.tbl19.Size = New System.Drawing.Size(60, 49)
        Me.tbl19.TabIndex = 29
        Me.tbl19.Text = " 19"
        Me.tbl19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl19.UseVisualStyleBackColor = False
        '
        'tbl34
        '
        Me.tbl34.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl34.FlatAppearance.BorderSize = 0
        Me.tbl34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl34.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl34.ForeColor = System.Drawing.Color.Transparent
        Me.tbl34.Location = New System.Drawing.Point(185, 152)
        Me.tbl34.Name = "tbl34"
        Me.tbl34.Size = New System.Drawing.Size(60, 49)
        Me.tbl34.TabIndex = 54
        Me.tbl34.Text = "34"
        Me.tbl34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl34.UseVisualStyleBackColor = False
        '
        'tbl20
        '
        Me.tbl20.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl20.FlatAppearance.BorderSize = 0
        Me.tbl20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl20.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl20.ForeColor = System.Drawing.Color.Transparent
        Me.tbl20.Location = New System.Drawing.Point(63, 452)
        Me.tbl20.Name = "tbl20"
        Me.tbl20.Size = New System.Drawing.Size(60, 49)
        Me.tbl20.TabIndex = 30
        Me.tbl20.Text = " 20"
        Me.tbl20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl20.UseVisualStyleBackColor = False
        '
        'tbl33
        '
        Me.tbl33.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl33.FlatAppearance.BorderSize = 0
        Me.tbl33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl33.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl33.ForeColor = System.Drawing.Color.Transparent
        Me.tbl33.Location = New System.Drawing.Point(185, 102)
        Me.tbl33.Name = "tbl33"
        Me.tbl33.Size = New System.Drawing.Size(60, 49)
        Me.tbl33.TabIndex = 53
        Me.tbl33.Text = "33"
        Me.tbl33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl33.UseVisualStyleBackColor = False
        '
        'tbl21
        '
        Me.tbl21.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl21.FlatAppearance.BorderSize = 0
        Me.tbl21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl21.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl21.ForeColor = System.Drawing.Color.Transparent
        Me.tbl21.Location = New System.Drawing.Point(124, 2)
        Me.tbl21.Name = "tbl21"
        Me.tbl21.Size = New System.Drawing.Size(60, 49)
        Me.tbl21.TabIndex = 31
        Me.tbl21.Text = " 21"
        Me.tbl21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl21.UseVisualStyleBackColor = False
        '
        'tbl32
        '
        Me.tbl32.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl32.FlatAppearance.BorderSize = 0
        Me.tbl32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl32.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl32.ForeColor = System.Drawing.Color.Transparent
        Me.tbl32.Location = New System.Drawing.Point(185, 52)
        Me.tbl32.Name = "tbl32"
        Me.tbl32.Size = New System.Drawing.Size(60, 49)
        Me.tbl32.TabIndex = 52
        Me.tbl32.Text = " 32"
        Me.tbl32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl32.UseVisualStyleBackColor = False
        '
        'tbl22
        '
        Me.tbl22.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl22.FlatAppearance.BorderSize = 0
        Me.tbl22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl22.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl22.ForeColor = System.Drawing.Color.Transparent
        Me.tbl22.Location = New System.Drawing.Point(124, 52)
        Me.tbl22.Name = "tbl22"
        Me.tbl22.Size = New System.Drawing.Size(60, 49)
        Me.tbl22.TabIndex = 32
        Me.tbl22.Text = " 22"
        Me.tbl22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl22.UseVisualStyleBackColor = False
        '
        'tbl31
        '
        Me.tbl31.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl31.FlatAppearance.BorderSize = 0
        Me.tbl31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl31.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl31.ForeColor = System.Drawing.Color.Transparent
        Me.tbl31.Location = New System.Drawing.Point(185, 2)
        Me.tbl31.Name = "tbl31"
        Me.tbl31.Size = New System.Drawing.Size(60, 49)
        Me.tbl31.TabIndex = 51
        Me.tbl31.Text = " 31"
        Me.tbl31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl31.UseVisualStyleBackColor = False
        '
        'tbl23
        '
        Me.tbl23.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl23.FlatAppearance.BorderSize = 0
        Me.tbl23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl23.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl23.ForeColor = System.Drawing.Color.Transparent
        Me.tbl23.Location = New System.Drawing.Point(124, 102)
        Me.tbl23.Name = "tbl23"
        Me.tbl23.Size = New System.Drawing.Size(60, 49)
        Me.tbl23.TabIndex = 33
        Me.tbl23.Text = " 23"
        Me.tbl23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl23.UseVisualStyleBackColor = False
        '
        'tbl24
        '
        Me.tbl24.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl24.FlatAppearance.BorderSize = 0
        Me.tbl24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl24.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl24.ForeColor = System.Drawing.Color.Transparent
        Me.tbl24.Location = New System.Drawing.Point(124, 152)
        Me.tbl24.Name = "tbl24"
        Me.tbl24.Size = New System.Drawing.Size(60, 49)
        Me.tbl24.TabIndex = 34
        Me.tbl24.Text = " 24"
        Me.tbl24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl24.UseVisualStyleBackColor = False
        '
        'tbl25
        '
        Me.tbl25.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl25.FlatAppearance.BorderSize = 0
        Me.tbl25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl25.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl25.ForeColor = System.Drawing.Color.Transparent
        Me.tbl25.Location = New System.Drawing.Point(124, 202)
        Me.tbl25.Name = "tbl25"
        Me.tbl25.Size = New System.Drawing.Size(60, 49)
        Me.tbl25.TabIndex = 35
        Me.tbl25.Text = " 25"
        Me.tbl25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl25.UseVisualStyleBackColor = False
        '
        'tbl26
        '
        Me.tbl26.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl26.FlatAppearance.BorderSize = 0
        Me.tbl26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl26.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl26.ForeColor = System.Drawing.Color.Transparent
        Me.tbl26.Location = New System.Drawing.Point(124, 252)
        Me.tbl26.Name = "tbl26"
        Me.tbl26.Size = New System.Drawing.Size(60, 49)
        Me.tbl26.TabIndex = 36
        Me.tbl26.Text = " 26"
        Me.tbl26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl26.UseVisualStyleBackColor = False
        '
        'tbl27
        '
        Me.tbl27.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl27.FlatAppearance.BorderSize = 0
        Me.tbl27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl27.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl27.ForeColor = System.Drawing.Color.Transparent
        Me.tbl27.Location = New System.Drawing.Point(124, 302)
        Me.tbl27.Name = "tbl27"
        Me.tbl27.Size = New System.Drawing.Size(60, 49)
        Me.tbl27.TabIndex = 37
        Me.tbl27.Text = " 27"
        Me.tbl27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl27.UseVisualStyleBackColor = False
        '
        'tbl28
        '
        Me.tbl28.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl28.FlatAppearance.BorderSize = 0
        Me.tbl28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl28.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl28.ForeColor = System.Drawing.Color.Transparent
        Me.tbl28.Location = New System.Drawing.Point(124, 352)
        Me.tbl28.Name = "tbl28"
        Me.tbl28.Size = New System.Drawing.Size(60, 49)
        Me.tbl28.TabIndex = 38
        Me.tbl28.Text = " 28"
        Me.tbl28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl28.UseVisualStyleBackColor = False
        '
        'tbl29
        '
        Me.tbl29.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl29.FlatAppearance.BorderSize = 0
        Me.tbl29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl29.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl29.ForeColor = System.Drawing.Color.Transparent
        Me.tbl29.Location = New System.Drawing.Point(124, 402)
        Me.tbl29.Name = "tbl29"
        Me.tbl29.Size = New System.Drawing.Size(60, 49)
        Me.tbl29.TabIndex = 39
        Me.tbl29.Text = " 29"
        Me.tbl29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl29.UseVisualStyleBackColor = False
        '
        'tbl30
        '
        Me.tbl30.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl30.FlatAppearance.BorderSize = 0
        Me.tbl30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl30.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl30.ForeColor = System.Drawing.Color.Transparent
        Me.tbl30.Location = New System.Drawing.Point(124, 452)
        Me.tbl30.Name = "tbl30"
        Me.tbl30.Size = New System.Drawing.Size(60, 49)
        Me.tbl30.TabIndex = 40
        Me.tbl30.Text = " 30"
        Me.tbl30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl30.UseVisualStyleBackColor = False
        '
        'lblTheBookingTime
        '
        Me.lblTheBookingTime.AutoSize = True
        Me.lblTheBookingTime.BackColor = System.Drawing.Color.Transparent
        Me.lblTheBookingTime.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.lblTheBookingTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblTheBookingTime.Location = New System.Drawing.Point(247, 431)
        Me.lblTheBookingTime.Name = "lblTheBookingTime"
        Me.lblTheBookingTime.Size = New System.Drawing.Size(45, 25)
        Me.lblTheBookingTime.TabIndex = 1096
        Me.lblTheBookingTime.Text = "N/A"
        Me.lblTheBookingTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(227, 412)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 19)
        Me.Label8.TabIndex = 1097
        Me.Label8.Text = "Booking time:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmUpdateReservation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1000, 723)
        Me.Controls.Add(Me.innerPanelDocked)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmUpdateReservation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Add Reservation | ELRODEX POS"
        Me.innerPanelDocked.ResumeLayout(False)
        Me.innerPanelDocked.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
