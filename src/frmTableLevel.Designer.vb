<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTableLevel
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblTable = New System.Windows.Forms.Label()
        Me.pnlLevel = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rdLevel1 = New System.Windows.Forms.RadioButton()
        Me.rdLevel2 = New System.Windows.Forms.RadioButton()
        Me.rdLevel3 = New System.Windows.Forms.RadioButton()
        Me.rdLevel4 = New System.Windows.Forms.RadioButton()
        Me.pnlStyle = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rdStyle0 = New System.Windows.Forms.RadioButton()
        Me.rdStyle1 = New System.Windows.Forms.RadioButton()
        Me.rdStyle2 = New System.Windows.Forms.RadioButton()
        Me.rdStyle3 = New System.Windows.Forms.RadioButton()
        Me.rdStyle4 = New System.Windows.Forms.RadioButton()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.pnlLevel.SuspendLayout()
        Me.pnlStyle.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.pnlStyle)
        Me.Panel1.Controls.Add(Me.pnlLevel)
        Me.Panel1.Controls.Add(Me.lblTable)
        Me.Panel1.Location = New System.Drawing.Point(15, 15)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(390, 300)
        Me.Panel1.TabIndex = 0
        '
        'lblTable
        '
        Me.lblTable.AutoSize = True
        Me.lblTable.BackColor = System.Drawing.Color.Transparent
        Me.lblTable.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable.ForeColor = System.Drawing.Color.White
        Me.lblTable.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable.Location = New System.Drawing.Point(15, 12)
        Me.lblTable.Name = "lblTable"
        Me.lblTable.Size = New System.Drawing.Size(60, 21)
        Me.lblTable.TabIndex = 1
        Me.lblTable.Text = "Table"
        '
        'pnlLevel
        '
        Me.pnlLevel.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.pnlLevel.Controls.Add(Me.rdLevel4)
        Me.pnlLevel.Controls.Add(Me.rdLevel3)
        Me.pnlLevel.Controls.Add(Me.rdLevel2)
        Me.pnlLevel.Controls.Add(Me.rdLevel1)
        Me.pnlLevel.Controls.Add(Me.Label1)
        Me.pnlLevel.Location = New System.Drawing.Point(15, 45)
        Me.pnlLevel.Name = "pnlLevel"
        Me.pnlLevel.Size = New System.Drawing.Size(170, 160)
        Me.pnlLevel.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(5, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 17)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Level:"
        '
        'rdLevel1
        '
        Me.rdLevel1.AutoSize = True
        Me.rdLevel1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdLevel1.ForeColor = System.Drawing.Color.White
        Me.rdLevel1.Location = New System.Drawing.Point(15, 30)
        Me.rdLevel1.Name = "rdLevel1"
        Me.rdLevel1.Size = New System.Drawing.Size(140, 21)
        Me.rdLevel1.TabIndex = 4
        Me.rdLevel1.Text = "Inside"
        Me.rdLevel1.UseVisualStyleBackColor = True
        '
        'rdLevel2
        '
        Me.rdLevel2.AutoSize = True
        Me.rdLevel2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdLevel2.ForeColor = System.Drawing.Color.White
        Me.rdLevel2.Location = New System.Drawing.Point(15, 55)
        Me.rdLevel2.Name = "rdLevel2"
        Me.rdLevel2.Size = New System.Drawing.Size(140, 21)
        Me.rdLevel2.TabIndex = 5
        Me.rdLevel2.Text = "Outside"
        Me.rdLevel2.UseVisualStyleBackColor = True
        '
        'rdLevel3
        '
        Me.rdLevel3.AutoSize = True
        Me.rdLevel3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdLevel3.ForeColor = System.Drawing.Color.White
        Me.rdLevel3.Location = New System.Drawing.Point(15, 80)
        Me.rdLevel3.Name = "rdLevel3"
        Me.rdLevel3.Size = New System.Drawing.Size(140, 21)
        Me.rdLevel3.TabIndex = 6
        Me.rdLevel3.Text = "Upstairs"
        Me.rdLevel3.UseVisualStyleBackColor = True
        '
        'rdLevel4
        '
        Me.rdLevel4.AutoSize = True
        Me.rdLevel4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdLevel4.ForeColor = System.Drawing.Color.White
        Me.rdLevel4.Location = New System.Drawing.Point(15, 105)
        Me.rdLevel4.Name = "rdLevel4"
        Me.rdLevel4.Size = New System.Drawing.Size(140, 21)
        Me.rdLevel4.TabIndex = 7
        Me.rdLevel4.Text = "Downstairs"
        Me.rdLevel4.UseVisualStyleBackColor = True
        '
        'pnlStyle
        '
        Me.pnlStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.pnlStyle.Controls.Add(Me.rdStyle4)
        Me.pnlStyle.Controls.Add(Me.rdStyle3)
        Me.pnlStyle.Controls.Add(Me.rdStyle2)
        Me.pnlStyle.Controls.Add(Me.rdStyle1)
        Me.pnlStyle.Controls.Add(Me.rdStyle0)
        Me.pnlStyle.Controls.Add(Me.Label2)
        Me.pnlStyle.Location = New System.Drawing.Point(195, 45)
        Me.pnlStyle.Name = "pnlStyle"
        Me.pnlStyle.Size = New System.Drawing.Size(190, 160)
        Me.pnlStyle.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(5, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 17)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Style:"
        '
        'rdStyle0
        '
        Me.rdStyle0.AutoSize = True
        Me.rdStyle0.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdStyle0.ForeColor = System.Drawing.Color.White
        Me.rdStyle0.Location = New System.Drawing.Point(15, 30)
        Me.rdStyle0.Name = "rdStyle0"
        Me.rdStyle0.Size = New System.Drawing.Size(170, 21)
        Me.rdStyle0.TabIndex = 10
        Me.rdStyle0.Text = "Rectangle"
        Me.rdStyle0.UseVisualStyleBackColor = True
        '
        'rdStyle1
        '
        Me.rdStyle1.AutoSize = True
        Me.rdStyle1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdStyle1.ForeColor = System.Drawing.Color.White
        Me.rdStyle1.Location = New System.Drawing.Point(15, 55)
        Me.rdStyle1.Name = "rdStyle1"
        Me.rdStyle1.Size = New System.Drawing.Size(170, 21)
        Me.rdStyle1.TabIndex = 11
        Me.rdStyle1.Text = "Round"
        Me.rdStyle1.UseVisualStyleBackColor = True
        '
        'rdStyle2
        '
        Me.rdStyle2.AutoSize = True
        Me.rdStyle2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdStyle2.ForeColor = System.Drawing.Color.White
        Me.rdStyle2.Location = New System.Drawing.Point(15, 80)
        Me.rdStyle2.Name = "rdStyle2"
        Me.rdStyle2.Size = New System.Drawing.Size(170, 21)
        Me.rdStyle2.TabIndex = 12
        Me.rdStyle2.Text = "Double width"
        Me.rdStyle2.UseVisualStyleBackColor = True
        '
        'rdStyle3
        '
        Me.rdStyle3.AutoSize = True
        Me.rdStyle3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdStyle3.ForeColor = System.Drawing.Color.White
        Me.rdStyle3.Location = New System.Drawing.Point(15, 105)
        Me.rdStyle3.Name = "rdStyle3"
        Me.rdStyle3.Size = New System.Drawing.Size(170, 21)
        Me.rdStyle3.TabIndex = 13
        Me.rdStyle3.Text = "Double height"
        Me.rdStyle3.UseVisualStyleBackColor = True
        '
        'rdStyle4
        '
        Me.rdStyle4.AutoSize = True
        Me.rdStyle4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdStyle4.ForeColor = System.Drawing.Color.White
        Me.rdStyle4.Location = New System.Drawing.Point(15, 130)
        Me.rdStyle4.Name = "rdStyle4"
        Me.rdStyle4.Size = New System.Drawing.Size(170, 21)
        Me.rdStyle4.TabIndex = 14
        Me.rdStyle4.Text = "Double width and height"
        Me.rdStyle4.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.White
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Location = New System.Drawing.Point(115, 220)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(120, 50)
        Me.btnCancel.TabIndex = 15
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSave.FlatAppearance.BorderSize = 0
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.Location = New System.Drawing.Point(245, 220)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(130, 50)
        Me.btnSave.TabIndex = 16
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'frmTableLevel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(420, 330)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTableLevel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Table Level | ELRODEX POS"
        Me.pnlStyle.ResumeLayout(False)
        Me.pnlStyle.PerformLayout()
        Me.pnlLevel.ResumeLayout(False)
        Me.pnlLevel.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblTable As System.Windows.Forms.Label
    Friend WithEvents pnlLevel As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rdLevel1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdLevel2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdLevel3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdLevel4 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlStyle As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents rdStyle0 As System.Windows.Forms.RadioButton
    Friend WithEvents rdStyle1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdStyle2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdStyle3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdStyle4 As System.Windows.Forms.RadioButton
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
End Class
