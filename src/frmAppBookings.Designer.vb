<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAppBookings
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAppBookings))
        Me.btnYES = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblCovers = New System.Windows.Forms.Label()
        Me.btnNO = New System.Windows.Forms.Button()
        Me.t_notes = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblMobile = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.dgReservations = New System.Windows.Forms.DataGridView()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.lblReservation2 = New System.Windows.Forms.Label()
        Me.lblReservation3 = New System.Windows.Forms.Label()
        Me.lblReservation1 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lblTableBooked = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.dgReservations, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnYES
        '
        Me.btnYES.BackColor = System.Drawing.Color.Transparent
        Me.btnYES.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnYES.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnYES.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnYES.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnYES.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnYES.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnYES.ForeColor = System.Drawing.Color.Transparent
        Me.btnYES.Location = New System.Drawing.Point(291, 400)
        Me.btnYES.Name = "btnYES"
        Me.btnYES.Size = New System.Drawing.Size(161, 51)
        Me.btnYES.TabIndex = 0
        Me.btnYES.Text = "Accept"
        Me.btnYES.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lblCovers)
        Me.Panel1.Controls.Add(Me.btnNO)
        Me.Panel1.Controls.Add(Me.t_notes)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.lblMobile)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.lblEmail)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.lblDate)
        Me.Panel1.Controls.Add(Me.dgReservations)
        Me.Panel1.Controls.Add(Me.Panel12)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lblName)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.lblTableBooked)
        Me.Panel1.Controls.Add(Me.btnYES)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(851, 473)
        Me.Panel1.TabIndex = 721
        '
        'lblCovers
        '
        Me.lblCovers.AutoSize = True
        Me.lblCovers.BackColor = System.Drawing.Color.Transparent
        Me.lblCovers.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.lblCovers.ForeColor = System.Drawing.Color.Silver
        Me.lblCovers.Location = New System.Drawing.Point(138, 68)
        Me.lblCovers.Name = "lblCovers"
        Me.lblCovers.Size = New System.Drawing.Size(29, 21)
        Me.lblCovers.TabIndex = 871
        Me.lblCovers.Text = "(1)"
        '
        'btnNO
        '
        Me.btnNO.BackColor = System.Drawing.Color.Transparent
        Me.btnNO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnNO.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnNO.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnNO.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnNO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNO.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNO.ForeColor = System.Drawing.Color.Transparent
        Me.btnNO.Location = New System.Drawing.Point(148, 400)
        Me.btnNO.Name = "btnNO"
        Me.btnNO.Size = New System.Drawing.Size(137, 51)
        Me.btnNO.TabIndex = 870
        Me.btnNO.Text = "Decline"
        Me.btnNO.UseVisualStyleBackColor = False
        '
        't_notes
        '
        Me.t_notes.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.t_notes.Location = New System.Drawing.Point(148, 204)
        Me.t_notes.Multiline = True
        Me.t_notes.Name = "t_notes"
        Me.t_notes.ReadOnly = True
        Me.t_notes.Size = New System.Drawing.Size(304, 190)
        Me.t_notes.TabIndex = 869
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(38, 203)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 21)
        Me.Label10.TabIndex = 868
        Me.Label10.Text = "Notes:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(38, 166)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 21)
        Me.Label6.TabIndex = 866
        Me.Label6.Text = "Mobile:"
        '
        'lblMobile
        '
        Me.lblMobile.AutoSize = True
        Me.lblMobile.BackColor = System.Drawing.Color.Transparent
        Me.lblMobile.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.lblMobile.ForeColor = System.Drawing.Color.Silver
        Me.lblMobile.Location = New System.Drawing.Point(144, 166)
        Me.lblMobile.Name = "lblMobile"
        Me.lblMobile.Size = New System.Drawing.Size(100, 21)
        Me.lblMobile.TabIndex = 865
        Me.lblMobile.Text = "0400000000"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(38, 134)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(51, 21)
        Me.Label8.TabIndex = 864
        Me.Label8.Text = "Email:"
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.BackColor = System.Drawing.Color.Transparent
        Me.lblEmail.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.lblEmail.ForeColor = System.Drawing.Color.Silver
        Me.lblEmail.Location = New System.Drawing.Point(144, 134)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(184, 21)
        Me.lblEmail.TabIndex = 863
        Me.lblEmail.Text = "guest@mail.example"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(38, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 21)
        Me.Label3.TabIndex = 862
        Me.Label3.Text = "Date"
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.BackColor = System.Drawing.Color.Transparent
        Me.lblDate.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.lblDate.ForeColor = System.Drawing.Color.Silver
        Me.lblDate.Location = New System.Drawing.Point(144, 100)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(159, 21)
        Me.lblDate.TabIndex = 861
        Me.lblDate.Text = "12 July 2015, 2:45pm"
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
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgReservations.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgReservations.Location = New System.Drawing.Point(479, 166)
        Me.dgReservations.Name = "dgReservations"
        Me.dgReservations.ReadOnly = True
        Me.dgReservations.RowHeadersVisible = False
        Me.dgReservations.RowTemplate.Height = 20
        Me.dgReservations.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgReservations.Size = New System.Drawing.Size(350, 228)
        Me.dgReservations.TabIndex = 860
        Me.dgReservations.Visible = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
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
        Me.Panel12.Controls.Add(Me.Label1)
        Me.Panel12.Controls.Add(Me.Label73)
        Me.Panel12.Controls.Add(Me.Label74)
        Me.Panel12.Controls.Add(Me.Label75)
        Me.Panel12.Location = New System.Drawing.Point(479, 98)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(349, 68)
        Me.Panel12.TabIndex = 859
        '
        'lblReservation2
        '
        Me.lblReservation2.AutoSize = True
        Me.lblReservation2.BackColor = System.Drawing.Color.Transparent
        Me.lblReservation2.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.lblReservation2.ForeColor = System.Drawing.Color.Yellow
        Me.lblReservation2.Location = New System.Drawing.Point(251, 26)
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
        Me.lblReservation3.Location = New System.Drawing.Point(325, 26)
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
        Me.lblReservation1.Location = New System.Drawing.Point(183, 26)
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
        Me.Label81.Location = New System.Drawing.Point(278, 26)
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
        Me.Label80.Location = New System.Drawing.Point(208, 26)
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
        Me.Label79.Location = New System.Drawing.Point(125, 26)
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
        Me.Label76.Size = New System.Drawing.Size(176, 20)
        Me.Label76.TabIndex = 187
        Me.Label76.Text = "RESERVATIONS FOR DAY"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(268, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 15)
        Me.Label4.TabIndex = 186
        Me.Label4.Text = "Phone"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(188, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 15)
        Me.Label1.TabIndex = 185
        Me.Label1.Text = "Name"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Segoe UI", 8.75!)
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(166, 48)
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
        Me.Label74.Location = New System.Drawing.Point(47, 48)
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
        Me.Label75.Location = New System.Drawing.Point(0, 48)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(46, 15)
        Me.Label75.TabIndex = 175
        Me.Label75.Text = "Table #"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(38, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 21)
        Me.Label2.TabIndex = 724
        Me.Label2.Text = "Booking for:"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.BackColor = System.Drawing.Color.Transparent
        Me.lblName.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.lblName.ForeColor = System.Drawing.Color.Silver
        Me.lblName.Location = New System.Drawing.Point(172, 68)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(101, 21)
        Me.lblName.TabIndex = 723
        Me.lblName.Text = "Jane Citizen"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.White
        Me.btnCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancel.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnCancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Location = New System.Drawing.Point(649, 400)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(180, 51)
        Me.btnCancel.TabIndex = 678
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'lblTableBooked
        '
        Me.lblTableBooked.AutoSize = True
        Me.lblTableBooked.BackColor = System.Drawing.Color.Transparent
        Me.lblTableBooked.Font = New System.Drawing.Font("Segoe UI", 16.75!)
        Me.lblTableBooked.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblTableBooked.Location = New System.Drawing.Point(19, 18)
        Me.lblTableBooked.Name = "lblTableBooked"
        Me.lblTableBooked.Size = New System.Drawing.Size(180, 31)
        Me.lblTableBooked.TabIndex = 676
        Me.lblTableBooked.Text = "Online Bookings"
        '
        'frmAppBookings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(875, 502)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmAppBookings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Information | ELRODEX POS"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgReservations, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnYES As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblTableBooked As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents dgReservations As System.Windows.Forms.DataGridView
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents lblReservation2 As System.Windows.Forms.Label
    Friend WithEvents lblReservation3 As System.Windows.Forms.Label
    Friend WithEvents lblReservation1 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblMobile As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents btnNO As System.Windows.Forms.Button
    Friend WithEvents t_notes As System.Windows.Forms.TextBox
    Friend WithEvents lblCovers As System.Windows.Forms.Label
End Class
