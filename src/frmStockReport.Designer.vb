<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStockReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStockReport))
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.pnl_3 = New System.Windows.Forms.Panel()
        Me.cboAll = New System.Windows.Forms.CheckBox()
        Me.chk1_2 = New System.Windows.Forms.CheckBox()
        Me.chk1_1 = New System.Windows.Forms.CheckBox()
        Me.pnlGeneral = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.dgSales = New System.Windows.Forms.DataGridView()
        Me.btnExportExcel = New System.Windows.Forms.Button()
        Me.btnExportPDF = New System.Windows.Forms.Button()
        Me.pnl_3.SuspendLayout()
        Me.pnlGeneral.SuspendLayout()
        CType(Me.dgSales, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.btnCancel.Location = New System.Drawing.Point(258, 273)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(129, 115)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'pnl_3
        '
        Me.pnl_3.BackColor = System.Drawing.Color.DimGray
        Me.pnl_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnl_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_3.Controls.Add(Me.cboAll)
        Me.pnl_3.Controls.Add(Me.chk1_2)
        Me.pnl_3.Controls.Add(Me.chk1_1)
        Me.pnl_3.Location = New System.Drawing.Point(258, 185)
        Me.pnl_3.Name = "pnl_3"
        Me.pnl_3.Size = New System.Drawing.Size(295, 82)
        Me.pnl_3.TabIndex = 722
        '
        'cboAll
        '
        Me.cboAll.AutoSize = True
        Me.cboAll.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAll.ForeColor = System.Drawing.Color.Silver
        Me.cboAll.Location = New System.Drawing.Point(134, 14)
        Me.cboAll.Name = "cboAll"
        Me.cboAll.Size = New System.Drawing.Size(159, 21)
        Me.cboAll.TabIndex = 3
        Me.cboAll.Text = "Include ignored items?"
        Me.cboAll.UseVisualStyleBackColor = True
        '
        'chk1_2
        '
        Me.chk1_2.AutoSize = True
        Me.chk1_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk1_2.ForeColor = System.Drawing.Color.White
        Me.chk1_2.Location = New System.Drawing.Point(18, 47)
        Me.chk1_2.Name = "chk1_2"
        Me.chk1_2.Size = New System.Drawing.Size(246, 21)
        Me.chk1_2.TabIndex = 2
        Me.chk1_2.Text = "Show only items running low on stock"
        Me.chk1_2.UseVisualStyleBackColor = True
        '
        'chk1_1
        '
        Me.chk1_1.AutoSize = True
        Me.chk1_1.Checked = True
        Me.chk1_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk1_1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk1_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.chk1_1.Location = New System.Drawing.Point(18, 14)
        Me.chk1_1.Name = "chk1_1"
        Me.chk1_1.Size = New System.Drawing.Size(110, 21)
        Me.chk1_1.TabIndex = 1
        Me.chk1_1.Text = "Show all items"
        Me.chk1_1.UseVisualStyleBackColor = True
        '
        'pnlGeneral
        '
        Me.pnlGeneral.BackColor = System.Drawing.Color.DimGray
        Me.pnlGeneral.Controls.Add(Me.Label24)
        Me.pnlGeneral.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.pnlGeneral.Location = New System.Drawing.Point(258, 158)
        Me.pnlGeneral.Name = "pnlGeneral"
        Me.pnlGeneral.Size = New System.Drawing.Size(84, 28)
        Me.pnlGeneral.TabIndex = 721
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(16, 5)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(36, 15)
        Me.Label24.TabIndex = 67
        Me.Label24.Text = "Stock"
        '
        'dgSales
        '
        Me.dgSales.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgSales.Location = New System.Drawing.Point(327, 398)
        Me.dgSales.Name = "dgSales"
        Me.dgSales.Size = New System.Drawing.Size(24, 23)
        Me.dgSales.TabIndex = 725
        Me.dgSales.Visible = False
        '
        'btnExportExcel
        '
        Me.btnExportExcel.BackColor = System.Drawing.Color.Transparent
        Me.btnExportExcel.BackgroundImage = My.Resources.Resources.export_excel
        Me.btnExportExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnExportExcel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.btnExportExcel.FlatAppearance.BorderSize = 2
        Me.btnExportExcel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.btnExportExcel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.btnExportExcel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExportExcel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExportExcel.ForeColor = System.Drawing.Color.Transparent
        Me.btnExportExcel.Location = New System.Drawing.Point(393, 318)
        Me.btnExportExcel.Name = "btnExportExcel"
        Me.btnExportExcel.Size = New System.Drawing.Size(160, 70)
        Me.btnExportExcel.TabIndex = 742
        Me.btnExportExcel.Text = ".Excel Export!"
        Me.btnExportExcel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnExportExcel.UseVisualStyleBackColor = False
        '
        'btnExportPDF
        '
        Me.btnExportPDF.BackColor = System.Drawing.Color.Transparent
        Me.btnExportPDF.BackgroundImage = My.Resources.Resources.export_pdf
        Me.btnExportPDF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnExportPDF.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.btnExportPDF.FlatAppearance.BorderSize = 2
        Me.btnExportPDF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.btnExportPDF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.btnExportPDF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExportPDF.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExportPDF.ForeColor = System.Drawing.Color.Transparent
        Me.btnExportPDF.Location = New System.Drawing.Point(393, 273)
        Me.btnExportPDF.Name = "btnExportPDF"
        Me.btnExportPDF.Size = New System.Drawing.Size(160, 39)
        Me.btnExportPDF.TabIndex = 741
        Me.btnExportPDF.Text = ".PDF &Export!"
        Me.btnExportPDF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnExportPDF.UseVisualStyleBackColor = False
        '
        'frmStockReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(861, 508)
        Me.Controls.Add(Me.btnExportExcel)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnExportPDF)
        Me.Controls.Add(Me.dgSales)
        Me.Controls.Add(Me.pnlGeneral)
        Me.Controls.Add(Me.pnl_3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmStockReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stock Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnl_3.ResumeLayout(False)
        Me.pnl_3.PerformLayout()
        Me.pnlGeneral.ResumeLayout(False)
        Me.pnlGeneral.PerformLayout()
        CType(Me.dgSales, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents pnl_3 As System.Windows.Forms.Panel
    Friend WithEvents pnlGeneral As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents chk1_2 As System.Windows.Forms.CheckBox
    Friend WithEvents chk1_1 As System.Windows.Forms.CheckBox
    Friend WithEvents dgSales As System.Windows.Forms.DataGridView
    Friend WithEvents btnExportExcel As System.Windows.Forms.Button
    Friend WithEvents btnExportPDF As System.Windows.Forms.Button
    Friend WithEvents cboAll As System.Windows.Forms.CheckBox
End Class
