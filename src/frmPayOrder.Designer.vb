<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPayOrder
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPayOrder))
        Me.lblError = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblOrderTotal = New System.Windows.Forms.Label()
        Me.lblRemaining = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btn_Dot = New System.Windows.Forms.Button()
        Me.btn_0 = New System.Windows.Forms.Button()
        Me.btn_3 = New System.Windows.Forms.Button()
        Me.btn_2 = New System.Windows.Forms.Button()
        Me.btn_1 = New System.Windows.Forms.Button()
        Me.btn_6 = New System.Windows.Forms.Button()
        Me.btn_5 = New System.Windows.Forms.Button()
        Me.btn_4 = New System.Windows.Forms.Button()
        Me.btn_9 = New System.Windows.Forms.Button()
        Me.btn_8 = New System.Windows.Forms.Button()
        Me.btn_7 = New System.Windows.Forms.Button()
        Me.txtAmountEntered = New System.Windows.Forms.TextBox()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblChange = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnSplit = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.lblOrderID = New System.Windows.Forms.Label()
        Me.btnDiscount = New System.Windows.Forms.Button()
        Me.btnTips = New System.Windows.Forms.Button()
        Me.lblTips = New System.Windows.Forms.Label()
        Me.lblTipsTotal = New System.Windows.Forms.Label()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.lbl3Percent = New System.Windows.Forms.Label()
        Me.btn50Dollars_2 = New System.Windows.Forms.Button()
        Me.btn20Dollars_2 = New System.Windows.Forms.Button()
        Me.btn10Dollars_2 = New System.Windows.Forms.Button()
        Me.btn5Dollars_2 = New System.Windows.Forms.Button()
        Me.btnCash = New System.Windows.Forms.Button()
        Me.btnEftpos = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnMenulog = New System.Windows.Forms.Button()
        Me.btnVisa = New System.Windows.Forms.Button()
        Me.btnMastercard = New System.Windows.Forms.Button()
        Me.btnAmex = New System.Windows.Forms.Button()
        Me.btnPayPal = New System.Windows.Forms.Button()
        Me.btnView = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblError
        '
        Me.lblError.AutoSize = True
        Me.lblError.BackColor = System.Drawing.Color.Transparent
        Me.lblError.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblError.ForeColor = System.Drawing.Color.White
        Me.lblError.Location = New System.Drawing.Point(19, 103)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(70, 17)
        Me.lblError.TabIndex = 205
        Me.lblError.Text = "Order ID#:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(16, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 17)
        Me.Label1.TabIndex = 718
        Me.Label1.Text = "Order Total"
        '
        'lblOrderTotal
        '
        Me.lblOrderTotal.AutoSize = True
        Me.lblOrderTotal.BackColor = System.Drawing.Color.Transparent
        Me.lblOrderTotal.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrderTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblOrderTotal.Location = New System.Drawing.Point(101, 19)
        Me.lblOrderTotal.Name = "lblOrderTotal"
        Me.lblOrderTotal.Size = New System.Drawing.Size(53, 17)
        Me.lblOrderTotal.TabIndex = 719
        Me.lblOrderTotal.Text = "$100.45"
        '
        'lblRemaining
        '
        Me.lblRemaining.AutoSize = True
        Me.lblRemaining.BackColor = System.Drawing.Color.Transparent
        Me.lblRemaining.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemaining.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblRemaining.Location = New System.Drawing.Point(101, 62)
        Me.lblRemaining.Name = "lblRemaining"
        Me.lblRemaining.Size = New System.Drawing.Size(46, 17)
        Me.lblRemaining.TabIndex = 721
        Me.lblRemaining.Text = "$25.00"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(16, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 17)
        Me.Label4.TabIndex = 720
        Me.Label4.Text = "Remaining"
        '
        'btn_Dot
        '
        Me.btn_Dot.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_Dot.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_Dot.FlatAppearance.BorderSize = 0
        Me.btn_Dot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Dot.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Dot.ForeColor = System.Drawing.Color.White
        Me.btn_Dot.Location = New System.Drawing.Point(194, 360)
        Me.btn_Dot.Name = "btn_Dot"
        Me.btn_Dot.Size = New System.Drawing.Size(85, 72)
        Me.btn_Dot.TabIndex = 739
        Me.btn_Dot.Text = "."
        Me.btn_Dot.UseVisualStyleBackColor = False
        '
        'btn_0
        '
        Me.btn_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_0.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_0.FlatAppearance.BorderSize = 0
        Me.btn_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_0.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_0.ForeColor = System.Drawing.Color.White
        Me.btn_0.Location = New System.Drawing.Point(108, 360)
        Me.btn_0.Name = "btn_0"
        Me.btn_0.Size = New System.Drawing.Size(85, 72)
        Me.btn_0.TabIndex = 738
        Me.btn_0.Text = "0"
        Me.btn_0.UseVisualStyleBackColor = False
        '
        'btn_3
        '
        Me.btn_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_3.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_3.FlatAppearance.BorderSize = 0
        Me.btn_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_3.ForeColor = System.Drawing.Color.White
        Me.btn_3.Location = New System.Drawing.Point(194, 287)
        Me.btn_3.Name = "btn_3"
        Me.btn_3.Size = New System.Drawing.Size(85, 72)
        Me.btn_3.TabIndex = 737
        Me.btn_3.Text = "3"
        Me.btn_3.UseVisualStyleBackColor = False
        '
        'btn_2
        '
        Me.btn_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_2.FlatAppearance.BorderSize = 0
        Me.btn_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_2.ForeColor = System.Drawing.Color.White
        Me.btn_2.Location = New System.Drawing.Point(108, 287)
        Me.btn_2.Name = "btn_2"
        Me.btn_2.Size = New System.Drawing.Size(85, 72)
        Me.btn_2.TabIndex = 736
        Me.btn_2.Text = "2"
        Me.btn_2.UseVisualStyleBackColor = False
        '
        'btn_1
        '
        Me.btn_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_1.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_1.FlatAppearance.BorderSize = 0
        Me.btn_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_1.ForeColor = System.Drawing.Color.White
        Me.btn_1.Location = New System.Drawing.Point(22, 287)
        Me.btn_1.Name = "btn_1"
        Me.btn_1.Size = New System.Drawing.Size(85, 72)
        Me.btn_1.TabIndex = 735
        Me.btn_1.Text = "1"
        Me.btn_1.UseVisualStyleBackColor = False
        '
        'btn_6
        '
        Me.btn_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_6.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_6.FlatAppearance.BorderSize = 0
        Me.btn_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_6.ForeColor = System.Drawing.Color.White
        Me.btn_6.Location = New System.Drawing.Point(194, 214)
        Me.btn_6.Name = "btn_6"
        Me.btn_6.Size = New System.Drawing.Size(85, 72)
        Me.btn_6.TabIndex = 734
        Me.btn_6.Text = "6"
        Me.btn_6.UseVisualStyleBackColor = False
        '
        'btn_5
        '
        Me.btn_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_5.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_5.FlatAppearance.BorderSize = 0
        Me.btn_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_5.ForeColor = System.Drawing.Color.White
        Me.btn_5.Location = New System.Drawing.Point(108, 214)
        Me.btn_5.Name = "btn_5"
        Me.btn_5.Size = New System.Drawing.Size(85, 72)
        Me.btn_5.TabIndex = 733
        Me.btn_5.Text = "5"
        Me.btn_5.UseVisualStyleBackColor = False
        '
        'btn_4
        '
        Me.btn_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_4.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_4.FlatAppearance.BorderSize = 0
        Me.btn_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_4.ForeColor = System.Drawing.Color.White
        Me.btn_4.Location = New System.Drawing.Point(22, 214)
        Me.btn_4.Name = "btn_4"
        Me.btn_4.Size = New System.Drawing.Size(85, 72)
        Me.btn_4.TabIndex = 732
        Me.btn_4.Text = "4"
        Me.btn_4.UseVisualStyleBackColor = False
        '
        'btn_9
        '
        Me.btn_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_9.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_9.FlatAppearance.BorderSize = 0
        Me.btn_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_9.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_9.ForeColor = System.Drawing.Color.White
        Me.btn_9.Location = New System.Drawing.Point(194, 141)
        Me.btn_9.Name = "btn_9"
        Me.btn_9.Size = New System.Drawing.Size(85, 72)
        Me.btn_9.TabIndex = 731
        Me.btn_9.Text = "9"
        Me.btn_9.UseVisualStyleBackColor = False
        '
        'btn_8
        '
        Me.btn_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_8.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_8.FlatAppearance.BorderSize = 0
        Me.btn_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_8.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_8.ForeColor = System.Drawing.Color.White
        Me.btn_8.Location = New System.Drawing.Point(108, 141)
        Me.btn_8.Name = "btn_8"
        Me.btn_8.Size = New System.Drawing.Size(85, 72)
        Me.btn_8.TabIndex = 730
        Me.btn_8.Text = "8"
        Me.btn_8.UseVisualStyleBackColor = False
        '
        'btn_7
        '
        Me.btn_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_7.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_7.FlatAppearance.BorderSize = 0
        Me.btn_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_7.ForeColor = System.Drawing.Color.White
        Me.btn_7.Location = New System.Drawing.Point(22, 141)
        Me.btn_7.Name = "btn_7"
        Me.btn_7.Size = New System.Drawing.Size(85, 72)
        Me.btn_7.TabIndex = 729
        Me.btn_7.Text = "7"
        Me.btn_7.UseVisualStyleBackColor = False
        '
        'txtAmountEntered
        '
        Me.txtAmountEntered.BackColor = System.Drawing.Color.White
        Me.txtAmountEntered.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmountEntered.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountEntered.Location = New System.Drawing.Point(646, 395)
        Me.txtAmountEntered.Name = "txtAmountEntered"
        Me.txtAmountEntered.ReadOnly = True
        Me.txtAmountEntered.Size = New System.Drawing.Size(131, 35)
        Me.txtAmountEntered.TabIndex = 743
        Me.txtAmountEntered.Text = "$0.00"
        Me.txtAmountEntered.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.Color.White
        Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.ForeColor = System.Drawing.Color.Black
        Me.txtTotal.Location = New System.Drawing.Point(646, 365)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(130, 27)
        Me.txtTotal.TabIndex = 741
        Me.txtTotal.Text = "$0.00"
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(585, 409)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(53, 17)
        Me.Label27.TabIndex = 746
        Me.Label27.Text = "Amount"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(601, 373)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(37, 17)
        Me.Label21.TabIndex = 744
        Me.Label21.Text = "Total"
        '
        'lblChange
        '
        Me.lblChange.AutoSize = True
        Me.lblChange.BackColor = System.Drawing.Color.Transparent
        Me.lblChange.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChange.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblChange.Location = New System.Drawing.Point(272, 38)
        Me.lblChange.Name = "lblChange"
        Me.lblChange.Size = New System.Drawing.Size(104, 47)
        Me.lblChange.TabIndex = 750
        Me.lblChange.Text = "$0.00"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(191, 61)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(79, 17)
        Me.Label9.TabIndex = 749
        Me.Label9.Text = "Change Due"
        '
        'btnSplit
        '
        Me.btnSplit.BackColor = System.Drawing.Color.DimGray
        Me.btnSplit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSplit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSplit.FlatAppearance.BorderSize = 0
        Me.btnSplit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSplit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSplit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSplit.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSplit.ForeColor = System.Drawing.Color.White
        Me.btnSplit.Location = New System.Drawing.Point(646, 317)
        Me.btnSplit.Name = "btnSplit"
        Me.btnSplit.Size = New System.Drawing.Size(130, 42)
        Me.btnSplit.TabIndex = 751
        Me.btnSplit.Text = "SPLIT BILL"
        Me.btnSplit.UseVisualStyleBackColor = False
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
        Me.btnCancel.Location = New System.Drawing.Point(637, 11)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(130, 68)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(61, 37)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(30, 13)
        Me.LinkLabel1.TabIndex = 752
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "+3% "
        '
        'lblOrderID
        '
        Me.lblOrderID.AutoSize = True
        Me.lblOrderID.BackColor = System.Drawing.Color.Transparent
        Me.lblOrderID.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrderID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblOrderID.Location = New System.Drawing.Point(101, 103)
        Me.lblOrderID.Name = "lblOrderID"
        Me.lblOrderID.Size = New System.Drawing.Size(53, 17)
        Me.lblOrderID.TabIndex = 754
        Me.lblOrderID.Text = "$100.45"
        '
        'btnDiscount
        '
        Me.btnDiscount.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnDiscount.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnDiscount.FlatAppearance.BorderSize = 0
        Me.btnDiscount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDiscount.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnDiscount.ForeColor = System.Drawing.Color.White
        Me.btnDiscount.Location = New System.Drawing.Point(507, 263)
        Me.btnDiscount.Name = "btnDiscount"
        Me.btnDiscount.Size = New System.Drawing.Size(87, 39)
        Me.btnDiscount.TabIndex = 755
        Me.btnDiscount.Text = "Discount"
        Me.btnDiscount.UseVisualStyleBackColor = False
        '
        'btnTips
        '
        Me.btnTips.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnTips.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnTips.FlatAppearance.BorderSize = 0
        Me.btnTips.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTips.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTips.ForeColor = System.Drawing.Color.White
        Me.btnTips.Location = New System.Drawing.Point(646, 261)
        Me.btnTips.Name = "btnTips"
        Me.btnTips.Size = New System.Drawing.Size(130, 49)
        Me.btnTips.TabIndex = 756
        Me.btnTips.Text = "Add Tips"
        Me.btnTips.UseVisualStyleBackColor = False
        Me.btnTips.Visible = False
        '
        'lblTips
        '
        Me.lblTips.AutoSize = True
        Me.lblTips.BackColor = System.Drawing.Color.Transparent
        Me.lblTips.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTips.ForeColor = System.Drawing.Color.White
        Me.lblTips.Location = New System.Drawing.Point(269, 80)
        Me.lblTips.Name = "lblTips"
        Me.lblTips.Size = New System.Drawing.Size(66, 17)
        Me.lblTips.TabIndex = 757
        Me.lblTips.Text = "Tips (inc.):"
        Me.lblTips.Visible = False
        '
        'lblTipsTotal
        '
        Me.lblTipsTotal.AutoSize = True
        Me.lblTipsTotal.BackColor = System.Drawing.Color.Transparent
        Me.lblTipsTotal.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipsTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblTipsTotal.Location = New System.Drawing.Point(330, 80)
        Me.lblTipsTotal.Name = "lblTipsTotal"
        Me.lblTipsTotal.Size = New System.Drawing.Size(39, 17)
        Me.lblTipsTotal.TabIndex = 758
        Me.lblTipsTotal.Text = "$0.00"
        Me.lblTipsTotal.Visible = False
        '
        'btnClear
        '
        Me.btnClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnClear.BackgroundImage = My.Resources.Resources.recycle_bin
        Me.btnClear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnClear.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnClear.FlatAppearance.BorderSize = 0
        Me.btnClear.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btnClear.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.btnClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClear.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.ForeColor = System.Drawing.Color.White
        Me.btnClear.Location = New System.Drawing.Point(22, 360)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(85, 72)
        Me.btnClear.TabIndex = 740
        Me.btnClear.UseVisualStyleBackColor = False
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnPrint.BackgroundImage = My.Resources.Resources.receipt
        Me.btnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPrint.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnPrint.FlatAppearance.BorderSize = 0
        Me.btnPrint.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.ForeColor = System.Drawing.Color.White
        Me.btnPrint.Location = New System.Drawing.Point(512, 138)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(77, 75)
        Me.btnPrint.TabIndex = 763
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'lbl3Percent
        '
        Me.lbl3Percent.AutoSize = True
        Me.lbl3Percent.BackColor = System.Drawing.Color.Transparent
        Me.lbl3Percent.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3Percent.ForeColor = System.Drawing.Color.White
        Me.lbl3Percent.Location = New System.Drawing.Point(101, 37)
        Me.lbl3Percent.Name = "lbl3Percent"
        Me.lbl3Percent.Size = New System.Drawing.Size(46, 15)
        Me.lbl3Percent.TabIndex = 753
        Me.lbl3Percent.Text = "$100.45"
        '
        'btn50Dollars_2
        '
        Me.btn50Dollars_2.BackColor = System.Drawing.Color.Gray
        Me.btn50Dollars_2.BackgroundImage = My.Resources.Resources._50Dollars
        Me.btn50Dollars_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn50Dollars_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn50Dollars_2.FlatAppearance.BorderSize = 0
        Me.btn50Dollars_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn50Dollars_2.ForeColor = System.Drawing.Color.White
        Me.btn50Dollars_2.Location = New System.Drawing.Point(280, 358)
        Me.btn50Dollars_2.Name = "btn50Dollars_2"
        Me.btn50Dollars_2.Size = New System.Drawing.Size(180, 74)
        Me.btn50Dollars_2.TabIndex = 769
        Me.btn50Dollars_2.UseVisualStyleBackColor = False
        '
        'btn20Dollars_2
        '
        Me.btn20Dollars_2.BackColor = System.Drawing.Color.Gray
        Me.btn20Dollars_2.BackgroundImage = My.Resources.Resources._20Dollars
        Me.btn20Dollars_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn20Dollars_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn20Dollars_2.FlatAppearance.BorderSize = 0
        Me.btn20Dollars_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn20Dollars_2.ForeColor = System.Drawing.Color.White
        Me.btn20Dollars_2.Location = New System.Drawing.Point(280, 285)
        Me.btn20Dollars_2.Name = "btn20Dollars_2"
        Me.btn20Dollars_2.Size = New System.Drawing.Size(180, 74)
        Me.btn20Dollars_2.TabIndex = 768
        Me.btn20Dollars_2.UseVisualStyleBackColor = False
        '
        'btn10Dollars_2
        '
        Me.btn10Dollars_2.BackColor = System.Drawing.Color.Gray
        Me.btn10Dollars_2.BackgroundImage = My.Resources.Resources._10Dollars
        Me.btn10Dollars_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn10Dollars_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn10Dollars_2.FlatAppearance.BorderSize = 0
        Me.btn10Dollars_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn10Dollars_2.ForeColor = System.Drawing.Color.White
        Me.btn10Dollars_2.Location = New System.Drawing.Point(280, 212)
        Me.btn10Dollars_2.Name = "btn10Dollars_2"
        Me.btn10Dollars_2.Size = New System.Drawing.Size(180, 74)
        Me.btn10Dollars_2.TabIndex = 767
        Me.btn10Dollars_2.UseVisualStyleBackColor = False
        '
        'btn5Dollars_2
        '
        Me.btn5Dollars_2.BackColor = System.Drawing.Color.Gray
        Me.btn5Dollars_2.BackgroundImage = My.Resources.Resources._5Dollars
        Me.btn5Dollars_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn5Dollars_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn5Dollars_2.FlatAppearance.BorderSize = 0
        Me.btn5Dollars_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5Dollars_2.ForeColor = System.Drawing.Color.White
        Me.btn5Dollars_2.Location = New System.Drawing.Point(280, 139)
        Me.btn5Dollars_2.Name = "btn5Dollars_2"
        Me.btn5Dollars_2.Size = New System.Drawing.Size(180, 74)
        Me.btn5Dollars_2.TabIndex = 766
        Me.btn5Dollars_2.UseVisualStyleBackColor = False
        '
        'btnCash
        '
        Me.btnCash.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnCash.BackgroundImage = My.Resources.Resources.payCash
        Me.btnCash.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCash.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnCash.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCash.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.btnCash.ForeColor = System.Drawing.Color.White
        Me.btnCash.Location = New System.Drawing.Point(638, 496)
        Me.btnCash.Name = "btnCash"
        Me.btnCash.Size = New System.Drawing.Size(138, 115)
        Me.btnCash.TabIndex = 770
        Me.btnCash.Text = "Cash"
        Me.btnCash.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCash.UseVisualStyleBackColor = False
        '
        'btnEftpos
        '
        Me.btnEftpos.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnEftpos.BackgroundImage = My.Resources.Resources.eftpos
        Me.btnEftpos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnEftpos.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnEftpos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEftpos.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.btnEftpos.ForeColor = System.Drawing.Color.White
        Me.btnEftpos.Location = New System.Drawing.Point(502, 496)
        Me.btnEftpos.Name = "btnEftpos"
        Me.btnEftpos.Size = New System.Drawing.Size(135, 115)
        Me.btnEftpos.TabIndex = 771
        Me.btnEftpos.Text = "Eftpos"
        Me.btnEftpos.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnEftpos.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel1.Controls.Add(Me.btnMenulog)
        Me.Panel1.Controls.Add(Me.btnVisa)
        Me.Panel1.Controls.Add(Me.btnMastercard)
        Me.Panel1.Controls.Add(Me.btnAmex)
        Me.Panel1.Controls.Add(Me.btnPayPal)
        Me.Panel1.Controls.Add(Me.btnView)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.btnEftpos)
        Me.Panel1.Controls.Add(Me.lblOrderTotal)
        Me.Panel1.Controls.Add(Me.btnCash)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.btn50Dollars_2)
        Me.Panel1.Controls.Add(Me.lblRemaining)
        Me.Panel1.Controls.Add(Me.btn20Dollars_2)
        Me.Panel1.Controls.Add(Me.btn_7)
        Me.Panel1.Controls.Add(Me.btn10Dollars_2)
        Me.Panel1.Controls.Add(Me.btn_8)
        Me.Panel1.Controls.Add(Me.btn5Dollars_2)
        Me.Panel1.Controls.Add(Me.btn_9)
        Me.Panel1.Controls.Add(Me.btnPrint)
        Me.Panel1.Controls.Add(Me.btn_4)
        Me.Panel1.Controls.Add(Me.lblTipsTotal)
        Me.Panel1.Controls.Add(Me.btn_5)
        Me.Panel1.Controls.Add(Me.lblTips)
        Me.Panel1.Controls.Add(Me.btn_6)
        Me.Panel1.Controls.Add(Me.btnTips)
        Me.Panel1.Controls.Add(Me.btn_1)
        Me.Panel1.Controls.Add(Me.btnDiscount)
        Me.Panel1.Controls.Add(Me.btn_2)
        Me.Panel1.Controls.Add(Me.lblOrderID)
        Me.Panel1.Controls.Add(Me.btn_3)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.btn_0)
        Me.Panel1.Controls.Add(Me.lbl3Percent)
        Me.Panel1.Controls.Add(Me.btn_Dot)
        Me.Panel1.Controls.Add(Me.lblError)
        Me.Panel1.Controls.Add(Me.btnClear)
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.txtTotal)
        Me.Panel1.Controls.Add(Me.btnSplit)
        Me.Panel1.Controls.Add(Me.txtAmountEntered)
        Me.Panel1.Controls.Add(Me.lblChange)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Location = New System.Drawing.Point(14, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(830, 630)
        Me.Panel1.TabIndex = 772
        '
        'btnMenulog
        '
        Me.btnMenulog.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnMenulog.BackgroundImage = My.Resources.Resources.payAccount
        Me.btnMenulog.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnMenulog.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnMenulog.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMenulog.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnMenulog.ForeColor = System.Drawing.Color.White
        Me.btnMenulog.Location = New System.Drawing.Point(9, 496)
        Me.btnMenulog.Name = "btnMenulog"
        Me.btnMenulog.Size = New System.Drawing.Size(77, 55)
        Me.btnMenulog.TabIndex = 777
        Me.btnMenulog.Text = "Menulog"
        Me.btnMenulog.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnMenulog.UseVisualStyleBackColor = False
        '
        'btnVisa
        '
        Me.btnVisa.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnVisa.BackgroundImage = My.Resources.Resources.visa
        Me.btnVisa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnVisa.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnVisa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVisa.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnVisa.ForeColor = System.Drawing.Color.White
        Me.btnVisa.Location = New System.Drawing.Point(87, 496)
        Me.btnVisa.Name = "btnVisa"
        Me.btnVisa.Size = New System.Drawing.Size(135, 115)
        Me.btnVisa.TabIndex = 776
        Me.btnVisa.Text = "Visa"
        Me.btnVisa.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnVisa.UseVisualStyleBackColor = False
        '
        'btnMastercard
        '
        Me.btnMastercard.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnMastercard.BackgroundImage = My.Resources.Resources.MasterCard
        Me.btnMastercard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnMastercard.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnMastercard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMastercard.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnMastercard.ForeColor = System.Drawing.Color.White
        Me.btnMastercard.Location = New System.Drawing.Point(355, 496)
        Me.btnMastercard.Name = "btnMastercard"
        Me.btnMastercard.Size = New System.Drawing.Size(135, 115)
        Me.btnMastercard.TabIndex = 775
        Me.btnMastercard.Text = "MasterCard"
        Me.btnMastercard.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnMastercard.UseVisualStyleBackColor = False
        '
        'btnAmex
        '
        Me.btnAmex.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnAmex.BackgroundImage = My.Resources.Resources.amex
        Me.btnAmex.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnAmex.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAmex.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAmex.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnAmex.ForeColor = System.Drawing.Color.White
        Me.btnAmex.Location = New System.Drawing.Point(221, 496)
        Me.btnAmex.Name = "btnAmex"
        Me.btnAmex.Size = New System.Drawing.Size(135, 115)
        Me.btnAmex.TabIndex = 774
        Me.btnAmex.Text = "Amex"
        Me.btnAmex.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnAmex.UseVisualStyleBackColor = False
        '
        'btnPayPal
        '
        Me.btnPayPal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPayPal.BackgroundImage = My.Resources.Resources.payAccount
        Me.btnPayPal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPayPal.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnPayPal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPayPal.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnPayPal.ForeColor = System.Drawing.Color.White
        Me.btnPayPal.Location = New System.Drawing.Point(9, 550)
        Me.btnPayPal.Name = "btnPayPal"
        Me.btnPayPal.Size = New System.Drawing.Size(77, 60)
        Me.btnPayPal.TabIndex = 773
        Me.btnPayPal.Text = "PayPal"
        Me.btnPayPal.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnPayPal.UseVisualStyleBackColor = False
        '
        'btnView
        '
        Me.btnView.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnView.FlatAppearance.BorderSize = 0
        Me.btnView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnView.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.btnView.ForeColor = System.Drawing.Color.White
        Me.btnView.Location = New System.Drawing.Point(508, 218)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(87, 39)
        Me.btnView.TabIndex = 772
        Me.btnView.Text = "View Order"
        Me.btnView.UseVisualStyleBackColor = False
        '
        'frmPayOrder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(858, 630)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmPayOrder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Pay Order(s) | ELRODEX POS"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblError As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblOrderTotal As System.Windows.Forms.Label
    Friend WithEvents lblRemaining As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btn_Dot As System.Windows.Forms.Button
    Friend WithEvents btn_0 As System.Windows.Forms.Button
    Friend WithEvents btn_3 As System.Windows.Forms.Button
    Friend WithEvents btn_2 As System.Windows.Forms.Button
    Friend WithEvents btn_1 As System.Windows.Forms.Button
    Friend WithEvents btn_6 As System.Windows.Forms.Button
    Friend WithEvents btn_5 As System.Windows.Forms.Button
    Friend WithEvents btn_4 As System.Windows.Forms.Button
    Friend WithEvents btn_9 As System.Windows.Forms.Button
    Friend WithEvents btn_8 As System.Windows.Forms.Button
    Friend WithEvents btn_7 As System.Windows.Forms.Button
    Friend WithEvents txtAmountEntered As System.Windows.Forms.TextBox
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblChange As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnSplit As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblOrderID As System.Windows.Forms.Label
    Friend WithEvents btnDiscount As System.Windows.Forms.Button
    Friend WithEvents btnTips As System.Windows.Forms.Button
    Friend WithEvents lblTips As System.Windows.Forms.Label
    Friend WithEvents lblTipsTotal As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents lbl3Percent As System.Windows.Forms.Label
    Friend WithEvents btn50Dollars_2 As System.Windows.Forms.Button
    Friend WithEvents btn20Dollars_2 As System.Windows.Forms.Button
    Friend WithEvents btn10Dollars_2 As System.Windows.Forms.Button
    Friend WithEvents btn5Dollars_2 As System.Windows.Forms.Button
    Friend WithEvents btnCash As System.Windows.Forms.Button
    Friend WithEvents btnEftpos As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnView As System.Windows.Forms.Button
    Friend WithEvents btnVisa As System.Windows.Forms.Button
    Friend WithEvents btnMastercard As System.Windows.Forms.Button
    Friend WithEvents btnAmex As System.Windows.Forms.Button
    Friend WithEvents btnPayPal As System.Windows.Forms.Button
    Friend WithEvents btnMenulog As System.Windows.Forms.Button
End Class
