Partial Class floorPlanTakeaway
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(floorPlanTakeaway))
        Me.btnViewOrder = New System.Windows.Forms.Button
        Me.btnPay = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnClose = New System.Windows.Forms.Button
        Me.tbl100 = New System.Windows.Forms.Button
        Me.tbl99 = New System.Windows.Forms.Button
        Me.tbl98 = New System.Windows.Forms.Button
        Me.tbl97 = New System.Windows.Forms.Button
        Me.tbl96 = New System.Windows.Forms.Button
        Me.tbl95 = New System.Windows.Forms.Button
        Me.tbl94 = New System.Windows.Forms.Button
        Me.tbl93 = New System.Windows.Forms.Button
        Me.tbl91 = New System.Windows.Forms.Button
        Me.tbl92 = New System.Windows.Forms.Button
        Me.tbl80 = New System.Windows.Forms.Button
        Me.tbl79 = New System.Windows.Forms.Button
        Me.tbl78 = New System.Windows.Forms.Button
        Me.tbl77 = New System.Windows.Forms.Button
        Me.tbl76 = New System.Windows.Forms.Button
        Me.tbl75 = New System.Windows.Forms.Button
        Me.tbl74 = New System.Windows.Forms.Button
        Me.tbl73 = New System.Windows.Forms.Button
        Me.tbl72 = New System.Windows.Forms.Button
        Me.tbl71 = New System.Windows.Forms.Button
        Me.tbl90 = New System.Windows.Forms.Button
        Me.tbl89 = New System.Windows.Forms.Button
        Me.tbl88 = New System.Windows.Forms.Button
        Me.tbl87 = New System.Windows.Forms.Button
        Me.tbl86 = New System.Windows.Forms.Button
        Me.tbl85 = New System.Windows.Forms.Button
        Me.tbl84 = New System.Windows.Forms.Button
        Me.tbl83 = New System.Windows.Forms.Button
        Me.tbl81 = New System.Windows.Forms.Button
        Me.tbl82 = New System.Windows.Forms.Button
        Me.tbl70 = New System.Windows.Forms.Button
        Me.tbl69 = New System.Windows.Forms.Button
        Me.tbl68 = New System.Windows.Forms.Button
        Me.tbl67 = New System.Windows.Forms.Button
        Me.tbl66 = New System.Windows.Forms.Button
        Me.tbl65 = New System.Windows.Forms.Button
        Me.tbl64 = New System.Windows.Forms.Button
        Me.tbl63 = New System.Windows.Forms.Button
        Me.tbl61 = New System.Windows.Forms.Button
        Me.tbl62 = New System.Windows.Forms.Button
        Me.tbl60 = New System.Windows.Forms.Button
        Me.tbl59 = New System.Windows.Forms.Button
        Me.tbl58 = New System.Windows.Forms.Button
        Me.tbl57 = New System.Windows.Forms.Button
        Me.tbl56 = New System.Windows.Forms.Button
        Me.tbl55 = New System.Windows.Forms.Button
        Me.tbl54 = New System.Windows.Forms.Button
        Me.tbl53 = New System.Windows.Forms.Button
        Me.tbl51 = New System.Windows.Forms.Button
        Me.tbl52 = New System.Windows.Forms.Button
        Me.btnRecallTA = New System.Windows.Forms.Button
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnViewOrder
        '
        Me.btnViewOrder.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnViewOrder.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnViewOrder.FlatAppearance.BorderSize = 0
        Me.btnViewOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewOrder.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewOrder.ForeColor = System.Drawing.Color.White
        Me.btnViewOrder.Location = New System.Drawing.Point(723, 413)
        Me.btnViewOrder.Name = "btnViewOrder"
        Me.btnViewOrder.Size = New System.Drawing.Size(95, 87)
        Me.btnViewOrder.TabIndex = 749
        Me.btnViewOrder.Text = "OPEN ORDER"
        Me.btnViewOrder.UseVisualStyleBackColor = False
        Me.btnViewOrder.Visible = False
        '
        'btnPay
        '
        Me.btnPay.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPay.BackgroundImage = Global.JALRATIX.My.Resources.Resources.money
        Me.btnPay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPay.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPay.FlatAppearance.BorderSize = 0
        Me.btnPay.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPay.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPay.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPay.ForeColor = System.Drawing.Color.White
        Me.btnPay.Location = New System.Drawing.Point(424, 529)
        Me.btnPay.Name = "btnPay"
        Me.btnPay.Size = New System.Drawing.Size(281, 87)
        Me.btnPay.TabIndex = 735
        Me.btnPay.Text = "Pay"
        Me.btnPay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPay.UseVisualStyleBackColor = False
        Me.btnPay.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel2.Controls.Add(Me.btnRecallTA)
        Me.Panel2.Controls.Add(Me.btnViewOrder)
        Me.Panel2.Controls.Add(Me.btnPay)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Controls.Add(Me.tbl100)
        Me.Panel2.Controls.Add(Me.tbl99)
        Me.Panel2.Controls.Add(Me.tbl98)
        Me.Panel2.Controls.Add(Me.tbl97)
        Me.Panel2.Controls.Add(Me.tbl96)
        Me.Panel2.Controls.Add(Me.tbl95)
        Me.Panel2.Controls.Add(Me.tbl94)
        Me.Panel2.Controls.Add(Me.tbl93)
        Me.Panel2.Controls.Add(Me.tbl91)
        Me.Panel2.Controls.Add(Me.tbl92)
        Me.Panel2.Controls.Add(Me.tbl80)
        Me.Panel2.Controls.Add(Me.tbl79)
        Me.Panel2.Controls.Add(Me.tbl78)
        Me.Panel2.Controls.Add(Me.tbl77)
        Me.Panel2.Controls.Add(Me.tbl76)
        Me.Panel2.Controls.Add(Me.tbl75)
        Me.Panel2.Controls.Add(Me.tbl74)
        Me.Panel2.Controls.Add(Me.tbl73)
        Me.Panel2.Controls.Add(Me.tbl72)
        Me.Panel2.Controls.Add(Me.tbl71)
        Me.Panel2.Controls.Add(Me.tbl90)
        Me.Panel2.Controls.Add(Me.tbl89)
        Me.Panel2.Controls.Add(Me.tbl88)
        Me.Panel2.Controls.Add(Me.tbl87)
        Me.Panel2.Controls.Add(Me.tbl86)
        Me.Panel2.Controls.Add(Me.tbl85)
        Me.Panel2.Controls.Add(Me.tbl84)
        Me.Panel2.Controls.Add(Me.tbl83)
        Me.Panel2.Controls.Add(Me.tbl81)
        Me.Panel2.Controls.Add(Me.tbl82)
        Me.Panel2.Controls.Add(Me.tbl70)
        Me.Panel2.Controls.Add(Me.tbl69)
        Me.Panel2.Controls.Add(Me.tbl68)
        Me.Panel2.Controls.Add(Me.tbl67)
        Me.Panel2.Controls.Add(Me.tbl66)
        Me.Panel2.Controls.Add(Me.tbl65)
        Me.Panel2.Controls.Add(Me.tbl64)
        Me.Panel2.Controls.Add(Me.tbl63)
        Me.Panel2.Controls.Add(Me.tbl61)
        Me.Panel2.Controls.Add(Me.tbl62)
        Me.Panel2.Controls.Add(Me.tbl60)
        Me.Panel2.Controls.Add(Me.tbl59)
        Me.Panel2.Controls.Add(Me.tbl58)
        Me.Panel2.Controls.Add(Me.tbl57)
        Me.Panel2.Controls.Add(Me.tbl56)
        Me.Panel2.Controls.Add(Me.tbl55)
        Me.Panel2.Controls.Add(Me.tbl54)
        Me.Panel2.Controls.Add(Me.tbl53)
        Me.Panel2.Controls.Add(Me.tbl51)
        Me.Panel2.Controls.Add(Me.tbl52)
        Me.Panel2.Location = New System.Drawing.Point(14, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(830, 630)
        Me.Panel2.TabIndex = 751
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.White
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnClose.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnClose.FlatAppearance.BorderSize = 0
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Location = New System.Drawing.Point(721, 13)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(95, 137)
        Me.btnClose.TabIndex = 754
        Me.btnClose.Text = "Close!"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'tbl100
        '
        Me.tbl100.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl100.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl100.FlatAppearance.BorderSize = 0
        Me.tbl100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl100.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl100.ForeColor = System.Drawing.Color.Transparent
        Me.tbl100.Location = New System.Drawing.Point(572, 463)
        Me.tbl100.Name = "tbl100"
        Me.tbl100.Size = New System.Drawing.Size(140, 49)
        Me.tbl100.TabIndex = 786
        Me.tbl100.Text = "Loading.."
        Me.tbl100.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl100.UseVisualStyleBackColor = False
        '
        'tbl99
        '
        Me.tbl99.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl99.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl99.FlatAppearance.BorderSize = 0
        Me.tbl99.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl99.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl99.ForeColor = System.Drawing.Color.Transparent
        Me.tbl99.Location = New System.Drawing.Point(572, 413)
        Me.tbl99.Name = "tbl99"
        Me.tbl99.Size = New System.Drawing.Size(140, 49)
        Me.tbl99.TabIndex = 785
        Me.tbl99.Text = "Loading.."
        Me.tbl99.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl99.UseVisualStyleBackColor = False
        '
        'tbl98
        '
        Me.tbl98.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl98.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl98.FlatAppearance.BorderSize = 0
        Me.tbl98.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl98.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl98.ForeColor = System.Drawing.Color.Transparent
        Me.tbl98.Location = New System.Drawing.Point(572, 363)
        Me.tbl98.Name = "tbl98"
        Me.tbl98.Size = New System.Drawing.Size(140, 49)
        Me.tbl98.TabIndex = 784
        Me.tbl98.Text = "Loading.."
        Me.tbl98.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl98.UseVisualStyleBackColor = False
        '
        'tbl97
        '
        Me.tbl97.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl97.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl97.FlatAppearance.BorderSize = 0
        Me.tbl97.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl97.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl97.ForeColor = System.Drawing.Color.Transparent
        Me.tbl97.Location = New System.Drawing.Point(572, 313)
        Me.tbl97.Name = "tbl97"
        Me.tbl97.Size = New System.Drawing.Size(140, 49)
        Me.tbl97.TabIndex = 783
        Me.tbl97.Text = "Loading.."
        Me.tbl97.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl97.UseVisualStyleBackColor = False
        '
        'tbl96
        '
        Me.tbl96.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl96.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl96.FlatAppearance.BorderSize = 0
        Me.tbl96.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl96.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl96.ForeColor = System.Drawing.Color.Transparent
        Me.tbl96.Location = New System.Drawing.Point(572, 263)
        Me.tbl96.Name = "tbl96"
        Me.tbl96.Size = New System.Drawing.Size(140, 49)
        Me.tbl96.TabIndex = 782
        Me.tbl96.Text = "Loading.."
        Me.tbl96.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl96.UseVisualStyleBackColor = False
        '
        'tbl95
        '
        Me.tbl95.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl95.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl95.FlatAppearance.BorderSize = 0
        Me.tbl95.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl95.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl95.ForeColor = System.Drawing.Color.Transparent
        Me.tbl95.Location = New System.Drawing.Point(572, 213)
        Me.tbl95.Name = "tbl95"
        Me.tbl95.Size = New System.Drawing.Size(140, 49)
        Me.tbl95.TabIndex = 781
        Me.tbl95.Text = "Loading.."
        Me.tbl95.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl95.UseVisualStyleBackColor = False
        '
        'tbl94
        '
        Me.tbl94.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl94.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl94.FlatAppearance.BorderSize = 0
        Me.tbl94.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl94.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl94.ForeColor = System.Drawing.Color.Transparent
        Me.tbl94.Location = New System.Drawing.Point(572, 163)
        Me.tbl94.Name = "tbl94"
        Me.tbl94.Size = New System.Drawing.Size(140, 49)
        Me.tbl94.TabIndex = 780
        Me.tbl94.Text = "Loading.."
        Me.tbl94.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl94.UseVisualStyleBackColor = False
        '
        'tbl93
        '
        Me.tbl93.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl93.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl93.FlatAppearance.BorderSize = 0
        Me.tbl93.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl93.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl93.ForeColor = System.Drawing.Color.Transparent
        Me.tbl93.Location = New System.Drawing.Point(572, 113)
        Me.tbl93.Name = "tbl93"
        Me.tbl93.Size = New System.Drawing.Size(140, 49)
        Me.tbl93.TabIndex = 779
        Me.tbl93.Text = "Loading.."
        Me.tbl93.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl93.UseVisualStyleBackColor = False
        '
        'tbl91
        '
        Me.tbl91.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl91.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl91.FlatAppearance.BorderSize = 0
        Me.tbl91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl91.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl91.ForeColor = System.Drawing.Color.Transparent
        Me.tbl91.Location = New System.Drawing.Point(572, 13)
        Me.tbl91.Name = "tbl91"
        Me.tbl91.Size = New System.Drawing.Size(140, 49)
        Me.tbl91.TabIndex = 777
        Me.tbl91.Text = "Loading.."
        Me.tbl91.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl91.UseVisualStyleBackColor = False
        '
        'tbl92
        '
        Me.tbl92.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl92.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl92.FlatAppearance.BorderSize = 0
        Me.tbl92.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl92.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl92.ForeColor = System.Drawing.Color.Transparent
        Me.tbl92.Location = New System.Drawing.Point(572, 63)
        Me.tbl92.Name = "tbl92"
        Me.tbl92.Size = New System.Drawing.Size(140, 49)
        Me.tbl92.TabIndex = 778
        Me.tbl92.Text = "Loading.."
        Me.tbl92.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl92.UseVisualStyleBackColor = False
        '
        'tbl80
        '
        Me.tbl80.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl80.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl80.FlatAppearance.BorderSize = 0
        Me.tbl80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl80.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl80.ForeColor = System.Drawing.Color.Transparent
        Me.tbl80.Location = New System.Drawing.Point(290, 463)
        Me.tbl80.Name = "tbl80"
        Me.tbl80.Size = New System.Drawing.Size(140, 49)
        Me.tbl80.TabIndex = 776
        Me.tbl80.Text = "Loading.."
        Me.tbl80.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl80.UseVisualStyleBackColor = False
        '
        'tbl79
        '
        Me.tbl79.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl79.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl79.FlatAppearance.BorderSize = 0
        Me.tbl79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl79.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl79.ForeColor = System.Drawing.Color.Transparent
        Me.tbl79.Location = New System.Drawing.Point(290, 413)
        Me.tbl79.Name = "tbl79"
        Me.tbl79.Size = New System.Drawing.Size(140, 49)
        Me.tbl79.TabIndex = 775
        Me.tbl79.Text = "Loading.."
        Me.tbl79.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl79.UseVisualStyleBackColor = False
        '
        'tbl78
        '
        Me.tbl78.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl78.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl78.FlatAppearance.BorderSize = 0
        Me.tbl78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl78.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl78.ForeColor = System.Drawing.Color.Transparent
        Me.tbl78.Location = New System.Drawing.Point(290, 363)
        Me.tbl78.Name = "tbl78"
        Me.tbl78.Size = New System.Drawing.Size(140, 49)
        Me.tbl78.TabIndex = 774
        Me.tbl78.Text = "Loading.."
        Me.tbl78.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl78.UseVisualStyleBackColor = False
        '
        'tbl77
        '
        Me.tbl77.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl77.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl77.FlatAppearance.BorderSize = 0
        Me.tbl77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl77.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl77.ForeColor = System.Drawing.Color.Transparent
        Me.tbl77.Location = New System.Drawing.Point(290, 313)
        Me.tbl77.Name = "tbl77"
        Me.tbl77.Size = New System.Drawing.Size(140, 49)
        Me.tbl77.TabIndex = 773
        Me.tbl77.Text = "Loading.."
        Me.tbl77.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl77.UseVisualStyleBackColor = False
        '
        'tbl76
        '
        Me.tbl76.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl76.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl76.FlatAppearance.BorderSize = 0
        Me.tbl76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl76.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl76.ForeColor = System.Drawing.Color.Transparent
        Me.tbl76.Location = New System.Drawing.Point(290, 263)
        Me.tbl76.Name = "tbl76"
        Me.tbl76.Size = New System.Drawing.Size(140, 49)
        Me.tbl76.TabIndex = 772
        Me.tbl76.Text = "Loading.."
        Me.tbl76.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl76.UseVisualStyleBackColor = False
        '
        'tbl75
        '
        Me.tbl75.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl75.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl75.FlatAppearance.BorderSize = 0
        Me.tbl75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl75.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl75.ForeColor = System.Drawing.Color.Transparent
        Me.tbl75.Location = New System.Drawing.Point(290, 213)
        Me.tbl75.Name = "tbl75"
        Me.tbl75.Size = New System.Drawing.Size(140, 49)
        Me.tbl75.TabIndex = 771
        Me.tbl75.Text = "Loading.."
        Me.tbl75.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl75.UseVisualStyleBackColor = False
        '
        'tbl74
        '
        Me.tbl74.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl74.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl74.FlatAppearance.BorderSize = 0
        Me.tbl74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl74.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl74.ForeColor = System.Drawing.Color.Transparent
        Me.tbl74.Location = New System.Drawing.Point(290, 163)
        Me.tbl74.Name = "tbl74"
        Me.tbl74.Size = New System.Drawing.Size(140, 49)
        Me.tbl74.TabIndex = 770
        Me.tbl74.Text = "Loading.."
        Me.tbl74.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl74.UseVisualStyleBackColor = False
        '
        'tbl73
        '
        Me.tbl73.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl73.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl73.FlatAppearance.BorderSize = 0
        Me.tbl73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl73.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl73.ForeColor = System.Drawing.Color.Transparent
        Me.tbl73.Location = New System.Drawing.Point(290, 113)
        Me.tbl73.Name = "tbl73"
        Me.tbl73.Size = New System.Drawing.Size(140, 49)
        Me.tbl73.TabIndex = 769
        Me.tbl73.Text = "Loading.."
        Me.tbl73.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl73.UseVisualStyleBackColor = False
        '
        'tbl72
        '
        Me.tbl72.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl72.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl72.FlatAppearance.BorderSize = 0
        Me.tbl72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl72.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl72.ForeColor = System.Drawing.Color.Transparent
        Me.tbl72.Location = New System.Drawing.Point(290, 63)
        Me.tbl72.Name = "tbl72"
        Me.tbl72.Size = New System.Drawing.Size(140, 49)
        Me.tbl72.TabIndex = 768
        Me.tbl72.Text = "Loading.."
        Me.tbl72.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl72.UseVisualStyleBackColor = False
        '
        'tbl71
        '
        Me.tbl71.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl71.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl71.FlatAppearance.BorderSize = 0
        Me.tbl71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl71.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl71.ForeColor = System.Drawing.Color.Transparent
        Me.tbl71.Location = New System.Drawing.Point(290, 13)
        Me.tbl71.Name = "tbl71"
        Me.tbl71.Size = New System.Drawing.Size(140, 49)
        Me.tbl71.TabIndex = 767
        Me.tbl71.Text = "Loading.."
        Me.tbl71.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl71.UseVisualStyleBackColor = False
        '
        'tbl90
        '
        Me.tbl90.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl90.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl90.FlatAppearance.BorderSize = 0
        Me.tbl90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl90.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl90.ForeColor = System.Drawing.Color.Transparent
        Me.tbl90.Location = New System.Drawing.Point(431, 463)
        Me.tbl90.Name = "tbl90"
        Me.tbl90.Size = New System.Drawing.Size(140, 49)
        Me.tbl90.TabIndex = 766
        Me.tbl90.Text = "Loading.."
        Me.tbl90.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl90.UseVisualStyleBackColor = False
        '
        'tbl89
        '
        Me.tbl89.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl89.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl89.FlatAppearance.BorderSize = 0
        Me.tbl89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl89.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl89.ForeColor = System.Drawing.Color.Transparent
        Me.tbl89.Location = New System.Drawing.Point(431, 413)
        Me.tbl89.Name = "tbl89"
        Me.tbl89.Size = New System.Drawing.Size(140, 49)
        Me.tbl89.TabIndex = 765
        Me.tbl89.Text = "Loading.."
        Me.tbl89.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl89.UseVisualStyleBackColor = False
        '
        'tbl88
        '
        Me.tbl88.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl88.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl88.FlatAppearance.BorderSize = 0
        Me.tbl88.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl88.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl88.ForeColor = System.Drawing.Color.Transparent
        Me.tbl88.Location = New System.Drawing.Point(431, 363)
        Me.tbl88.Name = "tbl88"
        Me.tbl88.Size = New System.Drawing.Size(140, 49)
        Me.tbl88.TabIndex = 764
        Me.tbl88.Text = "Loading.."
        Me.tbl88.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl88.UseVisualStyleBackColor = False
        '
        'tbl87
        '
        Me.tbl87.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl87.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl87.FlatAppearance.BorderSize = 0
        Me.tbl87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl87.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl87.ForeColor = System.Drawing.Color.Transparent
        Me.tbl87.Location = New System.Drawing.Point(431, 313)
        Me.tbl87.Name = "tbl87"
        Me.tbl87.Size = New System.Drawing.Size(140, 49)
        Me.tbl87.TabIndex = 763
        Me.tbl87.Text = "Loading.."
        Me.tbl87.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl87.UseVisualStyleBackColor = False
        '
        'tbl86
        '
        Me.tbl86.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl86.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl86.FlatAppearance.BorderSize = 0
        Me.tbl86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl86.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl86.ForeColor = System.Drawing.Color.Transparent
        Me.tbl86.Location = New System.Drawing.Point(431, 263)
        Me.tbl86.Name = "tbl86"
        Me.tbl86.Size = New System.Drawing.Size(140, 49)
        Me.tbl86.TabIndex = 762
        Me.tbl86.Text = "Loading.."
        Me.tbl86.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl86.UseVisualStyleBackColor = False
        '
        'tbl85
        '
        Me.tbl85.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl85.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl85.FlatAppearance.BorderSize = 0
        Me.tbl85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl85.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl85.ForeColor = System.Drawing.Color.Transparent
        Me.tbl85.Location = New System.Drawing.Point(431, 213)
        Me.tbl85.Name = "tbl85"
        Me.tbl85.Size = New System.Drawing.Size(140, 49)
        Me.tbl85.TabIndex = 761
        Me.tbl85.Text = "Loading.."
        Me.tbl85.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl85.UseVisualStyleBackColor = False
        '
        'tbl84
        '
        Me.tbl84.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl84.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl84.FlatAppearance.BorderSize = 0
        Me.tbl84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl84.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl84.ForeColor = System.Drawing.Color.Transparent
        Me.tbl84.Location = New System.Drawing.Point(431, 163)
        Me.tbl84.Name = "tbl84"
        Me.tbl84.Size = New System.Drawing.Size(140, 49)
        Me.tbl84.TabIndex = 760
        Me.tbl84.Text = "Loading.."
        Me.tbl84.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl84.UseVisualStyleBackColor = False
        '
        'tbl83
        '
        Me.tbl83.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl83.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl83.FlatAppearance.BorderSize = 0
        Me.tbl83.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl83.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl83.ForeColor = System.Drawing.Color.Transparent
        Me.tbl83.Location = New System.Drawing.Point(431, 113)
        Me.tbl83.Name = "tbl83"
        Me.tbl83.Size = New System.Drawing.Size(140, 49)
        Me.tbl83.TabIndex = 759
        Me.tbl83.Text = "Loading.."
        Me.tbl83.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl83.UseVisualStyleBackColor = False
        '
        'tbl81
        '
        Me.tbl81.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl81.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl81.FlatAppearance.BorderSize = 0
        Me.tbl81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl81.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl81.ForeColor = System.Drawing.Color.Transparent
        Me.tbl81.Location = New System.Drawing.Point(431, 13)
        Me.tbl81.Name = "tbl81"
        Me.tbl81.Size = New System.Drawing.Size(140, 49)
        Me.tbl81.TabIndex = 757
        Me.tbl81.Text = "Loading.."
        Me.tbl81.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl81.UseVisualStyleBackColor = False
        '
        'tbl82
        '
        Me.tbl82.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl82.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl82.FlatAppearance.BorderSize = 0
        Me.tbl82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl82.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl82.ForeColor = System.Drawing.Color.Transparent
        Me.tbl82.Location = New System.Drawing.Point(431, 63)
        Me.tbl82.Name = "tbl82"
        Me.tbl82.Size = New System.Drawing.Size(140, 49)
        Me.tbl82.TabIndex = 758
        Me.tbl82.Text = "Loading.."
        Me.tbl82.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl82.UseVisualStyleBackColor = False
        '
        'tbl70
        '
        Me.tbl70.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl70.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl70.FlatAppearance.BorderSize = 0
        Me.tbl70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl70.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl70.ForeColor = System.Drawing.Color.Transparent
        Me.tbl70.Location = New System.Drawing.Point(149, 463)
        Me.tbl70.Name = "tbl70"
        Me.tbl70.Size = New System.Drawing.Size(140, 49)
        Me.tbl70.TabIndex = 756
        Me.tbl70.Text = "Loading.."
        Me.tbl70.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl70.UseVisualStyleBackColor = False
        '
        'tbl69
        '
        Me.tbl69.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl69.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl69.FlatAppearance.BorderSize = 0
        Me.tbl69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl69.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl69.ForeColor = System.Drawing.Color.Transparent
        Me.tbl69.Location = New System.Drawing.Point(149, 413)
        Me.tbl69.Name = "tbl69"
        Me.tbl69.Size = New System.Drawing.Size(140, 49)
        Me.tbl69.TabIndex = 755
        Me.tbl69.Text = "Loading.."
        Me.tbl69.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl69.UseVisualStyleBackColor = False
        '
        'tbl68
        '
        Me.tbl68.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl68.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl68.FlatAppearance.BorderSize = 0
        Me.tbl68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl68.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl68.ForeColor = System.Drawing.Color.Transparent
        Me.tbl68.Location = New System.Drawing.Point(149, 363)
        Me.tbl68.Name = "tbl68"
        Me.tbl68.Size = New System.Drawing.Size(140, 49)
        Me.tbl68.TabIndex = 754
        Me.tbl68.Text = "Loading.."
        Me.tbl68.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl68.UseVisualStyleBackColor = False
        '
        'tbl67
        '
        Me.tbl67.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl67.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl67.FlatAppearance.BorderSize = 0
        Me.tbl67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl67.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl67.ForeColor = System.Drawing.Color.Transparent
        Me.tbl67.Location = New System.Drawing.Point(149, 313)
        Me.tbl67.Name = "tbl67"
        Me.tbl67.Size = New System.Drawing.Size(140, 49)
        Me.tbl67.TabIndex = 753
        Me.tbl67.Text = "Loading.."
        Me.tbl67.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl67.UseVisualStyleBackColor = False
        '
        'tbl66
        '
        Me.tbl66.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl66.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl66.FlatAppearance.BorderSize = 0
        Me.tbl66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl66.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl66.ForeColor = System.Drawing.Color.Transparent
        Me.tbl66.Location = New System.Drawing.Point(149, 263)
        Me.tbl66.Name = "tbl66"
        Me.tbl66.Size = New System.Drawing.Size(140, 49)
        Me.tbl66.TabIndex = 752
        Me.tbl66.Text = "Loading.."
        Me.tbl66.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl66.UseVisualStyleBackColor = False
        '
        'tbl65
        '
        Me.tbl65.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl65.FlatAppearance.BorderSize = 0
        Me.tbl65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl65.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl65.ForeColor = System.Drawing.Color.Transparent
        Me.tbl65.Location = New System.Drawing.Point(149, 213)
        Me.tbl65.Name = "tbl65"
        Me.tbl65.Size = New System.Drawing.Size(140, 49)
        Me.tbl65.TabIndex = 751
        Me.tbl65.Text = "Loading.."
        Me.tbl65.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl65.UseVisualStyleBackColor = False
        '
        'tbl64
        '
        Me.tbl64.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl64.FlatAppearance.BorderSize = 0
        Me.tbl64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl64.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl64.ForeColor = System.Drawing.Color.Transparent
        Me.tbl64.Location = New System.Drawing.Point(149, 163)
        Me.tbl64.Name = "tbl64"
        Me.tbl64.Size = New System.Drawing.Size(140, 49)
        Me.tbl64.TabIndex = 750
        Me.tbl64.Text = "Loading.."
        Me.tbl64.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl64.UseVisualStyleBackColor = False
        '
        'tbl63
        '
        Me.tbl63.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl63.FlatAppearance.BorderSize = 0
        Me.tbl63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl63.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl63.ForeColor = System.Drawing.Color.Transparent
        Me.tbl63.Location = New System.Drawing.Point(149, 113)
        Me.tbl63.Name = "tbl63"
        Me.tbl63.Size = New System.Drawing.Size(140, 49)
        Me.tbl63.TabIndex = 749
        Me.tbl63.Text = "Loading.."
        Me.tbl63.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl63.UseVisualStyleBackColor = False
        '
        'tbl61
        '
        Me.tbl61.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl61.FlatAppearance.BorderSize = 0
        Me.tbl61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl61.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl61.ForeColor = System.Drawing.Color.Transparent
        Me.tbl61.Location = New System.Drawing.Point(149, 13)
        Me.tbl61.Name = "tbl61"
        Me.tbl61.Size = New System.Drawing.Size(140, 49)
        Me.tbl61.TabIndex = 747
        Me.tbl61.Text = "Loading.."
        Me.tbl61.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl61.UseVisualStyleBackColor = False
        '
        'tbl62
        '
        Me.tbl62.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl62.FlatAppearance.BorderSize = 0
        Me.tbl62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl62.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl62.ForeColor = System.Drawing.Color.Transparent
        Me.tbl62.Location = New System.Drawing.Point(149, 63)
        Me.tbl62.Name = "tbl62"
        Me.tbl62.Size = New System.Drawing.Size(140, 49)
        Me.tbl62.TabIndex = 748
        Me.tbl62.Text = "Loading.."
        Me.tbl62.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl62.UseVisualStyleBackColor = False
        '
        'tbl60
        '
        Me.tbl60.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl60.FlatAppearance.BorderSize = 0
        Me.tbl60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl60.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl60.ForeColor = System.Drawing.Color.Transparent
        Me.tbl60.Location = New System.Drawing.Point(8, 463)
        Me.tbl60.Name = "tbl60"
        Me.tbl60.Size = New System.Drawing.Size(140, 49)
        Me.tbl60.TabIndex = 50
        Me.tbl60.Text = "Loading.."
        Me.tbl60.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl60.UseVisualStyleBackColor = False
        '
        'tbl59
        '
        Me.tbl59.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl59.FlatAppearance.BorderSize = 0
        Me.tbl59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl59.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl59.ForeColor = System.Drawing.Color.Transparent
        Me.tbl59.Location = New System.Drawing.Point(8, 413)
        Me.tbl59.Name = "tbl59"
        Me.tbl59.Size = New System.Drawing.Size(140, 49)
        Me.tbl59.TabIndex = 49
        Me.tbl59.Text = "Loading.."
        Me.tbl59.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl59.UseVisualStyleBackColor = False
        '
        'tbl58
        '
        Me.tbl58.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl58.FlatAppearance.BorderSize = 0
        Me.tbl58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl58.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl58.ForeColor = System.Drawing.Color.Transparent
        Me.tbl58.Location = New System.Drawing.Point(8, 363)
        Me.tbl58.Name = "tbl58"
        Me.tbl58.Size = New System.Drawing.Size(140, 49)
        Me.tbl58.TabIndex = 48
        Me.tbl58.Text = "Loading.."
        Me.tbl58.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl58.UseVisualStyleBackColor = False
        '
        'tbl57
        '
        Me.tbl57.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl57.FlatAppearance.BorderSize = 0
        Me.tbl57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl57.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl57.ForeColor = System.Drawing.Color.Transparent
        Me.tbl57.Location = New System.Drawing.Point(8, 313)
        Me.tbl57.Name = "tbl57"
        Me.tbl57.Size = New System.Drawing.Size(140, 49)
        Me.tbl57.TabIndex = 47
        Me.tbl57.Text = "Loading.."
        Me.tbl57.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl57.UseVisualStyleBackColor = False
        '
        'tbl56
        '
        Me.tbl56.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl56.FlatAppearance.BorderSize = 0
        Me.tbl56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl56.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl56.ForeColor = System.Drawing.Color.Transparent
        Me.tbl56.Location = New System.Drawing.Point(8, 263)
        Me.tbl56.Name = "tbl56"
        Me.tbl56.Size = New System.Drawing.Size(140, 49)
        Me.tbl56.TabIndex = 46
        Me.tbl56.Text = "Loading.."
        Me.tbl56.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl56.UseVisualStyleBackColor = False
        '
        'tbl55
        '
        Me.tbl55.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl55.FlatAppearance.BorderSize = 0
        Me.tbl55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl55.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl55.ForeColor = System.Drawing.Color.Transparent
        Me.tbl55.Location = New System.Drawing.Point(8, 213)
        Me.tbl55.Name = "tbl55"
        Me.tbl55.Size = New System.Drawing.Size(140, 49)
        Me.tbl55.TabIndex = 45
        Me.tbl55.Text = "Loading.."
        Me.tbl55.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl55.UseVisualStyleBackColor = False
        '
        'tbl54
        '
        Me.tbl54.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl54.FlatAppearance.BorderSize = 0
        Me.tbl54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl54.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl54.ForeColor = System.Drawing.Color.Transparent
        Me.tbl54.Location = New System.Drawing.Point(8, 163)
        Me.tbl54.Name = "tbl54"
        Me.tbl54.Size = New System.Drawing.Size(140, 49)
        Me.tbl54.TabIndex = 44
        Me.tbl54.Text = "Loading.."
        Me.tbl54.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl54.UseVisualStyleBackColor = False
        '
        'tbl53
        '
        Me.tbl53.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl53.FlatAppearance.BorderSize = 0
        Me.tbl53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl53.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl53.ForeColor = System.Drawing.Color.Transparent
        Me.tbl53.Location = New System.Drawing.Point(8, 113)
        Me.tbl53.Name = "tbl53"
        Me.tbl53.Size = New System.Drawing.Size(140, 49)
        Me.tbl53.TabIndex = 43
        Me.tbl53.Text = "Loading.."
        Me.tbl53.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl53.UseVisualStyleBackColor = False
        '
        'tbl51
        '
        Me.tbl51.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl51.FlatAppearance.BorderSize = 0
        Me.tbl51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl51.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl51.ForeColor = System.Drawing.Color.Transparent
        Me.tbl51.Location = New System.Drawing.Point(8, 13)
        Me.tbl51.Name = "tbl51"
        Me.tbl51.Size = New System.Drawing.Size(140, 49)
        Me.tbl51.TabIndex = 41
        Me.tbl51.Text = "Loading.."
        Me.tbl51.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl51.UseVisualStyleBackColor = False
        '
        'tbl52
        '
        Me.tbl52.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbl52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbl52.FlatAppearance.BorderSize = 0
        Me.tbl52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbl52.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbl52.ForeColor = System.Drawing.Color.Transparent
        Me.tbl52.Location = New System.Drawing.Point(8, 63)
        Me.tbl52.Name = "tbl52"
        Me.tbl52.Size = New System.Drawing.Size(140, 49)
        Me.tbl52.TabIndex = 42
        Me.tbl52.Text = "Loading.."
        Me.tbl52.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbl52.UseVisualStyleBackColor = False
        '
        'btnRecallTA
        '
        Me.btnRecallTA.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnRecallTA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnRecallTA.FlatAppearance.BorderSize = 0
        Me.btnRecallTA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRecallTA.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecallTA.ForeColor = System.Drawing.Color.Transparent
        Me.btnRecallTA.Location = New System.Drawing.Point(721, 163)
        Me.btnRecallTA.Name = "btnRecallTA"
        Me.btnRecallTA.Size = New System.Drawing.Size(95, 49)
        Me.btnRecallTA.TabIndex = 787
        Me.btnRecallTA.Text = "Recall Takeaway"
        Me.btnRecallTA.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnRecallTA.UseVisualStyleBackColor = False
        '
        'floorPlanTakeaway
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(858, 630)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "floorPlanTakeaway"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Select Table - ELRODEX POS"
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
