Partial Class frmRoster
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRoster))
        Me.lblDate = New System.Windows.Forms.Label
        Me.pnl_1 = New System.Windows.Forms.Panel
        Me.btn_day_7_1 = New System.Windows.Forms.Button
        Me.btn_day_6_1 = New System.Windows.Forms.Button
        Me.btn_day_5_1 = New System.Windows.Forms.Button
        Me.btn_day_4_1 = New System.Windows.Forms.Button
        Me.btn_day_3_1 = New System.Windows.Forms.Button
        Me.btn_day_2_1 = New System.Windows.Forms.Button
        Me.btn_day_1_1 = New System.Windows.Forms.Button
        Me.btnTable_1 = New System.Windows.Forms.Button
        Me.btn_1 = New System.Windows.Forms.Button
        Me.btn_2 = New System.Windows.Forms.Button
        Me.btn_3 = New System.Windows.Forms.Button
        Me.btn_4 = New System.Windows.Forms.Button
        Me.btn_5 = New System.Windows.Forms.Button
        Me.btnTable_2 = New System.Windows.Forms.Button
        Me.btnTable_3 = New System.Windows.Forms.Button
        Me.btnTable_6 = New System.Windows.Forms.Button
        Me.btnTable_5 = New System.Windows.Forms.Button
        Me.btnTable_4 = New System.Windows.Forms.Button
        Me.btnTable_10 = New System.Windows.Forms.Button
        Me.btnTable_9 = New System.Windows.Forms.Button
        Me.btnTable_8 = New System.Windows.Forms.Button
        Me.btnTable_7 = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.lblDate_1 = New System.Windows.Forms.Label
        Me.lblDate_2 = New System.Windows.Forms.Label
        Me.lblDate_3 = New System.Windows.Forms.Label
        Me.lblDate_6 = New System.Windows.Forms.Label
        Me.lblDate_5 = New System.Windows.Forms.Label
        Me.lblDate_4 = New System.Windows.Forms.Label
        Me.lblDate_7 = New System.Windows.Forms.Label
        Me.lblTitle_1 = New System.Windows.Forms.Label
        Me.lblTitle_2 = New System.Windows.Forms.Label
        Me.lblTitle_3 = New System.Windows.Forms.Label
        Me.lblTitle_4 = New System.Windows.Forms.Label
        Me.lblTitle_5 = New System.Windows.Forms.Label
        Me.lblTitle_6 = New System.Windows.Forms.Label
        Me.lblTitle_7 = New System.Windows.Forms.Label
        Me.lblTitle_8 = New System.Windows.Forms.Label
        Me.lblTitle_9 = New System.Windows.Forms.Label
        Me.lblTitle_10 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lbl_total_7 = New System.Windows.Forms.Label
        Me.lbl_total_6 = New System.Windows.Forms.Label
        Me.lbl_total_5 = New System.Windows.Forms.Label
        Me.lbl_total_4 = New System.Windows.Forms.Label
        Me.lbl_total_3 = New System.Windows.Forms.Label
        Me.lbl_total_2 = New System.Windows.Forms.Label
        Me.lbl_total_1 = New System.Windows.Forms.Label
        Me.pnl_2 = New System.Windows.Forms.Panel
        Me.btn_day_7_2 = New System.Windows.Forms.Button
        Me.btn_day_6_2 = New System.Windows.Forms.Button
        Me.btn_day_5_2 = New System.Windows.Forms.Button
        Me.btn_day_4_2 = New System.Windows.Forms.Button
        Me.btn_day_3_2 = New System.Windows.Forms.Button
        Me.btn_day_2_2 = New System.Windows.Forms.Button
        Me.btn_day_1_2 = New System.Windows.Forms.Button
        Me.pnl_3 = New System.Windows.Forms.Panel
        Me.btn_day_7_3 = New System.Windows.Forms.Button
        Me.btn_day_6_3 = New System.Windows.Forms.Button
        Me.btn_day_5_3 = New System.Windows.Forms.Button
        Me.btn_day_4_3 = New System.Windows.Forms.Button
        Me.btn_day_3_3 = New System.Windows.Forms.Button
        Me.btn_day_2_3 = New System.Windows.Forms.Button
        Me.btn_day_1_3 = New System.Windows.Forms.Button
        Me.pnl_4 = New System.Windows.Forms.Panel
        Me.btn_day_7_4 = New System.Windows.Forms.Button
        Me.btn_day_6_4 = New System.Windows.Forms.Button
        Me.btn_day_5_4 = New System.Windows.Forms.Button
        Me.btn_day_4_4 = New System.Windows.Forms.Button
        Me.btn_day_3_4 = New System.Windows.Forms.Button
        Me.btn_day_2_4 = New System.Windows.Forms.Button
        Me.btn_day_1_4 = New System.Windows.Forms.Button
        Me.pnl_5 = New System.Windows.Forms.Panel
        Me.btn_day_7_5 = New System.Windows.Forms.Button
        Me.btn_day_6_5 = New System.Windows.Forms.Button
        Me.btn_day_5_5 = New System.Windows.Forms.Button
        Me.btn_day_4_5 = New System.Windows.Forms.Button
        Me.btn_day_3_5 = New System.Windows.Forms.Button
        Me.btn_day_2_5 = New System.Windows.Forms.Button
        Me.btn_day_1_5 = New System.Windows.Forms.Button
        Me.pnl_6 = New System.Windows.Forms.Panel
        Me.btn_day_7_6 = New System.Windows.Forms.Button
        Me.btn_day_6_6 = New System.Windows.Forms.Button
        Me.btn_day_5_6 = New System.Windows.Forms.Button
        Me.btn_day_4_6 = New System.Windows.Forms.Button
        Me.btn_day_3_6 = New System.Windows.Forms.Button
        Me.btn_day_2_6 = New System.Windows.Forms.Button
        Me.btn_day_1_6 = New System.Windows.Forms.Button
        Me.pnl_7 = New System.Windows.Forms.Panel
        Me.btn_day_7_7 = New System.Windows.Forms.Button
        Me.btn_day_6_7 = New System.Windows.Forms.Button
        Me.btn_day_5_7 = New System.Windows.Forms.Button
        Me.btn_day_4_7 = New System.Windows.Forms.Button
        Me.btn_day_3_7 = New System.Windows.Forms.Button
        Me.btn_day_2_7 = New System.Windows.Forms.Button
        Me.btn_day_1_7 = New System.Windows.Forms.Button
        Me.pnl_8 = New System.Windows.Forms.Panel
        Me.btn_day_7_8 = New System.Windows.Forms.Button
        Me.btn_day_6_8 = New System.Windows.Forms.Button
        Me.btn_day_5_8 = New System.Windows.Forms.Button
        Me.btn_day_4_8 = New System.Windows.Forms.Button
        Me.btn_day_3_8 = New System.Windows.Forms.Button
        Me.btn_day_2_8 = New System.Windows.Forms.Button
        Me.btn_day_1_8 = New System.Windows.Forms.Button
        Me.pnl_9 = New System.Windows.Forms.Panel
        Me.btn_day_7_9 = New System.Windows.Forms.Button
        Me.btn_day_6_9 = New System.Windows.Forms.Button
        Me.btn_day_5_9 = New System.Windows.Forms.Button
        Me.btn_day_4_9 = New System.Windows.Forms.Button
        Me.btn_day_3_9 = New System.Windows.Forms.Button
        Me.btn_day_2_9 = New System.Windows.Forms.Button
        Me.btn_day_1_9 = New System.Windows.Forms.Button
        Me.pnl_10 = New System.Windows.Forms.Panel
        Me.btn_day_7_10 = New System.Windows.Forms.Button
        Me.btn_day_6_10 = New System.Windows.Forms.Button
        Me.btn_day_5_10 = New System.Windows.Forms.Button
        Me.btn_day_4_10 = New System.Windows.Forms.Button
        Me.btn_day_3_10 = New System.Windows.Forms.Button
        Me.btn_day_2_10 = New System.Windows.Forms.Button
        Me.btn_day_1_10 = New System.Windows.Forms.Button
        Me.lnkZoom_1 = New System.Windows.Forms.LinkLabel
        Me.lnkZoom_2 = New System.Windows.Forms.LinkLabel
        Me.lnkZoom_3 = New System.Windows.Forms.LinkLabel
        Me.lnkZoom_4 = New System.Windows.Forms.LinkLabel
        Me.lnkZoom_5 = New System.Windows.Forms.LinkLabel
        Me.lnkZoom_6 = New System.Windows.Forms.LinkLabel
        Me.lnkZoom_7 = New System.Windows.Forms.LinkLabel
        Me.btnSMS = New System.Windows.Forms.Button
        Me.btnPrevious = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.pnl_1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnl_2.SuspendLayout()
        Me.pnl_3.SuspendLayout()
        Me.pnl_4.SuspendLayout()
        Me.pnl_5.SuspendLayout()
        Me.pnl_6.SuspendLayout()
        Me.pnl_7.SuspendLayout()
        Me.pnl_8.SuspendLayout()
        Me.pnl_9.SuspendLayout()
        Me.pnl_10.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.BackColor = System.Drawing.Color.Transparent
        Me.lblDate.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.lblDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lblDate.Location = New System.Drawing.Point(799, 4)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(108, 20)
        Me.lblDate.TabIndex = 2
        Me.lblDate.Text = "31 May ~ 6 Jun"
        '
        'pnl_1
        '
        Me.pnl_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.pnl_1.Controls.Add(Me.btn_day_7_1)
        Me.pnl_1.Controls.Add(Me.btn_day_6_1)
        Me.pnl_1.Controls.Add(Me.btn_day_5_1)
        Me.pnl_1.Controls.Add(Me.btn_day_4_1)
        Me.pnl_1.Controls.Add(Me.btn_day_3_1)
        Me.pnl_1.Controls.Add(Me.btn_day_2_1)
        Me.pnl_1.Controls.Add(Me.btn_day_1_1)
        Me.pnl_1.Location = New System.Drawing.Point(176, 61)
        Me.pnl_1.Name = "pnl_1"
        Me.pnl_1.Size = New System.Drawing.Size(835, 54)
        Me.pnl_1.TabIndex = 3
        '
        'btn_day_7_1
        '
        Me.btn_day_7_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_7_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_7_1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_7_1.FlatAppearance.BorderSize = 0
        Me.btn_day_7_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_7_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_7_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_7_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_7_1.ForeColor = System.Drawing.Color.White
        Me.btn_day_7_1.Location = New System.Drawing.Point(714, -2)
        Me.btn_day_7_1.Name = "btn_day_7_1"
        Me.btn_day_7_1.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_7_1.TabIndex = 43
        Me.btn_day_7_1.UseVisualStyleBackColor = False
        '
        'btn_day_6_1
        '
        Me.btn_day_6_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_6_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_6_1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_6_1.FlatAppearance.BorderSize = 0
        Me.btn_day_6_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_6_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_6_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_6_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_6_1.ForeColor = System.Drawing.Color.White
        Me.btn_day_6_1.Location = New System.Drawing.Point(595, -2)
        Me.btn_day_6_1.Name = "btn_day_6_1"
        Me.btn_day_6_1.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_6_1.TabIndex = 42
        Me.btn_day_6_1.UseVisualStyleBackColor = False
        '
        'btn_day_5_1
        '
        Me.btn_day_5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_5_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_5_1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_5_1.FlatAppearance.BorderSize = 0
        Me.btn_day_5_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_5_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_5_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_5_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_5_1.ForeColor = System.Drawing.Color.White
        Me.btn_day_5_1.Location = New System.Drawing.Point(476, -2)
        Me.btn_day_5_1.Name = "btn_day_5_1"
        Me.btn_day_5_1.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_5_1.TabIndex = 41
        Me.btn_day_5_1.UseVisualStyleBackColor = False
        '
        'btn_day_4_1
        '
        Me.btn_day_4_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_4_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_4_1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_4_1.FlatAppearance.BorderSize = 0
        Me.btn_day_4_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_4_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_4_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_4_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_4_1.ForeColor = System.Drawing.Color.White
        Me.btn_day_4_1.Location = New System.Drawing.Point(357, -2)
        Me.btn_day_4_1.Name = "btn_day_4_1"
        Me.btn_day_4_1.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_4_1.TabIndex = 40
        Me.btn_day_4_1.UseVisualStyleBackColor = False
        '
        'btn_day_3_1
        '
        Me.btn_day_3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_3_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_3_1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_3_1.FlatAppearance.BorderSize = 0
        Me.btn_day_3_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_3_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_3_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_3_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_3_1.ForeColor = System.Drawing.Color.White
        Me.btn_day_3_1.Location = New System.Drawing.Point(238, -2)
        Me.btn_day_3_1.Name = "btn_day_3_1"
        Me.btn_day_3_1.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_3_1.TabIndex = 39
        Me.btn_day_3_1.UseVisualStyleBackColor = False
        '
        'btn_day_2_1
        '
        Me.btn_day_2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_2_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_2_1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_2_1.FlatAppearance.BorderSize = 0
        Me.btn_day_2_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_2_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_2_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_2_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_2_1.ForeColor = System.Drawing.Color.White
        Me.btn_day_2_1.Location = New System.Drawing.Point(119, -2)
        Me.btn_day_2_1.Name = "btn_day_2_1"
        Me.btn_day_2_1.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_2_1.TabIndex = 38
        Me.btn_day_2_1.Text = "09:00 ~ 11:00"
        Me.btn_day_2_1.UseVisualStyleBackColor = False
        '
        'btn_day_1_1
        '
        Me.btn_day_1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_1_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_1_1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_1_1.FlatAppearance.BorderSize = 0
        Me.btn_day_1_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_1_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_1_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_1_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_1_1.ForeColor = System.Drawing.Color.White
        Me.btn_day_1_1.Location = New System.Drawing.Point(0, -2)
        Me.btn_day_1_1.Name = "btn_day_1_1"
        Me.btn_day_1_1.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_1_1.TabIndex = 37
        Me.btn_day_1_1.Text = "09:00 ~ 11:00" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "13:00 ~ 17:30"
        Me.btn_day_1_1.UseVisualStyleBackColor = False
        '
        'btnTable_1
        '
        Me.btnTable_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnTable_1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTable_1.FlatAppearance.BorderSize = 2
        Me.btnTable_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTable_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable_1.ForeColor = System.Drawing.Color.Transparent
        Me.btnTable_1.Location = New System.Drawing.Point(44, 60)
        Me.btnTable_1.Name = "btnTable_1"
        Me.btnTable_1.Size = New System.Drawing.Size(130, 35)
        Me.btnTable_1.TabIndex = 4
        Me.btnTable_1.Text = "John Carter"
        Me.btnTable_1.UseVisualStyleBackColor = False
        '
        'btn_1
        '
        Me.btn_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_1.FlatAppearance.BorderSize = 0
        Me.btn_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_1.ForeColor = System.Drawing.Color.Transparent
        Me.btn_1.Location = New System.Drawing.Point(1, 61)
        Me.btn_1.Name = "btn_1"
        Me.btn_1.Size = New System.Drawing.Size(42, 125)
        Me.btn_1.TabIndex = 794
        Me.btn_1.Text = "#1"
        Me.btn_1.UseVisualStyleBackColor = False
        '
        'btn_2
        '
        Me.btn_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_2.FlatAppearance.BorderSize = 0
        Me.btn_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_2.ForeColor = System.Drawing.Color.Transparent
        Me.btn_2.Location = New System.Drawing.Point(1, 191)
        Me.btn_2.Name = "btn_2"
        Me.btn_2.Size = New System.Drawing.Size(42, 125)
        Me.btn_2.TabIndex = 795
        Me.btn_2.Text = "#2"
        Me.btn_2.UseVisualStyleBackColor = False
        '
        'btn_3
        '
        Me.btn_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_3.FlatAppearance.BorderSize = 0
        Me.btn_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_3.ForeColor = System.Drawing.Color.Transparent
        Me.btn_3.Location = New System.Drawing.Point(1, 321)
        Me.btn_3.Name = "btn_3"
        Me.btn_3.Size = New System.Drawing.Size(42, 125)
        Me.btn_3.TabIndex = 796
        Me.btn_3.Text = "#3"
        Me.btn_3.UseVisualStyleBackColor = False
        '
        'btn_4
        '
        Me.btn_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_4.FlatAppearance.BorderSize = 0
        Me.btn_4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_4.ForeColor = System.Drawing.Color.Transparent
        Me.btn_4.Location = New System.Drawing.Point(1, 451)
        Me.btn_4.Name = "btn_4"
        Me.btn_4.Size = New System.Drawing.Size(42, 125)
        Me.btn_4.TabIndex = 797
        Me.btn_4.Text = "#4"
        Me.btn_4.UseVisualStyleBackColor = False
        '
        'btn_5
        '
        Me.btn_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_5.FlatAppearance.BorderSize = 0
        Me.btn_5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_5.ForeColor = System.Drawing.Color.Transparent
        Me.btn_5.Location = New System.Drawing.Point(1, 582)
        Me.btn_5.Name = "btn_5"
        Me.btn_5.Size = New System.Drawing.Size(42, 69)
        Me.btn_5.TabIndex = 798
        Me.btn_5.Text = "#5"
        Me.btn_5.UseVisualStyleBackColor = False
        '
        'btnTable_2
        '
        Me.btnTable_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnTable_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTable_2.FlatAppearance.BorderSize = 2
        Me.btnTable_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTable_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable_2.ForeColor = System.Drawing.Color.Transparent
        Me.btnTable_2.Location = New System.Drawing.Point(44, 115)
        Me.btnTable_2.Name = "btnTable_2"
        Me.btnTable_2.Size = New System.Drawing.Size(130, 35)
        Me.btnTable_2.TabIndex = 799
        Me.btnTable_2.Text = "Mark Miller"
        Me.btnTable_2.UseVisualStyleBackColor = False
        '
        'btnTable_3
        '
        Me.btnTable_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnTable_3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTable_3.FlatAppearance.BorderSize = 2
        Me.btnTable_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTable_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable_3.ForeColor = System.Drawing.Color.Transparent
        Me.btnTable_3.Location = New System.Drawing.Point(44, 170)
        Me.btnTable_3.Name = "btnTable_3"
        Me.btnTable_3.Size = New System.Drawing.Size(130, 35)
        Me.btnTable_3.TabIndex = 800
        Me.btnTable_3.Text = "Paul Green"
        Me.btnTable_3.UseVisualStyleBackColor = False
        '
        'btnTable_6
        '
        Me.btnTable_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnTable_6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTable_6.FlatAppearance.BorderSize = 2
        Me.btnTable_6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTable_6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable_6.ForeColor = System.Drawing.Color.Transparent
        Me.btnTable_6.Location = New System.Drawing.Point(44, 335)
        Me.btnTable_6.Name = "btnTable_6"
        Me.btnTable_6.Size = New System.Drawing.Size(130, 35)
        Me.btnTable_6.TabIndex = 803
        Me.btnTable_6.Text = "Employee"
        Me.btnTable_6.UseVisualStyleBackColor = False
        '
        'btnTable_5
        '
        Me.btnTable_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnTable_5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTable_5.FlatAppearance.BorderSize = 2
        Me.btnTable_5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTable_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable_5.ForeColor = System.Drawing.Color.Transparent
        Me.btnTable_5.Location = New System.Drawing.Point(44, 280)
        Me.btnTable_5.Name = "btnTable_5"
        Me.btnTable_5.Size = New System.Drawing.Size(130, 35)
        Me.btnTable_5.TabIndex = 802
        Me.btnTable_5.Text = "Employee"
        Me.btnTable_5.UseVisualStyleBackColor = False
        '
        'btnTable_4
        '
        Me.btnTable_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnTable_4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTable_4.FlatAppearance.BorderSize = 2
        Me.btnTable_4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTable_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable_4.ForeColor = System.Drawing.Color.Transparent
        Me.btnTable_4.Location = New System.Drawing.Point(44, 225)
        Me.btnTable_4.Name = "btnTable_4"
        Me.btnTable_4.Size = New System.Drawing.Size(130, 35)
        Me.btnTable_4.TabIndex = 801
        Me.btnTable_4.Text = "Employee"
        Me.btnTable_4.UseVisualStyleBackColor = False
        '
        'btnTable_10
        '
        Me.btnTable_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnTable_10.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTable_10.FlatAppearance.BorderSize = 2
        Me.btnTable_10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTable_10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable_10.ForeColor = System.Drawing.Color.Transparent
        Me.btnTable_10.Location = New System.Drawing.Point(44, 555)
        Me.btnTable_10.Name = "btnTable_10"
        Me.btnTable_10.Size = New System.Drawing.Size(130, 35)
        Me.btnTable_10.TabIndex = 807
        Me.btnTable_10.Text = "Employee"
        Me.btnTable_10.UseVisualStyleBackColor = False
        '
        'btnTable_9
        '
        Me.btnTable_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnTable_9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTable_9.FlatAppearance.BorderSize = 2
        Me.btnTable_9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTable_9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable_9.ForeColor = System.Drawing.Color.Transparent
        Me.btnTable_9.Location = New System.Drawing.Point(44, 500)
        Me.btnTable_9.Name = "btnTable_9"
        Me.btnTable_9.Size = New System.Drawing.Size(130, 35)
        Me.btnTable_9.TabIndex = 806
        Me.btnTable_9.Text = "Employee"
        Me.btnTable_9.UseVisualStyleBackColor = False
        '
        'btnTable_8
        '
        Me.btnTable_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnTable_8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTable_8.FlatAppearance.BorderSize = 2
        Me.btnTable_8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTable_8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable_8.ForeColor = System.Drawing.Color.Transparent
        Me.btnTable_8.Location = New System.Drawing.Point(44, 445)
        Me.btnTable_8.Name = "btnTable_8"
        Me.btnTable_8.Size = New System.Drawing.Size(130, 35)
        Me.btnTable_8.TabIndex = 805
        Me.btnTable_8.Text = "Employee"
        Me.btnTable_8.UseVisualStyleBackColor = False
        '
        'btnTable_7
        '
        Me.btnTable_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnTable_7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTable_7.FlatAppearance.BorderSize = 2
        Me.btnTable_7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnTable_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTable_7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable_7.ForeColor = System.Drawing.Color.Transparent
        Me.btnTable_7.Location = New System.Drawing.Point(44, 390)
        Me.btnTable_7.Name = "btnTable_7"
        Me.btnTable_7.Size = New System.Drawing.Size(130, 35)
        Me.btnTable_7.TabIndex = 804
        Me.btnTable_7.Text = "Employee"
        Me.btnTable_7.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.White
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnClose.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnClose.FlatAppearance.BorderSize = 0
        Me.btnClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Location = New System.Drawing.Point(60, 1)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(110, 53)
        Me.btnClose.TabIndex = 817
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'lblDate_1
        '
        Me.lblDate_1.AutoSize = True
        Me.lblDate_1.BackColor = System.Drawing.Color.Transparent
        Me.lblDate_1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate_1.ForeColor = System.Drawing.Color.White
        Me.lblDate_1.Location = New System.Drawing.Point(172, 24)
        Me.lblDate_1.Name = "lblDate_1"
        Me.lblDate_1.Size = New System.Drawing.Size(80, 21)
        Me.lblDate_1.TabIndex = 820
        Me.lblDate_1.Text = "MON - 31"
        '
        'lblDate_2
        '
        Me.lblDate_2.AutoSize = True
        Me.lblDate_2.BackColor = System.Drawing.Color.Transparent
        Me.lblDate_2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate_2.ForeColor = System.Drawing.Color.White
        Me.lblDate_2.Location = New System.Drawing.Point(291, 24)
        Me.lblDate_2.Name = "lblDate_2"
        Me.lblDate_2.Size = New System.Drawing.Size(60, 21)
        Me.lblDate_2.TabIndex = 821
        Me.lblDate_2.Text = "TUE - 1"
        '
        'lblDate_3
        '
        Me.lblDate_3.AutoSize = True
        Me.lblDate_3.BackColor = System.Drawing.Color.Transparent
        Me.lblDate_3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate_3.ForeColor = System.Drawing.Color.White
        Me.lblDate_3.Location = New System.Drawing.Point(410, 24)
        Me.lblDate_3.Name = "lblDate_3"
        Me.lblDate_3.Size = New System.Drawing.Size(67, 21)
        Me.lblDate_3.TabIndex = 822
        Me.lblDate_3.Text = "WED - 2"
        '
        'lblDate_6
        '
        Me.lblDate_6.AutoSize = True
        Me.lblDate_6.BackColor = System.Drawing.Color.Transparent
        Me.lblDate_6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate_6.ForeColor = System.Drawing.Color.White
        Me.lblDate_6.Location = New System.Drawing.Point(767, 24)
        Me.lblDate_6.Name = "lblDate_6"
        Me.lblDate_6.Size = New System.Drawing.Size(60, 21)
        Me.lblDate_6.TabIndex = 825
        Me.lblDate_6.Text = "SAT - 5"
        '
        'lblDate_5
        '
        Me.lblDate_5.AutoSize = True
        Me.lblDate_5.BackColor = System.Drawing.Color.Transparent
        Me.lblDate_5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate_5.ForeColor = System.Drawing.Color.White
        Me.lblDate_5.Location = New System.Drawing.Point(648, 24)
        Me.lblDate_5.Name = "lblDate_5"
        Me.lblDate_5.Size = New System.Drawing.Size(55, 21)
        Me.lblDate_5.TabIndex = 824
        Me.lblDate_5.Text = "FRI - 4"
        '
        'lblDate_4
        '
        Me.lblDate_4.AutoSize = True
        Me.lblDate_4.BackColor = System.Drawing.Color.Transparent
        Me.lblDate_4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate_4.ForeColor = System.Drawing.Color.White
        Me.lblDate_4.Location = New System.Drawing.Point(529, 24)
        Me.lblDate_4.Name = "lblDate_4"
        Me.lblDate_4.Size = New System.Drawing.Size(63, 21)
        Me.lblDate_4.TabIndex = 823
        Me.lblDate_4.Text = "THU - 3"
        '
        'lblDate_7
        '
        Me.lblDate_7.AutoSize = True
        Me.lblDate_7.BackColor = System.Drawing.Color.Transparent
        Me.lblDate_7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate_7.ForeColor = System.Drawing.Color.White
        Me.lblDate_7.Location = New System.Drawing.Point(886, 24)
        Me.lblDate_7.Name = "lblDate_7"
        Me.lblDate_7.Size = New System.Drawing.Size(65, 21)
        Me.lblDate_7.TabIndex = 826
        Me.lblDate_7.Text = "SUN - 6"
        '
        'lblTitle_1
        '
        Me.lblTitle_1.AutoSize = True
        Me.lblTitle_1.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblTitle_1.ForeColor = System.Drawing.Color.Gray
        Me.lblTitle_1.Location = New System.Drawing.Point(65, 94)
        Me.lblTitle_1.Name = "lblTitle_1"
        Me.lblTitle_1.Size = New System.Drawing.Size(50, 19)
        Me.lblTitle_1.TabIndex = 827
        Me.lblTitle_1.Text = "Owner"
        '
        'lblTitle_2
        '
        Me.lblTitle_2.AutoSize = True
        Me.lblTitle_2.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle_2.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblTitle_2.ForeColor = System.Drawing.Color.Gray
        Me.lblTitle_2.Location = New System.Drawing.Point(65, 150)
        Me.lblTitle_2.Name = "lblTitle_2"
        Me.lblTitle_2.Size = New System.Drawing.Size(50, 19)
        Me.lblTitle_2.TabIndex = 828
        Me.lblTitle_2.Text = "Owner"
        '
        'lblTitle_3
        '
        Me.lblTitle_3.AutoSize = True
        Me.lblTitle_3.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle_3.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblTitle_3.ForeColor = System.Drawing.Color.Gray
        Me.lblTitle_3.Location = New System.Drawing.Point(65, 205)
        Me.lblTitle_3.Name = "lblTitle_3"
        Me.lblTitle_3.Size = New System.Drawing.Size(64, 19)
        Me.lblTitle_3.TabIndex = 829
        Me.lblTitle_3.Text = "Manager"
        '
        'lblTitle_4
        '
        Me.lblTitle_4.AutoSize = True
        Me.lblTitle_4.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle_4.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblTitle_4.ForeColor = System.Drawing.Color.Gray
        Me.lblTitle_4.Location = New System.Drawing.Point(65, 260)
        Me.lblTitle_4.Name = "lblTitle_4"
        Me.lblTitle_4.Size = New System.Drawing.Size(68, 19)
        Me.lblTitle_4.TabIndex = 830
        Me.lblTitle_4.Text = "Employee"
        '
        'lblTitle_5
        '
        Me.lblTitle_5.AutoSize = True
        Me.lblTitle_5.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle_5.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblTitle_5.ForeColor = System.Drawing.Color.Gray
        Me.lblTitle_5.Location = New System.Drawing.Point(65, 315)
        Me.lblTitle_5.Name = "lblTitle_5"
        Me.lblTitle_5.Size = New System.Drawing.Size(68, 19)
        Me.lblTitle_5.TabIndex = 831
        Me.lblTitle_5.Text = "Employee"
        '
        'lblTitle_6
        '
        Me.lblTitle_6.AutoSize = True
        Me.lblTitle_6.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle_6.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblTitle_6.ForeColor = System.Drawing.Color.Gray
        Me.lblTitle_6.Location = New System.Drawing.Point(65, 370)
        Me.lblTitle_6.Name = "lblTitle_6"
        Me.lblTitle_6.Size = New System.Drawing.Size(68, 19)
        Me.lblTitle_6.TabIndex = 832
        Me.lblTitle_6.Text = "Employee"
        '
        'lblTitle_7
        '
        Me.lblTitle_7.AutoSize = True
        Me.lblTitle_7.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle_7.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblTitle_7.ForeColor = System.Drawing.Color.Gray
        Me.lblTitle_7.Location = New System.Drawing.Point(65, 426)
        Me.lblTitle_7.Name = "lblTitle_7"
        Me.lblTitle_7.Size = New System.Drawing.Size(68, 19)
        Me.lblTitle_7.TabIndex = 833
        Me.lblTitle_7.Text = "Employee"
        '
        'lblTitle_8
        '
        Me.lblTitle_8.AutoSize = True
        Me.lblTitle_8.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle_8.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblTitle_8.ForeColor = System.Drawing.Color.Gray
        Me.lblTitle_8.Location = New System.Drawing.Point(65, 481)
        Me.lblTitle_8.Name = "lblTitle_8"
        Me.lblTitle_8.Size = New System.Drawing.Size(68, 19)
        Me.lblTitle_8.TabIndex = 834
        Me.lblTitle_8.Text = "Employee"
        '
        'lblTitle_9
        '
        Me.lblTitle_9.AutoSize = True
        Me.lblTitle_9.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle_9.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblTitle_9.ForeColor = System.Drawing.Color.Gray
        Me.lblTitle_9.Location = New System.Drawing.Point(65, 536)
        Me.lblTitle_9.Name = "lblTitle_9"
        Me.lblTitle_9.Size = New System.Drawing.Size(68, 19)
        Me.lblTitle_9.TabIndex = 835
        Me.lblTitle_9.Text = "Employee"
        '
        'lblTitle_10
        '
        Me.lblTitle_10.AutoSize = True
        Me.lblTitle_10.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle_10.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lblTitle_10.ForeColor = System.Drawing.Color.Gray
        Me.lblTitle_10.Location = New System.Drawing.Point(65, 591)
        Me.lblTitle_10.Name = "lblTitle_10"
        Me.lblTitle_10.Size = New System.Drawing.Size(68, 19)
        Me.lblTitle_10.TabIndex = 836
        Me.lblTitle_10.Text = "Employee"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lbl_total_7)
        Me.Panel2.Controls.Add(Me.lbl_total_6)
        Me.Panel2.Controls.Add(Me.lbl_total_5)
        Me.Panel2.Controls.Add(Me.lbl_total_4)
        Me.Panel2.Controls.Add(Me.lbl_total_3)
        Me.Panel2.Controls.Add(Me.lbl_total_2)
        Me.Panel2.Controls.Add(Me.lbl_total_1)
        Me.Panel2.Location = New System.Drawing.Point(176, 616)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(835, 35)
        Me.Panel2.TabIndex = 838
        '
        'lbl_total_7
        '
        Me.lbl_total_7.AutoSize = True
        Me.lbl_total_7.BackColor = System.Drawing.Color.Transparent
        Me.lbl_total_7.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lbl_total_7.ForeColor = System.Drawing.Color.Silver
        Me.lbl_total_7.Location = New System.Drawing.Point(717, 4)
        Me.lbl_total_7.Name = "lbl_total_7"
        Me.lbl_total_7.Size = New System.Drawing.Size(69, 19)
        Me.lbl_total_7.TabIndex = 833
        Me.lbl_total_7.Text = "3.4 Hours"
        '
        'lbl_total_6
        '
        Me.lbl_total_6.AutoSize = True
        Me.lbl_total_6.BackColor = System.Drawing.Color.Transparent
        Me.lbl_total_6.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lbl_total_6.ForeColor = System.Drawing.Color.Silver
        Me.lbl_total_6.Location = New System.Drawing.Point(598, 4)
        Me.lbl_total_6.Name = "lbl_total_6"
        Me.lbl_total_6.Size = New System.Drawing.Size(58, 19)
        Me.lbl_total_6.TabIndex = 832
        Me.lbl_total_6.Text = "9 Hours"
        '
        'lbl_total_5
        '
        Me.lbl_total_5.AutoSize = True
        Me.lbl_total_5.BackColor = System.Drawing.Color.Transparent
        Me.lbl_total_5.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lbl_total_5.ForeColor = System.Drawing.Color.Silver
        Me.lbl_total_5.Location = New System.Drawing.Point(479, 4)
        Me.lbl_total_5.Name = "lbl_total_5"
        Me.lbl_total_5.Size = New System.Drawing.Size(77, 19)
        Me.lbl_total_5.TabIndex = 831
        Me.lbl_total_5.Text = "11.5 Hours"
        '
        'lbl_total_4
        '
        Me.lbl_total_4.AutoSize = True
        Me.lbl_total_4.BackColor = System.Drawing.Color.Transparent
        Me.lbl_total_4.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lbl_total_4.ForeColor = System.Drawing.Color.Silver
        Me.lbl_total_4.Location = New System.Drawing.Point(360, 4)
        Me.lbl_total_4.Name = "lbl_total_4"
        Me.lbl_total_4.Size = New System.Drawing.Size(58, 19)
        Me.lbl_total_4.TabIndex = 830
        Me.lbl_total_4.Text = "0 Hours"
        '
        'lbl_total_3
        '
        Me.lbl_total_3.AutoSize = True
        Me.lbl_total_3.BackColor = System.Drawing.Color.Transparent
        Me.lbl_total_3.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lbl_total_3.ForeColor = System.Drawing.Color.Silver
        Me.lbl_total_3.Location = New System.Drawing.Point(241, 4)
        Me.lbl_total_3.Name = "lbl_total_3"
        Me.lbl_total_3.Size = New System.Drawing.Size(58, 19)
        Me.lbl_total_3.TabIndex = 829
        Me.lbl_total_3.Text = "5 Hours"
        '
        'lbl_total_2
        '
        Me.lbl_total_2.AutoSize = True
        Me.lbl_total_2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_total_2.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lbl_total_2.ForeColor = System.Drawing.Color.Silver
        Me.lbl_total_2.Location = New System.Drawing.Point(122, 4)
        Me.lbl_total_2.Name = "lbl_total_2"
        Me.lbl_total_2.Size = New System.Drawing.Size(69, 19)
        Me.lbl_total_2.TabIndex = 828
        Me.lbl_total_2.Text = "3.5 Hours"
        '
        'lbl_total_1
        '
        Me.lbl_total_1.AutoSize = True
        Me.lbl_total_1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_total_1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.lbl_total_1.ForeColor = System.Drawing.Color.Silver
        Me.lbl_total_1.Location = New System.Drawing.Point(3, 4)
        Me.lbl_total_1.Name = "lbl_total_1"
        Me.lbl_total_1.Size = New System.Drawing.Size(69, 19)
        Me.lbl_total_1.TabIndex = 827
        Me.lbl_total_1.Text = "9.5 Hours"
        '
        'pnl_2
        '
        Me.pnl_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.pnl_2.Controls.Add(Me.btn_day_7_2)
        Me.pnl_2.Controls.Add(Me.btn_day_6_2)
        Me.pnl_2.Controls.Add(Me.btn_day_5_2)
        Me.pnl_2.Controls.Add(Me.btn_day_4_2)
        Me.pnl_2.Controls.Add(Me.btn_day_3_2)
        Me.pnl_2.Controls.Add(Me.btn_day_2_2)
        Me.pnl_2.Controls.Add(Me.btn_day_1_2)
        Me.pnl_2.Location = New System.Drawing.Point(176, 115)
        Me.pnl_2.Name = "pnl_2"
        Me.pnl_2.Size = New System.Drawing.Size(835, 54)
        Me.pnl_2.TabIndex = 839
        '
        'btn_day_7_2
        '
        Me.btn_day_7_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_7_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_7_2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_7_2.FlatAppearance.BorderSize = 0
        Me.btn_day_7_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_7_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_7_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_7_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_7_2.ForeColor = System.Drawing.Color.White
        Me.btn_day_7_2.Location = New System.Drawing.Point(714, -2)
        Me.btn_day_7_2.Name = "btn_day_7_2"
        Me.btn_day_7_2.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_7_2.TabIndex = 50
        Me.btn_day_7_2.UseVisualStyleBackColor = False
        '
        'btn_day_6_2
        '
        Me.btn_day_6_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_6_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_6_2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_6_2.FlatAppearance.BorderSize = 0
        Me.btn_day_6_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_6_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_6_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_6_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_6_2.ForeColor = System.Drawing.Color.White
        Me.btn_day_6_2.Location = New System.Drawing.Point(595, -2)
        Me.btn_day_6_2.Name = "btn_day_6_2"
        Me.btn_day_6_2.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_6_2.TabIndex = 49
        Me.btn_day_6_2.UseVisualStyleBackColor = False
        '
        'btn_day_5_2
        '
        Me.btn_day_5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_5_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_5_2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_5_2.FlatAppearance.BorderSize = 0
        Me.btn_day_5_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_5_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_5_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_5_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_5_2.ForeColor = System.Drawing.Color.White
        Me.btn_day_5_2.Location = New System.Drawing.Point(476, -2)
        Me.btn_day_5_2.Name = "btn_day_5_2"
        Me.btn_day_5_2.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_5_2.TabIndex = 48
        Me.btn_day_5_2.UseVisualStyleBackColor = False
        '
        'btn_day_4_2
        '
        Me.btn_day_4_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_4_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_4_2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_4_2.FlatAppearance.BorderSize = 0
        Me.btn_day_4_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_4_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_4_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_4_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_4_2.ForeColor = System.Drawing.Color.White
        Me.btn_day_4_2.Location = New System.Drawing.Point(357, -2)
        Me.btn_day_4_2.Name = "btn_day_4_2"
        Me.btn_day_4_2.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_4_2.TabIndex = 47
        Me.btn_day_4_2.UseVisualStyleBackColor = False
        '
        'btn_day_3_2
        '
        Me.btn_day_3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_3_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_3_2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_3_2.FlatAppearance.BorderSize = 0
        Me.btn_day_3_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_3_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_3_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_3_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_3_2.ForeColor = System.Drawing.Color.White
        Me.btn_day_3_2.Location = New System.Drawing.Point(238, -2)
        Me.btn_day_3_2.Name = "btn_day_3_2"
        Me.btn_day_3_2.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_3_2.TabIndex = 46
        Me.btn_day_3_2.UseVisualStyleBackColor = False
        '
        'btn_day_2_2
        '
        Me.btn_day_2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_2_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_2_2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_2_2.FlatAppearance.BorderSize = 0
        Me.btn_day_2_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_2_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_2_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_2_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_2_2.ForeColor = System.Drawing.Color.White
        Me.btn_day_2_2.Location = New System.Drawing.Point(119, -2)
        Me.btn_day_2_2.Name = "btn_day_2_2"
        Me.btn_day_2_2.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_2_2.TabIndex = 45
        Me.btn_day_2_2.UseVisualStyleBackColor = False
        '
        'btn_day_1_2
        '
        Me.btn_day_1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_1_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_1_2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_1_2.FlatAppearance.BorderSize = 0
        Me.btn_day_1_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_1_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_1_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_1_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_1_2.ForeColor = System.Drawing.Color.White
        Me.btn_day_1_2.Location = New System.Drawing.Point(0, -2)
        Me.btn_day_1_2.Name = "btn_day_1_2"
        Me.btn_day_1_2.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_1_2.TabIndex = 44
        Me.btn_day_1_2.UseVisualStyleBackColor = False
        '
        'pnl_3
        '
        Me.pnl_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.pnl_3.Controls.Add(Me.btn_day_7_3)
        Me.pnl_3.Controls.Add(Me.btn_day_6_3)
        Me.pnl_3.Controls.Add(Me.btn_day_5_3)
        Me.pnl_3.Controls.Add(Me.btn_day_4_3)
        Me.pnl_3.Controls.Add(Me.btn_day_3_3)
        Me.pnl_3.Controls.Add(Me.btn_day_2_3)
        Me.pnl_3.Controls.Add(Me.btn_day_1_3)
        Me.pnl_3.Location = New System.Drawing.Point(176, 170)
        Me.pnl_3.Name = "pnl_3"
        Me.pnl_3.Size = New System.Drawing.Size(835, 54)
        Me.pnl_3.TabIndex = 839
        '
        'btn_day_7_3
        '
        Me.btn_day_7_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_7_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_7_3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_7_3.FlatAppearance.BorderSize = 0
        Me.btn_day_7_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_7_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_7_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_7_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_7_3.ForeColor = System.Drawing.Color.White
        Me.btn_day_7_3.Location = New System.Drawing.Point(714, -2)
        Me.btn_day_7_3.Name = "btn_day_7_3"
        Me.btn_day_7_3.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_7_3.TabIndex = 50
        Me.btn_day_7_3.UseVisualStyleBackColor = False
        '
        'btn_day_6_3
        '
        Me.btn_day_6_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_6_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_6_3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_6_3.FlatAppearance.BorderSize = 0
        Me.btn_day_6_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_6_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_6_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_6_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_6_3.ForeColor = System.Drawing.Color.White
        Me.btn_day_6_3.Location = New System.Drawing.Point(595, -2)
        Me.btn_day_6_3.Name = "btn_day_6_3"
        Me.btn_day_6_3.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_6_3.TabIndex = 49
        Me.btn_day_6_3.UseVisualStyleBackColor = False
        '
        'btn_day_5_3
        '
        Me.btn_day_5_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_5_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_5_3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_5_3.FlatAppearance.BorderSize = 0
        Me.btn_day_5_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_5_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_5_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_5_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_5_3.ForeColor = System.Drawing.Color.White
        Me.btn_day_5_3.Location = New System.Drawing.Point(476, -2)
        Me.btn_day_5_3.Name = "btn_day_5_3"
        Me.btn_day_5_3.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_5_3.TabIndex = 48
        Me.btn_day_5_3.UseVisualStyleBackColor = False
        '
        'btn_day_4_3
        '
        Me.btn_day_4_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_4_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_4_3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_4_3.FlatAppearance.BorderSize = 0
        Me.btn_day_4_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_4_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_4_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_4_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_4_3.ForeColor = System.Drawing.Color.White
        Me.btn_day_4_3.Location = New System.Drawing.Point(357, -2)
        Me.btn_day_4_3.Name = "btn_day_4_3"
        Me.btn_day_4_3.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_4_3.TabIndex = 47
        Me.btn_day_4_3.UseVisualStyleBackColor = False
        '
        'btn_day_3_3
        '
        Me.btn_day_3_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_3_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_3_3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_3_3.FlatAppearance.BorderSize = 0
        Me.btn_day_3_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_3_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_3_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_3_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_3_3.ForeColor = System.Drawing.Color.White
        Me.btn_day_3_3.Location = New System.Drawing.Point(238, -2)
        Me.btn_day_3_3.Name = "btn_day_3_3"
        Me.btn_day_3_3.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_3_3.TabIndex = 46
        Me.btn_day_3_3.UseVisualStyleBackColor = False
        '
        'btn_day_2_3
        '
        Me.btn_day_2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_2_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_2_3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_2_3.FlatAppearance.BorderSize = 0
        Me.btn_day_2_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_2_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_2_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_2_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_2_3.ForeColor = System.Drawing.Color.White
        Me.btn_day_2_3.Location = New System.Drawing.Point(119, -2)
        Me.btn_day_2_3.Name = "btn_day_2_3"
        Me.btn_day_2_3.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_2_3.TabIndex = 45
        Me.btn_day_2_3.UseVisualStyleBackColor = False
        '
        'btn_day_1_3
        '
        Me.btn_day_1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_1_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_1_3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_1_3.FlatAppearance.BorderSize = 0
        Me.btn_day_1_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_1_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_1_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_1_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_1_3.ForeColor = System.Drawing.Color.White
        Me.btn_day_1_3.Location = New System.Drawing.Point(0, -2)
        Me.btn_day_1_3.Name = "btn_day_1_3"
        Me.btn_day_1_3.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_1_3.TabIndex = 44
        Me.btn_day_1_3.UseVisualStyleBackColor = False
        '
        'pnl_4
        '
        Me.pnl_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.pnl_4.Controls.Add(Me.btn_day_7_4)
        Me.pnl_4.Controls.Add(Me.btn_day_6_4)
        Me.pnl_4.Controls.Add(Me.btn_day_5_4)
        Me.pnl_4.Controls.Add(Me.btn_day_4_4)
        Me.pnl_4.Controls.Add(Me.btn_day_3_4)
        Me.pnl_4.Controls.Add(Me.btn_day_2_4)
        Me.pnl_4.Controls.Add(Me.btn_day_1_4)
        Me.pnl_4.Location = New System.Drawing.Point(176, 225)
        Me.pnl_4.Name = "pnl_4"
        Me.pnl_4.Size = New System.Drawing.Size(835, 54)
        Me.pnl_4.TabIndex = 840
        '
        'btn_day_7_4
        '
        Me.btn_day_7_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_7_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_7_4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_7_4.FlatAppearance.BorderSize = 0
        Me.btn_day_7_4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_7_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_7_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_7_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_7_4.ForeColor = System.Drawing.Color.White
        Me.btn_day_7_4.Location = New System.Drawing.Point(714, -2)
        Me.btn_day_7_4.Name = "btn_day_7_4"
        Me.btn_day_7_4.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_7_4.TabIndex = 50
        Me.btn_day_7_4.UseVisualStyleBackColor = False
        '
        'btn_day_6_4
        '
        Me.btn_day_6_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_6_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_6_4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_6_4.FlatAppearance.BorderSize = 0
        Me.btn_day_6_4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_6_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_6_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_6_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_6_4.ForeColor = System.Drawing.Color.White
        Me.btn_day_6_4.Location = New System.Drawing.Point(595, -2)
        Me.btn_day_6_4.Name = "btn_day_6_4"
        Me.btn_day_6_4.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_6_4.TabIndex = 49
        Me.btn_day_6_4.UseVisualStyleBackColor = False
        '
        'btn_day_5_4
        '
        Me.btn_day_5_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_5_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_5_4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_5_4.FlatAppearance.BorderSize = 0
        Me.btn_day_5_4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_5_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_5_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_5_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_5_4.ForeColor = System.Drawing.Color.White
        Me.btn_day_5_4.Location = New System.Drawing.Point(476, -2)
        Me.btn_day_5_4.Name = "btn_day_5_4"
        Me.btn_day_5_4.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_5_4.TabIndex = 48
        Me.btn_day_5_4.UseVisualStyleBackColor = False
        '
        'btn_day_4_4
        '
        Me.btn_day_4_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_4_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_4_4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_4_4.FlatAppearance.BorderSize = 0
        Me.btn_day_4_4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_4_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_4_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_4_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_4_4.ForeColor = System.Drawing.Color.White
        Me.btn_day_4_4.Location = New System.Drawing.Point(357, -2)
        Me.btn_day_4_4.Name = "btn_day_4_4"
        Me.btn_day_4_4.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_4_4.TabIndex = 47
        Me.btn_day_4_4.UseVisualStyleBackColor = False
        '
        'btn_day_3_4
        '
        Me.btn_day_3_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_3_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_3_4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_3_4.FlatAppearance.BorderSize = 0
        Me.btn_day_3_4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_3_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_3_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_3_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_3_4.ForeColor = System.Drawing.Color.White
        Me.btn_day_3_4.Location = New System.Drawing.Point(238, -2)
        Me.btn_day_3_4.Name = "btn_day_3_4"
        Me.btn_day_3_4.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_3_4.TabIndex = 46
        Me.btn_day_3_4.UseVisualStyleBackColor = False
        '
        'btn_day_2_4
        '
        Me.btn_day_2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_2_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_2_4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_2_4.FlatAppearance.BorderSize = 0
        Me.btn_day_2_4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_2_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_2_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_2_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_2_4.ForeColor = System.Drawing.Color.White
        Me.btn_day_2_4.Location = New System.Drawing.Point(119, -2)
        Me.btn_day_2_4.Name = "btn_day_2_4"
        Me.btn_day_2_4.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_2_4.TabIndex = 45
        Me.btn_day_2_4.UseVisualStyleBackColor = False
        '
        'btn_day_1_4
        '
        Me.btn_day_1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_1_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_1_4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_1_4.FlatAppearance.BorderSize = 0
        Me.btn_day_1_4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_1_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_1_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_1_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_1_4.ForeColor = System.Drawing.Color.White
        Me.btn_day_1_4.Location = New System.Drawing.Point(0, -2)
        Me.btn_day_1_4.Name = "btn_day_1_4"
        Me.btn_day_1_4.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_1_4.TabIndex = 44
        Me.btn_day_1_4.UseVisualStyleBackColor = False
        '
        'pnl_5
        '
        Me.pnl_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.pnl_5.Controls.Add(Me.btn_day_7_5)
        Me.pnl_5.Controls.Add(Me.btn_day_6_5)
        Me.pnl_5.Controls.Add(Me.btn_day_5_5)
        Me.pnl_5.Controls.Add(Me.btn_day_4_5)
        Me.pnl_5.Controls.Add(Me.btn_day_3_5)
        Me.pnl_5.Controls.Add(Me.btn_day_2_5)
        Me.pnl_5.Controls.Add(Me.btn_day_1_5)
        Me.pnl_5.Location = New System.Drawing.Point(176, 281)
        Me.pnl_5.Name = "pnl_5"
        Me.pnl_5.Size = New System.Drawing.Size(835, 54)
        Me.pnl_5.TabIndex = 841
        '
        'btn_day_7_5
        '
        Me.btn_day_7_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_7_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_7_5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_7_5.FlatAppearance.BorderSize = 0
        Me.btn_day_7_5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_7_5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_7_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_7_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_7_5.ForeColor = System.Drawing.Color.White
        Me.btn_day_7_5.Location = New System.Drawing.Point(714, -2)
        Me.btn_day_7_5.Name = "btn_day_7_5"
        Me.btn_day_7_5.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_7_5.TabIndex = 50
        Me.btn_day_7_5.UseVisualStyleBackColor = False
        '
        'btn_day_6_5
        '
        Me.btn_day_6_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_6_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_6_5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_6_5.FlatAppearance.BorderSize = 0
        Me.btn_day_6_5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_6_5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_6_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_6_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_6_5.ForeColor = System.Drawing.Color.White
        Me.btn_day_6_5.Location = New System.Drawing.Point(595, -2)
        Me.btn_day_6_5.Name = "btn_day_6_5"
        Me.btn_day_6_5.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_6_5.TabIndex = 49
        Me.btn_day_6_5.UseVisualStyleBackColor = False
        '
        'btn_day_5_5
        '
        Me.btn_day_5_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_5_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_5_5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_5_5.FlatAppearance.BorderSize = 0
        Me.btn_day_5_5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_5_5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_5_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_5_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_5_5.ForeColor = System.Drawing.Color.White
        Me.btn_day_5_5.Location = New System.Drawing.Point(476, -2)
        Me.btn_day_5_5.Name = "btn_day_5_5"
        Me.btn_day_5_5.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_5_5.TabIndex = 48
        Me.btn_day_5_5.UseVisualStyleBackColor = False
        '
        'btn_day_4_5
        '
        Me.btn_day_4_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_4_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_4_5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_4_5.FlatAppearance.BorderSize = 0
        Me.btn_day_4_5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_4_5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_4_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_4_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_4_5.ForeColor = System.Drawing.Color.White
        Me.btn_day_4_5.Location = New System.Drawing.Point(357, -2)
        Me.btn_day_4_5.Name = "btn_day_4_5"
        Me.btn_day_4_5.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_4_5.TabIndex = 47
        Me.btn_day_4_5.UseVisualStyleBackColor = False
        '
        'btn_day_3_5
        '
        Me.btn_day_3_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_3_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_3_5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_3_5.FlatAppearance.BorderSize = 0
        Me.btn_day_3_5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_3_5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_3_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_3_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_3_5.ForeColor = System.Drawing.Color.White
        Me.btn_day_3_5.Location = New System.Drawing.Point(238, -2)
        Me.btn_day_3_5.Name = "btn_day_3_5"
        Me.btn_day_3_5.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_3_5.TabIndex = 46
        Me.btn_day_3_5.UseVisualStyleBackColor = False
        '
        'btn_day_2_5
        '
        Me.btn_day_2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_2_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_2_5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_2_5.FlatAppearance.BorderSize = 0
        Me.btn_day_2_5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_2_5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_2_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_2_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_2_5.ForeColor = System.Drawing.Color.White
        Me.btn_day_2_5.Location = New System.Drawing.Point(119, -2)
        Me.btn_day_2_5.Name = "btn_day_2_5"
        Me.btn_day_2_5.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_2_5.TabIndex = 45
        Me.btn_day_2_5.UseVisualStyleBackColor = False
        '
        'btn_day_1_5
        '
        Me.btn_day_1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_1_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_1_5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_1_5.FlatAppearance.BorderSize = 0
        Me.btn_day_1_5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_1_5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_1_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_1_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_1_5.ForeColor = System.Drawing.Color.White
        Me.btn_day_1_5.Location = New System.Drawing.Point(0, -2)
        Me.btn_day_1_5.Name = "btn_day_1_5"
        Me.btn_day_1_5.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_1_5.TabIndex = 44
        Me.btn_day_1_5.UseVisualStyleBackColor = False
        '
        'pnl_6
        '
        Me.pnl_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.pnl_6.Controls.Add(Me.btn_day_7_6)
        Me.pnl_6.Controls.Add(Me.btn_day_6_6)
        Me.pnl_6.Controls.Add(Me.btn_day_5_6)
        Me.pnl_6.Controls.Add(Me.btn_day_4_6)
        Me.pnl_6.Controls.Add(Me.btn_day_3_6)
        Me.pnl_6.Controls.Add(Me.btn_day_2_6)
        Me.pnl_6.Controls.Add(Me.btn_day_1_6)
        Me.pnl_6.Location = New System.Drawing.Point(176, 335)
        Me.pnl_6.Name = "pnl_6"
        Me.pnl_6.Size = New System.Drawing.Size(835, 54)
        Me.pnl_6.TabIndex = 842
        '
        'btn_day_7_6
        '
        Me.btn_day_7_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_7_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_7_6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_7_6.FlatAppearance.BorderSize = 0
        Me.btn_day_7_6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_7_6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_7_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_7_6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_7_6.ForeColor = System.Drawing.Color.White
        Me.btn_day_7_6.Location = New System.Drawing.Point(714, -2)
        Me.btn_day_7_6.Name = "btn_day_7_6"
        Me.btn_day_7_6.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_7_6.TabIndex = 50
        Me.btn_day_7_6.UseVisualStyleBackColor = False
        '
        'btn_day_6_6
        '
        Me.btn_day_6_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_6_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_6_6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_6_6.FlatAppearance.BorderSize = 0
        Me.btn_day_6_6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_6_6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_6_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_6_6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_6_6.ForeColor = System.Drawing.Color.White
        Me.btn_day_6_6.Location = New System.Drawing.Point(595, -2)
        Me.btn_day_6_6.Name = "btn_day_6_6"
        Me.btn_day_6_6.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_6_6.TabIndex = 49
        Me.btn_day_6_6.UseVisualStyleBackColor = False
        '
        'btn_day_5_6
        '
        Me.btn_day_5_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_5_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_5_6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_5_6.FlatAppearance.BorderSize = 0
        Me.btn_day_5_6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_5_6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_5_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_5_6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_5_6.ForeColor = System.Drawing.Color.White
        Me.btn_day_5_6.Location = New System.Drawing.Point(476, -2)
        Me.btn_day_5_6.Name = "btn_day_5_6"
        Me.btn_day_5_6.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_5_6.TabIndex = 48
        Me.btn_day_5_6.UseVisualStyleBackColor = False
        '
        'btn_day_4_6
        '
        Me.btn_day_4_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_4_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_4_6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_4_6.FlatAppearance.BorderSize = 0
        Me.btn_day_4_6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_4_6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_4_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_4_6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_4_6.ForeColor = System.Drawing.Color.White
        Me.btn_day_4_6.Location = New System.Drawing.Point(357, -2)
        Me.btn_day_4_6.Name = "btn_day_4_6"
        Me.btn_day_4_6.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_4_6.TabIndex = 47
        Me.btn_day_4_6.UseVisualStyleBackColor = False
        '
        'btn_day_3_6
        '
        Me.btn_day_3_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_3_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_3_6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_3_6.FlatAppearance.BorderSize = 0
        Me.btn_day_3_6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_3_6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_3_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_3_6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_3_6.ForeColor = System.Drawing.Color.White
        Me.btn_day_3_6.Location = New System.Drawing.Point(238, -2)
        Me.btn_day_3_6.Name = "btn_day_3_6"
        Me.btn_day_3_6.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_3_6.TabIndex = 46
        Me.btn_day_3_6.UseVisualStyleBackColor = False
        '
        'btn_day_2_6
        '
        Me.btn_day_2_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_2_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_2_6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_2_6.FlatAppearance.BorderSize = 0
        Me.btn_day_2_6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_2_6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_2_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_2_6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_2_6.ForeColor = System.Drawing.Color.White
        Me.btn_day_2_6.Location = New System.Drawing.Point(119, -2)
        Me.btn_day_2_6.Name = "btn_day_2_6"
        Me.btn_day_2_6.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_2_6.TabIndex = 45
        Me.btn_day_2_6.UseVisualStyleBackColor = False
        '
        'btn_day_1_6
        '
        Me.btn_day_1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_1_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_1_6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_1_6.FlatAppearance.BorderSize = 0
        Me.btn_day_1_6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_1_6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_1_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_1_6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_1_6.ForeColor = System.Drawing.Color.White
        Me.btn_day_1_6.Location = New System.Drawing.Point(0, -2)
        Me.btn_day_1_6.Name = "btn_day_1_6"
        Me.btn_day_1_6.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_1_6.TabIndex = 44
        Me.btn_day_1_6.UseVisualStyleBackColor = False
        '
        'pnl_7
        '
        Me.pnl_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.pnl_7.Controls.Add(Me.btn_day_7_7)
        Me.pnl_7.Controls.Add(Me.btn_day_6_7)
        Me.pnl_7.Controls.Add(Me.btn_day_5_7)
        Me.pnl_7.Controls.Add(Me.btn_day_4_7)
        Me.pnl_7.Controls.Add(Me.btn_day_3_7)
        Me.pnl_7.Controls.Add(Me.btn_day_2_7)
        Me.pnl_7.Controls.Add(Me.btn_day_1_7)
        Me.pnl_7.Location = New System.Drawing.Point(176, 391)
        Me.pnl_7.Name = "pnl_7"
        Me.pnl_7.Size = New System.Drawing.Size(835, 54)
        Me.pnl_7.TabIndex = 843
        '
        'btn_day_7_7
        '
        Me.btn_day_7_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_7_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_7_7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_7_7.FlatAppearance.BorderSize = 0
        Me.btn_day_7_7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_7_7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_7_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_7_7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_7_7.ForeColor = System.Drawing.Color.White
        Me.btn_day_7_7.Location = New System.Drawing.Point(714, -2)
        Me.btn_day_7_7.Name = "btn_day_7_7"
        Me.btn_day_7_7.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_7_7.TabIndex = 50
        Me.btn_day_7_7.UseVisualStyleBackColor = False
        '
        'btn_day_6_7
        '
        Me.btn_day_6_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_6_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_6_7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_6_7.FlatAppearance.BorderSize = 0
        Me.btn_day_6_7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_6_7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_6_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_6_7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_6_7.ForeColor = System.Drawing.Color.White
        Me.btn_day_6_7.Location = New System.Drawing.Point(595, -2)
        Me.btn_day_6_7.Name = "btn_day_6_7"
        Me.btn_day_6_7.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_6_7.TabIndex = 49
        Me.btn_day_6_7.UseVisualStyleBackColor = False
        '
        'btn_day_5_7
        '
        Me.btn_day_5_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_5_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_5_7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_5_7.FlatAppearance.BorderSize = 0
        Me.btn_day_5_7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_5_7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_5_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_5_7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_5_7.ForeColor = System.Drawing.Color.White
        Me.btn_day_5_7.Location = New System.Drawing.Point(476, -2)
        Me.btn_day_5_7.Name = "btn_day_5_7"
        Me.btn_day_5_7.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_5_7.TabIndex = 48
        Me.btn_day_5_7.UseVisualStyleBackColor = False
        '
        'btn_day_4_7
        '
        Me.btn_day_4_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_4_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_4_7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_4_7.FlatAppearance.BorderSize = 0
        Me.btn_day_4_7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_4_7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_4_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_4_7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_4_7.ForeColor = System.Drawing.Color.White
        Me.btn_day_4_7.Location = New System.Drawing.Point(357, -2)
        Me.btn_day_4_7.Name = "btn_day_4_7"
        Me.btn_day_4_7.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_4_7.TabIndex = 47
        Me.btn_day_4_7.UseVisualStyleBackColor = False
        '
        'btn_day_3_7
        '
        Me.btn_day_3_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_3_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_3_7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_3_7.FlatAppearance.BorderSize = 0
        Me.btn_day_3_7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_3_7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_3_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_3_7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_3_7.ForeColor = System.Drawing.Color.White
        Me.btn_day_3_7.Location = New System.Drawing.Point(238, -2)
        Me.btn_day_3_7.Name = "btn_day_3_7"
        Me.btn_day_3_7.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_3_7.TabIndex = 46
        Me.btn_day_3_7.UseVisualStyleBackColor = False
        '
        'btn_day_2_7
        '
        Me.btn_day_2_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_2_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_2_7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_2_7.FlatAppearance.BorderSize = 0
        Me.btn_day_2_7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_2_7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_2_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_2_7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_2_7.ForeColor = System.Drawing.Color.White
        Me.btn_day_2_7.Location = New System.Drawing.Point(119, -2)
        Me.btn_day_2_7.Name = "btn_day_2_7"
        Me.btn_day_2_7.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_2_7.TabIndex = 45
        Me.btn_day_2_7.UseVisualStyleBackColor = False
        '
        'btn_day_1_7
        '
        Me.btn_day_1_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_1_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_1_7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_1_7.FlatAppearance.BorderSize = 0
        Me.btn_day_1_7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_1_7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_1_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_1_7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_1_7.ForeColor = System.Drawing.Color.White
        Me.btn_day_1_7.Location = New System.Drawing.Point(0, -2)
        Me.btn_day_1_7.Name = "btn_day_1_7"
        Me.btn_day_1_7.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_1_7.TabIndex = 44
        Me.btn_day_1_7.UseVisualStyleBackColor = False
        '
        'pnl_8
        '
        Me.pnl_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.pnl_8.Controls.Add(Me.btn_day_7_8)
        Me.pnl_8.Controls.Add(Me.btn_day_6_8)
        Me.pnl_8.Controls.Add(Me.btn_day_5_8)
        Me.pnl_8.Controls.Add(Me.btn_day_4_8)
        Me.pnl_8.Controls.Add(Me.btn_day_3_8)
        Me.pnl_8.Controls.Add(Me.btn_day_2_8)
        Me.pnl_8.Controls.Add(Me.btn_day_1_8)
        Me.pnl_8.Location = New System.Drawing.Point(176, 446)
        Me.pnl_8.Name = "pnl_8"
        Me.pnl_8.Size = New System.Drawing.Size(835, 54)
        Me.pnl_8.TabIndex = 844
        '
        'btn_day_7_8
        '
        Me.btn_day_7_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_7_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_7_8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_7_8.FlatAppearance.BorderSize = 0
        Me.btn_day_7_8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_7_8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_7_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_7_8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_7_8.ForeColor = System.Drawing.Color.White
        Me.btn_day_7_8.Location = New System.Drawing.Point(714, -2)
        Me.btn_day_7_8.Name = "btn_day_7_8"
        Me.btn_day_7_8.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_7_8.TabIndex = 50
        Me.btn_day_7_8.UseVisualStyleBackColor = False
        '
        'btn_day_6_8
        '
        Me.btn_day_6_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_6_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_6_8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_6_8.FlatAppearance.BorderSize = 0
        Me.btn_day_6_8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_6_8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_6_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_6_8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_6_8.ForeColor = System.Drawing.Color.White
        Me.btn_day_6_8.Location = New System.Drawing.Point(595, -2)
        Me.btn_day_6_8.Name = "btn_day_6_8"
        Me.btn_day_6_8.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_6_8.TabIndex = 49
        Me.btn_day_6_8.UseVisualStyleBackColor = False
        '
        'btn_day_5_8
        '
        Me.btn_day_5_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_5_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_5_8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_5_8.FlatAppearance.BorderSize = 0
        Me.btn_day_5_8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_5_8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_5_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_5_8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_5_8.ForeColor = System.Drawing.Color.White
        Me.btn_day_5_8.Location = New System.Drawing.Point(476, -2)
        Me.btn_day_5_8.Name = "btn_day_5_8"
        Me.btn_day_5_8.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_5_8.TabIndex = 48
        Me.btn_day_5_8.UseVisualStyleBackColor = False
        '
        'btn_day_4_8
        '
        Me.btn_day_4_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_4_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_4_8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_4_8.FlatAppearance.BorderSize = 0
        Me.btn_day_4_8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_4_8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_4_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_4_8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_4_8.ForeColor = System.Drawing.Color.White
        Me.btn_day_4_8.Location = New System.Drawing.Point(357, -2)
        Me.btn_day_4_8.Name = "btn_day_4_8"
        Me.btn_day_4_8.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_4_8.TabIndex = 47
        Me.btn_day_4_8.UseVisualStyleBackColor = False
        '
        'btn_day_3_8
        '
        Me.btn_day_3_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_3_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_3_8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_3_8.FlatAppearance.BorderSize = 0
        Me.btn_day_3_8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_3_8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_3_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_3_8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_3_8.ForeColor = System.Drawing.Color.White
        Me.btn_day_3_8.Location = New System.Drawing.Point(238, -2)
        Me.btn_day_3_8.Name = "btn_day_3_8"
        Me.btn_day_3_8.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_3_8.TabIndex = 46
        Me.btn_day_3_8.UseVisualStyleBackColor = False
        '
        'btn_day_2_8
        '
        Me.btn_day_2_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_2_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_2_8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_2_8.FlatAppearance.BorderSize = 0
        Me.btn_day_2_8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_2_8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_2_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_2_8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_2_8.ForeColor = System.Drawing.Color.White
        Me.btn_day_2_8.Location = New System.Drawing.Point(119, -2)
        Me.btn_day_2_8.Name = "btn_day_2_8"
        Me.btn_day_2_8.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_2_8.TabIndex = 45
        Me.btn_day_2_8.UseVisualStyleBackColor = False
        '
        'btn_day_1_8
        '
        Me.btn_day_1_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_1_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_1_8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_1_8.FlatAppearance.BorderSize = 0
        Me.btn_day_1_8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_1_8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_1_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_1_8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_1_8.ForeColor = System.Drawing.Color.White
        Me.btn_day_1_8.Location = New System.Drawing.Point(0, -2)
        Me.btn_day_1_8.Name = "btn_day_1_8"
        Me.btn_day_1_8.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_1_8.TabIndex = 44
        Me.btn_day_1_8.UseVisualStyleBackColor = False
        '
        'pnl_9
        '
        Me.pnl_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.pnl_9.Controls.Add(Me.btn_day_7_9)
        Me.pnl_9.Controls.Add(Me.btn_day_6_9)
        Me.pnl_9.Controls.Add(Me.btn_day_5_9)
        Me.pnl_9.Controls.Add(Me.btn_day_4_9)
        Me.pnl_9.Controls.Add(Me.btn_day_3_9)
        Me.pnl_9.Controls.Add(Me.btn_day_2_9)
        Me.pnl_9.Controls.Add(Me.btn_day_1_9)
        Me.pnl_9.Location = New System.Drawing.Point(176, 500)
        Me.pnl_9.Name = "pnl_9"
        Me.pnl_9.Size = New System.Drawing.Size(835, 54)
        Me.pnl_9.TabIndex = 845
        '
        'btn_day_7_9
        '
        Me.btn_day_7_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_7_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_7_9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_7_9.FlatAppearance.BorderSize = 0
        Me.btn_day_7_9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_7_9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_7_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_7_9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_7_9.ForeColor = System.Drawing.Color.White
        Me.btn_day_7_9.Location = New System.Drawing.Point(714, -2)
        Me.btn_day_7_9.Name = "btn_day_7_9"
        Me.btn_day_7_9.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_7_9.TabIndex = 50
        Me.btn_day_7_9.UseVisualStyleBackColor = False
        '
        'btn_day_6_9
        '
        Me.btn_day_6_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_6_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_6_9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_6_9.FlatAppearance.BorderSize = 0
        Me.btn_day_6_9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_6_9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_6_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_6_9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_6_9.ForeColor = System.Drawing.Color.White
        Me.btn_day_6_9.Location = New System.Drawing.Point(595, -2)
        Me.btn_day_6_9.Name = "btn_day_6_9"
        Me.btn_day_6_9.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_6_9.TabIndex = 49
        Me.btn_day_6_9.UseVisualStyleBackColor = False
        '
        'btn_day_5_9
        '
        Me.btn_day_5_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_5_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_5_9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_5_9.FlatAppearance.BorderSize = 0
        Me.btn_day_5_9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_5_9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_5_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_5_9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_5_9.ForeColor = System.Drawing.Color.White
        Me.btn_day_5_9.Location = New System.Drawing.Point(476, -2)
        Me.btn_day_5_9.Name = "btn_day_5_9"
        Me.btn_day_5_9.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_5_9.TabIndex = 48
        Me.btn_day_5_9.UseVisualStyleBackColor = False
        '
        'btn_day_4_9
        '
        Me.btn_day_4_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_4_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_4_9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_4_9.FlatAppearance.BorderSize = 0
        Me.btn_day_4_9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_4_9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_4_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_4_9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_4_9.ForeColor = System.Drawing.Color.White
        Me.btn_day_4_9.Location = New System.Drawing.Point(357, -2)
        Me.btn_day_4_9.Name = "btn_day_4_9"
        Me.btn_day_4_9.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_4_9.TabIndex = 47
        Me.btn_day_4_9.UseVisualStyleBackColor = False
        '
        'btn_day_3_9
        '
        Me.btn_day_3_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_3_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_3_9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_3_9.FlatAppearance.BorderSize = 0
        Me.btn_day_3_9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_3_9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_3_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_3_9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_3_9.ForeColor = System.Drawing.Color.White
        Me.btn_day_3_9.Location = New System.Drawing.Point(238, -2)
        Me.btn_day_3_9.Name = "btn_day_3_9"
        Me.btn_day_3_9.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_3_9.TabIndex = 46
        Me.btn_day_3_9.UseVisualStyleBackColor = False
        '
        'btn_day_2_9
        '
        Me.btn_day_2_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_2_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_2_9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_2_9.FlatAppearance.BorderSize = 0
        Me.btn_day_2_9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_2_9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_2_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_2_9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_2_9.ForeColor = System.Drawing.Color.White
        Me.btn_day_2_9.Location = New System.Drawing.Point(119, -2)
        Me.btn_day_2_9.Name = "btn_day_2_9"
        Me.btn_day_2_9.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_2_9.TabIndex = 45
        Me.btn_day_2_9.UseVisualStyleBackColor = False
        '
        'btn_day_1_9
        '
        Me.btn_day_1_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_1_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_1_9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_1_9.FlatAppearance.BorderSize = 0
        Me.btn_day_1_9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_1_9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_1_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_1_9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_1_9.ForeColor = System.Drawing.Color.White
        Me.btn_day_1_9.Location = New System.Drawing.Point(0, -2)
        Me.btn_day_1_9.Name = "btn_day_1_9"
        Me.btn_day_1_9.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_1_9.TabIndex = 44
        Me.btn_day_1_9.UseVisualStyleBackColor = False
        '
        'pnl_10
        '
        Me.pnl_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.pnl_10.Controls.Add(Me.btn_day_7_10)
        Me.pnl_10.Controls.Add(Me.btn_day_6_10)
        Me.pnl_10.Controls.Add(Me.btn_day_5_10)
        Me.pnl_10.Controls.Add(Me.btn_day_4_10)
        Me.pnl_10.Controls.Add(Me.btn_day_3_10)
        Me.pnl_10.Controls.Add(Me.btn_day_2_10)
        Me.pnl_10.Controls.Add(Me.btn_day_1_10)
        Me.pnl_10.Location = New System.Drawing.Point(176, 556)
        Me.pnl_10.Name = "pnl_10"
        Me.pnl_10.Size = New System.Drawing.Size(835, 54)
        Me.pnl_10.TabIndex = 846
        '
        'btn_day_7_10
        '
        Me.btn_day_7_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_7_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_7_10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_7_10.FlatAppearance.BorderSize = 0
        Me.btn_day_7_10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_7_10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_7_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_7_10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_7_10.ForeColor = System.Drawing.Color.White
        Me.btn_day_7_10.Location = New System.Drawing.Point(714, -2)
        Me.btn_day_7_10.Name = "btn_day_7_10"
        Me.btn_day_7_10.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_7_10.TabIndex = 50
        Me.btn_day_7_10.UseVisualStyleBackColor = False
        '
        'btn_day_6_10
        '
        Me.btn_day_6_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_6_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_6_10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_6_10.FlatAppearance.BorderSize = 0
        Me.btn_day_6_10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_6_10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_6_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_6_10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_6_10.ForeColor = System.Drawing.Color.White
        Me.btn_day_6_10.Location = New System.Drawing.Point(595, -2)
        Me.btn_day_6_10.Name = "btn_day_6_10"
        Me.btn_day_6_10.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_6_10.TabIndex = 49
        Me.btn_day_6_10.UseVisualStyleBackColor = False
        '
        'btn_day_5_10
        '
        Me.btn_day_5_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_5_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_5_10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_5_10.FlatAppearance.BorderSize = 0
        Me.btn_day_5_10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_5_10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_5_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_5_10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_5_10.ForeColor = System.Drawing.Color.White
        Me.btn_day_5_10.Location = New System.Drawing.Point(476, -2)
        Me.btn_day_5_10.Name = "btn_day_5_10"
        Me.btn_day_5_10.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_5_10.TabIndex = 48
        Me.btn_day_5_10.UseVisualStyleBackColor = False
        '
        'btn_day_4_10
        '
        Me.btn_day_4_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_4_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_4_10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_4_10.FlatAppearance.BorderSize = 0
        Me.btn_day_4_10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_4_10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_4_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_4_10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_4_10.ForeColor = System.Drawing.Color.White
        Me.btn_day_4_10.Location = New System.Drawing.Point(357, -2)
        Me.btn_day_4_10.Name = "btn_day_4_10"
        Me.btn_day_4_10.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_4_10.TabIndex = 47
        Me.btn_day_4_10.UseVisualStyleBackColor = False
        '
        'btn_day_3_10
        '
        Me.btn_day_3_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_3_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_3_10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_3_10.FlatAppearance.BorderSize = 0
        Me.btn_day_3_10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_3_10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_3_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_3_10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_3_10.ForeColor = System.Drawing.Color.White
        Me.btn_day_3_10.Location = New System.Drawing.Point(238, -2)
        Me.btn_day_3_10.Name = "btn_day_3_10"
        Me.btn_day_3_10.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_3_10.TabIndex = 46
        Me.btn_day_3_10.UseVisualStyleBackColor = False
        '
        'btn_day_2_10
        '
        Me.btn_day_2_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_2_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_2_10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_2_10.FlatAppearance.BorderSize = 0
        Me.btn_day_2_10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_2_10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_2_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_2_10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_2_10.ForeColor = System.Drawing.Color.White
        Me.btn_day_2_10.Location = New System.Drawing.Point(119, -2)
        Me.btn_day_2_10.Name = "btn_day_2_10"
        Me.btn_day_2_10.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_2_10.TabIndex = 45
        Me.btn_day_2_10.UseVisualStyleBackColor = False
        '
        'btn_day_1_10
        '
        Me.btn_day_1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_day_1_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_day_1_10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_day_1_10.FlatAppearance.BorderSize = 0
        Me.btn_day_1_10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_1_10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_day_1_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_day_1_10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_day_1_10.ForeColor = System.Drawing.Color.White
        Me.btn_day_1_10.Location = New System.Drawing.Point(0, -2)
        Me.btn_day_1_10.Name = "btn_day_1_10"
        Me.btn_day_1_10.Size = New System.Drawing.Size(117, 51)
        Me.btn_day_1_10.TabIndex = 44
        Me.btn_day_1_10.UseVisualStyleBackColor = False
        '
        'lnkZoom_1
        '
        Me.lnkZoom_1.AutoSize = True
        Me.lnkZoom_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkZoom_1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkZoom_1.Location = New System.Drawing.Point(173, 42)
        Me.lnkZoom_1.Name = "lnkZoom_1"
        Me.lnkZoom_1.Size = New System.Drawing.Size(47, 17)
        Me.lnkZoom_1.TabIndex = 847
        Me.lnkZoom_1.TabStop = True
        Me.lnkZoom_1.Text = "ZOOM"
        '
        'lnkZoom_2
        '
        Me.lnkZoom_2.AutoSize = True
        Me.lnkZoom_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkZoom_2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkZoom_2.Location = New System.Drawing.Point(292, 42)
        Me.lnkZoom_2.Name = "lnkZoom_2"
        Me.lnkZoom_2.Size = New System.Drawing.Size(47, 17)
        Me.lnkZoom_2.TabIndex = 848
        Me.lnkZoom_2.TabStop = True
        Me.lnkZoom_2.Text = "ZOOM"
        '
        'lnkZoom_3
        '
        Me.lnkZoom_3.AutoSize = True
        Me.lnkZoom_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkZoom_3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkZoom_3.Location = New System.Drawing.Point(411, 42)
        Me.lnkZoom_3.Name = "lnkZoom_3"
        Me.lnkZoom_3.Size = New System.Drawing.Size(47, 17)
        Me.lnkZoom_3.TabIndex = 849
        Me.lnkZoom_3.TabStop = True
        Me.lnkZoom_3.Text = "ZOOM"
        '
        'lnkZoom_4
        '
        Me.lnkZoom_4.AutoSize = True
        Me.lnkZoom_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkZoom_4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkZoom_4.Location = New System.Drawing.Point(531, 42)
        Me.lnkZoom_4.Name = "lnkZoom_4"
        Me.lnkZoom_4.Size = New System.Drawing.Size(47, 17)
        Me.lnkZoom_4.TabIndex = 850
        Me.lnkZoom_4.TabStop = True
        Me.lnkZoom_4.Text = "ZOOM"
        '
        'lnkZoom_5
        '
        Me.lnkZoom_5.AutoSize = True
        Me.lnkZoom_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkZoom_5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkZoom_5.Location = New System.Drawing.Point(649, 42)
        Me.lnkZoom_5.Name = "lnkZoom_5"
        Me.lnkZoom_5.Size = New System.Drawing.Size(47, 17)
        Me.lnkZoom_5.TabIndex = 851
        Me.lnkZoom_5.TabStop = True
        Me.lnkZoom_5.Text = "ZOOM"
        '
        'lnkZoom_6
        '
        Me.lnkZoom_6.AutoSize = True
        Me.lnkZoom_6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkZoom_6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkZoom_6.Location = New System.Drawing.Point(768, 42)
        Me.lnkZoom_6.Name = "lnkZoom_6"
        Me.lnkZoom_6.Size = New System.Drawing.Size(47, 17)
        Me.lnkZoom_6.TabIndex = 852
        Me.lnkZoom_6.TabStop = True
        Me.lnkZoom_6.Text = "ZOOM"
        '
        'lnkZoom_7
        '
        Me.lnkZoom_7.AutoSize = True
        Me.lnkZoom_7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkZoom_7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkZoom_7.Location = New System.Drawing.Point(887, 42)
        Me.lnkZoom_7.Name = "lnkZoom_7"
        Me.lnkZoom_7.Size = New System.Drawing.Size(47, 17)
        Me.lnkZoom_7.TabIndex = 853
        Me.lnkZoom_7.TabStop = True
        Me.lnkZoom_7.Text = "ZOOM"
        '
        'btnSMS
        '
        Me.btnSMS.BackColor = System.Drawing.Color.Transparent
        Me.btnSMS.BackgroundImage = My.Resources.Resources.SMS
        Me.btnSMS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSMS.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnSMS.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnSMS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSMS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMS.ForeColor = System.Drawing.Color.Transparent
        Me.btnSMS.Location = New System.Drawing.Point(1, 1)
        Me.btnSMS.Name = "btnSMS"
        Me.btnSMS.Size = New System.Drawing.Size(54, 52)
        Me.btnSMS.TabIndex = 911
        Me.btnSMS.Text = ".SMS"
        Me.btnSMS.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnSMS.UseVisualStyleBackColor = False
        '
        'btnPrevious
        '
        Me.btnPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnPrevious.BackgroundImage = My.Resources.Resources.btnPrevious
        Me.btnPrevious.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPrevious.FlatAppearance.BorderSize = 0
        Me.btnPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnPrevious.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrevious.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrevious.ForeColor = System.Drawing.Color.Transparent
        Me.btnPrevious.Location = New System.Drawing.Point(923, 2)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(24, 24)
        Me.btnPrevious.TabIndex = 818
        Me.btnPrevious.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnPrevious.UseVisualStyleBackColor = False
        '
        'btnNext
        '
        Me.btnNext.BackColor = System.Drawing.Color.Transparent
        Me.btnNext.BackgroundImage = My.Resources.Resources.btnNext
        Me.btnNext.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNext.FlatAppearance.BorderSize = 0
        Me.btnNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNext.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNext.ForeColor = System.Drawing.Color.Transparent
        Me.btnNext.Location = New System.Drawing.Point(957, 2)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(24, 24)
        Me.btnNext.TabIndex = 819
        Me.btnNext.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnNext.UseVisualStyleBackColor = False
        '
        'frmRoster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1008, 692)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSMS)
        Me.Controls.Add(Me.pnl_1)
        Me.Controls.Add(Me.lblTitle_2)
        Me.Controls.Add(Me.btnTable_1)
        Me.Controls.Add(Me.lblTitle_1)
        Me.Controls.Add(Me.lnkZoom_7)
        Me.Controls.Add(Me.lblTitle_3)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.lblDate_7)
        Me.Controls.Add(Me.lnkZoom_6)
        Me.Controls.Add(Me.lblTitle_4)
        Me.Controls.Add(Me.btn_1)
        Me.Controls.Add(Me.lblDate_6)
        Me.Controls.Add(Me.lnkZoom_5)
        Me.Controls.Add(Me.lblTitle_5)
        Me.Controls.Add(Me.btn_2)
        Me.Controls.Add(Me.lblDate_5)
        Me.Controls.Add(Me.lnkZoom_4)
        Me.Controls.Add(Me.lblTitle_6)
        Me.Controls.Add(Me.btn_3)
        Me.Controls.Add(Me.lblDate_4)
        Me.Controls.Add(Me.lnkZoom_3)
        Me.Controls.Add(Me.lblTitle_7)
        Me.Controls.Add(Me.btn_4)
        Me.Controls.Add(Me.lblDate_3)
        Me.Controls.Add(Me.lnkZoom_2)
        Me.Controls.Add(Me.lblTitle_8)
        Me.Controls.Add(Me.btn_5)
        Me.Controls.Add(Me.lblDate_2)
        Me.Controls.Add(Me.lnkZoom_1)
        Me.Controls.Add(Me.lblTitle_9)
        Me.Controls.Add(Me.btnTable_2)
        Me.Controls.Add(Me.lblDate_1)
        Me.Controls.Add(Me.pnl_10)
        Me.Controls.Add(Me.lblTitle_10)
        Me.Controls.Add(Me.btnTable_3)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.pnl_9)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.btnTable_4)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.pnl_8)
        Me.Controls.Add(Me.pnl_2)
        Me.Controls.Add(Me.btnTable_5)
        Me.Controls.Add(Me.btnTable_10)
        Me.Controls.Add(Me.pnl_7)
        Me.Controls.Add(Me.pnl_3)
        Me.Controls.Add(Me.btnTable_6)
        Me.Controls.Add(Me.btnTable_9)
        Me.Controls.Add(Me.pnl_6)
        Me.Controls.Add(Me.pnl_4)
        Me.Controls.Add(Me.btnTable_7)
        Me.Controls.Add(Me.btnTable_8)
        Me.Controls.Add(Me.pnl_5)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmRoster"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Roster"
        Me.pnl_1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnl_2.ResumeLayout(False)
        Me.pnl_3.ResumeLayout(False)
        Me.pnl_4.ResumeLayout(False)
        Me.pnl_5.ResumeLayout(False)
        Me.pnl_6.ResumeLayout(False)
        Me.pnl_7.ResumeLayout(False)
        Me.pnl_8.ResumeLayout(False)
        Me.pnl_9.ResumeLayout(False)
        Me.pnl_10.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
