<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDeleteOrderNotes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDeleteOrderNotes))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.delivery_Button41 = New System.Windows.Forms.Button()
        Me.delivery_Button40 = New System.Windows.Forms.Button()
        Me.delivery_Button22 = New System.Windows.Forms.Button()
        Me.delivery_Button21 = New System.Windows.Forms.Button()
        Me.delivery_Button23 = New System.Windows.Forms.Button()
        Me.delivery_Button7 = New System.Windows.Forms.Button()
        Me.delivery_Button8 = New System.Windows.Forms.Button()
        Me.delivery_Button20 = New System.Windows.Forms.Button()
        Me.delivery_Button24 = New System.Windows.Forms.Button()
        Me.delivery_Button6 = New System.Windows.Forms.Button()
        Me.delivery_Button9 = New System.Windows.Forms.Button()
        Me.delivery_Button19 = New System.Windows.Forms.Button()
        Me.delivery_Button1 = New System.Windows.Forms.Button()
        Me.delivery_Button16 = New System.Windows.Forms.Button()
        Me.delivery_Button31 = New System.Windows.Forms.Button()
        Me.delivery_Button5 = New System.Windows.Forms.Button()
        Me.delivery_Button32 = New System.Windows.Forms.Button()
        Me.delivery_Button10 = New System.Windows.Forms.Button()
        Me.delivery_Button33 = New System.Windows.Forms.Button()
        Me.delivery_Button18 = New System.Windows.Forms.Button()
        Me.delivery_Button34 = New System.Windows.Forms.Button()
        Me.delivery_Button15 = New System.Windows.Forms.Button()
        Me.delivery_Button35 = New System.Windows.Forms.Button()
        Me.delivery_Button4 = New System.Windows.Forms.Button()
        Me.delivery_Button36 = New System.Windows.Forms.Button()
        Me.delivery_Button11 = New System.Windows.Forms.Button()
        Me.delivery_Button37 = New System.Windows.Forms.Button()
        Me.delivery_Button17 = New System.Windows.Forms.Button()
        Me.delivery_Button38 = New System.Windows.Forms.Button()
        Me.delivery_Button14 = New System.Windows.Forms.Button()
        Me.delivery_Button39 = New System.Windows.Forms.Button()
        Me.delivery_Button3 = New System.Windows.Forms.Button()
        Me.delivery_Button28 = New System.Windows.Forms.Button()
        Me.delivery_Button12 = New System.Windows.Forms.Button()
        Me.delivery_Button27 = New System.Windows.Forms.Button()
        Me.delivery_Button26 = New System.Windows.Forms.Button()
        Me.delivery_Button25 = New System.Windows.Forms.Button()
        Me.delivery_Button13 = New System.Windows.Forms.Button()
        Me.t_name = New System.Windows.Forms.TextBox()
        Me.lblInformation = New System.Windows.Forms.Label()
        Me.btnPrintReport = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Button2)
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
        Me.Panel1.Controls.Add(Me.t_name)
        Me.Panel1.Controls.Add(Me.lblInformation)
        Me.Panel1.Controls.Add(Me.btnPrintReport)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(899, 606)
        Me.Panel1.TabIndex = 724
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(672, 370)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 55)
        Me.Button2.TabIndex = 1140
        Me.Button2.Text = "."
        Me.Button2.UseVisualStyleBackColor = False
        '
        'delivery_Button41
        '
        Me.delivery_Button41.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button41.FlatAppearance.BorderSize = 0
        Me.delivery_Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button41.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button41.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button41.Location = New System.Drawing.Point(290, 258)
        Me.delivery_Button41.Name = "delivery_Button41"
        Me.delivery_Button41.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button41.TabIndex = 1121
        Me.delivery_Button41.Text = "R"
        Me.delivery_Button41.UseVisualStyleBackColor = False
        '
        'delivery_Button40
        '
        Me.delivery_Button40.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button40.FlatAppearance.BorderSize = 0
        Me.delivery_Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button40.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button40.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button40.Location = New System.Drawing.Point(471, 314)
        Me.delivery_Button40.Name = "delivery_Button40"
        Me.delivery_Button40.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button40.TabIndex = 1107
        Me.delivery_Button40.Text = "H"
        Me.delivery_Button40.UseVisualStyleBackColor = False
        '
        'delivery_Button22
        '
        Me.delivery_Button22.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button22.FlatAppearance.BorderSize = 0
        Me.delivery_Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button22.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button22.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button22.Location = New System.Drawing.Point(552, 314)
        Me.delivery_Button22.Name = "delivery_Button22"
        Me.delivery_Button22.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button22.TabIndex = 1108
        Me.delivery_Button22.Text = "J"
        Me.delivery_Button22.UseVisualStyleBackColor = False
        '
        'delivery_Button21
        '
        Me.delivery_Button21.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button21.FlatAppearance.BorderSize = 0
        Me.delivery_Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button21.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button21.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button21.Location = New System.Drawing.Point(371, 258)
        Me.delivery_Button21.Name = "delivery_Button21"
        Me.delivery_Button21.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button21.TabIndex = 1122
        Me.delivery_Button21.Text = "T"
        Me.delivery_Button21.UseVisualStyleBackColor = False
        '
        'delivery_Button23
        '
        Me.delivery_Button23.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button23.FlatAppearance.BorderSize = 0
        Me.delivery_Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button23.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button23.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button23.Location = New System.Drawing.Point(209, 258)
        Me.delivery_Button23.Name = "delivery_Button23"
        Me.delivery_Button23.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button23.TabIndex = 1120
        Me.delivery_Button23.Text = "E"
        Me.delivery_Button23.UseVisualStyleBackColor = False
        '
        'delivery_Button7
        '
        Me.delivery_Button7.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button7.FlatAppearance.BorderSize = 0
        Me.delivery_Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button7.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button7.Location = New System.Drawing.Point(390, 314)
        Me.delivery_Button7.Name = "delivery_Button7"
        Me.delivery_Button7.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button7.TabIndex = 1106
        Me.delivery_Button7.Text = "G"
        Me.delivery_Button7.UseVisualStyleBackColor = False
        '
        'delivery_Button8
        '
        Me.delivery_Button8.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button8.FlatAppearance.BorderSize = 0
        Me.delivery_Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button8.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button8.Location = New System.Drawing.Point(633, 314)
        Me.delivery_Button8.Name = "delivery_Button8"
        Me.delivery_Button8.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button8.TabIndex = 1109
        Me.delivery_Button8.Text = "K"
        Me.delivery_Button8.UseVisualStyleBackColor = False
        '
        'delivery_Button20
        '
        Me.delivery_Button20.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button20.FlatAppearance.BorderSize = 0
        Me.delivery_Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button20.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button20.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button20.Location = New System.Drawing.Point(452, 258)
        Me.delivery_Button20.Name = "delivery_Button20"
        Me.delivery_Button20.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button20.TabIndex = 1123
        Me.delivery_Button20.Text = "Y"
        Me.delivery_Button20.UseVisualStyleBackColor = False
        '
        'delivery_Button24
        '
        Me.delivery_Button24.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button24.FlatAppearance.BorderSize = 0
        Me.delivery_Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button24.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button24.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button24.Location = New System.Drawing.Point(128, 258)
        Me.delivery_Button24.Name = "delivery_Button24"
        Me.delivery_Button24.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button24.TabIndex = 1119
        Me.delivery_Button24.Text = "W"
        Me.delivery_Button24.UseVisualStyleBackColor = False
        '
        'delivery_Button6
        '
        Me.delivery_Button6.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button6.FlatAppearance.BorderSize = 0
        Me.delivery_Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button6.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button6.Location = New System.Drawing.Point(309, 314)
        Me.delivery_Button6.Name = "delivery_Button6"
        Me.delivery_Button6.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button6.TabIndex = 1105
        Me.delivery_Button6.Text = "F"
        Me.delivery_Button6.UseVisualStyleBackColor = False
        '
        'delivery_Button9
        '
        Me.delivery_Button9.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button9.FlatAppearance.BorderSize = 0
        Me.delivery_Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button9.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button9.Location = New System.Drawing.Point(714, 314)
        Me.delivery_Button9.Name = "delivery_Button9"
        Me.delivery_Button9.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button9.TabIndex = 1110
        Me.delivery_Button9.Text = "L"
        Me.delivery_Button9.UseVisualStyleBackColor = False
        '
        'delivery_Button19
        '
        Me.delivery_Button19.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button19.FlatAppearance.BorderSize = 0
        Me.delivery_Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button19.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button19.Location = New System.Drawing.Point(533, 258)
        Me.delivery_Button19.Name = "delivery_Button19"
        Me.delivery_Button19.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button19.TabIndex = 1124
        Me.delivery_Button19.Text = "U"
        Me.delivery_Button19.UseVisualStyleBackColor = False
        '
        'delivery_Button1
        '
        Me.delivery_Button1.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button1.FlatAppearance.BorderSize = 0
        Me.delivery_Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button1.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button1.Location = New System.Drawing.Point(776, 202)
        Me.delivery_Button1.Name = "delivery_Button1"
        Me.delivery_Button1.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button1.TabIndex = 1130
        Me.delivery_Button1.Text = "0"
        Me.delivery_Button1.UseVisualStyleBackColor = False
        '
        'delivery_Button16
        '
        Me.delivery_Button16.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button16.FlatAppearance.BorderSize = 0
        Me.delivery_Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button16.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button16.Location = New System.Drawing.Point(105, 370)
        Me.delivery_Button16.Name = "delivery_Button16"
        Me.delivery_Button16.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button16.TabIndex = 1111
        Me.delivery_Button16.Text = "Z"
        Me.delivery_Button16.UseVisualStyleBackColor = False
        '
        'delivery_Button31
        '
        Me.delivery_Button31.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button31.FlatAppearance.BorderSize = 0
        Me.delivery_Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button31.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button31.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button31.Location = New System.Drawing.Point(695, 202)
        Me.delivery_Button31.Name = "delivery_Button31"
        Me.delivery_Button31.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button31.TabIndex = 1139
        Me.delivery_Button31.Text = "9"
        Me.delivery_Button31.UseVisualStyleBackColor = False
        '
        'delivery_Button5
        '
        Me.delivery_Button5.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button5.FlatAppearance.BorderSize = 0
        Me.delivery_Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button5.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button5.Location = New System.Drawing.Point(228, 314)
        Me.delivery_Button5.Name = "delivery_Button5"
        Me.delivery_Button5.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button5.TabIndex = 1104
        Me.delivery_Button5.Text = "D"
        Me.delivery_Button5.UseVisualStyleBackColor = False
        '
        'delivery_Button32
        '
        Me.delivery_Button32.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button32.FlatAppearance.BorderSize = 0
        Me.delivery_Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button32.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button32.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button32.Location = New System.Drawing.Point(614, 202)
        Me.delivery_Button32.Name = "delivery_Button32"
        Me.delivery_Button32.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button32.TabIndex = 1138
        Me.delivery_Button32.Text = "8"
        Me.delivery_Button32.UseVisualStyleBackColor = False
        '
        'delivery_Button10
        '
        Me.delivery_Button10.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button10.FlatAppearance.BorderSize = 0
        Me.delivery_Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button10.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button10.Location = New System.Drawing.Point(591, 370)
        Me.delivery_Button10.Name = "delivery_Button10"
        Me.delivery_Button10.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button10.TabIndex = 1117
        Me.delivery_Button10.Text = "M"
        Me.delivery_Button10.UseVisualStyleBackColor = False
        '
        'delivery_Button33
        '
        Me.delivery_Button33.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button33.FlatAppearance.BorderSize = 0
        Me.delivery_Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button33.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button33.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button33.Location = New System.Drawing.Point(533, 202)
        Me.delivery_Button33.Name = "delivery_Button33"
        Me.delivery_Button33.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button33.TabIndex = 1137
        Me.delivery_Button33.Text = "7"
        Me.delivery_Button33.UseVisualStyleBackColor = False
        '
        'delivery_Button18
        '
        Me.delivery_Button18.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button18.FlatAppearance.BorderSize = 0
        Me.delivery_Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button18.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button18.Location = New System.Drawing.Point(614, 258)
        Me.delivery_Button18.Name = "delivery_Button18"
        Me.delivery_Button18.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button18.TabIndex = 1125
        Me.delivery_Button18.Text = "I"
        Me.delivery_Button18.UseVisualStyleBackColor = False
        '
        'delivery_Button34
        '
        Me.delivery_Button34.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button34.FlatAppearance.BorderSize = 0
        Me.delivery_Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button34.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button34.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button34.Location = New System.Drawing.Point(452, 202)
        Me.delivery_Button34.Name = "delivery_Button34"
        Me.delivery_Button34.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button34.TabIndex = 1136
        Me.delivery_Button34.Text = "6"
        Me.delivery_Button34.UseVisualStyleBackColor = False
        '
        'delivery_Button15
        '
        Me.delivery_Button15.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button15.FlatAppearance.BorderSize = 0
        Me.delivery_Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button15.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button15.Location = New System.Drawing.Point(186, 370)
        Me.delivery_Button15.Name = "delivery_Button15"
        Me.delivery_Button15.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button15.TabIndex = 1112
        Me.delivery_Button15.Text = "X"
        Me.delivery_Button15.UseVisualStyleBackColor = False
        '
        'delivery_Button35
        '
        Me.delivery_Button35.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button35.FlatAppearance.BorderSize = 0
        Me.delivery_Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button35.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button35.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button35.Location = New System.Drawing.Point(371, 202)
        Me.delivery_Button35.Name = "delivery_Button35"
        Me.delivery_Button35.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button35.TabIndex = 1135
        Me.delivery_Button35.Text = "5"
        Me.delivery_Button35.UseVisualStyleBackColor = False
        '
        'delivery_Button4
        '
        Me.delivery_Button4.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button4.FlatAppearance.BorderSize = 0
        Me.delivery_Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button4.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button4.Location = New System.Drawing.Point(147, 314)
        Me.delivery_Button4.Name = "delivery_Button4"
        Me.delivery_Button4.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button4.TabIndex = 1103
        Me.delivery_Button4.Text = "S"
        Me.delivery_Button4.UseVisualStyleBackColor = False
        '
        'delivery_Button36
        '
        Me.delivery_Button36.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button36.FlatAppearance.BorderSize = 0
        Me.delivery_Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button36.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button36.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button36.Location = New System.Drawing.Point(290, 202)
        Me.delivery_Button36.Name = "delivery_Button36"
        Me.delivery_Button36.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button36.TabIndex = 1134
        Me.delivery_Button36.Text = "4"
        Me.delivery_Button36.UseVisualStyleBackColor = False
        '
        'delivery_Button11
        '
        Me.delivery_Button11.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button11.FlatAppearance.BorderSize = 0
        Me.delivery_Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button11.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button11.Location = New System.Drawing.Point(510, 370)
        Me.delivery_Button11.Name = "delivery_Button11"
        Me.delivery_Button11.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button11.TabIndex = 1116
        Me.delivery_Button11.Text = "N"
        Me.delivery_Button11.UseVisualStyleBackColor = False
        '
        'delivery_Button37
        '
        Me.delivery_Button37.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button37.FlatAppearance.BorderSize = 0
        Me.delivery_Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button37.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button37.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button37.Location = New System.Drawing.Point(209, 202)
        Me.delivery_Button37.Name = "delivery_Button37"
        Me.delivery_Button37.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button37.TabIndex = 1133
        Me.delivery_Button37.Text = "3"
        Me.delivery_Button37.UseVisualStyleBackColor = False
        '
        'delivery_Button17
        '
        Me.delivery_Button17.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button17.FlatAppearance.BorderSize = 0
        Me.delivery_Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button17.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button17.Location = New System.Drawing.Point(695, 258)
        Me.delivery_Button17.Name = "delivery_Button17"
        Me.delivery_Button17.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button17.TabIndex = 1126
        Me.delivery_Button17.Text = "O"
        Me.delivery_Button17.UseVisualStyleBackColor = False
        '
        'delivery_Button38
        '
        Me.delivery_Button38.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button38.FlatAppearance.BorderSize = 0
        Me.delivery_Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button38.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button38.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button38.Location = New System.Drawing.Point(128, 202)
        Me.delivery_Button38.Name = "delivery_Button38"
        Me.delivery_Button38.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button38.TabIndex = 1132
        Me.delivery_Button38.Text = "2"
        Me.delivery_Button38.UseVisualStyleBackColor = False
        '
        'delivery_Button14
        '
        Me.delivery_Button14.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button14.FlatAppearance.BorderSize = 0
        Me.delivery_Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button14.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button14.Location = New System.Drawing.Point(267, 370)
        Me.delivery_Button14.Name = "delivery_Button14"
        Me.delivery_Button14.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button14.TabIndex = 1113
        Me.delivery_Button14.Text = "C"
        Me.delivery_Button14.UseVisualStyleBackColor = False
        '
        'delivery_Button39
        '
        Me.delivery_Button39.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button39.FlatAppearance.BorderSize = 0
        Me.delivery_Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button39.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button39.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button39.Location = New System.Drawing.Point(47, 202)
        Me.delivery_Button39.Name = "delivery_Button39"
        Me.delivery_Button39.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button39.TabIndex = 1131
        Me.delivery_Button39.Text = "1"
        Me.delivery_Button39.UseVisualStyleBackColor = False
        '
        'delivery_Button3
        '
        Me.delivery_Button3.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button3.FlatAppearance.BorderSize = 0
        Me.delivery_Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button3.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button3.Location = New System.Drawing.Point(66, 314)
        Me.delivery_Button3.Name = "delivery_Button3"
        Me.delivery_Button3.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button3.TabIndex = 1102
        Me.delivery_Button3.Text = "A"
        Me.delivery_Button3.UseVisualStyleBackColor = False
        '
        'delivery_Button28
        '
        Me.delivery_Button28.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button28.FlatAppearance.BorderSize = 0
        Me.delivery_Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button28.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button28.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button28.Location = New System.Drawing.Point(510, 426)
        Me.delivery_Button28.Name = "delivery_Button28"
        Me.delivery_Button28.Size = New System.Drawing.Size(161, 55)
        Me.delivery_Button28.TabIndex = 1129
        Me.delivery_Button28.Text = "&Backspace"
        Me.delivery_Button28.UseVisualStyleBackColor = False
        '
        'delivery_Button12
        '
        Me.delivery_Button12.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button12.FlatAppearance.BorderSize = 0
        Me.delivery_Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button12.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button12.Location = New System.Drawing.Point(429, 370)
        Me.delivery_Button12.Name = "delivery_Button12"
        Me.delivery_Button12.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button12.TabIndex = 1115
        Me.delivery_Button12.Text = "B"
        Me.delivery_Button12.UseVisualStyleBackColor = False
        '
        'delivery_Button27
        '
        Me.delivery_Button27.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button27.FlatAppearance.BorderSize = 0
        Me.delivery_Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button27.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button27.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button27.Location = New System.Drawing.Point(105, 426)
        Me.delivery_Button27.Name = "delivery_Button27"
        Me.delivery_Button27.Size = New System.Drawing.Size(404, 55)
        Me.delivery_Button27.TabIndex = 1128
        Me.delivery_Button27.Text = "SPACE"
        Me.delivery_Button27.UseVisualStyleBackColor = False
        '
        'delivery_Button26
        '
        Me.delivery_Button26.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button26.FlatAppearance.BorderSize = 0
        Me.delivery_Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button26.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button26.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button26.Location = New System.Drawing.Point(776, 258)
        Me.delivery_Button26.Name = "delivery_Button26"
        Me.delivery_Button26.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button26.TabIndex = 1127
        Me.delivery_Button26.Text = "P"
        Me.delivery_Button26.UseVisualStyleBackColor = False
        '
        'delivery_Button25
        '
        Me.delivery_Button25.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button25.FlatAppearance.BorderSize = 0
        Me.delivery_Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button25.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button25.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button25.Location = New System.Drawing.Point(47, 258)
        Me.delivery_Button25.Name = "delivery_Button25"
        Me.delivery_Button25.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button25.TabIndex = 1118
        Me.delivery_Button25.Text = "Q"
        Me.delivery_Button25.UseVisualStyleBackColor = False
        '
        'delivery_Button13
        '
        Me.delivery_Button13.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button13.FlatAppearance.BorderSize = 0
        Me.delivery_Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button13.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button13.Location = New System.Drawing.Point(348, 370)
        Me.delivery_Button13.Name = "delivery_Button13"
        Me.delivery_Button13.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button13.TabIndex = 1114
        Me.delivery_Button13.Text = "V"
        Me.delivery_Button13.UseVisualStyleBackColor = False
        '
        't_name
        '
        Me.t_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_name.Font = New System.Drawing.Font("Segoe UI", 16.25!)
        Me.t_name.ForeColor = System.Drawing.Color.White
        Me.t_name.Location = New System.Drawing.Point(47, 89)
        Me.t_name.Multiline = True
        Me.t_name.Name = "t_name"
        Me.t_name.Size = New System.Drawing.Size(809, 107)
        Me.t_name.TabIndex = 1101
        '
        'lblInformation
        '
        Me.lblInformation.AutoSize = True
        Me.lblInformation.BackColor = System.Drawing.Color.Transparent
        Me.lblInformation.Font = New System.Drawing.Font("Segoe UI", 14.75!)
        Me.lblInformation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblInformation.Location = New System.Drawing.Point(42, 58)
        Me.lblInformation.Name = "lblInformation"
        Me.lblInformation.Size = New System.Drawing.Size(278, 28)
        Me.lblInformation.TabIndex = 1100
        Me.lblInformation.Text = "Enter valid reason for deleting:"
        '
        'btnPrintReport
        '
        Me.btnPrintReport.BackColor = System.Drawing.Color.Transparent
        Me.btnPrintReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPrintReport.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnPrintReport.FlatAppearance.BorderSize = 2
        Me.btnPrintReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnPrintReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnPrintReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintReport.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.btnPrintReport.ForeColor = System.Drawing.Color.Transparent
        Me.btnPrintReport.Location = New System.Drawing.Point(688, 455)
        Me.btnPrintReport.Name = "btnPrintReport"
        Me.btnPrintReport.Size = New System.Drawing.Size(169, 94)
        Me.btnPrintReport.TabIndex = 1099
        Me.btnPrintReport.Text = "&Save!"
        Me.btnPrintReport.UseVisualStyleBackColor = False
        '
        'frmDeleteOrderNotes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(920, 630)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmDeleteOrderNotes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Away Logs | ELRODEX POS"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button41 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button40 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button22 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button21 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button23 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button7 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button8 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button20 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button24 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button6 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button9 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button19 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button1 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button16 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button31 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button5 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button32 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button10 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button33 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button18 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button34 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button15 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button35 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button4 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button36 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button11 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button37 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button17 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button38 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button14 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button39 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button3 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button28 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button12 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button27 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button26 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button25 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button13 As System.Windows.Forms.Button
    Friend WithEvents t_name As System.Windows.Forms.TextBox
    Friend WithEvents lblInformation As System.Windows.Forms.Label
    Friend WithEvents btnPrintReport As System.Windows.Forms.Button
End Class
