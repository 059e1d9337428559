<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNumberOfPeople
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNumberOfPeople))
        Me.btn_3_covers = New System.Windows.Forms.Button()
        Me.btn_2_covers = New System.Windows.Forms.Button()
        Me.btn_1_covers = New System.Windows.Forms.Button()
        Me.btn_6_covers = New System.Windows.Forms.Button()
        Me.btn_5_covers = New System.Windows.Forms.Button()
        Me.btn_4_covers = New System.Windows.Forms.Button()
        Me.btn_9_covers = New System.Windows.Forms.Button()
        Me.btn_8_covers = New System.Windows.Forms.Button()
        Me.btn_7_covers = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.btn_12_covers = New System.Windows.Forms.Button()
        Me.btn_11_covers = New System.Windows.Forms.Button()
        Me.btn_10_covers = New System.Windows.Forms.Button()
        Me.btn_15_covers = New System.Windows.Forms.Button()
        Me.btn_14_covers = New System.Windows.Forms.Button()
        Me.btn_13_covers = New System.Windows.Forms.Button()
        Me.btnCancel_covers = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_3_covers
        '
        Me.btn_3_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_3_covers.FlatAppearance.BorderSize = 0
        Me.btn_3_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_3_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_3_covers.ForeColor = System.Drawing.Color.White
        Me.btn_3_covers.Location = New System.Drawing.Point(235, 49)
        Me.btn_3_covers.Name = "btn_3_covers"
        Me.btn_3_covers.Size = New System.Drawing.Size(110, 50)
        Me.btn_3_covers.TabIndex = 737
        Me.btn_3_covers.Text = "3"
        Me.btn_3_covers.UseVisualStyleBackColor = False
        '
        'btn_2_covers
        '
        Me.btn_2_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_2_covers.FlatAppearance.BorderSize = 0
        Me.btn_2_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_2_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_2_covers.ForeColor = System.Drawing.Color.White
        Me.btn_2_covers.Location = New System.Drawing.Point(124, 49)
        Me.btn_2_covers.Name = "btn_2_covers"
        Me.btn_2_covers.Size = New System.Drawing.Size(110, 50)
        Me.btn_2_covers.TabIndex = 736
        Me.btn_2_covers.Text = "2"
        Me.btn_2_covers.UseVisualStyleBackColor = False
        '
        'btn_1_covers
        '
        Me.btn_1_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_1_covers.FlatAppearance.BorderSize = 0
        Me.btn_1_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_1_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_1_covers.ForeColor = System.Drawing.Color.White
        Me.btn_1_covers.Location = New System.Drawing.Point(13, 49)
        Me.btn_1_covers.Name = "btn_1_covers"
        Me.btn_1_covers.Size = New System.Drawing.Size(110, 50)
        Me.btn_1_covers.TabIndex = 735
        Me.btn_1_covers.Text = "1"
        Me.btn_1_covers.UseVisualStyleBackColor = False
        '
        'btn_6_covers
        '
        Me.btn_6_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_6_covers.FlatAppearance.BorderSize = 0
        Me.btn_6_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_6_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_6_covers.ForeColor = System.Drawing.Color.White
        Me.btn_6_covers.Location = New System.Drawing.Point(235, 100)
        Me.btn_6_covers.Name = "btn_6_covers"
        Me.btn_6_covers.Size = New System.Drawing.Size(110, 50)
        Me.btn_6_covers.TabIndex = 734
        Me.btn_6_covers.Text = "6"
        Me.btn_6_covers.UseVisualStyleBackColor = False
        '
        'btn_5_covers
        '
        Me.btn_5_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_5_covers.FlatAppearance.BorderSize = 0
        Me.btn_5_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_5_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_5_covers.ForeColor = System.Drawing.Color.White
        Me.btn_5_covers.Location = New System.Drawing.Point(124, 100)
        Me.btn_5_covers.Name = "btn_5_covers"
        Me.btn_5_covers.Size = New System.Drawing.Size(110, 50)
        Me.btn_5_covers.TabIndex = 733
        Me.btn_5_covers.Text = "5"
        Me.btn_5_covers.UseVisualStyleBackColor = False
        '
        'btn_4_covers
        '
        Me.btn_4_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_4_covers.FlatAppearance.BorderSize = 0
        Me.btn_4_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_4_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_4_covers.ForeColor = System.Drawing.Color.White
        Me.btn_4_covers.Location = New System.Drawing.Point(13, 100)
        Me.btn_4_covers.Name = "btn_4_covers"
        Me.btn_4_covers.Size = New System.Drawing.Size(110, 50)
        Me.btn_4_covers.TabIndex = 732
        Me.btn_4_covers.Text = "4"
        Me.btn_4_covers.UseVisualStyleBackColor = False
        '
        'btn_9_covers
        '
        Me.btn_9_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_9_covers.FlatAppearance.BorderSize = 0
        Me.btn_9_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_9_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_9_covers.ForeColor = System.Drawing.Color.White
        Me.btn_9_covers.Location = New System.Drawing.Point(235, 151)
        Me.btn_9_covers.Name = "btn_9_covers"
        Me.btn_9_covers.Size = New System.Drawing.Size(110, 50)
        Me.btn_9_covers.TabIndex = 731
        Me.btn_9_covers.Text = "9"
        Me.btn_9_covers.UseVisualStyleBackColor = False
        '
        'btn_8_covers
        '
        Me.btn_8_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_8_covers.FlatAppearance.BorderSize = 0
        Me.btn_8_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_8_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_8_covers.ForeColor = System.Drawing.Color.White
        Me.btn_8_covers.Location = New System.Drawing.Point(124, 151)
        Me.btn_8_covers.Name = "btn_8_covers"
        Me.btn_8_covers.Size = New System.Drawing.Size(110, 50)
        Me.btn_8_covers.TabIndex = 730
        Me.btn_8_covers.Text = "8"
        Me.btn_8_covers.UseVisualStyleBackColor = False
        '
        'btn_7_covers
        '
        Me.btn_7_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_7_covers.FlatAppearance.BorderSize = 0
        Me.btn_7_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_7_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_7_covers.ForeColor = System.Drawing.Color.White
        Me.btn_7_covers.Location = New System.Drawing.Point(13, 151)
        Me.btn_7_covers.Name = "btn_7_covers"
        Me.btn_7_covers.Size = New System.Drawing.Size(110, 50)
        Me.btn_7_covers.TabIndex = 729
        Me.btn_7_covers.Text = "7"
        Me.btn_7_covers.UseVisualStyleBackColor = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(9, 12)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(299, 21)
        Me.Label27.TabIndex = 746
        Me.Label27.Text = "Enter Covers (number of people on table):"
        '
        'btn_12_covers
        '
        Me.btn_12_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_12_covers.FlatAppearance.BorderSize = 0
        Me.btn_12_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_12_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_12_covers.ForeColor = System.Drawing.Color.White
        Me.btn_12_covers.Location = New System.Drawing.Point(235, 202)
        Me.btn_12_covers.Name = "btn_12_covers"
        Me.btn_12_covers.Size = New System.Drawing.Size(110, 50)
        Me.btn_12_covers.TabIndex = 749
        Me.btn_12_covers.Text = "12"
        Me.btn_12_covers.UseVisualStyleBackColor = False
        '
        'btn_11_covers
        '
        Me.btn_11_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_11_covers.FlatAppearance.BorderSize = 0
        Me.btn_11_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_11_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_11_covers.ForeColor = System.Drawing.Color.White
        Me.btn_11_covers.Location = New System.Drawing.Point(124, 202)
        Me.btn_11_covers.Name = "btn_11_covers"
        Me.btn_11_covers.Size = New System.Drawing.Size(110, 50)
        Me.btn_11_covers.TabIndex = 748
        Me.btn_11_covers.Text = "11"
        Me.btn_11_covers.UseVisualStyleBackColor = False
        '
        'btn_10_covers
        '
        Me.btn_10_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_10_covers.FlatAppearance.BorderSize = 0
        Me.btn_10_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_10_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_10_covers.ForeColor = System.Drawing.Color.White
        Me.btn_10_covers.Location = New System.Drawing.Point(13, 202)
        Me.btn_10_covers.Name = "btn_10_covers"
        Me.btn_10_covers.Size = New System.Drawing.Size(110, 50)
        Me.btn_10_covers.TabIndex = 747
        Me.btn_10_covers.Text = "10"
        Me.btn_10_covers.UseVisualStyleBackColor = False
        '
        'btn_15_covers
        '
        Me.btn_15_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_15_covers.FlatAppearance.BorderSize = 0
        Me.btn_15_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_15_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_15_covers.ForeColor = System.Drawing.Color.White
        Me.btn_15_covers.Location = New System.Drawing.Point(235, 253)
        Me.btn_15_covers.Name = "btn_15_covers"
        Me.btn_15_covers.Size = New System.Drawing.Size(110, 50)
        Me.btn_15_covers.TabIndex = 752
        Me.btn_15_covers.Text = "Other"
        Me.btn_15_covers.UseVisualStyleBackColor = False
        '
        'btn_14_covers
        '
        Me.btn_14_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_14_covers.FlatAppearance.BorderSize = 0
        Me.btn_14_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_14_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_14_covers.ForeColor = System.Drawing.Color.White
        Me.btn_14_covers.Location = New System.Drawing.Point(124, 253)
        Me.btn_14_covers.Name = "btn_14_covers"
        Me.btn_14_covers.Size = New System.Drawing.Size(110, 50)
        Me.btn_14_covers.TabIndex = 751
        Me.btn_14_covers.Text = "14"
        Me.btn_14_covers.UseVisualStyleBackColor = False
        '
        'btn_13_covers
        '
        Me.btn_13_covers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_13_covers.FlatAppearance.BorderSize = 0
        Me.btn_13_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_13_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_13_covers.ForeColor = System.Drawing.Color.White
        Me.btn_13_covers.Location = New System.Drawing.Point(13, 253)
        Me.btn_13_covers.Name = "btn_13_covers"
        Me.btn_13_covers.Size = New System.Drawing.Size(110, 50)
        Me.btn_13_covers.TabIndex = 750
        Me.btn_13_covers.Text = "13"
        Me.btn_13_covers.UseVisualStyleBackColor = False
        '
        'btnCancel_covers
        '
        Me.btnCancel_covers.BackColor = System.Drawing.Color.White
        Me.btnCancel_covers.FlatAppearance.BorderSize = 0
        Me.btnCancel_covers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel_covers.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel_covers.ForeColor = System.Drawing.Color.Black
        Me.btnCancel_covers.Location = New System.Drawing.Point(13, 309)
        Me.btnCancel_covers.Name = "btnCancel_covers"
        Me.btnCancel_covers.Size = New System.Drawing.Size(332, 71)
        Me.btnCancel_covers.TabIndex = 753
        Me.btnCancel_covers.Text = "Cancel"
        Me.btnCancel_covers.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.btnCancel_covers)
        Me.Panel1.Controls.Add(Me.btn_4_covers)
        Me.Panel1.Controls.Add(Me.btn_11_covers)
        Me.Panel1.Controls.Add(Me.btn_15_covers)
        Me.Panel1.Controls.Add(Me.btn_12_covers)
        Me.Panel1.Controls.Add(Me.btn_2_covers)
        Me.Panel1.Controls.Add(Me.btn_5_covers)
        Me.Panel1.Controls.Add(Me.btn_7_covers)
        Me.Panel1.Controls.Add(Me.btn_9_covers)
        Me.Panel1.Controls.Add(Me.btn_3_covers)
        Me.Panel1.Controls.Add(Me.btn_10_covers)
        Me.Panel1.Controls.Add(Me.btn_14_covers)
        Me.Panel1.Controls.Add(Me.btn_13_covers)
        Me.Panel1.Controls.Add(Me.btn_1_covers)
        Me.Panel1.Controls.Add(Me.btn_6_covers)
        Me.Panel1.Controls.Add(Me.btn_8_covers)
        Me.Panel1.Location = New System.Drawing.Point(10, 14)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(360, 394)
        Me.Panel1.TabIndex = 754
        '
        'frmNumberOfPeople
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(380, 423)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmNumberOfPeople"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Select Number of People | ELRODEX POS"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_3_covers As System.Windows.Forms.Button
    Friend WithEvents btn_2_covers As System.Windows.Forms.Button
    Friend WithEvents btn_1_covers As System.Windows.Forms.Button
    Friend WithEvents btn_6_covers As System.Windows.Forms.Button
    Friend WithEvents btn_5_covers As System.Windows.Forms.Button
    Friend WithEvents btn_4_covers As System.Windows.Forms.Button
    Friend WithEvents btn_9_covers As System.Windows.Forms.Button
    Friend WithEvents btn_8_covers As System.Windows.Forms.Button
    Friend WithEvents btn_7_covers As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents btn_12_covers As System.Windows.Forms.Button
    Friend WithEvents btn_11_covers As System.Windows.Forms.Button
    Friend WithEvents btn_10_covers As System.Windows.Forms.Button
    Friend WithEvents btn_15_covers As System.Windows.Forms.Button
    Friend WithEvents btn_14_covers As System.Windows.Forms.Button
    Friend WithEvents btn_13_covers As System.Windows.Forms.Button
    Friend WithEvents btnCancel_covers As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
