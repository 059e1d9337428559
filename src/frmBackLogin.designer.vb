<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBackLogin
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBackLogin))
        Me.xPanel_LoginFirst = New System.Windows.Forms.Panel()
        Me.Panel2_Login_New = New System.Windows.Forms.Panel()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.lblNumberEntered_Login_New = New System.Windows.Forms.Label()
        Me.lblWrongPass_Login_New = New System.Windows.Forms.Label()
        Me.btnClear_Login_New = New System.Windows.Forms.Button()
        Me.btn_7_Login_New = New System.Windows.Forms.Button()
        Me.btnLogin_Login_New = New System.Windows.Forms.Button()
        Me.btn_8_Login_New = New System.Windows.Forms.Button()
        Me.btn_9_Login_New = New System.Windows.Forms.Button()
        Me.btn_0_Login_New = New System.Windows.Forms.Button()
        Me.btn_4_Login_New = New System.Windows.Forms.Button()
        Me.btn_3_Login_New = New System.Windows.Forms.Button()
        Me.btn_5_Login_New = New System.Windows.Forms.Button()
        Me.btn_2_Login_New = New System.Windows.Forms.Button()
        Me.btn_6_Login_New = New System.Windows.Forms.Button()
        Me.btn_1_Login_New = New System.Windows.Forms.Button()
        Me.Panel1_Login_New = New System.Windows.Forms.Panel()
        Me.PictureBox2_Login_New = New System.Windows.Forms.PictureBox()
        Me.btn_End = New System.Windows.Forms.Button()
        Me.xPanel_LoginFirst.SuspendLayout()
        Me.Panel2_Login_New.SuspendLayout()
        Me.Panel1_Login_New.SuspendLayout()
        CType(Me.PictureBox2_Login_New, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'xPanel_LoginFirst
        '
        Me.xPanel_LoginFirst.Controls.Add(Me.btn_End)
        Me.xPanel_LoginFirst.Controls.Add(Me.Panel2_Login_New)
        Me.xPanel_LoginFirst.Controls.Add(Me.lblWrongPass_Login_New)
        Me.xPanel_LoginFirst.Controls.Add(Me.btnClear_Login_New)
        Me.xPanel_LoginFirst.Controls.Add(Me.btn_7_Login_New)
        Me.xPanel_LoginFirst.Controls.Add(Me.btnLogin_Login_New)
        Me.xPanel_LoginFirst.Controls.Add(Me.btn_8_Login_New)
        Me.xPanel_LoginFirst.Controls.Add(Me.btn_9_Login_New)
        Me.xPanel_LoginFirst.Controls.Add(Me.btn_0_Login_New)
        Me.xPanel_LoginFirst.Controls.Add(Me.btn_4_Login_New)
        Me.xPanel_LoginFirst.Controls.Add(Me.btn_3_Login_New)
        Me.xPanel_LoginFirst.Controls.Add(Me.btn_5_Login_New)
        Me.xPanel_LoginFirst.Controls.Add(Me.btn_2_Login_New)
        Me.xPanel_LoginFirst.Controls.Add(Me.btn_6_Login_New)
        Me.xPanel_LoginFirst.Controls.Add(Me.btn_1_Login_New)
        Me.xPanel_LoginFirst.Location = New System.Drawing.Point(5000, 5000)
        Me.xPanel_LoginFirst.Name = "xPanel_LoginFirst"
        Me.xPanel_LoginFirst.Size = New System.Drawing.Size(333, 445)
        Me.xPanel_LoginFirst.TabIndex = 893
        '
        'Panel2_Login_New
        '
        Me.Panel2_Login_New.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel2_Login_New.Controls.Add(Me.Label138)
        Me.Panel2_Login_New.Controls.Add(Me.lblNumberEntered_Login_New)
        Me.Panel2_Login_New.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2_Login_New.Location = New System.Drawing.Point(138, 6)
        Me.Panel2_Login_New.Name = "Panel2_Login_New"
        Me.Panel2_Login_New.Size = New System.Drawing.Size(184, 41)
        Me.Panel2_Login_New.TabIndex = 759
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.BackColor = System.Drawing.Color.Transparent
        Me.Label138.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label138.ForeColor = System.Drawing.Color.Gray
        Me.Label138.Location = New System.Drawing.Point(77, 13)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(103, 17)
        Me.Label138.TabIndex = 816
        Me.Label138.Text = "(default login: 0)"
        '
        'lblNumberEntered_Login_New
        '
        Me.lblNumberEntered_Login_New.AutoSize = True
        Me.lblNumberEntered_Login_New.BackColor = System.Drawing.Color.Transparent
        Me.lblNumberEntered_Login_New.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumberEntered_Login_New.ForeColor = System.Drawing.Color.White
        Me.lblNumberEntered_Login_New.Location = New System.Drawing.Point(1, 10)
        Me.lblNumberEntered_Login_New.Name = "lblNumberEntered_Login_New"
        Me.lblNumberEntered_Login_New.Size = New System.Drawing.Size(0, 25)
        Me.lblNumberEntered_Login_New.TabIndex = 830
        '
        'lblWrongPass_Login_New
        '
        Me.lblWrongPass_Login_New.AutoSize = True
        Me.lblWrongPass_Login_New.BackColor = System.Drawing.Color.Transparent
        Me.lblWrongPass_Login_New.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.lblWrongPass_Login_New.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblWrongPass_Login_New.Location = New System.Drawing.Point(13, 406)
        Me.lblWrongPass_Login_New.Name = "lblWrongPass_Login_New"
        Me.lblWrongPass_Login_New.Size = New System.Drawing.Size(145, 21)
        Me.lblWrongPass_Login_New.TabIndex = 755
        Me.lblWrongPass_Login_New.Text = "Incorrect Password."
        Me.lblWrongPass_Login_New.Visible = False
        '
        'btnClear_Login_New
        '
        Me.btnClear_Login_New.BackColor = System.Drawing.Color.White
        Me.btnClear_Login_New.BackgroundImage = My.Resources.Resources.delete
        Me.btnClear_Login_New.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnClear_Login_New.FlatAppearance.BorderSize = 0
        Me.btnClear_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClear_Login_New.Font = New System.Drawing.Font("Segoe UI", 15.75!)
        Me.btnClear_Login_New.ForeColor = System.Drawing.Color.DarkGray
        Me.btnClear_Login_New.Location = New System.Drawing.Point(17, 276)
        Me.btnClear_Login_New.Name = "btnClear_Login_New"
        Me.btnClear_Login_New.Size = New System.Drawing.Size(101, 70)
        Me.btnClear_Login_New.TabIndex = 754
        Me.btnClear_Login_New.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnClear_Login_New.UseVisualStyleBackColor = False
        '
        'btn_7_Login_New
        '
        Me.btn_7_Login_New.BackColor = System.Drawing.Color.White
        Me.btn_7_Login_New.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_7_Login_New.FlatAppearance.BorderSize = 0
        Me.btn_7_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_7_Login_New.Font = New System.Drawing.Font("Segoe UI", 15.75!)
        Me.btn_7_Login_New.ForeColor = System.Drawing.Color.Black
        Me.btn_7_Login_New.Location = New System.Drawing.Point(17, 63)
        Me.btn_7_Login_New.Name = "btn_7_Login_New"
        Me.btn_7_Login_New.Size = New System.Drawing.Size(101, 70)
        Me.btn_7_Login_New.TabIndex = 741
        Me.btn_7_Login_New.Text = "7"
        Me.btn_7_Login_New.UseVisualStyleBackColor = False
        '
        'btnLogin_Login_New
        '
        Me.btnLogin_Login_New.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnLogin_Login_New.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnLogin_Login_New.FlatAppearance.BorderSize = 0
        Me.btnLogin_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLogin_Login_New.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLogin_Login_New.ForeColor = System.Drawing.Color.White
        Me.btnLogin_Login_New.Location = New System.Drawing.Point(17, 347)
        Me.btnLogin_Login_New.Name = "btnLogin_Login_New"
        Me.btnLogin_Login_New.Size = New System.Drawing.Size(305, 56)
        Me.btnLogin_Login_New.TabIndex = 753
        Me.btnLogin_Login_New.Text = "LOGIN"
        Me.btnLogin_Login_New.UseVisualStyleBackColor = False
        '
        'btn_8_Login_New
        '
        Me.btn_8_Login_New.BackColor = System.Drawing.Color.White
        Me.btn_8_Login_New.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_8_Login_New.FlatAppearance.BorderSize = 0
        Me.btn_8_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_8_Login_New.Font = New System.Drawing.Font("Segoe UI", 15.75!)
        Me.btn_8_Login_New.ForeColor = System.Drawing.Color.Black
        Me.btn_8_Login_New.Location = New System.Drawing.Point(119, 63)
        Me.btn_8_Login_New.Name = "btn_8_Login_New"
        Me.btn_8_Login_New.Size = New System.Drawing.Size(101, 70)
        Me.btn_8_Login_New.TabIndex = 742
        Me.btn_8_Login_New.Text = "8"
        Me.btn_8_Login_New.UseVisualStyleBackColor = False
        '
        'btn_9_Login_New
        '
        Me.btn_9_Login_New.BackColor = System.Drawing.Color.White
        Me.btn_9_Login_New.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_9_Login_New.FlatAppearance.BorderSize = 0
        Me.btn_9_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_9_Login_New.Font = New System.Drawing.Font("Segoe UI", 15.75!)
        Me.btn_9_Login_New.ForeColor = System.Drawing.Color.Black
        Me.btn_9_Login_New.Location = New System.Drawing.Point(221, 63)
        Me.btn_9_Login_New.Name = "btn_9_Login_New"
        Me.btn_9_Login_New.Size = New System.Drawing.Size(101, 70)
        Me.btn_9_Login_New.TabIndex = 743
        Me.btn_9_Login_New.Text = "9"
        Me.btn_9_Login_New.UseVisualStyleBackColor = False
        '
        'btn_0_Login_New
        '
        Me.btn_0_Login_New.BackColor = System.Drawing.Color.White
        Me.btn_0_Login_New.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_0_Login_New.FlatAppearance.BorderSize = 0
        Me.btn_0_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_0_Login_New.Font = New System.Drawing.Font("Segoe UI", 15.75!)
        Me.btn_0_Login_New.ForeColor = System.Drawing.Color.Black
        Me.btn_0_Login_New.Location = New System.Drawing.Point(119, 276)
        Me.btn_0_Login_New.Name = "btn_0_Login_New"
        Me.btn_0_Login_New.Size = New System.Drawing.Size(101, 70)
        Me.btn_0_Login_New.TabIndex = 750
        Me.btn_0_Login_New.Text = "0"
        Me.btn_0_Login_New.UseVisualStyleBackColor = False
        '
        'btn_4_Login_New
        '
        Me.btn_4_Login_New.BackColor = System.Drawing.Color.White
        Me.btn_4_Login_New.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_4_Login_New.FlatAppearance.BorderSize = 0
        Me.btn_4_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_4_Login_New.Font = New System.Drawing.Font("Segoe UI", 15.75!)
        Me.btn_4_Login_New.ForeColor = System.Drawing.Color.Black
        Me.btn_4_Login_New.Location = New System.Drawing.Point(17, 134)
        Me.btn_4_Login_New.Name = "btn_4_Login_New"
        Me.btn_4_Login_New.Size = New System.Drawing.Size(101, 70)
        Me.btn_4_Login_New.TabIndex = 744
        Me.btn_4_Login_New.Text = "4"
        Me.btn_4_Login_New.UseVisualStyleBackColor = False
        '
        'btn_3_Login_New
        '
        Me.btn_3_Login_New.BackColor = System.Drawing.Color.White
        Me.btn_3_Login_New.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_3_Login_New.FlatAppearance.BorderSize = 0
        Me.btn_3_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_3_Login_New.Font = New System.Drawing.Font("Segoe UI", 15.75!)
        Me.btn_3_Login_New.ForeColor = System.Drawing.Color.Black
        Me.btn_3_Login_New.Location = New System.Drawing.Point(221, 205)
        Me.btn_3_Login_New.Name = "btn_3_Login_New"
        Me.btn_3_Login_New.Size = New System.Drawing.Size(101, 70)
        Me.btn_3_Login_New.TabIndex = 749
        Me.btn_3_Login_New.Text = "3"
        Me.btn_3_Login_New.UseVisualStyleBackColor = False
        '
        'btn_5_Login_New
        '
        Me.btn_5_Login_New.BackColor = System.Drawing.Color.White
        Me.btn_5_Login_New.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_5_Login_New.FlatAppearance.BorderSize = 0
        Me.btn_5_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_5_Login_New.Font = New System.Drawing.Font("Segoe UI", 15.75!)
        Me.btn_5_Login_New.ForeColor = System.Drawing.Color.Black
        Me.btn_5_Login_New.Location = New System.Drawing.Point(119, 134)
        Me.btn_5_Login_New.Name = "btn_5_Login_New"
        Me.btn_5_Login_New.Size = New System.Drawing.Size(101, 70)
        Me.btn_5_Login_New.TabIndex = 745
        Me.btn_5_Login_New.Text = "5"
        Me.btn_5_Login_New.UseVisualStyleBackColor = False
        '
        'btn_2_Login_New
        '
        Me.btn_2_Login_New.BackColor = System.Drawing.Color.White
        Me.btn_2_Login_New.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_2_Login_New.FlatAppearance.BorderSize = 0
        Me.btn_2_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_2_Login_New.Font = New System.Drawing.Font("Segoe UI", 15.75!)
        Me.btn_2_Login_New.ForeColor = System.Drawing.Color.Black
        Me.btn_2_Login_New.Location = New System.Drawing.Point(119, 205)
        Me.btn_2_Login_New.Name = "btn_2_Login_New"
        Me.btn_2_Login_New.Size = New System.Drawing.Size(101, 70)
        Me.btn_2_Login_New.TabIndex = 748
        Me.btn_2_Login_New.Text = "2"
        Me.btn_2_Login_New.UseVisualStyleBackColor = False
        '
        'btn_6_Login_New
        '
        Me.btn_6_Login_New.BackColor = System.Drawing.Color.White
        Me.btn_6_Login_New.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_6_Login_New.FlatAppearance.BorderSize = 0
        Me.btn_6_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_6_Login_New.Font = New System.Drawing.Font("Segoe UI", 15.75!)
        Me.btn_6_Login_New.ForeColor = System.Drawing.Color.Black
        Me.btn_6_Login_New.Location = New System.Drawing.Point(221, 134)
        Me.btn_6_Login_New.Name = "btn_6_Login_New"
        Me.btn_6_Login_New.Size = New System.Drawing.Size(101, 70)
        Me.btn_6_Login_New.TabIndex = 746
        Me.btn_6_Login_New.Text = "6"
        Me.btn_6_Login_New.UseVisualStyleBackColor = False
        '
        'btn_1_Login_New
        '
        Me.btn_1_Login_New.BackColor = System.Drawing.Color.White
        Me.btn_1_Login_New.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_1_Login_New.FlatAppearance.BorderSize = 0
        Me.btn_1_Login_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_1_Login_New.Font = New System.Drawing.Font("Segoe UI", 15.75!)
        Me.btn_1_Login_New.ForeColor = System.Drawing.Color.Black
        Me.btn_1_Login_New.Location = New System.Drawing.Point(17, 205)
        Me.btn_1_Login_New.Name = "btn_1_Login_New"
        Me.btn_1_Login_New.Size = New System.Drawing.Size(101, 70)
        Me.btn_1_Login_New.TabIndex = 747
        Me.btn_1_Login_New.Text = "1"
        Me.btn_1_Login_New.UseVisualStyleBackColor = False
        '
        'Panel1_Login_New
        '
        Me.Panel1_Login_New.Controls.Add(Me.PictureBox2_Login_New)
        Me.Panel1_Login_New.Location = New System.Drawing.Point(5000, 5000)
        Me.Panel1_Login_New.Name = "Panel1_Login_New"
        Me.Panel1_Login_New.Size = New System.Drawing.Size(460, 247)
        Me.Panel1_Login_New.TabIndex = 894
        '
        'PictureBox2_Login_New
        '
        Me.PictureBox2_Login_New.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2_Login_New.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox2_Login_New.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2_Login_New.Name = "PictureBox2_Login_New"
        Me.PictureBox2_Login_New.Size = New System.Drawing.Size(460, 247)
        Me.PictureBox2_Login_New.TabIndex = 759
        Me.PictureBox2_Login_New.TabStop = False
        '
        'btn_End
        '
        Me.btn_End.BackColor = System.Drawing.Color.White
        Me.btn_End.BackgroundImage = My.Resources.Resources._end
        Me.btn_End.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn_End.FlatAppearance.BorderSize = 0
        Me.btn_End.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_End.Font = New System.Drawing.Font("Segoe UI", 15.75!)
        Me.btn_End.ForeColor = System.Drawing.Color.DarkGray
        Me.btn_End.Location = New System.Drawing.Point(221, 276)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(101, 70)
        Me.btn_End.TabIndex = 760
        Me.btn_End.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'frmBackLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(861, 508)
        Me.Controls.Add(Me.Panel1_Login_New)
        Me.Controls.Add(Me.xPanel_LoginFirst)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmBackLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login"
        Me.xPanel_LoginFirst.ResumeLayout(False)
        Me.xPanel_LoginFirst.PerformLayout()
        Me.Panel2_Login_New.ResumeLayout(False)
        Me.Panel2_Login_New.PerformLayout()
        Me.Panel1_Login_New.ResumeLayout(False)
        CType(Me.PictureBox2_Login_New, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents xPanel_LoginFirst As System.Windows.Forms.Panel
    Friend WithEvents Panel2_Login_New As System.Windows.Forms.Panel
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents lblNumberEntered_Login_New As System.Windows.Forms.Label
    Friend WithEvents lblWrongPass_Login_New As System.Windows.Forms.Label
    Friend WithEvents btnClear_Login_New As System.Windows.Forms.Button
    Friend WithEvents btn_7_Login_New As System.Windows.Forms.Button
    Friend WithEvents btnLogin_Login_New As System.Windows.Forms.Button
    Friend WithEvents btn_8_Login_New As System.Windows.Forms.Button
    Friend WithEvents btn_9_Login_New As System.Windows.Forms.Button
    Friend WithEvents btn_0_Login_New As System.Windows.Forms.Button
    Friend WithEvents btn_4_Login_New As System.Windows.Forms.Button
    Friend WithEvents btn_3_Login_New As System.Windows.Forms.Button
    Friend WithEvents btn_5_Login_New As System.Windows.Forms.Button
    Friend WithEvents btn_2_Login_New As System.Windows.Forms.Button
    Friend WithEvents btn_6_Login_New As System.Windows.Forms.Button
    Friend WithEvents btn_1_Login_New As System.Windows.Forms.Button
    Friend WithEvents Panel1_Login_New As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2_Login_New As System.Windows.Forms.PictureBox
    Friend WithEvents btn_End As System.Windows.Forms.Button
End Class
