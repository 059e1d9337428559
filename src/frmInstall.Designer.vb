<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInstall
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInstall))
        Me.newInstallationPanel = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.pnl_1 = New System.Windows.Forms.Panel()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.txtMain = New System.Windows.Forms.TextBox()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.btnInstallSQL = New System.Windows.Forms.Button()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.newInstallationPanel.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.pnl_1.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'newInstallationPanel
        '
        Me.newInstallationPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.newInstallationPanel.Controls.Add(Me.Panel27)
        Me.newInstallationPanel.Location = New System.Drawing.Point(17, 17)
        Me.newInstallationPanel.Name = "newInstallationPanel"
        Me.newInstallationPanel.Size = New System.Drawing.Size(924, 397)
        Me.newInstallationPanel.TabIndex = 925
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Panel27.Controls.Add(Me.pnl_1)
        Me.Panel27.Location = New System.Drawing.Point(16, 16)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(892, 362)
        Me.Panel27.TabIndex = 721
        '
        'pnl_1
        '
        Me.pnl_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnl_1.Controls.Add(Me.Label192)
        Me.pnl_1.Controls.Add(Me.Label193)
        Me.pnl_1.Controls.Add(Me.Label194)
        Me.pnl_1.Controls.Add(Me.PictureBox4)
        Me.pnl_1.Controls.Add(Me.txtMain)
        Me.pnl_1.Controls.Add(Me.Label195)
        Me.pnl_1.Controls.Add(Me.Panel28)
        Me.pnl_1.Controls.Add(Me.Panel29)
        Me.pnl_1.Controls.Add(Me.btnInstallSQL)
        Me.pnl_1.Location = New System.Drawing.Point(0, 0)
        Me.pnl_1.Name = "pnl_1"
        Me.pnl_1.Size = New System.Drawing.Size(900, 360)
        Me.pnl_1.TabIndex = 857
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Label192.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label192.Location = New System.Drawing.Point(338, 178)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(325, 19)
        Me.Label192.TabIndex = 858
        Me.Label192.Text = "Click OK and wait 3-4 minutes until SQL is installed."
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.BackColor = System.Drawing.Color.Transparent
        Me.Label193.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label193.ForeColor = System.Drawing.Color.White
        Me.Label193.Location = New System.Drawing.Point(338, 128)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(399, 40)
        Me.Label193.TabIndex = 857
        Me.Label193.Text = "Microsoft SQL Express must be installed in order for Elrodex" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to work " & _
            "properly!"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label194.Location = New System.Drawing.Point(335, 80)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(253, 38)
        Me.Label194.TabIndex = 855
        Me.Label194.Text = "Nearly there..."
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(173, 80)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(142, 144)
        Me.PictureBox4.TabIndex = 759
        Me.PictureBox4.TabStop = False
        '
        'txtMain
        '
        Me.txtMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtMain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMain.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMain.ForeColor = System.Drawing.Color.White
        Me.txtMain.Location = New System.Drawing.Point(10, 20)
        Me.txtMain.Name = "txtMain"
        Me.txtMain.ReadOnly = True
        Me.txtMain.Size = New System.Drawing.Size(100, 22)
        Me.txtMain.TabIndex = 758
        Me.txtMain.Text = "SQL"
        Me.txtMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.BackColor = System.Drawing.Color.Transparent
        Me.Label195.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.Label195.ForeColor = System.Drawing.Color.Silver
        Me.Label195.Location = New System.Drawing.Point(26, 20)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(0, 21)
        Me.Label195.TabIndex = 756
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Panel28.Location = New System.Drawing.Point(10, 8)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(100, 10)
        Me.Panel28.TabIndex = 754
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Panel29.Location = New System.Drawing.Point(10, 45)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(100, 10)
        Me.Panel29.TabIndex = 755
        '
        'btnInstallSQL
        '
        Me.btnInstallSQL.BackColor = System.Drawing.Color.White
        Me.btnInstallSQL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnInstallSQL.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnInstallSQL.FlatAppearance.BorderSize = 0
        Me.btnInstallSQL.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnInstallSQL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnInstallSQL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInstallSQL.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnInstallSQL.ForeColor = System.Drawing.Color.Black
        Me.btnInstallSQL.Location = New System.Drawing.Point(604, 210)
        Me.btnInstallSQL.Name = "btnInstallSQL"
        Me.btnInstallSQL.Size = New System.Drawing.Size(137, 39)
        Me.btnInstallSQL.TabIndex = 722
        Me.btnInstallSQL.Text = "Okay, install SQL.."
        Me.btnInstallSQL.UseVisualStyleBackColor = False
        '
        'frmInstall
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(957, 434)
        Me.Controls.Add(Me.newInstallationPanel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmInstall"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Installing Elrodex POS"
        Me.newInstallationPanel.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.pnl_1.ResumeLayout(False)
        Me.pnl_1.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents newInstallationPanel As System.Windows.Forms.Panel
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents pnl_1 As System.Windows.Forms.Panel
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents txtMain As System.Windows.Forms.TextBox
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents btnInstallSQL As System.Windows.Forms.Button
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
End Class
