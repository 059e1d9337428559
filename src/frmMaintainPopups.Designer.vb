<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMaintainPopups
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaintainPopups))
        Me.lblInfo = New System.Windows.Forms.Label
        Me.btn1 = New System.Windows.Forms.Button
        Me.lstMain = New System.Windows.Forms.ListBox
        Me.lnkAddpopup = New System.Windows.Forms.LinkLabel
        Me.lstAddNewCategory = New System.Windows.Forms.LinkLabel
        Me.lstCategory = New System.Windows.Forms.ListBox
        Me.lnkAddSubCategory = New System.Windows.Forms.LinkLabel
        Me.lstSubCategory = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btn2 = New System.Windows.Forms.Button
        Me.pnlAttention = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.chkKeepOpen = New System.Windows.Forms.CheckBox
        Me.lnkDuplicate = New System.Windows.Forms.LinkLabel
        Me.cboColor = New System.Windows.Forms.ComboBox
        Me.t_extra = New System.Windows.Forms.TextBox
        Me.lblExtra = New System.Windows.Forms.Label
        Me.lblUpdated = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.t_product = New System.Windows.Forms.TextBox
        Me.btnMoveToLast = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lnkSaveColor = New System.Windows.Forms.Button
        Me.pnlAttention.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblInfo
        '
        Me.lblInfo.AutoSize = True
        Me.lblInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblInfo.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblInfo.Location = New System.Drawing.Point(12, 5)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(162, 17)
        Me.lblInfo.TabIndex = 322
        Me.lblInfo.Text = "Select a Popup to Modify.."
        '
        'btn1
        '
        Me.btn1.BackColor = System.Drawing.Color.Transparent
        Me.btn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.ForeColor = System.Drawing.Color.Transparent
        Me.btn1.Location = New System.Drawing.Point(12, 370)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(284, 39)
        Me.btn1.TabIndex = 5
        Me.btn1.Text = "Select >"
        Me.btn1.UseVisualStyleBackColor = False
        '
        'lstMain
        '
        Me.lstMain.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.lstMain.FormattingEnabled = True
        Me.lstMain.ItemHeight = 21
        Me.lstMain.Location = New System.Drawing.Point(12, 26)
        Me.lstMain.Name = "lstMain"
        Me.lstMain.Size = New System.Drawing.Size(284, 319)
        Me.lstMain.TabIndex = 340
        '
        'lnkAddpopup
        '
        Me.lnkAddpopup.AutoSize = True
        Me.lnkAddpopup.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.lnkAddpopup.LinkColor = System.Drawing.Color.White
        Me.lnkAddpopup.Location = New System.Drawing.Point(8, 346)
        Me.lnkAddpopup.Name = "lnkAddpopup"
        Me.lnkAddpopup.Size = New System.Drawing.Size(74, 21)
        Me.lnkAddpopup.TabIndex = 341
        Me.lnkAddpopup.TabStop = True
        Me.lnkAddpopup.Text = "Add New"
        '
        'lstAddNewCategory
        '
        Me.lstAddNewCategory.AutoSize = True
        Me.lstAddNewCategory.Enabled = False
        Me.lstAddNewCategory.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.lstAddNewCategory.LinkColor = System.Drawing.Color.White
        Me.lstAddNewCategory.Location = New System.Drawing.Point(318, 269)
        Me.lstAddNewCategory.Name = "lstAddNewCategory"
        Me.lstAddNewCategory.Size = New System.Drawing.Size(74, 21)
        Me.lstAddNewCategory.TabIndex = 343
        Me.lstAddNewCategory.TabStop = True
        Me.lstAddNewCategory.Text = "Add New"
        '
        'lstCategory
        '
        Me.lstCategory.Enabled = False
        Me.lstCategory.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.lstCategory.FormattingEnabled = True
        Me.lstCategory.ItemHeight = 21
        Me.lstCategory.Location = New System.Drawing.Point(322, 26)
        Me.lstCategory.Name = "lstCategory"
        Me.lstCategory.Size = New System.Drawing.Size(271, 235)
        Me.lstCategory.TabIndex = 342
        '
        'lnkAddSubCategory
        '
        Me.lnkAddSubCategory.AutoSize = True
        Me.lnkAddSubCategory.Enabled = False
        Me.lnkAddSubCategory.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.lnkAddSubCategory.LinkColor = System.Drawing.Color.White
        Me.lnkAddSubCategory.Location = New System.Drawing.Point(612, 306)
        Me.lnkAddSubCategory.Name = "lnkAddSubCategory"
        Me.lnkAddSubCategory.Size = New System.Drawing.Size(74, 21)
        Me.lnkAddSubCategory.TabIndex = 345
        Me.lnkAddSubCategory.TabStop = True
        Me.lnkAddSubCategory.Text = "Add New"
        '
        'lstSubCategory
        '
        Me.lstSubCategory.Enabled = False
        Me.lstSubCategory.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.lstSubCategory.FormattingEnabled = True
        Me.lstSubCategory.ItemHeight = 21
        Me.lstSubCategory.Location = New System.Drawing.Point(616, 26)
        Me.lstSubCategory.Name = "lstSubCategory"
        Me.lstSubCategory.Size = New System.Drawing.Size(218, 277)
        Me.lstSubCategory.TabIndex = 344
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(319, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 17)
        Me.Label1.TabIndex = 346
        Me.Label1.Text = "(double click item to delete)"
        '
        'btn2
        '
        Me.btn2.BackColor = System.Drawing.Color.Transparent
        Me.btn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn2.Enabled = False
        Me.btn2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.ForeColor = System.Drawing.Color.Transparent
        Me.btn2.Location = New System.Drawing.Point(322, 295)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(271, 39)
        Me.btn2.TabIndex = 347
        Me.btn2.Text = "Select >"
        Me.btn2.UseVisualStyleBackColor = False
        '
        'pnlAttention
        '
        Me.pnlAttention.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.pnlAttention.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAttention.Controls.Add(Me.Label6)
        Me.pnlAttention.Controls.Add(Me.PictureBox1)
        Me.pnlAttention.Location = New System.Drawing.Point(124, 413)
        Me.pnlAttention.Name = "pnlAttention"
        Me.pnlAttention.Size = New System.Drawing.Size(332, 88)
        Me.pnlAttention.TabIndex = 686
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(63, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(266, 85)
        Me.Label6.TabIndex = 679
        Me.Label6.Text = "1- Select (or add) item from first list." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2- Click ""Select >""." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3- Select (or add) item from second list." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4- Click ""Select >""" & _
            "." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5- Here, you may start adding your popups!"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.note
        Me.PictureBox1.Location = New System.Drawing.Point(0, -3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(66, 69)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'chkKeepOpen
        '
        Me.chkKeepOpen.AutoSize = True
        Me.chkKeepOpen.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.chkKeepOpen.ForeColor = System.Drawing.Color.White
        Me.chkKeepOpen.Location = New System.Drawing.Point(322, 346)
        Me.chkKeepOpen.Name = "chkKeepOpen"
        Me.chkKeepOpen.Size = New System.Drawing.Size(220, 24)
        Me.chkKeepOpen.TabIndex = 687
        Me.chkKeepOpen.Text = "Keep Popup Open Until Skip!"
        Me.chkKeepOpen.UseVisualStyleBackColor = True
        Me.chkKeepOpen.Visible = False
        '
        'lnkDuplicate
        '
        Me.lnkDuplicate.AutoSize = True
        Me.lnkDuplicate.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.lnkDuplicate.LinkColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lnkDuplicate.Location = New System.Drawing.Point(219, 346)
        Me.lnkDuplicate.Name = "lnkDuplicate"
        Me.lnkDuplicate.Size = New System.Drawing.Size(80, 21)
        Me.lnkDuplicate.TabIndex = 690
        Me.lnkDuplicate.TabStop = True
        Me.lnkDuplicate.Text = "Duplicate!"
        Me.lnkDuplicate.Visible = False
        '
        'cboColor
        '
        Me.cboColor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboColor.Font = New System.Drawing.Font("Segoe UI", 11.75!)
        Me.cboColor.FormattingEnabled = True
        Me.cboColor.Items.AddRange(New Object() {"Gray", "Red", "Blue", "Green", "Orange", "Olive"})
        Me.cboColor.Location = New System.Drawing.Point(616, 364)
        Me.cboColor.Name = "cboColor"
        Me.cboColor.Size = New System.Drawing.Size(218, 29)
        Me.cboColor.TabIndex = 691
        '
        't_extra
        '
        Me.t_extra.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_extra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_extra.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_extra.ForeColor = System.Drawing.Color.White
        Me.t_extra.Location = New System.Drawing.Point(674, 398)
        Me.t_extra.Name = "t_extra"
        Me.t_extra.Size = New System.Drawing.Size(50, 25)
        Me.t_extra.TabIndex = 693
        '
        'lblExtra
        '
        Me.lblExtra.AutoSize = True
        Me.lblExtra.BackColor = System.Drawing.Color.Transparent
        Me.lblExtra.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtra.ForeColor = System.Drawing.Color.White
        Me.lblExtra.Location = New System.Drawing.Point(617, 402)
        Me.lblExtra.Name = "lblExtra"
        Me.lblExtra.Size = New System.Drawing.Size(51, 17)
        Me.lblExtra.TabIndex = 694
        Me.lblExtra.Text = "Extra $:"
        '
        'lblUpdated
        '
        Me.lblUpdated.AutoSize = True
        Me.lblUpdated.BackColor = System.Drawing.Color.Transparent
        Me.lblUpdated.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdated.ForeColor = System.Drawing.Color.White
        Me.lblUpdated.Location = New System.Drawing.Point(653, 479)
        Me.lblUpdated.Name = "lblUpdated"
        Me.lblUpdated.Size = New System.Drawing.Size(71, 17)
        Me.lblUpdated.TabIndex = 695
        Me.lblUpdated.Text = "** updated"
        Me.lblUpdated.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(617, 435)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 17)
        Me.Label2.TabIndex = 696
        Me.Label2.Text = "Product:"
        '
        't_product
        '
        Me.t_product.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_product.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_product.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_product.ForeColor = System.Drawing.Color.White
        Me.t_product.Location = New System.Drawing.Point(674, 427)
        Me.t_product.Name = "t_product"
        Me.t_product.Size = New System.Drawing.Size(160, 25)
        Me.t_product.TabIndex = 697
        '
        'btnMoveToLast
        '
        Me.btnMoveToLast.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnMoveToLast.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnMoveToLast.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnMoveToLast.FlatAppearance.BorderSize = 0
        Me.btnMoveToLast.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnMoveToLast.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnMoveToLast.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMoveToLast.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMoveToLast.ForeColor = System.Drawing.Color.White
        Me.btnMoveToLast.Location = New System.Drawing.Point(729, 315)
        Me.btnMoveToLast.Name = "btnMoveToLast"
        Me.btnMoveToLast.Size = New System.Drawing.Size(105, 34)
        Me.btnMoveToLast.TabIndex = 698
        Me.btnMoveToLast.Text = "Move to Last!"
        Me.btnMoveToLast.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.White
        Me.btnCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Location = New System.Drawing.Point(12, 414)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(106, 87)
        Me.btnCancel.TabIndex = 699
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'lnkSaveColor
        '
        Me.lnkSaveColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lnkSaveColor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.lnkSaveColor.FlatAppearance.BorderSize = 0
        Me.lnkSaveColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lnkSaveColor.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkSaveColor.ForeColor = System.Drawing.Color.White
        Me.lnkSaveColor.Location = New System.Drawing.Point(729, 462)
        Me.lnkSaveColor.Name = "lnkSaveColor"
        Me.lnkSaveColor.Size = New System.Drawing.Size(105, 34)
        Me.lnkSaveColor.TabIndex = 857
        Me.lnkSaveColor.Text = "&Save"
        Me.lnkSaveColor.UseVisualStyleBackColor = False
        '
        'frmMaintainPopups
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(861, 508)
        Me.Controls.Add(Me.lnkSaveColor)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.btnMoveToLast)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.pnlAttention)
        Me.Controls.Add(Me.t_product)
        Me.Controls.Add(Me.chkKeepOpen)
        Me.Controls.Add(Me.lstMain)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.lnkAddpopup)
        Me.Controls.Add(Me.lnkDuplicate)
        Me.Controls.Add(Me.lblUpdated)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lstCategory)
        Me.Controls.Add(Me.cboColor)
        Me.Controls.Add(Me.lblExtra)
        Me.Controls.Add(Me.lnkAddSubCategory)
        Me.Controls.Add(Me.lstAddNewCategory)
        Me.Controls.Add(Me.t_extra)
        Me.Controls.Add(Me.lstSubCategory)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmMaintainPopups"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Maintain Popups"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlAttention.ResumeLayout(False)
        Me.pnlAttention.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents lstMain As System.Windows.Forms.ListBox
    Friend WithEvents lnkAddpopup As System.Windows.Forms.LinkLabel
    Friend WithEvents lstAddNewCategory As System.Windows.Forms.LinkLabel
    Friend WithEvents lstCategory As System.Windows.Forms.ListBox
    Friend WithEvents lnkAddSubCategory As System.Windows.Forms.LinkLabel
    Friend WithEvents lstSubCategory As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents pnlAttention As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents chkKeepOpen As System.Windows.Forms.CheckBox
    Friend WithEvents lnkDuplicate As System.Windows.Forms.LinkLabel
    Friend WithEvents cboColor As System.Windows.Forms.ComboBox
    Friend WithEvents t_extra As System.Windows.Forms.TextBox
    Friend WithEvents lblExtra As System.Windows.Forms.Label
    Friend WithEvents lblUpdated As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents t_product As System.Windows.Forms.TextBox
    Friend WithEvents btnMoveToLast As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lnkSaveColor As System.Windows.Forms.Button
End Class
