Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.customize_Button34.FlatAppearance.BorderSize = 0
        Me.customize_Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button34.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button34.ForeColor = System.Drawing.Color.Black
        Me.customize_Button34.Location = New System.Drawing.Point(415, 337)
        Me.customize_Button34.Name = "customize_Button34"
        Me.customize_Button34.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button34.TabIndex = 939
        Me.customize_Button34.Text = "6"
        Me.customize_Button34.UseVisualStyleBackColor = False
        '
        'btn_P5
        '
        Me.btn_P5.BackColor = System.Drawing.Color.White
        Me.btn_P5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_P5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_P5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P5.ForeColor = System.Drawing.Color.Black
        Me.btn_P5.Location = New System.Drawing.Point(3, 37)
        Me.btn_P5.Name = "btn_P5"
        Me.btn_P5.Size = New System.Drawing.Size(65, 35)
        Me.btn_P5.TabIndex = 792
        Me.btn_P5.Text = "P5"
        Me.btn_P5.UseVisualStyleBackColor = False
        Me.btn_P5.Visible = False
        '
        'customize_Button35
        '
        Me.customize_Button35.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button35.FlatAppearance.BorderSize = 0
        Me.customize_Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button35.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button35.ForeColor = System.Drawing.Color.Black
        Me.customize_Button35.Location = New System.Drawing.Point(334, 337)
        Me.customize_Button35.Name = "customize_Button35"
        Me.customize_Button35.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button35.TabIndex = 938
        Me.customize_Button35.Text = "5"
        Me.customize_Button35.UseVisualStyleBackColor = False
        '
        'btn_P6
        '
        Me.btn_P6.BackColor = System.Drawing.Color.White
        Me.btn_P6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_P6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_P6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P6.ForeColor = System.Drawing.Color.Black
        Me.btn_P6.Location = New System.Drawing.Point(67, 37)
        Me.btn_P6.Name = "btn_P6"
        Me.btn_P6.Size = New System.Drawing.Size(65, 35)
        Me.btn_P6.TabIndex = 793
        Me.btn_P6.Text = "P6"
        Me.btn_P6.UseVisualStyleBackColor = False
        Me.btn_P6.Visible = False
        '
        'customize_Button36
        '
        Me.customize_Button36.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button36.FlatAppearance.BorderSize = 0
        Me.customize_Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button36.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button36.ForeColor = System.Drawing.Color.Black
        Me.customize_Button36.Location = New System.Drawing.Point(253, 337)
        Me.customize_Button36.Name = "customize_Button36"
        Me.customize_Button36.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button36.TabIndex = 937
        Me.customize_Button36.Text = "4"
        Me.customize_Button36.UseVisualStyleBackColor = False
        '
        'btn_P7
        '
        Me.btn_P7.BackColor = System.Drawing.Color.White
        Me.btn_P7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_P7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_P7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P7.ForeColor = System.Drawing.Color.Black
        Me.btn_P7.Location = New System.Drawing.Point(131, 37)
        Me.btn_P7.Name = "btn_P7"
        Me.btn_P7.Size = New System.Drawing.Size(65, 35)
        Me.btn_P7.TabIndex = 794
        Me.btn_P7.Text = "P7"
        Me.btn_P7.UseVisualStyleBackColor = False
        Me.btn_P7.Visible = False
        '
        'customize_Button37
        '
        Me.customize_Button37.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button37.FlatAppearance.BorderSize = 0
        Me.customize_Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button37.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button37.ForeColor = System.Drawing.Color.Black
        Me.customize_Button37.Location = New System.Drawing.Point(172, 337)
        Me.customize_Button37.Name = "customize_Button37"
        Me.customize_Button37.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button37.TabIndex = 936
        Me.customize_Button37.Text = "3"
        Me.customize_Button37.UseVisualStyleBackColor = False
        '
        'btn_P8
        '
        Me.btn_P8.BackColor = System.Drawing.Color.White
        Me.btn_P8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_P8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_P8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P8.ForeColor = System.Drawing.Color.Black
        Me.btn_P8.Location = New System.Drawing.Point(195, 37)
        Me.btn_P8.Name = "btn_P8"
        Me.btn_P8.Size = New System.Drawing.Size(65, 35)
        Me.btn_P8.TabIndex = 795
        Me.btn_P8.Text = "P8"
        Me.btn_P8.UseVisualStyleBackColor = False
        Me.btn_P8.Visible = False
        '
        'customize_Button38
        '
        Me.customize_Button38.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button38.FlatAppearance.BorderSize = 0
        Me.customize_Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button38.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button38.ForeColor = System.Drawing.Color.Black
        Me.customize_Button38.Location = New System.Drawing.Point(91, 337)
        Me.customize_Button38.Name = "customize_Button38"
        Me.customize_Button38.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button38.TabIndex = 935
        Me.customize_Button38.Text = "2"
        Me.customize_Button38.UseVisualStyleBackColor = False
        '
        'btn_P9
        '
        Me.btn_P9.BackColor = System.Drawing.Color.White
        Me.btn_P9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_P9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_P9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P9.ForeColor = System.Drawing.Color.Black
        Me.btn_P9.Location = New System.Drawing.Point(3, 71)
        Me.btn_P9.Name = "btn_P9"
        Me.btn_P9.Size = New System.Drawing.Size(65, 35)
        Me.btn_P9.TabIndex = 796
        Me.btn_P9.Text = "P9"
        Me.btn_P9.UseVisualStyleBackColor = False
        Me.btn_P9.Visible = False
        '
        'customize_Button39
        '
        Me.customize_Button39.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button39.FlatAppearance.BorderSize = 0
        Me.customize_Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button39.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button39.ForeColor = System.Drawing.Color.Black
        Me.customize_Button39.Location = New System.Drawing.Point(10, 337)
        Me.customize_Button39.Name = "customize_Button39"
        Me.customize_Button39.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button39.TabIndex = 934
        Me.customize_Button39.Text = "1"
        Me.customize_Button39.UseVisualStyleBackColor = False
        '
        'btn_P10
        '
        Me.btn_P10.BackColor = System.Drawing.Color.White
        Me.btn_P10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_P10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_P10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P10.ForeColor = System.Drawing.Color.Black
        Me.btn_P10.Location = New System.Drawing.Point(67, 71)
        Me.btn_P10.Name = "btn_P10"
        Me.btn_P10.Size = New System.Drawing.Size(65, 35)
        Me.btn_P10.TabIndex = 797
        Me.btn_P10.Text = "P10"
        Me.btn_P10.UseVisualStyleBackColor = False
        Me.btn_P10.Visible = False
        '
        'customize_Button28
        '
        Me.customize_Button28.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button28.FlatAppearance.BorderSize = 0
        Me.customize_Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button28.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button28.ForeColor = System.Drawing.Color.Black
        Me.customize_Button28.Location = New System.Drawing.Point(68, 561)
        Me.customize_Button28.Name = "customize_Button28"
        Me.customize_Button28.Size = New System.Drawing.Size(142, 55)
        Me.customize_Button28.TabIndex = 932
        Me.customize_Button28.Text = "&Backspace"
        Me.customize_Button28.UseVisualStyleBackColor = False
        '
        'btn_P11
        '
        Me.btn_P11.BackColor = System.Drawing.Color.White
        Me.btn_P11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_P11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_P11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P11.ForeColor = System.Drawing.Color.Black
        Me.btn_P11.Location = New System.Drawing.Point(131, 71)
        Me.btn_P11.Name = "btn_P11"
        Me.btn_P11.Size = New System.Drawing.Size(65, 35)
        Me.btn_P11.TabIndex = 798
        Me.btn_P11.Text = "P11"
        Me.btn_P11.UseVisualStyleBackColor = False
        Me.btn_P11.Visible = False
        '
        'customize_Button27
        '
        Me.customize_Button27.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button27.FlatAppearance.BorderSize = 0
        Me.customize_Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button27.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button27.ForeColor = System.Drawing.Color.Black
        Me.customize_Button27.Location = New System.Drawing.Point(211, 561)
        Me.customize_Button27.Name = "customize_Button27"
        Me.customize_Button27.Size = New System.Drawing.Size(261, 55)
        Me.customize_Button27.TabIndex = 931
        Me.customize_Button27.Text = "SPACE"
        Me.customize_Button27.UseVisualStyleBackColor = False
        '
        'btn_P12
        '
        Me.btn_P12.BackColor = System.Drawing.Color.White
        Me.btn_P12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_P12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_P12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_P12.ForeColor = System.Drawing.Color.Black
        Me.btn_P12.Location = New System.Drawing.Point(195, 71)
        Me.btn_P12.Name = "btn_P12"
        Me.btn_P12.Size = New System.Drawing.Size(65, 35)
        Me.btn_P12.TabIndex = 799
        Me.btn_P12.Text = "P12"
        Me.btn_P12.UseVisualStyleBackColor = False
        Me.btn_P12.Visible = False
        '
        'customize_Button25
        '
        Me.customize_Button25.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button25.FlatAppearance.BorderSize = 0
        Me.customize_Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button25.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button25.ForeColor = System.Drawing.Color.Black
        Me.customize_Button25.Location = New System.Drawing.Point(10, 393)
        Me.customize_Button25.Name = "customize_Button25"
        Me.customize_Button25.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button25.TabIndex = 921
        Me.customize_Button25.Text = "Q"
        Me.customize_Button25.UseVisualStyleBackColor = False
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Silver
        Me.Label66.Location = New System.Drawing.Point(157, 175)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(102, 13)
        Me.Label66.TabIndex = 800
        Me.Label66.Text = "(position on table)"
        '
        'customize_Button13
        '
        Me.customize_Button13.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button13.FlatAppearance.BorderSize = 0
        Me.customize_Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button13.ForeColor = System.Drawing.Color.Black
        Me.customize_Button13.Location = New System.Drawing.Point(311, 505)
        Me.customize_Button13.Name = "customize_Button13"
        Me.customize_Button13.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button13.TabIndex = 917
        Me.customize_Button13.Text = "V"
        Me.customize_Button13.UseVisualStyleBackColor = False
        '
        'customize_btnFree
        '
        Me.customize_btnFree.BackColor = System.Drawing.SystemColors.Control
        Me.customize_btnFree.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.customize_btnFree.FlatAppearance.BorderSize = 0
        Me.customize_btnFree.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.customize_btnFree.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.customize_btnFree.ForeColor = System.Drawing.Color.Transparent
        Me.customize_btnFree.Location = New System.Drawing.Point(744, 187)
        Me.customize_btnFree.Name = "customize_btnFree"
        Me.customize_btnFree.Size = New System.Drawing.Size(80, 32)
        Me.customize_btnFree.TabIndex = 801
        Me.customize_btnFree.Text = "MARK AS FREE"
        Me.customize_btnFree.UseVisualStyleBackColor = False
        '
        'customize_Button26
        '
        Me.customize_Button26.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button26.FlatAppearance.BorderSize = 0
        Me.customize_Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button26.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button26.ForeColor = System.Drawing.Color.Black
        Me.customize_Button26.Location = New System.Drawing.Point(739, 393)
        Me.customize_Button26.Name = "customize_Button26"
        Me.customize_Button26.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button26.TabIndex = 930
        Me.customize_Button26.Text = "P"
        Me.customize_Button26.UseVisualStyleBackColor = False
        '
        'customize_lnkLong
        '
        Me.customize_lnkLong.AutoSize = True
        Me.customize_lnkLong.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_lnkLong.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.customize_lnkLong.LinkColor = System.Drawing.Color.Gray
        Me.customize_lnkLong.Location = New System.Drawing.Point(157, 217)
        Me.customize_lnkLong.Name = "customize_lnkLong"
        Me.customize_lnkLong.Size = New System.Drawing.Size(107, 17)
        Me.customize_lnkLong.TabIndex = 802
        Me.customize_lnkLong.TabStop = True
        Me.customize_lnkLong.Text = "Long Description"
        '
        'customize_Button12
        '
        Me.customize_Button12.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button12.FlatAppearance.BorderSize = 0
        Me.customize_Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button12.ForeColor = System.Drawing.Color.Black
        Me.customize_Button12.Location = New System.Drawing.Point(392, 505)
        Me.customize_Button12.Name = "customize_Button12"
        Me.customize_Button12.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button12.TabIndex = 918
        Me.customize_Button12.Text = "B"
        Me.customize_Button12.UseVisualStyleBackColor = False
        '
        'customize_Button41
        '
        Me.customize_Button41.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button41.FlatAppearance.BorderSize = 0
        Me.customize_Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button41.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button41.ForeColor = System.Drawing.Color.Black
        Me.customize_Button41.Location = New System.Drawing.Point(253, 393)
        Me.customize_Button41.Name = "customize_Button41"
        Me.customize_Button41.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button41.TabIndex = 924
        Me.customize_Button41.Text = "R"
        Me.customize_Button41.UseVisualStyleBackColor = False
        '
        'customize_Button3
        '
        Me.customize_Button3.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button3.FlatAppearance.BorderSize = 0
        Me.customize_Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button3.ForeColor = System.Drawing.Color.Black
        Me.customize_Button3.Location = New System.Drawing.Point(29, 449)
        Me.customize_Button3.Name = "customize_Button3"
        Me.customize_Button3.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button3.TabIndex = 905
        Me.customize_Button3.Text = "A"
        Me.customize_Button3.UseVisualStyleBackColor = False
        '
        'customize_Button40
        '
        Me.customize_Button40.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button40.FlatAppearance.BorderSize = 0
        Me.customize_Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button40.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button40.ForeColor = System.Drawing.Color.Black
        Me.customize_Button40.Location = New System.Drawing.Point(434, 449)
        Me.customize_Button40.Name = "customize_Button40"
        Me.customize_Button40.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button40.TabIndex = 910
        Me.customize_Button40.Text = "H"
        Me.customize_Button40.UseVisualStyleBackColor = False
        '
        'customize_Button14
        '
        Me.customize_Button14.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button14.FlatAppearance.BorderSize = 0
        Me.customize_Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button14.ForeColor = System.Drawing.Color.Black
        Me.customize_Button14.Location = New System.Drawing.Point(230, 505)
        Me.customize_Button14.Name = "customize_Button14"
        Me.customize_Button14.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button14.TabIndex = 916
        Me.customize_Button14.Text = "C"
        Me.customize_Button14.UseVisualStyleBackColor = False
        '
        'customize_Button22
        '
        Me.customize_Button22.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button22.FlatAppearance.BorderSize = 0
        Me.customize_Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button22.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button22.ForeColor = System.Drawing.Color.Black
        Me.customize_Button22.Location = New System.Drawing.Point(515, 449)
        Me.customize_Button22.Name = "customize_Button22"
        Me.customize_Button22.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button22.TabIndex = 911
        Me.customize_Button22.Text = "J"
        Me.customize_Button22.UseVisualStyleBackColor = False
        '
        'customize_Button17
        '
        Me.customize_Button17.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button17.FlatAppearance.BorderSize = 0
        Me.customize_Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button17.ForeColor = System.Drawing.Color.Black
        Me.customize_Button17.Location = New System.Drawing.Point(658, 393)
        Me.customize_Button17.Name = "customize_Button17"
        Me.customize_Button17.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button17.TabIndex = 929
        Me.customize_Button17.Text = "O"
        Me.customize_Button17.UseVisualStyleBackColor = False
        '
        'customize_Button21
        '
        Me.customize_Button21.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button21.FlatAppearance.BorderSize = 0
        Me.customize_Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button21.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button21.ForeColor = System.Drawing.Color.Black
        Me.customize_Button21.Location = New System.Drawing.Point(334, 393)
        Me.customize_Button21.Name = "customize_Button21"
        Me.customize_Button21.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button21.TabIndex = 925
        Me.customize_Button21.Text = "T"
        Me.customize_Button21.UseVisualStyleBackColor = False
        '
        'customize_Button11
        '
        Me.customize_Button11.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button11.FlatAppearance.BorderSize = 0
        Me.customize_Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button11.ForeColor = System.Drawing.Color.Black
        Me.customize_Button11.Location = New System.Drawing.Point(473, 505)
        Me.customize_Button11.Name = "customize_Button11"
        Me.customize_Button11.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button11.TabIndex = 919
        Me.customize_Button11.Text = "N"
        Me.customize_Button11.UseVisualStyleBackColor = False
        '
        'customize_Button23
        '
        Me.customize_Button23.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button23.FlatAppearance.BorderSize = 0
        Me.customize_Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button23.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button23.ForeColor = System.Drawing.Color.Black
        Me.customize_Button23.Location = New System.Drawing.Point(172, 393)
        Me.customize_Button23.Name = "customize_Button23"
        Me.customize_Button23.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button23.TabIndex = 923
        Me.customize_Button23.Text = "E"
        Me.customize_Button23.UseVisualStyleBackColor = False
        '
        'customize_Button4
        '
        Me.customize_Button4.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button4.FlatAppearance.BorderSize = 0
        Me.customize_Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button4.ForeColor = System.Drawing.Color.Black
        Me.customize_Button4.Location = New System.Drawing.Point(110, 449)
        Me.customize_Button4.Name = "customize_Button4"
        Me.customize_Button4.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button4.TabIndex = 906
        Me.customize_Button4.Text = "S"
        Me.customize_Button4.UseVisualStyleBackColor = False
        '
        'customize_Button7
        '
        Me.customize_Button7.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button7.FlatAppearance.BorderSize = 0
        Me.customize_Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button7.ForeColor = System.Drawing.Color.Black
        Me.customize_Button7.Location = New System.Drawing.Point(353, 449)
        Me.customize_Button7.Name = "customize_Button7"
        Me.customize_Button7.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button7.TabIndex = 909
        Me.customize_Button7.Text = "G"
        Me.customize_Button7.UseVisualStyleBackColor = False
        '
        'customize_Button15
        '
        Me.customize_Button15.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button15.FlatAppearance.BorderSize = 0
        Me.customize_Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button15.ForeColor = System.Drawing.Color.Black
        Me.customize_Button15.Location = New System.Drawing.Point(149, 505)
        Me.customize_Button15.Name = "customize_Button15"
        Me.customize_Button15.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button15.TabIndex = 915
        Me.customize_Button15.Text = "X"
        Me.customize_Button15.UseVisualStyleBackColor = False
        '
        'customize_Button8
        '
        Me.customize_Button8.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button8.FlatAppearance.BorderSize = 0
        Me.customize_Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button8.ForeColor = System.Drawing.Color.Black
        Me.customize_Button8.Location = New System.Drawing.Point(596, 449)
        Me.customize_Button8.Name = "customize_Button8"
        Me.customize_Button8.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button8.TabIndex = 912
        Me.customize_Button8.Text = "K"
        Me.customize_Button8.UseVisualStyleBackColor = False
        '
        'customize_Button18
        '
        Me.customize_Button18.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button18.FlatAppearance.BorderSize = 0
        Me.customize_Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button18.ForeColor = System.Drawing.Color.Black
        Me.customize_Button18.Location = New System.Drawing.Point(577, 393)
        Me.customize_Button18.Name = "customize_Button18"
        Me.customize_Button18.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button18.TabIndex = 928
        Me.customize_Button18.Text = "I"
        Me.customize_Button18.UseVisualStyleBackColor = False
        '
        'customize_Button20
        '
        Me.customize_Button20.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button20.FlatAppearance.BorderSize = 0
        Me.customize_Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button20.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button20.ForeColor = System.Drawing.Color.Black
        Me.customize_Button20.Location = New System.Drawing.Point(415, 393)
        Me.customize_Button20.Name = "customize_Button20"
        Me.customize_Button20.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button20.TabIndex = 926
        Me.customize_Button20.Text = "Y"
        Me.customize_Button20.UseVisualStyleBackColor = False
        '
        'customize_Button10
        '
        Me.customize_Button10.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button10.FlatAppearance.BorderSize = 0
        Me.customize_Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button10.ForeColor = System.Drawing.Color.Black
        Me.customize_Button10.Location = New System.Drawing.Point(554, 505)
        Me.customize_Button10.Name = "customize_Button10"
        Me.customize_Button10.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button10.TabIndex = 920
        Me.customize_Button10.Text = "M"
        Me.customize_Button10.UseVisualStyleBackColor = False
        '
        'customize_Button24
        '
        Me.customize_Button24.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button24.FlatAppearance.BorderSize = 0
        Me.customize_Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button24.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button24.ForeColor = System.Drawing.Color.Black
        Me.customize_Button24.Location = New System.Drawing.Point(91, 393)
        Me.customize_Button24.Name = "customize_Button24"
        Me.customize_Button24.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button24.TabIndex = 922
        Me.customize_Button24.Text = "W"
        Me.customize_Button24.UseVisualStyleBackColor = False
        '
        'customize_Button5
        '
        Me.customize_Button5.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button5.FlatAppearance.BorderSize = 0
        Me.customize_Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button5.ForeColor = System.Drawing.Color.Black
        Me.customize_Button5.Location = New System.Drawing.Point(191, 449)
        Me.customize_Button5.Name = "customize_Button5"
        Me.customize_Button5.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button5.TabIndex = 907
        Me.customize_Button5.Text = "D"
        Me.customize_Button5.UseVisualStyleBackColor = False
        '
        'customize_Button6
        '
        Me.customize_Button6.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button6.FlatAppearance.BorderSize = 0
        Me.customize_Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button6.ForeColor = System.Drawing.Color.Black
        Me.customize_Button6.Location = New System.Drawing.Point(272, 449)
        Me.customize_Button6.Name = "customize_Button6"
        Me.customize_Button6.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button6.TabIndex = 908
        Me.customize_Button6.Text = "F"
        Me.customize_Button6.UseVisualStyleBackColor = False
        '
        'customize_Button16
        '
        Me.customize_Button16.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button16.FlatAppearance.BorderSize = 0
        Me.customize_Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button16.ForeColor = System.Drawing.Color.Black
        Me.customize_Button16.Location = New System.Drawing.Point(68, 505)
        Me.customize_Button16.Name = "customize_Button16"
        Me.customize_Button16.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button16.TabIndex = 914
        Me.customize_Button16.Text = "Z"
        Me.customize_Button16.UseVisualStyleBackColor = False
        '
        'customize_Button9
        '
        Me.customize_Button9.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button9.FlatAppearance.BorderSize = 0
        Me.customize_Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button9.ForeColor = System.Drawing.Color.Black
        Me.customize_Button9.Location = New System.Drawing.Point(677, 449)
        Me.customize_Button9.Name = "customize_Button9"
        Me.customize_Button9.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button9.TabIndex = 913
        Me.customize_Button9.Text = "L"
        Me.customize_Button9.UseVisualStyleBackColor = False
        '
        'customize_Button19
        '
        Me.customize_Button19.BackColor = System.Drawing.SystemColors.Control
        Me.customize_Button19.FlatAppearance.BorderSize = 0
        Me.customize_Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customize_Button19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customize_Button19.ForeColor = System.Drawing.Color.Black
        Me.customize_Button19.Location = New System.Drawing.Point(496, 393)
        Me.customize_Button19.Name = "customize_Button19"
        Me.customize_Button19.Size = New System.Drawing.Size(80, 55)
        Me.customize_Button19.TabIndex = 927
        Me.customize_Button19.Text = "U"
        Me.customize_Button19.UseVisualStyleBackColor = False
        '
        't_old_description
        '
        Me.t_old_description.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.t_old_description.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.t_old_description.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_old_description.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.t_old_description.Location = New System.Drawing.Point(3000, 22)
        Me.t_old_description.Multiline = True
        Me.t_old_description.Name = "t_old_description"
        Me.t_old_description.ReadOnly = True
        Me.t_old_description.Size = New System.Drawing.Size(348, 152)
        Me.t_old_description.TabIndex = 958
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'xPanel_Delivery
        '
        Me.xPanel_Delivery.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_Delivery.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_Delivery.Controls.Add(Me.inner_Delivery)
        Me.xPanel_Delivery.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_Delivery.Name = "xPanel_Delivery"
        Me.xPanel_Delivery.Size = New System.Drawing.Size(858, 630)
        Me.xPanel_Delivery.TabIndex = 889
        '
        'inner_Delivery
        '
        Me.inner_Delivery.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_Delivery.Controls.Add(Me.delivery_Button43)
        Me.inner_Delivery.Controls.Add(Me.Label191)
        Me.inner_Delivery.Controls.Add(Me.Label190)
        Me.inner_Delivery.Controls.Add(Me.Label189)
        Me.inner_Delivery.Controls.Add(Me.lblDriver_delivery)
        Me.inner_Delivery.Controls.Add(Me.rd4_delivery)
        Me.inner_Delivery.Controls.Add(Me.Button105)
        Me.inner_Delivery.Controls.Add(Me.t_address4_delivery)
        Me.inner_Delivery.Controls.Add(Me.Button104)
        Me.inner_Delivery.Controls.Add(Me.Label1_delivery)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button41)
        Me.inner_Delivery.Controls.Add(Me.cboStaff_delivery)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button40)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button22)
        Me.inner_Delivery.Controls.Add(Me.Label3_delivery)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button21)
        Me.inner_Delivery.Controls.Add(Me.Label2_delivery)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button23)
        Me.inner_Delivery.Controls.Add(Me.rd3_delivery)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button7)
        Me.inner_Delivery.Controls.Add(Me.rd2_delivery)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button8)
        Me.inner_Delivery.Controls.Add(Me.rd1_delivery)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button20)
        Me.inner_Delivery.Controls.Add(Me.t_address3_delivery)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button24)
        Me.inner_Delivery.Controls.Add(Me.t_address2_delivery)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button6)
        Me.inner_Delivery.Controls.Add(Me.t_address1_delivery)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button9)
        Me.inner_Delivery.Controls.Add(Me.lbl1_delivery)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button19)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button1)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button16)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button31)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button5)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button32)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button10)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button33)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button18)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button34)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button15)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button35)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button4)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button36)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button11)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button37)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button17)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button38)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button14)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button39)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button3)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button28)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button12)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button27)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button26)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button25)
        Me.inner_Delivery.Controls.Add(Me.delivery_Button13)
        Me.inner_Delivery.Location = New System.Drawing.Point(14, 0)
        Me.inner_Delivery.Name = "inner_Delivery"
        Me.inner_Delivery.Size = New System.Drawing.Size(830, 630)
        Me.inner_Delivery.TabIndex = 1033
        '
        'delivery_Button43
        '
        Me.delivery_Button43.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button43.FlatAppearance.BorderSize = 0
        Me.delivery_Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button43.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button43.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button43.Location = New System.Drawing.Point(68, 564)
        Me.delivery_Button43.Name = "delivery_Button43"
        Me.delivery_Button43.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button43.TabIndex = 1036
        Me.delivery_Button43.Text = "-"
        Me.delivery_Button43.UseVisualStyleBackColor = False
        Me.delivery_Button43.Visible = False
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.BackColor = System.Drawing.Color.Transparent
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.White
        Me.Label191.Location = New System.Drawing.Point(621, 76)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(11, 16)
        Me.Label191.TabIndex = 1035
        Me.Label191.Text = "|"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.BackColor = System.Drawing.Color.Transparent
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.White
        Me.Label190.Location = New System.Drawing.Point(468, 76)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(11, 16)
        Me.Label190.TabIndex = 1034
        Me.Label190.Text = "|"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.BackColor = System.Drawing.Color.Transparent
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.White
        Me.Label189.Location = New System.Drawing.Point(297, 76)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(11, 16)
        Me.Label189.TabIndex = 1033
        Me.Label189.Text = "|"
        '
        'lblDriver_delivery
        '
        Me.lblDriver_delivery.AutoSize = True
        Me.lblDriver_delivery.BackColor = System.Drawing.Color.Transparent
        Me.lblDriver_delivery.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDriver_delivery.ForeColor = System.Drawing.Color.White
        Me.lblDriver_delivery.Location = New System.Drawing.Point(7, 107)
        Me.lblDriver_delivery.Name = "lblDriver_delivery"
        Me.lblDriver_delivery.Size = New System.Drawing.Size(88, 16)
        Me.lblDriver_delivery.TabIndex = 1029
        Me.lblDriver_delivery.Text = "Select Driver:"
        Me.lblDriver_delivery.Visible = False
        '
        'rd4_delivery
        '
        Me.rd4_delivery.AutoSize = True
        Me.rd4_delivery.Font = New System.Drawing.Font("Segoe UI", 15.25!)
        Me.rd4_delivery.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rd4_delivery.Location = New System.Drawing.Point(330, 66)
        Me.rd4_delivery.Name = "rd4_delivery"
        Me.rd4_delivery.Size = New System.Drawing.Size(121, 34)
        Me.rd4_delivery.TabIndex = 1032
        Me.rd4_delivery.Text = "Takeaway"
        Me.rd4_delivery.UseVisualStyleBackColor = True
        '
        'Button105
        '
        Me.Button105.BackColor = System.Drawing.SystemColors.Control
        Me.Button105.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button105.FlatAppearance.BorderSize = 0
        Me.Button105.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button105.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Button105.ForeColor = System.Drawing.Color.Black
        Me.Button105.Location = New System.Drawing.Point(640, 513)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(179, 106)
        Me.Button105.TabIndex = 773
        Me.Button105.Text = "Save >>"
        Me.Button105.UseVisualStyleBackColor = False
        '
        't_address4_delivery
        '
        Me.t_address4_delivery.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_address4_delivery.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_address4_delivery.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_address4_delivery.ForeColor = System.Drawing.Color.White
        Me.t_address4_delivery.Location = New System.Drawing.Point(353, 129)
        Me.t_address4_delivery.Name = "t_address4_delivery"
        Me.t_address4_delivery.Size = New System.Drawing.Size(182, 29)
        Me.t_address4_delivery.TabIndex = 1019
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.Color.White
        Me.Button104.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button104.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Button104.FlatAppearance.BorderSize = 0
        Me.Button104.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Button104.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Button104.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button104.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button104.ForeColor = System.Drawing.Color.Black
        Me.Button104.Location = New System.Drawing.Point(640, 0)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(189, 46)
        Me.Button104.TabIndex = 774
        Me.Button104.Text = "Cancel"
        Me.Button104.UseVisualStyleBackColor = False
        '
        'Label1_delivery
        '
        Me.Label1_delivery.AutoSize = True
        Me.Label1_delivery.BackColor = System.Drawing.Color.Transparent
        Me.Label1_delivery.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_delivery.ForeColor = System.Drawing.Color.White
        Me.Label1_delivery.Location = New System.Drawing.Point(297, 139)
        Me.Label1_delivery.Name = "Label1_delivery"
        Me.Label1_delivery.Size = New System.Drawing.Size(50, 16)
        Me.Label1_delivery.TabIndex = 1031
        Me.Label1_delivery.Text = "Phone:"
        '
        'delivery_Button41
        '
        Me.delivery_Button41.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button41.FlatAppearance.BorderSize = 0
        Me.delivery_Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button41.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button41.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button41.Location = New System.Drawing.Point(253, 396)
        Me.delivery_Button41.Name = "delivery_Button41"
        Me.delivery_Button41.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button41.TabIndex = 1000
        Me.delivery_Button41.Text = "R"
        Me.delivery_Button41.UseVisualStyleBackColor = False
        Me.delivery_Button41.Visible = False
        '
        'cboStaff_delivery
        '
        Me.cboStaff_delivery.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStaff_delivery.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.cboStaff_delivery.FormattingEnabled = True
        Me.cboStaff_delivery.Location = New System.Drawing.Point(10, 128)
        Me.cboStaff_delivery.Name = "cboStaff_delivery"
        Me.cboStaff_delivery.Size = New System.Drawing.Size(173, 29)
        Me.cboStaff_delivery.TabIndex = 1030
        Me.cboStaff_delivery.Visible = False
        '
        'delivery_Button40
        '
        Me.delivery_Button40.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button40.FlatAppearance.BorderSize = 0
        Me.delivery_Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button40.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button40.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button40.Location = New System.Drawing.Point(434, 452)
        Me.delivery_Button40.Name = "delivery_Button40"
        Me.delivery_Button40.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button40.TabIndex = 986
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
        Me.delivery_Button22.Location = New System.Drawing.Point(515, 452)
        Me.delivery_Button22.Name = "delivery_Button22"
        Me.delivery_Button22.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button22.TabIndex = 987
        Me.delivery_Button22.Text = "J"
        Me.delivery_Button22.UseVisualStyleBackColor = False
        Me.delivery_Button22.Visible = False
        '
        'Label3_delivery
        '
        Me.Label3_delivery.AutoSize = True
        Me.Label3_delivery.BackColor = System.Drawing.Color.Transparent
        Me.Label3_delivery.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_delivery.ForeColor = System.Drawing.Color.White
        Me.Label3_delivery.Location = New System.Drawing.Point(275, 229)
        Me.Label3_delivery.Name = "Label3_delivery"
        Me.Label3_delivery.Size = New System.Drawing.Size(72, 16)
        Me.Label3_delivery.TabIndex = 1028
        Me.Label3_delivery.Text = "Address 2:"
        '
        'delivery_Button21
        '
        Me.delivery_Button21.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button21.FlatAppearance.BorderSize = 0
        Me.delivery_Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button21.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button21.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button21.Location = New System.Drawing.Point(334, 396)
        Me.delivery_Button21.Name = "delivery_Button21"
        Me.delivery_Button21.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button21.TabIndex = 1001
        Me.delivery_Button21.Text = "T"
        Me.delivery_Button21.UseVisualStyleBackColor = False
        Me.delivery_Button21.Visible = False
        '
    End Sub
End Class
