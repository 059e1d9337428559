Partial Class floorPlanTables
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(floorPlanTables))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pnlTab = New System.Windows.Forms.Panel()
        Me.Tabtbl101 = New System.Windows.Forms.Button()
        Me.Tabtbl130 = New System.Windows.Forms.Button()
        Me.Tabtbl129 = New System.Windows.Forms.Button()
        Me.Tabtbl128 = New System.Windows.Forms.Button()
        Me.Tabtbl114 = New System.Windows.Forms.Button()
        Me.Tabtbl102 = New System.Windows.Forms.Button()
        Me.Tabtbl140 = New System.Windows.Forms.Button()
        Me.Tabtbl127 = New System.Windows.Forms.Button()
        Me.Tabtbl139 = New System.Windows.Forms.Button()
        Me.Tabtbl103 = New System.Windows.Forms.Button()
        Me.Tabtbl113 = New System.Windows.Forms.Button()
        Me.Tabtbl126 = New System.Windows.Forms.Button()
        Me.Tabtbl115 = New System.Windows.Forms.Button()
        Me.Tabtbl150 = New System.Windows.Forms.Button()
        Me.Tabtbl141 = New System.Windows.Forms.Button()
        Me.Tabtbl125 = New System.Windows.Forms.Button()
        Me.Tabtbl138 = New System.Windows.Forms.Button()
        Me.Tabtbl104 = New System.Windows.Forms.Button()
        Me.Tabtbl112 = New System.Windows.Forms.Button()
        Me.Tabtbl124 = New System.Windows.Forms.Button()
        Me.Tabtbl116 = New System.Windows.Forms.Button()
        Me.Tabtbl149 = New System.Windows.Forms.Button()
        Me.Tabtbl142 = New System.Windows.Forms.Button()
        Me.Tabtbl123 = New System.Windows.Forms.Button()
        Me.Tabtbl137 = New System.Windows.Forms.Button()
        Me.Tabtbl105 = New System.Windows.Forms.Button()
        Me.Tabtbl111 = New System.Windows.Forms.Button()
        Me.Tabtbl131 = New System.Windows.Forms.Button()
        Me.Tabtbl117 = New System.Windows.Forms.Button()
        Me.Tabtbl148 = New System.Windows.Forms.Button()
        Me.Tabtbl143 = New System.Windows.Forms.Button()
        Me.Tabtbl122 = New System.Windows.Forms.Button()
        Me.Tabtbl136 = New System.Windows.Forms.Button()
        Me.Tabtbl106 = New System.Windows.Forms.Button()
        Me.Tabtbl110 = New System.Windows.Forms.Button()
        Me.Tabtbl132 = New System.Windows.Forms.Button()
        Me.Tabtbl118 = New System.Windows.Forms.Button()
        Me.Tabtbl147 = New System.Windows.Forms.Button()
        Me.Tabtbl144 = New System.Windows.Forms.Button()
        Me.Tabtbl121 = New System.Windows.Forms.Button()
        Me.Tabtbl135 = New System.Windows.Forms.Button()
        Me.Tabtbl107 = New System.Windows.Forms.Button()
        Me.Tabtbl109 = New System.Windows.Forms.Button()
        Me.Tabtbl133 = New System.Windows.Forms.Button()
        Me.Tabtbl119 = New System.Windows.Forms.Button()
        Me.Tabtbl146 = New System.Windows.Forms.Button()
        Me.Tabtbl145 = New System.Windows.Forms.Button()
        Me.Tabtbl120 = New System.Windows.Forms.Button()
        Me.Tabtbl134 = New System.Windows.Forms.Button()
        Me.Tabtbl108 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btn5 = New System.Windows.Forms.Button()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.btnGetTakeaway_2 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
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
        Me.Panel2.SuspendLayout()
        Me.pnlTab.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel2.Controls.Add(Me.pnlTab)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Label4)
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
        Me.Panel2.Location = New System.Drawing.Point(15, 15)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(973, 696)
        Me.Panel2.TabIndex = 751
        '
        'pnlTab
        '
        Me.pnlTab.Controls.Add(Me.Tabtbl101)
        Me.pnlTab.Controls.Add(Me.Tabtbl130)
        Me.pnlTab.Controls.Add(Me.Tabtbl129)
        Me.pnlTab.Controls.Add(Me.Tabtbl128)
        Me.pnlTab.Controls.Add(Me.Tabtbl114)
        Me.pnlTab.Controls.Add(Me.Tabtbl102)
        Me.pnlTab.Controls.Add(Me.Tabtbl140)
        Me.pnlTab.Controls.Add(Me.Tabtbl127)
        Me.pnlTab.Controls.Add(Me.Tabtbl139)
        Me.pnlTab.Controls.Add(Me.Tabtbl103)
        Me.pnlTab.Controls.Add(Me.Tabtbl113)
        Me.pnlTab.Controls.Add(Me.Tabtbl126)
        Me.pnlTab.Controls.Add(Me.Tabtbl115)
        Me.pnlTab.Controls.Add(Me.Tabtbl150)
        Me.pnlTab.Controls.Add(Me.Tabtbl141)
        Me.pnlTab.Controls.Add(Me.Tabtbl125)
        Me.pnlTab.Controls.Add(Me.Tabtbl138)
        Me.pnlTab.Controls.Add(Me.Tabtbl104)
        Me.pnlTab.Controls.Add(Me.Tabtbl112)
        Me.pnlTab.Controls.Add(Me.Tabtbl124)
        Me.pnlTab.Controls.Add(Me.Tabtbl116)
        Me.pnlTab.Controls.Add(Me.Tabtbl149)
        Me.pnlTab.Controls.Add(Me.Tabtbl142)
        Me.pnlTab.Controls.Add(Me.Tabtbl123)
        Me.pnlTab.Controls.Add(Me.Tabtbl137)
        Me.pnlTab.Controls.Add(Me.Tabtbl105)
        Me.pnlTab.Controls.Add(Me.Tabtbl111)
        Me.pnlTab.Controls.Add(Me.Tabtbl131)
        Me.pnlTab.Controls.Add(Me.Tabtbl117)
        Me.pnlTab.Controls.Add(Me.Tabtbl148)
        Me.pnlTab.Controls.Add(Me.Tabtbl143)
        Me.pnlTab.Controls.Add(Me.Tabtbl122)
        Me.pnlTab.Controls.Add(Me.Tabtbl136)
        Me.pnlTab.Controls.Add(Me.Tabtbl106)
        Me.pnlTab.Controls.Add(Me.Tabtbl110)
        Me.pnlTab.Controls.Add(Me.Tabtbl132)
        Me.pnlTab.Controls.Add(Me.Tabtbl118)
        Me.pnlTab.Controls.Add(Me.Tabtbl147)
        Me.pnlTab.Controls.Add(Me.Tabtbl144)
        Me.pnlTab.Controls.Add(Me.Tabtbl121)
        Me.pnlTab.Controls.Add(Me.Tabtbl135)
        Me.pnlTab.Controls.Add(Me.Tabtbl107)
        Me.pnlTab.Controls.Add(Me.Tabtbl109)
        Me.pnlTab.Controls.Add(Me.Tabtbl133)
        Me.pnlTab.Controls.Add(Me.Tabtbl119)
        Me.pnlTab.Controls.Add(Me.Tabtbl146)
        Me.pnlTab.Controls.Add(Me.Tabtbl145)
        Me.pnlTab.Controls.Add(Me.Tabtbl120)
        Me.pnlTab.Controls.Add(Me.Tabtbl134)
        Me.pnlTab.Controls.Add(Me.Tabtbl108)
        Me.pnlTab.Location = New System.Drawing.Point(0, 0)
        Me.pnlTab.Name = "pnlTab"
        Me.pnlTab.Size = New System.Drawing.Size(613, 506)
        Me.pnlTab.TabIndex = 867
        Me.pnlTab.Visible = False
        '
        'Tabtbl101
        '
        Me.Tabtbl101.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl101.FlatAppearance.BorderSize = 0
        Me.Tabtbl101.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl101.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl101.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl101.Location = New System.Drawing.Point(3, 3)
        Me.Tabtbl101.Name = "Tabtbl101"
        Me.Tabtbl101.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl101.TabIndex = 1066
        Me.Tabtbl101.Text = " 101"
        Me.Tabtbl101.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl101.UseVisualStyleBackColor = False
        '
        'Tabtbl130
        '
        Me.Tabtbl130.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl130.FlatAppearance.BorderSize = 0
        Me.Tabtbl130.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl130.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl130.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl130.Location = New System.Drawing.Point(246, 453)
        Me.Tabtbl130.Name = "Tabtbl130"
        Me.Tabtbl130.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl130.TabIndex = 1095
        Me.Tabtbl130.Text = " 130"
        Me.Tabtbl130.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl130.UseVisualStyleBackColor = False
        '
        'Tabtbl129
        '
        Me.Tabtbl129.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl129.FlatAppearance.BorderSize = 0
        Me.Tabtbl129.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl129.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl129.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl129.Location = New System.Drawing.Point(246, 403)
        Me.Tabtbl129.Name = "Tabtbl129"
        Me.Tabtbl129.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl129.TabIndex = 1094
        Me.Tabtbl129.Text = " 129"
        Me.Tabtbl129.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl129.UseVisualStyleBackColor = False
        '
        'Tabtbl128
        '
        Me.Tabtbl128.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl128.FlatAppearance.BorderSize = 0
        Me.Tabtbl128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl128.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl128.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl128.Location = New System.Drawing.Point(246, 353)
        Me.Tabtbl128.Name = "Tabtbl128"
        Me.Tabtbl128.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl128.TabIndex = 1093
        Me.Tabtbl128.Text = " 128"
        Me.Tabtbl128.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl128.UseVisualStyleBackColor = False
        '
        'Tabtbl114
        '
        Me.Tabtbl114.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl114.FlatAppearance.BorderSize = 0
        Me.Tabtbl114.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl114.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl114.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl114.Location = New System.Drawing.Point(124, 153)
        Me.Tabtbl114.Name = "Tabtbl114"
        Me.Tabtbl114.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl114.TabIndex = 1079
        Me.Tabtbl114.Text = " 114"
        Me.Tabtbl114.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl114.UseVisualStyleBackColor = False
        '
        'Tabtbl102
        '
        Me.Tabtbl102.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl102.FlatAppearance.BorderSize = 0
        Me.Tabtbl102.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl102.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl102.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl102.Location = New System.Drawing.Point(3, 53)
        Me.Tabtbl102.Name = "Tabtbl102"
        Me.Tabtbl102.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl102.TabIndex = 1067
        Me.Tabtbl102.Text = "  102"
        Me.Tabtbl102.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl102.UseVisualStyleBackColor = False
        '
        'Tabtbl140
        '
        Me.Tabtbl140.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl140.FlatAppearance.BorderSize = 0
        Me.Tabtbl140.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl140.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl140.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl140.Location = New System.Drawing.Point(367, 453)
        Me.Tabtbl140.Name = "Tabtbl140"
        Me.Tabtbl140.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl140.TabIndex = 1105
        Me.Tabtbl140.Text = " 140"
        Me.Tabtbl140.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl140.UseVisualStyleBackColor = False
        '
        'Tabtbl127
        '
        Me.Tabtbl127.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl127.FlatAppearance.BorderSize = 0
        Me.Tabtbl127.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl127.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl127.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl127.Location = New System.Drawing.Point(246, 303)
        Me.Tabtbl127.Name = "Tabtbl127"
        Me.Tabtbl127.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl127.TabIndex = 1092
        Me.Tabtbl127.Text = " 127"
        Me.Tabtbl127.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl127.UseVisualStyleBackColor = False
        '
        'Tabtbl139
        '
        Me.Tabtbl139.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl139.FlatAppearance.BorderSize = 0
        Me.Tabtbl139.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl139.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl139.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl139.Location = New System.Drawing.Point(367, 403)
        Me.Tabtbl139.Name = "Tabtbl139"
        Me.Tabtbl139.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl139.TabIndex = 1104
        Me.Tabtbl139.Text = " 139"
        Me.Tabtbl139.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl139.UseVisualStyleBackColor = False
        '
        'Tabtbl103
        '
        Me.Tabtbl103.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl103.FlatAppearance.BorderSize = 0
        Me.Tabtbl103.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl103.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl103.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl103.Location = New System.Drawing.Point(3, 103)
        Me.Tabtbl103.Name = "Tabtbl103"
        Me.Tabtbl103.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl103.TabIndex = 1068
        Me.Tabtbl103.Text = " 103"
        Me.Tabtbl103.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl103.UseVisualStyleBackColor = False
        '
        'Tabtbl113
        '
        Me.Tabtbl113.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl113.FlatAppearance.BorderSize = 0
        Me.Tabtbl113.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl113.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl113.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl113.Location = New System.Drawing.Point(124, 103)
        Me.Tabtbl113.Name = "Tabtbl113"
        Me.Tabtbl113.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl113.TabIndex = 1078
        Me.Tabtbl113.Text = " 113"
        Me.Tabtbl113.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl113.UseVisualStyleBackColor = False
        '
        'Tabtbl126
        '
        Me.Tabtbl126.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl126.FlatAppearance.BorderSize = 0
        Me.Tabtbl126.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl126.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl126.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl126.Location = New System.Drawing.Point(246, 253)
        Me.Tabtbl126.Name = "Tabtbl126"
        Me.Tabtbl126.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl126.TabIndex = 1091
        Me.Tabtbl126.Text = " 126"
        Me.Tabtbl126.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl126.UseVisualStyleBackColor = False
        '
        'Tabtbl115
        '
        Me.Tabtbl115.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl115.FlatAppearance.BorderSize = 0
        Me.Tabtbl115.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl115.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl115.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl115.Location = New System.Drawing.Point(124, 203)
        Me.Tabtbl115.Name = "Tabtbl115"
        Me.Tabtbl115.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl115.TabIndex = 1080
        Me.Tabtbl115.Text = " 115"
        Me.Tabtbl115.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl115.UseVisualStyleBackColor = False
        '
        'Tabtbl150
        '
        Me.Tabtbl150.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl150.FlatAppearance.BorderSize = 0
        Me.Tabtbl150.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl150.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl150.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl150.Location = New System.Drawing.Point(489, 453)
        Me.Tabtbl150.Name = "Tabtbl150"
        Me.Tabtbl150.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl150.TabIndex = 1115
        Me.Tabtbl150.Text = " 150"
        Me.Tabtbl150.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl150.UseVisualStyleBackColor = False
        '
        'Tabtbl141
        '
        Me.Tabtbl141.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl141.FlatAppearance.BorderSize = 0
        Me.Tabtbl141.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl141.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl141.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl141.Location = New System.Drawing.Point(489, 3)
        Me.Tabtbl141.Name = "Tabtbl141"
        Me.Tabtbl141.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl141.TabIndex = 1106
        Me.Tabtbl141.Text = " 141"
        Me.Tabtbl141.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl141.UseVisualStyleBackColor = False
        '
        'Tabtbl125
        '
        Me.Tabtbl125.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl125.FlatAppearance.BorderSize = 0
        Me.Tabtbl125.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl125.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl125.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl125.Location = New System.Drawing.Point(246, 203)
        Me.Tabtbl125.Name = "Tabtbl125"
        Me.Tabtbl125.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl125.TabIndex = 1090
        Me.Tabtbl125.Text = " 125"
        Me.Tabtbl125.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl125.UseVisualStyleBackColor = False
        '
        'Tabtbl138
        '
        Me.Tabtbl138.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl138.FlatAppearance.BorderSize = 0
        Me.Tabtbl138.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl138.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl138.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl138.Location = New System.Drawing.Point(367, 353)
        Me.Tabtbl138.Name = "Tabtbl138"
        Me.Tabtbl138.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl138.TabIndex = 1103
        Me.Tabtbl138.Text = " 138"
        Me.Tabtbl138.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl138.UseVisualStyleBackColor = False
        '
        'Tabtbl104
        '
        Me.Tabtbl104.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl104.FlatAppearance.BorderSize = 0
        Me.Tabtbl104.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl104.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl104.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl104.Location = New System.Drawing.Point(3, 153)
        Me.Tabtbl104.Name = "Tabtbl104"
        Me.Tabtbl104.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl104.TabIndex = 1069
        Me.Tabtbl104.Text = "  104"
        Me.Tabtbl104.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl104.UseVisualStyleBackColor = False
        '
        'Tabtbl112
        '
        Me.Tabtbl112.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl112.FlatAppearance.BorderSize = 0
        Me.Tabtbl112.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl112.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl112.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl112.Location = New System.Drawing.Point(124, 53)
        Me.Tabtbl112.Name = "Tabtbl112"
        Me.Tabtbl112.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl112.TabIndex = 1077
        Me.Tabtbl112.Text = " 112"
        Me.Tabtbl112.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl112.UseVisualStyleBackColor = False
        '
        'Tabtbl124
        '
        Me.Tabtbl124.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl124.FlatAppearance.BorderSize = 0
        Me.Tabtbl124.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl124.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl124.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl124.Location = New System.Drawing.Point(246, 153)
        Me.Tabtbl124.Name = "Tabtbl124"
        Me.Tabtbl124.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl124.TabIndex = 1089
        Me.Tabtbl124.Text = " 124"
        Me.Tabtbl124.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl124.UseVisualStyleBackColor = False
        '
        'Tabtbl116
        '
        Me.Tabtbl116.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl116.FlatAppearance.BorderSize = 0
        Me.Tabtbl116.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl116.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl116.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl116.Location = New System.Drawing.Point(124, 253)
        Me.Tabtbl116.Name = "Tabtbl116"
        Me.Tabtbl116.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl116.TabIndex = 1081
        Me.Tabtbl116.Text = " 116"
        Me.Tabtbl116.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl116.UseVisualStyleBackColor = False
        '
        'Tabtbl149
        '
        Me.Tabtbl149.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl149.FlatAppearance.BorderSize = 0
        Me.Tabtbl149.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl149.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl149.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl149.Location = New System.Drawing.Point(489, 403)
        Me.Tabtbl149.Name = "Tabtbl149"
        Me.Tabtbl149.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl149.TabIndex = 1114
        Me.Tabtbl149.Text = " 149"
        Me.Tabtbl149.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl149.UseVisualStyleBackColor = False
        '
        'Tabtbl142
        '
        Me.Tabtbl142.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl142.FlatAppearance.BorderSize = 0
        Me.Tabtbl142.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl142.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl142.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl142.Location = New System.Drawing.Point(489, 53)
        Me.Tabtbl142.Name = "Tabtbl142"
        Me.Tabtbl142.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl142.TabIndex = 1107
        Me.Tabtbl142.Text = " 142"
        Me.Tabtbl142.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl142.UseVisualStyleBackColor = False
        '
        'Tabtbl123
        '
        Me.Tabtbl123.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl123.FlatAppearance.BorderSize = 0
        Me.Tabtbl123.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl123.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl123.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl123.Location = New System.Drawing.Point(246, 103)
        Me.Tabtbl123.Name = "Tabtbl123"
        Me.Tabtbl123.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl123.TabIndex = 1088
        Me.Tabtbl123.Text = " 123"
        Me.Tabtbl123.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl123.UseVisualStyleBackColor = False
        '
        'Tabtbl137
        '
        Me.Tabtbl137.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl137.FlatAppearance.BorderSize = 0
        Me.Tabtbl137.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl137.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl137.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl137.Location = New System.Drawing.Point(367, 303)
        Me.Tabtbl137.Name = "Tabtbl137"
        Me.Tabtbl137.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl137.TabIndex = 1102
        Me.Tabtbl137.Text = " 137"
        Me.Tabtbl137.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl137.UseVisualStyleBackColor = False
        '
        'Tabtbl105
        '
        Me.Tabtbl105.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl105.FlatAppearance.BorderSize = 0
        Me.Tabtbl105.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl105.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl105.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl105.Location = New System.Drawing.Point(3, 203)
        Me.Tabtbl105.Name = "Tabtbl105"
        Me.Tabtbl105.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl105.TabIndex = 1070
        Me.Tabtbl105.Text = "  105"
        Me.Tabtbl105.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl105.UseVisualStyleBackColor = False
        '
        'Tabtbl111
        '
        Me.Tabtbl111.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl111.FlatAppearance.BorderSize = 0
        Me.Tabtbl111.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl111.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl111.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl111.Location = New System.Drawing.Point(124, 3)
        Me.Tabtbl111.Name = "Tabtbl111"
        Me.Tabtbl111.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl111.TabIndex = 1076
        Me.Tabtbl111.Text = " 111"
        Me.Tabtbl111.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl111.UseVisualStyleBackColor = False
        '
        'Tabtbl131
        '
        Me.Tabtbl131.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl131.FlatAppearance.BorderSize = 0
        Me.Tabtbl131.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl131.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl131.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl131.Location = New System.Drawing.Point(367, 3)
        Me.Tabtbl131.Name = "Tabtbl131"
        Me.Tabtbl131.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl131.TabIndex = 1096
        Me.Tabtbl131.Text = " 131"
        Me.Tabtbl131.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl131.UseVisualStyleBackColor = False
        '
        'Tabtbl117
        '
        Me.Tabtbl117.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl117.FlatAppearance.BorderSize = 0
        Me.Tabtbl117.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl117.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl117.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl117.Location = New System.Drawing.Point(124, 303)
        Me.Tabtbl117.Name = "Tabtbl117"
        Me.Tabtbl117.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl117.TabIndex = 1082
        Me.Tabtbl117.Text = " 117"
        Me.Tabtbl117.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl117.UseVisualStyleBackColor = False
        '
        'Tabtbl148
        '
        Me.Tabtbl148.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl148.FlatAppearance.BorderSize = 0
        Me.Tabtbl148.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl148.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl148.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl148.Location = New System.Drawing.Point(489, 353)
        Me.Tabtbl148.Name = "Tabtbl148"
        Me.Tabtbl148.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl148.TabIndex = 1113
        Me.Tabtbl148.Text = " 148"
        Me.Tabtbl148.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl148.UseVisualStyleBackColor = False
        '
        'Tabtbl143
        '
        Me.Tabtbl143.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl143.FlatAppearance.BorderSize = 0
        Me.Tabtbl143.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl143.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl143.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl143.Location = New System.Drawing.Point(489, 103)
        Me.Tabtbl143.Name = "Tabtbl143"
        Me.Tabtbl143.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl143.TabIndex = 1108
        Me.Tabtbl143.Text = " 143"
        Me.Tabtbl143.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl143.UseVisualStyleBackColor = False
        '
        'Tabtbl122
        '
        Me.Tabtbl122.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl122.FlatAppearance.BorderSize = 0
        Me.Tabtbl122.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl122.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl122.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl122.Location = New System.Drawing.Point(246, 53)
        Me.Tabtbl122.Name = "Tabtbl122"
        Me.Tabtbl122.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl122.TabIndex = 1087
        Me.Tabtbl122.Text = " 122"
        Me.Tabtbl122.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl122.UseVisualStyleBackColor = False
        '
        'Tabtbl136
        '
        Me.Tabtbl136.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl136.FlatAppearance.BorderSize = 0
        Me.Tabtbl136.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl136.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl136.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl136.Location = New System.Drawing.Point(367, 253)
        Me.Tabtbl136.Name = "Tabtbl136"
        Me.Tabtbl136.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl136.TabIndex = 1101
        Me.Tabtbl136.Text = " 136"
        Me.Tabtbl136.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl136.UseVisualStyleBackColor = False
        '
        'Tabtbl106
        '
        Me.Tabtbl106.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl106.FlatAppearance.BorderSize = 0
        Me.Tabtbl106.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl106.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl106.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl106.Location = New System.Drawing.Point(3, 253)
        Me.Tabtbl106.Name = "Tabtbl106"
        Me.Tabtbl106.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl106.TabIndex = 1071
        Me.Tabtbl106.Text = "  106"
        Me.Tabtbl106.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl106.UseVisualStyleBackColor = False
        '
        'Tabtbl110
        '
        Me.Tabtbl110.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl110.FlatAppearance.BorderSize = 0
        Me.Tabtbl110.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl110.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl110.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl110.Location = New System.Drawing.Point(3, 453)
        Me.Tabtbl110.Name = "Tabtbl110"
        Me.Tabtbl110.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl110.TabIndex = 1075
        Me.Tabtbl110.Text = " 110"
        Me.Tabtbl110.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl110.UseVisualStyleBackColor = False
        '
        'Tabtbl132
        '
        Me.Tabtbl132.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl132.FlatAppearance.BorderSize = 0
        Me.Tabtbl132.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl132.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl132.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl132.Location = New System.Drawing.Point(367, 53)
        Me.Tabtbl132.Name = "Tabtbl132"
        Me.Tabtbl132.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl132.TabIndex = 1097
        Me.Tabtbl132.Text = " 132"
        Me.Tabtbl132.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl132.UseVisualStyleBackColor = False
        '
        'Tabtbl118
        '
        Me.Tabtbl118.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl118.FlatAppearance.BorderSize = 0
        Me.Tabtbl118.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl118.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl118.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl118.Location = New System.Drawing.Point(124, 353)
        Me.Tabtbl118.Name = "Tabtbl118"
        Me.Tabtbl118.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl118.TabIndex = 1083
        Me.Tabtbl118.Text = " 118"
        Me.Tabtbl118.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl118.UseVisualStyleBackColor = False
        '
        'Tabtbl147
        '
        Me.Tabtbl147.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl147.FlatAppearance.BorderSize = 0
        Me.Tabtbl147.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl147.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl147.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl147.Location = New System.Drawing.Point(489, 303)
        Me.Tabtbl147.Name = "Tabtbl147"
        Me.Tabtbl147.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl147.TabIndex = 1112
        Me.Tabtbl147.Text = " 147"
        Me.Tabtbl147.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl147.UseVisualStyleBackColor = False
        '
        'Tabtbl144
        '
        Me.Tabtbl144.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl144.FlatAppearance.BorderSize = 0
        Me.Tabtbl144.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl144.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl144.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl144.Location = New System.Drawing.Point(489, 153)
        Me.Tabtbl144.Name = "Tabtbl144"
        Me.Tabtbl144.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl144.TabIndex = 1109
        Me.Tabtbl144.Text = " 144"
        Me.Tabtbl144.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl144.UseVisualStyleBackColor = False
        '
        'Tabtbl121
        '
        Me.Tabtbl121.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl121.FlatAppearance.BorderSize = 0
        Me.Tabtbl121.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl121.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl121.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl121.Location = New System.Drawing.Point(246, 3)
        Me.Tabtbl121.Name = "Tabtbl121"
        Me.Tabtbl121.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl121.TabIndex = 1086
        Me.Tabtbl121.Text = " 121"
        Me.Tabtbl121.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl121.UseVisualStyleBackColor = False
        '
        'Tabtbl135
        '
        Me.Tabtbl135.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl135.FlatAppearance.BorderSize = 0
        Me.Tabtbl135.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl135.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl135.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl135.Location = New System.Drawing.Point(367, 203)
        Me.Tabtbl135.Name = "Tabtbl135"
        Me.Tabtbl135.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl135.TabIndex = 1100
        Me.Tabtbl135.Text = " 135"
        Me.Tabtbl135.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl135.UseVisualStyleBackColor = False
        '
        'Tabtbl107
        '
        Me.Tabtbl107.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl107.FlatAppearance.BorderSize = 0
        Me.Tabtbl107.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl107.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl107.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl107.Location = New System.Drawing.Point(3, 303)
        Me.Tabtbl107.Name = "Tabtbl107"
        Me.Tabtbl107.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl107.TabIndex = 1072
        Me.Tabtbl107.Text = "  107"
        Me.Tabtbl107.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl107.UseVisualStyleBackColor = False
        '
        'Tabtbl109
        '
        Me.Tabtbl109.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl109.FlatAppearance.BorderSize = 0
        Me.Tabtbl109.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl109.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl109.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl109.Location = New System.Drawing.Point(3, 403)
        Me.Tabtbl109.Name = "Tabtbl109"
        Me.Tabtbl109.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl109.TabIndex = 1074
        Me.Tabtbl109.Text = "  109"
        Me.Tabtbl109.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl109.UseVisualStyleBackColor = False
        '
        'Tabtbl133
        '
        Me.Tabtbl133.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl133.FlatAppearance.BorderSize = 0
        Me.Tabtbl133.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl133.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl133.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl133.Location = New System.Drawing.Point(367, 103)
        Me.Tabtbl133.Name = "Tabtbl133"
        Me.Tabtbl133.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl133.TabIndex = 1098
        Me.Tabtbl133.Text = "133"
        Me.Tabtbl133.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl133.UseVisualStyleBackColor = False
        '
        'Tabtbl119
        '
        Me.Tabtbl119.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl119.FlatAppearance.BorderSize = 0
        Me.Tabtbl119.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl119.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl119.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl119.Location = New System.Drawing.Point(124, 403)
        Me.Tabtbl119.Name = "Tabtbl119"
        Me.Tabtbl119.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl119.TabIndex = 1084
        Me.Tabtbl119.Text = " 119"
        Me.Tabtbl119.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl119.UseVisualStyleBackColor = False
        '
        'Tabtbl146
        '
        Me.Tabtbl146.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl146.FlatAppearance.BorderSize = 0
        Me.Tabtbl146.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl146.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl146.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl146.Location = New System.Drawing.Point(489, 253)
        Me.Tabtbl146.Name = "Tabtbl146"
        Me.Tabtbl146.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl146.TabIndex = 1111
        Me.Tabtbl146.Text = " 146"
        Me.Tabtbl146.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl146.UseVisualStyleBackColor = False
        '
        'Tabtbl145
        '
        Me.Tabtbl145.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl145.FlatAppearance.BorderSize = 0
        Me.Tabtbl145.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl145.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl145.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl145.Location = New System.Drawing.Point(489, 203)
        Me.Tabtbl145.Name = "Tabtbl145"
        Me.Tabtbl145.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl145.TabIndex = 1110
        Me.Tabtbl145.Text = " 145"
        Me.Tabtbl145.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl145.UseVisualStyleBackColor = False
        '
        'Tabtbl120
        '
        Me.Tabtbl120.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl120.FlatAppearance.BorderSize = 0
        Me.Tabtbl120.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl120.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl120.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl120.Location = New System.Drawing.Point(124, 453)
        Me.Tabtbl120.Name = "Tabtbl120"
        Me.Tabtbl120.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl120.TabIndex = 1085
        Me.Tabtbl120.Text = " 120"
        Me.Tabtbl120.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl120.UseVisualStyleBackColor = False
        '
        'Tabtbl134
        '
        Me.Tabtbl134.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl134.FlatAppearance.BorderSize = 0
        Me.Tabtbl134.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl134.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl134.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl134.Location = New System.Drawing.Point(367, 153)
        Me.Tabtbl134.Name = "Tabtbl134"
        Me.Tabtbl134.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl134.TabIndex = 1099
        Me.Tabtbl134.Text = "134"
        Me.Tabtbl134.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl134.UseVisualStyleBackColor = False
        '
        'Tabtbl108
        '
        Me.Tabtbl108.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Tabtbl108.FlatAppearance.BorderSize = 0
        Me.Tabtbl108.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tabtbl108.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabtbl108.ForeColor = System.Drawing.Color.Transparent
        Me.Tabtbl108.Location = New System.Drawing.Point(3, 353)
        Me.Tabtbl108.Name = "Tabtbl108"
        Me.Tabtbl108.Size = New System.Drawing.Size(120, 49)
        Me.Tabtbl108.TabIndex = 1073
        Me.Tabtbl108.Text = "  108"
        Me.Tabtbl108.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tabtbl108.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(181, 557)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 21)
        Me.Label2.TabIndex = 854
        Me.Label2.Text = "What do I do?"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel3.Controls.Add(Me.btn5)
        Me.Panel3.Controls.Add(Me.btn4)
        Me.Panel3.Controls.Add(Me.btn3)
        Me.Panel3.Controls.Add(Me.btn2)
        Me.Panel3.Controls.Add(Me.btn1)
        Me.Panel3.Controls.Add(Me.btnGetTakeaway_2)
        Me.Panel3.Location = New System.Drawing.Point(610, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(363, 696)
        Me.Panel3.TabIndex = 866
        '
        'btn5
        '
        Me.btn5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn5.FlatAppearance.BorderSize = 2
        Me.btn5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn5.Font = New System.Drawing.Font("Segoe UI", 10.05!)
        Me.btn5.ForeColor = System.Drawing.Color.Transparent
        Me.btn5.Location = New System.Drawing.Point(1, 242)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(128, 110)
        Me.btn5.TabIndex = 854
        Me.btn5.Text = "Tab"
        Me.btn5.UseVisualStyleBackColor = False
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
        Me.btn4.Location = New System.Drawing.Point(1, 179)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(128, 51)
        Me.btn4.TabIndex = 853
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
        Me.btn3.Location = New System.Drawing.Point(1, 122)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(128, 51)
        Me.btn3.TabIndex = 852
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
        Me.btn2.Location = New System.Drawing.Point(1, 65)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(128, 51)
        Me.btn2.TabIndex = 851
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
        Me.btn1.Location = New System.Drawing.Point(1, 8)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(128, 51)
        Me.btn1.TabIndex = 850
        Me.btn1.Text = "Inside"
        Me.btn1.UseVisualStyleBackColor = False
        '
        'btnGetTakeaway_2
        '
        Me.btnGetTakeaway_2.BackColor = System.Drawing.Color.White
        Me.btnGetTakeaway_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnGetTakeaway_2.FlatAppearance.BorderSize = 0
        Me.btnGetTakeaway_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnGetTakeaway_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnGetTakeaway_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGetTakeaway_2.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.btnGetTakeaway_2.ForeColor = System.Drawing.Color.Black
        Me.btnGetTakeaway_2.Location = New System.Drawing.Point(185, 16)
        Me.btnGetTakeaway_2.Name = "btnGetTakeaway_2"
        Me.btnGetTakeaway_2.Size = New System.Drawing.Size(163, 98)
        Me.btnGetTakeaway_2.TabIndex = 840
        Me.btnGetTakeaway_2.Text = "Cancel"
        Me.btnGetTakeaway_2.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.Label4.ForeColor = System.Drawing.Color.LightGray
        Me.Label4.Location = New System.Drawing.Point(181, 582)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(265, 42)
        Me.Label4.TabIndex = 855
        Me.Label4.Text = "Select a Table from the left." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Or click one of the " & _
            "4 buttons above)."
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
        'floorPlanTables
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1000, 723)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "floorPlanTables"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Select Table - ELRODEX POS"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlTab.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
