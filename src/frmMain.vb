Imports System.Data.SqlClient
Imports System.Math
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports Tyro.Integ
Imports System.Management
Imports Microsoft.Office.Interop
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'Label2_delivery
        '
        Me.Label2_delivery.AutoSize = True
        Me.Label2_delivery.BackColor = System.Drawing.Color.Transparent
        Me.Label2_delivery.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_delivery.ForeColor = System.Drawing.Color.White
        Me.Label2_delivery.Location = New System.Drawing.Point(275, 199)
        Me.Label2_delivery.Name = "Label2_delivery"
        Me.Label2_delivery.Size = New System.Drawing.Size(72, 16)
        Me.Label2_delivery.TabIndex = 1027
        Me.Label2_delivery.Text = "Address 1:"
        '
        'delivery_Button23
        '
        Me.delivery_Button23.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button23.FlatAppearance.BorderSize = 0
        Me.delivery_Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button23.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button23.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button23.Location = New System.Drawing.Point(172, 396)
        Me.delivery_Button23.Name = "delivery_Button23"
        Me.delivery_Button23.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button23.TabIndex = 999
        Me.delivery_Button23.Text = "E"
        Me.delivery_Button23.UseVisualStyleBackColor = False
        Me.delivery_Button23.Visible = False
        '
        'rd3_delivery
        '
        Me.rd3_delivery.AutoSize = True
        Me.rd3_delivery.Font = New System.Drawing.Font("Segoe UI", 15.25!)
        Me.rd3_delivery.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rd3_delivery.Location = New System.Drawing.Point(658, 66)
        Me.rd3_delivery.Name = "rd3_delivery"
        Me.rd3_delivery.Size = New System.Drawing.Size(105, 34)
        Me.rd3_delivery.TabIndex = 1026
        Me.rd3_delivery.Text = "Delivery"
        Me.rd3_delivery.UseVisualStyleBackColor = True
        '
        'delivery_Button7
        '
        Me.delivery_Button7.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button7.FlatAppearance.BorderSize = 0
        Me.delivery_Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button7.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button7.Location = New System.Drawing.Point(353, 452)
        Me.delivery_Button7.Name = "delivery_Button7"
        Me.delivery_Button7.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button7.TabIndex = 985
        Me.delivery_Button7.Text = "G"
        Me.delivery_Button7.UseVisualStyleBackColor = False
        Me.delivery_Button7.Visible = False
        '
        'rd2_delivery
        '
        Me.rd2_delivery.AutoSize = True
        Me.rd2_delivery.Font = New System.Drawing.Font("Segoe UI", 15.25!)
        Me.rd2_delivery.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rd2_delivery.Location = New System.Drawing.Point(503, 66)
        Me.rd2_delivery.Name = "rd2_delivery"
        Me.rd2_delivery.Size = New System.Drawing.Size(100, 34)
        Me.rd2_delivery.TabIndex = 1025
        Me.rd2_delivery.Text = "Pick Up"
        Me.rd2_delivery.UseVisualStyleBackColor = True
        '
        'delivery_Button8
        '
        Me.delivery_Button8.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button8.FlatAppearance.BorderSize = 0
        Me.delivery_Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button8.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button8.Location = New System.Drawing.Point(596, 452)
        Me.delivery_Button8.Name = "delivery_Button8"
        Me.delivery_Button8.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button8.TabIndex = 988
        Me.delivery_Button8.Text = "K"
        Me.delivery_Button8.UseVisualStyleBackColor = False
        Me.delivery_Button8.Visible = False
        '
        'rd1_delivery
        '
        Me.rd1_delivery.AutoSize = True
        Me.rd1_delivery.Checked = True
        Me.rd1_delivery.Font = New System.Drawing.Font("Segoe UI", 15.25!)
        Me.rd1_delivery.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.rd1_delivery.Location = New System.Drawing.Point(105, 66)
        Me.rd1_delivery.Name = "rd1_delivery"
        Me.rd1_delivery.Size = New System.Drawing.Size(166, 34)
        Me.rd1_delivery.TabIndex = 1024
        Me.rd1_delivery.TabStop = True
        Me.rd1_delivery.Text = "Order Number"
        Me.rd1_delivery.UseVisualStyleBackColor = True
        '
        'delivery_Button20
        '
        Me.delivery_Button20.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button20.FlatAppearance.BorderSize = 0
        Me.delivery_Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button20.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button20.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button20.Location = New System.Drawing.Point(415, 396)
        Me.delivery_Button20.Name = "delivery_Button20"
        Me.delivery_Button20.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button20.TabIndex = 1002
        Me.delivery_Button20.Text = "Y"
        Me.delivery_Button20.UseVisualStyleBackColor = False
        Me.delivery_Button20.Visible = False
        '
        't_address3_delivery
        '
        Me.t_address3_delivery.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_address3_delivery.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_address3_delivery.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.t_address3_delivery.ForeColor = System.Drawing.Color.White
        Me.t_address3_delivery.Location = New System.Drawing.Point(353, 219)
        Me.t_address3_delivery.Name = "t_address3_delivery"
        Me.t_address3_delivery.Size = New System.Drawing.Size(243, 29)
        Me.t_address3_delivery.TabIndex = 1022
        '
        'delivery_Button24
        '
        Me.delivery_Button24.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button24.FlatAppearance.BorderSize = 0
        Me.delivery_Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button24.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button24.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button24.Location = New System.Drawing.Point(91, 396)
        Me.delivery_Button24.Name = "delivery_Button24"
        Me.delivery_Button24.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button24.TabIndex = 998
        Me.delivery_Button24.Text = "W"
        Me.delivery_Button24.UseVisualStyleBackColor = False
        Me.delivery_Button24.Visible = False
        '
        't_address2_delivery
        '
        Me.t_address2_delivery.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_address2_delivery.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_address2_delivery.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.t_address2_delivery.ForeColor = System.Drawing.Color.White
        Me.t_address2_delivery.Location = New System.Drawing.Point(353, 189)
        Me.t_address2_delivery.Name = "t_address2_delivery"
        Me.t_address2_delivery.Size = New System.Drawing.Size(243, 29)
        Me.t_address2_delivery.TabIndex = 1021
        '
        'delivery_Button6
        '
        Me.delivery_Button6.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button6.FlatAppearance.BorderSize = 0
        Me.delivery_Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button6.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button6.Location = New System.Drawing.Point(272, 452)
        Me.delivery_Button6.Name = "delivery_Button6"
        Me.delivery_Button6.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button6.TabIndex = 984
        Me.delivery_Button6.Text = "F"
        Me.delivery_Button6.UseVisualStyleBackColor = False
        Me.delivery_Button6.Visible = False
        '
        't_address1_delivery
        '
        Me.t_address1_delivery.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_address1_delivery.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_address1_delivery.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_address1_delivery.ForeColor = System.Drawing.Color.White
        Me.t_address1_delivery.Location = New System.Drawing.Point(353, 159)
        Me.t_address1_delivery.Name = "t_address1_delivery"
        Me.t_address1_delivery.Size = New System.Drawing.Size(182, 29)
        Me.t_address1_delivery.TabIndex = 1020
        '
        'delivery_Button9
        '
        Me.delivery_Button9.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button9.FlatAppearance.BorderSize = 0
        Me.delivery_Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button9.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button9.Location = New System.Drawing.Point(677, 452)
        Me.delivery_Button9.Name = "delivery_Button9"
        Me.delivery_Button9.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button9.TabIndex = 989
        Me.delivery_Button9.Text = "L"
        Me.delivery_Button9.UseVisualStyleBackColor = False
        Me.delivery_Button9.Visible = False
        '
        'lbl1_delivery
        '
        Me.lbl1_delivery.AutoSize = True
        Me.lbl1_delivery.BackColor = System.Drawing.Color.Transparent
        Me.lbl1_delivery.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1_delivery.ForeColor = System.Drawing.Color.White
        Me.lbl1_delivery.Location = New System.Drawing.Point(239, 169)
        Me.lbl1_delivery.Name = "lbl1_delivery"
        Me.lbl1_delivery.Size = New System.Drawing.Size(108, 16)
        Me.lbl1_delivery.TabIndex = 1023
        Me.lbl1_delivery.Text = "Customer Name:"
        '
        'delivery_Button19
        '
        Me.delivery_Button19.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button19.FlatAppearance.BorderSize = 0
        Me.delivery_Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button19.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button19.Location = New System.Drawing.Point(496, 396)
        Me.delivery_Button19.Name = "delivery_Button19"
        Me.delivery_Button19.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button19.TabIndex = 1003
        Me.delivery_Button19.Text = "U"
        Me.delivery_Button19.UseVisualStyleBackColor = False
        Me.delivery_Button19.Visible = False
        '
        'delivery_Button1
        '
        Me.delivery_Button1.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button1.FlatAppearance.BorderSize = 0
        Me.delivery_Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button1.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button1.Location = New System.Drawing.Point(739, 340)
        Me.delivery_Button1.Name = "delivery_Button1"
        Me.delivery_Button1.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button1.TabIndex = 1009
        Me.delivery_Button1.Text = "0"
        Me.delivery_Button1.UseVisualStyleBackColor = False
        Me.delivery_Button1.Visible = False
        '
        'delivery_Button16
        '
        Me.delivery_Button16.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button16.FlatAppearance.BorderSize = 0
        Me.delivery_Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button16.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button16.Location = New System.Drawing.Point(68, 508)
        Me.delivery_Button16.Name = "delivery_Button16"
        Me.delivery_Button16.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button16.TabIndex = 990
        Me.delivery_Button16.Text = "Z"
        Me.delivery_Button16.UseVisualStyleBackColor = False
        Me.delivery_Button16.Visible = False
        '
        'delivery_Button31
        '
        Me.delivery_Button31.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button31.FlatAppearance.BorderSize = 0
        Me.delivery_Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button31.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button31.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button31.Location = New System.Drawing.Point(658, 340)
        Me.delivery_Button31.Name = "delivery_Button31"
        Me.delivery_Button31.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button31.TabIndex = 1018
        Me.delivery_Button31.Text = "9"
        Me.delivery_Button31.UseVisualStyleBackColor = False
        Me.delivery_Button31.Visible = False
        '
        'delivery_Button5
        '
        Me.delivery_Button5.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button5.FlatAppearance.BorderSize = 0
        Me.delivery_Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button5.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button5.Location = New System.Drawing.Point(191, 452)
        Me.delivery_Button5.Name = "delivery_Button5"
        Me.delivery_Button5.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button5.TabIndex = 983
        Me.delivery_Button5.Text = "D"
        Me.delivery_Button5.UseVisualStyleBackColor = False
        Me.delivery_Button5.Visible = False
        '
        'delivery_Button32
        '
        Me.delivery_Button32.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button32.FlatAppearance.BorderSize = 0
        Me.delivery_Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button32.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button32.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button32.Location = New System.Drawing.Point(577, 340)
        Me.delivery_Button32.Name = "delivery_Button32"
        Me.delivery_Button32.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button32.TabIndex = 1017
        Me.delivery_Button32.Text = "8"
        Me.delivery_Button32.UseVisualStyleBackColor = False
        Me.delivery_Button32.Visible = False
        '
        'delivery_Button10
        '
        Me.delivery_Button10.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button10.FlatAppearance.BorderSize = 0
        Me.delivery_Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button10.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button10.Location = New System.Drawing.Point(554, 508)
        Me.delivery_Button10.Name = "delivery_Button10"
        Me.delivery_Button10.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button10.TabIndex = 996
        Me.delivery_Button10.Text = "M"
        Me.delivery_Button10.UseVisualStyleBackColor = False
        Me.delivery_Button10.Visible = False
        '
        'delivery_Button33
        '
        Me.delivery_Button33.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button33.FlatAppearance.BorderSize = 0
        Me.delivery_Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button33.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button33.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button33.Location = New System.Drawing.Point(496, 340)
        Me.delivery_Button33.Name = "delivery_Button33"
        Me.delivery_Button33.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button33.TabIndex = 1016
        Me.delivery_Button33.Text = "7"
        Me.delivery_Button33.UseVisualStyleBackColor = False
        Me.delivery_Button33.Visible = False
        '
        'delivery_Button18
        '
        Me.delivery_Button18.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button18.FlatAppearance.BorderSize = 0
        Me.delivery_Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button18.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button18.Location = New System.Drawing.Point(577, 396)
        Me.delivery_Button18.Name = "delivery_Button18"
        Me.delivery_Button18.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button18.TabIndex = 1004
        Me.delivery_Button18.Text = "I"
        Me.delivery_Button18.UseVisualStyleBackColor = False
        Me.delivery_Button18.Visible = False
        '
        'delivery_Button34
        '
        Me.delivery_Button34.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button34.FlatAppearance.BorderSize = 0
        Me.delivery_Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button34.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button34.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button34.Location = New System.Drawing.Point(415, 340)
        Me.delivery_Button34.Name = "delivery_Button34"
        Me.delivery_Button34.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button34.TabIndex = 1015
        Me.delivery_Button34.Text = "6"
        Me.delivery_Button34.UseVisualStyleBackColor = False
        Me.delivery_Button34.Visible = False
        '
        'delivery_Button15
        '
        Me.delivery_Button15.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button15.FlatAppearance.BorderSize = 0
        Me.delivery_Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button15.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button15.Location = New System.Drawing.Point(149, 508)
        Me.delivery_Button15.Name = "delivery_Button15"
        Me.delivery_Button15.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button15.TabIndex = 991
        Me.delivery_Button15.Text = "X"
        Me.delivery_Button15.UseVisualStyleBackColor = False
        Me.delivery_Button15.Visible = False
        '
        'delivery_Button35
        '
        Me.delivery_Button35.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button35.FlatAppearance.BorderSize = 0
        Me.delivery_Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button35.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button35.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button35.Location = New System.Drawing.Point(334, 340)
        Me.delivery_Button35.Name = "delivery_Button35"
        Me.delivery_Button35.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button35.TabIndex = 1014
        Me.delivery_Button35.Text = "5"
        Me.delivery_Button35.UseVisualStyleBackColor = False
        Me.delivery_Button35.Visible = False
        '
        'delivery_Button4
        '
        Me.delivery_Button4.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button4.FlatAppearance.BorderSize = 0
        Me.delivery_Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button4.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button4.Location = New System.Drawing.Point(110, 452)
        Me.delivery_Button4.Name = "delivery_Button4"
        Me.delivery_Button4.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button4.TabIndex = 982
        Me.delivery_Button4.Text = "S"
        Me.delivery_Button4.UseVisualStyleBackColor = False
        Me.delivery_Button4.Visible = False
        '
        'delivery_Button36
        '
        Me.delivery_Button36.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button36.FlatAppearance.BorderSize = 0
        Me.delivery_Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button36.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button36.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button36.Location = New System.Drawing.Point(253, 340)
        Me.delivery_Button36.Name = "delivery_Button36"
        Me.delivery_Button36.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button36.TabIndex = 1013
        Me.delivery_Button36.Text = "4"
        Me.delivery_Button36.UseVisualStyleBackColor = False
        Me.delivery_Button36.Visible = False
        '
        'delivery_Button11
        '
        Me.delivery_Button11.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button11.FlatAppearance.BorderSize = 0
        Me.delivery_Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button11.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button11.Location = New System.Drawing.Point(473, 508)
        Me.delivery_Button11.Name = "delivery_Button11"
        Me.delivery_Button11.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button11.TabIndex = 995
        Me.delivery_Button11.Text = "N"
        Me.delivery_Button11.UseVisualStyleBackColor = False
        Me.delivery_Button11.Visible = False
        '
        'delivery_Button37
        '
        Me.delivery_Button37.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button37.FlatAppearance.BorderSize = 0
        Me.delivery_Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button37.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button37.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button37.Location = New System.Drawing.Point(172, 340)
        Me.delivery_Button37.Name = "delivery_Button37"
        Me.delivery_Button37.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button37.TabIndex = 1012
        Me.delivery_Button37.Text = "3"
        Me.delivery_Button37.UseVisualStyleBackColor = False
        Me.delivery_Button37.Visible = False
        '
        'delivery_Button17
        '
        Me.delivery_Button17.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button17.FlatAppearance.BorderSize = 0
        Me.delivery_Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button17.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button17.Location = New System.Drawing.Point(658, 396)
        Me.delivery_Button17.Name = "delivery_Button17"
        Me.delivery_Button17.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button17.TabIndex = 1005
        Me.delivery_Button17.Text = "O"
        Me.delivery_Button17.UseVisualStyleBackColor = False
        Me.delivery_Button17.Visible = False
        '
        'delivery_Button38
        '
        Me.delivery_Button38.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button38.FlatAppearance.BorderSize = 0
        Me.delivery_Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button38.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button38.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button38.Location = New System.Drawing.Point(91, 340)
        Me.delivery_Button38.Name = "delivery_Button38"
        Me.delivery_Button38.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button38.TabIndex = 1011
        Me.delivery_Button38.Text = "2"
        Me.delivery_Button38.UseVisualStyleBackColor = False
        Me.delivery_Button38.Visible = False
        '
        'delivery_Button14
        '
        Me.delivery_Button14.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button14.FlatAppearance.BorderSize = 0
        Me.delivery_Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button14.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button14.Location = New System.Drawing.Point(230, 508)
        Me.delivery_Button14.Name = "delivery_Button14"
        Me.delivery_Button14.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button14.TabIndex = 992
        Me.delivery_Button14.Text = "C"
        Me.delivery_Button14.UseVisualStyleBackColor = False
        Me.delivery_Button14.Visible = False
        '
        'delivery_Button39
        '
        Me.delivery_Button39.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button39.FlatAppearance.BorderSize = 0
        Me.delivery_Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button39.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button39.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button39.Location = New System.Drawing.Point(10, 340)
        Me.delivery_Button39.Name = "delivery_Button39"
        Me.delivery_Button39.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button39.TabIndex = 1010
        Me.delivery_Button39.Text = "1"
        Me.delivery_Button39.UseVisualStyleBackColor = False
        Me.delivery_Button39.Visible = False
        '
        'delivery_Button3
        '
        Me.delivery_Button3.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button3.FlatAppearance.BorderSize = 0
        Me.delivery_Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button3.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button3.Location = New System.Drawing.Point(29, 452)
        Me.delivery_Button3.Name = "delivery_Button3"
        Me.delivery_Button3.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button3.TabIndex = 981
        Me.delivery_Button3.Text = "A"
        Me.delivery_Button3.UseVisualStyleBackColor = False
        Me.delivery_Button3.Visible = False
        '
        'delivery_Button28
        '
        Me.delivery_Button28.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button28.FlatAppearance.BorderSize = 0
        Me.delivery_Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button28.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button28.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button28.Location = New System.Drawing.Point(473, 564)
        Me.delivery_Button28.Name = "delivery_Button28"
        Me.delivery_Button28.Size = New System.Drawing.Size(161, 55)
        Me.delivery_Button28.TabIndex = 1008
        Me.delivery_Button28.Text = "&Backspace"
        Me.delivery_Button28.UseVisualStyleBackColor = False
        Me.delivery_Button28.Visible = False
        '
        'delivery_Button12
        '
        Me.delivery_Button12.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button12.FlatAppearance.BorderSize = 0
        Me.delivery_Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button12.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button12.Location = New System.Drawing.Point(392, 508)
        Me.delivery_Button12.Name = "delivery_Button12"
        Me.delivery_Button12.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button12.TabIndex = 994
        Me.delivery_Button12.Text = "B"
        Me.delivery_Button12.UseVisualStyleBackColor = False
        Me.delivery_Button12.Visible = False
        '
        'delivery_Button27
        '
        Me.delivery_Button27.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button27.FlatAppearance.BorderSize = 0
        Me.delivery_Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button27.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button27.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button27.Location = New System.Drawing.Point(149, 564)
        Me.delivery_Button27.Name = "delivery_Button27"
        Me.delivery_Button27.Size = New System.Drawing.Size(323, 55)
        Me.delivery_Button27.TabIndex = 1007
        Me.delivery_Button27.Text = "SPACE"
        Me.delivery_Button27.UseVisualStyleBackColor = False
        Me.delivery_Button27.Visible = False
        '
        'delivery_Button26
        '
        Me.delivery_Button26.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button26.FlatAppearance.BorderSize = 0
        Me.delivery_Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button26.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button26.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button26.Location = New System.Drawing.Point(739, 396)
        Me.delivery_Button26.Name = "delivery_Button26"
        Me.delivery_Button26.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button26.TabIndex = 1006
        Me.delivery_Button26.Text = "P"
        Me.delivery_Button26.UseVisualStyleBackColor = False
        Me.delivery_Button26.Visible = False
        '
        'delivery_Button25
        '
        Me.delivery_Button25.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button25.FlatAppearance.BorderSize = 0
        Me.delivery_Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button25.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button25.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button25.Location = New System.Drawing.Point(10, 396)
        Me.delivery_Button25.Name = "delivery_Button25"
        Me.delivery_Button25.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button25.TabIndex = 997
        Me.delivery_Button25.Text = "Q"
        Me.delivery_Button25.UseVisualStyleBackColor = False
        Me.delivery_Button25.Visible = False
        '
        'delivery_Button13
        '
        Me.delivery_Button13.BackColor = System.Drawing.SystemColors.Control
        Me.delivery_Button13.FlatAppearance.BorderSize = 0
        Me.delivery_Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delivery_Button13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delivery_Button13.ForeColor = System.Drawing.Color.Black
        Me.delivery_Button13.Location = New System.Drawing.Point(311, 508)
        Me.delivery_Button13.Name = "delivery_Button13"
        Me.delivery_Button13.Size = New System.Drawing.Size(80, 55)
        Me.delivery_Button13.TabIndex = 993
        Me.delivery_Button13.Text = "V"
        Me.delivery_Button13.UseVisualStyleBackColor = False
        Me.delivery_Button13.Visible = False
        '
        'xPanel_Customer
        '
        Me.xPanel_Customer.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.xPanel_Customer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xPanel_Customer.Controls.Add(Me.inner_Customer)
        Me.xPanel_Customer.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_Customer.Name = "xPanel_Customer"
        Me.xPanel_Customer.Size = New System.Drawing.Size(858, 630)
        Me.xPanel_Customer.TabIndex = 890
        '
        'inner_Customer
        '
        Me.inner_Customer.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.inner_Customer.Controls.Add(Me.btnAddNewCustomer)
        Me.inner_Customer.Controls.Add(Me.cboSearchOption_customer)
        Me.inner_Customer.Controls.Add(Me.btnCancel_customer)
        Me.inner_Customer.Controls.Add(Me.btnSearch_customer)
        Me.inner_Customer.Controls.Add(Me.Label2_customer)
        Me.inner_Customer.Controls.Add(Me.lbl5_customer)
        Me.inner_Customer.Controls.Add(Me.t_search_customer)
        Me.inner_Customer.Controls.Add(Me.Label1_customer)
        Me.inner_Customer.Controls.Add(Me.btnSave_customer)
        Me.inner_Customer.Controls.Add(Me.customer_Button41)
        Me.inner_Customer.Controls.Add(Me.lbl4_customer)
        Me.inner_Customer.Controls.Add(Me.customer_Button40)
        Me.inner_Customer.Controls.Add(Me.lbl3_customer)
        Me.inner_Customer.Controls.Add(Me.customer_Button22)
        Me.inner_Customer.Controls.Add(Me.dgSearchResults)
        Me.inner_Customer.Controls.Add(Me.customer_Button21)
        Me.inner_Customer.Controls.Add(Me.lbl2_customer)
        Me.inner_Customer.Controls.Add(Me.customer_Button23)
        Me.inner_Customer.Controls.Add(Me.customer_Button1)
        Me.inner_Customer.Controls.Add(Me.customer_Button7)
        Me.inner_Customer.Controls.Add(Me.lbl1_customer)
        Me.inner_Customer.Controls.Add(Me.customer_Button8)
        Me.inner_Customer.Controls.Add(Me.customer_Button31)
        Me.inner_Customer.Controls.Add(Me.customer_Button20)
        Me.inner_Customer.Controls.Add(Me.customer_Button32)
        Me.inner_Customer.Controls.Add(Me.customer_Button24)
        Me.inner_Customer.Controls.Add(Me.customer_Button33)
        Me.inner_Customer.Controls.Add(Me.customer_Button6)
        Me.inner_Customer.Controls.Add(Me.customer_Button34)
        Me.inner_Customer.Controls.Add(Me.customer_Button9)
        Me.inner_Customer.Controls.Add(Me.customer_Button35)
        Me.inner_Customer.Controls.Add(Me.customer_Button19)
        Me.inner_Customer.Controls.Add(Me.customer_Button36)
        Me.inner_Customer.Controls.Add(Me.customer_Button16)
        Me.inner_Customer.Controls.Add(Me.customer_Button37)
        Me.inner_Customer.Controls.Add(Me.customer_Button5)
        Me.inner_Customer.Controls.Add(Me.customer_Button38)
        Me.inner_Customer.Controls.Add(Me.customer_Button10)
        Me.inner_Customer.Controls.Add(Me.customer_Button39)
        Me.inner_Customer.Controls.Add(Me.customer_Button18)
        Me.inner_Customer.Controls.Add(Me.customer_Button28)
        Me.inner_Customer.Controls.Add(Me.customer_Button15)
        Me.inner_Customer.Controls.Add(Me.customer_Button27)
        Me.inner_Customer.Controls.Add(Me.customer_Button4)
        Me.inner_Customer.Controls.Add(Me.customer_Button25)
        Me.inner_Customer.Controls.Add(Me.customer_Button11)
        Me.inner_Customer.Controls.Add(Me.customer_Button13)
        Me.inner_Customer.Controls.Add(Me.customer_Button17)
        Me.inner_Customer.Controls.Add(Me.customer_Button26)
        Me.inner_Customer.Controls.Add(Me.customer_Button14)
        Me.inner_Customer.Controls.Add(Me.customer_Button12)
        Me.inner_Customer.Controls.Add(Me.customer_Button3)
        Me.inner_Customer.Location = New System.Drawing.Point(14, 0)
        Me.inner_Customer.Name = "inner_Customer"
        Me.inner_Customer.Size = New System.Drawing.Size(830, 630)
        Me.inner_Customer.TabIndex = 1104
        '
        'btnAddNewCustomer
        '
        Me.btnAddNewCustomer.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.btnAddNewCustomer.BackgroundImage = My.Resources.Resources.icon_Recall
        Me.btnAddNewCustomer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnAddNewCustomer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddNewCustomer.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddNewCustomer.ForeColor = System.Drawing.Color.Transparent
        Me.btnAddNewCustomer.Location = New System.Drawing.Point(599, 7)
        Me.btnAddNewCustomer.Name = "btnAddNewCustomer"
        Me.btnAddNewCustomer.Size = New System.Drawing.Size(121, 33)
        Me.btnAddNewCustomer.TabIndex = 1103
        Me.btnAddNewCustomer.Text = "Add New"
        Me.btnAddNewCustomer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAddNewCustomer.UseVisualStyleBackColor = False
        '
        'cboSearchOption_customer
        '
        Me.cboSearchOption_customer.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.cboSearchOption_customer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSearchOption_customer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboSearchOption_customer.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.cboSearchOption_customer.ForeColor = System.Drawing.Color.White
        Me.cboSearchOption_customer.FormattingEnabled = True
        Me.cboSearchOption_customer.Items.AddRange(New Object() {"Name / Phone Number", "Loyalty Card Number", "Show All"})
        Me.cboSearchOption_customer.Location = New System.Drawing.Point(129, 10)
        Me.cboSearchOption_customer.Name = "cboSearchOption_customer"
        Me.cboSearchOption_customer.Size = New System.Drawing.Size(168, 27)
        Me.cboSearchOption_customer.TabIndex = 1097
        '
        'btnCancel_customer
        '
        Me.btnCancel_customer.BackColor = System.Drawing.Color.White
        Me.btnCancel_customer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancel_customer.FlatAppearance.BorderSize = 0
        Me.btnCancel_customer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel_customer.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel_customer.ForeColor = System.Drawing.Color.Black
        Me.btnCancel_customer.Location = New System.Drawing.Point(742, 0)
        Me.btnCancel_customer.Name = "btnCancel_customer"
        Me.btnCancel_customer.Size = New System.Drawing.Size(87, 45)
        Me.btnCancel_customer.TabIndex = 774
        Me.btnCancel_customer.Text = "Cancel"
        Me.btnCancel_customer.UseVisualStyleBackColor = False
        '
        'btnSearch_customer
        '
        Me.btnSearch_customer.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.btnSearch_customer.BackgroundImage = My.Resources.Resources.doSearch
        Me.btnSearch_customer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSearch_customer.FlatAppearance.BorderSize = 0
        Me.btnSearch_customer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch_customer.ForeColor = System.Drawing.Color.Transparent
        Me.btnSearch_customer.Location = New System.Drawing.Point(556, 11)
        Me.btnSearch_customer.Name = "btnSearch_customer"
        Me.btnSearch_customer.Size = New System.Drawing.Size(25, 25)
        Me.btnSearch_customer.TabIndex = 1099
        Me.btnSearch_customer.UseVisualStyleBackColor = False
        '
        'Label2_customer
        '
        Me.Label2_customer.AutoSize = True
        Me.Label2_customer.BackColor = System.Drawing.Color.Transparent
        Me.Label2_customer.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_customer.ForeColor = System.Drawing.Color.White
        Me.Label2_customer.Location = New System.Drawing.Point(310, 15)
        Me.Label2_customer.Name = "Label2_customer"
        Me.Label2_customer.Size = New System.Drawing.Size(17, 17)
        Me.Label2_customer.TabIndex = 1101
        Me.Label2_customer.Text = "="
        '
        'lbl5_customer
        '
        Me.lbl5_customer.AutoSize = True
        Me.lbl5_customer.BackColor = System.Drawing.Color.Transparent
        Me.lbl5_customer.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5_customer.ForeColor = System.Drawing.Color.White
        Me.lbl5_customer.Location = New System.Drawing.Point(693, 48)
        Me.lbl5_customer.Name = "lbl5_customer"
        Me.lbl5_customer.Size = New System.Drawing.Size(49, 17)
        Me.lbl5_customer.TabIndex = 186
        Me.lbl5_customer.Text = "Mobile"
        '
        't_search_customer
        '
        Me.t_search_customer.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_search_customer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_search_customer.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_search_customer.ForeColor = System.Drawing.Color.White
        Me.t_search_customer.Location = New System.Drawing.Point(335, 9)
        Me.t_search_customer.Name = "t_search_customer"
        Me.t_search_customer.Size = New System.Drawing.Size(215, 29)
        Me.t_search_customer.TabIndex = 1098
        '
        'Label1_customer
        '
        Me.Label1_customer.AutoSize = True
        Me.Label1_customer.BackColor = System.Drawing.Color.Transparent
        Me.Label1_customer.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label1_customer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label1_customer.Location = New System.Drawing.Point(7, 15)
        Me.Label1_customer.Name = "Label1_customer"
        Me.Label1_customer.Size = New System.Drawing.Size(116, 17)
        Me.Label1_customer.TabIndex = 1100
        Me.Label1_customer.Text = "Search Customers:"
        '
        'btnSave_customer
        '
        Me.btnSave_customer.BackColor = System.Drawing.SystemColors.Control
        Me.btnSave_customer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSave_customer.FlatAppearance.BorderSize = 0
        Me.btnSave_customer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave_customer.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave_customer.ForeColor = System.Drawing.Color.Black
        Me.btnSave_customer.Location = New System.Drawing.Point(643, 527)
        Me.btnSave_customer.Name = "btnSave_customer"
        Me.btnSave_customer.Size = New System.Drawing.Size(179, 101)
        Me.btnSave_customer.TabIndex = 773
        Me.btnSave_customer.Text = "Save"
        Me.btnSave_customer.UseVisualStyleBackColor = False
        '
        'customer_Button41
        '
        Me.customer_Button41.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button41.FlatAppearance.BorderSize = 0
        Me.customer_Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button41.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button41.ForeColor = System.Drawing.Color.Black
        Me.customer_Button41.Location = New System.Drawing.Point(256, 420)
        Me.customer_Button41.Name = "customer_Button41"
        Me.customer_Button41.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button41.TabIndex = 1076
        Me.customer_Button41.Text = "R"
        Me.customer_Button41.UseVisualStyleBackColor = False
        Me.customer_Button41.Visible = False
        '
        'lbl4_customer
        '
        Me.lbl4_customer.AutoSize = True
        Me.lbl4_customer.BackColor = System.Drawing.Color.Transparent
        Me.lbl4_customer.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4_customer.ForeColor = System.Drawing.Color.White
        Me.lbl4_customer.Location = New System.Drawing.Point(493, 48)
        Me.lbl4_customer.Name = "lbl4_customer"
        Me.lbl4_customer.Size = New System.Drawing.Size(44, 17)
        Me.lbl4_customer.TabIndex = 185
        Me.lbl4_customer.Text = "E-mail"
        '
        'customer_Button40
        '
        Me.customer_Button40.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button40.FlatAppearance.BorderSize = 0
        Me.customer_Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button40.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button40.ForeColor = System.Drawing.Color.Black
        Me.customer_Button40.Location = New System.Drawing.Point(437, 471)
        Me.customer_Button40.Name = "customer_Button40"
        Me.customer_Button40.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button40.TabIndex = 1062
        Me.customer_Button40.Text = "H"
        Me.customer_Button40.UseVisualStyleBackColor = False
        Me.customer_Button40.Visible = False
        '
        'lbl3_customer
        '
        Me.lbl3_customer.AutoSize = True
        Me.lbl3_customer.BackColor = System.Drawing.Color.Transparent
        Me.lbl3_customer.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3_customer.ForeColor = System.Drawing.Color.White
        Me.lbl3_customer.Location = New System.Drawing.Point(293, 48)
        Me.lbl3_customer.Name = "lbl3_customer"
        Me.lbl3_customer.Size = New System.Drawing.Size(43, 17)
        Me.lbl3_customer.TabIndex = 184
        Me.lbl3_customer.Text = "Name"
        '
        'customer_Button22
        '
        Me.customer_Button22.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button22.FlatAppearance.BorderSize = 0
        Me.customer_Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button22.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button22.ForeColor = System.Drawing.Color.Black
        Me.customer_Button22.Location = New System.Drawing.Point(518, 471)
        Me.customer_Button22.Name = "customer_Button22"
        Me.customer_Button22.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button22.TabIndex = 1063
        Me.customer_Button22.Text = "J"
        Me.customer_Button22.UseVisualStyleBackColor = False
        Me.customer_Button22.Visible = False
        '
        'dgSearchResults
        '
        Me.dgSearchResults.AllowDrop = True
        Me.dgSearchResults.AllowUserToAddRows = False
        Me.dgSearchResults.AllowUserToDeleteRows = False
        Me.dgSearchResults.AllowUserToOrderColumns = True
        Me.dgSearchResults.AllowUserToResizeColumns = False
        Me.dgSearchResults.AllowUserToResizeRows = False
        Me.dgSearchResults.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.dgSearchResults.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgSearchResults.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgSearchResults.ColumnHeadersVisible = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgSearchResults.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgSearchResults.Location = New System.Drawing.Point(43, 74)
        Me.dgSearchResults.Name = "dgSearchResults"
        Me.dgSearchResults.ReadOnly = True
        Me.dgSearchResults.RowHeadersVisible = False
        Me.dgSearchResults.RowTemplate.Height = 30
        Me.dgSearchResults.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgSearchResults.Size = New System.Drawing.Size(749, 301)
        Me.dgSearchResults.TabIndex = 1095
        '
        'customer_Button21
        '
        Me.customer_Button21.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button21.FlatAppearance.BorderSize = 0
        Me.customer_Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button21.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button21.ForeColor = System.Drawing.Color.Black
        Me.customer_Button21.Location = New System.Drawing.Point(337, 420)
        Me.customer_Button21.Name = "customer_Button21"
        Me.customer_Button21.Size = New System.Drawing.Size(80, 50)
        Me.customer_Button21.TabIndex = 1077
        Me.customer_Button21.Text = "T"
        Me.customer_Button21.UseVisualStyleBackColor = False
        Me.customer_Button21.Visible = False
        '
        'lbl2_customer
        '
        Me.lbl2_customer.AutoSize = True
        Me.lbl2_customer.BackColor = System.Drawing.Color.Transparent
        Me.lbl2_customer.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2_customer.ForeColor = System.Drawing.Color.White
        Me.lbl2_customer.Location = New System.Drawing.Point(143, 48)
        Me.lbl2_customer.Name = "lbl2_customer"
        Me.lbl2_customer.Size = New System.Drawing.Size(63, 17)
        Me.lbl2_customer.TabIndex = 183
        Me.lbl2_customer.Text = "Company"
        '
        'customer_Button23
        '
        Me.customer_Button23.BackColor = System.Drawing.SystemColors.Control
        Me.customer_Button23.FlatAppearance.BorderSize = 0
        Me.customer_Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customer_Button23.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_Button23.ForeColor = System.Drawing.Color.Black
        Me.customer_Button23.Location = New System.Drawing.Point(175, 420)
        Me.customer_Button23.Name = "customer_Button23"
    End Sub
End Class
