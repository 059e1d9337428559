<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPeekBooReservation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPeekBooReservation))
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btn_sun_5 = New System.Windows.Forms.Button
        Me.btn_sat_6 = New System.Windows.Forms.Button
        Me.btn_sat_7 = New System.Windows.Forms.Button
        Me.btn_sun_2 = New System.Windows.Forms.Button
        Me.btn_sun_3 = New System.Windows.Forms.Button
        Me.btn_sun_4 = New System.Windows.Forms.Button
        Me.btn_sun_1 = New System.Windows.Forms.Button
        Me.btn_sat_2 = New System.Windows.Forms.Button
        Me.btn_sat_3 = New System.Windows.Forms.Button
        Me.btn_sat_4 = New System.Windows.Forms.Button
        Me.btn_sat_5 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btn_sat_1 = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.White
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Location = New System.Drawing.Point(552, 335)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(67, 44)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 15.75!)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(25, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(123, 30)
        Me.Label5.TabIndex = 823
        Me.Label5.Text = "Peek-A-Boo"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel1.Controls.Add(Me.btn_sun_5)
        Me.Panel1.Controls.Add(Me.btn_sat_6)
        Me.Panel1.Controls.Add(Me.btn_sat_7)
        Me.Panel1.Controls.Add(Me.btn_sun_2)
        Me.Panel1.Controls.Add(Me.btn_sun_3)
        Me.Panel1.Controls.Add(Me.btn_sun_4)
        Me.Panel1.Controls.Add(Me.btn_sun_1)
        Me.Panel1.Controls.Add(Me.btn_sat_2)
        Me.Panel1.Controls.Add(Me.btn_sat_3)
        Me.Panel1.Controls.Add(Me.btn_sat_4)
        Me.Panel1.Controls.Add(Me.btn_sat_5)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.btn_sat_1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Location = New System.Drawing.Point(16, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(668, 443)
        Me.Panel1.TabIndex = 871
        '
        'btn_sun_5
        '
        Me.btn_sun_5.BackColor = System.Drawing.Color.Transparent
        Me.btn_sun_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_sun_5.Enabled = False
        Me.btn_sun_5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sun_5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sun_5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sun_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_sun_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_sun_5.ForeColor = System.Drawing.Color.Transparent
        Me.btn_sun_5.Location = New System.Drawing.Point(395, 272)
        Me.btn_sun_5.Name = "btn_sun_5"
        Me.btn_sun_5.Size = New System.Drawing.Size(224, 41)
        Me.btn_sun_5.TabIndex = 878
        Me.btn_sun_5.Text = "4:00 > 5:00"
        Me.btn_sun_5.UseVisualStyleBackColor = False
        '
        'btn_sat_6
        '
        Me.btn_sat_6.BackColor = System.Drawing.Color.Transparent
        Me.btn_sat_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_sat_6.Enabled = False
        Me.btn_sat_6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sat_6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sat_6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sat_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_sat_6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_sat_6.ForeColor = System.Drawing.Color.Transparent
        Me.btn_sat_6.Location = New System.Drawing.Point(50, 319)
        Me.btn_sat_6.Name = "btn_sat_6"
        Me.btn_sat_6.Size = New System.Drawing.Size(224, 41)
        Me.btn_sat_6.TabIndex = 877
        Me.btn_sat_6.Text = "5:00 > 6:00"
        Me.btn_sat_6.UseVisualStyleBackColor = False
        '
        'btn_sat_7
        '
        Me.btn_sat_7.BackColor = System.Drawing.Color.Transparent
        Me.btn_sat_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_sat_7.Enabled = False
        Me.btn_sat_7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sat_7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sat_7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sat_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_sat_7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_sat_7.ForeColor = System.Drawing.Color.Transparent
        Me.btn_sat_7.Location = New System.Drawing.Point(50, 366)
        Me.btn_sat_7.Name = "btn_sat_7"
        Me.btn_sat_7.Size = New System.Drawing.Size(224, 41)
        Me.btn_sat_7.TabIndex = 876
        Me.btn_sat_7.Text = "6:30 > 7:30"
        Me.btn_sat_7.UseVisualStyleBackColor = False
        '
        'btn_sun_2
        '
        Me.btn_sun_2.BackColor = System.Drawing.Color.Transparent
        Me.btn_sun_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_sun_2.Enabled = False
        Me.btn_sun_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sun_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sun_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sun_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_sun_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_sun_2.ForeColor = System.Drawing.Color.Transparent
        Me.btn_sun_2.Location = New System.Drawing.Point(395, 130)
        Me.btn_sun_2.Name = "btn_sun_2"
        Me.btn_sun_2.Size = New System.Drawing.Size(224, 41)
        Me.btn_sun_2.TabIndex = 875
        Me.btn_sun_2.Text = "11:30 > 12:30"
        Me.btn_sun_2.UseVisualStyleBackColor = False
        '
        'btn_sun_3
        '
        Me.btn_sun_3.BackColor = System.Drawing.Color.Transparent
        Me.btn_sun_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_sun_3.Enabled = False
        Me.btn_sun_3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sun_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sun_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sun_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_sun_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_sun_3.ForeColor = System.Drawing.Color.Transparent
        Me.btn_sun_3.Location = New System.Drawing.Point(395, 177)
        Me.btn_sun_3.Name = "btn_sun_3"
        Me.btn_sun_3.Size = New System.Drawing.Size(224, 41)
        Me.btn_sun_3.TabIndex = 874
        Me.btn_sun_3.Text = "1 > 2"
        Me.btn_sun_3.UseVisualStyleBackColor = False
        '
        'btn_sun_4
        '
        Me.btn_sun_4.BackColor = System.Drawing.Color.Transparent
        Me.btn_sun_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_sun_4.Enabled = False
        Me.btn_sun_4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sun_4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sun_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sun_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_sun_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_sun_4.ForeColor = System.Drawing.Color.Transparent
        Me.btn_sun_4.Location = New System.Drawing.Point(395, 224)
        Me.btn_sun_4.Name = "btn_sun_4"
        Me.btn_sun_4.Size = New System.Drawing.Size(224, 41)
        Me.btn_sun_4.TabIndex = 873
        Me.btn_sun_4.Text = "2:30 > 3:30"
        Me.btn_sun_4.UseVisualStyleBackColor = False
        '
        'btn_sun_1
        '
        Me.btn_sun_1.BackColor = System.Drawing.Color.Transparent
        Me.btn_sun_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_sun_1.Enabled = False
        Me.btn_sun_1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sun_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sun_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sun_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_sun_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_sun_1.ForeColor = System.Drawing.Color.Transparent
        Me.btn_sun_1.Location = New System.Drawing.Point(395, 83)
        Me.btn_sun_1.Name = "btn_sun_1"
        Me.btn_sun_1.Size = New System.Drawing.Size(224, 41)
        Me.btn_sun_1.TabIndex = 872
        Me.btn_sun_1.Text = "10 > 11"
        Me.btn_sun_1.UseVisualStyleBackColor = False
        '
        'btn_sat_2
        '
        Me.btn_sat_2.BackColor = System.Drawing.Color.Transparent
        Me.btn_sat_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_sat_2.Enabled = False
        Me.btn_sat_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sat_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sat_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sat_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_sat_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_sat_2.ForeColor = System.Drawing.Color.Transparent
        Me.btn_sat_2.Location = New System.Drawing.Point(50, 131)
        Me.btn_sat_2.Name = "btn_sat_2"
        Me.btn_sat_2.Size = New System.Drawing.Size(224, 41)
        Me.btn_sat_2.TabIndex = 871
        Me.btn_sat_2.Text = "11:00 > 12:00"
        Me.btn_sat_2.UseVisualStyleBackColor = False
        '
        'btn_sat_3
        '
        Me.btn_sat_3.BackColor = System.Drawing.Color.Transparent
        Me.btn_sat_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_sat_3.Enabled = False
        Me.btn_sat_3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sat_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sat_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sat_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_sat_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_sat_3.ForeColor = System.Drawing.Color.Transparent
        Me.btn_sat_3.Location = New System.Drawing.Point(50, 178)
        Me.btn_sat_3.Name = "btn_sat_3"
        Me.btn_sat_3.Size = New System.Drawing.Size(224, 41)
        Me.btn_sat_3.TabIndex = 870
        Me.btn_sat_3.Text = "12:30 > 1:30"
        Me.btn_sat_3.UseVisualStyleBackColor = False
        '
        'btn_sat_4
        '
        Me.btn_sat_4.BackColor = System.Drawing.Color.Transparent
        Me.btn_sat_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_sat_4.Enabled = False
        Me.btn_sat_4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sat_4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sat_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sat_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_sat_4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_sat_4.ForeColor = System.Drawing.Color.Transparent
        Me.btn_sat_4.Location = New System.Drawing.Point(50, 225)
        Me.btn_sat_4.Name = "btn_sat_4"
        Me.btn_sat_4.Size = New System.Drawing.Size(224, 41)
        Me.btn_sat_4.TabIndex = 869
        Me.btn_sat_4.Text = "2:00 > 3:00"
        Me.btn_sat_4.UseVisualStyleBackColor = False
        '
        'btn_sat_5
        '
        Me.btn_sat_5.BackColor = System.Drawing.Color.Transparent
        Me.btn_sat_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_sat_5.Enabled = False
        Me.btn_sat_5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sat_5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sat_5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sat_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_sat_5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_sat_5.ForeColor = System.Drawing.Color.Transparent
        Me.btn_sat_5.Location = New System.Drawing.Point(50, 272)
        Me.btn_sat_5.Name = "btn_sat_5"
        Me.btn_sat_5.Size = New System.Drawing.Size(224, 41)
        Me.btn_sat_5.TabIndex = 868
        Me.btn_sat_5.Text = "3:30 > 4:30"
        Me.btn_sat_5.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(482, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 21)
        Me.Label2.TabIndex = 866
        Me.Label2.Text = "Sunday"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(116, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 21)
        Me.Label1.TabIndex = 865
        Me.Label1.Text = "Saturday"
        '
        'btn_sat_1
        '
        Me.btn_sat_1.BackColor = System.Drawing.Color.Transparent
        Me.btn_sat_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_sat_1.Enabled = False
        Me.btn_sat_1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sat_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sat_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_sat_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_sat_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_sat_1.ForeColor = System.Drawing.Color.Transparent
        Me.btn_sat_1.Location = New System.Drawing.Point(50, 84)
        Me.btn_sat_1.Name = "btn_sat_1"
        Me.btn_sat_1.Size = New System.Drawing.Size(224, 41)
        Me.btn_sat_1.TabIndex = 864
        Me.btn_sat_1.Text = "9:30 > 10:30"
        Me.btn_sat_1.UseVisualStyleBackColor = False
        '
        'frmPeekBooReservation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(703, 471)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmPeekBooReservation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "View Reservation | ELRODEX POS"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btn_sun_2 As System.Windows.Forms.Button
    Friend WithEvents btn_sun_3 As System.Windows.Forms.Button
    Friend WithEvents btn_sun_4 As System.Windows.Forms.Button
    Friend WithEvents btn_sun_1 As System.Windows.Forms.Button
    Friend WithEvents btn_sat_2 As System.Windows.Forms.Button
    Friend WithEvents btn_sat_3 As System.Windows.Forms.Button
    Friend WithEvents btn_sat_4 As System.Windows.Forms.Button
    Friend WithEvents btn_sat_5 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_sat_1 As System.Windows.Forms.Button
    Friend WithEvents btn_sat_6 As System.Windows.Forms.Button
    Friend WithEvents btn_sat_7 As System.Windows.Forms.Button
    Friend WithEvents btn_sun_5 As System.Windows.Forms.Button
End Class
