Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Me.btn_append_pro_12.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_12.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_12.Location = New System.Drawing.Point(345, 122)
        Me.btn_append_pro_12.Name = "btn_append_pro_12"
        Me.btn_append_pro_12.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_12.TabIndex = 813
        Me.btn_append_pro_12.Text = "Main"
        Me.btn_append_pro_12.UseVisualStyleBackColor = False
        Me.btn_append_pro_12.Visible = False
        '
        'btn_append_pro_36
        '
        Me.btn_append_pro_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_36.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_36.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_36.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_36.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_36.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_36.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_36.Location = New System.Drawing.Point(460, 61)
        Me.btn_append_pro_36.Name = "btn_append_pro_36"
        Me.btn_append_pro_36.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_36.TabIndex = 856
        Me.btn_append_pro_36.Text = "Main"
        Me.btn_append_pro_36.UseVisualStyleBackColor = False
        Me.btn_append_pro_36.Visible = False
        '
        'btn_append_pro_26
        '
        Me.btn_append_pro_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_26.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_26.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_26.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_26.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_26.Location = New System.Drawing.Point(115, 366)
        Me.btn_append_pro_26.Name = "btn_append_pro_26"
        Me.btn_append_pro_26.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_26.TabIndex = 827
        Me.btn_append_pro_26.Text = "Main"
        Me.btn_append_pro_26.UseVisualStyleBackColor = False
        Me.btn_append_pro_26.Visible = False
        '
        'btn_append_pro_45
        '
        Me.btn_append_pro_45.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_45.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_45.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_45.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_45.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_45.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_45.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_45.Location = New System.Drawing.Point(575, 61)
        Me.btn_append_pro_45.Name = "btn_append_pro_45"
        Me.btn_append_pro_45.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_45.TabIndex = 857
        Me.btn_append_pro_45.Text = "Main"
        Me.btn_append_pro_45.UseVisualStyleBackColor = False
        Me.btn_append_pro_45.Visible = False
        '
        'btn_append_pro_11
        '
        Me.btn_append_pro_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_11.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_11.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_11.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_11.Location = New System.Drawing.Point(230, 122)
        Me.btn_append_pro_11.Name = "btn_append_pro_11"
        Me.btn_append_pro_11.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_11.TabIndex = 812
        Me.btn_append_pro_11.Text = "Main"
        Me.btn_append_pro_11.UseVisualStyleBackColor = False
        Me.btn_append_pro_11.Visible = False
        '
        'btn_append_pro_51
        '
        Me.btn_append_pro_51.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_51.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_51.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_51.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_51.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_51.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_51.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_51.Location = New System.Drawing.Point(575, 427)
        Me.btn_append_pro_51.Name = "btn_append_pro_51"
        Me.btn_append_pro_51.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_51.TabIndex = 869
        Me.btn_append_pro_51.Text = "Main"
        Me.btn_append_pro_51.UseVisualStyleBackColor = False
        Me.btn_append_pro_51.Visible = False
        '
        'btn_append_pro_27
        '
        Me.btn_append_pro_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_27.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_27.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_27.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_27.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_27.Location = New System.Drawing.Point(230, 366)
        Me.btn_append_pro_27.Name = "btn_append_pro_27"
        Me.btn_append_pro_27.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_27.TabIndex = 828
        Me.btn_append_pro_27.Text = "Main"
        Me.btn_append_pro_27.UseVisualStyleBackColor = False
        Me.btn_append_pro_27.Visible = False
        '
        'btn_append_pro_42
        '
        Me.btn_append_pro_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_42.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_42.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_42.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_42.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_42.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_42.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_42.Location = New System.Drawing.Point(460, 427)
        Me.btn_append_pro_42.Name = "btn_append_pro_42"
        Me.btn_append_pro_42.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_42.TabIndex = 868
        Me.btn_append_pro_42.Text = "Main"
        Me.btn_append_pro_42.UseVisualStyleBackColor = False
        Me.btn_append_pro_42.Visible = False
        '
        'btn_append_pro_10
        '
        Me.btn_append_pro_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_10.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_10.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_10.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_10.Location = New System.Drawing.Point(115, 122)
        Me.btn_append_pro_10.Name = "btn_append_pro_10"
        Me.btn_append_pro_10.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_10.TabIndex = 811
        Me.btn_append_pro_10.Text = "Main"
        Me.btn_append_pro_10.UseVisualStyleBackColor = False
        Me.btn_append_pro_10.Visible = False
        '
        'btn_append_pro_37
        '
        Me.btn_append_pro_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_37.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_37.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_37.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_37.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_37.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_37.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_37.Location = New System.Drawing.Point(460, 122)
        Me.btn_append_pro_37.Name = "btn_append_pro_37"
        Me.btn_append_pro_37.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_37.TabIndex = 858
        Me.btn_append_pro_37.Text = "Main"
        Me.btn_append_pro_37.UseVisualStyleBackColor = False
        Me.btn_append_pro_37.Visible = False
        '
        'btn_append_pro_28
        '
        Me.btn_append_pro_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_28.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_28.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_28.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_28.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_28.Location = New System.Drawing.Point(345, 366)
        Me.btn_append_pro_28.Name = "btn_append_pro_28"
        Me.btn_append_pro_28.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_28.TabIndex = 829
        Me.btn_append_pro_28.Text = "Main"
        Me.btn_append_pro_28.UseVisualStyleBackColor = False
        Me.btn_append_pro_28.Visible = False
        '
        'btn_append_pro_46
        '
        Me.btn_append_pro_46.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_46.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_46.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_46.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_46.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_46.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_46.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_46.Location = New System.Drawing.Point(575, 122)
        Me.btn_append_pro_46.Name = "btn_append_pro_46"
        Me.btn_append_pro_46.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_46.TabIndex = 859
        Me.btn_append_pro_46.Text = "Main"
        Me.btn_append_pro_46.UseVisualStyleBackColor = False
        Me.btn_append_pro_46.Visible = False
        '
        'btn_append_pro_9
        '
        Me.btn_append_pro_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_9.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_9.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_9.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_9.Location = New System.Drawing.Point(0, 122)
        Me.btn_append_pro_9.Name = "btn_append_pro_9"
        Me.btn_append_pro_9.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_9.TabIndex = 810
        Me.btn_append_pro_9.Text = "Main"
        Me.btn_append_pro_9.UseVisualStyleBackColor = False
        Me.btn_append_pro_9.Visible = False
        '
        'btn_append_pro_50
        '
        Me.btn_append_pro_50.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_50.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_50.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_50.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_50.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_50.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_50.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_50.Location = New System.Drawing.Point(575, 366)
        Me.btn_append_pro_50.Name = "btn_append_pro_50"
        Me.btn_append_pro_50.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_50.TabIndex = 867
        Me.btn_append_pro_50.Text = "Main"
        Me.btn_append_pro_50.UseVisualStyleBackColor = False
        Me.btn_append_pro_50.Visible = False
        '
        'btn_append_pro_29
        '
        Me.btn_append_pro_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_29.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_29.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_29.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_29.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_29.Location = New System.Drawing.Point(0, 427)
        Me.btn_append_pro_29.Name = "btn_append_pro_29"
        Me.btn_append_pro_29.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_29.TabIndex = 830
        Me.btn_append_pro_29.Text = "Main"
        Me.btn_append_pro_29.UseVisualStyleBackColor = False
        Me.btn_append_pro_29.Visible = False
        '
        'btn_append_pro_41
        '
        Me.btn_append_pro_41.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_41.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_41.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_41.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_41.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_41.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_41.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_41.Location = New System.Drawing.Point(460, 366)
        Me.btn_append_pro_41.Name = "btn_append_pro_41"
        Me.btn_append_pro_41.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_41.TabIndex = 866
        Me.btn_append_pro_41.Text = "Main"
        Me.btn_append_pro_41.UseVisualStyleBackColor = False
        Me.btn_append_pro_41.Visible = False
        '
        'btn_append_pro_8
        '
        Me.btn_append_pro_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_8.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_8.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_8.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_8.Location = New System.Drawing.Point(345, 61)
        Me.btn_append_pro_8.Name = "btn_append_pro_8"
        Me.btn_append_pro_8.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_8.TabIndex = 809
        Me.btn_append_pro_8.Text = "Main"
        Me.btn_append_pro_8.UseVisualStyleBackColor = False
        Me.btn_append_pro_8.Visible = False
        '
        'btn_append_pro_38
        '
        Me.btn_append_pro_38.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_38.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_38.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_38.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_38.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_38.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_38.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_38.Location = New System.Drawing.Point(460, 183)
        Me.btn_append_pro_38.Name = "btn_append_pro_38"
        Me.btn_append_pro_38.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_38.TabIndex = 860
        Me.btn_append_pro_38.Text = "Main"
        Me.btn_append_pro_38.UseVisualStyleBackColor = False
        Me.btn_append_pro_38.Visible = False
        '
        'btn_append_pro_30
        '
        Me.btn_append_pro_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_30.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_30.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_30.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_30.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_30.Location = New System.Drawing.Point(115, 427)
        Me.btn_append_pro_30.Name = "btn_append_pro_30"
        Me.btn_append_pro_30.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_30.TabIndex = 831
        Me.btn_append_pro_30.Text = "Main"
        Me.btn_append_pro_30.UseVisualStyleBackColor = False
        Me.btn_append_pro_30.Visible = False
        '
        'btn_append_pro_47
        '
        Me.btn_append_pro_47.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_47.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_47.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_47.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_47.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_47.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_47.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_47.Location = New System.Drawing.Point(575, 183)
        Me.btn_append_pro_47.Name = "btn_append_pro_47"
        Me.btn_append_pro_47.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_47.TabIndex = 861
        Me.btn_append_pro_47.Text = "Main"
        Me.btn_append_pro_47.UseVisualStyleBackColor = False
        Me.btn_append_pro_47.Visible = False
        '
        'btn_append_pro_7
        '
        Me.btn_append_pro_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_7.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_7.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_7.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_7.Location = New System.Drawing.Point(230, 61)
        Me.btn_append_pro_7.Name = "btn_append_pro_7"
        Me.btn_append_pro_7.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_7.TabIndex = 808
        Me.btn_append_pro_7.Text = "Main"
        Me.btn_append_pro_7.UseVisualStyleBackColor = False
        Me.btn_append_pro_7.Visible = False
        '
        'btn_append_pro_49
        '
        Me.btn_append_pro_49.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_49.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_49.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_49.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_49.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_49.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_49.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_49.Location = New System.Drawing.Point(575, 305)
        Me.btn_append_pro_49.Name = "btn_append_pro_49"
        Me.btn_append_pro_49.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_49.TabIndex = 865
        Me.btn_append_pro_49.Text = "Main"
        Me.btn_append_pro_49.UseVisualStyleBackColor = False
        Me.btn_append_pro_49.Visible = False
        '
        'btn_append_pro_31
        '
        Me.btn_append_pro_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_31.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_31.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_31.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_31.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_31.Location = New System.Drawing.Point(230, 427)
        Me.btn_append_pro_31.Name = "btn_append_pro_31"
        Me.btn_append_pro_31.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_31.TabIndex = 832
        Me.btn_append_pro_31.Text = "Main"
        Me.btn_append_pro_31.UseVisualStyleBackColor = False
        Me.btn_append_pro_31.Visible = False
        '
        'btn_append_pro_40
        '
        Me.btn_append_pro_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_40.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_40.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_40.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_40.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_40.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_40.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_40.Location = New System.Drawing.Point(460, 305)
        Me.btn_append_pro_40.Name = "btn_append_pro_40"
        Me.btn_append_pro_40.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_40.TabIndex = 864
        Me.btn_append_pro_40.Text = "Main"
        Me.btn_append_pro_40.UseVisualStyleBackColor = False
        Me.btn_append_pro_40.Visible = False
        '
        'btn_append_pro_6
        '
        Me.btn_append_pro_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_6.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_6.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_6.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_6.Location = New System.Drawing.Point(115, 61)
        Me.btn_append_pro_6.Name = "btn_append_pro_6"
        Me.btn_append_pro_6.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_6.TabIndex = 807
        Me.btn_append_pro_6.Text = "Main"
        Me.btn_append_pro_6.UseVisualStyleBackColor = False
        Me.btn_append_pro_6.Visible = False
        '
        'btn_append_pro_39
        '
        Me.btn_append_pro_39.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_39.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_39.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_39.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_39.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_39.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_39.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_39.Location = New System.Drawing.Point(460, 244)
        Me.btn_append_pro_39.Name = "btn_append_pro_39"
        Me.btn_append_pro_39.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_39.TabIndex = 862
        Me.btn_append_pro_39.Text = "Main"
        Me.btn_append_pro_39.UseVisualStyleBackColor = False
        Me.btn_append_pro_39.Visible = False
        '
        'btn_append_pro_32
        '
        Me.btn_append_pro_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_32.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_32.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_32.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_32.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_32.Location = New System.Drawing.Point(345, 427)
        Me.btn_append_pro_32.Name = "btn_append_pro_32"
        Me.btn_append_pro_32.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_32.TabIndex = 833
        Me.btn_append_pro_32.Text = "Main"
        Me.btn_append_pro_32.UseVisualStyleBackColor = False
        Me.btn_append_pro_32.Visible = False
        '
        'btn_append_pro_48
        '
        Me.btn_append_pro_48.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_48.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_48.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_48.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_48.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_48.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_48.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_48.Location = New System.Drawing.Point(575, 244)
        Me.btn_append_pro_48.Name = "btn_append_pro_48"
        Me.btn_append_pro_48.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_48.TabIndex = 863
        Me.btn_append_pro_48.Text = "Main"
        Me.btn_append_pro_48.UseVisualStyleBackColor = False
        Me.btn_append_pro_48.Visible = False
        '
        'btn_append_pro_5
        '
        Me.btn_append_pro_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_5.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_5.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_5.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_5.Location = New System.Drawing.Point(0, 61)
        Me.btn_append_pro_5.Name = "btn_append_pro_5"
        Me.btn_append_pro_5.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_5.TabIndex = 806
        Me.btn_append_pro_5.Text = "Main"
        Me.btn_append_pro_5.UseVisualStyleBackColor = False
        Me.btn_append_pro_5.Visible = False
        '
        'btn_append_pro_35
        '
        Me.btn_append_pro_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_35.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_35.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_35.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_35.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_35.Location = New System.Drawing.Point(460, 0)
        Me.btn_append_pro_35.Name = "btn_append_pro_35"
        Me.btn_append_pro_35.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_35.TabIndex = 854
        Me.btn_append_pro_35.Text = "Main"
        Me.btn_append_pro_35.UseVisualStyleBackColor = False
        Me.btn_append_pro_35.Visible = False
        '
        'btn_append_pro_33
        '
        Me.btn_append_pro_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_33.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_33.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_33.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_33.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_33.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_33.Location = New System.Drawing.Point(0, 488)
        Me.btn_append_pro_33.Name = "btn_append_pro_33"
        Me.btn_append_pro_33.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_33.TabIndex = 834
        Me.btn_append_pro_33.Text = "Main"
        Me.btn_append_pro_33.UseVisualStyleBackColor = False
        Me.btn_append_pro_33.Visible = False
        '
        'btn_append_pro_44
        '
        Me.btn_append_pro_44.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_44.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_44.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_44.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_44.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_44.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_44.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_44.Location = New System.Drawing.Point(575, 0)
        Me.btn_append_pro_44.Name = "btn_append_pro_44"
        Me.btn_append_pro_44.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_44.TabIndex = 855
        Me.btn_append_pro_44.Text = "Main"
        Me.btn_append_pro_44.UseVisualStyleBackColor = False
        Me.btn_append_pro_44.Visible = False
        '
        'btn_append_pro_4
        '
        Me.btn_append_pro_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_4.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_4.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_4.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_4.Location = New System.Drawing.Point(345, 0)
        Me.btn_append_pro_4.Name = "btn_append_pro_4"
        Me.btn_append_pro_4.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_4.TabIndex = 805
        Me.btn_append_pro_4.Text = "Main"
        Me.btn_append_pro_4.UseVisualStyleBackColor = False
        Me.btn_append_pro_4.Visible = False
        '
        'btn_append_pro_34
        '
        Me.btn_append_pro_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_34.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_34.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_34.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_34.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_34.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_34.Location = New System.Drawing.Point(115, 488)
        Me.btn_append_pro_34.Name = "btn_append_pro_34"
        Me.btn_append_pro_34.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_34.TabIndex = 835
        Me.btn_append_pro_34.Text = "Main"
        Me.btn_append_pro_34.UseVisualStyleBackColor = False
        Me.btn_append_pro_34.Visible = False
        '
        'btn_append_pro_2
        '
        Me.btn_append_pro_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_2.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_2.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_2.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_2.Location = New System.Drawing.Point(115, 0)
        Me.btn_append_pro_2.Name = "btn_append_pro_2"
        Me.btn_append_pro_2.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_2.TabIndex = 803
        Me.btn_append_pro_2.Text = "Main"
        Me.btn_append_pro_2.UseVisualStyleBackColor = False
        Me.btn_append_pro_2.Visible = False
        '
        'btn_append_pro_3
        '
        Me.btn_append_pro_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_append_pro_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_append_pro_3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_append_pro_3.FlatAppearance.BorderSize = 0
        Me.btn_append_pro_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_append_pro_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_append_pro_3.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_append_pro_3.ForeColor = System.Drawing.Color.White
        Me.btn_append_pro_3.Location = New System.Drawing.Point(230, 0)
        Me.btn_append_pro_3.Name = "btn_append_pro_3"
        Me.btn_append_pro_3.Size = New System.Drawing.Size(114, 60)
        Me.btn_append_pro_3.TabIndex = 804
        Me.btn_append_pro_3.Text = "Main"
        Me.btn_append_pro_3.UseVisualStyleBackColor = False
        Me.btn_append_pro_3.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.TextBox1.Location = New System.Drawing.Point(3000, 22)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(348, 152)
        Me.TextBox1.TabIndex = 958
        '
        'xPanel_Misc
        '
        Me.xPanel_Misc.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_Misc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_Misc.Controls.Add(Me.inner_Misc)
        Me.xPanel_Misc.Controls.Add(Me.TextBox2)
        Me.xPanel_Misc.Font = New System.Drawing.Font("Segoe UI", 9.25!)
        Me.xPanel_Misc.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_Misc.Name = "xPanel_Misc"
        Me.xPanel_Misc.Size = New System.Drawing.Size(858, 630)
        Me.xPanel_Misc.TabIndex = 898
        '
        'inner_Misc
        '
        Me.inner_Misc.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_Misc.Controls.Add(Me.lblStatic_Misc)
        Me.inner_Misc.Controls.Add(Me.btn_00_Misc)
        Me.inner_Misc.Controls.Add(Me.btnCancel_Misc)
        Me.inner_Misc.Controls.Add(Me.lblAmount_Misc)
        Me.inner_Misc.Controls.Add(Me.btnClear_Misc)
        Me.inner_Misc.Controls.Add(Me.btn_1_Misc)
        Me.inner_Misc.Controls.Add(Me.btn_2_Misc)
        Me.inner_Misc.Controls.Add(Me.btn_3_Misc)
        Me.inner_Misc.Controls.Add(Me.btnGo_Misc)
        Me.inner_Misc.Controls.Add(Me.btn_4_Misc)
        Me.inner_Misc.Controls.Add(Me.btn_0_Misc)
        Me.inner_Misc.Controls.Add(Me.btn_5_Misc)
        Me.inner_Misc.Controls.Add(Me.btn_9_Misc)
        Me.inner_Misc.Controls.Add(Me.btn_6_Misc)
        Me.inner_Misc.Controls.Add(Me.btn_8_Misc)
        Me.inner_Misc.Controls.Add(Me.btn_7_Misc)
        Me.inner_Misc.Location = New System.Drawing.Point(14, 0)
        Me.inner_Misc.Name = "inner_Misc"
        Me.inner_Misc.Size = New System.Drawing.Size(830, 630)
        Me.inner_Misc.TabIndex = 967
        '
        'lblStatic_Misc
        '
        Me.lblStatic_Misc.AutoSize = True
        Me.lblStatic_Misc.BackColor = System.Drawing.Color.Transparent
        Me.lblStatic_Misc.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.lblStatic_Misc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblStatic_Misc.Location = New System.Drawing.Point(232, 88)
        Me.lblStatic_Misc.Name = "lblStatic_Misc"
        Me.lblStatic_Misc.Size = New System.Drawing.Size(129, 20)
        Me.lblStatic_Misc.TabIndex = 859
        Me.lblStatic_Misc.Text = "Please enter price:"
        '
        'btn_00_Misc
        '
        Me.btn_00_Misc.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_00_Misc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_00_Misc.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_00_Misc.FlatAppearance.BorderSize = 0
        Me.btn_00_Misc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_00_Misc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_00_Misc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_00_Misc.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_00_Misc.ForeColor = System.Drawing.Color.White
        Me.btn_00_Misc.Location = New System.Drawing.Point(328, 385)
        Me.btn_00_Misc.Name = "btn_00_Misc"
        Me.btn_00_Misc.Size = New System.Drawing.Size(89, 68)
        Me.btn_00_Misc.TabIndex = 861
        Me.btn_00_Misc.Text = "00"
        Me.btn_00_Misc.UseVisualStyleBackColor = False
        '
        'btnCancel_Misc
        '
        Me.btnCancel_Misc.BackColor = System.Drawing.Color.White
        Me.btnCancel_Misc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancel_Misc.FlatAppearance.BorderSize = 0
        Me.btnCancel_Misc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel_Misc.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel_Misc.ForeColor = System.Drawing.Color.Black
        Me.btnCancel_Misc.Location = New System.Drawing.Point(700, 548)
        Me.btnCancel_Misc.Name = "btnCancel_Misc"
        Me.btnCancel_Misc.Size = New System.Drawing.Size(129, 80)
        Me.btnCancel_Misc.TabIndex = 858
        Me.btnCancel_Misc.Text = "&Cancel (Esc)"
        Me.btnCancel_Misc.UseVisualStyleBackColor = False
        '
        'lblAmount_Misc
        '
        Me.lblAmount_Misc.AutoSize = True
        Me.lblAmount_Misc.BackColor = System.Drawing.Color.Transparent
        Me.lblAmount_Misc.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmount_Misc.ForeColor = System.Drawing.Color.White
        Me.lblAmount_Misc.Location = New System.Drawing.Point(232, 113)
        Me.lblAmount_Misc.Name = "lblAmount_Misc"
        Me.lblAmount_Misc.Size = New System.Drawing.Size(83, 37)
        Me.lblAmount_Misc.TabIndex = 712
        Me.lblAmount_Misc.Text = "$0.00"
        '
        'btnClear_Misc
        '
        Me.btnClear_Misc.BackColor = System.Drawing.Color.Gray
        Me.btnClear_Misc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnClear_Misc.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnClear_Misc.FlatAppearance.BorderSize = 0
        Me.btnClear_Misc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnClear_Misc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnClear_Misc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClear_Misc.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btnClear_Misc.ForeColor = System.Drawing.Color.White
        Me.btnClear_Misc.Location = New System.Drawing.Point(423, 385)
        Me.btnClear_Misc.Name = "btnClear_Misc"
        Me.btnClear_Misc.Size = New System.Drawing.Size(89, 68)
        Me.btnClear_Misc.TabIndex = 860
        Me.btnClear_Misc.Text = "&Clear"
        Me.btnClear_Misc.UseVisualStyleBackColor = False
        '
        'btn_1_Misc
        '
        Me.btn_1_Misc.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_1_Misc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_1_Misc.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_1_Misc.FlatAppearance.BorderSize = 0
        Me.btn_1_Misc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_1_Misc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_1_Misc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_1_Misc.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_1_Misc.ForeColor = System.Drawing.Color.White
        Me.btn_1_Misc.Location = New System.Drawing.Point(233, 311)
        Me.btn_1_Misc.Name = "btn_1_Misc"
        Me.btn_1_Misc.Size = New System.Drawing.Size(89, 68)
        Me.btn_1_Misc.TabIndex = 803
        Me.btn_1_Misc.Text = "1"
        Me.btn_1_Misc.UseVisualStyleBackColor = False
        '
        'btn_2_Misc
        '
        Me.btn_2_Misc.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_2_Misc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_2_Misc.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_2_Misc.FlatAppearance.BorderSize = 0
        Me.btn_2_Misc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_2_Misc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_2_Misc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_2_Misc.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_2_Misc.ForeColor = System.Drawing.Color.White
        Me.btn_2_Misc.Location = New System.Drawing.Point(328, 311)
        Me.btn_2_Misc.Name = "btn_2_Misc"
        Me.btn_2_Misc.Size = New System.Drawing.Size(89, 68)
        Me.btn_2_Misc.TabIndex = 804
        Me.btn_2_Misc.Text = "2"
        Me.btn_2_Misc.UseVisualStyleBackColor = False
        '
        'btn_3_Misc
        '
        Me.btn_3_Misc.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_3_Misc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_3_Misc.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_3_Misc.FlatAppearance.BorderSize = 0
        Me.btn_3_Misc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_3_Misc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_3_Misc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_3_Misc.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_3_Misc.ForeColor = System.Drawing.Color.White
        Me.btn_3_Misc.Location = New System.Drawing.Point(423, 311)
        Me.btn_3_Misc.Name = "btn_3_Misc"
        Me.btn_3_Misc.Size = New System.Drawing.Size(89, 68)
        Me.btn_3_Misc.TabIndex = 805
        Me.btn_3_Misc.Text = "3"
        Me.btn_3_Misc.UseVisualStyleBackColor = False
        '
        'btnGo_Misc
        '
        Me.btnGo_Misc.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnGo_Misc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnGo_Misc.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnGo_Misc.FlatAppearance.BorderSize = 2
        Me.btnGo_Misc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnGo_Misc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnGo_Misc.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnGo_Misc.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGo_Misc.ForeColor = System.Drawing.Color.Transparent
        Me.btnGo_Misc.Location = New System.Drawing.Point(518, 162)
        Me.btnGo_Misc.Name = "btnGo_Misc"
        Me.btnGo_Misc.Size = New System.Drawing.Size(142, 291)
        Me.btnGo_Misc.TabIndex = 814
        Me.btnGo_Misc.Text = "&Go"
        Me.btnGo_Misc.UseVisualStyleBackColor = False
        '
        'btn_4_Misc
        '
        Me.btn_4_Misc.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_4_Misc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_4_Misc.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_4_Misc.FlatAppearance.BorderSize = 0
        Me.btn_4_Misc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_4_Misc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_4_Misc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_4_Misc.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_4_Misc.ForeColor = System.Drawing.Color.White
        Me.btn_4_Misc.Location = New System.Drawing.Point(233, 237)
        Me.btn_4_Misc.Name = "btn_4_Misc"
        Me.btn_4_Misc.Size = New System.Drawing.Size(89, 68)
        Me.btn_4_Misc.TabIndex = 806
        Me.btn_4_Misc.Text = "4"
        Me.btn_4_Misc.UseVisualStyleBackColor = False
        '
        'btn_0_Misc
        '
        Me.btn_0_Misc.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_0_Misc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_0_Misc.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_0_Misc.FlatAppearance.BorderSize = 0
        Me.btn_0_Misc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_0_Misc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_0_Misc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_0_Misc.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_0_Misc.ForeColor = System.Drawing.Color.White
        Me.btn_0_Misc.Location = New System.Drawing.Point(233, 385)
        Me.btn_0_Misc.Name = "btn_0_Misc"
        Me.btn_0_Misc.Size = New System.Drawing.Size(89, 68)
        Me.btn_0_Misc.TabIndex = 812
        Me.btn_0_Misc.Text = "0"
        Me.btn_0_Misc.UseVisualStyleBackColor = False
        '
        'btn_5_Misc
        '
        Me.btn_5_Misc.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_5_Misc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_5_Misc.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_5_Misc.FlatAppearance.BorderSize = 0
        Me.btn_5_Misc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_5_Misc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_5_Misc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_5_Misc.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.btn_5_Misc.ForeColor = System.Drawing.Color.White
    End Sub

End Class
