<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDiscountTable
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
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDiscountTable))
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnPlus = New System.Windows.Forms.Button()
        Me.btnMinus = New System.Windows.Forms.Button()
        Me.btn_20 = New System.Windows.Forms.Button()
        Me.btn_25 = New System.Windows.Forms.Button()
        Me.btn_50 = New System.Windows.Forms.Button()
        Me.btn_5_per = New System.Windows.Forms.Button()
        Me.btn_10 = New System.Windows.Forms.Button()
        Me.btn_15 = New System.Windows.Forms.Button()
        Me.btn_1_per = New System.Windows.Forms.Button()
        Me.btn_3_per = New System.Windows.Forms.Button()
        Me.btn_2_per = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnApply = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblAmount = New System.Windows.Forms.Label()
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.presetDiscount10 = New System.Windows.Forms.Button()
        Me.presetDiscount9 = New System.Windows.Forms.Button()
        Me.presetDiscount5 = New System.Windows.Forms.Button()
        Me.presetDiscount11 = New System.Windows.Forms.Button()
        Me.presetDiscount3 = New System.Windows.Forms.Button()
        Me.presetDiscount8 = New System.Windows.Forms.Button()
        Me.presetDiscount7 = New System.Windows.Forms.Button()
        Me.presetDiscount6 = New System.Windows.Forms.Button()
        Me.presetDiscount12 = New System.Windows.Forms.Button()
        Me.presetDiscount4 = New System.Windows.Forms.Button()
        Me.presetDiscount1 = New System.Windows.Forms.Button()
        Me.presetDiscount2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.t_discount_note = New System.Windows.Forms.TextBox()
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
        Me.btnCancel.Location = New System.Drawing.Point(10, 631)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(68, 48)
        Me.btnCancel.TabIndex = 822
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnPlus
        '
        Me.btnPlus.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnPlus.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnPlus.FlatAppearance.BorderSize = 0
        Me.btnPlus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPlus.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlus.ForeColor = System.Drawing.Color.White
        Me.btnPlus.Location = New System.Drawing.Point(246, 0)
        Me.btnPlus.Name = "btnPlus"
        Me.btnPlus.Size = New System.Drawing.Size(106, 37)
        Me.btnPlus.TabIndex = 818
        Me.btnPlus.Text = "+"
        Me.btnPlus.UseVisualStyleBackColor = False
        '
        'btnMinus
        '
        Me.btnMinus.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.btnMinus.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnMinus.FlatAppearance.BorderSize = 0
        Me.btnMinus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMinus.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMinus.ForeColor = System.Drawing.Color.White
        Me.btnMinus.Location = New System.Drawing.Point(0, -1)
        Me.btnMinus.Name = "btnMinus"
        Me.btnMinus.Size = New System.Drawing.Size(95, 38)
        Me.btnMinus.TabIndex = 817
        Me.btnMinus.Text = "- (selected)"
        Me.btnMinus.UseVisualStyleBackColor = False
        '
        'btn_20
        '
        Me.btn_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_20.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_20.FlatAppearance.BorderSize = 0
        Me.btn_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_20.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_20.ForeColor = System.Drawing.Color.White
        Me.btn_20.Location = New System.Drawing.Point(29, 188)
        Me.btn_20.Name = "btn_20"
        Me.btn_20.Size = New System.Drawing.Size(96, 53)
        Me.btn_20.TabIndex = 807
        Me.btn_20.Text = "20%"
        Me.btn_20.UseVisualStyleBackColor = False
        '
        'btn_25
        '
        Me.btn_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_25.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_25.FlatAppearance.BorderSize = 0
        Me.btn_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_25.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_25.ForeColor = System.Drawing.Color.White
        Me.btn_25.Location = New System.Drawing.Point(126, 188)
        Me.btn_25.Name = "btn_25"
        Me.btn_25.Size = New System.Drawing.Size(96, 53)
        Me.btn_25.TabIndex = 808
        Me.btn_25.Text = "25%"
        Me.btn_25.UseVisualStyleBackColor = False
        '
        'btn_50
        '
        Me.btn_50.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_50.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_50.FlatAppearance.BorderSize = 0
        Me.btn_50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_50.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_50.ForeColor = System.Drawing.Color.White
        Me.btn_50.Location = New System.Drawing.Point(223, 188)
        Me.btn_50.Name = "btn_50"
        Me.btn_50.Size = New System.Drawing.Size(96, 53)
        Me.btn_50.TabIndex = 809
        Me.btn_50.Text = "50%"
        Me.btn_50.UseVisualStyleBackColor = False
        '
        'btn_5_per
        '
        Me.btn_5_per.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_5_per.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_5_per.FlatAppearance.BorderSize = 0
        Me.btn_5_per.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_5_per.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_5_per.ForeColor = System.Drawing.Color.White
        Me.btn_5_per.Location = New System.Drawing.Point(29, 134)
        Me.btn_5_per.Name = "btn_5_per"
        Me.btn_5_per.Size = New System.Drawing.Size(96, 53)
        Me.btn_5_per.TabIndex = 810
        Me.btn_5_per.Text = "5%"
        Me.btn_5_per.UseVisualStyleBackColor = False
        '
        'btn_10
        '
        Me.btn_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_10.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_10.FlatAppearance.BorderSize = 0
        Me.btn_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_10.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_10.ForeColor = System.Drawing.Color.White
        Me.btn_10.Location = New System.Drawing.Point(126, 134)
        Me.btn_10.Name = "btn_10"
        Me.btn_10.Size = New System.Drawing.Size(96, 53)
        Me.btn_10.TabIndex = 811
        Me.btn_10.Text = "10%"
        Me.btn_10.UseVisualStyleBackColor = False
        '
        'btn_15
        '
        Me.btn_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_15.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_15.FlatAppearance.BorderSize = 0
        Me.btn_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_15.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_15.ForeColor = System.Drawing.Color.White
        Me.btn_15.Location = New System.Drawing.Point(223, 134)
        Me.btn_15.Name = "btn_15"
        Me.btn_15.Size = New System.Drawing.Size(96, 53)
        Me.btn_15.TabIndex = 812
        Me.btn_15.Text = "15%"
        Me.btn_15.UseVisualStyleBackColor = False
        '
        'btn_1_per
        '
        Me.btn_1_per.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_1_per.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_1_per.FlatAppearance.BorderSize = 0
        Me.btn_1_per.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_1_per.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_1_per.ForeColor = System.Drawing.Color.White
        Me.btn_1_per.Location = New System.Drawing.Point(29, 80)
        Me.btn_1_per.Name = "btn_1_per"
        Me.btn_1_per.Size = New System.Drawing.Size(96, 53)
        Me.btn_1_per.TabIndex = 813
        Me.btn_1_per.Text = "1%"
        Me.btn_1_per.UseVisualStyleBackColor = False
        '
        'btn_3_per
        '
        Me.btn_3_per.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_3_per.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_3_per.FlatAppearance.BorderSize = 0
        Me.btn_3_per.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_3_per.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_3_per.ForeColor = System.Drawing.Color.White
        Me.btn_3_per.Location = New System.Drawing.Point(223, 80)
        Me.btn_3_per.Name = "btn_3_per"
        Me.btn_3_per.Size = New System.Drawing.Size(96, 53)
        Me.btn_3_per.TabIndex = 815
        Me.btn_3_per.Text = "3%"
        Me.btn_3_per.UseVisualStyleBackColor = False
        '
        'btn_2_per
        '
        Me.btn_2_per.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_2_per.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btn_2_per.FlatAppearance.BorderSize = 0
        Me.btn_2_per.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_2_per.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_2_per.ForeColor = System.Drawing.Color.White
        Me.btn_2_per.Location = New System.Drawing.Point(126, 80)
        Me.btn_2_per.Name = "btn_2_per"
        Me.btn_2_per.Size = New System.Drawing.Size(96, 53)
        Me.btn_2_per.TabIndex = 814
        Me.btn_2_per.Text = "2%"
        Me.btn_2_per.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(25, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(162, 20)
        Me.Label6.TabIndex = 824
        Me.Label6.Text = "Select then click Apply!"
        '
        'btnApply
        '
        Me.btnApply.BackColor = System.Drawing.Color.Transparent
        Me.btnApply.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnApply.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnApply.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnApply.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnApply.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnApply.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnApply.ForeColor = System.Drawing.Color.Transparent
        Me.btnApply.Location = New System.Drawing.Point(264, 631)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(75, 48)
        Me.btnApply.TabIndex = 825
        Me.btnApply.Text = "&Apply!"
        Me.btnApply.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(27, 243)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 20)
        Me.Label1.TabIndex = 826
        Me.Label1.Text = "Or .."
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.BackColor = System.Drawing.Color.Transparent
        Me.lblAmount.Font = New System.Drawing.Font("Segoe UI", 24.25!)
        Me.lblAmount.ForeColor = System.Drawing.Color.White
        Me.lblAmount.Location = New System.Drawing.Point(96, -3)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(99, 45)
        Me.lblAmount.TabIndex = 838
        Me.lblAmount.Text = "$0.00"
        '
        'btn_Dot
        '
        Me.btn_Dot.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_Dot.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_Dot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Dot.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Dot.ForeColor = System.Drawing.Color.White
        Me.btn_Dot.Location = New System.Drawing.Point(221, 426)
        Me.btn_Dot.Name = "btn_Dot"
        Me.btn_Dot.Size = New System.Drawing.Size(96, 53)
        Me.btn_Dot.TabIndex = 837
        Me.btn_Dot.Text = "."
        Me.btn_Dot.UseVisualStyleBackColor = False
        '
        'btn_0
        '
        Me.btn_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_0.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_0.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_0.ForeColor = System.Drawing.Color.White
        Me.btn_0.Location = New System.Drawing.Point(31, 426)
        Me.btn_0.Name = "btn_0"
        Me.btn_0.Size = New System.Drawing.Size(191, 53)
        Me.btn_0.TabIndex = 836
        Me.btn_0.Text = "0"
        Me.btn_0.UseVisualStyleBackColor = False
        '
        'btn_3
        '
        Me.btn_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_3.ForeColor = System.Drawing.Color.White
        Me.btn_3.Location = New System.Drawing.Point(221, 374)
        Me.btn_3.Name = "btn_3"
        Me.btn_3.Size = New System.Drawing.Size(96, 53)
        Me.btn_3.TabIndex = 835
        Me.btn_3.Text = "3"
        Me.btn_3.UseVisualStyleBackColor = False
        '
        'btn_2
        '
        Me.btn_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_2.ForeColor = System.Drawing.Color.White
        Me.btn_2.Location = New System.Drawing.Point(126, 374)
        Me.btn_2.Name = "btn_2"
        Me.btn_2.Size = New System.Drawing.Size(96, 53)
        Me.btn_2.TabIndex = 834
        Me.btn_2.Text = "2"
        Me.btn_2.UseVisualStyleBackColor = False
        '
        'btn_1
        '
        Me.btn_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_1.ForeColor = System.Drawing.Color.White
        Me.btn_1.Location = New System.Drawing.Point(31, 374)
        Me.btn_1.Name = "btn_1"
        Me.btn_1.Size = New System.Drawing.Size(96, 53)
        Me.btn_1.TabIndex = 833
        Me.btn_1.Text = "1"
        Me.btn_1.UseVisualStyleBackColor = False
        '
        'btn_6
        '
        Me.btn_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_6.ForeColor = System.Drawing.Color.White
        Me.btn_6.Location = New System.Drawing.Point(221, 322)
        Me.btn_6.Name = "btn_6"
        Me.btn_6.Size = New System.Drawing.Size(96, 53)
        Me.btn_6.TabIndex = 832
        Me.btn_6.Text = "6"
        Me.btn_6.UseVisualStyleBackColor = False
        '
        'btn_5
        '
        Me.btn_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_5.ForeColor = System.Drawing.Color.White
        Me.btn_5.Location = New System.Drawing.Point(126, 322)
        Me.btn_5.Name = "btn_5"
        Me.btn_5.Size = New System.Drawing.Size(96, 53)
        Me.btn_5.TabIndex = 831
        Me.btn_5.Text = "5"
        Me.btn_5.UseVisualStyleBackColor = False
        '
        'btn_4
        '
        Me.btn_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_4.ForeColor = System.Drawing.Color.White
        Me.btn_4.Location = New System.Drawing.Point(31, 322)
        Me.btn_4.Name = "btn_4"
        Me.btn_4.Size = New System.Drawing.Size(96, 53)
        Me.btn_4.TabIndex = 830
        Me.btn_4.Text = "4"
        Me.btn_4.UseVisualStyleBackColor = False
        '
        'btn_9
        '
        Me.btn_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_9.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_9.ForeColor = System.Drawing.Color.White
        Me.btn_9.Location = New System.Drawing.Point(221, 270)
        Me.btn_9.Name = "btn_9"
        Me.btn_9.Size = New System.Drawing.Size(96, 53)
        Me.btn_9.TabIndex = 829
        Me.btn_9.Text = "9"
        Me.btn_9.UseVisualStyleBackColor = False
        '
        'btn_8
        '
        Me.btn_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_8.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_8.ForeColor = System.Drawing.Color.White
        Me.btn_8.Location = New System.Drawing.Point(126, 270)
        Me.btn_8.Name = "btn_8"
        Me.btn_8.Size = New System.Drawing.Size(96, 53)
        Me.btn_8.TabIndex = 828
        Me.btn_8.Text = "8"
        Me.btn_8.UseVisualStyleBackColor = False
        '
        'btn_7
        '
        Me.btn_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btn_7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_7.ForeColor = System.Drawing.Color.White
        Me.btn_7.Location = New System.Drawing.Point(31, 270)
        Me.btn_7.Name = "btn_7"
        Me.btn_7.Size = New System.Drawing.Size(96, 53)
        Me.btn_7.TabIndex = 827
        Me.btn_7.Text = "7"
        Me.btn_7.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel1.Controls.Add(Me.presetDiscount10)
        Me.Panel1.Controls.Add(Me.presetDiscount9)
        Me.Panel1.Controls.Add(Me.presetDiscount5)
        Me.Panel1.Controls.Add(Me.presetDiscount11)
        Me.Panel1.Controls.Add(Me.presetDiscount3)
        Me.Panel1.Controls.Add(Me.presetDiscount8)
        Me.Panel1.Controls.Add(Me.presetDiscount7)
        Me.Panel1.Controls.Add(Me.presetDiscount6)
        Me.Panel1.Controls.Add(Me.presetDiscount12)
        Me.Panel1.Controls.Add(Me.presetDiscount4)
        Me.Panel1.Controls.Add(Me.presetDiscount1)
        Me.Panel1.Controls.Add(Me.presetDiscount2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.t_discount_note)
        Me.Panel1.Controls.Add(Me.lblAmount)
        Me.Panel1.Controls.Add(Me.btn_2_per)
        Me.Panel1.Controls.Add(Me.btn_Dot)
        Me.Panel1.Controls.Add(Me.btn_3_per)
        Me.Panel1.Controls.Add(Me.btn_0)
        Me.Panel1.Controls.Add(Me.btn_1_per)
        Me.Panel1.Controls.Add(Me.btn_3)
        Me.Panel1.Controls.Add(Me.btn_15)
        Me.Panel1.Controls.Add(Me.btn_2)
        Me.Panel1.Controls.Add(Me.btn_10)
        Me.Panel1.Controls.Add(Me.btn_1)
        Me.Panel1.Controls.Add(Me.btn_5_per)
        Me.Panel1.Controls.Add(Me.btn_6)
        Me.Panel1.Controls.Add(Me.btn_50)
        Me.Panel1.Controls.Add(Me.btn_5)
        Me.Panel1.Controls.Add(Me.btn_25)
        Me.Panel1.Controls.Add(Me.btn_4)
        Me.Panel1.Controls.Add(Me.btn_20)
        Me.Panel1.Controls.Add(Me.btn_9)
        Me.Panel1.Controls.Add(Me.btnMinus)
        Me.Panel1.Controls.Add(Me.btn_8)
        Me.Panel1.Controls.Add(Me.btnPlus)
        Me.Panel1.Controls.Add(Me.btn_7)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.btnApply)
        Me.Panel1.Location = New System.Drawing.Point(15, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(353, 691)
        Me.Panel1.TabIndex = 839
        '
        'presetDiscount10
        '
        Me.presetDiscount10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount10.FlatAppearance.BorderSize = 0
        Me.presetDiscount10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount10.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.presetDiscount10.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount10.Location = New System.Drawing.Point(228, 590)
        Me.presetDiscount10.Name = "presetDiscount10"
        Me.presetDiscount10.Size = New System.Drawing.Size(96, 27)
        Me.presetDiscount10.TabIndex = 897
        Me.presetDiscount10.Text = "Misc 2"
        Me.presetDiscount10.UseVisualStyleBackColor = False
        '
        'presetDiscount9
        '
        Me.presetDiscount9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount9.FlatAppearance.BorderSize = 0
        Me.presetDiscount9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount9.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.presetDiscount9.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount9.Location = New System.Drawing.Point(126, 590)
        Me.presetDiscount9.Name = "presetDiscount9"
        Me.presetDiscount9.Size = New System.Drawing.Size(96, 27)
        Me.presetDiscount9.TabIndex = 896
        Me.presetDiscount9.Text = "Misc 1"
        Me.presetDiscount9.UseVisualStyleBackColor = False
        '
        'presetDiscount5
        '
        Me.presetDiscount5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount5.FlatAppearance.BorderSize = 0
        Me.presetDiscount5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount5.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.presetDiscount5.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount5.Location = New System.Drawing.Point(126, 524)
        Me.presetDiscount5.Name = "presetDiscount5"
        Me.presetDiscount5.Size = New System.Drawing.Size(96, 27)
        Me.presetDiscount5.TabIndex = 895
        Me.presetDiscount5.Text = "Promotion"
        Me.presetDiscount5.UseVisualStyleBackColor = False
        '
        'presetDiscount11
        '
        Me.presetDiscount11.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount11.FlatAppearance.BorderSize = 0
        Me.presetDiscount11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount11.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.presetDiscount11.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount11.Location = New System.Drawing.Point(228, 557)
        Me.presetDiscount11.Name = "presetDiscount11"
        Me.presetDiscount11.Size = New System.Drawing.Size(96, 27)
        Me.presetDiscount11.TabIndex = 894
        Me.presetDiscount11.Text = "Friends"
        Me.presetDiscount11.UseVisualStyleBackColor = False
        '
        'presetDiscount3
        '
        Me.presetDiscount3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount3.FlatAppearance.BorderSize = 0
        Me.presetDiscount3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount3.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.presetDiscount3.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount3.Location = New System.Drawing.Point(24, 524)
        Me.presetDiscount3.Name = "presetDiscount3"
        Me.presetDiscount3.Size = New System.Drawing.Size(96, 27)
        Me.presetDiscount3.TabIndex = 892
        Me.presetDiscount3.Text = "Accidental"
        Me.presetDiscount3.UseVisualStyleBackColor = False
        '
        'presetDiscount8
        '
        Me.presetDiscount8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount8.FlatAppearance.BorderSize = 0
        Me.presetDiscount8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount8.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.presetDiscount8.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount8.Location = New System.Drawing.Point(228, 491)
        Me.presetDiscount8.Name = "presetDiscount8"
        Me.presetDiscount8.Size = New System.Drawing.Size(96, 27)
        Me.presetDiscount8.TabIndex = 891
        Me.presetDiscount8.Text = "Loyalty"
        Me.presetDiscount8.UseVisualStyleBackColor = False
        '
        'presetDiscount7
        '
        Me.presetDiscount7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount7.FlatAppearance.BorderSize = 0
        Me.presetDiscount7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount7.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.presetDiscount7.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount7.Location = New System.Drawing.Point(228, 524)
        Me.presetDiscount7.Name = "presetDiscount7"
        Me.presetDiscount7.Size = New System.Drawing.Size(96, 27)
        Me.presetDiscount7.TabIndex = 890
        Me.presetDiscount7.Text = "Owner Discount"
        Me.presetDiscount7.UseVisualStyleBackColor = False
        '
        'presetDiscount6
        '
        Me.presetDiscount6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount6.FlatAppearance.BorderSize = 0
        Me.presetDiscount6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount6.Font = New System.Drawing.Font("Segoe UI", 7.35!)
        Me.presetDiscount6.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount6.Location = New System.Drawing.Point(126, 557)
        Me.presetDiscount6.Name = "presetDiscount6"
        Me.presetDiscount6.Size = New System.Drawing.Size(96, 27)
        Me.presetDiscount6.TabIndex = 889
        Me.presetDiscount6.Text = "Business Partner"
        Me.presetDiscount6.UseVisualStyleBackColor = False
        '
        'presetDiscount12
        '
        Me.presetDiscount12.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount12.FlatAppearance.BorderSize = 0
        Me.presetDiscount12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount12.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.presetDiscount12.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount12.Location = New System.Drawing.Point(24, 590)
        Me.presetDiscount12.Name = "presetDiscount12"
        Me.presetDiscount12.Size = New System.Drawing.Size(96, 27)
        Me.presetDiscount12.TabIndex = 888
        Me.presetDiscount12.Text = "Other"
        Me.presetDiscount12.UseVisualStyleBackColor = False
        '
        'presetDiscount4
        '
        Me.presetDiscount4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount4.FlatAppearance.BorderSize = 0
        Me.presetDiscount4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount4.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.presetDiscount4.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount4.Location = New System.Drawing.Point(126, 491)
        Me.presetDiscount4.Name = "presetDiscount4"
        Me.presetDiscount4.Size = New System.Drawing.Size(96, 27)
        Me.presetDiscount4.TabIndex = 887
        Me.presetDiscount4.Text = "Family Discount"
        Me.presetDiscount4.UseVisualStyleBackColor = False
        '
        'presetDiscount1
        '
        Me.presetDiscount1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount1.FlatAppearance.BorderSize = 0
        Me.presetDiscount1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.presetDiscount1.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount1.Location = New System.Drawing.Point(24, 491)
        Me.presetDiscount1.Name = "presetDiscount1"
        Me.presetDiscount1.Size = New System.Drawing.Size(96, 27)
        Me.presetDiscount1.TabIndex = 886
        Me.presetDiscount1.Text = "Staff Discount"
        Me.presetDiscount1.UseVisualStyleBackColor = False
        '
        'presetDiscount2
        '
        Me.presetDiscount2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.presetDiscount2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.presetDiscount2.FlatAppearance.BorderSize = 0
        Me.presetDiscount2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.presetDiscount2.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.presetDiscount2.ForeColor = System.Drawing.Color.Transparent
        Me.presetDiscount2.Location = New System.Drawing.Point(24, 557)
        Me.presetDiscount2.Name = "presetDiscount2"
        Me.presetDiscount2.Size = New System.Drawing.Size(96, 27)
        Me.presetDiscount2.TabIndex = 881
        Me.presetDiscount2.Text = "Weekly Specials"
        Me.presetDiscount2.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(193, 632)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 17)
        Me.Label3.TabIndex = 841
        Me.Label3.Text = "(ETC #)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(84, 631)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 20)
        Me.Label2.TabIndex = 840
        Me.Label2.Text = "Discount Note:"
        '
        't_discount_note
        '
        Me.t_discount_note.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.t_discount_note.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_discount_note.ForeColor = System.Drawing.Color.White
        Me.t_discount_note.Location = New System.Drawing.Point(87, 654)
        Me.t_discount_note.Name = "t_discount_note"
        Me.t_discount_note.Size = New System.Drawing.Size(156, 26)
        Me.t_discount_note.TabIndex = 839
        '
        'frmDiscountTable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(380, 719)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmDiscountTable"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Discount Order | ELRODEX POS"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnPlus As System.Windows.Forms.Button
    Friend WithEvents btnMinus As System.Windows.Forms.Button
    Friend WithEvents btn_20 As System.Windows.Forms.Button
    Friend WithEvents btn_25 As System.Windows.Forms.Button
    Friend WithEvents btn_50 As System.Windows.Forms.Button
    Friend WithEvents btn_5_per As System.Windows.Forms.Button
    Friend WithEvents btn_10 As System.Windows.Forms.Button
    Friend WithEvents btn_15 As System.Windows.Forms.Button
    Friend WithEvents btn_1_per As System.Windows.Forms.Button
    Friend WithEvents btn_3_per As System.Windows.Forms.Button
    Friend WithEvents btn_2_per As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblAmount As System.Windows.Forms.Label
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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents t_discount_note As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents presetDiscount2 As System.Windows.Forms.Button
    Friend WithEvents presetDiscount10 As System.Windows.Forms.Button
    Friend WithEvents presetDiscount9 As System.Windows.Forms.Button
    Friend WithEvents presetDiscount5 As System.Windows.Forms.Button
    Friend WithEvents presetDiscount11 As System.Windows.Forms.Button
    Friend WithEvents presetDiscount3 As System.Windows.Forms.Button
    Friend WithEvents presetDiscount8 As System.Windows.Forms.Button
    Friend WithEvents presetDiscount7 As System.Windows.Forms.Button
    Friend WithEvents presetDiscount6 As System.Windows.Forms.Button
    Friend WithEvents presetDiscount12 As System.Windows.Forms.Button
    Friend WithEvents presetDiscount4 As System.Windows.Forms.Button
    Friend WithEvents presetDiscount1 As System.Windows.Forms.Button
End Class
