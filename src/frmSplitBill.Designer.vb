<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSplitBill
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblAlreadyPaid = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblRemaining = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.t_amount = New System.Windows.Forms.TextBox()
        Me.btnCash = New System.Windows.Forms.Button()
        Me.btnEftpos = New System.Windows.Forms.Button()
        Me.btnVisa = New System.Windows.Forms.Button()
        Me.btnMasterCard = New System.Windows.Forms.Button()
        Me.btnAmex = New System.Windows.Forms.Button()
        Me.btnLoyalty = New System.Windows.Forms.Button()
        Me.dgPayments = New System.Windows.Forms.DataGridView()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.dgPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.dgPayments)
        Me.Panel1.Controls.Add(Me.btnLoyalty)
        Me.Panel1.Controls.Add(Me.btnAmex)
        Me.Panel1.Controls.Add(Me.btnMasterCard)
        Me.Panel1.Controls.Add(Me.btnVisa)
        Me.Panel1.Controls.Add(Me.btnEftpos)
        Me.Panel1.Controls.Add(Me.btnCash)
        Me.Panel1.Controls.Add(Me.t_amount)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.lblRemaining)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.lblAlreadyPaid)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lblTotal)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(15, 15)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(600, 490)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 21)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Total:"
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.BackColor = System.Drawing.Color.Transparent
        Me.lblTotal.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.Color.White
        Me.lblTotal.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Location = New System.Drawing.Point(160, 15)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(60, 25)
        Me.lblTotal.TabIndex = 2
        Me.lblTotal.Text = "$0.00"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 21)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Already Paid:"
        '
        'lblAlreadyPaid
        '
        Me.lblAlreadyPaid.AutoSize = True
        Me.lblAlreadyPaid.BackColor = System.Drawing.Color.Transparent
        Me.lblAlreadyPaid.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlreadyPaid.ForeColor = System.Drawing.Color.White
        Me.lblAlreadyPaid.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlreadyPaid.Location = New System.Drawing.Point(160, 50)
        Me.lblAlreadyPaid.Name = "lblAlreadyPaid"
        Me.lblAlreadyPaid.Size = New System.Drawing.Size(60, 25)
        Me.lblAlreadyPaid.TabIndex = 4
        Me.lblAlreadyPaid.Text = "$0.00"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 21)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Remaining:"
        '
        'lblRemaining
        '
        Me.lblRemaining.AutoSize = True
        Me.lblRemaining.BackColor = System.Drawing.Color.Transparent
        Me.lblRemaining.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemaining.ForeColor = System.Drawing.Color.White
        Me.lblRemaining.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemaining.Location = New System.Drawing.Point(160, 85)
        Me.lblRemaining.Name = "lblRemaining"
        Me.lblRemaining.Size = New System.Drawing.Size(60, 25)
        Me.lblRemaining.TabIndex = 6
        Me.lblRemaining.Text = "$0.00"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(20, 133)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 21)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Amount to pay:"
        '
        't_amount
        '
        Me.t_amount.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.t_amount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_amount.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_amount.ForeColor = System.Drawing.Color.White
        Me.t_amount.Location = New System.Drawing.Point(160, 128)
        Me.t_amount.Name = "t_amount"
        Me.t_amount.Size = New System.Drawing.Size(200, 29)
        Me.t_amount.TabIndex = 8
        '
        'btnCash
        '
        Me.btnCash.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCash.FlatAppearance.BorderSize = 0
        Me.btnCash.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCash.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCash.ForeColor = System.Drawing.Color.White
        Me.btnCash.Location = New System.Drawing.Point(20, 175)
        Me.btnCash.Name = "btnCash"
        Me.btnCash.Size = New System.Drawing.Size(88, 55)
        Me.btnCash.TabIndex = 9
        Me.btnCash.Text = "Cash"
        Me.btnCash.UseVisualStyleBackColor = False
        '
        'btnEftpos
        '
        Me.btnEftpos.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnEftpos.FlatAppearance.BorderSize = 0
        Me.btnEftpos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEftpos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEftpos.ForeColor = System.Drawing.Color.White
        Me.btnEftpos.Location = New System.Drawing.Point(113, 175)
        Me.btnEftpos.Name = "btnEftpos"
        Me.btnEftpos.Size = New System.Drawing.Size(88, 55)
        Me.btnEftpos.TabIndex = 10
        Me.btnEftpos.Text = "Eftpos"
        Me.btnEftpos.UseVisualStyleBackColor = False
        '
        'btnVisa
        '
        Me.btnVisa.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnVisa.FlatAppearance.BorderSize = 0
        Me.btnVisa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVisa.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVisa.ForeColor = System.Drawing.Color.White
        Me.btnVisa.Location = New System.Drawing.Point(206, 175)
        Me.btnVisa.Name = "btnVisa"
        Me.btnVisa.Size = New System.Drawing.Size(88, 55)
        Me.btnVisa.TabIndex = 11
        Me.btnVisa.Text = "Visa"
        Me.btnVisa.UseVisualStyleBackColor = False
        '
        'btnMasterCard
        '
        Me.btnMasterCard.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnMasterCard.FlatAppearance.BorderSize = 0
        Me.btnMasterCard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMasterCard.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMasterCard.ForeColor = System.Drawing.Color.White
        Me.btnMasterCard.Location = New System.Drawing.Point(299, 175)
        Me.btnMasterCard.Name = "btnMasterCard"
        Me.btnMasterCard.Size = New System.Drawing.Size(88, 55)
        Me.btnMasterCard.TabIndex = 12
        Me.btnMasterCard.Text = "MasterCard"
        Me.btnMasterCard.UseVisualStyleBackColor = False
        '
        'btnAmex
        '
        Me.btnAmex.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnAmex.FlatAppearance.BorderSize = 0
        Me.btnAmex.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAmex.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAmex.ForeColor = System.Drawing.Color.White
        Me.btnAmex.Location = New System.Drawing.Point(392, 175)
        Me.btnAmex.Name = "btnAmex"
        Me.btnAmex.Size = New System.Drawing.Size(88, 55)
        Me.btnAmex.TabIndex = 13
        Me.btnAmex.Text = "Amex"
        Me.btnAmex.UseVisualStyleBackColor = False
        '
        'btnLoyalty
        '
        Me.btnLoyalty.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnLoyalty.FlatAppearance.BorderSize = 0
        Me.btnLoyalty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoyalty.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoyalty.ForeColor = System.Drawing.Color.White
        Me.btnLoyalty.Location = New System.Drawing.Point(485, 175)
        Me.btnLoyalty.Name = "btnLoyalty"
        Me.btnLoyalty.Size = New System.Drawing.Size(88, 55)
        Me.btnLoyalty.TabIndex = 14
        Me.btnLoyalty.Text = "Loyalty"
        Me.btnLoyalty.UseVisualStyleBackColor = False
        '
        'dgPayments
        '
        Me.dgPayments.AllowUserToAddRows = False
        Me.dgPayments.AllowUserToDeleteRows = False
        Me.dgPayments.AllowUserToResizeRows = False
        Me.dgPayments.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.dgPayments.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgPayments.MultiSelect = False
        Me.dgPayments.RowHeadersVisible = False
        Me.dgPayments.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgPayments.ReadOnly = True
        Me.dgPayments.Location = New System.Drawing.Point(20, 245)
        Me.dgPayments.Name = "dgPayments"
        Me.dgPayments.Size = New System.Drawing.Size(553, 170)
        Me.dgPayments.TabIndex = 15
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.White
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Location = New System.Drawing.Point(20, 425)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(130, 45)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmSplitBill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(630, 520)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSplitBill"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Split Bill | ELRODEX POS"
        CType(Me.dgPayments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblAlreadyPaid As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblRemaining As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents t_amount As System.Windows.Forms.TextBox
    Friend WithEvents btnCash As System.Windows.Forms.Button
    Friend WithEvents btnEftpos As System.Windows.Forms.Button
    Friend WithEvents btnVisa As System.Windows.Forms.Button
    Friend WithEvents btnMasterCard As System.Windows.Forms.Button
    Friend WithEvents btnAmex As System.Windows.Forms.Button
    Friend WithEvents btnLoyalty As System.Windows.Forms.Button
    Friend WithEvents dgPayments As System.Windows.Forms.DataGridView
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
