<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDiscountReason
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDiscountReason))
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnReason1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnReason10 = New System.Windows.Forms.Button()
        Me.btnReason9 = New System.Windows.Forms.Button()
        Me.btnReason8 = New System.Windows.Forms.Button()
        Me.btnReason7 = New System.Windows.Forms.Button()
        Me.btnReason6 = New System.Windows.Forms.Button()
        Me.btnReason5 = New System.Windows.Forms.Button()
        Me.btnReason4 = New System.Windows.Forms.Button()
        Me.btnReason3 = New System.Windows.Forms.Button()
        Me.btnReason2 = New System.Windows.Forms.Button()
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
        Me.btnCancel.Location = New System.Drawing.Point(13, 607)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(328, 48)
        Me.btnCancel.TabIndex = 822
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(15, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(207, 20)
        Me.Label6.TabIndex = 824
        Me.Label6.Text = "Please select a pre-set reason:"
        '
        'btnReason1
        '
        Me.btnReason1.BackColor = System.Drawing.Color.Transparent
        Me.btnReason1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReason1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReason1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReason1.ForeColor = System.Drawing.Color.Transparent
        Me.btnReason1.Location = New System.Drawing.Point(13, 61)
        Me.btnReason1.Name = "btnReason1"
        Me.btnReason1.Size = New System.Drawing.Size(328, 48)
        Me.btnReason1.TabIndex = 825
        Me.btnReason1.Text = "Staff Discount"
        Me.btnReason1.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel1.Controls.Add(Me.btnReason10)
        Me.Panel1.Controls.Add(Me.btnReason9)
        Me.Panel1.Controls.Add(Me.btnReason8)
        Me.Panel1.Controls.Add(Me.btnReason7)
        Me.Panel1.Controls.Add(Me.btnReason6)
        Me.Panel1.Controls.Add(Me.btnReason5)
        Me.Panel1.Controls.Add(Me.btnReason4)
        Me.Panel1.Controls.Add(Me.btnReason3)
        Me.Panel1.Controls.Add(Me.btnReason2)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.btnReason1)
        Me.Panel1.Location = New System.Drawing.Point(15, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(353, 668)
        Me.Panel1.TabIndex = 839
        '
        'btnReason10
        '
        Me.btnReason10.BackColor = System.Drawing.Color.Transparent
        Me.btnReason10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReason10.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReason10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReason10.ForeColor = System.Drawing.Color.Transparent
        Me.btnReason10.Location = New System.Drawing.Point(13, 547)
        Me.btnReason10.Name = "btnReason10"
        Me.btnReason10.Size = New System.Drawing.Size(328, 48)
        Me.btnReason10.TabIndex = 834
        Me.btnReason10.Text = "Custom 4"
        Me.btnReason10.UseVisualStyleBackColor = False
        '
        'btnReason9
        '
        Me.btnReason9.BackColor = System.Drawing.Color.Transparent
        Me.btnReason9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReason9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReason9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReason9.ForeColor = System.Drawing.Color.Transparent
        Me.btnReason9.Location = New System.Drawing.Point(13, 493)
        Me.btnReason9.Name = "btnReason9"
        Me.btnReason9.Size = New System.Drawing.Size(328, 48)
        Me.btnReason9.TabIndex = 833
        Me.btnReason9.Text = "Custom 3"
        Me.btnReason9.UseVisualStyleBackColor = False
        '
        'btnReason8
        '
        Me.btnReason8.BackColor = System.Drawing.Color.Transparent
        Me.btnReason8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReason8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReason8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReason8.ForeColor = System.Drawing.Color.Transparent
        Me.btnReason8.Location = New System.Drawing.Point(13, 439)
        Me.btnReason8.Name = "btnReason8"
        Me.btnReason8.Size = New System.Drawing.Size(328, 48)
        Me.btnReason8.TabIndex = 832
        Me.btnReason8.Text = "Custom 2"
        Me.btnReason8.UseVisualStyleBackColor = False
        '
        'btnReason7
        '
        Me.btnReason7.BackColor = System.Drawing.Color.Transparent
        Me.btnReason7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReason7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReason7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReason7.ForeColor = System.Drawing.Color.Transparent
        Me.btnReason7.Location = New System.Drawing.Point(13, 385)
        Me.btnReason7.Name = "btnReason7"
        Me.btnReason7.Size = New System.Drawing.Size(328, 48)
        Me.btnReason7.TabIndex = 831
        Me.btnReason7.Text = "Custom 1"
        Me.btnReason7.UseVisualStyleBackColor = False
        '
        'btnReason6
        '
        Me.btnReason6.BackColor = System.Drawing.Color.Transparent
        Me.btnReason6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReason6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReason6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReason6.ForeColor = System.Drawing.Color.Transparent
        Me.btnReason6.Location = New System.Drawing.Point(13, 331)
        Me.btnReason6.Name = "btnReason6"
        Me.btnReason6.Size = New System.Drawing.Size(328, 48)
        Me.btnReason6.TabIndex = 830
        Me.btnReason6.Text = "Online Offer"
        Me.btnReason6.UseVisualStyleBackColor = False
        '
        'btnReason5
        '
        Me.btnReason5.BackColor = System.Drawing.Color.Transparent
        Me.btnReason5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReason5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReason5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReason5.ForeColor = System.Drawing.Color.Transparent
        Me.btnReason5.Location = New System.Drawing.Point(13, 277)
        Me.btnReason5.Name = "btnReason5"
        Me.btnReason5.Size = New System.Drawing.Size(328, 48)
        Me.btnReason5.TabIndex = 829
        Me.btnReason5.Text = "Restaurant Offer"
        Me.btnReason5.UseVisualStyleBackColor = False
        '
        'btnReason4
        '
        Me.btnReason4.BackColor = System.Drawing.Color.Transparent
        Me.btnReason4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReason4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReason4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReason4.ForeColor = System.Drawing.Color.Transparent
        Me.btnReason4.Location = New System.Drawing.Point(13, 223)
        Me.btnReason4.Name = "btnReason4"
        Me.btnReason4.Size = New System.Drawing.Size(328, 48)
        Me.btnReason4.TabIndex = 828
        Me.btnReason4.Text = "Manager Request"
        Me.btnReason4.UseVisualStyleBackColor = False
        '
        'btnReason3
        '
        Me.btnReason3.BackColor = System.Drawing.Color.Transparent
        Me.btnReason3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReason3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReason3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReason3.ForeColor = System.Drawing.Color.Transparent
        Me.btnReason3.Location = New System.Drawing.Point(13, 169)
        Me.btnReason3.Name = "btnReason3"
        Me.btnReason3.Size = New System.Drawing.Size(328, 48)
        Me.btnReason3.TabIndex = 827
        Me.btnReason3.Text = "Meal Problem"
        Me.btnReason3.UseVisualStyleBackColor = False
        '
        'btnReason2
        '
        Me.btnReason2.BackColor = System.Drawing.Color.Transparent
        Me.btnReason2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReason2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnReason2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReason2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReason2.ForeColor = System.Drawing.Color.Transparent
        Me.btnReason2.Location = New System.Drawing.Point(13, 115)
        Me.btnReason2.Name = "btnReason2"
        Me.btnReason2.Size = New System.Drawing.Size(328, 48)
        Me.btnReason2.TabIndex = 826
        Me.btnReason2.Text = "ETC Voucher"
        Me.btnReason2.UseVisualStyleBackColor = False
        '
        'frmDiscountReason
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(380, 696)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmDiscountReason"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Discount Order | ELRODEX POS"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnReason1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnReason10 As System.Windows.Forms.Button
    Friend WithEvents btnReason9 As System.Windows.Forms.Button
    Friend WithEvents btnReason8 As System.Windows.Forms.Button
    Friend WithEvents btnReason7 As System.Windows.Forms.Button
    Friend WithEvents btnReason6 As System.Windows.Forms.Button
    Friend WithEvents btnReason5 As System.Windows.Forms.Button
    Friend WithEvents btnReason4 As System.Windows.Forms.Button
    Friend WithEvents btnReason3 As System.Windows.Forms.Button
    Friend WithEvents btnReason2 As System.Windows.Forms.Button
End Class
