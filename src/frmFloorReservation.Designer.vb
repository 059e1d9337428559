Partial Class frmFloorReservation
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFloorReservation))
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
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cboDate = New System.Windows.Forms.DateTimePicker()
        Me.dgReservations = New System.Windows.Forms.DataGridView()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.lblReservation2 = New System.Windows.Forms.Label()
        Me.lnkRefresh = New System.Windows.Forms.LinkLabel()
        Me.lblReservation3 = New System.Windows.Forms.Label()
        Me.lblReservation1 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btnLater = New System.Windows.Forms.Button()
        Me.btnGetTakeaway_2 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.dgReservations, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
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
        Me.Panel2.Location = New System.Drawing.Point(372, 186)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(616, 525)
        Me.Panel2.TabIndex = 751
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
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel3.Controls.Add(Me.cboDate)
        Me.Panel3.Controls.Add(Me.dgReservations)
        Me.Panel3.Controls.Add(Me.Panel12)
        Me.Panel3.Controls.Add(Me.btn4)
        Me.Panel3.Controls.Add(Me.btn1)
        Me.Panel3.Controls.Add(Me.btn3)
        Me.Panel3.Controls.Add(Me.btn2)
        Me.Panel3.Location = New System.Drawing.Point(12, 118)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(360, 593)
        Me.Panel3.TabIndex = 866
        '
        'cboDate
        '
        Me.cboDate.CalendarFont = New System.Drawing.Font("Segoe UI", 14.75!)
        Me.cboDate.Font = New System.Drawing.Font("Segoe UI", 14.75!)
        Me.cboDate.Location = New System.Drawing.Point(9, 16)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(340, 34)
        Me.cboDate.TabIndex = 861
        '
        'dgReservations
        '
        Me.dgReservations.AllowDrop = True
        Me.dgReservations.AllowUserToAddRows = False
        Me.dgReservations.AllowUserToDeleteRows = False
        Me.dgReservations.AllowUserToOrderColumns = True
        Me.dgReservations.AllowUserToResizeColumns = False
        Me.dgReservations.AllowUserToResizeRows = False
        Me.dgReservations.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.dgReservations.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgReservations.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dgReservations.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgReservations.ColumnHeadersVisible = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgReservations.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgReservations.Location = New System.Drawing.Point(3, 166)
        Me.dgReservations.Name = "dgReservations"
        Me.dgReservations.ReadOnly = True
        Me.dgReservations.RowHeadersVisible = False
        Me.dgReservations.RowTemplate.Height = 20
        Me.dgReservations.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgReservations.Size = New System.Drawing.Size(350, 424)
        Me.dgReservations.TabIndex = 860
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.lblReservation2)
        Me.Panel12.Controls.Add(Me.lnkRefresh)
        Me.Panel12.Controls.Add(Me.lblReservation3)
        Me.Panel12.Controls.Add(Me.lblReservation1)
        Me.Panel12.Controls.Add(Me.Label81)
        Me.Panel12.Controls.Add(Me.Label80)
        Me.Panel12.Controls.Add(Me.Label79)
        Me.Panel12.Controls.Add(Me.Label78)
        Me.Panel12.Controls.Add(Me.Label77)
        Me.Panel12.Controls.Add(Me.Label76)
        Me.Panel12.Controls.Add(Me.Label3)
        Me.Panel12.Controls.Add(Me.Label5)
        Me.Panel12.Controls.Add(Me.Label73)
        Me.Panel12.Controls.Add(Me.Label74)
        Me.Panel12.Controls.Add(Me.Label75)
        Me.Panel12.Location = New System.Drawing.Point(3, 103)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(349, 63)
        Me.Panel12.TabIndex = 859
        '
        'lblReservation2
        '
        Me.lblReservation2.AutoSize = True
        Me.lblReservation2.BackColor = System.Drawing.Color.Transparent
        Me.lblReservation2.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.lblReservation2.ForeColor = System.Drawing.Color.Yellow
        Me.lblReservation2.Location = New System.Drawing.Point(250, 24)
        Me.lblReservation2.Name = "lblReservation2"
        Me.lblReservation2.Size = New System.Drawing.Size(13, 15)
        Me.lblReservation2.TabIndex = 201
        Me.lblReservation2.Text = "0"
        '
        'lnkRefresh
        '
        Me.lnkRefresh.AutoSize = True
        Me.lnkRefresh.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lnkRefresh.LinkColor = System.Drawing.Color.White
        Me.lnkRefresh.Location = New System.Drawing.Point(143, 2)
        Me.lnkRefresh.Name = "lnkRefresh"
        Me.lnkRefresh.Size = New System.Drawing.Size(52, 17)
        Me.lnkRefresh.TabIndex = 190
        Me.lnkRefresh.TabStop = True
        Me.lnkRefresh.Text = "Refresh"
        '
        'lblReservation3
        '
        Me.lblReservation3.AutoSize = True
        Me.lblReservation3.BackColor = System.Drawing.Color.Transparent
        Me.lblReservation3.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.lblReservation3.ForeColor = System.Drawing.Color.Yellow
        Me.lblReservation3.Location = New System.Drawing.Point(324, 24)
        Me.lblReservation3.Name = "lblReservation3"
        Me.lblReservation3.Size = New System.Drawing.Size(13, 15)
        Me.lblReservation3.TabIndex = 200
        Me.lblReservation3.Text = "0"
        '
        'lblReservation1
        '
        Me.lblReservation1.AutoSize = True
        Me.lblReservation1.BackColor = System.Drawing.Color.Transparent
        Me.lblReservation1.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.lblReservation1.ForeColor = System.Drawing.Color.Yellow
        Me.lblReservation1.Location = New System.Drawing.Point(182, 24)
        Me.lblReservation1.Name = "lblReservation1"
        Me.lblReservation1.Size = New System.Drawing.Size(13, 15)
        Me.lblReservation1.TabIndex = 199
        Me.lblReservation1.Text = "0"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.Label81.ForeColor = System.Drawing.Color.Gray
        Me.Label81.Location = New System.Drawing.Point(277, 24)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(45, 15)
        Me.Label81.TabIndex = 198
        Me.Label81.Text = "Dinner:"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.Label80.ForeColor = System.Drawing.Color.Gray
        Me.Label80.Location = New System.Drawing.Point(207, 24)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(43, 15)
        Me.Label80.TabIndex = 197
        Me.Label80.Text = "Lunch:"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.Label79.ForeColor = System.Drawing.Color.Gray
        Me.Label79.Location = New System.Drawing.Point(124, 24)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(58, 15)
        Me.Label79.TabIndex = 196
        Me.Label79.Text = "Breakfast:"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.Label78.ForeColor = System.Drawing.Color.Cyan
        Me.Label78.Location = New System.Drawing.Point(310, 3)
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
        Me.Label77.Location = New System.Drawing.Point(229, 3)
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
        Me.Label76.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label76.Location = New System.Drawing.Point(-1, 3)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(112, 20)
        Me.Label76.TabIndex = 187
        Me.Label76.Text = "RESERVATIONS"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(268, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 15)
        Me.Label3.TabIndex = 186
        Me.Label3.Text = "Phone"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(188, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 15)
        Me.Label5.TabIndex = 185
        Me.Label5.Text = "Name"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(166, 44)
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
        Me.Label74.Location = New System.Drawing.Point(47, 44)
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
        Me.Label75.Location = New System.Drawing.Point(0, 44)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(46, 15)
        Me.Label75.TabIndex = 175
        Me.Label75.Text = "Table #"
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
        Me.btn4.Location = New System.Drawing.Point(264, 50)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(85, 51)
        Me.btn4.TabIndex = 853
        Me.btn4.Text = "Downstairs"
        Me.btn4.UseVisualStyleBackColor = False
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
        Me.btn1.Location = New System.Drawing.Point(9, 50)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(85, 51)
        Me.btn1.TabIndex = 850
        Me.btn1.Text = "Inside"
        Me.btn1.UseVisualStyleBackColor = False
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
        Me.btn3.Location = New System.Drawing.Point(179, 50)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(85, 51)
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
        Me.btn2.Location = New System.Drawing.Point(94, 50)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(85, 51)
        Me.btn2.TabIndex = 851
        Me.btn2.Text = "Outside"
        Me.btn2.UseVisualStyleBackColor = False
        '
        'btnLater
        '
        Me.btnLater.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnLater.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnLater.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLater.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.btnLater.ForeColor = System.Drawing.Color.Gray
        Me.btnLater.Location = New System.Drawing.Point(468, 13)
        Me.btnLater.Name = "btnLater"
        Me.btnLater.Size = New System.Drawing.Size(110, 30)
        Me.btnLater.TabIndex = 861
        Me.btnLater.Text = "Allocate Later?"
        Me.btnLater.UseVisualStyleBackColor = False
        '
        'btnGetTakeaway_2
        '
        Me.btnGetTakeaway_2.BackColor = System.Drawing.Color.White
        Me.btnGetTakeaway_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnGetTakeaway_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnGetTakeaway_2.FlatAppearance.BorderSize = 0
        Me.btnGetTakeaway_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnGetTakeaway_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnGetTakeaway_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGetTakeaway_2.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.btnGetTakeaway_2.ForeColor = System.Drawing.Color.Black
        Me.btnGetTakeaway_2.Location = New System.Drawing.Point(635, 78)
        Me.btnGetTakeaway_2.Name = "btnGetTakeaway_2"
        Me.btnGetTakeaway_2.Size = New System.Drawing.Size(304, 30)
        Me.btnGetTakeaway_2.TabIndex = 840
        Me.btnGetTakeaway_2.Text = "Cancel"
        Me.btnGetTakeaway_2.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Button29)
        Me.Panel1.Controls.Add(Me.Button30)
        Me.Panel1.Controls.Add(Me.Button31)
        Me.Panel1.Controls.Add(Me.Button32)
        Me.Panel1.Controls.Add(Me.Button33)
        Me.Panel1.Controls.Add(Me.Button34)
        Me.Panel1.Controls.Add(Me.Button35)
        Me.Panel1.Controls.Add(Me.Button36)
        Me.Panel1.Controls.Add(Me.btnGetTakeaway_2)
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.Button14)
        Me.Panel1.Controls.Add(Me.Button15)
        Me.Panel1.Controls.Add(Me.Button16)
        Me.Panel1.Controls.Add(Me.Button17)
        Me.Panel1.Controls.Add(Me.Button18)
        Me.Panel1.Controls.Add(Me.Button19)
        Me.Panel1.Controls.Add(Me.Button20)
        Me.Panel1.Controls.Add(Me.Button21)
        Me.Panel1.Controls.Add(Me.Button22)
        Me.Panel1.Controls.Add(Me.Button23)
        Me.Panel1.Controls.Add(Me.Button24)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Panel1.Controls.Add(Me.Button12)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Location = New System.Drawing.Point(12, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(976, 118)
        Me.Panel1.TabIndex = 867
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.Transparent
        Me.Button29.Location = New System.Drawing.Point(555, 78)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(74, 30)
        Me.Button29.TabIndex = 52
        Me.Button29.Text = "10:30 PM"
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button30.FlatAppearance.BorderSize = 0
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ForeColor = System.Drawing.Color.Transparent
        Me.Button30.Location = New System.Drawing.Point(480, 78)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(74, 30)
        Me.Button30.TabIndex = 51
        Me.Button30.Text = "10:00 PM"
        Me.Button30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button31.FlatAppearance.BorderSize = 0
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.Transparent
        Me.Button31.Location = New System.Drawing.Point(400, 78)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(74, 30)
        Me.Button31.TabIndex = 50
        Me.Button31.Text = "9:30 PM"
        Me.Button31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button32.FlatAppearance.BorderSize = 0
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ForeColor = System.Drawing.Color.Transparent
        Me.Button32.Location = New System.Drawing.Point(325, 78)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(74, 30)
        Me.Button32.TabIndex = 49
        Me.Button32.Text = "9:00 PM"
        Me.Button32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button33.FlatAppearance.BorderSize = 0
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ForeColor = System.Drawing.Color.Transparent
        Me.Button33.Location = New System.Drawing.Point(246, 78)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(74, 30)
        Me.Button33.TabIndex = 48
        Me.Button33.Text = "8:30 PM"
        Me.Button33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button34.FlatAppearance.BorderSize = 0
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.ForeColor = System.Drawing.Color.Transparent
        Me.Button34.Location = New System.Drawing.Point(171, 78)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(74, 30)
        Me.Button34.TabIndex = 47
        Me.Button34.Text = "8:00 PM"
        Me.Button34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button35.FlatAppearance.BorderSize = 0
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.Transparent
        Me.Button35.Location = New System.Drawing.Point(91, 78)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(74, 30)
        Me.Button35.TabIndex = 46
        Me.Button35.Text = "7:30 PM"
        Me.Button35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button36.FlatAppearance.BorderSize = 0
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.ForeColor = System.Drawing.Color.Transparent
        Me.Button36.Location = New System.Drawing.Point(16, 78)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(74, 30)
        Me.Button36.TabIndex = 45
        Me.Button36.Text = "7:00 PM"
        Me.Button36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Transparent
        Me.Button13.Location = New System.Drawing.Point(865, 44)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(74, 30)
        Me.Button13.TabIndex = 44
        Me.Button13.Text = "6:30 PM"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Transparent
        Me.Button14.Location = New System.Drawing.Point(790, 44)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(74, 30)
        Me.Button14.TabIndex = 43
        Me.Button14.Text = "6:00 PM"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Transparent
        Me.Button15.Location = New System.Drawing.Point(710, 44)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(74, 30)
        Me.Button15.TabIndex = 42
        Me.Button15.Text = "5:30 PM"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.Transparent
        Me.Button16.Location = New System.Drawing.Point(635, 44)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(74, 30)
        Me.Button16.TabIndex = 41
        Me.Button16.Text = "5:00 PM"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.Transparent
        Me.Button17.Location = New System.Drawing.Point(555, 44)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(74, 30)
        Me.Button17.TabIndex = 40
        Me.Button17.Text = "4:30 PM"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.Transparent
        Me.Button18.Location = New System.Drawing.Point(480, 44)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(74, 30)
        Me.Button18.TabIndex = 39
        Me.Button18.Text = "4:00 PM"
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.Transparent
        Me.Button19.Location = New System.Drawing.Point(400, 44)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(74, 30)
        Me.Button19.TabIndex = 38
        Me.Button19.Text = "3:30 PM"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button20.FlatAppearance.BorderSize = 0
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.Transparent
        Me.Button20.Location = New System.Drawing.Point(325, 44)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(74, 30)
        Me.Button20.TabIndex = 37
        Me.Button20.Text = "3:00 PM"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.Transparent
        Me.Button21.Location = New System.Drawing.Point(246, 44)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(74, 30)
        Me.Button21.TabIndex = 36
        Me.Button21.Text = "2:30 PM"
        Me.Button21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.Transparent
        Me.Button22.Location = New System.Drawing.Point(171, 44)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(74, 30)
        Me.Button22.TabIndex = 35
        Me.Button22.Text = "2:00 PM"
        Me.Button22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button23.FlatAppearance.BorderSize = 0
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.Transparent
        Me.Button23.Location = New System.Drawing.Point(91, 44)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(74, 30)
        Me.Button23.TabIndex = 34
        Me.Button23.Text = "1:30 PM"
        Me.Button23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button24.FlatAppearance.BorderSize = 0
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.Transparent
        Me.Button24.Location = New System.Drawing.Point(16, 44)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(74, 30)
        Me.Button24.TabIndex = 33
        Me.Button24.Text = "1:00 PM"
        Me.Button24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Transparent
        Me.Button9.Location = New System.Drawing.Point(865, 11)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(74, 30)
        Me.Button9.TabIndex = 32
        Me.Button9.Text = "12:30 PM"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Transparent
        Me.Button10.Location = New System.Drawing.Point(790, 11)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(74, 30)
        Me.Button10.TabIndex = 31
        Me.Button10.Text = "12:00 PM"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.Transparent
        Me.Button11.Location = New System.Drawing.Point(710, 11)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(74, 30)
        Me.Button11.TabIndex = 30
        Me.Button11.Text = "11:30 AM"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.Transparent
        Me.Button12.Location = New System.Drawing.Point(635, 11)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(74, 30)
        Me.Button12.TabIndex = 29
        Me.Button12.Text = "11:00 AM"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Transparent
        Me.Button5.Location = New System.Drawing.Point(555, 11)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(74, 30)
        Me.Button5.TabIndex = 28
        Me.Button5.Text = "10:30 AM"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Transparent
        Me.Button6.Location = New System.Drawing.Point(480, 11)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(74, 30)
        Me.Button6.TabIndex = 27
        Me.Button6.Text = "10:00 AM"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Transparent
        Me.Button7.Location = New System.Drawing.Point(400, 11)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(74, 30)
        Me.Button7.TabIndex = 26
        Me.Button7.Text = "9:30 AM"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Transparent
        Me.Button8.Location = New System.Drawing.Point(325, 11)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(74, 30)
        Me.Button8.TabIndex = 25
        Me.Button8.Text = "9:00 AM"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Transparent
        Me.Button3.Location = New System.Drawing.Point(246, 11)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(74, 30)
        Me.Button3.TabIndex = 24
        Me.Button3.Text = "8:30 AM"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Transparent
        Me.Button4.Location = New System.Drawing.Point(171, 11)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(74, 30)
        Me.Button4.TabIndex = 23
        Me.Button4.Text = "8:00 AM"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Transparent
        Me.Button2.Location = New System.Drawing.Point(91, 11)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(74, 30)
        Me.Button2.TabIndex = 22
        Me.Button2.Text = "7:30 AM"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Transparent
        Me.Button1.Location = New System.Drawing.Point(16, 11)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(74, 30)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "7:00 AM"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.btnLater)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Location = New System.Drawing.Point(374, 129)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(614, 56)
        Me.Panel4.TabIndex = 868
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(344, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(115, 20)
        Me.Label4.TabIndex = 191
        Me.Label4.Text = "Select table or .."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 30.75!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(292, 1)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 55)
        Me.Label6.TabIndex = 190
        Me.Label6.Text = "2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(110, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 20)
        Me.Label2.TabIndex = 189
        Me.Label2.Text = "Select time."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 30.75!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(58, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 55)
        Me.Label1.TabIndex = 188
        Me.Label1.Text = "1"
        '
        'frmFloorReservation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1000, 723)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmFloorReservation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Select Table - ELRODEX POS"
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.dgReservations, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
