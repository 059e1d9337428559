Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.tbl106.Size = New System.Drawing.Size(120, 49)
        Me.tbl106.TabIndex = 871
        Me.tbl106.Text = "  106"
        Me.tbl106.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl106.UseVisualStyleBackColor = False
        Me.tbl106.Visible = False
        '
        'tbl110
        '
        Me.tbl110.BackColor = System.Drawing.SystemColors.Control
        Me.tbl110.FlatAppearance.BorderSize = 0
        Me.tbl110.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl110.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl110.ForeColor = System.Drawing.Color.Transparent
        Me.tbl110.Location = New System.Drawing.Point(1, 150)
        Me.tbl110.Name = "tbl110"
        Me.tbl110.Size = New System.Drawing.Size(120, 49)
        Me.tbl110.TabIndex = 875
        Me.tbl110.Text = " 110"
        Me.tbl110.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl110.UseVisualStyleBackColor = False
        Me.tbl110.Visible = False
        '
        'tbl132
        '
        Me.tbl132.BackColor = System.Drawing.SystemColors.Control
        Me.tbl132.FlatAppearance.BorderSize = 0
        Me.tbl132.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl132.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl132.ForeColor = System.Drawing.Color.Transparent
        Me.tbl132.Location = New System.Drawing.Point(365, 150)
        Me.tbl132.Name = "tbl132"
        Me.tbl132.Size = New System.Drawing.Size(120, 49)
        Me.tbl132.TabIndex = 897
        Me.tbl132.Text = " 132"
        Me.tbl132.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl132.UseVisualStyleBackColor = False
        Me.tbl132.Visible = False
        '
        'tbl118
        '
        Me.tbl118.BackColor = System.Drawing.SystemColors.Control
        Me.tbl118.FlatAppearance.BorderSize = 0
        Me.tbl118.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl118.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl118.ForeColor = System.Drawing.Color.Transparent
        Me.tbl118.Location = New System.Drawing.Point(122, 150)
        Me.tbl118.Name = "tbl118"
        Me.tbl118.Size = New System.Drawing.Size(120, 49)
        Me.tbl118.TabIndex = 883
        Me.tbl118.Text = " 118"
        Me.tbl118.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl118.UseVisualStyleBackColor = False
        Me.tbl118.Visible = False
        '
        'tbl147
        '
        Me.tbl147.BackColor = System.Drawing.SystemColors.Control
        Me.tbl147.FlatAppearance.BorderSize = 0
        Me.tbl147.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl147.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl147.ForeColor = System.Drawing.Color.Transparent
        Me.tbl147.Location = New System.Drawing.Point(487, 150)
        Me.tbl147.Name = "tbl147"
        Me.tbl147.Size = New System.Drawing.Size(120, 49)
        Me.tbl147.TabIndex = 912
        Me.tbl147.Text = " 147"
        Me.tbl147.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl147.UseVisualStyleBackColor = False
        Me.tbl147.Visible = False
        '
        'tbl144
        '
        Me.tbl144.BackColor = System.Drawing.SystemColors.Control
        Me.tbl144.FlatAppearance.BorderSize = 0
        Me.tbl144.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl144.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl144.ForeColor = System.Drawing.Color.Transparent
        Me.tbl144.Location = New System.Drawing.Point(487, 150)
        Me.tbl144.Name = "tbl144"
        Me.tbl144.Size = New System.Drawing.Size(120, 49)
        Me.tbl144.TabIndex = 909
        Me.tbl144.Text = " 144"
        Me.tbl144.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl144.UseVisualStyleBackColor = False
        Me.tbl144.Visible = False
        '
        'tbl121
        '
        Me.tbl121.BackColor = System.Drawing.SystemColors.Control
        Me.tbl121.FlatAppearance.BorderSize = 0
        Me.tbl121.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl121.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl121.ForeColor = System.Drawing.Color.Transparent
        Me.tbl121.Location = New System.Drawing.Point(244, 150)
        Me.tbl121.Name = "tbl121"
        Me.tbl121.Size = New System.Drawing.Size(120, 49)
        Me.tbl121.TabIndex = 886
        Me.tbl121.Text = " 121"
        Me.tbl121.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl121.UseVisualStyleBackColor = False
        Me.tbl121.Visible = False
        '
        'tbl135
        '
        Me.tbl135.BackColor = System.Drawing.SystemColors.Control
        Me.tbl135.FlatAppearance.BorderSize = 0
        Me.tbl135.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl135.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl135.ForeColor = System.Drawing.Color.Transparent
        Me.tbl135.Location = New System.Drawing.Point(365, 150)
        Me.tbl135.Name = "tbl135"
        Me.tbl135.Size = New System.Drawing.Size(120, 49)
        Me.tbl135.TabIndex = 900
        Me.tbl135.Text = " 135"
        Me.tbl135.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl135.UseVisualStyleBackColor = False
        Me.tbl135.Visible = False
        '
        'tbl107
        '
        Me.tbl107.BackColor = System.Drawing.SystemColors.Control
        Me.tbl107.FlatAppearance.BorderSize = 0
        Me.tbl107.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl107.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl107.ForeColor = System.Drawing.Color.Transparent
        Me.tbl107.Location = New System.Drawing.Point(1, 150)
        Me.tbl107.Name = "tbl107"
        Me.tbl107.Size = New System.Drawing.Size(120, 49)
        Me.tbl107.TabIndex = 872
        Me.tbl107.Text = "  107"
        Me.tbl107.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl107.UseVisualStyleBackColor = False
        Me.tbl107.Visible = False
        '
        'tbl109
        '
        Me.tbl109.BackColor = System.Drawing.SystemColors.Control
        Me.tbl109.FlatAppearance.BorderSize = 0
        Me.tbl109.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl109.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl109.ForeColor = System.Drawing.Color.Transparent
        Me.tbl109.Location = New System.Drawing.Point(1, 150)
        Me.tbl109.Name = "tbl109"
        Me.tbl109.Size = New System.Drawing.Size(120, 49)
        Me.tbl109.TabIndex = 874
        Me.tbl109.Text = "  109"
        Me.tbl109.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl109.UseVisualStyleBackColor = False
        Me.tbl109.Visible = False
        '
        'lbl_select_table
        '
        Me.lbl_select_table.AutoSize = True
        Me.lbl_select_table.BackColor = System.Drawing.Color.Transparent
        Me.lbl_select_table.Font = New System.Drawing.Font("Segoe UI Semibold", 12.25!, System.Drawing.FontStyle.Bold)
        Me.lbl_select_table.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lbl_select_table.Location = New System.Drawing.Point(1, 58)
        Me.lbl_select_table.Name = "lbl_select_table"
        Me.lbl_select_table.Size = New System.Drawing.Size(126, 23)
        Me.lbl_select_table.TabIndex = 865
        Me.lbl_select_table.Text = "Welcome, Staff"
        '
        'tbl133
        '
        Me.tbl133.BackColor = System.Drawing.SystemColors.Control
        Me.tbl133.FlatAppearance.BorderSize = 0
        Me.tbl133.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl133.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl133.ForeColor = System.Drawing.Color.Transparent
        Me.tbl133.Location = New System.Drawing.Point(365, 150)
        Me.tbl133.Name = "tbl133"
        Me.tbl133.Size = New System.Drawing.Size(120, 49)
        Me.tbl133.TabIndex = 898
        Me.tbl133.Text = "133"
        Me.tbl133.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl133.UseVisualStyleBackColor = False
        Me.tbl133.Visible = False
        '
        'tbl119
        '
        Me.tbl119.BackColor = System.Drawing.SystemColors.Control
        Me.tbl119.FlatAppearance.BorderSize = 0
        Me.tbl119.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl119.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl119.ForeColor = System.Drawing.Color.Transparent
        Me.tbl119.Location = New System.Drawing.Point(122, 150)
        Me.tbl119.Name = "tbl119"
        Me.tbl119.Size = New System.Drawing.Size(120, 49)
        Me.tbl119.TabIndex = 884
        Me.tbl119.Text = " 119"
        Me.tbl119.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl119.UseVisualStyleBackColor = False
        Me.tbl119.Visible = False
        '
        'tbl146
        '
        Me.tbl146.BackColor = System.Drawing.SystemColors.Control
        Me.tbl146.FlatAppearance.BorderSize = 0
        Me.tbl146.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl146.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl146.ForeColor = System.Drawing.Color.Transparent
        Me.tbl146.Location = New System.Drawing.Point(487, 150)
        Me.tbl146.Name = "tbl146"
        Me.tbl146.Size = New System.Drawing.Size(120, 49)
        Me.tbl146.TabIndex = 911
        Me.tbl146.Text = " 146"
        Me.tbl146.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl146.UseVisualStyleBackColor = False
        Me.tbl146.Visible = False
        '
        'tbl145
        '
        Me.tbl145.BackColor = System.Drawing.SystemColors.Control
        Me.tbl145.FlatAppearance.BorderSize = 0
        Me.tbl145.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl145.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl145.ForeColor = System.Drawing.Color.Transparent
        Me.tbl145.Location = New System.Drawing.Point(487, 150)
        Me.tbl145.Name = "tbl145"
        Me.tbl145.Size = New System.Drawing.Size(120, 49)
        Me.tbl145.TabIndex = 910
        Me.tbl145.Text = " 145"
        Me.tbl145.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl145.UseVisualStyleBackColor = False
        Me.tbl145.Visible = False
        '
        'tbl120
        '
        Me.tbl120.BackColor = System.Drawing.SystemColors.Control
        Me.tbl120.FlatAppearance.BorderSize = 0
        Me.tbl120.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl120.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl120.ForeColor = System.Drawing.Color.Transparent
        Me.tbl120.Location = New System.Drawing.Point(122, 150)
        Me.tbl120.Name = "tbl120"
        Me.tbl120.Size = New System.Drawing.Size(120, 49)
        Me.tbl120.TabIndex = 885
        Me.tbl120.Text = " 120"
        Me.tbl120.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl120.UseVisualStyleBackColor = False
        Me.tbl120.Visible = False
        '
        'tbl134
        '
        Me.tbl134.BackColor = System.Drawing.SystemColors.Control
        Me.tbl134.FlatAppearance.BorderSize = 0
        Me.tbl134.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl134.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl134.ForeColor = System.Drawing.Color.Transparent
        Me.tbl134.Location = New System.Drawing.Point(365, 150)
        Me.tbl134.Name = "tbl134"
        Me.tbl134.Size = New System.Drawing.Size(120, 49)
        Me.tbl134.TabIndex = 899
        Me.tbl134.Text = "134"
        Me.tbl134.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl134.UseVisualStyleBackColor = False
        Me.tbl134.Visible = False
        '
        'tbl108
        '
        Me.tbl108.BackColor = System.Drawing.SystemColors.Control
        Me.tbl108.FlatAppearance.BorderSize = 0
        Me.tbl108.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl108.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl108.ForeColor = System.Drawing.Color.Transparent
        Me.tbl108.Location = New System.Drawing.Point(1, 150)
        Me.tbl108.Name = "tbl108"
        Me.tbl108.Size = New System.Drawing.Size(120, 49)
        Me.tbl108.TabIndex = 873
        Me.tbl108.Text = "  108"
        Me.tbl108.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl108.UseVisualStyleBackColor = False
        Me.tbl108.Visible = False
        '
        'tbl1
        '
        Me.tbl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.tbl1.FlatAppearance.BorderSize = 0
        Me.tbl1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl1.ForeColor = System.Drawing.Color.Transparent
        Me.tbl1.Location = New System.Drawing.Point(0, 150)
        Me.tbl1.Name = "tbl1"
        Me.tbl1.Size = New System.Drawing.Size(60, 49)
        Me.tbl1.TabIndex = 10
        Me.tbl1.Text = " 1"
        Me.tbl1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl1.UseVisualStyleBackColor = False
        '
        'tbl30
        '
        Me.tbl30.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl30.FlatAppearance.BorderSize = 0
        Me.tbl30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl30.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl30.ForeColor = System.Drawing.Color.Transparent
        Me.tbl30.Location = New System.Drawing.Point(61, 150)
        Me.tbl30.Name = "tbl30"
        Me.tbl30.Size = New System.Drawing.Size(60, 49)
        Me.tbl30.TabIndex = 40
        Me.tbl30.Text = " 30"
        Me.tbl30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl30.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel3.Controls.Add(Me.btnReservationUp)
        Me.Panel3.Controls.Add(Me.btnReservationDown)
        Me.Panel3.Controls.Add(Me.btnFloorMapDGVisible)
        Me.Panel3.Controls.Add(Me.dgReservations)
        Me.Panel3.Controls.Add(Me.Panel12)
        Me.Panel3.Location = New System.Drawing.Point(638, -2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(360, 724)
        Me.Panel3.TabIndex = 865
        '
        'btnReservationUp
        '
        Me.btnReservationUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnReservationUp.BackgroundImage = My.Resources.Resources.btn_up
        Me.btnReservationUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnReservationUp.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnReservationUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReservationUp.Font = New System.Drawing.Font("Segoe UI", 9.05!)
        Me.btnReservationUp.ForeColor = System.Drawing.Color.White
        Me.btnReservationUp.Location = New System.Drawing.Point(311, 94)
        Me.btnReservationUp.Name = "btnReservationUp"
        Me.btnReservationUp.Size = New System.Drawing.Size(44, 44)
        Me.btnReservationUp.TabIndex = 930
        Me.btnReservationUp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnReservationUp.UseVisualStyleBackColor = False
        Me.btnReservationUp.Visible = False
        '
        'btnReservationDown
        '
        Me.btnReservationDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnReservationDown.BackgroundImage = My.Resources.Resources.btn_down
        Me.btnReservationDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnReservationDown.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnReservationDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReservationDown.Font = New System.Drawing.Font("Segoe UI", 9.05!)
        Me.btnReservationDown.ForeColor = System.Drawing.Color.White
        Me.btnReservationDown.Location = New System.Drawing.Point(311, 138)
        Me.btnReservationDown.Name = "btnReservationDown"
        Me.btnReservationDown.Size = New System.Drawing.Size(44, 44)
        Me.btnReservationDown.TabIndex = 929
        Me.btnReservationDown.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnReservationDown.UseVisualStyleBackColor = False
        Me.btnReservationDown.Visible = False
        '
        'btnFloorMapDGVisible
        '
        Me.btnFloorMapDGVisible.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.btnFloorMapDGVisible.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnFloorMapDGVisible.FlatAppearance.BorderSize = 0
        Me.btnFloorMapDGVisible.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFloorMapDGVisible.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        Me.btnFloorMapDGVisible.ForeColor = System.Drawing.Color.White
        Me.btnFloorMapDGVisible.Location = New System.Drawing.Point(5, 94)
        Me.btnFloorMapDGVisible.Name = "btnFloorMapDGVisible"
        Me.btnFloorMapDGVisible.Size = New System.Drawing.Size(350, 630)
        Me.btnFloorMapDGVisible.TabIndex = 860
        Me.btnFloorMapDGVisible.Text = "Enable Bookings"
        Me.btnFloorMapDGVisible.UseVisualStyleBackColor = False
        '
        'dgReservations
        '
        Me.dgReservations.AllowDrop = True
        Me.dgReservations.AllowUserToAddRows = False
        Me.dgReservations.AllowUserToDeleteRows = False
        Me.dgReservations.AllowUserToOrderColumns = True
        Me.dgReservations.AllowUserToResizeColumns = False
        Me.dgReservations.AllowUserToResizeRows = False
        Me.dgReservations.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgReservations.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dgReservations.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgReservations.ColumnHeadersVisible = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgReservations.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgReservations.Location = New System.Drawing.Point(5, 95)
        Me.dgReservations.Name = "dgReservations"
        Me.dgReservations.ReadOnly = True
        Me.dgReservations.RowHeadersVisible = False
        Me.dgReservations.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.dgReservations.RowTemplate.Height = 27
        Me.dgReservations.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgReservations.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgReservations.Size = New System.Drawing.Size(350, 629)
        Me.dgReservations.TabIndex = 858
        Me.dgReservations.Visible = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.btnBirdEye)
        Me.Panel12.Controls.Add(Me.lnkSearchBookings)
        Me.Panel12.Controls.Add(Me.lnkAddReservation)
        Me.Panel12.Controls.Add(Me.lnkOnlineBooking)
        Me.Panel12.Controls.Add(Me.lblReservation2)
        Me.Panel12.Controls.Add(Me.lblReservation3)
        Me.Panel12.Controls.Add(Me.lblReservation1)
        Me.Panel12.Controls.Add(Me.Label81)
        Me.Panel12.Controls.Add(Me.Label80)
        Me.Panel12.Controls.Add(Me.Label79)
        Me.Panel12.Controls.Add(Me.Label78)
        Me.Panel12.Controls.Add(Me.Label77)
        Me.Panel12.Controls.Add(Me.Label76)
        Me.Panel12.Controls.Add(Me.Label4)
        Me.Panel12.Controls.Add(Me.Label2)
        Me.Panel12.Controls.Add(Me.Label73)
        Me.Panel12.Controls.Add(Me.Label74)
        Me.Panel12.Controls.Add(Me.Label75)
        Me.Panel12.Location = New System.Drawing.Point(5, 5)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(350, 89)
        Me.Panel12.TabIndex = 857
        '
        'btnBirdEye
        '
        Me.btnBirdEye.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnBirdEye.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnBirdEye.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnBirdEye.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBirdEye.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.btnBirdEye.ForeColor = System.Drawing.Color.Transparent
        Me.btnBirdEye.Location = New System.Drawing.Point(88, -1)
        Me.btnBirdEye.Name = "btnBirdEye"
        Me.btnBirdEye.Size = New System.Drawing.Size(83, 36)
        Me.btnBirdEye.TabIndex = 862
        Me.btnBirdEye.Text = "Bird's Eye"
        Me.btnBirdEye.UseVisualStyleBackColor = False
        '
        'lnkSearchBookings
        '
        Me.lnkSearchBookings.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.lnkSearchBookings.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.lnkSearchBookings.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.lnkSearchBookings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lnkSearchBookings.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lnkSearchBookings.ForeColor = System.Drawing.Color.Transparent
        Me.lnkSearchBookings.Location = New System.Drawing.Point(170, -1)
        Me.lnkSearchBookings.Name = "lnkSearchBookings"
        Me.lnkSearchBookings.Size = New System.Drawing.Size(60, 36)
        Me.lnkSearchBookings.TabIndex = 861
        Me.lnkSearchBookings.Text = "Export"
        Me.lnkSearchBookings.UseVisualStyleBackColor = False
        '
        'lnkAddReservation
        '
        Me.lnkAddReservation.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.lnkAddReservation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.lnkAddReservation.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lnkAddReservation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lnkAddReservation.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.lnkAddReservation.ForeColor = System.Drawing.Color.Transparent
        Me.lnkAddReservation.Location = New System.Drawing.Point(229, -1)
        Me.lnkAddReservation.Name = "lnkAddReservation"
        Me.lnkAddReservation.Size = New System.Drawing.Size(120, 36)
        Me.lnkAddReservation.TabIndex = 860
        Me.lnkAddReservation.Text = "Add"
        Me.lnkAddReservation.UseVisualStyleBackColor = False
        '
        'lnkOnlineBooking
        '
        Me.lnkOnlineBooking.AutoSize = True
        Me.lnkOnlineBooking.LinkColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lnkOnlineBooking.Location = New System.Drawing.Point(238, 59)
        Me.lnkOnlineBooking.Name = "lnkOnlineBooking"
        Me.lnkOnlineBooking.Size = New System.Drawing.Size(103, 13)
        Me.lnkOnlineBooking.TabIndex = 196
        Me.lnkOnlineBooking.TabStop = True
        Me.lnkOnlineBooking.Text = "** New Booking **"
        Me.lnkOnlineBooking.Visible = False
        '
        'lblReservation2
        '
        Me.lblReservation2.AutoSize = True
        Me.lblReservation2.BackColor = System.Drawing.Color.Transparent
        Me.lblReservation2.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.lblReservation2.ForeColor = System.Drawing.Color.Yellow
        Me.lblReservation2.Location = New System.Drawing.Point(244, 42)
        Me.lblReservation2.Name = "lblReservation2"
        Me.lblReservation2.Size = New System.Drawing.Size(13, 15)
        Me.lblReservation2.TabIndex = 195
        Me.lblReservation2.Text = "0"
        '
        'lblReservation3
        '
        Me.lblReservation3.AutoSize = True
        Me.lblReservation3.BackColor = System.Drawing.Color.Transparent
        Me.lblReservation3.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.lblReservation3.ForeColor = System.Drawing.Color.Yellow
        Me.lblReservation3.Location = New System.Drawing.Point(318, 42)
        Me.lblReservation3.Name = "lblReservation3"
        Me.lblReservation3.Size = New System.Drawing.Size(13, 15)
        Me.lblReservation3.TabIndex = 194
        Me.lblReservation3.Text = "0"
        '
        'lblReservation1
        '
        Me.lblReservation1.AutoSize = True
        Me.lblReservation1.BackColor = System.Drawing.Color.Transparent
        Me.lblReservation1.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.lblReservation1.ForeColor = System.Drawing.Color.Yellow
        Me.lblReservation1.Location = New System.Drawing.Point(176, 42)
        Me.lblReservation1.Name = "lblReservation1"
        Me.lblReservation1.Size = New System.Drawing.Size(13, 15)
        Me.lblReservation1.TabIndex = 193
        Me.lblReservation1.Text = "0"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.Label81.ForeColor = System.Drawing.Color.Gray
        Me.Label81.Location = New System.Drawing.Point(271, 42)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(45, 15)
        Me.Label81.TabIndex = 192
        Me.Label81.Text = "Dinner:"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.Label80.ForeColor = System.Drawing.Color.Gray
        Me.Label80.Location = New System.Drawing.Point(201, 42)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(43, 15)
        Me.Label80.TabIndex = 191
        Me.Label80.Text = "Lunch:"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.Label79.ForeColor = System.Drawing.Color.Gray
        Me.Label79.Location = New System.Drawing.Point(118, 42)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(58, 15)
        Me.Label79.TabIndex = 190
        Me.Label79.Text = "Breakfast:"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.Label78.ForeColor = System.Drawing.Color.Cyan
        Me.Label78.Location = New System.Drawing.Point(78, 42)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(33, 15)
        Me.Label78.TabIndex = 189
        Me.Label78.Text = "Later"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.Label77.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label77.Location = New System.Drawing.Point(1, 42)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(80, 15)
        Me.Label77.TabIndex = 188
        Me.Label77.Text = "Anytime Now"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label76.ForeColor = System.Drawing.Color.Gray
        Me.Label76.Location = New System.Drawing.Point(-1, 9)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(82, 20)
        Me.Label76.TabIndex = 187
        Me.Label76.Text = "BOOKINGS"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(198, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 15)
        Me.Label4.TabIndex = 186
        Me.Label4.Text = "Notes"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(118, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 15)
        Me.Label2.TabIndex = 185
        Me.Label2.Text = "Name"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(96, 67)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(18, 15)
        Me.Label73.TabIndex = 184
        Me.Label73.Text = "C."
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(47, 67)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(34, 15)
        Me.Label74.TabIndex = 183
        Me.Label74.Text = "Time"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(0, 67)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(46, 15)
        Me.Label75.TabIndex = 175
        Me.Label75.Text = "Table #"
        '
        'tbl29
        '
        Me.tbl29.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl29.FlatAppearance.BorderSize = 0
        Me.tbl29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl29.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl29.ForeColor = System.Drawing.Color.Transparent
        Me.tbl29.Location = New System.Drawing.Point(61, 150)
        Me.tbl29.Name = "tbl29"
        Me.tbl29.Size = New System.Drawing.Size(60, 49)
        Me.tbl29.TabIndex = 39
        Me.tbl29.Text = " 29"
        Me.tbl29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl29.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(672, 475)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(237, 17)
        Me.Label3.TabIndex = 762
        Me.Label3.Text = "<< drag to here in order to hide table!"
        '
        'tbl28
        '
        Me.tbl28.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl28.FlatAppearance.BorderSize = 0
        Me.tbl28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl28.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl28.ForeColor = System.Drawing.Color.Transparent
        Me.tbl28.Location = New System.Drawing.Point(61, 150)
        Me.tbl28.Name = "tbl28"
        Me.tbl28.Size = New System.Drawing.Size(60, 49)
        Me.tbl28.TabIndex = 38
        Me.tbl28.Text = " 28"
        Me.tbl28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl28.UseVisualStyleBackColor = False
        '
        'tbl14
        '
        Me.tbl14.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl14.FlatAppearance.BorderSize = 0
        Me.tbl14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl14.ForeColor = System.Drawing.Color.Transparent
        Me.tbl14.Location = New System.Drawing.Point(61, 150)
        Me.tbl14.Name = "tbl14"
        Me.tbl14.Size = New System.Drawing.Size(60, 49)
        Me.tbl14.TabIndex = 24
        Me.tbl14.Text = " 14"
        Me.tbl14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl14.UseVisualStyleBackColor = False
        '
        'tbl2
        '
        Me.tbl2.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl2.FlatAppearance.BorderSize = 0
        Me.tbl2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl2.ForeColor = System.Drawing.Color.Transparent
        Me.tbl2.Location = New System.Drawing.Point(0, 150)
        Me.tbl2.Name = "tbl2"
        Me.tbl2.Size = New System.Drawing.Size(60, 49)
        Me.tbl2.TabIndex = 12
        Me.tbl2.Text = " 2"
        Me.tbl2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl2.UseVisualStyleBackColor = False
        '
        'tbl40
        '
        Me.tbl40.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl40.FlatAppearance.BorderSize = 0
        Me.tbl40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl40.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl40.ForeColor = System.Drawing.Color.Transparent
        Me.tbl40.Location = New System.Drawing.Point(61, 150)
        Me.tbl40.Name = "tbl40"
        Me.tbl40.Size = New System.Drawing.Size(60, 49)
        Me.tbl40.TabIndex = 60
        Me.tbl40.Text = " 40"
        Me.tbl40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl40.UseVisualStyleBackColor = False
        '
        'tbl27
        '
        Me.tbl27.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl27.FlatAppearance.BorderSize = 0
        Me.tbl27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl27.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl27.ForeColor = System.Drawing.Color.Transparent
        Me.tbl27.Location = New System.Drawing.Point(61, 150)
        Me.tbl27.Name = "tbl27"
        Me.tbl27.Size = New System.Drawing.Size(60, 49)
        Me.tbl27.TabIndex = 37
        Me.tbl27.Text = " 27"
        Me.tbl27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl27.UseVisualStyleBackColor = False
        '
        'tbl39
        '
        Me.tbl39.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl39.FlatAppearance.BorderSize = 0
        Me.tbl39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl39.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl39.ForeColor = System.Drawing.Color.Transparent
        Me.tbl39.Location = New System.Drawing.Point(61, 150)
        Me.tbl39.Name = "tbl39"
        Me.tbl39.Size = New System.Drawing.Size(60, 49)
        Me.tbl39.TabIndex = 59
        Me.tbl39.Text = " 39"
        Me.tbl39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl39.UseVisualStyleBackColor = False
        '
        'tbl3
        '
        Me.tbl3.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl3.FlatAppearance.BorderSize = 0
        Me.tbl3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl3.ForeColor = System.Drawing.Color.Transparent
        Me.tbl3.Location = New System.Drawing.Point(0, 150)
        Me.tbl3.Name = "tbl3"
        Me.tbl3.Size = New System.Drawing.Size(60, 49)
        Me.tbl3.TabIndex = 13
        Me.tbl3.Text = " 3"
        Me.tbl3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl3.UseVisualStyleBackColor = False
        '
        'tbl13
        '
        Me.tbl13.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl13.FlatAppearance.BorderSize = 0
        Me.tbl13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl13.ForeColor = System.Drawing.Color.Transparent
        Me.tbl13.Location = New System.Drawing.Point(61, 150)
        Me.tbl13.Name = "tbl13"
        Me.tbl13.Size = New System.Drawing.Size(60, 49)
        Me.tbl13.TabIndex = 23
        Me.tbl13.Text = " 13"
        Me.tbl13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl13.UseVisualStyleBackColor = False
        '
        'tbl26
        '
        Me.tbl26.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl26.FlatAppearance.BorderSize = 0
        Me.tbl26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl26.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl26.ForeColor = System.Drawing.Color.Transparent
        Me.tbl26.Location = New System.Drawing.Point(61, 150)
        Me.tbl26.Name = "tbl26"
        Me.tbl26.Size = New System.Drawing.Size(60, 49)
        Me.tbl26.TabIndex = 36
        Me.tbl26.Text = " 26"
        Me.tbl26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl26.UseVisualStyleBackColor = False
        '
        'tbl15
        '
        Me.tbl15.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl15.FlatAppearance.BorderSize = 0
        Me.tbl15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl15.ForeColor = System.Drawing.Color.Transparent
        Me.tbl15.Location = New System.Drawing.Point(61, 150)
        Me.tbl15.Name = "tbl15"
        Me.tbl15.Size = New System.Drawing.Size(60, 49)
        Me.tbl15.TabIndex = 25
        Me.tbl15.Text = " 15"
        Me.tbl15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl15.UseVisualStyleBackColor = False
        '
        'tbl50
        '
        Me.tbl50.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl50.FlatAppearance.BorderSize = 0
        Me.tbl50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl50.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl50.ForeColor = System.Drawing.Color.Transparent
        Me.tbl50.Location = New System.Drawing.Point(61, 150)
        Me.tbl50.Name = "tbl50"
        Me.tbl50.Size = New System.Drawing.Size(60, 49)
        Me.tbl50.TabIndex = 745
        Me.tbl50.Text = " 50"
        Me.tbl50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl50.UseVisualStyleBackColor = False
        '
        'tbl41
        '
        Me.tbl41.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl41.FlatAppearance.BorderSize = 0
        Me.tbl41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl41.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl41.ForeColor = System.Drawing.Color.Transparent
        Me.tbl41.Location = New System.Drawing.Point(244, 150)
        Me.tbl41.Name = "tbl41"
        Me.tbl41.Size = New System.Drawing.Size(60, 49)
        Me.tbl41.TabIndex = 736
        Me.tbl41.Text = " 41"
        Me.tbl41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl41.UseVisualStyleBackColor = False
        '
        'tbl25
        '
        Me.tbl25.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl25.FlatAppearance.BorderSize = 0
        Me.tbl25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl25.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl25.ForeColor = System.Drawing.Color.Transparent
        Me.tbl25.Location = New System.Drawing.Point(61, 150)
        Me.tbl25.Name = "tbl25"
        Me.tbl25.Size = New System.Drawing.Size(60, 49)
        Me.tbl25.TabIndex = 35
        Me.tbl25.Text = " 25"
        Me.tbl25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl25.UseVisualStyleBackColor = False
        '
        'tbl38
        '
        Me.tbl38.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl38.FlatAppearance.BorderSize = 0
        Me.tbl38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl38.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl38.ForeColor = System.Drawing.Color.Transparent
        Me.tbl38.Location = New System.Drawing.Point(61, 150)
        Me.tbl38.Name = "tbl38"
        Me.tbl38.Size = New System.Drawing.Size(60, 49)
        Me.tbl38.TabIndex = 58
        Me.tbl38.Text = " 38"
        Me.tbl38.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl38.UseVisualStyleBackColor = False
        '
        'tbl4
        '
        Me.tbl4.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl4.FlatAppearance.BorderSize = 0
        Me.tbl4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl4.ForeColor = System.Drawing.Color.Transparent
        Me.tbl4.Location = New System.Drawing.Point(0, 150)
        Me.tbl4.Name = "tbl4"
        Me.tbl4.Size = New System.Drawing.Size(60, 49)
        Me.tbl4.TabIndex = 14
        Me.tbl4.Text = " 4"
        Me.tbl4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl4.UseVisualStyleBackColor = False
        '
        'tbl12
        '
        Me.tbl12.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl12.FlatAppearance.BorderSize = 0
        Me.tbl12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl12.ForeColor = System.Drawing.Color.Transparent
        Me.tbl12.Location = New System.Drawing.Point(61, 150)
        Me.tbl12.Name = "tbl12"
        Me.tbl12.Size = New System.Drawing.Size(60, 49)
        Me.tbl12.TabIndex = 22
        Me.tbl12.Text = " 12"
        Me.tbl12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl12.UseVisualStyleBackColor = False
        '
        'tbl24
        '
        Me.tbl24.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl24.FlatAppearance.BorderSize = 0
        Me.tbl24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl24.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl24.ForeColor = System.Drawing.Color.Transparent
        Me.tbl24.Location = New System.Drawing.Point(61, 150)
        Me.tbl24.Name = "tbl24"
        Me.tbl24.Size = New System.Drawing.Size(60, 49)
        Me.tbl24.TabIndex = 34
        Me.tbl24.Text = " 24"
        Me.tbl24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl24.UseVisualStyleBackColor = False
        '
        'tbl16
        '
        Me.tbl16.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl16.FlatAppearance.BorderSize = 0
        Me.tbl16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl16.ForeColor = System.Drawing.Color.Transparent
        Me.tbl16.Location = New System.Drawing.Point(61, 150)
        Me.tbl16.Name = "tbl16"
        Me.tbl16.Size = New System.Drawing.Size(60, 49)
        Me.tbl16.TabIndex = 26
        Me.tbl16.Text = " 16"
        Me.tbl16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl16.UseVisualStyleBackColor = False
        '
        'tbl49
        '
        Me.tbl49.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl49.FlatAppearance.BorderSize = 0
        Me.tbl49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl49.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl49.ForeColor = System.Drawing.Color.Transparent
        Me.tbl49.Location = New System.Drawing.Point(61, 150)
        Me.tbl49.Name = "tbl49"
        Me.tbl49.Size = New System.Drawing.Size(60, 49)
        Me.tbl49.TabIndex = 744
        Me.tbl49.Text = " 49"
        Me.tbl49.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl49.UseVisualStyleBackColor = False
        '
        'tbl42
        '
        Me.tbl42.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl42.FlatAppearance.BorderSize = 0
        Me.tbl42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl42.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl42.ForeColor = System.Drawing.Color.Transparent
        Me.tbl42.Location = New System.Drawing.Point(61, 150)
        Me.tbl42.Name = "tbl42"
        Me.tbl42.Size = New System.Drawing.Size(60, 49)
        Me.tbl42.TabIndex = 737
        Me.tbl42.Text = " 42"
        Me.tbl42.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl42.UseVisualStyleBackColor = False
        '
        'tbl23
        '
        Me.tbl23.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl23.FlatAppearance.BorderSize = 0
        Me.tbl23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl23.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl23.ForeColor = System.Drawing.Color.Transparent
        Me.tbl23.Location = New System.Drawing.Point(61, 150)
        Me.tbl23.Name = "tbl23"
        Me.tbl23.Size = New System.Drawing.Size(60, 49)
        Me.tbl23.TabIndex = 33
        Me.tbl23.Text = " 23"
        Me.tbl23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl23.UseVisualStyleBackColor = False
        '
        'tbl37
        '
        Me.tbl37.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl37.FlatAppearance.BorderSize = 0
        Me.tbl37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl37.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl37.ForeColor = System.Drawing.Color.Transparent
        Me.tbl37.Location = New System.Drawing.Point(61, 150)
        Me.tbl37.Name = "tbl37"
        Me.tbl37.Size = New System.Drawing.Size(60, 49)
        Me.tbl37.TabIndex = 57
        Me.tbl37.Text = " 37"
        Me.tbl37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl37.UseVisualStyleBackColor = False
        '
        'tbl5
        '
        Me.tbl5.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl5.FlatAppearance.BorderSize = 0
        Me.tbl5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl5.ForeColor = System.Drawing.Color.Transparent
        Me.tbl5.Location = New System.Drawing.Point(0, 150)
        Me.tbl5.Name = "tbl5"
        Me.tbl5.Size = New System.Drawing.Size(60, 49)
        Me.tbl5.TabIndex = 15
        Me.tbl5.Text = " 5"
        Me.tbl5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl5.UseVisualStyleBackColor = False
        '
        'tbl11
        '
        Me.tbl11.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl11.FlatAppearance.BorderSize = 0
        Me.tbl11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl11.ForeColor = System.Drawing.Color.Transparent
        Me.tbl11.Location = New System.Drawing.Point(61, 150)
        Me.tbl11.Name = "tbl11"
        Me.tbl11.Size = New System.Drawing.Size(60, 49)
        Me.tbl11.TabIndex = 21
        Me.tbl11.Text = " 11"
        Me.tbl11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl11.UseVisualStyleBackColor = False
        '
        'tbl31
        '
        Me.tbl31.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl31.FlatAppearance.BorderSize = 0
        Me.tbl31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl31.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl31.ForeColor = System.Drawing.Color.Transparent
        Me.tbl31.Location = New System.Drawing.Point(183, 150)
        Me.tbl31.Name = "tbl31"
        Me.tbl31.Size = New System.Drawing.Size(60, 49)
        Me.tbl31.TabIndex = 51
        Me.tbl31.Text = " 31"
        Me.tbl31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl31.UseVisualStyleBackColor = False
        '
        'tbl17
        '
        Me.tbl17.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.tbl17.FlatAppearance.BorderSize = 0
        Me.tbl17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl17.ForeColor = System.Drawing.Color.Transparent
        Me.tbl17.Location = New System.Drawing.Point(61, 150)
        Me.tbl17.Name = "tbl17"
        Me.tbl17.Size = New System.Drawing.Size(60, 49)
        Me.tbl17.TabIndex = 27
        Me.tbl17.Text = " 17"
    End Sub

End Class
